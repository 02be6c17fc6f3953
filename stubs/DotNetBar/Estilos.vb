' Stand-in for DevComponents DotNetBar (DevComponents.DotNetBar.dll): the style objects, enums and
' components that the form designers set. They only change looks, so they are kept as plain values.
Namespace DevComponents.DotNetBar

    Public Enum eCornerType
        Square
    End Enum

    Public Enum eDotNetBarStyle
        OfficeXP
        Office2007
        Office2010
        StyleManagerControlled
    End Enum

    Public Enum eButtonColor
        Blue
        BlueOrb
        BlueWithBackground
        Magenta
        Office2007WithBackground
        Orange
    End Enum

    Public Enum eImagePosition
        Right
    End Enum

    Public Enum eButtonTextAlignment
        Left
    End Enum

    Public Enum eStyle
        Metro
    End Enum

    Public Enum eColorSchemePart
        ItemText
        PanelBackground
        PanelText
    End Enum

    Public Enum eBorderType
        SingleLine
        RaisedInner
    End Enum

    ''' <summary>Background and border settings of a LabelX, TextBoxX or AdvTree.</summary>
    Public Class ElementStyle
        Inherits System.ComponentModel.Component
        Public Property [Class] As String = ""
        Public Property Name As String = ""
        Public Property CornerType As eCornerType
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property TextColor As Color
        Public Property MarginTop As Integer
        Public Property MarginBottom As Integer
        Public Property MarginLeft As Integer
        Public Property MarginRight As Integer
        Public Property PaddingTop As Integer
        Public Property PaddingLeft As Integer
        Public Property PaddingRight As Integer
    End Class

    ''' <summary>A colour given either directly or as a part of the colour scheme.</summary>
    Public Class ColorEx
        Public Property Color As Color
        Public Property ColorSchemePart As eColorSchemePart
    End Class

    ''' <summary>Style of an ExpandablePanel body or title.</summary>
    Public Class ItemStyleEx
        Public Property Alignment As StringAlignment
        Public ReadOnly Property BackColor1 As New ColorEx
        Public ReadOnly Property BackColor2 As New ColorEx
        Public ReadOnly Property BorderColor As New ColorEx
        Public ReadOnly Property ForeColor As New ColorEx
        Public Property Border As eBorderType
        Public Property GradientAngle As Integer
    End Class

    ''' <summary>Rounded corners of a ButtonX.</summary>
    Public Class RoundRectangleShapeDescriptor
        Public Property CornerSize As Integer
        Public Sub New(cornerSize As Integer)
            Me.CornerSize = cornerSize
        End Sub
    End Class

    ''' <summary>Application-wide colour style of the DotNetBar controls.</summary>
    Public Class StyleManager
        Inherits System.ComponentModel.Component
        Public Property ManagerStyle As eStyle
        Public Property MetroColorParameters As Metro.ColorTables.MetroColorGeneratorParameters
        Public Sub New(container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub
    End Class

End Namespace

Namespace DevComponents.DotNetBar.Metro.ColorTables

    ''' <summary>Canvas and base colour of the Metro style.</summary>
    Public Structure MetroColorGeneratorParameters
        Public CanvasColor As Color
        Public BaseColor As Color
        Public Sub New(canvasColor As Color, baseColor As Color)
            Me.CanvasColor = canvasColor
            Me.BaseColor = baseColor
        End Sub
    End Structure

End Namespace
