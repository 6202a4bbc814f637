''' <summary>
''' A form that reads a whole number from the text box, checks that it lies between 2 and LARGEST_N,
''' and shows its prime factorization and its full list of divisors in two rich text boxes. The
''' shared array times carries data through both steps: times(0) holds the number and the rest is
''' cleared before each call. PrimeFactors fills times with the prime factors and sets the count pr.
''' The code then groups equal adjacent primes into indPr and exp for the exponent form, clears
''' times again, and passes it to GetAllFactors for the divisor list.
''' </summary>
Public Class PR_Factorization

    ''' <summary>
    ''' One Glossary instance is kept for the form's lifetime and reopened modally by the glossary
    ''' button.
    ''' </summary>
    Public frmGlossary As New Glossary
    Private Sub PR_PrimeFactorization_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtStartingValue.Text = "Enter Value"
        rtbPrimeFactorization.Text = ""
        rtbAllFactors.Text = ""
        radCommaYes.Checked = True
        ' The same limit is checked again when Go is clicked.
        lblMaxValue.Text = "Maximum value is" & vbCrLf & RF(LARGEST_N, 0)
        btnCloseForm.Select()
    End Sub

    Private Sub btnGo_Click(sender As Object, e As EventArgs) Handles btnGo.Click
        Dim startBold As Short = 0
        Dim startRegular As Short = 0
        Dim numb As Int64 = 1
        Dim times(MAXTOTALFACTORS) As Int64
        Dim num As Int64
        Dim pr As Short     'number of prime factors
        Dim indPr(1000) As Int64
        Dim exp(1000), indExpon(1000) As Short
        Dim ind, ind2 As Int64
        Dim ind3 As Short
        Dim pr2 As Short
        Dim mult As Char = Form1.multSign

        ' Resets both boxes to regular black so bold, colour and superscripts from the previous
        ' run do not carry over.
        rtbPrimeFactorization.SelectAll()
        rtbPrimeFactorization.SelectionFont = New Font("Palatino", 11, FontStyle.Regular)
        rtbPrimeFactorization.SelectionColor = Color.Black
        rtbAllFactors.SelectAll()
        rtbAllFactors.SelectionFont = New Font("Palatino", 11, FontStyle.Regular)
        rtbAllFactors.SelectionColor = Color.Black

        Try
            If txtStartingValue.TextLength = 0 Then
                Dim result = MessageBox.Show("The value of the number to be factored is missing.  Please enter a value to be factored.", _
                             "Non-Numerical Parameter", _
                             MessageBoxButtons.OK, _
                             MessageBoxIcon.Error)

                Exit Sub
            ElseIf txtStartingValue.Text.Substring(0, 1) = "E" Then
                Dim result = MessageBox.Show("The value of the number to be factored is missing.  Please enter a value to be factored.", _
                             "Non-Numerical Parameter", _
                             MessageBoxButtons.OK, _
                             MessageBoxIcon.Error)
                Exit Sub
            End If
            ' ReadWholeNumber fills numb, and any exception it throws is caught below with the
            ' same message.
            ReadWholeNumber(numb, txtStartingValue)

        Catch ex As Exception
            Dim result = MessageBox.Show("The value of the number to be factored is missing.  Please enter a value to be factored.", _
                         "Non-Numerical Parameter", _
                         MessageBoxButtons.OK, _
                         MessageBoxIcon.Error)
            Exit Sub
        End Try

        If numb < 2 Then
            Dim result = MessageBox.Show("The minimum value for prime factorization is 2.  Please enter a larger number.", _
                         "Minimum value violation", _
                         MessageBoxButtons.OK, _
                         MessageBoxIcon.Exclamation)
            txtStartingValue.Select()
            Exit Sub
        ElseIf numb > LARGEST_N Then
            Dim result = MessageBox.Show("The maximum value for prime factorization is" & RF(LARGEST_N, 0) & ".  Please enter a smaller number.", _
                         "Maximum value violation", _
                         MessageBoxButtons.OK, _
                         MessageBoxIcon.Exclamation)
            txtStartingValue.Select()
            Exit Sub
        End If

        pr = 0
        times(0) = numb

        ' The array is cleared so that a zero marks the end of the factors, which the prime test
        ' below relies on.
        For num = 1 To times.Length - 1
            times(num) = 0
        Next

        PrimeFactors(times, pr)

        pr2 = 0
        ' indPr(0) is zero, so the first factor always opens group 1. For 360, with factors
        ' 2,2,2,3,3,5, this gives indPr 2,3,5 and exp 3,2,1.
        For ind = 1 To pr
            If times(ind) = indPr(pr2) Then
                exp(pr2) += 1
            Else
                pr2 += 1
                indPr(pr2) = times(ind)
                exp(pr2) += 1
            End If
        Next

        rtbPrimeFactorization.Text = "Prime Factorization for " & RF(times(0), 0) & vbCrLf & vbCrLf
        startBold = rtbPrimeFactorization.TextLength

        ' If the second slot is still zero there is only one prime factor, so the number is itself
        ' prime.
        If times(2) = 0 Then
            rtbPrimeFactorization.Text &= RF(times(0), 0) & " is prime" & vbCrLf
        Else
            rtbPrimeFactorization.Text &= RF(times(0), 0) & "  ="
            If radCommaYes.Checked = True Then
                rtbPrimeFactorization.Text &= "  " & RF(times(1), 0)
            Else
                rtbPrimeFactorization.Text &= "  " & times(1)
            End If
            For num = 2 To pr
                If radCommaYes.Checked = True Then
                    If times(num) > 0 Then
                        rtbPrimeFactorization.Text &= "  " & mult & "  " & RF(times(num), 0)

                    End If
                Else
                    If times(num) > 0 Then
                        rtbPrimeFactorization.Text &= "  " & mult & "  " & times(num)

                    End If
                End If

            Next

            rtbPrimeFactorization.Text &= vbCrLf & vbCrLf & RF(times(0), 0) & "  =  "
            For ind3 = 1 To pr
                If indPr(ind3) <> 0 Then
                    If radCommaYes.Checked = True Then
                        rtbPrimeFactorization.Text &= RF(indPr(ind3), 0)
                    Else
                        rtbPrimeFactorization.Text &= indPr(ind3)
                    End If
                    ' The exponent digits are written right after the prime, such as "23" for 2
                    ' cubed. indExpon records the text length just after those digits so they can
                    ' be raised later.
                    If exp(ind3) > 1 Then
                        rtbPrimeFactorization.Text &= CStr(exp(ind3))
                        indExpon(ind3) = rtbPrimeFactorization.TextLength
                    End If

                    ' A multiplication sign is added only when another group follows. The ind3 <
                    ' 1000 test keeps the lookahead inside indPr.
                    If ind3 < 1000 And indPr(ind3 + 1) <> 0 Then
                        rtbPrimeFactorization.Text &= "  " & Form1.multSign & "  "
                    End If
                End If

            Next

            ' Superscripts are applied only after all the text is in place, because each
            ' reassignment of Text rebuilds the content and drops its formatting. One or two
            ' trailing characters are selected depending on whether the exponent has one or two
            ' digits.
            For ind3 = 1 To pr
                If indPr(ind3) <> 0 And exp(ind3) <> 1 Then
                    If exp(ind3) < 10 Then
                        rtbPrimeFactorization.Select(indExpon(ind3) - 1, 1)
                    Else
                        rtbPrimeFactorization.Select(indExpon(ind3) - 2, 2)
                    End If
                    rtbPrimeFactorization.SelectionFont = New Font("Palatino", 8, FontStyle.Regular)
                    ' A smaller font raised by 6 pixels makes the digits display as an exponent.
                    rtbPrimeFactorization.SelectionCharOffset = 6
                End If
            Next
            startRegular = rtbPrimeFactorization.TextLength
        End If

        ' startBold covers the heading line, which is formatted last for the same reason as the
        ' superscripts.
        rtbPrimeFactorization.Select(0, startBold)
        rtbPrimeFactorization.SelectionFont = New Font("Palatino", 11, FontStyle.Bold)
        rtbPrimeFactorization.SelectionColor = Color.Magenta

        ' times still holds the prime factors and must be zeroed before GetAllFactors reuses it.
        ' pr now receives the divisor count.
        pr = 0
        For num = 1 To times.Length - 1
            times(num) = 0
        Next
        GetAllFactors(numb, times, pr)
        rtbAllFactors.Text = RF(numb, 0) & " has " & RF(pr, 0) & " factors:" & vbCrLf & vbCrLf
        startBold = rtbAllFactors.TextLength


        For ind2 = 1 To pr
            If radCommaYes.Checked = True Then
                rtbAllFactors.Text &= RF(times(ind2), 0)
            Else
                rtbAllFactors.Text &= times(ind2)
            End If
            ' The comma goes only between divisors, so none trails after the last one.
            If ind2 < pr Then
                rtbAllFactors.Text &= ",  "
            End If
        Next
        startRegular = rtbAllFactors.TextLength

        rtbAllFactors.Select(0, startBold)
        rtbAllFactors.SelectionFont = New Font("Palatino", 11, FontStyle.Bold)
        rtbAllFactors.SelectionColor = Color.Magenta

        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' Double-clicking gives a quick way to clear the placeholder or an old value.
    ''' </summary>
    Private Sub txtStartingValue_DoubleCLick(sender As Object, e As EventArgs) Handles txtStartingValue.DoubleClick
        txtStartingValue.Text = ""
    End Sub

    Private Sub btnCloseForm_Click(sender As Object, e As System.EventArgs) Handles btnCloseForm.Click
        ' The user is asked to confirm before the form closes, and the prompt quotes the form's
        ' caption.
        Dim msg As MsgBoxResult = MessageBox.Show("Do you want to close " & Chr(34) & Text & Chr(34) & "?", "Close", _
            MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If msg = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click
        Print(Me)
    End Sub

    Private Sub btnGlossary_Click(sender As System.Object, e As System.EventArgs) Handles btnGlossary.Click
        frmGlossary.ShowDialog()
    End Sub
End Class
