Imports System.Text

Public Class Form1
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.exp_c.SelectedIndex = 4
    End Sub

    Private Sub txtIn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIn.TextChanged
        btnAvvia.Enabled = Not String.IsNullOrEmpty(txtIn.Text)
    End Sub

    Private Sub btnAvvia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAvvia.Click
        Me.Cursor = Cursors.WaitCursor
        Me.txtInfo.Clear()
        Me.txtOut.Clear()
        sbOut = New StringBuilder
        ' The list is sorted A..Z, so index + 'a' is the lowercase expected letter. Index 4 gives
        ' 'e'.
        forza(Me.txtIn.Text, Chr(Me.exp_c.SelectedIndex + AscW("a")), Me.top_cs.Value, Me.max_key.Value, Me.tests.Lines)
        Me.txtOut.Text = sbOut.ToString
        Me.Cursor = Me.DefaultCursor
    End Sub

#Region "Console"
    Private Sub infoAppendLine(ByVal msg As String)
        txtInfo.AppendText(msg & vbCrLf)
    End Sub
    Private Sub infoAppendFormat(ByVal format As String, ByVal ParamArray args() As Object)
        txtInfo.AppendText(String.Format(format, args))
    End Sub
    Private solCnt As Integer, genCnt As Integer
    Private sbOut As StringBuilder
