''' <summary>
''' Tests a whole number typed into txtStartingValue for divisibility by each of 2 through 12. For
''' each ticked check box it shows a Yes/No answer, and for 3, 4, 7, 8, 9 and 11 it also shows the
''' hand-worked steps of the usual divisibility rule. btnGo_Click first hides every result panel,
''' then calls the shared ReadParameters, which validates the text and either leaves the number in
''' the shared nValue or sets the shared iError flag to 1. Only while iError stays 0 does it run
''' each ticked test in turn and show that test's panel again. The Higher and Glossary forms are
''' held as single instances and opened modally from their buttons.
''' </summary>
Public Class NT_Divisibility

    ''' <summary>
    ''' Created once with this form, so each click on btnHigher opens this same instance again
    ''' rather than a new one.
    ''' </summary>
    Public frmNT_DivisibilityHigher As New NT_DivisibilityHigher
    Public frmGlossary As New Glossary

    ''' <summary>
    ''' Upper bound accepted by ReadParameters, 10^15; it is also quoted in the rejection message.
    ''' </summary>
    Public Shared LargestN As Long = 1000000000000000
    ''' <summary>
    ''' Error flag: btnGo_Click resets it to 0 before reading, ReadParameters sets it to 1 on any
    ''' rejected input, and btnGo_Click stops running tests when it is 1.
    ''' </summary>
    Public Shared iError As Int16 = 0
    Public Const MAXDIGITS As Int16 = 15
    ''' <summary>
    ''' The number under test as left by ReadWholeNumber and range-checked by ReadParameters; each
    ''' test copies or reads it and none of them changes it.
    ''' </summary>
    Public Shared nValue As Long
    ''' <summary>
    ''' Fore colours applied to the Result and Final boxes of every test, chosen by its Yes or No
    ''' outcome.
    ''' </summary>
    Public Shared yesColor As Color = Color.Green
    Public Shared noColor As Color = Color.HotPink

    Private Sub NT_Divisibility_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Placeholder text; ReadParameters treats any entry whose first character is "E" as this
        ' prompt left in place and reports a missing value.
        txtStartingValue.Text = "Enter Value"
        iError = 0
        ' Every test starts ticked and every panel visible; btnGo_Click hides the panels again at
        ' the start of each run.
        CheckThemAll()
        ShowPanels()
        btnCloseForm.Select()
    End Sub

    Private Sub btnCheckAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckAll.Click
        CheckThemAll()
    End Sub

    Private Sub btnUncheckAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUncheckAll.Click
        UncheckThemAll()
    End Sub

    ''' <summary>
    ''' Ticks the box of each of the eleven tests; btnGo_Click runs only tests whose box is ticked.
    ''' </summary>
    Private Sub CheckThemAll()

        chk2.Checked = True
        chk3.Checked = True
        chk4.Checked = True
        chk5.Checked = True
        chk6.Checked = True
        chk7.Checked = True
        chk8.Checked = True
        chk9.Checked = True
        chk10.Checked = True
        chk11.Checked = True
        chk12.Checked = True
    End Sub

    Private Sub UncheckThemAll()

        chk2.Checked = False
        chk3.Checked = False
        chk4.Checked = False
        chk5.Checked = False
        chk6.Checked = False
        chk7.Checked = False
        chk8.Checked = False
        chk9.Checked = False
        chk10.Checked = False
        chk11.Checked = False
        chk12.Checked = False
    End Sub

    Private Sub ShowPanels()

        pnl2.Visible = True
        pnl3.Visible = True
        pnl4.Visible = True
        pnl5.Visible = True
        pnl6.Visible = True
        pnl7.Visible = True
        pnl8.Visible = True
        pnl9.Visible = True
        pnl10.Visible = True
        pnl11.Visible = True
        pnl12.Visible = True
    End Sub

    ''' <summary>
    ''' Called at the start of each run so panels of tests unticked since the last run disappear;
    ''' each ticked test calls Show on its own panel again.
    ''' </summary>
    Private Sub HidePanels()

        pnl2.Visible = False
        pnl3.Visible = False
        pnl4.Visible = False
        pnl5.Visible = False
        pnl6.Visible = False
        pnl7.Visible = False
        pnl8.Visible = False
        pnl9.Visible = False
        pnl10.Visible = False
        pnl11.Visible = False
        pnl12.Visible = False
    End Sub

    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click

        ' Hiding comes before validation, so a rejected entry leaves every panel hidden instead of
        ' showing results for an earlier number.
        HidePanels()
        iError = 0

        ReadParameters(txtStartingValue)
        If iError = 1 Then
            Exit Sub
        End If
        ' Divisibility by 2 is read straight from the remainder, with no working shown.
        If chk2.Checked = True Then
            ' determine divisibility by 2
            pnl2.Show()
            If nValue Mod 2 = 0 Then
                txt2Result.Text = "Yes"
                txt2Final.Text = "Yes"
                txt2Result.ForeColor = yesColor
                txt2Final.ForeColor = yesColor
            Else
                txt2Result.Text = "No"
                txt2Final.Text = "No"
                txt2Result.ForeColor = noColor
                txt2Final.ForeColor = noColor
            End If
        End If

        ' Digit-sum rule: the digits are added repeatedly until one digit is left, and that digit
        ' decides divisibility by 3. Example: 1236 gives 1+2+3+6 = 12, then 1+2 = 3, and 3 Mod 3 =
        ' 0, so Yes.
        If chk3.Checked = True Then
            ' determine divisibility by 3
            Dim digits3 As String ' keeps track of number digit by digits
            Dim digit3, run3, RemainDivide3 As Int16
            Dim ndSum3 As Long
            pnl3.Show()

            Dim N3 As Long = nValue
            txt3Work.Text = ""

            ' Single-digit inputs skip the loop, so N3 stays equal to nValue.
            If nValue > 9 Then

                Do While N3 > 9 ' establish the sum of digits
                    digits3 = N3.ToString()
                    ndSum3 = 0
                    For run3 = 0 To digits3.Length - 1
                        ' Each character of the decimal string is one digit; nValue is at least 2,
                        ' so there is no minus sign to parse.
                        digit3 = CShort(digits3.Substring(run3, 1))
                        ndSum3 = ndSum3 + digit3

                        txt3Work.Text = txt3Work.Text & CStr(digit3)
                        If run3 < digits3.Length - 1 Then txt3Work.Text = txt3Work.Text & "+"

                    Next
                    txt3Work.Text = txt3Work.Text & " = " & CStr(ndSum3)
                    N3 = ndSum3
                    ' A line break is added only when another summing round follows, so the
                    ' closing remark ends up on the last line of working.
                    If N3 > 9 Then
                        txt3Work.Text = txt3Work.Text & vbNewLine
                    End If

                Loop
            End If

            ' Summing digits keeps the remainder on division by 3 because 10 leaves remainder 1,
            ' so testing the final digit is the same as testing nValue.
            RemainDivide3 = N3 Mod 3

            If RemainDivide3 = 0 Then
                txt3Result.Text = "Yes"
                txt3Final.Text = "Yes"
                txt3Work.Text = txt3Work.Text & "   which is divisible by 3." & vbNewLine & "So, " & RF(nValue, 0) & " is divisible by 3."
                txt3Result.ForeColor = yesColor
                txt3Final.ForeColor = yesColor
            Else
                txt3Result.Text = "No"
                txt3Final.Text = "No"
                txt3Work.Text = txt3Work.Text & "   which is not divisible by 3." & vbNewLine & "So, " & RF(nValue, 0) & " is not divisible by 3."
                txt3Result.ForeColor = noColor
                txt3Final.ForeColor = noColor
            End If
            ' For one-digit numbers there is no working to show, so the text built above is
            ' replaced by a one-line statement.
            If nValue < 10 Then
                If nValue Mod 3 = 0 Then
                    txt3Work.Text = CStr(nValue) & " is divisible by 3."
                Else
                    txt3Work.Text = CStr(nValue) & " is not divisible by 3."
                End If
            End If
        End If

        ' Last-two-digits rule: 100 is a multiple of 4, so nValue Mod 100 has the same remainder
        ' on division by 4 as nValue. Example: 1316 keeps 16, and 16 = 4 x 4, so Yes.
        If chk4.Checked = True Then
            ' determine divisibility by 4
            pnl4.Show()


            Dim f4 As Long = nValue Mod 100
            If f4 Mod 4 = 0 Then
                txt4Result.Text = "Yes"
                txt4Final.Text = "Yes"
                txt4Work.Text = CStr(f4) & "  =  4 " & Form1.multSign & " " & CStr(f4 / 4.0) & vbNewLine & "So, " & RF(nValue, 0) & " is divisible by 4."
                txt4Result.ForeColor = yesColor
                txt4Final.ForeColor = yesColor
            Else
                txt4Result.Text = "No"
                txt4Final.Text = "No"
                txt4Work.Text = CStr(f4) & " is not divisible by 4." & vbNewLine & "So, " & RF(nValue, 0) & " is not divisible by 4."
                txt4Result.ForeColor = noColor
                txt4Final.ForeColor = noColor
            End If
            ' Below 100 the last two digits are the whole number, so the working is replaced by
            ' the direct result plus the quotient when it divides.
            If nValue < 100 Then
                If nValue Mod 4 = 0 Then
                    txt4Work.Text = CStr(nValue) & " is divisible by 4." & vbNewLine & vbNewLine & CStr(nValue) & "  =  4 " & Form1.multSign & " " & RF(nValue / 4.0, 0)
                Else
                    txt4Work.Text = CStr(nValue) & " is not divisible by 4."
                End If
            End If

        End If
        ' Last-digit rule: divisible by 5 exactly when nValue Mod 10 is 0 or 5.
        If chk5.Checked = True Then
            ' determine divisibility by 5
            pnl5.Show()
            Dim f5 As Long = nValue Mod 10
            If f5 = 0 Or f5 = 5 Then
                txt5Result.Text = "Yes"
                txt5Final.Text = "Yes"
                txt5Result.ForeColor = yesColor
                txt5Final.ForeColor = yesColor
            Else
                txt5Result.Text = "No"
                txt5Final.Text = "No"
                txt5Result.ForeColor = noColor
                txt5Final.ForeColor = noColor
            End If
        End If

        ' 6 = 2 x 3 with 2 and 3 sharing no factor, so both remainders must be 0; no working is
        ' shown.
        If chk6.Checked = True Then
            ' determine divisibility by 6
            pnl6.Show()
            If nValue Mod 2 = 0 And nValue Mod 3 = 0 Then
                txt6Result.Text = "Yes"
                txt6Final.Text = "Yes"
                txt6Result.ForeColor = yesColor
                txt6Final.ForeColor = yesColor
            Else
                txt6Result.Text = "No"
                txt6Final.Text = "No"
                txt6Result.ForeColor = noColor
                txt6Final.ForeColor = noColor
            End If
        End If
        ' Rule for 7: N7 = 10q + v is replaced by q - 2v, which is divisible by 7 exactly when N7
        ' is, and the step repeats while more than one digit remains. Example: 203 gives 20 - 2 x
        ' 3 = 14, then 1 - 2 x 4 = -7, and -7 Mod 7 = 0, so Yes.
        If chk7.Checked = True Then
            ' determine divisibility by 7
            pnl7.Show()
            Dim q7, v7, f7 As Long
            Dim N7 As Long = nValue
            txt7Work.Text = ""

            ' The loop also stops when f7 drops to 9 or below, including negative values; VB Mod
            ' keeps the sign of the dividend, so a negative multiple of 7 still gives remainder 0.
            Do While N7 > 9
                v7 = N7 Mod 10
                ' The last digit is subtracted before dividing, so the division by 10 is exact
                ' before the result is stored as a Long.
                q7 = (N7 - v7) / 10
                f7 = q7 - (2 * v7)
                txt7Work.Text = txt7Work.Text & RF(q7, 0) & " - 2 " & Form1.multSign & " " & CStr(v7) & " = " & RF(f7, 0)
                ' A line break is added only when another round follows, so the closing remark
                ' sits on the last line.
                If f7 > 9 Then
                    txt7Work.Text = txt7Work.Text & vbNewLine
                End If
                N7 = f7
            Loop

            If N7 Mod 7 = 0 Then
                txt7Result.Text = "Yes"
                txt7Final.Text = "Yes"
                txt7Work.Text = txt7Work.Text & "   which is divisible by 7." & vbNewLine & "So, " & RF(nValue, 0) & " is divisible by 7."
                txt7Result.ForeColor = yesColor
                txt7Final.ForeColor = yesColor
            Else
                txt7Result.Text = "No"
                txt7Final.Text = "No"
                txt7Work.Text = txt7Work.Text & "   which is not divisible by 7." & vbNewLine & "So, " & RF(nValue, 0) & " is not divisible by 7."
                txt7Result.ForeColor = noColor
                txt7Final.ForeColor = noColor
            End If
            ' One-digit numbers get a one-line statement in place of any working.
            If nValue < 10 Then
                If nValue Mod 7 = 0 Then
                    txt7Work.Text = CStr(nValue) & " is divisible by 7."
                Else
                    txt7Work.Text = CStr(nValue) & " is not divisible by 7."
                End If
            End If

        End If
        ' Last-three-digits rule: 1000 is a multiple of 8, so nValue Mod 1000 decides. Example:
        ' 12345 keeps 345, and 345 Mod 8 = 1, so No.
        If chk8.Checked = True Then
            ' determine divisibility by 8
            pnl8.Show()
            Dim f8 As Long = nValue Mod 1000
            If f8 Mod 8 = 0 Then
                txt8Result.Text = "Yes"
                txt8Final.Text = "Yes"
                txt8Work.Text = CStr(f8) & "  =  8 " & Form1.multSign & " " & CStr(f8 / 8.0) & vbNewLine & "So, " & RF(nValue, 0) & " is divisible by 8."
                txt8Result.ForeColor = yesColor
                txt8Final.ForeColor = yesColor
            Else
                txt8Result.Text = "No"
                txt8Final.Text = "No"
                txt8Work.Text = CStr(f8) & " is not divisible by 8." & vbNewLine & "So, " & RF(nValue, 0) & " is not divisible by 8."
                txt8Result.ForeColor = noColor
                txt8Final.ForeColor = noColor
            End If
            ' Below 1000 the last three digits are the whole number, so the working is replaced by
            ' the direct result and, when it divides, the quotient.
            If nValue < 1000 Then
                If nValue Mod 8 = 0 Then
                    txt8Work.Text = CStr(nValue) & " is divisible by 8." & vbNewLine & vbNewLine & CStr(nValue) & "  =  8 " & Form1.multSign & " " & RF(nValue / 8.0, 0)
                Else
                    txt8Work.Text = CStr(nValue) & " is not divisible by 8."
                End If
            End If

        End If
        ' Same repeated digit sum as the test for 3, since 10 also leaves remainder 1 on division
        ' by 9. Example: 9873 gives 27, then 2+7 = 9, and 9 Mod 9 = 0, so Yes.
        If chk9.Checked = True Then
            ' determine divisibility by 9
            pnl9.Show()
            Dim digits9 As String ' keeps track of number digit by digits
            Dim digit9, run9, RemainDivide9 As Int16
            Dim ndSum9 As Long

            Dim N9 As Long = nValue
            txt9Work.Text = ""

            If nValue > 9 Then

                Do While N9 > 9 ' establish the sum of digits
                    digits9 = N9.ToString()
                    ndSum9 = 0
                    For run9 = 0 To digits9.Length - 1
                        digit9 = CShort(digits9.Substring(run9, 1))
                        ndSum9 = ndSum9 + digit9

                        txt9Work.Text = txt9Work.Text & CStr(digit9)
                        If run9 < digits9.Length - 1 Then txt9Work.Text = txt9Work.Text & "+"

                    Next
                    txt9Work.Text = txt9Work.Text & " = " & CStr(ndSum9)
                    N9 = ndSum9
                    If N9 > 9 Then
                        txt9Work.Text = txt9Work.Text & vbNewLine
                    End If

                Loop
            End If

            RemainDivide9 = N9 Mod 9

            If RemainDivide9 = 0 Then
                txt9Result.Text = "Yes"
                txt9Final.Text = "Yes"
                txt9Work.Text = txt9Work.Text & "   which is divisible by 9." & vbNewLine & "So, " & RF(nValue, 0) & " is divisible by 9."
                txt9Result.ForeColor = yesColor
                txt9Final.ForeColor = yesColor
            Else
                txt9Result.Text = "No"
                txt9Final.Text = "No"
                txt9Work.Text = txt9Work.Text & "   which is not divisible by 9." & vbNewLine & "So, " & RF(nValue, 0) & " is not divisible by 9."
                txt9Result.ForeColor = noColor
                txt9Final.ForeColor = noColor
            End If
            ' One-digit numbers get a one-line statement in place of the working.
            If nValue < 10 Then
                If nValue Mod 9 = 0 Then
                    txt9Work.Text = CStr(nValue) & " is divisible by 9."
                Else
                    txt9Work.Text = CStr(nValue) & " is not divisible by 9."
                End If
            End If

        End If

        ' Divisible by 10 exactly when the last digit is 0.
        If chk10.Checked = True Then
            ' determine divisibility by 10
            pnl10.Show()
            Dim f10 As Long = nValue Mod 10
            If f10 = 0 Then
                txt10Result.Text = "Yes"
                txt10Final.Text = "Yes"
                txt10Result.ForeColor = yesColor
                txt10Final.ForeColor = yesColor
            Else
                txt10Result.Text = "No"
                txt10Final.Text = "No"
                txt10Result.ForeColor = noColor
                txt10Final.ForeColor = noColor
            End If
        End If
        ' Alternating-sum rule: digits at even and odd string positions, counted from the left
        ' starting at 0, are summed separately, and the difference of the two sums is tested once
        ' with Mod 11. Example: 918082 gives 9+8+8 = 25 and 1+0+2 = 3, difference 22, and 22 Mod
        ' 11 = 0, so Yes.
        If chk11.Checked = True Then
            ' determine divisibility by 11

            pnl11.Show()
            Dim RemainDivide11 As Int16

            Dim N11 As Long = nValue

            txt11Work.Text = ""
            ' Numbers up to 11 skip the working, so N11 stays equal to nValue and Mod 11 decides
            ' directly.
            If nValue > 11 Then
                If N11 > 11 Then
                    Dim digits11 As String ' keeps track of number digit by digits
                    Dim digit11, run11 As Int16
                    Dim SumOdd11, SumEven11 As Long
                    Dim PrintLineOdd11, PrintLineEven11 As String

                    digits11 = N11.ToString()
                    PrintLineOdd11 = ""
                    PrintLineEven11 = ""
                    SumOdd11 = 0
                    SumEven11 = 0
                    For run11 = 0 To digits11.Length - 1
                        digit11 = CShort(digits11.Substring(run11, 1))

                        If run11 Mod 2 = 0 Then
                            SumOdd11 = SumOdd11 + digit11
                            PrintLineOdd11 = PrintLineOdd11 & CStr(digit11)
                            If run11 < digits11.Length - 2 Then PrintLineOdd11 = PrintLineOdd11 & "+"
                        Else
                            SumEven11 = SumEven11 + digit11
                            PrintLineEven11 = PrintLineEven11 & CStr(digit11)
                            If run11 < digits11.Length - 2 Then PrintLineEven11 = PrintLineEven11 & "+"
                        End If
                    Next
                    PrintLineOdd11 = PrintLineOdd11 & " = " & CStr(SumOdd11)
                    PrintLineEven11 = PrintLineEven11 & " = " & CStr(SumEven11)

                    ' Abs keeps N11 non-negative; counting positions from the left only flips the
                    ' sign of the difference for some digit counts, which does not change
                    ' divisibility by 11.
                    N11 = Math.Abs(SumOdd11 - SumEven11)
                    ' The larger sum is printed first so the shown subtraction matches the
                    ' non-negative N11.
                    txt11Work.Text = txt11Work.Text & PrintLineOdd11 & "           " & PrintLineEven11 & vbNewLine & _
                        CStr(Math.Max(SumOdd11, SumEven11)) & "  -  " & CStr(Math.Min(SumOdd11, SumEven11)) & "  =  " & CStr(N11)
                    If N11 > 11 Then txt11Work.Text = txt11Work.Text & vbNewLine

                End If
            End If

            RemainDivide11 = N11 Mod 11

            If RemainDivide11 = 0 Then
                txt11Result.Text = "Yes"
                txt11Final.Text = "Yes"
                txt11Work.Text = txt11Work.Text & "   which is divisible by 11." & vbNewLine & "So, " & RF(nValue, 0) & " is divisible by 11." & vbNewLine & vbNewLine
                txt11Work.Text = txt11Work.Text & RF(nValue, 0) & "  =  11 " & Form1.multSign & " " & RF(nValue / 11.0, 0)
                txt11Result.ForeColor = yesColor
                txt11Final.ForeColor = yesColor
            Else
                txt11Result.Text = "No"
                txt11Final.Text = "No"
                txt11Work.Text = txt11Work.Text & "   which is not divisible by 11." & vbNewLine & "So, " & RF(nValue, 0) & " is not divisible by 11."
                txt11Result.ForeColor = noColor
                txt11Final.ForeColor = noColor
            End If
            ' Below 100 the working is replaced by the direct result and, when it divides, the
            ' quotient.
            If nValue < 100 Then
                If nValue Mod 11 = 0 Then
                    txt11Work.Text = CStr(nValue) & " is divisible by 11." & vbNewLine & vbNewLine & CStr(nValue) & "  =  11 " & Form1.multSign & " " & RF(nValue / 11.0, 0)
                Else
                    txt11Work.Text = CStr(nValue) & " is not divisible by 11."
                End If

            End If
        End If
        ' 12 = 4 x 3 with 4 and 3 sharing no factor, so both remainders must be 0; no working is
        ' shown.
        If chk12.Checked = True Then
            ' determine divisibility by 12
            pnl12.Show()
            If nValue Mod 4 = 0 And nValue Mod 3 = 0 Then
                txt12Result.Text = "Yes"
                txt12Final.Text = "Yes"
                txt12Result.ForeColor = yesColor
                txt12Final.ForeColor = yesColor
            Else
                txt12Result.Text = "No"
                txt12Final.Text = "No"
                txt12Result.ForeColor = noColor
                txt12Final.ForeColor = noColor
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shared so that NT_DivisibilityHigher reads its own box with the same checks and messages.
    ''' </summary>
    Friend Shared Sub ReadParameters(ByVal txtStartingValue As TextBox)

        ' Substring throws on an empty box, so the Catch reports an empty entry the same way as
        ' the untouched placeholder starting with "E".
        Try
            If txtStartingValue.Text.Substring(0, 1) = "E" Then
                iError = 1
                Dim result = MessageBox.Show("The value of the number to be tested is missing.  Please enter a value to be tested.", "Non-Numerical Parameter", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtStartingValue.Select()
                Exit Sub
            End If
        Catch ex As Exception
            iError = 1
            Dim result = MessageBox.Show("The value of the number to be tested is missing.  Please enter a value to be tested.", "Non-Numerical Parameter", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtStartingValue.Select()
            Exit Sub
        End Try

        ' Any exception from ReadWholeNumber is reported as a missing value and ends the read with
        ' iError set to 1.
        Try
            ReadWholeNumber(nValue, txtStartingValue)
        Catch ex As Exception
            iError = 1
            Dim result = MessageBox.Show("The value of the number to be tested is missing.  Please enter a value to be tested.", "Non-Numerical Parameter", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        ' Range checks run only after a number was read; values below 2 are refused, so the tests
        ' in btnGo_Click never see 0, 1 or negatives.
        If nValue < 2 Then
            iError = 1
            Dim result = MessageBox.Show("The minimum value for for testing is 2.  Please enter a larger number.", "Minimum value violation", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtStartingValue.Select()
            Exit Sub
        End If

        ' The comparison is strictly greater, so LargestN itself is still accepted.
        If nValue > LargestN Then
            iError = 1
            Dim result = MessageBox.Show("The maximum value for testing is " & RF(LargestN, 0) & ".  Please enter a smaller number.", "Maximum value violation", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtStartingValue.Select()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Double-clicking empties the box, removing the "Enter Value" placeholder before typing.
    ''' </summary>
    Private Sub txtStartingValue_DoubleCLick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStartingValue.DoubleClick
        txtStartingValue.Text = ""
    End Sub

    ''' <summary>
    ''' Opened modally, so this form waits until the Higher form is closed.
    ''' </summary>
    Private Sub btnHigher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHigher.Click

        frmNT_DivisibilityHigher.ShowDialog()

    End Sub

    Private Sub btnCloseForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseForm.Click

        ' Asks for confirmation using the form's own title; only Yes closes the form.
        Dim Result = MessageBox.Show("Do you want to close """ & Me.Text & """?", "Close", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If Result = DialogResult.Yes Then
            Me.Close()
        Else
            Exit Sub
        End If


    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        Print(Me)
    End Sub

    ''' <summary>
    ''' Opened modally, reusing the single Glossary instance created with this form.
    ''' </summary>
    Private Sub btnGlossary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGlossary.Click
        frmGlossary.ShowDialog()
    End Sub
End Class
