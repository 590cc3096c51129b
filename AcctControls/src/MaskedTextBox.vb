' A text box that holds and formats one kind of value: currency, percent, date, EIN, phone, SSN,
' plain numbers or zip code. MaskType picks the kind and stores it in a field that every handler
' switches on. On entering the control, the separators are stripped from dates, EIN, phone and SSN
' so the user edits bare digits. Key presses outside the kind's allowed characters are swallowed
' and flagged on ErrProv. On leaving, the text is parsed and formatted back, or an error message
' is set when the length or date is wrong, and setText formats values assigned from code in much
' the same way.
Partial Public Class MaskedTextBox

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Currency is fixed at 0 and the others follow in declared order, so a stored number maps to a
    ''' kind by position.
    ''' </summary>
    Public Enum MaskedTypes
        Currency = 0
        Digit
        EIN
        MaskDt
        Number
        Percent
        Phone
        SSN
        ZipCode
    End Enum
    ''' <summary>
    ''' tmpMask holds the kind set through MaskType and is read by setText, OnKeyPress, OnEnter and
    ''' OnLeave, so it should be set before any text is entered.
    ''' </summary>
    Dim tmpMask, tmpText As String

    Public Property MaskType() As MaskedTypes
        Get
            Return tmpMask
        End Get
        Set(ByVal Value As MaskedTypes)
            tmpMask = Value
        End Set
    End Property

    ''' <summary>
    ''' Strips the kind's separators, treats empty text as zero, converts with CDec and formats, so
    ''' the stripped text must be numeric; EIN, phone and SSN are reformatted only at their exact
    ''' digit counts and otherwise keep the stripped digits.
    ''' </summary>
    Public Sub setText(ByVal Value As String)
        Dim dVal As Decimal

        Select Case tmpMask
            Case MaskedTypes.Currency
                Value = Replace(Value, "$", "")
                Value = Replace(Value, ",", "")
                If Value = "" Then
                    dVal = 0
                Else
                    dVal = CDec(Value)
                End If
                ' For example "$1,234.5" becomes 1234.5 and then "1,234.50"; empty input gives
                ' "0.00".
                Value = Format(dVal, "###,###,##0.00")

            Case MaskedTypes.Percent
                Value = Replace(Value, ",", "")
                Value = Replace(Value, "%", "")
                If Value = "" Then
                    dVal = 0
                Else
                    dVal = CDec(Value)
                End If
                Value = Format(dVal, "#0.00")

            Case MaskedTypes.MaskDt
                If IsDate(Value) Then
                    ' Text that is not a valid date passes through unchanged.
                    Value = Format(CDate(Value), "MM/dd/yyyy")
                End If

            Case MaskedTypes.EIN
                Value = Replace(Value, "-", "")
                If Value = "" Then
                    dVal = 0
                Else
                    dVal = CDec(Value)
                End If
                If Len(Value) = 9 Then
                    ' Zero placeholders restore a leading zero lost by the Decimal conversion:
                    ' "012345678" becomes 12345678 and then "01-2345678".
                    Value = Format(dVal, "00-0000000")
                End If

            Case MaskedTypes.Phone
                Value = Replace(Value, "(", "")
                Value = Replace(Value, ")", "")
                Value = Replace(Value, "-", "")
                If Value = "" Then
                    dVal = 0
                Else
                    dVal = CDec(Value)
                End If
                If Len(Value) = 10 Then
                    ' For example "(555)123-4567" is stripped to "5551234567" and formatted back
                    ' to "(555)123-4567".
                    Value = Format(dVal, "(000)000-0000")
                End If

            Case MaskedTypes.SSN
                Value = Replace(Value, "-", "")
                If Value = "" Then
                    dVal = 0
                Else
                    dVal = CDec(Value)
                End If
                If Len(Value) = 9 Then
                    Value = Format(dVal, "000-00-0000")
                End If

            Case MaskedTypes.Digit, MaskedTypes.Number
                Value = Replace(Value, ",", "")
                If Value = "" Then
                    dVal = 0
                Else
                    dVal = CDec(Value)
                End If
                ' With only # placeholders, fractions are rounded and zero shows as empty:
                ' "1234567" gives "1,234,567", "12.7" gives "13" and "" gives "".
                Value = Format(dVal, "###,###,###,###")

            Case MaskedTypes.ZipCode
                Value = Replace(Value, ",", "")
                If Value = "" Then
                    dVal = 0
                Else
                    dVal = CDec(Value)
                End If
                ' Empty input gives an empty string here, and leading zeros are kept.
                Value = Format(dVal, "############").PadLeft(Len(Value), "0"c)

        End Select

        Me.Text = Value

    End Sub

    Protected Overrides Sub OnKeyUp(ByVal e As System.Windows.Forms.KeyEventArgs)
        e.Handled = True
        MyBase.OnKeyUp(e)
    End Sub

    ''' <summary>
    ''' Clears any earlier error, then lets only the kind's allowed keys through; other keys are
    ''' suppressed by Handled and flagged only when the box already has text. ZipCode has no case,
    ''' so every key passes for it.
    ''' </summary>
    Protected Overrides Sub OnKeyPress(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Dim currPos = Me.SelectionStart
        On Error Resume Next
        Me.ErrProv.SetError(Me, "")
        Select Case tmpMask
            Case MaskedTypes.Currency, MaskedTypes.Percent
                Select Case e.KeyChar
                    Case ".", "0" To "9", ControlChars.Back

                    Case Else
                        e.Handled = True
                        If Me.Text <> "" Then Me.ErrProv.SetError(Me, "An invalid character was pressed.")
                End Select
            Case MaskedTypes.MaskDt
                Select Case e.KeyChar
                    ' Dates also accept "/" and ".", although OnEnter removes slashes and OnLeave
                    ' expects bare digits.
                    Case "/", "0" To "9", ControlChars.Back, "."

                    Case Else
                        e.Handled = True
                        If Me.Text <> "" Then Me.ErrProv.SetError(Me, "An invalid character was pressed.")
                End Select

            Case MaskedTypes.Digit, MaskedTypes.EIN, MaskedTypes.Phone, MaskedTypes.SSN, MaskedTypes.Number
                Select Case e.KeyChar
                    Case "0" To "9", ControlChars.Back, "."

                    Case Else
                        e.Handled = True
                        If Me.Text <> "" Then Me.ErrProv.SetError(Me, "An invalid character was pressed.")
                End Select
        End Select

        MyBase.OnKeyPress(e)
    End Sub

    ''' <summary>
    ''' Removes separators so OnLeave sees only digits, for example "01/02/2024" becomes "01022024";
    ''' currency, percent, digit and number text is left as is, and ZipCode has no case.
    ''' </summary>
    Protected Overrides Sub OnEnter(ByVal e As System.EventArgs)

        On Error Resume Next

        Select Case tmpMask
            Case MaskedTypes.Currency
            Case MaskedTypes.Percent
            Case MaskedTypes.MaskDt
                Me.Text = Replace(Me.Text, "/", "")
            Case MaskedTypes.EIN
                Me.Text = Replace(Me.Text, "-", "")
            Case MaskedTypes.Phone
                Me.Text = Replace(Me.Text, "-", "")
                Me.Text = Replace(Me.Text, "(", "")
                Me.Text = Replace(Me.Text, ")", "")
            Case MaskedTypes.SSN
                Me.Text = Replace(Me.Text, "-", "")
            Case MaskedTypes.Digit
            Case MaskedTypes.Number
        End Select

        MyBase.OnEnter(e)
    End Sub

    ''' <summary>
    ''' Converts the text to num once, then formats it by kind; for date, EIN, phone and SSN, empty
    ''' text jumps to label 1 with no error set.
    ''' </summary>
    Protected Overrides Sub OnLeave(ByVal e As System.EventArgs)

        ' If the text is not numeric, the assignment to num fails, num stays 0, and the formatting
        ' below still runs, except for ZipCode, which is then left as typed.
        On Error Resume Next

        Dim num As Decimal, tmpDate As String
        If Me.Text = "" Then
            num = 0
        Else
            num = Me.Text
        End If
        Me.ErrProv.SetError(Me, "")

        Select Case tmpMask
            Case MaskedTypes.Currency
                Me.Text = Format(num, "###,###,##0.00")
            Case MaskedTypes.ZipCode
                If IsNumeric(Me.Text) Then
                    Me.Text = Format(num, "#########").PadLeft(Len(Me.Text), "0"c)
                End If
            Case MaskedTypes.Percent
                Me.Text = Format(num, "#0.00")
            Case MaskedTypes.MaskDt
                ' Six digits read as mm dd yy and eight as mm dd yyyy: "123199" becomes "12/31/99"
                ' and "12312024" becomes "12/31/2024", then both pass IsDate and are rewritten as
                ' MM/dd/yyyy.
                If Len(Me.Text) = 6 Then
                    tmpDate = Mid(Me.Text, 1, 2) & "/" & Mid(Me.Text, 3, 2) & "/" & Mid(Me.Text, 5, 2)
                ElseIf Len(Me.Text) = 8 Then
                    tmpDate = Mid(Me.Text, 1, 2) & "/" & Mid(Me.Text, 3, 2) & "/" & Mid(Me.Text, 5, 4)
                Else
                    If Len(Me.Text) = 0 Then
                        GoTo 1
                    End If
                    ' Any other nonzero length skips the date check and only sets this message,
                    ' leaving the text as typed.
                    Me.ErrProv.SetError(Me, "Enter in a valid date in the format of mm/dd/yy or mm/dd/yyyy.")
                    GoTo 1
                End If
                If IsDate(tmpDate) Then
                    Me.Text = Format(CDate(tmpDate), "MM/dd/yyyy")
                Else
                    Me.ErrProv.SetError(Me, "Please enter in a valid date.")
                End If

            Case MaskedTypes.EIN
                If Len(Me.Text) = 9 Then
                    ' Exactly nine digits, for example "123456789", become "12-3456789"; other
                    ' lengths keep the text and set the message below.
                    Me.Text = Format(num, "00-0000000")
                Else
                    If Len(Me.Text) = 0 Then
                        GoTo 1
                    End If
                    Me.ErrProv.SetError(Me, "Enter in a valid EIN number in the format 00-0000000.")
                End If

            Case MaskedTypes.Phone
                If Len(Me.Text) = 10 Then
                    ' Ten digits, for example "5551234567", become "(555)123-4567".
                    Me.Text = Format(num, "(000)000-0000")
                Else
                    If Len(Me.Text) = 0 Then
                        GoTo 1
                    End If
                    Me.ErrProv.SetError(Me, "Enter in a valid phone number in the format (000)000-0000.")
                End If

            Case MaskedTypes.SSN

                If Len(Me.Text) = 9 Then
                    ' Zero placeholders keep leading zeros: "012345678" becomes "012-34-5678".
                    Me.Text = Format(num, "000-00-0000")
                Else
                    If Len(Me.Text) = 0 Then
                        GoTo 1
                    End If
                    Me.ErrProv.SetError(Me, "Enter in a valid SSN number in the format 000-00-0000.")
                End If

            Case MaskedTypes.Digit, MaskedTypes.Number
                ' Zero, including empty text, formats as an empty string here.
                Me.Text = Format(num, "###,###,###,###")
        End Select
1:
        ' Label 1 targets this line, so the early exits above still run the base handler.
        MyBase.OnLeave(e)
    End Sub

    Protected Overrides Sub OnEnabledChanged(ByVal e As System.EventArgs)
        ' Keeps the window background even when disabled.
        MyBase.BackColor = SystemColors.Window
        MyBase.OnEnabledChanged(e)

    End Sub

End Class
