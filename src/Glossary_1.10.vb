' Shows a glossary definition in the rich text box rtbDefinition whenever one of the term labels
' is clicked, with one Click handler per term. Each handler replaces the box's text with the term
' heading, then appends the definition piece by piece, reading TextLength after chosen pieces to
' remember where an exponent, a subscript or a blank spacing line begins. Only once the text is
' complete does it style it: the whole box gets Definition_Font, the heading gets
' Definition_BoldFont, and the recorded positions get the exponent, subscript or half-line fonts
' and their character offsets. Symbols such as theta, pi and the square-root and not-equal signs
' come from Form1, and each handler ends by moving focus to btnCloseForm.
Partial Public Class Glossary_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the inverse-variation entry: heading, a sentence, the equation "y = k / x" set off by
    ''' a blank line above and below, and the condition on k.
    ''' </summary>
    Private Sub lblInverseVariation_Click(sender As System.Object, e As System.EventArgs) Handles lblInverseVariation.Click
        ' Assigning Text rather than appending discards whatever definition was shown before, so
        ' every handler starts from its heading alone.
        rtbDefinition.Text = "Inverse Variation:  "

        ' startItalic holds the heading length and is used below as the length of the bold
        ' selection; positions are Int16, so a definition must stay under 32,767 characters.
        Dim startItalic As Int16 = rtbDefinition.TextLength
        Dim startBoldface As Int16

        rtbDefinition.Text &= "describes a relationship between variables where when one changes, the other changes inversely and proportionately."
        rtbDefinition.Text &= vbNewLine & vbNewLine & "The form of an inverse variation relationship is:" & vbNewLine

        ' The text so far already ends with vbNewLine, so the line break appended next stands
        ' alone on its line, and startBoldface indexes that break.
        startBoldface = rtbDefinition.TextLength

        rtbDefinition.Text &= vbNewLine & vbTab & "y  =  k / x" & vbNewLine

        ' Same as startBoldface, for the blank line under the equation: the equation line ended
        ' with a break, so the next break appended forms an empty line.
        Dim startItalic_equation As Int16 = rtbDefinition.TextLength

        rtbDefinition.Text &= vbNewLine & vbTab & "where, k is a constant, and k " & Form1.notEqualSign & " 0" & vbNewLine

        ' The positions recorded above are final only once every piece is in place, so all styling
        ' waits until here; the base font goes on first so the narrower selections after it
        ' override it.
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        ' For this term the heading "Inverse Variation:  " is 20 characters, so the bold selection
        ' covers indexes 0 to 19, trailing spaces included.
        rtbDefinition.Select(0, startItalic)    ' select the first portion of text
        rtbDefinition.SelectionFont = Definition_BoldFont

        ' Selecting one character is enough: the blank line holds only this line break, so the
        ' font set on it governs that line's height.
        rtbDefinition.Select(startBoldface, 1)  ' select the first half line
        rtbDefinition.SelectionFont = HalfLine_Font

        rtbDefinition.Select(startItalic_equation, 1)  ' select the second half line
        rtbDefinition.SelectionFont = HalfLine_Font

        ' Focus ends on btnCloseForm after each definition is drawn, as in every handler below.
        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Builds the irrational-number entry, where the pi symbol and the closing "e" get their own
    ''' fonts.
    ''' </summary>
    Private Sub lblIrrationalNumber_Click(sender As System.Object, e As System.EventArgs) Handles lblIrrationalNumber.Click
        rtbDefinition.Text = "Irrational Number:  "

        Dim startItalic As Int16 = rtbDefinition.TextLength
        Dim middleItalic As Int16

        rtbDefinition.Text &= "a real number that cannot be expressed as the ratio of two integers."
        rtbDefinition.Text &= vbNewLine & vbNewLine & "Irrational numbers, when expressed in decimal form have decimals that do not end and do not repeat.  The set of irrational numbers inludes many roots, such as " & Form1.sqRootSign & "5, and trancendental numbers, such as "
        ' middleItalic is read just before Form1.pi is appended, so it indexes the pi symbol
        ' itself.
        middleItalic = rtbDefinition.TextLength
        rtbDefinition.Text &= Form1.pi & " and e."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, startItalic)    ' select the first portion of text
        rtbDefinition.SelectionFont = Definition_BoldFont

        rtbDefinition.Select(middleItalic, 1)  ' select the pi symbol
        rtbDefinition.SelectionFont = Definition_PL_Font

        ' With Form1.pi one character long, middleItalic+1 to +5 are " and ", so +6 is the "e"; a
        ' longer pi string would move this selection onto the wrong character.
        rtbDefinition.Select(middleItalic + 6, 1)  ' select the e at the end of the text
        rtbDefinition.SelectionFont = Definition_PL_ItalicFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Builds the Latin Hypercube entry: heading and two paragraphs, with only the heading styled
    ''' apart from the base font.
    ''' </summary>
    Private Sub lblLatinHypercube_Click(sender As System.Object, e As System.EventArgs) Handles lblLatinHypercube.Click
        rtbDefinition.Text = "Latin Hypecube Simulation:  "

        Dim startItalic As Int16 = rtbDefinition.TextLength

        rtbDefinition.Text &= "a variation on Monte Carlo simulation that substantially reduces the number of iterations required to develop theoretical probabilities."
        rtbDefinition.Text &= vbNewLine & vbNewLine & "In a Latin Hypercube simulation, like in a Monte Carlo simulation, a series of outcomes are simulated based on repeated trials with random numbers, and probabilities are estimated based on these outcomes.  The difference between the two is that Latin Hypercube simulation forces outcomes to occur at their theoretical rate of occurrence.  This is a great help in situations where some outcomes have very low theoretical probabilities." & vbNewLine

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, startItalic)    ' select the first portion of text
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Builds the LCM entry; the example holds because 12 = 2·2·3, 15 = 3·5 and 20 = 2·2·5, and
    ''' taking each prime at its highest power gives 4·3·5 = 60.
    ''' </summary>
    Private Sub lblLCM_Click(sender As System.Object, e As System.EventArgs) Handles lblLCM.Click
        rtbDefinition.Text = "Least Common Multiple (LCM):  "

        Dim startItalic As Int16 = rtbDefinition.TextLength
        rtbDefinition.Text &= "the smallest number that is a multiple of all of the numbers in question.  The LCM of the denominators of a set of fractions is the best common denominator to use when adding or subtracting fractions."
        rtbDefinition.Text &= vbNewLine & vbNewLine & "Example:  LCM ( 12,  15,  20 )  =  60"

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, startItalic)    ' select the first portion of text
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Builds the lemniscate entry, the densest in offsets: every exponent position is a recorded
    ''' marker plus a count in which each line break, tab and symbol is one character.
    ''' </summary>
    Private Sub lblLemniscate_Click(sender As System.Object, e As System.EventArgs) Handles lblLemniscate.Click
        rtbDefinition.Text = "Lemniscate of Bernoulli:  "

        Dim startItalic As Int16 = rtbDefinition.TextLength
        Dim startBoldface, secondPart, lineSegment, startExponent1a As Int16
        Dim startExponent2a As Int16

        rtbDefinition.Text &= "(from the Latin, meaning ""a pendant ribbon"").  A Lemniscate is the set of all points for which the product of the distances from two points (i.e., foci) which are 2c apart is c2."
        ' startBoldface is used only as startBoldface - 2: the paragraph ends "c2.", so -1 is the
        ' period and -2 is the "2".
        startBoldface = rtbDefinition.TextLength

        rtbDefinition.Text &= vbNewLine & vbNewLine & "The primary polar form of a Lemniscate is:" & vbNewLine
        ' secondPart indexes the break that opens the blank line above the polar equation; from it
        ' +1 is the tab, +2 "r", +3 its "2", and after "  =  a" the next "2" lands at +10.
        secondPart = rtbDefinition.TextLength

        rtbDefinition.Text &= vbNewLine & vbTab & "r2  =  a2 cos 2" & Form1.theta & vbNewLine
        ' The equation line ended with a break, so lineSegment indexes the break that forms the
        ' blank line under it.
        lineSegment = rtbDefinition.TextLength

        rtbDefinition.Text &= vbNewLine & "The value of ""a"" is defined in terms of the foci as follows:" & vbNewLine
        ' Same layout as the first equation, break then tab then "a", so startExponent1a + 3 is
        ' the "2" of "a2".
        startExponent1a = rtbDefinition.TextLength

        rtbDefinition.Text &= vbNewLine & vbTab & "a2  =  2 c2" & vbNewLine
        ' The "a2 = 2 c2" line ended with "2" and a break, so startExponent2a - 1 is that break
        ' and -2 the "2"; startExponent2a itself opens the blank line before the closing note.
        startExponent2a = rtbDefinition.TextLength

        rtbDefinition.Text &= vbNewLine & "For more information on the Lemnicate, please visit the ""Polar Coordinates"" module." & vbNewLine

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, startItalic)    ' select the first portion of text
        rtbDefinition.SelectionFont = Definition_BoldFont

        rtbDefinition.Select(startBoldface - 2, 1)  ' select the exponent 2 of "c2"
        rtbDefinition.SelectionFont = Exponent_Font6
        ' SelectionCharOffset acts on the same one-character selection as the font just set; both
        ' are set again for every exponent because each Select starts a fresh selection.
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        rtbDefinition.Select(secondPart, 1)  ' select the first half line
        rtbDefinition.SelectionFont = HalfLine_Font

        rtbDefinition.Select(secondPart + 3, 1)  ' select the exponent after the "r", then the exponent after the "a"
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(secondPart + 10, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        rtbDefinition.Select(lineSegment, 1)  ' select the second half line
        rtbDefinition.SelectionFont = HalfLine_Font

        rtbDefinition.Select(startExponent1a, 1)  ' select the third half line
        rtbDefinition.SelectionFont = HalfLine_Font

        rtbDefinition.Select(startExponent1a + 3, 1)  ' select the exponent after the "a"
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        rtbDefinition.Select(startExponent2a - 2, 1)  ' select the exponent after the "c"
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        rtbDefinition.Select(startExponent2a, 1)  ' select the fourth half line
        rtbDefinition.SelectionFont = HalfLine_Font

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Builds the like-terms entry, styling the two exponent "3"s in the first example and two
    ''' blank spacing lines.
    ''' </summary>
    Private Sub lblLikeTerms_Click(sender As System.Object, e As System.EventArgs) Handles lblLikeTerms.Click
        rtbDefinition.Text = "Like Terms:  "
        Dim startItalic As Int16 = rtbDefinition.TextLength

        Dim startBoldface, startLineSegment, endOfBoldface As Int16

        rtbDefinition.Text &= "terms that are exactly the same except for their coefficients.  Also called ""Similar Terms""."
        rtbDefinition.Text &= "Like terms can be added or subtracted by adding or subtracting their coefficients and leaving the rest of the term unchanged."
        ' Worked offsets for the exponents below: +0 and +1 are two breaks, "Examples: " fills +2
        ' to +11, the first "x" is +12 so its "3" is +13, and " y   and   8 x" carries on to put
        ' the second "3" at +28.
        startBoldface = rtbDefinition.TextLength

        rtbDefinition.Text &= vbNewLine & vbNewLine & "Examples: x3 y   and   8 x3 y   are like terms." & vbNewLine
        ' startLineSegment indexes the break forming the blank line between the first and second
        ' example.
        startLineSegment = rtbDefinition.TextLength

        rtbDefinition.Text &= vbNewLine & vbTab & " 2 x y z   and   -3 x y z    are like terms." & vbNewLine
        ' endOfBoldface indexes the break forming the blank line before the cosine example;
        ' nothing on that last example line is restyled, so "2" and theta stay at the base font.
        endOfBoldface = rtbDefinition.TextLength

        rtbDefinition.Text &= vbNewLine & vbTab & " 2 cos 2" & Form1.theta & "   and   6 cos 2" & Form1.theta & "   are like terms."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, startItalic)    ' select the first portion of text
        rtbDefinition.SelectionFont = Definition_BoldFont

        rtbDefinition.Select(startBoldface + 13, 1)  ' select the exponent after the first x
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(startBoldface + 28, 1)  ' select the exponent after the second x
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        rtbDefinition.Select(startLineSegment, 1)  ' select the first half line
        rtbDefinition.SelectionFont = HalfLine_Font

        rtbDefinition.Select(endOfBoldface, 1)  ' select the second half line
        rtbDefinition.SelectionFont = HalfLine_Font

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Builds the limacon entry, whose three blank spacing lines are found through three markers.
    ''' </summary>
    Private Sub lblLimaconOfPascal_Click(sender As System.Object, e As System.EventArgs) Handles lblLimaconOfPascal.Click
        rtbDefinition.Text = "Limacon of Pascal:  "
        Dim startItalic As Int16 = rtbDefinition.TextLength

        Dim startBoldface, lineSegment, finalLineSegment As Int16

        rtbDefinition.Text &= "(from the Latin, for ""snail"") geometrically, the Limacon is an epitrochoid with a = b."
        rtbDefinition.Text &= vbNewLine & vbNewLine & "The primary polar form of a Limacon is:" & vbNewLine
        ' startBoldface indexes the break that opens the blank line above the polar equation.
        startBoldface = rtbDefinition.TextLength

        ' No newline ends this equation, so lineSegment is the newline that ends it, and the blank
        ' line is the newline after it.
        rtbDefinition.Text &= vbNewLine & vbTab & "r  =  b + 2 a cos " & Form1.theta
        lineSegment = rtbDefinition.TextLength

        rtbDefinition.Text &= vbNewLine & vbNewLine & "Note that: if b = 0, the Limacon is a circle of radius a." & vbNewLine
        ' finalLineSegment indexes the break forming the blank line before the "if b = 2 a" case.
        finalLineSegment = rtbDefinition.TextLength

        ' This piece ends without a break and the next starts with two, so the blank line before
        ' the closing note keeps the base font.
        rtbDefinition.Text &= vbNewLine & vbTab & " if b = 2 a, the Limacon is a cardioid."
        rtbDefinition.Text &= vbNewLine & vbNewLine & "For more information on the Limacon of Pascal, please visit the ""Famous Curves"" module." & vbNewLine

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, startItalic)    ' select the first portion of text
        rtbDefinition.SelectionFont = Definition_BoldFont

        rtbDefinition.Select(startBoldface, 1)  ' select the first half line
        rtbDefinition.SelectionFont = HalfLine_Font

        rtbDefinition.Select(lineSegment + 1, 1)  ' select the second half line
        rtbDefinition.SelectionFont = HalfLine_Font

        rtbDefinition.Select(finalLineSegment, 1)  ' select the last half line
        rtbDefinition.SelectionFont = HalfLine_Font

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Builds the line entry: heading and two sentences, with no markers beyond the heading length.
    ''' </summary>
    Private Sub lblLine_Click(sender As System.Object, e As System.EventArgs) Handles lblLine.Click
        rtbDefinition.Text = "Line:  "
        Dim startItalic As Int16 = rtbDefinition.TextLength

        rtbDefinition.Text &= "a straight path that extends infinitely in both directions."

        rtbDefinition.Text &= vbNewLine & vbNewLine & "Given two points, there is only one line that can be constructed that contains the two points."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, startItalic)    ' select the first portion of text
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Builds the linear-combination entry; the two trailing breaks leave empty lines at the end,
    ''' which get the base font with the rest.
    ''' </summary>
    Private Sub lblLinearCombination_Click(sender As System.Object, e As System.EventArgs) Handles lblLinearCombination.Click
        rtbDefinition.Text = "Linear Combination:  "
        Dim startItalic As Int16 = rtbDefinition.TextLength

        rtbDefinition.Text &= "a linear combination of set of vectors is constructed by multiplying each of them by scalars (i.e., numbers) and adding the results."

        rtbDefinition.Text &= vbNewLine & vbNewLine
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, startItalic)    ' select the first portion of text
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Builds the linear-independence entry: heading and two paragraphs, only the heading set
    ''' apart.
    ''' </summary>
    Private Sub lblLinearlyIndependent_Click(sender As System.Object, e As System.EventArgs) Handles lblLinearlyIndependent.Click
        rtbDefinition.Text = "Linearly Independent:  "
        Dim startItalic As Int16 = rtbDefinition.TextLength

        rtbDefinition.Text &= "a set of vectors is linearly independent if it is not possible to construct any of them as a linear combination of the others."

        rtbDefinition.Text &= vbNewLine & vbNewLine & "Only linearly independent vectors are necessary to define a system, since any vectors that are not linearly independent can be constructed from the others."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, startItalic)    ' select the first portion of text
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Builds the local-maximum entry: heading and three paragraphs, only the heading set apart.
    ''' </summary>
    Private Sub lblLocalMaximum_Click(sender As System.Object, e As System.EventArgs) Handles lblLocalMaximum.Click
        rtbDefinition.Text = "Local Maximum:  "
        Dim startItalic As Int16 = rtbDefinition.TextLength

        rtbDefinition.Text &= "a point on a curve where function values for points to both the left and the right are both lower than at the given point."
        rtbDefinition.Text &= vbNewLine & vbNewLine & "Examples: the vertex of a quadratic function is either a local minimum or a local maximum, depending on the curve points up or down.  A third degree equation may have two local extrema, one a local maximum and one a local minimum."
        rtbDefinition.Text &= vbNewLine & vbNewLine & "At a local maximum, the slope of the curve for points immediately to the left is positive, and the slope of the curve for points immediately to the right is negative." & vbNewLine

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, startItalic)    ' select the first portion of text
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Builds the local-minimum entry, mirroring the local-maximum handler with "higher" and the
    ''' slope signs swapped.
    ''' </summary>
    Private Sub lblLocalMinimum_Click(sender As System.Object, e As System.EventArgs) Handles lblLocalMinimum.Click
        rtbDefinition.Text = "Local Minimum:  "
        Dim startItalic As Int16 = rtbDefinition.TextLength

        rtbDefinition.Text &= "a point on a curve where function values for points to both the left and the right are both higher than at the given point."
        rtbDefinition.Text &= vbNewLine & vbNewLine & "Examples: the vertex of a quadratic function is either a local minimum or a local maximum, depending on the curve points up or down.A third degree equation may have two local extrema, one a local maximum and one a local minimum."
        rtbDefinition.Text &= vbNewLine & vbNewLine & "At a local minimum, the slope of the curve for points immediately to the left is negative, and the slope of the curve for points immediately to the right is positive." & vbNewLine
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, startItalic)    ' select the first portion of text
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Builds the logarithm entry; each marker is read just before a digit is appended, so it
    ''' indexes that digit directly with no counting.
    ''' </summary>
    Private Sub lblLogarithm_Click(sender As System.Object, e As System.EventArgs) Handles lblLogarithm.Click
        rtbDefinition.Text = "Logarithm:  "
        Dim startItalic As Int16 = rtbDefinition.TextLength

        Dim base6Subscript, base6Superscript, base10Subscript, base10Superscript As Int16

        rtbDefinition.Text &= "the power to which a base number must be raised to obtain a given number.  Logarithms are essentially exponents."
        rtbDefinition.Text &= vbNewLine & vbNewLine & "Examples:     log"
        ' base6Subscript indexes the "6" written right after "log".
        base6Subscript = rtbDefinition.TextLength

        rtbDefinition.Text &= "6  ( 216 )  =  3      because       6"
        ' The text so far ends with the base "6", so base6Superscript indexes the "3" of "6 to the
        ' 3 = 216".
        base6Superscript = rtbDefinition.TextLength

        rtbDefinition.Text &= "3  =  216"
        rtbDefinition.Text &= vbNewLine & vbTab & "     log"
        base10Subscript = rtbDefinition.TextLength

        rtbDefinition.Text &= "10  ( 100 )  =  2     because     10"
        base10Superscript = rtbDefinition.TextLength

        rtbDefinition.Text &= "2  =  100"
        rtbDefinition.Text &= vbNewLine & vbNewLine & "In the above examples, the bases are 6 and 10."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, startItalic)    ' select the first portion of text
        rtbDefinition.SelectionFont = Definition_BoldFont

        rtbDefinition.Select(base6Subscript, 1)  ' select the subscript 6 after the first log
        rtbDefinition.SelectionFont = Exponent_Font6
        ' Subscripts and exponents share Exponent_Font6 and differ only in the character offset
        ' applied.
        rtbDefinition.SelectionCharOffset = Subscript_Offset
        rtbDefinition.Select(base6Superscript, 1)  ' select the superscript 3 after the 6
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        ' Length 2 because the base "10" has two digits; a length of 1 would leave the "0" at full
        ' size on the baseline.
        rtbDefinition.Select(base10Subscript, 2)  ' select the subscript 10 after the second log
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset
        rtbDefinition.Select(base10Superscript, 1)  ' select the superscript 2 after the 10
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Builds the logarithmic-equation entry; the shown solutions check out: 6 squared is 36 = x -
    ''' 2 gives x = 38, and x to the 5th = 32 gives x = 2.
    ''' </summary>
    Private Sub lblLogarithmicEquation_Click(sender As System.Object, e As System.EventArgs) Handles lblLogarithmicEquation.Click
        rtbDefinition.Text = "Logarithmic Equation:  "
        Dim startItalic As Int16 = rtbDefinition.TextLength

        Dim logX_1, logX_2, startBoldface_ex2 As Int16

        rtbDefinition.Text &= "an equation that contains a variable as a logarithm.  The variable could also be the base of the logarithm."
        rtbDefinition.Text &= vbNewLine & vbNewLine & "Examples:  log"
        ' logX_1 indexes the base "6" of the first example.
        logX_1 = rtbDefinition.TextLength

        rtbDefinition.Text &= "6  ( x - 2 )  =  2" & vbTab & "   (Solution:  x  =  38)"
        rtbDefinition.Text &= vbNewLine & vbTab & "  log"
        ' logX_2 indexes the base "x" of the second example.
        logX_2 = rtbDefinition.TextLength

        rtbDefinition.Text &= "x  32  =  5" & vbTab & "   (Solution:  x  =  2)" & vbNewLine
        ' startBoldface_ex2 indexes the break forming the blank line before the closing paragraph.
        startBoldface_ex2 = rtbDefinition.TextLength

        rtbDefinition.Text &= vbNewLine & "Logarithmic equations are typically solved by isolating the term with the variable as a logarithm and taking powers, using both sides as exponents." & vbNewLine

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, startItalic)    ' select the first portion of text
        rtbDefinition.SelectionFont = Definition_BoldFont

        rtbDefinition.Select(logX_1, 1)  ' select the subscript base in the first log example
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset

        rtbDefinition.Select(logX_2, 1)  ' select the subscript x in the second log example
        ' The letter base uses Exponent_Font7, while the digit base above uses Exponent_Font6.
        rtbDefinition.SelectionFont = Exponent_Font7
        rtbDefinition.SelectionCharOffset = Subscript_Offset

        rtbDefinition.Select(startBoldface_ex2, 1)  ' select the half line
        rtbDefinition.SelectionFont = HalfLine_Font
        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Builds the logarithmic-function entry, with the base "2" of "log2 x" lowered as a subscript.
    ''' </summary>
    Private Sub lblLogarithmicFunction_Click(sender As System.Object, e As System.EventArgs) Handles lblLogarithmicFunction.Click
        rtbDefinition.Text = "Logarithmic Function:  "
        Dim startItalic As Int16 = rtbDefinition.TextLength
        Dim logX As Int16

        rtbDefinition.Text &= "a function that contains a variable as a logarithm."
        rtbDefinition.Text &= vbNewLine & vbNewLine & "Example:     y  =  log2 x"
        ' logX is read right after "log2 x", so counting back -1 is "x", -2 the space and -3 the
        ' "2".
        logX = rtbDefinition.TextLength

        rtbDefinition.Text &= vbNewLine & vbNewLine & "The logarithmic function is the inverse of the exponential function."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, startItalic)    ' select the first portion of text
        rtbDefinition.SelectionFont = Definition_BoldFont

        rtbDefinition.Select(logX - 3, 1)  ' select the subscript 2 in "log2 x"
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Builds the logarithmic-spiral entry, where the exponent is the two characters "b" and theta.
    ''' </summary>
    Private Sub lblLogarithmicSpiral_Click(sender As System.Object, e As System.EventArgs) Handles lblLogarithmicSpiral.Click
        rtbDefinition.Text = "Logarithmic Spiral :  "
        Dim startItalic As Int16 = rtbDefinition.TextLength
        Dim startBoldface, exponent_1a As Int16

        rtbDefinition.Text &= "a set of points such that a) the length of a segment from the center to the curve increases exponentially, and b) the segment meets the curve at the same angle at every point of intersection.  Also called the ""Equiangular Spiral""."
        rtbDefinition.Text &= vbNewLine & vbNewLine & "The primary polar form of a Logarithmic Spiral is:" & vbNewLine
        startBoldface = rtbDefinition.TextLength

        ' No newline is appended after this equation, so exponent_1a is the first of the two
        ' newlines that follow, and the blank line is the second.
        rtbDefinition.Text &= vbNewLine & vbTab & "r  =  a e b" & Form1.theta
        exponent_1a = rtbDefinition.TextLength

        rtbDefinition.Text &= vbNewLine & vbNewLine & "Note that if b = 0, the Logarithmic Spiral becomes a circle of radius a."
        rtbDefinition.Text &= vbNewLine & vbNewLine & "For more information on the Logarithmic Spiral , please visit the ""Famous Curves"" module." & vbNewLine
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, startItalic)    ' select the first portion of text
        rtbDefinition.SelectionFont = Definition_BoldFont

        rtbDefinition.Select(startBoldface, 1)  ' select the first half line
        rtbDefinition.SelectionFont = HalfLine_Font

        ' Trace: +0 break, +1 tab, "r  =  a e " fills +2 to +11, so +12 is "b" and, with
        ' Form1.theta one character, +13 is theta; length 2 sets both as one exponent.
        rtbDefinition.Select(startBoldface + 12, 2)  ' select the exponent after the e
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        rtbDefinition.Select(exponent_1a + 1, 1)  ' select the second half line
        rtbDefinition.SelectionFont = HalfLine_Font

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Builds the LCD entry; 12 is the smallest number that 3, 4 and 6 all divide, which the note
    ''' confirms by rewriting each fraction over 12.
    ''' </summary>
    Private Sub lblLowestCommonDenominator_Click(sender As System.Object, e As System.EventArgs) Handles lblLowestCommonDenominator.Click
        rtbDefinition.Text = "Lowest Common Denominator (LCD):  "
        Dim startItalic As Int16 = rtbDefinition.TextLength
        Dim startBoldFace As Int16

        rtbDefinition.Text &= "the smallest number that is a multiple of all of the dnominators in question.  The LCD is the best common denominator to use when adding or subtracting fractions."
        rtbDefinition.Text &= vbNewLine & vbNewLine & "Example:" & vbTab & "The LCD for 1/3, 3/4 and 5/6 is 12." & vbNewLine
        ' startBoldFace indexes the break forming the blank line before the note.
        startBoldFace = rtbDefinition.TextLength

        rtbDefinition.Text &= vbNewLine & vbTab & "Note that 1/3 = 4/12, 3/4 = 9/12 and 5/6 = 10/12."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, startItalic)    ' select the first portion of text
        rtbDefinition.SelectionFont = Definition_BoldFont

        rtbDefinition.Select(startBoldFace, 1)  ' select the half line
        rtbDefinition.SelectionFont = HalfLine_Font

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Builds the lowest-terms entry; in the example, 12/15 divided through by their common factor
    ''' 3 gives 4/5.
    ''' </summary>
    Private Sub lblLowestTerms_Click(sender As System.Object, e As System.EventArgs) Handles lblLowestTerms.Click
        rtbDefinition.Text = "Lowest Terms:  "
        Dim startItalic As Int16 = rtbDefinition.TextLength

        rtbDefinition.Text &= "the form of a fraction or ratio that has all common prime factors removed."
        rtbDefinition.Text &= vbNewLine & vbNewLine & "When a fraction is in lowest terms, the numerator and denominator are relatively prime."
        rtbDefinition.Text &= vbNewLine & vbNewLine & "Example:  12/15  reduces to  4/5  in lowest terms by removing the common prime factor of 3 from both the numerator and denominator.  Note that 4 and 5 are relatively prime."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, startItalic)    ' select the first portion of text
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    Private Sub lblLognormalCurve_Click(sender As System.Object, e As System.EventArgs) Handles lblLognormalDistribution.Click

    End Sub

    Private Sub lblHyperbolicFunctions_Click(sender As System.Object, e As System.EventArgs) Handles lblHyperbolicFunctions.Click

    End Sub

    Private Sub lblGammaFunction_Click(sender As System.Object, e As System.EventArgs) Handles lblGammaFunction.Click

    End Sub

    Private Sub lblBinomialDistribution_Click(sender As System.Object, e As System.EventArgs) Handles lblBinomialDistribution.Click

    End Sub

    Private Sub lblBernoulliDistribution_Click(sender As System.Object, e As System.EventArgs) Handles lblBernoulliDistribution.Click

    End Sub

End Class
