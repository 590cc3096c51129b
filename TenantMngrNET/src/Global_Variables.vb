Imports System.Runtime.InteropServices
Imports DPAPIHelper

''' <summary>
''' Holds application-wide state shared by the other modules: the connections and readers DataAccess
''' opens and fills, the security flags checkPermissions reads, the licensing values validateSerial
''' sets, and print layout structures.
''' </summary>
Module Global_Variables

    ''' <summary>
    ''' Sequential layout keeps the field order that FindFirstFile expects when WIN32_FIND_DATA is
    ''' marshalled.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Ansi)>
    Public Structure FILETIME
        Dim dwLowDateTime As Integer
        Dim dwHighDateTime As Integer
    End Structure

    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Ansi)>
    Public Structure WIN32_FIND_DATA
        Dim dwFileAttributes As Integer
        Dim ftCreationTime As FILETIME
        Dim ftLastAccessTime As FILETIME
        Dim ftLastWriteTime As FILETIME
        Dim nFileSizeHigh As Integer
        Dim nFileSizeLow As Integer
        Dim dwReserved0 As Integer
        Dim dwReserved1 As Integer
        ''' <summary>
        ''' The name is marshalled inline as a fixed buffer of MAX_PATH (260) characters.
        ''' </summary>
        <VBFixedString(260), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValTStr, SizeConst:=MAX_PATH)> Public cFileName As String
        <VBFixedString(14), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValTStr, SizeConst:=14)> Public cAlternate As String
    End Structure

    ''' <summary>
    ''' VBFixedArray does not allocate the array in a structure, so Initialize must run before
    ''' HoldString is used. ReDim HoldString(30) gives 31 slots, indexed 0 to 30.
    ''' </summary>
    Structure PrintText
        <VBFixedArray(30)> Public HoldString() As String
        Public Sub Initialize()
            ReDim HoldString(30)
        End Sub
    End Structure

    Structure PrintBlock
        Public PrintCount As Short
        Public PrintString() As PrintText
    End Structure
    Public objCrypto As New CryptoClass
    Public objConfig As New ConfigFiles("WorkTools.exe.config")
    Public objOleDB As OleDb.OleDbConnection
    Public objOleDB2 As OleDb.OleDbConnection
    Public strSQL As String
    Public strCompanyName As String
    Public objRows As OleDb.OleDbDataReader
    Public objRows2 As OleDb.OleDbDataReader
    Public intSelectedAcct As Integer
    Public strReportFileName As String
    Public strReportXML As String
    Public strReportCaption As String
    Public strDatabaseLocation As String
    Public strCompanyAgg As String
    Public newSetup As Boolean
    Public dtRentRoll As Date
    Public dtLateFees As Date
    ''' <summary>
    ''' When blnUseSecurity is False, checkPermissions allows every page and ignores
    ''' securityTransactions.
    ''' </summary>
    Public blnUseSecurity As Boolean = False
    Public securityTransactions As String = ""
    Public blnAddInfo As Boolean = True
    Public blnEditInfo As Boolean = True
    Public blnViewInfo As Boolean = True
    Public blnAddPayroll As Boolean = True
    Public blnAllowUsers As Boolean = True
    Public blnCommandLine As Boolean = False
    Public intCompanyId As Integer
    Public curLateChargeAmt As Decimal = 0
    Public intLateChargeDay As Integer = 0
    Public blnLoginSuccess As Boolean = False
    Public intProductTry As Integer = 1
    Public blnPopupHelp As Boolean = True
    Public strSerialNum As String
    Public intTrialDays As Integer
    ''' <summary>
    ''' openDatabase appends the database path and ";" to this provider prefix.
    ''' </summary>
    Public strConn As String = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source="
    Declare Function FindFirstFile Lib "kernel32" Alias "FindFirstFileA" (ByVal lpFileName As String, ByRef lpFindFileData As WIN32_FIND_DATA) As Integer
    Declare Function FindClose Lib "kernel32" (ByVal hFindFile As Integer) As Integer
    Public Const INVALID_HANDLE_VALUE As Short = -1
    Public Const MAX_PATH As Short = 260

End Module
