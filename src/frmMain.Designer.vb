<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim ListViewGroup1 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Piani", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup2 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Aree Comuni", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup3 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Accessi Scalare", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup4 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("Aree Riservate", System.Windows.Forms.HorizontalAlignment.Left)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim ListViewGroup5 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("ListViewGroup", System.Windows.Forms.HorizontalAlignment.Left)
        Me.lblHotel = New System.Windows.Forms.Label()
        Me.lstView = New System.Windows.Forms.ListView()
        Me.imgList = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnReport = New System.Windows.Forms.Button()
        Me.btnEmployees = New System.Windows.Forms.Button()
        Me.btnLogout = New System.Windows.Forms.Button()
        Me.btnConfig = New System.Windows.Forms.Button()
        Me.btnDetails = New System.Windows.Forms.Button()
        Me.btnCheckOut = New System.Windows.Forms.Button()
        Me.btnCheckIn = New System.Windows.Forms.Button()
        Me.btnRegistry = New System.Windows.Forms.Button()
        Me.tmrPoll = New System.Windows.Forms.Timer(Me.components)
        Me.tsmImpostazioni = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmSeriale = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmLingua = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmLingua1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmLingua2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmLingua3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmPiani = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmAreeComuni = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmAreeRiservate = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmAreePagamento = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmCamere = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmDatiHotel = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmAiuto = New System.Windows.Forms.ToolStripMenuItem()
        Me.pbxCard = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.pnlHotelImg = New System.Windows.Forms.Panel()
        Me.initConfBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HSEdbDataSet = New TORVITIA.HSEdbDataSet()
        Me.InitConfTableAdapter = New TORVITIA.HSEdbDataSetTableAdapters.InitConfTableAdapter()
        Me.LinguaMenuBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LinguaMenuTableAdapter = New TORVITIA.HSEdbDataSetTableAdapters.LinguaMenuTableAdapter()
        Me.mnu = New System.Windows.Forms.MenuStrip()
        Me.tsmAggiorna = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmAperturePorta = New System.Windows.Forms.ToolStripMenuItem()
        Me.sstrip = New System.Windows.Forms.StatusStrip()
        Me.strpProg = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lstViewRoom = New System.Windows.Forms.ListView()
        Me.btnCloseRoomView = New System.Windows.Forms.Button()
        Me.imgCard = New System.Windows.Forms.ImageList(Me.components)
        Me.grpHotel = New System.Windows.Forms.GroupBox()
        Me.txtLibereH = New System.Windows.Forms.Label()
        Me.txtOccupateH = New System.Windows.Forms.Label()
        Me.lblLibereH = New System.Windows.Forms.Label()
        Me.lblOccupateH = New System.Windows.Forms.Label()
        Me.grpFloor = New System.Windows.Forms.GroupBox()
        Me.txtLibereF = New System.Windows.Forms.Label()
        Me.txtOccupateF = New System.Windows.Forms.Label()
        Me.lblLibereF = New System.Windows.Forms.Label()
        Me.lblOccupateF = New System.Windows.Forms.Label()
        Me.lblUser = New System.Windows.Forms.Label()
        Me.lblCard = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtCard = New System.Windows.Forms.Label()
        Me.txtUser = New System.Windows.Forms.Label()
        Me.lblAdd1 = New System.Windows.Forms.Label()
        Me.lblAdd2 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.pbxClose = New System.Windows.Forms.PictureBox()
        Me.pbxMaximize = New System.Windows.Forms.PictureBox()
        Me.pbxMinimize = New System.Windows.Forms.PictureBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.ContextMnuRoom = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tscmLibera = New System.Windows.Forms.ToolStripMenuItem()
        Me.tscmAnnulla = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel3.SuspendLayout()
        CType(Me.pbxCard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.initConfBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HSEdbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinguaMenuBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnu.SuspendLayout()
        Me.grpHotel.SuspendLayout()
        Me.grpFloor.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.pbxClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMaximize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMinimize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMnuRoom.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblHotel
        '
        Me.lblHotel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblHotel.BackColor = System.Drawing.Color.Red
        Me.lblHotel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHotel.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHotel.ForeColor = System.Drawing.Color.White
        Me.lblHotel.Location = New System.Drawing.Point(269, 681)
        Me.lblHotel.Name = "lblHotel"
        Me.lblHotel.Size = New System.Drawing.Size(602, 36)
        Me.lblHotel.TabIndex = 0
        Me.lblHotel.Text = "Hotel Esempio"
        Me.lblHotel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lstView
        '
        Me.lstView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstView.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lstView.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstView.GridLines = True
        ListViewGroup1.Header = "Piani"
        ListViewGroup1.Name = "Piani"
        ListViewGroup2.Header = "Aree Comuni"
        ListViewGroup2.Name = "Aree Comuni"
        ListViewGroup3.Header = "Accessi Scalare"
        ListViewGroup3.Name = "Accessi Scalare"
        ListViewGroup4.Header = "Aree Riservate"
        ListViewGroup4.Name = "Aree Riservate"
        Me.lstView.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup1, ListViewGroup2, ListViewGroup3, ListViewGroup4})
        Me.lstView.LabelEdit = True
        Me.lstView.LargeImageList = Me.imgList
        Me.lstView.Location = New System.Drawing.Point(269, 176)
        Me.lstView.MultiSelect = False
        Me.lstView.Name = "lstView"
        Me.lstView.Size = New System.Drawing.Size(602, 503)
        Me.lstView.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lstView.TabIndex = 2
        Me.lstView.UseCompatibleStateImageBehavior = False
        '
        'imgList
        '
        Me.imgList.ImageStream = CType(resources.GetObject("imgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgList.TransparentColor = System.Drawing.Color.Transparent
        Me.imgList.Images.SetKeyName(0, "libera.png")
        Me.imgList.Images.SetKeyName(1, "lst_Floor.png")
        Me.imgList.Images.SetKeyName(2, "lst_AreeComuni.png")
        Me.imgList.Images.SetKeyName(3, "lst_Accessi.png")
        Me.imgList.Images.SetKeyName(4, "Delete_32x32.png")
        Me.imgList.Images.SetKeyName(5, "Check_32x32.png")
        Me.imgList.Images.SetKeyName(6, "PassaggiG.png")
        Me.imgList.Images.SetKeyName(7, "wireless.png")
        Me.imgList.Images.SetKeyName(8, "CardNotInit.png")
        Me.imgList.Images.SetKeyName(9, "CardReInit.png")
        Me.imgList.Images.SetKeyName(10, "CardKO.png")
        Me.imgList.Images.SetKeyName(11, "icontexto-webdev-user-048x048.png")
        Me.imgList.Images.SetKeyName(12, "icontexto-webdev-money-128x128.png")
        Me.imgList.Images.SetKeyName(13, "money.png")
        Me.imgList.Images.SetKeyName(14, "icontexto-webdev-home-048x048.png")
        Me.imgList.Images.SetKeyName(15, "groupofusers.png")
        Me.imgList.Images.SetKeyName(16, "home.png")
        Me.imgList.Images.SetKeyName(17, "affittata.png")
        Me.imgList.Images.SetKeyName(18, "lst_AreeGhost.png")
        Me.imgList.Images.SetKeyName(19, "DoorG.png")
        Me.imgList.Images.SetKeyName(20, "DoorO.png")
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel3.Controls.Add(Me.btnReport)
        Me.Panel3.Controls.Add(Me.btnEmployees)
        Me.Panel3.Controls.Add(Me.btnLogout)
        Me.Panel3.Controls.Add(Me.btnConfig)
        Me.Panel3.Controls.Add(Me.btnDetails)
        Me.Panel3.Controls.Add(Me.btnCheckOut)
        Me.Panel3.Controls.Add(Me.btnCheckIn)
        Me.Panel3.Controls.Add(Me.btnRegistry)
        Me.Panel3.Location = New System.Drawing.Point(5, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1004, 86)
        Me.Panel3.TabIndex = 8
        '
        'btnReport
        '
        Me.btnReport.BackColor = System.Drawing.Color.Transparent
        Me.btnReport.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnReport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnReport.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnReport.FlatAppearance.BorderSize = 0
        Me.btnReport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnReport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReport.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReport.ForeColor = System.Drawing.Color.Orange
        Me.btnReport.Image = Global.TORVITIA.My.Resources.Resources.printer
        Me.btnReport.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnReport.Location = New System.Drawing.Point(114, 5)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(113, 82)
        Me.btnReport.TabIndex = 10
        Me.btnReport.Text = "Operaciones"
        Me.btnReport.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnReport.UseVisualStyleBackColor = False
        '
        'btnEmployees
        '
        Me.btnEmployees.BackColor = System.Drawing.Color.Transparent
        Me.btnEmployees.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnEmployees.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEmployees.Enabled = False
        Me.btnEmployees.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnEmployees.FlatAppearance.BorderSize = 0
        Me.btnEmployees.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnEmployees.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnEmployees.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEmployees.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEmployees.ForeColor = System.Drawing.Color.Turquoise
        Me.btnEmployees.Image = Global.TORVITIA.My.Resources.Resources.groupofusers
        Me.btnEmployees.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnEmployees.Location = New System.Drawing.Point(262, 4)
        Me.btnEmployees.Name = "btnEmployees"
        Me.btnEmployees.Size = New System.Drawing.Size(105, 82)
        Me.btnEmployees.TabIndex = 9
        Me.btnEmployees.Text = "Personale"
        Me.btnEmployees.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnEmployees.UseVisualStyleBackColor = False
        '
        'btnLogout
        '
        Me.btnLogout.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLogout.BackColor = System.Drawing.Color.Transparent
        Me.btnLogout.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnLogout.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLogout.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnLogout.FlatAppearance.BorderSize = 0
        Me.btnLogout.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnLogout.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnLogout.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLogout.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLogout.ForeColor = System.Drawing.Color.Orange
        Me.btnLogout.Image = Global.TORVITIA.My.Resources.Resources.lock
        Me.btnLogout.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnLogout.Location = New System.Drawing.Point(897, 4)
        Me.btnLogout.Name = "btnLogout"
        Me.btnLogout.Size = New System.Drawing.Size(105, 82)
        Me.btnLogout.TabIndex = 8
        Me.btnLogout.Text = "Logout"
        Me.btnLogout.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnLogout.UseVisualStyleBackColor = False
        '
        'btnConfig
        '
        Me.btnConfig.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnConfig.BackColor = System.Drawing.Color.Transparent
        Me.btnConfig.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnConfig.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnConfig.Enabled = False
        Me.btnConfig.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnConfig.FlatAppearance.BorderSize = 0
        Me.btnConfig.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnConfig.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnConfig.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConfig.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConfig.ForeColor = System.Drawing.Color.Orange
        Me.btnConfig.Image = Global.TORVITIA.My.Resources.Resources.configure
        Me.btnConfig.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnConfig.Location = New System.Drawing.Point(790, 4)
        Me.btnConfig.Name = "btnConfig"
        Me.btnConfig.Size = New System.Drawing.Size(105, 82)
        Me.btnConfig.TabIndex = 6
        Me.btnConfig.Text = "Configura"
        Me.btnConfig.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnConfig.UseVisualStyleBackColor = False
        '
        'btnDetails
        '
        Me.btnDetails.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDetails.BackColor = System.Drawing.Color.Transparent
        Me.btnDetails.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDetails.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDetails.Enabled = False
        Me.btnDetails.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnDetails.FlatAppearance.BorderSize = 0
        Me.btnDetails.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnDetails.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnDetails.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDetails.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDetails.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnDetails.Image = CType(resources.GetObject("btnDetails.Image"), System.Drawing.Image)
        Me.btnDetails.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDetails.Location = New System.Drawing.Point(626, 4)
        Me.btnDetails.Name = "btnDetails"
        Me.btnDetails.Size = New System.Drawing.Size(105, 82)
        Me.btnDetails.TabIndex = 5
        Me.btnDetails.Text = "Dettagli"
        Me.btnDetails.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnDetails.UseVisualStyleBackColor = False
        '
        'btnCheckOut
        '
        Me.btnCheckOut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCheckOut.BackColor = System.Drawing.Color.Transparent
        Me.btnCheckOut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCheckOut.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCheckOut.Enabled = False
        Me.btnCheckOut.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnCheckOut.FlatAppearance.BorderSize = 0
        Me.btnCheckOut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnCheckOut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnCheckOut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCheckOut.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCheckOut.ForeColor = System.Drawing.Color.Red
        Me.btnCheckOut.Image = CType(resources.GetObject("btnCheckOut.Image"), System.Drawing.Image)
        Me.btnCheckOut.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCheckOut.Location = New System.Drawing.Point(518, 4)
        Me.btnCheckOut.Name = "btnCheckOut"
        Me.btnCheckOut.Size = New System.Drawing.Size(105, 82)
        Me.btnCheckOut.TabIndex = 4
        Me.btnCheckOut.Text = "Check-OUT"
        Me.btnCheckOut.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCheckOut.UseVisualStyleBackColor = False
        '
        'btnCheckIn
        '
        Me.btnCheckIn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCheckIn.BackColor = System.Drawing.Color.Transparent
        Me.btnCheckIn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCheckIn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCheckIn.Enabled = False
        Me.btnCheckIn.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnCheckIn.FlatAppearance.BorderSize = 0
        Me.btnCheckIn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnCheckIn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnCheckIn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCheckIn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCheckIn.ForeColor = System.Drawing.Color.Lime
        Me.btnCheckIn.Image = CType(resources.GetObject("btnCheckIn.Image"), System.Drawing.Image)
        Me.btnCheckIn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCheckIn.Location = New System.Drawing.Point(411, 4)
        Me.btnCheckIn.Name = "btnCheckIn"
        Me.btnCheckIn.Size = New System.Drawing.Size(105, 82)
        Me.btnCheckIn.TabIndex = 3
        Me.btnCheckIn.Text = "Check-IN"
        Me.btnCheckIn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCheckIn.UseVisualStyleBackColor = False
        '
        'btnRegistry
        '
        Me.btnRegistry.BackColor = System.Drawing.Color.Transparent
        Me.btnRegistry.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnRegistry.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRegistry.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.btnRegistry.FlatAppearance.BorderSize = 0
        Me.btnRegistry.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnRegistry.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnRegistry.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRegistry.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRegistry.ForeColor = System.Drawing.Color.Orange
        Me.btnRegistry.Image = Global.TORVITIA.My.Resources.Resources.textfile
        Me.btnRegistry.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnRegistry.Location = New System.Drawing.Point(3, 4)
        Me.btnRegistry.Name = "btnRegistry"
        Me.btnRegistry.Size = New System.Drawing.Size(105, 82)
        Me.btnRegistry.TabIndex = 2
        Me.btnRegistry.Text = "Anagrafica"
        Me.btnRegistry.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnRegistry.UseVisualStyleBackColor = False
        '
        'tmrPoll
        '
        Me.tmrPoll.Enabled = True
        Me.tmrPoll.Interval = 250
        '
        'tsmImpostazioni
        '
        Me.tsmImpostazioni.BackColor = System.Drawing.Color.Transparent
        Me.tsmImpostazioni.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmSeriale, Me.tsmLingua, Me.ToolStripSeparator1, Me.tsmPiani, Me.tsmAreeComuni, Me.tsmAreeRiservate, Me.tsmAreePagamento, Me.tsmCamere, Me.ToolStripSeparator2, Me.tsmDatiHotel})
        Me.tsmImpostazioni.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsmImpostazioni.ForeColor = System.Drawing.Color.DodgerBlue
        Me.tsmImpostazioni.Image = Global.TORVITIA.My.Resources.Resources.configure
        Me.tsmImpostazioni.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsmImpostazioni.Name = "tsmImpostazioni"
        Me.tsmImpostazioni.Size = New System.Drawing.Size(149, 58)
        Me.tsmImpostazioni.Text = "Impostazioni"
        '
        'tsmSeriale
        '
        Me.tsmSeriale.Image = Global.TORVITIA.My.Resources.Resources.input_devices_settings10
        Me.tsmSeriale.Name = "tsmSeriale"
        Me.tsmSeriale.Size = New System.Drawing.Size(210, 38)
        Me.tsmSeriale.Text = "Seriale"
        '
        'tsmLingua
        '
        Me.tsmLingua.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmLingua1, Me.tsmLingua2, Me.tsmLingua3})
        Me.tsmLingua.Image = Global.TORVITIA.My.Resources.Resources.weboptions32
        Me.tsmLingua.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsmLingua.Name = "tsmLingua"
        Me.tsmLingua.Size = New System.Drawing.Size(210, 38)
        Me.tsmLingua.Text = "Lingua"
        '
        'tsmLingua1
        '
        Me.tsmLingua1.Image = Global.TORVITIA.My.Resources.Resources.Italy
        Me.tsmLingua1.Name = "tsmLingua1"
        Me.tsmLingua1.Size = New System.Drawing.Size(131, 22)
        Me.tsmLingua1.Text = "Lingua 1"
        '
        'tsmLingua2
        '
        Me.tsmLingua2.Image = Global.TORVITIA.My.Resources.Resources.UK
        Me.tsmLingua2.Name = "tsmLingua2"
        Me.tsmLingua2.Size = New System.Drawing.Size(131, 22)
        Me.tsmLingua2.Text = "Lingua 2"
        '
        'tsmLingua3
        '
        Me.tsmLingua3.Image = Global.TORVITIA.My.Resources.Resources.Spain
        Me.tsmLingua3.Name = "tsmLingua3"
        Me.tsmLingua3.Size = New System.Drawing.Size(131, 22)
        Me.tsmLingua3.Text = "Lingua 3"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(207, 6)
        '
        'tsmPiani
        '
        Me.tsmPiani.Image = Global.TORVITIA.My.Resources.Resources.lst_Floors
        Me.tsmPiani.Name = "tsmPiani"
        Me.tsmPiani.Size = New System.Drawing.Size(210, 38)
        Me.tsmPiani.Text = "Piani"
        '
        'tsmAreeComuni
        '
        Me.tsmAreeComuni.Image = Global.TORVITIA.My.Resources.Resources.lst_AreeComuni
        Me.tsmAreeComuni.Name = "tsmAreeComuni"
        Me.tsmAreeComuni.Size = New System.Drawing.Size(210, 38)
        Me.tsmAreeComuni.Text = "Aree Comuni"
        '
        'tsmAreeRiservate
        '
        Me.tsmAreeRiservate.Image = CType(resources.GetObject("tsmAreeRiservate.Image"), System.Drawing.Image)
        Me.tsmAreeRiservate.Name = "tsmAreeRiservate"
        Me.tsmAreeRiservate.Size = New System.Drawing.Size(210, 38)
        Me.tsmAreeRiservate.Text = "Aree Riservate"
        '
        'tsmAreePagamento
        '
        Me.tsmAreePagamento.Image = Global.TORVITIA.My.Resources.Resources.lst_PayArea
        Me.tsmAreePagamento.Name = "tsmAreePagamento"
        Me.tsmAreePagamento.Size = New System.Drawing.Size(210, 38)
        Me.tsmAreePagamento.Text = "Aree a pagamento"
        '
        'tsmCamere
        '
        Me.tsmCamere.Image = Global.TORVITIA.My.Resources.Resources.Camere1
        Me.tsmCamere.Name = "tsmCamere"
        Me.tsmCamere.Size = New System.Drawing.Size(210, 38)
        Me.tsmCamere.Text = "Camere"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(207, 6)
        '
        'tsmDatiHotel
        '
        Me.tsmDatiHotel.Image = Global.TORVITIA.My.Resources.Resources.City
        Me.tsmDatiHotel.Name = "tsmDatiHotel"
        Me.tsmDatiHotel.Size = New System.Drawing.Size(210, 38)
        Me.tsmDatiHotel.Text = "Dati Hotel"
        '
        'tsmAiuto
        '
        Me.tsmAiuto.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsmAiuto.ForeColor = System.Drawing.Color.DodgerBlue
        Me.tsmAiuto.Image = Global.TORVITIA.My.Resources.Resources.wizard
        Me.tsmAiuto.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsmAiuto.Name = "tsmAiuto"
        Me.tsmAiuto.Size = New System.Drawing.Size(101, 58)
        Me.tsmAiuto.Text = "Aiuto"
        '
        'pbxCard
        '
        Me.pbxCard.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbxCard.BackColor = System.Drawing.Color.Transparent
        Me.pbxCard.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbxCard.Location = New System.Drawing.Point(957, 23)
        Me.pbxCard.Name = "pbxCard"
        Me.pbxCard.Size = New System.Drawing.Size(56, 56)
        Me.pbxCard.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbxCard.TabIndex = 13
        Me.pbxCard.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.ForeColor = System.Drawing.Color.White
        Me.Panel2.Location = New System.Drawing.Point(880, 615)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(125, 139)
        Me.Panel2.TabIndex = 1
        '
        'pnlHotelImg
        '
        Me.pnlHotelImg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlHotelImg.BackColor = System.Drawing.Color.Transparent
        Me.pnlHotelImg.BackgroundImage = CType(resources.GetObject("pnlHotelImg.BackgroundImage"), System.Drawing.Image)
        Me.pnlHotelImg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlHotelImg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlHotelImg.Location = New System.Drawing.Point(10, 176)
        Me.pnlHotelImg.Name = "pnlHotelImg"
        Me.pnlHotelImg.Size = New System.Drawing.Size(254, 481)
        Me.pnlHotelImg.TabIndex = 0
        '
        'initConfBindingSource
        '
        Me.initConfBindingSource.DataMember = "InitConf"
        Me.initConfBindingSource.DataSource = Me.HSEdbDataSet
        '
        'HSEdbDataSet
        '
        Me.HSEdbDataSet.DataSetName = "HSEdbDataSet"
        Me.HSEdbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InitConfTableAdapter
        '
        Me.InitConfTableAdapter.ClearBeforeFill = True
        '
        'LinguaMenuBindingSource
        '
        Me.LinguaMenuBindingSource.DataMember = "LinguaMenu"
        Me.LinguaMenuBindingSource.DataSource = Me.HSEdbDataSet
        '
        'LinguaMenuTableAdapter
        '
        Me.LinguaMenuTableAdapter.ClearBeforeFill = True
        '
        'mnu
        '
        Me.mnu.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.mnu.AutoSize = False
        Me.mnu.BackColor = System.Drawing.Color.Transparent
        Me.mnu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.mnu.Dock = System.Windows.Forms.DockStyle.None
        Me.mnu.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.mnu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmImpostazioni, Me.tsmAiuto, Me.tsmAggiorna, Me.tsmAperturePorta})
        Me.mnu.Location = New System.Drawing.Point(6, 19)
        Me.mnu.Name = "mnu"
        Me.mnu.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.mnu.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.mnu.Size = New System.Drawing.Size(1009, 62)
        Me.mnu.TabIndex = 14
        '
        'tsmAggiorna
        '
        Me.tsmAggiorna.Enabled = False
        Me.tsmAggiorna.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.tsmAggiorna.ForeColor = System.Drawing.Color.DodgerBlue
        Me.tsmAggiorna.Image = CType(resources.GetObject("tsmAggiorna.Image"), System.Drawing.Image)
        Me.tsmAggiorna.Name = "tsmAggiorna"
        Me.tsmAggiorna.Size = New System.Drawing.Size(159, 58)
        Me.tsmAggiorna.Text = "Aggiorna Data"
        '
        'tsmAperturePorta
        '
        Me.tsmAperturePorta.Enabled = False
        Me.tsmAperturePorta.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
        Me.tsmAperturePorta.ForeColor = System.Drawing.Color.DodgerBlue
        Me.tsmAperturePorta.Image = CType(resources.GetObject("tsmAperturePorta.Image"), System.Drawing.Image)
        Me.tsmAperturePorta.Name = "tsmAperturePorta"
        Me.tsmAperturePorta.Size = New System.Drawing.Size(160, 58)
        Me.tsmAperturePorta.Text = "Aperture porta"
        '
        'sstrip
        '
        Me.sstrip.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sstrip.AutoSize = False
        Me.sstrip.BackColor = System.Drawing.Color.Transparent
        Me.sstrip.Dock = System.Windows.Forms.DockStyle.None
        Me.sstrip.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sstrip.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.sstrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.strpProg})
        Me.sstrip.Location = New System.Drawing.Point(10, 723)
        Me.sstrip.Name = "sstrip"
        Me.sstrip.Size = New System.Drawing.Size(862, 37)
        Me.sstrip.SizingGrip = False
        Me.sstrip.TabIndex = 17
        Me.sstrip.Text = "StatusStrip1"
        '
        'strpProg
        '
        Me.strpProg.AutoSize = False
        Me.strpProg.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.strpProg.Image = Global.TORVITIA.My.Resources.Resources.AquaBall18
        Me.strpProg.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.strpProg.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.strpProg.Name = "strpProg"
        Me.strpProg.Size = New System.Drawing.Size(847, 32)
        Me.strpProg.Spring = True
        Me.strpProg.Text = "strpProg"
        Me.strpProg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lstViewRoom
        '
        Me.lstViewRoom.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstViewRoom.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lstViewRoom.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstViewRoom.ForeColor = System.Drawing.Color.Blue
        ListViewGroup5.Header = "ListViewGroup"
        ListViewGroup5.Name = "ListViewGroup1"
        Me.lstViewRoom.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup5})
        Me.lstViewRoom.LargeImageList = Me.imgList
        Me.lstViewRoom.Location = New System.Drawing.Point(269, 176)
        Me.lstViewRoom.Name = "lstViewRoom"
        Me.lstViewRoom.Size = New System.Drawing.Size(602, 503)
        Me.lstViewRoom.TabIndex = 20
        Me.lstViewRoom.UseCompatibleStateImageBehavior = False
        Me.lstViewRoom.Visible = False
        '
        'btnCloseRoomView
        '
        Me.btnCloseRoomView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCloseRoomView.BackColor = System.Drawing.Color.Transparent
        Me.btnCloseRoomView.BackgroundImage = Global.TORVITIA.My.Resources.Resources.delete
        Me.btnCloseRoomView.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCloseRoomView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCloseRoomView.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btnCloseRoomView.FlatAppearance.BorderSize = 0
        Me.btnCloseRoomView.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnCloseRoomView.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnCloseRoomView.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCloseRoomView.Location = New System.Drawing.Point(871, 175)
        Me.btnCloseRoomView.Name = "btnCloseRoomView"
        Me.btnCloseRoomView.Size = New System.Drawing.Size(30, 27)
        Me.btnCloseRoomView.TabIndex = 21
        Me.btnCloseRoomView.UseVisualStyleBackColor = False
        Me.btnCloseRoomView.Visible = False
        '
        'imgCard
        '
        Me.imgCard.ImageStream = CType(resources.GetObject("imgCard.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgCard.TransparentColor = System.Drawing.Color.Transparent
        Me.imgCard.Images.SetKeyName(0, "i00012-2.png")
        Me.imgCard.Images.SetKeyName(1, "c00028-7.png")
        Me.imgCard.Images.SetKeyName(2, "i00009-3.png")
        Me.imgCard.Images.SetKeyName(3, "i00008-3.png")
        Me.imgCard.Images.SetKeyName(4, "i00012-5.png")
        Me.imgCard.Images.SetKeyName(5, "b00001-6.png")
        Me.imgCard.Images.SetKeyName(6, "PassaggiG.png")
        Me.imgCard.Images.SetKeyName(7, "wireless.png")
        Me.imgCard.Images.SetKeyName(8, "SconosciutaR.png")
        Me.imgCard.Images.SetKeyName(9, "NonValidaR.png")
        Me.imgCard.Images.SetKeyName(10, "PassaggiO.png")
        Me.imgCard.Images.SetKeyName(11, "cancel128.png")
        '
        'grpHotel
        '
        Me.grpHotel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpHotel.BackColor = System.Drawing.Color.Transparent
        Me.grpHotel.Controls.Add(Me.txtLibereH)
        Me.grpHotel.Controls.Add(Me.txtOccupateH)
        Me.grpHotel.Controls.Add(Me.lblLibereH)
        Me.grpHotel.Controls.Add(Me.lblOccupateH)
        Me.grpHotel.Font = New System.Drawing.Font("Neuropol X Free", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpHotel.ForeColor = System.Drawing.Color.Blue
        Me.grpHotel.Location = New System.Drawing.Point(878, 435)
        Me.grpHotel.Name = "grpHotel"
        Me.grpHotel.Size = New System.Drawing.Size(126, 153)
        Me.grpHotel.TabIndex = 22
        Me.grpHotel.TabStop = False
        Me.grpHotel.Text = "Hotel"
        '
        'txtLibereH
        '
        Me.txtLibereH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLibereH.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLibereH.ForeColor = System.Drawing.Color.Green
        Me.txtLibereH.Location = New System.Drawing.Point(17, 102)
        Me.txtLibereH.Name = "txtLibereH"
        Me.txtLibereH.Size = New System.Drawing.Size(93, 39)
        Me.txtLibereH.TabIndex = 11
        Me.txtLibereH.Text = "127"
        Me.txtLibereH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtOccupateH
        '
        Me.txtOccupateH.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOccupateH.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOccupateH.ForeColor = System.Drawing.Color.OrangeRed
        Me.txtOccupateH.Location = New System.Drawing.Point(17, 38)
        Me.txtOccupateH.Name = "txtOccupateH"
        Me.txtOccupateH.Size = New System.Drawing.Size(93, 39)
        Me.txtOccupateH.TabIndex = 10
        Me.txtOccupateH.Text = "345"
        Me.txtOccupateH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLibereH
        '
        Me.lblLibereH.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLibereH.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLibereH.ForeColor = System.Drawing.Color.Green
        Me.lblLibereH.Location = New System.Drawing.Point(0, 76)
        Me.lblLibereH.Name = "lblLibereH"
        Me.lblLibereH.Size = New System.Drawing.Size(125, 24)
        Me.lblLibereH.TabIndex = 9
        Me.lblLibereH.Text = "Libere"
        Me.lblLibereH.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblOccupateH
        '
        Me.lblOccupateH.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOccupateH.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOccupateH.ForeColor = System.Drawing.Color.OrangeRed
        Me.lblOccupateH.Location = New System.Drawing.Point(0, 13)
        Me.lblOccupateH.Name = "lblOccupateH"
        Me.lblOccupateH.Size = New System.Drawing.Size(125, 22)
        Me.lblOccupateH.TabIndex = 8
        Me.lblOccupateH.Text = "Occupate"
        Me.lblOccupateH.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'grpFloor
        '
        Me.grpFloor.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpFloor.BackColor = System.Drawing.Color.Transparent
        Me.grpFloor.Controls.Add(Me.txtLibereF)
        Me.grpFloor.Controls.Add(Me.txtOccupateF)
        Me.grpFloor.Controls.Add(Me.lblLibereF)
        Me.grpFloor.Controls.Add(Me.lblOccupateF)
        Me.grpFloor.Font = New System.Drawing.Font("Neuropol X Free", 9.749999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpFloor.ForeColor = System.Drawing.Color.DodgerBlue
        Me.grpFloor.Location = New System.Drawing.Point(878, 250)
        Me.grpFloor.Name = "grpFloor"
        Me.grpFloor.Size = New System.Drawing.Size(126, 153)
        Me.grpFloor.TabIndex = 23
        Me.grpFloor.TabStop = False
        Me.grpFloor.Text = "Hotel"
        '
        'txtLibereF
        '
        Me.txtLibereF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLibereF.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLibereF.ForeColor = System.Drawing.Color.LawnGreen
        Me.txtLibereF.Location = New System.Drawing.Point(17, 102)
        Me.txtLibereF.Name = "txtLibereF"
        Me.txtLibereF.Size = New System.Drawing.Size(93, 39)
        Me.txtLibereF.TabIndex = 11
        Me.txtLibereF.Text = "127"
        Me.txtLibereF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtOccupateF
        '
        Me.txtOccupateF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOccupateF.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOccupateF.ForeColor = System.Drawing.Color.DarkOrange
        Me.txtOccupateF.Location = New System.Drawing.Point(17, 38)
        Me.txtOccupateF.Name = "txtOccupateF"
        Me.txtOccupateF.Size = New System.Drawing.Size(93, 39)
        Me.txtOccupateF.TabIndex = 10
        Me.txtOccupateF.Text = "345"
        Me.txtOccupateF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLibereF
        '
        Me.lblLibereF.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLibereF.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLibereF.ForeColor = System.Drawing.Color.LawnGreen
        Me.lblLibereF.Location = New System.Drawing.Point(0, 76)
        Me.lblLibereF.Name = "lblLibereF"
        Me.lblLibereF.Size = New System.Drawing.Size(125, 24)
        Me.lblLibereF.TabIndex = 9
        Me.lblLibereF.Text = "Libere"
        Me.lblLibereF.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblOccupateF
        '
        Me.lblOccupateF.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOccupateF.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOccupateF.ForeColor = System.Drawing.Color.DarkOrange
        Me.lblOccupateF.Location = New System.Drawing.Point(0, 13)
        Me.lblOccupateF.Name = "lblOccupateF"
        Me.lblOccupateF.Size = New System.Drawing.Size(125, 22)
        Me.lblOccupateF.TabIndex = 8
        Me.lblOccupateF.Text = "Occupate"
        Me.lblOccupateF.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblUser
        '
        Me.lblUser.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser.ForeColor = System.Drawing.Color.Gray
        Me.lblUser.Location = New System.Drawing.Point(3, 6)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Size = New System.Drawing.Size(134, 16)
        Me.lblUser.TabIndex = 0
        Me.lblUser.Text = "Nombre de Usuario"
        Me.lblUser.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCard
        '
        Me.lblCard.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCard.ForeColor = System.Drawing.Color.Gray
        Me.lblCard.Location = New System.Drawing.Point(3, 32)
        Me.lblCard.Name = "lblCard"
        Me.lblCard.Size = New System.Drawing.Size(134, 17)
        Me.lblCard.TabIndex = 1
        Me.lblCard.Text = "Card Number"
        Me.lblCard.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txtCard)
        Me.Panel1.Controls.Add(Me.txtUser)
        Me.Panel1.Controls.Add(Me.lblCard)
        Me.Panel1.Controls.Add(Me.lblUser)
        Me.Panel1.Location = New System.Drawing.Point(636, 23)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(319, 56)
        Me.Panel1.TabIndex = 27
        '
        'txtCard
        '
        Me.txtCard.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCard.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCard.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCard.ForeColor = System.Drawing.Color.Silver
        Me.txtCard.Location = New System.Drawing.Point(140, 31)
        Me.txtCard.Name = "txtCard"
        Me.txtCard.Size = New System.Drawing.Size(174, 19)
        Me.txtCard.TabIndex = 7
        Me.txtCard.Text = "Card Number"
        Me.txtCard.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtUser
        '
        Me.txtUser.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUser.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUser.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUser.ForeColor = System.Drawing.Color.Silver
        Me.txtUser.Location = New System.Drawing.Point(140, 5)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Size = New System.Drawing.Size(174, 19)
        Me.txtUser.TabIndex = 6
        Me.txtUser.Text = "Nombre de Usuario"
        Me.txtUser.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAdd1
        '
        Me.lblAdd1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblAdd1.BackColor = System.Drawing.Color.Transparent
        Me.lblAdd1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdd1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblAdd1.Location = New System.Drawing.Point(3, 2)
        Me.lblAdd1.Name = "lblAdd1"
        Me.lblAdd1.Size = New System.Drawing.Size(247, 22)
        Me.lblAdd1.TabIndex = 24
        Me.lblAdd1.Text = "Label1"
        Me.lblAdd1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAdd2
        '
        Me.lblAdd2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblAdd2.BackColor = System.Drawing.Color.Transparent
        Me.lblAdd2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdd2.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lblAdd2.Location = New System.Drawing.Point(3, 30)
        Me.lblAdd2.Name = "lblAdd2"
        Me.lblAdd2.Size = New System.Drawing.Size(247, 22)
        Me.lblAdd2.TabIndex = 25
        Me.lblAdd2.Text = "Label1"
        Me.lblAdd2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.lblAdd1)
        Me.Panel4.Controls.Add(Me.lblAdd2)
        Me.Panel4.Location = New System.Drawing.Point(10, 660)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(253, 56)
        Me.Panel4.TabIndex = 28
        '
        'pbxClose
        '
        Me.pbxClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbxClose.BackColor = System.Drawing.Color.Transparent
        Me.pbxClose.BackgroundImage = Global.TORVITIA.My.Resources.Resources.closeInactive
        Me.pbxClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbxClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbxClose.Location = New System.Drawing.Point(988, 3)
        Me.pbxClose.Name = "pbxClose"
        Me.pbxClose.Size = New System.Drawing.Size(18, 18)
        Me.pbxClose.TabIndex = 74
        Me.pbxClose.TabStop = False
        '
        'pbxMaximize
        '
        Me.pbxMaximize.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbxMaximize.BackColor = System.Drawing.Color.Transparent
        Me.pbxMaximize.BackgroundImage = Global.TORVITIA.My.Resources.Resources.maximizeInactive1
        Me.pbxMaximize.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbxMaximize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbxMaximize.Location = New System.Drawing.Point(963, 3)
        Me.pbxMaximize.Name = "pbxMaximize"
        Me.pbxMaximize.Size = New System.Drawing.Size(18, 18)
        Me.pbxMaximize.TabIndex = 73
        Me.pbxMaximize.TabStop = False
        '
        'pbxMinimize
        '
        Me.pbxMinimize.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbxMinimize.BackColor = System.Drawing.Color.Transparent
        Me.pbxMinimize.BackgroundImage = Global.TORVITIA.My.Resources.Resources.minimizeInactive
        Me.pbxMinimize.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbxMinimize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbxMinimize.Location = New System.Drawing.Point(938, 3)
        Me.pbxMinimize.Name = "pbxMinimize"
        Me.pbxMinimize.Size = New System.Drawing.Size(18, 18)
        Me.pbxMinimize.TabIndex = 75
        Me.pbxMinimize.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("Neuropol X Free", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.White
        Me.lblTitle.Location = New System.Drawing.Point(6, 3)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(936, 16)
        Me.lblTitle.TabIndex = 76
        Me.lblTitle.Text = "Label1"
        '
        'LineShape1
        '
        Me.LineShape1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LineShape1.BorderColor = System.Drawing.Color.DimGray
        Me.LineShape1.BorderWidth = 2
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 0
        Me.LineShape1.X2 = 896
        Me.LineShape1.Y1 = 719
        Me.LineShape1.Y2 = 719
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1020, 760)
        Me.ShapeContainer1.TabIndex = 77
        Me.ShapeContainer1.TabStop = False
        '
        'ContextMnuRoom
        '
        Me.ContextMnuRoom.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContextMnuRoom.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tscmLibera, Me.tscmAnnulla})
        Me.ContextMnuRoom.Name = "ContextMnuRoom"
        Me.ContextMnuRoom.ShowImageMargin = False
        Me.ContextMnuRoom.Size = New System.Drawing.Size(127, 48)
        '
        'tscmLibera
        '
        Me.tscmLibera.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tscmLibera.Name = "tscmLibera"
        Me.tscmLibera.Size = New System.Drawing.Size(126, 22)
        Me.tscmLibera.Text = "Libera stanza"
        '
        'tscmAnnulla
        '
        Me.tscmAnnulla.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tscmAnnulla.Name = "tscmAnnulla"
        Me.tscmAnnulla.Size = New System.Drawing.Size(126, 22)
        Me.tscmAnnulla.Text = "Annulla"
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel5.BackColor = System.Drawing.Color.Silver
        Me.Panel5.Controls.Add(Me.Panel3)
        Me.Panel5.Location = New System.Drawing.Point(3, 80)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1014, 94)
        Me.Panel5.TabIndex = 78
        '
        'frmMain
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1020, 760)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.lstViewRoom)
        Me.Controls.Add(Me.pbxMinimize)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.pbxClose)
        Me.Controls.Add(Me.pbxMaximize)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.lblHotel)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.btnCloseRoomView)
        Me.Controls.Add(Me.grpFloor)
        Me.Controls.Add(Me.grpHotel)
        Me.Controls.Add(Me.pbxCard)
        Me.Controls.Add(Me.pnlHotelImg)
        Me.Controls.Add(Me.mnu)
        Me.Controls.Add(Me.sstrip)
        Me.Controls.Add(Me.lstView)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.mnu
        Me.MinimumSize = New System.Drawing.Size(1020, 760)
        Me.Name = "frmMain"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SFW-ALB04 - Hotel Suite Easy"
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel3.ResumeLayout(False)
        CType(Me.pbxCard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.initConfBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HSEdbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinguaMenuBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mnu.ResumeLayout(False)
        Me.mnu.PerformLayout()
        Me.grpHotel.ResumeLayout(False)
        Me.grpFloor.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        CType(Me.pbxClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMaximize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMinimize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMnuRoom.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlHotelImg As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblHotel As System.Windows.Forms.Label
    Friend WithEvents lstView As System.Windows.Forms.ListView
    Friend WithEvents imgList As System.Windows.Forms.ImageList
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btnConfig As System.Windows.Forms.Button
    Friend WithEvents btnDetails As System.Windows.Forms.Button
    Friend WithEvents btnCheckOut As System.Windows.Forms.Button
    Friend WithEvents btnCheckIn As System.Windows.Forms.Button
    Friend WithEvents btnRegistry As System.Windows.Forms.Button
    Friend WithEvents tmrPoll As System.Windows.Forms.Timer
    Friend WithEvents pbxCard As System.Windows.Forms.PictureBox
    Friend WithEvents tsmImpostazioni As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSeriale As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmLingua As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmAiuto As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmLingua1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmLingua2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmLingua3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents initConfBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HSEdbDataSet As TORVITIA.HSEdbDataSet
    Friend WithEvents InitConfTableAdapter As TORVITIA.HSEdbDataSetTableAdapters.InitConfTableAdapter
    Friend WithEvents LinguaMenuBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LinguaMenuTableAdapter As TORVITIA.HSEdbDataSetTableAdapters.LinguaMenuTableAdapter
    Friend WithEvents mnu As System.Windows.Forms.MenuStrip
    Friend WithEvents btnLogout As System.Windows.Forms.Button
    Friend WithEvents strpProg As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents sstrip As System.Windows.Forms.StatusStrip
    Friend WithEvents lstViewRoom As System.Windows.Forms.ListView
    Friend WithEvents btnCloseRoomView As System.Windows.Forms.Button
    Friend WithEvents btnEmployees As System.Windows.Forms.Button
    Friend WithEvents imgCard As System.Windows.Forms.ImageList
    Friend WithEvents tsmPiani As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmAreeComuni As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmAreePagamento As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCamere As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents grpHotel As System.Windows.Forms.GroupBox
    Friend WithEvents txtLibereH As System.Windows.Forms.Label
    Friend WithEvents txtOccupateH As System.Windows.Forms.Label
    Friend WithEvents lblLibereH As System.Windows.Forms.Label
    Friend WithEvents lblOccupateH As System.Windows.Forms.Label
    Friend WithEvents grpFloor As System.Windows.Forms.GroupBox
    Friend WithEvents txtLibereF As System.Windows.Forms.Label
    Friend WithEvents txtOccupateF As System.Windows.Forms.Label
    Friend WithEvents lblLibereF As System.Windows.Forms.Label
    Friend WithEvents lblOccupateF As System.Windows.Forms.Label
    Friend WithEvents btnReport As System.Windows.Forms.Button
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmDatiHotel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblUser As System.Windows.Forms.Label
    Friend WithEvents lblCard As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblAdd1 As System.Windows.Forms.Label
    Friend WithEvents lblAdd2 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents pbxClose As System.Windows.Forms.PictureBox
    Friend WithEvents pbxMaximize As System.Windows.Forms.PictureBox
    Friend WithEvents pbxMinimize As System.Windows.Forms.PictureBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents tsmAggiorna As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMnuRoom As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tscmLibera As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tscmAnnulla As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmAreeRiservate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmAperturePorta As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtCard As System.Windows.Forms.Label
    Friend WithEvents txtUser As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel

End Class
