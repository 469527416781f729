' Stands in for System.Management (WMI): the Win32_PnpEntity query of frmSerial and the
' Win32_OperatingSystem class of frmAbout. Each COMn link or file in the working folder is a
' serial port, listed as "USB Serial Port (COMn)".
Imports System.Collections
Imports System.Collections.Generic
Imports System.IO
Imports System.Text.RegularExpressions

Namespace System.Management

    Public Class PropertyData
        Private ReadOnly nome As String
        Private ReadOnly valore As Object

        Friend Sub New(ByVal name As String, ByVal value As Object)
            nome = name
            valore = value
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return nome
            End Get
        End Property

        Public ReadOnly Property Value As Object
            Get
                Return valore
            End Get
        End Property
    End Class

    Public Class PropertyDataCollection
        Implements IEnumerable(Of PropertyData)

        Friend ReadOnly items As New List(Of PropertyData)

        Public Function GetEnumerator() As IEnumerator(Of PropertyData) Implements IEnumerable(Of PropertyData).GetEnumerator
            Return items.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return items.GetEnumerator()
        End Function
    End Class

    Public Class ManagementObject
        Private ReadOnly props As New PropertyDataCollection

        Friend Sub Add(ByVal name As String, ByVal value As Object)
            props.items.Add(New PropertyData(name, value))
        End Sub

        Public ReadOnly Property Properties As PropertyDataCollection
            Get
                Return props
            End Get
        End Property

        Public Function GetPropertyValue(ByVal propertyName As String) As Object
            For Each p As PropertyData In props
                If String.Equals(p.Name, propertyName, StringComparison.OrdinalIgnoreCase) Then Return p.Value
            Next
            Return Nothing
        End Function
    End Class

    Public Class ManagementObjectCollection
        Implements IEnumerable(Of ManagementObject), IDisposable

        Private ReadOnly items As List(Of ManagementObject)

        Friend Sub New(ByVal list As List(Of ManagementObject))
            items = list
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of ManagementObject) Implements IEnumerable(Of ManagementObject).GetEnumerator
            Return items.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return items.GetEnumerator()
        End Function

        ' The list holds nothing to release here.
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class ManagementObjectSearcher
        Implements IDisposable

        Private ReadOnly query As String

        Public Sub New(ByVal queryString As String)
            query = queryString
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Return New ManagementObjectCollection(WmiDati.Istanze(Regex.Match(query, "from\s+(\w+)", RegexOptions.IgnoreCase).Groups(1).Value))
        End Function

        ' The query holds nothing to release here.
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class ManagementClass
        Private ReadOnly classe As String

        Public Sub New(ByVal path As String)
            classe = path
        End Sub

        Public Function GetInstances() As ManagementObjectCollection
            Return New ManagementObjectCollection(WmiDati.Istanze(classe))
        End Function
    End Class

    Friend Module WmiDati
        ''' <summary>
        ''' Win32_PnpEntity: a "USB Serial Port (COMn)" for each COMn in the working folder, whatever
        ''' the query's condition. Win32_OperatingSystem: the system's word size (no serial number
        ''' here, so frmAbout keeps "Unknown"). Any other class has no instances.
        ''' </summary>
        Friend Function Istanze(ByVal classe As String) As List(Of ManagementObject)
            Dim lista As New List(Of ManagementObject)
            Select Case classe.ToLowerInvariant()
                Case "win32_pnpentity"
                    Dim porte As New List(Of Integer)
                    For Each f As String In Directory.GetFileSystemEntries(Directory.GetCurrentDirectory())
                        Dim m As Match = Regex.Match(Path.GetFileName(f), "^COM(\d+)$")
                        If m.Success Then porte.Add(Integer.Parse(m.Groups(1).Value))
                    Next
                    porte.Sort()
                    For Each n As Integer In porte
                        Dim mo As New ManagementObject
                        mo.Add("Name", "USB Serial Port (COM" & n & ")")
                        lista.Add(mo)
                    Next
                Case "win32_operatingsystem"
                    Dim mo As New ManagementObject
                    mo.Add("OSArchitecture", If(Environment.Is64BitOperatingSystem, "64-bit", "32-bit"))
                    lista.Add(mo)
            End Select
            Return lista
        End Function
    End Module

End Namespace
