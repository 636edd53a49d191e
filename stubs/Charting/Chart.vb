' Stand-in for System.Windows.Forms.DataVisualization.Charting.Chart.
' Mono's System.Windows.Forms.DataVisualization throws NotImplementedException on ChartAreas.Add and no
' package serves charting for .NET Framework 4.8. This control keeps its areas, series and points and
' draws each series plainly (lines, columns, pie slices); SaveImage writes that same drawing.

Namespace System.Windows.Forms.DataVisualization.Charting

    ''' <summary>
    ''' Only the members the forms use exist here; the real Chart also has Titles, Palette, DataBind
    ''' and more, which this class lacks.
    ''' </summary>
    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        ' The first colours of the real BrightPastel palette, the default one.
        Private Shared ReadOnly Barvy As Color() = {
            Color.FromArgb(65, 140, 240), Color.FromArgb(252, 180, 65), Color.FromArgb(224, 64, 10),
            Color.FromArgb(5, 100, 146), Color.FromArgb(191, 191, 191), Color.FromArgb(26, 59, 105),
            Color.FromArgb(255, 227, 130), Color.FromArgb(18, 156, 221), Color.FromArgb(202, 107, 75),
            Color.FromArgb(0, 92, 219)}

        Public ReadOnly Property ChartAreas As New ChartAreaCollection
        Public ReadOnly Property Legends As New LegendCollection
        Public ReadOnly Property Series As SeriesCollection

        Public Sub New()
            Series = New SeriesCollection(Me)
            BackColor = Color.White
            DoubleBuffered = True
            ResizeRedraw = True
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        Public Sub SaveImage(path As String, format As ImageFormat)
            Using obrazek As New Bitmap(Math.Max(1, Width), Math.Max(1, Height))
                Using g = Graphics.FromImage(obrazek)
                    g.Clear(BackColor)
                    Kreslit(g)
                End Using
                obrazek.Save(path, format)
            End Using
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Kreslit(e.Graphics)
        End Sub

        Private Function BarvaRady(s As Series) As Color
            Return Barvy(Series.IndexOf(s) Mod Barvy.Length)
        End Function

        Private Shared Function Hodnota(p As DataPoint) As Double
            Return If(p.YValues Is Nothing OrElse p.YValues.Length = 0, 0, p.YValues(0))
        End Function

        Private Sub Kreslit(g As Graphics)
            g.SmoothingMode = SmoothingMode.AntiAlias
            Dim plocha As Rectangle = ClientRectangle
            plocha.Inflate(-5, -5)

            ' Legend on the right: series names, or the slices of a pie.
            Dim polozky As New List(Of KeyValuePair(Of String, Color))
            For Each s As Series In Series
                Dim leg = Legends.FirstOrDefault(Function(l) l.Name = s.Legend OrElse s.Legend = "")
                If leg Is Nothing OrElse Not s.IsVisibleInLegend Then Continue For
                If s.ChartType = SeriesChartType.Pie Then
                    For i = 0 To s.Points.Count - 1
                        polozky.Add(New KeyValuePair(Of String, Color)(s.Points(i).AxisLabel, BarvaBodu(s, i)))
                    Next
                Else
                    polozky.Add(New KeyValuePair(Of String, Color)(s.Name, BarvaRady(s)))
                End If
            Next
            If polozky.Count > 0 Then
                Dim sirka = CInt(polozky.Max(Function(p) g.MeasureString(p.Key, Font).Width)) + 20
                For i = 0 To polozky.Count - 1
                    Dim y = plocha.Top + i * (Font.Height + 2)
                    Using b As New SolidBrush(polozky(i).Value)
                        g.FillRectangle(b, plocha.Right - sirka, y + 2, 10, Font.Height - 4)
                    End Using
                    g.DrawString(polozky(i).Key, Font, Brushes.Black, plocha.Right - sirka + 14, y)
                Next
                plocha.Width -= sirka + 5
            End If

            ' Areas share the rest from top to bottom; a series without a known area goes to the first one.
            For k = 0 To ChartAreas.Count - 1
                Dim a = ChartAreas(k)
                Dim r As New Rectangle(plocha.Left, plocha.Top + k * plocha.Height \ ChartAreas.Count,
                                       plocha.Width, plocha.Height \ ChartAreas.Count)
                Dim prvni = (k = 0)
                Dim rady = Series.Where(Function(s) s.ChartArea = a.Name OrElse
                    (prvni AndAlso Not ChartAreas.Any(Function(x) x.Name = s.ChartArea))).ToList()
                For Each s In rady.Where(Function(x) x.ChartType = SeriesChartType.Pie)
                    KreslitKolac(g, s, r)
                Next
                rady.RemoveAll(Function(x) x.ChartType = SeriesChartType.Pie)
                If rady.Count > 0 Then KreslitOsy(g, a, rady, r)
            Next
        End Sub

        Private Function BarvaBodu(s As Series, i As Integer) As Color
            If Not s.Points(i).Color.IsEmpty Then Return s.Points(i).Color
            If s.ChartType = SeriesChartType.Pie Then Return Barvy(i Mod Barvy.Length)
            Return BarvaRady(s)
        End Function

        Private Sub KreslitKolac(g As Graphics, s As Series, r As Rectangle)
            Dim prumer = Math.Min(r.Width, r.Height) - 10
            If prumer <= 0 Then Return
            Dim kruh As New Rectangle(r.Left + (r.Width - prumer) \ 2, r.Top + (r.Height - prumer) \ 2, prumer, prumer)
            Dim soucet = s.Points.Sum(Function(p) Math.Max(0, Hodnota(p)))
            If soucet <= 0 Then Return
            Dim uhel As Single = -90
            For i = 0 To s.Points.Count - 1
                Dim vysec = CSng(360 * Math.Max(0, Hodnota(s.Points(i))) / soucet)
                Using b As New SolidBrush(BarvaBodu(s, i))
                    g.FillPie(b, kruh, uhel, vysec)
                End Using
                g.DrawPie(Pens.White, kruh, uhel, vysec)
                Dim text = s.Points(i).AxisLabel
                Dim stred = (uhel + vysec / 2) * Math.PI / 180, polomer = 0.32
                Dim velikost = g.MeasureString(text, Font)
                g.DrawString(text, Font, Brushes.Black,
                             CSng(kruh.Left + prumer / 2 + Math.Cos(stred) * prumer * polomer - velikost.Width / 2),
                             CSng(kruh.Top + prumer / 2 + Math.Sin(stred) * prumer * polomer - velikost.Height / 2))
                uhel += vysec
            Next
        End Sub

        Private Sub KreslitOsy(g As Graphics, a As ChartArea, rady As List(Of Series), r As Rectangle)
            Dim hodnoty = rady.SelectMany(Function(s) s.Points.Select(Function(x) Hodnota(x))).ToList()
            Dim od = Math.Min(0, If(hodnoty.Count > 0, hodnoty.Min(), 0))
            Dim dokud = Math.Max(0, If(hodnoty.Count > 0, hodnoty.Max(), 0))
            ' Only AxisY.Minimum is honoured, and there is no Maximum as the real axis has, so the
            ' top is the larger of the biggest value and 0 (values 2 and 7 give 0 to 7).
            If Not Double.IsNaN(a.AxisY.Minimum) Then od = a.AxisY.Minimum
            If dokud <= od Then dokud = od + 1
            Dim pocet = Math.Max(1, rady.Max(Function(s) s.Points.Count))

            Dim p As New Rectangle(r.Left + 60 + CInt(g.MeasureString(a.AxisY.Title, Font).Width), r.Top + 10, 0, 0)
            p.Width = r.Right - 10 - p.Left
            p.Height = r.Bottom - Font.Height - 8 - If(a.AxisX.Title = "", 0, Font.Height) - p.Top
            If p.Width <= 0 OrElse p.Height <= 0 Then Return
            g.DrawString(a.AxisY.Title, Font, Brushes.Black, r.Left, p.Top + (p.Height - Font.Height) / 2)
            g.DrawString(a.AxisX.Title, Font, Brushes.Black, p.Left + (p.Width - g.MeasureString(a.AxisX.Title, Font).Width) / 2, r.Bottom - Font.Height)

            ' Place of slot i (0 .. pocet-1) with value v.
            Dim bod = Function(i As Double, v As Double) As PointF
                          Dim f = (i + 0.5) / pocet, h = (Math.Min(Math.Max(v, od), dokud) - od) / (dokud - od)
                          Return New PointF(CSng(p.Left + f * p.Width), CSng(p.Bottom - h * p.Height))
                      End Function

            ' Value grid and labels.
            Dim krok = Math.Pow(10, Math.Floor(Math.Log10((dokud - od) / 5)))
            If (dokud - od) / krok > 10 Then krok *= If((dokud - od) / krok > 25, 5, 2)
            For v = Math.Ceiling(od / krok) * krok To dokud + krok / 1000 Step krok
                Dim q = bod(-0.5, v), text = Math.Round(v, 10).ToString("0.##")
                Dim t = g.MeasureString(text, Font)
                g.DrawLine(Pens.Gainsboro, p.Left, q.Y, p.Right, q.Y)
                g.DrawString(text, Font, Brushes.Black, p.Left - t.Width - 2, q.Y - t.Height / 2)
            Next
            ' Slot labels: the first series' AxisLabel, else its XValue, else the slot number.
            Dim kazdy = Math.Max(1, CInt(Math.Ceiling(pocet * 60 / p.Width)))
            For i = 0 To pocet - 1 Step kazdy
                Dim text = (i + 1).ToString(), j = i
                Dim s = rady.FirstOrDefault(Function(x) x.Points.Count > j)
                If s IsNot Nothing AndAlso s.Points(i).AxisLabel <> "" Then
                    text = s.Points(i).AxisLabel
                ElseIf s IsNot Nothing AndAlso s.Points(i).XValue <> 0 Then
                    text = s.Points(i).XValue.ToString("0.##")
                End If
                Dim q = bod(i, od), t = g.MeasureString(text, Font)
                g.DrawString(text, Font, Brushes.Black, q.X - t.Width / 2, p.Bottom + 2)
            Next
            g.DrawLine(Pens.Black, p.Left, p.Top, p.Left, p.Bottom)
            g.DrawLine(Pens.Black, p.Left, p.Bottom, p.Right, p.Bottom)

            For Each s In rady
                Dim body = Enumerable.Range(0, s.Points.Count).Select(Function(i) bod(i, Hodnota(s.Points(i)))).ToArray()
                Dim nula = bod(0, 0)
                If s.ChartType = SeriesChartType.Column Then
                    Dim tloustka = CSng(0.7 * p.Width / pocet)
                    For i = 0 To body.Length - 1
                        Using b As New SolidBrush(BarvaBodu(s, i))
                            g.FillRectangle(b, RectangleF.FromLTRB(body(i).X - tloustka / 2, Math.Min(nula.Y, body(i).Y), body(i).X + tloustka / 2, Math.Max(nula.Y, body(i).Y)))
                        End Using
                    Next
                Else ' Line: each segment in the colour of the point it leads to
                    For i = 1 To body.Length - 1
                        Using pero As New Pen(BarvaBodu(s, i), 2)
                            g.DrawLine(pero, body(i - 1), body(i))
                        End Using
                    Next
                End If
            Next
        End Sub

    End Class

End Namespace
