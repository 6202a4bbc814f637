' Shows glossary definitions in the rich-text box rtbDefinition, one Click handler per term label,
' each wired with Handles. Every handler rebuilds the box from scratch in the same order. It
' writes the heading, records its length, and appends the body in pieces, noting the index of any
' character that needs its own format. Only after the last append does it apply fonts to selected
' ranges. Symbols come from strings on Form1 (divideSign, multSign, sqRootSign, theta, phi, pi),
' and the fonts and character offsets are members of this partial class. Clicking a label fully
' replaces whatever definition was shown.
Partial Public Class Glossary_2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Assigning Text rather than appending replaces the previous definition, so the heading always
    ''' starts at index 0 and no earlier range formatting carries into the new term.
    ''' </summary>
    Private Sub lblPercent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPercent.Click
        rtbDefinition.Text = "Percent:  "
        ' The heading length is captured before the body is added. For example, "Percent:  " gives
        ' 10, so Select(0, 10) later bolds exactly the heading and its two trailing spaces. The
        ' Short takes the Integer TextLength, which could not hold more than 32,767 characters;
        ' headings here are a few dozen at most.
        Dim intTextLength As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= "a representation of a fraction, expressed in terms of parts out of 100."

        ' Doubled quotes inside the literal produce real quotation marks, so the box shows the "%"
        ' symbol and the Form1.divideSign expression in quotes.
        rtbDefinition.Text &= vbCrLf & vbCrLf & "The symbol ""%"" is used to indicate a percent and is equivalent to """ & Form1.divideSign & " 100""."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "Example:  15%  =  15 / 100  =  3/20"

        ' Fonts come last because each &= reassigns the whole Text, and per-range fonts set before
        ' the final append would not be kept. The body font is spread over everything first and
        ' the heading range is then overwritten with bold, so swapping these two steps would
        ' un-bold the heading.
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, intTextLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        ' Focus moves to the close button once the range selections are finished, so rtbDefinition
        ' is not left holding the keyboard focus.
        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Follows the percent handler's sequence, with a heading plus two paragraphs and no
    ''' single-character ranges to format.
    ''' </summary>
    Private Sub lblPercentile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPercentile.Click
        rtbDefinition.Text = "Percentile:  "
        Dim intTextLength As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= "each percentile is 1% of the data in the set being studied."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "Certain percentiles are used much more frequenly than others.  In particular, the 25th percentile marks the point of separation between the two lower quartiles of the data.  Likewise, the 75th percentile marks the point of separation between the two upper quartiles of data.  The median is at the 50th percentile of the data"

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, intTextLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Adds an indented four-line list under the lead sentence and shrinks the blank line above the
    ''' list.
    ''' </summary>
    Private Sub lblPEMDAS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPEMDAS.Click
        rtbDefinition.Text = "PEMDAS:  "
        Dim intTextLength As Short = rtbDefinition.TextLength
        Dim L2First As Short

        rtbDefinition.Text &= "a mnemonic to help remember the order of operations, which is as follows:"

        ' L2First marks the end of the lead sentence, which is exactly where the two line breaks
        ' before "Parentheses" begin.
        L2First = rtbDefinition.TextLength

        rtbDefinition.Text &= vbCrLf & vbCrLf & "     Parentheses"
        rtbDefinition.Text &= vbCrLf & "     Exponents"
        ' The vbTab pushes the left-to-right note past the longer list entry so both notes start
        ' near the same column.
        rtbDefinition.Text &= vbCrLf & "     Multiplication and Division" & vbTab & "  (performed left to right)"
        rtbDefinition.Text &= vbCrLf & "     Addition and Subtraction" & vbTab & "  (performed left to right)"

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, intTextLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        ' Select(L2First, 2) covers the two line breaks, each counting as one character of the
        ' box's text, an assumption every offset in this class relies on. HalfLine_Font makes the
        ' gap shorter than a full blank line.
        rtbDefinition.Select(L2First, 2)
        rtbDefinition.SelectionFont = HalfLine_Font

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Single-paragraph definition: only the heading gets a different font.
    ''' </summary>
    Private Sub lblPeriod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPeriod.Click
        rtbDefinition.Text = "Period:  "
        Dim intTextLength As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= "The length of one wave of a function.  That is, distance between points of the domain of a function where the curve begins to repeat."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, intTextLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Same heading-plus-paragraph layout as the period definition.
    ''' </summary>
    Private Sub lblPeriodicFunction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPeriodicFunction.Click
        rtbDefinition.Text = "Periodic Function:  "
        Dim intTextLength As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= "A function whose range values repeats at regular intervals.  The intervals are called periods."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, intTextLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Two paragraphs separated by a blank line; only the heading range is reformatted.
    ''' </summary>
    Private Sub lblPermutation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPermutation.Click
        rtbDefinition.Text = "Permutation:  "
        Dim intTextLength As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= "a collection of items in a particular order."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "Permutations are useful in calculating probabilities in which order is important."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, intTextLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Two parallel paragraphs, lines then planes, with the heading bolded afterwards.
    ''' </summary>
    Private Sub lblPerpendicular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPerpendicular.Click
        rtbDefinition.Text = "Perpendicular:  "
        Dim intTextLength As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= "In Euclidean space, two lines are perpendicular if they intersect at a right angle to each other."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "Similarly, two planes are perpendicular if they intersect at a right angle to each other."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, intTextLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' The heading starts with Form1.phi, so it gets Definition_PL_BoldFont instead of
    ''' Definition_BoldFont. Each later Form1.phi in the body is switched back to Definition_PL_Font
    ''' one character at a time.
    ''' </summary>
    Private Sub lblPhi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPhi.Click
        rtbDefinition.Text = Form1.phi & " (phi):  "
        Dim intTextLength As Short = rtbDefinition.TextLength
        ' Each of these records an index just before a Form1.phi occurrence or a gap to shrink,
        ' taken while the text is still being built.
        Dim L3First, L4First, L5First As Short

        rtbDefinition.Text &= "The exact value of " & Form1.phi & " is:"

        L3First = rtbDefinition.TextLength

        ' The fraction is drawn as three tab-indented lines: the Form1.sqRootSign numerator, a
        ' dash rule and the denominator.
        rtbDefinition.Text &= vbCrLf & vbCrLf & vbTab & "1  +  " & Form1.sqRootSign & "5"
        rtbDefinition.Text &= vbCrLf & vbTab & "------------"
        rtbDefinition.Text &= vbCrLf & vbTab & "      2"

        L4First = rtbDefinition.TextLength

        rtbDefinition.Text &= vbCrLf & vbCrLf & Form1.phi & " is called the Golden Ratio or the Divine Proportion because it shows up frequently in nature and in real life forms that we find appealing.  See the module on """
        L5First = rtbDefinition.TextLength

        rtbDefinition.Text &= Form1.phi & """ for more on its interesting properties."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, intTextLength)
        rtbDefinition.SelectionFont = Definition_PL_BoldFont

        ' L3First - 5 steps back over " is:" (four characters) to land on the Form1.phi in "The
        ' exact value of … is:". It and the other one-character selections here assume Form1.phi
        ' is a single character.
        rtbDefinition.Select(L3First - 5, 1)
        rtbDefinition.SelectionFont = Definition_PL_Font

        ' The two line breaks before the fraction get HalfLine_Font so the formula sits closer to
        ' its sentence.
        rtbDefinition.Select(L3First, 2)
        rtbDefinition.SelectionFont = HalfLine_Font

        ' L4First + 2 skips the two line breaks that open the Golden Ratio paragraph and reaches
        ' the Form1.phi starting it.
        rtbDefinition.Select(L4First + 2, 1)
        rtbDefinition.SelectionFont = Definition_PL_Font

        ' L5First was taken right after the opening quotation mark, so it indexes the Form1.phi
        ' inside the quoted module name.
        rtbDefinition.Select(L5First, 1)
        rtbDefinition.SelectionFont = Definition_PL_Font

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Mirrors the phi handler: the heading in Definition_PL_BoldFont and three single Form1.pi
    ''' characters in the body set to Definition_PL_Font.
    ''' </summary>
    Private Sub lblPi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPi.Click
        rtbDefinition.Text = Form1.pi & " (pi):  "
        Dim intTextLength As Short = rtbDefinition.TextLength
        Dim L3First, L4First, L4Last As Short

        rtbDefinition.Text &= "the ratio of the circumference of a circle to its diameter.  "
        ' Taken after the two spaces that end the first sentence, so L3First is the index of the
        ' Form1.pi opening the next sentence.
        L3First = rtbDefinition.TextLength
        rtbDefinition.Text &= Form1.pi & " has no exact decimal value; it is a transcendental number."

        L4First = rtbDefinition.TextLength

        rtbDefinition.Text &= vbCrLf & vbCrLf & Form1.pi & " may be the most studied number in history.  See the module on """
        ' Despite its name, L4Last is where the Form1.pi inside the quoted module name begins,
        ' just past the opening quotation mark.
        L4Last = rtbDefinition.TextLength

        rtbDefinition.Text &= Form1.pi & """ for more on its interesting properties and for a listing of the its first 10,000 digits."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, intTextLength)
        rtbDefinition.SelectionFont = Definition_PL_BoldFont

        rtbDefinition.Select(L3First, 1)
        rtbDefinition.SelectionFont = Definition_PL_Font

        ' L4First + 2 passes the two line breaks and reaches the Form1.pi that starts the second
        ' paragraph.
        rtbDefinition.Select(L4First + 2, 1)
        rtbDefinition.SelectionFont = Definition_PL_Font

        rtbDefinition.Select(L4Last, 1)
        rtbDefinition.SelectionFont = Definition_PL_Font

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Two paragraphs, the second naming both coordinate styles with Form1.theta for the angle.
    ''' </summary>
    Private Sub lblPoint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPoint.Click
        rtbDefinition.Text = "Point:  "
        Dim intTextLength As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= "a location on a plane or in space.  In algebra, a point is typically a location on a graph based on a set of coordinates."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "The coordinates used to establish the location of a point on a plane can be either rectangular ( x, y ) or polar ( r, " & Form1.theta & " )."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, intTextLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Builds the general form and examples with subscripted zeros. Each "0" belonging to x0 or y0
    ''' is shrunk to Exponent_Font6 and lowered with Subscript_Offset. The offsets are counted from
    ''' the literal spacing, so editing spaces in these strings moves the subscripts onto the wrong
    ''' characters.
    ''' </summary>
    Private Sub lblPointSlope_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPointSlope.Click
        rtbDefinition.Text = "Point-Slope Form:  "
        Dim intTextLength As Short = rtbDefinition.TextLength
        Dim L2First, L3First, L4First, L5First, L5Last As Short

        ' The trailing vbCrLf makes L2First point at the second of the two line breaks before the
        ' formula.
        rtbDefinition.Text &= "the form of a line that includes both the slope and the coordinates of a point in the equation.  The general form is:" & vbCrLf
        L2First = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbTab & "y - y0  =  m ( x - x0 )" & vbCrLf
        L3First = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbTab & "where" & vbTab & "m  is the slope of the line, and"
        L4First = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbTab & vbTab & "( x0, y0 ) is a point on the line."
        L5First = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Examples:   y  - 2  =    2 ( x - 5 )"
        rtbDefinition.Text &= vbCrLf & vbTab & "   y + 3  =  - 4 ( x + 2 )"
        rtbDefinition.Text &= vbCrLf & vbTab & "   y  - 1  =    2 x          (in this case, x"
        L5Last = rtbDefinition.TextLength
        rtbDefinition.Text &= "0 = 0)" & vbCrLf

        rtbDefinition.SelectAll()                   'change fonts
        rtbDefinition.SelectionFont = Definition_Font

        rtbDefinition.Select(0, intTextLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        ' The line break at L2First becomes half height, tightening the space above the formula.
        rtbDefinition.Select(L2First, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        ' Trace: L2First + 0 is the line break, + 1 the tab, + 2 "y", and the string "y - y0" puts
        ' the zero of y0 at + 7. Counting on through "  =  m ( x - x0 )", the zero of x0 falls at
        ' + 22.
        rtbDefinition.Select(L2First + 7, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset
        rtbDefinition.Select(L2First + 22, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset

        ' L3First sits on the line break that opens the "where" line, which also gets half height.
        rtbDefinition.Select(L3First, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        ' Trace: + 0 is the line break, + 1 and + 2 the two tabs, + 3 "(", + 5 "x" and + 6 its
        ' zero. + 10 is the zero after "y" in "( x0, y0 )".
        rtbDefinition.Select(L4First + 6, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset
        rtbDefinition.Select(L4First + 10, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset

        ' The two breaks before "Examples:" are shrunk together.
        rtbDefinition.Select(L5First, 2)
        rtbDefinition.SelectionFont = HalfLine_Font
        ' L5Last was taken just before "0 = 0)", so its first character is the zero completing
        ' "x0" in the last example.
        rtbDefinition.Select(L5Last, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Line continuations build each paragraph as one string. Apart from the heading, no range is
    ''' reformatted.
    ''' </summary>
    Private Sub lblPolarCoordinates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPolarCoordinates.Click
        rtbDefinition.Text = "Polar Coordinates:  "
        Dim intTextLength As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= "in two dimensions, the coordinates ( r, " & Form1.theta & " ) that identify a location on a plane."

        rtbDefinition.Text &= vbCrLf & vbCrLf & _
              "          r is the magnitude of the segment from the origin to" & vbCrLf & _
              "          the point being defined." & vbCrLf

        rtbDefinition.Text &= vbCrLf & _
              "          " & Form1.theta & " is the counter-clockwise angle between the x-axis" & vbCrLf & _
              "          and the line in the xy-plane containing the origin" & vbCrLf & _
              "          and the point being defined."

        rtbDefinition.Text &= vbCrLf & vbCrLf & _
              "In three dimensions, there are two types of polar coordinates - cylindrical coordinates and spherical coordinates.  " & _
              "See the ""3D Polar Coordinate"" module in the ""Polar Coordinates"" section of this app for more information on these " & _
              "coordinate systems." & vbCrLf

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, intTextLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Exponent digits are placed by recording TextLength immediately before each piece whose first
    ''' character is an exponent. Each is then shrunk to Exponent_Font6 and raised with
    ''' Exponent_Offset.
    ''' </summary>
    Private Sub lblPolynomial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPolynomial.Click
        rtbDefinition.Text = "Polynomial:  "
        Dim intTextLength As Short = rtbDefinition.TextLength
        Dim L2First, L3First, L4First, L5First, L6First, L7First As Short

        rtbDefinition.Text &= "a mathematical expression containing a series of terms (added together), each of which contains the product of a scalar coefficient and one or more variables with whole number exponents."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "Examples:" & vbCrLf & vbTab & "    -5 x"
        ' L2First indexes the "7" that becomes the exponent in -5 x⁷; L3First does the same for
        ' the "4".
        L2First = rtbDefinition.TextLength
        rtbDefinition.Text &= "7 + 2 x"
        L3First = rtbDefinition.TextLength
        rtbDefinition.Text &= "4 + x - 5" & vbCrLf
        ' Recorded after the trailing vbCrLf, so L4First is the line break that opens the next
        ' example's blank line.
        L4First = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbTab & "    x4 y"
        L5First = rtbDefinition.TextLength
        rtbDefinition.Text &= "6 - 2/3 x"
        L6First = rtbDefinition.TextLength
        rtbDefinition.Text &= "2 + 4 y - x - 13" & vbCrLf
        L7First = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbTab & "    4 x"

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, intTextLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        rtbDefinition.Select(L2First, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(L3First, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(L4First, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        ' L5First - 3 steps back over "4 y" within "    x4 y", landing on the exponent "4" of x.
        rtbDefinition.Select(L5First - 3, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(L5First, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        ' L6First indexes the "2" of x², and L7First below marks the blank line before the last
        ' example, set to half height.
        rtbDefinition.Select(L6First, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(L7First, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Shortest layout: heading plus one sentence, heading bolded.
    ''' </summary>
    Private Sub lblPositiveNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPositiveNumber.Click
        rtbDefinition.Text = "Positive Number:  "
        Dim intTextLength As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= "a number greater than zero."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, intTextLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' The Form1.multSign expansion is appended first, and the exponent is then split into its own
    ''' append so its index can be recorded.
    ''' </summary>
    Private Sub lblPower_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPower.Click
        rtbDefinition.Text = "Power:  "
        Dim intTextLength As Short = rtbDefinition.TextLength
        Dim L2First As Short

        rtbDefinition.Text &= "a number that indicates how many times a number is to be multiplied by itself.  Powers are represented as exponents, a small number raised and placed to the right of the number to be raised to a power."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "Example: 5  to the third power is   5  " & Form1.multSign & "  5  " & Form1.multSign & "  5   =   5"

        ' L2First is the index of the "3" that becomes the raised exponent in 5³.
        L2First = rtbDefinition.TextLength

        rtbDefinition.Text &= "3   =  125"

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, intTextLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        rtbDefinition.Select(L2First, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' L2First and L4First are each taken after a trailing vbCrLf, so the character at each index
    ''' is the break forming the blank line before the next example, set to half height.
    ''' </summary>
    Private Sub lblPrecision_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPrecision.Click
        rtbDefinition.Text = "Precision:  "
        Dim intTextLength As Short = rtbDefinition.TextLength
        Dim L2First, L4First As Short

        rtbDefinition.Text &= "a measure of accuracy of a value."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "A value is precise to 1/2 unit of the smallest unit indicated in the statement of the value."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Examples: 1.4 km is precise to a level of 0.05 km." & vbCrLf
        L2First = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbTab & " 1." & "40 km is precise to a level of 0.005 km." & vbCrLf
        L4First = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbTab & " 3 1/4 inches is precise to a level of 1/8 inch."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, intTextLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        rtbDefinition.Select(L2First, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        rtbDefinition.Select(L4First, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Two short paragraphs; only the heading is reformatted.
    ''' </summary>
    Private Sub lblPreImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPreImage.Click
        rtbDefinition.Text = "Pre-Image:  "
        Dim intTextLength As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= "an object (e.g., point, line, curve) that is to undergo transformation."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "A transformation transforms the pre-image into the image."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, intTextLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Single paragraph; heading bolded after the text is complete.
    ''' </summary>
    Private Sub lblPresentValue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPresentValue.Click
        rtbDefinition.Text = "Present Value:  "
        Dim intTextLength As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= "the value of something currently.  The Present Value changes as time passes, becoming potentially different amounts at each point in the future.  These values in the future are called Future Values."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, intTextLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Splits the product at the exponent so the "3" in 2³ can be raised. The remaining
    ''' Form1.multSign factors keep the body font.
    ''' </summary>
    Private Sub lblPrimeFactorization_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPrimeFactorization.Click
        rtbDefinition.Text = "Prime Factorization:  "
        Dim intTextLength As Short = rtbDefinition.TextLength
        Dim L3First As Short

        rtbDefinition.Text &= "the factorization of an integer greater than one that contains only prime numbers.  Every natural number has exactly one prime factorization, and that prime factorization is unique to that number."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "Example:  120  =  2  " & Form1.multSign & "  2  " & Form1.multSign & "  2  " & Form1.multSign & "  3  " & Form1.multSign & "  5   =   2"
        ' L3First is taken after the trailing "2", so Select(L3First, 1) picks the "3": 2 × 2 × 2
        ' is shown as 2³.
        L3First = rtbDefinition.TextLength
        rtbDefinition.Text &= "3  " & Form1.multSign & "  3  " & Form1.multSign & "  5"

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, intTextLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        rtbDefinition.Select(L3First, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Lists the first primes on a tab-indented line below a half-height blank line.
    ''' </summary>
    Private Sub lblPrimeNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPrimeNumber.Click
        rtbDefinition.Text = "Prime Number:  "
        Dim intTextLength As Short = rtbDefinition.TextLength
        Dim L3First As Short

        rtbDefinition.Text &= "a positive integer that is divisible only by 1 and itself."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "The first several prime numbers are:" & vbCrLf

        ' Taken after the trailing vbCrLf, so L3First is the break that forms the blank line above
        ' the list.
        L3First = rtbDefinition.TextLength

        rtbDefinition.Text &= vbCrLf & vbTab & "2,  3,  5,  7,  11,  13,  17,  19,  23,  ..."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, intTextLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        rtbDefinition.Select(L3First, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Single paragraph definition; only the heading range is bolded.
    ''' </summary>
    Private Sub lblPrincipal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPrincipal.Click
        rtbDefinition.Text = "Principal:  "
        Dim intTextLength As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= "an amount lent to or deposited with another party, such as a bank.  Generally, interest is paid on the principal for the amount of time the money remains with that party."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, intTextLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Three paragraphs; the last ends with vbCrLf, which only adds a trailing line break.
    ''' </summary>
    Private Sub lblPrincipalRoot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPrincipalRoot.Click
        rtbDefinition.Text = "Principal Root:  "
        Dim intTextLength As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= "in the case where a number or expression has multiple roots, the principal root is the root that is easiest to identify and/or takes the least work to derive."

        ' Doubled quotes inside the literal render the quoted phrase with real quotation marks.
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Whenever you take the n-th root of an entity, there are n results.  There is some disagreement among mathematicians as to what principal root means in some cases.  That is why some writers say things like ""let's call this the principal root."""
        rtbDefinition.Text &= vbCrLf & vbCrLf & "For purposes of this app, unless you see the derivation of multiple roots, we tend to work with what we consider principal roots." & vbCrLf

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, intTextLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Definition plus an example paragraph, formatted only at the heading.
    ''' </summary>
    Private Sub lblProbability_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblProbability.Click
        rtbDefinition.Text = "Probability:  "
        Dim intTextLength As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= "a mathmatical expression of the likelihood that an event will occur.  Generally, it is expressed as a fraction or a percentage."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "Example:  If you flip a coin, the probability (likelihood) of getting a head is one-half."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, intTextLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' The second paragraph is one long literal joined by a line continuation; no extra ranges are
    ''' formatted.
    ''' </summary>
    Private Sub lblProbabilityDistribution_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblProbabilityDistribution.Click
        rtbDefinition.Text = "Probability Distribution:  "
        Dim intTextLength As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= "a function that describes the probability that a variable will take on various values."

        rtbDefinition.Text &= vbCrLf & vbCrLf & _
              "Many probability distributions are important enough to have names.  In particular, the uniform distirbution, the normal distribution, the lognormal distribution, the binomial distribution and the Bernoulli distribution are among those with names.  For more information on these distributions, see the ""Probability"" module in this app."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, intTextLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' The example uses Form1.multSign for the multiplication symbol; only the heading is bolded
    ''' afterwards.
    ''' </summary>
    Private Sub lblProduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblProduct.Click
        rtbDefinition.Text = "Product:  "
        Dim intTextLength As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= "The total obtained by multiplying items (numbers, expressions, etc.) together."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "For example, in the expression: 3 " & Form1.multSign & " 4 = 12, the product is 12."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, intTextLength)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

End Class
