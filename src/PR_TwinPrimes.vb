' Lists, counts and tests twin primes (primes two apart) using the prime table shared from zPrime,
' and writes every result as text into rtbResults. On load the form marks which table entries
' belong to a twin pair; btnGetTwinPrimes_Click reads whichever radio button is checked and runs
' one of five modes: the first N pairs, pairs below N, pairs in a range, testing a single number,
' or a density table with two charts. Each input box holds the placeholder "Enter Value" until its
' radio button or the box itself is clicked, and the input check rejects text starting with "E" so
' the placeholder is never parsed.
Imports System.Math
Public Class PR_TwinPrimes

	''' <summary>
	''' Number of 10,000-wide buckets used by the density mode, so the buckets together span 0 to
	''' 1,000,000; index 0 of each bucket array is used for the grand total instead.
	''' </summary>
	Public Shared CHARTCOUNT As Integer = 100

	''' <summary>
	''' Holds the same array object as zPrime.primes, because assigning an array in VB copies the
	''' reference and not the elements.
	''' </summary>
	Public Shared primes() As Long = zPrime.primes
	''' <summary>
	''' Parallel to primes: entry k is set to 1 on load when primes(k) is a member of some twin
	''' pair. VB array bounds are inclusive, so this has MAXPRIMES + 1 slots.
	''' </summary>
	Public Shared twinPrimes(MAXPRIMES) As Long

	Public Shared multSign As Char = Form1.multSign

    ''' <summary>
    ''' One glossary form is kept for the life of this form and shown modally again on each button
    ''' click.
    ''' </summary>
    Public frmGlossary As New Glossary

	Private Sub PR_TwinPrimes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

		Dim I As Long

		radNPrimes.Checked = True
		radCommaYes.Checked = True
		ResetTextboxes()
		rtbResults.Text = ""
		lblChart1.Hide()
		lblChart2.Hide()
		primeDensityChart.Hide()
		ratioChart.Hide()
		pnlBrun.Hide()

		' Marks both members of each pair, so a prime that sits in two pairs is marked only once.
		' The density mode therefore counts twin-prime numbers rather than pairs.
		For I = 1 To 78535
			If primes(I + 1) = primes(I) + 2 Then
				twinPrimes(I) = 1
				twinPrimes(I + 1) = 1
			End If
		Next

		btnCloseForm.Select()

	End Sub

	Private Sub btnGetTwinPrimes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetTwinPrimes.Click

		Dim i As Integer = 0
		Dim j As Integer
		Dim m As Long
		Dim n As Long
		Dim c As Long
        Dim twinCnt As Integer
        Dim start As Integer
		Dim finish As Long
		Dim densityFlag As Short

		If radNPrimes.Checked = True Then

			' An empty box or one still holding the "Enter Value" placeholder is refused before
			' any conversion is attempted.
			If txtNTwinPrimes.Text.StartsWith("E", StringComparison.Ordinal) Or txtNTwinPrimes.Text = "" Then
				Dim Dialog As DialogResult

				Dialog = MessageBox.Show("Please enter an integer value in the text box (no commas).", "Integer value violation", MessageBoxButtons.OK, MessageBoxIcon.Warning)

				Exit Sub
			Else
				Try
					' Implicit String-to-Integer conversion throws on non-numeric text, which the
					' Catch turns into the same warning.
					i = txtNTwinPrimes.Text
				Catch ex As Exception
					Dim Dialog As DialogResult
					Dialog = MessageBox.Show("Please enter an integer value in the text box (no commas).", "Integer value violation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
					ResetTextboxes()
					Exit Sub
				End Try

			End If

			If i > MAXTWINPRIMES Then
				Dim Dialog As DialogResult
				Dialog = MessageBox.Show("The maximum number of twin primes allowed is " & MAXTWINPRIMES & ".  Please enter a smaller number.", "Maximum value violation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
				ResetTextboxes()
				Exit Sub
			ElseIf i < 1 Then
				Dim Dialog As DialogResult
				Dialog = MessageBox.Show("The minimum number of twin prime pairs allowed is 1.  Please enter a larger number.", "Minimum value violation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
				ResetTextboxes()
				Exit Sub
			ElseIf i = 1 Then
				rtbResults.Text = "The first twin prime pair is:  3, 5"
				ResetTextboxes()
				Exit Sub
			Else
				' The pair 3; 5 is written here by hand. The loop below starts at index 2 and
				' twinCnt starts at 1 to account for it.
				rtbResults.Text = "The first " & Format(i, "#,##0") & " twin prime pairs are:" & ControlChars.CrLf & ControlChars.CrLf
				rtbResults.Text += ("3; 5")
			End If

			twinCnt = 1
			For j = 2 To 78535
				If primes(j + 1) = primes(j) + 2 Then
					twinCnt += 1
					If radCommaYes.Checked = True Then
						rtbResults.Text += ("   " + Format(primes(j), "#,###") + "; " + Format(primes(j + 1), "#,###"))
					Else
						rtbResults.Text += ("   " & primes(j) & "; " & primes(j + 1))
					End If
				End If
				' Stops as soon as the requested number of pairs has been written. Because the
				' check runs on every index, not only after a match, the loop ends right after the
				' i-th pair.
				If twinCnt >= i Then Exit For
			Next
			rtbResults.SelectAll()
			rtbResults.SelectionFont = New System.Drawing.Font("SanSerif", 10, FontStyle.Regular)

		ElseIf radPrimesToN.Checked = True Then

			If txtTwinPrimesToN.Text.StartsWith("E", StringComparison.Ordinal) Or txtTwinPrimesToN.Text = "" Then
				Dim Dialog As DialogResult
				Dialog = MessageBox.Show("Please enter an integer value in the text box (no commas).", "Integer value violation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
				Exit Sub
			Else
				Try
					n = txtTwinPrimesToN.Text
				Catch ex As Exception
					Dim Dialog As DialogResult
					Dialog = MessageBox.Show("Please enter an integer value in the text box (no commas).", "Integer value violation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
					ResetTextboxes()
					Exit Sub
				End Try

			End If

			If n > BIGGESTALLOWABLEPRIME Then
				Dim Dialog As DialogResult
				Dialog = MessageBox.Show("Prime numbers are limited to " & 1000500L & ".  Please enter a smaller number.", "Maximum value violation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
				ResetTextboxes()
				Exit Sub
			ElseIf n < 6 Then
				' The upper member must be strictly below n, so 3; 5 only qualifies once n is at
				' least 6. For n of 6 or 7 the next branch reports that single pair.
				rtbResults.Text = "There are no twin prime pairs less than " & Format(n, "#,##0")
				ResetTextboxes()
				Exit Sub
			ElseIf n < 8 Then
				rtbResults.Text = "The only twin prime pair less than " & n & " is: 3; 5"
				Exit Sub
			Else
				rtbResults.Text = "The twin prime pairs less than " & Format(n, "#,##0") & " are:" & ControlChars.CrLf & ControlChars.CrLf & "3; 5"
			End If

			i = 1
			twinCnt = 1
			For j = 2 To 78535
				' The table is sorted, so the first upper member that is not below n ends the
				' scan. Pairs are counted only when both members are below n.
				If primes(j + 1) < n Then
					If primes(j + 1) = primes(j) + 2 Then
						twinCnt += 1
						If radCommaYes.Checked = True Then
							rtbResults.Text += ("   " + Format(primes(j), "#,###") + "; " + Format(primes(j + 1), "#,###"))
						Else
							rtbResults.Text += ("   " & primes(j) & "; " & primes(j + 1))
						End If
					End If
				Else
					Exit For
				End If
			Next
			rtbResults.Text += ("" & ControlChars.CrLf & ControlChars.CrLf & "There are " & Format(twinCnt, "#,##0") & " twin prime pairs in this group.")
			rtbResults.SelectAll()
			rtbResults.SelectionFont = New System.Drawing.Font("SanSerif", 10, FontStyle.Regular)

		ElseIf radBetween.Checked = True Then

			If txtLowRange.Text.StartsWith("E", StringComparison.Ordinal) Or txtLowRange.Text = "" Or txtHighRange.Text.StartsWith("E", StringComparison.Ordinal) Or txtHighRange.Text = "" Then
				Dim Dialog As DialogResult
				Dialog = MessageBox.Show("Please enter integer values in both text boxes (no commas).", "Integer value violation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
				Exit Sub
			Else
				Try
					m = txtLowRange.Text
					n = txtHighRange.Text
				Catch ex As Exception
					Dim Dialog As DialogResult
					Dialog = MessageBox.Show("Please enter integer values in both text boxes (no commas).", "Integer value violation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
					ResetTextboxes()
					Exit Sub
				End Try
			End If

			' Swaps the bounds through c when they were entered in reverse, so the rest of the
			' code can rely on m <= n.
			If m > n Then
				c = m
				m = n
				n = c
            End If

            If n > BIGGESTALLOWABLEPRIME Then
                Dim Dialog As DialogResult
                Dialog = MessageBox.Show("Prime numbers are limited to " & 1000500L & ".  Please enter a smaller number.", "Maximum value violation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ResetTextboxes()
                Exit Sub
            End If

            rtbResults.Text = "The twin prime pairs between " & Format(m, "#,##0") & " and " & Format(n, "#,##0") & " are:" & ControlChars.CrLf & ControlChars.CrLf
            twinCnt = 0
            For j = 1 To 78535
                ' Both ends are inclusive: a pair is listed when its lower member is at least m
                ' and its upper member is at most n. Entries below m simply fall through without
                ' stopping the scan.
                If primes(j) >= m And primes(j + 1) <= n Then
                    If primes(j + 1) = primes(j) + 2 Then
                        twinCnt += 1
                        If radCommaYes.Checked = True Then
                            rtbResults.Text += ("   " + Format(primes(j), "#,###") + "; " + Format(primes(j + 1), "#,###"))
                        Else
                            rtbResults.Text += ("   " & primes(j) & "; " & primes(j + 1))
                        End If
                    End If
                ElseIf primes(j + 1) > n Then
                    Exit For
                End If
            Next
            If twinCnt = 0 Then
                ' Uses = rather than +=, so the heading written above is replaced by this message
                ' when nothing was found.
                rtbResults.Text = ("" & ControlChars.CrLf & ControlChars.CrLf & "There are no twin prime pairs between " & Format(m, "#,##0") & " and " & Format(n, "#,##0"))
            ElseIf twinCnt = 1 Then
                rtbResults.Text += ("" & ControlChars.CrLf & ControlChars.CrLf & "There is 1 twin prime pair in this group.")
            Else
                rtbResults.Text += ("" & ControlChars.CrLf & ControlChars.CrLf & "There are " & Format(twinCnt, "#,##0") & " twin prime pairs in this group.")
            End If
            rtbResults.SelectAll()
            rtbResults.SelectionFont = New System.Drawing.Font("SanSerif", 10, FontStyle.Regular)

        ElseIf radTestN.Checked = True Then

            If txtTestN.Text.StartsWith("E", StringComparison.Ordinal) Or txtTestN.Text = "" Then
                Dim Dialog As DialogResult
                Dialog = MessageBox.Show("Please enter an integer value in the text box (no commas).", "Integer value violation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            Else
                Try
                    c = txtTestN.Text
                Catch ex As Exception
                    Dim Dialog As DialogResult
                    Dialog = MessageBox.Show("Please enter an integer value in the text box (no commas).", "Integer value violation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ResetTextboxes()
                    Exit Sub
                End Try
            End If

            If c < 2 Then
                Dim Dialog As DialogResult
                Dialog = MessageBox.Show("Prime numbers must be greater than or equal to 2.  Please enter a larger number.", "Minimum value violation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ResetTextboxes()
                Exit Sub
            ElseIf c > LARGEST_N Then
                Dim Dialog As DialogResult
                Dialog = MessageBox.Show("Prime numbers are limited to " & Format(LARGEST_N, "#,##0") & ".  Please enter a smaller number.", "Maximum value violation", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ResetTextboxes()
                Exit Sub
            Else

                rtbResults.Text = ""

                ' Trial division by table primes stops once primes(j) squared exceeds c. On the
                ' first divisor found, it prints c as primes(j) times the cofactor and leaves. For
                ' example, c = 91: 7 divides it, giving 91 = 7 × 13.
                For j = 0 To MAXPRIMES
                    If primes(j) ^ 2 > c Then Exit For
                    If c Mod primes(j) = 0 Then
                        rtbResults.Text += (ControlChars.CrLf & ControlChars.Tab & Format(c, "#,##0") & " is not prime." & ControlChars.CrLf & ControlChars.CrLf)
                        ' c / primes(j) is floating-point division, but it is exact here because
                        ' primes(j) divides c.
                        rtbResults.Text += (ControlChars.Tab & Format(c, "#,##0") & "  =  " & Format(primes(j), "#,##0") & "  " & multSign & "  " & Format(c / primes(j), "#,##0"))
                        Exit Sub
                    End If
                Next

                ' Cases 2 and 3 are reported by hand because the general twin rule below relies on
                ' the residue of c modulo 6.
                If c = 2 Then
                    rtbResults.Text += (ControlChars.CrLf & ControlChars.CrLf & ControlChars.Tab & "2 is the first prime, but it has no twin." & _
                                       ControlChars.CrLf & ControlChars.Tab & "Therefore, 2 is not a twin prime.")
                    Exit Sub
                ElseIf c = 3 Then
                    rtbResults.Text += (ControlChars.CrLf & ControlChars.CrLf & ControlChars.Tab & "3 is the first odd prime.  It's twin is 5, which is also prime." & _
                                        ControlChars.CrLf + "Therefore, 3 is a twin prime.")
                    Exit Sub
                End If

                ' When the loop exits early, j is the index of the first prime whose square
                ' exceeds c, so primes(j - 1) is the largest prime whose square is at most c.
                rtbResults.Text += (ControlChars.CrLf & ControlChars.Tab & "Tested prime numbers from 2  to " & Format(primes(j - 1), "#,##0") & " and none divide into " & Format(c, "#,##0") & ".")
                rtbResults.Text += (ControlChars.CrLf & ControlChars.Tab & Format(primes(j - 1), "#,##0") & " is the greatest prime number less than or equal to the square root of " & Format(c, "#,##0") & ".")
                rtbResults.Text += (ControlChars.CrLf & ControlChars.CrLf & ControlChars.Tab & "Therefore, " & Format(c, "#,##0") & " is prime." & ControlChars.CrLf)

                ' Every prime above 3 leaves remainder 1 or 5 when divided by 6. A remainder of 5
                ' means the only possible twin is c + 2; otherwise it is c - 2. For example, 11
                ' Mod 6 = 5 gives 13, while 13 Mod 6 = 1 gives 11.
                start = c Mod 6
                If c = 3 Then
                    finish = 5
                ElseIf start = 5 Then
                    finish = c + 2
                Else
                    finish = c - 2
                End If

                ' Runs the same trial division on the candidate twin, and prints its factorisation
                ' if a divisor turns up.
                For j = 0 To MAXPRIMES
                    If primes(j) ^ 2 > finish Then Exit For
                    If finish Mod primes(j) = 0 Then
                        rtbResults.Text += (ControlChars.CrLf & ControlChars.Tab & "However, its potential twin, " & Format(finish, "#,##0") & " is not prime." & ControlChars.CrLf)
                        rtbResults.Text += (ControlChars.Tab & Format(finish, "#,##0") & "  =  " & Format(primes(j), "#,##0") & "  " & multSign & "  " & Format(finish / primes(j), "#,##0") _
                                            & ControlChars.CrLf & ControlChars.CrLf)
                        rtbResults.Text += (ControlChars.Tab & "Therefore, although " & Format(c, "#,##0") & " is prime, it is not a twin prime.")
                        Exit Sub
                    End If
                Next

                rtbResults.Text += (ControlChars.CrLf & ControlChars.Tab & "Its potential twin is " & Format(finish, "#,##0") & "." & ControlChars.CrLf)
                ' As above, j now indexes the first prime whose square exceeds finish, so primes(j
                ' - 1) is the largest prime whose square is at most finish.
                rtbResults.Text += (ControlChars.CrLf & ControlChars.Tab & "Tested prime numbers from 2  to " & Format(primes(j - 1), "#,##0") & " and none divide into " & Format(finish, "#,##0") & ".")
                rtbResults.Text += (ControlChars.CrLf & ControlChars.Tab & Format(primes(j - 1), "#,##0") & " is the greatest prime number less than or equal to the square root of " & Format(finish, "#,##0") & ".")
                rtbResults.Text += (ControlChars.CrLf & ControlChars.CrLf & ControlChars.Tab & "Therefore, " & Format(finish, "#,##0") & " is also prime." & ControlChars.CrLf)
                rtbResults.Text += (ControlChars.CrLf & ControlChars.Tab & "Since both numbers are prime, " & Format(c, "#,##0") & " is a twin prime, along with " & Format(finish, "#,##0") & ".")
                rtbResults.SelectAll()
                rtbResults.SelectionFont = New System.Drawing.Font("SanSerif", 10, FontStyle.Regular)
            End If

		ElseIf radDensity.Checked = True Then

			Dim countMBrun(CHARTCOUNT) As Integer
			Dim countNBrun(CHARTCOUNT) As Integer
			Dim sNbrun(CHARTCOUNT) As String
			Dim iMC(CHARTCOUNT) As Integer
			Dim iNC(CHARTCOUNT) As Integer
			Dim iNCpct(CHARTCOUNT) As Double
			Dim count1(CHARTCOUNT) As Double

			For j = 0 To CHARTCOUNT
				countMBrun(j) = 0
				countNBrun(j) = 0
			Next

			' Buckets every table prime up to BIGGESTPRIMEINTABLE into countMBrun and keeps the
			' grand total in index 0.
			For j = 0 To MAXPRIMES
				If primes(j) > BIGGESTPRIMEINTABLE Then Exit For
				' Bucket index is one plus the number of whole ten-thousands. For example, 23,456
				' - 3,456 = 20,000, and 20,000 / 10,000 = 2, giving bucket 3. Bucket 1 covers 0 to
				' 9,999.
				i = 1 + (primes(j) - primes(j) Mod 10000) / 10000
				countMBrun(0) += 1
				countMBrun(i) += 1
			Next

			For j = 0 To MAXPRIMES
				If primes(j) > BIGGESTPRIMEINTABLE Then Exit For
				' Uses the marks made on load, so countNBrun counts twin-prime numbers, not pairs.
				If twinPrimes(j) > 0 Then
					i = 1 + (primes(j) - primes(j) Mod 10000) / 10000
					countNBrun(0) += 1
					countNBrun(i) += 1
				End If
			Next


			' Chooses leading spaces by digit count, so that narrower counts are padded more and
			' the tab-separated columns line up.
			For j = 1 To CHARTCOUNT
				If countNBrun(j) < 10 Then
					sNbrun(j) = "          "
				ElseIf countNBrun(j) < 100 Then
					sNbrun(j) = "        "
				ElseIf countNBrun(j) < 1000 Then
					sNbrun(j) = "      "
				Else
					sNbrun(j) = "   "
				End If
			Next

			' iMC and iNC are running totals up to each bucket. They feed the cumulative ratio,
			' while iNCpct holds the ratio within each single bucket.
			iMC(1) = countMBrun(1)
			iNC(1) = countNBrun(1)

			For j = 2 To CHARTCOUNT
				iMC(j) = countMBrun(j) + iMC(j - 1)
				iNC(j) = countNBrun(j) + iNC(j - 1)
			Next


			For j = 1 To CHARTCOUNT
				iNCpct(j) = countNBrun(j) / countMBrun(j)
				count1(j) = iNC(j) / iMC(j)
			Next

			rtbResults.Text = ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf & ControlChars.CrLf _
								& ControlChars.CrLf & ControlChars.CrLf & _
							  "   There are " & Format(countNBrun(0), "#,##0") & " twin prime numbers under 1,000,000, disributed as follows:"

			' Records the length of the heading so that it alone can be made bold after the whole
			' text is given the smaller font.
			densityFlag = rtbResults.TextLength
            rtbResults.Text += (ControlChars.CrLf & ControlChars.CrLf)
			For j = 0 To 90000 Step 10000
				If j = 0 Then
					rtbResults.Text += ("   " & ControlChars.Tab & "          0")
				Else
					rtbResults.Text += (ControlChars.Tab & " " & Format(j, "#,##0"))
				End If
			Next
            rtbResults.Text += (ControlChars.Tab & "   Total" & ControlChars.CrLf)
			Dim sum(9) As Integer
			' Each row j prints buckets 10j + 1 through 10j + 10, so one row covers 100,000 values
			' and ten rows cover the full million. sum(j) is the row total printed at the end, and
			' an extra blank line is inserted before row 5.
			For j = 0 To 9
				If j = 5 Then rtbResults.Text += (ControlChars.CrLf)
				If j = 0 Then
					rtbResults.Text += (ControlChars.CrLf & "            0")
				Else
					rtbResults.Text += (ControlChars.CrLf & " " & Format((CInt(100000) * j), "#,##0"))
				End If
				For i = 1 To 10
					rtbResults.Text += (ControlChars.Tab & sNbrun(i + 10 * j) & Format(countNBrun(i + 10 * j), "#,##0"))
					sum(j) += countNBrun(i + 10 * j)
				Next
				' Short totals get spaces instead of a tab to stay under the Total heading.
				If sum(j) < 1000 Then
					rtbResults.Text += ("         " & Format(sum(j), "#,##0"))
				Else
					rtbResults.Text += (ControlChars.Tab & "   " & Format(sum(j), "#,##0"))
				End If
			Next

			rtbResults.SelectAll()
			rtbResults.SelectionFont = New System.Drawing.Font("SanSerif", 8, FontStyle.Regular)
			rtbResults.Select(0, densityFlag)
			rtbResults.SelectionFont = New System.Drawing.Font("SanSerif", 8, FontStyle.Bold)

			primeDensityChart.Show()
			ratioChart.Show()
			lblChart1.Show()
			lblChart2.Show()

			' txtHidden acts as a run-once flag: axes and series are filled only the first time
			' the density mode is chosen, and later runs just show the charts that already exist.
			If CInt(txtHidden.Text) = 0 Then
				txtHidden.Text = 1

				Dim primeDensity As DataVisualization.Charting.ChartArea = primeDensityChart.ChartAreas("ChartArea1")
				primeDensity.AxisX.Title = "Prime Number Range"
				primeDensity.AxisY.Title = "Count"
				primeDensity.AxisX.LabelStyle.Angle = -45
				primeDensity.AxisX.LabelStyle.Format = "#,##0"
				primeDensity.AxisY.LabelStyle.Format = "#,##0"
				primeDensity.AxisX.MajorGrid.Interval = 10
				primeDensity.AxisX.MajorTickMark.Interval = 10
				primeDensity.AxisX.LabelStyle.Interval = 10
				primeDensity = Nothing

				Dim seriesPrimes As DataVisualization.Charting.Series = primeDensityChart.Series("Primes")
				seriesPrimes.Points.Clear()
				For j = 1 To CHARTCOUNT
					' X values are the lower bound of each bucket, so bucket j is plotted at (j -
					' 1) × 10,000.
					seriesPrimes.Points.AddXY((j - 1) * 10000, countMBrun(j))
				Next
				seriesPrimes = Nothing

				Dim seriesTwinPrimes As DataVisualization.Charting.Series = primeDensityChart.Series("TwinPrimes")
				seriesTwinPrimes.Points.Clear()
				For j = 1 To CHARTCOUNT
					seriesTwinPrimes.Points.AddXY((j - 1) * 10000, countNBrun(j))
				Next
				seriesTwinPrimes = Nothing

				Dim ratios As DataVisualization.Charting.ChartArea = ratioChart.ChartAreas("ChartArea1")
				ratios.AxisX.Title = "Prime Number Range"
				ratios.AxisY.Title = "Ratio"
				ratios.AxisX.LabelStyle.Angle = -45
				ratios.AxisX.LabelStyle.Format = "#,##0"
				ratios.AxisY.LabelStyle.Format = "#.00"
				ratios.AxisX.MajorGrid.Interval = 10
				ratios.AxisX.MajorTickMark.Interval = 10
				ratios.AxisX.LabelStyle.Interval = 10
				ratios = Nothing

				Dim seriesIncremental As DataVisualization.Charting.Series = ratioChart.Series("Incremental")
				For j = 1 To CHARTCOUNT
					seriesIncremental.Points.AddXY((j - 1) * 10000, iNCpct(j))
				Next
				seriesIncremental = Nothing

				Dim seriesCumulative As DataVisualization.Charting.Series = ratioChart.Series("Cumulative")
				For j = 1 To CHARTCOUNT
					seriesCumulative.Points.AddXY((j - 1) * 10000, count1(j))
				Next
				seriesCumulative = Nothing

			End If

		End If

		ResetTextboxes()

	End Sub

	''' <summary>
	''' Hides the density charts and clears the text so that only the Brun panel is visible.
	''' </summary>
	Private Sub btnBrun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrun.Click
		rtbResults.Clear()
		lblChart1.Hide()
		lblChart2.Hide()
		primeDensityChart.Hide()
		ratioChart.Hide()
		pnlBrun.Show()

	End Sub

	''' <summary>
	''' Puts the placeholder back in every input box. The placeholder starts with "E" and is
	''' therefore refused by the input check.
	''' </summary>
	Private Sub ResetTextboxes()
		txtNTwinPrimes.Text = "Enter Value"
		txtTwinPrimesToN.Text = "Enter Value"
		txtLowRange.Text = "Enter Value"
		txtHighRange.Text = "Enter Value"
		txtTestN.Text = "Enter Value"
	End Sub

	''' <summary>
	''' Hides the chart labels, both charts and the Brun panel, and leaves the text in rtbResults as
	''' it is.
	''' </summary>
	Private Sub ResetRTB()
		lblChart1.Hide()
		lblChart2.Hide()
		primeDensityChart.Hide()
		ratioChart.Hide()
		pnlBrun.Hide()
	End Sub

	''' <summary>
	''' Each radio handler resets all boxes and then empties and focuses only the box that its mode
	''' reads.
	''' </summary>
	Private Sub radNPrimes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radNPrimes.Click
		ResetTextboxes()
		txtNTwinPrimes.Text = ""
		txtNTwinPrimes.Select()
		ResetRTB()
	End Sub

	Private Sub radPrimesToN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radPrimesToN.Click
		ResetTextboxes()
		txtTwinPrimesToN.Text = ""
		txtTwinPrimesToN.Select()
		ResetRTB()
	End Sub

	Private Sub radBetween_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radBetween.Click
		ResetTextboxes()
		txtLowRange.Text = ""
		txtLowRange.Select()
		ResetRTB()
	End Sub

	Private Sub radTestN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radTestN.Click
		ResetTextboxes()
		txtTestN.Text = ""
		txtTestN.Select()
		ResetRTB()
	End Sub

	Private Sub radDensity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radDensity.Click
		ResetTextboxes()
		ResetRTB()
	End Sub

	''' <summary>
	''' Double-clicking an input box selects its mode and empties that box.
	''' </summary>
	Private Sub txtNPrimes_DoubleCLick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNTwinPrimes.DoubleClick
		ResetTextboxes()
		radNPrimes.Checked = True
		txtNTwinPrimes.Text = ""
		ResetRTB()
	End Sub
	Private Sub txtPrimesToN_DoubleCLick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTwinPrimesToN.DoubleClick
		ResetTextboxes()
		radPrimesToN.Checked = True
		txtTwinPrimesToN.Text = ""
		ResetRTB()
	End Sub
	''' <summary>
	''' Unlike the other double-click handlers, the two range handlers leave the opposite range box
	''' alone, so a bound already typed there is kept.
	''' </summary>
	Private Sub txtLowRange_DoubleCLick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLowRange.DoubleClick
		txtNTwinPrimes.Text = "Enter Value"
		txtTwinPrimesToN.Text = "Enter Value"
		txtTestN.Text = "Enter Value"
		radBetween.Checked = True
		txtLowRange.Text = ""
		ResetRTB()
	End Sub
	Private Sub txtHighRange_DoubleCLick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHighRange.DoubleClick
		txtNTwinPrimes.Text = "Enter Value"
		txtTwinPrimesToN.Text = "Enter Value"
		txtTestN.Text = "Enter Value"
		radBetween.Checked = True
		txtHighRange.Text = ""
		ResetRTB()
	End Sub
	Private Sub txtTestN_DoubleCLick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTestN.DoubleClick
		ResetTextboxes()
		radTestN.Checked = True
		txtTestN.Text = ""
		ResetRTB()
	End Sub

    Private Sub btnCloseForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseForm.Click
        Dim Dialog As DialogResult
        ' Asks for confirmation and closes the form only on Yes.
        Dialog = MessageBox.Show("Do you want to close """ & Me.Text & """?", "Close", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If Dialog = DialogResult.Yes Then Me.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        zF.Print(Me)
    End Sub

    Private Sub btnGlossary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGlossary.Click
        frmGlossary.ShowDialog()
    End Sub
End Class
