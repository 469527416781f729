' Reads card words from CardInterface, stores the retrieved card data, and sets whether the
' employee grid shows.
Imports System.Management
Partial Public Class frmEmployee
    Inherits System.Windows.Forms.Form

    Public Sub setValues(ByVal sCard As Object, Optional ByVal lstVisible As Boolean = False)
        sDati = CardInterface.cardWords
        cardval = CardInterface.retrieveCardData(sDati)
        ' The grid is hidden unless the caller passes True.
        dgvEmployee.Visible = lstVisible
    End Sub

End Class
