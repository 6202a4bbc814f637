' Fills a rich text box with glossary definitions, one click handler per term label, and each
' handler replaces the box's whole text with its term's entry before styling it. Every handler
' follows the same order: write the heading, record its length, append the body while recording
' character positions as markers, then set the base font on everything, bold the heading, and
' restyle single characters at the markers as half-height blank lines, superscripts or subscripts.
' The handlers share only rtbDefinition, the font and offset values they read and the symbol
' strings on Form1, so they can run in any order.
Partial Public Class Glossary_1
    Inherits System.Windows.Forms.Form

    'Term definitions and formatting information for the rich text box

    'Font descriptions

    'Numeric styles


    Private Sub lblDiameter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDiameter.Click

        ' Short holds positions up to 32,767, and every definition here is far shorter; a longer
        ' text would overflow when TextLength is assigned to a marker.
        Dim rtbSimpleMarker As Short

        ' Assigning Text rather than appending discards the previous term's entry, so the heading
        ' starts at position 0.
        rtbDefinition.Text = "Diameter:  "
        ' 'Diameter:  ' is 11 characters, so the marker is 11 and Select(0, 11) later covers the
        ' term, its colon and both spaces but none of the body.
        rtbSimpleMarker = rtbDefinition.TextLength

        rtbDefinition.Text &= "a line segment from one point on a circle to another on the other side, that travels on a straight line through the center of the circle."
        ' Two line breaks leave one full-height blank line before the 'Also' note, because no
        ' marker shrinks it.
        rtbDefinition.Text &= ControlChars.NewLine & ControlChars.NewLine & "Also:  The length of the line segment defined above.  This distance is two time the length the radius."

        '-------------------------------------
        'Format the rich text box

        rtbDefinition.SelectAll()
        ' The base font is set only after the last append because each Text assignment replaces
        ' the content as plain text, so any font set before that point would be lost.
        rtbDefinition.SelectionFont = Definition_Font                                               '<---  This is the first font applied

        ' Select(start, length) with start 0 and length equal to the heading length covers exactly
        ' the heading; text appended after the marker was taken is untouched.
        rtbDefinition.Select(0, rtbSimpleMarker)                                                    '<---  This font should supercede the definition font
        rtbDefinition.SelectionFont = Definition_BoldFont


        btnCloseForm.Select()                       'This removes any highlighted text from the user's view.


    End Sub

    ''' <summary>
    ''' Same heading-then-body pattern as the Diameter handler; 'Difference:  ' is 13 characters,
    ''' giving a bold span from position 0 to 12.
    ''' </summary>
    Private Sub lblDifference_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDifference.Click

        Dim rtbSimpleMarker As Short

        rtbDefinition.Text = "Difference:  "
        rtbSimpleMarker = rtbDefinition.TextLength

        rtbDefinition.Text &= "The result obtained when subtracting one item (number, expression, etc.) from another item."
        rtbDefinition.Text &= ControlChars.NewLine & ControlChars.NewLine & "For example, in the expression: 11 - 5 = 6, the difference is 6.  Also, the minuend is 11, and the subtrahend is 5."

        '-------------------------------------
        'Format the rich text box

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font                                               '<---  This is the first font applied

        rtbDefinition.Select(0, rtbSimpleMarker)                                                    '<---  This font should supercede the definition font
        rtbDefinition.SelectionFont = Definition_BoldFont


        btnCloseForm.Select()                       'This removes any highlighted text from the user's view.


    End Sub

    ''' <summary>
    ''' Besides the bold heading, records two markers on the blank lines around the formula so those
    ''' lines can be shrunk.
    ''' </summary>
    Private Sub lblDirectVariation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDirectVariation.Click

        Dim rtbSimpleMarker, rtbLinearMarker, rtbPowerMarker As Short

        rtbDefinition.Text = "Direct Variation:  "
        rtbSimpleMarker = rtbDefinition.TextLength

        rtbDefinition.Text &= "describes a relationship between variables where when one changes, the other changes proportionately."
        rtbDefinition.Text &= ControlChars.NewLine & ControlChars.NewLine & "The form of a direct variation relationship is:" & ControlChars.NewLine
        ' The previous append ended with a line break and the next one starts with another, so
        ' this position is the single line break that forms the blank line above the formula;
        ' offsets in these handlers count each line break as one character, as the rich text box
        ' stores it.
        rtbLinearMarker = rtbDefinition.TextLength                                                          '===========
        ' The next marker is read after this whole formula line is appended, so the length of
        ' Form1.multSign shifts no position used here.
        rtbDefinition.Text &= ControlChars.NewLine & ControlChars.Tab & "y  =  k " & Form1.multSign & " x" & ControlChars.NewLine
        ' Built the same way as rtbLinearMarker: the formula line ended with a line break and the
        ' 'where' line starts with one, so this is the blank line below the formula.
        rtbPowerMarker = rtbDefinition.TextLength                                                           ' Symbols
        rtbDefinition.Text &= ControlChars.NewLine & ControlChars.Tab & "where, k is a constant, and k " & Form1.notEqualSign & " 0" & ControlChars.NewLine
        '===========
        '-------------------------------------
        'Format the rich text box

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font                                               '<---  This is the first font applied

        rtbDefinition.Select(0, rtbSimpleMarker)                                                    '<---  This font should supercede the definition font
        rtbDefinition.SelectionFont = Definition_BoldFont

        rtbDefinition.Select(rtbLinearMarker, 1)
        ' Giving the lone line break of a blank line HalfLine_Font makes that line's height follow
        ' this font instead of Definition_Font.
        rtbDefinition.SelectionFont = HalfLine_Font

        rtbDefinition.Select(rtbPowerMarker, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        btnCloseForm.Select()                       'This removes any highlighted text from the user's view.


    End Sub

    Private Sub lblDirectrix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDirectrix.Click

        Dim rtbSimpleMarker As Short

        ' 'Directrix:  ' is 12 characters, so the bold span is positions 0 to 11.
        rtbDefinition.Text = "Directrix:  "
        rtbSimpleMarker = rtbDefinition.TextLength

        ' Doubled quotes inside the literal put one quote character on each side of focus in the
        ' displayed text.
        rtbDefinition.Text &= "a line used to define a parabola in geometric terms.  A parabola is the set of all points equidistant between a point (the ""focus"") and its directrix."

        '-------------------------------------
        'Format the rich text box

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font                                               '<---  This is the first font applied

        rtbDefinition.Select(0, rtbSimpleMarker)                                                    '<---  This font should supercede the definition font
        rtbDefinition.SelectionFont = Definition_BoldFont


        btnCloseForm.Select()                       'This removes any highlighted text from the user's view.


    End Sub

    Private Sub lblDiscontinuity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDiscontinuity.Click

        Dim rtbSimpleMarker As Short

        rtbDefinition.Text = "Discontinuity:  "
        rtbSimpleMarker = rtbDefinition.TextLength

        rtbDefinition.Text &= "a point on a curve that is not continuous on both sides."

        ' The body is two paragraphs with one full-height blank line between them; only the
        ' heading is restyled, so nothing here depends on character positions.
        rtbDefinition.Text &= ControlChars.NewLine & ControlChars.NewLine & "A discontinuity may exist where a graph has a ""hole"" in it, such as in a rational function, or where there is a gap in the curve such as in a Step Function."

        '-------------------------------------
        'Format the rich text box

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font                                               '<---  This is the first font applied

        rtbDefinition.Select(0, rtbSimpleMarker)                                                    '<---  This font should supercede the definition font
        rtbDefinition.SelectionFont = Definition_BoldFont


        btnCloseForm.Select()                       'This removes any highlighted text from the user's view.


    End Sub

    ''' <summary>
    ''' Writes the quadratic and cubic discriminant formulas, each preceded by a half-height blank
    ''' line, and raises the exponent digits, which are typed as plain characters.
    ''' </summary>
    Private Sub lblDiscriminant_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDiscriminant.Click

        Dim rtbSimpleMarker, rtbLinearMarker, rtbPowerMarker As Short
        ' A second pair of markers for the cubic formula, taken the same way as the quadratic
        ' pair.
        Dim rtbLinearMarker1, rtbPowerMarker1 As Short


        rtbDefinition.Text = "Discriminant:  "
        ' 'Discriminant:  ' is 15 characters, so the bold span is positions 0 to 14.
        rtbSimpleMarker = rtbDefinition.TextLength

        rtbDefinition.Text &= "the value that determines whether a function has non-real complex roots."
        rtbDefinition.Text &= ControlChars.NewLine & ControlChars.NewLine & "For a quadratic function in general form, the discriminant is:" & ControlChars.NewLine
        ' Lands on the blank line's line break, because the sentence above ended with a line break
        ' and the formula append begins with another.
        rtbLinearMarker = rtbDefinition.TextLength                                                          '===========
        rtbDefinition.Text &= ControlChars.NewLine & ControlChars.Tab & Form1.capDelta & "  =  b"
        ' Taken right after 'b', so this position is the '2' appended next, later raised as the
        ' exponent of b.
        rtbPowerMarker = rtbDefinition.TextLength                                                           ' Symbols
        ' The exponent is written as an ordinary digit; only the later Select and
        ' SelectionCharOffset calls make it look raised.
        rtbDefinition.Text &= "2  -  4 " & Form1.multSign & " ac " & ControlChars.NewLine
        '===========
        rtbDefinition.Text &= ControlChars.NewLine & "For a cubic function in general form, the discriminant is much more complex:" & ControlChars.NewLine
        rtbLinearMarker1 = rtbDefinition.TextLength                                                         '===========
        rtbDefinition.Text &= ControlChars.NewLine & ControlChars.Tab & Form1.capDelta & "  =  b"
        ' Offsets into the next string count from here: +0 is the '2' of b2, +3 the '2' of c2, +12
        ' the '3' of c3, +19 the '3' of b3, +29 the '2' of a2 and +32 the '2' of d2. Changing any
        ' spacing in that string shifts every one of them.
        rtbPowerMarker1 = rtbDefinition.TextLength                                                          ' Symbols
        rtbDefinition.Text &= "2 c2 - 4 a c3 - 4 b3 d - 27 a2 d2 + 18 abcd" & ControlChars.NewLine
        '===========
        rtbDefinition.Text &= ControlChars.NewLine & "In general, the discriminant of an n-th degree polynomial can be developed using a ( 2n - 1 ) x ( 2n - 1 ) Sylvester Matrix.  Sylvester Matrices are not discussed further in this app." & ControlChars.NewLine
        '-------------------------------------
        'Format the rich text box

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font                                                        '<---  This is the first font applied

        rtbDefinition.Select(0, rtbSimpleMarker)                                                             '<---  This font should supercede the definition font
        rtbDefinition.SelectionFont = Definition_BoldFont

        rtbDefinition.Select(rtbLinearMarker, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        rtbDefinition.Select(rtbPowerMarker, 1)
        ' Each exponent gets the smaller Exponent_Font6 and is moved by Exponent_Offset; both
        ' settings apply only to the one selected character, so each exponent needs its own
        ' Select.
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        rtbDefinition.Select(rtbLinearMarker1, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        rtbDefinition.Select(rtbPowerMarker1, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        ' The five offsets below follow the trace at rtbPowerMarker1; all of them are powers, so
        ' all use Exponent_Offset.
        rtbDefinition.Select(rtbPowerMarker1 + 3, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        rtbDefinition.Select(rtbPowerMarker1 + 12, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        rtbDefinition.Select(rtbPowerMarker1 + 19, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        rtbDefinition.Select(rtbPowerMarker1 + 29, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        rtbDefinition.Select(rtbPowerMarker1 + 32, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset


        btnCloseForm.Select()                       'This removes any highlighted text from the user's view.


    End Sub

    ''' <summary>
    ''' Writes the 2-D and 3-D distance formulas and styles their index digits: digits just before
    ''' each marker, in the sentence naming the points, become subscripts, and digits after it, in
    ''' the formula, become subscripts or squared exponents.
    ''' </summary>
    Private Sub lblDistanceFormula_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDistanceFormula.Click

        Dim rtbSimpleMarker, rtbLinearMarker, rtbPowerMarker As Short


        rtbDefinition.Text = "Distance Formula:  "
        ' 'Distance Formula:  ' is 19 characters.
        rtbSimpleMarker = rtbDefinition.TextLength

        rtbDefinition.Text &= "the formula that gives the distance between two points.  In the 2-dimensional Cartesian Plane, the distance between two points ( x1, y1 ) and ( x2, y2 ) is:" & ControlChars.NewLine
        ' The sentence ends '( x2, y2 ) is:' plus a line break, so counting back from here -1 is
        ' that line break, -8 the '2' of y2, -12 the '2' of x2, -23 the '1' of y1 and -27 the '1'
        ' of x1. The marker itself is the blank line's line break.
        rtbLinearMarker = rtbDefinition.TextLength                                                            '===========
        ' Forward offsets from rtbLinearMarker depend on Form1.sqRootSign being exactly one
        ' character: +6 is the root sign, +13 the '2' of x2, +18 the '1' of x1, +21 the squared
        ' '2', and +30, +35 and +38 repeat this for the y term. A longer symbol would shift all of
        ' them.
        rtbDefinition.Text &= ControlChars.NewLine & ControlChars.Tab & "d = " & Form1.sqRootSign & " [ ( x2 - x1 )2  +  ( y2 - y1 )2 ]"
        '===========
        rtbDefinition.Text &= ControlChars.NewLine & ControlChars.NewLine & "In 3-dimensional Cartesian Space, the distance between two points ( x1, y1, z1 ) and ( x2, y2, z2 ) is:" & ControlChars.NewLine
        ' Same scheme for 3-D: counting back through '( x2, y2, z2 ) is:' gives -8, -12 and -16
        ' for z2, y2 and x2, and -27, -31 and -35 for z1, y1 and x1.
        rtbPowerMarker = rtbDefinition.TextLength                                                             '===========
        ' The x and y terms sit at the same forward offsets as in the 2-D line; the extra z term
        ' adds +47 for the '2' of z2, +52 for the '1' of z1 and +55 for its squared '2'.
        rtbDefinition.Text &= ControlChars.NewLine & ControlChars.Tab & "d = " & Form1.sqRootSign & " [ ( x2 - x1 )2  +  ( y2 - y1 )2  +  ( z2 - z1 )2 ]"
        '===========
        rtbDefinition.Text &= ControlChars.NewLine & ControlChars.NewLine & "Similar formulas exist for more than 3 dimensions."
        rtbDefinition.Text &= ControlChars.NewLine & ControlChars.NewLine & "The distance formula also provides the length (magnitude) of a vector between the two points." & ControlChars.NewLine

        '-------------------------------------
        'Format the rich text box

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font                                                        '<---  This is the first font applied

        rtbDefinition.Select(0, rtbSimpleMarker)                                                             '<---  This font should supercede the definition font
        rtbDefinition.SelectionFont = Definition_BoldFont

        ' Subscripts use the same Exponent_Font6 as exponents but are moved by Subscript_Offset
        ' rather than Exponent_Offset.
        rtbDefinition.Select(rtbLinearMarker - 8, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset

        rtbDefinition.Select(rtbLinearMarker - 12, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset

        rtbDefinition.Select(rtbLinearMarker - 23, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset

        rtbDefinition.Select(rtbLinearMarker - 27, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset

        rtbDefinition.Select(rtbLinearMarker, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        rtbDefinition.Select(rtbLinearMarker + 13, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset

        rtbDefinition.Select(rtbLinearMarker + 18, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset

        ' +21 is the '2' right after the closing parenthesis, a power rather than an index, so it
        ' takes Exponent_Offset.
        rtbDefinition.Select(rtbLinearMarker + 21, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        rtbDefinition.Select(rtbLinearMarker + 30, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset

        rtbDefinition.Select(rtbLinearMarker + 35, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset

        rtbDefinition.Select(rtbLinearMarker + 38, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset


        ' Back-offsets into the 3-D sentence, in the order traced at rtbPowerMarker.
        rtbDefinition.Select(rtbPowerMarker - 8, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset

        rtbDefinition.Select(rtbPowerMarker - 12, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset

        rtbDefinition.Select(rtbPowerMarker - 16, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset

        rtbDefinition.Select(rtbPowerMarker - 27, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset

        rtbDefinition.Select(rtbPowerMarker - 31, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset

        rtbDefinition.Select(rtbPowerMarker - 35, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset

        rtbDefinition.Select(rtbPowerMarker, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        rtbDefinition.Select(rtbPowerMarker + 13, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset

        rtbDefinition.Select(rtbPowerMarker + 18, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset

        rtbDefinition.Select(rtbPowerMarker + 21, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        rtbDefinition.Select(rtbPowerMarker + 30, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset

        rtbDefinition.Select(rtbPowerMarker + 35, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset

        rtbDefinition.Select(rtbPowerMarker + 38, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        ' The z term's two subscripts and its squared '2', as traced at the 3-D formula line.
        rtbDefinition.Select(rtbPowerMarker + 47, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset

        rtbDefinition.Select(rtbPowerMarker + 52, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset

        rtbDefinition.Select(rtbPowerMarker + 55, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset


        btnCloseForm.Select()                       'This removes any highlighted text from the user's view.


    End Sub

    ''' <summary>
    ''' Shows the distributive law as one formula line preceded by a half-height blank line.
    ''' </summary>
    Private Sub lblDistributiveProperty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDistributiveProperty.Click

        Dim rtbSimpleMarker, rtbLinearMarker As Short

        rtbDefinition.Text = "Distributive Property:  "
        ' 'Distributive Property:  ' is 24 characters.
        rtbSimpleMarker = rtbDefinition.TextLength

        rtbDefinition.Text &= "the property of multiplication over addition that describes the result when a sum of objects is multiplied by common multiplier."
        rtbDefinition.Text &= ControlChars.NewLine & ControlChars.NewLine & "In particular, if a, b, and c are Real or Complex, then:" & ControlChars.NewLine

        ' The sentence above ended with a line break and the formula append starts with another,
        ' so this position is the blank line above the formula.
        rtbLinearMarker = rtbDefinition.TextLength                                                                  '===========
        rtbDefinition.Text &= ControlChars.NewLine & ControlChars.Tab & "a " & Form1.multSign & " ( b + c )  =  a " & Form1.multSign & " b  +  a " & Form1.multSign & " c"

        '-------------------------------------
        'Format the rich text box

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font                                               '<---  This is the first font applied

        rtbDefinition.Select(0, rtbSimpleMarker)                                                    '<---  This font should supercede the definition font
        rtbDefinition.SelectionFont = Definition_BoldFont

        rtbDefinition.Select(rtbLinearMarker, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        btnCloseForm.Select()                       'This removes any highlighted text from the user's view.


    End Sub

    ''' <summary>
    ''' Only the heading is restyled, so the length of Form1.divideSign in the example has no effect
    ''' on formatting.
    ''' </summary>
    Private Sub lblDividend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDividend.Click

        Dim rtbSimpleMarker As Short

        rtbDefinition.Text = "Dividend:  "
        rtbSimpleMarker = rtbDefinition.TextLength

        rtbDefinition.Text &= "in division, the starting item (number, expression, etc.) which is divided by another."

        ' The trailing underscore continues the statement, so these two source lines form a single
        ' append.
        rtbDefinition.Text &= ControlChars.NewLine & ControlChars.NewLine & "For example, in the expression: 28 " & Form1.divideSign & _
                              " 7 = 4, the dividend is 28.  Also, the divisor is 7, and the quotient is 4."

        rtbDefinition.Text &= ControlChars.NewLine & ControlChars.NewLine & "If the division is shown as a fraction, the dividend is the numerator."

        '-------------------------------------
        'Format the rich text box

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font                                               '<---  This is the first font applied

        rtbDefinition.Select(0, rtbSimpleMarker)                                                    '<---  This font should supercede the definition font
        rtbDefinition.SelectionFont = Definition_BoldFont


        btnCloseForm.Select()                       'This removes any highlighted text from the user's view.


    End Sub

    ''' <summary>
    ''' Mirrors the Dividend handler with divisor wording; 'Divisor:  ' gives a bold span of 10
    ''' characters.
    ''' </summary>
    Private Sub lblDivisor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDivisor.Click

        Dim rtbSimpleMarker As Short

        rtbDefinition.Text = "Divisor:  "
        rtbSimpleMarker = rtbDefinition.TextLength

        rtbDefinition.Text &= "in division, the item (number, expression, etc.) by which another item is divided."

        rtbDefinition.Text &= ControlChars.NewLine & ControlChars.NewLine & "For example, in the expression: 28 " & Form1.divideSign & _
                              " 7 = 4, the divisor is 7.  Also, the dividend is 28, and the quotient is 4."

        rtbDefinition.Text &= ControlChars.NewLine & ControlChars.NewLine & "If the division is shown as a fraction, the divisor is the denominator."

        '-------------------------------------
        'Format the rich text box

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font                                               '<---  This is the first font applied

        rtbDefinition.Select(0, rtbSimpleMarker)                                                    '<---  This font should supercede the definition font
        rtbDefinition.SelectionFont = Definition_BoldFont


        btnCloseForm.Select()                       'This removes any highlighted text from the user's view.


    End Sub

    ''' <summary>
    ''' 'Domain of a Function:  ' is 23 characters, and the whole phrase up to the two spaces is
    ''' bolded.
    ''' </summary>
    Private Sub lblDomain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDomain.Click

        Dim rtbSimpleMarker As Short

        rtbDefinition.Text = "Domain of a Function:  "
        rtbSimpleMarker = rtbDefinition.TextLength

        rtbDefinition.Text &= "the set of values of the independent variable (i.e., the input variable).  It is often represented by the variable ""x""."
        ' Form1.sqRootSign and Form1.gteSign appear after the only marker, so their lengths do not
        ' affect any formatting.
        rtbDefinition.Text &= ControlChars.NewLine & ControlChars.NewLine & "In many functions, the domain is the set of all Real values.  For some functions, input values would produce division by zero or the square root of a negative number, and are therefore excluded from the domain.  Also, some functions have a much more limited domain, such as "" y = " & Form1.sqRootSign & "x "", which has a domain of all  x " & Form1.gteSign & " 0."

        '-------------------------------------
        'Format the rich text box

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font                                               '<---  This is the first font applied

        rtbDefinition.Select(0, rtbSimpleMarker)                                                    '<---  This font should supercede the definition font
        rtbDefinition.SelectionFont = Definition_BoldFont


        btnCloseForm.Select()                       'This removes any highlighted text from the user's view.


    End Sub

    ''' <summary>
    ''' Besides the bold heading, styles four single characters: the exponent n, and three
    ''' occurrences of the letter e set in Definition_PL_ItalicFont.
    ''' </summary>
    Private Sub lblE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblE.Click

        Dim rtbSimpleMarker, rtbPowerMarker, rtbSimpleMarker2, rtbSimpleMarker3 As Short


        rtbDefinition.Text = "e:  "
        ' 'e:  ' is 4 characters, so only the e, colon and two spaces are bolded.
        rtbSimpleMarker = rtbDefinition.TextLength

        rtbDefinition.Text &= "the limiting value of  ( 1 + 1/n )n."
        ' Taken just after "( 1 + 1/n )n.". -1 is the ".", -2 is the n that is raised as the
        ' exponent, and +2 skips the two newlines appended next and lands on the "e" that starts
        ' the next sentence.
        rtbPowerMarker = rtbDefinition.TextLength
        rtbDefinition.Text &= ControlChars.NewLine & ControlChars.NewLine & "e has no exact decimal value.  It is a transcendental number."
        ' Taken after 'transcendental number.'; the next append begins with two line breaks, so +2
        ' is the e that opens the third paragraph.
        rtbSimpleMarker2 = rtbDefinition.TextLength
        rtbDefinition.Text &= ControlChars.NewLine & ControlChars.NewLine & "e is the basis of the natural logarithms and has many interesting properties.  See the module on ""e""."
        ' Taken at the very end; the text ends with a quoted e and a period, so -1 is the period,
        ' -2 the closing quote and -3 the e inside the quotes.
        rtbSimpleMarker3 = rtbDefinition.TextLength
        '-------------------------------------
        'Format the rich text box

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font                                               '<---  This is the first font applied

        rtbDefinition.Select(0, rtbSimpleMarker)                                                    '<---  This font should supercede the definition font
        rtbDefinition.SelectionFont = Definition_BoldFont

        ' Raises only the n after the closing parenthesis; the n inside '1/n' keeps the base font.
        rtbDefinition.Select(rtbPowerMarker - 2, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        rtbDefinition.Select(rtbPowerMarker + 2, 1)
        rtbDefinition.SelectionFont = Definition_PL_ItalicFont

        rtbDefinition.Select(rtbSimpleMarker2 + 2, 1)
        rtbDefinition.SelectionFont = Definition_PL_ItalicFont

        rtbDefinition.Select(rtbSimpleMarker3 - 3, 1)
        rtbDefinition.SelectionFont = Definition_PL_ItalicFont

        btnCloseForm.Select()                       'This removes any highlighted text from the user's view.


    End Sub

    ''' <summary>
    ''' Lists each conic's eccentricity range on its own tab-indented row; only the heading is
    ''' restyled.
    ''' </summary>
    Private Sub lblEccentricity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblEccentricity.Click

        Dim rtbSimpleMarker As Short

        rtbDefinition.Text = "Eccentricity:  "
        rtbSimpleMarker = rtbDefinition.TextLength

        rtbDefinition.Text &= "For a conic section, a measure of how much the curve deviates from being circular in shape.  The range of eccenticities (ecc) for the various conic sections are as follows:"
        ' Each row begins with its own line break, so the rows follow the paragraph directly with
        ' no blank line between them.
        rtbDefinition.Text &= ControlChars.NewLine & ControlChars.Tab & "Circle:" & ControlChars.Tab & ControlChars.Tab & "ecc = 0"
        rtbDefinition.Text &= ControlChars.NewLine & ControlChars.Tab & "Ellipse:" & ControlChars.Tab & ControlChars.Tab & "0  <  ecc  <  1"
        rtbDefinition.Text &= ControlChars.NewLine & ControlChars.Tab & "Parabola:" & ControlChars.Tab & ControlChars.Tab & "ecc = 1"
        rtbDefinition.Text &= ControlChars.NewLine & ControlChars.Tab & "Hyperbola:" & ControlChars.Tab & "ecc > 1"


        '-------------------------------------
        'Format the rich text box

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font                                               '<---  This is the first font applied

        rtbDefinition.Select(0, rtbSimpleMarker)                                                    '<---  This font should supercede the definition font
        rtbDefinition.SelectionFont = Definition_BoldFont


        btnCloseForm.Select()                       'This removes any highlighted text from the user's view.


    End Sub

    ''' <summary>
    ''' Lists seven general steps and a worked example, shrinking the blank line before each step
    ''' with 14 markers.
    ''' </summary>
    Private Sub lblElimination_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblElimination.Click

        Dim rtbSimpleMarker, rtbLinearMarker As Short
        ' The numbered markers run 11 to 23 out of step with the text order (20, 21, 11, 12, 13,
        ' 22, 23 in the example); each marks its own position, so the order of the formatting
        ' calls does not matter.
        Dim rtbLinearMarker11, rtbLinearMarker12, rtbLinearMarker13, rtbLinearMarker14 As Short
        Dim rtbLinearMarker15, rtbLinearMarker16, rtbLinearMarker17, rtbLinearMarker18 As Short
        Dim rtbLinearMarker19, rtbLinearMarker20, rtbLinearMarker21, rtbLinearMarker22, rtbLinearMarker23 As Short


        rtbDefinition.Text = "Elimination Method:  "
        rtbSimpleMarker = rtbDefinition.TextLength

        rtbDefinition.Text &= "a method for solving simutaneous equations.  The steps provided here are for two equations in two unknowns (variables), but the method extends to more equations in more unknowns by repeating the process until all variables have been solved."
        rtbDefinition.Text &= ControlChars.NewLine
        ' The intro got only a single line break, so the line break that begins the Step 1 append
        ' is the blank line this marks.
        rtbLinearMarker = rtbDefinition.TextLength                                                          '===========
        '===========
        rtbDefinition.Text &= ControlChars.NewLine & "Step 1. Put both equations in standard form ( Ax + By = C )." & ControlChars.NewLine
        ' Each step line ends with a line break and the next begins with one, so every marker from
        ' here on lands on the blank line between two steps.
        rtbLinearMarker14 = rtbDefinition.TextLength                                                        '===========
        rtbDefinition.Text &= ControlChars.NewLine & "Step 2. Calculate multipliers for each equation that produce inverse values for one variable." & ControlChars.NewLine
        rtbLinearMarker15 = rtbDefinition.TextLength                                                        '===========
        rtbDefinition.Text &= ControlChars.NewLine & "Step 3. Multiply each equation by its multiplier." & ControlChars.NewLine
        rtbLinearMarker16 = rtbDefinition.TextLength                                                        '===========
        rtbDefinition.Text &= ControlChars.NewLine & "Step 4. Add the two equations." & ControlChars.NewLine
        rtbLinearMarker17 = rtbDefinition.TextLength                                                        '===========
        rtbDefinition.Text &= ControlChars.NewLine & "Step 5. Solve for the first variable." & ControlChars.NewLine
        rtbLinearMarker18 = rtbDefinition.TextLength                                                        '===========
        rtbDefinition.Text &= ControlChars.NewLine & "Step 6. Substitute the result for the first variable into one of the original equations." & ControlChars.NewLine
        rtbLinearMarker19 = rtbDefinition.TextLength                                                        '===========
        ' Step 7 ends without a line break, and the Example line and the example's Step 1 line
        ' each start with two, so those two blank lines get no marker and stay full height.
        rtbDefinition.Text &= ControlChars.NewLine & "Step 7. Solve for the second variable."
        '===========
        rtbDefinition.Text &= ControlChars.NewLine & ControlChars.NewLine & "Example:  Solve" & ControlChars.Tab & "y - 2 = x + 1    and    3 y = x + 7"
        '===========
        rtbDefinition.Text &= ControlChars.NewLine & ControlChars.NewLine & "Step 1:  Standard Form:   x - y = -3     and      x - 3y = -7" & ControlChars.NewLine
        rtbLinearMarker20 = rtbDefinition.TextLength                                                        '===========
        ' Continued over three source lines into one append; its trailing line break sets up the
        ' blank line that rtbLinearMarker21 marks.
        rtbDefinition.Text &= ControlChars.NewLine & "Step 2:  Multipliers:" & ControlChars.Tab & "           " & _
           Form1.multSign & " 1                           " & _
           Form1.multSign & "  -1" & ControlChars.NewLine
        rtbLinearMarker21 = rtbDefinition.TextLength                                                        '===========
        rtbDefinition.Text &= ControlChars.NewLine & "Step 3:  Multiply:" & ControlChars.Tab & "        x - y = -3     and    - x + 3y = 7" & ControlChars.NewLine
        rtbLinearMarker11 = rtbDefinition.TextLength                                                        '===========
        rtbDefinition.Text &= ControlChars.NewLine & "Step 4:  Add:" & ControlChars.Tab & "        2y = 4" & ControlChars.NewLine
        rtbLinearMarker12 = rtbDefinition.TextLength                                                        '===========
        rtbDefinition.Text &= ControlChars.NewLine & "Step 5:  Solve:" & ControlChars.Tab & "          y = 2" & ControlChars.NewLine
        rtbLinearMarker13 = rtbDefinition.TextLength                                                        '===========
        rtbDefinition.Text &= ControlChars.NewLine & "Step 6:  Substitute:" & ControlChars.Tab & "        2 - 2 = x + 1" & ControlChars.NewLine
        rtbLinearMarker22 = rtbDefinition.TextLength                                                        '===========
        rtbDefinition.Text &= ControlChars.NewLine & "Step 7:  Solve:" & ControlChars.Tab & "             x = -1" & ControlChars.NewLine
        rtbLinearMarker23 = rtbDefinition.TextLength                                                        '===========
        ' No marker follows this last line, so the last half-height blank line is the one at
        ' rtbLinearMarker23, just above it.
        rtbDefinition.Text &= ControlChars.NewLine & "Final solution:     x = -1      y = 2" & ControlChars.NewLine
        '-------------------------------------
        'Format the rich text box

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font                                                        '<---  This is the first font applied

        rtbDefinition.Select(0, rtbSimpleMarker)                                                             '<---  This font should supercede the definition font
        rtbDefinition.SelectionFont = Definition_BoldFont

        ' All 14 markers get HalfLine_Font here and below; every other character keeps
        ' Definition_Font, apart from the bold heading.
        rtbDefinition.Select(rtbLinearMarker, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        rtbDefinition.Select(rtbLinearMarker14, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        rtbDefinition.Select(rtbLinearMarker15, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        rtbDefinition.Select(rtbLinearMarker16, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        rtbDefinition.Select(rtbLinearMarker17, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        rtbDefinition.Select(rtbLinearMarker18, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        rtbDefinition.Select(rtbLinearMarker19, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        rtbDefinition.Select(rtbLinearMarker20, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        rtbDefinition.Select(rtbLinearMarker21, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        rtbDefinition.Select(rtbLinearMarker11, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        rtbDefinition.Select(rtbLinearMarker12, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        rtbDefinition.Select(rtbLinearMarker13, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        rtbDefinition.Select(rtbLinearMarker22, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        rtbDefinition.Select(rtbLinearMarker23, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        btnCloseForm.Select()                       'This removes any highlighted text from the user's view.


    End Sub
End Class
