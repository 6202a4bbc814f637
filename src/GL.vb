Public Class GL
    ''' <summary>
    ''' One Glossary instance is reused each time it is shown with ShowDialog.
    ''' </summary>
    Public frmGlossary As New Glossary                                        'object that allows access to load the Glossary form
    Public Shared primes() As Long = zPrime.primes 'Object that allows access to the list of primes used for prime factoring
    Public Shared multSign As Char = Form1.multSign                                            'Object that allows access to global multiplication sign
    'The prime factoring itself is done by zPrime.PrimeFactors(Target, nFactors)

    ' Form Load for Variables:

    Private Sub GL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtInput.Text = "Enter Values"
        rtbResults.Text = ""
        ' Setting this raises radGCF_CheckedChanged, which resets lblWhichOne to match.
        radGCF.Checked = True
        radCommaYes.Checked = True
    End Sub

    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal ev As System.EventArgs) Handles btnGo.Click
        Dim ID, TE, D, E, F, MaxN, LCM_8, GCF_8, BucketCount, nPrimes As Long
        Dim TitleEnd, PrimesEnd, RowsEnd, GCFEnd, LCMEnd As Integer
        Dim NumString() As String
        Dim GCF As Long = 1
        Dim LCM As Long = 1
        Dim zValues() As Long
        Dim sTarget() As Long = New Long(1000) {}
        Dim Bucket(MAXPRIMES) As Long
        Dim Primes2(MAXPRIMES) As Long
        rtbResults.Text = "" 'Clear the results that may have been there before a second calculation took place'
        Dim NumberString As String = txtInput.Text

        NumString = Split(NumberString, ",")

        ' TE is one less than the number of entries. zValues is sized to hold every entry.
        ReDim zValues(UBound(NumString))
        zValues(0) = UBound(NumString)
        TE = zValues(0)
        For D = 0 To UBound(NumString)
            ' An entry that is not a number, such as the default "Enter Values" text, a blank entry
            ' or a trailing comma, stops the click with a message. Math.Round uses banker's
            ' rounding, so 2.5 becomes 2.
            If Not IsNumeric(Trim(NumString(D))) Then
                MessageBox.Show("Please enter numbers separated by commas.", "Input", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            zValues(D) = Math.Round(CDbl(Trim(NumString(D))))
        Next              'Place numbers into array

        Dim GCF_p_Index As Integer = 1
        Dim LCM_p_Index As Integer = 1

        GCF_8 = 0

        '================================
        ' The next lines stuff the primes into their bucket:
        '   for each prime the bucket keeps the highest number of times it occurs in any of the values

        For D = 0 To TE

            sTarget(0) = zValues(D)

            zPrime.PrimeFactors(sTarget, nPrimes)

            ' Reset for each value so one number's counts never leak into the next.
            For E = 0 To UBound(primes)
                Primes2(E) = 0 'When we work with arrays, we always make sure they are zeroed out prior to using them, so bunk is NOT carried forward!
            Next
            For E = 0 To UBound(primes)
                For F = 1 To nPrimes
                    ' Leaving early is only correct if PrimeFactors returns the factors in
                    ' sTarget(1..nPrimes) in ascending order.
                    If sTarget(F) > primes(E) Then Exit For
                    If (primes(E) = sTarget(F)) Then Primes2(E) += 1 'if the 'MasterList' prime is equal to the prime number
                Next
            Next
            For E = 0 To UBound(primes)
                ' Bucket keeps the highest power of each prime over all values. For 28, 49, 70
                ' that is 2 twice, 5 once and 7 twice, so MaxN = 5 and the top row reads 2 2 5 7
                ' 7.
                Bucket(E) = Math.Max(Bucket(E), Primes2(E))
            Next
        Next

        ' Now we'll add up how many primes we'll need based on how many columns we need

        MaxN = 0
        For E = 0 To UBound(primes)
            MaxN += Bucket(E)
        Next

        ' Each prime goes into the top row as many times as the bucket holds it

        ID = 1
        ' Setting up the multValues array:
        Dim multValues(TE + 3, MaxN) ' as Object
        Dim PV As Long

        For E = 0 To UBound(Bucket)
            PV = primes(E)
            BucketCount = Bucket(E)
            If BucketCount > 0 Then
                For F = 1 To BucketCount
                    multValues(0, ID) = PV
                    ID += 1
                Next
            End If
        Next

        '================================

        ID -= 1
        ' Going ROW by ROW from top to bottom, any prime values in the top row go to column 1,2 etc.

        For D = 0 To TE
            sTarget(0) = zValues(D)
            zPrime.PrimeFactors(sTarget, nPrimes)

            ' Each column takes one unused factor of this value. Setting the used factor to 1
            ' stops a repeated prime from filling more than one column per occurrence. Columns
            ' with no match stay 1, so 28 becomes 2 2 1 7 1, and 1 (no factors) a row of 1s.
            For F = 1 To ID
                multValues(D + 1, F) = 1
                For E = 1 To nPrimes
                    If (sTarget(E) = multValues(0, F)) Then
                        multValues(D + 1, F) = multValues(0, F)
                        sTarget(E) = 1
                        Exit For
                    Else
                        multValues(D + 1, F) = 1
                    End If
                Next
            Next
        Next
        '===================================

        rtbResults.Text += vbNewLine & vbTab & vbTab & vbTab & "Prime Number Buckets" & vbNewLine
        'This next line is to capture the length of the text within the rich text box so the title can be formatted later
        TitleEnd = rtbResults.TextLength

        ' Row 0 is the prime header. Rows 1 to TE+1 hold the values in input order.
        For D = 0 To TE + 1

            If D = 0 Then
                rtbResults.Text += vbNewLine & vbTab & vbTab
            Else
                rtbResults.Text += vbNewLine
                LCM_8 = 10
                For E = 1 To LCM_8
                    ' Padding lines the values up. For 28 the loop adds 7 pairs of spaces and the
                    ' band below adds 7 more, giving 21 spaces.
                    If zValues(D - 1) < 10 ^ (9 - E) Then
                        rtbResults.Text += "  "
                    End If
                Next
                If zValues(D - 1) < 1000.0 Then
                    rtbResults.Text += "       "
                ElseIf zValues(D - 1) < 1000000.0 Then
                    rtbResults.Text += "      "
                ElseIf zValues(D - 1) < 1000000000.0 Then
                    rtbResults.Text += "     "
                ElseIf zValues(D - 1) < 1000000000000.0 Then
                    rtbResults.Text += "  "
                End If
                If radCommaYes.Checked Then
                    rtbResults.Text += Format(zValues(D - 1), "#,###")
                Else
                    rtbResults.Text &= zValues(D - 1)
                End If
                rtbResults.Text += " =" & vbTab
            End If
            For F = 1 To ID
                rtbResults.Text += vbTab
                If multValues(D, F) > 1 Then
                    If radCommaYes.Checked Then
                        rtbResults.Text += Format(multValues(D, F), "#,###")
                    Else
                        rtbResults.Text &= multValues(D, F)
                    End If
                End If
            Next
            If D = 0 Then
                rtbResults.Text += vbNewLine
                PrimesEnd = rtbResults.TextLength
            End If
        Next

        RowsEnd = rtbResults.TextLength

        If radGCF.Checked Or radBoth.Checked Then
            For F = 1 To ID
                ' Seeded with the header prime, the column minimum stays that prime only when
                ' every row holds it. For 28, 49, 70 only one 7 survives, so GCF = 7.
                multValues(TE + 2, F) = multValues(0, F)
                rtbResults.Text += vbTab
                For D = 1 To TE + 1
                    multValues(TE + 2, F) = Math.Min(multValues(TE + 2, F), multValues(D, F))
                Next
                GCF *= multValues(TE + 2, F)
            Next
            rtbResults.Text += vbNewLine & vbNewLine & vbTab & " GCF =" & vbTab

            For F = 1 To ID
                rtbResults.Text += vbTab
                If multValues(TE + 2, F) > 1 Then
                    If radCommaYes.Checked Then
                        rtbResults.Text += Format(multValues(TE + 2, F), "#,###")
                    Else
                        rtbResults.Text &= multValues(TE + 2, F)
                    End If
                End If
            Next
            rtbResults.Text += vbTab & "=   " & Format(GCF, "#,###")
        End If
        ' When GCF is not shown, this equals RowsEnd, so the LCM range starts straight after the
        ' rows.
        GCFEnd = rtbResults.TextLength
        If radLCM.Checked Or radBoth.Checked Then
            rtbResults.Text += vbNewLine & vbNewLine & vbTab & " LCM =" & vbTab
            For F = 1 To ID
                multValues(TE + 3, F) = multValues(0, F)
                If radCommaYes.Checked Then
                    rtbResults.Text += vbTab & Format(multValues(TE + 3, F), "#,###")
                Else
                    rtbResults.Text &= vbTab & multValues(TE + 3, F)
                End If
                ' The header row is the full LCM factorisation: 2·2·5·7·7 = 980. A product beyond
                ' the Long range raises OverflowException.
                LCM *= multValues(TE + 3, F)
            Next
            rtbResults.Text += vbTab & "=   " & Format(LCM, "#,###")
        End If
        LCMEnd = rtbResults.TextLength
        ' Locking in the interior values to a given font and color to add depth between sections, etc.
        rtbResults.Select(0, TitleEnd)
        ' Styling is applied only after all text is built, because assigning to Text drops earlier
        ' formatting. The offsets captured above must match the appended text exactly.
        rtbResults.SelectionFont = New Font("Sanserif", 10, FontStyle.Bold)
        rtbResults.SelectionColor = Color.DarkSlateGray

        ' The row of primes
        rtbResults.Select(TitleEnd, (PrimesEnd - TitleEnd))
        rtbResults.SelectionFont = New Font("Sanserif", 8, FontStyle.Bold)
        rtbResults.SelectionColor = Color.DarkSlateGray

        ' The rows of values and their primes
        rtbResults.Select(PrimesEnd, (RowsEnd - PrimesEnd))
        rtbResults.SelectionFont = New Font("Sanserif", 8, FontStyle.Regular)
        rtbResults.SelectionColor = Color.Blue

        ' Now for the GCF Selection and Format:
        If radGCF.Checked Or radBoth.Checked Then
            rtbResults.Select(RowsEnd, (GCFEnd - RowsEnd))
            rtbResults.SelectionFont = New Font("Sanserif", 8, FontStyle.Bold)
            rtbResults.SelectionColor = Color.Red
        End If

        ' Now the LCM Selection and Format:
        If radLCM.Checked Or radBoth.Checked Then
            rtbResults.Select(GCFEnd, LCMEnd - GCFEnd)
            rtbResults.SelectionFont = New Font("Sanserif", 8, FontStyle.Bold)
            rtbResults.SelectionColor = Color.Green
        End If
    End Sub
    Private Sub txtInput_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtInput.DoubleClick
        ' Clears the placeholder in one step.
        txtInput.Text = ""
    End Sub

    Private Sub radGCF_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radGCF.CheckedChanged
        lblWhichOne.Text = "Greatest Common Factor"
    End Sub

    Private Sub radLCM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radLCM.CheckedChanged
        lblWhichOne.Text = "Least Common Multiple"
    End Sub

    Private Sub radBoth_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radBoth.CheckedChanged
        lblWhichOne.Text = "Greatest Common Factor   and   Least Common Multiple"
    End Sub

    Private Sub btnCloseForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseForm.Click
        Dim result As DialogResult = MessageBox.Show(String.Concat("Do you want to close """, Text, """?"), "Close", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = Windows.Forms.DialogResult.Yes Then
            Me.Close()
        End If
    End Sub
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        'Calls the Print() sub routine in the zF Module
        zF.Print(Me)
    End Sub
    Private Sub btnGlossary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGlossary.Click
        frmGlossary.ShowDialog()
    End Sub

End Class
