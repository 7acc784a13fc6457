<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class FormMesi3
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> _
	Public Sub New()
        MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
    End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents PictureFrecce As System.Windows.Forms.PictureBox
	Public WithEvents PictureScansioneManuale As System.Windows.Forms.PictureBox
	Public WithEvents PictureScansioneAutomatica As System.Windows.Forms.PictureBox
	Public WithEvents _Label2_6 As System.Windows.Forms.Label
	Public WithEvents _Label2_5 As System.Windows.Forms.Label
	Public WithEvents _Label2_4 As System.Windows.Forms.Label
	Public WithEvents _Label2_3 As System.Windows.Forms.Label
	Public WithEvents _Label2_2 As System.Windows.Forms.Label
	Public WithEvents _Label2_1 As System.Windows.Forms.Label
	Public WithEvents _Label2_0 As System.Windows.Forms.Label
    Public WithEvents mnuAzzera As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEsci As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMesi3))
        Dim TextShadower1 As gCursorLib.TextShadower = New gCursorLib.TextShadower()
        Me.PictureFrecce = New System.Windows.Forms.PictureBox()
        Me.PictureScansioneManuale = New System.Windows.Forms.PictureBox()
        Me.PictureScansioneAutomatica = New System.Windows.Forms.PictureBox()
        Me._Label2_6 = New System.Windows.Forms.Label()
        Me._Label2_5 = New System.Windows.Forms.Label()
        Me._Label2_4 = New System.Windows.Forms.Label()
        Me._Label2_3 = New System.Windows.Forms.Label()
        Me._Label2_2 = New System.Windows.Forms.Label()
        Me._Label2_1 = New System.Windows.Forms.Label()
        Me._Label2_0 = New System.Windows.Forms.Label()
        Me.mnuAzzera = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEsci = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
        Me.BottoneAvanti = New System.Windows.Forms.Button()
        Me.WinFormResizer1 = New FengariSystem.Windows.Forms.WinFormResizer(Me.components)
        Me.EtichettaErrati = New System.Windows.Forms.Label()
        Me.EtichettaEsatti = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImgSi = New System.Windows.Forms.PictureBox()
        Me.ImgNo = New System.Windows.Forms.PictureBox()
        Me.TimerScansione = New System.Windows.Forms.Timer(Me.components)
        Me.GCursorLabel = New gCursorLib.gCursor(Me.components)
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me._Label1_5 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me._Label1_4 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me._Label1_3 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me._Label1_2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me._Label1_1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me._Label1_0 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me._Label1_6 = New System.Windows.Forms.Label()
        Me.BottoneRicomincia = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me._Label1_7 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me._Label1_8 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me._Label1_9 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me._Label1_10 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me._Label1_11 = New System.Windows.Forms.Label()
        Me._Label2_10 = New System.Windows.Forms.Label()
        Me._Label2_9 = New System.Windows.Forms.Label()
        Me._Label2_8 = New System.Windows.Forms.Label()
        Me._Label2_7 = New System.Windows.Forms.Label()
        Me._Label2_11 = New System.Windows.Forms.Label()
        CType(Me.PictureFrecce, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureScansioneManuale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureScansioneAutomatica, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainMenu1.SuspendLayout()
        CType(Me.WinFormResizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImgSi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImgNo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureFrecce
        '
        Me.PictureFrecce.BackColor = System.Drawing.SystemColors.Control
        Me.PictureFrecce.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureFrecce.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PictureFrecce.Location = New System.Drawing.Point(1050, 370)
        Me.PictureFrecce.Name = "PictureFrecce"
        Me.PictureFrecce.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureFrecce.Size = New System.Drawing.Size(42, 42)
        Me.PictureFrecce.TabIndex = 21
        Me.PictureFrecce.TabStop = False
        '
        'PictureScansioneManuale
        '
        Me.PictureScansioneManuale.BackColor = System.Drawing.SystemColors.Control
        Me.PictureScansioneManuale.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureScansioneManuale.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PictureScansioneManuale.Location = New System.Drawing.Point(1060, 200)
        Me.PictureScansioneManuale.Name = "PictureScansioneManuale"
        Me.PictureScansioneManuale.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureScansioneManuale.Size = New System.Drawing.Size(52, 42)
        Me.PictureScansioneManuale.TabIndex = 1
        Me.PictureScansioneManuale.TabStop = False
        '
        'PictureScansioneAutomatica
        '
        Me.PictureScansioneAutomatica.BackColor = System.Drawing.SystemColors.Control
        Me.PictureScansioneAutomatica.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureScansioneAutomatica.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PictureScansioneAutomatica.Location = New System.Drawing.Point(1060, 270)
        Me.PictureScansioneAutomatica.Name = "PictureScansioneAutomatica"
        Me.PictureScansioneAutomatica.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureScansioneAutomatica.Size = New System.Drawing.Size(42, 42)
        Me.PictureScansioneAutomatica.TabIndex = 0
        Me.PictureScansioneAutomatica.TabStop = False
        '
        '_Label2_6
        '
        Me._Label2_6.BackColor = System.Drawing.Color.White
        Me._Label2_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_6.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_6.Location = New System.Drawing.Point(280, 283)
        Me._Label2_6.Name = "_Label2_6"
        Me._Label2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_6.Size = New System.Drawing.Size(114, 37)
        Me._Label2_6.TabIndex = 19
        Me._Label2_6.Text = " "
        Me._Label2_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label2_5
        '
        Me._Label2_5.BackColor = System.Drawing.Color.White
        Me._Label2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_5.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_5.Location = New System.Drawing.Point(280, 305)
        Me._Label2_5.Name = "_Label2_5"
        Me._Label2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_5.Size = New System.Drawing.Size(114, 37)
        Me._Label2_5.TabIndex = 18
        Me._Label2_5.Text = " "
        Me._Label2_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label2_4
        '
        Me._Label2_4.BackColor = System.Drawing.Color.White
        Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_4.Location = New System.Drawing.Point(280, 305)
        Me._Label2_4.Name = "_Label2_4"
        Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_4.Size = New System.Drawing.Size(114, 37)
        Me._Label2_4.TabIndex = 17
        Me._Label2_4.Text = " "
        Me._Label2_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label2_3
        '
        Me._Label2_3.BackColor = System.Drawing.Color.White
        Me._Label2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_3.Location = New System.Drawing.Point(280, 305)
        Me._Label2_3.Name = "_Label2_3"
        Me._Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_3.Size = New System.Drawing.Size(114, 37)
        Me._Label2_3.TabIndex = 16
        Me._Label2_3.Text = " "
        Me._Label2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label2_2
        '
        Me._Label2_2.BackColor = System.Drawing.Color.White
        Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_2.Location = New System.Drawing.Point(280, 305)
        Me._Label2_2.Name = "_Label2_2"
        Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_2.Size = New System.Drawing.Size(114, 37)
        Me._Label2_2.TabIndex = 15
        Me._Label2_2.Text = " "
        Me._Label2_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label2_1
        '
        Me._Label2_1.BackColor = System.Drawing.Color.White
        Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_1.Location = New System.Drawing.Point(280, 305)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_1.Size = New System.Drawing.Size(114, 37)
        Me._Label2_1.TabIndex = 14
        Me._Label2_1.Text = " "
        Me._Label2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label2_0
        '
        Me._Label2_0.BackColor = System.Drawing.Color.White
        Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_0.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_0.Location = New System.Drawing.Point(280, 305)
        Me._Label2_0.Name = "_Label2_0"
        Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_0.Size = New System.Drawing.Size(114, 37)
        Me._Label2_0.TabIndex = 13
        Me._Label2_0.Text = " "
        Me._Label2_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mnuAzzera
        '
        Me.mnuAzzera.Name = "mnuAzzera"
        Me.mnuAzzera.Size = New System.Drawing.Size(94, 20)
        Me.mnuAzzera.Text = "&Azzera esercizi"
        '
        'mnuEsci
        '
        Me.mnuEsci.Name = "mnuEsci"
        Me.mnuEsci.Size = New System.Drawing.Size(39, 20)
        Me.mnuEsci.Text = "&Esci"
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAzzera, Me.mnuEsci})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(778, 24)
        Me.MainMenu1.TabIndex = 30
        '
        'BottoneAvanti
        '
        Me.BottoneAvanti.BackColor = System.Drawing.SystemColors.Control
        Me.BottoneAvanti.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BottoneAvanti.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BottoneAvanti.Image = CType(resources.GetObject("BottoneAvanti.Image"), System.Drawing.Image)
        Me.BottoneAvanti.Location = New System.Drawing.Point(673, 525)
        Me.BottoneAvanti.Name = "BottoneAvanti"
        Me.BottoneAvanti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BottoneAvanti.Size = New System.Drawing.Size(93, 69)
        Me.BottoneAvanti.TabIndex = 35
        Me.BottoneAvanti.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BottoneAvanti.UseVisualStyleBackColor = False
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
        'EtichettaErrati
        '
        Me.EtichettaErrati.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.EtichettaErrati.Cursor = System.Windows.Forms.Cursors.Default
        Me.EtichettaErrati.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtichettaErrati.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EtichettaErrati.Location = New System.Drawing.Point(82, 565)
        Me.EtichettaErrati.Name = "EtichettaErrati"
        Me.EtichettaErrati.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EtichettaErrati.Size = New System.Drawing.Size(73, 32)
        Me.EtichettaErrati.TabIndex = 34
        Me.EtichettaErrati.Text = " Errati"
        '
        'EtichettaEsatti
        '
        Me.EtichettaEsatti.BackColor = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.EtichettaEsatti.Cursor = System.Windows.Forms.Cursors.Default
        Me.EtichettaEsatti.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtichettaEsatti.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EtichettaEsatti.Location = New System.Drawing.Point(82, 540)
        Me.EtichettaEsatti.Name = "EtichettaEsatti"
        Me.EtichettaEsatti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EtichettaEsatti.Size = New System.Drawing.Size(73, 22)
        Me.EtichettaEsatti.TabIndex = 33
        Me.EtichettaEsatti.Text = " Esatti"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "si1.gif")
        Me.ImageList1.Images.SetKeyName(1, "no1.gif")
        '
        'ImgSi
        '
        Me.ImgSi.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImgSi.Image = CType(resources.GetObject("ImgSi.Image"), System.Drawing.Image)
        Me.ImgSi.Location = New System.Drawing.Point(4, 522)
        Me.ImgSi.Name = "ImgSi"
        Me.ImgSi.Size = New System.Drawing.Size(72, 72)
        Me.ImgSi.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ImgSi.TabIndex = 32
        Me.ImgSi.TabStop = False
        '
        'ImgNo
        '
        Me.ImgNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImgNo.Image = CType(resources.GetObject("ImgNo.Image"), System.Drawing.Image)
        Me.ImgNo.Location = New System.Drawing.Point(4, 525)
        Me.ImgNo.Name = "ImgNo"
        Me.ImgNo.Size = New System.Drawing.Size(72, 72)
        Me.ImgNo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ImgNo.TabIndex = 31
        Me.ImgNo.TabStop = False
        Me.ImgNo.Visible = False
        '
        'GCursorLabel
        '
        Me.GCursorLabel.gBlackBitBack = False
        Me.GCursorLabel.gBoxShadow = True
        Me.GCursorLabel.gCursorImage = CType(resources.GetObject("GCursorLabel.gCursorImage"), System.Drawing.Bitmap)
        Me.GCursorLabel.gEffect = gCursorLib.gCursor.eEffect.geNone
        Me.GCursorLabel.gFont = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GCursorLabel.gHotSpot = System.Drawing.ContentAlignment.MiddleCenter
        Me.GCursorLabel.gIBTransp = 80
        Me.GCursorLabel.gImage = CType(resources.GetObject("GCursorLabel.gImage"), System.Drawing.Bitmap)
        Me.GCursorLabel.gImageBorderColor = System.Drawing.Color.Black
        Me.GCursorLabel.gImageBox = New System.Drawing.Size(75, 56)
        Me.GCursorLabel.gImageBoxColor = System.Drawing.Color.White
        Me.GCursorLabel.gITransp = 0
        Me.GCursorLabel.gScrolling = gCursorLib.gCursor.eScrolling.gsNone
        Me.GCursorLabel.gShowImageBox = False
        Me.GCursorLabel.gShowTextBox = True
        Me.GCursorLabel.gTBTransp = 80
        Me.GCursorLabel.gText = "Drag Me Over There"
        Me.GCursorLabel.gTextAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.GCursorLabel.gTextAutoFit = gCursorLib.gCursor.eTextAutoFit.gtSizeAdjust
        Me.GCursorLabel.gTextBorderColor = System.Drawing.Color.Red
        Me.GCursorLabel.gTextBox = New System.Drawing.Size(100, 30)
        Me.GCursorLabel.gTextBoxColor = System.Drawing.Color.Blue
        Me.GCursorLabel.gTextColor = System.Drawing.Color.Blue
        Me.GCursorLabel.gTextFade = gCursorLib.gCursor.eTextFade.gfNone
        Me.GCursorLabel.gTextMultiline = False
        Me.GCursorLabel.gTextShadow = True
        Me.GCursorLabel.gTextShadowColor = System.Drawing.Color.Black
        TextShadower1.Alignment = System.Drawing.ContentAlignment.TopCenter
        TextShadower1.Blur = 2.0!
        TextShadower1.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextShadower1.Offset = CType(resources.GetObject("TextShadower1.Offset"), System.Drawing.PointF)
        TextShadower1.Padding = New System.Windows.Forms.Padding(0)
        TextShadower1.ShadowColor = System.Drawing.Color.Black
        TextShadower1.ShadowTransp = 128
        TextShadower1.Text = "Drag Me Over There"
        TextShadower1.TextColor = System.Drawing.Color.Blue
        Me.GCursorLabel.gTextShadower = TextShadower1
        Me.GCursorLabel.gTTransp = 0
        Me.GCursorLabel.gType = gCursorLib.gCursor.eType.gtImageBox
        '
        'Panel6
        '
        Me.Panel6.AllowDrop = True
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Controls.Add(Me._Label1_5)
        Me.Panel6.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel6.Location = New System.Drawing.Point(472, 444)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(88, 66)
        Me.Panel6.TabIndex = 53
        '
        '_Label1_5
        '
        Me._Label1_5.AllowDrop = True
        Me._Label1_5.BackColor = System.Drawing.Color.White
        Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_5.Dock = System.Windows.Forms.DockStyle.Fill
        Me._Label1_5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_5.Location = New System.Drawing.Point(0, 0)
        Me._Label1_5.Name = "_Label1_5"
        Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_5.Size = New System.Drawing.Size(88, 66)
        Me._Label1_5.TabIndex = 2
        Me._Label1_5.Text = " "
        Me._Label1_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Label1_5.Visible = False
        '
        'Panel5
        '
        Me.Panel5.AllowDrop = True
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.Controls.Add(Me._Label1_4)
        Me.Panel5.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel5.Location = New System.Drawing.Point(533, 341)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(88, 66)
        Me.Panel5.TabIndex = 52
        '
        '_Label1_4
        '
        Me._Label1_4.AllowDrop = True
        Me._Label1_4.BackColor = System.Drawing.Color.White
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me._Label1_4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_4.Location = New System.Drawing.Point(0, 0)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(88, 66)
        Me._Label1_4.TabIndex = 2
        Me._Label1_4.Text = " "
        Me._Label1_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Label1_4.Visible = False
        '
        'Panel4
        '
        Me.Panel4.AllowDrop = True
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me._Label1_3)
        Me.Panel4.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel4.Location = New System.Drawing.Point(530, 217)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(88, 66)
        Me.Panel4.TabIndex = 51
        '
        '_Label1_3
        '
        Me._Label1_3.AllowDrop = True
        Me._Label1_3.BackColor = System.Drawing.Color.White
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me._Label1_3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_3.Location = New System.Drawing.Point(0, 0)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(88, 66)
        Me._Label1_3.TabIndex = 2
        Me._Label1_3.Text = " "
        Me._Label1_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Label1_3.Visible = False
        '
        'Panel3
        '
        Me.Panel3.AllowDrop = True
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me._Label1_2)
        Me.Panel3.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3.Location = New System.Drawing.Point(469, 113)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(88, 66)
        Me.Panel3.TabIndex = 50
        '
        '_Label1_2
        '
        Me._Label1_2.AllowDrop = True
        Me._Label1_2.BackColor = System.Drawing.Color.White
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me._Label1_2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_2.Location = New System.Drawing.Point(0, 0)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(88, 66)
        Me._Label1_2.TabIndex = 2
        Me._Label1_2.Text = " "
        Me._Label1_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Label1_2.Visible = False
        '
        'Panel2
        '
        Me.Panel2.AllowDrop = True
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me._Label1_1)
        Me.Panel2.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(364, 58)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(88, 66)
        Me.Panel2.TabIndex = 49
        '
        '_Label1_1
        '
        Me._Label1_1.AllowDrop = True
        Me._Label1_1.BackColor = System.Drawing.Color.White
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me._Label1_1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_1.Location = New System.Drawing.Point(0, 0)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(88, 66)
        Me._Label1_1.TabIndex = 2
        Me._Label1_1.Text = " "
        Me._Label1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Label1_1.Visible = False
        '
        'Panel1
        '
        Me.Panel1.AllowDrop = True
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me._Label1_0)
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(247, 58)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(88, 66)
        Me.Panel1.TabIndex = 48
        '
        '_Label1_0
        '
        Me._Label1_0.AllowDrop = True
        Me._Label1_0.BackColor = System.Drawing.Color.White
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Dock = System.Windows.Forms.DockStyle.Fill
        Me._Label1_0.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_0.Location = New System.Drawing.Point(0, 0)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(88, 66)
        Me._Label1_0.TabIndex = 2
        Me._Label1_0.Text = " "
        Me._Label1_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Label1_0.Visible = False
        '
        'Panel7
        '
        Me.Panel7.AllowDrop = True
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.Controls.Add(Me._Label1_6)
        Me.Panel7.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel7.Location = New System.Drawing.Point(367, 505)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(88, 66)
        Me.Panel7.TabIndex = 56
        '
        '_Label1_6
        '
        Me._Label1_6.AllowDrop = True
        Me._Label1_6.BackColor = System.Drawing.Color.White
        Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me._Label1_6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_6.Location = New System.Drawing.Point(0, 0)
        Me._Label1_6.Name = "_Label1_6"
        Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_6.Size = New System.Drawing.Size(88, 66)
        Me._Label1_6.TabIndex = 2
        Me._Label1_6.Text = " "
        Me._Label1_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Label1_6.Visible = False
        '
        'BottoneRicomincia
        '
        Me.BottoneRicomincia.BackColor = System.Drawing.SystemColors.Control
        Me.BottoneRicomincia.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BottoneRicomincia.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BottoneRicomincia.Image = CType(resources.GetObject("BottoneRicomincia.Image"), System.Drawing.Image)
        Me.BottoneRicomincia.Location = New System.Drawing.Point(574, 525)
        Me.BottoneRicomincia.Name = "BottoneRicomincia"
        Me.BottoneRicomincia.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BottoneRicomincia.Size = New System.Drawing.Size(93, 69)
        Me.BottoneRicomincia.TabIndex = 57
        Me.BottoneRicomincia.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BottoneRicomincia.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 24)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(778, 584)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 58
        Me.PictureBox1.TabStop = False
        '
        'Panel8
        '
        Me.Panel8.AllowDrop = True
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.Controls.Add(Me._Label1_7)
        Me.Panel8.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel8.Location = New System.Drawing.Point(247, 505)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(88, 66)
        Me.Panel8.TabIndex = 59
        '
        '_Label1_7
        '
        Me._Label1_7.AllowDrop = True
        Me._Label1_7.BackColor = System.Drawing.Color.White
        Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_7.Dock = System.Windows.Forms.DockStyle.Fill
        Me._Label1_7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_7.Location = New System.Drawing.Point(0, 0)
        Me._Label1_7.Name = "_Label1_7"
        Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_7.Size = New System.Drawing.Size(88, 66)
        Me._Label1_7.TabIndex = 2
        Me._Label1_7.Text = " "
        Me._Label1_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Label1_7.Visible = False
        '
        'Panel9
        '
        Me.Panel9.AllowDrop = True
        Me.Panel9.BackColor = System.Drawing.Color.White
        Me.Panel9.Controls.Add(Me._Label1_8)
        Me.Panel9.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel9.Location = New System.Drawing.Point(144, 444)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(88, 66)
        Me.Panel9.TabIndex = 60
        '
        '_Label1_8
        '
        Me._Label1_8.AllowDrop = True
        Me._Label1_8.BackColor = System.Drawing.Color.White
        Me._Label1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_8.Dock = System.Windows.Forms.DockStyle.Fill
        Me._Label1_8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_8.Location = New System.Drawing.Point(0, 0)
        Me._Label1_8.Name = "_Label1_8"
        Me._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_8.Size = New System.Drawing.Size(88, 66)
        Me._Label1_8.TabIndex = 2
        Me._Label1_8.Text = " "
        Me._Label1_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Label1_8.Visible = False
        '
        'Panel10
        '
        Me.Panel10.AllowDrop = True
        Me.Panel10.BackColor = System.Drawing.Color.White
        Me.Panel10.Controls.Add(Me._Label1_9)
        Me.Panel10.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel10.Location = New System.Drawing.Point(85, 341)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(88, 66)
        Me.Panel10.TabIndex = 61
        '
        '_Label1_9
        '
        Me._Label1_9.AllowDrop = True
        Me._Label1_9.BackColor = System.Drawing.Color.White
        Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_9.Dock = System.Windows.Forms.DockStyle.Fill
        Me._Label1_9.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_9.Location = New System.Drawing.Point(0, 0)
        Me._Label1_9.Name = "_Label1_9"
        Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_9.Size = New System.Drawing.Size(88, 66)
        Me._Label1_9.TabIndex = 2
        Me._Label1_9.Text = " "
        Me._Label1_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Label1_9.Visible = False
        '
        'Panel11
        '
        Me.Panel11.AllowDrop = True
        Me.Panel11.BackColor = System.Drawing.Color.White
        Me.Panel11.Controls.Add(Me._Label1_10)
        Me.Panel11.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel11.Location = New System.Drawing.Point(85, 217)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(88, 66)
        Me.Panel11.TabIndex = 62
        '
        '_Label1_10
        '
        Me._Label1_10.AllowDrop = True
        Me._Label1_10.BackColor = System.Drawing.Color.White
        Me._Label1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_10.Dock = System.Windows.Forms.DockStyle.Fill
        Me._Label1_10.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_10.Location = New System.Drawing.Point(0, 0)
        Me._Label1_10.Name = "_Label1_10"
        Me._Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_10.Size = New System.Drawing.Size(88, 66)
        Me._Label1_10.TabIndex = 2
        Me._Label1_10.Text = " "
        Me._Label1_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Label1_10.Visible = False
        '
        'Panel12
        '
        Me.Panel12.AllowDrop = True
        Me.Panel12.BackColor = System.Drawing.Color.White
        Me.Panel12.Controls.Add(Me._Label1_11)
        Me.Panel12.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel12.Location = New System.Drawing.Point(144, 113)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(88, 66)
        Me.Panel12.TabIndex = 63
        '
        '_Label1_11
        '
        Me._Label1_11.AllowDrop = True
        Me._Label1_11.BackColor = System.Drawing.Color.White
        Me._Label1_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_11.Dock = System.Windows.Forms.DockStyle.Fill
        Me._Label1_11.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_11.Location = New System.Drawing.Point(0, 0)
        Me._Label1_11.Name = "_Label1_11"
        Me._Label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_11.Size = New System.Drawing.Size(88, 66)
        Me._Label1_11.TabIndex = 2
        Me._Label1_11.Text = " "
        Me._Label1_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Label1_11.Visible = False
        '
        '_Label2_10
        '
        Me._Label2_10.BackColor = System.Drawing.Color.White
        Me._Label2_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_10.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_10.Location = New System.Drawing.Point(280, 246)
        Me._Label2_10.Name = "_Label2_10"
        Me._Label2_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_10.Size = New System.Drawing.Size(114, 37)
        Me._Label2_10.TabIndex = 65
        Me._Label2_10.Text = " "
        Me._Label2_10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label2_9
        '
        Me._Label2_9.BackColor = System.Drawing.Color.White
        Me._Label2_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_9.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_9.Location = New System.Drawing.Point(280, 246)
        Me._Label2_9.Name = "_Label2_9"
        Me._Label2_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_9.Size = New System.Drawing.Size(114, 37)
        Me._Label2_9.TabIndex = 66
        Me._Label2_9.Text = " "
        Me._Label2_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label2_8
        '
        Me._Label2_8.BackColor = System.Drawing.Color.White
        Me._Label2_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_8.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_8.Location = New System.Drawing.Point(280, 231)
        Me._Label2_8.Name = "_Label2_8"
        Me._Label2_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_8.Size = New System.Drawing.Size(114, 37)
        Me._Label2_8.TabIndex = 67
        Me._Label2_8.Text = " "
        Me._Label2_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label2_7
        '
        Me._Label2_7.BackColor = System.Drawing.Color.White
        Me._Label2_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_7.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_7.Location = New System.Drawing.Point(367, 268)
        Me._Label2_7.Name = "_Label2_7"
        Me._Label2_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_7.Size = New System.Drawing.Size(114, 37)
        Me._Label2_7.TabIndex = 68
        Me._Label2_7.Text = " "
        Me._Label2_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label2_11
        '
        Me._Label2_11.BackColor = System.Drawing.Color.White
        Me._Label2_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_11.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_11.Location = New System.Drawing.Point(280, 231)
        Me._Label2_11.Name = "_Label2_11"
        Me._Label2_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_11.Size = New System.Drawing.Size(114, 37)
        Me._Label2_11.TabIndex = 69
        Me._Label2_11.Text = " "
        Me._Label2_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormMesi3
        '
        Me.AllowDrop = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Blue
        Me.ClientSize = New System.Drawing.Size(778, 606)
        Me.ControlBox = False
        Me.Controls.Add(Me._Label2_11)
        Me.Controls.Add(Me._Label2_7)
        Me.Controls.Add(Me._Label2_8)
        Me.Controls.Add(Me._Label2_9)
        Me.Controls.Add(Me._Label2_10)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.BottoneRicomincia)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.BottoneAvanti)
        Me.Controls.Add(Me.EtichettaErrati)
        Me.Controls.Add(Me.EtichettaEsatti)
        Me.Controls.Add(Me.ImgSi)
        Me.Controls.Add(Me.ImgNo)
        Me.Controls.Add(Me.PictureFrecce)
        Me.Controls.Add(Me.PictureScansioneManuale)
        Me.Controls.Add(Me.PictureScansioneAutomatica)
        Me.Controls.Add(Me._Label2_6)
        Me.Controls.Add(Me._Label2_5)
        Me.Controls.Add(Me._Label2_4)
        Me.Controls.Add(Me._Label2_3)
        Me.Controls.Add(Me._Label2_2)
        Me.Controls.Add(Me._Label2_1)
        Me.Controls.Add(Me._Label2_0)
        Me.Controls.Add(Me.MainMenu1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(9, 9)
        Me.Name = "FormMesi3"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(178, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PictureFrecce, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureScansioneManuale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureScansioneAutomatica, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        CType(Me.WinFormResizer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImgSi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImgNo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents BottoneAvanti As System.Windows.Forms.Button
    Friend WithEvents WinFormResizer1 As FengariSystem.Windows.Forms.WinFormResizer
    Public WithEvents EtichettaErrati As System.Windows.Forms.Label
    Public WithEvents EtichettaEsatti As System.Windows.Forms.Label
    Public WithEvents ImgSi As System.Windows.Forms.PictureBox
    Public WithEvents ImgNo As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents TimerScansione As System.Windows.Forms.Timer
    Friend WithEvents GCursorLabel As gCursorLib.gCursor
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents _Label1_5 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents _Label1_4 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents _Label1_3 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents _Label1_2 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents _Label1_1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents _Label1_0 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents _Label1_6 As System.Windows.Forms.Label
    Public WithEvents BottoneRicomincia As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents _Label1_11 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents _Label1_10 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents _Label1_9 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents _Label1_8 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents _Label1_7 As System.Windows.Forms.Label
    Public WithEvents _Label2_7 As System.Windows.Forms.Label
    Public WithEvents _Label2_8 As System.Windows.Forms.Label
    Public WithEvents _Label2_9 As System.Windows.Forms.Label
    Public WithEvents _Label2_10 As System.Windows.Forms.Label
    Public WithEvents _Label2_11 As System.Windows.Forms.Label
#End Region
End Class
