''' <summary>
''' Shows a modal message dialog with text, a title, an image from imgBox and one to three buttons,
''' then reports which button closed it. frmMsgBox_Load fills the controls and shows the form over
''' the owner. Each click handler sets the shared retVal and closes the form, and retVal is returned
''' once ShowDialog ends.
''' </summary>
Public Class frmMsgBox
    Public Enum img
        iWARNING = 0
        iERROR = 1
        iSETUPPC = 2
        iCLOCK = 3
        iGEAR = 4
        iBEAM = 5
        iLOGOUT = 6
        iHELPCROSS = 7
        iRUNNING = 8
        iWINDOWS = 9
        iSCRALB = 10
        iDISC_DB = 11
        iHELPQM = 12
        iREDO = 13
        iUSERS = 14
        iREGISTRY = 15
    End Enum
    ''' <summary>
    ''' Boxed MsgBoxResult, reset to Cancel on each call, so closing the window without a button
    ''' yields Cancel.
    ''' </summary>
    Private retVal As Object

    Public Function frmMsgBox_Load(txt As String, btn As Integer, img As Integer, title As String, own As IWin32Window, Optional txtBtn1 As String = "", Optional txtBtn2 As String = "", Optional txtBtn3 As String = "") As Object
        ' If the dialog is already open, the caller gets 0 instead of a MsgBoxResult.
        If Me.Visible Then Return 0
        retVal = MsgBoxResult.Cancel
        'Testo
        lblText.Text = txt
        'Titolo
        lblTitle.Text = title
        'Testo pulsante di OK
        If txtBtn1 <> "" Then btnOK.Text = txtBtn1
        'Testo pulsante QUIT
        If txtBtn2 <> "" Then btnCancel.Text = txtBtn2
        'Testo pulsante opzionale
        If txtBtn3 <> "" Then btnOpt.Text = txtBtn3
        'Pulsanti
        If btn = 1 Then 'OK
            btnOK.Visible = True
            btnCancel.Visible = False
            btnOpt.Visible = False
        ElseIf btn = 2 Then 'OK |  Cancel
            btnOK.Visible = True
            btnCancel.Visible = True
            btnOpt.Visible = False
        Else 'OK |  Cancel | NO OTHER
            ' Any btn value other than 1 or 2, such as 0 or 3, shows all three buttons.
            btnOK.Visible = True
            btnCancel.Visible = True
            btnOpt.Visible = True
        End If
        'Immagine
        pbxImg.BackgroundImage = imgBox.Images.Item(img)

        ' Blocks until a handler closes the form.
        Me.ShowDialog(own)

        Return retVal
    End Function

    Private Sub btnOK_Click(sender As System.Object, e As EventArgs) Handles btnOK.Click
        ' The first button reports Yes, not Ok.
        retVal = MsgBoxResult.Yes
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As EventArgs) Handles btnCancel.Click
        retVal = MsgBoxResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOpt_Click(sender As System.Object, e As EventArgs) Handles btnOpt.Click
        retVal = MsgBoxResult.No
        Me.Close()
    End Sub

End Class
