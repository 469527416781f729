<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDataOra
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDataOra))
        Me.pbxClose = New System.Windows.Forms.PictureBox()
        Me.btnVerify = New System.Windows.Forms.Button()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblText = New System.Windows.Forms.Label()
        Me.lblCpuVal = New System.Windows.Forms.Label()
        Me.lblNowVal = New System.Windows.Forms.Label()
        Me.lblNow = New System.Windows.Forms.Label()
        Me.lblCpu = New System.Windows.Forms.Label()
        Me.tmrRefresh = New System.Windows.Forms.Timer(Me.components)
        Me.pnlWait = New System.Windows.Forms.Panel()
        Me.pbxError = New System.Windows.Forms.PictureBox()
        Me.lblWaitOperation = New System.Windows.Forms.Label()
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
        Me.pbxClose.Location = New System.Drawing.Point(474, 3)
        Me.pbxClose.Margin = New System.Windows.Forms.Padding(4)
        Me.pbxClose.Name = "pbxClose"
        Me.pbxClose.Size = New System.Drawing.Size(24, 22)
        Me.pbxClose.TabIndex = 76
        Me.pbxClose.TabStop = False
        '
        'btnVerify
        '
        Me.btnVerify.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnVerify.AutoSize = True
        Me.btnVerify.BackColor = System.Drawing.Color.Transparent
        Me.btnVerify.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnVerify.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnVerify.FlatAppearance.BorderSize = 0
        Me.btnVerify.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Me.btnVerify.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
        Me.btnVerify.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVerify.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnVerify.ForeColor = System.Drawing.Color.Lime
        Me.btnVerify.Image = CType(resources.GetObject("btnVerify.Image"), System.Drawing.Image)
        Me.btnVerify.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnVerify.Location = New System.Drawing.Point(70, 212)
        Me.btnVerify.Margin = New System.Windows.Forms.Padding(4)
        Me.btnVerify.Name = "btnVerify"
        Me.btnVerify.Size = New System.Drawing.Size(125, 54)
        Me.btnVerify.TabIndex = 75
        Me.btnVerify.Text = "Verifica"
        Me.btnVerify.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnVerify.UseVisualStyleBackColor = False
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
        Me.btnUpdate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUpdate.Location = New System.Drawing.Point(308, 212)
        Me.btnUpdate.Margin = New System.Windows.Forms.Padding(4)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnUpdate.Size = New System.Drawing.Size(125, 54)
        Me.btnUpdate.TabIndex = 73
        Me.btnUpdate.Text = "Aggiorna"
        Me.btnUpdate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.PictureBox1.Location = New System.Drawing.Point(18, 54)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(122, 130)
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
        Me.lblText.Location = New System.Drawing.Point(147, 38)
        Me.lblText.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblText.Name = "lblText"
        Me.lblText.Size = New System.Drawing.Size(342, 85)
        Me.lblText.TabIndex = 78
        Me.lblText.Text = "Collegare il cavo ARMBus del programmatore all'apposito jack della centralina stan" & _
            "d-alone 53GA72-TM e quindi premere il pulsante relativo all'operazione desiderata"
        Me.lblText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCpuVal
        '
        Me.lblCpuVal.BackColor = System.Drawing.Color.Transparent
        Me.lblCpuVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCpuVal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCpuVal.ForeColor = System.Drawing.Color.Lime
        Me.lblCpuVal.Location = New System.Drawing.Point(229, 175)
        Me.lblCpuVal.Name = "lblCpuVal"
        Me.lblCpuVal.Size = New System.Drawing.Size(262, 26)
        Me.lblCpuVal.TabIndex = 79
        Me.lblCpuVal.Text = "?"
        Me.lblCpuVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNowVal
        '
        Me.lblNowVal.BackColor = System.Drawing.Color.Transparent
        Me.lblNowVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNowVal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNowVal.ForeColor = System.Drawing.Color.Aqua
        Me.lblNowVal.Location = New System.Drawing.Point(229, 140)
        Me.lblNowVal.Name = "lblNowVal"
        Me.lblNowVal.Size = New System.Drawing.Size(262, 26)
        Me.lblNowVal.TabIndex = 80
        Me.lblNowVal.Text = "?"
        Me.lblNowVal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNow
        '
        Me.lblNow.AutoEllipsis = True
        Me.lblNow.BackColor = System.Drawing.Color.Transparent
        Me.lblNow.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNow.ForeColor = System.Drawing.Color.Yellow
        Me.lblNow.Location = New System.Drawing.Point(146, 144)
        Me.lblNow.Name = "lblNow"
        Me.lblNow.Size = New System.Drawing.Size(90, 19)
        Me.lblNow.TabIndex = 81
        Me.lblNow.Text = "Attuale"
        Me.lblNow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCpu
        '
        Me.lblCpu.AutoEllipsis = True
        Me.lblCpu.BackColor = System.Drawing.Color.Transparent
        Me.lblCpu.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCpu.ForeColor = System.Drawing.Color.Yellow
        Me.lblCpu.Location = New System.Drawing.Point(146, 179)
        Me.lblCpu.Name = "lblCpu"
        Me.lblCpu.Size = New System.Drawing.Size(90, 19)
        Me.lblCpu.TabIndex = 82
        Me.lblCpu.Text = "53GA72-TM"
        Me.lblCpu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tmrRefresh
        '
        Me.tmrRefresh.Enabled = True
        Me.tmrRefresh.Interval = 800
        '
        'pnlWait
        '
        Me.pnlWait.BackColor = System.Drawing.Color.Transparent
        Me.pnlWait.BackgroundImage = My.Resources.Resources.pnlWaitR
        Me.pnlWait.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlWait.Controls.Add(Me.pbxError)
        Me.pnlWait.Controls.Add(Me.lblWaitOperation)
        Me.pnlWait.Location = New System.Drawing.Point(13, 88)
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
        'frmDataOra
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Maroon
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(503, 279)
        Me.Controls.Add(Me.pnlWait)
        Me.Controls.Add(Me.lblNowVal)
        Me.Controls.Add(Me.lblCpuVal)
        Me.Controls.Add(Me.lblCpu)
        Me.Controls.Add(Me.lblNow)
        Me.Controls.Add(Me.lblText)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.pbxClose)
        Me.Controls.Add(Me.btnVerify)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.lblTitle)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmDataOra"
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
    Friend WithEvents btnVerify As System.Windows.Forms.Button
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblText As System.Windows.Forms.Label
    Friend WithEvents lblCpuVal As System.Windows.Forms.Label
    Friend WithEvents lblNowVal As System.Windows.Forms.Label
    Friend WithEvents lblNow As System.Windows.Forms.Label
    Friend WithEvents lblCpu As System.Windows.Forms.Label
    Friend WithEvents tmrRefresh As System.Windows.Forms.Timer
    Friend WithEvents pnlWait As System.Windows.Forms.Panel
    Friend WithEvents pbxError As System.Windows.Forms.PictureBox
    Friend WithEvents lblWaitOperation As System.Windows.Forms.Label
End Class
