Imports System.Windows.Forms.DataVisualization.Charting
Public Class Form1

	Private Sub RefreshText(sender As Object, e As EventArgs)
		' Get key
		Dim chiave() As Char = txtKey.Text
		If String.IsNullOrEmpty(chiave) Then
			txtOut.Clear()
			Return
		End If
		' Check operation
		If rdbDec.Checked Then
			' For decryption each key letter becomes its additive inverse, so the same plus call
			' undoes encryption: key 'd' becomes 'x', and plus('x','k') gives 'h'.
			For i As Integer = 0 To chiave.Length - 1
				chiave(i) = inv(chiave(i))
			Next
		End If
		' Convert input text
		Dim testoIn() As Char = txtIn.Text
		Dim testoOut(testoIn.Length) As Char
		Dim freqIn(25) As Integer
		Dim freqOut(25) As Integer
		Dim indiceChiave As Integer = 0
		Dim indiceTestoOut As Integer = 0
		' Only a to z are shifted and counted, and the key index advances only on them, so other
		' characters never use up a key letter.
		For indiceTestoIn As Integer = 0 To testoIn.Length - 1
			If "a"c <= testoIn(indiceTestoIn) AndAlso testoIn(indiceTestoIn) <= "z"c Then
				' cripto
				testoOut(indiceTestoOut) = plus(chiave(indiceChiave), testoIn(indiceTestoIn))
				indiceChiave = (indiceChiave + 1) Mod (chiave.Length)
				freqIn(Asc(testoIn(indiceTestoIn)) - Asc("a"c)) += 1
				freqOut(Asc(testoOut(indiceTestoOut)) - Asc("a"c)) += 1
				indiceTestoOut += 1
			ElseIf chkPretty.Checked Then
				' conserva
				testoOut(indiceTestoOut) = testoIn(indiceTestoIn)
				indiceTestoOut += 1
			End If
		Next
		' indiceTestoOut counts written characters, so dropped characters leave no gap.
		txtOut.Text = New String(testoOut, 0, indiceTestoOut)
		' Series 0 shows input letter counts and series 1 output counts, over the same 26 labels.
		Chart1.Series(0).Points.DataBindXY({"a", "b", "c", "d", "e", "f", "g", "h", "i", "j", "k", "l", "m", "n", "o",
											"p", "q", "r", "s", "t", "u", "v", "w", "x", "y", "z"}, {freqIn})
		Chart1.Series(1).Points.DataBindXY({"a", "b", "c", "d", "e", "f", "g", "h", "i", "j", "k", "l", "m", "n", "o",
											"p", "q", "r", "s", "t", "u", "v", "w", "x", "y", "z"}, {freqOut})
	End Sub

	Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
		' Any change to these controls reruns RefreshText, recomputing output and charts.
		AddHandler txtIn.TextChanged, AddressOf RefreshText
		AddHandler txtKey.TextChanged, AddressOf RefreshText
		AddHandler rdbDec.CheckedChanged, AddressOf RefreshText
		AddHandler chkPretty.CheckedChanged, AddressOf RefreshText
	End Sub

	Private Function plus(ByVal a As Char, ByVal b As Char) As Char
		' Adds letter offsets modulo 26: plus('d','h') is (3+7) mod 26 = 10, giving 'k'.
		Return Chr((Asc(a) - Asc("a"c) + Asc(b) - Asc("a"c)) Mod 26 + Asc("a"c))
	End Function

	Private Function minus(ByVal a As Char, ByVal b As Char) As Char
		' The +26 keeps the value non-negative before Mod, since VB Mod keeps the dividend's sign.
		Return Chr((Asc(a) - Asc(b) + 26) Mod 26 + Asc("a"c))
	End Function

	Private Function inv(ByVal a As Char) As Char
		Return minus("a"c, a)
	End Function

End Class
