Imports System.Windows.Forms.DataVisualization.Charting

' Jobs of "Cifrario di Vigenère" (001_Cifrario), through its Form1 as the program shows it.
Public Class CifrarioTests

    ''' <summary>
    ''' With key lemon each letter shifts by the key letter's position, a+l=l, t+e=x, t+m=f, so
    ''' attack at dawn gives lxfopvefrnhr; with spaces kept the key skips over them, and decrypting
    ''' reverses the shift.
    ''' </summary>
    <Theory>
    <InlineData("attack at dawn", False, False, "lxfopvefrnhr")>
    <InlineData("attack at dawn", True, False, "lxfopv ef rnhr")>
    <InlineData("lxfopvefrnhr", False, True, "attackatdawn")>
    Public Sub CifraEDecifraMentreSiScrive(testo As String, mantieni As Boolean, decifra As Boolean, atteso As String)
        Using form As New Cifrario.Form1
            form.Show()
            ' Mode and options are set before key and text, since the asserts expect the output as
            ' soon as the input changes.
            Controllo(Of CheckBox)(form, "chkPretty").Checked = mantieni
            Controllo(Of RadioButton)(form, "rdbDec").Checked = decifra
            Controllo(Of TextBox)(form, "txtKey").Text = "lemon"
            Controllo(Of TextBox)(form, "txtIn").Text = testo
            Assert.Equal(atteso, Controllo(Of TextBox)(form, "txtOut").Text)
        End Using
    End Sub

    <Fact>
    Public Sub LaChiaveTieneSoloLettereEVuotaSvuotaLUscita()
        Using form As New Cifrario.Form1
            form.Show()
            Dim txtKey = Controllo(Of TextBox)(form, "txtKey")
            txtKey.Text = "Le-mon 1"
            Assert.Equal("lemon", txtKey.Text)
            Controllo(Of TextBox)(form, "txtIn").Text = "attack at dawn"
            ' Emptying the key leaves the output empty even though input text remains.
            txtKey.Text = ""
            Assert.Equal("", Controllo(Of TextBox)(form, "txtOut").Text)
        End Using
    End Sub

    <Fact>
    Public Sub IlGraficoMostraLeFrequenzeDiIngressoEUscita()
        Using form As New Cifrario.Form1
            form.Show()
            Controllo(Of TextBox)(form, "txtKey").Text = "lemon"
            Controllo(Of TextBox)(form, "txtIn").Text = "attack at dawn"
            Dim grafico = Controllo(Of Chart)(form, "Chart1")
            Dim ingresso = grafico.Series(0), uscita = grafico.Series(1)
            ' The input series sits in the first chart area and the output series in the second.
            Assert.Equal(grafico.ChartAreas(0).Name, ingresso.ChartArea)
            Assert.Equal(grafico.ChartAreas(1).Name, uscita.ChartArea)
            ' Each of the 26 letters is a point even at zero count; attack at dawn has a 4 times
            ' and t (index 19) 3 times, while f (index 5) and r (index 17) each appear twice in
            ' lxfopvefrnhr.
            Assert.Equal(26, ingresso.Points.Count)
            Assert.Equal(New KeyValuePair(Of String, Double)("a", 4), ingresso.Points(0))
            Assert.Equal(New KeyValuePair(Of String, Double)("t", 3), ingresso.Points(19))
            Assert.Equal(New KeyValuePair(Of String, Double)("f", 2), uscita.Points(5))
            Assert.Equal(New KeyValuePair(Of String, Double)("r", 2), uscita.Points(17))
            Assert.Equal(0, uscita.Points(0).Value)
        End Using
    End Sub
End Class
