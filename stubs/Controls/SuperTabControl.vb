' Stand-in for the DotNetBar tab control: a strip with one header a tab above the panel of the
' selected tab; a tab whose item is disabled can't be selected.
Namespace DevComponents.DotNetBar

    Public Class SuperTabControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly strip As New ToolStrip With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden}
        Private selected As Integer

        Public ReadOnly Property ControlBox As New SuperTabControlBox
        Public ReadOnly Property Tabs As New SubItemsCollection
        Public Property ReorderTabsEnabled As Boolean
        Public Property SelectedTabFont As Font
        Public Property TabFont As Font
        Public Property TabHorizontalSpacing As Integer
        Public Property TabStyle As eSuperTabStyle

        Public Sub New()
            Controls.Add(strip)
        End Sub

        Public Property SelectedTabIndex As Integer
            Get
                Return selected
            End Get
            Set(ByVal value As Integer)
                If value < Tabs.Count AndAlso Not CType(Tabs(value), SuperTabItem).Enabled Then Return
                selected = value
                ShowTabs()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ShowTabs()
        End Sub

        ''' <summary>
        ''' Lays out one header a tab and shows only the selected tab's panel. The strip goes to the
        ''' back, so it docks first and the panels fill what is left under it.
        ''' </summary>
        Private Sub ShowTabs()
            strip.Items.Clear()
            If TabFont IsNot Nothing Then strip.Font = TabFont
            For index As Integer = 0 To Tabs.Count - 1
                Dim tab As SuperTabItem = CType(Tabs(index), SuperTabItem)
                Dim header As New ToolStripButton(tab.Text) With {.Enabled = tab.Enabled, .Checked = index = selected}
                If index = selected AndAlso SelectedTabFont IsNot Nothing Then header.Font = SelectedTabFont
                Dim target As Integer = index
                AddHandler header.Click, Sub() SelectedTabIndex = target
                strip.Items.Add(header)
                If tab.AttachedControl IsNot Nothing Then tab.AttachedControl.Visible = index = selected
            Next
            strip.SendToBack()
        End Sub
    End Class

    Public Class SuperTabControlBox
        Inherits BaseItem

        Public ReadOnly Property MenuBox As New BaseItem
        Public ReadOnly Property CloseBox As New BaseItem
    End Class

    Public Class SuperTabItem
        Inherits BaseItem

        Public Property AttachedControl As Control
        Public Property Enabled As Boolean = True
        Public Property GlobalItem As Boolean
    End Class

    Public Class SuperTabControlPanel
        Inherits Panel

        Public Property TabItem As SuperTabItem
    End Class

End Namespace
