Imports System.IO
Imports DPAPIHelper

''' <summary>
''' Starts the application and checks licensing and page permissions. Main runs the message loop on
''' Startup.DefInst. validateSerial reads registration values from HKEY_LOCAL_MACHINE. On a first
''' start with no marker file in the system directory, it builds a DEMO serial, saves it to the
''' registry and to that file, and clears the first-start flag. Otherwise it checks the segments of
''' the serial it is given. It returns 1 for demo, 2 for full and 0 on rejection, and getSerialDate
''' turns a serial segment into a Date.
''' </summary>
Module Globals

    Private dp As New DataProtection(System.Windows.Forms.Application.ProductName)

    <STAThread()> _
    Sub Main()
        Application.Run(Startup.DefInst)
    End Sub

    ''' <summary>
    ''' Results are 1 for demo (with intTrialDays set), 2 for a full serial, or 0 (False converts to
    ''' 0) after a message box. The parameter shadows the global strSerialNum, so the DEMO branch
    ''' assigns the parameter, not the global.
    ''' </summary>
    Public Function validateSerial(ByVal strSerialNum As String) As Integer

        Dim intValid As Integer
        Dim strType As String
        Dim arrParts As String()
        Dim fileThere As File
        Dim sw As StreamWriter
        Dim strToday As String
        Dim strEndTime As String
        Dim dtSerial As Date
        Dim dtTime As Date

        Try

            ' If FS is missing, retrieveRegKey returns "", CInt throws, and the Catch rejects the
            ' serial.
            intValid = CInt(DataAccess.retrieveRegKey("Software\DordeTia Software\@WorkTools\Registration", "FS"))

            strType = dp.Decrypt(DataAccess.retrieveRegKey("Software\DordeTia Software\@WorkTools\Settings", "Type"), DataProtection.Store.USE_LOCAL_MACHINE_STORE)

            ' The first-start branch needs both FS = 1 and an absent marker file. And evaluates
            ' both sides, so fetchTrialDays always runs.
            If intValid = 1 And fetchTrialDays() = -1 Then
                strToday = Format(Now, "MM/dd/yyyy")
                strEndTime = "77"
                ' The demo serial is built from single characters of today's "MM/dd/yyyy" text and
                ' of strEndTime. getSerialDate later rebuilds a date from the third segment.
                strSerialNum = "MNGRWT-DEMO-" & strToday.Chars(9) & strToday.Chars(1) & strToday.Chars(3) & strToday.Chars(6) & strEndTime.Chars(0) & strToday.Chars(0) & strToday.Chars(4) & strToday.Chars(8) & strEndTime.Chars(1) & strToday.Chars(7)
                DataAccess.editRegKey("Software\DordeTia Software\@WorkTools\Registration", "SerialNum", strSerialNum)

                'save file
                sw = File.CreateText(Environment.SystemDirectory & "\msvb43.dll")
                sw.WriteLine(strSerialNum)
                sw.Close()
                fileThere = Nothing

                ' Clearing FS keeps this branch from running again.
                DataAccess.editRegKey("Software\DordeTia Software\@WorkTools\Registration", "FS", "0")
                intTrialDays = 1
                validateSerial = 1
                Exit Function
            End If

            ' A serial with fewer than three segments throws an index error here or below, and the
            ' Catch rejects it.
            arrParts = strSerialNum.Split("-")

            If arrParts(0) <> "MNGRWT" Then
                MsgBox("Your serial number is invalid.  Please contact customer support for assistance.")
                validateSerial = False
                Exit Function
            ElseIf arrParts(1) = "DEMO" Then
                ' Demo serials pass with no further checks, and intTrialDays becomes the number of
                ' days since the date in the serial.
                dtSerial = getSerialDate(arrParts(2))
                intTrialDays = DateDiff(DateInterval.Day, dtSerial, Now)
                validateSerial = 1
                Exit Function
            ElseIf arrParts(1) <> "DEMO" Then

                ' The second segment must pass a divisibility test that depends on the database
                ' Type, and any other Type is rejected. A non-numeric segment makes CDec throw,
                ' which also rejects.
                If strType = "Access" Then
                    If CDec(arrParts(1)) Mod 7 <= 0 Then
                        'passed
                    Else
                        MsgBox("Your serial number is invalid.  Please contact customer support for assistance.")
                        validateSerial = False
                        Exit Function
                    End If
                ElseIf strType = "SQL" Then
                    If CDec(arrParts(1)) Mod 13 <= 0 Then
                        'passed
                    Else
                        MsgBox("Your serial number is invalid.  Please contact customer support for assistance.")
                        validateSerial = False
                        Exit Function
                    End If
                Else
                    MsgBox("Your serial number is invalid.  Please contact customer support for assistance.")
                    validateSerial = False
                    Exit Function
                End If

            End If

            If IsDate(getSerialDate(arrParts(2))) = False Then
                MsgBox("Your serial number is invalid.  Please contact customer support for assistance.")
                validateSerial = False
                Exit Function
            Else
                dtTime = getSerialDate(arrParts(2))
                ' A serial date later than today is rejected.
                If DateDiff(DateInterval.Day, Now, dtTime) > 0 Then
                    MsgBox("Your serial number is invalid.  Please contact customer support for assistance.")
                    validateSerial = False
                    Exit Function
                End If
            End If

            ' The fifth and ninth characters of the third segment must form a number that passes a
            ' further divisibility test. Non-digits make CDec throw and reject.
            If CDec(arrParts(2).Chars(4) & arrParts(2).Chars(8)) Mod 3 > 0 Then
                MsgBox("Your serial number is invalid.  Please contact customer support for assistance.")
                validateSerial = False
                Exit Function
            End If

            validateSerial = 2

        Catch ex As Exception
            MsgBox("Your serial number is invalid.  Please contact customer support for assistance.")
            validateSerial = False
        End Try

    End Function

    ''' <summary>
    ''' Returns -1 when the marker file is absent. Otherwise it reads to the end and returns 0
    ''' (False). After a logged error it returns 0 as well.
    ''' </summary>
    Public Function fetchTrialDays() As Integer

        Dim strLine As String
        Dim sr As StreamReader
        Dim blnExists As Boolean

        Try

            blnExists = FileExists(Environment.SystemDirectory & "\msvb43.dll")
            If blnExists = False Then
                fetchTrialDays = -1
                Exit Function
            End If

            sr = New StreamReader(Environment.SystemDirectory & "\msvb43.dll")
            Do
                strLine = sr.ReadLine
            Loop Until strLine Is Nothing
            sr.Close()

            fetchTrialDays = False

        Catch ex As Exception
            handleError(ex)
        End Try

    End Function

    Public Function getSerialDate(ByVal strNumber As String) As Date

        Dim strHolding As String

        Try
            ' Reorders characters 5,1 / 2,6 / 3,9,7,0 of the segment into "xx/xx/xxxx", so the
            ' segment needs at least ten characters. CDate parses the result by the current
            ' culture. On failure the error is logged and Date's default value is returned.
            strHolding = strNumber.Chars(5) & strNumber.Chars(1) & "/" & strNumber.Chars(2) & strNumber.Chars(6) & "/" & strNumber.Chars(3) & strNumber.Chars(9) & strNumber.Chars(7) & strNumber.Chars(0)
            getSerialDate = CDate(strHolding)
        Catch ex As Exception
            handleError(ex)
        End Try

    End Function

    Public Function checkPermissions(ByVal strPage As String) As Boolean

        Try
            If blnUseSecurity = True Then
                ' The match is a case-insensitive substring test, so a page name contained
                ' anywhere in securityTransactions, or "All" anywhere in it, grants access.
                If InStr(1, securityTransactions, strPage, CompareMethod.Text) > 0 Or InStr(1, securityTransactions, "All", CompareMethod.Text) > 0 Then
                    checkPermissions = True
                Else
                    MsgBox("You do not have permission to continue.")
                    checkPermissions = False
                End If
            Else
                checkPermissions = True
            End If

        Catch ex As Exception
            handleError(ex)
            checkPermissions = False
        End Try

    End Function
End Module
