' Stand-in for the chart control of the chart library (namespace SoftwareFX.ChartFX), a renderer that
' can't be had here. It keeps what it is given and draws a simple picture of it: the visible series
' as lines over the axes' range (dots in their point colours for the Contour gallery), the titles
' and a legend of series names. Data come from DataSource (a DataTable: the column marked XValue
' gives X, each column marked Value is a series named after its column) or from OpenData,
' Value/XValue and CloseData.

Imports System.Globalization

Public Class Chart
    Inherits Control

    Private Shared ReadOnly Palette() As Color = {Color.Blue, Color.Red, Color.Green, Color.Orange, Color.Purple, Color.Brown, Color.Teal, Color.Magenta}
    Private ReadOnly types As New Dictionary(Of Integer, DataType)
    Private ReadOnly keys As New Dictionary(Of Integer, String)
    Private ReadOnly pointColors As New Dictionary(Of Point, PointAttributes)
    Private ReadOnly otherAxes() As Axis = {New Axis, New Axis}
    Private values(,), xValues(,) As Double
    Private _dataSource As Object
    Private _gallery As Gallery = Gallery.Lines

    Public Sub New()
        DoubleBuffered = True
        ResizeRedraw = True
        BackColor = Color.White
        Series = New SeriesCollection(Me)
    End Sub

    Public ReadOnly Property AxisX As New Axis
    Public ReadOnly Property AxisY As New Axis
    Public ReadOnly Property Titles As New List(Of TitleDockable)
    Public ReadOnly Property Series As SeriesCollection
    Public ReadOnly Property MenuBarObj As New CommandBar
    Public ReadOnly Property ToolBarObj As New CommandBar
    Public ReadOnly Property Printer As New PrinterSettings
    Public ReadOnly Property DataEditorObj As New DataEditor
    Public ReadOnly Property UserLegendBoxObj As New LegendBox
    Public ReadOnly Property GalleryObj As Object = New Global.SoftwareFX.ChartFX.GalleryObj.Surface

    ' Kept, not drawn.
    Public Property AngleX As Integer
    Public Property AngleY As Integer
    Public Property AxesStyle As AxesStyle
    Public Property Border As Boolean
    Public Property BorderObject As Borders.ImageBorder
    Public Property BottomGap As Integer
    Public Property LeftGap As Integer
    Public Property RightGap As Integer
    Public Property TopGap As Integer
    Public Property Chart3D As Boolean
    Public Property Cluster As Boolean
    Public Property DesignTimeData As String
    Public Property LineStyle As Drawing2D.DashStyle
    Public Property LineWidth As Integer = 1
    Public Property MarkerShape As MarkerShape
    Public Property MenuBar As Boolean
    Public Property ToolBar As Boolean
    Public Property SerLegBox As Boolean
    Public Property UserLegendBox As Boolean
    Public Property View3D As Boolean
    Public Property View3DDepth As Integer
    Public Property NSeries As Integer
    Public Property NValues As Integer
    Public Property PersonalizedFlags As PersonalizedFlags
    Public Property PointLabelAlign As LabelAlign
    Public Property PointLabelAngle As Short
    Public Property SmoothFlags As SmoothFlags

    ''' <summary>0 is the X axis, 1 the Y axis, 2 and 3 the secondary ones.</summary>
    Public ReadOnly Property Axis(ByVal index As Integer) As Axis
        Get
            Return New Axis() {AxisX, AxisY, otherAxes(0), otherAxes(1)}(index)
        End Get
    End Property

    Public Property Gallery As Gallery
        Get
            Return _gallery
        End Get
        Set(ByVal value As Gallery)
            _gallery = value
            Invalidate()
        End Set
    End Property

    Public Property DataSource As Object
        Get
            Return _dataSource
        End Get
        Set(ByVal value As Object)
            _dataSource = value
            Invalidate()
        End Set
    End Property

    Public Property DataType(ByVal column As Integer) As DataType
        Get
            Dim t As DataType = Global.SoftwareFX.ChartFX.DataType.NotUsed
            types.TryGetValue(column, t)
            Return t
        End Get
        Set(ByVal value As DataType)
            types(column) = value
        End Set
    End Property

    Public Property SerKey(ByVal series As Integer) As String
        Get
            Dim k As String = Nothing
            keys.TryGetValue(series, k)
            Return k
        End Get
        Set(ByVal value As String)
            keys(series) = value
        End Set
    End Property

    Public Property Value(ByVal series As Integer, ByVal point As Integer) As Double
        Get
            Return values(series, point)
        End Get
        Set(ByVal v As Double)
            values(series, point) = v
        End Set
    End Property

    Public Property XValue(ByVal series As Integer, ByVal point As Integer) As Double
        Get
            Return xValues(series, point)
        End Get
        Set(ByVal v As Double)
            xValues(series, point) = v
        End Set
    End Property

    Public ReadOnly Property Point(ByVal series As Integer, ByVal index As Integer) As PointAttributes
        Get
            Dim key As New Point(series, index)
            If Not pointColors.ContainsKey(key) Then pointColors(key) = New PointAttributes
            Return pointColors(key)
        End Get
    End Property

    ''' <summary>Starts data of nSeries series of nPoints points each, in place of a DataSource.</summary>
    Public Sub OpenData(ByVal kind As COD, ByVal nSeries As Integer, ByVal nPoints As Integer)
        _dataSource = Nothing
        Dim data(nSeries - 1, nPoints - 1) As Double
        If kind = COD.Values Then values = data Else xValues = data
    End Sub

    Public Sub CloseData(ByVal kind As COD)
        Invalidate()
    End Sub

    ''' <summary>
    ''' The flag is ignored here: values, X values and point colours are all cleared whatever it
    ''' names, whereas the library's ClearData clears only the kinds of data the flag selects.
    ''' </summary>
    Public Sub ClearData(ByVal flag As ClearDataFlag)
        values = Nothing
        xValues = Nothing
        pointColors.Clear()
        Invalidate()
    End Sub

    ''' <summary>The library's properties dialog is not rebuilt; the call is accepted.</summary>
    Public Sub ShowPropertiesDialog(ByVal target As Object, ByVal tab As PropertiesTabs)
    End Sub

    Private Shared Function ToNumber(ByVal o As Object) As Double
        Dim d As Double
        If Double.TryParse(Convert.ToString(o, CultureInfo.InvariantCulture), NumberStyles.Float, CultureInfo.InvariantCulture, d) Then Return d
        Return Double.NaN
    End Function

    ''' <summary>Each series' name, X and Y values, from the DataSource or from OpenData.</summary>
    Private Sub ReadSeries(ByVal names As List(Of String), ByVal xs As List(Of Double()), ByVal ys As List(Of Double()))
        Dim table As DataTable = TryCast(_dataSource, DataTable)
        If table IsNot Nothing Then
            Dim xColumn As Integer = -1
            For i As Integer = 0 To table.Columns.Count - 1
                If DataType(i) = Global.SoftwareFX.ChartFX.DataType.XValue Then xColumn = i
            Next
            For i As Integer = 0 To table.Columns.Count - 1
                If DataType(i) <> Global.SoftwareFX.ChartFX.DataType.Value Then Continue For
                Dim x(table.Rows.Count - 1), y(table.Rows.Count - 1) As Double
                For r As Integer = 0 To table.Rows.Count - 1
                    x(r) = If(xColumn < 0, r, ToNumber(table.Rows(r)(xColumn)))
                    y(r) = ToNumber(table.Rows(r)(i))
                Next
                names.Add(table.Columns(i).ColumnName)
                xs.Add(x)
                ys.Add(y)
            Next
        ElseIf values IsNot Nothing Then
            For s As Integer = 0 To values.GetLength(0) - 1
                Dim n As Integer = values.GetLength(1)
                Dim x(n - 1), y(n - 1) As Double
                For p As Integer = 0 To n - 1
                    x(p) = If(xValues Is Nothing, p, xValues(s, p))
                    y(p) = values(s, p)
                Next
                names.Add(If(SerKey(s), "Series " & s))
                xs.Add(x)
                ys.Add(y)
            Next
        End If
    End Sub

    ''' <summary>The axis' range: its Min and Max where set, else the data's.</summary>
    Private Shared Sub Range(ByVal axis As Axis, ByVal data As List(Of Double()), ByVal shown As List(Of Boolean), ByRef low As Double, ByRef high As Double)
        low = Double.MaxValue
        high = Double.MinValue
        For s As Integer = 0 To data.Count - 1
            If Not shown(s) Then Continue For
            For Each v As Double In data(s)
                If Double.IsNaN(v) OrElse Double.IsInfinity(v) OrElse (axis.LogBase > 0 AndAlso v <= 0) Then Continue For
                low = Math.Min(low, v)
                high = Math.Max(high, v)
            Next
        Next
        If low > high Then low = If(axis.LogBase > 0, 1, 0) : high = low + 1
        If Not Double.IsNaN(axis.Min) Then low = axis.Min
        If Not Double.IsNaN(axis.Max) Then high = axis.Max
        If high <= low Then high = low + If(axis.LogBase > 0, low, 1)
    End Sub

    ''' <summary>A series' colour: its own where set, else the palette's.</summary>
    Private Function SeriesColor(ByVal s As Integer) As Color
        Return If(Series(s).Color.IsEmpty, Palette(s Mod Palette.Length), Series(s).Color)
    End Function

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim g As Graphics = e.Graphics
        g.Clear(BackColor)
        Dim top As Single = 4
        For Each t As TitleDockable In Titles
            If String.IsNullOrEmpty(t.Text) Then Continue For
            Dim size As SizeF = g.MeasureString(t.Text, t.Font)
            g.DrawString(t.Text, t.Font, Brushes.Black, (Width - size.Width) / 2, top)
            top += size.Height + 2
        Next

        Dim names As New List(Of String), xs As New List(Of Double()), ys As New List(Of Double())
        ReadSeries(names, xs, ys)
        Dim shown As New List(Of Boolean)
        For s As Integer = 0 To names.Count - 1
            shown.Add(Series(s).Visible)
        Next
        Dim logBase As Double = AxisY.LogBase
        Dim x0, x1, y0, y1 As Double
        Range(AxisX, xs, shown, x0, x1)
        Range(AxisY, ys, shown, y0, y1)
        If logBase > 0 Then y0 = Math.Log(y0, logBase) : y1 = Math.Log(y1, logBase)
        If y1 <= y0 Then y1 = y0 + 1

        Dim area As New Rectangle(80, CInt(top) + 10, Math.Max(Width - 80 - 150, 50), Math.Max(Height - CInt(top) - 70, 50))
        g.DrawRectangle(Pens.Black, area)
        Dim f As Font = AxisY.Font
        For i As Integer = 0 To 4
            Dim px As Single = area.Left + area.Width * i / 4.0F
            Dim py As Single = area.Bottom - area.Height * i / 4.0F
            If AxisX.Gridlines Then g.DrawLine(Pens.LightGray, px, area.Top, px, area.Bottom)
            If AxisY.Gridlines Then g.DrawLine(Pens.LightGray, area.Left, py, area.Right, py)
            Dim yv As Double = y0 + (y1 - y0) * i / 4
            g.DrawString(AxisX.LabelsFormat.ToText(x0 + (x1 - x0) * i / 4), f, Brushes.Black, px - 20, area.Bottom + 4)
            g.DrawString(AxisY.LabelsFormat.ToText(If(logBase > 0, Math.Pow(logBase, yv), yv)), f, Brushes.Black, 2, py - 6)
        Next
        g.DrawString(AxisX.Title.Text, AxisX.Title.Font, Brushes.Black, area.Left + area.Width / 2.0F - g.MeasureString(AxisX.Title.Text, AxisX.Title.Font).Width / 2, area.Bottom + 22)
        g.DrawString(AxisY.Title.Text, AxisY.Title.Font, Brushes.Black, 2, area.Top - 22 + 4)

        g.SetClip(area)
        For s As Integer = 0 To names.Count - 1
            If Not shown(s) Then Continue For
            Dim color As Color = SeriesColor(s)
            Dim previous As PointF? = Nothing
            Using pen As New Pen(color, Math.Max(LineWidth, 1))
                For p As Integer = 0 To xs(s).Length - 1
                    Dim y As Double = ys(s)(p)
                    If logBase > 0 Then y = If(y > 0, Math.Log(y, logBase), Double.NaN)
                    If Double.IsNaN(y) OrElse Double.IsNaN(xs(s)(p)) Then previous = Nothing : Continue For
                    Dim here As New PointF(CSng(area.Left + (xs(s)(p) - x0) / (x1 - x0) * area.Width), CSng(area.Bottom - (y - y0) / (y1 - y0) * area.Height))
                    If _gallery = Gallery.Contour Then
                        Dim c As Color = If(pointColors.ContainsKey(New Point(s, p)), Point(s, p).Color, color)
                        Using b As New SolidBrush(c)
                            g.FillEllipse(b, here.X - 3, here.Y - 3, 6, 6)
                        End Using
                    ElseIf previous.HasValue Then
                        g.DrawLine(pen, previous.Value, here)
                    End If
                    previous = here
                Next
            End Using
        Next
        g.ResetClip()

        Dim legendY As Single = area.Top
        For s As Integer = 0 To names.Count - 1
            If Not shown(s) Then Continue For
            Using b As New SolidBrush(SeriesColor(s))
                g.FillRectangle(b, area.Right + 10, legendY + 3, 12, 8)
            End Using
            g.DrawString(names(s), Font, Brushes.Black, area.Right + 26, legendY)
            legendY += Font.Height + 2
        Next
    End Sub
End Class
