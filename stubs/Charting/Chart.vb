' Stand-in for System.Windows.Forms.DataVisualization.Charting.Chart.
' Mono's System.Windows.Forms.DataVisualization throws NotImplementedException on ChartAreas.Add and no
' package serves charting for .NET Framework 4.8. This control keeps its areas, series and points and
' draws each series plainly (lines, columns, bars, pie slices); SaveImage writes that same drawing.

Namespace System.Windows.Forms.DataVisualization.Charting

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        ' The first colours of the real BrightPastel palette; used for every palette.
        Private Shared ReadOnly Barvy As Color() = {
            Color.FromArgb(65, 140, 240), Color.FromArgb(252, 180, 65), Color.FromArgb(224, 64, 10),
            Color.FromArgb(5, 100, 146), Color.FromArgb(191, 191, 191), Color.FromArgb(26, 59, 105),
            Color.FromArgb(255, 227, 130), Color.FromArgb(18, 156, 221), Color.FromArgb(202, 107, 75),
            Color.FromArgb(0, 92, 219)}

        Public ReadOnly Property ChartAreas As New ChartAreaCollection
        Public ReadOnly Property Legends As New LegendCollection
        Public ReadOnly Property Series As SeriesCollection
        Public Property Palette As ChartColorPalette = ChartColorPalette.BrightPastel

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
            Return If(s.Color.IsEmpty, Barvy(Series.IndexOf(s) Mod Barvy.Length), s.Color)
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
                If leg Is Nothing OrElse Not leg.Enabled OrElse Not s.IsVisibleInLegend Then Continue For
                If s.ChartType = SeriesChartType.Pie OrElse s.ChartType = SeriesChartType.Doughnut Then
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
                If Not a.BackColor.IsEmpty Then
                    Using b As New SolidBrush(a.BackColor)
                        g.FillRectangle(b, r)
                    End Using
                End If
                For Each s In rady.Where(Function(x) x.ChartType = SeriesChartType.Pie OrElse x.ChartType = SeriesChartType.Doughnut)
                    KreslitKolac(g, s, r, If(a.BackColor.IsEmpty, BackColor, a.BackColor))
                Next
                rady.RemoveAll(Function(x) x.ChartType = SeriesChartType.Pie OrElse x.ChartType = SeriesChartType.Doughnut)
                If rady.Count > 0 Then KreslitOsy(g, a, rady, r)
            Next
        End Sub

        Private Function BarvaBodu(s As Series, i As Integer) As Color
            If Not s.Points(i).Color.IsEmpty Then Return s.Points(i).Color
            If s.ChartType = SeriesChartType.Pie OrElse s.ChartType = SeriesChartType.Doughnut Then
                Return If(s.Color.IsEmpty, Barvy(i Mod Barvy.Length), s.Color)
            End If
            Return BarvaRady(s)
        End Function

        Private Sub KreslitKolac(g As Graphics, s As Series, r As Rectangle, pozadi As Color)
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
                Dim text = If(s.IsValueShownAsLabel, Hodnota(s.Points(i)).ToString("0.##"), s.Points(i).AxisLabel)
                Dim stred = (uhel + vysec / 2) * Math.PI / 180, polomer = If(s.ChartType = SeriesChartType.Doughnut, 0.4, 0.32)
                Dim velikost = g.MeasureString(text, Font)
                g.DrawString(text, Font, Brushes.Black,
                             CSng(kruh.Left + prumer / 2 + Math.Cos(stred) * prumer * polomer - velikost.Width / 2),
                             CSng(kruh.Top + prumer / 2 + Math.Sin(stred) * prumer * polomer - velikost.Height / 2))
                uhel += vysec
            Next
            If s.ChartType = SeriesChartType.Doughnut Then
                Dim dira = kruh
                dira.Inflate(-prumer \ 5, -prumer \ 5)
                Using b As New SolidBrush(pozadi)
                    g.FillEllipse(b, dira)
                End Using
            End If
        End Sub

        Private Sub KreslitOsy(g As Graphics, a As ChartArea, rady As List(Of Series), r As Rectangle)
            ' Bar draws its values across, every other type upward.
            Dim napric = rady.Any(Function(s) s.ChartType = SeriesChartType.Bar)
            Dim hodnoty = rady.SelectMany(Function(s) s.Points.Select(Function(x) Hodnota(x))).ToList()
            Dim od = Math.Min(0, If(hodnoty.Count > 0, hodnoty.Min(), 0))
            Dim dokud = Math.Max(0, If(hodnoty.Count > 0, hodnoty.Max(), 0))
            If Not Double.IsNaN(a.AxisY.Minimum) Then od = a.AxisY.Minimum
            If dokud <= od Then dokud = od + 1
            Dim pocet = Math.Max(1, rady.Max(Function(s) s.Points.Count))

            Dim titulVlevo = If(napric, a.AxisX.Title, a.AxisY.Title)
            Dim titulDole = If(napric, a.AxisY.Title, a.AxisX.Title)
            Dim p As New Rectangle(r.Left + 60 + CInt(g.MeasureString(titulVlevo, Font).Width), r.Top + 10, 0, 0)
            p.Width = r.Right - 10 - p.Left
            p.Height = r.Bottom - Font.Height - 8 - If(titulDole = "", 0, Font.Height) - p.Top
            If p.Width <= 0 OrElse p.Height <= 0 Then Return
            g.DrawString(titulVlevo, Font, Brushes.Black, r.Left, p.Top + (p.Height - Font.Height) / 2)
            g.DrawString(titulDole, Font, Brushes.Black, p.Left + (p.Width - g.MeasureString(titulDole, Font).Width) / 2, r.Bottom - Font.Height)

            ' Place of slot i (0 .. pocet-1) with value v.
            Dim bod = Function(i As Double, v As Double) As PointF
                          Dim f = (i + 0.5) / pocet, h = (Math.Min(Math.Max(v, od), dokud) - od) / (dokud - od)
                          Return If(napric, New PointF(CSng(p.Left + h * p.Width), CSng(p.Bottom - f * p.Height)),
                                            New PointF(CSng(p.Left + f * p.Width), CSng(p.Bottom - h * p.Height)))
                      End Function

            ' Value grid and labels.
            Dim krok = If(a.AxisY.Interval > 0, a.AxisY.Interval, Math.Pow(10, Math.Floor(Math.Log10((dokud - od) / 5))))
            If a.AxisY.Interval <= 0 AndAlso (dokud - od) / krok > 10 Then krok *= If((dokud - od) / krok > 25, 5, 2)
            For v = Math.Ceiling(od / krok) * krok To dokud + krok / 1000 Step krok
                Dim q = bod(-0.5, v), text = Math.Round(v, 10).ToString("0.##")
                Dim t = g.MeasureString(text, Font)
                If napric Then
                    g.DrawLine(Pens.Gainsboro, q.X, p.Top, q.X, p.Bottom)
                    g.DrawString(text, Font, Brushes.Black, q.X - t.Width / 2, p.Bottom + 2)
                Else
                    g.DrawLine(Pens.Gainsboro, p.Left, q.Y, p.Right, q.Y)
                    g.DrawString(text, Font, Brushes.Black, p.Left - t.Width - 2, q.Y - t.Height / 2)
                End If
            Next
            ' Slot labels: the first series' AxisLabel, else its XValue, else the slot number.
            Dim kazdy = If(a.AxisX.Interval > 0, CInt(a.AxisX.Interval), Math.Max(1, CInt(Math.Ceiling(pocet * 60 / If(napric, p.Height * 3, p.Width)))))
            For i = 0 To pocet - 1 Step kazdy
                Dim text = (i + 1).ToString(), j = i
                Dim s = rady.FirstOrDefault(Function(x) x.Points.Count > j)
                If s IsNot Nothing AndAlso s.Points(i).AxisLabel <> "" Then
                    text = s.Points(i).AxisLabel
                ElseIf s IsNot Nothing AndAlso s.Points(i).XValue <> 0 Then
                    text = s.Points(i).XValue.ToString("0.##")
                End If
                Dim q = bod(i, od), t = g.MeasureString(text, Font)
                If napric Then
                    g.DrawString(text, Font, Brushes.Black, p.Left - t.Width - 2, q.Y - t.Height / 2)
                Else
                    g.DrawString(text, Font, Brushes.Black, q.X - t.Width / 2, p.Bottom + 2)
                End If
            Next
            g.DrawLine(Pens.Black, p.Left, p.Top, p.Left, p.Bottom)
            g.DrawLine(Pens.Black, p.Left, p.Bottom, p.Right, p.Bottom)

            For Each s In rady
                Dim body = Enumerable.Range(0, s.Points.Count).Select(Function(i) bod(i, Hodnota(s.Points(i)))).ToArray()
                Dim nula = bod(0, 0)
                Select Case s.ChartType
                    Case SeriesChartType.Column, SeriesChartType.Bar
                        Dim tloustka = CSng(0.7 * If(napric, p.Height, p.Width) / pocet)
                        For i = 0 To body.Length - 1
                            Dim sloupec = If(napric,
                                RectangleF.FromLTRB(Math.Min(nula.X, body(i).X), body(i).Y - tloustka / 2, Math.Max(nula.X, body(i).X), body(i).Y + tloustka / 2),
                                RectangleF.FromLTRB(body(i).X - tloustka / 2, Math.Min(nula.Y, body(i).Y), body(i).X + tloustka / 2, Math.Max(nula.Y, body(i).Y)))
                            Using b As New SolidBrush(BarvaBodu(s, i))
                                g.FillRectangle(b, sloupec)
                            End Using
                        Next
                    Case SeriesChartType.Point
                        For i = 0 To body.Length - 1
                            Using b As New SolidBrush(BarvaBodu(s, i))
                                g.FillEllipse(b, body(i).X - 4, body(i).Y - 4, 8, 8)
                            End Using
                        Next
                    Case SeriesChartType.Area
                        If body.Length > 1 Then
                            Using b As New SolidBrush(Color.FromArgb(180, BarvaRady(s)))
                                g.FillPolygon(b, body.Concat({New PointF(body.Last().X, nula.Y), New PointF(body(0).X, nula.Y)}).ToArray())
                            End Using
                        End If
                    Case SeriesChartType.Spline
                        If body.Length > 1 Then
                            Using pero As New Pen(BarvaRady(s), 2)
                                g.DrawCurve(pero, body)
                            End Using
                        End If
                    Case Else ' Line, StepLine: each segment in the colour of the point it leads to
                        For i = 1 To body.Length - 1
                            Using pero As New Pen(BarvaBodu(s, i), 2)
                                If s.ChartType = SeriesChartType.StepLine Then
                                    g.DrawLines(pero, {body(i - 1), New PointF(body(i).X, body(i - 1).Y), body(i)})
                                Else
                                    g.DrawLine(pero, body(i - 1), body(i))
                                End If
                            End Using
                        Next
                End Select
                If s.IsValueShownAsLabel Then
                    For i = 0 To body.Length - 1
                        g.DrawString(Hodnota(s.Points(i)).ToString("0.##"), Font, Brushes.Black, body(i).X, body(i).Y - Font.Height)
                    Next
                End If
            Next
        End Sub

    End Class

End Namespace
