' Holds the state fields of this partial form class and builds its designer controls when the form
' is constructed.
Imports System.Data
Imports System.Management

Partial Public Class frmEmployee

    Private unlockPwd As String
    Private idxAccesso As Integer
    Private idxAnagrafica As Long = -1
    Private tmpRow As DataRowView
    Public anaRow As DataGridViewRow = Nothing
    Private asCrediti As Integer
    Private asData As String
    Private asUnlim As Boolean
    Private cardval As CardInterface.CardData
    ''' <summary>
    ''' VB arrays take an upper bound, so this holds 35 strings, indices 0 to 34.
    ''' </summary>
    Private sDati(34) As String
    Private chkZone As New Collection
    Private bLocked As Boolean
    Private bCardIsPresent As Boolean = True

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
