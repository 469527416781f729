Imports System.Reflection

''' <summary>Guest registry (frmAnagrafica).</summary>
Public Class RegistryTests

    ''' <summary>
    ''' There is no WHERE, so the value comes from the first row. These tests keep at most one guest
    ''' in Anagrafica.
    ''' </summary>
    Private Shared Function Guest(column As String) As Object
        Return Db.Scalar("SELECT " & column & " FROM Anagrafica")
    End Function

    Private Shared Sub OpenFromMain()
        ' The registry opens as a dialog that would block a synchronous call, so the click is
        ' posted.
        Ui.Post(Sub() Forms.frmMain.btnRegistry.PerformClick())
        Ui.WaitFor(Function() Forms.frmAnagrafica.Visible, "the registry")
    End Sub

    Private Shared Sub CloseRegistry()
        Ui.Run(Sub() If Forms.frmAnagrafica.Visible Then Ui.Click(Forms.frmAnagrafica.pbxClose))
        ' Waiting for Modal to be off ensures ShowDialog has returned, whether or not the form was
        ' open.
        Ui.WaitFor(Function() Not (Forms.frmAnagrafica.Visible OrElse Forms.frmAnagrafica.Modal), "the registry to close")
    End Sub

    ''' <summary>Double-clicks the grid's first row with the left button.</summary>
    Private Shared Sub DoubleClickFirstRow()
        Ui.Run(Sub()
                   Dim grid = Forms.frmAnagrafica.dgvAnagrafica
                   ' The current cell is set to Cognome in row 0, and the click goes 2 pixels
                   ' inside that cell's display rectangle, so the double click lands on the first
                   ' row. The method is taken from Control, and invoking it on the grid runs the
                   ' grid's own override.
                   grid.CurrentCell = grid.Rows(0).Cells("Cognome")
                   Dim r = grid.GetCellDisplayRectangle(grid.CurrentCell.ColumnIndex, 0, False)
                   GetType(Control).GetMethod("OnMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).
                       Invoke(grid, {New MouseEventArgs(MouseButtons.Left, 2, r.X + 2, r.Y + 2, 0)})
               End Sub)
    End Sub

    <Fact>
    Public Sub NewGuestIsSavedListedModifiedAndDeleted()
        StartAsAdmin()
        OpenFromMain()
        Ui.Run(Sub()
                   Dim f = Forms.frmAnagrafica
                   ' The registry opens with the list hidden.
                   Assert.False(f.dgvAnagrafica.Visible)
                   f.btnNew.PerformClick()
                   f.txtCognome.Text = "Rossi"
                   f.txtNome.Text = "Mario"
                   f.txtLocalita.Text = "Roma"
                   f.txtEmail.Text = "mario@example.com"
                   f.txtFAX.Text = "06 123456"
               End Sub)
        Ui.Post(Sub() Forms.frmAnagrafica.btnSave.PerformClick())
        ' Text 18 is the confirmation for saving a new guest. The list appears once it is
        ' answered.
        Assert.Contains(Text(18), Ui.Answer())
        Ui.WaitFor(Function() Forms.frmAnagrafica.dgvAnagrafica.Visible, "the list")
        Assert.Equal("Roma", Guest("Localita"))
        Assert.Equal("06 123456", Guest("FAX"))
        Ui.Run(Sub()
                   Dim grid = Forms.frmAnagrafica.dgvAnagrafica
                   Assert.Equal(1, grid.RowCount)
                   Assert.Equal("Mario", grid.Rows(0).Cells("Nome").Value)
               End Sub)

        DoubleClickFirstRow()
        Ui.Run(Sub()
                   Dim f = Forms.frmAnagrafica
                   ' Double-clicking a row opens that record for editing: the list hides and the
                   ' fields are filled.
                   Assert.False(f.dgvAnagrafica.Visible)
                   Assert.Equal("Rossi", f.txtCognome.Text)
                   Assert.Equal("mario@example.com", f.txtEmail.Text)
                   Assert.Equal("06 123456", f.txtFAX.Text)
                   f.txtLocalita.Text = "Milano"
               End Sub)
        ' No at the confirmation keeps the record open with what was typed.
        Ui.Post(Sub() Forms.frmAnagrafica.btnSave.PerformClick())
        Assert.Contains(Text(19), Ui.Answer(False))
        Assert.Equal("Milano", Ui.Run(Function() Forms.frmAnagrafica.txtLocalita.Text))
        ' The database keeps the old value until the modify confirmation is answered Yes.
        Assert.Equal("Roma", Guest("Localita"))
        Ui.Post(Sub() Forms.frmAnagrafica.btnSave.PerformClick())
        Assert.Contains(Text(19), Ui.Answer())
        Ui.WaitFor(Function() Forms.frmAnagrafica.dgvAnagrafica.Visible, "the list")
        ' Modifying updates the existing row instead of adding one.
        Assert.Equal(1L, Db.Scalar("SELECT COUNT(*) FROM Anagrafica"))
        Assert.Equal("Milano", Guest("Localita"))
        Assert.Equal("Milano", Ui.Run(Function() Forms.frmAnagrafica.dgvAnagrafica.Rows(0).Cells("Localita").Value))

        Ui.Post(Sub() Forms.frmAnagrafica.btnDelete.PerformClick())
        ' The delete confirmation names the guest as surname then first name. Deletion follows the
        ' answer, so the test waits for the row count.
        Assert.Contains("Rossi Mario", Ui.Answer())
        Ui.WaitFor(Function() CLng(Db.Scalar("SELECT COUNT(*) FROM Anagrafica")) = 0, "the guest to be deleted")
        Assert.Equal(0, Ui.Run(Function() Forms.frmAnagrafica.dgvAnagrafica.RowCount))
        CloseRegistry()
    End Sub

    <Fact>
    Public Sub GuestPickedFromTheStaffFormIsHandedBack()
        StartAsAdmin(Sub() Db.Exec("INSERT INTO Anagrafica (Cognome, Nome) VALUES ('Bianchi', 'Anna')"))
        OpenFromMain()
        CloseRegistry()

        ' anaRow is cleared so that any value found later can only come from this pick.
        Ui.Run(Sub() Forms.frmEmployee.anaRow = Nothing)
        ' When shown with frmEmployee as owner, a double click on a row closes the registry and
        ' hands that row back through anaRow.
        Ui.Post(Sub() Forms.frmAnagrafica.ShowDialog(Forms.frmEmployee))
        Try
            Ui.WaitFor(Function() Forms.frmAnagrafica.Visible AndAlso Forms.frmAnagrafica.dgvAnagrafica.Visible, "the registry list")
            DoubleClickFirstRow()
            Ui.WaitFor(Function() Not (Forms.frmAnagrafica.Visible OrElse Forms.frmAnagrafica.Modal), "the registry to close")
            Assert.Equal("Bianchi", Ui.Run(Function() Forms.frmEmployee.anaRow.Cells("Cognome").Value))
        Finally
            ' Runs even when an assertion fails, so the next test doesn't find the dialog open.
            CloseRegistry()
        End Try
    End Sub
End Class
