<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMaster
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMaster))
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.lblAccessoM = New System.Windows.Forms.Label()
        Me.lblAreaM = New System.Windows.Forms.Label()
        Me.lblStanzaM = New System.Windows.Forms.Label()
        Me.lblCodice = New System.Windows.Forms.Label()
        Me.lblAvailable = New System.Windows.Forms.Label()
        Me.lblNumAvail = New System.Windows.Forms.Label()
        Me.lblLicenseH = New System.Windows.Forms.Label()
        Me.lblLicenseD = New System.Windows.Forms.Label()
        Me.lblActive = New System.Windows.Forms.Label()
        Me.btnActivate = New System.Windows.Forms.Button()
        Me.pboxStatus = New System.Windows.Forms.PictureBox()
        Me.cmbStanzaM = New System.Windows.Forms.ComboBox()
        Me.CamereBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HSEdbDataSet = New TORVITIA.HSEdbDataSet()
        Me.cmbAreaM = New System.Windows.Forms.ComboBox()
        Me.AreeTotaliBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AreeComuniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmbAccessoM = New System.Windows.Forms.ComboBox()
        Me.AccessiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lblLuceCameraM = New System.Windows.Forms.Label()
        Me.lblCortesiaM = New System.Windows.Forms.Label()
        Me.lblSerraturaM = New System.Windows.Forms.Label()
        Me.lblClimaOffM = New System.Windows.Forms.Label()
        Me.numCortesiaM = New System.Windows.Forms.NumericUpDown()
        Me.numSerraturaM = New System.Windows.Forms.NumericUpDown()
        Me.numLuceCameraM = New System.Windows.Forms.NumericUpDown()
        Me.numClimaOffM = New System.Windows.Forms.NumericUpDown()
        Me.chkLuciOnM = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnReload = New System.Windows.Forms.Button()
        Me.AreeComuniTableAdapter = New TORVITIA.HSEdbDataSetTableAdapters.AreeComuniTableAdapter()
        Me.AccessiTableAdapter = New TORVITIA.HSEdbDataSetTableAdapters.AccessiTableAdapter()
        Me.numProssimoClienteM = New System.Windows.Forms.NumericUpDown()
        Me.lblProssimoClienteM = New System.Windows.Forms.Label()
        Me.tmrCheck = New System.Windows.Forms.Timer(Me.components)
        Me.CamereTableAdapter = New TORVITIA.HSEdbDataSetTableAdapters.CamereTableAdapter()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.AreeGhostBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AreeGhostTableAdapter = New TORVITIA.HSEdbDataSetTableAdapters.AreeGhostTableAdapter()
        Me.AreeTotaliTableAdapter = New TORVITIA.HSEdbDataSetTableAdapters.AreeTotaliTableAdapter()
        CType(Me.pboxStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CamereBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HSEdbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AreeTotaliBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AreeComuniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccessiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCortesiaM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSerraturaM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLuceCameraM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numClimaOffM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numProssimoClienteM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AreeGhostBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("Neuropol X Free", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.Plum
        Me.lblTitle.Location = New System.Drawing.Point(17, -2)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(533, 36)
        Me.lblTitle.TabIndex = 9
        Me.lblTitle.Text = "Configurazione di sistema"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.BackColor = System.Drawing.Color.Transparent
        Me.btnExit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExit.FlatAppearance.BorderSize = 0
        Me.btnExit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnExit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnExit.Image = My.Resources.Resources.delete
        Me.btnExit.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnExit.Location = New System.Drawing.Point(470, 378)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(92, 72)
        Me.btnExit.TabIndex = 10
        Me.btnExit.Text = "Annulla"
        Me.btnExit.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColor = System.Drawing.Color.Transparent
        Me.btnOK.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOK.FlatAppearance.BorderSize = 0
        Me.btnOK.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnOK.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOK.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.Lime
        Me.btnOK.Image = My.Resources.Resources.accept
        Me.btnOK.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnOK.Location = New System.Drawing.Point(369, 378)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(92, 72)
        Me.btnOK.TabIndex = 53
        Me.btnOK.Text = "Imposta"
        Me.btnOK.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'lblAccessoM
        '
        Me.lblAccessoM.BackColor = System.Drawing.Color.Transparent
        Me.lblAccessoM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAccessoM.ForeColor = System.Drawing.Color.Lime
        Me.lblAccessoM.Location = New System.Drawing.Point(12, 199)
        Me.lblAccessoM.Name = "lblAccessoM"
        Me.lblAccessoM.Size = New System.Drawing.Size(241, 18)
        Me.lblAccessoM.TabIndex = 41
        Me.lblAccessoM.Text = "Accesso a pagamento da impostare"
        Me.lblAccessoM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAreaM
        '
        Me.lblAreaM.BackColor = System.Drawing.Color.Transparent
        Me.lblAreaM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAreaM.ForeColor = System.Drawing.Color.Lime
        Me.lblAreaM.Location = New System.Drawing.Point(12, 171)
        Me.lblAreaM.Name = "lblAreaM"
        Me.lblAreaM.Size = New System.Drawing.Size(241, 18)
        Me.lblAreaM.TabIndex = 37
        Me.lblAreaM.Text = "Area comune da impostare"
        Me.lblAreaM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStanzaM
        '
        Me.lblStanzaM.BackColor = System.Drawing.Color.Transparent
        Me.lblStanzaM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStanzaM.ForeColor = System.Drawing.Color.Lime
        Me.lblStanzaM.Location = New System.Drawing.Point(12, 143)
        Me.lblStanzaM.Name = "lblStanzaM"
        Me.lblStanzaM.Size = New System.Drawing.Size(241, 18)
        Me.lblStanzaM.TabIndex = 35
        Me.lblStanzaM.Text = "Prima camera da impostare"
        Me.lblStanzaM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCodice
        '
        Me.lblCodice.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCodice.BackColor = System.Drawing.Color.Transparent
        Me.lblCodice.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodice.ForeColor = System.Drawing.Color.Yellow
        Me.lblCodice.Location = New System.Drawing.Point(251, 58)
        Me.lblCodice.Name = "lblCodice"
        Me.lblCodice.Size = New System.Drawing.Size(148, 18)
        Me.lblCodice.TabIndex = 32
        Me.lblCodice.Text = "Codice Licenza"
        Me.lblCodice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAvailable
        '
        Me.lblAvailable.BackColor = System.Drawing.Color.Transparent
        Me.lblAvailable.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAvailable.ForeColor = System.Drawing.Color.Yellow
        Me.lblAvailable.Location = New System.Drawing.Point(88, 58)
        Me.lblAvailable.Name = "lblAvailable"
        Me.lblAvailable.Size = New System.Drawing.Size(118, 18)
        Me.lblAvailable.TabIndex = 30
        Me.lblAvailable.Text = "Available"
        Me.lblAvailable.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNumAvail
        '
        Me.lblNumAvail.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblNumAvail.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNumAvail.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumAvail.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblNumAvail.Location = New System.Drawing.Point(212, 56)
        Me.lblNumAvail.Name = "lblNumAvail"
        Me.lblNumAvail.Size = New System.Drawing.Size(31, 22)
        Me.lblNumAvail.TabIndex = 55
        Me.lblNumAvail.Text = "1"
        Me.lblNumAvail.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLicenseH
        '
        Me.lblLicenseH.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLicenseH.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblLicenseH.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLicenseH.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLicenseH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblLicenseH.Location = New System.Drawing.Point(476, 56)
        Me.lblLicenseH.Name = "lblLicenseH"
        Me.lblLicenseH.Size = New System.Drawing.Size(65, 22)
        Me.lblLicenseH.TabIndex = 56
        Me.lblLicenseH.Text = "1"
        Me.lblLicenseH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLicenseD
        '
        Me.lblLicenseD.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLicenseD.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblLicenseD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLicenseD.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLicenseD.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblLicenseD.Location = New System.Drawing.Point(405, 56)
        Me.lblLicenseD.Name = "lblLicenseD"
        Me.lblLicenseD.Size = New System.Drawing.Size(65, 22)
        Me.lblLicenseD.TabIndex = 57
        Me.lblLicenseD.Text = "1"
        Me.lblLicenseD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblActive
        '
        Me.lblActive.BackColor = System.Drawing.Color.Transparent
        Me.lblActive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblActive.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActive.ForeColor = System.Drawing.Color.Thistle
        Me.lblActive.Location = New System.Drawing.Point(94, 87)
        Me.lblActive.Name = "lblActive"
        Me.lblActive.Size = New System.Drawing.Size(449, 32)
        Me.lblActive.TabIndex = 60
        Me.lblActive.Text = "Your license code is currently active"
        Me.lblActive.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblActive.Visible = False
        '
        'btnActivate
        '
        Me.btnActivate.BackColor = System.Drawing.Color.Transparent
        Me.btnActivate.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.btnActivate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.btnActivate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnActivate.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnActivate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnActivate.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnActivate.Location = New System.Drawing.Point(96, 86)
        Me.btnActivate.Name = "btnActivate"
        Me.btnActivate.Size = New System.Drawing.Size(445, 34)
        Me.btnActivate.TabIndex = 59
        Me.btnActivate.Text = "Activate your licence"
        Me.btnActivate.UseVisualStyleBackColor = False
        '
        'pboxStatus
        '
        Me.pboxStatus.BackColor = System.Drawing.Color.Transparent
        Me.pboxStatus.BackgroundImage = My.Resources.Resources.decrypted9
        Me.pboxStatus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pboxStatus.Location = New System.Drawing.Point(18, 55)
        Me.pboxStatus.Name = "pboxStatus"
        Me.pboxStatus.Size = New System.Drawing.Size(66, 61)
        Me.pboxStatus.TabIndex = 61
        Me.pboxStatus.TabStop = False
        '
        'cmbStanzaM
        '
        Me.cmbStanzaM.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmbStanzaM.DataSource = Me.CamereBindingSource
        Me.cmbStanzaM.DisplayMember = "nome"
        Me.cmbStanzaM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStanzaM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbStanzaM.ForeColor = System.Drawing.Color.Blue
        Me.cmbStanzaM.FormattingEnabled = True
        Me.cmbStanzaM.Location = New System.Drawing.Point(253, 140)
        Me.cmbStanzaM.Name = "cmbStanzaM"
        Me.cmbStanzaM.Size = New System.Drawing.Size(195, 24)
        Me.cmbStanzaM.TabIndex = 64
        Me.cmbStanzaM.ValueMember = "codStanza"
        '
        'CamereBindingSource
        '
        Me.CamereBindingSource.DataMember = "Camere"
        Me.CamereBindingSource.DataSource = Me.HSEdbDataSet
        '
        'HSEdbDataSet
        '
        Me.HSEdbDataSet.DataSetName = "HSEdbDataSet"
        Me.HSEdbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cmbAreaM
        '
        Me.cmbAreaM.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmbAreaM.DataSource = Me.AreeTotaliBindingSource
        Me.cmbAreaM.DisplayMember = "nome"
        Me.cmbAreaM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAreaM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAreaM.ForeColor = System.Drawing.Color.Blue
        Me.cmbAreaM.FormattingEnabled = True
        Me.cmbAreaM.Location = New System.Drawing.Point(253, 168)
        Me.cmbAreaM.Name = "cmbAreaM"
        Me.cmbAreaM.Size = New System.Drawing.Size(195, 24)
        Me.cmbAreaM.TabIndex = 65
        Me.cmbAreaM.ValueMember = "IDbitmap"
        '
        'AreeTotaliBindingSource
        '
        Me.AreeTotaliBindingSource.DataMember = "AreeTotali"
        Me.AreeTotaliBindingSource.DataSource = Me.HSEdbDataSet
        Me.AreeTotaliBindingSource.Filter = "usato = true"
        '
        'AreeComuniBindingSource
        '
        Me.AreeComuniBindingSource.DataMember = "AreeComuni"
        Me.AreeComuniBindingSource.DataSource = Me.HSEdbDataSet
        Me.AreeComuniBindingSource.Filter = "nome <> ''"
        '
        'cmbAccessoM
        '
        Me.cmbAccessoM.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmbAccessoM.DataSource = Me.AccessiBindingSource
        Me.cmbAccessoM.DisplayMember = "nome"
        Me.cmbAccessoM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAccessoM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAccessoM.ForeColor = System.Drawing.Color.Blue
        Me.cmbAccessoM.FormattingEnabled = True
        Me.cmbAccessoM.Location = New System.Drawing.Point(253, 196)
        Me.cmbAccessoM.Name = "cmbAccessoM"
        Me.cmbAccessoM.Size = New System.Drawing.Size(195, 24)
        Me.cmbAccessoM.TabIndex = 66
        Me.cmbAccessoM.ValueMember = "IDAccScalare"
        '
        'AccessiBindingSource
        '
        Me.AccessiBindingSource.DataMember = "Accessi"
        Me.AccessiBindingSource.DataSource = Me.HSEdbDataSet
        Me.AccessiBindingSource.Filter = "usato = true"
        '
        'lblLuceCameraM
        '
        Me.lblLuceCameraM.BackColor = System.Drawing.Color.Transparent
        Me.lblLuceCameraM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLuceCameraM.ForeColor = System.Drawing.Color.LawnGreen
        Me.lblLuceCameraM.Location = New System.Drawing.Point(228, 325)
        Me.lblLuceCameraM.Name = "lblLuceCameraM"
        Me.lblLuceCameraM.Size = New System.Drawing.Size(150, 18)
        Me.lblLuceCameraM.TabIndex = 68
        Me.lblLuceCameraM.Text = "Luce camera spenta"
        Me.lblLuceCameraM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCortesiaM
        '
        Me.lblCortesiaM.BackColor = System.Drawing.Color.Transparent
        Me.lblCortesiaM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCortesiaM.ForeColor = System.Drawing.Color.LawnGreen
        Me.lblCortesiaM.Location = New System.Drawing.Point(14, 290)
        Me.lblCortesiaM.Name = "lblCortesiaM"
        Me.lblCortesiaM.Size = New System.Drawing.Size(135, 18)
        Me.lblCortesiaM.TabIndex = 67
        Me.lblCortesiaM.Text = "Luce di cortesia"
        Me.lblCortesiaM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSerraturaM
        '
        Me.lblSerraturaM.BackColor = System.Drawing.Color.Transparent
        Me.lblSerraturaM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSerraturaM.ForeColor = System.Drawing.Color.LawnGreen
        Me.lblSerraturaM.Location = New System.Drawing.Point(14, 316)
        Me.lblSerraturaM.Name = "lblSerraturaM"
        Me.lblSerraturaM.Size = New System.Drawing.Size(135, 18)
        Me.lblSerraturaM.TabIndex = 70
        Me.lblSerraturaM.Text = "Elettroserratura"
        Me.lblSerraturaM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblClimaOffM
        '
        Me.lblClimaOffM.BackColor = System.Drawing.Color.Transparent
        Me.lblClimaOffM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClimaOffM.ForeColor = System.Drawing.Color.LawnGreen
        Me.lblClimaOffM.Location = New System.Drawing.Point(228, 295)
        Me.lblClimaOffM.Name = "lblClimaOffM"
        Me.lblClimaOffM.Size = New System.Drawing.Size(150, 18)
        Me.lblClimaOffM.TabIndex = 69
        Me.lblClimaOffM.Text = "Clima spento"
        Me.lblClimaOffM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'numCortesiaM
        '
        Me.numCortesiaM.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.numCortesiaM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numCortesiaM.ForeColor = System.Drawing.Color.Blue
        Me.numCortesiaM.Location = New System.Drawing.Point(154, 288)
        Me.numCortesiaM.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numCortesiaM.Name = "numCortesiaM"
        Me.numCortesiaM.Size = New System.Drawing.Size(63, 22)
        Me.numCortesiaM.TabIndex = 71
        Me.numCortesiaM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'numSerraturaM
        '
        Me.numSerraturaM.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.numSerraturaM.DecimalPlaces = 1
        Me.numSerraturaM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numSerraturaM.ForeColor = System.Drawing.Color.Blue
        Me.numSerraturaM.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.numSerraturaM.Location = New System.Drawing.Point(154, 314)
        Me.numSerraturaM.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.numSerraturaM.Name = "numSerraturaM"
        Me.numSerraturaM.Size = New System.Drawing.Size(63, 22)
        Me.numSerraturaM.TabIndex = 72
        Me.numSerraturaM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'numLuceCameraM
        '
        Me.numLuceCameraM.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.numLuceCameraM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numLuceCameraM.ForeColor = System.Drawing.Color.Blue
        Me.numLuceCameraM.Location = New System.Drawing.Point(383, 323)
        Me.numLuceCameraM.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numLuceCameraM.Name = "numLuceCameraM"
        Me.numLuceCameraM.Size = New System.Drawing.Size(60, 22)
        Me.numLuceCameraM.TabIndex = 74
        Me.numLuceCameraM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'numClimaOffM
        '
        Me.numClimaOffM.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.numClimaOffM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numClimaOffM.ForeColor = System.Drawing.Color.Blue
        Me.numClimaOffM.Location = New System.Drawing.Point(383, 295)
        Me.numClimaOffM.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.numClimaOffM.Name = "numClimaOffM"
        Me.numClimaOffM.Size = New System.Drawing.Size(60, 22)
        Me.numClimaOffM.TabIndex = 73
        Me.numClimaOffM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.numClimaOffM.Value = New Decimal(New Integer() {255, 0, 0, 0})
        '
        'chkLuciOnM
        '
        Me.chkLuciOnM.BackColor = System.Drawing.Color.Transparent
        Me.chkLuciOnM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLuciOnM.ForeColor = System.Drawing.Color.LawnGreen
        Me.chkLuciOnM.Location = New System.Drawing.Point(19, 341)
        Me.chkLuciOnM.Name = "chkLuciOnM"
        Me.chkLuciOnM.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkLuciOnM.Size = New System.Drawing.Size(198, 18)
        Me.chkLuciOnM.TabIndex = 76
        Me.chkLuciOnM.Text = "Accensione luce camera"
        Me.chkLuciOnM.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(14, 267)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(212, 18)
        Me.Label1.TabIndex = 77
        Me.Label1.Text = "Tiempos a la entrada (segundos)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Yellow
        Me.Label2.Location = New System.Drawing.Point(227, 267)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(216, 18)
        Me.Label2.TabIndex = 78
        Me.Label2.Text = "Ritardi in uscita (secondi)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnReload
        '
        Me.btnReload.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnReload.BackColor = System.Drawing.Color.Transparent
        Me.btnReload.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnReload.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnReload.FlatAppearance.BorderSize = 0
        Me.btnReload.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnReload.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnReload.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReload.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReload.ForeColor = System.Drawing.Color.Lime
        Me.btnReload.Image = My.Resources.Resources.refresh
        Me.btnReload.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnReload.Location = New System.Drawing.Point(4, 378)
        Me.btnReload.Name = "btnReload"
        Me.btnReload.Size = New System.Drawing.Size(92, 72)
        Me.btnReload.TabIndex = 79
        Me.btnReload.Text = "Rileggi"
        Me.btnReload.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnReload.UseVisualStyleBackColor = True
        '
        'AreeComuniTableAdapter
        '
        Me.AreeComuniTableAdapter.ClearBeforeFill = True
        '
        'AccessiTableAdapter
        '
        Me.AccessiTableAdapter.ClearBeforeFill = True
        '
        'numProssimoClienteM
        '
        Me.numProssimoClienteM.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.numProssimoClienteM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numProssimoClienteM.ForeColor = System.Drawing.Color.Blue
        Me.numProssimoClienteM.Location = New System.Drawing.Point(356, 225)
        Me.numProssimoClienteM.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numProssimoClienteM.Name = "numProssimoClienteM"
        Me.numProssimoClienteM.Size = New System.Drawing.Size(92, 22)
        Me.numProssimoClienteM.TabIndex = 81
        Me.numProssimoClienteM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblProssimoClienteM
        '
        Me.lblProssimoClienteM.BackColor = System.Drawing.Color.Transparent
        Me.lblProssimoClienteM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProssimoClienteM.ForeColor = System.Drawing.Color.Lime
        Me.lblProssimoClienteM.Location = New System.Drawing.Point(16, 227)
        Me.lblProssimoClienteM.Name = "lblProssimoClienteM"
        Me.lblProssimoClienteM.Size = New System.Drawing.Size(334, 18)
        Me.lblProssimoClienteM.TabIndex = 80
        Me.lblProssimoClienteM.Text = "Prossimo numero cliente per la stanza"
        Me.lblProssimoClienteM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tmrCheck
        '
        Me.tmrCheck.Enabled = True
        Me.tmrCheck.Interval = 500
        '
        'CamereTableAdapter
        '
        Me.CamereTableAdapter.ClearBeforeFill = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.keys2
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(453, 139)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(96, 111)
        Me.PictureBox1.TabIndex = 62
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.advancedsettings1
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(453, 266)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(96, 95)
        Me.PictureBox2.TabIndex = 63
        Me.PictureBox2.TabStop = False
        '
        'AreeGhostBindingSource
        '
        Me.AreeGhostBindingSource.DataMember = "AreeGhost"
        Me.AreeGhostBindingSource.DataSource = Me.HSEdbDataSet
        Me.AreeGhostBindingSource.Filter = "usato = true"
        '
        'AreeGhostTableAdapter
        '
        Me.AreeGhostTableAdapter.ClearBeforeFill = True
        '
        'AreeTotaliTableAdapter
        '
        Me.AreeTotaliTableAdapter.ClearBeforeFill = True
        '
        'frmMaster
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(566, 460)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.numProssimoClienteM)
        Me.Controls.Add(Me.lblProssimoClienteM)
        Me.Controls.Add(Me.btnReload)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.chkLuciOnM)
        Me.Controls.Add(Me.numLuceCameraM)
        Me.Controls.Add(Me.numClimaOffM)
        Me.Controls.Add(Me.numSerraturaM)
        Me.Controls.Add(Me.numCortesiaM)
        Me.Controls.Add(Me.lblSerraturaM)
        Me.Controls.Add(Me.lblClimaOffM)
        Me.Controls.Add(Me.lblLuceCameraM)
        Me.Controls.Add(Me.lblCortesiaM)
        Me.Controls.Add(Me.cmbAccessoM)
        Me.Controls.Add(Me.cmbAreaM)
        Me.Controls.Add(Me.cmbStanzaM)
        Me.Controls.Add(Me.pboxStatus)
        Me.Controls.Add(Me.lblLicenseD)
        Me.Controls.Add(Me.lblLicenseH)
        Me.Controls.Add(Me.lblNumAvail)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblCodice)
        Me.Controls.Add(Me.lblAvailable)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.lblActive)
        Me.Controls.Add(Me.btnActivate)
        Me.Controls.Add(Me.lblAccessoM)
        Me.Controls.Add(Me.lblAreaM)
        Me.Controls.Add(Me.lblStanzaM)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MinimumSize = New System.Drawing.Size(566, 460)
        Me.Name = "frmMaster"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.pboxStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CamereBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HSEdbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CamereBindingSource.Sort = "codStanza"
        CType(Me.AreeTotaliBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AreeComuniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AreeComuniBindingSource.Sort = "IDAreaCom"
        CType(Me.AccessiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AccessiBindingSource.Sort = "IDAccScalare"
        CType(Me.numCortesiaM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSerraturaM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLuceCameraM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numClimaOffM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numProssimoClienteM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AreeGhostBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents lblAccessoM As System.Windows.Forms.Label
    Friend WithEvents lblAreaM As System.Windows.Forms.Label
    Friend WithEvents lblStanzaM As System.Windows.Forms.Label
    Friend WithEvents lblCodice As System.Windows.Forms.Label
    Friend WithEvents lblAvailable As System.Windows.Forms.Label
    Friend WithEvents lblNumAvail As System.Windows.Forms.Label
    Friend WithEvents lblLicenseH As System.Windows.Forms.Label
    Friend WithEvents lblLicenseD As System.Windows.Forms.Label
    Friend WithEvents lblActive As System.Windows.Forms.Label
    Friend WithEvents btnActivate As System.Windows.Forms.Button
    Friend WithEvents pboxStatus As System.Windows.Forms.PictureBox
    Friend WithEvents cmbStanzaM As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAreaM As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAccessoM As System.Windows.Forms.ComboBox
    Friend WithEvents lblLuceCameraM As System.Windows.Forms.Label
    Friend WithEvents lblCortesiaM As System.Windows.Forms.Label
    Friend WithEvents lblSerraturaM As System.Windows.Forms.Label
    Friend WithEvents lblClimaOffM As System.Windows.Forms.Label
    Friend WithEvents numCortesiaM As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSerraturaM As System.Windows.Forms.NumericUpDown
    Friend WithEvents numLuceCameraM As System.Windows.Forms.NumericUpDown
    Friend WithEvents numClimaOffM As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkLuciOnM As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnReload As System.Windows.Forms.Button
    Friend WithEvents HSEdbDataSet As TORVITIA.HSEdbDataSet
    Friend WithEvents AreeComuniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AreeComuniTableAdapter As TORVITIA.HSEdbDataSetTableAdapters.AreeComuniTableAdapter
    Friend WithEvents AccessiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccessiTableAdapter As TORVITIA.HSEdbDataSetTableAdapters.AccessiTableAdapter
    Friend WithEvents numProssimoClienteM As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblProssimoClienteM As System.Windows.Forms.Label
    Friend WithEvents tmrCheck As System.Windows.Forms.Timer
    Friend WithEvents CamereBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CamereTableAdapter As TORVITIA.HSEdbDataSetTableAdapters.CamereTableAdapter
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents AreeGhostBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AreeGhostTableAdapter As TORVITIA.HSEdbDataSetTableAdapters.AreeGhostTableAdapter
    Friend WithEvents AreeTotaliBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AreeTotaliTableAdapter As TORVITIA.HSEdbDataSetTableAdapters.AreeTotaliTableAdapter
End Class
