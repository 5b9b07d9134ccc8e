' Stand-in for the DevComponents DotNetBar toolkit, which no registry serves: each control is the
' nearest Windows Forms control with the members GARDELIN uses.
Imports System.ComponentModel
Imports DevComponents.DotNetBar.Metro

Namespace DevComponents.DotNetBar

    Public Class Office2007Form
        Inherits Form
        Public Property EnableGlass As Boolean
    End Class

    Public Class ButtonX
        Inherits Button
        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
    End Class

    Public Class LabelX
        Inherits Label
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property SingleLineColor As Color
    End Class

    Public Class MessageBoxEx
        Public Shared Property EnableGlass As Boolean

        Public Shared Function Show(text As String, Optional caption As String = "", Optional buttons As MessageBoxButtons = MessageBoxButtons.OK) As DialogResult
            Return MessageBox.Show(text, caption, buttons)
        End Function
    End Class

    ''' <summary>A menu bar: each ButtonItem is an entry and its sub-items drop down from it.</summary>
    Public Class RibbonBar
        Inherits MenuStrip
        Public Shadows ReadOnly Property Items As New SubItemsCollection
        Public Property AutoOverflowEnabled As Boolean
        Public Property ContainerControlProcessDialogKey As Boolean
        Public Property DragDropSupport As Boolean
        Public Property LicenseKey As String
        Public Property Style As eDotNetBarStyle
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property BackgroundMouseOverStyle As New ElementStyle
        Public ReadOnly Property TitleStyle As New ElementStyle
        Public ReadOnly Property TitleStyleMouseOver As New ElementStyle

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If MyBase.Items.Count = 0 Then
                For Each item In Items
                    MyBase.Items.Add(Entry(item))
                Next
            End If
        End Sub

        Private Shared Function Entry(item As BaseItem) As ToolStripItem
            Dim shown As ToolStripItem
            If TypeOf item Is LabelItem Then
                shown = New ToolStripLabel(item.Text)
            Else
                Dim menu As New ToolStripMenuItem(item.Text)
                For Each subItem In item.SubItems
                    menu.DropDownItems.Add(Entry(subItem))
                Next
                If item.SubItems.Count = 0 Then AddHandler menu.Click, Sub() item.RaiseClick()
                shown = menu
            End If
            shown.Enabled = item.Enabled
            item.Shown = shown
            Return shown
        End Function
    End Class

    ''' <summary>A row of tabs over panels; choosing a tab shows the panel of its SuperTabItem.</summary>
    Public Class SuperTabControl
        Inherits Control
        Implements ISupportInitialize
        Private ReadOnly strip As New ToolStrip With {.Dock = DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden}
        Private _selectedTabIndex As Integer
        Public ReadOnly Property Tabs As New SubItemsCollection
        Public ReadOnly Property ControlBox As New SuperTabControlBox
        Public Property ReorderTabsEnabled As Boolean
        Public Property SelectedTabFont As Font
        Public Property TabFont As Font

        Public Sub New()
            Controls.Add(strip)
            Tabs.Added = Sub(tab)
                             Dim button As New ToolStripButton(tab.Text)
                             AddHandler button.Click, Sub() SelectedTabIndex = Tabs.IndexOf(tab)
                             tab.Shown = button
                             strip.Items.Add(button)
                         End Sub
        End Sub

        Public Property SelectedTabIndex As Integer
            Get
                Return _selectedTabIndex
            End Get
            Set(value As Integer)
                _selectedTabIndex = value
                For i = 0 To Tabs.Count - 1
                    Dim tab As SuperTabItem = Tabs(i)
                    CType(tab.Shown, ToolStripButton).Checked = (i = value)
                    If tab.AttachedControl IsNot Nothing Then tab.AttachedControl.Visible = (i = value)
                Next
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ' The tab strip is docked first, so that the panels fill the space below it.
            strip.SendToBack()
            SelectedTabIndex = _selectedTabIndex
        End Sub
    End Class

    Public Class SuperTabControlPanel
        Inherits Panel
        Public Property TabItem As SuperTabItem
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Controls

    Public Class ListViewEx
        Inherits ListView
        Public ReadOnly Property Border As New ElementStyle
        Public Property DisabledBackColor As Color
    End Class

    Public Class TextBoxX
        Inherits TextBox
        Public ReadOnly Property Border As New ElementStyle
        Public Property DisabledBackColor As Color
        Public Property PreventEnterBeep As Boolean
        Public Property WatermarkText As String
    End Class

    ''' <summary>Draws each entry with its text, as the owner-drawn mode that the forms set needs.</summary>
    Public Class ComboBoxEx
        Inherits ComboBox
        Public Property Style As eDotNetBarStyle

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then
                TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.Left)
            End If
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    Public Class GroupPanel
        Inherits Panel
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property DisabledBackColor As Color
        Public ReadOnly Property Style As New ElementStyle
        Public ReadOnly Property StyleMouseDown As New ElementStyle
        Public ReadOnly Property StyleMouseOver As New ElementStyle
    End Class

    Public Class Line
        Inherits Control

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.DrawLine(SystemPens.ControlDark, 0, Height \ 2, Width, Height \ 2)
        End Sub
    End Class

    Public Class ReflectionLabel
        Inherits Label
        Public ReadOnly Property BackgroundStyle As New ElementStyle
    End Class

    Public Class WarningBox
        Inherits Label
        Public Property CloseButtonVisible As Boolean
        Public Property OptionsButtonVisible As Boolean

        Public Sub New()
            ImageAlign = ContentAlignment.TopLeft
            Padding = New Padding(20, 0, 0, 0)
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Metro

    Public Enum eMetroTileColor
        [Default]
        CustomTheme
    End Enum

    Public Class MetroTileItem
        Inherits BaseItem
        Public Property Symbol As String
        Public Property SymbolColor As Color
        Public Property SymbolSet As eSymbolSet
        Public Property TileColor As eMetroTileColor
        Public ReadOnly Property TileStyle As New ElementStyle
        Public Property TitleText As String
        Public Property TileSize As New Size(150, 75)
    End Class

    ''' <summary>Shows its tiles, and those of its ItemContainers, as buttons that raise Click.</summary>
    Public Class MetroTilePanel
        Inherits FlowLayoutPanel
        Public ReadOnly Property Items As New SubItemsCollection
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property ContainerControlProcessDialogKey As Boolean
        Public Property DragDropSupport As Boolean
        Public Property HorizontalItemAlignment As eHorizontalItemsAlignment
        Public Property ItemSpacing As Integer = 4
        Public Property LicenseKey As String
        Public Property Style As eDotNetBarStyle

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If Controls.Count = 0 Then
                For Each item In Items
                    For Each tile In If(TypeOf item Is MetroTileItem, {item}, item.SubItems)
                        AddTile(tile)
                    Next
                Next
            End If
        End Sub

        Private Sub AddTile(tile As MetroTileItem)
            Dim button As New Button With {.Text = tile.TitleText, .Size = tile.TileSize, .FlatStyle = FlatStyle.Flat,
                .Margin = New Padding(ItemSpacing \ 2)}
            If Not tile.TileStyle.BackColor2.IsEmpty Then button.BackColor = tile.TileStyle.BackColor2
            AddHandler button.Click, Sub() tile.RaiseClick()
            tile.Shown = button
            Controls.Add(button)
        End Sub
    End Class

End Namespace
