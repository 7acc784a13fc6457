<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormConfigura
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormConfigura))
        Me._LabelFontSelezionato_0 = New System.Windows.Forms.Label()
        Me._LabelFontSelezionato_1 = New System.Windows.Forms.Label()
        Me._LabelFontSelezionato_2 = New System.Windows.Forms.Label()
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
        Me.EsciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LabelScansione = New System.Windows.Forms.Label()
        Me.HScrollBarScansione = New System.Windows.Forms.HScrollBar()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ButtonReimposta = New System.Windows.Forms.Button()
        Me.RadioButtonTastieraMouse = New System.Windows.Forms.RadioButton()
        Me.ButtonSuonoNo = New System.Windows.Forms.Button()
        Me.RadioButtonScansioneManuale = New System.Windows.Forms.RadioButton()
        Me.ButtonSuonoSi = New System.Windows.Forms.Button()
        Me.HScrollBarSuoni = New System.Windows.Forms.HScrollBar()
        Me.CheckBoxSuoniAttivi = New System.Windows.Forms.CheckBox()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.RadioButtonScansioneAutomatica = New System.Windows.Forms.RadioButton()
        Me.ButtonColoreScansione = New System.Windows.Forms.Button()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.RadioButtonTastiera = New System.Windows.Forms.RadioButton()
        Me.CheckBoxIcone = New System.Windows.Forms.CheckBox()
        Me.CheckBoxClick = New System.Windows.Forms.CheckBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.CommandSceltaColori = New System.Windows.Forms.Button()
        Me.CommandSceltaColoreFont = New System.Windows.Forms.Button()
        Me.CommandSceltaSfondoTesto = New System.Windows.Forms.Button()
        Me.CheckBoxMaiuscoloMinuscolo = New System.Windows.Forms.CheckBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.CheckBoxNessunFeedback = New System.Windows.Forms.CheckBox()
        Me.HScrollBarImmaginiRinforzo = New System.Windows.Forms.HScrollBar()
        Me.ImgNo = New System.Windows.Forms.PictureBox()
        Me.ImgSi = New System.Windows.Forms.PictureBox()
        Me.WinFormResizer1 = New FengariSystem.Windows.Forms.WinFormResizer(Me.components)
        Me.MainMenu1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.ImgNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImgSi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WinFormResizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '_LabelFontSelezionato_0
        '
        Me._LabelFontSelezionato_0.BackColor = System.Drawing.Color.White
        Me._LabelFontSelezionato_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelFontSelezionato_0.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelFontSelezionato_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelFontSelezionato_0.Location = New System.Drawing.Point(48, 39)
        Me._LabelFontSelezionato_0.Name = "_LabelFontSelezionato_0"
        Me._LabelFontSelezionato_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelFontSelezionato_0.Size = New System.Drawing.Size(125, 62)
        Me._LabelFontSelezionato_0.TabIndex = 9
        Me._LabelFontSelezionato_0.Text = "lunedì"
        Me._LabelFontSelezionato_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_LabelFontSelezionato_1
        '
        Me._LabelFontSelezionato_1.BackColor = System.Drawing.Color.White
        Me._LabelFontSelezionato_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelFontSelezionato_1.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelFontSelezionato_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelFontSelezionato_1.Location = New System.Drawing.Point(188, 39)
        Me._LabelFontSelezionato_1.Name = "_LabelFontSelezionato_1"
        Me._LabelFontSelezionato_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelFontSelezionato_1.Size = New System.Drawing.Size(125, 62)
        Me._LabelFontSelezionato_1.TabIndex = 15
        Me._LabelFontSelezionato_1.Text = "martedì"
        Me._LabelFontSelezionato_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_LabelFontSelezionato_2
        '
        Me._LabelFontSelezionato_2.BackColor = System.Drawing.Color.White
        Me._LabelFontSelezionato_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelFontSelezionato_2.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelFontSelezionato_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelFontSelezionato_2.Location = New System.Drawing.Point(328, 39)
        Me._LabelFontSelezionato_2.Name = "_LabelFontSelezionato_2"
        Me._LabelFontSelezionato_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelFontSelezionato_2.Size = New System.Drawing.Size(125, 62)
        Me._LabelFontSelezionato_2.TabIndex = 16
        Me._LabelFontSelezionato_2.Text = "mercoledì"
        Me._LabelFontSelezionato_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EsciToolStripMenuItem})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(808, 24)
        Me.MainMenu1.TabIndex = 36
        '
        'EsciToolStripMenuItem
        '
        Me.EsciToolStripMenuItem.Name = "EsciToolStripMenuItem"
        Me.EsciToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.EsciToolStripMenuItem.Text = "&Esci"
        '
        'LabelScansione
        '
        Me.LabelScansione.AutoSize = True
        Me.LabelScansione.Location = New System.Drawing.Point(58, 252)
        Me.LabelScansione.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelScansione.Name = "LabelScansione"
        Me.LabelScansione.Size = New System.Drawing.Size(141, 13)
        Me.LabelScansione.TabIndex = 29
        Me.LabelScansione.Text = "Tempo scansione (* 250 ms)"
        '
        'HScrollBarScansione
        '
        Me.HScrollBarScansione.LargeChange = 1
        Me.HScrollBarScansione.Location = New System.Drawing.Point(61, 280)
        Me.HScrollBarScansione.Maximum = 15
        Me.HScrollBarScansione.Minimum = 2
        Me.HScrollBarScansione.Name = "HScrollBarScansione"
        Me.HScrollBarScansione.Size = New System.Drawing.Size(273, 21)
        Me.HScrollBarScansione.TabIndex = 28
        Me.HScrollBarScansione.Value = 2
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.TextBox1)
        Me.TabPage5.Controls.Add(Me.ButtonReimposta)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(768, 520)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Reimposta"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(37, 42)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(472, 141)
        Me.TextBox1.TabIndex = 5
        Me.TextBox1.Text = "Utilizzando questa funzione tutte le scelte effettuate verranno annullate."
        '
        'ButtonReimposta
        '
        Me.ButtonReimposta.Location = New System.Drawing.Point(496, 415)
        Me.ButtonReimposta.Name = "ButtonReimposta"
        Me.ButtonReimposta.Size = New System.Drawing.Size(236, 60)
        Me.ButtonReimposta.TabIndex = 4
        Me.ButtonReimposta.Text = "Reimposta"
        Me.ButtonReimposta.UseVisualStyleBackColor = True
        '
        'RadioButtonTastieraMouse
        '
        Me.RadioButtonTastieraMouse.AutoSize = True
        Me.RadioButtonTastieraMouse.Location = New System.Drawing.Point(61, 44)
        Me.RadioButtonTastieraMouse.Name = "RadioButtonTastieraMouse"
        Me.RadioButtonTastieraMouse.Size = New System.Drawing.Size(60, 17)
        Me.RadioButtonTastieraMouse.TabIndex = 30
        Me.RadioButtonTastieraMouse.TabStop = True
        Me.RadioButtonTastieraMouse.Text = "Mouse "
        Me.RadioButtonTastieraMouse.UseVisualStyleBackColor = True
        '
        'ButtonSuonoNo
        '
        Me.ButtonSuonoNo.Font = New System.Drawing.Font("Tahoma", 4.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSuonoNo.Location = New System.Drawing.Point(489, 150)
        Me.ButtonSuonoNo.Name = "ButtonSuonoNo"
        Me.ButtonSuonoNo.Size = New System.Drawing.Size(198, 29)
        Me.ButtonSuonoNo.TabIndex = 35
        Me.ButtonSuonoNo.Text = "Prova suono feedback negativo"
        Me.ButtonSuonoNo.UseVisualStyleBackColor = True
        '
        'RadioButtonScansioneManuale
        '
        Me.RadioButtonScansioneManuale.AutoSize = True
        Me.RadioButtonScansioneManuale.Location = New System.Drawing.Point(61, 125)
        Me.RadioButtonScansioneManuale.Name = "RadioButtonScansioneManuale"
        Me.RadioButtonScansioneManuale.Size = New System.Drawing.Size(188, 17)
        Me.RadioButtonScansioneManuale.TabIndex = 31
        Me.RadioButtonScansioneManuale.TabStop = True
        Me.RadioButtonScansioneManuale.Text = "Scansione manuale (spazio - invio)"
        Me.RadioButtonScansioneManuale.UseVisualStyleBackColor = True
        '
        'ButtonSuonoSi
        '
        Me.ButtonSuonoSi.Font = New System.Drawing.Font("Tahoma", 4.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSuonoSi.Location = New System.Drawing.Point(263, 150)
        Me.ButtonSuonoSi.Name = "ButtonSuonoSi"
        Me.ButtonSuonoSi.Size = New System.Drawing.Size(199, 29)
        Me.ButtonSuonoSi.TabIndex = 34
        Me.ButtonSuonoSi.Text = "Prova suono feedback positivo"
        Me.ButtonSuonoSi.UseVisualStyleBackColor = True
        '
        'HScrollBarSuoni
        '
        Me.HScrollBarSuoni.LargeChange = 1
        Me.HScrollBarSuoni.Location = New System.Drawing.Point(264, 119)
        Me.HScrollBarSuoni.Name = "HScrollBarSuoni"
        Me.HScrollBarSuoni.Size = New System.Drawing.Size(423, 21)
        Me.HScrollBarSuoni.TabIndex = 33
        '
        'CheckBoxSuoniAttivi
        '
        Me.CheckBoxSuoniAttivi.AutoSize = True
        Me.CheckBoxSuoniAttivi.Location = New System.Drawing.Point(264, 51)
        Me.CheckBoxSuoniAttivi.Name = "CheckBoxSuoniAttivi"
        Me.CheckBoxSuoniAttivi.Size = New System.Drawing.Size(78, 17)
        Me.CheckBoxSuoniAttivi.TabIndex = 32
        Me.CheckBoxSuoniAttivi.Text = "Suoni attivi"
        Me.CheckBoxSuoniAttivi.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "si1.gif")
        Me.ImageList1.Images.SetKeyName(1, "no1.gif")
        '
        'RadioButtonScansioneAutomatica
        '
        Me.RadioButtonScansioneAutomatica.AutoSize = True
        Me.RadioButtonScansioneAutomatica.Location = New System.Drawing.Point(61, 163)
        Me.RadioButtonScansioneAutomatica.Name = "RadioButtonScansioneAutomatica"
        Me.RadioButtonScansioneAutomatica.Size = New System.Drawing.Size(169, 17)
        Me.RadioButtonScansioneAutomatica.TabIndex = 32
        Me.RadioButtonScansioneAutomatica.TabStop = True
        Me.RadioButtonScansioneAutomatica.Text = "Scansione automatica (spazio)"
        Me.RadioButtonScansioneAutomatica.UseVisualStyleBackColor = True
        '
        'ButtonColoreScansione
        '
        Me.ButtonColoreScansione.Location = New System.Drawing.Point(61, 193)
        Me.ButtonColoreScansione.Name = "ButtonColoreScansione"
        Me.ButtonColoreScansione.Size = New System.Drawing.Size(180, 32)
        Me.ButtonColoreScansione.TabIndex = 33
        Me.ButtonColoreScansione.Text = "Colore Scansione"
        Me.ButtonColoreScansione.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Button9)
        Me.TabPage1.Controls.Add(Me.Button8)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.RadioButtonTastiera)
        Me.TabPage1.Controls.Add(Me.CheckBoxIcone)
        Me.TabPage1.Controls.Add(Me.CheckBoxClick)
        Me.TabPage1.Controls.Add(Me.ButtonColoreScansione)
        Me.TabPage1.Controls.Add(Me.RadioButtonScansioneAutomatica)
        Me.TabPage1.Controls.Add(Me.RadioButtonScansioneManuale)
        Me.TabPage1.Controls.Add(Me.RadioButtonTastieraMouse)
        Me.TabPage1.Controls.Add(Me.LabelScansione)
        Me.TabPage1.Controls.Add(Me.HScrollBarScansione)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(768, 520)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Modalità di input"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(280, 448)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(201, 51)
        Me.Button9.TabIndex = 48
        Me.Button9.Text = "Foglio  A4"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(61, 448)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(201, 51)
        Me.Button8.TabIndex = 49
        Me.Button8.Text = "Foglio A3"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(44, 330)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(603, 100)
        Me.Label9.TabIndex = 47
        Me.Label9.Text = resources.GetString("Label9.Text")
        '
        'RadioButtonTastiera
        '
        Me.RadioButtonTastiera.AutoSize = True
        Me.RadioButtonTastiera.Location = New System.Drawing.Point(61, 84)
        Me.RadioButtonTastiera.Name = "RadioButtonTastiera"
        Me.RadioButtonTastiera.Size = New System.Drawing.Size(133, 17)
        Me.RadioButtonTastiera.TabIndex = 36
        Me.RadioButtonTastiera.TabStop = True
        Me.RadioButtonTastiera.Text = "Tastiera (frecce - invio)"
        Me.RadioButtonTastiera.UseVisualStyleBackColor = True
        '
        'CheckBoxIcone
        '
        Me.CheckBoxIcone.AutoSize = True
        Me.CheckBoxIcone.Location = New System.Drawing.Point(366, 204)
        Me.CheckBoxIcone.Name = "CheckBoxIcone"
        Me.CheckBoxIcone.Size = New System.Drawing.Size(64, 17)
        Me.CheckBoxIcone.TabIndex = 35
        Me.CheckBoxIcone.Text = "Permetti"
        Me.CheckBoxIcone.UseVisualStyleBackColor = True
        '
        'CheckBoxClick
        '
        Me.CheckBoxClick.AutoSize = True
        Me.CheckBoxClick.Location = New System.Drawing.Point(193, 44)
        Me.CheckBoxClick.Name = "CheckBoxClick"
        Me.CheckBoxClick.Size = New System.Drawing.Size(203, 17)
        Me.CheckBoxClick.TabIndex = 34
        Me.CheckBoxClick.Text = "Utilizza clic invece che trascinamento"
        Me.CheckBoxClick.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(12, 43)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(776, 546)
        Me.TabControl1.TabIndex = 37
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.CommandSceltaColori)
        Me.TabPage4.Controls.Add(Me.CommandSceltaColoreFont)
        Me.TabPage4.Controls.Add(Me.CommandSceltaSfondoTesto)
        Me.TabPage4.Controls.Add(Me.CheckBoxMaiuscoloMinuscolo)
        Me.TabPage4.Controls.Add(Me._LabelFontSelezionato_0)
        Me.TabPage4.Controls.Add(Me._LabelFontSelezionato_1)
        Me.TabPage4.Controls.Add(Me._LabelFontSelezionato_2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(768, 520)
        Me.TabPage4.TabIndex = 5
        Me.TabPage4.Text = "Font e colori"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'CommandSceltaColori
        '
        Me.CommandSceltaColori.BackColor = System.Drawing.SystemColors.Control
        Me.CommandSceltaColori.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandSceltaColori.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandSceltaColori.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandSceltaColori.Location = New System.Drawing.Point(53, 322)
        Me.CommandSceltaColori.Name = "CommandSceltaColori"
        Me.CommandSceltaColori.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandSceltaColori.Size = New System.Drawing.Size(102, 54)
        Me.CommandSceltaColori.TabIndex = 32
        Me.CommandSceltaColori.Text = "Sfondo"
        Me.CommandSceltaColori.UseVisualStyleBackColor = False
        '
        'CommandSceltaColoreFont
        '
        Me.CommandSceltaColoreFont.BackColor = System.Drawing.SystemColors.Control
        Me.CommandSceltaColoreFont.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandSceltaColoreFont.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandSceltaColoreFont.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandSceltaColoreFont.Location = New System.Drawing.Point(163, 322)
        Me.CommandSceltaColoreFont.Name = "CommandSceltaColoreFont"
        Me.CommandSceltaColoreFont.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandSceltaColoreFont.Size = New System.Drawing.Size(102, 54)
        Me.CommandSceltaColoreFont.TabIndex = 31
        Me.CommandSceltaColoreFont.Text = "Colore font"
        Me.CommandSceltaColoreFont.UseVisualStyleBackColor = False
        '
        'CommandSceltaSfondoTesto
        '
        Me.CommandSceltaSfondoTesto.BackColor = System.Drawing.SystemColors.Control
        Me.CommandSceltaSfondoTesto.Cursor = System.Windows.Forms.Cursors.Default
        Me.CommandSceltaSfondoTesto.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CommandSceltaSfondoTesto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CommandSceltaSfondoTesto.Location = New System.Drawing.Point(273, 322)
        Me.CommandSceltaSfondoTesto.Name = "CommandSceltaSfondoTesto"
        Me.CommandSceltaSfondoTesto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CommandSceltaSfondoTesto.Size = New System.Drawing.Size(102, 54)
        Me.CommandSceltaSfondoTesto.TabIndex = 30
        Me.CommandSceltaSfondoTesto.Text = "Sfondo caselle testo"
        Me.CommandSceltaSfondoTesto.UseVisualStyleBackColor = False
        '
        'CheckBoxMaiuscoloMinuscolo
        '
        Me.CheckBoxMaiuscoloMinuscolo.AutoSize = True
        Me.CheckBoxMaiuscoloMinuscolo.Location = New System.Drawing.Point(72, 122)
        Me.CheckBoxMaiuscoloMinuscolo.Name = "CheckBoxMaiuscoloMinuscolo"
        Me.CheckBoxMaiuscoloMinuscolo.Size = New System.Drawing.Size(104, 17)
        Me.CheckBoxMaiuscoloMinuscolo.TabIndex = 27
        Me.CheckBoxMaiuscoloMinuscolo.Text = "Testo Maiuscolo"
        Me.CheckBoxMaiuscoloMinuscolo.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.CheckBoxNessunFeedback)
        Me.TabPage3.Controls.Add(Me.ButtonSuonoNo)
        Me.TabPage3.Controls.Add(Me.ButtonSuonoSi)
        Me.TabPage3.Controls.Add(Me.HScrollBarSuoni)
        Me.TabPage3.Controls.Add(Me.CheckBoxSuoniAttivi)
        Me.TabPage3.Controls.Add(Me.HScrollBarImmaginiRinforzo)
        Me.TabPage3.Controls.Add(Me.ImgNo)
        Me.TabPage3.Controls.Add(Me.ImgSi)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(768, 520)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Rinforzo"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'CheckBoxNessunFeedback
        '
        Me.CheckBoxNessunFeedback.AutoSize = True
        Me.CheckBoxNessunFeedback.Location = New System.Drawing.Point(33, 51)
        Me.CheckBoxNessunFeedback.Name = "CheckBoxNessunFeedback"
        Me.CheckBoxNessunFeedback.Size = New System.Drawing.Size(110, 17)
        Me.CheckBoxNessunFeedback.TabIndex = 36
        Me.CheckBoxNessunFeedback.Text = "Nessun feedback"
        Me.CheckBoxNessunFeedback.UseVisualStyleBackColor = True
        '
        'HScrollBarImmaginiRinforzo
        '
        Me.HScrollBarImmaginiRinforzo.LargeChange = 1
        Me.HScrollBarImmaginiRinforzo.Location = New System.Drawing.Point(40, 415)
        Me.HScrollBarImmaginiRinforzo.Name = "HScrollBarImmaginiRinforzo"
        Me.HScrollBarImmaginiRinforzo.Size = New System.Drawing.Size(639, 21)
        Me.HScrollBarImmaginiRinforzo.TabIndex = 31
        '
        'ImgNo
        '
        Me.ImgNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImgNo.Location = New System.Drawing.Point(204, 258)
        Me.ImgNo.Name = "ImgNo"
        Me.ImgNo.Size = New System.Drawing.Size(113, 110)
        Me.ImgNo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ImgNo.TabIndex = 30
        Me.ImgNo.TabStop = False
        '
        'ImgSi
        '
        Me.ImgSi.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImgSi.Location = New System.Drawing.Point(33, 258)
        Me.ImgSi.Name = "ImgSi"
        Me.ImgSi.Size = New System.Drawing.Size(113, 110)
        Me.ImgSi.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ImgSi.TabIndex = 29
        Me.ImgSi.TabStop = False
        '
        'WinFormResizer1
        '
        Me.WinFormResizer1.Name = "WinFormResizer1"
        Me.WinFormResizer1.ReferenceDpi = 120
        Me.WinFormResizer1.ReferenceHeight = 900
        Me.WinFormResizer1.ReferenceWidth = 1440
        Me.WinFormResizer1.SaveTargetBounds = False
        Me.WinFormResizer1.Target = Me
        '
        'FormConfigura
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(808, 600)
        Me.ControlBox = False
        Me.Controls.Add(Me.MainMenu1)
        Me.Controls.Add(Me.TabControl1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(10, 35)
        Me.Name = "FormConfigura"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.ImgNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImgSi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WinFormResizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents _LabelFontSelezionato_0 As System.Windows.Forms.Label
    Public WithEvents _LabelFontSelezionato_1 As System.Windows.Forms.Label
    Public WithEvents _LabelFontSelezionato_2 As System.Windows.Forms.Label
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    Friend WithEvents EsciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelScansione As System.Windows.Forms.Label
    Friend WithEvents HScrollBarScansione As System.Windows.Forms.HScrollBar
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonReimposta As System.Windows.Forms.Button
    Friend WithEvents RadioButtonTastieraMouse As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonSuonoNo As System.Windows.Forms.Button
    Friend WithEvents RadioButtonScansioneManuale As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonSuonoSi As System.Windows.Forms.Button
    Friend WithEvents HScrollBarSuoni As System.Windows.Forms.HScrollBar
    Friend WithEvents CheckBoxSuoniAttivi As System.Windows.Forms.CheckBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents RadioButtonScansioneAutomatica As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonColoreScansione As System.Windows.Forms.Button
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents HScrollBarImmaginiRinforzo As System.Windows.Forms.HScrollBar
    Public WithEvents ImgNo As System.Windows.Forms.PictureBox
    Public WithEvents ImgSi As System.Windows.Forms.PictureBox
    Friend WithEvents WinFormResizer1 As FengariSystem.Windows.Forms.WinFormResizer
    Public WithEvents CommandSceltaColori As System.Windows.Forms.Button
    Public WithEvents CommandSceltaColoreFont As System.Windows.Forms.Button
    Public WithEvents CommandSceltaSfondoTesto As System.Windows.Forms.Button
    Friend WithEvents CheckBoxMaiuscoloMinuscolo As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxClick As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxNessunFeedback As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxIcone As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButtonTastiera As System.Windows.Forms.RadioButton
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
