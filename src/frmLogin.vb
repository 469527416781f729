''' <summary>
''' Authenticates a user either by name and password or by card code, and on success gives the
''' filled swUser record to frmMain.setUser, records an iLOGIN operation through myDB and closes the
''' form. A timer polls the text boxes and shows each login picture only once its fields are long
''' enough, so the click handlers run only on input of plausible length. The same timer enables the
''' serial-port reconnect button only while prgALB reports the port closed and frmMain is not on its
''' first run. Clicking pbxClose closes the port and ends the whole application.
''' </summary>
Public Class frmLogin

  Dim swUser As New frmMain.actualUser
  Dim sSql As String
  Dim res As OleDb.OleDbDataReader

  Private Sub frmLogin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    'carica i dati dall'archivio 
    Me.LoginTableAdapter.Fill(Me.HSEdbDataSet.Login)
    '##############################################################################################
    'imposta i testi nella lingua corrente
    lblTitle.Text = frmMain.getLanguageText(1, 255) 'Login
    lblUser.Text = frmMain.getLanguageText(2, 255) 'User
    lblPwd.Text = frmMain.getLanguageText(3, 255) 'Password
    lblCard.Text = frmMain.getLanguageText(4, 255) 'Tessera
    tips.SetToolTip(pbxCard, frmMain.getLanguageText(5, 255)) 'Tessera tips
    tips.SetToolTip(pbxUser, frmMain.getLanguageText(6, 255)) 'Utente tips
    ' Both login pictures start hidden until tmrLog_Tick finds enough input to show them.
    pbxCard.Visible = False
    pbxUser.Visible = False
    btnReconnect.Text = frmMain.getLanguageText(86, 255) & " SCR-ALB"
    '##############################################################################################
  End Sub

