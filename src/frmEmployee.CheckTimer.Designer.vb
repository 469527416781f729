Partial Class frmEmployee
    Inherits System.Windows.Forms.Form

    Private WithEvents tmrCheck As System.Windows.Forms.Timer
End Class
