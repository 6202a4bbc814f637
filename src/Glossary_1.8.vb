' Glossary entries for terms from F to H. Each label's Click handler replaces the whole text of
' rtbDefinition with one definition and then formats it. Every handler follows the same order:
' write the heading, record its length, append the body while recording the character positions of
' spots that need special formatting, paint the whole text with Definition_Font, bold the heading,
' and restyle the recorded spots. Formatting has to come last because each "&=" reassigns the
' entire Text, which drops any character formatting set before it. The handlers share only the
' rich text box and the form's font fields, and each one ends by moving focus to btnCloseForm.
Partial Public Class Glossary_1
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Fibonacci entry. ThisTextLength marks where the heading ends, so Select(0, ThisTextLength)
	''' later bolds exactly "Fibonacci Sequence:  ", including its two trailing spaces. Short holds
	''' up to 32767, well above the length of any definition here.
	''' </summary>
	Private Sub lblFibonacci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblFibonacci.Click
		rtbDefinition.Text = "Fibonacci Sequence:  "
		Dim ThisTextLength As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= "a sequence that starts with a pair of 1's and forms each subsequent term by adding the previous two terms.  The first several terms of the Fibonacci Sequence are:"
		rtbDefinition.Text &= vbCrLf & vbCrLf & vbTab & "1,  1,  2,  3,  5,  8,  13,  21,  34, ..."
		rtbDefinition.Text &= vbCrLf & vbCrLf & "Any sequence in which each term after an initial set of ""seeds"" is based on the values of the terms before it is called a ""Recursive Formula"".  In the Fibonacci Sequence, the seeds are the initial pair of 1's."
		rtbDefinition.Text &= vbCrLf & vbCrLf & "Recursive formulas are covered in the ""More Advanced Topics"" section of this app." & vbCrLf

		' The base font is applied to everything first so that the bold heading set next is not
		' overwritten; swapping the two steps would leave the heading in the plain font.
		rtbDefinition.SelectAll()
		rtbDefinition.SelectionFont = Definition_Font

		rtbDefinition.Select(0, ThisTextLength)
		rtbDefinition.SelectionFont = Definition_BoldFont

		' Takes focus off rtbDefinition once the formatting selections are done, so the last
		' Select call does not leave the caret and selection active in the definition box.
		btnCloseForm.Select()
	End Sub

	''' <summary>
	''' Focal Axis entry: a plain heading and body with no special characters, so only the base and
	''' bold fonts are applied.
	''' </summary>
	Private Sub lblFocalAxis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblFocalAxis.Click
		rtbDefinition.Text = "Focal Axis:  "
		Dim ThisTextLength As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= "for an ellipse or a hyperbola, the line containing the two foci of the curve."
		rtbDefinition.Text &= vbCrLf & vbCrLf & "The focal axis also runs through the center of the curve.  For an ellipse, the major axis is a line segment on the focal axis.  For a hyperbola, the transverse axis is a line segment on the focal axis."

		rtbDefinition.SelectAll()
		rtbDefinition.SelectionFont = Definition_Font

		rtbDefinition.Select(0, ThisTextLength)
		rtbDefinition.SelectionFont = Definition_BoldFont

		btnCloseForm.Select()
	End Sub

	''' <summary>
	''' Focus entry, using the same pattern as the focal axis entry; only the heading span gets the
	''' bold font.
	''' </summary>
	Private Sub lblFocus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblFocus.Click
		rtbDefinition.Text = "Focus:  "
		Dim ThisTextLength As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= "a point used to define a conic section in geometric terms.  The parabola, the ellipse and the hyperbola are all defined interms of one or more foci."
		rtbDefinition.Text &= vbCrLf & vbCrLf & "For example, an ellipse has two foci and can be defined as the set of all points for which the sum of the distances from the two foci is the same."

		rtbDefinition.SelectAll()
		rtbDefinition.SelectionFont = Definition_Font

		rtbDefinition.Select(0, ThisTextLength)
		rtbDefinition.SelectionFont = Definition_BoldFont

		btnCloseForm.Select()
	End Sub

	''' <summary>
	''' FOIL entry with a worked product. Besides the heading, it records five positions: three line
	''' breaks that open blank spacer lines, and two points just after an "x2" so that the "2" can
	''' be drawn as an exponent.
	''' </summary>
	Private Sub lblFOILmethod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblFOILmethod.Click
		rtbDefinition.Text = "FOIL Method:  "
		Dim ThisTextLength As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= "a mechanism for multiplying binomials."
		rtbDefinition.Text &= vbCrLf & vbCrLf & "FOIL refers to the components of the binomials to be multiplied - First, Outside, Inside, Last."
		rtbDefinition.Text &= vbCrLf & vbCrLf & "Example:  to calculate ( x - 3 ) ( x + 5 ) :" & vbCrLf

		' ThisNullPos1 is the index of the vbCrLf appended next. Selecting that one character
		' later gives the blank line HalfLine_Font, so the line's height follows that font instead
		' of Definition_Font.
		Dim ThisNullPos1 As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= vbCrLf & vbTab & "F:  x " & Form1.multSign & " x  =  x2"

		' Taken right after "x2" is appended, so ThisNullPos2 - 1 is the index of the "2", not of
		' the line break that follows it.
		Dim ThisNullPos2 As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= vbCrLf & vbTab & "O:  x " & Form1.multSign & " 5  =  5 x"
		rtbDefinition.Text &= vbCrLf & vbTab & "I:  - 3 " & Form1.multSign & " x  =  - 3 x"
		rtbDefinition.Text &= vbCrLf & vbTab & "L:  - 3 " & Form1.multSign & " 5  =  - 15" & vbCrLf

		' ThisNullPos3 is the line break that opens the blank line before the "Adding all of these
		' results" sentence.
		Dim ThisNullPos3 As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= vbCrLf & "Adding all of these results generates the solution:" & vbCrLf

		' ThisNullPos4 is the line break that opens the blank line before the final result line.
		Dim ThisNullPos4 As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= vbCrLf & vbTab & "( x - 3 ) ( x + 5 )  =  x2"

		' ThisNullPos5 follows "x2" in the result line. The " + 2 x - 15" tail is appended
		' afterwards, so the "2" of x2 stays at ThisNullPos5 - 1. Example: if the text up to and
		' including "x2" is 300 characters long, Select(299, 1) picks the "2".
		Dim ThisNullPos5 As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= " + 2 x - 15" & vbCrLf

		rtbDefinition.SelectAll()
		rtbDefinition.SelectionFont = Definition_Font

		rtbDefinition.Select(0, ThisTextLength)
		rtbDefinition.SelectionFont = Definition_BoldFont

		' Spacer line breaks get HalfLine_Font. Each Select covers a single character, so the
		' neighbouring text keeps Definition_Font.
		rtbDefinition.Select(ThisNullPos1, 1)
		rtbDefinition.SelectionFont = HalfLine_Font

		' Exponent_Font6 shrinks the digit and SelectionCharOffset raises it by Exponent_Offset,
		' so "x2" is drawn as x squared. Both properties act on the current selection, so they
		' must follow the Select call.
		rtbDefinition.Select(ThisNullPos2 - 1, 1)
		rtbDefinition.SelectionFont = Exponent_Font6
		rtbDefinition.SelectionCharOffset = Exponent_Offset

		rtbDefinition.Select(ThisNullPos3, 1)
		rtbDefinition.SelectionFont = HalfLine_Font

		rtbDefinition.Select(ThisNullPos4, 1)
		rtbDefinition.SelectionFont = HalfLine_Font

		rtbDefinition.Select(ThisNullPos5 - 1, 1)
		rtbDefinition.SelectionFont = Exponent_Font6
		rtbDefinition.SelectionCharOffset = Exponent_Offset

		btnCloseForm.Select()
	End Sub

	''' <summary>
	''' Folium entry. Both cubes in the equation are found by fixed offsets from one recorded
	''' position instead of recording each one separately.
	''' </summary>
	Private Sub lblFoliumOfDescartes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblFoliumOfDescartes.Click
		rtbDefinition.Text = "Folium of Descartes:  "
		Dim ThisTextLength As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= "A curve proposed by Rene Descartes to challenge Pierre de Fermat's techniques for finding the extrema of curves."
		rtbDefinition.Text &= vbCrLf & vbCrLf & "The Cartesian form of the Folium is:" & vbCrLf

		' ThisNullPos1 is the line break in front of the equation line, which reads tab, "x3 + y3
		' =  3 a x y".
		Dim ThisNullPos1 As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= vbCrLf & vbTab & "x3 + y3  =  3 a x y" & vbCrLf
		rtbDefinition.Text &= vbCrLf & "For more information on the Folium of Descartes, please visit the ""Famous Curves"" module."

		rtbDefinition.SelectAll()
		rtbDefinition.SelectionFont = Definition_Font

		rtbDefinition.Select(0, ThisTextLength)
		rtbDefinition.SelectionFont = Definition_BoldFont

		' The line break at ThisNullPos1 gets HalfLine_Font as a spacer, the same as in the other
		' entries.
		rtbDefinition.Select(ThisNullPos1, 1)
		rtbDefinition.SelectionFont = HalfLine_Font

		' The offsets count the line break as one character: +1 is the tab, +2 the "x" and +3 its
		' "3". Editing the equation string means recounting these offsets.
		rtbDefinition.Select(ThisNullPos1 + 3, 1)
		rtbDefinition.SelectionFont = Exponent_Font6
		rtbDefinition.SelectionCharOffset = Exponent_Offset

		' Continuing from +3: +4 is a space, +5 the "+", +6 a space, +7 the "y" and +8 its "3".
		rtbDefinition.Select(ThisNullPos1 + 8, 1)
		rtbDefinition.SelectionFont = Exponent_Font6
		rtbDefinition.SelectionCharOffset = Exponent_Offset

		btnCloseForm.Select()
	End Sub

	''' <summary>
	''' Fraction entry: the heading in bold, the body in Definition_Font, and nothing else.
	''' </summary>
	Private Sub lblFraction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblFraction.Click
		rtbDefinition.Text = "Fraction:  "
		Dim ThisTextLength As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= "a ratio of two items, separated by a horizontal line, where the top item (numerator) is being divided by the bottom item (denominator)."
		rtbDefinition.Text &= vbCrLf & vbCrLf & "The items in the ratio may be numbers or expressions.  The denominator cannot be zero."

		rtbDefinition.SelectAll()
		rtbDefinition.SelectionFont = Definition_Font

		rtbDefinition.Select(0, ThisTextLength)
		rtbDefinition.SelectionFont = Definition_BoldFont

		btnCloseForm.Select()
	End Sub

	''' <summary>
	''' Function entry, using the same two-font pattern; the vertical line test text has no symbols
	''' that need special fonts.
	''' </summary>
	Private Sub lblFunction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblFunction.Click
		rtbDefinition.Text = "Function:  "
		Dim ThisTextLength As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= "a mathematical relation in which each input produces at most one output."
		rtbDefinition.Text &= vbCrLf & vbCrLf & "Whether a curve is a function can be determined by the vertical line test.  If anywhere in the curve, you can draw a vertical line that touches two or more points on the curve, then the curve is not a function.  If this is not possible, then the curve is a function."

		rtbDefinition.SelectAll()
		rtbDefinition.SelectionFont = Definition_Font

		rtbDefinition.Select(0, ThisTextLength)
		rtbDefinition.SelectionFont = Definition_BoldFont

		btnCloseForm.Select()
	End Sub

	''' <summary>
	''' Fundamental Theorem entry. The body begins with two line breaks, so the bold heading sits on
	''' a line of its own. ThisTextLength is taken before those breaks, so the bold span ends at the
	''' heading.
	''' </summary>
	Private Sub lblFundamentalTheorem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblFundamentalTheorem.Click
		rtbDefinition.Text = "Fundamental Theorem of Algebra:  "
		Dim ThisTextLength As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= vbCrLf & vbCrLf & "Every polynomial with complex coefficients and degree at least one has at least one complex root."
		rtbDefinition.Text &= vbCrLf & vbCrLf & "A corollary to the Fundamental Theorem of Algebra states that any polynomial of degree n has exactly n complex roots, though they are not necessarily distinct.  That is, if a polynomial has a value as a root m times, it is counted m times for purposes of this corollary."
		rtbDefinition.Text &= vbCrLf & vbCrLf & "The number of times a root occurs in a polynomial is called its ""Multiplicity""." & vbCrLf

		rtbDefinition.SelectAll()
		rtbDefinition.SelectionFont = Definition_Font

		rtbDefinition.Select(0, ThisTextLength)
		rtbDefinition.SelectionFont = Definition_BoldFont

		btnCloseForm.Select()
	End Sub

	''' <summary>
	''' Future Value entry: a one-sentence body with the base font and a bold heading.
	''' </summary>
	Private Sub lblFutureValue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblFutureValue.Click
		rtbDefinition.Text = "Future Value:  "
		Dim ThisTextLength As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= "the value of something in the future.  The Present Value becomes the Future Value over time, as interest is accumulated, or growth or decay occur."

		rtbDefinition.SelectAll()
		rtbDefinition.SelectionFont = Definition_Font

		rtbDefinition.Select(0, ThisTextLength)
		rtbDefinition.SelectionFont = Definition_BoldFont

		btnCloseForm.Select()
	End Sub

	''' <summary>
	''' Gamma entry. The heading and three places in the body start with Form1.gamma, and those
	''' spots get the Definition_PL fonts instead of the usual ones. The heading itself uses
	''' Definition_PL_BoldFont rather than Definition_BoldFont.
	''' </summary>
	Private Sub lblGamma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblGamma.Click
		rtbDefinition.Text = Form1.gamma & " (gamma):  "
		Dim ThisTextLength As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= "one of Euler's constants, "
		' ThisNullPos1, ThisNullPos3 and ThisNullPos4 each mark the point where a Form1.gamma is
		' about to be appended. Later, Select(pos, 1) restyles only the first character of that
		' string.
		Dim ThisNullPos1 As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= Form1.gamma & "  is the limiting value of the expression:" & vbCrLf
		' ThisNullPos2 is the line break before the series line; it is later given HalfLine_Font
		' as a spacer.
		Dim ThisNullPos2 As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= vbCrLf & "     1 / 1  +  1 / 2  +  1 / 3  +  1 / 4  +  ...  +  1 / n  -  ln ( n )" & vbCrLf & vbCrLf
		Dim ThisNullPos3 As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= Form1.gamma & "  has no known exact value; it is not known whether it is irrational.  See the module on """
		Dim ThisNullPos4 As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= Form1.gamma & """  for more on its interesting properties." & vbCrLf
		rtbDefinition.Text &= vbCrLf & vbCrLf

		' From here on no more text is appended, so the positions recorded above still point at
		' the characters they were taken for.
		rtbDefinition.SelectAll()
		rtbDefinition.SelectionFont = Definition_Font

		rtbDefinition.Select(0, ThisTextLength)
		rtbDefinition.SelectionFont = Definition_PL_BoldFont

		rtbDefinition.Select(ThisNullPos1, 1)
		' Re-fonts the gamma character with Definition_PL_Font, because the Definition_Font pass
		' over the whole text replaced it.
		rtbDefinition.SelectionFont = Definition_PL_Font

		rtbDefinition.Select(ThisNullPos2, 1)
		rtbDefinition.SelectionFont = HalfLine_Font

		rtbDefinition.Select(ThisNullPos3, 1)
		rtbDefinition.SelectionFont = Definition_PL_Font

		rtbDefinition.Select(ThisNullPos4, 1)
		rtbDefinition.SelectionFont = Definition_PL_Font

		btnCloseForm.Select()
	End Sub

	''' <summary>
	''' General conic entry. Each appended piece ends just before a "2", so the length recorded at
	''' that moment is exactly the index of that digit.
	''' </summary>
	Private Sub lblGeneralConic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblGeneralConic.Click
		rtbDefinition.Text = "General Form Conic Equation:  "
		Dim ThisTextLength As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= "a mathematical expression of the form:" & vbCrLf & vbCrLf & "          A x"
		' ThisNullPos1 is the "2" of "A x2", which becomes the first character of the next
		' appended string.
		Dim ThisNullPos1 As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= "2  +  B xy  +  C y"
		' ThisNullPos2 is, in the same way, the "2" of "C y2".
		Dim ThisNullPos2 As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= "2  +  D x  +  E y  +  F  =  0"
		rtbDefinition.Text &= vbCrLf & vbCrLf & "An equations of this form may be a circle, ellipse, parabola or hyperbola depending on the values of A to F.  It is also possible that an equation of this form will have no real solutions."
		rtbDefinition.Text &= vbCrLf & vbCrLf & "Note that the general form conic equation is an ""equation"" and not a ""function"".  Some parabolas are functions, but other conic sections and some parabolas are not functions." & vbCrLf

		rtbDefinition.SelectAll()
		rtbDefinition.SelectionFont = Definition_Font

		rtbDefinition.Select(0, ThisTextLength)
		rtbDefinition.SelectionFont = Definition_BoldFont

		rtbDefinition.Select(ThisNullPos1, 1)
		' Unlike the FOIL entry, no "- 1" is needed here, because the position was recorded before
		' the digit was appended rather than after it.
		rtbDefinition.SelectionFont = Exponent_Font6
		rtbDefinition.SelectionCharOffset = Exponent_Offset

		rtbDefinition.Select(ThisNullPos2, 1)
		rtbDefinition.SelectionFont = Exponent_Font6
		rtbDefinition.SelectionCharOffset = Exponent_Offset

		btnCloseForm.Select()
	End Sub

	''' <summary>
	''' Cubic entry. One recorded position locates the "3" of a x3, and the "2" of b x2 is reached
	''' by a fixed offset from it.
	''' </summary>
	Private Sub lblGeneralFormCubic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblGeneralFormCubic.Click
		rtbDefinition.Text = "General Form Cubic Function:  "
		Dim ThisTextLength As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= "a mathematical expression of the form:" & vbCrLf & vbCrLf & vbTab & "y  =  a x"
		Dim ThisNullPos1 As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= "3  +  b x2  +  c x  +  d"
		rtbDefinition.Text &= vbCrLf & vbCrLf & "This is most likely the form in which the student will encounter cubic functions most often.  This form is useful in that it can be solved via the set of equations for the general case or by factoring."

		rtbDefinition.SelectAll()
		rtbDefinition.SelectionFont = Definition_Font

		rtbDefinition.Select(0, ThisTextLength)
		rtbDefinition.SelectionFont = Definition_BoldFont

		rtbDefinition.Select(ThisNullPos1, 1)
		rtbDefinition.SelectionFont = Exponent_Font6
		rtbDefinition.SelectionCharOffset = Exponent_Offset

		' Counting from the "3" at ThisNullPos1 in "3  +  b x2": +3 is the "+", +6 the "b", +8 the
		' "x" and +9 the "2". Changing the spacing in that string moves the digit.
		rtbDefinition.Select(ThisNullPos1 + 9, 1)
		rtbDefinition.SelectionFont = Exponent_Font6
		rtbDefinition.SelectionCharOffset = Exponent_Offset

		btnCloseForm.Select()
	End Sub

	''' <summary>
	''' Quadratic entry, showing three forms of the same function. ThisNullPos1, ThisNullPos3 and
	''' ThisNullPos5 are the "2" digits to raise as exponents; ThisNullPos2, ThisNullPos4 and
	''' ThisNullPos6 are the line breaks for spacer lines.
	''' </summary>
	Private Sub lblGeneralFormQuadratic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblGeneralFormQuadratic.Click
		rtbDefinition.Text = "General Form Quadratic Function:  "
		Dim ThisTextLength As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= "a mathematical expression of the form:" & vbCrLf & vbCrLf & vbTab & "y  =  a x"
		' ThisNullPos1 is the "2" of "a x2", which starts the next appended string.
		Dim ThisNullPos1 As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= "2  +  b x  +  c"
		rtbDefinition.Text &= vbCrLf & vbCrLf & "This is most likely the form in which the student will encounter quadratic functions most often.  This form is very useful in that it can be solved via the quadratic equation, completing the square or factoring."
		rtbDefinition.Text &= vbCrLf & vbCrLf & "Example:  Following are three forms of the same quadratic equation:" & vbCrLf

		Dim ThisNullPos2 As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= vbCrLf & vbTab & "General Form:" & vbTab & "y = 3 x"
		' ThisNullPos3 is the "2" of "3 x2" in the general form.
		Dim ThisNullPos3 As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= "2 + 6 x - 45" & vbCrLf

		Dim ThisNullPos4 As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= vbCrLf & vbTab & "Standard Form:" & vbTab & "y = 3 ( x + 1 )"
		' ThisNullPos5 is the "2" after "( x + 1 )" in the standard form.
		Dim ThisNullPos5 As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= "2 - 48" & vbCrLf

		Dim ThisNullPos6 As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= vbCrLf & vbTab & "Intercept Form:" & vbTab & "y = 3 ( x + 5 ) ( x - 3 )" & vbCrLf

		rtbDefinition.SelectAll()
		rtbDefinition.SelectionFont = Definition_Font

		rtbDefinition.Select(0, ThisTextLength)
		rtbDefinition.SelectionFont = Definition_BoldFont

		rtbDefinition.Select(ThisNullPos2, 1)
		rtbDefinition.SelectionFont = HalfLine_Font

		rtbDefinition.Select(ThisNullPos3, 1)
		rtbDefinition.SelectionFont = Exponent_Font6
		rtbDefinition.SelectionCharOffset = Exponent_Offset

		rtbDefinition.Select(ThisNullPos4, 1)
		rtbDefinition.SelectionFont = HalfLine_Font

		rtbDefinition.Select(ThisNullPos5, 1)
		rtbDefinition.SelectionFont = Exponent_Font6
		rtbDefinition.SelectionCharOffset = Exponent_Offset

		rtbDefinition.Select(ThisNullPos6, 1)
		rtbDefinition.SelectionFont = HalfLine_Font

		' The first exponent is styled last. These single-character ranges do not overlap, so
		' their order has no effect; only the base-font and bold steps must come before them.
		rtbDefinition.Select(ThisNullPos1, 1)
		rtbDefinition.SelectionFont = Exponent_Font6
		rtbDefinition.SelectionCharOffset = Exponent_Offset

		btnCloseForm.Select()
	End Sub

	''' <summary>
	''' Geometric Mean entry. The example checks out: 2 × 5 × 100 = 1000, and the cube root of 1000
	''' is 10.
	''' </summary>
	Private Sub lblGeometricMean_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblGeometricMean.Click
		rtbDefinition.Text = "Geometric Mean:  "
		Dim ThisTextLength As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= "the n-th root of the product of n values.  Note that the Geometric Mean is generally smaller than the Arithmetic Mean and greater than the Harmonic Mean."
		rtbDefinition.Text &= vbCrLf & vbCrLf & "Example: the geometric mean (G) of 2, 5 and 100 is the cube root of their product:" & vbCrLf

		' ThisNullPos1 and ThisNullPos2 bracket a lone vbCrLf, so the spacer range below is their
		' difference, whatever count the control gives the line break, instead of an assumed
		' single character.
		Dim ThisNullPos1 As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= vbCrLf
		Dim ThisNullPos2 As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= vbTab & "G  =  " & Form1.cubeRootSign & " (2 " & Form1.multSign & " 5 " & Form1.multSign & " 100)  =  10"

		rtbDefinition.SelectAll()
		rtbDefinition.SelectionFont = Definition_Font

		rtbDefinition.Select(0, ThisTextLength)
		rtbDefinition.SelectionFont = Definition_BoldFont

		' Example: if ThisNullPos1 is 230 and ThisNullPos2 is 231, Select(230, 1) covers just the
		' line break.
		rtbDefinition.Select(ThisNullPos1, ThisNullPos2 - ThisNullPos1)
		rtbDefinition.SelectionFont = HalfLine_Font

		btnCloseForm.Select()
	End Sub

	''' <summary>
	''' Geometric sequence entry. It uses the same bracketed-spacer technique as the geometric mean;
	''' each term of the example is twice the previous one (3 × 2 = 6, 6 × 2 = 12).
	''' </summary>
	Private Sub lblGeometricSequence_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblGeometricSequence.Click
		rtbDefinition.Text = "Geometric Sequence/Series:  "
		Dim ThisTextLength As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= "a sequence or series where the ratio of successive terms is a constant.  Note that the ratio can be any value, including negative numbers and fractions smaller than 1."
		rtbDefinition.Text &= vbCrLf & vbCrLf & "Example of an geometric sequence with a ratio of 2:" & vbCrLf

		Dim ThisNullPos1 As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= vbCrLf
		Dim ThisNullPos2 As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= vbTab & "3,  6,  12,  24,  48,  96,  192,  ..."

		rtbDefinition.SelectAll()
		rtbDefinition.SelectionFont = Definition_Font

		rtbDefinition.Select(0, ThisTextLength)
		rtbDefinition.SelectionFont = Definition_BoldFont

		rtbDefinition.Select(ThisNullPos1, ThisNullPos2 - ThisNullPos1)
		rtbDefinition.SelectionFont = HalfLine_Font

		btnCloseForm.Select()
	End Sub

	''' <summary>
	''' Global Maximum entry: a two-font pattern with no recorded positions.
	''' </summary>
	Private Sub lblGlobalMaximum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblGlobalMaximum.Click
		rtbDefinition.Text = "Global Maximum:  "
		Dim ThisTextLength As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= "a point on a curve where function values are the highest for all points on the curve."
		rtbDefinition.Text &= vbCrLf & vbCrLf & "Example: the vertex of a quadratic function is either a local minimum or a local maximum, depending on the curve points up or down.  "
		rtbDefinition.Text &= vbCrLf & vbCrLf & "At a global maximum, the slope of the curve for points immediately to the left is positive, and the slope of the curve for points immediately to the right is negative." & vbCrLf

		rtbDefinition.SelectAll()
		rtbDefinition.SelectionFont = Definition_Font

		rtbDefinition.Select(0, ThisTextLength)
		rtbDefinition.SelectionFont = Definition_BoldFont

		btnCloseForm.Select()
	End Sub

	''' <summary>
	''' Global Minimum entry, built the same way as the global maximum.
	''' </summary>
	Private Sub lblGlobalMinimum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblGlobalMinimum.Click
		rtbDefinition.Text = "Global Minimum:  "
		Dim ThisTextLength As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= "a point on a curve where function values are the lowest for all points on the curve."
		rtbDefinition.Text &= vbCrLf & vbCrLf & "Example: the vertex of a quadratic function is either a global minimum or a local maximum, depending on the curve points up or down."
		rtbDefinition.Text &= vbCrLf & vbCrLf & "At a global minimum, the slope of the curve for points immediately to the left is negative, and the slope of the curve for points immediately to the right is positive." & vbCrLf

		rtbDefinition.SelectAll()
		rtbDefinition.SelectionFont = Definition_Font

		rtbDefinition.Select(0, ThisTextLength)
		rtbDefinition.SelectionFont = Definition_BoldFont

		btnCloseForm.Select()
	End Sub

	''' <summary>
	''' GCD entry. The GCF handler below shows nearly the same text with the two names swapped, so a
	''' change to one usually belongs in both. The example checks out: 4 divides 12, 16 and 20, and
	''' no larger number divides all three.
	''' </summary>
	Private Sub lblGreatestCommonDivisor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblGreatestCommonDivisor.Click
		rtbDefinition.Text = "Greatest Common Divisor (GCD):  "
		Dim ThisTextLength As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= "the largest number that divides into all of the numbers in question, with a remainder of zero.  Also called the ""greatest common factor (GCF)"""
		rtbDefinition.Text &= vbCrLf & vbCrLf & "Example:  GCD ( 12,  16,  20 )  =  4"

		rtbDefinition.SelectAll()
		rtbDefinition.SelectionFont = Definition_Font

		rtbDefinition.Select(0, ThisTextLength)
		rtbDefinition.SelectionFont = Definition_BoldFont

		btnCloseForm.Select()
	End Sub

	''' <summary>
	''' GCF entry; its heading and example use the GCF name, and it is otherwise the same as the GCD
	''' entry.
	''' </summary>
	Private Sub lblGCF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblGCF.Click
		rtbDefinition.Text = "Greatest Common Factor (GCF):  "
		Dim ThisTextLength As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= "the largest number that divides into all of the numbers in question, with a remainder of zero.  Also called the ""greatest common divisor (GCD)"""
		rtbDefinition.Text &= vbCrLf & vbCrLf & "Example:  GCF ( 12,  16,  20 )  =  4"

		rtbDefinition.SelectAll()
		rtbDefinition.SelectionFont = Definition_Font

		rtbDefinition.Select(0, ThisTextLength)
		rtbDefinition.SelectionFont = Definition_BoldFont

		btnCloseForm.Select()
	End Sub

	''' <summary>
	''' Growth entry: a one-sentence body with the base font and a bold heading.
	''' </summary>
	Private Sub lblGrowth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblGrowth.Click
		rtbDefinition.Text = "Growth:  "
		Dim ThisTextLength As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= "the gradual increase of something, such as population, or the gradual accumulation of something, such as money when interest is paid."

		rtbDefinition.SelectAll()
		rtbDefinition.SelectionFont = Definition_Font

		rtbDefinition.Select(0, ThisTextLength)
		rtbDefinition.SelectionFont = Definition_BoldFont

		btnCloseForm.Select()
	End Sub

	''' <summary>
	''' Harmonic mean entry. The example result checks out: 1/3 + 1/6 + 1/12 = 7/12, and 3 divided
	''' by 7/12 is 36/7.
	''' </summary>
	Private Sub lblHarmonicMean_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHarmonicMean.Click
		rtbDefinition.Text = "Harmonic mean:  "
		Dim ThisTextLength As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= "the reciprocal of the sum of the reciporocals of the values.  Note that the Harmonic Mean is generally smaller than both the Arithmetic Mean and the Geometric Mean."
		rtbDefinition.Text &= vbCrLf & vbCrLf & "Example: the harmonic mean (H) of 3, 6 and 12 is:" & vbCrLf

		' The spacer is bracketed by two recorded lengths, as in the geometric mean entry.
		Dim ThisNullPos1 As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= vbCrLf
		Dim ThisNullPos2 As Short = rtbDefinition.TextLength

		' The three-line fraction is laid out with tabs and spaces, so its alignment depends on
		' the character widths of Definition_Font.
		rtbDefinition.Text &= vbTab & "                        3" & vbCrLf
		rtbDefinition.Text &= vbTab & "H  =  --------------------------------  =  36/7  or  5 1/7" & vbCrLf
		rtbDefinition.Text &= vbTab & "         1/3  +  1/6  +  1/12" & vbCrLf

		rtbDefinition.SelectAll()
		rtbDefinition.SelectionFont = Definition_Font

		rtbDefinition.Select(0, ThisTextLength)
		rtbDefinition.SelectionFont = Definition_BoldFont

		rtbDefinition.Select(ThisNullPos1, ThisNullPos2 - ThisNullPos1)
		rtbDefinition.SelectionFont = HalfLine_Font

		btnCloseForm.Select()
	End Sub

	''' <summary>
	''' Harmonic sequence entry, using the bracketed-spacer technique. The example denominators 3,
	''' 5, 7, 9 go up by 2, which is the constant difference of the reciprocals.
	''' </summary>
	Private Sub lblHarmonicSequence_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHarmonicSequence.Click
		rtbDefinition.Text = "Harmonic Sequence/Series:  "
		Dim ThisTextLength As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= "a sequence or series where the difference of the inverses of successive terms is a constant.  The terms of a harmonic series very much resemble the reciprocals of the terms of an arithmetic series."
		rtbDefinition.Text &= vbCrLf & vbCrLf & "Example of an harmonic sequence with a difference of 2:" & vbCrLf

		Dim ThisNullPos1 As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= vbCrLf
		Dim ThisNullPos2 As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= vbTab & "1/3,  1/5,  1/7,  1/9,  1/11,  1/13,  ..."

		rtbDefinition.SelectAll()
		rtbDefinition.SelectionFont = Definition_Font

		rtbDefinition.Select(0, ThisTextLength)
		rtbDefinition.SelectionFont = Definition_BoldFont

		rtbDefinition.Select(ThisNullPos1, ThisNullPos2 - ThisNullPos1)
		rtbDefinition.SelectionFont = HalfLine_Font

		btnCloseForm.Select()
	End Sub

	''' <summary>
	''' Horizontal Line Test entry: a two-font pattern, with the bold span covering only the
	''' heading.
	''' </summary>
	Private Sub lblHorizontalLineTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHorizontalLineTest.Click
		rtbDefinition.Text = "Horizontal Line Test:  "
		Dim ThisTextLength As Short = rtbDefinition.TextLength

		rtbDefinition.Text &= "a test designed to determine if a graphed curve is a one-to-one function.  It is applied only after a curve has passed the vertical line test, and thereby determined to be a function."
		rtbDefinition.Text &= vbCrLf & vbCrLf & "Moving an imaginary horizontal line up and down the graph, if there are no locations where the line intersects the curve in two places at once, the curve is a one-to-one function."

		rtbDefinition.SelectAll()
		rtbDefinition.SelectionFont = Definition_Font

		rtbDefinition.Select(0, ThisTextLength)
		rtbDefinition.SelectionFont = Definition_BoldFont

		btnCloseForm.Select()
	End Sub
End Class
