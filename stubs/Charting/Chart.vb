' Stands in for the .NET charting control (System.Windows.Forms.DataVisualization.Charting); Mono's copy is an
' empty shell (ChartAreas.Add and Series.Add throw, nothing is drawn, SaveImage throws), so this stand-in keeps
' the chart's model and hands the drawing to ZedGraph.
' This file: the Chart control itself (a ZedGraphControl), data binding, saving, printing and tooltips.
Namespace System.Windows.Forms.DataVisualization.Charting

    Public Class Chart
        Inherits ZedGraphControl
        Implements ISupportInitialize

        Private _dirty As Boolean = True

        Public ReadOnly Property ChartAreas As ElementCollection(Of ChartArea)
        Public ReadOnly Property Legends As ElementCollection(Of Legend)
        Public ReadOnly Property Series As ElementCollection(Of Series)
        Public ReadOnly Property Titles As ElementCollection(Of Title)
        Public ReadOnly Property Printing As PrintingManager
        ''' <summary>A BindingSource, DataView, DataTable or any list whose items have the member columns.</summary>
        Public Property DataSource As Object
        ''' <summary>Kept only: every series of the program has its own colour.</summary>
        Public Property Palette As ChartColorPalette
        Public Property BorderlineColor As Color = Color.Black
        Public Property BorderlineDashStyle As ChartDashStyle

        ''' <summary>Raised while the mouse is over a data point; the handler sets the tooltip's Text.</summary>
        Public Event GetToolTipText As EventHandler(Of ToolTipEventArgs)

        Public Sub New()
            ChartAreas = New ElementCollection(Of ChartArea)(Me)
            Legends = New ElementCollection(Of Legend)(Me)
            Series = New ElementCollection(Of Series)(Me)
            Titles = New ElementCollection(Of Title)(Me)
            Printing = New PrintingManager(Me)
            Dim p = GraphPane
            p.IsFontsScaled = False
            p.Fill = New Fill(Color.White) : p.Chart.Fill = New Fill(Color.White)
            p.Title.FontSpec.Size = 10 : p.Legend.FontSpec.Size = 8
            p.Legend.Position = LegendPos.Right : p.Legend.IsReverse = True
            For Each a As ZedGraph.Axis In {p.XAxis, p.YAxis}
                a.Title.FontSpec.Size = 9 : a.Scale.FontSpec.Size = 8
                a.MajorGrid.IsVisible = True : a.MajorGrid.Color = Color.LightGray
            Next
            IsShowPointValues = True
            AddHandler PointValueEvent, AddressOf OnPointValue
            DestroyHandle()
        End Sub

        ''' <summary>
        ''' ZedGraph makes the window in its constructor and again when sized (CreateGraphics), before the chart's
        ''' parent has one, and Mono then keeps that window apart from the parent's: the constructor drops it, and
        ''' until the window is made with the parent's, the pane is sized with a bitmap's Graphics (and
        ''' ZedGraph's own sizing runs once the window is made).
        ''' </summary>
        Protected Overrides Sub OnResize(e As EventArgs)
            If IsHandleCreated Then MyBase.OnResize(e) : Return
            If MasterPane Is Nothing Then Return
            Using b As New Bitmap(1, 1), g = Graphics.FromImage(b)
                MasterPane.ReSize(g, New RectangleF(0, 0, Width, Height))
            End Using
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            MyBase.OnResize(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            MarkChanged()
        End Sub

        ''' <summary>Marks the ZedGraph pane for a rebuild at the next paint, save or print.</summary>
        Friend Sub MarkChanged()
            _dirty = True : Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            If _dirty Then UpdatePane()
            MyBase.OnPaint(e)
        End Sub

        ''' <summary>Builds the ZedGraph pane from the chart's model: titles, axes, legend, one curve a shown series.</summary>
        Private Sub UpdatePane()
            _dirty = False
            Dim p = GraphPane, isDate As Boolean
            p.CurveList.Clear()
            p.Title.Text = ""
            For Each t In Titles
                p.Title.Text &= If(p.Title.Text = "", "", vbLf) & t.Text
                SetFont(p.Title.FontSpec, t.Font)
            Next
            p.Title.IsVisible = p.Title.Text <> ""
            Dim area = If(ChartAreas.Count > 0, ChartAreas(0), New ChartArea())
            p.XAxis.Title.Text = area.AxisX.Title : SetFont(p.XAxis.Title.FontSpec, area.AxisX.TitleFont)
            p.YAxis.Title.Text = area.AxisY.Title : SetFont(p.YAxis.Title.FontSpec, area.AxisY.TitleFont)
            IsEnableHZoom = area.CursorX.IsUserSelectionEnabled : IsEnableVZoom = area.CursorY.IsUserSelectionEnabled
            p.Legend.IsVisible = Legends.Count > 0
            ' The legend title is shown as a first legend line without a key.
            If Legends.Count > 0 AndAlso Legends(0).Title <> "" Then
                Dim head As New LineItem(Legends(0).Title) With {.IsSelectable = False}
                head.Line.IsVisible = False : head.Symbol.IsVisible = False
                p.CurveList.Add(head)
            End If
            ' ZedGraph draws the first curve on top, so later series go to the front of the list; the legend is reversed back.
            For Each s In Series
                If Not s.Enabled Then Continue For
                isDate = isDate OrElse s.XIsDate OrElse s.XValueType = ChartValueType.DateTime
                Dim pts As New PointPairList()
                For Each dp In s.Points : pts.Add(dp.XValue, dp.YValues(0)) : Next
                Dim c = If(s.Color.IsEmpty, Color.SteelBlue, s.Color)
                Dim curve As New LineItem(s.Label, pts, c, SymbolType.None) With {.Tag = s}
                If s.ChartType = SeriesChartType.Area Then
                    curve.Line.Fill = New Fill(c)
                Else
                    curve.Line.Width = 1.5F
                    curve.Symbol.Type = If(s.MarkerStyle = MarkerStyle.Triangle, SymbolType.Triangle, If(s.MarkerStyle = MarkerStyle.Cross, SymbolType.Plus, SymbolType.None))
                    curve.Symbol.Fill = New Fill(c)
                End If
                p.CurveList.Insert(0, curve)
            Next
            p.XAxis.Type = If(isDate, AxisType.Date, AxisType.Linear)
            p.Border.IsVisible = BorderlineDashStyle <> ChartDashStyle.NotSet : p.Border.Color = BorderlineColor
            p.AxisChange()
            Invalidate()
        End Sub

        Private Shared Sub SetFont(fs As FontSpec, f As Font)
            If f Is Nothing Then Return
            fs.Family = f.FontFamily.Name : fs.Size = f.SizeInPoints : fs.IsBold = f.Bold : fs.IsItalic = f.Italic
        End Sub

        ''' <summary>Fills every series that has a YValueMembers column from the rows of DataSource.</summary>
        Public Sub DataBind()
            Dim src = DataSource
            If TypeOf src Is IListSource Then src = DirectCast(src, IListSource).GetList()
            For Each s In Series
                If s.YValueMembers = "" Then Continue For
                s.Points.Clear()
                If src Is Nothing Then Continue For
                Dim n As Integer
                For Each row In DirectCast(src, IEnumerable)
                    Dim props = TypeDescriptor.GetProperties(row)
                    Dim y = props(s.YValueMembers.Trim()).GetValue(row)
                    Dim x = If(s.XValueMember = "", n + 1, props(s.XValueMember).GetValue(row))
                    n += 1
                    If Not IsDBNull(y) AndAlso Not IsDBNull(x) AndAlso y IsNot Nothing Then s.Points.AddXY(x, y)
                Next
            Next
            MarkChanged()
        End Sub

        ''' <summary>The chart as it is drawn, at the control's size.</summary>
        Friend Function GetChartImage() As Bitmap
            If _dirty Then UpdatePane()
            Return MasterPane.GetImage(True)
        End Function

        ''' <summary>
        ''' Writes the drawn chart in the given format. Emf: Mono's libgdiplus cannot record a metafile (a
        ''' recording Metafile stays empty, ZedGraph's GetMetafile throws, and its Emf "encoder" writes PNG), so
        ''' the image is written with the PNG encoder, the closest lossless format Mono can write.
        ''' </summary>
        Public Sub SaveImage(imageFileName As String, format As ImageFormat)
            ' Written through a FileStream so that Mono maps a Windows path (backslashes) as for any file; libgdiplus would not.
            Using img = GetChartImage(), fs As New IO.FileStream(imageFileName, IO.FileMode.Create)
                img.Save(fs, If(format.Equals(ImageFormat.Emf), ImageFormat.Png, format))
            End Using
        End Sub

        Private Function OnPointValue(sender As ZedGraphControl, pane As GraphPane, curve As CurveItem, iPt As Integer) As String
            Dim s = TryCast(curve.Tag, Series)
            If s Is Nothing Then Return ""
            Dim e As New ToolTipEventArgs(New HitTestResult(ChartElementType.DataPoint, s, iPt))
            RaiseEvent GetToolTipText(Me, e)
            Return e.Text
        End Function
    End Class

    ''' <summary>Chart.Printing: prints the drawn chart, fitted into the page margins.</summary>
    Public Class PrintingManager
        Private ReadOnly _chart As Chart

        Friend Sub New(chart As Chart)
            _chart = chart
        End Sub

        Public Sub Print(showPrintDialog As Boolean)
            Using doc As New PrintDocument(), img = _chart.GetChartImage()
                AddHandler doc.PrintPage,
                    Sub(sender, e)
                        Dim m = e.MarginBounds, k = Math.Min(m.Width / img.Width, m.Height / img.Height)
                        e.Graphics.DrawImage(img, m.X, m.Y, CSng(img.Width * k), CSng(img.Height * k))
                    End Sub
                If showPrintDialog Then
                    Using dlg As New PrintDialog() With {.Document = doc}
                        If dlg.ShowDialog() <> DialogResult.OK Then Return
                    End Using
                End If
                doc.Print()
            End Using
        End Sub
    End Class

End Namespace
