Imports Microsoft.Win32

''' <summary>
''' Values of the program kept in the current user's registry (licence, application version) and
''' the plant code taken from the licence.
''' </summary>
Module RegInterface

    Private Const REG_KEY As String = "Software\TORVITIA"
    Private plantCode As String = "----"

    ''' <summary>
    ''' Returns the value as text, or Nothing when it is not there. The name is found without
    ''' letter case, as Windows does.
    ''' </summary>
    Public Function read(ByVal name As String) As String
        Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(REG_KEY)
            If key Is Nothing Then Return Nothing
            For Each valueName As String In key.GetValueNames()
                If String.Equals(valueName, name, StringComparison.OrdinalIgnoreCase) Then
                    Return CStr(key.GetValue(valueName))
                End If
            Next
        End Using
        Return Nothing
    End Function

    Public Sub write(ByVal name As String, ByVal value As Object)
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(REG_KEY)
            key.SetValue(name, CStr(value))
        End Using
    End Sub

    ''' <summary>
    ''' Setting True takes the plant code from the stored licence: four upper-case hex digits, or
    ''' "----" while no licence is stored.
    ''' </summary>
    Public WriteOnly Property setPlantCode() As Boolean
        Set(ByVal value As Boolean)
            If value Then
                Dim license As String = read("License")
                If String.IsNullOrEmpty(license) Then
                    plantCode = "----"
                Else
                    plantCode = Strings.Right("0000" & Hex(CInt(license)), 4)
                End If
            End If
        End Set
    End Property

    Public ReadOnly Property getPlantCode() As String
        Get
            Return plantCode
        End Get
    End Property

End Module
