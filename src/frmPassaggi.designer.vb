<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPassaggi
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPassaggi))
        Me.pbxClose = New System.Windows.Forms.PictureBox()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblText = New System.Windows.Forms.Label()
        Me.lblFilename = New System.Windows.Forms.Label()
        Me.pnlWait = New System.Windows.Forms.Panel()
        Me.pbxError = New System.Windows.Forms.PictureBox()
        Me.lblWaitOperation = New System.Windows.Forms.Label()
        Me.txtFilename = New System.Windows.Forms.TextBox()
        Me.tmrRefresh = New System.Windows.Forms.Timer(Me.components)
        CType(Me.pbxClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlWait.SuspendLayout()
        CType(Me.pbxError, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbxClose
        '
        Me.pbxClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbxClose.BackColor = System.Drawing.Color.Transparent
        Me.pbxClose.BackgroundImage = My.Resources.Resources.closeInactive
        Me.pbxClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbxClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbxClose.Location = New System.Drawing.Point(473, 3)
        Me.pbxClose.Margin = New System.Windows.Forms.Padding(4)
        Me.pbxClose.Name = "pbxClose"
        Me.pbxClose.Size = New System.Drawing.Size(24, 22)
        Me.pbxClose.TabIndex = 76
        Me.pbxClose.TabStop = False
        '
        'btnUpdate
        '
        Me.btnUpdate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdate.AutoSize = True
        Me.btnUpdate.BackColor = System.Drawing.Color.Transparent
        Me.btnUpdate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnUpdate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUpdate.FlatAppearance.BorderSize = 0
        Me.btnUpdate.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Me.btnUpdate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnUpdate.ForeColor = System.Drawing.Color.Red
        Me.btnUpdate.Image = CType(resources.GetObject("btnUpdate.Image"), System.Drawing.Image)
        Me.btnUpdate.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUpdate.Location = New System.Drawing.Point(15, 178)
        Me.btnUpdate.Margin = New System.Windows.Forms.Padding(4)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnUpdate.Size = New System.Drawing.Size(221, 60)
        Me.btnUpdate.TabIndex = 73
        Me.btnUpdate.Text = "Scarica aperture porte"
        Me.btnUpdate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnUpdate.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btnUpdate.UseVisualStyleBackColor = False
        '
        'lblTitle
        '
        Me.lblTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("Neuropol X Free", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.Red
        Me.lblTitle.Location = New System.Drawing.Point(13, 3)
        Me.lblTitle.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(477, 32)
        Me.lblTitle.TabIndex = 74
        Me.lblTitle.Text = "TITOLO"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(15, 38)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(131, 136)
        Me.PictureBox1.TabIndex = 77
        Me.PictureBox1.TabStop = False
        '
        'lblText
        '
        Me.lblText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblText.BackColor = System.Drawing.Color.Transparent
        Me.lblText.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblText.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblText.Location = New System.Drawing.Point(144, 38)
        Me.lblText.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblText.Name = "lblText"
        Me.lblText.Size = New System.Drawing.Size(342, 110)
        Me.lblText.TabIndex = 78
        Me.lblText.Text = "Collegare il cavo ARMBus del programmatore all'apposito jack della centralina sta" & _
            "nd-alone 53GA72-TM e quindi premere il pulsante relativo all'operazione desidera" & _
            "ta"
        Me.lblText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFilename
        '
        Me.lblFilename.AutoEllipsis = True
        Me.lblFilename.BackColor = System.Drawing.Color.Transparent
        Me.lblFilename.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFilename.ForeColor = System.Drawing.Color.Yellow
        Me.lblFilename.Location = New System.Drawing.Point(143, 155)
        Me.lblFilename.Name = "lblFilename"
        Me.lblFilename.Size = New System.Drawing.Size(127, 19)
        Me.lblFilename.TabIndex = 81
        Me.lblFilename.Text = "Nombre archivo"
        Me.lblFilename.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlWait
        '
        Me.pnlWait.BackColor = System.Drawing.Color.Transparent
        Me.pnlWait.BackgroundImage = My.Resources.Resources.pnlWaitR
        Me.pnlWait.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlWait.Controls.Add(Me.pbxError)
        Me.pnlWait.Controls.Add(Me.lblWaitOperation)
        Me.pnlWait.Location = New System.Drawing.Point(13, 74)
        Me.pnlWait.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlWait.Name = "pnlWait"
        Me.pnlWait.Size = New System.Drawing.Size(476, 102)
        Me.pnlWait.TabIndex = 83
        Me.pnlWait.Visible = False
        '
        'pbxError
        '
        Me.pbxError.BackColor = System.Drawing.Color.Transparent
        Me.pbxError.BackgroundImage = CType(resources.GetObject("pbxError.BackgroundImage"), System.Drawing.Image)
        Me.pbxError.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbxError.Location = New System.Drawing.Point(9, 11)
        Me.pbxError.Margin = New System.Windows.Forms.Padding(4)
        Me.pbxError.Name = "pbxError"
        Me.pbxError.Size = New System.Drawing.Size(80, 80)
        Me.pbxError.TabIndex = 0
        Me.pbxError.TabStop = False
        '
        'lblWaitOperation
        '
        Me.lblWaitOperation.BackColor = System.Drawing.Color.Transparent
        Me.lblWaitOperation.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWaitOperation.ForeColor = System.Drawing.Color.White
        Me.lblWaitOperation.Location = New System.Drawing.Point(89, 11)
        Me.lblWaitOperation.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblWaitOperation.Name = "lblWaitOperation"
        Me.lblWaitOperation.Size = New System.Drawing.Size(379, 79)
        Me.lblWaitOperation.TabIndex = 2
        Me.lblWaitOperation.Text = "?"
        Me.lblWaitOperation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFilename
        '
        Me.txtFilename.BackColor = System.Drawing.Color.FromArgb(CType(CType(48, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtFilename.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFilename.ForeColor = System.Drawing.Color.Chartreuse
        Me.txtFilename.Location = New System.Drawing.Point(276, 151)
        Me.txtFilename.Name = "txtFilename"
        Me.txtFilename.Size = New System.Drawing.Size(191, 26)
        Me.txtFilename.TabIndex = 84
        Me.txtFilename.Text = "Room001"
        '
        'tmrRefresh
        '
        Me.tmrRefresh.Enabled = True
        Me.tmrRefresh.Interval = 800
        '
        'frmPassaggi
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Maroon
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(503, 251)
        Me.Controls.Add(Me.pnlWait)
        Me.Controls.Add(Me.txtFilename)
        Me.Controls.Add(Me.lblFilename)
        Me.Controls.Add(Me.lblText)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.pbxClose)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.lblTitle)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmPassaggi"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frmDataOra"
        Me.TransparencyKey = System.Drawing.Color.Maroon
        CType(Me.pbxClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlWait.ResumeLayout(False)
        CType(Me.pbxError, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pbxClose As System.Windows.Forms.PictureBox
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblText As System.Windows.Forms.Label
    Friend WithEvents lblFilename As System.Windows.Forms.Label
    Friend WithEvents pnlWait As System.Windows.Forms.Panel
    Friend WithEvents pbxError As System.Windows.Forms.PictureBox
    Friend WithEvents lblWaitOperation As System.Windows.Forms.Label
    Friend WithEvents txtFilename As System.Windows.Forms.TextBox
    Friend WithEvents tmrRefresh As System.Windows.Forms.Timer
End Class
