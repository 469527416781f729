''' <summary>
''' Hotel settings dialog that lets the user pick the hotel name, font, text and back colours, an
''' image and two address lines, and previews each choice on its own controls. Each choice is also
''' kept as a string in a field, where empty means nothing to write. On save, btnSave_Click passes
''' the fields in a fixed order to doUpdate, which writes each to an InitConf row by ID. Only when
''' every write succeeds are the previews copied onto frmMain; otherwise a message names the failing
''' ID.
''' </summary>
Public Class frmConfig
    Dim myfnt
    ''' <summary>
    ''' Pending values to save, as strings; an empty string makes doUpdate skip that parameter.
    ''' </summary>
    Dim sImg As String
    Dim sFnt As String
    Dim sBkCol As String
    Dim sForeCol As String
    Dim sTxt As String
    Dim sTxtA1 As String
    Dim sTxtA2 As String

    Private Sub frmConfig_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Cleared on every load so that only choices made in this session are written on save.
        myfnt = ""
        sImg = ""
        sFnt = ""
        sBkCol = ""
        sForeCol = ""
        sTxt = ""
        sTxtA1 = ""
        sTxtA2 = ""
        ' If this changes the box's text, txtNomeHotel_TextChanged fires and sets sTxt, so the
        ' current name is saved even when not edited.
        txtNomeHotel.Text = lblNomeHotel.Text
        ' The preview starts out sharing frmMain's image object, which btnImage_Click checks
        ' before disposing.
        imgHotel.BackgroundImage = frmMain.pnlHotelImg.BackgroundImage
        btnBkCol.Text = frmMain.getLanguageText(72, 255)
        btnImage.Text = frmMain.getLanguageText(70, 255)
        btnFont.Text = frmMain.getLanguageText(73, 255)
        btnSave.Text = frmMain.getLanguageText(69, 255)
        lblInsertTxt.Text = frmMain.getLanguageText(77, 255)
    End Sub

    Private Sub btnFont_Click(sender As Object, e As EventArgs) Handles btnFont.Click
        fntDialog.ShowColor = True
        fntDialog.AllowVectorFonts = False
        fntDialog.Font = lblNomeHotel.Font
        If fntDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            sFnt = fntDialog.Font.ToString
            ' Font.ToString ends with "]", so it is cut off and the style appended as its enum
            ' number, e.g. Bold plus Italic gives "..., Style=3]".
            sFnt = Strings.Left(sFnt, Len(sFnt) - 1) & ", Style=" & fntDialog.Font.Style & "]"

            myfnt = fntDialog.Font
            lblNomeHotel.Font = myfnt
            lblNomeHotel.ForeColor = fntDialog.Color
            ' Stored as the signed ARGB integer in decimal, e.g. opaque red is "-65536".
            sForeCol = fntDialog.Color.ToArgb.ToString
            lblNomeHotel.Refresh()
        End If
    End Sub

    Private Sub btnBkCol_Click(sender As Object, e As EventArgs) Handles btnBkCol.Click
        If bkColDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            lblNomeHotel.BackColor = bkColDialog.Color
            sBkCol = bkColDialog.Color.ToArgb.ToString
        End If
    End Sub

    Private Sub btnImage_Click(sender As Object, e As EventArgs) Handles btnImage.Click
        If imgDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Only the file path is saved; the loaded image is for the preview.
            sImg = imgDialog.FileName
            Dim img As Image = Image.FromFile(imgDialog.FileName)
            Dim oldImg As Image = imgHotel.BackgroundImage
            imgHotel.BackgroundImage = img
            ' The replaced preview image is freed unless it is frmMain's, which is still on
            ' screen.
            If oldImg IsNot Nothing AndAlso oldImg IsNot frmMain.pnlHotelImg.BackgroundImage Then oldImg.Dispose()
            imgHotel.BackgroundImageLayout = ImageLayout.Stretch
        End If
    End Sub

    ''' <summary>
    ''' Returns 0 when the value is empty or the update succeeds, and the parameter ID when it
    ''' fails, so the caller can report which one failed.
    ''' </summary>
    Private Function doUpdate(param As Integer, value As String, owner As IWin32Window) As Integer
        Dim sql As String
        Dim sw As New Stopwatch
        If value = "" Then Return 0
        ' Single quotes are doubled so the value stays inside the SQL string literal.
        sql = "UPDATE InitConf SET Parametro = '" & Replace(value, "'", "''") & "' WHERE (ID = " & param & ")"
        If Not myDB.sqlUpdateTable(sql, Me, True) Then Return param
        ' Processes window messages for just over 20 ms after each successful write before
        ' returning.
        sw.Restart()
        Do
            My.Application.DoEvents()
        Loop Until sw.ElapsedMilliseconds > 20

        Return 0
    End Function

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim numP As Integer = 0
        ' Stops at the first failure; writes already done are not undone, and frmMain is left
        ' unchanged.
        numP = doUpdate(14, sImg, Me)
        If numP <> 0 Then
            GoTo msgAlert
        End If
        numP = doUpdate(13, sFnt, Me)
        If numP <> 0 Then GoTo msgAlert
        numP = doUpdate(12, sForeCol, Me)
        If numP <> 0 Then GoTo msgAlert
        numP = doUpdate(10, sBkCol, Me)
        If numP <> 0 Then GoTo msgAlert
        numP = doUpdate(11, sTxt, Me)
        If numP <> 0 Then GoTo msgAlert
        numP = doUpdate(15, sTxtA1, Me)
        If numP <> 0 Then GoTo msgAlert
        numP = doUpdate(16, sTxtA2, Me)
        If numP <> 0 Then GoTo msgAlert

        frmMain.tsmDatiHotel.Text = lblTitle.Text
        ' frmMain now shares this image object, so a later session's btnImage_Click will not
        ' dispose it.
        frmMain.pnlHotelImg.BackgroundImage = imgHotel.BackgroundImage
        frmMain.pnlHotelImg.BackgroundImageLayout = ImageLayout.Stretch
        frmMain.pnlHotelImg.Invalidate()
        frmMain.lblHotel.Text = lblNomeHotel.Text
        frmMain.lblHotel.BackColor = lblNomeHotel.BackColor
        frmMain.lblHotel.ForeColor = lblNomeHotel.ForeColor
        frmMain.lblHotel.Font = lblNomeHotel.Font
        frmMain.lblAdd1.Text = txtAdd1.Text
        frmMain.lblAdd2.Text = txtAdd2.Text
        ' msgbox
        frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(145, 255), 1, 11, frmMain.getLanguageText(146, 255), Me, "OK", "", "")
        Exit Sub
' Reached only from a failed write; numP holds that parameter's ID.
msgAlert:
        ' msgbox
        frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(144, 255) & " " & numP.ToString, 1, 11, frmMain.getLanguageText(17, 255), Me, "OK", "", "")
    End Sub

    Private Sub txtNomeHotel_TextChanged(sender As Object, e As EventArgs) Handles txtNomeHotel.TextChanged
        lblNomeHotel.Text = txtNomeHotel.Text
        sTxt = txtNomeHotel.Text
    End Sub

    ''' <summary>
    ''' Both address boxes share this handler, so both fields are refreshed on either change.
    ''' </summary>
    Private Sub addressChange_TextChanged(sender As Object, e As EventArgs) Handles txtAdd1.TextChanged, txtAdd2.TextChanged
        sTxtA1 = txtAdd1.Text
        sTxtA2 = txtAdd2.Text
    End Sub
    Private Sub pbxClose_Click(sender As Object, e As EventArgs) Handles pbxClose.Click
        Close()
    End Sub
    Private Sub pbxClose_MouseEnter(sender As Object, e As EventArgs) Handles pbxClose.MouseEnter
        pbxClose.BackgroundImage = My.Resources.closeActive
    End Sub
    Private Sub pbxClose_MouseLeave(sender As Object, e As EventArgs) Handles pbxClose.MouseLeave
        pbxClose.BackgroundImage = My.Resources.closeInactive
    End Sub
End Class
