<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAggiungi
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAggiungi))
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblSubtitle = New System.Windows.Forms.Label()
        Me.btnConfirm = New System.Windows.Forms.Button()
        Me.btnModify = New System.Windows.Forms.Button()
        Me.pnlConfig = New System.Windows.Forms.Panel()
        Me.lblNum16 = New System.Windows.Forms.Label()
        Me.chkUsed15 = New System.Windows.Forms.CheckBox()
        Me.txtDescr15 = New System.Windows.Forms.TextBox()
        Me.lblNum15 = New System.Windows.Forms.Label()
        Me.chkUsed14 = New System.Windows.Forms.CheckBox()
        Me.txtDescr14 = New System.Windows.Forms.TextBox()
        Me.lblNum14 = New System.Windows.Forms.Label()
        Me.chkUsed13 = New System.Windows.Forms.CheckBox()
        Me.txtDescr13 = New System.Windows.Forms.TextBox()
        Me.lblNum13 = New System.Windows.Forms.Label()
        Me.chkUsed12 = New System.Windows.Forms.CheckBox()
        Me.txtDescr12 = New System.Windows.Forms.TextBox()
        Me.lblNum12 = New System.Windows.Forms.Label()
        Me.chkUsed11 = New System.Windows.Forms.CheckBox()
        Me.txtDescr11 = New System.Windows.Forms.TextBox()
        Me.lblNum11 = New System.Windows.Forms.Label()
        Me.chkUsed10 = New System.Windows.Forms.CheckBox()
        Me.txtDescr10 = New System.Windows.Forms.TextBox()
        Me.lblNum10 = New System.Windows.Forms.Label()
        Me.chkUsed9 = New System.Windows.Forms.CheckBox()
        Me.txtDescr9 = New System.Windows.Forms.TextBox()
        Me.lblNum9 = New System.Windows.Forms.Label()
        Me.chkUsed8 = New System.Windows.Forms.CheckBox()
        Me.txtDescr8 = New System.Windows.Forms.TextBox()
        Me.lblNum8 = New System.Windows.Forms.Label()
        Me.chkUsed7 = New System.Windows.Forms.CheckBox()
        Me.txtDescr7 = New System.Windows.Forms.TextBox()
        Me.lblNum7 = New System.Windows.Forms.Label()
        Me.chkUsed6 = New System.Windows.Forms.CheckBox()
        Me.txtDescr6 = New System.Windows.Forms.TextBox()
        Me.lblNum6 = New System.Windows.Forms.Label()
        Me.chkUsed5 = New System.Windows.Forms.CheckBox()
        Me.txtDescr5 = New System.Windows.Forms.TextBox()
        Me.lblNum5 = New System.Windows.Forms.Label()
        Me.chkUsed4 = New System.Windows.Forms.CheckBox()
        Me.txtDescr4 = New System.Windows.Forms.TextBox()
        Me.lblNum4 = New System.Windows.Forms.Label()
        Me.chkUsed3 = New System.Windows.Forms.CheckBox()
        Me.txtDescr3 = New System.Windows.Forms.TextBox()
        Me.lblNum3 = New System.Windows.Forms.Label()
        Me.chkUsed2 = New System.Windows.Forms.CheckBox()
        Me.txtDescr2 = New System.Windows.Forms.TextBox()
        Me.lblNum2 = New System.Windows.Forms.Label()
        Me.chkUsed1 = New System.Windows.Forms.CheckBox()
        Me.txtDescr1 = New System.Windows.Forms.TextBox()
        Me.lblNum1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chkUsed0 = New System.Windows.Forms.CheckBox()
        Me.txtDescr0 = New System.Windows.Forms.TextBox()
        Me.HSEdbDataSet = New TORVITIA.HSEdbDataSet()
        Me.PianiTableAdapter = New TORVITIA.HSEdbDataSetTableAdapters.PianiTableAdapter()
        Me.PianiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AreeComuniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccessiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccessiTableAdapter = New TORVITIA.HSEdbDataSetTableAdapters.AccessiTableAdapter()
        Me.pnlAddRooms = New System.Windows.Forms.Panel()
        Me.txtExample = New System.Windows.Forms.Label()
        Me.txtPrefix = New System.Windows.Forms.TextBox()
        Me.numTo = New System.Windows.Forms.NumericUpDown()
        Me.numFrom = New System.Windows.Forms.NumericUpDown()
        Me.lblToNr = New System.Windows.Forms.Label()
        Me.lblExample = New System.Windows.Forms.Label()
        Me.lblFromNr = New System.Windows.Forms.Label()
        Me.lblRoomGen = New System.Windows.Forms.Label()
        Me.lblPrefix = New System.Windows.Forms.Label()
        Me.lblSelezionaP = New System.Windows.Forms.Label()
        Me.cmbPiani = New System.Windows.Forms.ComboBox()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.pbxClose = New System.Windows.Forms.PictureBox()
        Me.AreeComuniTableAdapter = New TORVITIA.HSEdbDataSetTableAdapters.AreeComuniTableAdapter()
        Me.AreeGhostBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AreeGhostTableAdapter = New TORVITIA.HSEdbDataSetTableAdapters.AreeGhostTableAdapter()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlConfig.SuspendLayout()
        CType(Me.HSEdbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PianiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AreeComuniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccessiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlAddRooms.SuspendLayout()
        CType(Me.numTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AreeGhostBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("Neuropol X Free", 17.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblTitle.Location = New System.Drawing.Point(8, 15)
        Me.lblTitle.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(516, 37)
        Me.lblTitle.TabIndex = 43
        Me.lblTitle.Text = "Configurazione impianto"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.City
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(402, 60)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(133, 123)
        Me.PictureBox1.TabIndex = 42
        Me.PictureBox1.TabStop = False
        '
        'lblSubtitle
        '
        Me.lblSubtitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSubtitle.BackColor = System.Drawing.Color.Transparent
        Me.lblSubtitle.Font = New System.Drawing.Font("Neuropol X Free", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubtitle.ForeColor = System.Drawing.Color.Yellow
        Me.lblSubtitle.Location = New System.Drawing.Point(5, 63)
        Me.lblSubtitle.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSubtitle.Name = "lblSubtitle"
        Me.lblSubtitle.Size = New System.Drawing.Size(396, 33)
        Me.lblSubtitle.TabIndex = 44
        Me.lblSubtitle.Text = "< Gestione Piani >"
        Me.lblSubtitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnConfirm
        '
        Me.btnConfirm.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnConfirm.BackColor = System.Drawing.Color.Transparent
        Me.btnConfirm.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnConfirm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnConfirm.Enabled = False
        Me.btnConfirm.FlatAppearance.BorderSize = 0
        Me.btnConfirm.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnConfirm.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnConfirm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConfirm.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnConfirm.ForeColor = System.Drawing.Color.LimeGreen
        Me.btnConfirm.Image = My.Resources.Resources.accept
        Me.btnConfirm.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnConfirm.Location = New System.Drawing.Point(420, 504)
        Me.btnConfirm.Margin = New System.Windows.Forms.Padding(4)
        Me.btnConfirm.Name = "btnConfirm"
        Me.btnConfirm.Size = New System.Drawing.Size(99, 89)
        Me.btnConfirm.TabIndex = 67
        Me.btnConfirm.Text = "Conferma"
        Me.btnConfirm.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnConfirm.UseVisualStyleBackColor = True
        '
        'btnModify
        '
        Me.btnModify.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnModify.BackColor = System.Drawing.Color.Transparent
        Me.btnModify.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnModify.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnModify.FlatAppearance.BorderSize = 0
        Me.btnModify.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnModify.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnModify.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnModify.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnModify.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnModify.Image = My.Resources.Resources.configure
        Me.btnModify.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnModify.Location = New System.Drawing.Point(420, 405)
        Me.btnModify.Margin = New System.Windows.Forms.Padding(4)
        Me.btnModify.Name = "btnModify"
        Me.btnModify.Size = New System.Drawing.Size(99, 89)
        Me.btnModify.TabIndex = 68
        Me.btnModify.Text = "Modifica"
        Me.btnModify.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnModify.UseVisualStyleBackColor = True
        '
        'pnlConfig
        '
        Me.pnlConfig.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlConfig.BackColor = System.Drawing.Color.Transparent
        Me.pnlConfig.Controls.Add(Me.lblNum16)
        Me.pnlConfig.Controls.Add(Me.chkUsed15)
        Me.pnlConfig.Controls.Add(Me.txtDescr15)
        Me.pnlConfig.Controls.Add(Me.lblNum15)
        Me.pnlConfig.Controls.Add(Me.chkUsed14)
        Me.pnlConfig.Controls.Add(Me.txtDescr14)
        Me.pnlConfig.Controls.Add(Me.lblNum14)
        Me.pnlConfig.Controls.Add(Me.chkUsed13)
        Me.pnlConfig.Controls.Add(Me.txtDescr13)
        Me.pnlConfig.Controls.Add(Me.lblNum13)
        Me.pnlConfig.Controls.Add(Me.chkUsed12)
        Me.pnlConfig.Controls.Add(Me.txtDescr12)
        Me.pnlConfig.Controls.Add(Me.lblNum12)
        Me.pnlConfig.Controls.Add(Me.chkUsed11)
        Me.pnlConfig.Controls.Add(Me.txtDescr11)
        Me.pnlConfig.Controls.Add(Me.lblNum11)
        Me.pnlConfig.Controls.Add(Me.chkUsed10)
        Me.pnlConfig.Controls.Add(Me.txtDescr10)
        Me.pnlConfig.Controls.Add(Me.lblNum10)
        Me.pnlConfig.Controls.Add(Me.chkUsed9)
        Me.pnlConfig.Controls.Add(Me.txtDescr9)
        Me.pnlConfig.Controls.Add(Me.lblNum9)
        Me.pnlConfig.Controls.Add(Me.chkUsed8)
        Me.pnlConfig.Controls.Add(Me.txtDescr8)
        Me.pnlConfig.Controls.Add(Me.lblNum8)
        Me.pnlConfig.Controls.Add(Me.chkUsed7)
        Me.pnlConfig.Controls.Add(Me.txtDescr7)
        Me.pnlConfig.Controls.Add(Me.lblNum7)
        Me.pnlConfig.Controls.Add(Me.chkUsed6)
        Me.pnlConfig.Controls.Add(Me.txtDescr6)
        Me.pnlConfig.Controls.Add(Me.lblNum6)
        Me.pnlConfig.Controls.Add(Me.chkUsed5)
        Me.pnlConfig.Controls.Add(Me.txtDescr5)
        Me.pnlConfig.Controls.Add(Me.lblNum5)
        Me.pnlConfig.Controls.Add(Me.chkUsed4)
        Me.pnlConfig.Controls.Add(Me.txtDescr4)
        Me.pnlConfig.Controls.Add(Me.lblNum4)
        Me.pnlConfig.Controls.Add(Me.chkUsed3)
        Me.pnlConfig.Controls.Add(Me.txtDescr3)
        Me.pnlConfig.Controls.Add(Me.lblNum3)
        Me.pnlConfig.Controls.Add(Me.chkUsed2)
        Me.pnlConfig.Controls.Add(Me.txtDescr2)
        Me.pnlConfig.Controls.Add(Me.lblNum2)
        Me.pnlConfig.Controls.Add(Me.chkUsed1)
        Me.pnlConfig.Controls.Add(Me.txtDescr1)
        Me.pnlConfig.Controls.Add(Me.lblNum1)
        Me.pnlConfig.Controls.Add(Me.Label4)
        Me.pnlConfig.Controls.Add(Me.Label3)
        Me.pnlConfig.Controls.Add(Me.Label2)
        Me.pnlConfig.Controls.Add(Me.chkUsed0)
        Me.pnlConfig.Controls.Add(Me.txtDescr0)
        Me.pnlConfig.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlConfig.Location = New System.Drawing.Point(6, 114)
        Me.pnlConfig.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlConfig.Name = "pnlConfig"
        Me.pnlConfig.Size = New System.Drawing.Size(395, 480)
        Me.pnlConfig.TabIndex = 69
        '
        'lblNum16
        '
        Me.lblNum16.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNum16.ForeColor = System.Drawing.Color.Magenta
        Me.lblNum16.Location = New System.Drawing.Point(8, 452)
        Me.lblNum16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNum16.Name = "lblNum16"
        Me.lblNum16.Size = New System.Drawing.Size(31, 17)
        Me.lblNum16.TabIndex = 2
        Me.lblNum16.Text = "16"
        Me.lblNum16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkUsed15
        '
        Me.chkUsed15.AutoSize = True
        Me.chkUsed15.BackColor = System.Drawing.Color.Transparent
        Me.chkUsed15.Enabled = False
        Me.chkUsed15.Location = New System.Drawing.Point(71, 453)
        Me.chkUsed15.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUsed15.Name = "chkUsed15"
        Me.chkUsed15.Size = New System.Drawing.Size(15, 14)
        Me.chkUsed15.TabIndex = 48
        Me.chkUsed15.UseVisualStyleBackColor = False
        Me.chkUsed15.Visible = False
        '
        'txtDescr15
        '
        Me.txtDescr15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescr15.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDescr15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescr15.Enabled = False
        Me.txtDescr15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr15.ForeColor = System.Drawing.Color.Yellow
        Me.txtDescr15.Location = New System.Drawing.Point(121, 449)
        Me.txtDescr15.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDescr15.Name = "txtDescr15"
        Me.txtDescr15.Size = New System.Drawing.Size(269, 22)
        Me.txtDescr15.TabIndex = 49
        Me.txtDescr15.Visible = False
        '
        'lblNum15
        '
        Me.lblNum15.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNum15.ForeColor = System.Drawing.Color.Magenta
        Me.lblNum15.Location = New System.Drawing.Point(8, 424)
        Me.lblNum15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNum15.Name = "lblNum15"
        Me.lblNum15.Size = New System.Drawing.Size(31, 17)
        Me.lblNum15.TabIndex = 50
        Me.lblNum15.Text = "15"
        Me.lblNum15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNum15.Visible = False
        '
        'chkUsed14
        '
        Me.chkUsed14.AutoSize = True
        Me.chkUsed14.BackColor = System.Drawing.Color.Transparent
        Me.chkUsed14.Enabled = False
        Me.chkUsed14.Location = New System.Drawing.Point(71, 425)
        Me.chkUsed14.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUsed14.Name = "chkUsed14"
        Me.chkUsed14.Size = New System.Drawing.Size(15, 14)
        Me.chkUsed14.TabIndex = 45
        Me.chkUsed14.UseVisualStyleBackColor = False
        Me.chkUsed14.Visible = False
        '
        'txtDescr14
        '
        Me.txtDescr14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescr14.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDescr14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescr14.Enabled = False
        Me.txtDescr14.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr14.ForeColor = System.Drawing.Color.Yellow
        Me.txtDescr14.Location = New System.Drawing.Point(121, 421)
        Me.txtDescr14.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDescr14.Name = "txtDescr14"
        Me.txtDescr14.Size = New System.Drawing.Size(269, 22)
        Me.txtDescr14.TabIndex = 46
        Me.txtDescr14.Visible = False
        '
        'lblNum14
        '
        Me.lblNum14.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNum14.ForeColor = System.Drawing.Color.Magenta
        Me.lblNum14.Location = New System.Drawing.Point(8, 396)
        Me.lblNum14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNum14.Name = "lblNum14"
        Me.lblNum14.Size = New System.Drawing.Size(31, 17)
        Me.lblNum14.TabIndex = 47
        Me.lblNum14.Text = "14"
        Me.lblNum14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNum14.Visible = False
        '
        'chkUsed13
        '
        Me.chkUsed13.AutoSize = True
        Me.chkUsed13.BackColor = System.Drawing.Color.Transparent
        Me.chkUsed13.Enabled = False
        Me.chkUsed13.Location = New System.Drawing.Point(71, 396)
        Me.chkUsed13.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUsed13.Name = "chkUsed13"
        Me.chkUsed13.Size = New System.Drawing.Size(15, 14)
        Me.chkUsed13.TabIndex = 42
        Me.chkUsed13.UseVisualStyleBackColor = False
        Me.chkUsed13.Visible = False
        '
        'txtDescr13
        '
        Me.txtDescr13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescr13.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDescr13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescr13.Enabled = False
        Me.txtDescr13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr13.ForeColor = System.Drawing.Color.Yellow
        Me.txtDescr13.Location = New System.Drawing.Point(121, 392)
        Me.txtDescr13.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDescr13.Name = "txtDescr13"
        Me.txtDescr13.Size = New System.Drawing.Size(269, 22)
        Me.txtDescr13.TabIndex = 43
        Me.txtDescr13.Visible = False
        '
        'lblNum13
        '
        Me.lblNum13.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNum13.ForeColor = System.Drawing.Color.Magenta
        Me.lblNum13.Location = New System.Drawing.Point(8, 367)
        Me.lblNum13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNum13.Name = "lblNum13"
        Me.lblNum13.Size = New System.Drawing.Size(31, 17)
        Me.lblNum13.TabIndex = 44
        Me.lblNum13.Text = "13"
        Me.lblNum13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNum13.Visible = False
        '
        'chkUsed12
        '
        Me.chkUsed12.AutoSize = True
        Me.chkUsed12.BackColor = System.Drawing.Color.Transparent
        Me.chkUsed12.Enabled = False
        Me.chkUsed12.Location = New System.Drawing.Point(71, 368)
        Me.chkUsed12.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUsed12.Name = "chkUsed12"
        Me.chkUsed12.Size = New System.Drawing.Size(15, 14)
        Me.chkUsed12.TabIndex = 39
        Me.chkUsed12.UseVisualStyleBackColor = False
        Me.chkUsed12.Visible = False
        '
        'txtDescr12
        '
        Me.txtDescr12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescr12.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDescr12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescr12.Enabled = False
        Me.txtDescr12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr12.ForeColor = System.Drawing.Color.Yellow
        Me.txtDescr12.Location = New System.Drawing.Point(121, 364)
        Me.txtDescr12.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDescr12.Name = "txtDescr12"
        Me.txtDescr12.Size = New System.Drawing.Size(269, 22)
        Me.txtDescr12.TabIndex = 40
        Me.txtDescr12.Visible = False
        '
        'lblNum12
        '
        Me.lblNum12.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNum12.ForeColor = System.Drawing.Color.Magenta
        Me.lblNum12.Location = New System.Drawing.Point(8, 339)
        Me.lblNum12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNum12.Name = "lblNum12"
        Me.lblNum12.Size = New System.Drawing.Size(31, 17)
        Me.lblNum12.TabIndex = 41
        Me.lblNum12.Text = "12"
        Me.lblNum12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNum12.Visible = False
        '
        'chkUsed11
        '
        Me.chkUsed11.AutoSize = True
        Me.chkUsed11.BackColor = System.Drawing.Color.Transparent
        Me.chkUsed11.Enabled = False
        Me.chkUsed11.Location = New System.Drawing.Point(71, 340)
        Me.chkUsed11.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUsed11.Name = "chkUsed11"
        Me.chkUsed11.Size = New System.Drawing.Size(15, 14)
        Me.chkUsed11.TabIndex = 36
        Me.chkUsed11.UseVisualStyleBackColor = False
        Me.chkUsed11.Visible = False
        '
        'txtDescr11
        '
        Me.txtDescr11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescr11.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDescr11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescr11.Enabled = False
        Me.txtDescr11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr11.ForeColor = System.Drawing.Color.Yellow
        Me.txtDescr11.Location = New System.Drawing.Point(121, 336)
        Me.txtDescr11.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDescr11.Name = "txtDescr11"
        Me.txtDescr11.Size = New System.Drawing.Size(269, 22)
        Me.txtDescr11.TabIndex = 37
        Me.txtDescr11.Visible = False
        '
        'lblNum11
        '
        Me.lblNum11.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNum11.ForeColor = System.Drawing.Color.Magenta
        Me.lblNum11.Location = New System.Drawing.Point(8, 311)
        Me.lblNum11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNum11.Name = "lblNum11"
        Me.lblNum11.Size = New System.Drawing.Size(31, 17)
        Me.lblNum11.TabIndex = 38
        Me.lblNum11.Text = "11"
        Me.lblNum11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNum11.Visible = False
        '
        'chkUsed10
        '
        Me.chkUsed10.AutoSize = True
        Me.chkUsed10.BackColor = System.Drawing.Color.Transparent
        Me.chkUsed10.Enabled = False
        Me.chkUsed10.Location = New System.Drawing.Point(71, 311)
        Me.chkUsed10.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUsed10.Name = "chkUsed10"
        Me.chkUsed10.Size = New System.Drawing.Size(15, 14)
        Me.chkUsed10.TabIndex = 33
        Me.chkUsed10.UseVisualStyleBackColor = False
        Me.chkUsed10.Visible = False
        '
        'txtDescr10
        '
        Me.txtDescr10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescr10.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDescr10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescr10.Enabled = False
        Me.txtDescr10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr10.ForeColor = System.Drawing.Color.Yellow
        Me.txtDescr10.Location = New System.Drawing.Point(121, 307)
        Me.txtDescr10.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDescr10.Name = "txtDescr10"
        Me.txtDescr10.Size = New System.Drawing.Size(269, 22)
        Me.txtDescr10.TabIndex = 34
        Me.txtDescr10.Visible = False
        '
        'lblNum10
        '
        Me.lblNum10.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNum10.ForeColor = System.Drawing.Color.Magenta
        Me.lblNum10.Location = New System.Drawing.Point(8, 282)
        Me.lblNum10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNum10.Name = "lblNum10"
        Me.lblNum10.Size = New System.Drawing.Size(31, 17)
        Me.lblNum10.TabIndex = 35
        Me.lblNum10.Text = "10"
        Me.lblNum10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNum10.Visible = False
        '
        'chkUsed9
        '
        Me.chkUsed9.AutoSize = True
        Me.chkUsed9.BackColor = System.Drawing.Color.Transparent
        Me.chkUsed9.Enabled = False
        Me.chkUsed9.Location = New System.Drawing.Point(71, 283)
        Me.chkUsed9.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUsed9.Name = "chkUsed9"
        Me.chkUsed9.Size = New System.Drawing.Size(15, 14)
        Me.chkUsed9.TabIndex = 30
        Me.chkUsed9.UseVisualStyleBackColor = False
        Me.chkUsed9.Visible = False
        '
        'txtDescr9
        '
        Me.txtDescr9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescr9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDescr9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescr9.Enabled = False
        Me.txtDescr9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr9.ForeColor = System.Drawing.Color.Yellow
        Me.txtDescr9.Location = New System.Drawing.Point(121, 279)
        Me.txtDescr9.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDescr9.Name = "txtDescr9"
        Me.txtDescr9.Size = New System.Drawing.Size(269, 22)
        Me.txtDescr9.TabIndex = 31
        Me.txtDescr9.Visible = False
        '
        'lblNum9
        '
        Me.lblNum9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNum9.ForeColor = System.Drawing.Color.Magenta
        Me.lblNum9.Location = New System.Drawing.Point(8, 254)
        Me.lblNum9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNum9.Name = "lblNum9"
        Me.lblNum9.Size = New System.Drawing.Size(31, 17)
        Me.lblNum9.TabIndex = 32
        Me.lblNum9.Text = "9"
        Me.lblNum9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNum9.Visible = False
        '
        'chkUsed8
        '
        Me.chkUsed8.AutoSize = True
        Me.chkUsed8.BackColor = System.Drawing.Color.Transparent
        Me.chkUsed8.Enabled = False
        Me.chkUsed8.Location = New System.Drawing.Point(71, 255)
        Me.chkUsed8.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUsed8.Name = "chkUsed8"
        Me.chkUsed8.Size = New System.Drawing.Size(15, 14)
        Me.chkUsed8.TabIndex = 27
        Me.chkUsed8.UseVisualStyleBackColor = False
        Me.chkUsed8.Visible = False
        '
        'txtDescr8
        '
        Me.txtDescr8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescr8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDescr8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescr8.Enabled = False
        Me.txtDescr8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr8.ForeColor = System.Drawing.Color.Yellow
        Me.txtDescr8.Location = New System.Drawing.Point(121, 251)
        Me.txtDescr8.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDescr8.Name = "txtDescr8"
        Me.txtDescr8.Size = New System.Drawing.Size(269, 22)
        Me.txtDescr8.TabIndex = 28
        Me.txtDescr8.Visible = False
        '
        'lblNum8
        '
        Me.lblNum8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNum8.ForeColor = System.Drawing.Color.Magenta
        Me.lblNum8.Location = New System.Drawing.Point(8, 226)
        Me.lblNum8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNum8.Name = "lblNum8"
        Me.lblNum8.Size = New System.Drawing.Size(31, 17)
        Me.lblNum8.TabIndex = 29
        Me.lblNum8.Text = "8"
        Me.lblNum8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkUsed7
        '
        Me.chkUsed7.AutoSize = True
        Me.chkUsed7.BackColor = System.Drawing.Color.Transparent
        Me.chkUsed7.Enabled = False
        Me.chkUsed7.Location = New System.Drawing.Point(71, 227)
        Me.chkUsed7.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUsed7.Name = "chkUsed7"
        Me.chkUsed7.Size = New System.Drawing.Size(15, 14)
        Me.chkUsed7.TabIndex = 24
        Me.chkUsed7.UseVisualStyleBackColor = False
        '
        'txtDescr7
        '
        Me.txtDescr7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescr7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDescr7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescr7.Enabled = False
        Me.txtDescr7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr7.ForeColor = System.Drawing.Color.Yellow
        Me.txtDescr7.Location = New System.Drawing.Point(121, 223)
        Me.txtDescr7.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDescr7.Name = "txtDescr7"
        Me.txtDescr7.Size = New System.Drawing.Size(269, 22)
        Me.txtDescr7.TabIndex = 25
        '
        'lblNum7
        '
        Me.lblNum7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNum7.ForeColor = System.Drawing.Color.Magenta
        Me.lblNum7.Location = New System.Drawing.Point(8, 198)
        Me.lblNum7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNum7.Name = "lblNum7"
        Me.lblNum7.Size = New System.Drawing.Size(31, 17)
        Me.lblNum7.TabIndex = 26
        Me.lblNum7.Text = "7"
        Me.lblNum7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkUsed6
        '
        Me.chkUsed6.AutoSize = True
        Me.chkUsed6.BackColor = System.Drawing.Color.Transparent
        Me.chkUsed6.Enabled = False
        Me.chkUsed6.Location = New System.Drawing.Point(71, 198)
        Me.chkUsed6.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUsed6.Name = "chkUsed6"
        Me.chkUsed6.Size = New System.Drawing.Size(15, 14)
        Me.chkUsed6.TabIndex = 21
        Me.chkUsed6.UseVisualStyleBackColor = False
        '
        'txtDescr6
        '
        Me.txtDescr6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescr6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDescr6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescr6.Enabled = False
        Me.txtDescr6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr6.ForeColor = System.Drawing.Color.Yellow
        Me.txtDescr6.Location = New System.Drawing.Point(121, 194)
        Me.txtDescr6.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDescr6.Name = "txtDescr6"
        Me.txtDescr6.Size = New System.Drawing.Size(269, 22)
        Me.txtDescr6.TabIndex = 22
        '
        'lblNum6
        '
        Me.lblNum6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNum6.ForeColor = System.Drawing.Color.Magenta
        Me.lblNum6.Location = New System.Drawing.Point(8, 169)
        Me.lblNum6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNum6.Name = "lblNum6"
        Me.lblNum6.Size = New System.Drawing.Size(31, 17)
        Me.lblNum6.TabIndex = 23
        Me.lblNum6.Text = "6"
        Me.lblNum6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkUsed5
        '
        Me.chkUsed5.AutoSize = True
        Me.chkUsed5.BackColor = System.Drawing.Color.Transparent
        Me.chkUsed5.Enabled = False
        Me.chkUsed5.Location = New System.Drawing.Point(71, 170)
        Me.chkUsed5.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUsed5.Name = "chkUsed5"
        Me.chkUsed5.Size = New System.Drawing.Size(15, 14)
        Me.chkUsed5.TabIndex = 18
        Me.chkUsed5.UseVisualStyleBackColor = False
        '
        'txtDescr5
        '
        Me.txtDescr5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescr5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDescr5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescr5.Enabled = False
        Me.txtDescr5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr5.ForeColor = System.Drawing.Color.Yellow
        Me.txtDescr5.Location = New System.Drawing.Point(121, 166)
        Me.txtDescr5.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDescr5.Name = "txtDescr5"
        Me.txtDescr5.Size = New System.Drawing.Size(269, 22)
        Me.txtDescr5.TabIndex = 19
        '
        'lblNum5
        '
        Me.lblNum5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNum5.ForeColor = System.Drawing.Color.Magenta
        Me.lblNum5.Location = New System.Drawing.Point(8, 141)
        Me.lblNum5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNum5.Name = "lblNum5"
        Me.lblNum5.Size = New System.Drawing.Size(31, 17)
        Me.lblNum5.TabIndex = 20
        Me.lblNum5.Text = "5"
        Me.lblNum5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkUsed4
        '
        Me.chkUsed4.AutoSize = True
        Me.chkUsed4.BackColor = System.Drawing.Color.Transparent
        Me.chkUsed4.Enabled = False
        Me.chkUsed4.Location = New System.Drawing.Point(71, 142)
        Me.chkUsed4.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUsed4.Name = "chkUsed4"
        Me.chkUsed4.Size = New System.Drawing.Size(15, 14)
        Me.chkUsed4.TabIndex = 15
        Me.chkUsed4.UseVisualStyleBackColor = False
        '
        'txtDescr4
        '
        Me.txtDescr4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescr4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDescr4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescr4.Enabled = False
        Me.txtDescr4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr4.ForeColor = System.Drawing.Color.Yellow
        Me.txtDescr4.Location = New System.Drawing.Point(121, 138)
        Me.txtDescr4.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDescr4.Name = "txtDescr4"
        Me.txtDescr4.Size = New System.Drawing.Size(269, 22)
        Me.txtDescr4.TabIndex = 16
        '
        'lblNum4
        '
        Me.lblNum4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNum4.ForeColor = System.Drawing.Color.Magenta
        Me.lblNum4.Location = New System.Drawing.Point(8, 113)
        Me.lblNum4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNum4.Name = "lblNum4"
        Me.lblNum4.Size = New System.Drawing.Size(31, 17)
        Me.lblNum4.TabIndex = 17
        Me.lblNum4.Text = "4"
        Me.lblNum4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkUsed3
        '
        Me.chkUsed3.AutoSize = True
        Me.chkUsed3.BackColor = System.Drawing.Color.Transparent
        Me.chkUsed3.Enabled = False
        Me.chkUsed3.Location = New System.Drawing.Point(71, 113)
        Me.chkUsed3.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUsed3.Name = "chkUsed3"
        Me.chkUsed3.Size = New System.Drawing.Size(15, 14)
        Me.chkUsed3.TabIndex = 12
        Me.chkUsed3.UseVisualStyleBackColor = False
        '
        'txtDescr3
        '
        Me.txtDescr3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescr3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDescr3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescr3.Enabled = False
        Me.txtDescr3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr3.ForeColor = System.Drawing.Color.Yellow
        Me.txtDescr3.Location = New System.Drawing.Point(121, 109)
        Me.txtDescr3.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDescr3.Name = "txtDescr3"
        Me.txtDescr3.Size = New System.Drawing.Size(269, 22)
        Me.txtDescr3.TabIndex = 13
        '
        'lblNum3
        '
        Me.lblNum3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNum3.ForeColor = System.Drawing.Color.Magenta
        Me.lblNum3.Location = New System.Drawing.Point(8, 84)
        Me.lblNum3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNum3.Name = "lblNum3"
        Me.lblNum3.Size = New System.Drawing.Size(31, 17)
        Me.lblNum3.TabIndex = 14
        Me.lblNum3.Text = "3"
        Me.lblNum3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkUsed2
        '
        Me.chkUsed2.AutoSize = True
        Me.chkUsed2.BackColor = System.Drawing.Color.Transparent
        Me.chkUsed2.Enabled = False
        Me.chkUsed2.Location = New System.Drawing.Point(71, 85)
        Me.chkUsed2.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUsed2.Name = "chkUsed2"
        Me.chkUsed2.Size = New System.Drawing.Size(15, 14)
        Me.chkUsed2.TabIndex = 9
        Me.chkUsed2.UseVisualStyleBackColor = False
        '
        'txtDescr2
        '
        Me.txtDescr2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescr2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDescr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescr2.Enabled = False
        Me.txtDescr2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr2.ForeColor = System.Drawing.Color.Yellow
        Me.txtDescr2.Location = New System.Drawing.Point(121, 81)
        Me.txtDescr2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDescr2.Name = "txtDescr2"
        Me.txtDescr2.Size = New System.Drawing.Size(269, 22)
        Me.txtDescr2.TabIndex = 10
        '
        'lblNum2
        '
        Me.lblNum2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNum2.ForeColor = System.Drawing.Color.Magenta
        Me.lblNum2.Location = New System.Drawing.Point(8, 56)
        Me.lblNum2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNum2.Name = "lblNum2"
        Me.lblNum2.Size = New System.Drawing.Size(31, 17)
        Me.lblNum2.TabIndex = 11
        Me.lblNum2.Text = "2"
        Me.lblNum2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkUsed1
        '
        Me.chkUsed1.AutoSize = True
        Me.chkUsed1.BackColor = System.Drawing.Color.Transparent
        Me.chkUsed1.Enabled = False
        Me.chkUsed1.Location = New System.Drawing.Point(71, 57)
        Me.chkUsed1.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUsed1.Name = "chkUsed1"
        Me.chkUsed1.Size = New System.Drawing.Size(15, 14)
        Me.chkUsed1.TabIndex = 6
        Me.chkUsed1.UseVisualStyleBackColor = False
        '
        'txtDescr1
        '
        Me.txtDescr1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescr1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDescr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescr1.Enabled = False
        Me.txtDescr1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr1.ForeColor = System.Drawing.Color.Yellow
        Me.txtDescr1.Location = New System.Drawing.Point(121, 53)
        Me.txtDescr1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDescr1.Name = "txtDescr1"
        Me.txtDescr1.Size = New System.Drawing.Size(269, 22)
        Me.txtDescr1.TabIndex = 7
        '
        'lblNum1
        '
        Me.lblNum1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNum1.ForeColor = System.Drawing.Color.Magenta
        Me.lblNum1.Location = New System.Drawing.Point(8, 28)
        Me.lblNum1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNum1.Name = "lblNum1"
        Me.lblNum1.Size = New System.Drawing.Size(31, 17)
        Me.lblNum1.TabIndex = 8
        Me.lblNum1.Text = "1"
        Me.lblNum1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.Font = New System.Drawing.Font("Neuropol X Free", 8.999999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(121, 4)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(269, 18)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Description"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Neuropol X Free", 8.999999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(47, 4)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 18)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Used"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Neuropol X Free", 8.999999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(8, 4)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Nr"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkUsed0
        '
        Me.chkUsed0.AutoSize = True
        Me.chkUsed0.BackColor = System.Drawing.Color.Transparent
        Me.chkUsed0.Enabled = False
        Me.chkUsed0.Location = New System.Drawing.Point(71, 28)
        Me.chkUsed0.Margin = New System.Windows.Forms.Padding(4)
        Me.chkUsed0.Name = "chkUsed0"
        Me.chkUsed0.Size = New System.Drawing.Size(15, 14)
        Me.chkUsed0.TabIndex = 0
        Me.chkUsed0.UseVisualStyleBackColor = False
        '
        'txtDescr0
        '
        Me.txtDescr0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDescr0.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtDescr0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescr0.Enabled = False
        Me.txtDescr0.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescr0.ForeColor = System.Drawing.Color.Yellow
        Me.txtDescr0.Location = New System.Drawing.Point(121, 24)
        Me.txtDescr0.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDescr0.Name = "txtDescr0"
        Me.txtDescr0.Size = New System.Drawing.Size(269, 22)
        Me.txtDescr0.TabIndex = 1
        '
        'HSEdbDataSet
        '
        Me.HSEdbDataSet.DataSetName = "HSEdbDataSet"
        Me.HSEdbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PianiTableAdapter
        '
        Me.PianiTableAdapter.ClearBeforeFill = True
        '
        'PianiBindingSource
        '
        Me.PianiBindingSource.DataMember = "Piani"
        Me.PianiBindingSource.DataSource = Me.HSEdbDataSet
        '
        'AreeComuniBindingSource
        '
        Me.AreeComuniBindingSource.DataMember = "AreeComuni"
        Me.AreeComuniBindingSource.DataSource = Me.HSEdbDataSet
        '
        'AccessiBindingSource
        '
        Me.AccessiBindingSource.DataMember = "Accessi"
        Me.AccessiBindingSource.DataSource = Me.HSEdbDataSet
        '
        'AccessiTableAdapter
        '
        Me.AccessiTableAdapter.ClearBeforeFill = True
        '
        'pnlAddRooms
        '
        Me.pnlAddRooms.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlAddRooms.BackColor = System.Drawing.Color.Transparent
        Me.pnlAddRooms.Controls.Add(Me.txtExample)
        Me.pnlAddRooms.Controls.Add(Me.txtPrefix)
        Me.pnlAddRooms.Controls.Add(Me.numTo)
        Me.pnlAddRooms.Controls.Add(Me.numFrom)
        Me.pnlAddRooms.Controls.Add(Me.lblToNr)
        Me.pnlAddRooms.Controls.Add(Me.lblExample)
        Me.pnlAddRooms.Controls.Add(Me.lblFromNr)
        Me.pnlAddRooms.Controls.Add(Me.lblRoomGen)
        Me.pnlAddRooms.Controls.Add(Me.lblPrefix)
        Me.pnlAddRooms.Controls.Add(Me.lblSelezionaP)
        Me.pnlAddRooms.Controls.Add(Me.cmbPiani)
        Me.pnlAddRooms.Controls.Add(Me.ShapeContainer1)
        Me.pnlAddRooms.Location = New System.Drawing.Point(6, 114)
        Me.pnlAddRooms.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlAddRooms.Name = "pnlAddRooms"
        Me.pnlAddRooms.Size = New System.Drawing.Size(395, 272)
        Me.pnlAddRooms.TabIndex = 70
        '
        'txtExample
        '
        Me.txtExample.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtExample.BackColor = System.Drawing.Color.Indigo
        Me.txtExample.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtExample.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExample.ForeColor = System.Drawing.Color.MediumPurple
        Me.txtExample.Location = New System.Drawing.Point(116, 224)
        Me.txtExample.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.txtExample.Name = "txtExample"
        Me.txtExample.Size = New System.Drawing.Size(270, 33)
        Me.txtExample.TabIndex = 30
        Me.txtExample.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtPrefix
        '
        Me.txtPrefix.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPrefix.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtPrefix.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrefix.Enabled = False
        Me.txtPrefix.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrefix.ForeColor = System.Drawing.Color.Thistle
        Me.txtPrefix.Location = New System.Drawing.Point(290, 111)
        Me.txtPrefix.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPrefix.MaxLength = 4
        Me.txtPrefix.Name = "txtPrefix"
        Me.txtPrefix.Size = New System.Drawing.Size(97, 30)
        Me.txtPrefix.TabIndex = 29
        Me.txtPrefix.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'numTo
        '
        Me.numTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.numTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.numTo.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTo.ForeColor = System.Drawing.Color.Thistle
        Me.numTo.Location = New System.Drawing.Point(290, 155)
        Me.numTo.Margin = New System.Windows.Forms.Padding(4)
        Me.numTo.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.numTo.Name = "numTo"
        Me.numTo.Size = New System.Drawing.Size(97, 30)
        Me.numTo.TabIndex = 9
        Me.numTo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numTo.Value = New Decimal(New Integer() {9999, 0, 0, 0})
        '
        'numFrom
        '
        Me.numFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.numFrom.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.numFrom.ForeColor = System.Drawing.Color.Thistle
        Me.numFrom.Location = New System.Drawing.Point(100, 154)
        Me.numFrom.Margin = New System.Windows.Forms.Padding(4)
        Me.numFrom.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.numFrom.Name = "numFrom"
        Me.numFrom.Size = New System.Drawing.Size(91, 30)
        Me.numFrom.TabIndex = 8
        Me.numFrom.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numFrom.Value = New Decimal(New Integer() {9999, 0, 0, 0})
        '
        'lblToNr
        '
        Me.lblToNr.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblToNr.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToNr.ForeColor = System.Drawing.Color.MediumPurple
        Me.lblToNr.Location = New System.Drawing.Point(198, 155)
        Me.lblToNr.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblToNr.Name = "lblToNr"
        Me.lblToNr.Size = New System.Drawing.Size(89, 30)
        Me.lblToNr.TabIndex = 7
        Me.lblToNr.Text = "Al Nr."
        Me.lblToNr.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblExample
        '
        Me.lblExample.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExample.ForeColor = System.Drawing.Color.MediumPurple
        Me.lblExample.Location = New System.Drawing.Point(11, 225)
        Me.lblExample.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblExample.Name = "lblExample"
        Me.lblExample.Size = New System.Drawing.Size(103, 30)
        Me.lblExample.TabIndex = 6
        Me.lblExample.Text = "Esempio:"
        Me.lblExample.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFromNr
        '
        Me.lblFromNr.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFromNr.ForeColor = System.Drawing.Color.MediumPurple
        Me.lblFromNr.Location = New System.Drawing.Point(8, 155)
        Me.lblFromNr.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblFromNr.Name = "lblFromNr"
        Me.lblFromNr.Size = New System.Drawing.Size(89, 30)
        Me.lblFromNr.TabIndex = 5
        Me.lblFromNr.Text = "From Nr."
        Me.lblFromNr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRoomGen
        '
        Me.lblRoomGen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRoomGen.Font = New System.Drawing.Font("Neuropol X Free", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRoomGen.ForeColor = System.Drawing.Color.White
        Me.lblRoomGen.Location = New System.Drawing.Point(4, 75)
        Me.lblRoomGen.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRoomGen.Name = "lblRoomGen"
        Me.lblRoomGen.Size = New System.Drawing.Size(387, 30)
        Me.lblRoomGen.TabIndex = 4
        Me.lblRoomGen.Text = "Genera Stanze"
        Me.lblRoomGen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPrefix
        '
        Me.lblPrefix.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrefix.ForeColor = System.Drawing.Color.MediumPurple
        Me.lblPrefix.Location = New System.Drawing.Point(8, 111)
        Me.lblPrefix.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPrefix.Name = "lblPrefix"
        Me.lblPrefix.Size = New System.Drawing.Size(271, 30)
        Me.lblPrefix.TabIndex = 2
        Me.lblPrefix.Text = "Prefijo para las habitaciones"
        Me.lblPrefix.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSelezionaP
        '
        Me.lblSelezionaP.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelezionaP.ForeColor = System.Drawing.Color.MediumPurple
        Me.lblSelezionaP.Location = New System.Drawing.Point(4, 14)
        Me.lblSelezionaP.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSelezionaP.Name = "lblSelezionaP"
        Me.lblSelezionaP.Size = New System.Drawing.Size(171, 30)
        Me.lblSelezionaP.TabIndex = 1
        Me.lblSelezionaP.Text = "Seleziona Piano"
        Me.lblSelezionaP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbPiani
        '
        Me.cmbPiani.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbPiani.BackColor = System.Drawing.Color.DarkMagenta
        Me.cmbPiani.DataSource = Me.PianiBindingSource
        Me.cmbPiani.DisplayMember = "nome"
        Me.cmbPiani.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPiani.Enabled = False
        Me.cmbPiani.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbPiani.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbPiani.ForeColor = System.Drawing.Color.Lime
        Me.cmbPiani.FormattingEnabled = True
        Me.cmbPiani.Location = New System.Drawing.Point(180, 16)
        Me.cmbPiani.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbPiani.Name = "cmbPiani"
        Me.cmbPiani.Size = New System.Drawing.Size(207, 27)
        Me.cmbPiani.TabIndex = 0
        Me.cmbPiani.ValueMember = "numPiano"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(395, 272)
        Me.ShapeContainer1.TabIndex = 31
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LineShape1.BorderColor = System.Drawing.Color.BlueViolet
        Me.LineShape1.BorderWidth = 2
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 1
        Me.LineShape1.X2 = 394
        Me.LineShape1.Y1 = 67
        Me.LineShape1.Y2 = 67
        '
        'LineShape2
        '
        Me.LineShape2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LineShape2.BorderColor = System.Drawing.Color.Magenta
        Me.LineShape2.BorderWidth = 2
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 3
        Me.LineShape2.X2 = 537
        Me.LineShape2.Y1 = 54
        Me.LineShape2.Y2 = 54
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2})
        Me.ShapeContainer2.Size = New System.Drawing.Size(540, 600)
        Me.ShapeContainer2.TabIndex = 71
        Me.ShapeContainer2.TabStop = False
        '
        'pbxClose
        '
        Me.pbxClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbxClose.BackColor = System.Drawing.Color.Transparent
        Me.pbxClose.BackgroundImage = My.Resources.Resources.closeInactive
        Me.pbxClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbxClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbxClose.Location = New System.Drawing.Point(507, 9)
        Me.pbxClose.Margin = New System.Windows.Forms.Padding(4)
        Me.pbxClose.Name = "pbxClose"
        Me.pbxClose.Size = New System.Drawing.Size(24, 22)
        Me.pbxClose.TabIndex = 79
        Me.pbxClose.TabStop = False
        '
        'AreeComuniTableAdapter
        '
        Me.AreeComuniTableAdapter.ClearBeforeFill = True
        '
        'AreeGhostBindingSource
        '
        Me.AreeGhostBindingSource.DataMember = "AreeGhost"
        Me.AreeGhostBindingSource.DataSource = Me.HSEdbDataSet
        '
        'AreeGhostTableAdapter
        '
        Me.AreeGhostTableAdapter.ClearBeforeFill = True
        '
        'frmAggiungi
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.Maroon
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(540, 600)
        Me.ControlBox = False
        Me.Controls.Add(Me.pbxClose)
        Me.Controls.Add(Me.btnModify)
        Me.Controls.Add(Me.btnConfirm)
        Me.Controls.Add(Me.lblSubtitle)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.pnlAddRooms)
        Me.Controls.Add(Me.pnlConfig)
        Me.Controls.Add(Me.ShapeContainer2)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(540, 600)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(540, 390)
        Me.Name = "frmAggiungi"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TransparencyKey = System.Drawing.Color.Maroon
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlConfig.ResumeLayout(False)
        Me.pnlConfig.PerformLayout()
        CType(Me.HSEdbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PianiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AreeComuniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccessiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlAddRooms.ResumeLayout(False)
        Me.pnlAddRooms.PerformLayout()
        CType(Me.numTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AreeGhostBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblSubtitle As System.Windows.Forms.Label
    Friend WithEvents btnConfirm As System.Windows.Forms.Button
    Friend WithEvents btnModify As System.Windows.Forms.Button
    Friend WithEvents pnlConfig As System.Windows.Forms.Panel
    Friend WithEvents chkUsed15 As System.Windows.Forms.CheckBox
    Friend WithEvents txtDescr15 As System.Windows.Forms.TextBox
    Friend WithEvents lblNum15 As System.Windows.Forms.Label
    Friend WithEvents chkUsed14 As System.Windows.Forms.CheckBox
    Friend WithEvents txtDescr14 As System.Windows.Forms.TextBox
    Friend WithEvents lblNum14 As System.Windows.Forms.Label
    Friend WithEvents chkUsed13 As System.Windows.Forms.CheckBox
    Friend WithEvents txtDescr13 As System.Windows.Forms.TextBox
    Friend WithEvents lblNum13 As System.Windows.Forms.Label
    Friend WithEvents chkUsed12 As System.Windows.Forms.CheckBox
    Friend WithEvents txtDescr12 As System.Windows.Forms.TextBox
    Friend WithEvents lblNum12 As System.Windows.Forms.Label
    Friend WithEvents chkUsed11 As System.Windows.Forms.CheckBox
    Friend WithEvents txtDescr11 As System.Windows.Forms.TextBox
    Friend WithEvents lblNum11 As System.Windows.Forms.Label
    Friend WithEvents chkUsed10 As System.Windows.Forms.CheckBox
    Friend WithEvents txtDescr10 As System.Windows.Forms.TextBox
    Friend WithEvents lblNum10 As System.Windows.Forms.Label
    Friend WithEvents chkUsed9 As System.Windows.Forms.CheckBox
    Friend WithEvents txtDescr9 As System.Windows.Forms.TextBox
    Friend WithEvents lblNum9 As System.Windows.Forms.Label
    Friend WithEvents chkUsed8 As System.Windows.Forms.CheckBox
    Friend WithEvents txtDescr8 As System.Windows.Forms.TextBox
    Friend WithEvents lblNum8 As System.Windows.Forms.Label
    Friend WithEvents chkUsed7 As System.Windows.Forms.CheckBox
    Friend WithEvents txtDescr7 As System.Windows.Forms.TextBox
    Friend WithEvents lblNum7 As System.Windows.Forms.Label
    Friend WithEvents chkUsed6 As System.Windows.Forms.CheckBox
    Friend WithEvents txtDescr6 As System.Windows.Forms.TextBox
    Friend WithEvents lblNum6 As System.Windows.Forms.Label
    Friend WithEvents chkUsed5 As System.Windows.Forms.CheckBox
    Friend WithEvents txtDescr5 As System.Windows.Forms.TextBox
    Friend WithEvents lblNum5 As System.Windows.Forms.Label
    Friend WithEvents chkUsed4 As System.Windows.Forms.CheckBox
    Friend WithEvents txtDescr4 As System.Windows.Forms.TextBox
    Friend WithEvents lblNum4 As System.Windows.Forms.Label
    Friend WithEvents chkUsed3 As System.Windows.Forms.CheckBox
    Friend WithEvents txtDescr3 As System.Windows.Forms.TextBox
    Friend WithEvents lblNum3 As System.Windows.Forms.Label
    Friend WithEvents chkUsed2 As System.Windows.Forms.CheckBox
    Friend WithEvents txtDescr2 As System.Windows.Forms.TextBox
    Friend WithEvents lblNum2 As System.Windows.Forms.Label
    Friend WithEvents chkUsed1 As System.Windows.Forms.CheckBox
    Friend WithEvents txtDescr1 As System.Windows.Forms.TextBox
    Friend WithEvents lblNum1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chkUsed0 As System.Windows.Forms.CheckBox
    Friend WithEvents txtDescr0 As System.Windows.Forms.TextBox
    Friend WithEvents lblNum16 As System.Windows.Forms.Label
    Friend WithEvents PianiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HSEdbDataSet As TORVITIA.HSEdbDataSet
    Friend WithEvents PianiTableAdapter As TORVITIA.HSEdbDataSetTableAdapters.PianiTableAdapter
    Friend WithEvents AreeComuniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccessiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccessiTableAdapter As TORVITIA.HSEdbDataSetTableAdapters.AccessiTableAdapter
    Friend WithEvents pnlAddRooms As System.Windows.Forms.Panel
    Friend WithEvents txtExample As System.Windows.Forms.Label
    Friend WithEvents txtPrefix As System.Windows.Forms.TextBox
    Friend WithEvents numTo As System.Windows.Forms.NumericUpDown
    Friend WithEvents numFrom As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblToNr As System.Windows.Forms.Label
    Friend WithEvents lblExample As System.Windows.Forms.Label
    Friend WithEvents lblFromNr As System.Windows.Forms.Label
    Friend WithEvents lblRoomGen As System.Windows.Forms.Label
    Friend WithEvents lblPrefix As System.Windows.Forms.Label
    Friend WithEvents lblSelezionaP As System.Windows.Forms.Label
    Friend WithEvents cmbPiani As System.Windows.Forms.ComboBox
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents pbxClose As System.Windows.Forms.PictureBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents AreeComuniTableAdapter As TORVITIA.HSEdbDataSetTableAdapters.AreeComuniTableAdapter
    Friend WithEvents AreeGhostBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AreeGhostTableAdapter As TORVITIA.HSEdbDataSetTableAdapters.AreeGhostTableAdapter
End Class
