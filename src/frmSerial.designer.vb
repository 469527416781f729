<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSerial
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSerial))
    Me.btnOK = New System.Windows.Forms.Button()
    Me.lblText = New System.Windows.Forms.Label()
    Me.lblTitle = New System.Windows.Forms.Label()
    Me.pbxImg = New System.Windows.Forms.PictureBox()
    Me.btnFind = New System.Windows.Forms.Button()
    Me.lblActualPort = New System.Windows.Forms.Label()
    Me.cmbPort = New System.Windows.Forms.ComboBox()
    Me.lblMoveOn = New System.Windows.Forms.Label()
    Me.pnlWait = New System.Windows.Forms.Panel()
    Me.PictureBox5 = New System.Windows.Forms.PictureBox()
    Me.lblWaitOperation = New System.Windows.Forms.Label()
    Me.pbxMaximize = New System.Windows.Forms.PictureBox()
    Me.pbxClose = New System.Windows.Forms.PictureBox()
    Me.rbALB04 = New System.Windows.Forms.RadioButton()
    Me.rbALBM1 = New System.Windows.Forms.RadioButton()
    CType(Me.pbxImg, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.pnlWait.SuspendLayout()
    CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pbxMaximize, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pbxClose, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'btnOK
    '
    Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnOK.AutoSize = True
    Me.btnOK.BackColor = System.Drawing.Color.Transparent
    Me.btnOK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
    Me.btnOK.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnOK.FlatAppearance.BorderSize = 0
    Me.btnOK.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
    Me.btnOK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
    Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnOK.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
    Me.btnOK.ForeColor = System.Drawing.Color.Orange
    Me.btnOK.Image = Global.TORVITIA.My.Resources.Resources.ProcessAccept
    Me.btnOK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.btnOK.Location = New System.Drawing.Point(350, 244)
    Me.btnOK.Margin = New System.Windows.Forms.Padding(4)
    Me.btnOK.Name = "btnOK"
    Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.btnOK.Size = New System.Drawing.Size(134, 54)
    Me.btnOK.TabIndex = 62
    Me.btnOK.Text = "Aggiorna"
    Me.btnOK.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.btnOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
    Me.btnOK.UseVisualStyleBackColor = False
    '
    'lblText
    '
    Me.lblText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.lblText.BackColor = System.Drawing.Color.Transparent
    Me.lblText.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblText.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.lblText.Location = New System.Drawing.Point(268, 43)
    Me.lblText.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.lblText.Name = "lblText"
    Me.lblText.Size = New System.Drawing.Size(330, 159)
    Me.lblText.TabIndex = 64
    Me.lblText.Text = resources.GetString("lblText.Text")
    Me.lblText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'lblTitle
    '
    Me.lblTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.lblTitle.BackColor = System.Drawing.Color.Transparent
    Me.lblTitle.Font = New System.Drawing.Font("Neuropol X Free", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblTitle.ForeColor = System.Drawing.Color.Chartreuse
    Me.lblTitle.Location = New System.Drawing.Point(12, 4)
    Me.lblTitle.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.lblTitle.Name = "lblTitle"
    Me.lblTitle.Size = New System.Drawing.Size(586, 32)
    Me.lblTitle.TabIndex = 63
    Me.lblTitle.Text = "TITOLO"
    Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'pbxImg
    '
    Me.pbxImg.BackColor = System.Drawing.Color.Transparent
    Me.pbxImg.BackgroundImage = Global.TORVITIA.My.Resources.Resources.SCRALB04
    Me.pbxImg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.pbxImg.Location = New System.Drawing.Point(15, 68)
    Me.pbxImg.Margin = New System.Windows.Forms.Padding(4)
    Me.pbxImg.Name = "pbxImg"
    Me.pbxImg.Size = New System.Drawing.Size(250, 137)
    Me.pbxImg.TabIndex = 65
    Me.pbxImg.TabStop = False
    '
    'btnFind
    '
    Me.btnFind.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.btnFind.AutoSize = True
    Me.btnFind.BackColor = System.Drawing.Color.Transparent
    Me.btnFind.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
    Me.btnFind.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnFind.FlatAppearance.BorderSize = 0
    Me.btnFind.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
    Me.btnFind.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Gainsboro
    Me.btnFind.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnFind.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
    Me.btnFind.ForeColor = System.Drawing.Color.Orange
    Me.btnFind.Image = Global.TORVITIA.My.Resources.Resources.xmagOrange
    Me.btnFind.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.btnFind.Location = New System.Drawing.Point(123, 244)
    Me.btnFind.Margin = New System.Windows.Forms.Padding(4)
    Me.btnFind.Name = "btnFind"
    Me.btnFind.Size = New System.Drawing.Size(109, 54)
    Me.btnFind.TabIndex = 66
    Me.btnFind.Text = "Cerca"
    Me.btnFind.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.btnFind.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
    Me.btnFind.UseVisualStyleBackColor = False
    '
    'lblActualPort
    '
    Me.lblActualPort.BackColor = System.Drawing.Color.Blue
    Me.lblActualPort.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lblActualPort.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblActualPort.ForeColor = System.Drawing.Color.Yellow
    Me.lblActualPort.Location = New System.Drawing.Point(11, 205)
    Me.lblActualPort.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.lblActualPort.Name = "lblActualPort"
    Me.lblActualPort.Size = New System.Drawing.Size(256, 26)
    Me.lblActualPort.TabIndex = 67
    Me.lblActualPort.Text = "Configurato come : COM14"
    Me.lblActualPort.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'cmbPort
    '
    Me.cmbPort.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.cmbPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmbPort.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cmbPort.ForeColor = System.Drawing.Color.Blue
    Me.cmbPort.FormattingEnabled = True
    Me.cmbPort.Location = New System.Drawing.Point(479, 205)
    Me.cmbPort.Margin = New System.Windows.Forms.Padding(4)
    Me.cmbPort.Name = "cmbPort"
    Me.cmbPort.Size = New System.Drawing.Size(119, 26)
    Me.cmbPort.TabIndex = 68
    '
    'lblMoveOn
    '
    Me.lblMoveOn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.lblMoveOn.BackColor = System.Drawing.Color.Red
    Me.lblMoveOn.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lblMoveOn.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblMoveOn.ForeColor = System.Drawing.Color.Yellow
    Me.lblMoveOn.Location = New System.Drawing.Point(302, 205)
    Me.lblMoveOn.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.lblMoveOn.Name = "lblMoveOn"
    Me.lblMoveOn.Size = New System.Drawing.Size(168, 26)
    Me.lblMoveOn.TabIndex = 69
    Me.lblMoveOn.Text = "New serial port"
    Me.lblMoveOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'pnlWait
    '
    Me.pnlWait.BackColor = System.Drawing.Color.Transparent
    Me.pnlWait.BackgroundImage = Global.TORVITIA.My.Resources.Resources.pnlWait
    Me.pnlWait.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.pnlWait.Controls.Add(Me.PictureBox5)
    Me.pnlWait.Controls.Add(Me.lblWaitOperation)
    Me.pnlWait.Location = New System.Drawing.Point(32, 108)
    Me.pnlWait.Margin = New System.Windows.Forms.Padding(4)
    Me.pnlWait.Name = "pnlWait"
    Me.pnlWait.Size = New System.Drawing.Size(546, 95)
    Me.pnlWait.TabIndex = 70
    Me.pnlWait.Visible = False
    '
    'PictureBox5
    '
    Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
    Me.PictureBox5.BackgroundImage = Global.TORVITIA.My.Resources.Resources.input_devices_settings9
    Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.PictureBox5.Location = New System.Drawing.Point(12, 8)
    Me.PictureBox5.Margin = New System.Windows.Forms.Padding(4)
    Me.PictureBox5.Name = "PictureBox5"
    Me.PictureBox5.Size = New System.Drawing.Size(71, 79)
    Me.PictureBox5.TabIndex = 0
    Me.PictureBox5.TabStop = False
    '
    'lblWaitOperation
    '
    Me.lblWaitOperation.BackColor = System.Drawing.Color.Transparent
    Me.lblWaitOperation.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblWaitOperation.ForeColor = System.Drawing.Color.DarkBlue
    Me.lblWaitOperation.Location = New System.Drawing.Point(87, 8)
    Me.lblWaitOperation.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.lblWaitOperation.Name = "lblWaitOperation"
    Me.lblWaitOperation.Size = New System.Drawing.Size(448, 79)
    Me.lblWaitOperation.TabIndex = 2
    Me.lblWaitOperation.Text = "Configuration stored and serial port reopen. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Card programmer restarting now"
    Me.lblWaitOperation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'pbxMaximize
    '
    Me.pbxMaximize.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.pbxMaximize.BackColor = System.Drawing.Color.Transparent
    Me.pbxMaximize.BackgroundImage = Global.TORVITIA.My.Resources.Resources.maximizeInactive1
    Me.pbxMaximize.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.pbxMaximize.Cursor = System.Windows.Forms.Cursors.Hand
    Me.pbxMaximize.Location = New System.Drawing.Point(549, 3)
    Me.pbxMaximize.Margin = New System.Windows.Forms.Padding(4)
    Me.pbxMaximize.Name = "pbxMaximize"
    Me.pbxMaximize.Size = New System.Drawing.Size(24, 22)
    Me.pbxMaximize.TabIndex = 71
    Me.pbxMaximize.TabStop = False
    Me.pbxMaximize.Visible = False
    '
    'pbxClose
    '
    Me.pbxClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.pbxClose.BackColor = System.Drawing.Color.Transparent
    Me.pbxClose.BackgroundImage = Global.TORVITIA.My.Resources.Resources.closeInactive
    Me.pbxClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.pbxClose.Cursor = System.Windows.Forms.Cursors.Hand
    Me.pbxClose.Location = New System.Drawing.Point(582, 3)
    Me.pbxClose.Margin = New System.Windows.Forms.Padding(4)
    Me.pbxClose.Name = "pbxClose"
    Me.pbxClose.Size = New System.Drawing.Size(24, 22)
    Me.pbxClose.TabIndex = 72
    Me.pbxClose.TabStop = False
    '
    'rbALB04
    '
    Me.rbALB04.AutoSize = True
    Me.rbALB04.BackColor = System.Drawing.Color.Transparent
    Me.rbALB04.Checked = True
    Me.rbALB04.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.rbALB04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.rbALB04.Location = New System.Drawing.Point(15, 45)
    Me.rbALB04.Name = "rbALB04"
    Me.rbALB04.Size = New System.Drawing.Size(108, 22)
    Me.rbALB04.TabIndex = 73
    Me.rbALB04.TabStop = True
    Me.rbALB04.Text = "SCR-ALB04"
    Me.rbALB04.UseVisualStyleBackColor = False
    '
    'rbALBM1
    '
    Me.rbALBM1.AutoSize = True
    Me.rbALBM1.BackColor = System.Drawing.Color.Transparent
    Me.rbALBM1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.rbALBM1.ForeColor = System.Drawing.Color.Red
    Me.rbALBM1.Location = New System.Drawing.Point(152, 45)
    Me.rbALBM1.Name = "rbALBM1"
    Me.rbALBM1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.rbALBM1.Size = New System.Drawing.Size(113, 22)
    Me.rbALBM1.TabIndex = 74
    Me.rbALBM1.Text = "SCR-ALBM1"
    Me.rbALBM1.UseVisualStyleBackColor = False
    '
    'frmSerial
    '
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
    Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
    Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.ClientSize = New System.Drawing.Size(610, 310)
    Me.ControlBox = False
    Me.Controls.Add(Me.rbALBM1)
    Me.Controls.Add(Me.rbALB04)
    Me.Controls.Add(Me.pbxClose)
    Me.Controls.Add(Me.pbxMaximize)
    Me.Controls.Add(Me.pnlWait)
    Me.Controls.Add(Me.lblMoveOn)
    Me.Controls.Add(Me.cmbPort)
    Me.Controls.Add(Me.lblActualPort)
    Me.Controls.Add(Me.pbxImg)
    Me.Controls.Add(Me.btnFind)
    Me.Controls.Add(Me.btnOK)
    Me.Controls.Add(Me.lblText)
    Me.Controls.Add(Me.lblTitle)
    Me.DoubleBuffered = True
    Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
    Me.Margin = New System.Windows.Forms.Padding(4)
    Me.MinimumSize = New System.Drawing.Size(610, 310)
    Me.Name = "frmSerial"
    Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    CType(Me.pbxImg, System.ComponentModel.ISupportInitialize).EndInit()
    Me.pnlWait.ResumeLayout(False)
    CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pbxMaximize, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pbxClose, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents btnOK As System.Windows.Forms.Button
  Friend WithEvents lblText As System.Windows.Forms.Label
  Friend WithEvents lblTitle As System.Windows.Forms.Label
  Friend WithEvents pbxImg As System.Windows.Forms.PictureBox
  Friend WithEvents btnFind As System.Windows.Forms.Button
  Friend WithEvents lblActualPort As System.Windows.Forms.Label
  Friend WithEvents cmbPort As System.Windows.Forms.ComboBox
  Friend WithEvents lblMoveOn As System.Windows.Forms.Label
  Friend WithEvents pnlWait As System.Windows.Forms.Panel
  Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
  Friend WithEvents lblWaitOperation As System.Windows.Forms.Label
  Friend WithEvents pbxMaximize As System.Windows.Forms.PictureBox
  Friend WithEvents pbxClose As System.Windows.Forms.PictureBox
  Friend WithEvents rbALB04 As System.Windows.Forms.RadioButton
  Friend WithEvents rbALBM1 As System.Windows.Forms.RadioButton
End Class
