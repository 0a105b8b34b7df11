''' <summary>
''' A TextBox that keeps only the letters a-z: capitals become lower case and everything else,
''' typed or pasted, is dropped.
''' </summary>
Public Class FilteredTextBox
    Inherits TextBox

    Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
        Dim lettere As New System.Text.StringBuilder
        For Each c As Char In Text.ToLowerInvariant()
            If "a"c <= c AndAlso c <= "z"c Then lettere.Append(c)
        Next
        Dim filtrato = lettere.ToString()
        If filtrato = Text Then
            MyBase.OnTextChanged(e)
        Else
            ' Setting the filtered text raises TextChanged again, this time with letters only.
            Dim cursore = Math.Max(0, SelectionStart - (Text.Length - filtrato.Length))
            Text = filtrato
            SelectionStart = cursore
        End If
    End Sub
End Class
