<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLogin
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLogin))
    Me.LoginBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.HSEdbDataSet = New TORVITIA.HSEdbDataSet()
    Me.LoginTableAdapter = New TORVITIA.HSEdbDataSetTableAdapters.LoginTableAdapter()
    Me.tmrLog = New System.Windows.Forms.Timer(Me.components)
    Me.tips = New System.Windows.Forms.ToolTip(Me.components)
    Me.PictureBox1 = New System.Windows.Forms.PictureBox()
    Me.pbxClose = New System.Windows.Forms.PictureBox()
    Me.btnReconnect = New System.Windows.Forms.Button()
    Me.txtCard = New System.Windows.Forms.Label()
    Me.pbxCard = New System.Windows.Forms.PictureBox()
    Me.lblCard = New System.Windows.Forms.Label()
    Me.pbxUser = New System.Windows.Forms.PictureBox()
    Me.txtPwd = New System.Windows.Forms.TextBox()
    Me.lblPwd = New System.Windows.Forms.Label()
    Me.txtUser = New System.Windows.Forms.TextBox()
    Me.lblUser = New System.Windows.Forms.Label()
    Me.lblTitle = New System.Windows.Forms.Label()
    CType(Me.LoginBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.HSEdbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pbxClose, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pbxCard, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.pbxUser, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'LoginBindingSource
    '
    Me.LoginBindingSource.AllowNew = False
    Me.LoginBindingSource.DataMember = "Login"
    Me.LoginBindingSource.DataSource = Me.HSEdbDataSet
    '
    'HSEdbDataSet
    '
    Me.HSEdbDataSet.DataSetName = "HSEdbDataSet"
    Me.HSEdbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'LoginTableAdapter
    '
    Me.LoginTableAdapter.ClearBeforeFill = True
    '
    'tmrLog
    '
    Me.tmrLog.Enabled = True
    Me.tmrLog.Interval = 200
    '
    'tips
    '
    Me.tips.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
    Me.tips.ForeColor = System.Drawing.Color.Black
    Me.tips.IsBalloon = True
    Me.tips.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
    Me.tips.ToolTipTitle = "Login"
    '
    'PictureBox1
    '
    Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.PictureBox1.BackColor = System.Drawing.Color.White
    Me.PictureBox1.BackgroundImage = My.Resources.Resources.AveHiRes
    Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.PictureBox1.Location = New System.Drawing.Point(13, 166)
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New System.Drawing.Size(56, 56)
    Me.PictureBox1.TabIndex = 86
    Me.PictureBox1.TabStop = False
    '
    'pbxClose
    '
    Me.pbxClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.pbxClose.BackColor = System.Drawing.Color.Transparent
    Me.pbxClose.BackgroundImage = My.Resources.Resources.closeInactive
    Me.pbxClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.pbxClose.Cursor = System.Windows.Forms.Cursors.Hand
    Me.pbxClose.Location = New System.Drawing.Point(402, 7)
    Me.pbxClose.Margin = New System.Windows.Forms.Padding(4)
    Me.pbxClose.Name = "pbxClose"
    Me.pbxClose.Size = New System.Drawing.Size(24, 22)
    Me.pbxClose.TabIndex = 85
    Me.pbxClose.TabStop = False
    '
    'btnReconnect
    '
    Me.btnReconnect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.btnReconnect.BackColor = System.Drawing.Color.Transparent
    Me.btnReconnect.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
    Me.btnReconnect.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnReconnect.Enabled = False
    Me.btnReconnect.FlatAppearance.BorderSize = 0
    Me.btnReconnect.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
    Me.btnReconnect.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
    Me.btnReconnect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnReconnect.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnReconnect.ForeColor = System.Drawing.Color.OrangeRed
    Me.btnReconnect.Image = My.Resources.Resources.usb
    Me.btnReconnect.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.btnReconnect.Location = New System.Drawing.Point(141, 166)
    Me.btnReconnect.Margin = New System.Windows.Forms.Padding(4)
    Me.btnReconnect.Name = "btnReconnect"
    Me.btnReconnect.Size = New System.Drawing.Size(200, 56)
    Me.btnReconnect.TabIndex = 84
    Me.btnReconnect.Text = "Riconnetti SCR-ALB"
    Me.btnReconnect.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    Me.btnReconnect.UseVisualStyleBackColor = False
    '
    'txtCard
    '
    Me.txtCard.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.txtCard.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
    Me.txtCard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.txtCard.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtCard.ForeColor = System.Drawing.Color.MediumBlue
    Me.txtCard.Location = New System.Drawing.Point(141, 127)
    Me.txtCard.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.txtCard.Name = "txtCard"
    Me.txtCard.Size = New System.Drawing.Size(213, 27)
    Me.txtCard.TabIndex = 83
    Me.txtCard.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'pbxCard
    '
    Me.pbxCard.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.pbxCard.BackColor = System.Drawing.Color.Transparent
    Me.pbxCard.BackgroundImage = My.Resources.Resources.userid
    Me.pbxCard.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.pbxCard.Cursor = System.Windows.Forms.Cursors.Hand
    Me.pbxCard.Location = New System.Drawing.Point(363, 114)
    Me.pbxCard.Margin = New System.Windows.Forms.Padding(4)
    Me.pbxCard.Name = "pbxCard"
    Me.pbxCard.Size = New System.Drawing.Size(60, 52)
    Me.pbxCard.TabIndex = 82
    Me.pbxCard.TabStop = False
    '
    'lblCard
    '
    Me.lblCard.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.lblCard.BackColor = System.Drawing.Color.Transparent
    Me.lblCard.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblCard.ForeColor = System.Drawing.Color.DarkRed
    Me.lblCard.Location = New System.Drawing.Point(10, 129)
    Me.lblCard.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.lblCard.Name = "lblCard"
    Me.lblCard.Size = New System.Drawing.Size(130, 22)
    Me.lblCard.TabIndex = 81
    Me.lblCard.Text = "Tessera"
    Me.lblCard.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'pbxUser
    '
    Me.pbxUser.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.pbxUser.BackColor = System.Drawing.Color.Transparent
    Me.pbxUser.BackgroundImage = My.Resources.Resources.Client12
    Me.pbxUser.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.pbxUser.Cursor = System.Windows.Forms.Cursors.Hand
    Me.pbxUser.Location = New System.Drawing.Point(363, 46)
    Me.pbxUser.Margin = New System.Windows.Forms.Padding(4)
    Me.pbxUser.Name = "pbxUser"
    Me.pbxUser.Size = New System.Drawing.Size(60, 60)
    Me.pbxUser.TabIndex = 80
    Me.pbxUser.TabStop = False
    '
    'txtPwd
    '
    Me.txtPwd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.txtPwd.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
    Me.txtPwd.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtPwd.ForeColor = System.Drawing.Color.Blue
    Me.txtPwd.Location = New System.Drawing.Point(141, 84)
    Me.txtPwd.Margin = New System.Windows.Forms.Padding(4)
    Me.txtPwd.Name = "txtPwd"
    Me.txtPwd.Size = New System.Drawing.Size(213, 25)
    Me.txtPwd.TabIndex = 79
    Me.txtPwd.UseSystemPasswordChar = True
    '
    'lblPwd
    '
    Me.lblPwd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.lblPwd.BackColor = System.Drawing.Color.Transparent
    Me.lblPwd.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblPwd.ForeColor = System.Drawing.Color.DarkRed
    Me.lblPwd.Location = New System.Drawing.Point(10, 84)
    Me.lblPwd.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.lblPwd.Name = "lblPwd"
    Me.lblPwd.Size = New System.Drawing.Size(130, 22)
    Me.lblPwd.TabIndex = 78
    Me.lblPwd.Text = "Password"
    Me.lblPwd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'txtUser
    '
    Me.txtUser.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.txtUser.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
    Me.txtUser.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtUser.ForeColor = System.Drawing.Color.MidnightBlue
    Me.txtUser.Location = New System.Drawing.Point(141, 47)
    Me.txtUser.Margin = New System.Windows.Forms.Padding(4)
    Me.txtUser.Name = "txtUser"
    Me.txtUser.Size = New System.Drawing.Size(213, 25)
    Me.txtUser.TabIndex = 77
    '
    'lblUser
    '
    Me.lblUser.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.lblUser.BackColor = System.Drawing.Color.Transparent
    Me.lblUser.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblUser.ForeColor = System.Drawing.Color.DarkRed
    Me.lblUser.Location = New System.Drawing.Point(8, 48)
    Me.lblUser.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.lblUser.Name = "lblUser"
    Me.lblUser.Size = New System.Drawing.Size(132, 22)
    Me.lblUser.TabIndex = 76
    Me.lblUser.Text = "Nombre de usuario"
    Me.lblUser.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'lblTitle
    '
    Me.lblTitle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.lblTitle.BackColor = System.Drawing.Color.Transparent
    Me.lblTitle.Font = New System.Drawing.Font("Neuropol X Free", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblTitle.ForeColor = System.Drawing.Color.Yellow
    Me.lblTitle.Location = New System.Drawing.Point(6, 4)
    Me.lblTitle.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
    Me.lblTitle.Name = "lblTitle"
    Me.lblTitle.Size = New System.Drawing.Size(422, 36)
    Me.lblTitle.TabIndex = 75
    Me.lblTitle.Text = "Accesso al programma"
    Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.TopCenter
    '
    'frmLogin
    '
    Me.AccessibleDescription = ""
    Me.AccessibleName = ""
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
    Me.BackColor = System.Drawing.Color.Magenta
    Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
    Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
    Me.ClientSize = New System.Drawing.Size(434, 231)
    Me.ControlBox = False
    Me.Controls.Add(Me.PictureBox1)
    Me.Controls.Add(Me.pbxClose)
    Me.Controls.Add(Me.btnReconnect)
    Me.Controls.Add(Me.txtCard)
    Me.Controls.Add(Me.pbxCard)
    Me.Controls.Add(Me.lblCard)
    Me.Controls.Add(Me.pbxUser)
    Me.Controls.Add(Me.txtPwd)
    Me.Controls.Add(Me.lblPwd)
    Me.Controls.Add(Me.txtUser)
    Me.Controls.Add(Me.lblUser)
    Me.Controls.Add(Me.lblTitle)
    Me.DoubleBuffered = True
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Margin = New System.Windows.Forms.Padding(4)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "frmLogin"
    Me.ShowInTaskbar = False
    Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    Me.TopMost = True
    Me.TransparencyKey = System.Drawing.Color.Magenta
    CType(Me.LoginBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.HSEdbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pbxClose, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pbxCard, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.pbxUser, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents LoginBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents HSEdbDataSet As TORVITIA.HSEdbDataSet
  Friend WithEvents LoginTableAdapter As TORVITIA.HSEdbDataSetTableAdapters.LoginTableAdapter
  Friend WithEvents tmrLog As System.Windows.Forms.Timer
  Friend WithEvents tips As System.Windows.Forms.ToolTip
  Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
  Friend WithEvents pbxClose As System.Windows.Forms.PictureBox
  Friend WithEvents btnReconnect As System.Windows.Forms.Button
  Friend WithEvents txtCard As System.Windows.Forms.Label
  Friend WithEvents pbxCard As System.Windows.Forms.PictureBox
  Friend WithEvents lblCard As System.Windows.Forms.Label
  Friend WithEvents pbxUser As System.Windows.Forms.PictureBox
  Friend WithEvents txtPwd As System.Windows.Forms.TextBox
  Friend WithEvents lblPwd As System.Windows.Forms.Label
  Friend WithEvents txtUser As System.Windows.Forms.TextBox
  Friend WithEvents lblUser As System.Windows.Forms.Label
  Friend WithEvents lblTitle As System.Windows.Forms.Label
End Class