#Region "Bottoni change login-mode"

  Private Sub btnLoginU_Click(sender As Object, e As EventArgs) Handles pbxUser.Click
    Dim ConnectionDB As New OleDb.OleDbConnection

    ' With no rows loaded from Login, only a fixed administrator pair is accepted and gets level
    ' 9; otherwise the entered pair must match a database row.
    If LoginBindingSource.Count = 0 Then
      'archivio utenti vuoto
      If txtUser.Text = "admin" And txtPwd.Text = "password" Then
        ' utilizzo di amministrazione
        swUser.cardId = "ADMIN"
        swUser.username = "Administrator"
        swUser.livello = 9
        frmMain.setUser(swUser)
        If Not myDB.sqlAddOperation(frmMain.operation.iLOGIN, "---", Me) Then frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(143, 255), 1, 11, frmMain.getLanguageText(17, 255), Me, "OK", "", "") 'Insert Operation - Error
        Me.Close()
      Else
        Beep()
        'login fallito
        frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(13, 255) & vbNewLine & frmMain.getLanguageText(14, 255), 1, 14, frmMain.getLanguageText(1, 255), Me, "", "", "") 'Login access failure' Wrong username and/or password'LOGIN
        txtUser.Focus()
      End If
    Else
      'archivio utenti non vuoto
      sSql = "SELECT * FROM Login WHERE user='" & txtUser.Text.Replace("'", "''") & "' AND pwd='" & txtPwd.Text.Replace("'", "''") & "'"
      ' ConnectionDB is passed to sqlGetRow and closed at the end of this branch whether or not a
      ' row matched.
      res = myDB.sqlGetRow(sSql, Me, ConnectionDB)
      If res IsNot Nothing AndAlso res.HasRows Then
        swUser.cardId = res.Item("card").ToString
        swUser.username = res.Item("user").ToString
        ' livAbi is converted to text and parsed, so a non-numeric value throws here.
        swUser.livello = Integer.Parse(CStr(res.Item("livAbi")))
        frmMain.setUser(swUser)
        ' A failed operation record only shows a message; the user stays set and the form still
        ' closes.
        If Not myDB.sqlAddOperation(frmMain.operation.iLOGIN, "---", Me) Then frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(143, 255), 1, 11, frmMain.getLanguageText(17, 255), Me, "OK", "", "") 'Insert Operation - Error
        Me.Close()
      Else
        Beep()
        'login fallito
        frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(13, 255) & vbNewLine & frmMain.getLanguageText(14, 255), 1, 14, frmMain.getLanguageText(1, 255), Me, "", "", "") 'Login access failure' Wrong username and/or password'LOGIN
        txtUser.Focus()
      End If
      ConnectionDB.Close()
    End If
  End Sub

  Private Sub tmrLog_Tick(sender As Object, e As EventArgs) Handles tmrLog.Tick
    Dim sSql(3) As String
    'gestione login utente abilita bottone
    If Not Me.Visible Then Exit Sub

    ' The user picture appears only with a name of at least 4 characters and a password of at
    ' least 5, e.g. "abcd" with "12345" shows it, "abc" does not.
    If Len(txtUser.Text) > 3 And Len(txtPwd.Text) > 4 Then
      pbxUser.Visible = True
    Else
      pbxUser.Visible = False
    End If
    'gestione login card abilita bottone
    If Len(txtCard.Text) >= 8 Then
      pbxCard.Visible = True
    Else
      pbxCard.Visible = False
    End If
    'gestione bottone riconnessione porta com
    If prgALB.isPortOpen Then
      btnReconnect.Enabled = False
    Else
      If frmMain.isFirstRun Then
        btnReconnect.Enabled = False
      Else
        btnReconnect.Enabled = True
      End If
    End If
    btnReconnect.Invalidate()
  End Sub

  Private Sub btnLoginC_Click(sender As Object, e As EventArgs) Handles pbxCard.Click
    Dim ConnectionDB As New OleDb.OleDbConnection
    ' Only the card column is matched; pbxCard is visible only once the code has at least 8
    ' characters.
    sSql = "SELECT * FROM Login WHERE card='" & txtCard.Text.Replace("'", "''") & "'"
    res = myDB.sqlGetRow(sSql, Me, ConnectionDB)
    If res IsNot Nothing AndAlso res.HasRows Then
      ' Unlike the user path, these fields are assigned straight from the reader without explicit
      ' conversion.
      swUser.cardId = res.Item("card")
      swUser.username = res.Item("user")
      swUser.livello = res.Item("livAbi")
      frmMain.setUser(swUser)
      If Not myDB.sqlAddOperation(frmMain.operation.iLOGIN, "---", Me) Then frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(143, 255), 1, 11, frmMain.getLanguageText(17, 255), Me, "OK", "", "") 'Insert Operation - Error
      ConnectionDB.Close()
      Me.Close()
    Else
      Beep()
      'utente non presente a db
      frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(13, 255) & vbNewLine & frmMain.getLanguageText(15, 255), 1, 14, frmMain.getLanguageText(1, 255), Me, "", "", "") 'Login access failure'LOGIN
      txtUser.Focus()
      ConnectionDB.Close()
    End If
  End Sub

  Private Sub btnReconnect_Click(sender As Object, e As EventArgs) Handles btnReconnect.Click
    If prgALB.canOpen() Then
      'tenta la riapertura della porta seriale
      btnReconnect.Enabled = Not prgALB.openPort()
    Else
      Beep()
    End If
  End Sub

  Private Sub pbxClose_Click(sender As Object, e As EventArgs) Handles pbxClose.Click
    ' The port is closed first because End stops the process at once, without running further form
    ' events.
    If prgALB.isPortOpen Then prgALB.closePort()
    End ' fine esecuzione
  End Sub

  Private Sub pbxClose_MouseEnter(sender As Object, e As EventArgs) Handles pbxClose.MouseEnter
    pbxClose.BackgroundImage = My.Resources.closeActive 'close con croce rossa
  End Sub

  Private Sub pbxClose_MouseLeave(sender As Object, e As EventArgs) Handles pbxClose.MouseLeave
    pbxClose.BackgroundImage = My.Resources.closeInactive 'close con croce nera
  End Sub

#End Region


End Class
