<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormEsercizio
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormEsercizio))
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
        Me.mnuAzzera = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEsci = New System.Windows.Forms.ToolStripMenuItem()
        Me.BottoneAvanti = New System.Windows.Forms.Button()
        Me.BottoneRicomincia = New System.Windows.Forms.Button()
        Me.EtichettaEsatti = New System.Windows.Forms.Label()
        Me.EtichettaErrati = New System.Windows.Forms.Label()
        Me.ImgSi = New System.Windows.Forms.PictureBox()
        Me.ImgNo = New System.Windows.Forms.PictureBox()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.TimerScansione = New System.Windows.Forms.Timer(Me.components)
        Me.GCursorLabel = New gCursorLib.gCursor(Me.components)
        Me.WinFormResizer1 = New FengariSystem.Windows.Forms.WinFormResizer(Me.components)
        Me.MainMenu1.SuspendLayout()
        CType(Me.ImgSi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImgNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WinFormResizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAzzera, Me.mnuEsci})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(778, 24)
        '
        'mnuAzzera
        '
        Me.mnuAzzera.Name = "mnuAzzera"
        Me.mnuAzzera.Text = "&Azzera esercizi"
        '
        'mnuEsci
        '
        Me.mnuEsci.Name = "mnuEsci"
        Me.mnuEsci.Text = "&Esci"
        '
        'BottoneAvanti
        '
        Me.BottoneAvanti.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BottoneAvanti.Location = New System.Drawing.Point(673, 525)
        Me.BottoneAvanti.Name = "BottoneAvanti"
        Me.BottoneAvanti.Size = New System.Drawing.Size(93, 69)
        Me.BottoneAvanti.Text = "Avanti"
        Me.BottoneAvanti.UseVisualStyleBackColor = True
        '
        'BottoneRicomincia
        '
        Me.BottoneRicomincia.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BottoneRicomincia.Location = New System.Drawing.Point(574, 525)
        Me.BottoneRicomincia.Name = "BottoneRicomincia"
        Me.BottoneRicomincia.Size = New System.Drawing.Size(93, 69)
        Me.BottoneRicomincia.Text = "Ricomincia"
        Me.BottoneRicomincia.UseVisualStyleBackColor = True
        '
        'EtichettaEsatti
        '
        Me.EtichettaEsatti.BackColor = System.Drawing.Color.Transparent
        Me.EtichettaEsatti.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtichettaEsatti.Location = New System.Drawing.Point(82, 540)
        Me.EtichettaEsatti.Name = "EtichettaEsatti"
        Me.EtichettaEsatti.Size = New System.Drawing.Size(90, 22)
        Me.EtichettaEsatti.Text = " Esatti"
        '
        'EtichettaErrati
        '
        Me.EtichettaErrati.BackColor = System.Drawing.Color.Transparent
        Me.EtichettaErrati.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtichettaErrati.Location = New System.Drawing.Point(82, 565)
        Me.EtichettaErrati.Name = "EtichettaErrati"
        Me.EtichettaErrati.Size = New System.Drawing.Size(90, 22)
        Me.EtichettaErrati.Text = " Errati"
        '
        'ImgSi
        '
        Me.ImgSi.Location = New System.Drawing.Point(4, 522)
        Me.ImgSi.Name = "ImgSi"
        Me.ImgSi.Size = New System.Drawing.Size(72, 72)
        Me.ImgSi.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ImgSi.TabStop = False
        '
        'ImgNo
        '
        Me.ImgNo.Location = New System.Drawing.Point(4, 522)
        Me.ImgNo.Name = "ImgNo"
        Me.ImgNo.Size = New System.Drawing.Size(72, 72)
        Me.ImgNo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ImgNo.TabStop = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "si1.gif")
        Me.ImageList1.Images.SetKeyName(1, "no1.gif")
        '
        'GCursorLabel
        '
        Me.GCursorLabel.gEffect = gCursorLib.gCursor.eEffect.geNone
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
        'FormEsercizio
        '
        Me.AllowDrop = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(778, 606)
        Me.ControlBox = False
        Me.Controls.Add(Me.BottoneAvanti)
        Me.Controls.Add(Me.BottoneRicomincia)
        Me.Controls.Add(Me.EtichettaEsatti)
        Me.Controls.Add(Me.EtichettaErrati)
        Me.Controls.Add(Me.ImgSi)
        Me.Controls.Add(Me.ImgNo)
        Me.Controls.Add(Me.MainMenu1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormEsercizio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        CType(Me.ImgSi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImgNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WinFormResizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    Public WithEvents mnuAzzera As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuEsci As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents BottoneAvanti As System.Windows.Forms.Button
    Public WithEvents BottoneRicomincia As System.Windows.Forms.Button
    Public WithEvents EtichettaEsatti As System.Windows.Forms.Label
    Public WithEvents EtichettaErrati As System.Windows.Forms.Label
    Public WithEvents ImgSi As System.Windows.Forms.PictureBox
    Public WithEvents ImgNo As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents TimerScansione As System.Windows.Forms.Timer
    Friend WithEvents GCursorLabel As gCursorLib.gCursor
    Friend WithEvents WinFormResizer1 As FengariSystem.Windows.Forms.WinFormResizer
End Class
