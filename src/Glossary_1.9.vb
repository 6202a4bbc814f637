Partial Public Class Glossary_1
    Inherits System.Windows.Forms.Form

#Region "LABELS H-I"
    '   ______________________________
    '   |   Subsection:  Labels H-I   |
    '   -------------------------------

    Private Sub lblHyperbola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHyperbola.Click
        ' Assigning Text replaces whatever entry was shown before. The length read next is
        ' therefore exactly the heading's character count, which later gets the bold font; for
        ' "Hyperbola:  " that is 12.
        rtbDefinition.Text = "Hyperbola:  "
        Dim nDefinition As Short = rtbDefinition.TextLength
        ' Each FrstLn marks the line break that opens the numerator line, each 2dLn the start of
        ' the denominator line, and each 3dLn the break after the denominator. All are TextLength
        ' values read just before the next append, so they are absolute character indexes into the
        ' box. Short holds up to 32767, well above these entries' length.
        Dim nHorzHyperbola_FrstLn, nHorzHyperbola_2dLn, nHorzHyperbola_3dLn As Short
        Dim nVertHyperbola_FrstLn, nVertHyperbola_2dLn, nVertHyperbola_3dLn As Short

        '   add inital message text and definition text
        rtbDefinition.Text &= "the set of all points for which the difference of the distances from two points (called ""foci"") is the same."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "The standard equations for a hyperbola follow." & vbCrLf
        '   add Horizontal Transverse Axis equation
        rtbDefinition.Text &= vbCrLf & "     For a hyperbola with a horizontal transverse axis:" & vbCrLf
        ' The previous append ended with a line break, so this index is the break of a blank line
        ' above the numerator. It later gets HalfLine_Font, which sets that spacer line's height.
        nHorzHyperbola_FrstLn = rtbDefinition.TextLength
        ' The "2" after each parenthesis is raised later to show a square. Offsets +11 and +26
        ' land on those digits only if the leading line break is one character in the box's text:
        ' break 0, tab 1, "(" 2, ")" 10, digit 11. Five spaces and "( y - k )" then put the second
        ' digit at 26.
        rtbDefinition.Text &= vbCrLf & vbTab & "( x - h )2     ( y - k )2"
        '   add necessary fraction line after "(y - k)"
        rtbDefinition.Text &= vbCrLf & vbTab & "------------  -  ------------  =  1"
        ' Read after the dash line, so this marks the start of the denominator line, not the dash
        ' line. From here, +8 reaches the "2" after "a" (break, tab, five spaces, "a") and +23
        ' reaches the "2" after "b".
        nHorzHyperbola_2dLn = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbTab & "     a2             b2" & vbCrLf
        ' The denominator line ends with a break, so this points at the break of the blank line
        ' before the next caption. It gets the half-line font below.
        nHorzHyperbola_3dLn = rtbDefinition.TextLength
        '   add Vertical Transverse Axis equation
        rtbDefinition.Text &= vbCrLf & "     For a hyperbola with a vertical transverse axis:" & vbCrLf
        ' The vertical equation uses exactly the horizontal layout, so the same +11, +26, +8 and
        ' +23 offsets apply. Changing any spacing in either equation means recounting its offsets.
        nVertHyperbola_FrstLn = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbTab & "( y - k )2     ( x - h )2"
        '   add necessary fraction line after "(x - h)"
        rtbDefinition.Text &= vbCrLf & vbTab & "------------  -  ------------  =  1"
        nVertHyperbola_2dLn = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbTab & "     a2             b2" & vbCrLf
        nVertHyperbola_3dLn = rtbDefinition.TextLength
        '   add Center description
        rtbDefinition.Text &= vbCrLf & "     where ( h, k ) is the center of the hyperbola." & vbCrLf

        ' The base font goes on first and the overrides after it. Reversed, SelectAll would wipe
        ' the bold heading and the exponent styling.
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, nDefinition)
        rtbDefinition.SelectionFont = Definition_BoldFont
        rtbDefinition.Select(nHorzHyperbola_FrstLn, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        ' Each exponent digit gets a smaller font, and SelectionCharOffset shifts it vertically by
        ' Exponent_Offset. Both properties must be set while that one-character selection is
        ' active.
        rtbDefinition.Select(nHorzHyperbola_FrstLn + 11, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(nHorzHyperbola_FrstLn + 26, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(nHorzHyperbola_2dLn + 8, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(nHorzHyperbola_2dLn + 23, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(nHorzHyperbola_3dLn, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        rtbDefinition.Select(nVertHyperbola_FrstLn, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        rtbDefinition.Select(nVertHyperbola_FrstLn + 11, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(nVertHyperbola_FrstLn + 26, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(nVertHyperbola_2dLn + 8, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(nVertHyperbola_2dLn + 23, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(nVertHyperbola_3dLn, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        ' Moves input focus from the definition box to the close button once styling is finished.
        ' Every handler below ends the same way.
        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Only two spacer line breaks are styled here, so the parametric equations can be reworded
    ''' without recounting any offsets.
    ''' </summary>
    Private Sub lblHypocycloid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHypocycloid.Click
        rtbDefinition.Text = "Hypocycloid:  "
        Dim nDefinition As Short = rtbDefinition.TextLength
        Dim nParameter_x, nParameter_y As Short

        '   add inital message text and definition text
        rtbDefinition.Text &= "A Hypocycloid can be constructed by rolling a smaller circle around inside a larger circle. The path made by a point P on the smaller circle as it rolls is a Hypocycloid."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "The Hypocycloid is a class of curves made popular by the geometric drawing toy, Spirograph."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "The primary polar form of a Hypocycloid is expressed as a set of parametric equations:" & vbCrLf
        '   add general equation
        nParameter_x = rtbDefinition.TextLength
        ' nParameter_x, read just above, points at the blank-line break that opens the equation
        ' pair. The string in Form1.theta is inserted as the parameter in both equations.
        rtbDefinition.Text &= vbCrLf & vbTab & "x  =  ( a - b ) cos " & Form1.theta & " + b cos [ ( a - b ) / b ] " & Form1.theta
        rtbDefinition.Text &= vbCrLf & vbTab & "y  =  ( a - b ) sin " & Form1.theta & " - b sin [ ( a - b ) / b ] " & Form1.theta & vbCrLf
        ' Read after the y line's trailing break, so this marks the break of the blank line before
        ' the closing note, the second spacer.
        nParameter_y = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & "For more information on the Hypocycloid, please visit the ""Famous Curves"" module." & vbCrLf

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, nDefinition)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' Both parameter positions are single line-break characters. Only the spacer lines'
        ' heights change, and the equations keep Definition_Font.
        rtbDefinition.Select(nParameter_x, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        rtbDefinition.Select(nParameter_y, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' This entry uses the PL font pair instead of Definition_BoldFont, for the heading and for one
    ''' "i" in the body.
    ''' </summary>
    Private Sub lblI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblI.Click
        rtbDefinition.Text = "i:  "
        Dim nDefinition As Short = rtbDefinition.TextLength
        Dim nBoldDefinition As Short

        '   add inital message text and definition text
        rtbDefinition.Text &= "the square root of negative 1  ( i.e., " & Form1.sqRootSign & " -1 )."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "The set of all Real Number multiples of "
        ' Marks the first character of the next append, the "i" that begins "i is called".
        nBoldDefinition = rtbDefinition.TextLength
        rtbDefinition.Text &= "i is called the set of Imaginary Numbers."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, nDefinition)
        rtbDefinition.SelectionFont = Definition_PL_BoldFont
        ' The selection is one character, so only the "i" takes Definition_PL_Font and the rest of
        ' the sentence stays in the base font.
        rtbDefinition.Select(nBoldDefinition, 1)
        rtbDefinition.SelectionFont = Definition_PL_Font

        btnCloseForm.Select()
    End Sub

    Private Sub lblIdentityProperty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblIdentityProperty.Click
        rtbDefinition.Text = "Identity Property:  "
        Dim nDefinition As Short = rtbDefinition.TextLength
        Dim nBoldDefinition As Short

        '   add inital message text and definition text
        rtbDefinition.Text &= "the property of operating on an item that results in the original item being unchanged.  The item that operates on items in the manner described is called the identity for that operation."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "In particular, if a is Real or Complex, then:" & vbCrLf
        '   add general equation
        nBoldDefinition = rtbDefinition.TextLength
        ' nBoldDefinition, recorded just above, points at the break of the blank line before this
        ' equation. It receives HalfLine_Font, not a bold font.
        rtbDefinition.Text &= vbCrLf & vbTab & "a + 0  =  0 + a  =  a"
        rtbDefinition.Text &= vbCrLf & "and"
        ' Form1.multSign is inserted between the operands on both sides of each equality.
        rtbDefinition.Text &= vbCrLf & vbTab & "a " & Form1.multSign & " 1  =  1 " & Form1.multSign & " a  =  a"
        rtbDefinition.Text &= vbCrLf & vbCrLf & "0 is referred to as the ""additive identity"", and 1 is referred to as the ""multiplicative identity""." & vbCrLf

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, nDefinition)
        rtbDefinition.SelectionFont = Definition_BoldFont
        rtbDefinition.Select(nBoldDefinition, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Heading-only entry: no per-character styling follows, so body text can change freely.
    ''' </summary>
    Private Sub lblImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblImage.Click
        rtbDefinition.Text = "Image:  "
        Dim nDefinition As Short = rtbDefinition.TextLength

        '   add inital message text and definition text
        rtbDefinition.Text &= "the after-effect of the transformation of an object (e.g., point, line, curve)."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "A transformation transforms the pre-image into the image."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, nDefinition)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    Private Sub lblImaginaryNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblImaginaryNumber.Click
        rtbDefinition.Text = "Imaginary Number:  "
        Dim nDefinition As Short = rtbDefinition.TextLength
        Dim nVariable, nMathExpression As Short

        '   add inital message text and definition text
        rtbDefinition.Text &= "any number that is a real number multiple of i  ( i.e., " & Form1.sqRootSign & " -1 )." & vbCrLf & vbCrLf & "Examples:   "
        nVariable = rtbDefinition.TextLength

        rtbDefinition.Text &= "i,  3i,  -5/2 i,   " & Form1.pi & " i,   i" & Form1.sqRootSign & " 17"
        ' nMathExpression is the total text length after the examples are added, not a count of
        ' the examples' characters.
        nMathExpression = rtbDefinition.TextLength

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, nDefinition)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' Counted from the heading's end into "any number that is a real number multiple of i":
        ' "of" ends at 43, the space is 44, and "i" is 45. Editing any words before that "i"
        ' shifts this offset.
        rtbDefinition.Select(nDefinition + 45, 1)
        rtbDefinition.SelectionFont = Definition_PL_Font
        ' Gives the example list, starting at nVariable, Definition_PL_Font.
        rtbDefinition.Select(nVariable, nMathExpression)
        rtbDefinition.SelectionFont = Definition_PL_Font

        btnCloseForm.Select()
    End Sub

    Private Sub lblImproperFraction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblImproperFraction.Click
        rtbDefinition.Text = "Improper Fraction:  "
        Dim nDefinition As Short = rtbDefinition.TextLength
        Dim nBoldDefinition As Short

        '   add inital message text and definition text
        rtbDefinition.Text &= "a fraction in which the numerator is greater than or equal to the denominator."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Examples:  7/5, -4/3, 71/13, 17/17 are improper fractions." & vbCrLf
        ' The examples line ends with a break, so this marks the break of the blank line before
        ' the proper-fraction examples. That break gets HalfLine_Font as a spacer.
        nBoldDefinition = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbTab & "  3/4, -1/2, 22/25, 6/8 are proper fractions."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, nDefinition)
        rtbDefinition.SelectionFont = Definition_BoldFont
        rtbDefinition.Select(nBoldDefinition, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Heading-only entry: the body has no per-character styling, so editing it needs no offset
    ''' changes.
    ''' </summary>
    Private Sub lblInconsistentEquations_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblInconsistentEquations.Click
        rtbDefinition.Text = "Inconsistent Equations:  "
        Dim nDefinition As Short = rtbDefinition.TextLength

        '   add inital message text and definition text
        rtbDefinition.Text &= "a set of equations that has no solution."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "In two dimensions, inconsistent equations represent lines that are parallel and not the same line.  In three dimensions, they represent planes and/or lines that do not intersect (including skew lines)."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, nDefinition)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Heading-only entry; the two paragraphs are separated by a double line break and share the
    ''' base font.
    ''' </summary>
    Private Sub lblIndependentEquations_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblIndependentEquations.Click
        rtbDefinition.Text = "Independent Equations:  "
        Dim nDefinition As Short = rtbDefinition.TextLength

        '   add inital message text and definition text
        rtbDefinition.Text &= "a set of equations, none of which is a linear combination of the others.  A linear combination of equations is the sum of equations multiplied by scalars."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "If a system (i.e., set) of equations is independent, then none of them can be eliminated without affecting the solutions of the system."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, nDefinition)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Heading-only entry, styled like the other plain definitions.
    ''' </summary>
    Private Sub lblIndependentVariable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblIndependentVariable.Click
        rtbDefinition.Text = "Independent Variable:  "
        Dim nDefinition As Short = rtbDefinition.TextLength

        '   add inital message text and definition text
        rtbDefinition.Text &= "the variable whose value determines the value of others, based on a rule.  It is the input variable, and is often represented by the variable ""x""."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "The independent variable should always be represented on the horizontal axis, whether this axis is called the x-axis or has some other name."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, nDefinition)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    Private Sub lblInequality_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblInequality.Click
        rtbDefinition.Text = "Inequality:  "
        Dim nDefinition As Short = rtbDefinition.TextLength

        '   add inital message text and definition text
        rtbDefinition.Text &= "a mathematical expression indicating how two things are relate to each other.  The following are examples of inequalities:"
        ' Tabs place two inequalities on each row. The next line inserts the less-or-equal and
        ' greater-or-equal symbols from Form1.
        rtbDefinition.Text &= vbCrLf & vbCrLf & vbTab & "y  <  x - 4" & vbTab & vbTab & "2 + 6x  >  12"
        rtbDefinition.Text &= vbCrLf & vbCrLf & vbTab & "3x - 6y  " & Form1.lteSign & "  5" & vbTab & "2x  " & Form1.gteSign & " -3y  -  7"

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, nDefinition)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' One exponent is styled here. Its position is taken from TextLength at the exact point where
    ''' the digit begins, so surrounding text can change without recounting.
    ''' </summary>
    Private Sub lblInflectionPoint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblInflectionPoint.Click
        rtbDefinition.Text = "Inflection Point:  "
        Dim nDefinition As Short = rtbDefinition.TextLength
        Dim nVariable As Short

        '   add inital message text and definition text
        rtbDefinition.Text &= "a point on a curve where the slope of the curve changes from increasing to decreasing or from decreasing to increasing."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Example: the origin (the point (0,0)) is an inflection point on the curve  y = x"
        ' The sentence ends at "y = x", so this marks the "3" that starts the next append. It is
        ' raised below as the exponent of x.
        nVariable = rtbDefinition.TextLength
        rtbDefinition.Text &= "3.  At an inflection point, the concavity of the curve appears to change from up to down or from down to up."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, nDefinition)
        rtbDefinition.SelectionFont = Definition_BoldFont
        rtbDefinition.Select(nVariable, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Heading-only entry.
    ''' </summary>
    Private Sub lblInteger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblInteger.Click
        rtbDefinition.Text = "Integer:  "
        Dim nDefinition As Short = rtbDefinition.TextLength

        '   add inital message text and definition text
        rtbDefinition.Text &= "the set of counting numbers, zero and the inverses of the counting numbers."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Integers are:    ...  -5,  -4,  -3,  -2,  -1,  0,  1,  2,  3,  4,  5,  ..."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, nDefinition)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    Private Sub lblInterceptGraph_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblInterceptGraph.Click
        rtbDefinition.Text = "Intercept:  "
        Dim nDefinition As Short = rtbDefinition.TextLength
        Dim nVariableX, nVariableY, nMathTermNone, nSubscript As Short

        '   add inital message text and definition text
        rtbDefinition.Text &= "any location where a curve intersects one of the axes.  Note that the general term ""curve"" includes lines."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Example: The equation  y = 3 x"
        ' Marks the "2" right after "3 x", which starts the next append and is raised as an
        ' exponent.
        nVariableX = rtbDefinition.TextLength
        rtbDefinition.Text &= "2 + 6 x - 45" & vbCrLf
        ' The equation line ends with a break, so this points at the break of the blank line
        ' before "has x-intercepts", a half-line spacer.
        nVariableY = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbTab & "has x-intercepts at its roots, x = 3 and x = -5, " & vbCrLf
        ' Likewise the break of the blank line before "and a y-intercept", also a spacer.
        nMathTermNone = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbTab & "and a y-intercept at y = -45."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "In general, at x-intercepts, y = 0; at y-intercepts, x = 0.  This makes it easy to find intercepts for lines and many quadratic equations.  It also makes it easy to find the y-intercept of polynomials in general form, since the intercept always occurs at y = a0"
        ' The text just appended ends with "a0", so nSubscript - 1 is its "0". The next append
        ' repeats "a0", whose "0" sits at nSubscript + 9, because ", where a" fills positions 0 to
        ' 8.
        nSubscript = rtbDefinition.TextLength
        rtbDefinition.Text &= ", where a0 is the constant term of the polynomial." & vbCrLf

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, nDefinition)
        rtbDefinition.SelectionFont = Definition_BoldFont
        rtbDefinition.Select(nVariableX, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(nVariableY, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        rtbDefinition.Select(nMathTermNone, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        ' Both zeros keep the small exponent font but use Subscript_Offset, so they shift as
        ' subscripts rather than exponents.
        rtbDefinition.Select(nSubscript - 1, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset
        rtbDefinition.Select(nSubscript + 9, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset

        btnCloseForm.Select()
    End Sub

    Private Sub lblInterceptForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblInterceptForm.Click
        rtbDefinition.Text = "Intercept Form:  "
        Dim nDefinition As Short = rtbDefinition.TextLength
        Dim nVariableGnrlX, nVariableGnrlY, nVariableStandardX, nVarStandardY, nVariableInterceptX As Short

        '   add inital message text and definition text
        rtbDefinition.Text &= "the fully factored form of a polynomial equation."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Example:  Following are three forms of the same quadratic equation:" & vbCrLf
        '   add general equation
        nVariableGnrlX = rtbDefinition.TextLength
        ' nVariableGnrlX, read just above, is the spacer break before this line. nVariableGnrlY,
        ' read next, marks the "2" after "3 x".
        rtbDefinition.Text &= vbCrLf & vbTab & "General Form:" & vbTab & "y = 3 x"
        nVariableGnrlY = rtbDefinition.TextLength
        rtbDefinition.Text &= "2 + 6 x - 45" & vbCrLf
        '   add standard equation
        nVariableStandardX = rtbDefinition.TextLength
        ' nVariableStandardX is the spacer break before this line. nVarStandardY, read next, marks
        ' the "2" after the closing parenthesis, which squares the whole group.
        rtbDefinition.Text &= vbCrLf & vbTab & "Standard Form:" & vbTab & "y = 3 ( x + 1 )"
        nVarStandardY = rtbDefinition.TextLength
        rtbDefinition.Text &= "2 - 48" & vbCrLf
        '   add intercept equation
        nVariableInterceptX = rtbDefinition.TextLength
        ' nVariableInterceptX is the spacer break before this line. The factored form has no
        ' exponents, so nothing else in it is styled.
        rtbDefinition.Text &= vbCrLf & vbTab & "Intercept Form:" & vbTab & "y = 3 ( x + 5 ) ( x - 3 )" & vbCrLf

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, nDefinition)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' Spacer breaks and exponents alternate in the order they appear in the text. Each
        ' exponent gets both the font and the offset.
        rtbDefinition.Select(nVariableGnrlX, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        rtbDefinition.Select(nVariableGnrlY, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(nVariableStandardX, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        rtbDefinition.Select(nVarStandardY, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(nVariableInterceptX, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Heading-only entry; the kinds of interest are separate paragraphs in the base font.
    ''' </summary>
    Private Sub lblInterest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblInterest.Click
        rtbDefinition.Text = "Interest:  "
        Dim nDefinition As Short = rtbDefinition.TextLength

        '   add inital message text and definition text
        rtbDefinition.Text &= "income earned on an amount lent to or deposited with another party, such as a bank.  The percent of the balance paid is called the ""interest rate.""  There are several kinds of interest:"
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Simple Interest: pays the interest rate on the amount lent or borrowed."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Compond Interest: pays the interest rate on the amount lent or borrowed plus any interest previously earned, on a periodic basis such as quarterly or monthly."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Continuously Compounding Interest: pays the interest rate on the amount lent or borrowed plus any interest previously earned, on a continuous basis.  You can think of this roughly as compound interest where the payment period is infinitely small.  This provides the greatest return on an investment at a given interest rate." & vbCrLf

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, nDefinition)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Heading-only entry.
    ''' </summary>
    Private Sub lblInterestRate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblInterestRate.Click
        rtbDefinition.Text = "Interest Rate:  "
        Dim nDefinition As Short = rtbDefinition.TextLength

        '   add inital message text and definition text
        rtbDefinition.Text &= "the percentage that is multiplied by the principal to determine the interest that will be paid."
        ' Form1.multSign supplies the multiplication sign in the worked example, 1,000 times .02
        ' giving 20.
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Example:  If a bank account earns 2% interest annually, the interest earned on $1,000 in one year will be $1,000 " & Form1.multSign & " .02  =  $20.  In this example, the interest rate is 2%."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, nDefinition)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    Private Sub lblIntermediateValueTheorem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblIntermediateValueTheorem.Click
        rtbDefinition.Text = "Intermediate Value Theorem:  "
        Dim nDefinition As Short = rtbDefinition.TextLength

        '   add inital message text and definition text
        rtbDefinition.Text &= vbCrLf & vbCrLf & "If a function f(x) is continuous on a closed interval [ a, b ], then the function takes on every value between f(a) and f(b)."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "The Intermediate Value Theorem is particularly useful in finding roots because if you can find f(a) < 0 and f(b) > 0, then there must be a root between a and b."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, nDefinition)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Heading-only entry; bracket and parenthesis symbols are plain text in the base font.
    ''' </summary>
    Private Sub lblInterval_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblInterval.Click
        rtbDefinition.Text = "Interval:  "
        Dim nDefinition As Short = rtbDefinition.TextLength

        '   add inital message text and definition text
        rtbDefinition.Text &= "a range of values."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "If an interval contains an endpoint, it is said to be ""closed"" on that end.  The symbols ""["" and ""]"" are used to indicate closed intervals."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "If an interval does not contain an endpoint, it is said to be ""open"" on that end.  The symbols ""("" and "")"" are used to indicate open intervals."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "The interval ""[ 2, 5 )"" contains all values between 2 and 5, including 2, but not including 5." & vbCrLf

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, nDefinition)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Heading-only entry.
    ''' </summary>
    Private Sub lblInverse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblInverse.Click
        rtbDefinition.Text = "Inverse:  "
        Dim nDefinition As Short = rtbDefinition.TextLength

        '   add inital message text and definition text
        rtbDefinition.Text &= "An item that reverses the impact of another."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "The additive inverse of a is -a, because a + (-a) = 0"
        ' Form1.notEqualSign and Form1.multSign are inserted into the multiplicative-inverse
        ' sentence.
        rtbDefinition.Text &= vbCrLf & vbCrLf & "The multiplicative inverse of a is (1 / a), as long as a " & Form1.notEqualSign & " 0, because a " & Form1.multSign & " ( 1 / a ) = 1"
        rtbDefinition.Text &= vbCrLf & vbCrLf & "The inverse of a function, f( x ), is the function g( x ), such that g( f( x ) )  =  x." & vbCrLf

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, nDefinition)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    Private Sub lblInverseProperty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblInverseProperty.Click
        rtbDefinition.Text = "Inverse Property:  "
        Dim nDefinition As Short = rtbDefinition.TextLength
        Dim nMathExpression As Short

        '   add inital message text and definition text
        rtbDefinition.Text &= "the property of operating on an item that results in the identity for that operation."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "In particular, if a is Real or Complex, then:" & vbCrLf
        '   add general equation
        nMathExpression = rtbDefinition.TextLength
        ' nMathExpression, recorded just above, is the break of the blank line before this
        ' equation. Later it gets HalfLine_Font as a spacer.
        rtbDefinition.Text &= vbCrLf & vbTab & "a + -a  =  0"
        rtbDefinition.Text &= vbCrLf & "and"
        ' Form1.multSign and Form1.notEqualSign are inserted into the multiplicative-inverse
        ' equation and its condition.
        rtbDefinition.Text &= vbCrLf & vbTab & "a " & Form1.multSign & " ( 1 / a )  =  1      ( a " & Form1.notEqualSign & " 0 )"
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Note that 0 is the ""additive identity"", and 1 is the ""multiplicative identity""."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, nDefinition)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' Only the one spacer break is styled, so the equations keep the base font.
        rtbDefinition.Select(nMathExpression, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        btnCloseForm.Select()
    End Sub

#End Region  'Subsection:  Labels H-I

End Class
