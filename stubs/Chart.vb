' Stand-in for the Chart control of System.Windows.Forms.DataVisualization.Charting, whose Mono build
' throws NotImplementedException. Only the members the session analysis (Form_LBGAuswertung) calls;
' the drawing is handed on to ZedGraph.
Imports System.ComponentModel
Imports System.Drawing.Imaging
Imports ZedGraph

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum ChartImageFormat
        Jpeg
        Png
        Bmp
    End Enum
    Public Enum SeriesChartType
        Line = 3
    End Enum
    Public Enum MarkerStyle
        None
        Circle = 2
    End Enum
    Public Enum ChartDashStyle
        NotSet
    End Enum
    Public Enum TickMarkStyle
        OutsideArea
        AcrossAxis = 3
    End Enum
    Public Enum Docking
        Top
        Right
        Bottom
        Left
    End Enum
    Public Enum ChartColorPalette
        None
        Pastel = 8
    End Enum

    Public MustInherit Class ChartNamedElement
        Public Property Name As String
        Friend Chart As Chart
    End Class

    ''' <summary>
    ''' Series, chart areas and legends, found by index or by name. A change redraws the chart.
    ''' </summary>
    Public Class ChartNamedElementCollection(Of T As ChartNamedElement)
        Inherits ObjectModel.Collection(Of T)
        Private ReadOnly Owner As Chart
        Friend Sub New(Owner As Chart)
            Me.Owner = Owner
        End Sub
        Default Public Overloads ReadOnly Property Item(Name As String) As T
            Get
                ' An unknown name makes First throw InvalidOperationException here, where the
                ' library throws ArgumentException.
                Return Me.First(Function(x) x.Name = Name)
            End Get
        End Property
        ''' <summary>
        ''' The library names an unnamed element and throws ArgumentException for a name already in
        ''' use; this keeps names as given, so a lookup by a duplicate name returns the first.
        ''' </summary>
        Protected Overrides Sub InsertItem(index As Integer, item As T)
            item.Chart = Owner
            MyBase.InsertItem(index, item)
            Owner.Invalidate()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Owner.Invalidate()
        End Sub
    End Class

    Public Class Series
        Inherits ChartNamedElement
        Public Sub New()
        End Sub
        Public Sub New(Name As String)
            Me.Name = Name
        End Sub
        Public Property ChartType As SeriesChartType = SeriesChartType.Line
        Public Property BorderWidth As Integer = 1
        Public Property MarkerStyle As MarkerStyle
        Public Property MarkerSize As Integer = 5
        Public Property ToolTip As String
        Public Property ChartArea As String
        Public Property Legend As String
        Public Property XValueMember As String
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    Public Class DataPointCollection
        Inherits PointPairList
        Public Function AddXY(X As Double, Y As Double) As Integer
            Add(X, Y)
            Return Count - 1
        End Function
    End Class

    Public Class ChartArea
        Inherits ChartNamedElement
        Public ReadOnly Property AxisX As New Axis
        Public ReadOnly Property AxisY As New Axis
        Public ReadOnly Property AxisY2 As New Axis
        Public ReadOnly Property CursorX As New Cursor(Me)
    End Class

    Public Class Axis
        Public Property Title As String = ""
        Public Property TitleFont As Font
        Public Property TitleForeColor As Color = Color.Black
        Public Property Minimum As Double = Double.NaN
        Public Property Maximum As Double = Double.NaN
        Public Property Interval As Double
        Public Property IsReversed As Boolean
        Public Property IsStartedFromZero As Boolean = True
        Public Property LineDashStyle As ChartDashStyle
        Public ReadOnly Property MajorGrid As New Grid
        Public ReadOnly Property MajorTickMark As New TickMark
        Public ReadOnly Property LabelStyle As New LabelStyle
    End Class
    Public Class Grid
        Public Property LineColor As Color = Color.Black
    End Class
    Public Class TickMark
        Public Property Enabled As Boolean = True
        Public Property LineColor As Color = Color.Black
        Public Property TickMarkStyle As TickMarkStyle
    End Class
    Public Class LabelStyle
        Public Property IsEndLabelVisible As Boolean = True
    End Class

    ''' <summary>
    ''' The vertical cursor line of a chart area, drawn at a pixel column of the chart.
    ''' </summary>
    Public Class Cursor
        Private ReadOnly Area As ChartArea
        Friend PixelX As Single = -1
        Public Property Interval As Double = 1
        Friend Sub New(Area As ChartArea)
            Me.Area = Area
        End Sub
        ''' <summary>
        ''' RoundToBoundary and Interval are ignored, and the position stays a pixel column rather
        ''' than becoming an axis value as in the library.
        ''' </summary>
        Public Sub SetCursorPixelPosition(Point As PointF, RoundToBoundary As Boolean)
            PixelX = Point.X
            Area.Chart?.Invalidate()
        End Sub
    End Class

    Public Class Legend
        Inherits ChartNamedElement
        Public Property Title As String
        Public Property Docking As Docking = Docking.Right
    End Class

    Public Class HitTestResult
        Public Property PointIndex As Integer = -1
        Public Property ChartArea As ChartArea
        Public Property Series As Series
    End Class

    Public Class PrintingManager
        Private ReadOnly Owner As Chart
        Public Property PrintDocument As New Printing.PrintDocument
        Friend Sub New(Owner As Chart)
            Me.Owner = Owner
        End Sub
        Public Sub PrintPaint(Graphics As Graphics, Position As Rectangle)
            Owner.Zeichnen(Graphics, Position)
        End Sub
    End Class

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property Series As ChartNamedElementCollection(Of Series)
        Public ReadOnly Property ChartAreas As ChartNamedElementCollection(Of ChartArea)
        Public ReadOnly Property Legends As ChartNamedElementCollection(Of Legend)
        Public ReadOnly Property Printing As PrintingManager
        ''' <summary>
        ''' Palette is ignored: series are coloured from Farben in order, whatever palette is set.
        ''' </summary>
        Public Property Palette As ChartColorPalette
        Private Pane As GraphPane
        Private ReadOnly Tipp As New ToolTip
        Private Shared ReadOnly Farben As Color() = {Color.SkyBlue, Color.LimeGreen, Color.MediumOrchid, Color.LightCoral,
            Color.SteelBlue, Color.YellowGreen, Color.Turquoise, Color.HotPink, Color.Khaki, Color.Tan, Color.DarkSeaGreen,
            Color.CornflowerBlue, Color.Plum, Color.CadetBlue, Color.PeachPuff, Color.LightSalmon}

        Public Sub New()
            Series = New ChartNamedElementCollection(Of Series)(Me)
            ChartAreas = New ChartNamedElementCollection(Of ChartArea)(Me)
            Legends = New ChartNamedElementCollection(Of Legend)(Me)
            Printing = New PrintingManager(Me)
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' Draws the first chart area with every series as a line into the given rectangle.
        ''' </summary>
        Friend Sub Zeichnen(g As Graphics, Bereich As Rectangle)
            ' Only the first chart area is drawn, and a series' ChartArea, Legend, XValueMember
            ' and ChartType are never read, so every series is a line.
            Dim Area As ChartArea = ChartAreas(0)
            Pane = New GraphPane(Bereich, "", Area.AxisX.Title, Area.AxisY.Title)
            Pane.IsFontsScaled = False
            Pane.Fill = New Fill(BackColor)
            Pane.Chart.Fill = New Fill(BackColor)
            ' AxisY2, IsStartedFromZero, LineDashStyle, LabelStyle and TickMarkStyle never reach
            ' the drawing.
            Achse(Pane.XAxis, Area.AxisX)
            Achse(Pane.YAxis, Area.AxisY)
            Pane.Legend.IsVisible = Legends.Count > 0
            ' Only Left docking is applied; Top, Right and Bottom keep ZedGraph's default Top
            ' position, not the library's default Right.
            If Legends.Count > 0 AndAlso Legends(0).Docking = Docking.Left Then Pane.Legend.Position = LegendPos.Left
            For i As Integer = 0 To Series.Count - 1
                Dim Kurve As LineItem = Pane.AddCurve(Series(i).Name, Series(i).Points, Farben(i Mod Farben.Length),
                    If(Series(i).MarkerStyle = MarkerStyle.Circle, SymbolType.Circle, SymbolType.None))
                Kurve.Line.Width = Series(i).BorderWidth
                Kurve.Symbol.Size = Series(i).MarkerSize
                Kurve.Symbol.Fill = New Fill(Kurve.Color)
            Next
            Pane.AxisChange(g)
            Pane.Draw(g)
            If Area.CursorX.PixelX >= 0 Then
                g.DrawLine(Pens.Red, Area.CursorX.PixelX, Pane.Chart.Rect.Top, Area.CursorX.PixelX, Pane.Chart.Rect.Bottom)
            End If
        End Sub

        Private Shared Sub Achse(Ziel As ZedGraph.Axis, Quelle As Axis)
            Ziel.Title.FontSpec.FontColor = Quelle.TitleForeColor
            If Quelle.TitleFont IsNot Nothing Then
                Ziel.Title.FontSpec.Family = Quelle.TitleFont.FontFamily.Name
                Ziel.Title.FontSpec.Size = Quelle.TitleFont.Size
                Ziel.Title.FontSpec.IsBold = Quelle.TitleFont.Bold
            End If
            If Not Double.IsNaN(Quelle.Minimum) Then Ziel.Scale.Min = Quelle.Minimum
            If Not Double.IsNaN(Quelle.Maximum) Then Ziel.Scale.Max = Quelle.Maximum
            If Quelle.Interval > 0 Then Ziel.Scale.MajorStep = Quelle.Interval
            Ziel.Scale.IsReverse = Quelle.IsReversed
            Ziel.MajorGrid.IsVisible = True
            Ziel.MajorGrid.Color = Quelle.MajorGrid.LineColor
            Ziel.MajorTic.IsAllTics = Quelle.MajorTickMark.Enabled
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            If ChartAreas.Count > 0 Then Zeichnen(e.Graphics, ClientRectangle)
            MyBase.OnPaint(e)
        End Sub

        ' Shadows Control.DrawToBitmap, which Mono does not paint custom controls with.
        Public Shadows Sub DrawToBitmap(Bild As Bitmap, Bereich As Rectangle)
            Using g As Graphics = Graphics.FromImage(Bild)
                Zeichnen(g, Bereich)
            End Using
        End Sub

        Public Sub SaveImage(Datei As String, Format As ChartImageFormat)
            Using Bild As New Bitmap(Width, Height)
                DrawToBitmap(Bild, New Rectangle(0, 0, Width, Height))
                Bild.Save(Datei, {ImageFormat.Jpeg, ImageFormat.Png, ImageFormat.Bmp}(Format))
            End Using
        End Sub

        ''' <summary>
        ''' The point nearest to a pixel of the chart as last drawn, or PointIndex -1.
        ''' </summary>
        Public Function HitTest(x As Integer, y As Integer) As HitTestResult
            Dim Ergebnis As New HitTestResult
            Dim Kurve As CurveItem = Nothing
            Dim Index As Integer
            If Pane IsNot Nothing AndAlso Pane.FindNearestPoint(New PointF(x, y), Kurve, Index) Then
                Ergebnis.PointIndex = Index
                Ergebnis.ChartArea = ChartAreas(0)
                Ergebnis.Series = Series(Kurve.Label.Text)
            End If
            Return Ergebnis
        End Function

        ' Shows the series' ToolTip over a point, with #VALY standing for the point's Y value.
        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim Treffer As HitTestResult = HitTest(e.X, e.Y)
            Dim Text As String = ""
            If Treffer.PointIndex > -1 AndAlso Treffer.Series.ToolTip IsNot Nothing Then
                ' Only the #VALY keyword is replaced; other keywords the library expands, such as
                ' #VALX, stay as literal text.
                Text = Treffer.Series.ToolTip.Replace("#VALY", Treffer.Series.Points(Treffer.PointIndex).Y.ToString())
            End If
            If Tipp.GetToolTip(Me) <> Text Then Tipp.SetToolTip(Me, Text)
        End Sub
    End Class
End Namespace
