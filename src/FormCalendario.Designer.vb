<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormCalendario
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
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip()
        Me.mnuEsci = New System.Windows.Forms.ToolStripMenuItem()
        Me.EtichettaMese = New System.Windows.Forms.Label()
        Me.BottonePrecedente = New System.Windows.Forms.Button()
        Me.BottoneSuccessivo = New System.Windows.Forms.Button()
        Me.WinFormResizer1 = New FengariSystem.Windows.Forms.WinFormResizer(Me.components)
        Me.MainMenu1.SuspendLayout()
        CType(Me.WinFormResizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuEsci})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(778, 24)
        '
        'mnuEsci
        '
        Me.mnuEsci.Name = "mnuEsci"
        Me.mnuEsci.Text = "&Esci"
        '
        'EtichettaMese
        '
        Me.EtichettaMese.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtichettaMese.Location = New System.Drawing.Point(168, 40)
        Me.EtichettaMese.Name = "EtichettaMese"
        Me.EtichettaMese.Size = New System.Drawing.Size(442, 60)
        Me.EtichettaMese.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BottonePrecedente
        '
        Me.BottonePrecedente.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BottonePrecedente.Location = New System.Drawing.Point(70, 40)
        Me.BottonePrecedente.Name = "BottonePrecedente"
        Me.BottonePrecedente.Size = New System.Drawing.Size(90, 60)
        Me.BottonePrecedente.Text = "<"
        Me.BottonePrecedente.UseVisualStyleBackColor = True
        '
        'BottoneSuccessivo
        '
        Me.BottoneSuccessivo.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BottoneSuccessivo.Location = New System.Drawing.Point(618, 40)
        Me.BottoneSuccessivo.Name = "BottoneSuccessivo"
        Me.BottoneSuccessivo.Size = New System.Drawing.Size(90, 60)
        Me.BottoneSuccessivo.Text = ">"
        Me.BottoneSuccessivo.UseVisualStyleBackColor = True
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
        'FormCalendario
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(778, 606)
        Me.ControlBox = False
        Me.Controls.Add(Me.EtichettaMese)
        Me.Controls.Add(Me.BottonePrecedente)
        Me.Controls.Add(Me.BottoneSuccessivo)
        Me.Controls.Add(Me.MainMenu1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FormCalendario"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        CType(Me.WinFormResizer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    Public WithEvents mnuEsci As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents EtichettaMese As System.Windows.Forms.Label
    Public WithEvents BottonePrecedente As System.Windows.Forms.Button
    Public WithEvents BottoneSuccessivo As System.Windows.Forms.Button
    Friend WithEvents WinFormResizer1 As FengariSystem.Windows.Forms.WinFormResizer
End Class
