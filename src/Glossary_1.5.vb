' Each click handler below shows one glossary entry in the rich text box rtbDefinition. Every
' handler works in the same order. First it builds the whole entry by appending to Text, using
' TextLength to note the character positions it will format later. Then it puts Definition_Font on
' everything and Definition_BoldFont on the heading. Where needed, it adds a small raised font for
' exponent digits or a reduced font on blank line breaks. Formatting must wait until the last
' append, because replacing Text rebuilds the content and drops earlier formatting; theta resolves
' through this import, as the qualified Form1.theta in the cylindrical coordinates entry shows.
Imports BasicAlgebra.Form1

Partial Public Class Glossary_1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Shows the conjugate entry using only the base and bold fonts, so the heading length is the
    ''' only offset it needs.
    ''' </summary>
    Private Sub lblConjugate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblConjugate.Click
        'CONJUGATE

        rtbDefinition.Text = "Conjugate:  "
        ' TextLength is read right after the heading is assigned, so it marks where bold ends.
        ' "Conjugate:  " is 12 characters, so Select(0, 12) bolds the word, the colon and both
        ' trailing spaces. As a Short, the offset holds lengths up to 32767.
        Dim EndOfHeading As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "a conjugate of a complex number has the same real component, but the opposite sign on the imaginary component of the number."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Example:  the complex numbers   ""a + b i   and   ""a - b i""    are conjugates of each other."

        ' The base font goes on first and the bold heading second; reversing these steps would let
        ' SelectAll overwrite the bold range.
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, EndOfHeading)
        rtbDefinition.SelectionFont = Definition_BoldFont

        ' Moving focus to the close button takes it off the rich text box, whose last selection is
        ' still the bold heading range.
        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' Same heading-then-body pattern; the explanatory paragraph is joined with line continuations,
    ''' so it is a single append.
    ''' </summary>
    Private Sub lblConsistentEquations_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblConsistentEquations.Click

        'CONSISTENT EQUATIONS

        rtbDefinition.Text = "Consistent Equations:  "
        Dim EndOfHeading As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "a set of equations that has one or more solutions."
        rtbDefinition.Text &= vbCrLf & vbCrLf _
            & "In two dimensions, consistent equations represent lines that either intersect or are the same line.  In three dimensions, they represent planes and/or lines that intersect, that have one containing the other or that are the same."


        ' Only two fonts apply here, so the blank line between the paragraphs keeps the full
        ' base-font height.
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, EndOfHeading)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' The example equation here is plain text with no raised digits, so only the heading and body
    ''' fonts are applied.
    ''' </summary>
    Private Sub lblConstant_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblConstant.Click
        'CONSTANT

        rtbDefinition.Text = "Constant:  "
        Dim EndOfHeading As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "in an equation, a constant is a value that is not multiplied by any variable."
        ' The two line breaks leave one blank line before the example; that blank line keeps the
        ' base font, unlike entries that shrink it.
        rtbDefinition.Text &= vbcrlf & vbCrLf & "Example:  in the equation   3x  +  4y  =  6,   the number 6 is a constant."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, EndOfHeading)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Shows a definition and one explanatory paragraph, both in the base font after the heading.
    ''' </summary>
    Private Sub lblContinuous_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblContinuous.Click
        'CONTINUOUS

        rtbDefinition.Text = "Continuous:  "
        Dim EndOfHeading As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "A property of a curve where arbitrarily small changes in input values result in correspondingly small changes in output values."
        ' The parentheses only group the concatenation; the appended text is the same without
        ' them.
        rtbDefinition.Text &= (vbCrLf & vbCrLf _
               & "Continuity in a curve can be seen as smooth flow in the graph of the curve.  If the graph shows a gap or hole in the curve, the curve is not continuous at that point.")

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, EndOfHeading)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' Single-sentence body with no second paragraph, so the text needs only one append after the
    ''' heading.
    ''' </summary>
    Private Sub lblCorollary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCorollary.Click
        'COROLLARY

        rtbDefinition.Text = "Corollary:  "
        Dim EndOfHeading As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "a theorem that relates to another theorem and can be easily proved, given the original theorem."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, EndOfHeading)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' Builds a tab-aligned table of cosine values. The first row follows "Examples:" and one tab,
    ''' while each later row starts with two tabs, so the rows line up only as far as the tab stops
    ''' allow.
    ''' </summary>
    Private Sub lblCosine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCosine.Click
        'COSINE

        rtbDefinition.Text = "Cosine:  "
        Dim EndOfHeading As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "a trigonometric function that, in a right triangle, relates the length of the side adjacent to an angle to the length of the triangle's hypotenuse.  Generally abbreviated as ""cos""."
        ' degreeSign and sqRootSign are inserted as ordinary characters; no offsets are recorded
        ' because none of these characters get special formatting.
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Examples:" & vbTab & "cos ( 0" & degreeSign & " )  =  1"
        rtbDefinition.Text &= vbCrLf & vbTab & vbTab & "cos ( 30" & degreeSign & " )  =  ( " _
                           & sqRootSign & "3 ) / 2"
        rtbDefinition.Text &= vbCrLf & vbTab & vbTab & "cos ( 45" & degreeSign & " )  =  ( " _
                           & sqRootSign & "2 ) / 2"
        rtbDefinition.Text &= vbCrLf & vbTab & vbTab & "cos ( 60" & degreeSign & " )  =  1/2"
        rtbDefinition.Text &= vbCrLf & vbTab & vbTab & "cos ( 90" & degreeSign & " )  =  0"

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, EndOfHeading)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' Counting-number entry: a definition plus a listed sequence, with only heading and base
    ''' fonts.
    ''' </summary>
    Private Sub lblCountingNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCountingNumber.Click
        'COUNTING NUMBERS

        rtbDefinition.Text = "Counting Number:  "
        Dim EndOfHeading As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "the number 1 and each successive value obtained by adding 1 repeatedly.  Referred to as counting numbers because these are the numbers we first learn when learning how to count."
        rtbDefinition.Text &= vbCrLf & vbCrLf _
            & "Counting numbers are:  1,  2,  3,  4,  5,  6,  7,  ...   They are also referred to as Natural Numbers."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, EndOfHeading)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' Lays out the equation 3/x = x/27 over three text lines of spaces and dashes, then solves it.
    ''' The only special formatting is one raised exponent digit in "81  =  x2".
    ''' </summary>
    Private Sub lblCrossMultiplication_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCrossMultiplication.Click
        'CROSS MULTIPLICATION

        rtbDefinition.Text = "Cross Multiplication:  "
        Dim EndOfHeading As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "when two fractions are set equal to each other, cross multiplication is process of multiplying the numerator of each fraction by the denominator of the other, and setting the results equal to each other."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Cross multiplication is simply a shortcut to a two-step process, where each side of the equation is multiplied by a fraction equal to the denominator of one side divided by itself.  Doing this for each side would generate the two steps that are shortened to a single step by cross multiplication."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "The following example illustrates the use of cross multiplication to find the geometric mean of 3 and 27:" & vbCrLf
        ' These three appends draw the two fractions side by side; their alignment comes from tabs
        ' and spaces, not from any table structure.
        rtbDefinition.Text &= vbCrLf & vbTab & "  3          x"
        rtbDefinition.Text &= vbCrLf & vbTab & "------  =  ------"
        rtbDefinition.Text &= vbCrLf & vbTab & "  x         27"
        rtbDefinition.Text &= vbCrLf & vbCrLf & vbTab & "3 " & multSign & " 27  =  x " _
                & multSign & " x"
        rtbDefinition.Text &= vbCrLf & vbCrLf & vbTab & "81  =  x2"
        ' The offset is taken after "x2" has been appended, so the exponent digit is the character
        ' just before it.
        Dim IndexOfExponent As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbCrLf & vbTab _
                & plusMinusSign & " 9  =  x" & vbCrLf

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, EndOfHeading)
        rtbDefinition.SelectionFont = Definition_BoldFont

        ' IndexOfExponent - 1 selects the "2" of "x2". The smaller font and the vertical shift
        ' must both be set while this one-character selection is current; a later Select would
        ' move them elsewhere.
        rtbDefinition.Select(IndexOfExponent - 1, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Cube-root entry whose example raises the "3" in "4 cubed = 64".
    ''' </summary>
    Private Sub lblCubeRoot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCubeRoot.Click
        'CUBE ROOT

        rtbDefinition.Text = "Cube Root:  "
        Dim EndOfHeading As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "the number or expression that, when cubed, results in the starting value.  Note that ""cubed"" means taken to the third power."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Example:   " & cubeRootSign & " 64  =  4   because   4"
        ' The offset is taken before "3  =  64" is appended, so it indexes that string's first
        ' character. Select(IndexOfExponent, 1) then raises the "3" with no -1 adjustment, unlike
        ' the cross-multiplication entry.
        Dim IndexOfExponent As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "3  =  64"

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, EndOfHeading)
        rtbDefinition.SelectionFont = Definition_BoldFont

        rtbDefinition.Select(IndexOfExponent, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Three digits are raised here: one in the definition text and two in the example polynomial.
    ''' Each digit's position is recorded just before the append that begins with it.
    ''' </summary>
    Private Sub lblCubicFunction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCubicFunction.Click
        'CUBIC FUNCTION

        rtbDefinition.Text = "Cubic Function:  "
        Dim EndOfHeading As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "a polynomial of third degree; i.e., one containing a term of x"
        ' The offset points to the "3" that starts the next append, giving "x cubed" in the
        ' definition sentence.
        Dim indexOfExponent As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "3 but no term with a higher exponent on x."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Example:   y = 2 x"
        ' The offset points to the "3" of "2 x3" in the example.
        Dim secondExponent As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "3 - 3 x"
        ' The offset points to the "2" of "3 x2"; the "4x" and "7" that follow stay in the base
        ' font.
        Dim lastExponent As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "2 + 4x - 7"

        rtbDefinition.SelectAll()

        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, EndOfHeading)
        rtbDefinition.SelectionFont = Definition_BoldFont

        ' The three superscript blocks are identical except for their start index. Each Select
        ' replaces the previous selection, so every font and offset pair must stay together.
        rtbDefinition.Select(indexOfExponent, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        rtbDefinition.Select(secondExponent, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        rtbDefinition.Select(lastExponent, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Curvature entry: definition and one explanatory paragraph, with no raised or shrunk
    ''' characters.
    ''' </summary>
    Private Sub lblCurvature_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCurvature.Click
        'CURVATURE

        rtbDefinition.Text = "Curvature:  "
        Dim EndOfHeading As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "the rate of change in the angle of a tangent to a curve at a point on the curve."
        rtbDefinition.Text &= (vbCrLf & vbCrLf _
               & "Curvature is generally first encountered in Calculus where derivatives of curves are studied as rates of change of the values of a function.")

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, EndOfHeading)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Curve entry: definition and one explanatory paragraph, formatted like the other plain
    ''' entries.
    ''' </summary>
    Private Sub lblCurve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCurve.Click
        'CURVE

        rtbDefinition.Text = "Curve:  "
        Dim EndOfHeading As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "any mathematical expression that can be plotted on a graph as a series of (typically, continuous) points."
        rtbDefinition.Text &= (vbCrLf & vbCrLf _
               & "The notion of a curve is very broad, and generally encompasses lines and other plots that may be discontiuous at various locations on the graph.  If you can see it on a graph, and it is not just a set of discontinuous points, it is safe to refer to it as a curve.")

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, EndOfHeading)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' The cycloid parametric equations are set off by a reduced-height blank line above the x
    ''' equation.
    ''' </summary>
    Private Sub lblCycloid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCycloid.Click
        'CYCLOID

        rtbDefinition.Text = "Cycloid:  "
        Dim EndOfHeading As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "The cycloid can be constructed by rolling a circle along a straight line (e.g., the x-axis).  The path made by a point, P, on the circle, as the circle rolls along, is the cycloid curve."
        rtbDefinition.Text &= vbcrlf & vbcrlf & "The cycloid is a very interesting curve, being the solution to both the Tautochrone Problem and the Brachistochrone Problem."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "The primary polar form of a Cycloid is expressed as a set of parametric equations:" & vbCrLf
        ' XLine is read after the break that ends the sentence, so the character at XLine is the
        ' first break of the next append, which is the blank line above "x  =". HalfLine_Font on
        ' that single character sets the height of the blank line; it does not change any visible
        ' text.
        Dim XLine As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbTab & "x  =  a ( " _
                & theta & " - sin " & theta & " )"
        ' The trailing break plus the leading break of the next append leave a full-height blank
        ' line before the closing sentence.
        rtbDefinition.Text &= vbCrLf & vbTab & "y  =  a ( 1 - cos " & theta & " )" & vbCrLf
        rtbDefinition.Text &= vbCrLf & "For more information on the Cycloid, please visit the ""Famous Curves"" module." & vbCrLf

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, EndOfHeading)
        rtbDefinition.SelectionFont = Definition_BoldFont

        rtbDefinition.Select(XLine, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' The explanation lines are indented with ten spaces and broken with hard line breaks, so
    ''' their wrapping is fixed in the text; only the heading gets special formatting.
    ''' </summary>
    Private Sub lblCylindricalCoordinates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCylindricalCoordinates.Click
        'CYLINDRICAL COORDINATES

        rtbDefinition.Text = "Cylindrical Coordinates:  "
        Dim EndOfHeading As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "a 3-dimensional coordinate system that identifies a point in space using two-dimensional polar coordinates to define a location in the xy-plane and a z-coordinate to define a distance perpendicular to that plane."
        ' Form1.theta names the same member that the other entries reach unqualified through the
        ' import.
        rtbDefinition.Text &= vbCrLf & vbCrLf & "The coordinates are generally shown as (r, " _
                & Form1.theta & ", z)." & vbCrLf
        rtbDefinition.Text &= vbCrLf & "          " _
                & "r is the magnitude of the segment from the origin to" & vbCrLf _
                & "          " _
                & "the point in the xy-plane directly beneath the point" & vbCrLf _
                & "          " & "being defined." & vbCrLf
        rtbDefinition.Text &= vbCrLf & "          " _
                & Form1.theta & " is the counter-clockwise angle between the x-axis" & vbCrLf _
                & "          " _
                & "and the line in the xy-plane containing the origin and" & vbCrLf _
                & "          " & "the point directly beneath the point being defined." & vbCrLf
        rtbDefinition.Text &= vbCrLf & "          " _
                & "z is perpendicular distance from the xy-plane to the" & vbCrLf _
                & "          " _
                & "point being defined.  Note that z is defined exactly" & vbcrlf _
                & "          " & "as it is for Cartesian Coordinates."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "See the ""3D Polar Coordinates"" module in the ""Polar Coordinates"" section of this app for more information on cylindrical coordinates, including an illustration of how they are defined." & vbCrLf

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, EndOfHeading)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Decay entry: one-sentence body with heading and base fonts only.
    ''' </summary>
    Private Sub lblDecay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDecay.Click
        'DECAY

        rtbDefinition.Text = "Decay:  "
        Dim EndOfHeading As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "the gradual eroding or wearing away of something, as in the reduction in the energy of a radioactive substance over time."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, EndOfHeading)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Decimal-number entry. Each example row after the first starts with a tab, and the final
    ''' mixed-number example starts at the margin after a blank line.
    ''' </summary>
    Private Sub lblDecimal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDecimal.Click
        'DECIMAL NUMBER

        rtbDefinition.Text = "Decimal Number:  "
        Dim EndOfHeading As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "a number where the fractional part is expressed as a series of digits representing parts of successive powers of 1/10."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Examples: 0.1  =  1/10"
        rtbDefinition.Text &= vbCrLf & vbTab & "0.01  =  1/100"
        rtbDefinition.Text &= vbCrLf & vbTab & "0.001  =  1/1,000"
        rtbDefinition.Text &= vbCrLf & vbTab & "0.0001  =  1/10,000"
        rtbDefinition.Text &= vbCrLf & vbCrLf & "21.324  =  21 + ( 324 / 1,000 )" & vbCrLf

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, EndOfHeading)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Has the most offset arithmetic in this file. One recorded position per line is combined with
    ''' fixed distances to find every exponent digit, and three blank lines are shrunk.
    ''' </summary>
    Private Sub lblDegreePolynomial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDegreePolynomial.Click
        'DEGREE OF A POLYNOMIAL

        rtbDefinition.Text = "Degree of a Polynomial:  "
        Dim EndOfHeading As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "In a polynomial of one variable, the degree is the largest exponent on any of the terms.  In a polynomial with multiple variables, add the exponents of the variables in each term, and take the largest of these values to get the degree."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Examples:    x"
        ' firstExponent is the "6" of "x6". In "6  +  3 x3  -  2 x2  +  7", +9 lands on the "3" of
        ' "x3" and +18 on the "2" of "x2". Changing any spacing in that string moves these
        ' targets.
        Dim firstExponent As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "6  +  3 x3  -  2 x2  +  7" & vbTab & "degree = 6" & vbcrlf
        ' secondLine is read after this line's trailing break, so the character there is the break
        ' that opens the blank line. Counting each break as one character, as the rich text box
        ' stores it, +1 is the tab, +2 to +5 are spaces and +6 is "x".
        Dim secondLine As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbTab & "    x3 y2  -  x2 y  +  y2  +  2" & vbTab & "degree = 5" & vbCrLf
        ' Like secondLine, this marks the blank line before the "x  -  3" row.
        Dim thirdLine As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbTab & "    x  -  3" & vbTab & vbTab & _
                               vbTab & "degree = 1" & vbCrLf
        ' Marks the blank line before the constant row "6", whose degree is 0.
        Dim fourthLine As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbTab & "    6" & vbTab & vbTab & _
                               vbTab & "degree = 0" & vbCrLf

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, EndOfHeading)
        rtbDefinition.SelectionFont = Definition_BoldFont

        rtbDefinition.Select(firstExponent, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        rtbDefinition.Select(firstExponent + 9, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        rtbDefinition.Select(firstExponent + 18, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        ' A reduced font on the blank line's break character narrows the gap between example rows
        ' without touching the row text.
        rtbDefinition.Select(secondLine, 1)
        rtbDefinition.SelectionFont = QuarterLine_Font

        ' In "    x3 y2  -  x2 y  +  y2  +  2", the offsets from secondLine +7, +10, +17 and +26
        ' land on the digits of x3, y2, x2 and the second y2 respectively.
        rtbDefinition.Select(secondLine + 7, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        rtbDefinition.Select(secondLine + 10, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        rtbDefinition.Select(secondLine + 17, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        rtbDefinition.Select(secondLine + 26, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        ' The last two rows contain no exponents, so only their leading blank lines are shrunk.
        rtbDefinition.Select(thirdLine, 1)
        rtbDefinition.SelectionFont = QuarterLine_Font

        rtbDefinition.Select(fourthLine, 1)
        rtbDefinition.SelectionFont = QuarterLine_Font

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Deltoid entry: parametric equations set off by a half-height blank line, like the cycloid
    ''' entry.
    ''' </summary>
    Private Sub lblDeltoid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDeltoid.Click
        'DELTOID

        rtbDefinition.Text = "Deltoid:  "
        Dim EndOfHeading As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "a hypocycloid with three cusps.  Also called the tricuspid."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "The primary polar form of a Deltoid is expressed as a set of parametric equations:" & vbCrLf
        ' The character at XLine is the break that opens the blank line above "x  =", and this is
        ' what HalfLine_Font shrinks.
        Dim XLine As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbTab & "x  =  2a cos " & theta _
                & " + a cos 2" & theta
        rtbDefinition.Text &= vbCrLf & vbTab & "y  =  2a sin " & theta _
                & " - a sin 2" & theta & vbCrLf
        rtbDefinition.Text &= vbCrLf & "For more information on the Deltoid, please visit the ""Famous Curves"" module."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, EndOfHeading)
        rtbDefinition.SelectionFont = Definition_BoldFont

        rtbDefinition.Select(XLine, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Here the heading itself ends with a line break, so the theorem starts on its own line. The
    ''' raised digits are the two "n" exponents in z to the n equals r to the n.
    ''' </summary>
    Private Sub lblDeMoivresTheorem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDeMoivresTheorem.Click
        'DeMOIVRE'S THEOREM

        rtbDefinition.Text = "DeMoivre's Theorem:  " & vbCrLf
        ' EndOfHeading counts the heading's trailing break, so the bold range covers that break
        ' and the character at EndOfHeading is the next break, the blank line.
        Dim EndOfHeading As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & "If  z  =  r ( cos " & theta _
            & "  +  i sin " & theta & " ) is a Complex Number, then ..." & vbCrLf
        ' firstLine and secondLine bracket exactly the one break appended between them, so
        ' Select(firstLine, secondLine - firstLine) has length 1 and shrinks only that blank line.
        Dim firstLine As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf
        Dim secondLine As Short = rtbDefinition.TextLength
        ' After this append, secondLine + 1 is the "n" in "zn", and thirdLine marks the "n" that
        ' starts the next append.
        rtbDefinition.Text &= "zn  =  r"
        Dim thirdLine As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "n [ cos (n" & theta & ")  +  i sin (n" _
                & theta & ") ]"
        rtbDefinition.Text &= vbCrLf & vbCrLf & "DeMoivre's Theorem is very handy in taking powers of complex numbers.  In words it says: if a complex number is expressed in polar form, then the n-th power of that number has a magnitude equal to the n-th power of the magnitude of the original number, and an angle n times the angle of the original number."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, EndOfHeading)
        rtbDefinition.SelectionFont = Definition_BoldFont

        ' This shrinks the blank line between the heading and the "If z = ..." sentence; it is a
        ' different break from the one shrunk just after it.
        rtbDefinition.Select(EndOfHeading, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        rtbDefinition.Select(firstLine, secondLine - firstLine)
        rtbDefinition.SelectionFont = HalfLine_Font

        rtbDefinition.Select(secondLine + 1, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        rtbDefinition.Select(thirdLine, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Denominator entry: a definition and one remark paragraph, heading and base fonts only.
    ''' </summary>
    Private Sub lblDenominator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDenominator.Click
        'DENOMINATOR

        rtbDefinition.Text = "Denominator:  "
        Dim EndOfHeading As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "in a fraction, the number under the horizontal line."
        rtbDefinition.Text &= ( _
            vbCrLf & vbCrLf _
            & "The denominator is the number being divided into the numerator.  The denominator cannot be zero.")

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, EndOfHeading)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Dependent-equations entry: definition, then a paragraph on removing dependent equations from
    ''' a system.
    ''' </summary>
    Private Sub lblDependentEquations_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDependentEquations.Click
        'DEPENDENT EQUATIONS

        rtbDefinition.Text = "Dependent Equations:  "
        Dim EndOfHeading As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "a set of equations, at least one of which is a linear combination of the others.  A linear combination of equations is the sum of equations multiplied by scalars."
        ' The leading empty string adds nothing; the two breaks begin the second paragraph.
        rtbDefinition.Text &= "" & vbCrLf & vbCrLf & "If a system (i.e., set) of equations is dependent, then one or more of them can be eliminated without affecting the solutions of the system."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, EndOfHeading)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Dependent-variable entry: definition and one paragraph, with no special characters.
    ''' </summary>
    Private Sub lblDependentVariable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDependentVariable.Click
        'DEPENDENT VARIABLE

        rtbDefinition.Text = "Dependent Variable:  "
        Dim EndOfHeading As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "the variable whose value depends on the input variable and a rule.  It is the output variable, and is often represented by the variable ""y""."
        rtbDefinition.Text &= (vbCrLf & vbCrLf _
               & "The dependent variable should always be represented on the vertical axis, whether this axis is called the y-axis or has some other name.")

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, EndOfHeading)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Descartes' rule entry: the heading is followed directly by two breaks, so the numbered rules
    ''' start a paragraph below and the bold range covers only the heading text.
    ''' </summary>
    Private Sub lblDescartesRuleOfSigns_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDescartesRuleOfSigns.Click
        'DESCARTES' RULE OF SIGNS

        rtbDefinition.Text = "Descartes' Rule of Signs:  "
        Dim EndOfHeading As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= (vbCrLf & vbCrLf _
               & "If the terms of a polynomial in one variable are arranged in decreasing order by degree, then:")
        rtbDefinition.Text &= (vbCrLf & vbCrLf _
               & "1. the number of positive real zeros is equal to the number of sign changes in f(x), or an even number less than the number of sign changes in f(x).")
        rtbDefinition.Text &= (vbCrLf & vbCrLf _
               & "2. the number of negative real zeros is equal to the number of sign changes in f(-x), or an even number less than the number of sign changes in f(-x).")
        rtbDefinition.Text &= (vbCrLf & vbCrLf _
               & "Note: if a zero occurs several times, it counts several times toward the maximum values determined here." & vbCrLf)

        ' Without a blank line between base font and heading bold, the order still matters: the
        ' SelectAll step must come first.
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, EndOfHeading)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()

    End Sub

End Class
