' Stand-in for the DevComponents DotNetBar toolkit, which no registry serves: the items, styles
' and enums that GARDELIN uses. Styling members are plain properties that change nothing.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace DevComponents.DotNetBar

    Public Enum eCornerType
        Square
        Rounded
    End Enum

    Public Enum eButtonColor
        OrangeWithBackground
    End Enum

    Public Enum eDotNetBarStyle
        Office2007
        Metro
        StyleManagerControlled
    End Enum

    Public Enum eColorSchemePart
        PanelBackground
        PanelBackground2
        PanelBorder
        PanelText
    End Enum

    Public Enum eStyleBorderType
        Solid
    End Enum

    Public Enum eStyleTextAlignment
        Near
        Center
    End Enum

    Public Enum eSymbolSet
        Material
    End Enum

    Public Enum eStyle
        Metro
    End Enum

    Public Enum eHorizontalItemsAlignment
        Center
    End Enum

    Public Class ElementStyle
        Public Property [Class] As String
        Public Property CornerType As eCornerType
        Public Property CornerDiameter As Integer
        Public Property BackColor2 As Color
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorGradientAngle As Integer
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderRight As eStyleBorderType
        Public Property BorderTop As eStyleBorderType
        Public Property BorderBottomWidth As Integer
        Public Property BorderLeftWidth As Integer
        Public Property BorderRightWidth As Integer
        Public Property BorderTopWidth As Integer
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextLineAlignment As eStyleTextAlignment
        Public Property TextColorSchemePart As eColorSchemePart
    End Class

    ''' <summary>A list of items that tells its owner of each item added.</summary>
    Public Class SubItemsCollection
        Inherits Collection(Of BaseItem)
        Friend Added As Action(Of BaseItem)

        Public Sub AddRange(items As BaseItem())
            For Each entry As BaseItem In items
                Add(entry)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BaseItem)
            MyBase.InsertItem(index, item)
            If Added IsNot Nothing Then Added(item)
        End Sub
    End Class

    ''' <summary>An item without a window of its own; its container shows it as a control.</summary>
    Public Class BaseItem
        Inherits Component
        Private _text As String = ""
        Private _enabled As Boolean = True
        ''' <summary>The control or menu entry that shows this item, once its container made one.</summary>
        Friend Shown As Object

        Public Event Click As EventHandler
        Public Property Name As String
        Public Property GlobalItem As Boolean
        Public ReadOnly Property SubItems As New SubItemsCollection

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                If Shown IsNot Nothing Then Shown.Text = value
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                If Shown IsNot Nothing Then Shown.Enabled = value
            End Set
        End Property

        Public Sub RaiseClick()
            If _enabled Then RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class ButtonItem
        Inherits BaseItem
        Public Property Symbol As String
        Public Property SubItemsExpandWidth As Integer
    End Class

    Public Class LabelItem
        Inherits BaseItem
    End Class

    Public Class CheckBoxItem
        Inherits BaseItem
    End Class

    Public Class ItemContainer
        Inherits BaseItem
        Public Property MultiLine As Boolean
        Public Property TitleText As String
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property TitleStyle As New ElementStyle
    End Class

    Public Class SuperTabItem
        Inherits BaseItem
        Public Property AttachedControl As Control
    End Class

    Public Class SuperTabControlBox
        Inherits BaseItem
        Public ReadOnly Property CloseBox As New BaseItem
        Public ReadOnly Property MenuBox As New BaseItem
    End Class

    Public Class StyleManager
        Inherits Component
        Public Property ManagerColorTint As Color
        Public Property ManagerStyle As eStyle
        Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Metro.ColorTables
    Public Class MetroColorGeneratorParameters
        Public Sub New(canvasColor As Color, baseColor As Color)
        End Sub
    End Class
End Namespace

Namespace DevComponents.Editors
    ''' <summary>A combo box entry that shows and returns its Text.</summary>
    Public Class ComboItem
        Public Property Text As String

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class
End Namespace
