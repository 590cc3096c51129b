''' <summary>Start up to the licence: the trial that starts on the first run, and a wrong serial refused.</summary>
<Collection("Program")>
Public Class StartTests

    Private Const REG As String = "Software\DordeTia Software\@WorkTools\Registration"

    <Fact>
    Public Sub FirstRunStartsTheTrialWithTheProgramsOwnDemoSerial()
        Install()
        Assert.Equal(1, validateSerial(retrieveRegKey(REG, "SerialNum")))
        Dim strSerial As String = retrieveRegKey(REG, "SerialNum")
        Assert.StartsWith("MNGRWT-DEMO-", strSerial)
        Assert.Equal("0", retrieveRegKey(REG, "FS"))
        ' The next start reads the trial back from the stored serial: day 0 of 30.
        Assert.Equal(1, validateSerial(strSerial))
        Assert.Equal(0, intTrialDays)
    End Sub

    <Fact>
    Public Sub AnExpiredTrialShowsItsDaysRefusesTryAndEndsWhenItsDialogIsClosed()
        Install()
        validateSerial("")
        ' A trial begun 45 days ago, its serial made as the program makes it on a first run.
        Dim strDay As String = Format(DateAdd(DateInterval.Day, -45, Today), "MM/dd/yyyy")
        Dim strExpired As String = "MNGRWT-DEMO-" & strDay.Chars(9) & strDay.Chars(1) & strDay.Chars(3) & strDay.Chars(6) & "7" & strDay.Chars(0) & strDay.Chars(4) & strDay.Chars(8) & "7" & strDay.Chars(7)
        editRegKey(REG, "SerialNum", strExpired)
        ' The program itself, its activation dialog closed from the window manager, ends.
        Using objProgram As Process = Process.Start(New ProcessStartInfo("mono", "WorkTools.exe") With {.UseShellExecute = False, .WorkingDirectory = Application.StartupPath})
            Try
                Assert.True(CloseWindow("Activate @WorkTools", 60))
                Assert.True(objProgram.WaitForExit(20000))
            Finally
                If Not objProgram.HasExited Then objProgram.Kill()
            End Try
        End Using

        Assert.Equal(1, validateSerial(strExpired))
        Dim dlg As New ActivateProduct
        Assert.Empty(Answering(DialogResult.OK, Sub() dlg.Show()))
        Assert.Equal("-15 Days Left", dlg.Progress1.TextItem)
        Assert.Equal(30, dlg.Progress1.Value)
        Assert.False(dlg.MyXPButton2.Enabled)
        dlg.Close()
    End Sub

    <Fact>
    Public Sub AWrongSerialIsRefusedAndTheActivateDialogStays()
        Install()
        validateSerial("")
        Dim dlg As New ActivateProduct
        dlg.Show()
        dlg.MyXPButton1.PerformClick()
        Assert.True(dlg.TextBox1.Visible)
        dlg.TextBox1.Text = "MNGRWT-12345-0123456789"
        Dim colMessages As List(Of String) = Answering(DialogResult.OK, Sub() dlg.MyXPButton1.PerformClick())
        Assert.StartsWith("Your serial number is invalid.", colMessages.Single())
        Assert.False(dlg.IsDisposed)
        Assert.StartsWith("MNGRWT-DEMO-", retrieveRegKey(REG, "SerialNum"))
        dlg.Close()
    End Sub

End Class
