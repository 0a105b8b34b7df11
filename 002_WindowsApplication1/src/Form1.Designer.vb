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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.btnAvvia = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.max_key = New System.Windows.Forms.NumericUpDown()
        Me.top_cs = New System.Windows.Forms.NumericUpDown()
        Me.exp_c = New System.Windows.Forms.ComboBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tests = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtOut = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.txtInfo = New System.Windows.Forms.TextBox()
        Me.ToolTipHelp = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtIn = New WindowsApplication1.FilteredTextBox()
        Me.GroupBox3.SuspendLayout()
        CType(Me.max_key, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.top_cs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAvvia
        '
        Me.btnAvvia.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAvvia.Enabled = False
        Me.btnAvvia.Location = New System.Drawing.Point(633, 287)
        Me.btnAvvia.Name = "btnAvvia"
        Me.btnAvvia.Size = New System.Drawing.Size(71, 23)
        Me.btnAvvia.TabIndex = 17
        Me.btnAvvia.Text = "Avvia"
        Me.btnAvvia.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.max_key)
        Me.GroupBox3.Controls.Add(Me.top_cs)
        Me.GroupBox3.Controls.Add(Me.exp_c)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(5)
        Me.GroupBox3.Size = New System.Drawing.Size(266, 99)
        Me.GroupBox3.TabIndex = 20
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Parametri"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(31, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 13)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Lettera attesa:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(2, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 13)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Lettere più frequenti:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 13)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Chiave massima:"
        '
        'max_key
        '
        Me.max_key.Location = New System.Drawing.Point(112, 18)
        Me.max_key.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.max_key.Name = "max_key"
        Me.max_key.Size = New System.Drawing.Size(146, 20)
        Me.max_key.TabIndex = 18
        Me.ToolTipHelp.SetToolTip(Me.max_key, "Lunghezza massima delle chiavi.")
        Me.max_key.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'top_cs
        '
        Me.top_cs.Location = New System.Drawing.Point(112, 44)
        Me.top_cs.Maximum = New Decimal(New Integer() {26, 0, 0, 0})
        Me.top_cs.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.top_cs.Name = "top_cs"
        Me.top_cs.Size = New System.Drawing.Size(146, 20)
        Me.top_cs.TabIndex = 17
        Me.ToolTipHelp.SetToolTip(Me.top_cs, "Numero di lettere più frequenti da considerare come possibili codifiche della let" & _
                "tera attesa.")
        Me.top_cs.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'exp_c
        '
        Me.exp_c.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.exp_c.FormattingEnabled = True
        Me.exp_c.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.exp_c.Location = New System.Drawing.Point(112, 70)
        Me.exp_c.Name = "exp_c"
        Me.exp_c.Size = New System.Drawing.Size(146, 21)
        Me.exp_c.Sorted = True
        Me.exp_c.TabIndex = 16
        Me.ToolTipHelp.SetToolTip(Me.exp_c, "Lettera che si ritiene sia più frequente nel testo in chiaro.")
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.tests)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 117)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(266, 164)
        Me.GroupBox4.TabIndex = 21
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Ricerca"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(31, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 13)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "Parole chiave:"
        '
        'tests
        '
        Me.tests.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.tests.Location = New System.Drawing.Point(112, 19)
        Me.tests.Multiline = True
        Me.tests.Name = "tests"
        Me.tests.Size = New System.Drawing.Size(148, 139)
        Me.tests.TabIndex = 28
        Me.tests.Text = "strada" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "incidente"
        Me.ToolTipHelp.SetToolTip(Me.tests, resources.GetString("tests.ToolTip"))
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtIn)
        Me.GroupBox1.Location = New System.Drawing.Point(284, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(5)
        Me.GroupBox1.Size = New System.Drawing.Size(420, 269)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Testo cifrato"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.txtOut)
        Me.GroupBox2.Location = New System.Drawing.Point(284, 316)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(420, 269)
        Me.GroupBox2.TabIndex = 23
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Soluzioni"
        '
        'txtOut
        '
        Me.txtOut.AllowDrop = True
        Me.txtOut.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtOut.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOut.Location = New System.Drawing.Point(3, 16)
        Me.txtOut.Multiline = True
        Me.txtOut.Name = "txtOut"
        Me.txtOut.ReadOnly = True
        Me.txtOut.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtOut.Size = New System.Drawing.Size(414, 250)
        Me.txtOut.TabIndex = 23
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.txtInfo)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 316)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(266, 269)
        Me.GroupBox5.TabIndex = 24
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Info"
        '
        'txtInfo
        '
        Me.txtInfo.AllowDrop = True
        Me.txtInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtInfo.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInfo.Location = New System.Drawing.Point(3, 16)
        Me.txtInfo.Multiline = True
        Me.txtInfo.Name = "txtInfo"
        Me.txtInfo.ReadOnly = True
        Me.txtInfo.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtInfo.Size = New System.Drawing.Size(260, 250)
        Me.txtInfo.TabIndex = 23
        Me.txtInfo.WordWrap = False
        '
        'ToolTipHelp
        '
        Me.ToolTipHelp.AutomaticDelay = 300
        Me.ToolTipHelp.IsBalloon = True
        Me.ToolTipHelp.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTipHelp.ToolTipTitle = "Aiuto"
        '
        'txtIn
        '
        Me.txtIn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtIn.Font = New System.Drawing.Font("Lucida Console", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIn.Location = New System.Drawing.Point(5, 18)
        Me.txtIn.Multiline = True
        Me.txtIn.Name = "txtIn"
        Me.txtIn.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtIn.Size = New System.Drawing.Size(410, 246)
        Me.txtIn.TabIndex = 17
        Me.txtIn.Text = resources.GetString("txtIn.Text")
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(717, 597)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.btnAvvia)
        Me.Name = "Form1"
        Me.Text = "Attacco a Vigenère"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.max_key, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.top_cs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnAvvia As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents max_key As System.Windows.Forms.NumericUpDown
    Friend WithEvents top_cs As System.Windows.Forms.NumericUpDown
    Friend WithEvents exp_c As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tests As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtIn As WindowsApplication1.FilteredTextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtOut As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents txtInfo As System.Windows.Forms.TextBox
    Friend WithEvents ToolTipHelp As System.Windows.Forms.ToolTip

End Class
