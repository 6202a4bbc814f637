' Shared numeric helpers for the program. They parse numbers, fractions, mixed numbers, integers
' and linear equations typed into text boxes or strings. They turn decimals into fractions,
' whole-number multiples and simplified square roots by searching for the smallest denominator
' within SMALLTOLERANCE, and they find LCMs, GCFs and factor lists by brute force.
' ReadLinearEquation cuts an equation into pieces and hands each number to Read through a scratch
' TextBox; GetIntegersArray feeds each element's denominator to LCM; RootFractionSimplify chains
' the denominator search, RootRedux and GCF. The fraction, complex, polar and scientific
' formatters build their strings through RF or RF0, which round with this module's Round, and
' several routines read display symbols, print settings and margins from Form1.
Imports System.Math
Imports System.Numerics
Imports Microsoft.VisualBasic.PowerPacks

Module zF

    'Purpose:    To read the value of a double from the text of a text box.  Broken into pieces so that both digits and symbols can be used.
    Public Sub Read(ByRef inputValue As Double, ByVal inputBox As TextBox)
        ' Parses text such as "3", "3/4", "2 3/4" or "-2 3/4" into inputValue. The last space
        ' separates the whole part from the fraction, and the first slash separates the numerator
        ' from the denominator. Text without a slash is converted whole by implicit conversion, so
        ' non-numeric text throws. The text may hold at most 101 characters, the size of the
        ' character buffer.
        Dim slash, hyphen, length As Short
        Dim prevSlash As Short
        Dim lastSpace As Short
        Dim h As Short
        Dim n As Long
        Dim m, pWhole As Long
        Dim [char](100) As String
        Dim txt, sNum, sDenom As String
        txt = inputBox.Text
        length = txt.Length - 1
        For h = 0 To length
            [char](h) = txt.Substring(h, 1)
        Next h
        ' lastSpace starts at -1 so that, when there is no space, the numerator substring below
        ' starts at index 0.
        lastSpace = -1
        slash = 0
        hyphen = 0
        prevSlash = 0

        For h = 0 To txt.Length - 1
            ' Only the first hyphen is recorded. The minus sign itself stays on the whole number
            ' or numerator in txt; the flag only decides whether the fraction's size is added or
            ' subtracted.
            If [char](h) = "-" Then
                hyphen = 1
                [char](h) = ""
                Exit For
            End If
        Next h

        ' Every space is visited, so lastSpace ends at the rightmost one, and everything before it
        ' becomes the whole part.
        For h = 0 To txt.Length - 1
            If [char](h) = " " Then
                lastSpace = h
            End If
        Next h

        For h = 0 To txt.Length - 1
            If [char](h) = "/" Then
                slash = h
                prevSlash = 1
                Exit For
            End If
        Next h

        If prevSlash = 1 Then
            pWhole = 0
            ' A space at index 0 is not taken as a whole part, so pWhole stays 0.
            If lastSpace > 0 Then
                pWhole = txt.Substring(0, lastSpace)
            End If
            sNum = CLng(txt.Substring(lastSpace + 1, slash - lastSpace - 1))
            n = txt.Substring(lastSpace + 1, slash - lastSpace - 1)
            m = txt.Substring(slash + 1, txt.Length - slash - 1)
            ' Traced for "-2 3/4": lastSpace 2, slash 4, pWhole -2, n 3, m 4, hyphen 1, so -2 -
            ' 0.75 = -2.75. For "-3/4" the minus stays on n, giving 0 - Abs(-0.75) = -0.75.
            If hyphen = 0 Then
                inputValue = pWhole + n / m
            Else
                inputValue = pWhole - Abs(n / m)
            End If
        Else
            ' Without a slash the whole text, decimal or integer, is converted straight to Double.
            inputValue = inputBox.Text
        End If
    End Sub

    ' Purpose:    To read the value of a double from an entered string.  Broken into pieces so that both digits and symbols can be used.
    Public Sub ReadString(ByRef inputValue As Double, ByVal inputString As String)
        ' Same parse as Read, applied to a string instead of a text box's text: "1 1/2" gives 1.5
        ' and "-1 1/2" gives -1.5.
        Dim hyphen, length As Short
        Dim slash, prevSlash As Short
        Dim lastSpace As Short
        Dim h As Short
        Dim n As Long
        Dim m, pWhole As Long
        Dim [char](100) As String
        Dim sNum, sDenom As String

        length = inputString.Length - 1
        For h = 0 To length
            [char](h) = inputString.Substring(h, 1)
        Next h

        lastSpace = -1
        slash = 0
        hyphen = 0
        prevSlash = 0

        For h = 0 To inputString.Length - 1
            If [char](h) = "-" Then
                hyphen = 1
                [char](h) = ""
                Exit For
            End If
        Next h

        For h = 0 To inputString.Length - 1
            If [char](h) = " " Then
                lastSpace = h
            End If
        Next h

        For h = 0 To inputString.Length - 1
            If [char](h) = "/" Then
                slash = h
                prevSlash = 1
                Exit For
            End If
        Next h

        ' The mixed-number rules match Read: the last space ends the whole part and the first
        ' slash ends the numerator.
        If prevSlash = 1 Then
            pWhole = 0
            If lastSpace > 0 Then
                pWhole = inputString.Substring(0, lastSpace)
            End If
            sNum = CLng(inputString.Substring(lastSpace + 1, slash - lastSpace - 1))
            n = inputString.Substring(lastSpace + 1, slash - lastSpace - 1)
            m = inputString.Substring(slash + 1, inputString.Length - slash - 1)
            If hyphen = 0 Then
                inputValue = pWhole + n / m
            Else
                inputValue = pWhole - Abs(n / m)
            End If
        Else
            inputValue = inputString
        End If

    End Sub

    ' Purpose:    To read a whole number theInteger from the text of a textBox
    Public Sub ReadWholeNumber(ByRef theInteger As Long, ByVal inputBox As TextBox)
        ' Keeps only the characters 0 to 9, so signs, commas and decimal points are dropped:
        ' "-1,234.5" becomes "12345".
        Dim h As Short
        Dim length As Short
        Dim [char](100) As String
        Dim buildString As String
        length = inputBox.Text.Length - 1
        buildString = ""
        For h = 0 To length
            [char](h) = inputBox.Text.Substring(h, 1)
            If IsDigit([char](h)) Then
                buildString = buildString & [char](h)
            End If
        Next h
        ' When no digit was typed, buildString is empty and converting it to Long throws.
        theInteger = buildString
        ' The box is rewritten in a standard form with thousands separators, so 12345 shows as
        ' "12,345".
        inputBox.Text = RF0(theInteger, 0)
    End Sub

    ' Purpose:    To read an Integer theInteger from the text of a textBox
    Public Sub ReadInteger(ByRef theInteger As Long, ByVal inputBox As TextBox)
        ' Keeps digits plus one leading minus sign. signSet turns on at the first minus or digit,
        ' so any later minus is dropped: "-12-3" becomes "-123" and "4-5" becomes "45".
        Dim h As Short
        Dim signSet As Short = 0
        Dim length As Short
        Dim [char](100) As String
        Dim buildString As String
        length = inputBox.Text.Length - 1
        buildString = ""
        For h = 0 To length
            [char](h) = inputBox.Text.Substring(h, 1)
            If [char](h) = "-" And signSet = 0 Then
                buildString = buildString & "-"
                signSet = 1
            End If
            If IsDigit([char](h)) Then
                buildString = buildString & [char](h)
                signSet = 1
            End If
        Next h
        ' A lone "-" or empty text fails the conversion to Long.
        theInteger = buildString
        inputBox.Text = RF0(theInteger, 0)
    End Sub

    ''' <summary>
    ''' Turns text such as "2x + 3y = 6" into the form A x + B y = C and returns A, B, C and a
    ''' respaced display string in prettyEqn. The text is filtered, respaced and cut into number and
    ''' symbol pieces. Each number is then added to A, B or C according to the symbol after it and
    ''' its side of the equals sign. Numbers may be fractions or mixed numbers because each piece is
    ''' parsed by Read.
    ''' </summary>
    Public Sub ReadLinearEquation(ByVal inputEqn As String, ByRef prettyEqn As String, ByRef A As Double, ByRef B As Double, ByRef C As Double)
        Dim equalsSigns, length As Short
        Dim tempString As String
        Dim [char](100) As String
        Dim digitOrNot(100) As Short
        Dim h As Short = 0
        Dim equalSignsPosition, i1, n, piece As Short
        Dim indexMissing As Short
        Dim trimString As String = ""
        Dim bigString, trimChar() As String
        Dim bigValue() As Double
        Dim lastChar As Short
        Dim txtTemp As TextBox
        Dim digitPositionEquals As Short
        Dim eqn1Prev As String

        inputEqn = Trim(inputEqn)

        ' Determines number of equals signs (equalsSigns) and position in equation
        For h = 0 To inputEqn.Length - 1 Step 1
            tempString = inputEqn.Substring(h, 1)
            If inputEqn.Substring(h, 1) = "=" Then
                equalsSigns += 1
            End If
        Next h

        ' With zero or several equals signs, prettyEqn carries an error message and A, B and C
        ' keep whatever the caller passed in, because they are reset only further down.
        If equalsSigns <> 1 Then
            prettyEqn = "There are " & equalsSigns & " equals signs in an entered " & _
                "equation, but there must be only one.  Please re-enter your equation " & _
                "with only one equal sign."
            Exit Sub
        End If
        ' Removes all characters other than 1,2,3,4,5,6,7,8,9,0,.,-,+,/,=,x,y or space
        For h = 0 To inputEqn.Length - 1 Step 1
            tempString = inputEqn.Substring(h, 1)
            ' Upper-case X and Y are folded to lower case, so "2a + Y = 1" reads as "2 + y = 1".
            If IsDigit(tempString) Or tempString = "." Or tempString = "=" Or tempString = "-" _
                Or tempString = "+" Or tempString = "/" Or tempString = " " _
                Then
                trimString += tempString
            ElseIf tempString = "x" Or tempString = "X" Then
                trimString += "x"
            ElseIf tempString = "y" Or tempString = "Y" Then
                trimString += "y"
            End If
        Next h

        ' Removes a one or two spaces before and after x and y
        indexMissing = -1
        length = trimString.Length - 1
        ' Each pass finds the first space that follows a symbol or letter, or the first of two
        ' adjacent spaces, and trims the rest of the string from there. Passes repeat until none
        ' is found. A single space after a digit survives, which keeps mixed numbers such as "1
        ' 1/2" intact.
        For h = 1 To length - 1
            If Not IsDigit(trimString.Substring(h - 1, 1)) And Not _
                trimString.Substring(h - 1, 1) = " " And _
                trimString.Substring(h, 1) = " " Then
                indexMissing = h - 1
                Exit For
            End If
            If trimString.Substring(h, 1) = " " And trimString.Substring(h + 1, 1) = " " Then
                indexMissing = h
                Exit For
            End If
        Next h

        ' Trace for "2x + 3y = 6": the passes give "2x+ 3y = 6", then "2x+3y = 6", then "2x+3y= 6"
        ' and finally "2x+3y=6".
        While indexMissing > -1
            tempString = trimString.Substring(0, indexMissing + 1) & _
                Trim(trimString.Substring(indexMissing + 1, length - indexMissing))
            trimString = tempString
            length = trimString.Length - 1
            indexMissing = -1
            For h = 1 To length - 1
                If Not IsDigit(trimString.Substring(h - 1, 1)) And Not _
                    trimString.Substring(h - 1, 1) = " " And _
                    trimString.Substring(h, 1) = " " Then
                    indexMissing = h - 1
                    Exit For
                End If
                If trimString.Substring(h, 1) = " " And trimString.Substring(h + 1, 1) = " " Then
                    indexMissing = h
                    Exit For
                End If
            Next h
        End While

        ' Adds one space before and after x and y
        tempString = ""
        length = trimString.Length - 1
        ' Drops a space that comes right before x, y, + or -, so "2 x" becomes "2x"; spaces before
        ' a digit, slash or equals sign stay. The look-ahead at h + 1 stops the loop one short, so
        ' the last character is appended after it.
        For h = 0 To length - 1
            If trimString.Substring(h, 1) = " " And (trimString.Substring(h + 1, 1) = "x" Or _
                trimString.Substring(h + 1, 1) = "y" Or trimString.Substring(h + 1, 1) = "+" Or _
                trimString.Substring(h + 1, 1) = "-") Then
            Else
                tempString = tempString & trimString.Substring(h, 1)
            End If
        Next h
        tempString = tempString & trimString.Substring(length, 1)
        ' bigString is the compact form used for parsing; prettyEqn is rebuilt from it with
        ' display spacing.
        bigString = tempString
        prettyEqn = ""
        length = tempString.Length - 1
        ' After a digit, one space goes in if x or y follows and two if +, - or = follows. Two go
        ' after x or y, and two go after =, + or - when a digit, x or y follows. So "2x+3y=6"
        ' becomes "2 x  +  3 y  =  6".
        For h = 0 To length - 1
            prettyEqn = prettyEqn & tempString.Substring(h, 1)
            If IsDigit(tempString.Substring(h, 1)) Then
                If tempString.Substring(h + 1, 1) = "x" Or tempString.Substring(h + 1, 1) = "y" Then
                    prettyEqn = prettyEqn & " "
                ElseIf tempString.Substring(h + 1, 1) = "-" Or tempString.Substring(h + 1, 1) = "+" _
                    Or tempString.Substring(h + 1, 1) = "=" Then
                    prettyEqn = prettyEqn & "  "
                End If
            ElseIf tempString.Substring(h, 1) = "x" Or tempString.Substring(h, 1) = "y" Then
                prettyEqn = prettyEqn & "  "
            ElseIf tempString.Substring(h, 1) = "=" Or tempString.Substring(h, 1) = "+" _
                Or tempString.Substring(h, 1) = "-" Then
                If IsDigit(tempString.Substring(h + 1, 1)) Or tempString.Substring(h + 1, 1) = "x" _
                    Or tempString.Substring(h + 1, 1) = "y" Then
                    prettyEqn = prettyEqn & "  "
                End If
            End If
        Next h
        prettyEqn = prettyEqn & tempString.Substring(length, 1)
        prettyEqn = Trim(prettyEqn)

        ' Separates digits and symbols: positive numbers are labeled with their digit position, negative numbers and symbols are marked by 0
        length = bigString.Length - 1
        For h = 0 To length
            [char](h) = bigString.Substring(h, 1)
        Next h
        piece = 1
        For h = 0 To length
            ' Digits, spaces, slashes and dots count as number characters, so "1 1/2" or "2.5"
            ' stays one piece. Each run is numbered 1, 2, 3 and so on, so the last character of a
            ' run holds the run's length. For "x-4=2y" the labels are 0 0 1 0 1 0.
            If IsDigit([char](h)) Or [char](h) = " " Or [char](h) = "/" Or [char](h) = "." Then
                digitOrNot(h) = piece
                piece += 1
            Else
                digitOrNot(h) = 0
                piece = 1
            End If
        Next h

        ' Builds equation pieces, numbers and symbols
        eqn1Prev = ""

        Dim eqn() As String
        n = 1  'Counter for pieces
        ReDim eqn(20)
        ' Each symbol closes any number run before it. The run is cut out using the length held in
        ' digitOrNot(h - 1), then the symbol itself is stored. Pieces start at eqn(1), and at most
        ' 20 fit.
        For h = 0 To length - 1
            If digitOrNot(h) = 0 Then
                If h = 0 Then
                    eqn(n) = bigString.Substring(h, 1)
                    n = n + 1
                ElseIf digitOrNot(h - 1) = 0 Then
                    eqn(n) = bigString.Substring(h, 1)
                    n = n + 1
                Else
                    lastChar = digitOrNot(h - 1)
                    eqn(n) = bigString.Substring(h - lastChar, lastChar)
                    n = n + 1
                    eqn(n) = bigString.Substring(h, 1)
                    n = n + 1
                End If
            End If
        Next h
        ' After the For loop h equals length, the last index, so this step handles the final
        ' character. That is either a closing symbol with any run before it or a number ending the
        ' string. For "x-4=2y" the pieces become x, -, 4, =, 2, y with n = 6.
        If digitOrNot(h) = 0 Then
            If digitOrNot(h - 1) = 0 Then
                eqn(n) = bigString.Substring(h, 1)
            Else
                lastChar = digitOrNot(h - 1)
                eqn(n) = bigString.Substring(h - lastChar, lastChar)
                n = n + 1
                eqn(n) = bigString.Substring(h, 1)
            End If
        Else
            lastChar = digitOrNot(h)
            eqn(n) = bigString.Substring(h - lastChar + 1, lastChar)
        End If

        ' Determines location of equals sign
        equalSignsPosition = 0
        length = bigString.Length - 1
        ' Pieces before equalSignsPosition are the left side and pieces after it are the right
        ' side.
        For h = 1 To n
            If eqn(h) = "=" Then
                equalSignsPosition = h
                Exit For
            End If
        Next h
        ReDim bigValue(20)

        A = 0
        B = 0
        C = 0
        ' A scratch TextBox lets each number piece be parsed by Read, which takes its input from a
        ' text box, so fractions and mixed numbers work.
        txtTemp = New TextBox
        length = bigString.Length - 1
        length = bigString.Length - 1
        For h = 1 To n
            If IsDigit(eqn(h).Substring(0, 1)) Then 'Gets numbers from equation ( & convert to numbers )
                txtTemp.Text = eqn(h)
                Read(bigValue(h), txtTemp)
                ' A minus piece right before a number negates it; a plus sign or no sign leaves it
                ' positive.
                If eqn(h - 1) = "-" Then
                    bigValue(h) = -bigValue(h)
                End If
                ' A number followed by a sign, an equals sign or the end is a constant; on the
                ' left it moves to C with its sign flipped. A number followed by x or y adds to A
                ' or B on the left and subtracts on the right. Everything therefore ends in the
                ' form A x + B y = C.
                If h = n Then
                    'Lone number
                    If h < equalSignsPosition Then
                        C = C - bigValue(h)
                    End If
                    If h > equalSignsPosition Then
                        C = C + bigValue(h)
                    End If
                ElseIf eqn(h + 1) = "-" Or eqn(h + 1) = "+" Or eqn(h + 1) = "=" Then
                    If h < equalSignsPosition Then
                        C = C - bigValue(h)
                    End If
                    If h > equalSignsPosition Then
                        C = C + bigValue(h)
                    End If
                ElseIf eqn(h + 1) = "x" Then
                    If h < equalSignsPosition Then
                        A = A + bigValue(h)
                    End If
                    If h > equalSignsPosition Then
                        A = A - bigValue(h)
                    End If
                ElseIf eqn(h + 1) = "y" Then
                    If h < equalSignsPosition Then
                        B = B + bigValue(h)
                    End If
                    If h > equalSignsPosition Then
                        B = B - bigValue(h)
                    End If
                End If
            Else 'Gets non-number (i.e., "x" or "y") from equation
                ' A bare x or y has coefficient 1: the piece before it decides the sign, and its
                ' side decides whether to add or subtract. When the piece before it is a number,
                ' that number was already counted, so nothing is added here.
                If eqn(h) = "x" Then
                    If h = 1 Then
                        A = A + 1
                    ElseIf Not IsDigit(eqn(h - 1).Substring(0, 1)) Then
                        If h < equalSignsPosition Then
                            If eqn(h - 1) = "-" Then
                                A = A - 1
                            Else : A = A + 1
                            End If
                        Else
                            If eqn(h - 1) = "-" Then
                                A = A + 1
                            Else : A = A - 1
                            End If
                        End If
                    End If
                ElseIf eqn(h) = "y" Then
                    If h = 1 Then
                        B = B + 1
                    ElseIf Not IsDigit(eqn(h - 1).Substring(0, 1)) Then
                        If h < equalSignsPosition Then
                            If eqn(h - 1) = "-" Then
                                B = B - 1
                            Else : B = B + 1
                            End If
                        Else
                            If eqn(h - 1) = "-" Then
                                B = B + 1
                            Else : B = B - 1
                            End If
                        End If
                    End If
                End If
            End If
        Next h

        ' Trace for "x-4=2y": x gives A = 1, -4 on the left gives C = 4, and 2 before y on the
        ' right gives B = -2, so the result is x - 2y = 4. When A is negative, all three signs are
        ' flipped so that A ends zero or positive.
        If A < 0 Then
            A = -A
            B = -B
            C = -C
        End If
    End Sub

    ' Purpose:        To write a value as a fraction (nDec = 0) or as a rounded decimal (nDec = 1).
    Public Function DisplayText(ByVal x As Double, ByVal nDec As Short, ByVal nRound As Short, ByRef txtTest As TextBox) As String
        ' nDec 0 returns the improper fraction from WriteFraction and discards the mixed form.
        ' nDec 1 returns RF rounded to nRound places. Any other nDec returns an empty string.
        Dim mixedString As String
        Dim displayString As String = ""
        mixedString = ""
        If nDec = 0 Then WriteFraction(x, displayString, mixedString)
        If nDec = 1 Then displayString = RF(x, nRound)
        Return displayString
    End Function

    'Purpose:        To find a fraction that closely approximates a number inputValue.
    Public Sub WriteFraction(ByVal inputValue As Double, ByRef fractionString As String, _
    ByRef mixedNumberString As String)
        ' Tries denominators N0 = 1, 2, up to DENOM_LIMIT and takes the first one that brings N0
        ' times the value within SMALLTOLERANCE of an integer. Because it is the smallest such
        ' denominator, the fraction is in lowest terms. For 0.75, N0 = 1, 2 and 3 fail, and N0 = 4
        ' gives 3, so the result is "3/4".
        Dim N0, i1 As Integer
        Dim L0 As Long
        Dim quotient, remainder As Long
        L0 = 1
        For N0 = 1 To DENOM_LIMIT
            If Abs(N0 * inputValue - Round(N0 * inputValue, 0)) < SMALLTOLERANCE Then
                L0 = N0
                remainder = Round(N0 * inputValue, 0)
                Exit For
            End If
        Next N0
        ' When no denominator qualifies, L0 stays 1 and remainder keeps its initial 0, so both
        ' strings read "0".
        If L0 = 1 Then
            fractionString = RF(remainder, 0)
        Else
            fractionString = RF(remainder, 0) & "/" & RF(L0, 0)
        End If
        If L0 = 1 Then
            mixedNumberString = RF(remainder, 0)
        Else
            ' Integer division truncates toward zero, so the sign stays on the whole part. -11/4
            ' splits into quotient -2 and remainder -3, written "-2 3/4" with Abs on the
            ' remainder. With quotient 0 the signed remainder is kept, so -1/2 stays "-1/2".
            quotient = remainder \ L0
            remainder = remainder - quotient * L0
            If quotient = 0 Then
                mixedNumberString = RF(remainder, 0) & "/" & RF(L0, 0)
            Else
                mixedNumberString = RF(quotient, 0) & " " & RF(Abs(remainder), 0) & "/" & RF(L0, 0)
            End If
        End If
    End Sub

    Public Sub WriteFractionLimit(ByVal inputValue As Double, ByVal limit As Long, ByRef fractionString As String, _
    ByRef mixedNumberString As String)
        ' Same denominator search and output as WriteFraction, but it searches up to the caller's
        ' limit, and a failed search gives "NA" in both strings instead of "0".
        Dim N0, i1 As Integer
        Dim L0 As Long
        Dim quotient, remainder As Long
        Dim success As Short = 0
        L0 = 1
        For N0 = 1 To limit
            If Abs(N0 * inputValue - Round(N0 * inputValue, 0)) < SMALLTOLERANCE Then
                L0 = N0
                remainder = Round(N0 * inputValue, 0)
                success = 1
                Exit For
            End If
        Next N0
        Select Case success
            Case 0
                fractionString = "NA"
                mixedNumberString = "NA"
            Case 1
                If L0 = 1 Then
                    fractionString = RF(remainder, 0)
                Else
                    fractionString = RF(remainder, 0) & "/" & RF(L0, 0)
                End If
                If L0 = 1 Then
                    mixedNumberString = RF(remainder, 0)
                Else
                    quotient = remainder \ L0
                    remainder = remainder - quotient * L0
                    If quotient = 0 Then
                        mixedNumberString = RF(remainder, 0) & "/" & RF(L0, 0)
                    Else
                        mixedNumberString = RF(quotient, 0) & " " & RF(Abs(remainder), 0) & "/" & RF(L0, 0)
                    End If
                End If
        End Select
    End Sub

    Public Sub FractionPiecesLimit(ByVal inputValue As Double, ByVal limit As Long, ByRef numerator As Long, _
    ByRef denominator As Long)
        ' Returns the same smallest-denominator fraction as separate numbers: -0.4 gives -2 and 5.
        ' A failed search returns 0 and 1, which still equals zero when divided.
        Dim N0, i1 As Integer
        Dim success As Short = 0
        For N0 = 1 To limit
            If Abs(N0 * inputValue - Round(N0 * inputValue, 0)) < SMALLTOLERANCE Then
                denominator = N0
                numerator = Round(N0 * inputValue, 0)
                success = 1
                Exit For
            End If
        Next N0
        If success = 0 Then
            numerator = 0
            denominator = 1
        End If
    End Sub

    ''' <summary>
    ''' Returns 1 unless the text contains a decimal point, so "3/4" and "12" give 1 and "0.5" gives
    ''' 0. The result is an untyped Object, not a Boolean.
    ''' </summary>
    Public Function IsFraction(ByVal input As String)
        Dim length As Short
        Dim h As Short
        length = input.Length - 1
        For h = 0 To length
            If input.Substring(h, 1) = "." Then
                Return 0
            End If
        Next h
        Return 1
    End Function

    ' Purpose:            To scale three values by the smallest multiplier that makes all of them integers.
    Public Sub GetIntegers(ByRef a As Double, ByRef b As Double, ByRef c As Double, ByRef mult As Long)
        ' Tries multipliers from 1 to 1,000,000 in order, stops at the first that brings all three
        ' products within SMALLTOLERANCE of integers, and then overwrites a, b and c. For 0.5, 1/3
        ' and 2, nMult 6 gives 3, 2 and 12 with mult = 6. If no multiplier works, a, b, c and mult
        ' are left unchanged.
        Dim nMult As Long
        For nMult = 1 To 1000000
            If Abs(nMult * a - Round(nMult * a, 0)) < SMALLTOLERANCE And Abs(nMult * b - Round(nMult * b, 0)) < SMALLTOLERANCE _
                    And Abs(nMult * c - Round(nMult * c, 0)) < SMALLTOLERANCE Then
                a = Round(nMult * a, 0)
                b = Round(nMult * b, 0)
                c = Round(nMult * c, 0)
                mult = nMult
                Exit For
            End If
        Next nMult
    End Sub

    Public Sub GetIntegersArray(ByVal inputArray() As Double, ByRef outputArray() As Long, ByRef mult As Long)
        ' Finds each nonzero element's own smallest multiplier (its denominator), then takes the
        ' LCM of these as the common multiplier. For 0.5, 0.25 and 0 the denominators are 2, 4 and
        ' 0, the LCM is 4, and the output is 2, 1 and 0. outputArray is written, not resized, so
        ' the caller must size it to match inputArray.
        Dim n, nMult, nLCM, largest As Long
        Dim nInt() As Long
        Dim nEnd As Short = inputArray.Length - 1
        ReDim nInt(nEnd)
        For n = 0 To nEnd
            ' Zero gets multiplier 0, which LCM skips. An element with no multiplier up to
            ' 1,000,000 also keeps 0 and is skipped.
            If inputArray(n) = 0 Then
                nInt(n) = 0
                GoTo nextn
            End If
            For nMult = 1 To 1000000
                If Abs(nMult * inputArray(n) - Round(nMult * inputArray(n), 0)) < SMALLTOLERANCE Then
                    nInt(n) = nMult
                    Exit For
                End If
            Next nMult
nextn:
        Next n

        ' When every entry is 0, LCM never assigns nLCM, so it keeps its initial 0 and mult and
        ' every output become 0.
        LCM(nInt, nLCM)

        mult = nLCM
        For n = 0 To nEnd
            outputArray(n) = Round(inputArray(n) * mult, 0)
        Next n

        Exit Sub
    End Sub

    ' Purpose: An LCM procedure that does not use factoring to find factors.
    Public Sub LCM(ByVal integerArray() As Long, ByRef nLCM As Long)
        ' Counts upward from the largest entry and returns the first j that every nonzero entry
        ' divides. Zeros are ignored by comparing against jLast, the count of nonzero entries. For
        ' 4 and 6, j runs 6, 7 and so on until 12 passes both checks.
        Dim k As Long
        Dim nGreatest, j As Long
        Dim jLast As Short = 0
        Dim j1 As Short
        Dim nFound As Short = 0
        Dim nIntegers_1 As Short = integerArray.Length - 1
        nGreatest = 0 : k = 0
        For k = 0 To nIntegers_1
            If integerArray(k) > nGreatest Then
                nGreatest = integerArray(k)
            End If
        Next k

        For k = 0 To nIntegers_1
            If integerArray(k) <> 0 Then jLast += 1
        Next k

        ' The search stops at 1,000,000. If no multiple is found by then, or every entry is 0,
        ' nLCM keeps the value the caller passed.
        For j = nGreatest To 1000000
            For k = 0 To nIntegers_1
                If integerArray(k) <> 0 Then
                    ' One failed division jumps to NextJ, which resets nFound, so nFound reaches
                    ' jLast only when all nonzero entries divide j.
                    If j Mod integerArray(k) <> 0 Then
                        GoTo NextJ
                    Else
                        nFound += 1

                        If nFound = jLast Then
                            nLCM = j
                            Exit For
                        End If
                    End If
                End If
            Next k

            If nFound = jLast Then GoTo doneGCF

NextJ:
            nFound = 0
        Next j
doneGCF:
    End Sub

    ' Purpose: A GCF procedure that does not use factoring to find factors.
    Public Sub GCF(ByVal integerArray() As Long, ByRef nGCF As Long)
        ' Counts down from the smallest nonzero absolute value and returns the first j that
        ' divides every nonzero entry; zeros are skipped. For 12, 18 and 0, j starts at 12 and
        ' stops at 6. Negative entries work because only a zero Mod result is tested.
        Dim k As Long
        Dim j As Long
        Dim kEnd, jEnd As Short
        Dim j1 As Short
        Dim nFound, jLast As Short
        Dim temp() As Long
        Dim gcfInitial As Long
        Dim nEnd As Short
        jLast = 0
        nFound = 0
        kEnd = integerArray.Length - 1
        ReDim temp(kEnd)
        For k = 0 To kEnd
            If integerArray(k) <> 0 Then
                gcfInitial = Abs(integerArray(k))
                Exit For
            End If
        Next k
        For k = 0 To kEnd
            If Abs(integerArray(k)) < gcfInitial And integerArray(k) <> 0 Then
                gcfInitial = Abs(integerArray(k))
            End If
        Next k

        For k = 0 To kEnd
            If integerArray(k) <> 0 Then jLast += 1
        Next k
        ' j = 1 divides everything, so a result is set whenever some entry is nonzero. When all
        ' entries are zero, gcfInitial is 0, the loop does not run, and nGCF is left unchanged.
        For j = gcfInitial To 1 Step -1
            nFound = 0
            For k = 0 To kEnd
                If integerArray(k) <> 0 Then
                    If integerArray(k) Mod j <> 0 Then
                        Exit For
                    Else
                        nFound += 1
                    End If
                End If
            Next k
            If nFound = jLast Then
                nGCF = j
                Exit Sub
            End If
        Next j
    End Sub
    ' Purpose: This procedure gets the list of factors for an inputted positive number.
    Public Sub GetAllFactors(ByVal n As Long, ByRef nFactors() As Long, ByRef numberOfFactors As Short)
        ' Fills nFactors from index 1 upward with the factors of |n| in ascending order and
        ' returns their count in numberOfFactors. Divisors up to the square root are found by
        ' trial division, and the larger ones come from dividing n by them in reverse order. For n
        ' = 12 this gives 1, 2 and 3, then 4, 6 and 12, a count of 6. The n = 1 and n = 2 exits
        ' leave nFactors(0) at 0.
        Dim nMax, k, i As Long
        Dim j As Short
        Dim test As Long

        n = Abs(n)
        ' The caller's array is cleared first, so entries past the count read 0.
        For k = 0 To UBound(nFactors)
            nFactors(k) = 0
        Next k

        nFactors(1) = 1
        If n = 1 Then
            numberOfFactors = 1
            Exit Sub
        ElseIf n = 2 Then
            nFactors(2) = 2
            numberOfFactors = 2
            Exit Sub
        End If

        j = 1
        nMax = Int(Math.Sqrt(n))
        Try
            ' j has total number of factors by the end
            For i = 2 To nMax
                If n Mod i = 0 Then
                    j += 1
                    nFactors(j) = i
                End If
            Next i

            ' If n is a perfect square
            If Math.Pow(nFactors(j), 2) = n Then
                ' For a perfect square, the root is the last small factor and would pair with
                ' itself, so the mirror loop starts one below it. n = 36 gives 1, 2, 3, 4 and 6,
                ' then 9, 12, 18 and 36: nine factors.
                k = j - 1
            Else : k = j
            End If

            'Generates factors, from j onwards

            For i = k To 1 Step -1
                j += 1
                nFactors(j) = n / nFactors(i)
            Next i
            numberOfFactors = j
            'Determines largest component
            nFactors(0) = n
        Catch ex As Exception
            ' An array too small to hold all factors throws inside the loops, and this is reported
            ' as numberOfFactors = -1.
            numberOfFactors = -1
        End Try
        Exit Sub
    End Sub

    Public Sub QuadRoots(ByVal a As Double, ByVal b As Double, ByVal c As Double, ByRef root1 As Double, _
        ByRef root2 As Double)
        ' Gives real roots by the quadratic formula, but only when the discriminant is positive;
        ' otherwise root1 and root2 keep the caller's values. With a positive a, root1 is the
        ' smaller root: a = 1, b = -3, c = 2 gives discriminant 1, root1 = 1 and root2 = 2.
        Dim discrim As Double
        discrim = Math.Pow(b, 2) - 4 * a * c
        If discrim > 0 Then
            root1 = (-b - Math.Sqrt(discrim)) / (2 * a)
            root2 = (-b + Math.Sqrt(discrim)) / (2 * a)
        Else
        End If
    End Sub

    Public Sub RootRedux(ByVal nRoot As Long, ByRef nCoef As Long, ByRef nRootRemain As Long)
        ' Writes the square root of nRoot as nCoef times the square root of nRootRemain, using the
        ' largest square that divides nRoot. For 72 the trial runs 8, 7 and 6 and stops at 36,
        ' giving 6 and 2. n0 = 1 divides any nonzero value, so both outputs are set whenever nRoot
        ' is nonzero.
        Dim nTopInt, n0 As Long 'n0 from nTopInt down to 1
        'Initial upper limit for n0 is sqrt of nRoot.  Then, it gets whittled
        'down until nRoot is divisible by the square of n0.
        nTopInt = Int(Math.Sqrt(Abs(nRoot)))
        If nRoot = 0 Then
            nCoef = 0
            nRootRemain = 0
            Exit Sub
        End If
        For n0 = nTopInt To 1 Step -1
            If nRoot Mod (n0 ^ 2) = 0 Then
                nCoef = n0                                 ' weeded down largest factor
                nRootRemain = nRoot / (n0 ^ 2)             ' finally remaining
                Exit For
            End If
        Next n0
        'Remark:  "Exit For" prevents nRootRemain from being over-written
    End Sub

    Public Sub RootFractionSimplify(ByVal inputValue As Double, ByRef rootString As String, _
                ByRef rootPresent As Short)
        ' Writes the square root of |inputValue| in simplified radical form, as a string whose
        ' square-root symbol is Form1.sqRootSign. The value is first written as a fraction p / F1
        ' using the same denominator search as WriteFraction. RootRedux then pulls squares out of
        ' the numerator, and GCF cancels the outside coefficient against F1.
        Dim N0 As Integer
        Dim gcfValues(2) As Long
        Dim CoefRoot1, NumerCoef, GCF1 As Long
        Dim CoefRoot2, DenomCoef, GCF2 As Long
        Dim F1 As Long
        F1 = 1
        inputValue = Abs(inputValue)
        For N0 = 1 To DENOM_LIMIT
            If Abs(N0 * inputValue - Round(N0 * inputValue, 0)) < SMALLTOLERANCE Then
                F1 = N0
                NumerCoef = Round(N0 * inputValue, 0)
                Exit For
            End If
        Next N0
        ' The root of p / F1 equals the root of p times F1, divided by F1, so only the numerator
        ' carries a radical. For 4.5: F1 = 2, p = 9, the root of 18 is 3 root 2, and GCF(3, 2) =
        ' 1, giving "( 3 sign 2 ) / 2".
        NumerCoef = NumerCoef * F1
        RootRedux(NumerCoef, CoefRoot1, CoefRoot2)
        ' gcfValues has three slots. gcfValues(2) stays 0 and GCF skips zeros, so only the two
        ' values set here count.
        gcfValues(0) = CoefRoot1
        gcfValues(1) = F1
        GCF(gcfValues, GCF1)
        CoefRoot1 = CoefRoot1 / GCF1
        F1 = F1 / GCF1
        ' rootPresent is 0 when no radical remains (CoefRoot2 = 1) and 1 otherwise, and a
        ' coefficient of 1 is not written. For 0.25: p = 1, F1 = 4, the root of 4 is 2, and GCF 2
        ' reduces this to "1 / 2" with rootPresent 0.
        If F1 = 1 Then
            If CoefRoot2 = 1 Then
                rootString = CoefRoot1
                rootPresent = 0
            Else
                If CoefRoot1 = 1 Then
                    rootString = Form1.sqRootSign & " " & CoefRoot2
                End If
                If CoefRoot1 <> 1 Then
                    rootString = CoefRoot1 & " " & Form1.sqRootSign & " " & CoefRoot2
                End If
                rootPresent = 1
            End If
        Else
            If CoefRoot2 = 1 Then
                rootString = CoefRoot1 & " / " & F1
                rootPresent = 0
            Else
                If CoefRoot1 = 1 Then
                    rootString = "( " & Form1.sqRootSign & " " & CoefRoot2 & " ) / " & F1
                End If
                If CoefRoot1 <> 1 Then
                    rootString = "( " & CoefRoot1 & " " & Form1.sqRootSign & " " & CoefRoot2 & " ) / " & F1
                End If
                rootPresent = 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' True only for a single character from 0 to 9; an empty or longer string, a sign or a dot
    ''' returns False.
    ''' </summary>
    Public Function IsDigit(ByVal c As String) As Boolean
        If c = "0" Or c = "1" Or c = "2" Or c = "3" Or c = "4" Or c = "5" Or c = "6" Or _
            c = "7" Or c = "8" Or c = "9" Then
            IsDigit = True
        Else
            IsDigit = False
        End If
    End Function

    ''' <summary>
    ''' Pads on the left using cumulative thresholds, so numbers with fewer digits get more padding
    ''' and line up in a column. For 42, the checks below 100000, 10000, 1000 and 100 pass, giving 2
    ''' + 2 + 3 + 2 = 9 spaces before "42". Negative numbers pass every check and get the full
    ''' padding.
    ''' </summary>
    Public Function Spaced_6_Integer(ByVal num As Long) As String
        Dim errorString As String = ""
        If num < 100000 Then errorString = errorString & "  "
        If num < 10000 Then errorString = errorString & "  "
        If num < 1000 Then errorString = errorString & "   "
        If num < 100 Then errorString = errorString & "  "
        If num < 10 Then errorString = errorString & "  "

        errorString = errorString & Format(num, "#,##0")
        Spaced_6_Integer = errorString
    End Function

    ''' <summary>
    ''' Same scheme with one more threshold at 1,000,000, which adds three spaces.
    ''' </summary>
    Public Function Spaced_7_Integer(ByVal num As Long) As String
        Dim errorString As String = ""
        If num < 1000000 Then errorString = errorString & "   "
        If num < 100000 Then errorString = errorString & "  "
        If num < 10000 Then errorString = errorString & "  "
        If num < 1000 Then errorString = errorString & "   "
        If num < 100 Then errorString = errorString & "  "
        If num < 10 Then errorString = errorString & "  "

        errorString = errorString & Format(num, "#,##0")
        Spaced_7_Integer = errorString
    End Function

    ''' <summary>
    ''' Same scheme extended to 100,000,000; a value of 7 passes all eight checks and gets 18
    ''' spaces.
    ''' </summary>
    Public Function Spaced_9_Integer(ByVal num As Long) As String
        Dim errorString As String = ""
        If num < 100000000 Then errorString = errorString & "  "
        If num < 10000000 Then errorString = errorString & "  "
        If num < 1000000 Then errorString = errorString & "   "
        If num < 100000 Then errorString = errorString & "  "
        If num < 10000 Then errorString = errorString & "  "
        If num < 1000 Then errorString = errorString & "   "
        If num < 100 Then errorString = errorString & "  "
        If num < 10 Then errorString = errorString & "  "

        errorString = errorString & Format(num, "#,##0")
        Spaced_9_Integer = errorString
    End Function

    Public Function ExpLong(ByVal lngBase As Long, ByVal lngExponent As Long) As Long

        ' Multiplies by lngBase lngExponent times, starting from 1, so an exponent of 0 or less
        ' returns 1.
        Dim lngAnswer As Long = 1
        Dim i As Long

        For i = 1 To lngExponent
            lngAnswer = lngAnswer * lngBase
        Next i
        ExpLong = lngAnswer
    End Function

    Public Function Factorial(ByVal n As Double) As Double
        ' Returns 1 for any n of 1 or less, including 0 and negatives. Otherwise it returns the
        ' product of 1 to n as a Double, which becomes infinity once n passes 170.
        Dim product As Double = 1
        If n > 1 Then
            Dim k As Long
            For k = 1 To n
                product = product * k
            Next k
        End If
        Return product
    End Function

    Public Function nCr(ByVal n As Double, ByVal r As Double) As Double
        ' Computed directly from three factorials: n = 5, r = 2 gives 120 / (2 * 6) = 10.
        nCr = Factorial(n) / (Factorial(r) * Factorial(n - r))
    End Function

    ' Purpose   To print a form with the PowerPacks PrintForm component

    Public Sub Print(ByVal printForm As Form)

        ' Form1.printDevice selects printer (0), preview (1) or a refusal message (2), and
        ' Form1.printOrientation selects portrait (0) or landscape (1); other values leave the
        ' PrintForm defaults. The Form1 margins are multiplied by 100 and rounded by CInt, so 0.75
        ' becomes 75.
        Dim vbPrintForm As New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
        vbPrintForm.Form = printForm
        Dim result As DialogResult

        Select Case Form1.printDevice
            Case 0 : vbPrintForm.PrintAction = Drawing.Printing.PrintAction.PrintToPrinter
            Case 1 : vbPrintForm.PrintAction = Drawing.Printing.PrintAction.PrintToPreview
            Case 2 : result = MessageBox.Show("Print to file option is not currently active.  " & _
                    "Please select another option.", "Non-Numerical Parameter", MessageBoxButtons.OK, _
                    MessageBoxIcon.Exclamation) : Exit Sub
        End Select
        Select Case Form1.printOrientation
            Case 0 : vbPrintForm.PrinterSettings.DefaultPageSettings.Landscape = False
            Case 1 : vbPrintForm.PrinterSettings.DefaultPageSettings.Landscape = True
        End Select

        '****Setting margins of default printer setting     12/06/2011
        Try
            ' Any exception while setting margins or printing ends in the same message box and is
            ' not rethrown.
            vbPrintForm.PrinterSettings.DefaultPageSettings.Margins.Left = CInt(Form1.marginLeft * 100)    'In hundreths of an inch
            vbPrintForm.PrinterSettings.DefaultPageSettings.Margins.Right = CInt(Form1.marginRight * 100)
            vbPrintForm.PrinterSettings.DefaultPageSettings.Margins.Top = CInt(Form1.marginTop * 100)
            vbPrintForm.PrinterSettings.DefaultPageSettings.Margins.Bottom = CInt(Form1.marginBottom * 100)
            vbPrintForm.Print()
        Catch ex As Exception
            MessageBox.Show("Unable to print this form.", "Unable to Print", _
                MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Public Function BigExp(ByVal bigA As BigInteger, ByVal bigB As BigInteger) As BigInteger
        ' Multiplies by bigA bigB times, starting from 1, so bigB of 0 or less returns 1. 2 and
        ' 100 give 2 to the 100th exactly, with no overflow.
        Dim bigC As New BigInteger(1)
        BigExp = New BigInteger(1)
        For bigC = 1 To bigB
            BigExp *= bigA
        Next bigC
    End Function

    Public Function BigAdd(ByVal bigA As BigInteger, ByVal bigB As BigInteger) As BigInteger
        ' BigAdd, BigSub, BigMult and BigDiv wrap the BigInteger operations. BigDiv truncates
        ' toward zero, so -7 and 2 give -3, and dividing by zero throws.
        BigAdd = BigInteger.Add(bigA, bigB)
    End Function

    Function BigSub(ByVal bigA As BigInteger, ByVal bigB As BigInteger) As BigInteger
        BigSub = BigInteger.Subtract(bigA, bigB)
    End Function

    Function BigMult(ByVal bigA As BigInteger, ByVal bigB As BigInteger) As BigInteger
        BigMult = BigInteger.Multiply(bigA, bigB)
    End Function

    Function BigDiv(ByVal bigA As BigInteger, ByVal bigB As BigInteger) As BigInteger
        BigDiv = BigInteger.Divide(bigA, bigB)
    End Function

    Public Function Round(ByVal myNum As Double, ByVal nDecimals As Short)
        ' Scales by 10 to the nDecimals, rounds with Math.Round's default rule (midpoints go to
        ' the even neighbour), then scales back. Round(2.5, 0) gives 2 and Round(0.125, 2) gives
        ' 0.12. The result is an untyped Object because no return type is declared.
        Dim round_decimals As Double

        round_decimals = 10 ^ nDecimals
        Round = Math.Round(myNum * round_decimals) / round_decimals
    End Function

    Public Function RFPct(ByVal x As Double) As String
        ' Takes a fraction, not a percent: 0.1234 becomes 12.34, rounds to 12.3 and prints as
        ' "12.3 %".
        RFPct = Format(Round(x * 100, 1), "##0.0") & " %"
    End Function

    Public Function RF(ByVal x As Double, ByVal n As Short) As String   ' RoundFormat
        ' Rounds to n places, then formats with a thousands separator and optional decimals, so
        ' trailing zeros drop: RF(1234.50, 2) gives "1,234.5" and RF(2, 2) gives "2". Cases 11 and
        ' 12 still round to 10 places, and any n outside 0 to 12 uses 6.
        Dim myFormat As String = ""
        Select Case n
            Case 0 : myFormat = Format(Round(x, 0), "#,##0")           ' Number of decimals
            Case 1 : myFormat = Format(Round(x, 1), "#,##0.#")         ' Number of decimals
            Case 2 : myFormat = Format(Round(x, 2), "#,##0.##")        ' Number of decimals
            Case 3 : myFormat = Format(Round(x, 3), "#,##0.###")       ' Number of decimals
            Case 4 : myFormat = Format(Round(x, 4), "#,##0.####")      ' Number of decimals
            Case 5 : myFormat = Format(Round(x, 5), "#,##0.#####")     ' Number of decimals
            Case 6 : myFormat = Format(Round(x, 6), "#,##0.######")    ' Number of decimals
            Case 7 : myFormat = Format(Round(x, 7), "#,##0.#######")   ' Number of decimals
            Case 8 : myFormat = Format(Round(x, 8), "#,##0.########")  ' Number of decimals
            Case 9 : myFormat = Format(Round(x, 9), "#,##0.#########")  ' Number of decimals
            Case 10 : myFormat = Format(Round(x, 10), "#,##0.##########") ' Number of decimals
            Case 11 : myFormat = Format(Round(x, 10), "#,##0.###########") ' Number of decimals
            Case 12 : myFormat = Format(Round(x, 10), "#,##0.############") ' Number of decimals
            Case Else : myFormat = Format(Round(x, 6), "#,##0.######")
        End Select
        Return myFormat
    End Function

    Public Function RF0(ByVal x As Double, ByVal n As Short) As String
        ' Same rounding as RF, but every requested decimal is printed: RF0(1234.5, 2) gives
        ' "1,234.50".
        Dim myFormat As String = ""
        Select Case n
            Case 0 : myFormat = Format(Round(x, 0), "#,##0")           ' Number of decimals
            Case 1 : myFormat = Format(Round(x, 1), "#,##0.0")         ' Number of decimals
            Case 2 : myFormat = Format(Round(x, 2), "#,##0.00")        ' Number of decimals
            Case 3 : myFormat = Format(Round(x, 3), "#,##0.000")       ' Number of decimals
            Case 4 : myFormat = Format(Round(x, 4), "#,##0.0000")      ' Number of decimals
            Case 5 : myFormat = Format(Round(x, 5), "#,##0.00000")     ' Number of decimals
            Case 6 : myFormat = Format(Round(x, 6), "#,##0.000000")    ' Number of decimals
            Case 7 : myFormat = Format(Round(x, 7), "#,##0.0000000")   ' Number of decimals
            Case 8 : myFormat = Format(Round(x, 8), "#,##0.00000000")  ' Number of decimals
            Case 9 : myFormat = Format(Round(x, 9), "#,##0.000000000")  ' Number of decimals
            Case 10 : myFormat = Format(Round(x, 10), "#,##0.0000000000") ' Number of decimals
            Case 11 : myFormat = Format(Round(x, 10), "#,##0.00000000000") ' Number of decimals
            Case 12 : myFormat = Format(Round(x, 10), "#,##0.000000000000") ' Number of decimals
            Case Else : myFormat = Format(Round(x, 6), "#,##0.000000")
        End Select
        Return myFormat
    End Function

    Public Function RF1(ByVal x As Double, ByVal n As Short) As String
        ' Prints at least one decimal and at most n: RF1(3, 2) gives "3.0" and RF1(3.14159, 2)
        ' gives "3.14". Any n outside 0 to 10 uses 4.
        Dim myFormat As String = ""
        Select Case n
            Case 0 : myFormat = Format(Round(x, 0), "#,##0")           ' Number of decimals
            Case 1 : myFormat = Format(Round(x, 1), "#,##0.0")         ' Number of decimals
            Case 2 : myFormat = Format(Round(x, 2), "#,##0.0#")        ' Number of decimals
            Case 3 : myFormat = Format(Round(x, 3), "#,##0.0##")       ' Number of decimals
            Case 4 : myFormat = Format(Round(x, 4), "#,##0.0###")      ' Number of decimals
            Case 5 : myFormat = Format(Round(x, 5), "#,##0.0####")     ' Number of decimals
            Case 6 : myFormat = Format(Round(x, 6), "#,##0.0#####")    ' Number of decimals
            Case 7 : myFormat = Format(Round(x, 7), "#,##0.0######")   ' Number of decimals
            Case 8 : myFormat = Format(Round(x, 8), "#,##0.0#######")  ' Number of decimals
            Case 9 : myFormat = Format(Round(x, 9), "#,##0.0########")  ' Number of decimals
            Case 10 : myFormat = Format(Round(x, 10), "#,##0.0#########") ' Number of decimals
            Case Else : myFormat = Format(Round(x, 4), "#,##0.0###")
        End Select
        Return myFormat
    End Function

    Public Function RF_NoLeadingZero(ByVal x As Double, ByVal n As Short) As String
        ' Sends n of 6, 9 or 12 to the matching formatter; any other n returns an empty string.
        Dim myFormat As String = ""
        Select Case n
            Case 6 : myFormat = RF6_NoLeadingZero(x)           ' Number of decimals
            Case 9 : myFormat = RF9_NoLeadingZero(x)           ' Number of decimals
            Case 12 : myFormat = RF12_NoLeadingZero(x)         ' Number of decimals
        End Select
        Return myFormat
    End Function

    Public Function RF6_NoLeadingZero(ByVal x As Double)
        ' The "#,###" integer part prints nothing for values below 1, and the literal space splits
        ' the decimals into groups of three, so 0.5 prints as ".500 000".
        RF6_NoLeadingZero = Format(Round(x, 6), "#,###.000 000")       ' Number of decimals
    End Function

    Public Function RF9_NoLeadingZero(ByVal x As Double) As String
        ' RF9, RF12, RF14 and RF15 follow the same layout with more decimal groups; RF14 ends with
        ' a group of two.
        RF9_NoLeadingZero = Format(Round(x, 9), "#,###.000 000 000")   ' Number of decimals
    End Function

    Public Function RF12_NoLeadingZero(ByVal x As Double) As String
        RF12_NoLeadingZero = Format(Round(x, 12), "#,###.000 000 000 000")
    End Function

    Public Function RF14_NoLeadingZero(ByVal x As Double) As String
        RF14_NoLeadingZero = Format(Round(x, 14), "#,###.000 000 000 000 00")
    End Function

    Public Function RF15_NoLeadingZero(ByVal x As Double) As String
        RF15_NoLeadingZero = Format(Round(x, 15), "#,###.000 000 000 000 000")
    End Function

    ' Purpose:  To write a number in scientific notation
    Public Function SciNot(ByVal x As Double, ByVal nRound As Short) As String
        ' power is the floor of log10 |x|, because Int rounds down. 12345 gives power 4 and
        ' mantissa 1.2345, while 0.005 gives log -2.3, power -3 and mantissa 5. The exponent
        ' digits follow "10" directly with no separator, so 12345 with nRound 2 reads "1.23",
        ' Form1.multSign, then "104".
        Dim power, mantissa As Double
        If x = 0 Then
            power = 0
            mantissa = 0
        Else
            power = Int(Math.Log10(Math.Abs(x)))
            mantissa = x / 10 ^ power
        End If
        SciNot = RF0(mantissa, nRound).ToString & " " & Form1.multSign & " 10" & power.ToString
    End Function

    ' Purpose:  To write a number as a rounded decimal, or in scientific notation when it reaches 10 ^ powerOfTen
    Public Function RF_Sci(ByVal x As Double, ByVal powerOfTen As Short, ByVal nround As Short, ByRef expDigits As Short) As String
        Dim power As Short
        ' expDigits reports how many digits the exponent has, and 0 when plain decimal output is
        ' used. 123456 with powerOfTen 5 goes to SciNot with power 5 and expDigits 1, and a power
        ' of 12 would give 2.
        expDigits = 0
        If Math.Abs(x) < 10 ^ powerOfTen Then
            RF_Sci = RF(x, nround)
        Else
            RF_Sci = SciNot(x, nround)
            power = Int(Math.Log10(Math.Abs(x)))
            expDigits = Int(Math.Log10(power) + 1)
        End If
    End Function

    ' Purpose: To input the real and imaginary parts of a complex number, and the function returns the complex number
    ' written in the form  X + Y i.
    Public Function WriteComplex(ByVal a As Double, ByVal b As Double, ByVal nRound As Short) As String
        ' Builds "a  +  b i" with RF rounding. A part whose size is below ALMOSTZERO is left out,
        ' and an imaginary part of exactly 1 or -1 is written as a bare i. (3, -1) gives "3  -
        ' i", (0, 2.5) gives "2.5 i", (0, -1) gives "- i", and (0, 0) gives "0".
        WriteComplex = ""
        If Abs(a) < ALMOSTZERO And Abs(b) < ALMOSTZERO Then
            WriteComplex = 0
            Exit Function
        End If
        If Abs(a) > ALMOSTZERO Then
            WriteComplex = RF(a, nRound).ToString
            If Abs(b) < ALMOSTZERO Then Exit Function
            If b > 0 Then
                If b = 1 Then WriteComplex = WriteComplex & "  +  i"
                If b <> 1 Then WriteComplex = WriteComplex & "  +  " & RF(Abs(b), nRound) & " i"
            ElseIf b < 0 Then
                If b = -1 Then WriteComplex = WriteComplex & "  -  i"
                If b <> -1 Then WriteComplex = WriteComplex & "  -  " & RF(Abs(b), nRound) & " i"
            End If
            Exit Function
        End If
        If Abs(b) < ALMOSTZERO Then
            WriteComplex = "0"
        ElseIf b > 0 Then
            If b = 1 Then WriteComplex = WriteComplex & " i"
            If b <> 1 Then WriteComplex = WriteComplex & RF(Abs(b), nRound) & " i"
        ElseIf b < 0 Then
            If b = -1 Then WriteComplex = WriteComplex & "- i"
            If b <> -1 Then WriteComplex = WriteComplex & "- " & RF(Abs(b), nRound) & " i"
        End If
    End Function

    Public Function WriteComplex0(ByVal a As Double, ByVal b As Double, ByVal nRound As Short) As String
        ' Same layout as WriteComplex, but through RF0, so the requested decimals are padded with
        ' zeros.
        WriteComplex0 = ""
        If Abs(a) < ALMOSTZERO And Abs(b) < ALMOSTZERO Then
            WriteComplex0 = 0
            Exit Function
        End If
        If Abs(a) > ALMOSTZERO Then
            WriteComplex0 = RF0(a, nRound).ToString
            If Abs(b) < ALMOSTZERO Then Exit Function
            If b > 0 Then
                If b = 1 Then WriteComplex0 = WriteComplex0 & "  +  i"
                If b <> 1 Then WriteComplex0 = WriteComplex0 & "  +  " & RF0(Abs(b), nRound) & " i"
            ElseIf b < 0 Then
                If b = -1 Then WriteComplex0 = WriteComplex0 & "  -  i"
                If b <> -1 Then WriteComplex0 = WriteComplex0 & "  -  " & RF0(Abs(b), nRound) & " i"
            End If
            Exit Function
        End If
        If Abs(b) < ALMOSTZERO Then
            WriteComplex0 = "0"
        ElseIf b > 0 Then
            If b = 1 Then WriteComplex0 = WriteComplex0 & " i"
            If b <> 1 Then WriteComplex0 = WriteComplex0 & RF0(Abs(b), nRound) & " i"
        ElseIf b < 0 Then
            If b = -1 Then WriteComplex0 = WriteComplex0 & "- i"
            If b <> -1 Then WriteComplex0 = WriteComplex0 & "- " & RF0(Abs(b), nRound) & " i"
        End If
    End Function

    Public Function WriteComplexPolar(ByVal a As Double, ByVal b As Double, ByVal nRound As Short) As String
        Dim r, theta As Double
        ' Atan(b / a) lies between -pi/2 and pi/2, so for a negative real part the angle is moved
        ' by pi into the correct quadrant: (-1, 1) gives -pi/4 + pi, about 2.36. For a = 0 and
        ' nonzero b, b / a is infinite and Atan gives plus or minus pi/2. The angle is printed in
        ' radians inside "cis(".
        r = System.Math.Sqrt(a ^ 2 + b ^ 2)
        theta = Math.Atan(b / a)
        If a < 0 Then
            If b > 0 Then theta = theta + Math.PI
            If b <= 0 Then theta = theta - Math.PI
        End If
        WriteComplexPolar = RF(r, nRound).ToString & " " & Form1.multSign & " cis( " & _
            RF(theta, nRound) & " )"
    End Function


    Public Sub DeMoivre(ByVal a As Double, ByVal b As Double, ByVal exponent As Double, _
                        ByRef c As Double, ByRef d As Double)
        ' Raises a + b i to exponent in polar form: the modulus is raised to the power and the
        ' angle is multiplied by it, with the same quadrant correction as WriteComplexPolar. For
        ' (1, 1) squared, r is root 2, rr = 2, theta = pi/4 and angle = pi/2, giving c near 0 and
        ' d = 2.
        Dim rr, r, theta, angle As Double
        r = System.Math.Sqrt(a ^ 2 + b ^ 2)
        rr = r ^ exponent
        theta = Math.Atan(b / a)
        If a < 0 Then
            If b > 0 Then theta = theta + Math.PI
            If b <= 0 Then theta = theta - Math.PI
        End If
        angle = theta * exponent
        c = rr * Math.Cos(angle)
        d = rr * Math.Sin(angle)
    End Sub

    Public Function ComplexAdd(ByVal x1() As Double, ByVal x2() As Double) As Double()
        ' Complex numbers here are two-element arrays, with the real part at index 0 and the
        ' imaginary part at index 1; each operation returns a new array.
        Dim y(1) As Double
        y(0) = x1(0) + x2(0)
        y(1) = x1(1) + x2(1)
        Return y
    End Function

    Public Function ComplexMult(ByVal x1() As Double, ByVal x2() As Double) As Double()
        ' (a + bi)(c + di) = (ac - bd) + (ad + bc)i, so (1 + 2i)(3 + 4i) gives -5 + 10i.
        Dim y(1) As Double
        y(0) = x1(0) * x2(0) - x1(1) * x2(1)
        y(1) = x1(0) * x2(1) + x1(1) * x2(0)
        Return y
    End Function

    Public Function ComplexSub(ByVal x1() As Double, ByVal x2() As Double) As Double()
        Dim y(1) As Double
        y(0) = x1(0) - x2(0)
        y(1) = x1(1) - x2(1)
        Return y
    End Function

    Public Function ComplexDiv(ByVal x1() As Double, ByVal x2() As Double) As Double()
        ' Multiplies by the conjugate of x2 and divides by its squared modulus: (1 + 2i) / (3 +
        ' 4i) = (11 + 2i) / 25 = 0.44 + 0.08i. A zero divisor gives infinite or NaN parts, as
        ' Double division does, rather than an exception.
        Dim y(1) As Double
        y(0) = (x1(0) * x2(0) + x1(1) * x2(1)) / (Math.Pow((x2(0)), 2) + Math.Pow((x2(1)), 2))
        y(1) = (-x1(0) * x2(1) + x1(1) * x2(0)) / (Math.Pow((x2(0)), 2) + Math.Pow((x2(1)), 2))
        Return y
    End Function

    Public Function CubeRoot(ByVal x As Double) As Double
        ' Raising a negative Double to a fractional power gives NaN, so for negatives the root of
        ' the magnitude is taken and negated: CubeRoot(-8) is about -2. q is about one third.
        Dim q As Double = 0.33333333333333337
        If x >= 0 Then Return (x ^ q)
        Return -(Math.Abs(x) ^ q)
    End Function

    Public Function Radians(ByVal angle As Double) As Double
        ' 180 degrees gives pi, and Degrees is the inverse.
        Return angle / (180 / Math.PI)
    End Function

    Public Function Degrees(ByVal angle As Double) As Double
        Return angle * (180 / Math.PI)
    End Function
    ' Purpose: To input the coefficients of a polynomial (in descending order, with constant first)
    ' and the value of a root. It determines the remainder from synthetic division (the last array list element of t)
    ' and the remaining coefficients (while removing the factor) in descending order.
    Public Sub Synthetic(ByVal q() As Double, ByRef s() As Double, ByRef t() As Double, ByVal z As Double, _
                            ByVal nDegree As Short)
        ' Divides the polynomial, whose coefficient of x^k is q(k), by (x - z). Working down from
        ' nDegree, t(nDegree) = q(nDegree) and each lower t(k) = q(k) + z t(k + 1), with s(k)
        ' holding z t(k + 1). t(0) is the remainder, the polynomial's value at z, and t(k + 1) is
        ' the quotient's coefficient of x^k. For x^2 - 3x + 2 with z = 1, q = 2, -3, 1 gives t =
        ' 0, -2, 1: remainder 0 and quotient x - 2.
        Dim k As Short = 0
        ' s and t need at least 13 slots, indices 0 to 12, because both are cleared over that
        ' range, and q must be no longer than that. Entries above nDegree stay 0.
        For k = 0 To 12
            s(k) = 0
            t(k) = 0
        Next k
        For k = q.Length - 1 To 0 Step -1
            If (k > nDegree) Then
                s(k) = 0
                t(k) = 0
            ElseIf k = nDegree Then
                s(k) = 0
                t(k) = q(k)
            Else : s(k) = t(k + 1) * z
                t(k) = q(k) + s(k)
            End If
        Next k
    End Sub
    ' Purpose: To input the coefficients of a polynomial (in descending order, with constant first)
    ' and the value of a root. It determines the remainder from synthetic division (the last array list element of t)
    ' and the remaining coefficients (while removing the factor) in descending order.
    Public Sub SyntheticInt(ByVal a() As Long, ByRef s() As Double, ByRef t() As Double, ByRef z As Double, _
                        ByVal nDegree As Short)
        ' Same division as Synthetic, for whole-number coefficients; z is passed by reference but
        ' not changed.
        Dim k As Short = 0
        For k = 0 To 12
            s(k) = 0
            t(k) = 0
        Next k
        For k = a.Length - 1 To 0 Step -1
            If (k > nDegree) Then
                s(k) = 0
                t(k) = 0
            ElseIf k = nDegree Then
                s(k) = 0
                t(k) = a(k)
            Else : s(k) = t(k + 1) * z
                t(k) = a(k) + s(k)
            End If
        Next k
    End Sub

    ' Purpose: To return number of elapsed seconds since midnight.
    Public Function iNow() As Integer
        ' The digits of the 24-hour time string are packed into one number and split back by place
        ' value. With "140507" the digits give 140507: nHour holds 14, nMin 5 and nSec 7. The
        ' result is 14*3600 + 5*60 + 7 = 50707.
        Dim nHour, nMin, nSec, h As Integer
        Dim iNow1 As String = ""
        Dim sNum As String = ""
        ' The "HHmmss" string is six digits, so the digit filter keeps all of them. The result
        ' runs from 0 at midnight to 86399 one second before the next midnight.
        iNow1 = System.DateTime.Now.ToString("HHmmss")

        For h = 0 To iNow1.Length - 1
            If Char.IsDigit(iNow1.Substring(h)) Then sNum = sNum & iNow1(h)
        Next h

        nSec = CSng(sNum)
        nHour = nSec \ 10000
        nMin = (nSec \ 100) - (nHour * 100)
        nSec = nSec - (nHour * 10000) - (nMin * 100)
        iNow = (nHour * 3600) + (nMin * 60) + nSec
    End Function

    Public Sub SetDecimalsMax(ByRef txtDecimals As TextBox, ByVal maxDecimals As Short, _
        ByRef nround As Short, ByRef ierror As Short)
        ' CInt parses numeric text and rounds it, so "2.6" gives 3; only non-numeric or empty text
        ' reaches the Catch. The Catch leaves nround unchanged, sets ierror and focuses the box.
        ' ierror is only ever set to 1 here, so the caller clears it beforehand. Values above
        ' maxDecimals are clamped and written back to the box, and there is no lower bound.
        Dim result As DialogResult
        Try
            nround = CInt(txtDecimals.Text)
        Catch ex As Exception
            result = MessageBox.Show("The number of decimals in not an integer.  " & _
                        "Please re-enter the number of decimals you wish to show in the solution.", _
                        "Data Entry Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ierror = 1
            txtDecimals.Select()
            Exit Sub
        End Try
        If nround > maxDecimals Then
            nround = maxDecimals
            txtDecimals.Text = maxDecimals
        End If
        Exit Sub
    End Sub

    Public Sub SetDecimalsMinMax(ByVal min As Short, ByVal max As Short, ByRef nRound As Short, _
        ByRef txtDecimals As TextBox, ByRef iError As Short)
        ' Same parse as SetDecimalsMax, but iError is set only when the message returns OK. The
        ' value is clamped to the range min to max and written back to the box: with min 0 and max
        ' 10, "12" becomes 10.
        Dim result As DialogResult
        Try
            nRound = CInt(txtDecimals.Text)
        Catch ex As Exception
            result = MessageBox.Show("The number of decimals in not an integer.  " & _
                    "Please re-enter the number of decimals you wish to show in the solution.", _
                    "Data Entry Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            If result = DialogResult.OK Then
                iError = 1
                txtDecimals.Select()
            End If
            Exit Sub
        End Try
        If nRound < min Then
            nRound = min
            txtDecimals.Text = min
        End If
        If nRound > max Then
            nRound = max
            txtDecimals.Text = max
        End If
        Exit Sub
    End Sub

    ' Purpose: To add a pad of spaces to give a nice look to axis tick labels.
    Public Sub AddSpaceToAxisLabelsRev1(ByVal axisNumber As Double, ByRef textString As String, ByVal XorY As String)
        ' Pads the label on the left. On the x axis, whole numbers get two spaces and positive
        ' values two more, so 3 gets four and -2.5 none. On the y axis, positives get one, whole
        ' numbers under 10 get two, and values under 100 and under 1000 get two each, so 5 gets
        ' seven.
        If XorY = "x" Then
            If axisNumber Mod 1 = 0 Then textString = "  " & textString
            If axisNumber > 0 Then textString = "  " & textString
        ElseIf XorY = "y" Then
            If axisNumber > 0 Then textString = " " & textString
            If Abs(axisNumber) < 10 And axisNumber Mod 1 = 0 Then textString = "  " & textString
            If Abs(axisNumber) < 100 Then textString = "  " & textString
            If Abs(axisNumber) < 1000 Then textString = "  " & textString
        End If
    End Sub

    ' Purpose: To add a pad of spaces to give a nice look to axis tick labels.
    Public Sub AddSpaceToAxisLabelsRev2(ByVal axisNumber As Double, ByRef textString As String, ByVal XorY As String)
        ' Uses the same y rule as Rev1. The x rule first adds one space each for magnitudes under
        ' 10, 100 and 1000, then applies Rev1's x padding, so 5 gets 3 + 2 + 2 = 7 spaces and
        ' 250.5 gets 1 + 2 = 3.
        If XorY = "x" Then
            If Abs(axisNumber) < 10 Then textString = " " & textString
            If Abs(axisNumber) < 100 Then textString = " " & textString
            If Abs(axisNumber) < 1000 Then textString = " " & textString
            If axisNumber Mod 1 = 0 Then textString = "  " & textString
            If axisNumber > 0 Then textString = "  " & textString
        ElseIf XorY = "y" Then
            If axisNumber > 0 Then textString = " " & textString
            If Abs(axisNumber) < 10 And axisNumber Mod 1 = 0 Then textString = "  " & textString
            If Abs(axisNumber) < 100 Then textString = "  " & textString
            If Abs(axisNumber) < 1000 Then textString = "  " & textString
        End If
    End Sub
End Module