#End Region

    Private Sub add_solution(ByVal key() As Char, ByVal txt As String)
        solCnt = solCnt + 1
        sbOut.Append("CHIAVE: ").Append(key)
        sbOut.AppendLine()
        sbOut.AppendLine(txt)
    End Sub

    Private Sub forza(ByVal txt As String, ByVal exp_c As Char, ByVal top_cs As Integer, ByVal max_key As Integer, ByVal words() As String)
        Me.infoAppendFormat("Lunghezza del testo: {0}{1}", txt.Length, vbCrLf)
        Dim sw = Stopwatch.StartNew
        'cerco il minimo allineamento con l'Index of Concidence
        Dim best_off = 0
        Dim best_max = -1
        For off = 1 To max_key
            Dim tot = 0
            For i = 0 To txt.Length - off - 1
                If txt(i) = txt(i + off) Then tot = tot + 1
            Next
            ' Strict comparison keeps the smallest offset when counts tie; -1 lets offset 1 win
            ' even when no offset has coinciding letters, so the key is never empty.
            If tot > best_max Then
                best_off = off
                best_max = tot
            End If
        Next
        sw.Stop()
        Me.infoAppendFormat("Miglior allineamento: {0}" & _
                            "  Lunghezza chiave: {1}{0}" & _
                            "  Occorrenze:       {2}{0}" & _
                            "  Tempo:            {3} (ms)" & _
                            "{0}{0}", vbCrLf, best_off, best_max, sw.ElapsedMilliseconds)

        ' Start resumes without resetting, so each later reported time includes the earlier
        ' phases.
        sw.Start()
        'individuo la chiave mappando 'exp_c' sui caratteri più frequenti nel testo codificato
        Dim hints(best_off - 1, 0 To top_cs - 1) As Char
        For i = 0 To best_off - 1
            Dim counters = New Integer(25) {}
            For j = i To txt.Length - 1 Step best_off
                ' Precondition: the text holds only 'a'..'z', otherwise the index falls outside
                ' 0..25.
                counters(Asc(txt(j)) - AscW("a")) += 1 '<- tengo il conto di quante volte compare lo stesso carattere 
            Next
            For j = 0 To top_cs - 1 '<- individuo i primi top_cs caratteri
                Dim max_ndx = 0
                For c = 0 To 25
                    If counters(c) > counters(max_ndx) Then max_ndx = c
                Next
                hints(i, j) = Chr(max_ndx + AscW("a"))
                ' Counts are never negative, so -1 keeps this letter from winning again and the
                ' top_cs hints per column are distinct.
                counters(max_ndx) = -1 '<- evito di elaborare lo stesso carattere più di una volta
            Next
        Next
        'sposto il candidato chiave per ciascuna delle colonne, facendolo corrispondere a 'exp_c'
        For i = 0 To best_off - 1
            For j = 0 To top_cs - 1
                ' Shifting a hint by the expected letter gives the key letter for that column: if
                ' 'i' is most frequent and 'e' is expected, 8 - 4 = 4 gives key letter 'e'.
                hints(i, j) = minus(hints(i, j), exp_c)
            Next
        Next
        sw.Stop()

        'mostro i risultati nella griglia
        Dim sb As New StringBuilder()
        sb.AppendLine("Caratteri suggeriti:")
        sb.Append("  ┌")
        For i = 2 To best_off : sb.Append("─┬") : Next : sb.AppendLine("─┐")
        For j = 0 To top_cs - 1
            sb.Append("  ")
            For i = 0 To best_off - 1
                sb.Append("│"c)
                sb.Append(hints(i, j))
            Next
            sb.AppendLine("│")
        Next
        sb.Append("  └")
        For i = 2 To best_off : sb.Append("─┴") : Next : sb.AppendLine("─┘")
        sb.AppendFormat("  Tempo: {1} (ms){0}{0}", vbCrLf, sw.ElapsedMilliseconds)
        ' With key length 5 and 3 hints: 26^5 = 11881376 against 3^5 = 243.
        sb.AppendFormat("Possibili chiavi: 26^{2} = {3}{0}" & _
                        "Usando i suggerimenti {1}^{2} = {4}{0}", _
                        vbCrLf, top_cs, best_off, 26 ^ best_off, top_cs ^ best_off)
        Me.infoAppendLine(sb.ToString)

        'cerco tra le combinazioni di chiavi possibili 
        sw.Start()
        solCnt = 0
        genCnt = 0
        Me.gen_keys(hints, txt, words)
        sw.Stop()
        Me.infoAppendFormat("Chiavi provate: {1}{0}" & _
                            "Soluzioni: {2}{0}" & _
                            "Tempo: {3} (ms)", vbCrLf, genCnt, solCnt, sw.ElapsedMilliseconds)
    End Sub

    Private Sub gen_keys(ByVal hints(,) As Char, ByVal txt As String, ByVal words() As String)
        Dim key(hints.GetUpperBound(0)) As Char
        gen_keys(0, hints, key, txt, words)
    End Sub

    ''' <summary>
    ''' Recursion depth equals the key length. True stops the whole search at the first keyword
    ''' match. With no keywords, every one of top_cs^length keys is listed.
    ''' </summary>
    Private Function gen_keys(ByVal i As Integer, ByVal hints(,) As Char, ByVal key() As Char, ByVal txt As String, ByVal words() As String) As Boolean
        If i = key.Length Then
            genCnt += 1
            Dim testo = vigenere_dec(txt, key)
            If words.Length = 0 Then
                add_solution(key, testo) 'non ci sono parole chiave da individuare, quindi stampo tutte le soluzioni
            Else
                For Each word In words
                    ' An empty keyword line matches any text, so the first key tried is accepted.
                    If testo.Contains(word) Then
                        add_solution(key, testo)
                        Return True 'mi sono accontentato con la prima soluzione, come riconoscimento va bene ;)
                    End If
                Next
            End If
        Else
            For j = 0 To hints.GetUpperBound(1)
                key(i) = hints(i, j)
                If gen_keys(i + 1, hints, key, txt, words) Then Return True
            Next
        End If
        Return False
    End Function

    Private Function vigenere_enc(ByVal txt As String, ByVal key() As Char) As String
        '*** questa funzione non è in grado di codificare lettere accentate o keywords con più di una 
        '*** parola e contenenti spazi
        Dim res(txt.Length - 1) As Char
        Dim k = 0
        For i = 0 To txt.Length - 1
            res(i) = plus(txt(i), key(k))
            ' Every character uses up a key position, so the key repeats over the whole text.
            k = (k + 1) Mod key.Length
        Next
        Return New String(res)
    End Function

    Private Function vigenere_dec(ByVal txt As String, ByVal key() As Char) As String
        Dim inkey(key.Length - 1) As Char
        For i = 0 To key.Length - 1
            inkey(i) = inv(key(i))
        Next
        ' Decrypting is encrypting with the additive inverse key: inv('c') = 'y', because 2 + 24 =
        ' 26.
        Return vigenere_enc(txt, inkey)
    End Function

    Private Function plus(ByVal a As Char, ByVal b As Char) As Char
        ' Letters are added modulo 26: 'y' + 'c' = (24 + 2) Mod 26 = 0, which gives 'a'.
        Return Chr(((Asc(a) - AscW("a")) + (Asc(b) - AscW("a"))) Mod 26 + AscW("a"))
    End Function
    Private Function minus(ByVal a As Char, ByVal b As Char) As Char
        ' Adding 26 keeps the left operand non-negative, since VB Mod takes the sign of the
        ' dividend.
        Return Chr((Asc(a) - Asc(b) + 26) Mod 26 + AscW("a"))
    End Function
    Private Function inv(ByVal a As Char) As Char
        Return minus("a"c, a)
    End Function

End Class
