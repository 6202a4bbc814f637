''' <summary>
''' Builds a table comparing the true share of primes below 10^1 through 10^23 with three estimates
''' of the form 100/(ln x − c): Gauss (c = 0), Legendre (c = 1.08366) and a user-supplied c read
''' from txtK. Row index n always stands for x = 10^(n+1), so the known counts, the result arrays
''' and the text-offset table all share the index range 0 to NLINES. The results click first appends
''' all text while recording character offsets, then makes a second pass that uses those offsets to
''' set fonts, superscripts and column colours.
''' </summary>
Public Class PR_PrimeDensity
    ''' <summary>
    ''' NLINES is both the upper bound of every per-row array and the loop limit, so piString and
    ''' piDouble must each hold NLINES + 1 entries (23 now).
    ''' </summary>
    Public Const NLINES As Short = 22
    'Note: you may have to re-size the rich textbox by changing NLINES constant.

    Public Shared ActualColor As Object = Color.Black
    ''' <summary>
    ''' These are typed Object but are assigned to SelectionColor, so each must hold a Color.
    ''' </summary>
    Public Shared GaussColor As Object = Color.Green
    Public Shared LegendreColor As Object = Color.Red
    Public Shared UserColor As Object = Color.Blue

    ''' <summary>
    ''' Each element is a percentage of x for row n, overwritten on every Show Results click and
    ''' kept until the next one.
    ''' </summary>
    Public Shared Actual(0 To NLINES) As Double
    Public Shared Gauss(0 To NLINES) As Double
    ''' <summary>
    ''' The Diff arrays hold absolute differences in percentage points, not relative errors.
    ''' </summary>
    Public Shared GaussDiff(0 To NLINES) As Double
    Public Shared Legendre(0 To NLINES) As Double
    Public Shared LegendreDiff(0 To NLINES) As Double
    Public Shared User(0 To NLINES) As Double
    Public Shared UserDiff(0 To NLINES) As Double
    ''' <summary>
    ''' The prime counts for 10^1 through 10^23 as display text with digit grouping, and they must
    ''' match piDouble element for element.
    ''' </summary>
    Public Shared piString() As String = New String() _
                {"4", "25", "168", "1,229", "9,592", "78,498", "664,579", _
                 "5,761,455", "50,847,534", "455,052,511", "4,118,054,813", "37,607,912,018", _
                 "346,065,536,839", "3,204,941,750,802", "29,844,570,422,669", _
                 "279,238,341,033,925", "2,623,557,157,654,233", "24,739,954,287,740,860", _
                 "234,057,667,276,344,607", "2,220,819,602,560,918,840", "21,127,269,486,018,731,928", _
                 "201,467,286,689,315,906,290", "1,925,320,391,606,803,968,923"}
    ''' <summary>
    ''' The numeric copy used for the percentages and for the padding tests; counts above 2^53 are
    ''' stored as the nearest Double, which is close enough for three-decimal percentages.
    ''' </summary>
    Public Shared piDouble() As Double = New Double() _
                {4.0, 25.0, 168.0, 1229.0, 9592.0, 78498.0, 664579, _
                 5761455.0, 50847534.0, 455052511.0, 4118054813.0, 37607912018.0, _
                 346065536839, 3204941750802, 29844570422669, _
                 279238341033925, 2623557157654233, 24739954287740860, _
                 234057667276344607, 2220819602560918840, 21127269486018731928.0, _
                 201467286689315906290.0, 1925320391606803968923.0}
    ''' <summary>
    ''' The user's replacement for Legendre's 1.08366, reset to 0 at the start of each calculation.
    ''' </summary>
    Public Shared k As Double = 0.0

    ''' <summary>
    ''' Puts the "Enter Value" placeholder in txtK, whose leading "E" the results click tests for,
    ''' and enlarges the first character of each caption label.
    ''' </summary>
    Private Sub PR_PrimeDensity_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtK.Text = "Enter Value"
        rtbResults.Text = ""
        rtbPiOfX.Text = Form1.pi & "(n) is the Prime Counting Function"
        rtbPiOfX.SelectAll()
        rtbPiOfX.SelectionFont = New Font("High Tower Text", rtbPiOfX.Font.Size, FontStyle.Bold)
        rtbPiOfX.Select(0, 1)
        rtbPiOfX.SelectionFont = New Font("Cambria", rtbPiOfX.Font.Size + 2, FontStyle.Bold)
        rtbPiOne.Text = Form1.pi & "(n)"
        rtbPiOne.Select(0, 1)
        rtbPiOne.SelectionFont = New Font("Cambria", rtbPiOne.Font.Size + 2, FontStyle.Italic)
        rtbPiOne.SelectionAlignment = HorizontalAlignment.Right
        rtbPiTwo.Text = Form1.pi & "(n)"
        rtbPiTwo.Select(0, 1)
        rtbPiTwo.SelectionFont = New Font("Cambria", rtbPiTwo.Font.Size + 2, FontStyle.Italic)
        rtbPiTwo.SelectionAlignment = HorizontalAlignment.Right
        rtbPiThree.Text = Form1.pi & "(n)"
        rtbPiThree.Select(0, 1)
        rtbPiThree.SelectionFont = New Font("Cambria", rtbPiThree.Font.Size + 2, FontStyle.Italic)
        rtbPiThree.SelectionAlignment = HorizontalAlignment.Right

        ' Moves focus off txtK so the placeholder is not being edited when the form opens.
        btnCloseForm.Select()

    End Sub

    Private Sub btnShowResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowResults.Click
        Dim n As Short, nLen As Short
        ' For each row, column 0 is the offset just after the power-of-ten label, and columns 1 to
        ' 4 mark the ends of the actual, Gauss, Legendre and user segments; the styling pass
        ' selects between these offsets.
        Dim lenArray(0 To NLINES, 0 To 4) As Integer
        k = 0.0
        Dim j As Short
        ' Text still starting with "E", as the untouched placeholder does, counts as no value
        ' entered.
        If Mid(txtK.Text, 1, 1) = "E" Then
            Dim msg = MessageBox.Show("The value of " & Chr(34) & "k" & _
                Chr(34) & " is missing.  Please re-enter the value of " & _
                Chr(34) & "k" & Chr(34) & " for your estimate.", "Non-Numerical Parameter", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Try
            ' Any text that CDbl cannot convert ends up in the catch below and shows the same
            ' message.
            k = CDbl(txtK.Text)
        Catch ex As Exception
            Dim msg = MessageBox.Show("The value of " & Chr(34) & "k" & _
               Chr(34) & " is missing.  Please re-enter the value of " & _
               Chr(34) & "k" & Chr(34) & " for your estimate.", "Non-Numerical Parameter", _
               MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        ' The box stays hidden while its text is rebuilt and restyled, and it is shown again after
        ' the colouring loop.
        rtbResults.Hide()

        rtbResults.Text = vbCrLf & vbTab & vbTab & "Actual Prime Number Density Chart" & vbTab & vbTab & _
            "      Gauss Estimate" & vbTab & vbTab & "  Legendre Estimate" & vbTab & vbTab & _
            "      Your Estimate" & vbCrLf & vbCrLf
        ' Marks the end of the title line so it alone can be set in a larger bold font later.
        nLen = rtbResults.TextLength
        rtbResults.Text &= vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "  Prime"
        rtbResults.Text &= vbTab & vbTab & "  Prime" & vbTab & vbTab
        rtbResults.Text &= vbTab & vbTab & "  Prime" & vbTab & vbTab
        rtbResults.Text &= vbTab & vbTab & "  Prime" & vbCrLf
        rtbResults.Text &= vbTab & Chr(34) & "n" & Chr(34) & vbTab & vbTab & "Primes Below " & _
            Chr(34) & "n" & Chr(34) & vbTab & vbTab & "% of " & Chr(34) & "n" & Chr(34)
        rtbResults.Text &= vbTab & vbTab & "% of " & Chr(34) & "n" & Chr(34) & vbTab & vbTab & "Error %"
        rtbResults.Text &= vbTab & vbTab & "% of " & Chr(34) & "n" & Chr(34) & vbTab & vbTab & "Error %"
        rtbResults.Text &= vbTab & vbTab & "% of " & Chr(34) & "n" & Chr(34) & vbTab & vbTab & "Error %" & vbCrLf & vbCrLf
        For n = 0 To NLINES
            ' print the value of n on line.
            rtbResults.Text &= vbTab
            ' Because + binds tighter than &, this appends "10" followed by n + 1: n = 0 gives
            ' "101" and n = 22 gives "1023". The trailing exponent digits are superscripted later.
            rtbResults.Text &= 10 & n + 1
            lenArray(n, 0) = rtbResults.TextLength
            rtbResults.Text &= vbTab
            ' put white space on the page so values can line up vertically
            For j = 1 To NLINES
                If piDouble(n) < Math.Pow(10.0, j) Then
                    rtbResults.Text &= "  "
                End If
            Next
            For j = 3 To NLINES Step 3
                If piDouble(n) < Math.Pow(10.0, j) Then
                    rtbResults.Text &= " "
                End If
            Next
            rtbResults.Text &= piString(n)
            rtbResults.Text &= vbTab
            ' A ratio under 0.1 means a percentage below 10, which has one fewer integer digit to
            ' pad.
            If piDouble(n) / Math.Pow(10.0, n + 1) < 0.1 Then
                rtbResults.Text &= "  "
            End If
            ' For n = 1, 100 × 25 / 100 = 25.000 %.
            Actual(n) = 100.0 * piDouble(n) / Math.Pow(10, n + 1)
            rtbResults.Text &= Format(Actual(n), "###.000") + " %" & vbTab & vbTab

            lenArray(n, 1) = rtbResults.TextLength

            ' For n = 1, 100 / ln 100 = 100 / 4.60517 ≈ 21.715 %, which is off by about 3.285
            ' points.
            Gauss(n) = 100 / (Math.Log((Math.Pow(10.0, n + 1))))
            GaussDiff(n) = Math.Abs(Gauss(n) - Actual(n))
            If Gauss(n) < 10.0 Then
                rtbResults.Text &= "  "
            End If
            rtbResults.Text &= Format(Gauss(n), "###.000") + " %" & vbTab & vbTab
            If GaussDiff(n) < 1.0 Then
                rtbResults.Text &= "  "
            End If
            rtbResults.Text &= Format(GaussDiff(n), "###.000") + " %" & vbTab & vbTab

            lenArray(n, 2) = rtbResults.TextLength

            ' For n = 1, 100 / (4.60517 − 1.08366) ≈ 28.397 %, which is off by about 3.397 points.
            Legendre(n) = 100 / (Math.Log(Math.Pow(10.0, n + 1)) - 1.08366)
            LegendreDiff(n) = Math.Abs(Legendre(n) - Actual(n))
            If Legendre(n) < 10.0 Then
                rtbResults.Text &= "  "
            End If
            rtbResults.Text &= Format(Legendre(n), "###.000") + " %" & vbTab & vbTab
            If LegendreDiff(n) < 10.0 Then
                rtbResults.Text &= "  "
            End If
            If LegendreDiff(n) < 1.0 Then
                rtbResults.Text &= "  "
            End If
            rtbResults.Text &= Format(LegendreDiff(n), "###.000") + " %" & vbTab & vbTab

            lenArray(n, 3) = rtbResults.TextLength

            ' With k = 0 this repeats the Gauss column. If k is larger than ln x the estimate is
            ' negative, which is why the padding tests below use Math.Abs.
            User(n) = 100 / (Math.Log(Math.Pow(10.0, n + 1)) - k)
            UserDiff(n) = Math.Abs(User(n) - Actual(n))
            If Math.Abs(User(n)) < 10.0 Then
                rtbResults.Text &= "  "
            End If
            rtbResults.Text &= Format(User(n), "###.000") + " %" & vbTab
            ' An extra tab is added when the estimate has fewer than three integer digits, to keep
            ' the error column aligned.
            If Math.Abs(User(n)) < 100.0 Then
                rtbResults.Text &= vbTab
            End If
            If UserDiff(n) < 10.0 Then
                rtbResults.Text &= "  "
            End If
            If UserDiff(n) < 1.0 Then
                rtbResults.Text &= "  "
            End If
            rtbResults.Text &= Format(UserDiff(n), "###.000") + " %" & vbCrLf

            lenArray(n, 4) = rtbResults.TextLength

            ' A blank line after rows 3, 7, 11 … groups the table in fours.
            If n Mod 4 = 3 Then
                rtbResults.Text &= vbCrLf
            End If
        Next
        ' The whole box is set to 8-point first, and the title is enlarged afterwards; reversing
        ' this order would undo the title font.
        rtbResults.SelectAll()
        rtbResults.SelectionFont = New Font("SanSerif", 8, FontStyle.Regular)
        rtbResults.Select(0, nLen)
        rtbResults.SelectionFont = New Font("Cambria", rtbResults.Font.Size + 2, FontStyle.Bold)
        For n = 0 To NLINES
            ' Exponents 1 to 9 (n < 9) have one digit and 10 to 23 have two, so one or two
            ' characters before offset 0 are shrunk and raised by half the font size.
            If n < 9 Then
                rtbResults.Select(lenArray(n, 0) - 1, 1)
            End If
            If n > 8 Then
                rtbResults.Select(lenArray(n, 0) - 2, 2)
            End If
            rtbResults.SelectionFont = New Font("SanSerif", rtbResults.Font.Size - 2, FontStyle.Regular)
            rtbResults.SelectionCharOffset = CInt(rtbResults.Font.Size / 2)

            ' Each coloured span runs from one recorded offset to the next, so it includes the
            ' leading tabs and padding of that column.
            rtbResults.Select(lenArray(n, 0), lenArray(n, 1) - lenArray(n, 0))
            rtbResults.SelectionColor = ActualColor
            rtbResults.Select(lenArray(n, 1), lenArray(n, 2) - lenArray(n, 1))
            rtbResults.SelectionColor = GaussColor
            rtbResults.Select(lenArray(n, 2), lenArray(n, 3) - lenArray(n, 2))
            rtbResults.SelectionColor = LegendreColor
            rtbResults.Select(lenArray(n, 3), lenArray(n, 4) - lenArray(n, 3))
            rtbResults.SelectionColor = UserColor

        Next
        rtbResults.Show()


    End Sub

    ''' <summary>
    ''' The graph form is a single field instance, so every click reopens the same object modally.
    ''' </summary>
    Private Sub btnShowGraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowGraph.Click
        frmPR_PrimeDensityGraph.ShowDialog()
    End Sub
    ''' <summary>
    ''' Double-clicking clears the placeholder so a value can be typed.
    ''' </summary>
    Private Sub txtK_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtK.DoubleClick
        txtK.Text = ""
    End Sub
    ''' <summary>
    ''' Closing requires a Yes in the confirmation box, and No leaves the form open.
    ''' </summary>
    Private Sub btnCloseForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseForm.Click
        Dim msg As DialogResult
        msg = MessageBox.Show("Do you want to close " + Chr(34) + Me.Text + Chr(34) + "?", "Close", _
               MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If (msg = Windows.Forms.DialogResult.Yes) Then
            Me.Close()
        End If
    End Sub
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        zF.Print(Me)
    End Sub
    ''' <summary>
    ''' Both dialog forms are created together with this form and reused on every later click.
    ''' </summary>
    Public frmPR_PrimeDensityGraph As New PR_PrimeDensityGraph
    Public frmGlossary As New Glossary

    Private Sub btnGlossary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGlossary.Click
        frmGlossary.ShowDialog()
    End Sub
End Class
