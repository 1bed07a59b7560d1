' Stand-in for the Infragistics WinForms controls: UltraTree of Infragistics.Win.UltraWinTree,
' shown through a System.Windows.Forms.TreeView.
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports Infragistics.Win

Namespace Win.UltraWinTree

    ''' <summary>
    ''' Carries no data here, while the Infragistics SelectEventArgs gives the newly selected nodes
    ''' through NewSelections.
    ''' </summary>
    Public Class SelectEventArgs
        Inherits EventArgs
    End Class

    Public Class UltraTreeNode
        Private m_visible As Boolean = True
        Public ReadOnly Property Nodes As New TreeNodesCollection(Me)
        Public Property Text As String
        Friend Parent As Object

        ''' <summary>A hidden node is not shown in the tree.</summary>
        Public Property Visible As Boolean
            Get
                Return m_visible
            End Get
            Set(ByVal value As Boolean)
                m_visible = value
                TreeNodesCollection.RenderTree(Parent)
            End Set
        End Property
    End Class

    Public Class TreeNodesCollection
        Inherits Collection(Of UltraTreeNode)

        Private ReadOnly m_owner As Object

        Sub New(ByVal owner As Object)
            m_owner = owner
        End Sub

        Public Sub AddRange(ByVal nodes() As UltraTreeNode)
            For Each node As UltraTreeNode In nodes
                node.Parent = m_owner
                Add(node)
            Next
            RenderTree(m_owner)
        End Sub

        ''' <summary>Shows the tree again once any node under it changed.</summary>
        Friend Shared Sub RenderTree(ByVal owner As Object)
            While TypeOf owner Is UltraTreeNode
                owner = CType(owner, UltraTreeNode).Parent
            End While
            If owner IsNot Nothing Then CType(owner, UltraTree).Render()
        End Sub
    End Class

    ''' <summary>
    ''' A tree of nodes; selecting a node raises AfterSelect and makes it the ActiveNode. The node
    ''' that TreeView selects by itself when it takes focus raises no AfterSelect.
    ''' </summary>
    Public Class UltraTree
        Inherits TreeView
        Implements ISupportInitialize

        Public Shadows Event AfterSelect(ByVal sender As Object, ByVal e As SelectEventArgs)

        Public Shadows ReadOnly Property Nodes As TreeNodesCollection
        Private m_takingFocus As Boolean
        ''' <summary>
        ''' These three properties are only stored and change nothing on screen, while on an
        ''' UltraTree they set the focus rectangle, the image transparency and the connector line
        ''' colour.
        ''' </summary>
        Public Property DrawsFocusRect As DefaultableBoolean
        Public Property ImageTransparentColor As Color
        Public Property NodeConnectorColor As Color

        Sub New()
            Nodes = New TreeNodesCollection(Me)
        End Sub

        Public ReadOnly Property ActiveNode As UltraTreeNode
            Get
                Return If(SelectedNode Is Nothing, Nothing, CType(SelectedNode.Tag, UltraTreeNode))
            End Get
        End Property

        Friend Sub Render()
            MyBase.Nodes.Clear()
            AddVisible(MyBase.Nodes, Nodes)
        End Sub

        Private Shared Sub AddVisible(ByVal shown As TreeNodeCollection, ByVal nodes As TreeNodesCollection)
            For Each node As UltraTreeNode In nodes
                If Not node.Visible Then Continue For
                Dim treeNode As TreeNode = shown.Add(node.Text)
                treeNode.Tag = node
                AddVisible(treeNode.Nodes, node.Nodes)
            Next
        End Sub

        Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
            m_takingFocus = True
            Try
                MyBase.OnGotFocus(e)
            Finally
                m_takingFocus = False
            End Try
        End Sub

        Protected Overrides Sub OnAfterSelect(ByVal e As TreeViewEventArgs)
            MyBase.OnAfterSelect(e)
            If Not m_takingFocus Then RaiseEvent AfterSelect(Me, New SelectEventArgs)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
