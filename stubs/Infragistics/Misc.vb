' Stand-in for the Infragistics WinForms controls: the label and group boxes of
' Infragistics.Win.Misc and the status bar of Infragistics.Win.UltraWinStatusBar.
Imports System.ComponentModel

Namespace Win.Misc

    Public Enum GroupBoxCaptionAlignment
        [Default]
        Center
    End Enum

    Public Enum GroupBoxHeaderPosition
        [Default]
        TopOutsideBorder
    End Enum

    Public Class UltraLabel
        Inherits Label
    End Class

    ''' <summary>A group box whose caption is its Text.</summary>
    Public Class UltraExpandableGroupBox
        Inherits GroupBox
        Implements ISupportInitialize

        ''' <summary>
        ''' CaptionAlignment, HeaderPosition and ExpandedSize are only stored here and nothing
        ''' collapses or expands the box, unlike Infragistics, whose expandable group box collapses
        ''' and expands.
        ''' </summary>
        Public Property CaptionAlignment As GroupBoxCaptionAlignment
        Public Property HeaderPosition As GroupBoxHeaderPosition
        Public Property ExpandedSize As Size

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class UltraExpandableGroupBoxPanel
        Inherits Panel
    End Class

End Namespace

Namespace Win.UltraWinStatusBar

    Public Class UltraStatusPanel
        Inherits ToolStripStatusLabel
    End Class

    Public Class StatusPanelsCollection
        Private ReadOnly m_bar As UltraStatusBar

        Sub New(ByVal bar As UltraStatusBar)
            m_bar = bar
        End Sub

        Public Sub AddRange(ByVal panels() As UltraStatusPanel)
            m_bar.Items.AddRange(panels)
        End Sub
    End Class

    ''' <summary>A status bar showing each panel's text.</summary>
    Public Class UltraStatusBar
        Inherits StatusStrip
        Implements ISupportInitialize

        Public ReadOnly Property Panels As StatusPanelsCollection

        Sub New()
            Panels = New StatusPanelsCollection(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
