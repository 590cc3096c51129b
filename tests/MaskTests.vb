Imports AcctControls

''' <summary>AcctControls.MaskedTextBox: what leaving a box does to the digits typed, setText, and a refused key.</summary>
Public Class MaskTests

    ''' <summary>The box as a screen holds it, with the user's entering and leaving it.</summary>
    Private Class TypedBox
        Inherits MaskedTextBox
        ''' <summary>
        ''' Reproduces what a user's focus does: OnEnter, then the text set while the box has focus,
        ''' then OnLeave. The leave-time formatting therefore sees raw digits, the same as typed
        ''' input.
        ''' </summary>
        Public Sub Leave(ByVal strTyped As String)
            OnEnter(EventArgs.Empty)
            Text = strTyped
            OnLeave(EventArgs.Empty)
        End Sub
        ''' <summary>
        ''' Sends one key through OnKeyPress and returns Handled, which is how the box signals that
        ''' it refused the key.
        ''' </summary>
        Public Function Press(ByVal chKey As Char) As Boolean
            Dim e As New KeyPressEventArgs(chKey)
            OnKeyPress(e)
            Return e.Handled
        End Function
        ''' <summary>
        ''' Reads the message the box's error provider holds for this control; the tests read an
        ''' empty string as no error set.
        ''' </summary>
        Public Function ErrorText() As String
            Return ErrProv.GetError(Me)
        End Function
    End Class

    <Theory>
    <InlineData(MaskedTextBox.MaskedTypes.Currency, "1234.5", "1,234.50")>
    <InlineData(MaskedTextBox.MaskedTypes.Percent, "7.125", "7.13")>
    <InlineData(MaskedTextBox.MaskedTypes.MaskDt, "010224", "01/02/2024")>
    <InlineData(MaskedTextBox.MaskedTypes.MaskDt, "03152026", "03/15/2026")>
    <InlineData(MaskedTextBox.MaskedTypes.EIN, "123456789", "12-3456789")>
    <InlineData(MaskedTextBox.MaskedTypes.Phone, "5551234567", "(555)123-4567")>
    <InlineData(MaskedTextBox.MaskedTypes.SSN, "012345678", "012-34-5678")>
    <InlineData(MaskedTextBox.MaskedTypes.Number, "1234567", "1,234,567")>
    <InlineData(MaskedTextBox.MaskedTypes.ZipCode, "02134", "02134")>
    <InlineData(MaskedTextBox.MaskedTypes.ZipCode, "02134-1234", "02134-1234")>
    Public Sub LeavingTheBoxFormatsWhatWasTyped(ByVal objMask As MaskedTextBox.MaskedTypes, ByVal strTyped As String, ByVal strShown As String)
        ' Each case gives the mask, the raw text and what shows after leaving. For example,
        ' Percent rounds "7.125" to "7.13", and MaskDt turns the two-digit year in "010224" into
        ' "01/02/2024".
        Dim box As New TypedBox With {.MaskType = objMask}
        box.Leave(strTyped)
        Assert.Equal(strShown, box.Text)
    End Sub

    <Fact>
    Public Sub APhoneOfTheWrongLengthIsMarkedAndLeftAsTyped()
        Dim box As New TypedBox With {.MaskType = MaskedTextBox.MaskedTypes.Phone}
        ' Six digits instead of ten fail the phone check, so the text is not reformatted and the
        ' error provider gets the format message.
        box.Leave("555123")
        Assert.Equal("555123", box.Text)
        Assert.Equal("Enter in a valid phone number in the format (000)000-0000.", box.ErrorText())
    End Sub

    <Fact>
    Public Sub SetTextPutsALoadedValueBackFormatted()
        Dim box As New TypedBox With {.MaskType = MaskedTextBox.MaskedTypes.Currency}
        ' A value loaded with a currency sign and no cents comes back without the sign and with
        ' two decimals. A phone value that is already formatted passes through unchanged.
        box.setText("$2,500")
        Assert.Equal("2,500.00", box.Text)
        box.MaskType = MaskedTextBox.MaskedTypes.Phone
        box.setText("(555)123-4567")
        Assert.Equal("(555)123-4567", box.Text)
    End Sub

    <Fact>
    Public Sub ALetterInAMoneyBoxIsRefusedWithTheErrorMark()
        Dim box As New TypedBox With {.MaskType = MaskedTextBox.MaskedTypes.Currency, .Text = "12"}
        Assert.True(box.Press("a"c))
        Assert.Equal("An invalid character was pressed.", box.ErrorText())
        ' A valid digit after the refused letter is accepted and clears the earlier message, so
        ' the error does not persist past the next good key.
        Assert.False(box.Press("5"c))
        Assert.Equal("", box.ErrorText())
    End Sub

End Class
