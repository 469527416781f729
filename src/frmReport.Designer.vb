<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReport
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReport))
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblSubtitle = New System.Windows.Forms.Label()
        Me.dgwOps = New System.Windows.Forms.DataGridView()
        Me.Timestamp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.User = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CardID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Note = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OpTxtL1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OpTxtL2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OpTxtL3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OperazioniBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.HSEdbDataSet = New TORVITIA.HSEdbDataSet()
        Me.OperazioniTableAdapter = New TORVITIA.HSEdbDataSetTableAdapters.OperazioniTableAdapter()
        Me.pbxClose = New System.Windows.Forms.PictureBox()
        Me.pbxMaximize = New System.Windows.Forms.PictureBox()
        Me.btnFilter = New System.Windows.Forms.Button()
        Me.cmbFilter = New System.Windows.Forms.ComboBox()
        Me.btnEsporta = New System.Windows.Forms.Button()
        CType(Me.dgwOps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OperazioniBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HSEdbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxMaximize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("Neuropol X Free", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.Red
        Me.lblTitle.Location = New System.Drawing.Point(1, 10)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(681, 30)
        Me.lblTitle.TabIndex = 70
        Me.lblTitle.Text = "Report operazioni eseguite"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSubtitle
        '
        Me.lblSubtitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSubtitle.BackColor = System.Drawing.Color.Transparent
        Me.lblSubtitle.Font = New System.Drawing.Font("Neuropol X Free", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubtitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblSubtitle.Location = New System.Drawing.Point(5, 54)
        Me.lblSubtitle.Name = "lblSubtitle"
        Me.lblSubtitle.Size = New System.Drawing.Size(404, 30)
        Me.lblSubtitle.TabIndex = 73
        Me.lblSubtitle.Text = "Periodo 01/01/2010 - 31/12/2010 >"
        Me.lblSubtitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dgwOps
        '
        Me.dgwOps.AllowUserToAddRows = False
        Me.dgwOps.AllowUserToDeleteRows = False
        Me.dgwOps.AllowUserToOrderColumns = True
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.Silver
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.Color.Blue
        Me.dgwOps.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.dgwOps.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgwOps.AutoGenerateColumns = False
        Me.dgwOps.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgwOps.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.dgwOps.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgwOps.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.dgwOps.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgwOps.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Timestamp, Me.User, Me.CardID, Me.Note, Me.OpTxtL1, Me.OpTxtL2, Me.OpTxtL3})
        Me.dgwOps.DataSource = Me.OperazioniBindingSource
        Me.dgwOps.GridColor = System.Drawing.Color.Blue
        Me.dgwOps.Location = New System.Drawing.Point(3, 112)
        Me.dgwOps.MultiSelect = False
        Me.dgwOps.Name = "dgwOps"
        Me.dgwOps.ReadOnly = True
        Me.dgwOps.RowHeadersVisible = False
        Me.dgwOps.RowHeadersWidth = 36
        Me.dgwOps.RowTemplate.Height = 24
        Me.dgwOps.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgwOps.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgwOps.Size = New System.Drawing.Size(735, 382)
        Me.dgwOps.TabIndex = 74
        '
        'Timestamp
        '
        Me.Timestamp.DataPropertyName = "timestamp"
        Me.Timestamp.HeaderText = "timestamp"
        Me.Timestamp.Name = "Timestamp"
        Me.Timestamp.ReadOnly = True
        '
        'User
        '
        Me.User.DataPropertyName = "user"
        Me.User.HeaderText = "user"
        Me.User.Name = "User"
        Me.User.ReadOnly = True
        '
        'CardID
        '
        Me.CardID.DataPropertyName = "cardID"
        Me.CardID.HeaderText = "cardID"
        Me.CardID.Name = "CardID"
        Me.CardID.ReadOnly = True
        '
        'Note
        '
        Me.Note.DataPropertyName = "note"
        Me.Note.HeaderText = "note"
        Me.Note.Name = "Note"
        Me.Note.ReadOnly = True
        '
        'OpTxtL1
        '
        Me.OpTxtL1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.OpTxtL1.DataPropertyName = "OpTxtL1"
        Me.OpTxtL1.HeaderText = "OpTxtL1"
        Me.OpTxtL1.Name = "OpTxtL1"
        Me.OpTxtL1.ReadOnly = True
        '
        'OpTxtL2
        '
        Me.OpTxtL2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.OpTxtL2.DataPropertyName = "OpTxtL2"
        Me.OpTxtL2.HeaderText = "OpTxtL2"
        Me.OpTxtL2.Name = "OpTxtL2"
        Me.OpTxtL2.ReadOnly = True
        '
        'OpTxtL3
        '
        Me.OpTxtL3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.OpTxtL3.DataPropertyName = "OpTxtL3"
        Me.OpTxtL3.HeaderText = "OpTxtL3"
        Me.OpTxtL3.Name = "OpTxtL3"
        Me.OpTxtL3.ReadOnly = True
        '
        'OperazioniBindingSource
        '
        Me.OperazioniBindingSource.DataMember = "Operazioni"
        Me.OperazioniBindingSource.DataSource = Me.HSEdbDataSet
        Me.OperazioniBindingSource.Filter = ""
        '
        'HSEdbDataSet
        '
        Me.HSEdbDataSet.DataSetName = "HSEdbDataSet"
        Me.HSEdbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OperazioniTableAdapter
        '
        Me.OperazioniTableAdapter.ClearBeforeFill = True
        '
        'pbxClose
        '
        Me.pbxClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbxClose.BackColor = System.Drawing.Color.Transparent
        Me.pbxClose.BackgroundImage = Global.TORVITIA.My.Resources.Resources.closeInactive
        Me.pbxClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbxClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbxClose.Location = New System.Drawing.Point(713, 8)
        Me.pbxClose.Name = "pbxClose"
        Me.pbxClose.Size = New System.Drawing.Size(18, 18)
        Me.pbxClose.TabIndex = 76
        Me.pbxClose.TabStop = False
        '
        'pbxMaximize
        '
        Me.pbxMaximize.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbxMaximize.BackColor = System.Drawing.Color.Transparent
        Me.pbxMaximize.BackgroundImage = Global.TORVITIA.My.Resources.Resources.maximizeInactive1
        Me.pbxMaximize.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbxMaximize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbxMaximize.Location = New System.Drawing.Point(688, 8)
        Me.pbxMaximize.Name = "pbxMaximize"
        Me.pbxMaximize.Size = New System.Drawing.Size(18, 18)
        Me.pbxMaximize.TabIndex = 75
        Me.pbxMaximize.TabStop = False
        '
        'btnFilter
        '
        Me.btnFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFilter.BackColor = System.Drawing.Color.Transparent
        Me.btnFilter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnFilter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFilter.FlatAppearance.BorderSize = 0
        Me.btnFilter.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnFilter.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnFilter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFilter.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFilter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnFilter.Image = Global.TORVITIA.My.Resources.Resources.cut
        Me.btnFilter.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnFilter.Location = New System.Drawing.Point(602, 34)
        Me.btnFilter.Name = "btnFilter"
        Me.btnFilter.Size = New System.Drawing.Size(57, 72)
        Me.btnFilter.TabIndex = 72
        Me.btnFilter.Text = "Filtri"
        Me.btnFilter.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnFilter.UseVisualStyleBackColor = True
        '
        'cmbFilter
        '
        Me.cmbFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbFilter.BackColor = System.Drawing.Color.Black
        Me.cmbFilter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFilter.Enabled = False
        Me.cmbFilter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbFilter.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFilter.ForeColor = System.Drawing.Color.Yellow
        Me.cmbFilter.FormattingEnabled = True
        Me.cmbFilter.Location = New System.Drawing.Point(415, 59)
        Me.cmbFilter.Name = "cmbFilter"
        Me.cmbFilter.Size = New System.Drawing.Size(181, 24)
        Me.cmbFilter.TabIndex = 77
        '
        'btnEsporta
        '
        Me.btnEsporta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEsporta.BackColor = System.Drawing.Color.Transparent
        Me.btnEsporta.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnEsporta.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEsporta.FlatAppearance.BorderSize = 0
        Me.btnEsporta.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnEsporta.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnEsporta.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEsporta.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEsporta.ForeColor = System.Drawing.Color.Yellow
        Me.btnEsporta.Image = Global.TORVITIA.My.Resources.Resources.addfile
        Me.btnEsporta.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnEsporta.Location = New System.Drawing.Point(665, 34)
        Me.btnEsporta.Name = "btnEsporta"
        Me.btnEsporta.Size = New System.Drawing.Size(73, 72)
        Me.btnEsporta.TabIndex = 78
        Me.btnEsporta.Text = "Esporta"
        Me.btnEsporta.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnEsporta.UseVisualStyleBackColor = True
        '
        'frmReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(741, 504)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnEsporta)
        Me.Controls.Add(Me.cmbFilter)
        Me.Controls.Add(Me.pbxClose)
        Me.Controls.Add(Me.pbxMaximize)
        Me.Controls.Add(Me.dgwOps)
        Me.Controls.Add(Me.lblSubtitle)
        Me.Controls.Add(Me.btnFilter)
        Me.Controls.Add(Me.lblTitle)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(679, 504)
        Me.Name = "frmReport"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        CType(Me.dgwOps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OperazioniBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HSEdbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxMaximize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblSubtitle As System.Windows.Forms.Label
    Friend WithEvents dgwOps As System.Windows.Forms.DataGridView
    Friend WithEvents OperazioniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HSEdbDataSet As TORVITIA.HSEdbDataSet
    Friend WithEvents OperazioniTableAdapter As TORVITIA.HSEdbDataSetTableAdapters.OperazioniTableAdapter
    Friend WithEvents pbxClose As System.Windows.Forms.PictureBox
    Friend WithEvents pbxMaximize As System.Windows.Forms.PictureBox
    Friend WithEvents btnFilter As System.Windows.Forms.Button
    Friend WithEvents Timestamp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents User As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CardID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Note As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OpTxtL1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OpTxtL2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OpTxtL3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmbFilter As System.Windows.Forms.ComboBox
    Friend WithEvents btnEsporta As System.Windows.Forms.Button
End Class
