' Stand-in for the SoftwareFX ChartFX chart control, which no package registry serves. It keeps
' only the members that the program's output forms use: what it is given through DataType and
' DataSource or through OpenData, Value, XValue and CloseData, and the titles, axes, series and
' keys; it paints the titles and each visible series as a plain polyline.
Imports System.Collections.Generic

Namespace SoftwareFX.ChartFX
    Public Enum Gallery
        Lines = 1
        Curve = 6
        Surface = 18
    End Enum

    Public Enum AxisFormat
        Number = 1
        Scientific = 3
    End Enum

    Public Enum DataType
        Value
        Label
        NotUsed
    End Enum

    Public Enum COD
        Values
        XValues
    End Enum

    Public Enum MarkerShape
        None
    End Enum

    Public Enum AxesStyle
        None
    End Enum

    Public Enum TickMark
        None
    End Enum

    Public Enum AxisPosition
        Near
    End Enum

    Public Enum PersonalizedFlags
        None
    End Enum

    Public Enum LabelAlign
        Center
    End Enum

    Public Enum SmoothFlags
        None
    End Enum

    Public Enum DockArea
        Top
    End Enum

    ''' <summary>
    ''' A part of a chart: a title, a series or an axis.
    ''' </summary>
    Public Class ChartItem
        Friend Owner As Control

        ''' <summary>
        ''' Repaints the chart after a change that shows.
        ''' </summary>
        Protected Sub Changed()
            If Not Owner Is Nothing Then Owner.Invalidate()
        End Sub
    End Class

    ''' <summary>
    ''' A list whose indexer adds default items up to the index asked for, as a chart holds a
    ''' title, series or axis for any index it is given.
    ''' </summary>
    Public Class ItemList(Of T As {ChartItem, New})
        Inherits List(Of T)
        Friend Owner As Control

        Default Public Shadows ReadOnly Property Item(ByVal index As Integer) As T
            Get
                While Count <= index
                    Dim added As New T
                    added.Owner = Owner
                    Add(added)
                End While
                Return MyBase.Item(index)
            End Get
        End Property
    End Class

    Public Class TitleDockable
        Inherits ChartItem
        Public Property Text As String = ""
        Public Property Font As Font = New Font("Arial", 10)
        Public Property DrawingArea As Boolean
        Public Property DockArea As DockArea
        Public Property Gap As Integer
    End Class

    Public Class AxisTitle
        Public Property Text As String = ""
        Public Property Font As Font = New Font("Arial", 10)
        Public Property LineGap As Integer
    End Class

    Public Class ValueFormat
        Public Property Decimals As Integer
        Public Property Format As AxisFormat
    End Class

    ''' <summary>
    ''' Of these properties, painting uses only Title and LogBase. Min, Max, Step, Gridlines,
    ''' LabelsFormat and the rest are stored and ignored, unlike ChartFX, where they set the axis
    ''' range, step, grid lines and label format.
    ''' </summary>
    Public Class Axis
        Inherits ChartItem
        Public Property Title As New AxisTitle
        Public Property LabelsFormat As New ValueFormat
        Public Property Font As Font
        Public Property LabelAngle As Short
        Public Property Gridlines As Boolean
        Public Property MinorGridlines As Boolean
        Public Property MinorTickMark As TickMark
        Public Property ForceZero As Boolean
        Public Property Position As AxisPosition
        Public Property [Step] As Double
        Public Property LogBase As Double
        Public Property Min As Double
        Public Property Max As Double
    End Class

    Public Class SeriesAttributes
        Inherits ChartItem
        Private shown As Boolean = True

        Public Property Visible() As Boolean
            Get
                Return shown
            End Get
            Set(ByVal value As Boolean)
                shown = value
                Changed()
            End Set
        End Property

        Public Property Color As Color
        Public Property AlternateColor As Color
        Public Property Border As Boolean
        Public Property InternalBorder As Boolean
    End Class

    Public Class PointAttributes
        Public Property Color As Color
    End Class

    Public Class PrinterSettings
        Public Property ForceColors As Boolean
    End Class

    ''' <summary>
    ''' The stand-in draws no menu or tool bar, so there are no commands to remove.
    ''' </summary>
    Public Class CommandBar
        Public Sub RemoveAt(ByVal index As Integer, ByVal count As Integer)
        End Sub
    End Class

    Public Class DataEditor
        Public Property BackColor As Color
        Public Property BackColorDataAlternate As Color
        Public Property ShowMarkers As Boolean
    End Class

    Public Class LegendBox
        Public Property Titles As New ItemList(Of TitleDockable)
        Public Property AutoSize As Boolean
        Public Property AutoContourLabels As Boolean
    End Class

    Public Class Chart
        Inherits Control

        Private axes As New ItemList(Of Axis)
        Private types As New Dictionary(Of Integer, DataType)
        Private keys As New Dictionary(Of Integer, String)
        Private source As DataTable
        Private values(,) As Double
        Private xValues(,) As Double
        Private points(,) As PointAttributes
        Private seriesCount, pointCount As Integer
        Private surface As New Global.SoftwareFX.ChartFX.GalleryObj.Surface

        Public Sub New()
            DoubleBuffered = True
            BackColor = Color.White
            Series.Owner = Me
        End Sub

        Public Property Titles As New ItemList(Of TitleDockable)
        Public Property Series As New ItemList(Of SeriesAttributes)
        Public Property Printer As New PrinterSettings
        Public Property MenuBarObj As New CommandBar
        Public Property ToolBarObj As New CommandBar
        Public Property DataEditorObj As New DataEditor
        Public Property UserLegendBoxObj As New LegendBox
        ''' <summary>
        ''' Gallery only decides whether GalleryObj returns the Surface options. Every gallery is
        ''' painted as plain polylines, so Curve draws no smoothed line and Surface no surface,
        ''' unlike ChartFX.
        ''' </summary>
        Public Property Gallery As Gallery
        Public Property AngleX As Integer
        Public Property AngleY As Integer
        Public Property BorderObject As Object
        Public Property Border As Boolean
        Public Property TopGap As Integer
        Public Property BottomGap As Integer
        Public Property LeftGap As Integer
        Public Property RightGap As Integer
        Public Property Cluster As Boolean
        Public Property DesignTimeData As String
        Public Property LineWidth As Integer = 1
        Public Property LineStyle As Drawing2D.DashStyle
        Public Property MarkerShape As MarkerShape
        Public Property MenuBar As Boolean
        Public Property ToolBar As Boolean
        Public Property SerLegBox As Boolean
        Public Property UserLegendBox As Boolean
        Public Property View3D As Boolean
        Public Property View3DDepth As Integer
        Public Property Chart3D As Boolean
        Public Property AxesStyle As AxesStyle
        Public Property PersonalizedFlags As PersonalizedFlags
        Public Property PointLabelAlign As LabelAlign
        Public Property PointLabelAngle As Short
        Public Property SmoothFlags As SmoothFlags

        Public ReadOnly Property Axis(ByVal index As Integer) As Axis
            Get
                Return axes(index)
            End Get
        End Property

        Public ReadOnly Property AxisX() As Axis
            Get
                Return axes(0)
            End Get
        End Property

        Public ReadOnly Property AxisY() As Axis
            Get
                Return axes(1)
            End Get
        End Property

        ''' <summary>
        ''' The options of the gallery type: a Surface for gallery 18.
        ''' </summary>
        Public ReadOnly Property GalleryObj() As Object
            Get
                If Gallery = Global.SoftwareFX.ChartFX.Gallery.Surface Then Return surface
                Return Nothing
            End Get
        End Property

        ''' <summary>
        ''' How column index of the DataSource is used: label, value (one series) or not used.
        ''' </summary>
        Public Property DataType(ByVal index As Integer) As DataType
            Get
                If types.ContainsKey(index) Then Return types(index)
                Return Global.SoftwareFX.ChartFX.DataType.Value
            End Get
            Set(ByVal value As DataType)
                types(index) = value
            End Set
        End Property

        ''' <summary>
        ''' A DataTable: each value column is a series and each row a point. The table is read
        ''' when the chart is read or painted, so later changes to it show.
        ''' </summary>
        Public Property DataSource() As Object
            Get
                Return source
            End Get
            Set(ByVal value As Object)
                source = value
                values = Nothing
                xValues = Nothing
                Invalidate()
            End Set
        End Property

        Public Property NSeries() As Integer
            Get
                If Not source Is Nothing Then Return ValueColumns().Count
                Return seriesCount
            End Get
            Set(ByVal value As Integer)
                seriesCount = value
            End Set
        End Property

        Public Property NValues() As Integer
            Get
                If Not source Is Nothing Then Return source.Rows.Count
                Return pointCount
            End Get
            Set(ByVal value As Integer)
                pointCount = value
            End Set
        End Property

        Public Property Value(ByVal seriesIndex As Integer, ByVal pointIndex As Integer) As Double
            Get
                If Not source Is Nothing Then
                    Return CDbl(source.Rows(pointIndex).Item(ValueColumns()(seriesIndex)))
                End If
                Return values(seriesIndex, pointIndex)
            End Get
            Set(ByVal value As Double)
                values(seriesIndex, pointIndex) = value
            End Set
        End Property

        Public Property XValue(ByVal seriesIndex As Integer, ByVal pointIndex As Integer) As Double
            Get
                If xValues Is Nothing Then Return pointIndex
                Return xValues(seriesIndex, pointIndex)
            End Get
            Set(ByVal value As Double)
                xValues(seriesIndex, pointIndex) = value
            End Set
        End Property

        Public ReadOnly Property Point(ByVal seriesIndex As Integer, ByVal pointIndex As Integer) As PointAttributes
            Get
                Return points(seriesIndex, pointIndex)
            End Get
        End Property

        Public Property SerKey(ByVal seriesIndex As Integer) As String
            Get
                If keys.ContainsKey(seriesIndex) Then Return keys(seriesIndex)
                Return ""
            End Get
            Set(ByVal value As String)
                keys(seriesIndex) = value
                Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' Starts filling values (or X values) for nSeries series of nPoints points each.
        ''' </summary>
        Public Sub OpenData(ByVal kind As COD, ByVal nSeriesOpen As Integer, ByVal nPoints As Integer)
            source = Nothing
            seriesCount = nSeriesOpen
            pointCount = nPoints
            If kind = COD.XValues Then
                ReDim xValues(nSeriesOpen - 1, nPoints - 1)
            Else
                ReDim values(nSeriesOpen - 1, nPoints - 1)
                ReDim points(nSeriesOpen - 1, nPoints - 1)
                For s As Integer = 0 To nSeriesOpen - 1
                    For p As Integer = 0 To nPoints - 1
                        points(s, p) = New PointAttributes
                    Next
                Next
            End If
        End Sub

        Public Sub CloseData(ByVal kind As COD)
            Invalidate()
        End Sub

        ''' <summary>
        ''' The flags are ignored and all data is cleared, whereas ChartFX's ClearData clears only
        ''' the parts its flags name.
        ''' </summary>
        Public Sub ClearData(ByVal flags As Integer)
            source = Nothing
            values = Nothing
            xValues = Nothing
            points = Nothing
            seriesCount = 0
            pointCount = 0
            Invalidate()
        End Sub

        ''' <summary>
        ''' The page argument is ignored. A plain PropertyGrid on the item takes the place of
        ''' ChartFX's own tabbed properties dialog.
        ''' </summary>
        Public Sub ShowPropertiesDialog(ByVal item As Object, ByVal page As Integer)
            Using dialog As New Form
                Dim grid As New PropertyGrid
                grid.Dock = DockStyle.Fill
                grid.SelectedObject = item
                dialog.Controls.Add(grid)
                dialog.ShowDialog(Me)
            End Using
        End Sub

        Private Function ValueColumns() As List(Of Integer)
            Dim columns As New List(Of Integer)
            For i As Integer = 0 To source.Columns.Count - 1
                If DataType(i) = Global.SoftwareFX.ChartFX.DataType.Value Then columns.Add(i)
            Next
            Return columns
        End Function

        Private Function HasData() As Boolean
            If Not source Is Nothing Then Return NValues > 0 AndAlso NSeries > 0
            Return Not values Is Nothing
        End Function

        ''' <summary>
        ''' The text of the DataSource's label column at a point, or the X value.
        ''' </summary>
        Private Function PointLabel(ByVal pointIndex As Integer, ByVal x As Double) As String
            If Not source Is Nothing Then
                For i As Integer = 0 To source.Columns.Count - 1
                    If DataType(i) = Global.SoftwareFX.ChartFX.DataType.Label Then Return CStr(source.Rows(pointIndex).Item(i))
                Next
            End If
            Return x.ToString("G4")
        End Function

        ''' <summary>
        ''' Plots Y on a log scale when AxisY.LogBase is set and every value is positive.
        ''' </summary>
        Private Function PlotY(ByVal v As Double, ByVal useLog As Boolean) As Double
            If useLog Then Return Math.Log10(v)
            Return v
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim top As Single = TopGap
            For Each t As TitleDockable In Titles
                If t.Text <> "" Then
                    g.DrawString(t.Text, t.Font, Brushes.Black, (Width - g.MeasureString(t.Text, t.Font).Width) / 2, top)
                    top += t.Font.GetHeight(g) + 2
                End If
            Next
            Dim area As New RectangleF(LeftGap + 50, top + 30, Width - LeftGap - RightGap - 70, Height - top - BottomGap - 70)
            If area.Width < 10 Or area.Height < 10 Then Exit Sub
            g.DrawRectangle(Pens.Gray, area.X, area.Y, area.Width, area.Height)
            g.DrawString(AxisX.Title.Text, AxisX.Title.Font, Brushes.Black, area.X, area.Bottom + 20)
            g.DrawString(AxisY.Title.Text, AxisY.Title.Font, Brushes.Black, LeftGap, top)
            If Not HasData() Then Exit Sub

            ' On a log axis this stub labels the scale with the base-10 logarithm of the extremes,
            ' followed by "(log)". ChartFX labels a log axis with the values themselves.
            Dim useLog As Boolean = AxisY.LogBase > 1
            Dim yMin, yMax, xMin, xMax As Double
            yMin = Double.MaxValue : yMax = Double.MinValue : xMin = Double.MaxValue : xMax = Double.MinValue
            For s As Integer = 0 To NSeries - 1
                For p As Integer = 0 To NValues - 1
                    If Value(s, p) <= 0 Then useLog = False
                    yMin = Math.Min(yMin, Value(s, p)) : yMax = Math.Max(yMax, Value(s, p))
                    xMin = Math.Min(xMin, XValue(s, p)) : xMax = Math.Max(xMax, XValue(s, p))
                Next
            Next
            yMin = PlotY(yMin, useLog) : yMax = PlotY(yMax, useLog)
            If yMax = yMin Then yMax = yMin + 1
            If xMax = xMin Then xMax = xMin + 1
            g.DrawString(yMax.ToString("G4") & If(useLog, " (log)", ""), Font, Brushes.Black, LeftGap, area.Y)
            g.DrawString(yMin.ToString("G4"), Font, Brushes.Black, LeftGap, area.Bottom - Font.Height)
            g.DrawString(PointLabel(0, xMin), Font, Brushes.Black, area.X, area.Bottom + 2)
            g.DrawString(PointLabel(NValues - 1, xMax), Font, Brushes.Black, area.Right - 40, area.Bottom + 2)

            Dim palette() As Color = {Color.Blue, Color.Red, Color.Green, Color.Orange, Color.Purple, Color.Brown, Color.Teal, Color.Magenta}
            Dim plotted(NSeries - 1, NValues - 1) As PointF
            For s As Integer = 0 To NSeries - 1
                For p As Integer = 0 To NValues - 1
                    plotted(s, p) = New PointF(area.X + CSng((XValue(s, p) - xMin) / (xMax - xMin) * area.Width), _
                        area.Bottom - CSng((PlotY(Value(s, p), useLog) - yMin) / (yMax - yMin) * area.Height))
                Next
                If Series(s).Visible And NValues > 1 Then
                    Dim line(NValues - 1) As PointF
                    For p As Integer = 0 To NValues - 1
                        line(p) = plotted(s, p)
                    Next
                    Using pen As New Pen(If(Series(s).Color.IsEmpty, palette(s Mod palette.Length), Series(s).Color), LineWidth)
                        pen.DashStyle = LineStyle
                        g.DrawLines(pen, line)
                    End Using
                    ' Series keys are drawn at the last point of each line. ChartFX shows them in
                    ' its series legend box, which this stub never draws, so SerLegBox has no
                    ' effect.
                    g.DrawString(SerKey(s), Font, Brushes.Black, line(NValues - 1))
                End If
            Next
            ' With the surface's borders shown, the points of equal index are joined across the
            ' series, so the lines form a grid.
            If Not GalleryObj Is Nothing AndAlso surface.ShowBorders And NSeries > 1 Then
                For p As Integer = 0 To NValues - 1
                    Dim across(NSeries - 1) As PointF
                    For s As Integer = 0 To NSeries - 1
                        across(s) = plotted(s, p)
                    Next
                    g.DrawLines(Pens.Gray, across)
                Next
            End If
        End Sub
    End Class

    Namespace Borders
        Public Enum ImageBorderType
            Emboss
        End Enum

        Public Class ImageBorder
            Public Sub New(ByVal borderType As ImageBorderType)
                Type = borderType
            End Sub

            Public Property Type As ImageBorderType
            Public Property Color As Color
        End Class
    End Namespace

    Namespace GalleryObj
        Public Class Surface
            Public Property ShowBorders As Boolean
        End Class
    End Namespace
End Namespace
