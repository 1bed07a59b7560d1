Imports SelreVex.dsappConfigurationTableAdapters
Imports SelreVex.dsxContactTableAdapters

''' <summary>
''' Calls the typed table adapters directly, with no window; the base constructor empties the
''' tables, so GetData returns only the rows each test inserts.
''' </summary>
Public Class TableAdapterTests
    Inherits TestDatabase

    Private Shared Function InsertContact(ByVal adapter As xContactTableAdapter, ByVal id As Guid) As Integer
        ' Fills every contact column with fixed values and returns the adapter's affected-row
        ' count; the picture bytes are read back in the test below.
        Return adapter.Insert(id, Guid.NewGuid(), Nothing, Guid.NewGuid(), "C1", Nothing, "Ann", "A", "Smith", "555", "", "", "ann@example.com", "", New Byte() {1, 2, 3}, Nothing, True)
    End Function

    <Fact>
    Public Sub MainMenuEntriesAreInsertedReadUpdatedAndDeleted()
        Dim adapter As New appMainMenuTableAdapter
        Dim id As Guid = Guid.NewGuid()
        Assert.Equal(1, adapter.Insert(id, "Users", "User list", 1, 2, 3, New Byte() {7, 8}, True))

        Dim menu As New SelreVex.dsappConfiguration
        adapter.Fill(menu.appMainMenu)
        ' Rows.Find works because the typed table has the id as its primary key.
        Dim row As DataRow = menu.appMainMenu.Rows.Find(id)
        ' Skip(1) drops the id and compares the other columns in table order.
        Assert.Equal({"Users", "User list", 1, 2, 3, New Byte() {7, 8}, True}, row.ItemArray.Skip(1))

        row("MainMenuDescription") = "Users"
        Assert.Equal(1, adapter.Update(menu))
        Assert.Equal("Users", adapter.GetData().Rows.Find(id)("MainMenuDescription"))

        ' Delete takes the key and the values the stored row must still have, and deletes only on
        ' a match, so it returns 1 here.
        Assert.Equal(1, adapter.Delete(id, "Users", "Users", 1, 2, 3, True))
        Assert.Empty(adapter.GetData().Rows)
    End Sub

    <Fact>
    Public Sub ContactsAreInsertedReadUpdatedAndDeleted()
        Dim adapter As New xContactTableAdapter
        Dim id As Guid = Guid.NewGuid()
        Assert.Equal(1, InsertContact(adapter, id))

        Dim contacts As SelreVex.dsxContact.xContactDataTable = adapter.GetData()
        Dim row As DataRow = contacts.Rows.Find(id)
        Assert.Equal("Smith", row("ContactLastName"))
        ' The Nothing passed at insert reads back as DBNull.
        Assert.Equal(DBNull.Value, row("DepartmentID"))
        Assert.Equal(New Byte() {1, 2, 3}, row("ContactPicture"))

        row("ContactPhone") = "556"
        row("DepartmentID") = Guid.NewGuid()
        Assert.Equal(1, adapter.Update(contacts))
        adapter.Fill(contacts)
        Assert.Equal("556", contacts.Rows.Find(id)("ContactPhone"))

        ' Delete only marks the row; Update sends the DELETE.
        contacts.Rows.Find(id).Delete()
        Assert.Equal(1, adapter.Update(contacts))
        Assert.Empty(adapter.GetData().Rows)
    End Sub

    <Fact>
    Public Sub UpdatesOfRowsChangedInTheDatabaseSinceTheyWereReadAreRefused()
        Dim contactAdapter As New xContactTableAdapter
        Dim contactID As Guid = Guid.NewGuid()
        InsertContact(contactAdapter, contactID)
        Dim contacts As SelreVex.dsxContact.xContactDataTable = contactAdapter.GetData()
        Dim menuAdapter As New appMainMenuTableAdapter
        Dim menuID As Guid = Guid.NewGuid()
        menuAdapter.Insert(menuID, "Users", "User list", 1, 2, 3, Nothing, True)
        Dim menu As SelreVex.dsappConfiguration.appMainMenuDataTable = menuAdapter.GetData()

        ' Changes made behind the adapters, to columns neither edit touches; ContactNote alone is
        ' enough to make the contact update match no row.
        Execute("UPDATE xContact SET ContactNote = 'changed'")
        Execute("UPDATE appMainMenu SET MainMenuOrder = 9")
        contacts.Rows.Find(contactID)("ContactPhone") = "557"
        menu.Rows.Find(menuID)("MainMenuKey") = "People"

        ' An update that affects no row raises DBConcurrencyException.
        Assert.Throws(Of DBConcurrencyException)(Function() contactAdapter.Update(contacts))
        Assert.Throws(Of DBConcurrencyException)(Function() menuAdapter.Update(menu))
        ' Delete reports a stale match as 0 rows rather than throwing.
        Assert.Equal(0, menuAdapter.Delete(menuID, "Users", "User list", 1, 2, 3, True))
    End Sub

    <Fact>
    Public Sub AnInsertOfAnExistingKeyIsRefused()
        Dim adapter As New xContactTableAdapter
        Dim id As Guid = Guid.NewGuid()
        InsertContact(adapter, id)

        ' The duplicate key fails in the database and leaves one row.
        Assert.Throws(Of SqlClient.SqlException)(Function() InsertContact(adapter, id))
        Assert.Single(adapter.GetData().Rows)
    End Sub

End Class
