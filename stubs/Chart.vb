' A stand-in for System.Windows.Forms.DataVisualization.Charting: Mono's copy throws
' NotImplementedException on the first ChartArea or Series. It holds only the members
' the program calls, and draws the titles, one bar per point and the axis titles.
Namespace System.Windows.Forms.DataVisualization.Charting

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly mChartAreas As New Collection(Of ChartArea)
        Private ReadOnly mSeries As New SeriesCollection
        Private ReadOnly mTitles As New Collection(Of Title)

        Public Sub New()
            Me.DoubleBuffered = True
            Me.ResizeRedraw = True
            Me.BackColor = Color.White
        End Sub

        Public ReadOnly Property ChartAreas() As Collection(Of ChartArea)
            Get
                Return mChartAreas
            End Get
        End Property

        Public ReadOnly Property Series() As SeriesCollection
            Get
                Return mSeries
            End Get
        End Property

        Public ReadOnly Property Titles() As Collection(Of Title)
            Get
                Return mTitles
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' Points of all series take consecutive slots in one row, and Series.ChartArea is never
        ''' read, unlike the library, which places points by their X value in the chart area each
        ''' series names.
        ''' </summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            Dim w As Integer = Me.ClientSize.Width
            Dim h As Integer = Me.ClientSize.Height
            Dim top As Integer = 4
            Dim bottom As Integer = h - 4
            Dim left As Integer = 4
            Dim sf As New StringFormat()
            sf.Alignment = StringAlignment.Center
            g.Clear(Color.White)

            ' Titles, centred one under the other
            For Each t As Title In mTitles
                If Not String.IsNullOrEmpty(t.Text) Then
                    Dim sz As SizeF = g.MeasureString(t.Text, Me.Font)
                    g.DrawString(t.Text, Me.Font, Brushes.Black, New RectangleF(0, top, w, sz.Height), sf)
                    top += CInt(Math.Ceiling(sz.Height)) + 2
                End If
            Next

            ' Axis titles of the first chart area
            If mChartAreas.Count > 0 Then
                Dim area As ChartArea = mChartAreas(0)
                If Not String.IsNullOrEmpty(area.AxisX.Title) Then
                    Dim sz As SizeF = g.MeasureString(area.AxisX.Title, Me.Font)
                    bottom -= CInt(Math.Ceiling(sz.Height))
                    g.DrawString(area.AxisX.Title, Me.Font, Brushes.Black, New RectangleF(0, bottom, w, sz.Height), sf)
                End If
                If Not String.IsNullOrEmpty(area.AxisY.Title) Then
                    Dim sz As SizeF = g.MeasureString(area.AxisY.Title, Me.Font)
                    g.DrawString(area.AxisY.Title, Me.Font, Brushes.Black, left, CSng((top + bottom - sz.Height) / 2))
                    left += CInt(Math.Ceiling(sz.Width)) + 2
                End If
            End If

            ' Bars: one per point, heights relative to the largest first Y value
            Using small As New Font(Me.Font.FontFamily, Math.Max(6.0F, Me.Font.Size - 2))
                Dim labelH As Integer = CInt(Math.Ceiling(g.MeasureString("0", small).Height))
                Dim plot As New Rectangle(left, top + 2, w - 4 - left, bottom - labelH - top - 4)
                Dim maxY As Double = 0
                Dim count As Integer = 0
                For Each s As Series In mSeries
                    For Each p As DataPoint In s.Points
                        If p.YValues IsNot Nothing AndAlso p.YValues.Length > 0 Then maxY = Math.Max(maxY, p.YValues(0))
                        count += 1
                    Next
                Next
                If count = 0 OrElse plot.Width <= 0 OrElse plot.Height <= 0 Then Return
                Dim slot As Single = CSng(plot.Width / count)
                Dim i As Integer = 0
                For Each s As Series In mSeries
                    For Each p As DataPoint In s.Points
                        Dim y As Double = 0
                        If p.YValues IsNot Nothing AndAlso p.YValues.Length > 0 Then y = p.YValues(0)
                        Dim bh As Single = 0
                        If maxY > 0 AndAlso y > 0 Then bh = CSng(plot.Height * y / maxY)
                        Dim x As Single = plot.Left + i * slot
                        Dim c As Color = If(p.Color.IsEmpty, Color.SteelBlue, p.Color)
                        Using b As New SolidBrush(c)
                            g.FillRectangle(b, x + slot * 0.1F, plot.Bottom - bh, slot * 0.8F, bh)
                        End Using
                        g.DrawString(p.XValue.ToString(), small, Brushes.Black, New RectangleF(x, plot.Bottom + 2, slot, labelH), sf)
                        i += 1
                    Next
                Next
            End Using
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As Series
            Get
                For Each s As Series In Me
                    If s.Name = name Then Return s
                Next
                Throw New ArgumentException("No series named " & name)
            End Get
        End Property
    End Class

    Public Class ChartArea
        Public Name As String
        Public ReadOnly AxisX As New Axis
        Public ReadOnly AxisY As New Axis
    End Class

    Public Class Axis
        Public Title As String
        ''' <summary>
        ''' Kept but never read here; the library uses these two axis fields to fit the axis labels.
        ''' </summary>
        Public LabelAutoFitMinFontSize As Integer
        Public MaximumAutoSize As Single
    End Class

    Public Class Series
        Public Name As String
        Public ChartArea As String
        Public MarkerSize As Integer
        Public YValuesPerPoint As Integer
        Public YValueType As ChartValueType
        Public ReadOnly Points As New DataPointCollection
    End Class

    Public Enum ChartValueType
        [Single]
    End Enum

    Public Class DataPointCollection
        Inherits Collection(Of DataPoint)

        Public Function AddXY(ByVal xValue As Object, ByVal yValue As Object) As Integer
            Dim p As New DataPoint
            ' CDbl fails on an X value that is not numeric, whereas the library's AddXY takes such
            ' a value as an axis label.
            p.XValue = CDbl(xValue)
            p.YValues = New Double() {CDbl(yValue)}
            Me.Add(p)
            Return Me.Count - 1
        End Function
    End Class

    Public Class DataPoint
        Public XValue As Double
        Public YValues As Double()
        Public Color As Color
    End Class

    Public Class Title
        Public Name As String
        Public Text As String
    End Class

End Namespace
