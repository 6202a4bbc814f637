' Fills the rich text box rtbDefinition with a glossary entry whenever one of the term labels is
' clicked, with one handler per term. Every handler first assigns the heading to Text and records
' its length. It then appends the body through repeated Text concatenations, noting the index of
' any character that needs its own styling. Next it selects the whole text for the body font,
' reselects the heading for bold, and reselects each noted index for the fonts and character
' offsets read through Glossary_2. The index arithmetic assumes that each Form1 symbol adds one
' character and that each vbCrLf counts as one character in TextLength. Every handler ends by
' moving focus to btnCloseForm.
Partial Public Class Glossary_2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the most heavily formatted entry here: a capital pi with an upper limit line above it
    ''' and a lower limit line below it, made from three text lines whose characters are restyled by
    ''' index.
    ''' </summary>
    Private Sub lblProductNotation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblProductNotation.Click

        ' Assigning Text replaces the whole content, so each click starts fresh; this heading,
        ' including its two trailing spaces, is what Select(0, NewTextStart) later turns bold.
        rtbDefinition.Text = "Product Notation:  "

        ' Length of the heading, taken before anything else is appended; for "Product Notation:  "
        ' it is 19, so the bold span covers indexes 0 through 18.
        Dim NewTextStart As Short = rtbDefinition.TextLength

        ' Indexes of characters that get special fonts, each read from TextLength just before or
        ' just after the text holding that character is appended; they are narrowed to Short, so
        ' the entry has to stay under 32,768 characters.
        Dim capPi_Pos, N_Pos, Last_N_Pos As Short

        rtbDefinition.Text &= "involves the use of a Greek capital pi " _
            & "(corresponding to the English letter " & Chr(34) & "P" _
            & Chr(34) & ") to indicate that a product of terms is being taken."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "For example, Product Notation can be used in defining certain constant " _
            & "values.  The following infinite product occurs over all integer values of n, " _
            & "from 2 to " & Form1.infinity & "." & vbCrLf

        ' The sentence before this ends with Form1.infinity, a period and a line break, which the
        ' box stores as one character, so N_Pos - 3 lands on that symbol.
        N_Pos = rtbDefinition.TextLength
        ' Upper limit line: a line break, four spaces, then the Form1.infinity symbol, which is
        ' why capPi_Pos - 1 finds it.
        rtbDefinition.Text &= vbCrLf & "    " & Form1.infinity

        ' capPi_Pos is the line break that starts the product line, so +1 and +2 are spaces and +3
        ' is Form1.capPi.
        capPi_Pos = rtbDefinition.TextLength
        ' Worked values: n = 2, 3, 4 give n3 = 8, 27, 64, hence 7/9, 26/28 and 63/65; the two 3
        ' characters become superscripts, while Form1.multSign keeps the body font and affects no
        ' stored index.
        rtbDefinition.Text &= vbCrLf & "  " & Form1.capPi & " (n3-1)/(n3+1)  =  (7/9) " & Form1.multSign & " (26/28) " & Form1.multSign & " (63/65) " _
            & Form1.multSign & " ...  =  2/3"

        ' Last_N_Pos is the line break before the lower limit line.
        Last_N_Pos = rtbDefinition.TextLength
        ' The three leading spaces put "n = 2" at Last_N_Pos + 4 through + 8.
        rtbDefinition.Text &= vbCrLf & "   n = 2" & vbCrLf

        rtbDefinition.Text &= vbCrLf & vbCrLf & "For more on Product Notation and Infinite Products, " _
            & "please visit the " & Chr(34) & "Sequences and Series" & Chr(34) & " module." & vbCrLf

        ' Styling starts only after the last append, because each Text assignment above replaced
        ' the content; the whole text gets the body font first, and the narrower selections then
        ' override it.
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Glossary_2.Definition_Font

        ' Bold must follow SelectAll, or the body font would overwrite the heading.
        rtbDefinition.Select(0, NewTextStart)
        rtbDefinition.SelectionFont = Glossary_2.Definition_BoldFont

        rtbDefinition.Select(N_Pos - 3, 1)        'infinity in "from 2 to"
        rtbDefinition.SelectionFont = Glossary_2.Definition_BigFont

        rtbDefinition.Select(capPi_Pos - 1, 1)    'infinity above capital pi
        rtbDefinition.SelectionFont = Glossary_2.Definition_BigFont

        ' The pi gets a larger font and is moved vertically by SpecialNotation_Offset through
        ' SelectionCharOffset, which applies only to this one-character selection.
        rtbDefinition.Select(capPi_Pos + 3, 1)    'capital pi
        rtbDefinition.SelectionFont = Glossary_2.Definition_VeryBigFont
        rtbDefinition.SelectionCharOffset = Glossary_2.SpecialNotation_Offset

        ' Index trace: after pi at +3 come a space (+4), "(" (+5), "n" (+6) and the first 3 (+7);
        ' "-1)/(n" then fills +8 to +13, leaving the second 3 at +14.
        rtbDefinition.Select(capPi_Pos + 7, 1)     '1st cube
        rtbDefinition.SelectionFont = Glossary_2.Exponent_Font6
        rtbDefinition.SelectionCharOffset = Glossary_2.Exponent_Offset

        rtbDefinition.Select(capPi_Pos + 14, 1)     '2nd cube
        rtbDefinition.SelectionFont = Glossary_2.Exponent_Font6
        rtbDefinition.SelectionCharOffset = Glossary_2.Exponent_Offset

        ' Six characters starting at Last_N_Pos + 3: the last leading space plus "n = 2", shown in
        ' the smaller Exponent_Font7.
        rtbDefinition.Select(Last_N_Pos + 3, 6)     'n = 2
        rtbDefinition.SelectionFont = Glossary_2.Exponent_Font7

        ' Moves focus off the rich text box to the close button, leaving the last selection made
        ' above in place.
        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' Besides the bold heading, the only styling here shrinks the blank line between the proper
    ''' and improper examples.
    ''' </summary>
    Private Sub lblProperFraction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblProperFraction.Click

        rtbDefinition.Text = "Proper Fraction:  "

        Dim NewTextStart, Improper_Pos As Short

        NewTextStart = rtbDefinition.TextLength
        rtbDefinition.Text &= "a fraction in which the numerator is less than the denominator.  A fraction need not be in lowest terms to be proper."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "Examples:  3/4, -1/2, 22/25, 6/8 are proper fractions." & vbCrLf

        ' The previous append ended with a line break and the next one begins with one, so
        ' Improper_Pos is the break that forms the empty line; HalfLine_Font on that single
        ' character shortens the gap.
        Improper_Pos = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbTab & "  7/5, -4/3, 71/13, 17/17 are improper fractions."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Glossary_2.Definition_Font
        rtbDefinition.Select(0, NewTextStart)
        rtbDefinition.SelectionFont = Glossary_2.Definition_BoldFont

        rtbDefinition.Select(Improper_Pos, 1)     'half-height line before improper fractions
        rtbDefinition.SelectionFont = Glossary_2.HalfLine_Font

        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' Plain entry: only the heading length is tracked, because no body character gets its own
    ''' font.
    ''' </summary>
    Private Sub lblProportion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblProportion.Click

        rtbDefinition.Text = "Proportion:  "

        Dim NewTextStart As Short

        NewTextStart = rtbDefinition.TextLength
        rtbDefinition.Text &= "a statement that sets two ratios equal to each other.  Generally, at " _
            & "least one element from one of the ratios is unknown."

        ' Chr(34) supplies the double quotes around x, since the literal cannot contain them
        ' unescaped.
        rtbDefinition.Text &= vbCrLf & vbCrLf & "For example:  3/4 = 6/x  is a proportion in which the student would be " _
            & "expected to solve for " & Chr(34) & "x" & Chr(34) & "."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Glossary_2.Definition_Font
        rtbDefinition.Select(0, NewTextStart)
        rtbDefinition.SelectionFont = Glossary_2.Definition_BoldFont

        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' Two Form1.pi symbols get Definition_PL_Font, so the index of each is captured just before it
    ''' is appended.
    ''' </summary>
    Private Sub lblPseudoRandom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPseudoRandom.Click

        rtbDefinition.Text = "Pseudo Random:  "

        Dim NewTextStart, pi_Pos, pi_Pos2 As Short

        NewTextStart = rtbDefinition.TextLength
        rtbDefinition.Text &= "literally, means " & Chr(34) & _
            "not really random." & Chr(34) & "  All so-called random numbers are developed " _
            & "from algorithms that only simulate random numbers.  Pseudo random " _
            & "numbers can be generated using a seemingly random source, like the " _
            & "digits of "

        ' pi_Pos equals the index of the Form1.pi appended next, so the later Select needs no
        ' adjustment.
        pi_Pos = rtbDefinition.TextLength
        rtbDefinition.Text &= Form1.pi & ".  " & vbCrLf & vbCrLf _
            & "If you know the method used to created the pseudo random numbers and " _
            & "the " & Chr(34) & "seed" & Chr(34) & ", the process can be repeated.  The seed is the " _
            & "value used to begin the random number generating process, such as " _
            & "which digit of "

        ' Same technique for the second pi; the text after it goes in with the same statement, so
        ' capturing the length here is what pins its index.
        pi_Pos2 = rtbDefinition.TextLength
        rtbDefinition.Text &= Form1.pi & "to use as the first pseudo random digit."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "Truly random numbers can " _
            & "only be generated by a physical process, like a throw of dice.  Yet, " _
            & "even the results of the throw might be determinable if enough " _
            & "information were available - the angle of the hand, the distance of the dice " _
            & "from the table when thrown, the velocity of the throw, " _
            & "etc." & vbCrLf

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Glossary_2.Definition_Font
        rtbDefinition.Select(0, NewTextStart)
        rtbDefinition.SelectionFont = Glossary_2.Definition_BoldFont

        rtbDefinition.Select(pi_Pos, 1)     '1st "pi" in text
        rtbDefinition.SelectionFont = Glossary_2.Definition_PL_Font

        rtbDefinition.Select(pi_Pos2, 1)     '2nd "pi" in text
        rtbDefinition.SelectionFont = Glossary_2.Definition_PL_Font

        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' Plain entry that only points to the three separate mean entries; no index beyond the heading
    ''' length.
    ''' </summary>
    Private Sub lblPythagoreanMeans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPythagoreanMeans.Click

        rtbDefinition.Text = "Pythagorean Means:  "

        Dim NewTextStart As Short

        NewTextStart = rtbDefinition.TextLength
        rtbDefinition.Text &= "the three different means are Arithmetic, Geometric and Harmonic.  " _
            & "Each has its own entry in this glossary."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Glossary_2.Definition_Font
        rtbDefinition.Select(0, NewTextStart)
        rtbDefinition.SelectionFont = Glossary_2.Definition_BoldFont

        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' Shows a² + b² = c² on its own line, with each 2 raised as a superscript.
    ''' </summary>
    Private Sub lblPythagoreanTheorem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPythagoreanTheorem.Click

        rtbDefinition.Text = "Pythagorean Theorem:  "

        Dim NewTextStart, exp2_Pos As Short

        NewTextStart = rtbDefinition.TextLength
        rtbDefinition.Text &= "in a right triangle with legs of length a and b, and a hypotenuse of length c:"

        ' exp2_Pos is the first of two line breaks, so "a" is at +2 and its 2 at +3; each
        ' following "  +  b2" and "  =  c2" segment is seven characters, which puts the other 2s
        ' at +10 and +17.
        exp2_Pos = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbCrLf & "a2" _
            & "  +  b2" _
            & "  =  c2"

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Glossary_2.Definition_Font

        rtbDefinition.Select(0, NewTextStart)
        rtbDefinition.SelectionFont = Glossary_2.Definition_BoldFont

        ' Each exponent gets a smaller font plus Exponent_Offset; changing the spacing in the
        ' formula string means recomputing all three indexes.
        rtbDefinition.Select(exp2_Pos + 3, 1)     'a square
        rtbDefinition.SelectionFont = Glossary_2.Exponent_Font6
        rtbDefinition.SelectionCharOffset = Glossary_2.Exponent_Offset

        rtbDefinition.Select(exp2_Pos + 10, 1)     'b square
        rtbDefinition.SelectionFont = Glossary_2.Exponent_Font6
        rtbDefinition.SelectionCharOffset = Glossary_2.Exponent_Offset

        rtbDefinition.Select(exp2_Pos + 17, 1)     'c square
        rtbDefinition.SelectionFont = Glossary_2.Exponent_Font6
        rtbDefinition.SelectionCharOffset = Glossary_2.Exponent_Offset

        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' Lists the quadrant sign rules, then draws the axes as tab-indented text lines, with a
    ''' half-height gap before each block.
    ''' </summary>
    Private Sub lblQuadrant_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblQuadrant.Click

        rtbDefinition.Text = "Quadrant:  "

        Dim NewTextStart, Def_Pos, HalfLine_Pos As Short

        NewTextStart = rtbDefinition.TextLength
        rtbDefinition.Text &= "in the 2-dimensional Cartesian Coordinate system, any of the four " _
            & "areas separated from each other by the axes."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "The quadrants are separated based on whether the " _
            & "values of " & Chr(34) & "x" & Chr(34) & " and " & Chr(34) & "y" & Chr(34) _
            & " that they contain are positive or negative, " _
            & "and are numbered in counter-clockwise fashion.  In particular:" & vbCrLf

        ' The previous append ended with a line break, so Def_Pos is the break that opens the
        ' blank line before the list.
        Def_Pos = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbTab & "Quadrant I:      x positive, y positive"
        rtbDefinition.Text &= vbCrLf & vbTab & "Quadrant II:     x negative, y positive"
        rtbDefinition.Text &= vbCrLf & vbTab & "Quadrant III:    x negative, y negative"
        rtbDefinition.Text &= vbCrLf & vbTab & "Quadrant IV:    x positive, y negative"

        rtbDefinition.Text &= vbCrLf & vbCrLf & "On a Cartesian Plane, they are placed as " & _
            "follows:" & vbCrLf

        ' HalfLine_Pos is the corresponding break before the drawn plane.
        HalfLine_Pos = rtbDefinition.TextLength
        ' The plane is built one line at a time from spaces, bars and dashes, and the bar column
        ' lines up only while every line keeps the same leading tab and spacing.
        rtbDefinition.Text &= vbCrLf & vbTab & "                       |"
        rtbDefinition.Text &= vbCrLf & vbTab & "                       |"
        rtbDefinition.Text &= vbCrLf & vbTab & "          II           |           I"
        rtbDefinition.Text &= vbCrLf & vbTab & "                       |"
        rtbDefinition.Text &= vbCrLf & vbTab & "                       |"
        rtbDefinition.Text &= vbCrLf & vbTab & "-----------------------------------------------"
        rtbDefinition.Text &= vbCrLf & vbTab & "                       |"
        rtbDefinition.Text &= vbCrLf & vbTab & "                       |"
        rtbDefinition.Text &= vbCrLf & vbTab & "          III          |          IV"
        rtbDefinition.Text &= vbCrLf & vbTab & "                       |"
        rtbDefinition.Text &= vbCrLf & vbTab & "                       |" & vbCrLf

        ' All content is in place by now; styling applied any earlier would have been lost when
        ' Text was reassigned.
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Glossary_2.Definition_Font

        rtbDefinition.Select(0, NewTextStart)
        rtbDefinition.SelectionFont = Glossary_2.Definition_BoldFont

        rtbDefinition.Select(Def_Pos, 1)     'half-height line before the quadrant list
        rtbDefinition.SelectionFont = Glossary_2.HalfLine_Font

        rtbDefinition.Select(HalfLine_Pos, 1)     'half-height line before the plane
        rtbDefinition.SelectionFont = Glossary_2.HalfLine_Font

        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' Shows the general form and then the formula laid out over three text lines: numerator,
    ''' dashed bar and the denominator 2 a.
    ''' </summary>
    Private Sub lblQuadraticEquation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblQuadraticEquation.Click

        rtbDefinition.Text = "Quadratic Formula:  "

        Dim NewTextStart, Half_Pos, Half_Pos2, exp2_Pos As Short

        NewTextStart = rtbDefinition.TextLength
        rtbDefinition.Text &= "the generalized equation for the roots of a quadratic function."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "If a quadratic function is expressed " _
            & "in general form:" & vbCrLf

        ' Half_Pos marks the line break before the general-form line, which later gets the
        ' half-height font.
        Half_Pos = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbTab & "y  =  a x"
        ' Captured between two appends, so exp2_Pos lands exactly on the 2 after "a x" with no
        ' arithmetic.
        exp2_Pos = rtbDefinition.TextLength
        rtbDefinition.Text &= "2  +  b x  +  c"

        rtbDefinition.Text &= vbCrLf & vbCrLf & "Then, the Quadratic Formula is:" & _
            vbCrLf & vbCrLf

        ' Form1.plusMinusSign and Form1.sqRootSign keep the body font, so only the squared b needs
        ' a tracked index.
        rtbDefinition.Text &= vbTab & "          - b  " & Form1.plusMinusSign & "  " & _
            Form1.sqRootSign & " ( b"
        ' Despite its name, Half_Pos2 marks the exponent 2 of b inside the root, not a half-height
        ' line.
        Half_Pos2 = rtbDefinition.TextLength
        rtbDefinition.Text &= "2  -  4 a c )" & vbCrLf

        rtbDefinition.Text &= vbTab & "x  =  --------------------------------------" & vbCrLf
        rtbDefinition.Text &= vbTab & "                       2 a" & vbCrLf

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Glossary_2.Definition_Font

        rtbDefinition.Select(0, NewTextStart)
        rtbDefinition.SelectionFont = Glossary_2.Definition_BoldFont

        rtbDefinition.Select(Half_Pos, 1)     'half-height line before y = ax2 + bx + c
        rtbDefinition.SelectionFont = Glossary_2.HalfLine_Font

        rtbDefinition.Select(exp2_Pos, 1)     '2 in y = ax2 + bx + c
        rtbDefinition.SelectionFont = Glossary_2.Exponent_Font6
        rtbDefinition.SelectionCharOffset = Glossary_2.Exponent_Offset

        rtbDefinition.Select(Half_Pos2, 1)     '2 in "(b2 - 4ac)"
        rtbDefinition.SelectionFont = Glossary_2.Exponent_Font6
        rtbDefinition.SelectionCharOffset = Glossary_2.Exponent_Offset

        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' Shows the general, standard and intercept forms of one quadratic, each preceded by a
    ''' half-height gap, plus a superscript 2 in the definition sentence.
    ''' </summary>
    Private Sub lblQuadraticFunction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblQuadraticFunction.Click

        rtbDefinition.Text = "Quadratic Function:  "

        Dim NewTextStart, Half_Pos, Half_Pos2, Half_Pos3, exp2_Pos, exp2_Pos2, exp2_Pos3 As Short

        NewTextStart = rtbDefinition.TextLength
        rtbDefinition.Text &= "a polynomial of second degree; i.e., one containing " _
            & "a term of x"

        ' exp2_Pos3 is the 2 in the definition sentence; it is captured first but styled last,
        ' which is harmless because no two styled spans overlap.
        exp2_Pos3 = rtbDefinition.TextLength
        rtbDefinition.Text &= "2 but no term with a higher exponent on x."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "Example:  Following are three forms of " _
            & "the same quadratic equation:" & vbCrLf

        ' Each Half_Pos variable points at the line break that opens the blank line before a form,
        ' since each preceding append ended with vbCrLf.
        Half_Pos = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbTab & "General Form:" & vbTab & "y = 3 x"
        ' As in the formula entry, taking the length right after "x" puts the index directly on
        ' the exponent.
        exp2_Pos = rtbDefinition.TextLength
        rtbDefinition.Text &= "2 + 6 x - 45" & vbCrLf

        Half_Pos2 = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbTab & "Standard Form:" & vbTab & "y = 3 ( x + 1 )"
        exp2_Pos2 = rtbDefinition.TextLength
        rtbDefinition.Text &= "2 - 48" & vbCrLf

        ' The three forms agree: 3(x + 1)² - 48 expands to 3x² + 6x + 3 - 48, and 3(x + 5)(x - 3)
        ' to 3(x² + 2x - 15); both equal 3x² + 6x - 45.
        Half_Pos3 = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbTab & "Intercept Form:" & vbTab & "y = 3 ( x + 5 ) ( x - 3 )"

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Glossary_2.Definition_Font

        rtbDefinition.Select(0, NewTextStart)
        rtbDefinition.SelectionFont = Glossary_2.Definition_BoldFont

        rtbDefinition.Select(Half_Pos, 1)     'half-height line before general form
        rtbDefinition.SelectionFont = Glossary_2.HalfLine_Font

        rtbDefinition.Select(exp2_Pos, 1)     '2 in general form
        rtbDefinition.SelectionFont = Glossary_2.Exponent_Font6
        rtbDefinition.SelectionCharOffset = Glossary_2.Exponent_Offset

        rtbDefinition.Select(Half_Pos2, 1)     'half-height line before standard form
        rtbDefinition.SelectionFont = Glossary_2.HalfLine_Font

        rtbDefinition.Select(exp2_Pos2, 1)     '2 in standard form
        rtbDefinition.SelectionFont = Glossary_2.Exponent_Font6
        rtbDefinition.SelectionCharOffset = Glossary_2.Exponent_Offset

        rtbDefinition.Select(Half_Pos3, 1)     'half-height line before intercept form
        rtbDefinition.SelectionFont = Glossary_2.HalfLine_Font

        rtbDefinition.Select(exp2_Pos3, 1)     '2 in the definition
        rtbDefinition.SelectionFont = Glossary_2.Exponent_Font6
        rtbDefinition.SelectionCharOffset = Glossary_2.Exponent_Offset

        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' Describes the quartile split in four numbered steps, each opened by two line breaks that are
    ''' shrunk to the half-height font.
    ''' </summary>
    Private Sub lblQuartile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblQuartile.Click

        rtbDefinition.Text = "Quartile:  "

        Dim NewTextStart, median1_Pos, median2_Pos, median3_Pos, median4_Pos As Short

        NewTextStart = rtbDefinition.TextLength
        rtbDefinition.Text &= "1/4 of the data in the set being studied.  There are 4 quartiles; " _
            & "two are above the median, and two are below the median."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "The median marks the point between " _
            & "the two middle quartiles.  To get the separation point between the two upper (or lower) quartiles, do the following:"

        ' Each medianN_Pos is the first of the two breaks opening step N, and the later
        ' Select(pos, 2) covers both breaks.
        median1_Pos = rtbDefinition.TextLength
        ' Worked example of the steps: for 1 through 7 the median 4 is excluded, leaving halves
        ' 1-3 and 5-7, whose medians 2 and 6 are the 25th and 75th percentiles.
        rtbDefinition.Text &= vbCrLf & vbCrLf & "1. Order the data; then separate it into an upper half and a lower half.  " _
            & "If the original data set contains an odd number of elements, exlcude the median from both half sets."

        median2_Pos = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbCrLf & "2. The two lower quartiles are separated by the median of the lower set of data.  " _
            & "This point is also called the 25th percentile of the data."

        median3_Pos = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbCrLf & "3. The two upper quartiles are separated by the median of the upper set of data.  " _
            & "This point is also called the 75th percentile of the data."

        median4_Pos = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbCrLf & "4. The median is also called the 50th percentile of the data." & vbCrLf

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Glossary_2.Definition_Font

        rtbDefinition.Select(0, NewTextStart)
        rtbDefinition.SelectionFont = Glossary_2.Definition_BoldFont

        rtbDefinition.Select(median1_Pos, 2)     'half-height lines before item 1
        rtbDefinition.SelectionFont = Glossary_2.HalfLine_Font

        rtbDefinition.Select(median2_Pos, 2)     'half-height lines before item 2
        rtbDefinition.SelectionFont = Glossary_2.HalfLine_Font

        rtbDefinition.Select(median3_Pos, 2)     'half-height lines before item 3
        rtbDefinition.SelectionFont = Glossary_2.HalfLine_Font

        rtbDefinition.Select(median4_Pos, 2)     'half-height lines before item 4
        rtbDefinition.SelectionFont = Glossary_2.HalfLine_Font

        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' Plain entry; only the heading length is recorded.
    ''' </summary>
    Private Sub lblQuintile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblQuintile.Click

        rtbDefinition.Text = "Quintile:  "

        Dim NewTextStart As Short

        NewTextStart = rtbDefinition.TextLength
        rtbDefinition.Text &= "1/5 of the data in the set being studied.  There are 5 quintiles; " _
            & "two are above the median, two are below the median, and one centers on the median."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "To get the separation point between quintiles, first " _
                            & "order the data, then separate it into five sets of the same number of elements. " _
                            & "Each of these represents one quintile of data."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "The separation points between successive quintiles " _
            & "represent the 20th percentile, 40th percentile, 60th percentile and 80th percentile of the data set."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Glossary_2.Definition_Font
        rtbDefinition.Select(0, NewTextStart)
        rtbDefinition.SelectionFont = Glossary_2.Definition_BoldFont

        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' Form1.divideSign keeps the body font, so unlike the pi entries no index is recorded for it.
    ''' </summary>
    Private Sub lblQuotient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblQuotient.Click

        rtbDefinition.Text = "Quotient:  "

        Dim NewTextStart As Short

        NewTextStart = rtbDefinition.TextLength
        rtbDefinition.Text &= "The result obtained when dividing one item (number, expression, " _
                            & "etc.) by another item."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "For example, in the expression: 28 " & Form1.divideSign _
            & " 7 = 4, the quotient is 4.  Also, the dividend is 28 and " _
            & "the divisor is 7."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Glossary_2.Definition_Font
        rtbDefinition.Select(0, NewTextStart)
        rtbDefinition.SelectionFont = Glossary_2.Definition_BoldFont

        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' Form1.sqRootSign and Form1.cubeRootSign appear in the body but keep the body font; only the
    ''' heading is restyled.
    ''' </summary>
    Private Sub lblRadical_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRadical.Click

        rtbDefinition.Text = "Radical:  "

        Dim NewTextStart As Short

        NewTextStart = rtbDefinition.TextLength
        rtbDefinition.Text &= "the sign " & Chr(34) & " " & Form1.sqRootSign & " " & Chr(34) & ", indicating that a root is to be taken."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "If a number is shown in the crook of the radical, it indicates the " _
            & "root to be taken.  If no number is shown in the crook of the radical, " _
            & "a square root is to be taken."

        rtbDefinition.Text &= vbCrLf & vbCrLf & vbTab & "Example:  " & Form1.sqRootSign _
            & " 9  =  3   (square root)"

        rtbDefinition.Text &= vbCrLf & vbTab & "Example:  " & Form1.cubeRootSign _
            & " 8  =  2   (cube root)" & vbCrLf

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Glossary_2.Definition_Font
        rtbDefinition.Select(0, NewTextStart)
        rtbDefinition.SelectionFont = Glossary_2.Definition_BoldFont

        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' Plain two-paragraph entry with only the heading styled.
    ''' </summary>
    Private Sub lblRadius_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRadius.Click

        rtbDefinition.Text = "Radius:  "

        Dim NewTextStart As Short

        NewTextStart = rtbDefinition.TextLength
        rtbDefinition.Text &= "a line segment from the center of a circle " _
            & "to a point on the circle."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "Also:  The length of the " _
            & "line segment defined above."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Glossary_2.Definition_Font
        rtbDefinition.Select(0, NewTextStart)
        rtbDefinition.SelectionFont = Glossary_2.Definition_BoldFont

        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' Two Form1.infinity symbols are enlarged; each index is found by stepping back from a length
    ''' taken after the symbol was appended.
    ''' </summary>
    Private Sub lblRangeFunction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRangeFunction.Click

        rtbDefinition.Text = "Range of a Function:  "

        Dim NewTextStart, infinity_Pos, Last_infinity_Pos As Short

        NewTextStart = rtbDefinition.TextLength
        rtbDefinition.Text &= "the set of values of the dependent variable generated by values in " _
          & "the domain.  It is often represented by the variable " & Chr(34) _
          & "y" & Chr(34) & "." & vbCrLf & vbCrLf _
          & "The range of a function is often more restictive than the domain.  " _
          & "Look for a minimum or maximum in the graph of a curve to get its " _
          & "upper bound (greatest value) or lower bound (least value) " _
          & "respectively."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "If a curve extends upward " _
            & "without bound any place on the graph, the upper bound is " _
            & Form1.infinity

        ' Taken right after the sentence that ends in Form1.infinity, so infinity_Pos - 1 is that
        ' symbol.
        infinity_Pos = rtbDefinition.TextLength
        rtbDefinition.Text &= ".  Likewise, if a curve extends downward " _
            & "without bound any place on the graph, the lower bound is " _
            & " - " & Form1.infinity & "." & vbCrLf

        ' Nothing is appended after this; the text ends with the symbol, a period and a line break
        ' stored as one character, so the symbol is at Last_infinity_Pos - 3.
        Last_infinity_Pos = rtbDefinition.TextLength

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Glossary_2.Definition_Font
        rtbDefinition.Select(0, NewTextStart)
        rtbDefinition.SelectionFont = Glossary_2.Definition_BoldFont

        rtbDefinition.Select(infinity_Pos - 1, 1)     '1st infinity in text
        rtbDefinition.SelectionFont = Glossary_2.Definition_BigFont

        rtbDefinition.Select(Last_infinity_Pos - 3, 1)     '2nd infinity in text
        rtbDefinition.SelectionFont = Glossary_2.Definition_BigFont

        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' Plain entry for the statistical sense of range, kept separate from the function-range
    ''' handler above.
    ''' </summary>
    Private Sub lblRangeStatistical_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRangeStatistical.Click

        rtbDefinition.Text = "Range:  "

        Dim NewTextStart As Short

        NewTextStart = rtbDefinition.TextLength
        rtbDefinition.Text &= "in a set of values, the difference between the highest value in the " _
            & "set and the lowest value in the set.  The range is always a positive number."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "The range of a set of data is a statistical measure that " _
            & "gives some indication of how spread out the data are."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Glossary_2.Definition_Font
        rtbDefinition.Select(0, NewTextStart)
        rtbDefinition.SelectionFont = Glossary_2.Definition_BoldFont

        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' Plain entry; the ratio example needs no special font.
    ''' </summary>
    Private Sub lblRatio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRatio.Click

        rtbDefinition.Text = "Ratio:  "

        Dim NewTextStart As Short

        NewTextStart = rtbDefinition.TextLength
        rtbDefinition.Text &= "a relationship between two numbers, usually of the same " _
            & "type.  In notation, a colon is placed between the two values, which may " _
            & "be reduced to lowest terms."

        ' Worked ratio: dividing 6 mm and 18 mm by 6 gives 1:3, which is written as the fraction
        ' 1/3.
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Ratios generate fractions.  For " _
            & "example, the ratio of 6 mm to 18 mm is " & _
            " 1:3 " & " or " & " 1/3" & "."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Glossary_2.Definition_Font
        rtbDefinition.Select(0, NewTextStart)
        rtbDefinition.SelectionFont = Glossary_2.Definition_BoldFont

        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' Plain entry that refers the reader to the rational functions module; only the heading is
    ''' bold.
    ''' </summary>
    Private Sub lblRationalFunction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRationalFunction.Click

        rtbDefinition.Text = "Rational Function:  "

        Dim NewTextStart As Short

        NewTextStart = rtbDefinition.TextLength
        rtbDefinition.Text &= "a function that contains one or more fractions with polynomials " _
            & "in both the numerator and denominator."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "Rational functions have graphs with a number of " _
            & "interesting characteristics, including holes, vertical asymptotes, " _
            & "and horizontal asymptotes.  To find out more, check out the " & Chr(34) _
            & "Rational Functions" & Chr(34) & " module in this app."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Glossary_2.Definition_Font
        rtbDefinition.Select(0, NewTextStart)
        rtbDefinition.SelectionFont = Glossary_2.Definition_BoldFont

        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' A single Form1.pi gets Definition_PL_Font, located the same way as in the pseudo-random
    ''' entry.
    ''' </summary>
    Private Sub lblRationalNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRationalNumber.Click

        rtbDefinition.Text = "Rational Number:  "

        Dim NewTextStart, pi_Pos As Short

        NewTextStart = rtbDefinition.TextLength
        rtbDefinition.Text &= "a number that can be expressed as the ratio of two integers.  All rational " _
            & "numbers are also Real numbers."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "Rational numbers are basically Integers and fractions. " _
            & "In decimal form, their decimals either terminate or repeat.  " _
            & "The set of rational numbers exludes roots, such as " _
            & Form1.sqRootSign & "5, and trancendental numbers, such as "

        ' pi_Pos is the index of the pi appended next; the period that follows it is not restyled.
        pi_Pos = rtbDefinition.TextLength
        rtbDefinition.Text &= Form1.pi & "."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "The set of rational numbers is closed under addition, subtraction, " _
            & "multiplication, and division (by other than zero).  " _
            & "This means that any of these operations on rational numbers results" _
            & " in another rational number." & vbCrLf

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Glossary_2.Definition_Font
        rtbDefinition.Select(0, NewTextStart)
        rtbDefinition.SelectionFont = Glossary_2.Definition_BoldFont

        rtbDefinition.Select(pi_Pos, 1)     '"pi" in text
        rtbDefinition.SelectionFont = Glossary_2.Definition_PL_Font

        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' Plain three-paragraph entry; only the heading length is tracked.
    ''' </summary>
    Private Sub lblRealNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRealNumber.Click

        rtbDefinition.Text = "Real Number:  "

        Dim NewTextStart As Short

        NewTextStart = rtbDefinition.TextLength
        rtbDefinition.Text &= "any number on the number line.  That is, " _
            & "all integers and all numbers between the integers."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "Real numbers are made up " _
            & "of rational numbers and irrational numbers."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "The set of real numbers is closed " _
            & "under addition, subtraction, multiplication, and division (by other " _
            & "than zero).  This means that any of these operations on real numbers " _
            & "results in another real number."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Glossary_2.Definition_Font
        rtbDefinition.Select(0, NewTextStart)
        rtbDefinition.SelectionFont = Glossary_2.Definition_BoldFont

        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' Plain entry; the fraction examples are ordinary text.
    ''' </summary>
    Private Sub lblReciprocal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblReciprocal.Click

        rtbDefinition.Text = "Reciprocal:  "

        Dim NewTextStart As Short

        NewTextStart = rtbDefinition.TextLength
        rtbDefinition.Text &= "the multiplicative inverse of a number.  That is, " _
            & "the reciprocal of " & Chr(34) & "x" & Chr(34) _
            & " is " & Chr(34) & "1/x" & Chr(34) & "."

        ' Worked check: 3/4 × 4/3 = 12/12 = 1, and -2/5 × -5/2 = 10/10 = 1, so each pair are
        ' multiplicative inverses.
        rtbDefinition.Text &= vbCrLf & vbCrLf & "The reciprocal of a fractions flips " _
            & "it upside down.  For example, the reciprocal of 3/4 " _
            & "is 4/3 and the reciprocal of -2/5 is -5/2."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Glossary_2.Definition_Font
        rtbDefinition.Select(0, NewTextStart)
        rtbDefinition.SelectionFont = Glossary_2.Definition_BoldFont

        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' Plain entry covering two- and three-coordinate points; only the heading is styled.
    ''' </summary>
    Private Sub lblRectangularCoordinates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRectangularCoordinates.Click

        rtbDefinition.Text = "Rectangular Coordinates:  "

        Dim NewTextStart As Short

        NewTextStart = rtbDefinition.TextLength
        rtbDefinition.Text &= "in two dimensions, the coordinates ( x, y ) that identify " _
            & "a location on a plane."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "To plot a point, start at the origin.  " _
                            & "Then, the first coordinate tells you how far to move left or " _
                            & "right (in a straight line) on the graph and the second coordinate " _
                            & "tells you how far to move up or down (in a straight line) " _
                            & "to get to the desired location."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "If there is a third coordinate (e.g., z), the location " _
            & "of the point is in 3-dimensional space.  The third coordinate " _
            & "tells you how much further to move, this time in the z-direction, " _
            & "to get to the desired location." & vbCrLf

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Glossary_2.Definition_Font
        rtbDefinition.Select(0, NewTextStart)
        rtbDefinition.SelectionFont = Glossary_2.Definition_BoldFont

        btnCloseForm.Select()

    End Sub

End Class
