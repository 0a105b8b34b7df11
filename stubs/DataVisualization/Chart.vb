' Stand-in for the chart control of System.Windows.Forms.DataVisualization, whose Mono build is an
' empty shell. It holds only what Cifrario's Form1 uses: each series is drawn as bars, one bar a
' point labelled with its x value, in the chart area that the series names; the chart areas are
' stacked top to bottom, titles docked at the top are drawn above them and those docked at the
' bottom below; the Grayscale palette gives grey shades.
Namespace System.Windows.Forms.DataVisualization.Charting

    Public Enum ChartColorPalette
        None
        Grayscale
    End Enum

    ''' <summary>
    ''' Only Top and Bottom are defined here, whereas the library's Docking also has Left and Right.
    ''' </summary>
    Public Enum Docking
        Top
        Bottom
    End Enum

    Public Class Chart
        Inherits Control
        Implements ISupportInitialize

        Public ReadOnly Property ChartAreas As New Collection(Of ChartArea)
        Public ReadOnly Property Series As SeriesCollection
        Public ReadOnly Property Titles As New Collection(Of Title)
        Public Property Palette As ChartColorPalette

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

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g = e.Graphics
            Dim riga = Font.Height + 4
            Dim alto = 0, basso = ClientSize.Height
            For Each titolo In Titles
                If titolo.Docking = Docking.Top Then
                    TextRenderer.DrawText(g, titolo.Text, Font, New Rectangle(0, alto, ClientSize.Width, riga), ForeColor)
                    alto += riga
                End If
            Next
            For Each titolo In Titles.Reverse()
                If titolo.Docking = Docking.Bottom Then
                    basso -= riga
                    TextRenderer.DrawText(g, titolo.Text, Font, New Rectangle(0, basso, ClientSize.Width, riga), ForeColor)
                End If
            Next
            If ChartAreas.Count = 0 Then Return
            Dim altezzaArea = (basso - alto) \ ChartAreas.Count
            For a = 0 To ChartAreas.Count - 1
                Dim area = New Rectangle(4, alto + a * altezzaArea, ClientSize.Width - 8, altezzaArea - riga - 4)
                Dim nome = ChartAreas(a).Name
                Dim serie = Series.Where(Function(s) s.ChartArea = nome).ToList()
                Dim massimo = Math.Max(1.0, serie.SelectMany(Function(s) s.Points).Select(Function(p) p.Value).DefaultIfEmpty().Max())
                TextRenderer.DrawText(g, massimo.ToString(), Font, area.Location, ForeColor)
                g.DrawLine(Pens.Gray, area.Left, area.Bottom, area.Right, area.Bottom)
                For s = 0 To serie.Count - 1
                    Dim grigio = 64 + 64 * (Series.IndexOf(serie(s)) Mod 3)
                    Dim colore = If(Palette = ChartColorPalette.Grayscale, Color.FromArgb(grigio, grigio, grigio), Color.SteelBlue)
                    Dim punti = serie(s).Points
                    Dim larghezza = area.Width / Math.Max(1, punti.Count)
                    Using pennello As New SolidBrush(colore)
                        For p = 0 To punti.Count - 1
                            Dim x = area.Left + CInt(p * larghezza)
                            Dim h = CInt((area.Height - riga) * punti(p).Value / massimo)
                            g.FillRectangle(pennello, x + 1, area.Bottom - h, Math.Max(1, CInt(larghezza) - 2), h)
                            TextRenderer.DrawText(g, punti(p).Key, Font, New Rectangle(x, area.Bottom + 2, CInt(larghezza), riga), ForeColor, TextFormatFlags.HorizontalCenter)
                        Next
                    End Using
                Next
            Next
        End Sub
    End Class

    Public Class SeriesCollection
        Inherits Collection(Of Series)

        Private ReadOnly grafico As Chart

        Friend Sub New(ByVal grafico As Chart)
            Me.grafico = grafico
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Series)
            item.Points.Grafico = grafico
            MyBase.InsertItem(index, item)
        End Sub
    End Class

    Public Class ChartArea
        Public Property Name As String
        Public ReadOnly Property AxisX2 As New Axis
    End Class

    Public Class Axis
        ''' <summary>
        ''' The tooltip text, here and on Series, is stored but never shown by this stub, whereas
        ''' the library's chart shows an axis or series tooltip when the pointer rests on it.
        ''' </summary>
        Public Property ToolTip As String
    End Class

    Public Class Series
        Public Property ChartArea As String
        Public Property Name As String
        Public Property ToolTip As String
        Public Property YValuesPerPoint As Integer
        Public ReadOnly Property Points As New DataPointCollection
    End Class

    ''' <summary>The points of a series, each its x value as label and its first y value.</summary>
    Public Class DataPointCollection
        Inherits Collection(Of KeyValuePair(Of String, Double))

        Friend Grafico As Chart

        ''' <summary>
        ''' Only the first y sequence is read and each x becomes a text label, whereas the library's
        ''' DataBindXY builds DataPoint objects that keep every y value given.
        ''' </summary>
        Public Sub DataBindXY(ByVal xValue As IEnumerable, ByVal ParamArray yValues() As IEnumerable)
            Clear()
            Dim y = yValues(0).GetEnumerator()
            For Each x In xValue
                y.MoveNext()
                Add(New KeyValuePair(Of String, Double)(Convert.ToString(x), Convert.ToDouble(y.Current)))
            Next
            If Grafico IsNot Nothing Then Grafico.Invalidate()
        End Sub
    End Class

    Public Class Title
        Public Property Name As String
        Public Property Text As String
        Public Property Docking As Docking
    End Class
End Namespace
