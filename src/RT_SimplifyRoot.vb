Public Class RT_SimplifyRoot
    '  This form simplifies roots by finding the prime factorization of the number and then grouping like factors
    '   (e.g., for square roots, pairs factors; for cube roots, grouping factors in threes; etc.)

    Public frmGlossary As New Glossary
    Private Sub RT_SimplifyRoot_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        txtRadicand.Text = "Enter Value"
        rtbStep1.Text = ""
        radSquareRoot.Checked = True            '   Picks the square root as the default root to simplify
        nRoot = 2
        Dim p As Long
        ' Clears the shared arrays, which keep their contents across instances of the form.
        For p = 1 To 1000
            radicand(p) = 0
            outside(p) = 0
            remove(p) = 0
        Next p

        lblCollectionLine.Text = ""
        lblOutsideRadical.Text = ""
        lblFinalResult.Text = ""

        btnCloseForm.Select()
    End Sub

    '   List of primes used for the prime factorization of the radicand
    Public primes() As Long = zPrime.primes

    Public Const NUMLABELS As Long = 11

    ''' <summary>
    ''' Shared, so the value outlives any one instance of the form. The radio buttons' Click
    ''' handlers change it, and Load sets it back to 2 with the square root's check.
    ''' </summary>
    Public Shared nRoot As Long = 2
    ''' <summary>
    ''' Index 0 holds the number entered, and 1 onward hold its prime factors in the order found,
    ''' followed by zeros. A negated entry belongs to a group already moved outside. outside(r)
    ''' holds a group's prime at the group's first index only, and remove(r) = 1 marks every factor
    ''' taken into a group.
    ''' </summary>
    Public Shared radicand(1000) As Long
    Public Shared outside(1000) As Long
    Public Shared remove(1000) As Long

    Private Sub PrimeFactorization(numStart As Object)


        ' ======= SIMPLE VERSION ======= '


        '   This simple version initializes numStart to 0 for all cases
        Dim p As Long
        ' Only indices 1 to 1000 are cleared, and index 0 keeps the number to factor. numStart is
        ' late bound, so any array passed in must allow these indices.
        For p = 1 To 1000
            numStart(p) = 0
        Next p

        '   Note: The above line guarantees that numStart(1->1000) = 0.  Just one initialization of numStart should suffice.

        Dim count As Long = numStart(0)

        ' Factors are written from index 1 onward because index 0 holds the number being factored.
        Dim t, n As Long
        t = 1
        For n = 0 To primes.Length - 1
            ' All copies of one prime are stored one after another, so like factors always sit
            ' next to each other, which the grouping steps rely on.
            Do While count Mod primes(n) = 0
                numStart(t) = primes(n)
                count /= primes(n)
                t = t + 1
                '   A shortcut to speed-up the prime factorization is the line below so that the routine terminates as soon as the radicand is fully factored
                If count < primes(n) Then Exit Sub
            Loop
        Next n
        ' Reached only when a factor is above the prime table. The radicand is at most 100,109^2,
        ' so what is left is a single prime: it is the last factor.
        numStart(t) = count
    End Sub

    Private Sub btnGo_Click(sender As System.Object, e As System.EventArgs) Handles btnGo.Click
        ' CLng rounds a decimal entry to a whole number. Text that is not a number, such as the
        ' "Enter Value" placeholder, shows a message before the range checks below.
        Try
            radicand(0) = CLng(txtRadicand.Text)
        Catch ex As Exception
            Dim msgResult As DialogResult
            msgResult = MessageBox.Show("Please enter a whole number in the text box for the radicand (i.e., the number for which you wish to simplify a root)", "Radicand value violation", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtRadicand.Select()
            Exit Sub
        End Try

        If radicand(0) < 2 Then
            Dim msgResult As DialogResult
            msgResult = MessageBox.Show("Please enter a number greater than 1 in the text box for the radicand (i.e., the number for which you wish to simplify a root)", "Minimum radicand value violation", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtRadicand.Select()
            Exit Sub
        End If

        If radicand(0) > 10021811881 Then
            Dim msgResult As DialogResult
            msgResult = MessageBox.Show("The maximum value for which you can simplify a root is 10,021,811,881.  Please enter a smaller number.", "Maximum radicand value violation", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtRadicand.Select()
            Exit Sub
        End If

        '   Intialize all arrays so that previous runs do not affect the current run
        Dim r As Long
        ' The arrays are shared and reused, so values from an earlier Go must be cleared before
        ' factoring.
        For r = 1 To 1000
            radicand(r) = 0
            outside(r) = 0
            remove(r) = 0
        Next r


        Dim sqrootSign, cuberootSign, fourtharootSign, rootSign, multSign As Char
        sqrootSign = Form1.sqRootSign
        cuberootSign = Form1.cubeRootSign
        fourtharootSign = Form1.fourthRootSign

        If radSquareRoot.Checked Then
            rootSign = sqrootSign
        ElseIf radCubeRoot.Checked Then
            rootSign = cuberootSign
        Else
            rootSign = fourtharootSign
        End If

        multSign = Form1.multSign

        Call PrimeFactorization(radicand)
        ' radicand(0) must hold the number entered, because the display lines and the
        ' inside-radical test read it.
        radicand(0) = CLng(txtRadicand.Text)        '   Reset radicand(0) to the original value entered by the user.  For students to see how the radicand was broken into primes, rich text box "rtbStep1" has this detail

        Dim lastFactor, lastLocation As Long
        lastFactor = radicand(0)
        lastLocation = 1

        For r = 1 To 1000
            If radicand(r) > 1 Then
                lastLocation = r
            End If
        Next r

        ' ======= SET UP STEP 1 RICH TEXT BOX ======== '

        rtbStep1.Text = ""
        ' lastLocation stays 1 when only a single factor was stored, so no breakdown lines are
        ' built.
        If lastLocation = 1 Then    '  This is the case where the number is a prime and cannot be factored
            rtbStep1.Text = rtbStep1.Text & rootSign & " " & Format(radicand(0), "#,###") & "  =  " & rootSign & " " & Format(radicand(0), "#,###")
            GoTo skipPrintsStep1
        End If

        Dim stepWidth As Long
        ' The breakdown takes one line fewer than the number of factors, capped at 20 lines.
        stepWidth = Math.Min(lastLocation - 1, 20)              '   This is to limit the rich-text box to 20 lines or the number of steps

        For r = 1 To stepWidth

            rtbStep1.Text = rtbStep1.Text & rootSign & " " & Format(radicand(0), "#,###") & "  =  " & rootSign & " [ "

            ' lastFactor is the cofactor still left after the factors listed so far. For 72 the
            ' lines run [2 × 36], [2 × 2 × 18], [2 × 2 × 2 × 9], then [2 × 2 × 2 × 3 × 3], where
            ' the loop exits because the cofactor 3 equals the next factor.
            lastFactor /= radicand(r)                         '  This lastFactor is the last factor divided out of the radicand

            Dim w As Long
            For w = 1 To r
                rtbStep1.Text = rtbStep1.Text & Format(radicand(w), "#,###") & " " & multSign & " "
            Next w

            rtbStep1.Text = rtbStep1.Text & Format(lastFactor, "#,###") & " ]" & vbNewLine & vbNewLine

            '   If next factor is same as the current factor then exit loop
            If lastFactor = radicand(r + 1) Then Exit For
            ' This note is added only when the cap is reached before the last factor.
            If r = 20 Then rtbStep1.Text = rtbStep1.Text & "Additional steps not shown; summarized in Step 2"

        Next r
skipPrintsStep1:

        ' Alignment is applied after all the text is in place so every line is centred.
        rtbStep1.SelectAll()
        rtbStep1.SelectionAlignment = HorizontalAlignment.Center


        ' === GROUP LIKE FACTORS - STEP2 === '

        Dim outside_arg_sqrt, remove_arg_sqrt As Long

        outside_arg_sqrt = 1                                '   Outside_arg_sqrt is initialized to 1 so that, once the prime factors are pulled outside the radical, prime numbers will have an outside factor of 1, not 0.
        ' Starting at 1 keeps an empty product at 1, so the final result hides the radical when
        ' nothing stays inside.
        remove_arg_sqrt = 1

        Dim cnt_items As Long                                           '   Counts # of items outside the radical in the below sub-routine
        cnt_items = 0

        lblCollectionLine.Text = rootSign & " " & Format(radicand(0), "#,###") & "  =  " & rootSign & " [ "

        ' Grouping size comes from nRoot, and the displayed sign comes from rootSign.
        Select Case nRoot                                             '   This project is limited to nRoot = 2 (square root) through 4 (4th root)
            Case 2

                '   ========== BEGIN SQUARE ROOT FACTOR GROUP SORT ============  '

                Dim lastLocation_sqrt As Long                          '   In this step, the subscript search is limited to radicand(1 -> lastLocation)
                lastLocation_sqrt = lastLocation

                For r = 1 To lastLocation_sqrt          '   This for-next loop moves the prime factors into groups of two (i.e., the square root)

                    ' The zeros after the last factor act as sentinels, since no factor of at
                    ' least 2 ever equals 0. Negating a grouped pair keeps its second member from
                    ' matching the next positive factor, and the > 0 test keeps it out of the
                    ' leftover list.
                    If radicand(r) = radicand(r + 1) Then
                        lblCollectionLine.Text = lblCollectionLine.Text & "( " & Format(radicand(r), "#,###") & " " & multSign & " " & Format(radicand(r + 1), "#,###") & " ) "
                        ' A multiplication sign is added only when more factors follow within
                        ' lastLocation.
                        If r + 1 < lastLocation Then lblCollectionLine.Text = lblCollectionLine.Text & multSign & " "
                        radicand(r) = -radicand(r)              '   The minus sign in front of the number indicates the factor has been accounted for and effectively removed from the radicand
                        radicand(r + 1) = -radicand(r + 1)
                        ' Math.Abs is needed because the entry was just negated. Only the first
                        ' index of a group records the prime to move outside.
                        outside(r) = Math.Abs(radicand(r))
                        remove(r) = 1
                        remove(r + 1) = 1
                    ElseIf radicand(r) > 0 Then
                        lblCollectionLine.Text = lblCollectionLine.Text & Format(radicand(r), "#,###") & " "
                        If r < lastLocation Then lblCollectionLine.Text = lblCollectionLine.Text & multSign & " "
                    End If
                Next r
                lblCollectionLine.Text = lblCollectionLine.Text & "]"

                '   ========== PULL OUTSIDE FACTOR GROUPS (PAIRS) OUTSIDE THE RADICAL - STEP3 ============  '

                cnt_items = 0                                               '   Counts # of items outside the radical in the below sub-routine
                lblOutsideRadical.Text = " "

                For r = 1 To lastLocation_sqrt
                    ' Non-zero only at the first index of a group, so each group adds its prime
                    ' once.
                    If outside(r) <> 0 Then
                        cnt_items = cnt_items + 1
                        If cnt_items > 1 Then lblOutsideRadical.Text = lblOutsideRadical.Text & multSign & " "
                        lblOutsideRadical.Text = lblOutsideRadical.Text & Format(outside(r), "#,###") & " "
                        outside_arg_sqrt = outside_arg_sqrt * outside(r)
                    End If
                Next r

                '   ========== PULL OUTSIDE REMAINING PRIME FACTOR AS NEEDED (GOOD LOGIC FOR SQUARE ROOT ONLY) ============  '

                cnt_items = 0
                ' The inside radical is shown only when the outside product raised to nRoot falls
                ' short of the number. For 72, √ gives pairs (2·2)(3·3), an outside product of 6,
                ' and 36 < 72, so 2 stays inside and the result reads 6 √ 2.
                If Math.Pow(outside_arg_sqrt, nRoot) < radicand(0) Then
                    lblOutsideRadical.Text = lblOutsideRadical.Text & rootSign & " [ "
                    For r = 1 To lastLocation_sqrt

                        ' Only factors left out of every group have remove(r) = 0.
                        If remove(r) = 0 Then
                            cnt_items = cnt_items + 1
                            If cnt_items > 1 Then lblOutsideRadical.Text = lblOutsideRadical.Text & multSign & " "
                            lblOutsideRadical.Text = lblOutsideRadical.Text & Format(radicand(r), "#,###") & " "
                            remove_arg_sqrt = remove_arg_sqrt * radicand(r)
                        End If
                    Next r
                    lblOutsideRadical.Text = lblOutsideRadical.Text & "]"
                End If

                '   ========== FINAL RESULT FOR SQUARE ROOTS ''=============  '
                lblFinalResult.Text = ""
                ' An outside factor of 1 is omitted, so a prime like 7 shows only "√ 7".
                If outside_arg_sqrt <> 1 Then
                    lblFinalResult.Text = lblFinalResult.Text & Format(outside_arg_sqrt, "#,###")
                End If

                ' A perfect power such as 36 leaves no factor inside and shows only "6".
                If remove_arg_sqrt > 1 Then
                    lblFinalResult.Text = lblFinalResult.Text & " " & rootSign & " " & Format(remove_arg_sqrt, "#,###")
                End If

                '   ========== BEGIN CUBE ROOT FACTOR GROUP SORT ============  '
            Case 3
                Dim lastLocation_cuberoot As Long                          '   In this step, the subscript search is limited to radicand(1 -> lastLocation)
                lastLocation_cuberoot = lastLocation

                For r = 1 To lastLocation_cuberoot                     '   This for-next loop moves the prime factors into groups of 3 (i.e., the cube root)

                    ' VB And evaluates every comparison, so indices up to r + 2 are always read.
                    ' At most 33 factors exist below the maximum allowed value, so these reads
                    ' stay far inside the 1000 slots.
                    If radicand(r) = radicand(r + 1) And radicand(r) = radicand(r + 2) Then
                        lblCollectionLine.Text = lblCollectionLine.Text & "( " & Format(radicand(r), "#,###") & " " & multSign & " " & Format(radicand(r + 1), "#,###") & " " & multSign & " " & Format(radicand(r + 2), "#,###") & " ) "
                        If r + 2 < lastLocation Then lblCollectionLine.Text = lblCollectionLine.Text & multSign & " "
                        radicand(r) = -radicand(r)                  '  The minus sign in front of the number indicates the factor has been accounted for 
                        radicand(r + 1) = -radicand(r + 1)          '   and effectively removed from the radicand
                        radicand(r + 2) = -radicand(r + 2)
                        outside(r) = Math.Abs(radicand(r))
                        remove(r) = 1
                        remove(r + 1) = 1
                        remove(r + 2) = 1
                    ElseIf radicand(r) > 0 Then
                        lblCollectionLine.Text = lblCollectionLine.Text & Format(radicand(r), "#,###") & " "
                        If r < lastLocation Then lblCollectionLine.Text = lblCollectionLine.Text & multSign & " "
                    End If
                Next r
                lblCollectionLine.Text = lblCollectionLine.Text & "]"

                ' ========== PULL OUTSIDE FACTOR GROUPS (TRIPLETS) OUTSIDE THE RADICAL - STEP3 ============  '
                cnt_items = 0                                               '   Counts # of items outside the radical in the below sub-routine
                lblOutsideRadical.Text = " "

                For r = 1 To lastLocation_cuberoot
                    If outside(r) <> 0 Then
                        cnt_items = cnt_items + 1
                        If cnt_items > 1 Then lblOutsideRadical.Text = lblOutsideRadical.Text & multSign & " "
                        lblOutsideRadical.Text = lblOutsideRadical.Text & Format(outside(r), "#,###") & " "
                        outside_arg_sqrt = outside_arg_sqrt * outside(r)
                    End If
                Next r

                '   ========== PULL OUTSIDE REMAINING PRIME FACTOR AS NEEDED ============  '

                cnt_items = 0
                ' For 54 = 2·3·3·3, the triple gives 3 outside, and 27 < 54, so 2 stays inside and
                ' the result reads 3 ∛ 2.
                If Math.Pow(outside_arg_sqrt, nRoot) < radicand(0) Then
                    lblOutsideRadical.Text = lblOutsideRadical.Text & rootSign & " [ "
                    For r = 1 To lastLocation_cuberoot

                        If remove(r) = 0 Then
                            cnt_items = cnt_items + 1
                            If cnt_items > 1 Then lblOutsideRadical.Text = lblOutsideRadical.Text & multSign & " "
                            lblOutsideRadical.Text = lblOutsideRadical.Text & Format(radicand(r), "#,###") & " "
                            remove_arg_sqrt = remove_arg_sqrt * radicand(r)
                        End If
                    Next r
                    lblOutsideRadical.Text = lblOutsideRadical.Text & "]"
                End If
                '   ========== FINAL RESULT FOR CUBE ROOTS ''=============  '
                lblFinalResult.Text = ""
                If outside_arg_sqrt <> 1 Then
                    lblFinalResult.Text = lblFinalResult.Text & Format(outside_arg_sqrt, "#,###")
                End If

                If remove_arg_sqrt > 1 Then
                    lblFinalResult.Text = lblFinalResult.Text & " " & rootSign & " " & Format(remove_arg_sqrt, "#,###")
                End If

                '   ========== BEGIN FOURTH ROOT FACTOR GROUP SORT ============  '
            Case 4

                Dim lastLocation_fourthroot As Long                          '   In this step, the subscript search is limited to radicand(1 -> lastLocation)
                lastLocation_fourthroot = lastLocation

                For r = 1 To lastLocation_fourthroot          '   This for-next loop moves the prime factors into groups of four (i.e., the fourth root)

                    If radicand(r) = radicand(r + 1) And radicand(r) = radicand(r + 2) And radicand(r) = radicand(r + 3) Then
                        lblCollectionLine.Text = lblCollectionLine.Text & "( " & Format(radicand(r), "#,###") & " " & multSign & " " & Format(radicand(r + 1), "#,###") & " " & multSign & " " & Format(radicand(r + 2), "#,###") & " " & multSign & " " & Format(radicand(r + 3), "#,###") & " ) "
                        If r + 3 < lastLocation Then lblCollectionLine.Text = lblCollectionLine.Text & multSign & " "
                        radicand(r) = -radicand(r)              '   The minus sign in front of the number indicates the factor has been accounted for and effectively removed from the radicand
                        radicand(r + 1) = -radicand(r + 1)
                        radicand(r + 2) = -radicand(r + 2)
                        radicand(r + 3) = -radicand(r + 3)
                        outside(r) = Math.Abs(radicand(r))
                        remove(r) = 1
                        remove(r + 1) = 1
                        remove(r + 2) = 1
                        remove(r + 3) = 1
                    ElseIf radicand(r) > 0 Then
                        lblCollectionLine.Text = lblCollectionLine.Text & Format(radicand(r), "#,###") & " "
                        If r < lastLocation Then lblCollectionLine.Text = lblCollectionLine.Text & multSign & " "
                    End If
                Next r
                lblCollectionLine.Text = lblCollectionLine.Text & "]"

                '   ========== PULL OUTSIDE FACTOR GROUPS (QUADRUPLETS) OUTSIDE THE RADICAL - STEP3 ============  '
                cnt_items = 0                                               '   Counts # of items outside the radical in the below sub-routine
                lblOutsideRadical.Text = " "

                For r = 1 To lastLocation_fourthroot
                    If outside(r) <> 0 Then
                        cnt_items = cnt_items + 1
                        If cnt_items > 1 Then lblOutsideRadical.Text = lblOutsideRadical.Text & multSign & " "
                        lblOutsideRadical.Text = lblOutsideRadical.Text & Format(outside(r), "#,###") & " "
                        outside_arg_sqrt = outside_arg_sqrt * outside(r)
                    End If
                Next r

                '   ========== PULL OUTSIDE REMAINING PRIME FACTOR AS NEEDED ============  '

                cnt_items = 0
                ' For 48 = 2·2·2·2·3, the quadruple gives 2 outside, and 16 < 48, so 3 stays
                ' inside.
                If Math.Pow(outside_arg_sqrt, nRoot) < radicand(0) Then
                    lblOutsideRadical.Text = lblOutsideRadical.Text & rootSign & " [ "
                    For r = 1 To lastLocation_fourthroot

                        If remove(r) = 0 Then
                            cnt_items = cnt_items + 1
                            If cnt_items > 1 Then lblOutsideRadical.Text = lblOutsideRadical.Text & multSign & " "
                            lblOutsideRadical.Text = lblOutsideRadical.Text & Format(radicand(r), "#,###") & " "
                            remove_arg_sqrt = remove_arg_sqrt * radicand(r)
                        End If
                    Next r
                    lblOutsideRadical.Text = lblOutsideRadical.Text & "]"
                End If
                '   ========== FINAL RESULT FOR FOURTH ROOTS ''=============  '
                lblFinalResult.Text = ""
                If outside_arg_sqrt <> 1 Then
                    lblFinalResult.Text = lblFinalResult.Text & Format(outside_arg_sqrt, "#,###")
                End If

                If remove_arg_sqrt > 1 Then
                    lblFinalResult.Text = lblFinalResult.Text & " " & rootSign & " " & Format(remove_arg_sqrt, "#,###")
                End If


        End Select
    End Sub

    ''' <summary>
    ''' Double-clicking clears the placeholder text so a value can be typed.
    ''' </summary>
    Private Sub txtRadicand_DoubleCLick(sender As System.Object, e As System.EventArgs) Handles txtRadicand.DoubleClick
        txtRadicand.Text = ""
    End Sub

    Private Sub radSquareRoot_click(sender As System.Object, e As System.EventArgs) Handles radSquareRoot.Click
        nRoot = 2
    End Sub

    Private Sub radCubeRoot_click(sender As System.Object, e As System.EventArgs) Handles radCubeRoot.Click
        nRoot = 3
    End Sub

    Private Sub radFourthRoot_click(sender As System.Object, e As System.EventArgs) Handles radFourthRoot.Click
        nRoot = 4
    End Sub
    Private Sub btnCloseForm_Click(sender As System.Object, e As System.EventArgs) Handles btnCloseForm.Click
        Dim msgResult As DialogResult
        ' Chr(34) wraps the form title in quotation marks.
        msgResult = MessageBox.Show("Do you want to close " & Chr(34) & Me.Text & Chr(34) & "?", "Close", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If msgResult = DialogResult.Yes Then Me.Close()
    End Sub


    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click
        zF.Print(Me)
    End Sub

    Private Sub btnGlossary_Click(sender As System.Object, e As System.EventArgs) Handles btnGlossary.Click
        ' ShowDialog is modal, and a form closed from it is hidden rather than disposed, so the
        ' same glossary instance can be shown again.
        frmGlossary.ShowDialog()
    End Sub

End Class
