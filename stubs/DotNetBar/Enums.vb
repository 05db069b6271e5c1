' Stands in for the DevComponents control library: enumerations and plain value holders.
Namespace DotNetBar
    Public Enum eCornerType
        Square
        Rounded
    End Enum

    Public Enum eStyleBorderType
        Solid
        Etched
    End Enum

    Public Enum eStyleTextAlignment
        Near
        Center
    End Enum

    Public Enum eColorSchemePart
        PanelText
        PanelBorder
        PanelBackground
        PanelBackground2
        ItemSeparator
    End Enum

    Public Enum eDotNetBarStyle
        Office2007
        Office2010
        Metro
        OfficeMobile2014
        StyleManager
        StyleManagerControlled
    End Enum

    ' The first fourteen follow the order of the style list in the settings dialog.
    Public Enum eStyle
        Office2007Blue
        Office2007Silver
        Office2007Black
        Office2007VistaGlass
        Office2010Silver
        Office2010Blue
        Office2010Black
        Windows7Blue
        VisualStudio2010Blue
        Office2013
        VisualStudio2012Light
        VisualStudio2012Dark
        OfficeMobile2014
        Office2016
        Metro
    End Enum

    Public Enum eButtonColor
        OrangeWithBackground
        BlueWithBackground
        Orange
        BlackWithAlpha
    End Enum

    Public Enum eButtonStyle
        [Default]
        ImageAndText
    End Enum

    Public Enum eImagePosition
        Left
        Bottom
    End Enum

    Public Enum eSymbolSet
        Awesome
        Material
    End Enum

    ' Values are the Keys combination they stand for.
    Public Enum eShortcut
        CtrlN = Keys.Control Or Keys.N
    End Enum

    Public Enum eGrabHandleStyle
        None
        NotchedLines
    End Enum

    Public Enum eCheckBoxStyle
        CheckBox
        RadioButton
    End Enum

    ' Values give the column (value Mod 3) and row (value \ 3) of the spot on the owner.
    Public Enum eToastPosition
        MiddleCenter = 4
        BottomCenter = 7
    End Enum

    Public Enum eToastGlowColor
        Blue
        Red
        Green
    End Enum

    Public Enum eMenuVisibility
        VisibleAlways
    End Enum

    Public Enum eBorderSide
        None
    End Enum

    Public Enum eOrientation
        Horizontal
        Vertical
    End Enum

    Public Enum eWizardStyle
        [Default]
        Office2007
    End Enum

    Public Enum eWizardButtonState
        Auto
        [True]
        [False]
    End Enum

    Public Enum eTooltipColor
        VistaToolTip
    End Enum

    Public Enum eTabStripAlignment
        Left
    End Enum

    Public Enum eSuperTabStyle
        Office2010BackstageBlue
    End Enum

    Public Enum eSuperTabLayoutType
        MultiLine
    End Enum

    ' Look settings of an element; only kept.
    Public Class ElementStyle
        ''' <summary>
        ''' Nothing reads these values in this stub, while in DotNetBar an ElementStyle decides how
        ''' the element's background, border and text are drawn.
        ''' </summary>
        Public Property [Class] As String = ""
        Public Property CornerType As eCornerType
        Public Property CornerDiameter As Integer
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BackColorGradientAngle As Integer
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BorderTop As eStyleBorderType
        Public Property BorderBottom As eStyleBorderType
        Public Property BorderLeft As eStyleBorderType
        Public Property BorderRight As eStyleBorderType
        Public Property BorderTopWidth As Integer
        Public Property BorderBottomWidth As Integer
        Public Property BorderLeftWidth As Integer
        Public Property BorderRightWidth As Integer
        Public Property BorderColor As Color
        Public Property BorderTopColor As Color
        Public Property BorderBottomColor As Color
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property TextAlignment As eStyleTextAlignment
        Public Property TextLineAlignment As eStyleTextAlignment
        Public Property TextColor As Color
        Public Property TextColorSchemePart As eColorSchemePart
        Public Property PaddingLeft As Integer
    End Class

    Public Class SuperTooltipInfo
        ''' <summary>
        ''' Only held here, where nothing shows them as a tooltip, unlike DotNetBar's SuperTooltip.
        ''' </summary>
        Public Property HeaderText As String
        Public Property BodyText As String
        Public Property FooterText As String
        Public Property BodyImage As Image
        Public Property FooterImage As Image
        Public Property Color As eTooltipColor

        Public Sub New(headerText As String, bodyText As String, footerText As String, bodyImage As Image, footerImage As Image, color As eTooltipColor)
            Me.HeaderText = headerText
            Me.BodyText = bodyText
            Me.FooterText = footerText
            Me.BodyImage = bodyImage
            Me.FooterImage = footerImage
            Me.Color = color
        End Sub
    End Class
End Namespace

Namespace DotNetBar.Controls
    ' Default, Green, Orange, Red, Yellow, Magenta as in the colour lists of the settings dialog.
    Public Enum ePanelColorTable
        [Default]
        Green
        Orange
        Red
        Yellow
        Magenta
    End Enum

    Public Enum eWarningBoxColorScheme
        [Default]
        Orange
    End Enum

    Public Enum eAlertPosition
        TopRight
        BottomRight
    End Enum

    Public Enum eDesktopAlertColor
        Gray
        Purple
        Red
    End Enum
End Namespace

Namespace DotNetBar.Metro.ColorTables
    Public Class MetroColorGeneratorParameters
        ''' <summary>
        ''' Only held here, where StyleManager applies nothing; in DotNetBar the style manager
        ''' derives the Metro colour scheme from these two colours.
        ''' </summary>
        Public Property CanvasColor As Color
        Public Property BaseColor As Color

        Public Sub New(canvasColor As Color, baseColor As Color)
            Me.CanvasColor = canvasColor
            Me.BaseColor = baseColor
        End Sub
    End Class
End Namespace
