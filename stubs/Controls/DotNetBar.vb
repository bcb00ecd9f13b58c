' Stand-in for the DotNetBar control library (not to be had here): the enums, items, style
' holders, form, style manager, button and label that the program's designers use, on WinForms.
Namespace DevComponents.DotNetBar

    Public Enum eButtonColor
        BlueOrb
        BlueWithBackground
        Office2007WithBackground
        OrangeWithBackground
    End Enum

    Public Enum eCheckBoxStyle
        CheckBox
        RadioButton
    End Enum

    Public Enum eColorSchemePart
        PanelBackground
        PanelBackground2
        PanelBorder
        PanelText
    End Enum

    Public Enum eCornerType
        Square
        Rounded
    End Enum

    Public Enum eDotNetBarStyle
        Metro
        Office2007
        Office2010
        OfficeMobile2014
        StyleManagerControlled
        Windows7
    End Enum

    Public Enum eImagePosition
        Right
    End Enum

    Public Enum eStyle
        Metro
    End Enum

    Public Enum eStyleBorderType
        Solid
    End Enum

    Public Enum eStyleTextAlignment
        Near
        Center
    End Enum

    Public Enum eSuperTabStyle
        Office2010BackstageBlue
    End Enum

    ''' <summary>
    ''' The look of a control's background, border or caption; it holds what the designer sets.
    ''' </summary>
    Public Class ElementStyle
        Public Property [Class] As String
        Public Property CornerType As eCornerType
        Public Property CornerDiameter As Integer
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorGradientAngle As Integer
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderBottomWidth As Integer
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderLeftWidth As Integer
        Public Property BorderRight As eStyleBorderType
        Public Property BorderRightWidth As Integer
        Public Property BorderTop As eStyleBorderType
        Public Property BorderTopWidth As Integer
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextLineAlignment As eStyleTextAlignment
        Public Property TextColorSchemePart As eColorSchemePart
    End Class

    Public Class BaseItem
        Inherits Component

        Public Property Name As String
        Public Property Text As String
        Public ReadOnly Property SubItems As New SubItemsCollection
    End Class

    Public Class SubItemsCollection
        Inherits ObjectModel.Collection(Of BaseItem)

        Public Sub AddRange(ByVal items As BaseItem())
            For Each item As BaseItem In items
                Add(item)
            Next
        End Sub
    End Class

    Public Class LabelItem
        Inherits BaseItem

        Public Property ImagePosition As eImagePosition
        Public Property PaddingBottom As Integer
    End Class

    Public Class StyleManager
        Inherits Component

        ''' <summary>
        ''' Only adds itself to the container; nothing here reads ManagerStyle or
        ''' MetroColorParameters, so unlike the library's StyleManager it restyles no form.
        ''' </summary>
        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ManagerStyle As eStyle
        Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters
    End Class

    ''' <summary>
    ''' A push button that shows its Tooltip when the pointer rests on it.
    ''' </summary>
    Public Class ButtonX
        Inherits Button

        Private ReadOnly tip As New ToolTip
        Private tipText As String

        ''' <summary>
        ''' These style and symbol properties are only stored; the WinForms Button draws none of
        ''' them, unlike the library's ButtonX.
        ''' </summary>
        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
        Public Property SubItemsExpandWidth As Integer
        Public Property Symbol As String
        Public Property SymbolSize As Single

        Public Property Tooltip As String
            Get
                Return tipText
            End Get
            Set(ByVal value As String)
                tipText = value
                tip.SetToolTip(Me, value)
            End Set
        End Property
    End Class

    Public Class LabelX
        Inherits Label

        ''' <summary>
        ''' Only held: this Label never paints with BackgroundStyle, unlike the library's LabelX,
        ''' which draws its background and border from it.
        ''' </summary>
        Public ReadOnly Property BackgroundStyle As New ElementStyle
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Metro

    Public Class MetroForm
        Inherits Form
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Metro.ColorTables

    Public Structure MetroColorGeneratorParameters
        Private ReadOnly canvasColor As Color
        Private ReadOnly baseColor As Color

        Public Sub New(ByVal canvasColor As Color, ByVal baseColor As Color)
            Me.canvasColor = canvasColor
            Me.baseColor = baseColor
        End Sub
    End Structure

End Namespace
