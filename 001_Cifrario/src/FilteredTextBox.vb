''' <summary>
''' A TextBox that keeps only the letters a-z: capitals become lower case and everything else,
''' typed or pasted, is dropped.
''' </summary>
Public Class FilteredTextBox
    Inherits TextBox

    Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
        Dim filtrato As New System.Text.StringBuilder
        For Each c As Char In Text.ToLowerInvariant()
            If "a"c <= c AndAlso c <= "z"c Then filtrato.Append(c)
        Next
        If filtrato.ToString() = Text Then
            MyBase.OnTextChanged(e)
        Else
            ' Setting the filtered text raises TextChanged again, this time with letters only.
            Dim cursore = Math.Max(0, SelectionStart - (Text.Length - filtrato.Length))
            Text = filtrato.ToString()
            SelectionStart = cursore
        End If
    End Sub
End Class
