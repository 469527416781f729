' Lets the user choose the USB serial port and device kind, then saves both and reconnects. On
' load it fills the labels with localized texts, selects the kind radio button from
' frmMain.prgKind, shows the form and lists the matching serial adapters found through WMI in
' cmbPort. Confirming writes the port and kind to the InitConf table and updates the shared port
' state in prgALB. When the port changed, it reopens the port, sends a reset and waits 1.5 seconds
' before closing. The remaining handlers only swap title-bar images or toggle the window size.
Imports System
Imports System.Drawing
Imports System.Linq
Imports System.Management
Imports System.Windows.Forms

Public Class frmSerial
  Private selectedPort As String

  Private Sub frmSerial_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
    selectedPort = prgALB.dbasePort

    lblTitle.Text = frmMain.getLanguageText(112, 255)
    lblActualPort.Text = frmMain.getLanguageText(109, 255) + " " + selectedPort
    lblMoveOn.Text = frmMain.getLanguageText(110, 255)
    btnOK.Text = frmMain.getLanguageText(91, 255)
    btnFind.Text = frmMain.getLanguageText(111, 255)

    pnlWait.Visible = False
    lblText.Text = frmMain.getLanguageText(193, 255) + " " + frmMain.getLanguageText(194, 255) + " " + frmMain.getLanguageText(195, 255) + " " + frmMain.getLanguageText(196, 255)
    lblWaitOperation.Text = frmMain.getLanguageText(113, 255) + " " + frmMain.getLanguageText(114, 255) + " " + frmMain.getLanguageText(115, 255)

    If frmMain.prgKind = "SCR-ALBM1" Then
      rbALBM1.Checked = True
    Else
      rbALB04.Checked = True
    End If

    ' The form is shown before the search, which runs synchronously on the UI thread, so the
    ' window appears first.
    Me.Show()
    searchPorts()
  End Sub

  Private Sub cmbPort_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbPort.SelectedIndexChanged
    If cmbPort.SelectedIndex <> -1 Then
      btnOK.Enabled = True
    Else
      btnOK.Enabled = False
    End If
  End Sub

  Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    Me.Close()
  End Sub

  Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
    searchPorts()
  End Sub

  Private Sub searchPorts()
    ' Matches Plug and Play devices whose manufacturer is FTDI or starts with Texas and whose name
    ' contains USB Serial Port.
    Using searcher As New ManagementObjectSearcher("SELECT * from Win32_PnpEntity where (Manufacturer ='FTDI' or Manufacturer LIKE 'Texas%') and Name LIKE '%USB Serial Port%'")

    Try
      cmbPort.Items.Clear()

      Using results As ManagementObjectCollection = searcher.Get()
      For Each info As ManagementObject In results
        Dim infoName As String = CStr(info.GetPropertyValue("Name"))

        ' Keeps the text between the first "(" and the final character. For "USB Serial Port
        ' (COM3)" the start is 17 and the length is 22-1-17=4, giving "COM3".
        cmbPort.Items.Add(infoName.Substring(infoName.IndexOf("(") + 1, infoName.Length() - 1 - (infoName.IndexOf("(") + 1)))
      Next
      End Using
      ' Leaves nothing selected, so btnOK stays disabled until cmbPort_SelectedIndexChanged sees a
      ' real selection.
      cmbPort.SelectedIndex = -1
    Catch ex As Exception
      MsgBox("Eccezione:" + ex.Message)
    End Try
    End Using
  End Sub

  Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

    Dim prgTime As New Stopwatch()
    Dim lastKind As String = ""

    If cmbPort.Text <> "" Then
      ' Doubling single quotes keeps the port text inside the SQL literal. Row 9 of InitConf holds
      ' the port.
      Dim theQuery As String = "UPDATE InitConf SET Parametro = '" & cmbPort.Text.ToString().Replace("'", "''") & "' WHERE (ID = 9)"

      If myDB.sqlUpdateTable(theQuery, Me, True) = False Then
        frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(141, 255), 1, 11, frmMain.getLanguageText(17, 255), Me, "OK", "", "")
        Return
      End If

      If rbALBM1.Checked Then
        lastKind = rbALBM1.Text
      Else
        lastKind = rbALB04.Text
      End If

      ' Row 17 holds the device kind, taken from the checked radio button's text.
      theQuery = "UPDATE InitConf SET Parametro = '" & lastKind & "' WHERE (ID = 17)"
      If myDB.sqlUpdateTable(theQuery, Me, True) = False Then
        frmMsgBox.frmMsgBox_Load(frmMain.getLanguageText(141, 255), 1, 11, frmMain.getLanguageText(17, 255), Me, "OK", "", "")
        Return
      End If

      frmMain.prgKind = lastKind

      ' After the first run, configuredPort is reset to the previously saved port, so the check
      ' below compares the new choice against it.
      If frmMain.isFirstRun = False Then
        prgALB.configuredPort = prgALB.dbasePort
      End If

      prgALB.dbasePort = cmbPort.Text


      ' If the port is unchanged, nothing is reopened and the form stays open.
      If prgALB.configuredPort <> prgALB.dbasePort Then
        If frmMain.isFirstRun = False Then
          ' The current connection is closed before switching, except on the first run.
          prgALB.closePort()
          prgALB.configuredPort = prgALB.dbasePort
          prgALB.selectedPort = prgALB.dbasePort
        Else
          prgALB.configuredPort = prgALB.dbasePort
          prgALB.selectedPort = prgALB.dbasePort
        End If
        prgALB.status = "Close"

        If prgALB.openPort() Then
          pnlWait.Visible = True
          pnlWait.BringToFront()

          prgALB.sendReset()

          ' Waits 1500 ms while pumping messages so the window stays responsive during the reset.
          ' The form closes only if openPort succeeded.
          prgTime.Restart()
          Do
            My.Application.DoEvents()
          Loop While prgTime.ElapsedMilliseconds <= 1500

          pnlWait.Visible = False
          Me.Close()
        End If

      End If
    End If
  End Sub

  Private Sub pbxMaximize_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles pbxMaximize.MouseLeave
    pbxMaximize.BackgroundImage = My.Resources.maximizeInactive1
  End Sub

  Private Sub pbxMaximize_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles pbxMaximize.MouseEnter
    pbxMaximize.BackgroundImage = My.Resources.maximizeActive
  End Sub

  Private Sub pbxClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pbxClose.Click
    Me.Close()
  End Sub

  Private Sub pbxClose_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles pbxClose.MouseEnter
    pbxClose.BackgroundImage = My.Resources.closeActive
  End Sub

  Private Sub pbxClose_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles pbxClose.MouseLeave
    pbxClose.BackgroundImage = My.Resources.closeInactive
  End Sub

  Private Sub pbxMaximize_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pbxMaximize.Click
    ' Toggles between the minimum size and the size of frmMain.
    If Me.Size = Me.MinimumSize Then
      Me.Size = frmMain.Size
      Me.CenterToScreen()
    Else
      Me.Size = Me.MinimumSize
      Me.CenterToParent()
    End If
  End Sub

End Class
