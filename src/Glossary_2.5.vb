' Each handler responds to a click on one glossary label by rebuilding the definition shown in
' rtbDefinition, then formatting it and moving focus to btnCloseForm. A handler first assigns the
' bold term heading and records its length. It appends the body with repeated += and records
' TextLength markers just before segments that need special styling. Only after all text is in
' place does it apply Definition_Font to everything, bold the heading, give HalfLine_Font to
' selected blank-line breaks, and shrink and raise exponent characters found at fixed offsets from
' the markers. All handlers share the one rich text box and the font and offset values, and each
' click fully replaces what the previous click showed.
Partial Public Class Glossary_2
    Inherits System.Windows.Forms.Form

    Private Sub lblRecursiveFormula_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRecursiveFormula.Click

        ' Assigning Text rather than appending discards the previous definition. The heading
        ' written here ends at the point whose length becomes the bold range.
        rtbDefinition.Text = "Recursive Formula:  "
        ' The markers are Short while TextLength is Integer. The narrowing works only while a
        ' definition stays below 32,767 characters; a longer text would overflow the assignment.
        Dim s1, s2, s3 As Short
        ' Taken before the body is appended, so s1 is the heading length: "Recursive Formula:  "
        ' is 20 characters, and Select(0, s1) bolds exactly those.
        s1 = rtbDefinition.TextLength
        rtbDefinition.Text += "any sequence in which each term after an initial set of ""seeds"" is based on the values of the terms before it."
        rtbDefinition.Text += vbCrLf + vbCrLf + "An example of a Recursive Formula is the Fibonacci Sequence:" + vbCrLf
        ' The previous append ended with vbCrLf, so s2 lands on the first line break of the next
        ' append, the one that opens the blank line above the sequence.
        s2 = rtbDefinition.TextLength
        rtbDefinition.Text += vbCrLf + vbTab + "1,  1,  2,  3,  5,  8,  13,  21,  34, ..." + vbCrLf
        s3 = rtbDefinition.TextLength
        rtbDefinition.Text += vbCrLf + "In the Fibonacci Sequence, the seeds are the initial pair of 1's, and each successive term is the sum of the two terms immediately before it."
        rtbDefinition.Text += vbCrLf + vbCrLf + "Recursive formulas are covered in the ""More Advanced Topics"" section of this app." + vbCrLf
        ' Formatting is left until all text is appended, because each += rewrites the whole Text
        ' and would drop styles applied earlier. The base font goes on everything first, so the
        ' narrower selections below override it.
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, s1)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' The RichTextBox holds each vbCrLf as a single character, so a length of 1 at s2 covers
        ' exactly that line break and gives the blank line its HalfLine_Font height.
        rtbDefinition.Select(s2, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        rtbDefinition.Select(s3, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        ' Focus goes to the close button after every definition, so it never stays on the clicked
        ' label or inside the text box.
        btnCloseForm.Select()

    End Sub

    Private Sub lblReflection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReflection.Click

        rtbDefinition.Text = "Reflection:  "
        ' Single-marker handlers like this one need only the heading length, because nothing past
        ' the heading gets special styling.
        Dim sLength As Short
        sLength = rtbDefinition.TextLength

        rtbDefinition.Text += "a ""flip"" of a set of points (as in a graph) across a mirror in the plane.  It preserves the shape and the apprarent size of the points but can make the graph look ""backwards."""

        rtbDefinition.Text += vbCrLf + vbCrLf + "In Algebra, the reflections of primary interest are the reflections across an axis in the plane, although many other possibilities can be considered."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        ' Everything after sLength keeps the Definition_Font set by SelectAll, so only the heading
        ' turns bold.
        rtbDefinition.Select(0, sLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()

    End Sub

    Private Sub lblRemainderTheorem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRemainderTheorem.Click

        rtbDefinition.Text = "Remainder Theorem:  "
        Dim sLength As Short
        sLength = rtbDefinition.TextLength

        rtbDefinition.Text += "if a polynomial f(x) is divided by a factor ( x - a ), the remainder is f(a)."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, sLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' The method name differs from the control it serves; the Handles clause wires it to
    ''' lblRiemannZetaFunction.
    ''' </summary>
    Private Sub lblZetaFunction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRiemannZetaFunction.Click

        rtbDefinition.Text = "Riemann Zeta Function:  "
        Dim s1, s2 As Short
        s1 = rtbDefinition.TextLength
        rtbDefinition.Text += "a function of the form:" + vbCrLf
        ' Every exponent offset below is counted from s2, which sits on the line break that opens
        ' the blank line before the formula.
        s2 = rtbDefinition.TextLength
        ' The exponent offsets below treat Form1.zeta as one character and the leading run as
        ' exactly six spaces. Changing either shifts every raised character.
        rtbDefinition.Text += vbCrLf + "      " & Form1.zeta & "(n)  =  ( 1 / 1n ) + ( 1 / 2n ) + ( 1 / 3n ) + ( 1 / 4n ) + ..."

        rtbDefinition.Text += vbCrLf + vbCrLf & Form1.zeta & "(1) is the harmonic series, which diverges (i.e., does not converge to a value)."
        rtbDefinition.Text += vbCrLf + vbCrLf + "For n > 1, " & Form1.zeta & "(n) converges to a value."
        rtbDefinition.Text += vbCrLf + vbCrLf + "More information on Riemann Zeta Functions is available in the ""More Advanced Topics"" section of this app."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, s1)
        rtbDefinition.SelectionFont = Definition_BoldFont
        rtbDefinition.Select(s2, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        ' Worked offset: the line break is s2, six spaces fill s2+1 to s2+6, and zeta is s2+7.
        ' "(n)  =  ( 1 / 1" runs to s2+22, so s2+23 is the "n" of "1n", which becomes the
        ' exponent.
        rtbDefinition.Select(s2 + 23, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        ' SelectionCharOffset lifts the selected character above the baseline. Together with the
        ' smaller Exponent_Font6, this makes the "n" read as a superscript.
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        ' Each later exponent is 13 characters after the previous one, the width of " ) + ( 1 / 2"
        ' between one "n" and the next, giving s2+36, s2+49 and s2+62.
        rtbDefinition.Select(s2 + 36, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(s2 + 49, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(s2 + 62, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        btnCloseForm.Select()

    End Sub

    Private Sub lblRightAngle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRightAngle.Click

        rtbDefinition.Text = "Right Angle:  "
        Dim sLength As Short
        sLength = rtbDefinition.TextLength

        ' The degree sign comes after the heading length is measured, so its length does not
        ' affect the bold range.
        rtbDefinition.Text += "an angle measuring 90" & Form1.degreeSign & "."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, sLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()

    End Sub

    Private Sub lblRegion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRegion.Click

        rtbDefinition.Text = "Region:  "
        Dim sLength As Short
        sLength = rtbDefinition.TextLength

        rtbDefinition.Text += "a subset of contiguous (i.e., next to each other) points in 2-dimensions (on a plane) or in higher-dimensional space."
        rtbDefinition.Text += vbCrLf + vbCrLf + "For example, the region satisfying the inequality  y <  x - 3   is the set of all points below the line   y = x - 3   on a graph."
        rtbDefinition.Text += vbCrLf + vbCrLf + "As another example, a sphere separates 3-dimensional space into 3 regions - one set of points inside the sphere, a second set of points on the sphere, and a third set of points outside the sphere."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, sLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()

    End Sub

    Private Sub lblRootFunction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRootFunction.Click

        rtbDefinition.Text = "Root of a Function:  "
        Dim sLength As Short
        sLength = rtbDefinition.TextLength

        rtbDefinition.Text += "a value in the domain of a function (e.g., x-values) that generates a functional value (e.g., y-values) of 0."
        rtbDefinition.Text += vbCrLf + vbCrLf + "A function may have no roots at all, or may have only Complex roots (no Real roots).  Every polynomial of degree n has exactly n complex roots, of which all or none may be real.  If n is even, the polynomial will have either 0 real roots or an even number of real roots.  If n is odd, the polynomial will have at least one real root, and will have an odd number of real roots."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, sLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()

    End Sub

    Private Sub lblRose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRose.Click

        rtbDefinition.Text = "Rose:  "
        ' Three markers: the heading end, then the line breaks that open the blank lines above and
        ' below the polar formula.
        Dim sRose1, sRose2, sRose3 As Short
        sRose1 = rtbDefinition.TextLength

        rtbDefinition.Text += "(aka, ""Rhodonea"").  A Rose is a curve that graphs as a set of equally-spaced loops that make it look like a flower.  "
        rtbDefinition.Text += vbCrLf + vbCrLf + "The primary polar form of a Rose is:" + vbCrLf

        ' Because the previous append ended with vbCrLf, sRose2 falls on the line break that
        ' starts the blank line above the formula. sRose3, taken after the formula's own trailing
        ' vbCrLf, marks the blank line below it.
        sRose2 = rtbDefinition.TextLength
        rtbDefinition.Text += vbCrLf + vbTab & "r  =  a cos b" & Form1.theta & vbCrLf
        sRose3 = rtbDefinition.TextLength
        rtbDefinition.Text += vbCrLf + "For more information on the Rose, please visit the ""Polar Coordinates"" module."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, sRose1)
        rtbDefinition.SelectionFont = Definition_BoldFont
        rtbDefinition.Select(sRose2, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        rtbDefinition.Select(sRose3, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        btnCloseForm.Select()

    End Sub

    Private Sub lblRotation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRotation.Click

        rtbDefinition.Text = "Rotation:  "
        Dim sLength As Short
        sLength = rtbDefinition.TextLength

        rtbDefinition.Text += "a circular movement of a set of points (as in a graph) to a different location in the plane that preserves the shape and apparent size of the points on the graph.  It can be thought of as hitching a rope to the points and moving them through an angle."
        rtbDefinition.Text += vbCrLf + vbCrLf + "Alternatively, a rotation can be thought of as leaving the points where they are and rotating the axes around on the plane.  Note that if a set of points is rotated by 360" & Form1.degreeSign & ", the points end up back where they started and appear unchanged."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, sLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()

    End Sub

    Private Sub lblRoulette_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRoulette.Click

        rtbDefinition.Text = "Roulette:  "
        Dim sLength As Short
        sLength = rtbDefinition.TextLength

        rtbDefinition.Text += "a curve formed by the path of a point P on one geometric shape as the shape rolls along another geometric shape."
        rtbDefinition.Text += vbCrLf + vbCrLf + "Many of the curves in the ""Famous Curves"" module and the ""Polar Coordinates"" module are Roulettes."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, sLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()

    End Sub

    Private Sub lblRounding_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRounding.Click

        rtbDefinition.Text = "Rounding:  "
        ' s1 ends the bold term heading, and s2 and s3 bracket a second bold heading inside the
        ' body.
        Dim s1, s2, s3 As Short
        s1 = rtbDefinition.TextLength
        rtbDefinition.Text += "an approximation of a value that is achieved by removing some of its precision."
        rtbDefinition.Text += vbCrLf + vbCrLf + "Rounding is generally expressed as being to the nearest unit.  The unit is typically a number of decimals, but may be any value."
        rtbDefinition.Text += vbCrLf + vbCrLf + "Examples: rounding 3.216 to two decimals gives 3.22."
        rtbDefinition.Text += vbCrLf + vbTab + " rounding 6.753 to the nearest integer gives 7."
        rtbDefinition.Text += vbCrLf + vbTab + " rounding 42,642 to the nearest 1,000 gives" + vbCrLf + vbTab + vbTab + "43,000."
        rtbDefinition.Text += vbCrLf + vbTab + " rounding 9 5/16 to the nearest 1/2 gives 9 1/2."

        ' s2 is taken before the two line breaks that precede the "Special Rules" heading, so the
        ' bold range includes those breaks as well as the heading text.
        s2 = rtbDefinition.TextLength
        rtbDefinition.Text += vbCrLf + vbCrLf + "Special Rules for Rounding Decimals:"
        s3 = rtbDefinition.TextLength
        rtbDefinition.Text += vbCrLf + vbCrLf + "1. If the decimal after the one you are rounding to is 0 to 4, round down."
        rtbDefinition.Text += vbCrLf + vbCrLf + "2. If the decimal after the one you are rounding to is 6 to 9, round up."
        rtbDefinition.Text += vbCrLf + vbCrLf + "3. If the decimal after the one you are rounding to is 5, round up or down to obtain an even number."
        rtbDefinition.Text += vbCrLf + vbCrLf + "Examples: rounding 3.216 to two decimals gives 3.22."
        rtbDefinition.Text += vbCrLf + vbTab + " rounding 3.214 to two decimals gives 3.21."
        rtbDefinition.Text += vbCrLf + vbTab + " rounding 3.215 to two decimals gives 3.22."
        rtbDefinition.Text += vbCrLf + vbTab + " rounding 3.205 to two decimals gives 3.20." + vbCrLf
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, s1)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' The length s3 - s2 covers the two line breaks plus the 36-character heading, 38
        ' characters in all.
        rtbDefinition.Select(s2, s3 - s2)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()

    End Sub

    Private Sub lblScalar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblScalar.Click

        rtbDefinition.Text = "Scalar:  "
        Dim sLength As Short
        sLength = rtbDefinition.TextLength

        rtbDefinition.Text += "a scalar is a number.  It has magnitude, but not direction, which distinguishes it from a vector (which has both)."
        rtbDefinition.Text += vbCrLf + vbCrLf + "In mathematics, the term ""scalar"" is typically used in a context where more complex entities exist, such as a vector or a matrix.  In physics, the word ""scalar"", is used to signify a simple physical quantity, such as mass or velocity."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, sLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()

    End Sub

    Private Sub lblScientificNotation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblScientificNotation.Click

        rtbDefinition.Text = "Scientific Notation:  "
        ' s2, s3 and s4 each mark the start of one example line, and s5 marks the exponent of the
        ' closing example.
        Dim s1, s2, s3, s4, s5 As Short
        s1 = rtbDefinition.TextLength
        rtbDefinition.Text += "a representation of a number that has single non-zero digit before the decimal place, as many digits as necessary after the decimal place and multiplication by a power of 10."

        s2 = rtbDefinition.TextLength
        ' "103" is typed as plain digits. It reads as ten to the third power only after the
        ' trailing "3" is shrunk and raised below.
        rtbDefinition.Text += vbCrLf + vbCrLf + "Examples:     1.2 x 103  =  1,200"
        s3 = rtbDefinition.TextLength
        rtbDefinition.Text += vbCrLf + vbTab + "     3.565578 x 105  =  356,557.8"
        s4 = rtbDefinition.TextLength
        rtbDefinition.Text += vbCrLf + vbTab + "     6.437 x 10-3  =  .006437"
        ' The sentence is split at "10" so that s5 can be taken exactly where the exponent "23"
        ' begins.
        rtbDefinition.Text += vbCrLf + vbCrLf + "Scientific notation is very useful in science (hence the name ""scientific"" notation) because of the very large and very small numbers that arise.  For example, in chemistry, there are approximately 6.02 x 10"
        s5 = rtbDefinition.TextLength
        rtbDefinition.Text += "23 atoms in a mole.  Writing out all those zeros would be just plain ugly." + vbCrLf
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, s1)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' Worked offset: the two line breaks are s2 and s2+1, "Examples:" fills s2+2 to s2+10,
        ' five spaces run to s2+15, and "1.2 x 10" runs to s2+23, leaving the "3" at s2+24.
        rtbDefinition.Select(s2 + 24, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        ' The line break is s3, the tab s3+1, and five spaces run to s3+6. "3.565578 x 10" runs to
        ' s3+19, so the exponent "5" is at s3+20.
        rtbDefinition.Select(s3 + 20, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        ' The length is 2 because this exponent is "-3", at s4+17 and s4+18.
        rtbDefinition.Select(s4 + 17, 2)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        ' s5 sits exactly on "23", so no offset is added and both digits are styled.
        rtbDefinition.Select(s5, 2)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        btnCloseForm.Select()

    End Sub

    Private Sub lblSeed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSeed.Click

        rtbDefinition.Text = "Seed:  "
        Dim sLength As Short
        sLength = rtbDefinition.TextLength

        rtbDefinition.Text += "any value or set of values that beigns a mathematical process."
        rtbDefinition.Text += vbCrLf + vbCrLf + "One use for seeds is to begin a recursive formula.  Another is to begin the process of generating pseudo-random numbers."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, sLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()

    End Sub

    Private Sub lblSequence_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSequence.Click

        rtbDefinition.Text = "Sequence:  "
        Dim sLength As Short
        sLength = rtbDefinition.TextLength

        rtbDefinition.Text += "an ordered set of values, each of which is determined from the previous values in the sequence." + vbCrLf + vbCrLf + "There are many kinds of sequences, including those covered in this app, like arithmetic, geometric, and harmonic sequences.  Some sequences are famous enough to have names, like the Fibonacci Sequence."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, sLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()

    End Sub

    Private Sub lblSeries_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSeries.Click

        rtbDefinition.Text = "Series:  "
        Dim sLength As Short
        sLength = rtbDefinition.TextLength

        rtbDefinition.Text += "an ordered set of values, each of which is the sum of values in the sequence." + vbCrLf + vbCrLf + "There are many kinds of series, including those covered in this app, like arithmetic, geometric, and harmonic sequences."
        rtbDefinition.Text += vbCrLf + vbCrLf + "Example:  The series  1  +  1/2  +  1/4  +  1/8  +  ...  =  2   is an example of an infinite series that converges to a finite value."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, sLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()

    End Sub

    Private Sub lblSimilarTerms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSimilarTerms.Click

        rtbDefinition.Text = "Similar Terms:  "
        ' s2 marks the first example line for its two exponents, while s3 and s4 mark the blank
        ' lines between examples.
        Dim s1, s2, s3, s4 As Short
        s1 = rtbDefinition.TextLength

        rtbDefinition.Text += "terms that are exactly the same except for their coefficients.  Also called ""Like Terms""."
        rtbDefinition.Text += "Similar terms can be added or subtracted by adding or subtracting their coefficients and leaving the rest of the term unchanged."
        s2 = rtbDefinition.TextLength
        ' Each "x3" stands for x cubed; its "3" is styled as an exponent by the offsets below.
        rtbDefinition.Text += vbCrLf + vbCrLf + "Examples: x3 y   and   8 x3 y   are similar terms." + vbCrLf
        s3 = rtbDefinition.TextLength
        rtbDefinition.Text += vbCrLf + vbTab + "2 x y z   and   -3 x y z    are similar terms." + vbCrLf
        s4 = rtbDefinition.TextLength
        rtbDefinition.Text += vbCrLf + vbTab + "2 cos 2" & Form1.theta & "   and   6 cos 2" & Form1.theta & "   are similar terms."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, s1)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' Worked offset: the line breaks are s2 and s2+1, "Examples:" fills s2+2 to s2+10, then a
        ' space, and "x" is at s2+12, putting the first "3" at s2+13. "  y   and   8 x" then
        ' carries the second "3" to s2+28.
        rtbDefinition.Select(s2 + 13, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(s2 + 28, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        ' Each preceding append ended with vbCrLf, so s3 and s4 fall on the line break that opens
        ' each blank line between examples.
        rtbDefinition.Select(s3, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        rtbDefinition.Select(s4, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        btnCloseForm.Select()

    End Sub

    Private Sub lblSimpleInterest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSimpleInterest.Click

        rtbDefinition.Text = "Simple Interest:  "
        Dim sLength As Short
        sLength = rtbDefinition.TextLength

        rtbDefinition.Text += "a system where interest is earned based on the original investment only, and not on any interest previously earned and credited."
        rtbDefinition.Text += vbCrLf + vbCrLf + "Example: If simple interest is earned at a rate of 5%, and if an original amount invested is $100, then $5.00 of interest would be earned each year."
        rtbDefinition.Text += vbCrLf + vbCrLf + "After one year, the account would have a balance of $100.00 + $5.00  =  $105.00."
        rtbDefinition.Text += vbCrLf + vbCrLf + "After two years, the account would have a balance of $105.00 + $5.00  =  $110.00."
        rtbDefinition.Text += vbCrLf + vbCrLf + "If interest had been ""compound"" instead of ""simple"", the balance after two years would have been $110.25.  Over short time periods, the difference between simple and compound interest is small, but over long periods of time, the differene in accumulated value can be substantial."
        rtbDefinition.Text += vbCrLf + vbCrLf + "Simple interest is uncommon in today's market.  Most interest is credited on a compound basis." + vbCrLf
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, sLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()

    End Sub

    Private Sub lblSimultaneousEquations_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSimultaneousEquations.Click

        rtbDefinition.Text = "Simultaneous Equations:  "
        Dim sLength As Short
        sLength = rtbDefinition.TextLength

        rtbDefinition.Text += "multiple equations in multiple unknowns.  The system must be solved for the value(s) of each variable that satisfies all of the equations."
        rtbDefinition.Text += vbCrLf + vbCrLf + "Example:    3x  - 4y + 6z  =    1"
        rtbDefinition.Text += vbCrLf + vbTab + "- 2x + 5y + 2z  =    7"
        rtbDefinition.Text += vbCrLf + vbTab + "  5x  - 2y  - 3z  =  - 4"
        rtbDefinition.Text += vbCrLf + vbCrLf + "Also referred to as a ""System of Equations""" + vbCrLf
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, sLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()

    End Sub

    Private Sub lblSine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSine.Click

        rtbDefinition.Text = "Sine Function:  "
        Dim sLength As Short
        sLength = rtbDefinition.TextLength

        rtbDefinition.Text += "a trigonometric function that, in a right triangle, relates the length of the side opposite an angle to the length of the triangle's hypotenuse.  Generally abbreviated as ""sin""."
        ' No offsets are taken after the degree and square-root signs, so their lengths do not
        ' affect any formatting here.
        rtbDefinition.Text += vbCrLf + vbCrLf + "Examples:" + vbTab + "sin ( 0" & Form1.degreeSign & " )  =  0"
        rtbDefinition.Text += vbCrLf + vbTab + vbTab + "sin ( 30" & Form1.degreeSign & " )  =  1/2"
        rtbDefinition.Text += vbCrLf + vbTab + vbTab + "sin ( 45" & Form1.degreeSign & " )  =  ( " & Form1.sqRootSign & "2 ) / 2"
        rtbDefinition.Text += vbCrLf + vbTab + vbTab + "sin ( 60" & Form1.degreeSign & " )  =  ( " & Form1.sqRootSign & "3 ) / 2"
        rtbDefinition.Text += vbCrLf + vbTab + vbTab + "sin ( 90" & Form1.degreeSign & " )  =  1"
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, sLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()

    End Sub

    Private Sub lblSinusoidalSpiral_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSinusoidalSpiral.Click

        rtbDefinition.Text = "Sinusoidal Spiral:  "
        Dim s1 As Short
        s1 = rtbDefinition.TextLength
        rtbDefinition.Text += "a curve of the form:" + vbCrLf
        ' s2 is taken after the trailing vbCrLf, so it lands on the line break that opens the
        ' blank line above the formula.
        Dim s2 As Short
        s2 = rtbDefinition.TextLength
        rtbDefinition.Text += vbCrLf + vbTab & "rn  =  an cos (n" & Form1.theta & ")" + vbCrLf
        rtbDefinition.Text += vbCrLf & "There are a number of special cases of the Sinusoidal Spiral, inclucing the hyperbola, the line, the parabola, the cardioid, the circle, and the lemniscate.  For more information on the Sinusoidal Spiral, please visit the ""Famous Curves"" module."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, s1)
        rtbDefinition.SelectionFont = Definition_BoldFont
        rtbDefinition.Select(s2, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        ' Worked offset: the line break is s2, the tab s2+1, "r" s2+2 and its exponent "n" s2+3.
        ' After "  =  ", "a" is at s2+9, so the second exponent "n" is at s2+10.
        rtbDefinition.Select(s2 + 3, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(s2 + 10, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' Wired to lblSkewLines through the Handles clause, although the method name says only Skew.
    ''' </summary>
    Private Sub lblSkew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSkewLines.Click

        rtbDefinition.Text = "Skew:  "
        Dim sLength As Short
        sLength = rtbDefinition.TextLength

        rtbDefinition.Text += "in geometry, skew lines are those in 3 dimensions or higher that are not parallel and do not intersect."
        rtbDefinition.Text += vbCrLf + vbCrLf + "Skew lines on a graph appear to pass each other without touching."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, sLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()

    End Sub

    Private Sub lblSkewness_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSkewness.Click

        rtbDefinition.Text = "Skewness:  "
        Dim sLength As Short
        sLength = rtbDefinition.TextLength

        rtbDefinition.Text += "a measure of the lack of symmetry of a probability distribution.  Skewness in inversely related to symmetry, so low symmetry implies high skewness, and high symmetry implies low skewness."
        rtbDefinition.Text += vbCrLf + vbCrLf + "While a normal distribution has its hump in the center of the distribution, a skew distribution has its hump to one side or the other.  A ""lognormal distribution"" is an example of a skew distribution with excellent real world applications."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, sLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()

    End Sub

End Class
