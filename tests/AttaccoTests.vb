' Jobs of "Attacco a Vigenère" (002_WindowsApplication1), through its Form1 as the program shows it.
Public Class AttaccoTests

    ''' <summary>
    ''' Shows the form first, since PerformClick raises Click only when the button can be selected;
    ''' then lets the test change inputs, runs the attack and returns the info text at index 0 and
    ''' the output text at index 1.
    ''' </summary>
    Private Shared Function Avvia(configura As Action(Of Form)) As String()
        Using form As New WindowsApplication1.Form1
            form.Show()
            configura(form)
            Controllo(Of Button)(form, "btnAvvia").PerformClick()
            Return {Controllo(Of TextBox)(form, "txtInfo").Text, Controllo(Of TextBox)(form, "txtOut").Text}
        End Using
    End Function

    <Fact>
    Public Sub AvviaTrovaLaChiaveDelTestoDiEsempio()
        ' An empty setup runs the form's own sample text and defaults: the 26^5 = 11881376 keys of
        ' five letters shrink to 3^5 = 243 with three hinted letters per position.
        Dim risultato = Avvia(Sub(form)
                              End Sub)
        Dim info = risultato(0)
        Assert.Contains("Lunghezza del testo: 591", info)
        Assert.Contains("Lunghezza chiave: 5", info)
        Assert.Contains("│f│n│e│w│o│", info)
        Assert.Contains("Possibili chiavi: 26^5 = 11881376", info)
        Assert.Contains("Usando i suggerimenti 3^5 = 243", info)
        Assert.Contains("Chiavi provate: 31", info)
        Assert.Contains("Soluzioni: 1", info)
        Assert.StartsWith("CHIAVE: freno" & Environment.NewLine & "venerdiseraversolesette", risultato(1))
        Assert.Contains("incidente", risultato(1))
    End Sub

    <Fact>
    Public Sub SenzaParoleChiaveElencaOgniChiaveDeiSuggerimenti()
        ' With no keywords and two hinted letters per position, 2^5 = 32 keys are tried and each
        ' one counts as a solution.
        Dim risultato = Avvia(Sub(form)
                                  Controllo(Of TextBox)(form, "tests").Text = ""
                                  Controllo(Of NumericUpDown)(form, "top_cs").Value = 2
                              End Sub)
        Assert.Contains("Chiavi provate: 32" & vbCrLf & "Soluzioni: 32", risultato(0))
        ' Splitting on the key header yields one piece more than it occurs, so 33 pieces mean 32
        ' keys printed.
        Assert.Equal(32, risultato(1).Split({"CHIAVE: "}, StringSplitOptions.None).Length - 1)
        Assert.Contains("CHIAVE: freno" & Environment.NewLine & "venerdisera", risultato(1))
    End Sub

    <Fact>
    Public Sub ParolaAssentePortaATutteLeChiaviSenzaSoluzioni()
        ' A word that no decryption contains forces all 243 hinted keys to be tried and leaves the
        ' output empty.
        Dim risultato = Avvia(Sub(form) Controllo(Of TextBox)(form, "tests").Text = "bicicletta")
        Assert.Contains("Chiavi provate: 243" & vbCrLf & "Soluzioni: 0", risultato(0))
        Assert.Equal("", risultato(1))
    End Sub

    <Fact>
    Public Sub UnTestoSenzaLettereCoincidentiProvaUnaChiaveDiUnaLettera()
        ' With no repeated letters to measure, the asserts expect key length 1, so three hinted
        ' letters give 3^1 = 3 keys.
        Dim risultato = Avvia(Sub(form) Controllo(Of TextBox)(form, "txtIn").Text = "abc")
        Assert.Contains("Lunghezza chiave: 1", risultato(0))
        Assert.Contains("Chiavi provate: 3" & vbCrLf & "Soluzioni: 0", risultato(0))
    End Sub

    <Fact>
    Public Sub IlTestoCifratoTieneSoloLettereEAbilitaAvvia()
        Using form As New WindowsApplication1.Form1
            form.Show()
            Dim txtIn = Controllo(Of TextBox)(form, "txtIn")
            Dim avvia = Controllo(Of Button)(form, "btnAvvia")
            ' Setting or pasting text drops everything but letters and lowers capitals; the button
            ' is enabled only while a letter is left.
            txtIn.Text = "Ab c,D!"
            Assert.Equal("abcd", txtIn.Text)
            Assert.True(avvia.Enabled)
            txtIn.Text = "1, 2!"
            Assert.Equal("", txtIn.Text)
            Assert.False(avvia.Enabled)
            txtIn.Paste("Ab c,D!")
            Assert.Equal("abcd", txtIn.Text)
            Assert.True(avvia.Enabled)
        End Using
    End Sub
End Class
