''' <summary>
''' A prime-number form: each press of the get button reads whichever mode radio button is checked,
''' validates that mode's text box, and writes its answer into the rich text box from the shared
''' table of primes. The modes are: the first n primes, the primes below n, the primes in a range, a
''' trial-division test of one number, or a density table and column chart of primes grouped by
''' 10,000. The radio buttons and text-box double-clicks pick a mode, clear its box and hide the
''' chart. ResetTextboxes puts the "Enter Value" placeholder back after most runs, and each mode
''' rejects that placeholder as input.
''' </summary>
Public Class PR_FindPrimes
    ''' <summary>
    ''' Sizes the density counters and sets how many chart columns are plotted.
    ''' </summary>
    Public Shared CHARTCOUNT As Integer = 100       'number of charts plotted
    ' 100 chartsize with each chart representing 10,000 numbers
    Public Shared primes() As Long = zPrime.primes
    ''' <summary>
    ''' Used only in the "n = p × q" line that the primality test prints.
    ''' </summary>
    Public Shared multSign As Char = Form1.multSign
    ''' <summary>
    ''' A single glossary form is created with this form and reused on every glossary click.
    ''' </summary>
    Public frmGlossary As New Glossary
    ''' <summary>
    ''' Starts in first-n mode with commas on, placeholders in every box, an empty result area and
    ''' the chart hidden.
    ''' </summary>
    Private Sub PR_GetPrimes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        radNPrimes.Checked = True : radCommaYes.Checked = True
        ResetTextboxes()
        rtbResults.Text = ""
        primeDensityChart.Hide() 'disable the chart
        btnCloseForm.Select()        'initially select btnCloseForm
    End Sub

    ''' <summary>
    ''' Dispatches on the checked radio button; each branch validates its own text boxes, then
    ''' rebuilds rtbResults.Text and sets the font for the whole text.
    ''' </summary>
    Private Sub btnGetPrimes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetPrimes.Click
        Dim i As Integer = 0 : Dim dr As DialogResult 'dialog result
        Dim n As Long     '64bit integer (up to 9,223,372,036,854,775,807) psuedo primes to this value
        Dim m As Long     '64bit integer (up to 9,223,372,036,854,775,807) psuedo primes to this value
        Dim k As Integer  'index into the primes array
        Dim testing As String = ""
        '
        ' User wants the first n prime numbers
        If radNPrimes.Checked = True Then
            ' The empty check comes first so Substring is never called on an empty string; a
            ' leading "E" catches the "Enter Value" placeholder.
            If txtNPrimes.Text = "" OrElse txtNPrimes.Text.Substring(0, 1) = "E" Then
                dr = MessageBox.Show("Please enter an integer value in the text box (no commas).", "Integer value violation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Try
                ' CInt throws on non-numeric text, which the Catch turns into the same warning.
                i = CInt(txtNPrimes.Text)
            Catch ex As Exception
                dr = MessageBox.Show("Please enter an integer value in the text box (no commas).", "Integer value violation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ResetTextboxes()
                Exit Sub
            End Try
            ' The upper limit is MAXPRIMES, which also bounds the table indexes used below.
            If i > MAXPRIMES Then
                dr = MessageBox.Show("The maximum number of prime numbers allowed is " & MAXPRIMES & ".  Please enter a smaller number.", "Maximum value violation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ResetTextboxes() : Exit Sub
            ElseIf i < 1 Then
                dr = MessageBox.Show("The minimum number of prime numbers allowed is 1.  Please enter a larger number.", "Minimum value violation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ResetTextboxes() : Exit Sub
            ElseIf i = 1 Then
                rtbResults.Text = "The first prime number is:  2"
                ResetTextboxes() : Exit Sub
            Else
                ' 2 is written first so that every later prime can be appended with a leading ",
                ' ". For i = 4 the loop adds primes(1) to primes(3), giving "2, 3, 5, 7".
                rtbResults.Text = "The first " & Format(i, "#,##0") & " prime numbers are:" & vbCrLf & vbCrLf : rtbResults.Text &= "2"
                For n = 1 To i - 1
                    If radCommaYes.Checked = True Then rtbResults.Text &= ", " & RF(primes(n), 0) Else rtbResults.Text &= ", " & primes(n)
                Next n
                rtbResults.SelectAll()
                rtbResults.SelectionFont = New Font("SanSerif", 10, FontStyle.Regular)
            End If

            ' User wants all primes less than n
        ElseIf radPrimesToN.Checked Then
            If txtPrimesToN.Text = "" OrElse txtPrimesToN.Text.Substring(0, 1) = "E" Then
                dr = MessageBox.Show("Please enter an integer value in the text box (no commas).", "Integer value violation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Try
                n = CLng(txtPrimesToN.Text)
            Catch ex As Exception
                dr = MessageBox.Show("Please enter an integer value in the text box (no commas).", "Integer value violation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ResetTextboxes()
                Exit Sub
            End Try
            ' The same placeholder and parse checks run as in first-n mode, but the value is read
            ' as a Long.
            If n > BIGGESTALLOWABLEPRIME Then
                dr = MessageBox.Show("Prime numbers are limited to " & BIGGESTALLOWABLEPRIME & ".  Please enter a smaller number.", "Maximum value violation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ResetTextboxes() : Exit Sub
            ElseIf n < 3 Then
                rtbResults.Text = "There are no prime numbers less than " & Format(n, "#,##0") : ResetTextboxes()
                Exit Sub
            ElseIf n = 3 Then
                rtbResults.Text = "The only prime number less than 3 is: 2" : Exit Sub
            Else
                ' i starts at 1 to count the 2 already written. For n = 10 the loop appends 3, 5
                ' and 7 and stops at 11, so i = 4.
                rtbResults.Text = "The prime numbers less than " & Format(n, "#,##0") & " are:" & vbCrLf & vbCrLf & "2" : i = 1
                For m = 1 To MAXPRIMES
                    ' The table is ascending, so the first prime that is not below n ends the
                    ' scan.
                    If primes(m) < n Then
                        i += 1
                        If radCommaYes.Checked = True Then rtbResults.Text &= ", " & Format(primes(m), "#,##0") Else rtbResults.Text &= ", " & primes(m)
                    Else
                        Exit For
                    End If
                Next m
                rtbResults.Text &= vbCrLf & vbCrLf & "There are " & Format(i, "#,##0") & " prime numbers in this group." 'report grand total
                rtbResults.SelectAll()
                rtbResults.SelectionFont = New Font("SanSerif", 10, FontStyle.Regular)
            End If

            ' User wants all primes between two numbers   m  and    n
        ElseIf radBetween.Checked Then
            ' Both boxes must hold something other than the placeholder before either one is
            ' parsed.
            If txtLowRange.Text = "" OrElse txtLowRange.Text.Substring(0, 1) = "E" OrElse txtHighRange.Text = "" OrElse txtHighRange.Text.Substring(0, 1) = "E" Then
                dr = MessageBox.Show("Please enter integer values in both text boxes (no commas).", "Integer value violation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Try
                m = CLng(txtLowRange.Text)
                n = CLng(txtHighRange.Text)
            Catch ex As Exception
                dr = MessageBox.Show("Please enter integer values in both text boxes (no commas).", "Integer value violation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ResetTextboxes()
                Exit Sub
            End Try
            ' The bounds may be typed in either order; after the swap m is the lower one. Only the
            ' upper bound is checked against the limit.
            If m > n Then    'swap so that m is the low end of the range
                Dim p As Long = m : m = n : n = p
            End If
            If n > BIGGESTALLOWABLEPRIME Then
                dr = MessageBox.Show("Prime numbers are limited to " & BIGGESTALLOWABLEPRIME & ".  Please enter a smaller number.", "Maximum value violation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ResetTextboxes()
                Exit Sub
            Else
                Dim I1 As Long = 0   'counter I1 is used to eliminate a blank first line which otherwise can occur with returning to numbers >= m because of a "CrLf"
                rtbResults.Text = "The prime numbers between " & Format(m, "#,##0") & " and " & Format(n, "#,##0") & " are:" & vbCrLf & vbCrLf
                i = 0
                ' The scan starts at index 0 so that 2 can fall in the range, and it stops at the
                ' first prime above n.
                For k = 0 To MAXPRIMES  'maximum index of the primes array
                    If primes(k) >= m And primes(k) <= n Then
                        i += 1                  'increment total number of primes in the group
                        ' I1 stays 0 until the first prime is written, so the separator goes only
                        ' between primes. With m = 10 and n = 20 the text reads "11, 13, 17, 19"
                        ' and i = 4.
                        If I1 > 0 Then rtbResults.Text &= ", "
                        I1 = 1                      'allows commas to be inserted after the first number in the sequence between m and n
                        If radCommaYes.Checked = True Then rtbResults.Text &= Format(primes(k), "#,##0") Else rtbResults.Text &= primes(k)
                    ElseIf primes(k) > n Then           'exit the loop early to save time
                        Exit For
                    End If
                Next k
                If i = 0 Then ' no primes were found in the group
                    ' Assigning here instead of appending drops the heading written above, so only
                    ' the "no primes" message is left.
                    rtbResults.Text = vbCrLf & vbCrLf & "There are no prime numbers between " & Format(m, "#,##0") & " and " & Format(n, "#,##0")
                ElseIf i = 1 Then    ' one prime was found in the group
                    rtbResults.Text &= vbCrLf & vbCrLf & "There is 1 prime number in this group."
                Else    ' more than one prime was found in the group
                    rtbResults.Text &= vbCrLf & vbCrLf & "There are " & Format(i, "#,##0") & " prime numbers in this group."
                End If
                rtbResults.SelectAll()
                rtbResults.SelectionFont = New Font("SanSerif", 10, FontStyle.Regular)
            End If

            ' User wants to test the value of n
        ElseIf radTestN.Checked Then
            If txtTestN.Text = "" OrElse txtTestN.Text.Substring(0, 1) = "E" Then
                dr = MessageBox.Show("Please enter an integer value in the text box (no commas).", "Integer value violation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Try
                n = CLng(txtTestN.Text)
            Catch ex As Exception
                dr = MessageBox.Show("Please enter an integer value in the text box (no commas).", "Integer value violation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ResetTextboxes()
                Exit Sub
            End Try
            ' Values below 2 are rejected here, so the loop always divides by a prime that is at
            ' most n.
            If n < 2 Then
                dr = MessageBox.Show("Prime numbers must be greater than or equal to 2.  Please enter a larger number.", "Minimum value violation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ResetTextboxes() : Exit Sub
            ElseIf n > LARGEST_N Then
                dr = MessageBox.Show("Prime numbers are limited to " & Format(LARGEST_N, "#,##0") & ".  Please enter a smaller number.", "Maximum value violation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ResetTextboxes() : Exit Sub
            Else
                rtbResults.Text = ""
                ' Trial division walks the table upward. The loop stops at the first prime whose
                ' square, per ExpLong and the comment beside it, exceeds n, or at the first prime
                ' that divides n.
                For i = 0 To MAXPRIMES   ' search the table of primes
                    If ExpLong(primes(i), 2) > n Then 'if n < primes(i)^2 then we have tested enough primes to show n is prime
                        Exit For
                    ElseIf n Mod primes(i) = 0 Then    'found a factor so n is not prime
                        ' The cofactor is n divided by the smallest prime factor. For n = 91, 2, 3
                        ' and 5 fail and 7 divides, so the text shows 91 = 7 × 13, and the early
                        ' Exit Sub skips the prime report below.
                        rtbResults.Text &= vbCrLf & vbTab & Format(n, "#,##0") & " is not prime." & vbCrLf & vbCrLf : rtbResults.Text &= vbTab & Format(n, "#,##0") & "  =  " & Format(primes(i), "#,##0") & "  " & multSign & "  " & Format(n / primes(i), "#,##0")
                        rtbResults.SelectAll()
                        rtbResults.SelectionFont = New Font("SanSerif", 10, FontStyle.Regular)
                        Exit Sub
                    End If
                Next i
                ' n is prime
                If n = 2 Then
                    rtbResults.Text &= vbCrLf & vbTab & "2 is the first prime."
                ElseIf n = 3 Then
                    rtbResults.Text &= vbCrLf & vbTab & "3 is the first odd prime."
                Else
                    ' After the loop exits, i indexes the first prime whose square exceeds n, so
                    ' primes(i - 1) is the last prime tested. For n = 97 the loop exits at 11 (121
                    ' > 97) and reports 7.
                    rtbResults.Text &= vbCrLf & vbTab & "Tested prime numbers from 2  to " & Format(primes(i - 1), "#,##0") & " and none divide into " & Format(n, "#,##0") & "."
                    rtbResults.Text &= vbCrLf & vbTab & Format(primes(i - 1), "#,##0") & " is the greatest prime number less than or equal to the square root of " & Format(n, "#,##0") & "."
                    rtbResults.Text &= vbCrLf & vbCrLf & vbTab & "Therefore, " & Format(n, "#,##0") & " is prime." 'report grand total
                End If
            End If
            ' Only the prime branch reaches these lines; the error and not-prime paths have
            ' already exited.
            rtbResults.SelectAll()
            rtbResults.SelectionFont = New Font("SanSerif", 10, FontStyle.Regular)

            ' User wants a prime number density chart
        ElseIf radDensity.Checked Then
            ' key(0) holds the grand total and key(1) to key(CHARTCOUNT) hold the counts for each
            ' block of 10,000 numbers.
            Dim key(CHARTCOUNT) As Integer   'record the number of primes in the range of numbers covered by that key
            For i = 0 To CHARTCOUNT : key(i) = 0 : Next i
            Dim ix As Integer
            For n = 0 To MAXPRIMES ' walk the primes array
                ' The walk stops at BIGGESTPRIMEINTABLE, which keeps every bucket index within the
                ' key array.
                If primes(n) > BIGGESTPRIMEINTABLE Then Exit For ' we are only testing to one million
                ' This subtracts the remainder to round down to the block start, then adds 1 for
                ' the 1-based bucket. For example, 10,007 maps to 1 + 10,000 / 10,000 = 2, 2 maps
                ' to 1, and 999,983 maps to 100, the last slot when CHARTCOUNT is 100.
                ix = CInt(1 + CLng(primes(n) - (primes(n) Mod 10000)) / 10000)
                key(0) += 1
                key(ix) += 1
            Next n
            Dim key1(CHARTCOUNT) As String
            For i = 1 To CHARTCOUNT
                ' Left padding shrinks as the count gets more digits, which keeps the columns
                ' roughly right-aligned across tabs.
                If key(i) < 10 Then : key1(i) = "          "
                ElseIf key(i) < 100 Then : key1(i) = "        "
                ElseIf key(i) < 1000 Then : key1(i) = "      "
                Else : key1(i) = "   "
                End If
            Next i
            rtbResults.Text = vbCrLf & vbTab & vbTab & vbTab & "There are " & Format(key(0), "#,##0") & " prime numbers under 1,000,000, disributed as follows:"
            ' L marks the end of the title line so that only the title is made bold later.
            Dim L As Short = rtbResults.TextLength
            rtbResults.Text &= vbCrLf & vbCrLf
            ' The column headings are offsets inside a row, 0 to 90,000 in steps of 10,000, and
            ' each row adds them to its 100,000 base.
            For n = 0 To 90000 Step 10000
                If n = 0 Then : rtbResults.Text &= vbTab & vbTab & vbTab & vbTab & "          0"
                Else : rtbResults.Text &= vbTab & " " & Format(n, "#,##0")
                End If
            Next n
            rtbResults.Text &= vbTab & "   Total" & vbCrLf
            Dim Total(9) As Integer

            ' There are ten rows of ten buckets each; row n covers the numbers from 100,000 × n
            ' and uses buckets 10n + 1 to 10n + 10.
            For n = 0 To 9
                ' A blank line before row 5 splits the table into two halves of 500,000.
                If n = 5 Then rtbResults.Text &= vbCrLf
                If n = 0 Then : rtbResults.Text &= vbCrLf & vbTab & vbTab & vbTab & "             0"
                Else : rtbResults.Text &= vbCrLf & vbTab & vbTab & vbTab & Format(100000 * n, "#,##0")
                End If
                For i = 1 To 10
                    rtbResults.Text &= vbTab & key1(i + 10 * n) & Format(key(i + 10 * n), "#,##0")
                    Total(n) += key(i + 10 * n)
                Next i
                ' The padding before each row total shrinks once the total reaches four digits.
                If Total(n) < 1000 Then : rtbResults.Text &= vbTab & "      " & Format(Total(n), "#,##0")
                Else : rtbResults.Text &= vbTab & "   " & Format(Total(n), "#,##0")
                End If
            Next n

            rtbResults.SelectAll()
            rtbResults.SelectionFont = New Font("SanSerif", 9, FontStyle.Regular)
            ' The whole text is first set to regular 9 point, then the title range up to L is
            ' overwritten with bold.
            rtbResults.Select(0, L)
            rtbResults.SelectionFont = New Font("SanSerif", 9, FontStyle.Bold)
            'plot the prime density chart
            primeDensityChart.Show()
            ' txtHidden works as a one-time flag. The axes are set up and the points are added
            ' only while it reads 0, so later presses just show the chart again and do not add a
            ' second set of columns.
            If CInt(txtHidden.Text) = 0 Then
                txtHidden.Text = 1
                With primeDensityChart.ChartAreas("ChartArea1")
                    .AxisX.Title = "Prime Number Range (intervals of 10,000 numbers)" : .AxisY.Title = "Count" : .AxisX.LineColor = Color.Red : .AxisY.LineColor = Color.Red : .AxisX.LabelStyle.Angle = -45
                    .AxisX.LabelStyle.Format = "#,##0" : .AxisY.LabelStyle.Format = "#,##0" : .AxisX.MajorGrid.Interval = 10 : .AxisX.MajorTickMark.Interval = 10 : .AxisX.LabelStyle.Interval = 10
                End With
                With primeDensityChart.Series("PrimeDensity")
                    .ChartType = DataVisualization.Charting.SeriesChartType.Column : .XValueType = DataVisualization.Charting.ChartValueType.Int32 : .YValueType = DataVisualization.Charting.ChartValueType.Int32
                    For n = 1 To CHARTCOUNT
                        ' Each column's X value is the start of its 10,000 block and its height is
                        ' that block's count.
                        .Points.AddXY((n - 1) * 10000, key(n)) 'start of the range and the number of primes in it
                    Next n
                End With
            End If
        Else
            ' User wants the chart deleted
            ' No need to code this process...the chart is deleted whenever a user selects any other radio button
        End If
        ' Restoring the placeholders after a run means that pressing the button again without
        ' retyping hits the "E" check.
        ResetTextboxes()
    End Sub

    Private Sub ResetTextboxes()
        ' Every mode's input check looks for the leading "E" of this placeholder.
        txtNPrimes.Text = "Enter Value" : txtPrimesToN.Text = "Enter Value" : txtLowRange.Text = "Enter Value" : txtHighRange.Text = "Enter Value" : txtTestN.Text = "Enter Value"
    End Sub

    Private Sub radNPrimes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radNPrimes.Click
        ResetTextboxes() 'sets the text boxes to:  "Enter Value"
        ' Choosing a mode clears only its own box and gives it focus; the other boxes keep the
        ' placeholder, and the chart is hidden until a density run shows it.
        txtNPrimes.Text = "" : txtNPrimes.Select() : primeDensityChart.Hide()
    End Sub

    Private Sub radPrimesToN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radPrimesToN.Click
        ResetTextboxes() 'sets the text boxes to:  "Enter Value"
        txtPrimesToN.Text = "" : txtPrimesToN.Select() : primeDensityChart.Hide()
    End Sub

    Private Sub radBetween_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radBetween.Click
        ResetTextboxes() 'sets the text boxes to:  "Enter Value"
        txtLowRange.Text = "" : txtLowRange.Select() : primeDensityChart.Hide()
    End Sub

    Private Sub radTestN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radTestN.Click
        ResetTextboxes() 'sets the text boxes to:  "Enter Value"
        txtTestN.Text = "" : txtTestN.Select() : primeDensityChart.Hide()
    End Sub

    ''' <summary>
    ''' This handler leaves the chart alone, because the density run on the get button is what shows
    ''' it.
    ''' </summary>
    Private Sub radDensity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radDensity.Click
        ResetTextboxes() 'sets the text boxes to:  "Enter Value"
    End Sub

    ''' <summary>
    ''' Double-clicking an input box selects its mode as well as clearing that box for typing.
    ''' </summary>
    Private Sub txtNPrimes_DoubleCLick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNPrimes.DoubleClick
        ResetTextboxes() 'sets the text boxes to:  "Enter Value"
        radNPrimes.Checked = True : txtNPrimes.Text = "" : primeDensityChart.Hide()
    End Sub

    Private Sub txtPrimesToN_DoubleCLick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrimesToN.DoubleClick
        ResetTextboxes() 'sets the text boxes to:  "Enter Value"
        radPrimesToN.Checked = True : txtPrimesToN.Text = "" : primeDensityChart.Hide()
    End Sub

    Private Sub txtLowRange_DoubleCLick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLowRange.DoubleClick
        ' The range boxes are left out of the reset here, so the other bound of the range keeps
        ' whatever it already holds.
        txtNPrimes.Text = "Enter Value" : txtPrimesToN.Text = "Enter Value" : txtTestN.Text = "Enter Value"
        radBetween.Checked = True : txtLowRange.Text = "" : primeDensityChart.Hide()
    End Sub

    Private Sub txtHighRange_DoubleCLick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHighRange.DoubleClick
        ' This mirrors the low-range handler and keeps the low bound's current text.
        txtNPrimes.Text = "Enter Value" : txtPrimesToN.Text = "Enter Value" : txtTestN.Text = "Enter Value"
        radBetween.Checked = True : txtHighRange.Text = "" : primeDensityChart.Hide()
    End Sub

    Private Sub txtTestN_DoubleCLick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTestN.DoubleClick
        ResetTextboxes() : radTestN.Checked = True : txtTestN.Text = "" : primeDensityChart.Hide()
    End Sub

    Private Sub btnCloseForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseForm.Click
        Dim dr As DialogResult  'dialog result
        ' The form title is put in quotes in the confirmation, and the form closes only on Yes.
        dr = MessageBox.Show("Do you want to close """ & Me.Text & """?", "Close", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If dr = Windows.Forms.DialogResult.Yes Then Me.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrint.Click
        zF.Print(Me)
    End Sub

    Private Sub btnGlossary_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnGlossary.Click
        ' The glossary is shown modally and reuses the instance created with this form.
        frmGlossary.ShowDialog()
    End Sub

End Class
