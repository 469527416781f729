Imports System.IO
Imports System.Management

Public NotInheritable Class frmAbout

    Private Sub AboutBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim ApplicationTitle As String
        Dim strOSversion As String = "32-bit"
        ' These defaults stay on screen whenever the WMI query fails or does not return the
        ' property.
        Dim strOSbit As String = "32-bit"
        Dim strSerialNumber As String = "Unknown"

        lblTitle.Text = "About application..."
        lblAppName.Text = My.Application.Info.ProductName
        lblAppDescription.Text = My.Application.Info.Description
        lblAppVersion.Text = "Application Version: " & My.Application.Info.Version.ToString
        lblDBVersion.Text = "Database Version: " & frmMain.sDBVersion
        lblMaster.Text = "Plant master code : "
        ' With no active license the plant code is never requested and a notice is shown instead.
        If frmMain.licenseActive Then
            lblMaster.Text = lblMaster.Text & " " & RegInterface.getPlantCode & " (Hex)"
        Else
            lblMaster.Text = lblMaster.Text & " License is not activated yet"
        End If


        ' Any WMI exception is swallowed by the empty Catch, so the dialog still opens with the
        ' default values.
        Try
            ' The "Win32_OperatingSystem" class can be used to find the OS name.
            Dim dc As ManagementClass = Nothing
            dc = New ManagementClass("Win32_OperatingSystem")
            ' If several instances were returned, the last one read would set the values.
            For Each mo As ManagementObject In dc.GetInstances()
                For Each p As PropertyData In mo.Properties
                    If p.Name = "OSArchitecture" Then
                        ' A property whose value is Nothing throws here, which ends the scan but
                        ' keeps what was already read.
                        strOSbit = p.Value().ToString()
                    ElseIf p.Name = "SerialNumber" Then
                        strSerialNumber = p.Value().ToString()
                    End If
                Next
            Next

        Catch ex As Exception
        End Try

        ' Se il titolo dell'applicazione è stato specificato, utilizzarlo.
        If My.Application.Info.Title <> "" Then
            ApplicationTitle = My.Application.Info.Title
        Else
            ' Se non è stato specificato il titolo dell'applicazione, utilizzare
            ' il nome dell'applicazione senza .exe.
            ApplicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        ' Aggiornare tutti i testi della finestra di dialogo in base alle informazioni di sistema dell'applicazione.
        Me.LabelProductName.Text = My.Application.Info.ProductName
        Me.LabelDescrizione.Text = My.Application.Info.Description
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.LabelVersion.Text = String.Format("Version: {0}", My.Application.Info.Version.ToString)


        ' Inserire tutte le informazioni di sistema nella casella di testo delle informazioni di sistema.
        Dim sysInfo As String
        sysInfo = My.Computer.Info.OSFullName & " (" & strOSbit & ")" & vbCrLf
        sysInfo = sysInfo & "Serial: " & strSerialNumber & vbCrLf
        sysInfo = sysInfo & "OS Version: " & My.Computer.Info.OSVersion & " (" & My.Computer.Info.OSPlatform & ")" & vbCrLf
        sysInfo = sysInfo & "Installed UI Culture: " & My.Computer.Info.InstalledUICulture.ToString & vbCrLf
        sysInfo = sysInfo & vbCrLf
        ' Memory sizes are shown as raw byte counts with no unit scaling.
        sysInfo = sysInfo & "Physical memory: " & My.Computer.Info.TotalPhysicalMemory & " bytes" & vbCrLf
        sysInfo = sysInfo & "Virtual memory: " & My.Computer.Info.TotalVirtualMemory & " bytes"

        Me.Label1.Text = sysInfo
    End Sub

    Private Sub pbxClose_Click(sender As Object, e As EventArgs) Handles pbxClose.Click
        Me.Close()
    End Sub

    Private Sub pbxClose_MouseEnter(sender As Object, e As EventArgs) Handles pbxClose.MouseEnter
        ' Hover swaps in the active image; MouseLeave puts the inactive one back.
        pbxClose.BackgroundImage = My.Resources.closeActive
    End Sub

    Private Sub pbxClose_MouseLeave(sender As Object, e As EventArgs) Handles pbxClose.MouseLeave
        pbxClose.BackgroundImage = My.Resources.closeInactive
    End Sub

End Class
