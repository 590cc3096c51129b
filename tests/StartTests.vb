''' <summary>Job 1 up to the licence: the trial that starts on the first run, and a wrong serial refused.</summary>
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
