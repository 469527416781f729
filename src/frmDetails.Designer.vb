<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDetails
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDetails))
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.lblAccessi = New System.Windows.Forms.Label()
        Me.ckdAccessi = New System.Windows.Forms.CheckedListBox()
        Me.ckdAree = New System.Windows.Forms.CheckedListBox()
        Me.lblNome = New System.Windows.Forms.Label()
        Me.lblCognome = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblAree = New System.Windows.Forms.Label()
        Me.imgCarteI = New System.Windows.Forms.ImageList(Me.components)
        Me.HSEdbDataSet = New TORVITIA.HSEdbDataSet()
        Me.TipoCarteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AreeComuniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccessiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AreeComuniTableAdapter = New TORVITIA.HSEdbDataSetTableAdapters.AreeComuniTableAdapter()
        Me.AccessiTableAdapter = New TORVITIA.HSEdbDataSetTableAdapters.AccessiTableAdapter()
        Me.TipoCarteTableAdapter = New TORVITIA.HSEdbDataSetTableAdapters.TipoCarteTableAdapter()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtNotti = New System.Windows.Forms.Label()
        Me.txtOraF = New System.Windows.Forms.Label()
        Me.txtDataF = New System.Windows.Forms.Label()
        Me.txtDataI = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lblNotti = New System.Windows.Forms.Label()
        Me.lblOraF = New System.Windows.Forms.Label()
        Me.lblDataF = New System.Windows.Forms.Label()
        Me.lblDataI = New System.Windows.Forms.Label()
        Me.txtRoom = New System.Windows.Forms.Label()
        Me.lblRoom = New System.Windows.Forms.Label()
        Me.txtTipoCarta = New System.Windows.Forms.Label()
        Me.pBoxCard = New System.Windows.Forms.PictureBox()
        Me.lblTipoCarta = New System.Windows.Forms.Label()
        Me.pnlCredits = New System.Windows.Forms.Panel()
        Me.txtCreditiServ = New System.Windows.Forms.Label()
        Me.txtDataFineServ = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.lblCreditPanelTitle = New System.Windows.Forms.Label()
        Me.lblDataFineServ = New System.Windows.Forms.Label()
        Me.lblCreditiServ = New System.Windows.Forms.Label()
        Me.pnlZone = New System.Windows.Forms.Panel()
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
        Me.lblZone = New System.Windows.Forms.Label()
        Me.PianiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PianiTableAdapter = New TORVITIA.HSEdbDataSetTableAdapters.PianiTableAdapter()
        Me.tmrCheck = New System.Windows.Forms.Timer(Me.components)
        Me.pbxClose = New System.Windows.Forms.PictureBox()
        Me.txtCognome = New System.Windows.Forms.Label()
        Me.txtNome = New System.Windows.Forms.Label()
        Me.pnlModifyExpiration = New System.Windows.Forms.Panel()
        Me.lblNewExpiryPanel = New System.Windows.Forms.Label()
        Me.dtpDataFine = New System.Windows.Forms.DateTimePicker()
        Me.lblNewExpiryDate = New System.Windows.Forms.Label()
        Me.btnExpiryChg = New System.Windows.Forms.Button()
        Me.pnlWait = New System.Windows.Forms.Panel()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.lblWaitOperation = New System.Windows.Forms.Label()
        Me.lblWaitTitle = New System.Windows.Forms.Label()
        Me.ckdReserved = New System.Windows.Forms.CheckedListBox()
        Me.lblReserved = New System.Windows.Forms.Label()
        Me.AreeGhostBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AreeGhostTableAdapter = New TORVITIA.HSEdbDataSetTableAdapters.AreeGhostTableAdapter()
        Me.btnErase = New System.Windows.Forms.Button()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HSEdbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TipoCarteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AreeComuniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccessiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pBoxCard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCredits.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlZone.SuspendLayout()
        CType(Me.PianiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlModifyExpiration.SuspendLayout()
        Me.pnlWait.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AreeGhostBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LineShape1
        '
        Me.LineShape1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LineShape1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LineShape1.BorderWidth = 2
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 4
        Me.LineShape1.X2 = 772
        Me.LineShape1.Y1 = 122
        Me.LineShape1.Y2 = 122
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(776, 618)
        Me.ShapeContainer1.TabIndex = 3
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape3
        '
        Me.LineShape3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LineShape3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 4
        Me.LineShape3.X2 = 467
        Me.LineShape3.Y1 = 221
        Me.LineShape3.Y2 = 221
        '
        'LineShape2
        '
        Me.LineShape2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LineShape2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 4
        Me.LineShape2.X2 = 467
        Me.LineShape2.Y1 = 187
        Me.LineShape2.Y2 = 187
        '
        'lblAccessi
        '
        Me.lblAccessi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblAccessi.BackColor = System.Drawing.Color.Transparent
        Me.lblAccessi.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAccessi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblAccessi.Location = New System.Drawing.Point(329, 333)
        Me.lblAccessi.Name = "lblAccessi"
        Me.lblAccessi.Size = New System.Drawing.Size(152, 18)
        Me.lblAccessi.TabIndex = 57
        Me.lblAccessi.Text = "Pay zones"
        Me.lblAccessi.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ckdAccessi
        '
        Me.ckdAccessi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ckdAccessi.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ckdAccessi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckdAccessi.ForeColor = System.Drawing.Color.Black
        Me.ckdAccessi.FormattingEnabled = True
        Me.ckdAccessi.Items.AddRange(New Object() {"(1) Solarium", "(2) Fitness", "(3) Sauna", "(4) Tennis"})
        Me.ckdAccessi.Location = New System.Drawing.Point(326, 353)
        Me.ckdAccessi.Name = "ckdAccessi"
        Me.ckdAccessi.Size = New System.Drawing.Size(159, 260)
        Me.ckdAccessi.TabIndex = 54
        '
        'ckdAree
        '
        Me.ckdAree.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ckdAree.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ckdAree.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckdAree.ForeColor = System.Drawing.Color.Black
        Me.ckdAree.FormattingEnabled = True
        Me.ckdAree.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15"})
        Me.ckdAree.Location = New System.Drawing.Point(3, 353)
        Me.ckdAree.Name = "ckdAree"
        Me.ckdAree.Size = New System.Drawing.Size(159, 260)
        Me.ckdAree.TabIndex = 52
        '
        'lblNome
        '
        Me.lblNome.BackColor = System.Drawing.Color.Transparent
        Me.lblNome.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNome.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblNome.Location = New System.Drawing.Point(11, 89)
        Me.lblNome.Name = "lblNome"
        Me.lblNome.Size = New System.Drawing.Size(99, 18)
        Me.lblNome.TabIndex = 44
        Me.lblNome.Text = "First Name"
        Me.lblNome.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCognome
        '
        Me.lblCognome.BackColor = System.Drawing.Color.Transparent
        Me.lblCognome.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCognome.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblCognome.Location = New System.Drawing.Point(11, 61)
        Me.lblCognome.Name = "lblCognome"
        Me.lblCognome.Size = New System.Drawing.Size(99, 18)
        Me.lblCognome.TabIndex = 42
        Me.lblCognome.Text = "Family Name"
        Me.lblCognome.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTitle
        '
        Me.lblTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("Neuropol X Free", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.Yellow
        Me.lblTitle.Location = New System.Drawing.Point(9, 2)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(759, 37)
        Me.lblTitle.TabIndex = 41
        Me.lblTitle.Text = "Card Information"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = Global.TORVITIA.My.Resources.Resources.keys2
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(679, 33)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(89, 82)
        Me.PictureBox1.TabIndex = 40
        Me.PictureBox1.TabStop = False
        '
        'lblAree
        '
        Me.lblAree.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblAree.BackColor = System.Drawing.Color.Transparent
        Me.lblAree.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAree.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblAree.Location = New System.Drawing.Point(6, 333)
        Me.lblAree.Name = "lblAree"
        Me.lblAree.Size = New System.Drawing.Size(152, 18)
        Me.lblAree.TabIndex = 64
        Me.lblAree.Text = "Common areas"
        Me.lblAree.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'imgCarteI
        '
        Me.imgCarteI.ImageStream = CType(resources.GetObject("imgCarteI.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgCarteI.TransparentColor = System.Drawing.Color.Transparent
        Me.imgCarteI.Images.SetKeyName(0, "ClienteY.png")
        Me.imgCarteI.Images.SetKeyName(1, "CamerieraY.png")
        Me.imgCarteI.Images.SetKeyName(2, "ManutentoreY.png")
        Me.imgCarteI.Images.SetKeyName(3, "SicurezzaY.png")
        Me.imgCarteI.Images.SetKeyName(4, "SuperClienteY.png")
        Me.imgCarteI.Images.SetKeyName(5, "PassaggiG.png")
        Me.imgCarteI.Images.SetKeyName(6, "PassaggiC.png")
        Me.imgCarteI.Images.SetKeyName(7, "NonValidaR.png")
        Me.imgCarteI.Images.SetKeyName(8, "GovernanteY.png")
        Me.imgCarteI.Images.SetKeyName(9, "DirettoreY.png")
        Me.imgCarteI.Images.SetKeyName(10, "FornitoreY.png")
        Me.imgCarteI.Images.SetKeyName(11, "UtenteServiziY.png")
        Me.imgCarteI.Images.SetKeyName(12, "ReceptionY.png")
        Me.imgCarteI.Images.SetKeyName(13, "BarmanY.png")
        '
        'HSEdbDataSet
        '
        Me.HSEdbDataSet.DataSetName = "HSEdbDataSet"
        Me.HSEdbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TipoCarteBindingSource
        '
        Me.TipoCarteBindingSource.DataMember = "TipoCarte"
        Me.TipoCarteBindingSource.DataSource = Me.HSEdbDataSet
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
        'AreeComuniTableAdapter
        '
        Me.AreeComuniTableAdapter.ClearBeforeFill = True
        '
        'AccessiTableAdapter
        '
        Me.AccessiTableAdapter.ClearBeforeFill = True
        '
        'TipoCarteTableAdapter
        '
        Me.TipoCarteTableAdapter.ClearBeforeFill = True
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txtNotti)
        Me.Panel1.Controls.Add(Me.txtOraF)
        Me.Panel1.Controls.Add(Me.txtDataF)
        Me.Panel1.Controls.Add(Me.txtDataI)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.lblNotti)
        Me.Panel1.Controls.Add(Me.lblOraF)
        Me.Panel1.Controls.Add(Me.lblDataF)
        Me.Panel1.Controls.Add(Me.lblDataI)
        Me.Panel1.Location = New System.Drawing.Point(433, 132)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(333, 98)
        Me.Panel1.TabIndex = 67
        '
        'txtNotti
        '
        Me.txtNotti.BackColor = System.Drawing.Color.Transparent
        Me.txtNotti.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtNotti.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNotti.ForeColor = System.Drawing.Color.Gold
        Me.txtNotti.Location = New System.Drawing.Point(277, 64)
        Me.txtNotti.Name = "txtNotti"
        Me.txtNotti.Size = New System.Drawing.Size(43, 26)
        Me.txtNotti.TabIndex = 55
        Me.txtNotti.Text = "0"
        Me.txtNotti.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtOraF
        '
        Me.txtOraF.BackColor = System.Drawing.Color.Transparent
        Me.txtOraF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtOraF.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOraF.ForeColor = System.Drawing.Color.Tomato
        Me.txtOraF.Location = New System.Drawing.Point(140, 66)
        Me.txtOraF.Name = "txtOraF"
        Me.txtOraF.Size = New System.Drawing.Size(72, 26)
        Me.txtOraF.TabIndex = 54
        Me.txtOraF.Text = "Label6"
        Me.txtOraF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDataF
        '
        Me.txtDataF.BackColor = System.Drawing.Color.Transparent
        Me.txtDataF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtDataF.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDataF.ForeColor = System.Drawing.Color.Tomato
        Me.txtDataF.Location = New System.Drawing.Point(140, 35)
        Me.txtDataF.Name = "txtDataF"
        Me.txtDataF.Size = New System.Drawing.Size(117, 26)
        Me.txtDataF.TabIndex = 53
        Me.txtDataF.Text = "Label5"
        Me.txtDataF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDataI
        '
        Me.txtDataI.BackColor = System.Drawing.Color.Transparent
        Me.txtDataI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtDataI.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDataI.ForeColor = System.Drawing.Color.Lime
        Me.txtDataI.Location = New System.Drawing.Point(140, 4)
        Me.txtDataI.Name = "txtDataI"
        Me.txtDataI.Size = New System.Drawing.Size(117, 26)
        Me.txtDataI.TabIndex = 52
        Me.txtDataI.Text = "Label4"
        Me.txtDataI.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = Global.TORVITIA.My.Resources.Resources.Calendar16
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(277, 7)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox2.TabIndex = 27
        Me.PictureBox2.TabStop = False
        '
        'lblNotti
        '
        Me.lblNotti.BackColor = System.Drawing.Color.Transparent
        Me.lblNotti.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotti.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblNotti.Location = New System.Drawing.Point(209, 68)
        Me.lblNotti.Name = "lblNotti"
        Me.lblNotti.Size = New System.Drawing.Size(64, 18)
        Me.lblNotti.TabIndex = 30
        Me.lblNotti.Text = "Noches"
        Me.lblNotti.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOraF
        '
        Me.lblOraF.BackColor = System.Drawing.Color.Transparent
        Me.lblOraF.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOraF.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblOraF.Location = New System.Drawing.Point(5, 69)
        Me.lblOraF.Name = "lblOraF"
        Me.lblOraF.Size = New System.Drawing.Size(129, 18)
        Me.lblOraF.TabIndex = 28
        Me.lblOraF.Text = "Expiring time"
        Me.lblOraF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDataF
        '
        Me.lblDataF.BackColor = System.Drawing.Color.Transparent
        Me.lblDataF.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataF.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblDataF.Location = New System.Drawing.Point(5, 38)
        Me.lblDataF.Name = "lblDataF"
        Me.lblDataF.Size = New System.Drawing.Size(129, 18)
        Me.lblDataF.TabIndex = 27
        Me.lblDataF.Text = "Fecha vencimiento"
        Me.lblDataF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDataI
        '
        Me.lblDataI.BackColor = System.Drawing.Color.Transparent
        Me.lblDataI.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblDataI.Location = New System.Drawing.Point(5, 7)
        Me.lblDataI.Name = "lblDataI"
        Me.lblDataI.Size = New System.Drawing.Size(129, 18)
        Me.lblDataI.TabIndex = 26
        Me.lblDataI.Text = "Starting date"
        Me.lblDataI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRoom
        '
        Me.txtRoom.BackColor = System.Drawing.Color.Transparent
        Me.txtRoom.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.txtRoom.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRoom.ForeColor = System.Drawing.Color.Aquamarine
        Me.txtRoom.Location = New System.Drawing.Point(318, 190)
        Me.txtRoom.Name = "txtRoom"
        Me.txtRoom.Size = New System.Drawing.Size(112, 28)
        Me.txtRoom.TabIndex = 71
        Me.txtRoom.Text = "Label2"
        Me.txtRoom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRoom
        '
        Me.lblRoom.BackColor = System.Drawing.Color.Transparent
        Me.lblRoom.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRoom.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblRoom.Location = New System.Drawing.Point(130, 195)
        Me.lblRoom.Name = "lblRoom"
        Me.lblRoom.Size = New System.Drawing.Size(183, 18)
        Me.lblRoom.TabIndex = 70
        Me.lblRoom.Text = "Valida para la habitación >"
        Me.lblRoom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTipoCarta
        '
        Me.txtTipoCarta.BackColor = System.Drawing.Color.Transparent
        Me.txtTipoCarta.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtTipoCarta.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoCarta.ForeColor = System.Drawing.Color.Yellow
        Me.txtTipoCarta.Location = New System.Drawing.Point(125, 159)
        Me.txtTipoCarta.Name = "txtTipoCarta"
        Me.txtTipoCarta.Size = New System.Drawing.Size(225, 23)
        Me.txtTipoCarta.TabIndex = 69
        Me.txtTipoCarta.Text = "Label1"
        Me.txtTipoCarta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pBoxCard
        '
        Me.pBoxCard.BackColor = System.Drawing.Color.Transparent
        Me.pBoxCard.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pBoxCard.Location = New System.Drawing.Point(370, 127)
        Me.pBoxCard.Name = "pBoxCard"
        Me.pBoxCard.Size = New System.Drawing.Size(60, 60)
        Me.pBoxCard.TabIndex = 68
        Me.pBoxCard.TabStop = False
        '
        'lblTipoCarta
        '
        Me.lblTipoCarta.BackColor = System.Drawing.Color.Transparent
        Me.lblTipoCarta.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoCarta.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblTipoCarta.Location = New System.Drawing.Point(128, 134)
        Me.lblTipoCarta.Name = "lblTipoCarta"
        Me.lblTipoCarta.Size = New System.Drawing.Size(218, 18)
        Me.lblTipoCarta.TabIndex = 66
        Me.lblTipoCarta.Text = "Tipologia tessera"
        Me.lblTipoCarta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlCredits
        '
        Me.pnlCredits.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlCredits.BackColor = System.Drawing.Color.Transparent
        Me.pnlCredits.BackgroundImage = CType(resources.GetObject("pnlCredits.BackgroundImage"), System.Drawing.Image)
        Me.pnlCredits.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlCredits.Controls.Add(Me.txtCreditiServ)
        Me.pnlCredits.Controls.Add(Me.txtDataFineServ)
        Me.pnlCredits.Controls.Add(Me.PictureBox4)
        Me.pnlCredits.Controls.Add(Me.PictureBox3)
        Me.pnlCredits.Controls.Add(Me.lblCreditPanelTitle)
        Me.pnlCredits.Controls.Add(Me.lblDataFineServ)
        Me.pnlCredits.Controls.Add(Me.lblCreditiServ)
        Me.pnlCredits.Location = New System.Drawing.Point(490, 356)
        Me.pnlCredits.Name = "pnlCredits"
        Me.pnlCredits.Size = New System.Drawing.Size(280, 120)
        Me.pnlCredits.TabIndex = 73
        Me.pnlCredits.Visible = False
        '
        'txtCreditiServ
        '
        Me.txtCreditiServ.BackColor = System.Drawing.Color.Yellow
        Me.txtCreditiServ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCreditiServ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtCreditiServ.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCreditiServ.ForeColor = System.Drawing.Color.Blue
        Me.txtCreditiServ.Location = New System.Drawing.Point(5, 84)
        Me.txtCreditiServ.Name = "txtCreditiServ"
        Me.txtCreditiServ.Size = New System.Drawing.Size(130, 26)
        Me.txtCreditiServ.TabIndex = 53
        Me.txtCreditiServ.Text = "Label2"
        Me.txtCreditiServ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDataFineServ
        '
        Me.txtDataFineServ.BackColor = System.Drawing.Color.Yellow
        Me.txtDataFineServ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDataFineServ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtDataFineServ.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDataFineServ.ForeColor = System.Drawing.Color.Blue
        Me.txtDataFineServ.Location = New System.Drawing.Point(142, 84)
        Me.txtDataFineServ.Name = "txtDataFineServ"
        Me.txtDataFineServ.Size = New System.Drawing.Size(130, 26)
        Me.txtDataFineServ.TabIndex = 53
        Me.txtDataFineServ.Text = "Label2"
        Me.txtDataFineServ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.BackgroundImage = Global.TORVITIA.My.Resources.Resources.Calendar16
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.Location = New System.Drawing.Point(189, 29)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox4.TabIndex = 33
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.BackgroundImage = Global.TORVITIA.My.Resources.Resources.money
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(52, 29)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(36, 36)
        Me.PictureBox3.TabIndex = 31
        Me.PictureBox3.TabStop = False
        '
        'lblCreditPanelTitle
        '
        Me.lblCreditPanelTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblCreditPanelTitle.Font = New System.Drawing.Font("Neuropol X Free", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreditPanelTitle.ForeColor = System.Drawing.Color.Yellow
        Me.lblCreditPanelTitle.Location = New System.Drawing.Point(4, 2)
        Me.lblCreditPanelTitle.Name = "lblCreditPanelTitle"
        Me.lblCreditPanelTitle.Size = New System.Drawing.Size(269, 26)
        Me.lblCreditPanelTitle.TabIndex = 36
        Me.lblCreditPanelTitle.Text = "Camere disponibili"
        Me.lblCreditPanelTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDataFineServ
        '
        Me.lblDataFineServ.BackColor = System.Drawing.Color.Transparent
        Me.lblDataFineServ.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDataFineServ.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblDataFineServ.Location = New System.Drawing.Point(142, 67)
        Me.lblDataFineServ.Name = "lblDataFineServ"
        Me.lblDataFineServ.Size = New System.Drawing.Size(130, 18)
        Me.lblDataFineServ.TabIndex = 54
        Me.lblDataFineServ.Text = "Scadenza"
        Me.lblDataFineServ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCreditiServ
        '
        Me.lblCreditiServ.BackColor = System.Drawing.Color.Transparent
        Me.lblCreditiServ.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreditiServ.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblCreditiServ.Location = New System.Drawing.Point(5, 67)
        Me.lblCreditiServ.Name = "lblCreditiServ"
        Me.lblCreditiServ.Size = New System.Drawing.Size(130, 18)
        Me.lblCreditiServ.TabIndex = 53
        Me.lblCreditiServ.Text = "Crediti"
        Me.lblCreditiServ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlZone
        '
        Me.pnlZone.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlZone.BackColor = System.Drawing.Color.Transparent
        Me.pnlZone.BackgroundImage = CType(resources.GetObject("pnlZone.BackgroundImage"), System.Drawing.Image)
        Me.pnlZone.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlZone.Controls.Add(Me.chkZona15)
        Me.pnlZone.Controls.Add(Me.chkZona11)
        Me.pnlZone.Controls.Add(Me.chkZona7)
        Me.pnlZone.Controls.Add(Me.chkZona3)
        Me.pnlZone.Controls.Add(Me.chkZona14)
        Me.pnlZone.Controls.Add(Me.chkZona10)
        Me.pnlZone.Controls.Add(Me.chkZona6)
        Me.pnlZone.Controls.Add(Me.chkZona2)
        Me.pnlZone.Controls.Add(Me.chkZona13)
        Me.pnlZone.Controls.Add(Me.chkZona9)
        Me.pnlZone.Controls.Add(Me.chkZona5)
        Me.pnlZone.Controls.Add(Me.chkZona1)
        Me.pnlZone.Controls.Add(Me.chkZona12)
        Me.pnlZone.Controls.Add(Me.chkZona8)
        Me.pnlZone.Controls.Add(Me.chkZona4)
        Me.pnlZone.Controls.Add(Me.chkZona0)
        Me.pnlZone.Location = New System.Drawing.Point(11, 244)
        Me.pnlZone.Name = "pnlZone"
        Me.pnlZone.Size = New System.Drawing.Size(754, 86)
        Me.pnlZone.TabIndex = 74
        '
        'chkZona15
        '
        Me.chkZona15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZona15.ForeColor = System.Drawing.Color.Black
        Me.chkZona15.Location = New System.Drawing.Point(449, 64)
        Me.chkZona15.Name = "chkZona15"
        Me.chkZona15.Size = New System.Drawing.Size(140, 18)
        Me.chkZona15.TabIndex = 15
        Me.chkZona15.Text = "CheckBox8"
        Me.chkZona15.UseVisualStyleBackColor = True
        '
        'chkZona11
        '
        Me.chkZona11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZona11.ForeColor = System.Drawing.Color.Black
        Me.chkZona11.Location = New System.Drawing.Point(302, 64)
        Me.chkZona11.Name = "chkZona11"
        Me.chkZona11.Size = New System.Drawing.Size(140, 18)
        Me.chkZona11.TabIndex = 14
        Me.chkZona11.Text = "CheckBox1"
        Me.chkZona11.UseVisualStyleBackColor = True
        '
        'chkZona7
        '
        Me.chkZona7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZona7.ForeColor = System.Drawing.Color.Black
        Me.chkZona7.Location = New System.Drawing.Point(155, 64)
        Me.chkZona7.Name = "chkZona7"
        Me.chkZona7.Size = New System.Drawing.Size(140, 18)
        Me.chkZona7.TabIndex = 13
        Me.chkZona7.Text = "CheckBox10"
        Me.chkZona7.UseVisualStyleBackColor = True
        '
        'chkZona3
        '
        Me.chkZona3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZona3.ForeColor = System.Drawing.Color.Black
        Me.chkZona3.Location = New System.Drawing.Point(8, 64)
        Me.chkZona3.Name = "chkZona3"
        Me.chkZona3.Size = New System.Drawing.Size(140, 18)
        Me.chkZona3.TabIndex = 12
        Me.chkZona3.Text = "CheckBox1"
        Me.chkZona3.UseVisualStyleBackColor = True
        '
        'chkZona14
        '
        Me.chkZona14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZona14.ForeColor = System.Drawing.Color.Black
        Me.chkZona14.Location = New System.Drawing.Point(449, 44)
        Me.chkZona14.Name = "chkZona14"
        Me.chkZona14.Size = New System.Drawing.Size(140, 18)
        Me.chkZona14.TabIndex = 11
        Me.chkZona14.Text = "CheckBox12"
        Me.chkZona14.UseVisualStyleBackColor = True
        '
        'chkZona10
        '
        Me.chkZona10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZona10.ForeColor = System.Drawing.Color.Black
        Me.chkZona10.Location = New System.Drawing.Point(302, 44)
        Me.chkZona10.Name = "chkZona10"
        Me.chkZona10.Size = New System.Drawing.Size(140, 18)
        Me.chkZona10.TabIndex = 10
        Me.chkZona10.Text = "CheckBox1"
        Me.chkZona10.UseVisualStyleBackColor = True
        '
        'chkZona6
        '
        Me.chkZona6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZona6.ForeColor = System.Drawing.Color.Black
        Me.chkZona6.Location = New System.Drawing.Point(155, 44)
        Me.chkZona6.Name = "chkZona6"
        Me.chkZona6.Size = New System.Drawing.Size(140, 18)
        Me.chkZona6.TabIndex = 9
        Me.chkZona6.Text = "CheckBox14"
        Me.chkZona6.UseVisualStyleBackColor = True
        '
        'chkZona2
        '
        Me.chkZona2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZona2.ForeColor = System.Drawing.Color.Black
        Me.chkZona2.Location = New System.Drawing.Point(8, 44)
        Me.chkZona2.Name = "chkZona2"
        Me.chkZona2.Size = New System.Drawing.Size(140, 18)
        Me.chkZona2.TabIndex = 8
        Me.chkZona2.Text = "CheckBox1"
        Me.chkZona2.UseVisualStyleBackColor = True
        '
        'chkZona13
        '
        Me.chkZona13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZona13.ForeColor = System.Drawing.Color.Black
        Me.chkZona13.Location = New System.Drawing.Point(449, 24)
        Me.chkZona13.Name = "chkZona13"
        Me.chkZona13.Size = New System.Drawing.Size(140, 18)
        Me.chkZona13.TabIndex = 7
        Me.chkZona13.Text = "CheckBox4"
        Me.chkZona13.UseVisualStyleBackColor = True
        '
        'chkZona9
        '
        Me.chkZona9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZona9.ForeColor = System.Drawing.Color.Black
        Me.chkZona9.Location = New System.Drawing.Point(302, 24)
        Me.chkZona9.Name = "chkZona9"
        Me.chkZona9.Size = New System.Drawing.Size(140, 18)
        Me.chkZona9.TabIndex = 6
        Me.chkZona9.Text = "CheckBox1"
        Me.chkZona9.UseVisualStyleBackColor = True
        '
        'chkZona5
        '
        Me.chkZona5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZona5.ForeColor = System.Drawing.Color.Black
        Me.chkZona5.Location = New System.Drawing.Point(155, 24)
        Me.chkZona5.Name = "chkZona5"
        Me.chkZona5.Size = New System.Drawing.Size(140, 18)
        Me.chkZona5.TabIndex = 5
        Me.chkZona5.Text = "CheckBox6"
        Me.chkZona5.UseVisualStyleBackColor = True
        '
        'chkZona1
        '
        Me.chkZona1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZona1.ForeColor = System.Drawing.Color.Black
        Me.chkZona1.Location = New System.Drawing.Point(8, 24)
        Me.chkZona1.Name = "chkZona1"
        Me.chkZona1.Size = New System.Drawing.Size(140, 18)
        Me.chkZona1.TabIndex = 4
        Me.chkZona1.Text = "CheckBox1"
        Me.chkZona1.UseVisualStyleBackColor = True
        '
        'chkZona12
        '
        Me.chkZona12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZona12.ForeColor = System.Drawing.Color.Black
        Me.chkZona12.Location = New System.Drawing.Point(449, 4)
        Me.chkZona12.Name = "chkZona12"
        Me.chkZona12.Size = New System.Drawing.Size(140, 18)
        Me.chkZona12.TabIndex = 3
        Me.chkZona12.Text = "CheckBox2"
        Me.chkZona12.UseVisualStyleBackColor = True
        '
        'chkZona8
        '
        Me.chkZona8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZona8.ForeColor = System.Drawing.Color.Black
        Me.chkZona8.Location = New System.Drawing.Point(302, 4)
        Me.chkZona8.Name = "chkZona8"
        Me.chkZona8.Size = New System.Drawing.Size(140, 18)
        Me.chkZona8.TabIndex = 2
        Me.chkZona8.Text = "CheckBox1"
        Me.chkZona8.UseVisualStyleBackColor = True
        '
        'chkZona4
        '
        Me.chkZona4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZona4.ForeColor = System.Drawing.Color.Black
        Me.chkZona4.Location = New System.Drawing.Point(155, 4)
        Me.chkZona4.Name = "chkZona4"
        Me.chkZona4.Size = New System.Drawing.Size(140, 18)
        Me.chkZona4.TabIndex = 1
        Me.chkZona4.Text = "CheckBox1"
        Me.chkZona4.UseVisualStyleBackColor = True
        '
        'chkZona0
        '
        Me.chkZona0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkZona0.ForeColor = System.Drawing.Color.Black
        Me.chkZona0.Location = New System.Drawing.Point(8, 4)
        Me.chkZona0.Name = "chkZona0"
        Me.chkZona0.Size = New System.Drawing.Size(140, 18)
        Me.chkZona0.TabIndex = 0
        Me.chkZona0.Text = "CheckBox1"
        Me.chkZona0.UseVisualStyleBackColor = True
        '
        'lblZone
        '
        Me.lblZone.BackColor = System.Drawing.Color.Transparent
        Me.lblZone.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZone.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblZone.Location = New System.Drawing.Point(12, 225)
        Me.lblZone.Name = "lblZone"
        Me.lblZone.Size = New System.Drawing.Size(149, 18)
        Me.lblZone.TabIndex = 75
        Me.lblZone.Text = "Zone Abilitate"
        Me.lblZone.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PianiBindingSource
        '
        Me.PianiBindingSource.DataMember = "Piani"
        Me.PianiBindingSource.DataSource = Me.HSEdbDataSet
        '
        'PianiTableAdapter
        '
        Me.PianiTableAdapter.ClearBeforeFill = True
        '
        'tmrCheck
        '
        Me.tmrCheck.Enabled = True
        Me.tmrCheck.Interval = 1000
        '
        'pbxClose
        '
        Me.pbxClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbxClose.BackColor = System.Drawing.Color.Transparent
        Me.pbxClose.BackgroundImage = Global.TORVITIA.My.Resources.Resources.closeInactive
        Me.pbxClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbxClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbxClose.Location = New System.Drawing.Point(751, 6)
        Me.pbxClose.Name = "pbxClose"
        Me.pbxClose.Size = New System.Drawing.Size(18, 18)
        Me.pbxClose.TabIndex = 77
        Me.pbxClose.TabStop = False
        '
        'txtCognome
        '
        Me.txtCognome.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCognome.BackColor = System.Drawing.Color.Transparent
        Me.txtCognome.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCognome.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCognome.ForeColor = System.Drawing.Color.Gold
        Me.txtCognome.Location = New System.Drawing.Point(112, 58)
        Me.txtCognome.Name = "txtCognome"
        Me.txtCognome.Size = New System.Drawing.Size(554, 23)
        Me.txtCognome.TabIndex = 78
        Me.txtCognome.Text = "Label1"
        Me.txtCognome.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtNome
        '
        Me.txtNome.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNome.BackColor = System.Drawing.Color.Transparent
        Me.txtNome.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNome.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNome.ForeColor = System.Drawing.Color.Gold
        Me.txtNome.Location = New System.Drawing.Point(112, 88)
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Size = New System.Drawing.Size(554, 23)
        Me.txtNome.TabIndex = 79
        Me.txtNome.Text = "Label1"
        Me.txtNome.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlModifyExpiration
        '
        Me.pnlModifyExpiration.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlModifyExpiration.BackColor = System.Drawing.Color.Transparent
        Me.pnlModifyExpiration.BackgroundImage = CType(resources.GetObject("pnlModifyExpiration.BackgroundImage"), System.Drawing.Image)
        Me.pnlModifyExpiration.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlModifyExpiration.Controls.Add(Me.lblNewExpiryPanel)
        Me.pnlModifyExpiration.Controls.Add(Me.dtpDataFine)
        Me.pnlModifyExpiration.Controls.Add(Me.lblNewExpiryDate)
        Me.pnlModifyExpiration.Controls.Add(Me.btnExpiryChg)
        Me.pnlModifyExpiration.Location = New System.Drawing.Point(490, 492)
        Me.pnlModifyExpiration.Name = "pnlModifyExpiration"
        Me.pnlModifyExpiration.Size = New System.Drawing.Size(280, 120)
        Me.pnlModifyExpiration.TabIndex = 80
        Me.pnlModifyExpiration.Visible = False
        '
        'lblNewExpiryPanel
        '
        Me.lblNewExpiryPanel.BackColor = System.Drawing.Color.Transparent
        Me.lblNewExpiryPanel.Font = New System.Drawing.Font("Neuropol X Free", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewExpiryPanel.ForeColor = System.Drawing.Color.OrangeRed
        Me.lblNewExpiryPanel.Location = New System.Drawing.Point(6, 0)
        Me.lblNewExpiryPanel.Name = "lblNewExpiryPanel"
        Me.lblNewExpiryPanel.Size = New System.Drawing.Size(269, 26)
        Me.lblNewExpiryPanel.TabIndex = 37
        Me.lblNewExpiryPanel.Text = "Modifica scadenza"
        Me.lblNewExpiryPanel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dtpDataFine
        '
        Me.dtpDataFine.CalendarFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDataFine.CalendarForeColor = System.Drawing.Color.Blue
        Me.dtpDataFine.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dtpDataFine.CalendarTitleBackColor = System.Drawing.Color.Honeydew
        Me.dtpDataFine.CalendarTitleForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.dtpDataFine.CalendarTrailingForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.dtpDataFine.CustomFormat = "dd/MM/yyyy"
        Me.dtpDataFine.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDataFine.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDataFine.Location = New System.Drawing.Point(49, 62)
        Me.dtpDataFine.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.dtpDataFine.Name = "dtpDataFine"
        Me.dtpDataFine.Size = New System.Drawing.Size(117, 23)
        Me.dtpDataFine.TabIndex = 22
        '
        'lblNewExpiryDate
        '
        Me.lblNewExpiryDate.BackColor = System.Drawing.Color.Transparent
        Me.lblNewExpiryDate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewExpiryDate.ForeColor = System.Drawing.Color.OrangeRed
        Me.lblNewExpiryDate.Location = New System.Drawing.Point(6, 41)
        Me.lblNewExpiryDate.Name = "lblNewExpiryDate"
        Me.lblNewExpiryDate.Size = New System.Drawing.Size(203, 18)
        Me.lblNewExpiryDate.TabIndex = 27
        Me.lblNewExpiryDate.Text = "Nueva fecha de vencimiento"
        Me.lblNewExpiryDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnExpiryChg
        '
        Me.btnExpiryChg.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnExpiryChg.BackColor = System.Drawing.Color.Transparent
        Me.btnExpiryChg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnExpiryChg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExpiryChg.FlatAppearance.BorderSize = 0
        Me.btnExpiryChg.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnExpiryChg.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnExpiryChg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExpiryChg.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExpiryChg.ForeColor = System.Drawing.Color.Blue
        Me.btnExpiryChg.Image = CType(resources.GetObject("btnExpiryChg.Image"), System.Drawing.Image)
        Me.btnExpiryChg.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnExpiryChg.Location = New System.Drawing.Point(201, 40)
        Me.btnExpiryChg.Name = "btnExpiryChg"
        Me.btnExpiryChg.Size = New System.Drawing.Size(74, 77)
        Me.btnExpiryChg.TabIndex = 38
        Me.btnExpiryChg.Text = "Modifica"
        Me.btnExpiryChg.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnExpiryChg.UseVisualStyleBackColor = True
        '
        'pnlWait
        '
        Me.pnlWait.BackColor = System.Drawing.Color.Transparent
        Me.pnlWait.BackgroundImage = Global.TORVITIA.My.Resources.Resources.pnlWait
        Me.pnlWait.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlWait.Controls.Add(Me.PictureBox5)
        Me.pnlWait.Controls.Add(Me.lblWaitOperation)
        Me.pnlWait.Controls.Add(Me.lblWaitTitle)
        Me.pnlWait.Location = New System.Drawing.Point(131, 259)
        Me.pnlWait.Name = "pnlWait"
        Me.pnlWait.Size = New System.Drawing.Size(514, 100)
        Me.pnlWait.TabIndex = 81
        Me.pnlWait.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.BackgroundImage = Global.TORVITIA.My.Resources.Resources.PassaggiR
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.Location = New System.Drawing.Point(11, 8)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(92, 86)
        Me.PictureBox5.TabIndex = 0
        Me.PictureBox5.TabStop = False
        '
        'lblWaitOperation
        '
        Me.lblWaitOperation.BackColor = System.Drawing.Color.Transparent
        Me.lblWaitOperation.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWaitOperation.ForeColor = System.Drawing.Color.Blue
        Me.lblWaitOperation.Location = New System.Drawing.Point(113, 37)
        Me.lblWaitOperation.Name = "lblWaitOperation"
        Me.lblWaitOperation.Size = New System.Drawing.Size(386, 54)
        Me.lblWaitOperation.TabIndex = 2
        Me.lblWaitOperation.Text = "Writing data on card..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Erase data on card..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Erase data on card..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Erase data on card..."
        Me.lblWaitOperation.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblWaitTitle
        '
        Me.lblWaitTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblWaitTitle.CausesValidation = False
        Me.lblWaitTitle.Font = New System.Drawing.Font("Neuropol X Free", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWaitTitle.ForeColor = System.Drawing.Color.Red
        Me.lblWaitTitle.Location = New System.Drawing.Point(113, 8)
        Me.lblWaitTitle.Name = "lblWaitTitle"
        Me.lblWaitTitle.Size = New System.Drawing.Size(386, 27)
        Me.lblWaitTitle.TabIndex = 1
        Me.lblWaitTitle.Text = "Wait Please..."
        Me.lblWaitTitle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ckdReserved
        '
        Me.ckdReserved.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ckdReserved.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ckdReserved.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckdReserved.ForeColor = System.Drawing.Color.Black
        Me.ckdReserved.FormattingEnabled = True
        Me.ckdReserved.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15"})
        Me.ckdReserved.Location = New System.Drawing.Point(164, 353)
        Me.ckdReserved.Name = "ckdReserved"
        Me.ckdReserved.Size = New System.Drawing.Size(159, 260)
        Me.ckdReserved.TabIndex = 82
        '
        'lblReserved
        '
        Me.lblReserved.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblReserved.BackColor = System.Drawing.Color.Transparent
        Me.lblReserved.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReserved.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblReserved.Location = New System.Drawing.Point(167, 333)
        Me.lblReserved.Name = "lblReserved"
        Me.lblReserved.Size = New System.Drawing.Size(152, 18)
        Me.lblReserved.TabIndex = 83
        Me.lblReserved.Text = "Pay zones"
        Me.lblReserved.TextAlign = System.Drawing.ContentAlignment.BottomCenter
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
        'btnErase
        '
        Me.btnErase.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnErase.BackColor = System.Drawing.Color.Transparent
        Me.btnErase.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnErase.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnErase.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.btnErase.FlatAppearance.BorderSize = 2
        Me.btnErase.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnErase.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnErase.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnErase.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnErase.ForeColor = System.Drawing.Color.Red
        Me.btnErase.Image = Global.TORVITIA.My.Resources.Resources.deleteuser
        Me.btnErase.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnErase.Location = New System.Drawing.Point(4, 136)
        Me.btnErase.Name = "btnErase"
        Me.btnErase.Size = New System.Drawing.Size(82, 75)
        Me.btnErase.TabIndex = 84
        Me.btnErase.Text = "Azzera"
        Me.btnErase.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnErase.UseVisualStyleBackColor = False
        '
        'frmDetails
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(776, 618)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnErase)
        Me.Controls.Add(Me.pnlWait)
        Me.Controls.Add(Me.ckdReserved)
        Me.Controls.Add(Me.pnlModifyExpiration)
        Me.Controls.Add(Me.txtRoom)
        Me.Controls.Add(Me.txtNome)
        Me.Controls.Add(Me.txtCognome)
        Me.Controls.Add(Me.pbxClose)
        Me.Controls.Add(Me.lblZone)
        Me.Controls.Add(Me.pnlZone)
        Me.Controls.Add(Me.pnlCredits)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblRoom)
        Me.Controls.Add(Me.txtTipoCarta)
        Me.Controls.Add(Me.pBoxCard)
        Me.Controls.Add(Me.lblTipoCarta)
        Me.Controls.Add(Me.lblAree)
        Me.Controls.Add(Me.lblAccessi)
        Me.Controls.Add(Me.ckdAccessi)
        Me.Controls.Add(Me.ckdAree)
        Me.Controls.Add(Me.lblNome)
        Me.Controls.Add(Me.lblCognome)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.lblReserved)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MinimumSize = New System.Drawing.Size(614, 608)
        Me.Name = "frmDetails"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HSEdbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TipoCarteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AreeComuniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AreeComuniBindingSource.Sort = "IDAreaCom"
        CType(Me.AccessiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AccessiBindingSource.Sort = "IDAccScalare"
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pBoxCard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCredits.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlZone.ResumeLayout(False)
        CType(Me.PianiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlModifyExpiration.ResumeLayout(False)
        Me.pnlWait.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AreeGhostBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents lblAccessi As System.Windows.Forms.Label
    Friend WithEvents ckdAccessi As System.Windows.Forms.CheckedListBox
    Friend WithEvents ckdAree As System.Windows.Forms.CheckedListBox
    Friend WithEvents lblNome As System.Windows.Forms.Label
    Friend WithEvents lblCognome As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblAree As System.Windows.Forms.Label
    Friend WithEvents imgCarteI As System.Windows.Forms.ImageList
    Friend WithEvents HSEdbDataSet As TORVITIA.HSEdbDataSet
    Friend WithEvents TipoCarteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AreeComuniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccessiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AreeComuniTableAdapter As TORVITIA.HSEdbDataSetTableAdapters.AreeComuniTableAdapter
    Friend WithEvents AccessiTableAdapter As TORVITIA.HSEdbDataSetTableAdapters.AccessiTableAdapter
    Friend WithEvents TipoCarteTableAdapter As TORVITIA.HSEdbDataSetTableAdapters.TipoCarteTableAdapter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtNotti As System.Windows.Forms.Label
    Friend WithEvents txtOraF As System.Windows.Forms.Label
    Friend WithEvents txtDataF As System.Windows.Forms.Label
    Friend WithEvents txtDataI As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblNotti As System.Windows.Forms.Label
    Friend WithEvents lblOraF As System.Windows.Forms.Label
    Friend WithEvents lblDataF As System.Windows.Forms.Label
    Friend WithEvents lblDataI As System.Windows.Forms.Label
    Friend WithEvents txtRoom As System.Windows.Forms.Label
    Friend WithEvents lblRoom As System.Windows.Forms.Label
    Friend WithEvents txtTipoCarta As System.Windows.Forms.Label
    Friend WithEvents pBoxCard As System.Windows.Forms.PictureBox
    Friend WithEvents lblTipoCarta As System.Windows.Forms.Label
    Friend WithEvents pnlCredits As System.Windows.Forms.Panel
    Friend WithEvents lblDataFineServ As System.Windows.Forms.Label
    Friend WithEvents lblCreditiServ As System.Windows.Forms.Label
    Friend WithEvents txtCreditiServ As System.Windows.Forms.Label
    Friend WithEvents txtDataFineServ As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents lblCreditPanelTitle As System.Windows.Forms.Label
    Friend WithEvents pnlZone As System.Windows.Forms.Panel
    Friend WithEvents chkZona15 As System.Windows.Forms.CheckBox
    Friend WithEvents chkZona11 As System.Windows.Forms.CheckBox
    Friend WithEvents chkZona7 As System.Windows.Forms.CheckBox
    Friend WithEvents chkZona3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkZona14 As System.Windows.Forms.CheckBox
    Friend WithEvents chkZona10 As System.Windows.Forms.CheckBox
    Friend WithEvents chkZona6 As System.Windows.Forms.CheckBox
    Friend WithEvents chkZona2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkZona13 As System.Windows.Forms.CheckBox
    Friend WithEvents chkZona9 As System.Windows.Forms.CheckBox
    Friend WithEvents chkZona5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkZona1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkZona12 As System.Windows.Forms.CheckBox
    Friend WithEvents chkZona8 As System.Windows.Forms.CheckBox
    Friend WithEvents chkZona4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkZona0 As System.Windows.Forms.CheckBox
    Friend WithEvents lblZone As System.Windows.Forms.Label
    Friend WithEvents PianiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PianiTableAdapter As TORVITIA.HSEdbDataSetTableAdapters.PianiTableAdapter
    Friend WithEvents tmrCheck As System.Windows.Forms.Timer
    Friend WithEvents pbxClose As System.Windows.Forms.PictureBox
    Friend WithEvents txtCognome As System.Windows.Forms.Label
    Friend WithEvents txtNome As System.Windows.Forms.Label
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents pnlModifyExpiration As System.Windows.Forms.Panel
    Friend WithEvents lblNewExpiryPanel As System.Windows.Forms.Label
    Friend WithEvents dtpDataFine As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblNewExpiryDate As System.Windows.Forms.Label
    Friend WithEvents btnExpiryChg As System.Windows.Forms.Button
    Friend WithEvents pnlWait As System.Windows.Forms.Panel
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents lblWaitOperation As System.Windows.Forms.Label
    Friend WithEvents lblWaitTitle As System.Windows.Forms.Label
    Friend WithEvents ckdReserved As System.Windows.Forms.CheckedListBox
    Friend WithEvents lblReserved As System.Windows.Forms.Label
    Friend WithEvents AreeGhostBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AreeGhostTableAdapter As TORVITIA.HSEdbDataSetTableAdapters.AreeGhostTableAdapter
    Friend WithEvents btnErase As System.Windows.Forms.Button
End Class
