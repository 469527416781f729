Imports Microsoft.VisualBasic.PowerPacks

Partial Class frmEmployee
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEmployee))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.txtNome = New System.Windows.Forms.TextBox()
        Me.txtCognome = New System.Windows.Forms.TextBox()
        Me.lblCognome = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.cardInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HSEdbDataSet = New TORVITIA.HSEdbDataSet()
        Me.lblAccessi = New System.Windows.Forms.Label()
        Me.lblAree = New System.Windows.Forms.Label()
        Me.ckdAccessi = New System.Windows.Forms.CheckedListBox()
        Me.ckdAree = New System.Windows.Forms.CheckedListBox()
        Me.btnGenerate = New System.Windows.Forms.Button()
        Me.btnAnagrafica = New System.Windows.Forms.Button()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.pnlExpiration = New System.Windows.Forms.Panel()
        Me.dtpDataFine = New System.Windows.Forms.DateTimePicker()
        Me.lblDataFine = New System.Windows.Forms.Label()
        Me.lblDataInizio = New System.Windows.Forms.Label()
        Me.dtpDataInizio = New System.Windows.Forms.DateTimePicker()
        Me.chkUnlimited = New System.Windows.Forms.CheckBox()
        Me.lblNome = New System.Windows.Forms.Label()
        Me.pBoxCard = New System.Windows.Forms.PictureBox()
        Me.cmbTipoCarta = New System.Windows.Forms.ComboBox()
        Me.TipoCarteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblTipoCarta = New System.Windows.Forms.Label()
        Me.imgCarteE = New System.Windows.Forms.ImageList(Me.components)
        Me.TipoCarteTableAdapter = New TORVITIA.HSEdbDataSetTableAdapters.TipoCarteTableAdapter()
        Me.AccessiTableAdapter = New TORVITIA.HSEdbDataSetTableAdapters.AccessiTableAdapter()
        Me.AreeComuniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AreeComuniTableAdapter = New TORVITIA.HSEdbDataSetTableAdapters.AreeComuniTableAdapter()
        Me.AccessiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.pnlWait = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lblWaitOperation = New System.Windows.Forms.Label()
        Me.lblWaitTitle = New System.Windows.Forms.Label()
        Me.dgvEmployee = New System.Windows.Forms.DataGridView()
        Me.DescrL1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescrL2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DescrL3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cognome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Indirizzo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CAP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Localita = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Provincia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nazione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Telefono = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cellulare = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Email = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Codice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HexCodice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataReg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InizioV = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FineV = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.User = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pwd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Word3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Word4DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Word5DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Word6DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Word7DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Word8DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Word9DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Word10DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Word11DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Word12DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Word13DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Word14DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Word15DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Word16DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Word17DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Word18DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Word19DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Word20DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Word21DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Word22DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Word23DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Word24DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Word25DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Word26DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Word27DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Word28DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Word29DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Word30DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Word31DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Speciale = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IsCliente = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CardImg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TessereBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TessereTableAdapter = New TORVITIA.HSEdbDataSetTableAdapters.TessereTableAdapter()
        Me.CardInfoTableAdapter = New TORVITIA.HSEdbDataSetTableAdapters.cardInfoTableAdapter()
        Me.lblZone = New System.Windows.Forms.Label()
        Me.chkZona15 = New System.Windows.Forms.CheckBox()
        Me.chkZona11 = New System.Windows.Forms.CheckBox()
        Me.chkZona7 = New System.Windows.Forms.CheckBox()
        Me.chkZona3 = New System.Windows.Forms.CheckBox()
        Me.chkZona14 = New System.Windows.Forms.CheckBox()
        Me.chkZona10 = New System.Windows.Forms.CheckBox()
        Me.chkZona6 = New System.Windows.Forms.CheckBox()
        Me.chkZona2 = New System.Windows.Forms.CheckBox()
        Me.chkZona13 = New System.Windows.Forms.CheckBox()
        Me.chkZona9 = New System.Windows.Forms.CheckBox()
        Me.chkZona5 = New System.Windows.Forms.CheckBox()
        Me.chkZona1 = New System.Windows.Forms.CheckBox()
        Me.chkZona12 = New System.Windows.Forms.CheckBox()
        Me.chkZona8 = New System.Windows.Forms.CheckBox()
        Me.chkZona4 = New System.Windows.Forms.CheckBox()
        Me.chkZona0 = New System.Windows.Forms.CheckBox()
        Me.grpLogin = New System.Windows.Forms.GroupBox()
        Me.lblPrivilegio = New System.Windows.Forms.Label()
        Me.lblPwdRepeat = New System.Windows.Forms.Label()
        Me.lblPwdInsert = New System.Windows.Forms.Label()
        Me.cmbLivAbi = New System.Windows.Forms.ComboBox()
        Me.txtPwd1 = New System.Windows.Forms.TextBox()
        Me.txtPwd2 = New System.Windows.Forms.TextBox()
        Me.btnCheck = New System.Windows.Forms.Button()
        Me.btnChangePWD = New System.Windows.Forms.Button()
        Me.txtChkPwd = New System.Windows.Forms.TextBox()
        Me.chkAllowAccess = New System.Windows.Forms.CheckBox()
        Me.btnErase = New System.Windows.Forms.Button()
        Me.tmrCheck = New System.Windows.Forms.Timer(Me.components)
        Me.chkAll = New System.Windows.Forms.CheckBox()
        Me.btnList = New System.Windows.Forms.Button()
        Me.btnRemove = New System.Windows.Forms.Button()
        Me.pbxClose = New System.Windows.Forms.PictureBox()
        Me.pbxMaximize = New System.Windows.Forms.PictureBox()
        Me.pnlZone = New System.Windows.Forms.Panel()
        Me.lblReserved = New System.Windows.Forms.Label()
        Me.ckdReserved = New System.Windows.Forms.CheckedListBox()
        Me.AreeGhostBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AreeGhostTableAdapter = New TORVITIA.HSEdbDataSetTableAdapters.AreeGhostTableAdapter()
        CType(Me.cardInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HSEdbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlExpiration.SuspendLayout()
        CType(Me.pBoxCard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoCarteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AreeComuniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccessiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlWait.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvEmployee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TessereBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpLogin.SuspendLayout()
        CType(Me.pbxClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMaximize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlZone.SuspendLayout()
        CType(Me.AreeGhostBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtNome
        '
        Me.txtNome.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNome.BackColor = System.Drawing.Color.LightCyan
        Me.txtNome.Enabled = False
        Me.txtNome.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNome.ForeColor = System.Drawing.Color.Blue
        Me.txtNome.Location = New System.Drawing.Point(113, 83)
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Size = New System.Drawing.Size(524, 23)
        Me.txtNome.TabIndex = 20
        '
        'txtCognome
        '
        Me.txtCognome.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCognome.BackColor = System.Drawing.Color.LightCyan
        Me.txtCognome.Enabled = False
        Me.txtCognome.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCognome.ForeColor = System.Drawing.Color.Blue
        Me.txtCognome.Location = New System.Drawing.Point(113, 56)
        Me.txtCognome.Name = "txtCognome"
        Me.txtCognome.Size = New System.Drawing.Size(524, 23)
        Me.txtCognome.TabIndex = 18
        '
        'lblCognome
        '
        Me.lblCognome.BackColor = System.Drawing.Color.Transparent
        Me.lblCognome.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCognome.ForeColor = System.Drawing.Color.White
        Me.lblCognome.Location = New System.Drawing.Point(6, 55)
        Me.lblCognome.Name = "lblCognome"
        Me.lblCognome.Size = New System.Drawing.Size(101, 25)
        Me.lblCognome.TabIndex = 17
        Me.lblCognome.Text = "Family Name"
        Me.lblCognome.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle
        '
        Me.lblTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("Neuropol X Free", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.OrangeRed
        Me.lblTitle.Location = New System.Drawing.Point(3, 6)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(767, 42)
        Me.lblTitle.TabIndex = 16
        Me.lblTitle.Text = "Employees"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LineShape1
        '
        Me.LineShape1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LineShape1.BorderColor = System.Drawing.Color.Turquoise
        Me.LineShape1.BorderWidth = 2
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 4
        Me.LineShape1.X2 = 769
        Me.LineShape1.Y1 = 132
        Me.LineShape1.Y2 = 132
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(773, 588)
        Me.ShapeContainer1.TabIndex = 21
        Me.ShapeContainer1.TabStop = False
        '
        'cardInfoBindingSource
        '
        Me.cardInfoBindingSource.DataMember = "cardInfo"
        Me.cardInfoBindingSource.DataSource = Me.HSEdbDataSet
        '
        'HSEdbDataSet
        '
        Me.HSEdbDataSet.DataSetName = "HSEdbDataSet"
        Me.HSEdbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblAccessi
        '
        Me.lblAccessi.BackColor = System.Drawing.Color.Transparent
        Me.lblAccessi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblAccessi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblAccessi.Location = New System.Drawing.Point(330, 339)
        Me.lblAccessi.Name = "lblAccessi"
        Me.lblAccessi.Size = New System.Drawing.Size(145, 18)
        Me.lblAccessi.TabIndex = 54
        Me.lblAccessi.Text = "Pay zones"
        Me.lblAccessi.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblAree
        '
        Me.lblAree.BackColor = System.Drawing.Color.Transparent
        Me.lblAree.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblAree.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblAree.Location = New System.Drawing.Point(12, 339)
        Me.lblAree.Name = "lblAree"
        Me.lblAree.Size = New System.Drawing.Size(145, 18)
        Me.lblAree.TabIndex = 53
        Me.lblAree.Text = "Common areas"
        Me.lblAree.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ckdAccessi
        '
        Me.ckdAccessi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ckdAccessi.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ckdAccessi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckdAccessi.ForeColor = System.Drawing.Color.Blue
        Me.ckdAccessi.FormattingEnabled = True
        Me.ckdAccessi.Items.AddRange(New Object() {"(1) Solarium", "(2) Fitness", "(3) Sauna", "(4) Tennis"})
        Me.ckdAccessi.Location = New System.Drawing.Point(324, 356)
        Me.ckdAccessi.Name = "ckdAccessi"
        Me.ckdAccessi.Size = New System.Drawing.Size(156, 148)
        Me.ckdAccessi.TabIndex = 51
        '
        'ckdAree
        '
        Me.ckdAree.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ckdAree.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ckdAree.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckdAree.ForeColor = System.Drawing.Color.Blue
        Me.ckdAree.FormattingEnabled = True
        Me.ckdAree.Items.AddRange(New Object() {"due", "quattro", "tre", "uno"})
        Me.ckdAree.Location = New System.Drawing.Point(6, 356)
        Me.ckdAree.Name = "ckdAree"
        Me.ckdAree.Size = New System.Drawing.Size(156, 148)
        Me.ckdAree.TabIndex = 50
        '
        'btnGenerate
        '
        Me.btnGenerate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnGenerate.BackColor = System.Drawing.Color.Transparent
        Me.btnGenerate.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnGenerate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGenerate.FlatAppearance.BorderSize = 0
        Me.btnGenerate.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnGenerate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnGenerate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGenerate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGenerate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnGenerate.Image = My.Resources.Resources.adduser
        Me.btnGenerate.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnGenerate.Location = New System.Drawing.Point(6, 510)
        Me.btnGenerate.Name = "btnGenerate"
        Me.btnGenerate.Size = New System.Drawing.Size(82, 75)
        Me.btnGenerate.TabIndex = 52
        Me.btnGenerate.Text = "Genera"
        Me.btnGenerate.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnGenerate.UseVisualStyleBackColor = True
        '
        'btnAnagrafica
        '
        Me.btnAnagrafica.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAnagrafica.BackColor = System.Drawing.Color.Transparent
        Me.btnAnagrafica.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnAnagrafica.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAnagrafica.FlatAppearance.BorderSize = 0
        Me.btnAnagrafica.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnAnagrafica.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnAnagrafica.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAnagrafica.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnagrafica.ForeColor = System.Drawing.Color.White
        Me.btnAnagrafica.Image = CType(resources.GetObject("btnAnagrafica.Image"), System.Drawing.Image)
        Me.btnAnagrafica.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAnagrafica.Location = New System.Drawing.Point(639, 60)
        Me.btnAnagrafica.Name = "btnAnagrafica"
        Me.btnAnagrafica.Size = New System.Drawing.Size(130, 47)
        Me.btnAnagrafica.TabIndex = 48
        Me.btnAnagrafica.Text = "Anagrafica"
        Me.btnAnagrafica.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAnagrafica.UseVisualStyleBackColor = True
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.BackgroundImage = CType(resources.GetObject("PictureBox5.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.Location = New System.Drawing.Point(253, 13)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox5.TabIndex = 27
        Me.PictureBox5.TabStop = False
        '
        'pnlExpiration
        '
        Me.pnlExpiration.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlExpiration.BackColor = System.Drawing.Color.Transparent
        Me.pnlExpiration.BackgroundImage = My.Resources.Resources.boxType1
        Me.pnlExpiration.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlExpiration.Controls.Add(Me.dtpDataFine)
        Me.pnlExpiration.Controls.Add(Me.PictureBox5)
        Me.pnlExpiration.Controls.Add(Me.lblDataFine)
        Me.pnlExpiration.Controls.Add(Me.lblDataInizio)
        Me.pnlExpiration.Controls.Add(Me.dtpDataInizio)
        Me.pnlExpiration.Location = New System.Drawing.Point(458, 139)
        Me.pnlExpiration.Name = "pnlExpiration"
        Me.pnlExpiration.Size = New System.Drawing.Size(304, 70)
        Me.pnlExpiration.TabIndex = 56
        '
        'dtpDataFine
        '
        Me.dtpDataFine.CalendarFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDataFine.CalendarForeColor = System.Drawing.Color.Blue
        Me.dtpDataFine.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dtpDataFine.CalendarTitleBackColor = System.Drawing.Color.Honeydew
        Me.dtpDataFine.CalendarTitleForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dtpDataFine.CalendarTrailingForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dtpDataFine.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDataFine.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDataFine.Location = New System.Drawing.Point(124, 37)
        Me.dtpDataFine.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.dtpDataFine.Name = "dtpDataFine"
        Me.dtpDataFine.Size = New System.Drawing.Size(125, 23)
        Me.dtpDataFine.TabIndex = 22
        '
        'lblDataFine
        '
        Me.lblDataFine.BackColor = System.Drawing.Color.Transparent
        Me.lblDataFine.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblDataFine.ForeColor = System.Drawing.Color.White
        Me.lblDataFine.Location = New System.Drawing.Point(3, 40)
        Me.lblDataFine.Name = "lblDataFine"
        Me.lblDataFine.Size = New System.Drawing.Size(116, 18)
        Me.lblDataFine.TabIndex = 27
        Me.lblDataFine.Text = "Fecha Vencimiento"
        Me.lblDataFine.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDataInizio
        '
        Me.lblDataInizio.BackColor = System.Drawing.Color.Transparent
        Me.lblDataInizio.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblDataInizio.ForeColor = System.Drawing.Color.White
        Me.lblDataInizio.Location = New System.Drawing.Point(1, 8)
        Me.lblDataInizio.Name = "lblDataInizio"
        Me.lblDataInizio.Size = New System.Drawing.Size(117, 18)
        Me.lblDataInizio.TabIndex = 26
        Me.lblDataInizio.Text = "Starting date"
        Me.lblDataInizio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpDataInizio
        '
        Me.dtpDataInizio.CalendarFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDataInizio.CalendarForeColor = System.Drawing.Color.Blue
        Me.dtpDataInizio.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dtpDataInizio.CalendarTitleBackColor = System.Drawing.Color.Honeydew
        Me.dtpDataInizio.CalendarTitleForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dtpDataInizio.CalendarTrailingForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dtpDataInizio.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDataInizio.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDataInizio.Location = New System.Drawing.Point(124, 6)
        Me.dtpDataInizio.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.dtpDataInizio.Name = "dtpDataInizio"
        Me.dtpDataInizio.Size = New System.Drawing.Size(125, 23)
        Me.dtpDataInizio.TabIndex = 21
        '
        'chkUnlimited
        '
        Me.chkUnlimited.BackColor = System.Drawing.Color.Transparent
        Me.chkUnlimited.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.chkUnlimited.ForeColor = System.Drawing.Color.Yellow
        Me.chkUnlimited.Location = New System.Drawing.Point(84, 191)
        Me.chkUnlimited.Name = "chkUnlimited"
        Me.chkUnlimited.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkUnlimited.Size = New System.Drawing.Size(207, 18)
        Me.chkUnlimited.TabIndex = 28
        Me.chkUnlimited.Text = "No expiration date"
        Me.chkUnlimited.UseVisualStyleBackColor = False
        '
        'lblNome
        '
        Me.lblNome.BackColor = System.Drawing.Color.Transparent
        Me.lblNome.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNome.ForeColor = System.Drawing.Color.White
        Me.lblNome.Location = New System.Drawing.Point(6, 83)
        Me.lblNome.Name = "lblNome"
        Me.lblNome.Size = New System.Drawing.Size(101, 22)
        Me.lblNome.TabIndex = 19
        Me.lblNome.Text = "First Name"
        Me.lblNome.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pBoxCard
        '
        Me.pBoxCard.BackColor = System.Drawing.Color.Transparent
        Me.pBoxCard.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pBoxCard.Location = New System.Drawing.Point(12, 146)
        Me.pBoxCard.Name = "pBoxCard"
        Me.pBoxCard.Size = New System.Drawing.Size(60, 60)
        Me.pBoxCard.TabIndex = 39
        Me.pBoxCard.TabStop = False
        '
        'cmbTipoCarta
        '
        Me.cmbTipoCarta.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbTipoCarta.DataSource = Me.TipoCarteBindingSource
        Me.cmbTipoCarta.DisplayMember = "DescrL1"
        Me.cmbTipoCarta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTipoCarta.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbTipoCarta.ForeColor = System.Drawing.Color.Blue
        Me.cmbTipoCarta.FormattingEnabled = True
        Me.cmbTipoCarta.Location = New System.Drawing.Point(75, 166)
        Me.cmbTipoCarta.MaxDropDownItems = 16
        Me.cmbTipoCarta.Name = "cmbTipoCarta"
        Me.cmbTipoCarta.Size = New System.Drawing.Size(216, 24)
        Me.cmbTipoCarta.TabIndex = 38
        Me.cmbTipoCarta.ValueMember = "Tipo"
        '
        'TipoCarteBindingSource
        '
        Me.TipoCarteBindingSource.DataMember = "TipoCarte"
        Me.TipoCarteBindingSource.DataSource = Me.HSEdbDataSet
        '
        'lblTipoCarta
        '
        Me.lblTipoCarta.BackColor = System.Drawing.Color.Transparent
        Me.lblTipoCarta.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoCarta.ForeColor = System.Drawing.Color.White
        Me.lblTipoCarta.Location = New System.Drawing.Point(75, 147)
        Me.lblTipoCarta.Name = "lblTipoCarta"
        Me.lblTipoCarta.Size = New System.Drawing.Size(216, 18)
        Me.lblTipoCarta.TabIndex = 37
        Me.lblTipoCarta.Text = "Tipologia tessera"
        Me.lblTipoCarta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imgCarteE
        '
        Me.imgCarteE.ImageStream = CType(resources.GetObject("imgCarteE.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgCarteE.TransparentColor = System.Drawing.Color.Transparent
        Me.imgCarteE.Images.SetKeyName(0, "ClienteR.png")
        Me.imgCarteE.Images.SetKeyName(1, "CamerieraY.png")
        Me.imgCarteE.Images.SetKeyName(2, "ManutentoreY.png")
        Me.imgCarteE.Images.SetKeyName(3, "SicurezzaY.png")
        Me.imgCarteE.Images.SetKeyName(4, "SuperClienteR.png")
        Me.imgCarteE.Images.SetKeyName(5, "PassaggiG.png")
        Me.imgCarteE.Images.SetKeyName(6, "PassaggiC.png")
        Me.imgCarteE.Images.SetKeyName(7, "NonValidaR.png")
        Me.imgCarteE.Images.SetKeyName(8, "GovernanteY.png")
        Me.imgCarteE.Images.SetKeyName(9, "DirettoreY.png")
        Me.imgCarteE.Images.SetKeyName(10, "FornitoreY.png")
        Me.imgCarteE.Images.SetKeyName(11, "UtenteServiziY.png")
        Me.imgCarteE.Images.SetKeyName(12, "ReceptionY.png")
        Me.imgCarteE.Images.SetKeyName(13, "BarmanY.png")
        '
        'TipoCarteTableAdapter
        '
        Me.TipoCarteTableAdapter.ClearBeforeFill = True
        '
        'AccessiTableAdapter
        '
        Me.AccessiTableAdapter.ClearBeforeFill = True
        '
        'AreeComuniBindingSource
        '
        Me.AreeComuniBindingSource.DataMember = "AreeComuni"
        Me.AreeComuniBindingSource.DataSource = Me.HSEdbDataSet
        '
        'AreeComuniTableAdapter
        '
        Me.AreeComuniTableAdapter.ClearBeforeFill = True
        '
        'AccessiBindingSource
        '
        Me.AccessiBindingSource.DataMember = "Accessi"
        Me.AccessiBindingSource.DataSource = Me.HSEdbDataSet
        '
        'pnlWait
        '
        Me.pnlWait.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlWait.BackColor = System.Drawing.Color.Transparent
        Me.pnlWait.BackgroundImage = My.Resources.Resources.pnlWait
        Me.pnlWait.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlWait.Controls.Add(Me.PictureBox2)
        Me.pnlWait.Controls.Add(Me.lblWaitOperation)
        Me.pnlWait.Controls.Add(Me.lblWaitTitle)
        Me.pnlWait.Location = New System.Drawing.Point(41, 240)
        Me.pnlWait.Name = "pnlWait"
        Me.pnlWait.Size = New System.Drawing.Size(690, 108)
        Me.pnlWait.TabIndex = 57
        Me.pnlWait.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.PassaggiR
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(9, 11)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(92, 86)
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'lblWaitOperation
        '
        Me.lblWaitOperation.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblWaitOperation.BackColor = System.Drawing.Color.Transparent
        Me.lblWaitOperation.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWaitOperation.ForeColor = System.Drawing.Color.Navy
        Me.lblWaitOperation.Location = New System.Drawing.Point(113, 34)
        Me.lblWaitOperation.Name = "lblWaitOperation"
        Me.lblWaitOperation.Size = New System.Drawing.Size(565, 57)
        Me.lblWaitOperation.TabIndex = 2
        Me.lblWaitOperation.Text = "Writing "
        Me.lblWaitOperation.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblWaitTitle
        '
        Me.lblWaitTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblWaitTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblWaitTitle.CausesValidation = False
        Me.lblWaitTitle.Font = New System.Drawing.Font("Neuropol X Free", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWaitTitle.ForeColor = System.Drawing.Color.Red
        Me.lblWaitTitle.Location = New System.Drawing.Point(113, 8)
        Me.lblWaitTitle.Name = "lblWaitTitle"
        Me.lblWaitTitle.Size = New System.Drawing.Size(565, 31)
        Me.lblWaitTitle.TabIndex = 1
        Me.lblWaitTitle.Text = "Wait Please..."
        Me.lblWaitTitle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'dgvEmployee
        '
        Me.dgvEmployee.AllowUserToAddRows = False
        Me.dgvEmployee.AllowUserToDeleteRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Gainsboro
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgvEmployee.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvEmployee.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvEmployee.AutoGenerateColumns = False
        Me.dgvEmployee.BackgroundColor = System.Drawing.Color.Teal
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvEmployee.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvEmployee.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvEmployee.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DescrL1, Me.DescrL2, Me.DescrL3, Me.Cognome, Me.Nome, Me.Indirizzo, Me.CAP, Me.Localita, Me.Provincia, Me.Nazione, Me.Telefono, Me.Cellulare, Me.Email, Me.Codice, Me.HexCodice, Me.DataReg, Me.InizioV, Me.FineV, Me.User, Me.Pwd, Me.Word3DataGridViewTextBoxColumn, Me.Word4DataGridViewTextBoxColumn, Me.Word5DataGridViewTextBoxColumn, Me.Word6DataGridViewTextBoxColumn, Me.Word7DataGridViewTextBoxColumn, Me.Word8DataGridViewTextBoxColumn, Me.Word9DataGridViewTextBoxColumn, Me.Word10DataGridViewTextBoxColumn, Me.Word11DataGridViewTextBoxColumn, Me.Word12DataGridViewTextBoxColumn, Me.Word13DataGridViewTextBoxColumn, Me.Word14DataGridViewTextBoxColumn, Me.Word15DataGridViewTextBoxColumn, Me.Word16DataGridViewTextBoxColumn, Me.Word17DataGridViewTextBoxColumn, Me.Word18DataGridViewTextBoxColumn, Me.Word19DataGridViewTextBoxColumn, Me.Word20DataGridViewTextBoxColumn, Me.Word21DataGridViewTextBoxColumn, Me.Word22DataGridViewTextBoxColumn, Me.Word23DataGridViewTextBoxColumn, Me.Word24DataGridViewTextBoxColumn, Me.Word25DataGridViewTextBoxColumn, Me.Word26DataGridViewTextBoxColumn, Me.Word27DataGridViewTextBoxColumn, Me.Word28DataGridViewTextBoxColumn, Me.Word29DataGridViewTextBoxColumn, Me.Word30DataGridViewTextBoxColumn, Me.Word31DataGridViewTextBoxColumn, Me.Speciale, Me.IsCliente, Me.CardImg})
        Me.dgvEmployee.DataSource = Me.cardInfoBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvEmployee.DefaultCellStyle = DataGridViewCellStyle1
        Me.dgvEmployee.GridColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgvEmployee.Location = New System.Drawing.Point(3, 54)
        Me.dgvEmployee.MultiSelect = False
        Me.dgvEmployee.Name = "dgvEmployee"
        Me.dgvEmployee.ReadOnly = True
        Me.dgvEmployee.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.dgvEmployee.RowHeadersVisible = False
        Me.dgvEmployee.RowTemplate.Height = 20
        Me.dgvEmployee.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvEmployee.Size = New System.Drawing.Size(767, 456)
        Me.dgvEmployee.TabIndex = 85
        '
        'DescrL1
        '
        Me.DescrL1.DataPropertyName = "DescrL1"
        Me.DescrL1.HeaderText = "DescrL1"
        Me.DescrL1.Name = "DescrL1"
        Me.DescrL1.ReadOnly = True
        '
        'DescrL2
        '
        Me.DescrL2.DataPropertyName = "DescrL2"
        Me.DescrL2.HeaderText = "DescrL2"
        Me.DescrL2.Name = "DescrL2"
        Me.DescrL2.ReadOnly = True
        '
        'DescrL3
        '
        Me.DescrL3.DataPropertyName = "DescrL3"
        Me.DescrL3.HeaderText = "DescrL3"
        Me.DescrL3.Name = "DescrL3"
        Me.DescrL3.ReadOnly = True
        '
        'Cognome
        '
        Me.Cognome.DataPropertyName = "Cognome"
        Me.Cognome.HeaderText = "Cognome"
        Me.Cognome.Name = "Cognome"
        Me.Cognome.ReadOnly = True
        '
        'Nome
        '
        Me.Nome.DataPropertyName = "Nome"
        Me.Nome.HeaderText = "Nome"
        Me.Nome.Name = "Nome"
        Me.Nome.ReadOnly = True
        '
        'Indirizzo
        '
        Me.Indirizzo.DataPropertyName = "Indirizzo"
        Me.Indirizzo.HeaderText = "Indirizzo"
        Me.Indirizzo.Name = "Indirizzo"
        Me.Indirizzo.ReadOnly = True
        '
        'CAP
        '
        Me.CAP.DataPropertyName = "CAP"
        Me.CAP.HeaderText = "CAP"
        Me.CAP.Name = "CAP"
        Me.CAP.ReadOnly = True
        '
        'Localita
        '
        Me.Localita.DataPropertyName = "Localita"
        Me.Localita.HeaderText = "Localita"
        Me.Localita.Name = "Localita"
        Me.Localita.ReadOnly = True
        '
        'Provincia
        '
        Me.Provincia.DataPropertyName = "Provincia"
        Me.Provincia.HeaderText = "Provincia"
        Me.Provincia.Name = "Provincia"
        Me.Provincia.ReadOnly = True
        '
        'Nazione
        '
        Me.Nazione.DataPropertyName = "Nazione"
        Me.Nazione.HeaderText = "Nazione"
        Me.Nazione.Name = "Nazione"
        Me.Nazione.ReadOnly = True
        '
        'Telefono
        '
        Me.Telefono.DataPropertyName = "Telefono"
        Me.Telefono.HeaderText = "Telefono"
        Me.Telefono.Name = "Telefono"
        Me.Telefono.ReadOnly = True
        '
        'Cellulare
        '
        Me.Cellulare.DataPropertyName = "Cellulare"
        Me.Cellulare.HeaderText = "Cellulare"
        Me.Cellulare.Name = "Cellulare"
        Me.Cellulare.ReadOnly = True
        '
        'Email
        '
        Me.Email.DataPropertyName = "Email"
        Me.Email.HeaderText = "Email"
        Me.Email.Name = "Email"
        Me.Email.ReadOnly = True
        '
        'Codice
        '
        Me.Codice.DataPropertyName = "codice"
        Me.Codice.HeaderText = "codice"
        Me.Codice.Name = "Codice"
        Me.Codice.ReadOnly = True
        Me.Codice.Visible = False
        '
        'HexCodice
        '
        Me.HexCodice.DataPropertyName = "hex"
        Me.HexCodice.HeaderText = "hex"
        Me.HexCodice.Name = "HexCodice"
        Me.HexCodice.ReadOnly = True
        '
        'DataReg
        '
        Me.DataReg.DataPropertyName = "dataReg"
        Me.DataReg.HeaderText = "dataReg"
        Me.DataReg.Name = "DataReg"
        Me.DataReg.ReadOnly = True
        '
        'InizioV
        '
        Me.InizioV.DataPropertyName = "inizioV"
        Me.InizioV.HeaderText = "inizioV"
        Me.InizioV.Name = "InizioV"
        Me.InizioV.ReadOnly = True
        '
        'FineV
        '
        Me.FineV.DataPropertyName = "fineV"
        Me.FineV.HeaderText = "fineV"
        Me.FineV.Name = "FineV"
        Me.FineV.ReadOnly = True
        '
        'User
        '
        Me.User.DataPropertyName = "user"
        Me.User.HeaderText = "user"
        Me.User.Name = "User"
        Me.User.ReadOnly = True
        '
        'Pwd
        '
        Me.Pwd.DataPropertyName = "pwd"
        Me.Pwd.HeaderText = "pwd"
        Me.Pwd.Name = "Pwd"
        Me.Pwd.ReadOnly = True
        Me.Pwd.Visible = False
        '
        'Word3DataGridViewTextBoxColumn
        '
        Me.Word3DataGridViewTextBoxColumn.DataPropertyName = "word3"
        Me.Word3DataGridViewTextBoxColumn.HeaderText = "word3"
        Me.Word3DataGridViewTextBoxColumn.Name = "Word3DataGridViewTextBoxColumn"
        Me.Word3DataGridViewTextBoxColumn.ReadOnly = True
        Me.Word3DataGridViewTextBoxColumn.Visible = False
        '
        'Word4DataGridViewTextBoxColumn
        '
        Me.Word4DataGridViewTextBoxColumn.DataPropertyName = "word4"
        Me.Word4DataGridViewTextBoxColumn.HeaderText = "word4"
        Me.Word4DataGridViewTextBoxColumn.Name = "Word4DataGridViewTextBoxColumn"
        Me.Word4DataGridViewTextBoxColumn.ReadOnly = True
        Me.Word4DataGridViewTextBoxColumn.Visible = False
        '
        'Word5DataGridViewTextBoxColumn
        '
        Me.Word5DataGridViewTextBoxColumn.DataPropertyName = "word5"
        Me.Word5DataGridViewTextBoxColumn.HeaderText = "word5"
        Me.Word5DataGridViewTextBoxColumn.Name = "Word5DataGridViewTextBoxColumn"
        Me.Word5DataGridViewTextBoxColumn.ReadOnly = True
        Me.Word5DataGridViewTextBoxColumn.Visible = False
        '
        'Word6DataGridViewTextBoxColumn
        '
        Me.Word6DataGridViewTextBoxColumn.DataPropertyName = "word6"
        Me.Word6DataGridViewTextBoxColumn.HeaderText = "word6"
        Me.Word6DataGridViewTextBoxColumn.Name = "Word6DataGridViewTextBoxColumn"
        Me.Word6DataGridViewTextBoxColumn.ReadOnly = True
        Me.Word6DataGridViewTextBoxColumn.Visible = False
        '
        'Word7DataGridViewTextBoxColumn
        '
        Me.Word7DataGridViewTextBoxColumn.DataPropertyName = "word7"
        Me.Word7DataGridViewTextBoxColumn.HeaderText = "word7"
        Me.Word7DataGridViewTextBoxColumn.Name = "Word7DataGridViewTextBoxColumn"
        Me.Word7DataGridViewTextBoxColumn.ReadOnly = True
        Me.Word7DataGridViewTextBoxColumn.Visible = False
        '
        'Word8DataGridViewTextBoxColumn
        '
        Me.Word8DataGridViewTextBoxColumn.DataPropertyName = "word8"
        Me.Word8DataGridViewTextBoxColumn.HeaderText = "word8"
        Me.Word8DataGridViewTextBoxColumn.Name = "Word8DataGridViewTextBoxColumn"
        Me.Word8DataGridViewTextBoxColumn.ReadOnly = True
        Me.Word8DataGridViewTextBoxColumn.Visible = False
        '
        'Word9DataGridViewTextBoxColumn
        '
        Me.Word9DataGridViewTextBoxColumn.DataPropertyName = "word9"
        Me.Word9DataGridViewTextBoxColumn.HeaderText = "word9"
        Me.Word9DataGridViewTextBoxColumn.Name = "Word9DataGridViewTextBoxColumn"
        Me.Word9DataGridViewTextBoxColumn.ReadOnly = True
        Me.Word9DataGridViewTextBoxColumn.Visible = False
        '
        'Word10DataGridViewTextBoxColumn
        '
        Me.Word10DataGridViewTextBoxColumn.DataPropertyName = "word10"
        Me.Word10DataGridViewTextBoxColumn.HeaderText = "word10"
        Me.Word10DataGridViewTextBoxColumn.Name = "Word10DataGridViewTextBoxColumn"
        Me.Word10DataGridViewTextBoxColumn.ReadOnly = True
        Me.Word10DataGridViewTextBoxColumn.Visible = False
        '
        'Word11DataGridViewTextBoxColumn
        '
        Me.Word11DataGridViewTextBoxColumn.DataPropertyName = "word11"
        Me.Word11DataGridViewTextBoxColumn.HeaderText = "word11"
        Me.Word11DataGridViewTextBoxColumn.Name = "Word11DataGridViewTextBoxColumn"
        Me.Word11DataGridViewTextBoxColumn.ReadOnly = True
        Me.Word11DataGridViewTextBoxColumn.Visible = False
        '
        'Word12DataGridViewTextBoxColumn
        '
        Me.Word12DataGridViewTextBoxColumn.DataPropertyName = "word12"
        Me.Word12DataGridViewTextBoxColumn.HeaderText = "word12"
        Me.Word12DataGridViewTextBoxColumn.Name = "Word12DataGridViewTextBoxColumn"
        Me.Word12DataGridViewTextBoxColumn.ReadOnly = True
        Me.Word12DataGridViewTextBoxColumn.Visible = False
        '
        'Word13DataGridViewTextBoxColumn
        '
        Me.Word13DataGridViewTextBoxColumn.DataPropertyName = "word13"
        Me.Word13DataGridViewTextBoxColumn.HeaderText = "word13"
        Me.Word13DataGridViewTextBoxColumn.Name = "Word13DataGridViewTextBoxColumn"
        Me.Word13DataGridViewTextBoxColumn.ReadOnly = True
        Me.Word13DataGridViewTextBoxColumn.Visible = False
        '
        'Word14DataGridViewTextBoxColumn
        '
        Me.Word14DataGridViewTextBoxColumn.DataPropertyName = "word14"
        Me.Word14DataGridViewTextBoxColumn.HeaderText = "word14"
        Me.Word14DataGridViewTextBoxColumn.Name = "Word14DataGridViewTextBoxColumn"
        Me.Word14DataGridViewTextBoxColumn.ReadOnly = True
        Me.Word14DataGridViewTextBoxColumn.Visible = False
        '
        'Word15DataGridViewTextBoxColumn
        '
        Me.Word15DataGridViewTextBoxColumn.DataPropertyName = "word15"
        Me.Word15DataGridViewTextBoxColumn.HeaderText = "word15"
        Me.Word15DataGridViewTextBoxColumn.Name = "Word15DataGridViewTextBoxColumn"
        Me.Word15DataGridViewTextBoxColumn.ReadOnly = True
        Me.Word15DataGridViewTextBoxColumn.Visible = False
        '
        'Word16DataGridViewTextBoxColumn
        '
        Me.Word16DataGridViewTextBoxColumn.DataPropertyName = "word16"
        Me.Word16DataGridViewTextBoxColumn.HeaderText = "word16"
        Me.Word16DataGridViewTextBoxColumn.Name = "Word16DataGridViewTextBoxColumn"
        Me.Word16DataGridViewTextBoxColumn.ReadOnly = True
        Me.Word16DataGridViewTextBoxColumn.Visible = False
        '
        'Word17DataGridViewTextBoxColumn
        '
        Me.Word17DataGridViewTextBoxColumn.DataPropertyName = "word17"
        Me.Word17DataGridViewTextBoxColumn.HeaderText = "word17"
        Me.Word17DataGridViewTextBoxColumn.Name = "Word17DataGridViewTextBoxColumn"
        Me.Word17DataGridViewTextBoxColumn.ReadOnly = True
        Me.Word17DataGridViewTextBoxColumn.Visible = False
        '
        'Word18DataGridViewTextBoxColumn
        '
        Me.Word18DataGridViewTextBoxColumn.DataPropertyName = "word18"
        Me.Word18DataGridViewTextBoxColumn.HeaderText = "word18"
        Me.Word18DataGridViewTextBoxColumn.Name = "Word18DataGridViewTextBoxColumn"
        Me.Word18DataGridViewTextBoxColumn.ReadOnly = True
        Me.Word18DataGridViewTextBoxColumn.Visible = False
        '
        'Word19DataGridViewTextBoxColumn
        '
        Me.Word19DataGridViewTextBoxColumn.DataPropertyName = "word19"
        Me.Word19DataGridViewTextBoxColumn.HeaderText = "word19"
        Me.Word19DataGridViewTextBoxColumn.Name = "Word19DataGridViewTextBoxColumn"
        Me.Word19DataGridViewTextBoxColumn.ReadOnly = True
        Me.Word19DataGridViewTextBoxColumn.Visible = False
        '
        'Word20DataGridViewTextBoxColumn
        '
        Me.Word20DataGridViewTextBoxColumn.DataPropertyName = "word20"
        Me.Word20DataGridViewTextBoxColumn.HeaderText = "word20"
        Me.Word20DataGridViewTextBoxColumn.Name = "Word20DataGridViewTextBoxColumn"
        Me.Word20DataGridViewTextBoxColumn.ReadOnly = True
        Me.Word20DataGridViewTextBoxColumn.Visible = False
        '
        'Word21DataGridViewTextBoxColumn
        '
        Me.Word21DataGridViewTextBoxColumn.DataPropertyName = "word21"
        Me.Word21DataGridViewTextBoxColumn.HeaderText = "word21"
        Me.Word21DataGridViewTextBoxColumn.Name = "Word21DataGridViewTextBoxColumn"
        Me.Word21DataGridViewTextBoxColumn.ReadOnly = True
        Me.Word21DataGridViewTextBoxColumn.Visible = False
        '
        'Word22DataGridViewTextBoxColumn
        '
        Me.Word22DataGridViewTextBoxColumn.DataPropertyName = "word22"
        Me.Word22DataGridViewTextBoxColumn.HeaderText = "word22"
        Me.Word22DataGridViewTextBoxColumn.Name = "Word22DataGridViewTextBoxColumn"
        Me.Word22DataGridViewTextBoxColumn.ReadOnly = True
        Me.Word22DataGridViewTextBoxColumn.Visible = False
        '
        'Word23DataGridViewTextBoxColumn
        '
        Me.Word23DataGridViewTextBoxColumn.DataPropertyName = "word23"
        Me.Word23DataGridViewTextBoxColumn.HeaderText = "word23"
        Me.Word23DataGridViewTextBoxColumn.Name = "Word23DataGridViewTextBoxColumn"
        Me.Word23DataGridViewTextBoxColumn.ReadOnly = True
        Me.Word23DataGridViewTextBoxColumn.Visible = False
        '
        'Word24DataGridViewTextBoxColumn
        '
        Me.Word24DataGridViewTextBoxColumn.DataPropertyName = "word24"
        Me.Word24DataGridViewTextBoxColumn.HeaderText = "word24"
        Me.Word24DataGridViewTextBoxColumn.Name = "Word24DataGridViewTextBoxColumn"
        Me.Word24DataGridViewTextBoxColumn.ReadOnly = True
        Me.Word24DataGridViewTextBoxColumn.Visible = False
        '
        'Word25DataGridViewTextBoxColumn
        '
        Me.Word25DataGridViewTextBoxColumn.DataPropertyName = "word25"
        Me.Word25DataGridViewTextBoxColumn.HeaderText = "word25"
        Me.Word25DataGridViewTextBoxColumn.Name = "Word25DataGridViewTextBoxColumn"
        Me.Word25DataGridViewTextBoxColumn.ReadOnly = True
        Me.Word25DataGridViewTextBoxColumn.Visible = False
        '
        'Word26DataGridViewTextBoxColumn
        '
        Me.Word26DataGridViewTextBoxColumn.DataPropertyName = "word26"
        Me.Word26DataGridViewTextBoxColumn.HeaderText = "word26"
        Me.Word26DataGridViewTextBoxColumn.Name = "Word26DataGridViewTextBoxColumn"
        Me.Word26DataGridViewTextBoxColumn.ReadOnly = True
        Me.Word26DataGridViewTextBoxColumn.Visible = False
        '
        'Word27DataGridViewTextBoxColumn
        '
        Me.Word27DataGridViewTextBoxColumn.DataPropertyName = "word27"
        Me.Word27DataGridViewTextBoxColumn.HeaderText = "word27"
        Me.Word27DataGridViewTextBoxColumn.Name = "Word27DataGridViewTextBoxColumn"
        Me.Word27DataGridViewTextBoxColumn.ReadOnly = True
        Me.Word27DataGridViewTextBoxColumn.Visible = False
        '
        'Word28DataGridViewTextBoxColumn
        '
        Me.Word28DataGridViewTextBoxColumn.DataPropertyName = "word28"
        Me.Word28DataGridViewTextBoxColumn.HeaderText = "word28"
        Me.Word28DataGridViewTextBoxColumn.Name = "Word28DataGridViewTextBoxColumn"
        Me.Word28DataGridViewTextBoxColumn.ReadOnly = True
        Me.Word28DataGridViewTextBoxColumn.Visible = False
        '
        'Word29DataGridViewTextBoxColumn
        '
        Me.Word29DataGridViewTextBoxColumn.DataPropertyName = "word29"
        Me.Word29DataGridViewTextBoxColumn.HeaderText = "word29"
        Me.Word29DataGridViewTextBoxColumn.Name = "Word29DataGridViewTextBoxColumn"
        Me.Word29DataGridViewTextBoxColumn.ReadOnly = True
        Me.Word29DataGridViewTextBoxColumn.Visible = False
        '
        'Word30DataGridViewTextBoxColumn
        '
        Me.Word30DataGridViewTextBoxColumn.DataPropertyName = "word30"
        Me.Word30DataGridViewTextBoxColumn.HeaderText = "word30"
        Me.Word30DataGridViewTextBoxColumn.Name = "Word30DataGridViewTextBoxColumn"
        Me.Word30DataGridViewTextBoxColumn.ReadOnly = True
        Me.Word30DataGridViewTextBoxColumn.Visible = False
        '
        'Word31DataGridViewTextBoxColumn
        '
        Me.Word31DataGridViewTextBoxColumn.DataPropertyName = "word31"
        Me.Word31DataGridViewTextBoxColumn.HeaderText = "word31"
        Me.Word31DataGridViewTextBoxColumn.Name = "Word31DataGridViewTextBoxColumn"
        Me.Word31DataGridViewTextBoxColumn.ReadOnly = True
        Me.Word31DataGridViewTextBoxColumn.Visible = False
        '
        'Speciale
        '
        Me.Speciale.DataPropertyName = "Speciale"
        Me.Speciale.HeaderText = "Speciale"
        Me.Speciale.Name = "Speciale"
        Me.Speciale.ReadOnly = True
        Me.Speciale.Visible = False
        '
        'IsCliente
        '
        Me.IsCliente.DataPropertyName = "isCliente"
        Me.IsCliente.HeaderText = "isCliente"
        Me.IsCliente.Name = "IsCliente"
        Me.IsCliente.ReadOnly = True
        Me.IsCliente.Visible = False
        '
        'CardImg
        '
        Me.CardImg.DataPropertyName = "cardImg"
        Me.CardImg.HeaderText = "cardImg"
        Me.CardImg.Name = "CardImg"
        Me.CardImg.ReadOnly = True
        Me.CardImg.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CardImg.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TessereBindingSource
        '
        Me.TessereBindingSource.DataMember = "Tessere"
        Me.TessereBindingSource.DataSource = Me.HSEdbDataSet
        '
        'TessereTableAdapter
        '
        Me.TessereTableAdapter.ClearBeforeFill = True
        '
        'CardInfoTableAdapter
        '
        Me.CardInfoTableAdapter.ClearBeforeFill = True
        '
        'lblZone
        '
        Me.lblZone.BackColor = System.Drawing.Color.Transparent
        Me.lblZone.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblZone.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblZone.Location = New System.Drawing.Point(12, 216)
        Me.lblZone.Name = "lblZone"
        Me.lblZone.Size = New System.Drawing.Size(149, 18)
        Me.lblZone.TabIndex = 77
        Me.lblZone.Text = "Zone Abilitate"
        Me.lblZone.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'chkZona15
        '
        Me.chkZona15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZona15.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkZona15.Location = New System.Drawing.Point(560, 78)
        Me.chkZona15.Name = "chkZona15"
        Me.chkZona15.Size = New System.Drawing.Size(182, 18)
        Me.chkZona15.TabIndex = 15
        Me.chkZona15.Text = "Zona15"
        Me.chkZona15.UseVisualStyleBackColor = True
        '
        'chkZona11
        '
        Me.chkZona11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZona11.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkZona11.Location = New System.Drawing.Point(377, 78)
        Me.chkZona11.Name = "chkZona11"
        Me.chkZona11.Size = New System.Drawing.Size(182, 18)
        Me.chkZona11.TabIndex = 14
        Me.chkZona11.Text = "Zona11"
        Me.chkZona11.UseVisualStyleBackColor = True
        '
        'chkZona7
        '
        Me.chkZona7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZona7.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkZona7.Location = New System.Drawing.Point(194, 78)
        Me.chkZona7.Name = "chkZona7"
        Me.chkZona7.Size = New System.Drawing.Size(182, 18)
        Me.chkZona7.TabIndex = 13
        Me.chkZona7.Text = "Zona7"
        Me.chkZona7.UseVisualStyleBackColor = True
        '
        'chkZona3
        '
        Me.chkZona3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZona3.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkZona3.Location = New System.Drawing.Point(11, 78)
        Me.chkZona3.Name = "chkZona3"
        Me.chkZona3.Size = New System.Drawing.Size(182, 18)
        Me.chkZona3.TabIndex = 12
        Me.chkZona3.Text = "Zona3"
        Me.chkZona3.UseVisualStyleBackColor = True
        '
        'chkZona14
        '
        Me.chkZona14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZona14.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkZona14.Location = New System.Drawing.Point(560, 54)
        Me.chkZona14.Name = "chkZona14"
        Me.chkZona14.Size = New System.Drawing.Size(182, 18)
        Me.chkZona14.TabIndex = 11
        Me.chkZona14.Text = "Zona14"
        Me.chkZona14.UseVisualStyleBackColor = True
        '
        'chkZona10
        '
        Me.chkZona10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZona10.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkZona10.Location = New System.Drawing.Point(377, 54)
        Me.chkZona10.Name = "chkZona10"
        Me.chkZona10.Size = New System.Drawing.Size(182, 18)
        Me.chkZona10.TabIndex = 10
        Me.chkZona10.Text = "Zona10"
        Me.chkZona10.UseVisualStyleBackColor = True
        '
        'chkZona6
        '
        Me.chkZona6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZona6.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkZona6.Location = New System.Drawing.Point(194, 54)
        Me.chkZona6.Name = "chkZona6"
        Me.chkZona6.Size = New System.Drawing.Size(182, 18)
        Me.chkZona6.TabIndex = 9
        Me.chkZona6.Text = "Zona6"
        Me.chkZona6.UseVisualStyleBackColor = True
        '
        'chkZona2
        '
        Me.chkZona2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZona2.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkZona2.Location = New System.Drawing.Point(11, 54)
        Me.chkZona2.Name = "chkZona2"
        Me.chkZona2.Size = New System.Drawing.Size(182, 18)
        Me.chkZona2.TabIndex = 8
        Me.chkZona2.Text = "Zona2"
        Me.chkZona2.UseVisualStyleBackColor = True
        '
        'chkZona13
        '
        Me.chkZona13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZona13.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkZona13.Location = New System.Drawing.Point(560, 30)
        Me.chkZona13.Name = "chkZona13"
        Me.chkZona13.Size = New System.Drawing.Size(182, 18)
        Me.chkZona13.TabIndex = 7
        Me.chkZona13.Text = "Zona13"
        Me.chkZona13.UseVisualStyleBackColor = True
        '
        'chkZona9
        '
        Me.chkZona9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZona9.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkZona9.Location = New System.Drawing.Point(377, 30)
        Me.chkZona9.Name = "chkZona9"
        Me.chkZona9.Size = New System.Drawing.Size(182, 18)
        Me.chkZona9.TabIndex = 6
        Me.chkZona9.Text = "Zona9"
        Me.chkZona9.UseVisualStyleBackColor = True
        '
        'chkZona5
        '
        Me.chkZona5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZona5.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkZona5.Location = New System.Drawing.Point(194, 30)
        Me.chkZona5.Name = "chkZona5"
        Me.chkZona5.Size = New System.Drawing.Size(182, 18)
        Me.chkZona5.TabIndex = 5
        Me.chkZona5.Text = "Zona5"
        Me.chkZona5.UseVisualStyleBackColor = True
        '
        'chkZona1
        '
        Me.chkZona1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZona1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkZona1.Location = New System.Drawing.Point(11, 30)
        Me.chkZona1.Name = "chkZona1"
        Me.chkZona1.Size = New System.Drawing.Size(182, 18)
        Me.chkZona1.TabIndex = 4
        Me.chkZona1.Text = "Zona1"
        Me.chkZona1.UseVisualStyleBackColor = True
        '
        'chkZona12
        '
        Me.chkZona12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZona12.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkZona12.Location = New System.Drawing.Point(560, 6)
        Me.chkZona12.Name = "chkZona12"
        Me.chkZona12.Size = New System.Drawing.Size(182, 18)
        Me.chkZona12.TabIndex = 3
        Me.chkZona12.Text = "Zona12"
        Me.chkZona12.UseVisualStyleBackColor = True
        '
        'chkZona8
        '
        Me.chkZona8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZona8.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkZona8.Location = New System.Drawing.Point(377, 6)
        Me.chkZona8.Name = "chkZona8"
        Me.chkZona8.Size = New System.Drawing.Size(182, 18)
        Me.chkZona8.TabIndex = 2
        Me.chkZona8.Text = "Zona8"
        Me.chkZona8.UseVisualStyleBackColor = True
        '
        'chkZona4
        '
        Me.chkZona4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZona4.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkZona4.Location = New System.Drawing.Point(194, 6)
        Me.chkZona4.Name = "chkZona4"
        Me.chkZona4.Size = New System.Drawing.Size(182, 18)
        Me.chkZona4.TabIndex = 1
        Me.chkZona4.Text = "Zona4"
        Me.chkZona4.UseVisualStyleBackColor = True
        '
        'chkZona0
        '
        Me.chkZona0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZona0.ForeColor = System.Drawing.Color.DodgerBlue
        Me.chkZona0.Location = New System.Drawing.Point(11, 6)
        Me.chkZona0.Name = "chkZona0"
        Me.chkZona0.Size = New System.Drawing.Size(182, 18)
        Me.chkZona0.TabIndex = 0
        Me.chkZona0.Text = "Zona0"
        Me.chkZona0.UseVisualStyleBackColor = True
        '
        'grpLogin
        '
        Me.grpLogin.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpLogin.BackColor = System.Drawing.Color.Transparent
        Me.grpLogin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.grpLogin.Controls.Add(Me.lblPrivilegio)
        Me.grpLogin.Controls.Add(Me.lblPwdRepeat)
        Me.grpLogin.Controls.Add(Me.lblPwdInsert)
        Me.grpLogin.Controls.Add(Me.cmbLivAbi)
        Me.grpLogin.Controls.Add(Me.txtPwd1)
        Me.grpLogin.Controls.Add(Me.txtPwd2)
        Me.grpLogin.Controls.Add(Me.btnCheck)
        Me.grpLogin.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpLogin.ForeColor = System.Drawing.Color.Red
        Me.grpLogin.Location = New System.Drawing.Point(486, 338)
        Me.grpLogin.Name = "grpLogin"
        Me.grpLogin.Size = New System.Drawing.Size(274, 120)
        Me.grpLogin.TabIndex = 78
        Me.grpLogin.TabStop = False
        Me.grpLogin.Text = "Login"
        Me.grpLogin.Visible = False
        '
        'lblPrivilegio
        '
        Me.lblPrivilegio.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblPrivilegio.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPrivilegio.Location = New System.Drawing.Point(5, 18)
        Me.lblPrivilegio.Name = "lblPrivilegio"
        Me.lblPrivilegio.Size = New System.Drawing.Size(127, 21)
        Me.lblPrivilegio.TabIndex = 6
        Me.lblPrivilegio.Text = "Privilegio di accesso"
        Me.lblPrivilegio.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPwdRepeat
        '
        Me.lblPwdRepeat.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblPwdRepeat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPwdRepeat.Location = New System.Drawing.Point(5, 70)
        Me.lblPwdRepeat.Name = "lblPwdRepeat"
        Me.lblPwdRepeat.Size = New System.Drawing.Size(151, 21)
        Me.lblPwdRepeat.TabIndex = 8
        Me.lblPwdRepeat.Text = "Contraseña (Repetir)"
        Me.lblPwdRepeat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPwdInsert
        '
        Me.lblPwdInsert.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblPwdInsert.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPwdInsert.Location = New System.Drawing.Point(5, 45)
        Me.lblPwdInsert.Name = "lblPwdInsert"
        Me.lblPwdInsert.Size = New System.Drawing.Size(151, 21)
        Me.lblPwdInsert.TabIndex = 1
        Me.lblPwdInsert.Text = "Contraseña (Insertar)"
        Me.lblPwdInsert.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbLivAbi
        '
        Me.cmbLivAbi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLivAbi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmbLivAbi.ForeColor = System.Drawing.Color.Blue
        Me.cmbLivAbi.FormattingEnabled = True
        Me.cmbLivAbi.Location = New System.Drawing.Point(134, 18)
        Me.cmbLivAbi.Name = "cmbLivAbi"
        Me.cmbLivAbi.Size = New System.Drawing.Size(132, 23)
        Me.cmbLivAbi.TabIndex = 7
        '
        'txtPwd1
        '
        Me.txtPwd1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtPwd1.ForeColor = System.Drawing.Color.Blue
        Me.txtPwd1.Location = New System.Drawing.Point(162, 45)
        Me.txtPwd1.Name = "txtPwd1"
        Me.txtPwd1.Size = New System.Drawing.Size(104, 21)
        Me.txtPwd1.TabIndex = 5
        Me.txtPwd1.UseSystemPasswordChar = True
        '
        'txtPwd2
        '
        Me.txtPwd2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtPwd2.ForeColor = System.Drawing.Color.Blue
        Me.txtPwd2.Location = New System.Drawing.Point(162, 70)
        Me.txtPwd2.Name = "txtPwd2"
        Me.txtPwd2.Size = New System.Drawing.Size(104, 21)
        Me.txtPwd2.TabIndex = 3
        Me.txtPwd2.UseSystemPasswordChar = True
        '
        'btnCheck
        '
        Me.btnCheck.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCheck.BackColor = System.Drawing.Color.Transparent
        Me.btnCheck.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnCheck.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCheck.FlatAppearance.BorderSize = 0
        Me.btnCheck.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCheck.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btnCheck.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCheck.Image = CType(resources.GetObject("btnCheck.Image"), System.Drawing.Image)
        Me.btnCheck.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCheck.Location = New System.Drawing.Point(8, 94)
        Me.btnCheck.Name = "btnCheck"
        Me.btnCheck.Size = New System.Drawing.Size(258, 21)
        Me.btnCheck.TabIndex = 35
        Me.btnCheck.Text = "Verifica Dati       "
        Me.btnCheck.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCheck.UseVisualStyleBackColor = True
        '
        'btnChangePWD
        '
        Me.btnChangePWD.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnChangePWD.BackColor = System.Drawing.Color.Transparent
        Me.btnChangePWD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnChangePWD.FlatAppearance.BorderSize = 0
        Me.btnChangePWD.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnChangePWD.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnChangePWD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChangePWD.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnChangePWD.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnChangePWD.Image = My.Resources.Resources.key
        Me.btnChangePWD.Location = New System.Drawing.Point(486, 459)
        Me.btnChangePWD.Name = "btnChangePWD"
        Me.btnChangePWD.Size = New System.Drawing.Size(55, 34)
        Me.btnChangePWD.TabIndex = 84
        Me.btnChangePWD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnChangePWD.UseVisualStyleBackColor = True
        Me.btnChangePWD.Visible = False
        '
        'txtChkPwd
        '
        Me.txtChkPwd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtChkPwd.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChkPwd.ForeColor = System.Drawing.Color.Blue
        Me.txtChkPwd.Location = New System.Drawing.Point(546, 463)
        Me.txtChkPwd.Name = "txtChkPwd"
        Me.txtChkPwd.Size = New System.Drawing.Size(104, 26)
        Me.txtChkPwd.TabIndex = 36
        Me.txtChkPwd.UseSystemPasswordChar = True
        Me.txtChkPwd.Visible = False
        '
        'chkAllowAccess
        '
        Me.chkAllowAccess.BackColor = System.Drawing.Color.Transparent
        Me.chkAllowAccess.Enabled = False
        Me.chkAllowAccess.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAllowAccess.ForeColor = System.Drawing.Color.Red
        Me.chkAllowAccess.Location = New System.Drawing.Point(113, 112)
        Me.chkAllowAccess.Name = "chkAllowAccess"
        Me.chkAllowAccess.Size = New System.Drawing.Size(365, 18)
        Me.chkAllowAccess.TabIndex = 79
        Me.chkAllowAccess.Text = "No expiration date"
        Me.chkAllowAccess.UseVisualStyleBackColor = False
        '
        'btnErase
        '
        Me.btnErase.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnErase.BackColor = System.Drawing.Color.Transparent
        Me.btnErase.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnErase.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnErase.FlatAppearance.BorderSize = 0
        Me.btnErase.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnErase.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnErase.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnErase.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnErase.ForeColor = System.Drawing.Color.Red
        Me.btnErase.Image = My.Resources.Resources.deleteuser
        Me.btnErase.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnErase.Location = New System.Drawing.Point(96, 510)
        Me.btnErase.Name = "btnErase"
        Me.btnErase.Size = New System.Drawing.Size(82, 75)
        Me.btnErase.TabIndex = 80
        Me.btnErase.Text = "Azzera"
        Me.btnErase.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnErase.UseVisualStyleBackColor = True
        '
        'tmrCheck
        '
        Me.tmrCheck.Enabled = True
        Me.tmrCheck.Interval = 200
        '
        'chkAll
        '
        Me.chkAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAll.BackColor = System.Drawing.Color.Transparent
        Me.chkAll.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.chkAll.ForeColor = System.Drawing.Color.Yellow
        Me.chkAll.Location = New System.Drawing.Point(624, 217)
        Me.chkAll.Name = "chkAll"
        Me.chkAll.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkAll.Size = New System.Drawing.Size(134, 18)
        Me.chkAll.TabIndex = 81
        Me.chkAll.Text = "Tutte"
        Me.chkAll.UseVisualStyleBackColor = False
        '
        'btnList
        '
        Me.btnList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnList.BackColor = System.Drawing.Color.Transparent
        Me.btnList.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnList.FlatAppearance.BorderSize = 0
        Me.btnList.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnList.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnList.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnList.ForeColor = System.Drawing.Color.Gold
        Me.btnList.Image = My.Resources.Resources.textfile
        Me.btnList.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnList.Location = New System.Drawing.Point(683, 510)
        Me.btnList.Name = "btnList"
        Me.btnList.Size = New System.Drawing.Size(82, 75)
        Me.btnList.TabIndex = 83
        Me.btnList.Text = "Elenco"
        Me.btnList.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnList.UseVisualStyleBackColor = True
        '
        'btnRemove
        '
        Me.btnRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRemove.BackColor = System.Drawing.Color.Transparent
        Me.btnRemove.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnRemove.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRemove.FlatAppearance.BorderSize = 0
        Me.btnRemove.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnRemove.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnRemove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRemove.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemove.ForeColor = System.Drawing.Color.Red
        Me.btnRemove.Image = My.Resources.Resources.deletefile
        Me.btnRemove.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnRemove.Location = New System.Drawing.Point(256, 510)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(82, 75)
        Me.btnRemove.TabIndex = 82
        Me.btnRemove.Text = "Rimuovi"
        Me.btnRemove.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnRemove.UseVisualStyleBackColor = True
        '
        'pbxClose
        '
        Me.pbxClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbxClose.BackColor = System.Drawing.Color.Transparent
        Me.pbxClose.BackgroundImage = My.Resources.Resources.closeInactive
        Me.pbxClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbxClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbxClose.Location = New System.Drawing.Point(747, 10)
        Me.pbxClose.Name = "pbxClose"
        Me.pbxClose.Size = New System.Drawing.Size(18, 18)
        Me.pbxClose.TabIndex = 87
        Me.pbxClose.TabStop = False
        '
        'pbxMaximize
        '
        Me.pbxMaximize.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbxMaximize.BackColor = System.Drawing.Color.Transparent
        Me.pbxMaximize.BackgroundImage = My.Resources.Resources.maximizeInactive1
        Me.pbxMaximize.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbxMaximize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbxMaximize.Location = New System.Drawing.Point(722, 10)
        Me.pbxMaximize.Name = "pbxMaximize"
        Me.pbxMaximize.Size = New System.Drawing.Size(18, 18)
        Me.pbxMaximize.TabIndex = 86
        Me.pbxMaximize.TabStop = False
        '
        'pnlZone
        '
        Me.pnlZone.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlZone.BackColor = System.Drawing.Color.Transparent
        Me.pnlZone.BackgroundImage = My.Resources.Resources.boxType2
        Me.pnlZone.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlZone.Controls.Add(Me.chkZona0)
        Me.pnlZone.Controls.Add(Me.chkZona4)
        Me.pnlZone.Controls.Add(Me.chkZona15)
        Me.pnlZone.Controls.Add(Me.chkZona8)
        Me.pnlZone.Controls.Add(Me.chkZona11)
        Me.pnlZone.Controls.Add(Me.chkZona12)
        Me.pnlZone.Controls.Add(Me.chkZona7)
        Me.pnlZone.Controls.Add(Me.chkZona1)
        Me.pnlZone.Controls.Add(Me.chkZona3)
        Me.pnlZone.Controls.Add(Me.chkZona5)
        Me.pnlZone.Controls.Add(Me.chkZona14)
        Me.pnlZone.Controls.Add(Me.chkZona9)
        Me.pnlZone.Controls.Add(Me.chkZona10)
        Me.pnlZone.Controls.Add(Me.chkZona13)
        Me.pnlZone.Controls.Add(Me.chkZona6)
        Me.pnlZone.Controls.Add(Me.chkZona2)
        Me.pnlZone.Location = New System.Drawing.Point(11, 233)
        Me.pnlZone.Name = "pnlZone"
        Me.pnlZone.Size = New System.Drawing.Size(751, 104)
        Me.pnlZone.TabIndex = 89
        '
        'lblReserved
        '
        Me.lblReserved.BackColor = System.Drawing.Color.Transparent
        Me.lblReserved.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblReserved.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblReserved.Location = New System.Drawing.Point(171, 339)
        Me.lblReserved.Name = "lblReserved"
        Me.lblReserved.Size = New System.Drawing.Size(145, 18)
        Me.lblReserved.TabIndex = 91
        Me.lblReserved.Text = "Reserved areas"
        Me.lblReserved.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ckdReserved
        '
        Me.ckdReserved.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ckdReserved.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ckdReserved.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckdReserved.ForeColor = System.Drawing.Color.Blue
        Me.ckdReserved.FormattingEnabled = True
        Me.ckdReserved.Items.AddRange(New Object() {"due", "quattro", "tre", "uno"})
        Me.ckdReserved.Location = New System.Drawing.Point(165, 356)
        Me.ckdReserved.Name = "ckdReserved"
        Me.ckdReserved.Size = New System.Drawing.Size(156, 148)
        Me.ckdReserved.TabIndex = 90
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
        'frmEmployee
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(773, 588)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlWait)
        Me.Controls.Add(Me.lblReserved)
        Me.Controls.Add(Me.ckdReserved)
        Me.Controls.Add(Me.grpLogin)
        Me.Controls.Add(Me.btnChangePWD)
        Me.Controls.Add(Me.txtChkPwd)
        Me.Controls.Add(Me.pnlZone)
        Me.Controls.Add(Me.pbxClose)
        Me.Controls.Add(Me.pbxMaximize)
        Me.Controls.Add(Me.chkAll)
        Me.Controls.Add(Me.chkAllowAccess)
        Me.Controls.Add(Me.lblZone)
        Me.Controls.Add(Me.chkUnlimited)
        Me.Controls.Add(Me.pBoxCard)
        Me.Controls.Add(Me.cmbTipoCarta)
        Me.Controls.Add(Me.lblTipoCarta)
        Me.Controls.Add(Me.pnlExpiration)
        Me.Controls.Add(Me.lblAccessi)
        Me.Controls.Add(Me.lblAree)
        Me.Controls.Add(Me.ckdAccessi)
        Me.Controls.Add(Me.ckdAree)
        Me.Controls.Add(Me.btnAnagrafica)
        Me.Controls.Add(Me.txtNome)
        Me.Controls.Add(Me.lblNome)
        Me.Controls.Add(Me.txtCognome)
        Me.Controls.Add(Me.lblCognome)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.btnList)
        Me.Controls.Add(Me.btnRemove)
        Me.Controls.Add(Me.btnErase)
        Me.Controls.Add(Me.btnGenerate)
        Me.Controls.Add(Me.dgvEmployee)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.Blue
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(773, 588)
        Me.Name = "frmEmployee"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.cardInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HSEdbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlExpiration.ResumeLayout(False)
        CType(Me.pBoxCard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoCarteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AreeComuniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AreeComuniBindingSource.Sort = "IDAreaCom"
        CType(Me.AccessiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AccessiBindingSource.Sort = "IDAccScalare"
        Me.pnlWait.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvEmployee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TessereBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpLogin.ResumeLayout(False)
        Me.grpLogin.PerformLayout()
        CType(Me.pbxClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMaximize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlZone.ResumeLayout(False)
        CType(Me.AreeGhostBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
