Module ErrorHandler

    Public Function handleError(ByVal e As System.Exception, Optional ByVal blnMsg As Boolean = True)

        Try
            ' The file log comes first, so an event log that refuses the source does not lose it.
            writeFile(e.StackTrace & " : " & e.Message)

            Dim sInfoSource As String
            Dim sInfoLogName As String
            Dim sLogTitle As String
            Dim oEventLog As EventLog

            sInfoSource = e.Source
            sInfoLogName = "Application"
            sLogTitle = e.Message
            ' Create the source, if it does not already exist.
            If Not EventLog.SourceExists(sInfoSource, ".") Then EventLog.CreateEventSource(sInfoSource, sInfoLogName, ".")

            ' Create an EventLog instance and assign its source.
            oEventLog = New EventLog(sInfoLogName, ".", sInfoSource)

            ' Write a message to the event log.
            oEventLog.WriteEntry(sLogTitle, EventLogEntryType.Error)

        Catch ex As Exception

        End Try

    End Function

    Private Sub writeFile(ByVal strTemp As String)

        Dim sw As System.IO.StreamWriter
        Dim strMatch As String
        Dim strOut As String

        Try
            strMatch = System.Windows.Forms.Application.StartupPath & "\errors_" & Format(Now, "MM/dd/yyyy").Replace("/", "_") & ".txt"
            If Not FileExists(strMatch) Then
                'create file
                sw = System.IO.File.CreateText(System.Windows.Forms.Application.StartupPath & "\errors_" & Format(Now, "MM/dd/yyyy").Replace("/", "_") & ".txt")
                sw.Close()
            End If

            strMatch = Format(Now, "MM/dd/yyyy hh:mm:ss tt")
            strOut = "        " & strTemp
            sw = System.IO.File.AppendText(System.Windows.Forms.Application.StartupPath & "\errors_" & Format(Now, "MM/dd/yyyy").Replace("/", "_") & ".txt")
            sw.WriteLine(strMatch)
            sw.WriteLine(strOut)
            sw.WriteLine()
            sw.Close()
        Catch ex As Exception

        End Try

    End Sub

End Module
