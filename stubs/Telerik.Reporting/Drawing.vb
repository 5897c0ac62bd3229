' Stand-in for Telerik Reporting: the layout and style types the reports set. They only hold what is set.
Namespace Telerik.Reporting.Drawing

    Public Enum UnitType
        Pixel
        Point
        Inch
        Cm
    End Enum

    Public Structure Unit
        Public ReadOnly Value As Double
        Public ReadOnly Type As UnitType

        Public Sub New(value As Double, Optional type As UnitType = UnitType.Pixel)
            Me.Value = value
            Me.Type = type
        End Sub

        Public Shared Function Cm(value As Double) As Unit
            Return New Unit(value, UnitType.Cm)
        End Function

        Public Shared Function Inch(value As Double) As Unit
            Return New Unit(value, UnitType.Inch)
        End Function

        Public Shared Function Point(value As Double) As Unit
            Return New Unit(value, UnitType.Point)
        End Function
    End Structure

    Public Structure PointU
        Public ReadOnly X As Unit
        Public ReadOnly Y As Unit

        Public Sub New(x As Unit, y As Unit)
            Me.X = x
            Me.Y = y
        End Sub
    End Structure

    Public Structure SizeU
        Public ReadOnly Width As Unit
        Public ReadOnly Height As Unit

        Public Sub New(width As Unit, height As Unit)
            Me.Width = width
            Me.Height = height
        End Sub
    End Structure

    Public Class MarginsU
        Public ReadOnly Left, Right, Top, Bottom As Unit

        Public Sub New(left As Unit, right As Unit, top As Unit, bottom As Unit)
            Me.Left = left
            Me.Right = right
            Me.Top = top
            Me.Bottom = bottom
        End Sub
    End Class

    Public Enum HorizontalAlign
        Left
        Center
        Right
    End Enum

    Public Enum BorderType
        ''' <summary>
        ''' This BorderType lacks members that Telerik's has, such as Dotted, Groove, Ridge, Inset
        ''' and Outset.
        ''' </summary>
        None
        Solid
        Dashed
        [Double]
    End Enum

    Public Enum LineStyle
        ''' <summary>
        ''' Telerik's LineStyle also has Dashed and Dotted.
        ''' </summary>
        Solid
    End Enum

    Public Enum ImageSizeMode
        Stretch
        ScaleProportional
    End Enum

    ''' <summary>A value per edge, as Style.BorderWidth, BorderStyle, BorderColor and Padding hold it.</summary>
    Public Class Edges(Of T)
        ''' <summary>
        ''' Only Default, Left and Right are held here; Telerik's per-edge border and padding values
        ''' also have Top and Bottom.
        ''' </summary>
        Public Property [Default] As T
        Public Property Left As T
        Public Property Right As T
    End Class

    Public Class Font
        Public Property Name As String
        Public Property Size As Unit
        Public Property Bold As Boolean
        Public Property Underline As Boolean
    End Class

    Public Class BackgroundImage
        Public Property MimeType As String
    End Class

    Public Class Style
        Public ReadOnly Property Font As New Font
        Public ReadOnly Property BorderWidth As New Edges(Of Unit)
        Public ReadOnly Property BorderStyle As New Edges(Of BorderType)
        Public ReadOnly Property BorderColor As New Edges(Of System.Drawing.Color)
        Public ReadOnly Property Padding As New Edges(Of Unit)
        Public ReadOnly Property BackgroundImage As New BackgroundImage
        Public Property LineWidth As Unit
        Public Property LineStyle As LineStyle
        Public Property TextAlign As HorizontalAlign
        ''' <summary>The same flag as the item's Visible.</summary>
        Public Property Visible As Boolean = True
    End Class

    Public Interface ISelector
    End Interface

    Public Class TypeSelector
        Implements ISelector
        Public ReadOnly Type As Type

        Public Sub New(type As Type)
            Me.Type = type
        End Sub
    End Class

    Public Class StyleRule
        Public ReadOnly Property Selectors As New List(Of ISelector)
        Public ReadOnly Property Style As New Style
    End Class

End Namespace

Namespace Telerik.Reporting.Drawing.Shapes

    Public Enum LineDirection
        NS
        EW
    End Enum

    Public Class LineShape
        Public ReadOnly Direction As LineDirection

        Public Sub New(direction As LineDirection)
            Me.Direction = direction
        End Sub
    End Class

End Namespace
