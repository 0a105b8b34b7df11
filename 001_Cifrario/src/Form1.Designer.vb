<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
	Inherits System.Windows.Forms.Form

	'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		Try
			If disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			MyBase.Dispose(disposing)
		End Try
	End Sub

	'Richiesto da Progettazione Windows Form
	Private components As System.ComponentModel.IContainer

	'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
	'Può essere modificata in Progettazione Windows Form.  
	'Non modificarla mediante l'editor del codice.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
		Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
		Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
		Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
		Dim Title1 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
		Dim Title2 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
		Dim Title3 As System.Windows.Forms.DataVisualization.Charting.Title = New System.Windows.Forms.DataVisualization.Charting.Title()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.rdbEnc = New System.Windows.Forms.RadioButton()
		Me.rdbDec = New System.Windows.Forms.RadioButton()
		Me.chkPretty = New System.Windows.Forms.CheckBox()
		Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
		Me.txtIn = New System.Windows.Forms.TextBox()
		Me.txtOut = New System.Windows.Forms.TextBox()
		Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
		Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
		Me.txtKey = New FilteredTextBox()
		CType(Me.SplitContainer1,System.ComponentModel.ISupportInitialize).BeginInit
		Me.SplitContainer1.Panel1.SuspendLayout
		Me.SplitContainer1.Panel2.SuspendLayout
		Me.SplitContainer1.SuspendLayout
		CType(Me.SplitContainer2,System.ComponentModel.ISupportInitialize).BeginInit
		Me.SplitContainer2.Panel1.SuspendLayout
		Me.SplitContainer2.Panel2.SuspendLayout
		Me.SplitContainer2.SuspendLayout
		CType(Me.Chart1,System.ComponentModel.ISupportInitialize).BeginInit
		Me.SuspendLayout
		'
		'Label1
		'
		Me.Label1.AutoSize = true
		Me.Label1.Location = New System.Drawing.Point(11, 15)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(43, 13)
		Me.Label1.TabIndex = 10
		Me.Label1.Text = "Chiave:"
		'
		'rdbEnc
		'
		Me.rdbEnc.AutoSize = true
		Me.rdbEnc.CausesValidation = false
		Me.rdbEnc.Checked = true
		Me.rdbEnc.Location = New System.Drawing.Point(189, 13)
		Me.rdbEnc.Name = "rdbEnc"
		Me.rdbEnc.Size = New System.Drawing.Size(46, 17)
		Me.rdbEnc.TabIndex = 13
		Me.rdbEnc.TabStop = true
		Me.rdbEnc.Text = "Cifra"
		Me.rdbEnc.UseVisualStyleBackColor = true
		'
		'rdbDec
		'
		Me.rdbDec.AutoSize = true
		Me.rdbDec.CausesValidation = false
		Me.rdbDec.Location = New System.Drawing.Point(241, 13)
		Me.rdbDec.Name = "rdbDec"
		Me.rdbDec.Size = New System.Drawing.Size(59, 17)
		Me.rdbDec.TabIndex = 14
		Me.rdbDec.Text = "Decifra"
		Me.rdbDec.UseVisualStyleBackColor = true
		'
		'chkPretty
		'
		Me.chkPretty.AutoSize = true
		Me.chkPretty.Location = New System.Drawing.Point(306, 14)
		Me.chkPretty.Name = "chkPretty"
		Me.chkPretty.Size = New System.Drawing.Size(170, 17)
		Me.chkPretty.TabIndex = 5
		Me.chkPretty.Text = "Mantieni spazi e punteggiatura"
		Me.chkPretty.UseVisualStyleBackColor = true
		'
		'SplitContainer1
		'
		Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
		Me.SplitContainer1.Name = "SplitContainer1"
		Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
		'
		'SplitContainer1.Panel1
		'
		Me.SplitContainer1.Panel1.Controls.Add(Me.txtIn)
		'
		'SplitContainer1.Panel2
		'
		Me.SplitContainer1.Panel2.Controls.Add(Me.txtOut)
		Me.SplitContainer1.Size = New System.Drawing.Size(604, 511)
		Me.SplitContainer1.SplitterDistance = 255
		Me.SplitContainer1.TabIndex = 16
		'
		'txtIn
		'
		Me.txtIn.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
		Me.txtIn.Dock = System.Windows.Forms.DockStyle.Fill
		Me.txtIn.Location = New System.Drawing.Point(0, 0)
		Me.txtIn.Multiline = true
		Me.txtIn.Name = "txtIn"
		Me.txtIn.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.txtIn.Size = New System.Drawing.Size(604, 255)
		Me.txtIn.TabIndex = 3
		'
		'txtOut
		'
		Me.txtOut.Dock = System.Windows.Forms.DockStyle.Fill
		Me.txtOut.Location = New System.Drawing.Point(0, 0)
		Me.txtOut.Multiline = true
		Me.txtOut.Name = "txtOut"
		Me.txtOut.ReadOnly = true
		Me.txtOut.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.txtOut.Size = New System.Drawing.Size(604, 252)
		Me.txtOut.TabIndex = 13
		'
		'SplitContainer2
		'
		Me.SplitContainer2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.SplitContainer2.Location = New System.Drawing.Point(14, 38)
		Me.SplitContainer2.Name = "SplitContainer2"
		'
		'SplitContainer2.Panel1
		'
		Me.SplitContainer2.Panel1.Controls.Add(Me.SplitContainer1)
		'
		'SplitContainer2.Panel2
		'
		Me.SplitContainer2.Panel2.Controls.Add(Me.Chart1)
		Me.SplitContainer2.Size = New System.Drawing.Size(935, 511)
		Me.SplitContainer2.SplitterDistance = 604
		Me.SplitContainer2.SplitterWidth = 5
		Me.SplitContainer2.TabIndex = 18
		'
		'Chart1
		'
		ChartArea1.AxisX2.ToolTip = "Frequenza delle lettere nel testo in ingresso"
		ChartArea1.Name = "ChartArea1"
		ChartArea2.Name = "ChartArea2"
		Me.Chart1.ChartAreas.Add(ChartArea1)
		Me.Chart1.ChartAreas.Add(ChartArea2)
		Me.Chart1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.Chart1.Location = New System.Drawing.Point(0, 0)
		Me.Chart1.Name = "Chart1"
		Me.Chart1.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Grayscale
		Series1.ChartArea = "ChartArea1"
		Series1.Name = "Input"
		Series1.ToolTip = "Frequenze delle lettere nel testo in ingresso"
		Series1.YValuesPerPoint = 2
		Series2.ChartArea = "ChartArea2"
		Series2.Name = "Output"
		Series2.ToolTip = "Frequenze delle lettere nel testo in uscita"
		Series2.YValuesPerPoint = 2
		Me.Chart1.Series.Add(Series1)
		Me.Chart1.Series.Add(Series2)
		Me.Chart1.Size = New System.Drawing.Size(326, 511)
		Me.Chart1.TabIndex = 17
		Title1.Name = "Title1"
		Title1.Text = "Frequenza dei caratteri"
		Title2.Docking = System.Windows.Forms.DataVisualization.Charting.Docking.Bottom
		Title2.Name = "Title2"
		Title2.Text = "testo in uscita"
		Title3.Name = "Title3"
		Title3.Text = "testo in ingresso"
		Me.Chart1.Titles.Add(Title1)
		Me.Chart1.Titles.Add(Title2)
		Me.Chart1.Titles.Add(Title3)
		'
		'txtKey
		'
		Me.txtKey.CausesValidation = false
		Me.txtKey.Location = New System.Drawing.Point(60, 12)
		Me.txtKey.Name = "txtKey"
		Me.txtKey.Size = New System.Drawing.Size(122, 20)
		Me.txtKey.TabIndex = 0
		'
		'Form1
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(961, 561)
		Me.Controls.Add(Me.SplitContainer2)
		Me.Controls.Add(Me.chkPretty)
		Me.Controls.Add(Me.rdbDec)
		Me.Controls.Add(Me.rdbEnc)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.txtKey)
		Me.Name = "Form1"
		Me.Text = "Cifrario di Vigenère"
		Me.SplitContainer1.Panel1.ResumeLayout(false)
		Me.SplitContainer1.Panel1.PerformLayout
		Me.SplitContainer1.Panel2.ResumeLayout(false)
		Me.SplitContainer1.Panel2.PerformLayout
		CType(Me.SplitContainer1,System.ComponentModel.ISupportInitialize).EndInit
		Me.SplitContainer1.ResumeLayout(false)
		Me.SplitContainer2.Panel1.ResumeLayout(false)
		Me.SplitContainer2.Panel2.ResumeLayout(false)
		CType(Me.SplitContainer2,System.ComponentModel.ISupportInitialize).EndInit
		Me.SplitContainer2.ResumeLayout(false)
		CType(Me.Chart1,System.ComponentModel.ISupportInitialize).EndInit
		Me.ResumeLayout(false)
		Me.PerformLayout

End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rdbEnc As System.Windows.Forms.RadioButton
    Friend WithEvents rdbDec As System.Windows.Forms.RadioButton
    Friend WithEvents chkPretty As System.Windows.Forms.CheckBox
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents txtIn As System.Windows.Forms.TextBox
    Friend WithEvents txtOut As System.Windows.Forms.TextBox
    Friend WithEvents txtKey As Cifrario.FilteredTextBox
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart

End Class
