<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAnagrafica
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAnagrafica))
        Me.lblCognome = New System.Windows.Forms.Label
        Me.txtCognome = New System.Windows.Forms.TextBox
        Me.txtNome = New System.Windows.Forms.TextBox
        Me.lblNome = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblTitle = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.txtLocalita = New System.Windows.Forms.TextBox
        Me.lblLocalita = New System.Windows.Forms.Label
        Me.txtIndirizzo = New System.Windows.Forms.TextBox
        Me.lblIndirizzo = New System.Windows.Forms.Label
        Me.txtProvincia = New System.Windows.Forms.TextBox
        Me.lblProvincia = New System.Windows.Forms.Label
        Me.txtCAP = New System.Windows.Forms.TextBox
        Me.lblCAP = New System.Windows.Forms.Label
        Me.txtNazione = New System.Windows.Forms.TextBox
        Me.lblNazione = New System.Windows.Forms.Label
        Me.txtTelefono = New System.Windows.Forms.TextBox
        Me.lblTelefono = New System.Windows.Forms.Label
        Me.txtCellulare = New System.Windows.Forms.TextBox
        Me.lblCellulare = New System.Windows.Forms.Label
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.lblEmail = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnNew = New System.Windows.Forms.Button
        Me.btnList = New System.Windows.Forms.Button
        Me.AnagraficaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HSEdbDataSet = New TORVITIA.HSEdbDataSet
        Me.AnagraficaTableAdapter = New TORVITIA.HSEdbDataSetTableAdapters.AnagraficaTableAdapter
        Me.btnSave = New System.Windows.Forms.Button
        Me.TesseraDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.txtCodFisc = New System.Windows.Forms.TextBox
        Me.lblCodFisc = New System.Windows.Forms.Label
        Me.txtPartIva = New System.Windows.Forms.TextBox
        Me.lblPartIva = New System.Windows.Forms.Label
        Me.txtFAX = New System.Windows.Forms.TextBox
        Me.lblFAX = New System.Windows.Forms.Label
        Me.dgvAnagrafica = New System.Windows.Forms.DataGridView
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Cognome = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Nome = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CAP = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Indirizzo = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Localita = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Provincia = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Nazione = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CF = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PIVA = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Telefono = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FAX = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Cellulare = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Email = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pbxClose = New System.Windows.Forms.PictureBox
        Me.pbxMaximize = New System.Windows.Forms.PictureBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AnagraficaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HSEdbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvAnagrafica, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMaximize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCognome
        '
        Me.lblCognome.BackColor = System.Drawing.Color.Transparent
        Me.lblCognome.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCognome.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblCognome.Location = New System.Drawing.Point(16, 56)
        Me.lblCognome.Name = "lblCognome"
        Me.lblCognome.Size = New System.Drawing.Size(111, 18)
        Me.lblCognome.TabIndex = 3
        Me.lblCognome.Text = "Family Name"
        Me.lblCognome.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCognome
        '
        Me.txtCognome.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCognome.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCognome.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCognome.ForeColor = System.Drawing.Color.Green
        Me.txtCognome.Location = New System.Drawing.Point(124, 53)
        Me.txtCognome.Name = "txtCognome"
        Me.txtCognome.Size = New System.Drawing.Size(393, 25)
        Me.txtCognome.TabIndex = 1
        '
        'txtNome
        '
        Me.txtNome.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNome.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtNome.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNome.ForeColor = System.Drawing.Color.Green
        Me.txtNome.Location = New System.Drawing.Point(124, 80)
        Me.txtNome.Name = "txtNome"
        Me.txtNome.Size = New System.Drawing.Size(393, 25)
        Me.txtNome.TabIndex = 2
        '
        'lblNome
        '
        Me.lblNome.BackColor = System.Drawing.Color.Transparent
        Me.lblNome.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNome.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblNome.Location = New System.Drawing.Point(16, 83)
        Me.lblNome.Name = "lblNome"
        Me.lblNome.Size = New System.Drawing.Size(111, 18)
        Me.lblNome.TabIndex = 5
        Me.lblNome.Text = "First Name"
        Me.lblNome.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.Client12
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(521, 53)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(74, 78)
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("Neuropol X Free", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTitle.Location = New System.Drawing.Point(9, 5)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(584, 42)
        Me.lblTitle.TabIndex = 8
        Me.lblTitle.Text = "Anagrafica"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.kfm_home
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(521, 147)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(74, 78)
        Me.PictureBox2.TabIndex = 13
        Me.PictureBox2.TabStop = False
        '
        'txtLocalita
        '
        Me.txtLocalita.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLocalita.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtLocalita.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLocalita.ForeColor = System.Drawing.Color.Green
        Me.txtLocalita.Location = New System.Drawing.Point(124, 174)
        Me.txtLocalita.Name = "txtLocalita"
        Me.txtLocalita.Size = New System.Drawing.Size(393, 25)
        Me.txtLocalita.TabIndex = 6
        '
        'lblLocalita
        '
        Me.lblLocalita.BackColor = System.Drawing.Color.Transparent
        Me.lblLocalita.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLocalita.ForeColor = System.Drawing.Color.Blue
        Me.lblLocalita.Location = New System.Drawing.Point(16, 177)
        Me.lblLocalita.Name = "lblLocalita"
        Me.lblLocalita.Size = New System.Drawing.Size(111, 18)
        Me.lblLocalita.TabIndex = 11
        Me.lblLocalita.Text = "Località"
        Me.lblLocalita.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtIndirizzo
        '
        Me.txtIndirizzo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtIndirizzo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtIndirizzo.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIndirizzo.ForeColor = System.Drawing.Color.Green
        Me.txtIndirizzo.Location = New System.Drawing.Point(124, 146)
        Me.txtIndirizzo.Name = "txtIndirizzo"
        Me.txtIndirizzo.Size = New System.Drawing.Size(393, 25)
        Me.txtIndirizzo.TabIndex = 5
        '
        'lblIndirizzo
        '
        Me.lblIndirizzo.BackColor = System.Drawing.Color.Transparent
        Me.lblIndirizzo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIndirizzo.ForeColor = System.Drawing.Color.Blue
        Me.lblIndirizzo.Location = New System.Drawing.Point(16, 149)
        Me.lblIndirizzo.Name = "lblIndirizzo"
        Me.lblIndirizzo.Size = New System.Drawing.Size(111, 18)
        Me.lblIndirizzo.TabIndex = 9
        Me.lblIndirizzo.Text = "Address"
        Me.lblIndirizzo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtProvincia
        '
        Me.txtProvincia.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtProvincia.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProvincia.ForeColor = System.Drawing.Color.Green
        Me.txtProvincia.Location = New System.Drawing.Point(124, 202)
        Me.txtProvincia.Name = "txtProvincia"
        Me.txtProvincia.Size = New System.Drawing.Size(72, 25)
        Me.txtProvincia.TabIndex = 7
        '
        'lblProvincia
        '
        Me.lblProvincia.BackColor = System.Drawing.Color.Transparent
        Me.lblProvincia.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProvincia.ForeColor = System.Drawing.Color.Blue
        Me.lblProvincia.Location = New System.Drawing.Point(16, 205)
        Me.lblProvincia.Name = "lblProvincia"
        Me.lblProvincia.Size = New System.Drawing.Size(111, 18)
        Me.lblProvincia.TabIndex = 16
        Me.lblProvincia.Text = "Provincia"
        Me.lblProvincia.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCAP
        '
        Me.txtCAP.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCAP.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCAP.ForeColor = System.Drawing.Color.Green
        Me.txtCAP.Location = New System.Drawing.Point(247, 202)
        Me.txtCAP.Name = "txtCAP"
        Me.txtCAP.Size = New System.Drawing.Size(70, 25)
        Me.txtCAP.TabIndex = 8
        '
        'lblCAP
        '
        Me.lblCAP.BackColor = System.Drawing.Color.Transparent
        Me.lblCAP.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCAP.ForeColor = System.Drawing.Color.Blue
        Me.lblCAP.Location = New System.Drawing.Point(203, 205)
        Me.lblCAP.Name = "lblCAP"
        Me.lblCAP.Size = New System.Drawing.Size(42, 18)
        Me.lblCAP.TabIndex = 14
        Me.lblCAP.Text = "CAP"
        Me.lblCAP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtNazione
        '
        Me.txtNazione.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNazione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtNazione.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNazione.ForeColor = System.Drawing.Color.Green
        Me.txtNazione.Location = New System.Drawing.Point(393, 202)
        Me.txtNazione.Name = "txtNazione"
        Me.txtNazione.Size = New System.Drawing.Size(124, 25)
        Me.txtNazione.TabIndex = 9
        '
        'lblNazione
        '
        Me.lblNazione.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNazione.BackColor = System.Drawing.Color.Transparent
        Me.lblNazione.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNazione.ForeColor = System.Drawing.Color.Blue
        Me.lblNazione.Location = New System.Drawing.Point(324, 205)
        Me.lblNazione.Name = "lblNazione"
        Me.lblNazione.Size = New System.Drawing.Size(67, 18)
        Me.lblNazione.TabIndex = 18
        Me.lblNazione.Text = "Nazione"
        Me.lblNazione.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTelefono
        '
        Me.txtTelefono.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTelefono.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTelefono.ForeColor = System.Drawing.Color.Green
        Me.txtTelefono.Location = New System.Drawing.Point(124, 241)
        Me.txtTelefono.Name = "txtTelefono"
        Me.txtTelefono.Size = New System.Drawing.Size(171, 25)
        Me.txtTelefono.TabIndex = 10
        '
        'lblTelefono
        '
        Me.lblTelefono.BackColor = System.Drawing.Color.Transparent
        Me.lblTelefono.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTelefono.ForeColor = System.Drawing.Color.Blue
        Me.lblTelefono.Location = New System.Drawing.Point(16, 244)
        Me.lblTelefono.Name = "lblTelefono"
        Me.lblTelefono.Size = New System.Drawing.Size(111, 18)
        Me.lblTelefono.TabIndex = 20
        Me.lblTelefono.Text = "Telefono"
        Me.lblTelefono.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCellulare
        '
        Me.txtCellulare.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCellulare.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCellulare.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCellulare.ForeColor = System.Drawing.Color.Green
        Me.txtCellulare.Location = New System.Drawing.Point(124, 269)
        Me.txtCellulare.Name = "txtCellulare"
        Me.txtCellulare.Size = New System.Drawing.Size(393, 25)
        Me.txtCellulare.TabIndex = 12
        '
        'lblCellulare
        '
        Me.lblCellulare.BackColor = System.Drawing.Color.Transparent
        Me.lblCellulare.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCellulare.ForeColor = System.Drawing.Color.Blue
        Me.lblCellulare.Location = New System.Drawing.Point(16, 272)
        Me.lblCellulare.Name = "lblCellulare"
        Me.lblCellulare.Size = New System.Drawing.Size(111, 18)
        Me.lblCellulare.TabIndex = 22
        Me.lblCellulare.Text = "Cellulare"
        Me.lblCellulare.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEmail
        '
        Me.txtEmail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEmail.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtEmail.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmail.ForeColor = System.Drawing.Color.Green
        Me.txtEmail.Location = New System.Drawing.Point(124, 297)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(393, 25)
        Me.txtEmail.TabIndex = 13
        '
        'lblEmail
        '
        Me.lblEmail.BackColor = System.Drawing.Color.Transparent
        Me.lblEmail.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmail.ForeColor = System.Drawing.Color.Blue
        Me.lblEmail.Location = New System.Drawing.Point(16, 300)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(111, 18)
        Me.lblEmail.TabIndex = 24
        Me.lblEmail.Text = "e-mail"
        Me.lblEmail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.phone
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(521, 242)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(74, 78)
        Me.PictureBox3.TabIndex = 26
        Me.PictureBox3.TabStop = False
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDelete.Enabled = False
        Me.btnDelete.FlatAppearance.BorderSize = 0
        Me.btnDelete.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnDelete.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnDelete.Image = My.Resources.Resources.deleteuser
        Me.btnDelete.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDelete.Location = New System.Drawing.Point(256, 352)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(151, 72)
        Me.btnDelete.TabIndex = 16
        Me.btnDelete.Text = "Elimina"
        Me.btnDelete.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnNew
        '
        Me.btnNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNew.BackColor = System.Drawing.Color.Transparent
        Me.btnNew.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnNew.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNew.FlatAppearance.BorderSize = 0
        Me.btnNew.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnNew.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNew.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNew.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnNew.Image = My.Resources.Resources.adduser
        Me.btnNew.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnNew.Location = New System.Drawing.Point(442, 352)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(151, 72)
        Me.btnNew.TabIndex = 17
        Me.btnNew.Text = "Nuovo"
        Me.btnNew.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'btnList
        '
        Me.btnList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnList.BackColor = System.Drawing.Color.Transparent
        Me.btnList.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnList.FlatAppearance.BorderSize = 0
        Me.btnList.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnList.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnList.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnList.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.btnList.Image = My.Resources.Resources.find
        Me.btnList.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnList.Location = New System.Drawing.Point(9, 352)
        Me.btnList.Name = "btnList"
        Me.btnList.Size = New System.Drawing.Size(74, 72)
        Me.btnList.TabIndex = 14
        Me.btnList.Text = "Elenco"
        Me.btnList.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnList.UseVisualStyleBackColor = True
        '
        'AnagraficaBindingSource
        '
        Me.AnagraficaBindingSource.DataMember = "Anagrafica"
        Me.AnagraficaBindingSource.DataSource = Me.HSEdbDataSet
        Me.AnagraficaBindingSource.Sort = ""
        '
        'HSEdbDataSet
        '
        Me.HSEdbDataSet.DataSetName = "HSEdbDataSet"
        Me.HSEdbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AnagraficaTableAdapter
        '
        Me.AnagraficaTableAdapter.ClearBeforeFill = True
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSave.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSave.FlatAppearance.BorderSize = 0
        Me.btnSave.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnSave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.DarkOrange
        Me.btnSave.Image = My.Resources.Resources.addfile
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSave.Location = New System.Drawing.Point(99, 352)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(74, 72)
        Me.btnSave.TabIndex = 15
        Me.btnSave.Text = "Salva"
        Me.btnSave.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'TesseraDataGridViewTextBoxColumn
        '
        Me.TesseraDataGridViewTextBoxColumn.DataPropertyName = "Tessera"
        Me.TesseraDataGridViewTextBoxColumn.HeaderText = "Tessera"
        Me.TesseraDataGridViewTextBoxColumn.Name = "TesseraDataGridViewTextBoxColumn"
        Me.TesseraDataGridViewTextBoxColumn.ReadOnly = True
        Me.TesseraDataGridViewTextBoxColumn.Width = 60
        '
        'txtCodFisc
        '
        Me.txtCodFisc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtCodFisc.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodFisc.ForeColor = System.Drawing.Color.Green
        Me.txtCodFisc.Location = New System.Drawing.Point(124, 107)
        Me.txtCodFisc.MaxLength = 20
        Me.txtCodFisc.Name = "txtCodFisc"
        Me.txtCodFisc.Size = New System.Drawing.Size(173, 25)
        Me.txtCodFisc.TabIndex = 3
        '
        'lblCodFisc
        '
        Me.lblCodFisc.BackColor = System.Drawing.Color.Transparent
        Me.lblCodFisc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodFisc.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblCodFisc.Location = New System.Drawing.Point(16, 110)
        Me.lblCodFisc.Name = "lblCodFisc"
        Me.lblCodFisc.Size = New System.Drawing.Size(111, 18)
        Me.lblCodFisc.TabIndex = 33
        Me.lblCodFisc.Text = "Codice Fiscale"
        Me.lblCodFisc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPartIva
        '
        Me.txtPartIva.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPartIva.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtPartIva.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPartIva.ForeColor = System.Drawing.Color.Green
        Me.txtPartIva.Location = New System.Drawing.Point(399, 107)
        Me.txtPartIva.MaxLength = 20
        Me.txtPartIva.Name = "txtPartIva"
        Me.txtPartIva.Size = New System.Drawing.Size(118, 25)
        Me.txtPartIva.TabIndex = 4
        '
        'lblPartIva
        '
        Me.lblPartIva.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPartIva.BackColor = System.Drawing.Color.Transparent
        Me.lblPartIva.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPartIva.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblPartIva.Location = New System.Drawing.Point(311, 110)
        Me.lblPartIva.Name = "lblPartIva"
        Me.lblPartIva.Size = New System.Drawing.Size(86, 18)
        Me.lblPartIva.TabIndex = 35
        Me.lblPartIva.Text = "Codigo IVA"
        Me.lblPartIva.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtFAX
        '
        Me.txtFAX.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFAX.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtFAX.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFAX.ForeColor = System.Drawing.Color.Green
        Me.txtFAX.Location = New System.Drawing.Point(351, 241)
        Me.txtFAX.Name = "txtFAX"
        Me.txtFAX.Size = New System.Drawing.Size(166, 25)
        Me.txtFAX.TabIndex = 11
        '
        'lblFAX
        '
        Me.lblFAX.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFAX.BackColor = System.Drawing.Color.Transparent
        Me.lblFAX.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFAX.ForeColor = System.Drawing.Color.Blue
        Me.lblFAX.Location = New System.Drawing.Point(305, 244)
        Me.lblFAX.Name = "lblFAX"
        Me.lblFAX.Size = New System.Drawing.Size(44, 18)
        Me.lblFAX.TabIndex = 39
        Me.lblFAX.Text = "FAX"
        Me.lblFAX.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dgvAnagrafica
        '
        Me.dgvAnagrafica.AllowUserToAddRows = False
        Me.dgvAnagrafica.AllowUserToDeleteRows = False
        Me.dgvAnagrafica.AllowUserToResizeRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgvAnagrafica.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.dgvAnagrafica.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvAnagrafica.AutoGenerateColumns = False
        Me.dgvAnagrafica.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgvAnagrafica.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvAnagrafica.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.dgvAnagrafica.ColumnHeadersHeight = 24
        Me.dgvAnagrafica.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgvAnagrafica.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.Cognome, Me.Nome, Me.CAP, Me.Indirizzo, Me.Localita, Me.Provincia, Me.Nazione, Me.CF, Me.PIVA, Me.Telefono, Me.FAX, Me.Cellulare, Me.Email})
        Me.dgvAnagrafica.DataSource = Me.AnagraficaBindingSource
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvAnagrafica.DefaultCellStyle = DataGridViewCellStyle9
        Me.dgvAnagrafica.GridColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dgvAnagrafica.Location = New System.Drawing.Point(6, 50)
        Me.dgvAnagrafica.Name = "dgvAnagrafica"
        Me.dgvAnagrafica.ReadOnly = True
        Me.dgvAnagrafica.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvAnagrafica.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.dgvAnagrafica.RowHeadersVisible = False
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.Color.Black
        Me.dgvAnagrafica.RowsDefaultCellStyle = DataGridViewCellStyle11
        Me.dgvAnagrafica.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvAnagrafica.ShowEditingIcon = False
        Me.dgvAnagrafica.Size = New System.Drawing.Size(592, 296)
        Me.dgvAnagrafica.TabIndex = 40
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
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
        'CAP
        '
        Me.CAP.DataPropertyName = "CAP"
        Me.CAP.HeaderText = "CAP"
        Me.CAP.Name = "CAP"
        Me.CAP.ReadOnly = True
        '
        'Indirizzo
        '
        Me.Indirizzo.DataPropertyName = "Indirizzo"
        Me.Indirizzo.HeaderText = "Indirizzo"
        Me.Indirizzo.Name = "Indirizzo"
        Me.Indirizzo.ReadOnly = True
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
        'CF
        '
        Me.CF.DataPropertyName = "CF"
        Me.CF.HeaderText = "CF"
        Me.CF.Name = "CF"
        Me.CF.ReadOnly = True
        '
        'PIVA
        '
        Me.PIVA.DataPropertyName = "PIVA"
        Me.PIVA.HeaderText = "PIVA"
        Me.PIVA.Name = "PIVA"
        Me.PIVA.ReadOnly = True
        '
        'Telefono
        '
        Me.Telefono.DataPropertyName = "Telefono"
        Me.Telefono.HeaderText = "Telefono"
        Me.Telefono.Name = "Telefono"
        Me.Telefono.ReadOnly = True
        '
        'FAX
        '
        Me.FAX.DataPropertyName = "FAX"
        Me.FAX.HeaderText = "FAX"
        Me.FAX.Name = "FAX"
        Me.FAX.ReadOnly = True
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
        'pbxClose
        '
        Me.pbxClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbxClose.BackColor = System.Drawing.Color.Transparent
        Me.pbxClose.BackgroundImage = My.Resources.Resources.closeInactive
        Me.pbxClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbxClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbxClose.Location = New System.Drawing.Point(577, 10)
        Me.pbxClose.Name = "pbxClose"
        Me.pbxClose.Size = New System.Drawing.Size(18, 18)
        Me.pbxClose.TabIndex = 74
        Me.pbxClose.TabStop = False
        '
        'pbxMaximize
        '
        Me.pbxMaximize.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbxMaximize.BackColor = System.Drawing.Color.Transparent
        Me.pbxMaximize.BackgroundImage = My.Resources.Resources.maximizeInactive1
        Me.pbxMaximize.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbxMaximize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbxMaximize.Location = New System.Drawing.Point(552, 10)
        Me.pbxMaximize.Name = "pbxMaximize"
        Me.pbxMaximize.Size = New System.Drawing.Size(18, 18)
        Me.pbxMaximize.TabIndex = 73
        Me.pbxMaximize.TabStop = False
        '
        'frmAnagrafica
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(605, 430)
        Me.ControlBox = False
        Me.Controls.Add(Me.dgvAnagrafica)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.txtCellulare)
        Me.Controls.Add(Me.txtTelefono)
        Me.Controls.Add(Me.txtLocalita)
        Me.Controls.Add(Me.txtProvincia)
        Me.Controls.Add(Me.txtIndirizzo)
        Me.Controls.Add(Me.txtNome)
        Me.Controls.Add(Me.txtCognome)
        Me.Controls.Add(Me.txtCodFisc)
        Me.Controls.Add(Me.pbxClose)
        Me.Controls.Add(Me.pbxMaximize)
        Me.Controls.Add(Me.txtFAX)
        Me.Controls.Add(Me.lblFAX)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnList)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.lblEmail)
        Me.Controls.Add(Me.lblCellulare)
        Me.Controls.Add(Me.lblTelefono)
        Me.Controls.Add(Me.txtNazione)
        Me.Controls.Add(Me.lblNazione)
        Me.Controls.Add(Me.txtCAP)
        Me.Controls.Add(Me.lblProvincia)
        Me.Controls.Add(Me.lblCAP)
        Me.Controls.Add(Me.lblLocalita)
        Me.Controls.Add(Me.lblIndirizzo)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.lblNome)
        Me.Controls.Add(Me.lblCognome)
        Me.Controls.Add(Me.txtPartIva)
        Me.Controls.Add(Me.lblPartIva)
        Me.Controls.Add(Me.lblCodFisc)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MinimumSize = New System.Drawing.Size(605, 430)
        Me.Name = "frmAnagrafica"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AnagraficaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HSEdbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvAnagrafica, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMaximize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCognome As System.Windows.Forms.Label
    Friend WithEvents txtCognome As System.Windows.Forms.TextBox
    Friend WithEvents txtNome As System.Windows.Forms.TextBox
    Friend WithEvents lblNome As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents txtLocalita As System.Windows.Forms.TextBox
    Friend WithEvents lblLocalita As System.Windows.Forms.Label
    Friend WithEvents txtIndirizzo As System.Windows.Forms.TextBox
    Friend WithEvents lblIndirizzo As System.Windows.Forms.Label
    Friend WithEvents txtProvincia As System.Windows.Forms.TextBox
    Friend WithEvents lblProvincia As System.Windows.Forms.Label
    Friend WithEvents txtCAP As System.Windows.Forms.TextBox
    Friend WithEvents lblCAP As System.Windows.Forms.Label
    Friend WithEvents txtNazione As System.Windows.Forms.TextBox
    Friend WithEvents lblNazione As System.Windows.Forms.Label
    Friend WithEvents txtTelefono As System.Windows.Forms.TextBox
    Friend WithEvents lblTelefono As System.Windows.Forms.Label
    Friend WithEvents txtCellulare As System.Windows.Forms.TextBox
    Friend WithEvents lblCellulare As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents lblEmail As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents btnList As System.Windows.Forms.Button
    Friend WithEvents AnagraficaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HSEdbDataSet As TORVITIA.HSEdbDataSet
    Friend WithEvents AnagraficaTableAdapter As TORVITIA.HSEdbDataSetTableAdapters.AnagraficaTableAdapter
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents TesseraDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtCodFisc As System.Windows.Forms.TextBox
    Friend WithEvents lblCodFisc As System.Windows.Forms.Label
    Friend WithEvents txtPartIva As System.Windows.Forms.TextBox
    Friend WithEvents lblPartIva As System.Windows.Forms.Label
    Friend WithEvents txtFAX As System.Windows.Forms.TextBox
    Friend WithEvents lblFAX As System.Windows.Forms.Label
    Friend WithEvents dgvAnagrafica As System.Windows.Forms.DataGridView
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cognome As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nome As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CAP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Indirizzo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Localita As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Provincia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nazione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PIVA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Telefono As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FAX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cellulare As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Email As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pbxClose As System.Windows.Forms.PictureBox
    Friend WithEvents pbxMaximize As System.Windows.Forms.PictureBox
End Class
