' Stand-in for the chart library (namespace SoftwareFX.ChartFX), a renderer that can't be had here:
' the enumerations and the small objects that the chart keeps. Members that only style a chart are
' kept and not drawn.

Public Enum AxisFormat
    ''' <summary>
    ''' Holds chart settings as plain properties with defaults, and the little behaviour there is
    ''' links them. SeriesCollection creates series when it is indexed past its end and gives each
    ''' one the owning control, so that setting a series' Visible repaints that control.
    ''' ValueFormat.ToText turns a value into label text: scientific with two decimals, or fixed
    ''' with Decimals places.
    ''' </summary>
    Number
    Scientific
End Enum

Public Enum AxesStyle
    _2D
End Enum

Public Enum AxisPosition
    Near
    Far
End Enum

Public Enum ClearDataFlag
    Data
End Enum

Public Enum COD
    Values
    XValues
End Enum

Public Enum DataType
    NotUsed
    Value
    XValue
End Enum

Public Enum DockArea
    Top
    Right
End Enum

Public Enum Gallery
    Lines
    Area
    Contour
End Enum

Public Enum LabelAlign
    Bottom
End Enum

Public Enum MarkerShape
    None
End Enum

Public Enum PersonalizedFlags
    None
End Enum

Public Enum PropertiesTabs
    Axis
End Enum

Public Enum SmoothFlags
    Lucent
End Enum

Public Enum TickMark
    Cross
End Enum

Public Class TitleDockable
    Public Property Text As String = ""
    Public Property Font As Font = New Font("Arial", 10.0!, FontStyle.Bold)
    Public Property DrawingArea As Boolean
    Public Property DockArea As DockArea = DockArea.Top
    Public Property Gap As Integer
    Public Property LineGap As Integer
End Class

Public Class ValueFormat
    Public Property Decimals As Integer = 2
    Public Property Format As AxisFormat = AxisFormat.Number

    Public Function ToText(ByVal value As Double) As String
        If Format = AxisFormat.Scientific Then Return value.ToString("0.00E+00")
        Return value.ToString("F" & Decimals)
    End Function
End Class

Public Class Axis
    Public Property Title As New TitleDockable
    Public Property LabelsFormat As New ValueFormat
    Public Property Font As Font = New Font("Arial", 8.25!)
    Public Property Gridlines As Boolean
    Public Property MinorGridlines As Boolean
    Public Property MinorTickMark As TickMark
    Public Property LabelAngle As Short
    Public Property ForceZero As Boolean = True
    Public Property Position As AxisPosition
    Public Property [Step] As Double
    ''' <summary>Logarithmic scale of this base where above 0.</summary>
    Public Property LogBase As Double
    ''' <summary>NaN until set: the range then comes from the data.</summary>
    Public Property Min As Double = Double.NaN
    Public Property Max As Double = Double.NaN
End Class

Public Class SeriesAttributes
    Friend Owner As Control
    Private _visible As Boolean = True
    Public Property Color As Color = Color.Empty
    Public Property AlternateColor As Color
    Public Property Border As Boolean
    Public Property InternalBorder As Boolean

    Public Property Visible As Boolean
        Get
            Return _visible
        End Get
        Set(ByVal value As Boolean)
            _visible = value
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Set
    End Property
End Class

''' <summary>The chart's series; an index past the end adds series up to it.</summary>
Public Class SeriesCollection
    Private ReadOnly owner As Control
    Private ReadOnly list As New List(Of SeriesAttributes)

    Friend Sub New(ByVal owner As Control)
        Me.owner = owner
    End Sub

    Default Public ReadOnly Property Item(ByVal index As Integer) As SeriesAttributes
        Get
            While list.Count <= index
                AddRange(New SeriesAttributes() {New SeriesAttributes})
            End While
            Return list(index)
        End Get
    End Property

    Public Sub AddRange(ByVal items() As SeriesAttributes)
        For Each s As SeriesAttributes In items
            s.Owner = owner
            list.Add(s)
        Next
    End Sub
End Class

Public Class PointAttributes
    Public Property Color As Color = Color.Empty
End Class

''' <summary>A menu or tool bar; removing its commands is accepted and changes nothing drawn.</summary>
Public Class CommandBar
    Public Sub RemoveAt(ByVal index As Integer, ByVal count As Integer)
    End Sub
End Class

Public Class PrinterSettings
    Public Property ForceColors As Boolean
End Class

Public Class DataEditor
    Public Property BackColor As Color
    Public Property BackColorDataAlternate As Color
    Public Property ShowMarkers As Boolean
End Class

Public Class LegendBox
    Public Property AutoSize As Boolean
    Public Property AutoContourLabels As Boolean
    Public ReadOnly Property Titles As New List(Of TitleDockable)(New TitleDockable() {New TitleDockable})
End Class

Namespace Borders
    Public Enum ImageBorderType
        Textured
        Wood1
    End Enum

    Public Class ImageBorder
        Public Property Type As ImageBorderType
        Public Property Color As Color

        Public Sub New(ByVal type As ImageBorderType)
            Me.Type = type
        End Sub
    End Class
End Namespace

Namespace GalleryObj
    Public Class Surface
        Public Property ShowBorders As Boolean
    End Class
End Namespace
