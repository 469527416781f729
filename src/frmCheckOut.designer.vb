<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCheckOut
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCheckOut))
        Me.txtNome = New System.Windows.Forms.TextBox()
        Me.lblNome = New System.Windows.Forms.Label()
        Me.txtCognome = New System.Windows.Forms.TextBox()
        Me.lblCognome = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.pnlWait = New System.Windows.Forms.Panel()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.lblWaitOperation = New System.Windows.Forms.Label()
        Me.lblWaitTitle = New System.Windows.Forms.Label()
        Me.lblAree = New System.Windows.Forms.Label()
        Me.lblAccessi = New System.Windows.Forms.Label()
        Me.pBoxCard = New System.Windows.Forms.PictureBox()
        Me.ckdAccessi = New System.Windows.Forms.CheckedListBox()
        Me.ckdAree = New System.Windows.Forms.CheckedListBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtOraF = New System.Windows.Forms.Label()
        Me.txtDataF = New System.Windows.Forms.Label()
        Me.txtDataI = New System.Windows.Forms.Label()
        Me.txtNotti = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lblNotti = New System.Windows.Forms.Label()
        Me.lblOraF = New System.Windows.Forms.Label()
        Me.lblDataF = New System.Windows.Forms.Label()
        Me.lblDataI = New System.Windows.Forms.Label()
        Me.lblTipoCarta = New System.Windows.Forms.Label()
        Me.btnCheckOut = New System.Windows.Forms.Button()
        Me.txtTipoCarta = New System.Windows.Forms.Label()
        Me.lblRoom = New System.Windows.Forms.Label()
        Me.pnlCredits = New System.Windows.Forms.Panel()
        Me.lblDataFineServ = New System.Windows.Forms.Label()
        Me.lblCreditiServ = New System.Windows.Forms.Label()
        Me.txtCreditiServ = New System.Windows.Forms.Label()
        Me.txtDataFineServ = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.lblCreditPanelTitle = New System.Windows.Forms.Label()
        Me.txtRoom = New System.Windows.Forms.Label()
        Me.imgCarte = New System.Windows.Forms.ImageList(Me.components)
        Me.AccessiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HSEdbDataSet = New TORVITIA.HSEdbDataSet()
        Me.AccessiTableAdapter = New TORVITIA.HSEdbDataSetTableAdapters.AccessiTableAdapter()
        Me.AreeComuniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AreeComuniTableAdapter = New TORVITIA.HSEdbDataSetTableAdapters.AreeComuniTableAdapter()
        Me.pbxClose = New System.Windows.Forms.PictureBox()
        Me.pbxMaximize = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlWait.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pBoxCard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCredits.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccessiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HSEdbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AreeComuniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMaximize, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.txtNome.Size = New System.Drawing.Size(394, 25)
        Me.txtNome.TabIndex = 20
        '
        'lblNome
        '
        Me.lblNome.BackColor = System.Drawing.Color.Transparent
        Me.lblNome.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblNome.ForeColor = System.Drawing.Color.White
        Me.lblNome.Location = New System.Drawing.Point(7, 90)
        Me.lblNome.Name = "lblNome"
        Me.lblNome.Size = New System.Drawing.Size(88, 18)
        Me.lblNome.TabIndex = 19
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
        Me.txtCognome.Size = New System.Drawing.Size(394, 25)
        Me.txtCognome.TabIndex = 18
        '
        'lblCognome
        '
        Me.lblCognome.BackColor = System.Drawing.Color.Transparent
        Me.lblCognome.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblCognome.ForeColor = System.Drawing.Color.White
        Me.lblCognome.Location = New System.Drawing.Point(7, 62)
        Me.lblCognome.Name = "lblCognome"
        Me.lblCognome.Size = New System.Drawing.Size(88, 18)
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
        Me.lblTitle.ForeColor = System.Drawing.Color.Yellow
        Me.lblTitle.Location = New System.Drawing.Point(9, 6)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(488, 42)
        Me.lblTitle.TabIndex = 16
        Me.lblTitle.Text = "Check-OUT"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.Administrator7
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(504, 29)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(92, 91)
        Me.PictureBox1.TabIndex = 15
        Me.PictureBox1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LineShape1.BorderColor = System.Drawing.Color.OrangeRed
        Me.LineShape1.BorderWidth = 2
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 1
        Me.LineShape1.X2 = 617
        Me.LineShape1.Y1 = 126
        Me.LineShape1.Y2 = 126
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(614, 478)
        Me.ShapeContainer1.TabIndex = 21
        Me.ShapeContainer1.TabStop = False
        '
        'pnlWait
        '
        Me.pnlWait.BackColor = System.Drawing.Color.Transparent
        Me.pnlWait.BackgroundImage = My.Resources.Resources.pnlWaitR1
        Me.pnlWait.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlWait.Controls.Add(Me.PictureBox5)
        Me.pnlWait.Controls.Add(Me.lblWaitOperation)
        Me.pnlWait.Controls.Add(Me.lblWaitTitle)
        Me.pnlWait.Location = New System.Drawing.Point(50, 188)
        Me.pnlWait.Name = "pnlWait"
        Me.pnlWait.Size = New System.Drawing.Size(514, 102)
        Me.pnlWait.TabIndex = 39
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
        Me.lblWaitOperation.Location = New System.Drawing.Point(107, 40)
        Me.lblWaitOperation.Name = "lblWaitOperation"
        Me.lblWaitOperation.Size = New System.Drawing.Size(391, 54)
        Me.lblWaitOperation.TabIndex = 2
        Me.lblWaitOperation.Text = "Erase data on card..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Erase data on card..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Erase data on card..."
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
        'lblAree
        '
        Me.lblAree.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblAree.BackColor = System.Drawing.Color.Transparent
        Me.lblAree.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblAree.ForeColor = System.Drawing.Color.White
        Me.lblAree.Location = New System.Drawing.Point(9, 254)
        Me.lblAree.Name = "lblAree"
        Me.lblAree.Size = New System.Drawing.Size(145, 18)
        Me.lblAree.TabIndex = 53
        Me.lblAree.Text = "Common areas"
        Me.lblAree.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAccessi
        '
        Me.lblAccessi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblAccessi.BackColor = System.Drawing.Color.Transparent
        Me.lblAccessi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblAccessi.ForeColor = System.Drawing.Color.White
        Me.lblAccessi.Location = New System.Drawing.Point(162, 254)
        Me.lblAccessi.Name = "lblAccessi"
        Me.lblAccessi.Size = New System.Drawing.Size(152, 18)
        Me.lblAccessi.TabIndex = 54
        Me.lblAccessi.Text = "Pay zones"
        Me.lblAccessi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pBoxCard
        '
        Me.pBoxCard.BackColor = System.Drawing.Color.Transparent
        Me.pBoxCard.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pBoxCard.Location = New System.Drawing.Point(5, 135)
        Me.pBoxCard.Name = "pBoxCard"
        Me.pBoxCard.Size = New System.Drawing.Size(64, 65)
        Me.pBoxCard.TabIndex = 46
        Me.pBoxCard.TabStop = False
        '
        'ckdAccessi
        '
        Me.ckdAccessi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ckdAccessi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ckdAccessi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckdAccessi.ForeColor = System.Drawing.Color.Maroon
        Me.ckdAccessi.FormattingEnabled = True
        Me.ckdAccessi.Items.AddRange(New Object() {"(1) Solarium", "(2) Fitness", "(3) Sauna", "(4) Tennis"})
        Me.ckdAccessi.Location = New System.Drawing.Point(162, 275)
        Me.ckdAccessi.Name = "ckdAccessi"
        Me.ckdAccessi.Size = New System.Drawing.Size(152, 196)
        Me.ckdAccessi.TabIndex = 45
        '
        'ckdAree
        '
        Me.ckdAree.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ckdAree.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ckdAree.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ckdAree.ForeColor = System.Drawing.Color.Maroon
        Me.ckdAree.FormattingEnabled = True
        Me.ckdAree.Items.AddRange(New Object() {"due", "quattro", "tre", "uno"})
        Me.ckdAree.Location = New System.Drawing.Point(5, 275)
        Me.ckdAree.Name = "ckdAree"
        Me.ckdAree.Size = New System.Drawing.Size(152, 196)
        Me.ckdAree.TabIndex = 44
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txtOraF)
        Me.Panel1.Controls.Add(Me.txtDataF)
        Me.Panel1.Controls.Add(Me.txtDataI)
        Me.Panel1.Controls.Add(Me.txtNotti)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.lblNotti)
        Me.Panel1.Controls.Add(Me.lblOraF)
        Me.Panel1.Controls.Add(Me.lblDataF)
        Me.Panel1.Controls.Add(Me.lblDataI)
        Me.Panel1.Location = New System.Drawing.Point(300, 137)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(303, 106)
        Me.Panel1.TabIndex = 43
        '
        'txtOraF
        '
        Me.txtOraF.BackColor = System.Drawing.Color.Yellow
        Me.txtOraF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOraF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtOraF.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOraF.ForeColor = System.Drawing.Color.Blue
        Me.txtOraF.Location = New System.Drawing.Point(122, 72)
        Me.txtOraF.Name = "txtOraF"
        Me.txtOraF.Size = New System.Drawing.Size(65, 26)
        Me.txtOraF.TabIndex = 54
        Me.txtOraF.Text = "Label6"
        Me.txtOraF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDataF
        '
        Me.txtDataF.BackColor = System.Drawing.Color.Yellow
        Me.txtDataF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDataF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtDataF.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDataF.ForeColor = System.Drawing.Color.Blue
        Me.txtDataF.Location = New System.Drawing.Point(122, 38)
        Me.txtDataF.Name = "txtDataF"
        Me.txtDataF.Size = New System.Drawing.Size(122, 26)
        Me.txtDataF.TabIndex = 53
        Me.txtDataF.Text = "Label5"
        Me.txtDataF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDataI
        '
        Me.txtDataI.BackColor = System.Drawing.Color.Yellow
        Me.txtDataI.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDataI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtDataI.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDataI.ForeColor = System.Drawing.Color.Blue
        Me.txtDataI.Location = New System.Drawing.Point(122, 5)
        Me.txtDataI.Name = "txtDataI"
        Me.txtDataI.Size = New System.Drawing.Size(122, 26)
        Me.txtDataI.TabIndex = 52
        Me.txtDataI.Text = "Label4"
        Me.txtDataI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtNotti
        '
        Me.txtNotti.BackColor = System.Drawing.Color.Yellow
        Me.txtNotti.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNotti.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtNotti.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNotti.ForeColor = System.Drawing.Color.Blue
        Me.txtNotti.Location = New System.Drawing.Point(250, 72)
        Me.txtNotti.Name = "txtNotti"
        Me.txtNotti.Size = New System.Drawing.Size(45, 26)
        Me.txtNotti.TabIndex = 55
        Me.txtNotti.Text = "0"
        Me.txtNotti.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.Calendar16
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(251, 9)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox2.TabIndex = 27
        Me.PictureBox2.TabStop = False
        '
        'lblNotti
        '
        Me.lblNotti.BackColor = System.Drawing.Color.Transparent
        Me.lblNotti.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblNotti.ForeColor = System.Drawing.Color.White
        Me.lblNotti.Location = New System.Drawing.Point(196, 76)
        Me.lblNotti.Name = "lblNotti"
        Me.lblNotti.Size = New System.Drawing.Size(51, 18)
        Me.lblNotti.TabIndex = 30
        Me.lblNotti.Text = "Noches"
        Me.lblNotti.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblOraF
        '
        Me.lblOraF.BackColor = System.Drawing.Color.Transparent
        Me.lblOraF.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblOraF.ForeColor = System.Drawing.Color.White
        Me.lblOraF.Location = New System.Drawing.Point(2, 76)
        Me.lblOraF.Name = "lblOraF"
        Me.lblOraF.Size = New System.Drawing.Size(120, 18)
        Me.lblOraF.TabIndex = 28
        Me.lblOraF.Text = "Expiring time"
        Me.lblOraF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDataF
        '
        Me.lblDataF.BackColor = System.Drawing.Color.Transparent
        Me.lblDataF.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblDataF.ForeColor = System.Drawing.Color.White
        Me.lblDataF.Location = New System.Drawing.Point(2, 42)
        Me.lblDataF.Name = "lblDataF"
        Me.lblDataF.Size = New System.Drawing.Size(120, 18)
        Me.lblDataF.TabIndex = 27
        Me.lblDataF.Text = "Expiring date"
        Me.lblDataF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDataI
        '
        Me.lblDataI.BackColor = System.Drawing.Color.Transparent
        Me.lblDataI.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblDataI.ForeColor = System.Drawing.Color.White
        Me.lblDataI.Location = New System.Drawing.Point(2, 9)
        Me.lblDataI.Name = "lblDataI"
        Me.lblDataI.Size = New System.Drawing.Size(120, 18)
        Me.lblDataI.TabIndex = 26
        Me.lblDataI.Text = "Starting date"
        Me.lblDataI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTipoCarta
        '
        Me.lblTipoCarta.BackColor = System.Drawing.Color.Transparent
        Me.lblTipoCarta.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoCarta.ForeColor = System.Drawing.Color.Cornsilk
        Me.lblTipoCarta.Location = New System.Drawing.Point(87, 145)
        Me.lblTipoCarta.Name = "lblTipoCarta"
        Me.lblTipoCarta.Size = New System.Drawing.Size(207, 18)
        Me.lblTipoCarta.TabIndex = 41
        Me.lblTipoCarta.Text = "Tipologia tessera"
        Me.lblTipoCarta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCheckOut
        '
        Me.btnCheckOut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCheckOut.BackColor = System.Drawing.Color.Transparent
        Me.btnCheckOut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnCheckOut.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCheckOut.FlatAppearance.BorderSize = 0
        Me.btnCheckOut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnCheckOut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnCheckOut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCheckOut.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnCheckOut.ForeColor = System.Drawing.Color.Red
        Me.btnCheckOut.Image = My.Resources.Resources.deleteuser
        Me.btnCheckOut.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCheckOut.Location = New System.Drawing.Point(519, 389)
        Me.btnCheckOut.Name = "btnCheckOut"
        Me.btnCheckOut.Size = New System.Drawing.Size(84, 77)
        Me.btnCheckOut.TabIndex = 48
        Me.btnCheckOut.Text = "Check-Out"
        Me.btnCheckOut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCheckOut.UseVisualStyleBackColor = True
        '
        'txtTipoCarta
        '
        Me.txtTipoCarta.BackColor = System.Drawing.Color.Yellow
        Me.txtTipoCarta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTipoCarta.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoCarta.ForeColor = System.Drawing.Color.Blue
        Me.txtTipoCarta.Location = New System.Drawing.Point(87, 168)
        Me.txtTipoCarta.Name = "txtTipoCarta"
        Me.txtTipoCarta.Size = New System.Drawing.Size(207, 26)
        Me.txtTipoCarta.TabIndex = 49
        Me.txtTipoCarta.Text = "Label1"
        Me.txtTipoCarta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRoom
        '
        Me.lblRoom.BackColor = System.Drawing.Color.Transparent
        Me.lblRoom.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblRoom.ForeColor = System.Drawing.Color.White
        Me.lblRoom.Location = New System.Drawing.Point(3, 221)
        Me.lblRoom.Name = "lblRoom"
        Me.lblRoom.Size = New System.Drawing.Size(182, 18)
        Me.lblRoom.TabIndex = 50
        Me.lblRoom.Text = "Valida per la stanza ->"
        Me.lblRoom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlCredits
        '
        Me.pnlCredits.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlCredits.BackColor = System.Drawing.Color.Transparent
        Me.pnlCredits.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlCredits.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCredits.Controls.Add(Me.lblDataFineServ)
        Me.pnlCredits.Controls.Add(Me.lblCreditiServ)
        Me.pnlCredits.Controls.Add(Me.txtCreditiServ)
        Me.pnlCredits.Controls.Add(Me.txtDataFineServ)
        Me.pnlCredits.Controls.Add(Me.PictureBox4)
        Me.pnlCredits.Controls.Add(Me.PictureBox3)
        Me.pnlCredits.Controls.Add(Me.lblCreditPanelTitle)
        Me.pnlCredits.Location = New System.Drawing.Point(323, 255)
        Me.pnlCredits.Name = "pnlCredits"
        Me.pnlCredits.Size = New System.Drawing.Size(280, 120)
        Me.pnlCredits.TabIndex = 52
        Me.pnlCredits.Visible = False
        '
        'lblDataFineServ
        '
        Me.lblDataFineServ.BackColor = System.Drawing.Color.Transparent
        Me.lblDataFineServ.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblDataFineServ.ForeColor = System.Drawing.Color.Cornsilk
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
        Me.lblCreditiServ.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblCreditiServ.ForeColor = System.Drawing.Color.Cornsilk
        Me.lblCreditiServ.Location = New System.Drawing.Point(5, 67)
        Me.lblCreditiServ.Name = "lblCreditiServ"
        Me.lblCreditiServ.Size = New System.Drawing.Size(130, 18)
        Me.lblCreditiServ.TabIndex = 53
        Me.lblCreditiServ.Text = "Crediti"
        Me.lblCreditiServ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtCreditiServ
        '
        Me.txtCreditiServ.BackColor = System.Drawing.Color.Yellow
        Me.txtCreditiServ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCreditiServ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtCreditiServ.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCreditiServ.ForeColor = System.Drawing.Color.Blue
        Me.txtCreditiServ.Location = New System.Drawing.Point(5, 87)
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
        Me.txtDataFineServ.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDataFineServ.ForeColor = System.Drawing.Color.Blue
        Me.txtDataFineServ.Location = New System.Drawing.Point(142, 87)
        Me.txtDataFineServ.Name = "txtDataFineServ"
        Me.txtDataFineServ.Size = New System.Drawing.Size(130, 26)
        Me.txtDataFineServ.TabIndex = 53
        Me.txtDataFineServ.Text = "Label2"
        Me.txtDataFineServ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.Calendar16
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
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.money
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
        'txtRoom
        '
        Me.txtRoom.BackColor = System.Drawing.Color.Yellow
        Me.txtRoom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtRoom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtRoom.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRoom.ForeColor = System.Drawing.Color.Blue
        Me.txtRoom.Location = New System.Drawing.Point(191, 217)
        Me.txtRoom.Name = "txtRoom"
        Me.txtRoom.Size = New System.Drawing.Size(103, 26)
        Me.txtRoom.TabIndex = 51
        Me.txtRoom.Text = "Label2"
        Me.txtRoom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'imgCarte
        '
        Me.imgCarte.ImageStream = CType(resources.GetObject("imgCarte.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgCarte.TransparentColor = System.Drawing.Color.Transparent
        Me.imgCarte.Images.SetKeyName(0, "ClienteY.png")
        Me.imgCarte.Images.SetKeyName(1, "SuperClienteY.png")
        '
        'AccessiBindingSource
        '
        Me.AccessiBindingSource.DataMember = "Accessi"
        Me.AccessiBindingSource.DataSource = Me.HSEdbDataSet
        '
        'HSEdbDataSet
        '
        Me.HSEdbDataSet.DataSetName = "HSEdbDataSet"
        Me.HSEdbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'pbxClose
        '
        Me.pbxClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbxClose.BackColor = System.Drawing.Color.Transparent
        Me.pbxClose.BackgroundImage = My.Resources.Resources.closeInactive
        Me.pbxClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbxClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbxClose.Location = New System.Drawing.Point(578, 7)
        Me.pbxClose.Name = "pbxClose"
        Me.pbxClose.Size = New System.Drawing.Size(18, 18)
        Me.pbxClose.TabIndex = 78
        Me.pbxClose.TabStop = False
        '
        'pbxMaximize
        '
        Me.pbxMaximize.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbxMaximize.BackColor = System.Drawing.Color.Transparent
        Me.pbxMaximize.BackgroundImage = My.Resources.Resources.maximizeInactive1
        Me.pbxMaximize.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbxMaximize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbxMaximize.Location = New System.Drawing.Point(553, 7)
        Me.pbxMaximize.Name = "pbxMaximize"
        Me.pbxMaximize.Size = New System.Drawing.Size(18, 18)
        Me.pbxMaximize.TabIndex = 77
        Me.pbxMaximize.TabStop = False
        Me.pbxMaximize.Visible = False
        '
        'frmCheckOut
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(614, 478)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlWait)
        Me.Controls.Add(Me.lblAccessi)
        Me.Controls.Add(Me.lblAree)
        Me.Controls.Add(Me.pbxClose)
        Me.Controls.Add(Me.pbxMaximize)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pnlCredits)
        Me.Controls.Add(Me.txtRoom)
        Me.Controls.Add(Me.lblRoom)
        Me.Controls.Add(Me.txtTipoCarta)
        Me.Controls.Add(Me.btnCheckOut)
        Me.Controls.Add(Me.pBoxCard)
        Me.Controls.Add(Me.ckdAccessi)
        Me.Controls.Add(Me.ckdAree)
        Me.Controls.Add(Me.lblTipoCarta)
        Me.Controls.Add(Me.txtNome)
        Me.Controls.Add(Me.lblNome)
        Me.Controls.Add(Me.txtCognome)
        Me.Controls.Add(Me.lblCognome)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MinimumSize = New System.Drawing.Size(614, 478)
        Me.Name = "frmCheckOut"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlWait.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pBoxCard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCredits.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccessiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HSEdbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AccessiBindingSource.Sort = "IDAccScalare"
        CType(Me.AreeComuniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AreeComuniBindingSource.Sort = "IDAreaCom"
        CType(Me.pbxClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMaximize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtNome As System.Windows.Forms.TextBox
    Friend WithEvents lblNome As System.Windows.Forms.Label
    Friend WithEvents txtCognome As System.Windows.Forms.TextBox
    Friend WithEvents lblCognome As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents pnlWait As System.Windows.Forms.Panel
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents lblWaitOperation As System.Windows.Forms.Label
    Friend WithEvents lblWaitTitle As System.Windows.Forms.Label
    Friend WithEvents pBoxCard As System.Windows.Forms.PictureBox
    Friend WithEvents ckdAccessi As System.Windows.Forms.CheckedListBox
    Friend WithEvents ckdAree As System.Windows.Forms.CheckedListBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblNotti As System.Windows.Forms.Label
    Friend WithEvents lblOraF As System.Windows.Forms.Label
    Friend WithEvents lblDataF As System.Windows.Forms.Label
    Friend WithEvents lblDataI As System.Windows.Forms.Label
    Friend WithEvents lblTipoCarta As System.Windows.Forms.Label
    Friend WithEvents btnCheckOut As System.Windows.Forms.Button
    Friend WithEvents txtTipoCarta As System.Windows.Forms.Label
    Friend WithEvents txtNotti As System.Windows.Forms.Label
    Friend WithEvents txtOraF As System.Windows.Forms.Label
    Friend WithEvents txtDataF As System.Windows.Forms.Label
    Friend WithEvents txtDataI As System.Windows.Forms.Label
    Friend WithEvents lblRoom As System.Windows.Forms.Label
    Friend WithEvents pnlCredits As System.Windows.Forms.Panel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents lblCreditPanelTitle As System.Windows.Forms.Label
    Friend WithEvents lblDataFineServ As System.Windows.Forms.Label
    Friend WithEvents lblCreditiServ As System.Windows.Forms.Label
    Friend WithEvents txtCreditiServ As System.Windows.Forms.Label
    Friend WithEvents txtDataFineServ As System.Windows.Forms.Label
    Friend WithEvents txtRoom As System.Windows.Forms.Label
    Friend WithEvents imgCarte As System.Windows.Forms.ImageList
    Friend WithEvents AccessiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccessiTableAdapter As TORVITIA.HSEdbDataSetTableAdapters.AccessiTableAdapter
    Friend WithEvents AreeComuniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AreeComuniTableAdapter As TORVITIA.HSEdbDataSetTableAdapters.AreeComuniTableAdapter
    Friend WithEvents HSEdbDataSet As TORVITIA.HSEdbDataSet
    Friend WithEvents lblAree As System.Windows.Forms.Label
    Friend WithEvents lblAccessi As System.Windows.Forms.Label
    Friend WithEvents pbxClose As System.Windows.Forms.PictureBox
    Friend WithEvents pbxMaximize As System.Windows.Forms.PictureBox
End Class
