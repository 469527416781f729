<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfig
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfig))
        Me.btnSave = New System.Windows.Forms.Button()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblInsertTxt = New System.Windows.Forms.Label()
        Me.txtNomeHotel = New System.Windows.Forms.TextBox()
        Me.btnFont = New System.Windows.Forms.Button()
        Me.lblNomeHotel = New System.Windows.Forms.Label()
        Me.btnBkCol = New System.Windows.Forms.Button()
        Me.imgHotel = New System.Windows.Forms.PictureBox()
        Me.btnImage = New System.Windows.Forms.Button()
        Me.fntDialog = New System.Windows.Forms.FontDialog()
        Me.bkColDialog = New System.Windows.Forms.ColorDialog()
        Me.imgDialog = New System.Windows.Forms.OpenFileDialog()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.recAdd = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.txtAdd1 = New System.Windows.Forms.TextBox()
        Me.txtAdd2 = New System.Windows.Forms.TextBox()
        Me.pbxClose = New System.Windows.Forms.PictureBox()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.imgHotel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.btnSave.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSave.Image = My.Resources.Resources.floppy
        Me.btnSave.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSave.Location = New System.Drawing.Point(572, 272)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(82, 71)
        Me.btnSave.TabIndex = 56
        Me.btnSave.Text = "Applica"
        Me.btnSave.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'lblTitle
        '
        Me.lblTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("Neuropol X Free", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.OrangeRed
        Me.lblTitle.Location = New System.Drawing.Point(7, 6)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(646, 42)
        Me.lblTitle.TabIndex = 53
        Me.lblTitle.Text = "Informazioni Hotel"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.btnFont)
        Me.Panel1.Controls.Add(Me.lblNomeHotel)
        Me.Panel1.Controls.Add(Me.btnBkCol)
        Me.Panel1.Controls.Add(Me.imgHotel)
        Me.Panel1.Controls.Add(Me.btnImage)
        Me.Panel1.Location = New System.Drawing.Point(4, 79)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(650, 183)
        Me.Panel1.TabIndex = 57
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Controls.Add(Me.lblInsertTxt)
        Me.Panel2.Controls.Add(Me.txtNomeHotel)
        Me.Panel2.Location = New System.Drawing.Point(250, 8)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(391, 80)
        Me.Panel2.TabIndex = 64
        '
        'lblInsertTxt
        '
        Me.lblInsertTxt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblInsertTxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInsertTxt.ForeColor = System.Drawing.Color.Aqua
        Me.lblInsertTxt.Location = New System.Drawing.Point(5, 10)
        Me.lblInsertTxt.Name = "lblInsertTxt"
        Me.lblInsertTxt.Size = New System.Drawing.Size(376, 23)
        Me.lblInsertTxt.TabIndex = 64
        Me.lblInsertTxt.Text = "lblInsertTxt"
        Me.lblInsertTxt.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'txtNomeHotel
        '
        Me.txtNomeHotel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNomeHotel.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNomeHotel.Location = New System.Drawing.Point(5, 39)
        Me.txtNomeHotel.Name = "txtNomeHotel"
        Me.txtNomeHotel.Size = New System.Drawing.Size(388, 30)
        Me.txtNomeHotel.TabIndex = 63
        '
        'btnFont
        '
        Me.btnFont.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnFont.BackColor = System.Drawing.Color.Transparent
        Me.btnFont.BackgroundImage = My.Resources.Resources.AppFonts2
        Me.btnFont.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnFont.FlatAppearance.BorderSize = 0
        Me.btnFont.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnFont.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFont.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFont.ForeColor = System.Drawing.Color.Cyan
        Me.btnFont.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnFont.Location = New System.Drawing.Point(509, 94)
        Me.btnFont.Name = "btnFont"
        Me.btnFont.Size = New System.Drawing.Size(124, 48)
        Me.btnFont.TabIndex = 59
        Me.btnFont.Text = "Carattere"
        Me.btnFont.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnFont.UseVisualStyleBackColor = False
        '
        'lblNomeHotel
        '
        Me.lblNomeHotel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNomeHotel.BackColor = System.Drawing.Color.Red
        Me.lblNomeHotel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNomeHotel.Font = New System.Drawing.Font("Magneto", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNomeHotel.ForeColor = System.Drawing.Color.White
        Me.lblNomeHotel.Location = New System.Drawing.Point(117, 145)
        Me.lblNomeHotel.Name = "lblNomeHotel"
        Me.lblNomeHotel.Size = New System.Drawing.Size(528, 33)
        Me.lblNomeHotel.TabIndex = 58
        Me.lblNomeHotel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnBkCol
        '
        Me.btnBkCol.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBkCol.BackColor = System.Drawing.Color.Transparent
        Me.btnBkCol.BackgroundImage = My.Resources.Resources.paint
        Me.btnBkCol.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnBkCol.FlatAppearance.BorderSize = 0
        Me.btnBkCol.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnBkCol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBkCol.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBkCol.ForeColor = System.Drawing.Color.Cyan
        Me.btnBkCol.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnBkCol.Location = New System.Drawing.Point(250, 94)
        Me.btnBkCol.Name = "btnBkCol"
        Me.btnBkCol.Size = New System.Drawing.Size(136, 48)
        Me.btnBkCol.TabIndex = 60
        Me.btnBkCol.Text = "Background"
        Me.btnBkCol.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBkCol.UseVisualStyleBackColor = False
        '
        'imgHotel
        '
        Me.imgHotel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.imgHotel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.imgHotel.Location = New System.Drawing.Point(6, 3)
        Me.imgHotel.Name = "imgHotel"
        Me.imgHotel.Size = New System.Drawing.Size(108, 174)
        Me.imgHotel.TabIndex = 0
        Me.imgHotel.TabStop = False
        '
        'btnImage
        '
        Me.btnImage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnImage.BackColor = System.Drawing.Color.Transparent
        Me.btnImage.BackgroundImage = My.Resources.Resources.pictures
        Me.btnImage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnImage.FlatAppearance.BorderSize = 0
        Me.btnImage.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnImage.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnImage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImage.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImage.ForeColor = System.Drawing.Color.Cyan
        Me.btnImage.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnImage.Location = New System.Drawing.Point(117, 69)
        Me.btnImage.Name = "btnImage"
        Me.btnImage.Size = New System.Drawing.Size(125, 48)
        Me.btnImage.TabIndex = 63
        Me.btnImage.Text = "Immagine"
        Me.btnImage.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnImage.UseVisualStyleBackColor = True
        '
        'imgDialog
        '
        Me.imgDialog.FileName = "OpenFileDialog1"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2, Me.recAdd})
        Me.ShapeContainer1.Size = New System.Drawing.Size(660, 355)
        Me.ShapeContainer1.TabIndex = 58
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape2
        '
        Me.LineShape2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LineShape2.BorderColor = System.Drawing.Color.OrangeRed
        Me.LineShape2.BorderWidth = 2
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 8
        Me.LineShape2.X2 = 652
        Me.LineShape2.Y1 = 56
        Me.LineShape2.Y2 = 56
        '
        'recAdd
        '
        Me.recAdd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.recAdd.BackColor = System.Drawing.Color.Transparent
        Me.recAdd.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.recAdd.BorderColor = System.Drawing.Color.White
        Me.recAdd.BorderStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.recAdd.Location = New System.Drawing.Point(5, 282)
        Me.recAdd.Name = "recAdd"
        Me.recAdd.Size = New System.Drawing.Size(238, 53)
        '
        'txtAdd1
        '
        Me.txtAdd1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAdd1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAdd1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAdd1.Location = New System.Drawing.Point(8, 285)
        Me.txtAdd1.Name = "txtAdd1"
        Me.txtAdd1.Size = New System.Drawing.Size(234, 22)
        Me.txtAdd1.TabIndex = 61
        Me.txtAdd1.Text = "defsdfds"
        '
        'txtAdd2
        '
        Me.txtAdd2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAdd2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAdd2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAdd2.Location = New System.Drawing.Point(8, 311)
        Me.txtAdd2.Name = "txtAdd2"
        Me.txtAdd2.Size = New System.Drawing.Size(234, 22)
        Me.txtAdd2.TabIndex = 62
        Me.txtAdd2.Text = "defsdfds"
        '
        'pbxClose
        '
        Me.pbxClose.BackColor = System.Drawing.Color.Transparent
        Me.pbxClose.BackgroundImage = My.Resources.Resources.closeInactive
        Me.pbxClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbxClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbxClose.Location = New System.Drawing.Point(628, 12)
        Me.pbxClose.Name = "pbxClose"
        Me.pbxClose.Size = New System.Drawing.Size(18, 18)
        Me.pbxClose.TabIndex = 73
        Me.pbxClose.TabStop = False
        '
        'frmConfig
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(660, 355)
        Me.ControlBox = False
        Me.Controls.Add(Me.pbxClose)
        Me.Controls.Add(Me.txtAdd2)
        Me.Controls.Add(Me.txtAdd1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(660, 355)
        Me.Name = "frmConfig"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.imgHotel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents imgHotel As System.Windows.Forms.PictureBox
    Friend WithEvents lblNomeHotel As System.Windows.Forms.Label
    Friend WithEvents btnFont As System.Windows.Forms.Button
    Friend WithEvents fntDialog As System.Windows.Forms.FontDialog
    Friend WithEvents bkColDialog As System.Windows.Forms.ColorDialog
    Friend WithEvents btnBkCol As System.Windows.Forms.Button
    Friend WithEvents btnImage As System.Windows.Forms.Button
    Friend WithEvents imgDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblInsertTxt As System.Windows.Forms.Label
    Friend WithEvents txtNomeHotel As System.Windows.Forms.TextBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents recAdd As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents txtAdd1 As System.Windows.Forms.TextBox
    Friend WithEvents txtAdd2 As System.Windows.Forms.TextBox
    Friend WithEvents pbxClose As System.Windows.Forms.PictureBox
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
End Class
