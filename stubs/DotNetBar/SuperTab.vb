' Stand-in for DevComponents DotNetBar: the tab control of the about box. One header per item of
' Tabs, in their order, on the left; a click on a header shows that item's AttachedControl.

Public Class BaseItem
    Public Property Name As String
    Public Property Text As String
    Public Property Visible As Boolean = True
    Public Property AutoHide As Boolean
End Class

Public Class SuperTabItem
    Inherits BaseItem

    Public Property AttachedControl As Control
    Public Property GlobalItem As Boolean
End Class

Public Class SuperTabControlBox
    Inherits BaseItem

    Public ReadOnly Property CloseBox As New BaseItem
    Public ReadOnly Property MenuBox As New BaseItem
    Public ReadOnly Property SubItems As New List(Of BaseItem)
End Class

Public Class SuperTabControlPanel
    Inherits Panel

    Public Property TabItem As SuperTabItem
End Class

Public Class SuperTabControl
    Inherits Control
    Implements ISupportInitialize

    ' The headers stand left of the panels, which the designer places 93 pixels in.
    Private ReadOnly m_Headers As New FlowLayoutPanel With {.Dock = DockStyle.Left, .Width = 93, .FlowDirection = FlowDirection.TopDown}
    Private m_SelectedTabIndex As Integer

    Public ReadOnly Property ControlBox As New SuperTabControlBox
    Public ReadOnly Property Tabs As New List(Of BaseItem)
    Public Property FixedTabSize As Size
    Public Property ReorderTabsEnabled As Boolean
    Public Property SelectedTabFont As Font
    Public Property TabAlignment As eTabStripAlignment
    Public Property TabFont As Font
    Public Property TabStyle As eSuperTabStyle

    Public Property SelectedTabIndex As Integer
        Get
            Return m_SelectedTabIndex
        End Get
        Set(ByVal value As Integer)
            m_SelectedTabIndex = value
            For i As Integer = 0 To m_Headers.Controls.Count - 1
                CType(Tabs(i), SuperTabItem).AttachedControl.Visible = (i = value)
                m_Headers.Controls(i).Font = If(i = value, SelectedTabFont, TabFont)
            Next
        End Set
    End Property

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    ' Builds the headers once the designer has filled Tabs, then shows the selected tab.
    Public Sub EndInit() Implements ISupportInitialize.EndInit
        For Each item As SuperTabItem In Tabs
            Dim header As New Button With {.Name = item.Name, .Text = item.Text, .Size = New Size(m_Headers.Width - 6, FixedTabSize.Height)}
            AddHandler header.Click, Sub() SelectedTabIndex = Tabs.IndexOf(item)
            m_Headers.Controls.Add(header)
        Next
        Controls.Add(m_Headers)
        m_Headers.SendToBack()
        SelectedTabIndex = m_SelectedTabIndex
    End Sub
End Class
