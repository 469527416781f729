<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCheckIn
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
        Me.txtNome = New System.Windows.Forms.TextBox()
        Me.lblNome = New System.Windows.Forms.Label()
        Me.txtCognome = New System.Windows.Forms.TextBox()
        Me.lblCognome = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.btnAnagrafica = New System.Windows.Forms.Button()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.lblRoom = New System.Windows.Forms.Label()
        Me.cmbRoom = New System.Windows.Forms.ComboBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblDataI = New System.Windows.Forms.Label()
        Me.dtpDataInizio = New System.Windows.Forms.DateTimePicker()
        Me.lblDataF = New System.Windows.Forms.Label()
        Me.dtpDataFine = New System.Windows.Forms.DateTimePicker()
        Me.lblOraF = New System.Windows.Forms.Label()
        Me.nudOraF = New System.Windows.Forms.NumericUpDown()
        Me.lblNotti = New System.Windows.Forms.Label()
        Me.nudNotti = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lblAree = New System.Windows.Forms.Label()
        Me.lblReserved = New System.Windows.Forms.Label()
        Me.lblAccessi = New System.Windows.Forms.Label()
        Me.ckdAree = New System.Windows.Forms.CheckedListBox()
        Me.ckdReserved = New System.Windows.Forms.CheckedListBox()
        Me.ckdAccessi = New System.Windows.Forms.CheckedListBox()
        Me.pnlCredits = New System.Windows.Forms.Panel()
        Me.lblCreditPanelTitle = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.lblCreditiServ = New System.Windows.Forms.Label()
        Me.nudCrediti = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.lblDataFineServ = New System.Windows.Forms.Label()
        Me.dtpDataServ = New System.Windows.Forms.DateTimePicker()
        Me.chkUnlimited = New System.Windows.Forms.CheckBox()
        Me.btnCheckIn = New System.Windows.Forms.Button()
        Me.pnlWait = New System.Windows.Forms.Panel()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.lblWaitOperation = New System.Windows.Forms.Label()
        Me.lblWaitTitle = New System.Windows.Forms.Label()
        Me.pbxClose = New System.Windows.Forms.PictureBox()
        Me.pbxMaximize = New System.Windows.Forms.PictureBox()
        Me.HSEdbDataSet = New TORVITIA.HSEdbDataSet()
        Me.AreeComuniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AreeComuniTableAdapter = New TORVITIA.HSEdbDataSetTableAdapters.AreeComuniTableAdapter()
        Me.AreeGhostBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AreeGhostTableAdapter = New TORVITIA.HSEdbDataSetTableAdapters.AreeGhostTableAdapter()
        Me.AccessiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccessiTableAdapter = New TORVITIA.HSEdbDataSetTableAdapters.AccessiTableAdapter()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.nudOraF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudNotti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCredits.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudCrediti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlWait.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMaximize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HSEdbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AreeComuniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AreeGhostBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccessiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtNome
        '
        Me.txtNome.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNome.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtNome.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNome.ForeColor = System.Drawing.Color.Blue
        Me.txtNome.Location = New System.Drawing.Point(103, 88)
        Me.txtNome.Name = "txtNome"
        Me.txtNome.ReadOnly = True
        Me.txtNome.Size = New System.Drawing.Size(380, 25)
        Me.txtNome.TabIndex = 4
        Me.txtNome.TabStop = False
        '
        'lblNome
        '
        Me.lblNome.BackColor = System.Drawing.Color.Transparent
        Me.lblNome.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblNome.ForeColor = System.Drawing.Color.White
        Me.lblNome.Location = New System.Drawing.Point(7, 90)
        Me.lblNome.Name = "lblNome"
        Me.lblNome.Size = New System.Drawing.Size(88, 18)
        Me.lblNome.TabIndex = 3
        Me.lblNome.Text = "First Name"
        Me.lblNome.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCognome
        '
        Me.txtCognome.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCognome.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCognome.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCognome.ForeColor = System.Drawing.Color.Blue
        Me.txtCognome.Location = New System.Drawing.Point(103, 60)
        Me.txtCognome.Name = "txtCognome"
        Me.txtCognome.ReadOnly = True
        Me.txtCognome.Size = New System.Drawing.Size(380, 25)
        Me.txtCognome.TabIndex = 2
        Me.txtCognome.TabStop = False
        '
        'lblCognome
        '
        Me.lblCognome.BackColor = System.Drawing.Color.Transparent
        Me.lblCognome.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblCognome.ForeColor = System.Drawing.Color.White
        Me.lblCognome.Location = New System.Drawing.Point(7, 62)
        Me.lblCognome.Name = "lblCognome"
        Me.lblCognome.Size = New System.Drawing.Size(88, 18)
        Me.lblCognome.TabIndex = 1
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
        Me.lblTitle.Location = New System.Drawing.Point(9, 6)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(570, 42)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "Check-IN"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.btnAnagrafica.Image = My.Resources.Resources.userid
        Me.btnAnagrafica.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAnagrafica.Location = New System.Drawing.Point(492, 58)
        Me.btnAnagrafica.Name = "btnAnagrafica"
        Me.btnAnagrafica.Size = New System.Drawing.Size(140, 57)
        Me.btnAnagrafica.TabIndex = 5
        Me.btnAnagrafica.Text = "Anagrafica"
        Me.btnAnagrafica.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAnagrafica.UseVisualStyleBackColor = False
        '
        'LineShape1
        '
        Me.LineShape1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LineShape1.BorderColor = System.Drawing.Color.OrangeRed
        Me.LineShape1.BorderWidth = 2
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 1
        Me.LineShape1.X2 = 639
        Me.LineShape1.Y1 = 126
        Me.LineShape1.Y2 = 126
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(640, 540)
        Me.ShapeContainer1.TabIndex = 30
        Me.ShapeContainer1.TabStop = False
        '
        'lblRoom
        '
        Me.lblRoom.BackColor = System.Drawing.Color.Transparent
        Me.lblRoom.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblRoom.ForeColor = System.Drawing.Color.White
        Me.lblRoom.Location = New System.Drawing.Point(7, 140)
        Me.lblRoom.Name = "lblRoom"
        Me.lblRoom.Size = New System.Drawing.Size(210, 18)
        Me.lblRoom.TabIndex = 6
        Me.lblRoom.Text = "Valida per la stanza ->"
        Me.lblRoom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmbRoom
        '
        Me.cmbRoom.BackColor = System.Drawing.Color.Yellow
        Me.cmbRoom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRoom.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbRoom.ForeColor = System.Drawing.Color.Blue
        Me.cmbRoom.FormattingEnabled = True
        Me.cmbRoom.Location = New System.Drawing.Point(10, 163)
        Me.cmbRoom.MaxDropDownItems = 16
        Me.cmbRoom.Name = "cmbRoom"
        Me.cmbRoom.Size = New System.Drawing.Size(207, 26)
        Me.cmbRoom.TabIndex = 7
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.keys
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(232, 150)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(72, 72)
        Me.PictureBox1.TabIndex = 31
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lblDataI)
        Me.Panel1.Controls.Add(Me.dtpDataInizio)
        Me.Panel1.Controls.Add(Me.lblDataF)
        Me.Panel1.Controls.Add(Me.dtpDataFine)
        Me.Panel1.Controls.Add(Me.lblOraF)
        Me.Panel1.Controls.Add(Me.nudOraF)
        Me.Panel1.Controls.Add(Me.lblNotti)
        Me.Panel1.Controls.Add(Me.nudNotti)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Location = New System.Drawing.Point(322, 135)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(310, 106)
        Me.Panel1.TabIndex = 8
        '
        'lblDataI
        '
        Me.lblDataI.BackColor = System.Drawing.Color.Transparent
        Me.lblDataI.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblDataI.ForeColor = System.Drawing.Color.White
        Me.lblDataI.Location = New System.Drawing.Point(2, 9)
        Me.lblDataI.Name = "lblDataI"
        Me.lblDataI.Size = New System.Drawing.Size(120, 18)
        Me.lblDataI.TabIndex = 0
        Me.lblDataI.Text = "Starting date"
        Me.lblDataI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpDataInizio
        '
        Me.dtpDataInizio.CalendarFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDataInizio.CalendarForeColor = System.Drawing.Color.Blue
        Me.dtpDataInizio.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dtpDataInizio.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDataInizio.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDataInizio.Location = New System.Drawing.Point(124, 6)
        Me.dtpDataInizio.MaxDate = New Date(2098, 12, 31, 0, 0, 0, 0)
        Me.dtpDataInizio.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.dtpDataInizio.Name = "dtpDataInizio"
        Me.dtpDataInizio.Size = New System.Drawing.Size(125, 23)
        Me.dtpDataInizio.TabIndex = 1
        '
        'lblDataF
        '
        Me.lblDataF.BackColor = System.Drawing.Color.Transparent
        Me.lblDataF.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblDataF.ForeColor = System.Drawing.Color.White
        Me.lblDataF.Location = New System.Drawing.Point(2, 42)
        Me.lblDataF.Name = "lblDataF"
        Me.lblDataF.Size = New System.Drawing.Size(120, 18)
        Me.lblDataF.TabIndex = 2
        Me.lblDataF.Text = "Expiring date"
        Me.lblDataF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpDataFine
        '
        Me.dtpDataFine.CalendarFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDataFine.CalendarForeColor = System.Drawing.Color.Blue
        Me.dtpDataFine.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dtpDataFine.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDataFine.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDataFine.Location = New System.Drawing.Point(124, 38)
        Me.dtpDataFine.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.dtpDataFine.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.dtpDataFine.Name = "dtpDataFine"
        Me.dtpDataFine.Size = New System.Drawing.Size(125, 23)
        Me.dtpDataFine.TabIndex = 3
        '
        'lblOraF
        '
        Me.lblOraF.BackColor = System.Drawing.Color.Transparent
        Me.lblOraF.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblOraF.ForeColor = System.Drawing.Color.White
        Me.lblOraF.Location = New System.Drawing.Point(2, 76)
        Me.lblOraF.Name = "lblOraF"
        Me.lblOraF.Size = New System.Drawing.Size(120, 18)
        Me.lblOraF.TabIndex = 4
        Me.lblOraF.Text = "Expiring time"
        Me.lblOraF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudOraF
        '
        Me.nudOraF.BackColor = System.Drawing.Color.Yellow
        Me.nudOraF.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudOraF.ForeColor = System.Drawing.Color.Blue
        Me.nudOraF.Location = New System.Drawing.Point(124, 72)
        Me.nudOraF.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.nudOraF.Name = "nudOraF"
        Me.nudOraF.Size = New System.Drawing.Size(55, 22)
        Me.nudOraF.TabIndex = 5
        Me.nudOraF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudOraF.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'lblNotti
        '
        Me.lblNotti.BackColor = System.Drawing.Color.Transparent
        Me.lblNotti.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblNotti.ForeColor = System.Drawing.Color.White
        Me.lblNotti.Location = New System.Drawing.Point(181, 76)
        Me.lblNotti.Name = "lblNotti"
        Me.lblNotti.Size = New System.Drawing.Size(62, 18)
        Me.lblNotti.TabIndex = 6
        Me.lblNotti.Text = "Nights"
        Me.lblNotti.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudNotti
        '
        Me.nudNotti.BackColor = System.Drawing.Color.Yellow
        Me.nudNotti.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudNotti.ForeColor = System.Drawing.Color.Blue
        Me.nudNotti.Location = New System.Drawing.Point(245, 72)
        Me.nudNotti.Maximum = New Decimal(New Integer() {365, 0, 0, 0})
        Me.nudNotti.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudNotti.Name = "nudNotti"
        Me.nudNotti.Size = New System.Drawing.Size(58, 22)
        Me.nudNotti.TabIndex = 7
        Me.nudNotti.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudNotti.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.Calendar16
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(258, 9)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox2.TabIndex = 8
        Me.PictureBox2.TabStop = False
        '
        'lblAree
        '
        Me.lblAree.BackColor = System.Drawing.Color.Transparent
        Me.lblAree.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblAree.ForeColor = System.Drawing.Color.White
        Me.lblAree.Location = New System.Drawing.Point(5, 252)
        Me.lblAree.Name = "lblAree"
        Me.lblAree.Size = New System.Drawing.Size(150, 18)
        Me.lblAree.TabIndex = 9
        Me.lblAree.Text = "Common areas"
        Me.lblAree.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblReserved
        '
        Me.lblReserved.BackColor = System.Drawing.Color.Transparent
        Me.lblReserved.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblReserved.ForeColor = System.Drawing.Color.White
        Me.lblReserved.Location = New System.Drawing.Point(160, 252)
        Me.lblReserved.Name = "lblReserved"
        Me.lblReserved.Size = New System.Drawing.Size(150, 18)
        Me.lblReserved.TabIndex = 11
        Me.lblReserved.Text = "Reserved areas"
        Me.lblReserved.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblAccessi
        '
        Me.lblAccessi.BackColor = System.Drawing.Color.Transparent
        Me.lblAccessi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblAccessi.ForeColor = System.Drawing.Color.White
        Me.lblAccessi.Location = New System.Drawing.Point(315, 252)
        Me.lblAccessi.Name = "lblAccessi"
        Me.lblAccessi.Size = New System.Drawing.Size(150, 18)
        Me.lblAccessi.TabIndex = 13
        Me.lblAccessi.Text = "Pay zones"
        Me.lblAccessi.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ckdAree
        '
        Me.ckdAree.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ckdAree.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ckdAree.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckdAree.ForeColor = System.Drawing.Color.Maroon
        Me.ckdAree.FormattingEnabled = True
        Me.ckdAree.IntegralHeight = False
        Me.ckdAree.Location = New System.Drawing.Point(5, 273)
        Me.ckdAree.Name = "ckdAree"
        Me.ckdAree.Size = New System.Drawing.Size(150, 260)
        Me.ckdAree.TabIndex = 10
        '
        'ckdReserved
        '
        Me.ckdReserved.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ckdReserved.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ckdReserved.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckdReserved.ForeColor = System.Drawing.Color.Maroon
        Me.ckdReserved.FormattingEnabled = True
        Me.ckdReserved.IntegralHeight = False
        Me.ckdReserved.Location = New System.Drawing.Point(160, 273)
        Me.ckdReserved.Name = "ckdReserved"
        Me.ckdReserved.Size = New System.Drawing.Size(150, 260)
        Me.ckdReserved.TabIndex = 12
        '
        'ckdAccessi
        '
        Me.ckdAccessi.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ckdAccessi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ckdAccessi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckdAccessi.ForeColor = System.Drawing.Color.Maroon
        Me.ckdAccessi.FormattingEnabled = True
        Me.ckdAccessi.IntegralHeight = False
        Me.ckdAccessi.Location = New System.Drawing.Point(315, 273)
        Me.ckdAccessi.Name = "ckdAccessi"
        Me.ckdAccessi.Size = New System.Drawing.Size(150, 260)
        Me.ckdAccessi.TabIndex = 14
        '
        'pnlCredits
        '
        Me.pnlCredits.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlCredits.BackColor = System.Drawing.Color.Transparent
        Me.pnlCredits.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCredits.Controls.Add(Me.lblCreditPanelTitle)
        Me.pnlCredits.Controls.Add(Me.PictureBox3)
        Me.pnlCredits.Controls.Add(Me.lblCreditiServ)
        Me.pnlCredits.Controls.Add(Me.nudCrediti)
        Me.pnlCredits.Controls.Add(Me.PictureBox4)
        Me.pnlCredits.Controls.Add(Me.lblDataFineServ)
        Me.pnlCredits.Controls.Add(Me.dtpDataServ)
        Me.pnlCredits.Controls.Add(Me.chkUnlimited)
        Me.pnlCredits.Location = New System.Drawing.Point(472, 273)
        Me.pnlCredits.Name = "pnlCredits"
        Me.pnlCredits.Size = New System.Drawing.Size(160, 172)
        Me.pnlCredits.TabIndex = 15
        Me.pnlCredits.Visible = False
        '
        'lblCreditPanelTitle
        '
        Me.lblCreditPanelTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblCreditPanelTitle.Font = New System.Drawing.Font("Neuropol X Free", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreditPanelTitle.ForeColor = System.Drawing.Color.Yellow
        Me.lblCreditPanelTitle.Location = New System.Drawing.Point(2, 2)
        Me.lblCreditPanelTitle.Name = "lblCreditPanelTitle"
        Me.lblCreditPanelTitle.Size = New System.Drawing.Size(154, 22)
        Me.lblCreditPanelTitle.TabIndex = 0
        Me.lblCreditPanelTitle.Text = "---"
        Me.lblCreditPanelTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.money
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(4, 28)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox3.TabIndex = 1
        Me.PictureBox3.TabStop = False
        '
        'lblCreditiServ
        '
        Me.lblCreditiServ.BackColor = System.Drawing.Color.Transparent
        Me.lblCreditiServ.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblCreditiServ.ForeColor = System.Drawing.Color.Cornsilk
        Me.lblCreditiServ.Location = New System.Drawing.Point(40, 26)
        Me.lblCreditiServ.Name = "lblCreditiServ"
        Me.lblCreditiServ.Size = New System.Drawing.Size(116, 18)
        Me.lblCreditiServ.TabIndex = 2
        Me.lblCreditiServ.Text = "Crediti"
        Me.lblCreditiServ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nudCrediti
        '
        Me.nudCrediti.BackColor = System.Drawing.Color.Yellow
        Me.nudCrediti.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nudCrediti.ForeColor = System.Drawing.Color.Blue
        Me.nudCrediti.Location = New System.Drawing.Point(62, 45)
        Me.nudCrediti.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.nudCrediti.Name = "nudCrediti"
        Me.nudCrediti.Size = New System.Drawing.Size(70, 22)
        Me.nudCrediti.TabIndex = 3
        Me.nudCrediti.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.Calendar16
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox4.Location = New System.Drawing.Point(4, 76)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox4.TabIndex = 4
        Me.PictureBox4.TabStop = False
        '
        'lblDataFineServ
        '
        Me.lblDataFineServ.BackColor = System.Drawing.Color.Transparent
        Me.lblDataFineServ.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblDataFineServ.ForeColor = System.Drawing.Color.Cornsilk
        Me.lblDataFineServ.Location = New System.Drawing.Point(40, 82)
        Me.lblDataFineServ.Name = "lblDataFineServ"
        Me.lblDataFineServ.Size = New System.Drawing.Size(116, 18)
        Me.lblDataFineServ.TabIndex = 5
        Me.lblDataFineServ.Text = "Scadenza"
        Me.lblDataFineServ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dtpDataServ
        '
        Me.dtpDataServ.CalendarFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDataServ.CalendarForeColor = System.Drawing.Color.Blue
        Me.dtpDataServ.CalendarMonthBackground = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dtpDataServ.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDataServ.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDataServ.Location = New System.Drawing.Point(17, 108)
        Me.dtpDataServ.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.dtpDataServ.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.dtpDataServ.Name = "dtpDataServ"
        Me.dtpDataServ.Size = New System.Drawing.Size(125, 23)
        Me.dtpDataServ.TabIndex = 6
        '
        'chkUnlimited
        '
        Me.chkUnlimited.BackColor = System.Drawing.Color.Transparent
        Me.chkUnlimited.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.chkUnlimited.ForeColor = System.Drawing.Color.Yellow
        Me.chkUnlimited.Location = New System.Drawing.Point(4, 136)
        Me.chkUnlimited.Name = "chkUnlimited"
        Me.chkUnlimited.Size = New System.Drawing.Size(152, 32)
        Me.chkUnlimited.TabIndex = 7
        Me.chkUnlimited.Text = "No expiration date"
        Me.chkUnlimited.UseVisualStyleBackColor = False
        '
        'btnCheckIn
        '
        Me.btnCheckIn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCheckIn.BackColor = System.Drawing.Color.Transparent
        Me.btnCheckIn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnCheckIn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCheckIn.FlatAppearance.BorderSize = 0
        Me.btnCheckIn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnCheckIn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnCheckIn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCheckIn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnCheckIn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnCheckIn.Image = My.Resources.Resources.adduser
        Me.btnCheckIn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCheckIn.Location = New System.Drawing.Point(548, 456)
        Me.btnCheckIn.Name = "btnCheckIn"
        Me.btnCheckIn.Size = New System.Drawing.Size(84, 77)
        Me.btnCheckIn.TabIndex = 16
        Me.btnCheckIn.Text = "Check-In"
        Me.btnCheckIn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCheckIn.UseVisualStyleBackColor = False
        '
        'pnlWait
        '
        Me.pnlWait.BackColor = System.Drawing.Color.Transparent
        Me.pnlWait.BackgroundImage = My.Resources.Resources.pnlWaitR1
        Me.pnlWait.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlWait.Controls.Add(Me.PictureBox5)
        Me.pnlWait.Controls.Add(Me.lblWaitOperation)
        Me.pnlWait.Controls.Add(Me.lblWaitTitle)
        Me.pnlWait.Location = New System.Drawing.Point(63, 200)
        Me.pnlWait.Name = "pnlWait"
        Me.pnlWait.Size = New System.Drawing.Size(514, 102)
        Me.pnlWait.TabIndex = 32
        Me.pnlWait.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.BackgroundImage = My.Resources.Resources.PassaggiY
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
        Me.lblWaitOperation.Location = New System.Drawing.Point(107, 36)
        Me.lblWaitOperation.Name = "lblWaitOperation"
        Me.lblWaitOperation.Size = New System.Drawing.Size(391, 62)
        Me.lblWaitOperation.TabIndex = 2
        Me.lblWaitOperation.Text = "Writing data on card..."
        Me.lblWaitOperation.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblWaitTitle
        '
        Me.lblWaitTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblWaitTitle.CausesValidation = False
        Me.lblWaitTitle.Font = New System.Drawing.Font("Neuropol X Free", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWaitTitle.ForeColor = System.Drawing.Color.Yellow
        Me.lblWaitTitle.Location = New System.Drawing.Point(113, 9)
        Me.lblWaitTitle.Name = "lblWaitTitle"
        Me.lblWaitTitle.Size = New System.Drawing.Size(386, 27)
        Me.lblWaitTitle.TabIndex = 1
        Me.lblWaitTitle.Text = "Wait Please..."
        Me.lblWaitTitle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pbxClose
        '
        Me.pbxClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbxClose.BackColor = System.Drawing.Color.Transparent
        Me.pbxClose.BackgroundImage = My.Resources.Resources.closeInactive
        Me.pbxClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbxClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbxClose.Location = New System.Drawing.Point(614, 7)
        Me.pbxClose.Name = "pbxClose"
        Me.pbxClose.Size = New System.Drawing.Size(18, 18)
        Me.pbxClose.TabIndex = 34
        Me.pbxClose.TabStop = False
        '
        'pbxMaximize
        '
        Me.pbxMaximize.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbxMaximize.BackColor = System.Drawing.Color.Transparent
        Me.pbxMaximize.BackgroundImage = My.Resources.Resources.maximizeInactive1
        Me.pbxMaximize.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbxMaximize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbxMaximize.Location = New System.Drawing.Point(589, 7)
        Me.pbxMaximize.Name = "pbxMaximize"
        Me.pbxMaximize.Size = New System.Drawing.Size(18, 18)
        Me.pbxMaximize.TabIndex = 33
        Me.pbxMaximize.TabStop = False
        '
        'HSEdbDataSet
        '
        Me.HSEdbDataSet.DataSetName = "HSEdbDataSet"
        Me.HSEdbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'AreeGhostBindingSource
        '
        Me.AreeGhostBindingSource.DataMember = "AreeGhost"
        Me.AreeGhostBindingSource.DataSource = Me.HSEdbDataSet
        '
        'AreeGhostTableAdapter
        '
        Me.AreeGhostTableAdapter.ClearBeforeFill = True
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
        'frmCheckIn
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(640, 540)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlWait)
        Me.Controls.Add(Me.pbxClose)
        Me.Controls.Add(Me.pbxMaximize)
        Me.Controls.Add(Me.btnCheckIn)
        Me.Controls.Add(Me.pnlCredits)
        Me.Controls.Add(Me.ckdAccessi)
        Me.Controls.Add(Me.ckdReserved)
        Me.Controls.Add(Me.ckdAree)
        Me.Controls.Add(Me.lblAccessi)
        Me.Controls.Add(Me.lblReserved)
        Me.Controls.Add(Me.lblAree)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cmbRoom)
        Me.Controls.Add(Me.lblRoom)
        Me.Controls.Add(Me.btnAnagrafica)
        Me.Controls.Add(Me.txtNome)
        Me.Controls.Add(Me.lblNome)
        Me.Controls.Add(Me.txtCognome)
        Me.Controls.Add(Me.lblCognome)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MinimumSize = New System.Drawing.Size(640, 540)
        Me.Name = "frmCheckIn"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.nudOraF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudNotti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCredits.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudCrediti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlWait.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMaximize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HSEdbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AreeComuniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AreeComuniBindingSource.Sort = "IDAreaCom"
        CType(Me.AreeGhostBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AreeGhostBindingSource.Sort = "IDAreaCom"
        CType(Me.AccessiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AccessiBindingSource.Sort = "IDAccScalare"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtNome As System.Windows.Forms.TextBox
    Friend WithEvents lblNome As System.Windows.Forms.Label
    Friend WithEvents txtCognome As System.Windows.Forms.TextBox
    Friend WithEvents lblCognome As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents btnAnagrafica As System.Windows.Forms.Button
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents lblRoom As System.Windows.Forms.Label
    Friend WithEvents cmbRoom As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblDataI As System.Windows.Forms.Label
    Friend WithEvents dtpDataInizio As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblDataF As System.Windows.Forms.Label
    Friend WithEvents dtpDataFine As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblOraF As System.Windows.Forms.Label
    Friend WithEvents nudOraF As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblNotti As System.Windows.Forms.Label
    Friend WithEvents nudNotti As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblAree As System.Windows.Forms.Label
    Friend WithEvents lblReserved As System.Windows.Forms.Label
    Friend WithEvents lblAccessi As System.Windows.Forms.Label
    Friend WithEvents ckdAree As System.Windows.Forms.CheckedListBox
    Friend WithEvents ckdReserved As System.Windows.Forms.CheckedListBox
    Friend WithEvents ckdAccessi As System.Windows.Forms.CheckedListBox
    Friend WithEvents pnlCredits As System.Windows.Forms.Panel
    Friend WithEvents lblCreditPanelTitle As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents lblCreditiServ As System.Windows.Forms.Label
    Friend WithEvents nudCrediti As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents lblDataFineServ As System.Windows.Forms.Label
    Friend WithEvents dtpDataServ As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkUnlimited As System.Windows.Forms.CheckBox
    Friend WithEvents btnCheckIn As System.Windows.Forms.Button
    Friend WithEvents pnlWait As System.Windows.Forms.Panel
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents lblWaitOperation As System.Windows.Forms.Label
    Friend WithEvents lblWaitTitle As System.Windows.Forms.Label
    Friend WithEvents pbxClose As System.Windows.Forms.PictureBox
    Friend WithEvents pbxMaximize As System.Windows.Forms.PictureBox
    Friend WithEvents HSEdbDataSet As TORVITIA.HSEdbDataSet
    Friend WithEvents AreeComuniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AreeComuniTableAdapter As TORVITIA.HSEdbDataSetTableAdapters.AreeComuniTableAdapter
    Friend WithEvents AreeGhostBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AreeGhostTableAdapter As TORVITIA.HSEdbDataSetTableAdapters.AreeGhostTableAdapter
    Friend WithEvents AccessiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccessiTableAdapter As TORVITIA.HSEdbDataSetTableAdapters.AccessiTableAdapter
End Class
