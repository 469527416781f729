<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmployee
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

    Friend WithEvents txtNome As System.Windows.Forms.TextBox
    Friend WithEvents txtCognome As System.Windows.Forms.TextBox
    Friend WithEvents lblCognome As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents lblAccessi As System.Windows.Forms.Label
    Friend WithEvents lblAree As System.Windows.Forms.Label
    Friend WithEvents ckdAccessi As System.Windows.Forms.CheckedListBox
    Friend WithEvents ckdAree As System.Windows.Forms.CheckedListBox
    Friend WithEvents btnGenerate As System.Windows.Forms.Button
    Friend WithEvents btnAnagrafica As System.Windows.Forms.Button
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlExpiration As System.Windows.Forms.Panel
    Friend WithEvents chkUnlimited As System.Windows.Forms.CheckBox
    Friend WithEvents lblDataFine As System.Windows.Forms.Label
    Friend WithEvents lblDataInizio As System.Windows.Forms.Label
    Friend WithEvents dtpDataInizio As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpDataFine As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblNome As System.Windows.Forms.Label
    Friend WithEvents pBoxCard As System.Windows.Forms.PictureBox
    Friend WithEvents cmbTipoCarta As System.Windows.Forms.ComboBox
    Friend WithEvents lblTipoCarta As System.Windows.Forms.Label
    Friend WithEvents imgCarteE As System.Windows.Forms.ImageList
    Friend WithEvents TipoCarteTableAdapter As TORVITIA.HSEdbDataSetTableAdapters.TipoCarteTableAdapter
    Friend WithEvents TipoCarteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccessiTableAdapter As TORVITIA.HSEdbDataSetTableAdapters.AccessiTableAdapter
    Friend WithEvents AreeComuniBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AreeComuniTableAdapter As TORVITIA.HSEdbDataSetTableAdapters.AreeComuniTableAdapter
    Friend WithEvents AccessiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HSEdbDataSet As TORVITIA.HSEdbDataSet
    Friend WithEvents pnlWait As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblWaitOperation As System.Windows.Forms.Label
    Friend WithEvents lblWaitTitle As System.Windows.Forms.Label
    Friend WithEvents TessereBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TessereTableAdapter As TORVITIA.HSEdbDataSetTableAdapters.TessereTableAdapter
    Friend WithEvents cardInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CardInfoTableAdapter As TORVITIA.HSEdbDataSetTableAdapters.cardInfoTableAdapter
    Friend WithEvents lblZone As System.Windows.Forms.Label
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
    Friend WithEvents Tipo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grpLogin As System.Windows.Forms.GroupBox
    Friend WithEvents btnCheck As System.Windows.Forms.Button
    Friend WithEvents lblPrivilegio As System.Windows.Forms.Label
    Friend WithEvents lblPwdRepeat As System.Windows.Forms.Label
    Friend WithEvents lblPwdInsert As System.Windows.Forms.Label
    Friend WithEvents cmbLivAbi As System.Windows.Forms.ComboBox
    Friend WithEvents txtPwd1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPwd2 As System.Windows.Forms.TextBox
    Friend WithEvents chkAllowAccess As System.Windows.Forms.CheckBox
    Friend WithEvents btnErase As System.Windows.Forms.Button
    Friend WithEvents chkAll As System.Windows.Forms.CheckBox
    Friend WithEvents btnList As System.Windows.Forms.Button
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents btnChangePWD As System.Windows.Forms.Button
    Friend WithEvents txtChkPwd As System.Windows.Forms.TextBox
    Friend WithEvents dgvEmployee As System.Windows.Forms.DataGridView
    Friend WithEvents DescrL1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescrL2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescrL3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cognome As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nome As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Indirizzo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CAP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Localita As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Provincia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nazione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Telefono As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Cellulare As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Email As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Codice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HexCodice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataReg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InizioV As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FineV As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents User As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pwd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Word3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Word4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Word5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Word6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Word7DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Word8DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Word9DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Word10DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Word11DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Word12DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Word13DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Word14DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Word15DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Word16DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Word17DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Word18DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Word19DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Word20DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Word21DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Word22DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Word23DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Word24DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Word25DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Word26DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Word27DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Word28DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Word29DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Word30DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Word31DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Speciale As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents IsCliente As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CardImg As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pbxClose As System.Windows.Forms.PictureBox
    Friend WithEvents pbxMaximize As System.Windows.Forms.PictureBox
    Friend WithEvents pnlZone As System.Windows.Forms.Panel
    Friend WithEvents lblReserved As System.Windows.Forms.Label
    Friend WithEvents ckdReserved As System.Windows.Forms.CheckedListBox
    Friend WithEvents AreeGhostBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AreeGhostTableAdapter As TORVITIA.HSEdbDataSetTableAdapters.AreeGhostTableAdapter
End Class
