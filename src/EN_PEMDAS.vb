''' <summary>
''' Form that evaluates an expression step by step. The expression is held as an array of string
''' tokens, one number, operator or parenthesis per element, with an empty string marking the end.
''' </summary>
Public Class EN_PEMDAS
    Public frmGlossary As New Glossary
    Public Const NUMPIECES As Short = 100

#Region "Declarations"

    ''' <summary>
    ''' Shared, so these values are kept across instances of the form.
    ''' </summary>
    Public Shared nDec As Short = 0
    Public Shared iError As Short = 0
    Public Shared nRound As Short = 4
    Public Shared nGraphs As Short = 2

    Public Shared PEMDAS_Font As New Font("High Tower Text", 12, FontStyle.Bold)
    Public Shared PEMDAS_Color As Color = Color.SteelBlue

#End Region

#Region "Main"

    Private Sub EN_PEMDAS_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        Call ResetExpression()      'Initialize expression
        txtDecimals.Text = "2"  'Default decimals to 2

        'Set the initial rich text boxes
        rtbMnemonic.Text = "Please Excuse My Dear Aunt Sally"
        ' Offsets 0, 7, 14, 17, 22 and 27 are the first letters of Please, Excuse, My, Dear, Aunt
        ' and Sally; they must change if the text changes.
        rtbMnemonic.SelectAll()
        rtbMnemonic.SelectionAlignment = HorizontalAlignment.Center
        rtbMnemonic.Select(0, 1)
        rtbMnemonic.SelectionFont = PEMDAS_Font
        rtbMnemonic.Select(7, 1)
        rtbMnemonic.SelectionFont = PEMDAS_Font
        rtbMnemonic.Select(14, 1)
        rtbMnemonic.SelectionFont = PEMDAS_Font
        rtbMnemonic.Select(17, 1)
        rtbMnemonic.SelectionFont = PEMDAS_Font
        rtbMnemonic.Select(22, 1)
        rtbMnemonic.SelectionFont = PEMDAS_Font
        rtbMnemonic.Select(27, 1)
        rtbMnemonic.SelectionFont = PEMDAS_Font

        rtbP.Text = "P  parentheses"
        rtbP.Select(0, 1)
        rtbP.SelectionFont = PEMDAS_Font
        rtbP.SelectionColor = PEMDAS_Color

        rtbE.Text = "E  exponents"
        rtbE.Select(0, 1)
        rtbE.SelectionFont = PEMDAS_Font
        rtbE.SelectionColor = PEMDAS_Color

        rtbM.Text = "M  multiplication"
        rtbM.Select(0, 1)
        rtbM.SelectionFont = PEMDAS_Font
        rtbM.SelectionColor = PEMDAS_Color

        rtbD.Text = "D  division"
        rtbD.Select(0, 1)
        rtbD.SelectionFont = PEMDAS_Font
        rtbD.SelectionColor = PEMDAS_Color

        rtbA.Text = "A  addition"
        rtbA.Select(0, 1)
        rtbA.SelectionFont = PEMDAS_Font
        rtbA.SelectionColor = PEMDAS_Color

        rtbS.Text = "S  subtraction"
        rtbS.Select(0, 1)
        rtbS.SelectionFont = PEMDAS_Font
        rtbS.SelectionColor = PEMDAS_Color

        ' The example uses the division and multiplication signs held by Form1 instead of the
        ' plain "/" and "x" set in the designer.
        lblExample.Text = "8 " & Form1.divideSign & " 2 " & Form1.multSign & " 4  =  4 " & Form1.multSign & " 4  =  16  ( not:  8 " & Form1.divideSign & " 8  =  1 )"

        radFractions.Checked = True
        btnCloseForm.Select()
    End Sub

#End Region

#Region "PEMDAS Variables and Options"

    Private Sub btnProceed_Click(sender As Object, e As EventArgs) Handles btnProceed.Click

        Dim nMultDiv As Short
        Dim nExp As Short
        Dim nAddSubt As Short
        Dim initialParen As Short
        Dim finalParen As Short
        Dim j As Short
        Dim i As Short
        Dim b As Short
        Dim c As Short
        Dim numPEM As Short
        Dim miniString(NUMPIECES) As String
        Dim miniStringTemp(NUMPIECES) As String
        Dim tempString As String
        Dim nTemp As Double
        Dim inputEqn As String

        Dim temp1 As Double
        Dim temp2 As String
        Dim temp3 As String

        Dim nElement1 As Short
        Dim nElement2 As Short
        Dim nElement3 As Short
        Dim nElement4 As Short
        Dim nElement5 As Short
        Dim nElement8 As Short

        Try
            ' The reset text "Enter Expression" begins with "E", so it counts as no expression. An
            ' empty box makes Substring throw and lands in the same message below.
            If txtOriginal.Text.Substring(0, 1) = "E" Then
                Dim ErrMess As DialogResult = MessageBox.Show("Please enter an expression to be evaluated.", "Missing expression", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtOriginal.Select()
                Exit Sub
            End If
        Catch ex As Exception
            Dim ErrMess As DialogResult = MessageBox.Show("Please enter an expression to be evaluated.", "Missing expression", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtOriginal.Select()
            Exit Sub
        End Try

        'Set whether using fractions or decimals
        iError = 0
        Call SetFractionsOrDecimals()
        If iError = 1 Then Exit Sub

        'Initialize
        rtbResults.Text = ""

        inputEqn = ""
        ' The arrays hold 101 elements, 0 to NUMPIECES, so this bound must follow NUMPIECES.
        For i = 0 To 100
            miniString(i) = ""
        Next

        'Put parentheses around the expression entered so that all loops opearte correctly.
        tempString = "(" & txtOriginal.Text & ")"

        'This subroutine returns the expression as a string and the return
        Call ReadPEMDAS_Expression(tempString, inputEqn, miniStringTemp, miniString, nRound)

        'Get the number of elements in miniString
        For i = 0 To miniString.Length - 1
            ' numPEM is the index of the last filled element, the closing parenthesis added around
            ' the input.
            If miniString(i) = "" Then
                numPEM = i - 1
                Exit For
            End If
        Next

        'Write the original expression and the answer to the initial part of the screen
        rtbResults.Text = rtbResults.Text & vbCrLf
        nElement1 = rtbResults.TextLength
        rtbResults.Text = rtbResults.Text & "Expression:" & vbCrLf
        nElement2 = rtbResults.TextLength
        rtbResults.Text = rtbResults.Text & inputEqn & vbCrLf
        nElement3 = rtbResults.TextLength

        rtbResults.Text = rtbResults.Text & vbCrLf & "Solution:"
        nElement4 = rtbResults.TextLength

        ' Three elements mean only "(" value ")" remain, a single number with nothing to evaluate;
        ' fewer mean the expression held no number at all.
        If numPEM <= 2 Then 'when there is no parentheses or some other problem with the entered expression
            rtbResults.Text = rtbResults.Text & vbCrLf & miniString(1)
        Else

            'Convert any simple fractions to decimals
            Dim tempTextBox As New TextBox
            For i = 0 To numPEM
                ' A lone "-" is an operator, while "-" followed by more characters is a negative
                ' number. A mixed number such as "4 1/2" arrives here as one token because the
                ' reader keeps it whole.
                If IsDigit(miniString(i).Substring(0, 1)) Or miniString(i).Substring(0, 1) = "." Or (miniString(i).Substring(0, 1) = "-" And miniString(i).Length > 1) Then
                    tempTextBox.Text = miniString(i)
                    ' Read takes a TextBox, so each token is passed through a scratch one.
                    Call Read(nTemp, tempTextBox)
                    miniString(i) = nTemp
                End If
            Next

            'Write the first line of the solution
            Call WritePEMDAS_Expression(miniString, numPEM, inputEqn, nRound)
            rtbResults.Text = rtbResults.Text & vbCrLf & inputEqn

            'Count the number of left and right parentheses
            For i = 0 To numPEM
                If miniString(i) = ")" Then
                    finalParen = finalParen + 1
                ElseIf miniString(i) = "(" Then
                    initialParen = initialParen + 1
                End If
            Next

            'Check that there is the same number of parentheses
            If initialParen <> finalParen Then
                ' One is subtracted from each count because the caller wrapped the input in an
                ' extra pair before parsing.
                Dim ErrMess As DialogResult = MessageBox.Show("There must be the same number of left and right parentheses in your expression.  You have " & CStr(initialParen - 1) & " left parentheses and " & CStr(finalParen - 1) & " right parentheses.  Please re-enter your expression", "Parentheses Imbalance", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtOriginal.Select()
                Exit Sub
            End If

            Try
                While initialParen > 0
                    'Set the values of j and c to the inner most set of parentheses
                    b = 0
                    c = 0
                    ' b ends as the last "(" before the first ")", so b and c always bound an
                    ' innermost pair that holds no other parentheses.
                    For i = 0 To numPEM
                        If miniString(i) = ")" Then
                            c = i
                            Exit For
                        ElseIf miniString(i) = "(" Then
                            b = i
                        End If
                    Next

                    'Find exponents
                    nExp = 0
                    nMultDiv = 0
                    nAddSubt = 0
                    For i = b + 1 To c - 1
                        If miniString(i) = "^" Then
                            nExp = nExp + 1
                        ElseIf miniString(i) = "*" Or miniString(i) = "/" Then
                            nMultDiv = nMultDiv + 1
                        ElseIf miniString(i) = "+" Or miniString(i) = "-" Then
                            nAddSubt = nAddSubt + 1
                        End If
                    Next

                    'Do the exponent calculations first (strict order of operations would leave the exponents at the top and not do any calculations until we get to a pure mult/divisio regime
                    nElement5 = rtbResults.TextLength '10-3-2011

                    ' Exponents are scanned right to left, so 2^3^2 is worked as 2^9 = 512. The
                    ' other operators below are scanned left to right, so 8 / 2 * 4 gives 16. Each
                    ' operation collapses three elements into one and exits the scan, so every
                    ' single step is written out.
                    While nExp > 0
                        'This part of the loop fixes the order of calculations so that exponents are run "together" instead of of doing each calculation after the apperance of another level of the 
                        'order of operations
                        For i = c - 1 To b + 1 Step -1
                            If miniString(i) = "^" Then

                                miniString(i - 1) = miniString(i - 1) ^ miniString(i + 1)
                                For j = i To numPEM
                                    If j + 2 <= numPEM Then
                                        miniString(j) = miniString(j + 2)
                                    Else
                                        miniString(j) = ""
                                    End If
                                Next j
                                nExp = nExp - 1
                                ' The operator and right operand were removed, so numPEM and c
                                ' drop by two; c must follow so the scan stays inside the current
                                ' pair.
                                numPEM = numPEM - 2
                                c = c - 2

                                nElement5 = rtbResults.TextLength
                                Call WritePEMDAS_Expression(miniString, numPEM, inputEqn, nRound)
                                rtbResults.Text = rtbResults.Text & vbCrLf & inputEqn
                                Exit For
                            End If
                        Next i
                    End While


                    'Mult and Divis
                    While nMultDiv > 0
                        'Find multiply and divide signs
                        For i = b + 1 To c - 1
                            If miniString(i) = "*" Then

                                miniString(i - 1) = (miniString(i - 1) * miniString(i + 1)).ToString
                                For j = i To numPEM
                                    If j + 2 <= numPEM Then
                                        miniString(j) = miniString(j + 2)
                                    Else
                                        miniString(j) = ""
                                    End If
                                Next j
                                nMultDiv = nMultDiv - 1
                                numPEM = numPEM - 2
                                c = c - 2

                                nElement5 = rtbResults.TextLength
                                Call WritePEMDAS_Expression(miniString, numPEM, inputEqn, nRound)
                                rtbResults.Text = rtbResults.Text & vbCrLf & inputEqn
                                Exit For

                            ElseIf miniString(i) = "/" Then
                                miniString(i - 1) = (miniString(i - 1) / miniString(i + 1)).ToString
                                For j = i To numPEM
                                    If j + 2 <= numPEM Then       'If not at the end then replace the middle and the element after the right most elemnent with the element after them
                                        miniString(j) = miniString(j + 2)
                                    Else                            'If at the end then replace the last element with a blank string variable
                                        miniString(j) = ""
                                    End If
                                Next j
                                nMultDiv = nMultDiv - 1
                                numPEM = numPEM - 2
                                c = c - 2

                                nElement5 = rtbResults.TextLength
                                Call WritePEMDAS_Expression(miniString, numPEM, inputEqn, nRound)
                                rtbResults.Text = rtbResults.Text & vbCrLf & inputEqn
                                Exit For

                            End If
                        Next i
                    End While

                    'Addition and subtraction
                    While nAddSubt > 0
                        'Find addition and subtraction signs
                        For i = b + 1 To c - 1
                            If miniString(i) = "+" Then

                                ' Both operands are Strings, and "+" between two Strings
                                ' concatenates in Visual Basic, so CDbl is needed here; "-", "*",
                                ' "/" and "^" already convert their string operands to numbers.
                                miniString(i - 1) = (CDbl(miniString(i - 1)) + CDbl(miniString(i + 1))).ToString
                                For j = i To numPEM
                                    If j + 2 <= numPEM Then
                                        miniString(j) = miniString(j + 2)
                                    Else
                                        miniString(j) = ""
                                    End If
                                Next j
                                nAddSubt = nAddSubt - 1
                                numPEM = numPEM - 2
                                c = c - 2

                                nElement5 = rtbResults.TextLength
                                Call WritePEMDAS_Expression(miniString, numPEM, inputEqn, nRound)
                                rtbResults.Text = rtbResults.Text & vbCrLf & inputEqn
                                Exit For

                            ElseIf miniString(i) = "-" Then

                                miniString(i - 1) = (miniString(i - 1) - miniString(i + 1)).ToString
                                For j = i To numPEM
                                    If j + 2 <= numPEM Then       'If not at the end then replace the middle and the element after the right most elemnent with the element after them
                                        miniString(j) = miniString(j + 2)
                                    Else                            'If at the end then replace the last element with a blank string variable
                                        miniString(j) = ""
                                    End If
                                Next j
                                nAddSubt = nAddSubt - 1
                                numPEM = numPEM - 2
                                c = c - 2

                                nElement5 = rtbResults.TextLength
                                Call WritePEMDAS_Expression(miniString, numPEM, inputEqn, nRound)
                                rtbResults.Text = rtbResults.Text & vbCrLf & inputEqn
                                Exit For

                            End If
                        Next i
                    End While

                    'Finalization of loop
                    For i = numPEM - 2 To 0 Step -1
                        ' A pair left around one value, such as "(" "17" ")", is collapsed to that
                        ' value and one pair is counted off, one pair per pass so that each is
                        ' written as a step. The outer loop ends once the pair added around the
                        ' whole input is gone and the result sits at index 0.
                        If miniString(i) = "(" And miniString(i + 2) = ")" Then        'Remove end parentheses
                            miniString(i) = miniString(i + 1)
                            For j = i + 1 To numPEM - 2
                                miniString(j) = miniString(j + 2)
                            Next j
                            miniString(numPEM - 1) = ""
                            miniString(numPEM) = ""
                            numPEM = numPEM - 2

                            initialParen = initialParen - 1         'Subtract a pair of parentheses
                            finalParen = finalParen - 1
                            Exit For
                        End If
                    Next i

                    ' An intermediate line is written only while parentheses remain; after the
                    ' last pair the final value is already the last line written.
                    If initialParen <> 0 Then
                        rtbResults.Text = rtbResults.Text & vbCrLf
                        Call WritePEMDAS_Expression(miniString, numPEM, inputEqn, nRound)
                        rtbResults.Text = rtbResults.Text & vbCrLf & inputEqn
                    End If
                End While

                If radFractions.Checked = True Then

                    temp1 = miniString(0)
                    temp3 = ""
                    temp2 = ""
                    Call WriteFraction(temp1, temp3, temp2)
                    ' Only a non-integer result gets a fraction form; temp2 is added only when the
                    ' magnitude is above 1.
                    If temp1 Mod 1 <> 0 And temp3 <> "0" Then
                        If Math.Abs(temp1) > 1 Then
                            rtbResults.Text = rtbResults.Text & "  =  " & temp2
                        End If
                        rtbResults.Text = rtbResults.Text & "  =  " & temp3
                    End If
                End If

                nElement8 = rtbResults.TextLength

                ' Assigning rtbResults.Text discards formatting, so fonts are applied only after
                ' all text is in place, using the offsets recorded while writing. nElement5 holds
                ' the start of the last step written, so the final result is bold.
                rtbResults.SelectAll()
                rtbResults.SelectionAlignment = HorizontalAlignment.Left

                rtbResults.Select(0, nElement1)
                rtbResults.SelectionFont = New Drawing.Font("Palatino Linotype", 5)

                rtbResults.Select(nElement1, nElement2 - nElement1)
                rtbResults.SelectionFont = New Drawing.Font("Palatino Linotype", 11, FontStyle.Bold)

                rtbResults.Select(nElement2, nElement3 - nElement2)
                rtbResults.SelectionFont = New Drawing.Font("Palatino Linotype", 10)

                rtbResults.Select(nElement3, nElement4 - nElement3)
                rtbResults.SelectionFont = New Drawing.Font("Palatino Linotype", 11, FontStyle.Bold)

                rtbResults.Select(nElement4, nElement5 - nElement4)
                rtbResults.SelectionFont = New Drawing.Font("Palatino Linotype", 10)

                rtbResults.Select(nElement5, nElement8 - nElement5)
                rtbResults.SelectionFont = New Drawing.Font("Palatino Linotype", 10, FontStyle.Bold)
            Catch ex As Exception

                rtbResults.Text = rtbResults.Text & vbCrLf & vbCrLf & "Error:  data dump below.  Please notify Morgan and print the screen, if possible.  If you cannot print, please record as much information as possible about the error.  Thank you"
                rtbResults.Text = rtbResults.Text & vbCrLf & "i = " & i & vbTab & vbTab & "j = " & j

                For i = 0 To miniString.Length - 1
                    If miniString(i) = "" Then
                        Exit For
                    Else
                        rtbResults.Text = rtbResults.Text & vbCrLf & i & vbTab & miniString(i)
                    End If
                Next

            End Try
        End If

    End Sub

#End Region

#Region "PEMDAS Functions"

    ''' <summary>
    ''' Turns the raw text into tokens in miniString and a spaced text form in returnEqn. The caller
    ''' wraps the input in parentheses, so miniString(0) is "(" and the last filled element is ")".
    ''' </summary>
    Sub ReadPEMDAS_Expression(ByVal inputEqn As String, ByRef returnEqn As String, ByRef miniStringTemp() As String, ByRef miniString() As String, ByVal nround As Short)

        Dim nChars As Short
        Dim j As Short
        Dim i As Short
        Dim aTemp(miniString.Length - 1) As String
        Dim strModed As String
        Dim strTemp As String
        Dim c As Short
        Dim strFinal As String
        Dim posDiv As Short
        Dim nTemp1 As Short
        Dim L As Short

        inputEqn = Trim(inputEqn)

        nChars = inputEqn.Length - 1

        ' Eliminate any blank spaces
        inputEqn = Trim(inputEqn)

        strFinal = ""
        strTemp = ""
        strModed = ""
        For j = 0 To miniString.Length - 1
            miniString(j) = ""
            miniStringTemp(j) = ""
            aTemp(j) = ""
        Next

        nChars = inputEqn.Length - 1

        For j = 0 To nChars
            strTemp = inputEqn.Substring(j, 1)
            If j < nChars Then
                strModed = inputEqn.Substring(j + 1, 1)
            Else
                strModed = ""
            End If

            ' Only digits, parentheses, minus, point, plus, caret, slash, space, "*" and "x"
            ' survive; anything else is dropped. A repeated point, plus, caret, slash, "*" or "x"
            ' keeps one copy and a run of spaces shrinks to one. Each "-" is kept, so "- -6" stays
            ' a subtraction of a negative number.
            If IsDigit(strTemp) Or strTemp = "(" Or strTemp = ")" Or strTemp = "-" Then             'Build up the new string and eliminate duplicate comparisons
                strFinal = strFinal & strTemp
            ElseIf strTemp = "." Then
                If strModed <> "." Then strFinal = strFinal & strTemp       'Eliminate subsequent periods
            ElseIf strTemp = "+" Then
                If strModed <> "+" Then strFinal = strFinal & strTemp       'Eliminate subsequent plus signs
            ElseIf strTemp = "^" Then
                If strModed <> "^" Then strFinal = strFinal & strTemp       'Eliminate subsequent exponent signs
            ElseIf strTemp = "/" Then
                If strModed <> "/" Then strFinal = strFinal & strTemp       'Eliminate subsequent divide signs
            ElseIf strTemp = " " Then
                If strModed <> " " Then strFinal = strFinal & strTemp  'Eliminate a space after a digit and before a function in an attempt to deal with mixed numbers 5/31/10
            ElseIf strTemp = "*" Then
                If strModed <> "x" And strModed <> "*" Then strFinal = strFinal & "*"
            ElseIf strTemp = "x" Then
                ' "x" is accepted as a multiplication sign and written as "*".
                If strModed <> "x" And strModed <> "*" Then strFinal = strFinal & "*"
            End If
        Next

        ' Check for mixed numbers by looking to see if there is a divide sign after a space and before a digit.  posDiv represents the position of the first divide sign from the left side of the string
        posDiv = -1
        nChars = strFinal.Length - 1
        For j = 1 To nChars - 1
            ' A space is marked when it follows a character that is neither a digit nor a space,
            ' or when two spaces meet. The loop below trims the spaces at that point and searches
            ' again, so spaces are left mostly after digits, where they separate the whole part of
            ' a mixed number.
            If Not IsDigit(strFinal.Substring(j - 1, 1)) And Not strFinal.Substring(j - 1, 1) = " " And strFinal.Substring(j, 1) = " " Then
                posDiv = j - 1
                Exit For

            ElseIf strFinal.Substring(j, 1) = " " And strFinal.Substring(j + 1, 1) = " " Then
                posDiv = j
                Exit For
            End If
        Next

        ' Reorganize the string if the space is not in the correct configuration - that is <digit><digit><space>/<space><digit>  It should be <digit><digit><space><digit>
        Dim strFinal1 As String
        Do While posDiv > -1
            strFinal1 = strFinal.Substring(0, posDiv + 1) & Trim(strFinal.Substring(posDiv + 1, nChars - posDiv))
            strFinal = strFinal1
            nChars = strFinal.Length - 1
            posDiv = -1

            For j = 1 To nChars - 1
                If Not IsDigit(strFinal.Substring(j - 1, 1)) And Not strFinal.Substring(j - 1, 1) = " " And strFinal.Substring(j, 1) = " " Then
                    posDiv = j - 1
                    Exit For

                ElseIf strFinal.Substring(j, 1) = " " And strFinal.Substring(j + 1, 1) = " " Then
                    posDiv = j
                    Exit For
                End If
            Next
        Loop

        Dim temp1 As String = ""
        'Put the string into a string vector.
        nChars = strFinal.Length - 1
        For j = 0 To nChars - 1
            ' Spaces before "^", "(", ")", "+", "-", "*" and "/" are dropped so a number token never
            ' takes in the space before these signs.
            If strFinal.Substring(j, 1) = " " And (strFinal.Substring(j + 1, 1) = "^" Or strFinal.Substring(j + 1, 1) = "(" Or strFinal.Substring(j + 1, 1) = ")" Or strFinal.Substring(j + 1, 1) = "+" Or strFinal.Substring(j + 1, 1) = "-" Or strFinal.Substring(j + 1, 1) = "*" Or strFinal.Substring(j + 1, 1) = "/") Then

            Else
                temp1 = temp1 & strFinal.Substring(j, 1)
            End If
        Next

        ' The loop above stops one short so it can look ahead, so the last character is added
        ' here.
        temp1 = temp1 & strFinal.Substring(nChars, 1)
        nChars = temp1.Length - 1
        For j = 0 To nChars
            aTemp(j) = temp1.Substring(j, 1)
        Next

        ' Put the new array of characters into the miniStringTemp array.
        ' This will allow for the input of fractions and mixed numbers into this function.
        i = 0
        For j = 0 To miniStringTemp.Length - 1
            miniStringTemp(j) = ""
        Next

        For j = 0 To nChars
            If IsDigit(aTemp(j)) Or aTemp(j) = "." Then                        ' All variables are treated as one.  A number '4' is equal to an alpha '4'
                strTemp = aTemp(j)
                If j < nChars Then
                    c = 1
                    ' A number runs over digits, points and spaces, and over one slash with a digit
                    ' after it, so "6/3" and "4 1/2" are each read as one token at this stage, while
                    ' the "/" of "8/(2+2)" and the second "/" of "64/4/2" stay division signs.
                    Do While zF.IsDigit(aTemp(j + c)) Or aTemp(j + c) = "." Or aTemp(j + c) = " " Or (aTemp(j + c) = "/" AndAlso j + c < nChars AndAlso zF.IsDigit(aTemp(j + c + 1)) AndAlso Not strTemp.Contains("/"))
                        strTemp = strTemp & aTemp(j + c)
                        c = c + 1
                        If j + c > nChars Then
                            Exit Do
                        End If
                    Loop
                End If
                miniStringTemp(i) = strTemp
                ' j skips the characters already taken into strTemp.
                j = j + (c - 1)
            Else
                miniStringTemp(i) = aTemp(j)
                nTemp1 = 1
            End If

            i = i + 1
        Next j

        ' Clear out all the rest of the array after i
        For j = i To miniStringTemp.Length - 1
            miniStringTemp(j) = ""
        Next

        i = 0
        nChars = miniStringTemp.Length - 1
        For j = 0 To nChars
            If miniStringTemp(j) = "" Then
                Exit For            'Exit for when  miniStringTemp(j) = "" no chars here
            Else
                Dim m As Short
                Dim n As Short

                ' Check for mixed numbers by looking to see if there is a divide sign after a space and before a digit.  m represents the position of the first divide sign from the left side of the string
                m = 0
                n = 0
                If IsDigit(miniStringTemp(j).Substring(0, 1)) Or miniStringTemp(j).Substring(0, 1) = "." Then
                    For L = 1 To miniStringTemp(j).Length - 1
                        If miniStringTemp(j).Substring(L, 1) = "/" Then
                            n = L
                            m = 1
                            Exit For
                        ElseIf miniStringTemp(j).Substring(L, 1) = " " Then
                            m = 0
                            Exit For
                        End If
                    Next L
                End If

                ' A slash found before any space marks a simple fraction. It is split into
                ' numerator, "/" and denominator so the division is shown as a step; "6/3" becomes
                ' "6", "/", "3". When the space comes first the token is a mixed number and is
                ' kept whole.
                If m = 1 Then               'There is a fraction, parse it
                    miniString(i) = miniStringTemp(j).Substring(0, n)
                    miniString(i + 1) = miniStringTemp(j).Substring(n, 1)
                    miniString(i + 2) = miniStringTemp(j).Substring(n + 1, miniStringTemp(j).Length - n - 1)
                    i = i + 3

                Else                        'There is no fraction, just write this to the output
                    miniString(i) = miniStringTemp(j)
                    i = i + 1
                End If

            End If
        Next j

        ' Clear all the elements beyond this point.  All the elements up to this point are valid.  There may be some old information beyond
        ' this poing so set all the rest of the elements equal to "".  This if the first element is "" then there is no valid set of data.
        For j = 0 To miniString.Length - 1

            miniStringTemp(j) = miniString(j)
            miniString(j) = ""
        Next j

        ' Re-order the elements of the array to get rid of all the "" or terms between elements
        i = 0
        miniString(0) = miniStringTemp(0)

        ' A minus at the start followed by a number is a sign, not an operator, and is joined to
        ' the number.
        If miniStringTemp(0) = "-" And (IsDigit(miniStringTemp(1).Substring(0, 1)) Or miniStringTemp(1).Substring(0, 1) = ".") Then
            miniString(0) = miniStringTemp(0) & miniStringTemp(1)
            i = 1
        Else
            miniString(1) = miniStringTemp(1)
            i = 2
        End If

        For j = 2 To nChars
            If miniStringTemp(j) = "" Then
                Exit For
            Else
                ' A "-" after an operator or "(" is a sign. The "-" already written is overwritten
                ' by that sign joined to the number, so "-", "-", "6" becomes "-", "-6". Before a
                ' "(" the sign negates the bracket: "-", "(" becomes "-1", "*", "(".
                If miniStringTemp(j - 1) = "-" And (miniStringTemp(j - 2) = "*" Or miniStringTemp(j - 2) = "/" Or miniStringTemp(j - 2) = "+" Or miniStringTemp(j - 2) = "-" Or miniStringTemp(j - 2) = "(") Then
                    i = i - 1
                    miniString(i) = miniStringTemp(j - 1) & miniStringTemp(j)
                    i = i + 1
                    If miniStringTemp(j) = "(" Then
                        miniString(i - 1) = "-1"
                        miniString(i) = "*"
                        miniString(i + 1) = "("
                        i = i + 2
                    End If
                Else
                    miniString(i) = miniStringTemp(j)
                    i = i + 1
                End If
            End If
        Next j

        ' Add a multiply sign in between digits and parentheses
        For j = 1 To nChars - 2
            If miniString(j) = "" Then
                Exit For
            ElseIf (IsDigit(miniString(j).Substring(0, 1)) Or miniString(j).Substring(0, 1) = "." Or (miniString(j).Substring(0, 1) = "-" And miniString(j).Length > 1) Or miniString(j) = ")") And miniString(j + 1) = "(" Then
                ' Implicit multiplication: "2" or ")" followed by "(" becomes "2 * (" or ") * (" by
                ' shifting the tail right by one.
                For L = nChars - 2 To j + 2 Step -1
                    miniString(L) = miniString(L - 1)
                Next
                miniString(j + 1) = "*"
            End If
        Next

        ' Loop through the array and find the last entry
        For j = 0 To miniString.Length - 1
            If miniString(j) = "" Then
                L = j - 1
                Exit For
            End If
        Next

        ' Loop through elements of the array, removing parentheses, these are (nArray-2), (nArray-4), ... etc.
        For j = L - 2 To 1 Step -1
            If miniString(j) = "(" And miniString(j + 2) = ")" Then
                miniString(j) = miniString(j + 1)
                For i = j + 1 To L - 2
                    miniString(i) = miniString(i + 2)
                Next
                miniString(L - 1) = ""
                miniString(L) = ""
            End If
        Next

        ' Loop through the array and find the last entry
        For j = 0 To miniString.Length - 1
            If miniString(j) = "" Then
                L = j - 1
                Exit For
            End If
        Next

        ' Write out the string from the array.  This places decimal numbers in the array
        strFinal = miniString(1)    'Start recombining elements with the first element
        For j = 2 To L - 1
            strFinal = strFinal & " " & miniString(j)
        Next

        returnEqn = strFinal

    End Sub

    ''' <summary>
    ''' Rebuilds the display text from the current tokens; numeric tokens go through zF.RF with
    ''' nround, others are copied as they are.
    ''' </summary>
    Private Sub WritePEMDAS_Expression(ByVal miniString() As String, ByVal numElements As String, ByRef returnEqn As String, ByVal nround As Short)
        Dim j As Short
        Dim strx As String

        strx = ""
        ' Elements 0 and numElements are the wrapping parentheses and are not written.
        If numElements > 1 Then
            For j = 1 To numElements - 1
                If IsDigit(miniString(j).Substring(0, 1)) Or miniString(j).Substring(0, 1) = "." Or (miniString(j).Substring(0, 1) = "-" And miniString(j).Length > 1) Then
                    strx = strx & " " & zF.RF(CDbl(miniString(j)), nround)
                Else
                    strx = strx & " " & miniString(j)
                End If

            Next
        End If

        returnEqn = Trim(strx)


    End Sub

    ''' <summary>
    ''' nDec is 1 for decimal output and 0 for fractions.
    ''' </summary>
    Private Sub SetFractionsOrDecimals()
        If radDecimals.Checked = True Then
            nDec = 1
        Else
            nDec = 0
        End If

        Try
            ' On a non-integer entry nRound keeps its previous value and iError is set.
            nRound = CInt(txtDecimals.Text)
        Catch ex As Exception
            Dim intMess As DialogResult = MessageBox.Show("The number of decimals in not an integer.  Please re-enter the number of decimals you wish to show in the solution.", "Data Entry Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            If intMess = Windows.Forms.DialogResult.OK Then
                iError = 1
                txtDecimals.Select()
                Exit Sub
            End If
        End Try

    End Sub

    Private Sub btnResetExpression_Click(sender As Object, e As EventArgs) Handles btnResetExpression.Click
        Call ResetExpression()
    End Sub

    Private Sub ResetExpression()
        'Initialize expression
        txtOriginal.Text = "Enter Expression"

        'Reset the solution to nothing
        rtbResults.Text = ""
    End Sub

    Private Sub txtDecimals_DoubleCLick(sender As Object, e As EventArgs) Handles txtDecimals.DoubleClick
        txtDecimals.Text = ""
    End Sub

    Private Sub txtOriginal_doubleclick(sender As Object, e As EventArgs) Handles txtOriginal.DoubleClick
        txtOriginal.Text = ""
    End Sub

#End Region

#Region "Exit Buttons"

    Private Sub btnCloseForm_Click(sender As Object, e As EventArgs) Handles btnCloseForm.Click

        Dim CloseForm As DialogResult = MessageBox.Show("Do you want to close """ & Me.Text & """?", "Close", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' If the user selected "yes" then the form closes
        ' Otherwise the user clicked no and nothing happens to the form.
        If CloseForm = Windows.Forms.DialogResult.Yes Then Me.Close()   'Close the form if "YES" was selected
        Exit Sub
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        Call zF.Print(Me)
        Exit Sub
    End Sub

    Private Sub btnGlossary_Click(sender As Object, e As EventArgs) Handles btnGlossary.Click
        ' frmGlossary is created once with this form and shown modally on each click; a form
        ' closed from ShowDialog is hidden rather than disposed, so it can be shown again.
        frmGlossary.ShowDialog()
    End Sub

#End Region

End Class
