' Stand-in for DevComponents DotNetBar (the real library is not to be had): the enums and style
' objects the designer code sets. The style objects only hold the values set on them.
Imports System.ComponentModel

Namespace Global.DevComponents.DotNetBar
    Public Enum eStyle
        Office2007Blue
        Metro
    End Enum
    Public Enum eDotNetBarStyle
        OfficeXP
        Office2007
        StyleManagerControlled
        Metro
    End Enum
    Public Enum eCornerType
        Square
        Rounded
    End Enum
    Public Enum eBorderType
        None
        SingleLine
    End Enum
    <Flags>
    Public Enum eBorderSide
        None = 0
        Left = 1
        Right = 2
        Top = 4
        Bottom = 8
    End Enum
    Public Enum eStyleBorderType
        None
        Solid
    End Enum
    Public Enum eColorSchemePart
        None
        PanelBackground
        PanelBackground2
        PanelBorder
        PanelText
    End Enum
    Public Enum eStyleTextAlignment
        Near
        Center
        Far
    End Enum
    Public Enum eTabStripStyle
        Flat
        Metro
    End Enum
    Public Enum eTabLayoutType
        FitContainer
        FixedWithNavigationBox
    End Enum
    Public Enum eButtonColor
        Orange
        Blue
    End Enum

    ''' <summary>Holds one colour, as DotNetBar's styles hand out colour holders.</summary>
    Public Class ColorEx
        Public Property Color As Color
    End Class

    ''' <summary>Holds the style values the designer sets on panels, labels and buttons.</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class ElementStyle
        Public ReadOnly Property BackColor1 As New ColorEx
        Public ReadOnly Property BorderColor As New ColorEx
        Public Property Border As eBorderType
        Public Property BorderSide As eBorderSide
        Public Property GradientAngle As Integer
        Public Property CornerType As eCornerType
        Public Property CornerDiameter As Integer
        Public Property BackColor2SchemePart As eColorSchemePart
        Public Property BackColorSchemePart As eColorSchemePart
        Public Property BorderColorSchemePart As eColorSchemePart
        Public Property TextColorSchemePart As eColorSchemePart
        Public Property BackColorGradientAngle As Integer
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
    End Class

    ''' <summary>Sets the application's look; here it only keeps its settings.</summary>
    Public Class StyleManager
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub
        Public Property ManagerStyle As eStyle
        Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters
    End Class
End Namespace

Namespace Global.DevComponents.DotNetBar.Metro.ColorTables
    Public Class MetroColorGeneratorParameters
        Public Sub New(ByVal canvasColor As Color, ByVal baseColor As Color)
            Me.CanvasColor = canvasColor
            Me.BaseColor = baseColor
        End Sub
        Public ReadOnly Property CanvasColor As Color
        Public ReadOnly Property BaseColor As Color
    End Class
End Namespace
