' Fills one rich text box with the glossary entry for whichever term label is clicked, from
' Tangent through Zero. Each handler writes the heading, reads the text length as the heading's
' end offset, appends the body, and then formats. Formatting waits until the end because each
' assignment to Text rewrites the box's content. It runs from widest to narrowest: the whole text
' in Definition_Font, then the heading, then single characters that are shrunk and raised as
' exponents or shrunk to shorten a blank line. Focus always ends on btnCloseForm.
Partial Public Class Glossary_2
  Inherits System.Windows.Forms.Form

#Region "General Definitions"

  ''' <summary>
  ''' Shows the tangent entry. Unlike the other entries, its heading gets Definition_BigFont rather
  ''' than the bold font.
  ''' </summary>
  Private Sub lblTangentToACurve_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTangentToACurve.Click
    Me.rtbDefinition.Text = "Tangent:  "
    ' Read before anything else is appended, so the length equals the heading's end: "Tangent:  "
    ' is 10 characters, and Select(0, 10) later covers exactly the heading and its two spaces.
    ' CShort would throw an OverflowException beyond 32767 characters, far more than any entry
    ' here holds.
    Dim iDefinition As Int16 = CShort(Me.rtbDefinition.TextLength)
    Me.rtbDefinition.Text &= "a line that intersects a curve in exactly one point.  The point at which the curves intersect is called the ""point of tangency""." & vbCrLf & vbCrLf & "Curves can also be ""tangent"" to each other if they intersect at a point and do not cross at that point."

    '  Highlight and format the term
    Me.rtbDefinition.SelectAll()
    ' The base font goes over the whole text first, and each narrower selection after it overrides
    ' only its own range. Reversing the order would wipe out the heading style.
    Me.rtbDefinition.SelectionFont = Definition_Font
    Me.rtbDefinition.Select(0, CInt(iDefinition))
    Me.rtbDefinition.SelectionFont = Definition_BigFont
    ' Moves focus out of the definition box to the close button, so the box is not left focused on
    ' the last formatting selection.
    Me.btnCloseForm.Select()
  End Sub

  ''' <summary>
  ''' Shows the Term entry with one raised digit, the 2 in -4 x², which is placed by index once all
  ''' the text is written.
  ''' </summary>
  Private Sub lblTerm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTerm.Click
    Me.rtbDefinition.Text = "Term:  "
    Dim iDefinition As Int16 = CShort(Me.rtbDefinition.TextLength), iExponent1 As Int16

    Me.rtbDefinition.Text &= "in a mathematical expression, an object composed of a coefficient, and one or more variables and/or functions."
    ' #1
    Me.rtbDefinition.Text &= vbCrLf & vbCrLf & "Examples:  3 x,  -4 x"
    ' Taken right after "-4 x" is written, so it is the index the next appended character will
    ' get. That character is the "2" that becomes the exponent, so it must stay first in the
    ' following literal.
    iExponent1 = CShort(Me.rtbDefinition.TextLength)
    ' #2
    Me.rtbDefinition.Text &= "2,  35 cos " & Form1.theta & ",  -2 f(x)  are all terms."

    '  Highlight and format the term
    Me.rtbDefinition.SelectAll()
    Me.rtbDefinition.SelectionFont = Definition_Font
    Me.rtbDefinition.Select(0, CInt(iDefinition))
    Me.rtbDefinition.SelectionFont = Definition_BoldFont
    ' One character is shrunk to Exponent_Font6 and shifted vertically by Exponent_Offset through
    ' SelectionCharOffset, so it reads as an exponent. The other handlers use the same pair of
    ' settings for every exponent.
    Me.rtbDefinition.Select(CInt(iExponent1), 1)
    Me.rtbDefinition.SelectionFont = Exponent_Font6
    Me.rtbDefinition.SelectionCharOffset = Exponent_Offset
    Me.btnCloseForm.Select()
  End Sub

  ''' <summary>
  ''' Plain entry: a "Theorem:  " heading (10 characters) with a two-paragraph body, formatted with
  ''' only the base and bold fonts.
  ''' </summary>
  Private Sub lblTheorem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTheorem.Click
    Me.rtbDefinition.Text = "Theorem:  "
    Dim iDefinition As Int16 = CShort(Me.rtbDefinition.TextLength)

    Me.rtbDefinition.Text &= "a mathematical truth that has been proven from basic principles and other theorems."
    Me.rtbDefinition.Text &= vbCrLf & vbCrLf & "In proving a theorem, mathematics follows a kind of order.  One can only use basic principles and other theorems that have been proven before in the proof of a new theorem.  It is not permissible to use any theorem that is derived from the one being proved.  Doing so would create circular logic, and could render both theorems false." & vbCrLf

    '  Highlight and format the term
    Me.rtbDefinition.SelectAll()
    Me.rtbDefinition.SelectionFont = Definition_Font
    Me.rtbDefinition.Select(0, CInt(iDefinition))
    Me.rtbDefinition.SelectionFont = Definition_BoldFont
    Me.btnCloseForm.Select()
  End Sub

  ''' <summary>
  ''' Plain entry. The heading "Theoretical Probability:  " is 26 characters, so the bold range is
  ''' Select(0, 26).
  ''' </summary>
  Private Sub lblTheoreticalProbability_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTheoreticalProbability.Click
    Me.rtbDefinition.Text = "Theoretical Probability:  "
    Dim iDefinition As Int16 = CShort(Me.rtbDefinition.TextLength)

    Me.rtbDefinition.Text &= "the true probability that an event will occur.  Theoretical probabilities are determined by mathematical methods, as opposed to experimentation."

    '  Highlight and format the term
    Me.rtbDefinition.SelectAll()
    Me.rtbDefinition.SelectionFont = Definition_Font
    Me.rtbDefinition.Select(0, CInt(iDefinition))
    Me.rtbDefinition.SelectionFont = Definition_BoldFont
    Me.btnCloseForm.Select()
  End Sub

  ''' <summary>
  ''' Shows the tractrix entry with a pair of hyperbolic parametric equations, set off by a
  ''' shortened blank line.
  ''' </summary>
  Private Sub lblTractrix_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTractrix.Click
    Me.rtbDefinition.Text = "Tractrix:  "
    Dim iDefinition As Int16 = CShort(Me.rtbDefinition.TextLength), iFcn1 As Int16

    Me.rtbDefinition.Text &= "a curve that traces the path of a point on a string laid out horizonatlly, when one end is raised vertically."
    Me.rtbDefinition.Text &= vbCrLf & vbCrLf & "The primary hyperbolic form of a Tractrix is expressed as a set of parametric equations:" & vbCrLf
    ' Recorded before the vbCrLf that opens the equation block, so the character at this index is
    ' that line break. Giving it HalfLine_Font below makes the blank line's height follow that
    ' font rather than the body font.
    iFcn1 = CShort(Me.rtbDefinition.TextLength)
    Me.rtbDefinition.Text &= vbCrLf & vbTab & "x  =  a / ( cosh t )"
    Me.rtbDefinition.Text &= vbCrLf & vbTab & "y  =  a ( t - tanh t )" & vbCrLf
    Me.rtbDefinition.Text &= vbCrLf & "Note that the functions in the above parametric equations are hyperbolic; see the ""Hyperbolic Functions"" module in the More Advanced Topics section of this app for more information on hyperbolic functions." & _
                       "  For more information on the Tractrix, please visit the ""Famous Curves"" module." & vbCrLf

    '  Highlight and format the term
    Me.rtbDefinition.SelectAll()
    Me.rtbDefinition.SelectionFont = Definition_Font
    Me.rtbDefinition.Select(0, CInt(iDefinition))
    Me.rtbDefinition.SelectionFont = Definition_BoldFont
    ' Only the one line-break character is reformatted; the equation lines themselves keep
    ' Definition_Font.
    Me.rtbDefinition.Select(CInt(iFcn1), 1)
    Me.rtbDefinition.SelectionFont = HalfLine_Font
    Me.btnCloseForm.Select()
  End Sub

  ''' <summary>
  ''' Plain entry whose heading "Transcendental Number:  " is 24 characters, spelled correctly even
  ''' though the label's name is not.
  ''' </summary>
  Private Sub lblTrancendentalNumber_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTrancendentalNumber.Click
    Me.rtbDefinition.Text = "Transcendental Number:  "
    Dim iDefinition As Int16 = CShort(Me.rtbDefinition.TextLength)

    Me.rtbDefinition.Text &= "a real number that is not the root of any polynomial with rational coefficients.  Numbers that are roots of polynomials with rational coefficients are algebraic." & vbCrLf & vbCrLf & "All real numbers are either algebraic or transcendental."

    '  Highlight and format the term
    Me.rtbDefinition.SelectAll()
    Me.rtbDefinition.SelectionFont = Definition_Font
    Me.rtbDefinition.Select(0, CInt(iDefinition))
    Me.rtbDefinition.SelectionFont = Definition_BoldFont
    Me.btnCloseForm.Select()
  End Sub

  ''' <summary>
  ''' Plain entry. The heading "Translation:  " gives iDefinition = 14, and the two-paragraph body
  ''' stays in the base font.
  ''' </summary>
  Private Sub lblTranslation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTranslation.Click
    Me.rtbDefinition.Text = "Translation:  "
    Dim iDefinition As Int16 = CShort(Me.rtbDefinition.TextLength)

    Me.rtbDefinition.Text &= "a movement of a set of points (as in a graph) to a different location in the plane that preserves the shape and orientation of the points on the graph.  It can be thought of as sliding the points from one place to another, without rotating them, flipping them around, or changing their apparent size on the graph."
    Me.rtbDefinition.Text &= vbCrLf & vbCrLf & "Alternatively, a translation can be thought of as leaving the points where they are and moving the axes around on the plane, as long as the orientation of the points to the axes is preserved."

    '  Highlight and format the term
    Me.rtbDefinition.SelectAll()
    Me.rtbDefinition.SelectionFont = Definition_Font
    Me.rtbDefinition.Select(0, CInt(iDefinition))
    Me.rtbDefinition.SelectionFont = Definition_BoldFont
    Me.btnCloseForm.Select()
  End Sub

  ''' <summary>
  ''' Plain entry. "Transformation:  " is 17 characters, which bounds the bold range.
  ''' </summary>
  Private Sub lblTransformation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTransformation.Click
    Me.rtbDefinition.Text = "Transformation:  "
    Dim iDefinition As Int16 = CShort(Me.rtbDefinition.TextLength)

    Me.rtbDefinition.Text &= "an action that slides, rotates, flips or resizes a set of points (typically, on a graph)."
    Me.rtbDefinition.Text &= vbCrLf & vbCrLf & "The usual types of transformations are listed above, but any mapping of a set of point to another set of points is a transformation.  They canbe relatively simple or quite exotic."

    '  Highlight and format the term
    Me.rtbDefinition.SelectAll()
    Me.rtbDefinition.SelectionFont = Definition_Font
    Me.rtbDefinition.Select(0, CInt(iDefinition))
    Me.rtbDefinition.SelectionFont = Definition_BoldFont
    Me.btnCloseForm.Select()
  End Sub

  ''' <summary>
  ''' Plain entry. "Transverse Axis:  " makes iDefinition 18, so the bold range covers both words
  ''' and the colon.
  ''' </summary>
  Private Sub lblTransverseAxis_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTransverseAxis.Click
    Me.rtbDefinition.Text = "Transverse Axis:  "
    Dim iDefinition As Int16 = CShort(Me.rtbDefinition.TextLength)

    Me.rtbDefinition.Text &= "for a hyperbola, the line segment connecting the hyperbola's two vertices.  It passes through the center of the hyperbola, and has length 2a."
    Me.rtbDefinition.Text &= vbCrLf & vbCrLf & "The transverse axis is a segment on the hyperbola's Focal axis."

    '  Highlight and format the term
    Me.rtbDefinition.SelectAll()
    Me.rtbDefinition.SelectionFont = Definition_Font
    Me.rtbDefinition.Select(0, CInt(iDefinition))
    Me.rtbDefinition.SelectionFont = Definition_BoldFont
    Me.btnCloseForm.Select()
  End Sub

  ''' <summary>
  ''' Plain entry. "Trigonometry:  " is 15 characters; the body is unformatted beyond the base font.
  ''' </summary>
  Private Sub lblTrigonometry_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTrigonometry.Click
    Me.rtbDefinition.Text = "Trigonometry:  "
    Dim iDefinition As Int16 = CShort(Me.rtbDefinition.TextLength)

    Me.rtbDefinition.Text &= "the branch of mathematics that deals with the relationship between angle measures and the relative lengths of the sides of right triangles."
    Me.rtbDefinition.Text &= vbCrLf & vbCrLf & "Trigonometry is very useful in extending the usefulness of algebra.  In this app, we use the basic trigonometric functions, sine, cosine and tangent, to assist us in various tasks."

    '  Highlight and format the term
    Me.rtbDefinition.SelectAll()
    Me.rtbDefinition.SelectionFont = Definition_Font
    Me.rtbDefinition.Select(0, CInt(iDefinition))
    Me.rtbDefinition.SelectionFont = Definition_BoldFont
    Me.btnCloseForm.Select()
  End Sub

  ''' <summary>
  ''' Builds two trinomial examples, -x⁹ - 2x⁵ + 2 and x³y² + 6xy⁵ + 3/7 y, by writing each digit
  ''' inline and recording where each exponent lands.
  ''' </summary>
  Private Sub lblTrinomial_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTrinomial.Click
    Me.rtbDefinition.Text = "Trinomial:  "
    Dim iDefinition As Int16 = CShort(Me.rtbDefinition.TextLength), iExp1, iExp2, iExp3, iExp4, iExp5 As Int16

    Me.rtbDefinition.Text &= "a polynomial containing exactly three terms."
    Me.rtbDefinition.Text &= vbCrLf & vbCrLf & "Examples:" & vbCrLf & vbTab & "    - x"
    ' Each iExp is read just before the chunk whose first character is the exponent. Here that is
    ' the "9" of "9 - 2 x", the power of the first x.
    iExp1 = CShort(Me.rtbDefinition.TextLength)
    Me.rtbDefinition.Text &= "9 - 2 x"
    ' Marks the "5" that opens "5 + 2", the power of the second x.
    iExp2 = CShort(Me.rtbDefinition.TextLength)
    Me.rtbDefinition.Text &= "5 + 2" & vbCrLf
    ' Read after the line's closing vbCrLf, so it marks the break that opens the next chunk. That
    ' character gets HalfLine_Font, shortening the blank line between the two examples.
    iExp3 = CShort(Me.rtbDefinition.TextLength)
    Me.rtbDefinition.Text &= vbCrLf & vbTab & "    x3 y"
    ' The three characters just before this point are "3", " " and "y". The "3" in "x3 y" is
    ' therefore reached below as iExp4 - 3 rather than through its own marker.
    iExp4 = CShort(Me.rtbDefinition.TextLength)
    Me.rtbDefinition.Text &= "2 + 6 x y"
    iExp5 = CShort(Me.rtbDefinition.TextLength)
    Me.rtbDefinition.Text &= "5 + 3/7 y"

    '  Highlight and format the term
    Me.rtbDefinition.SelectAll()
    Me.rtbDefinition.SelectionFont = Definition_Font
    Me.rtbDefinition.Select(0, CInt(iDefinition))
    Me.rtbDefinition.SelectionFont = Definition_BoldFont

    ' Exponents are applied one character at a time. Each Select must be followed by both the font
    ' and the offset, or the digit would be small but sit on the baseline.
    Me.rtbDefinition.Select(CInt(iExp1), 1)
    Me.rtbDefinition.SelectionFont = Exponent_Font6
    Me.rtbDefinition.SelectionCharOffset = Exponent_Offset

    Me.rtbDefinition.Select(CInt(iExp2), 1)
    Me.rtbDefinition.SelectionFont = Exponent_Font6
    Me.rtbDefinition.SelectionCharOffset = Exponent_Offset

    Me.rtbDefinition.Select(CInt(iExp3), 1)
    Me.rtbDefinition.SelectionFont = HalfLine_Font

    ' Steps back across " y" to the "3", making x³. Changing the spacing in "    x3 y" would move
    ' this onto the wrong character.
    Me.rtbDefinition.Select(CInt(iExp4) - 3, 1)
    Me.rtbDefinition.SelectionFont = Exponent_Font6
    Me.rtbDefinition.SelectionCharOffset = Exponent_Offset

    ' The "2" at iExp4 raises y to give x³y².
    Me.rtbDefinition.Select(CInt(iExp4), 1)
    Me.rtbDefinition.SelectionFont = Exponent_Font6
    Me.rtbDefinition.SelectionCharOffset = Exponent_Offset

    ' The "5" at iExp5 becomes y's exponent in 6 x y⁵. The trailing "3/7 y" stays in the base
    ' font.
    Me.rtbDefinition.Select(CInt(iExp5), 1)
    Me.rtbDefinition.SelectionFont = Exponent_Font6
    Me.rtbDefinition.SelectionCharOffset = Exponent_Offset
    Me.btnCloseForm.Select()
  End Sub

  ''' <summary>
  ''' Shows the trisectrix entry with its limaçon polar equation. Only the base and heading fonts
  ''' are applied, so the blank lines above the equation keep full height.
  ''' </summary>
  Private Sub lblTrisectrix_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTrisectrix.Click
    Me.rtbDefinition.Text = "Trisectrix:  "
    Dim iDefinition As Int16 = CShort(Me.rtbDefinition.TextLength), iFcn As Int16

    Me.rtbDefinition.Text &= "generally, any curve that can be used to trisect an angle."
    Me.rtbDefinition.Text &= vbCrLf & vbCrLf & "In particular, the Limacon with the following Polar form is a Trisectrix."
    iFcn = CShort(Me.rtbDefinition.TextLength)
    ' Form1.theta's text closes the equation. Nothing is formatted at or after this point, so its
    ' length affects no offset.
    Me.rtbDefinition.Text &= vbCrLf & vbCrLf & vbTab & "r  =  a + 2 a cos " & Form1.theta

    '  Highlight and format the term
    Me.rtbDefinition.SelectAll()
    Me.rtbDefinition.SelectionFont = Definition_Font
    Me.rtbDefinition.Select(0, CInt(iDefinition))
    Me.rtbDefinition.SelectionFont = Definition_BoldFont
    Me.btnCloseForm.Select()
  End Sub

  ''' <summary>
  ''' Shows the trochoid entry: how it is built, the three cases comparing b with a, and its
  ''' parametric pair.
  ''' </summary>
  Private Sub lblTrochoid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTrochoid.Click
    Me.rtbDefinition.Text = "Trochoid:  "
    Dim iDefinition As Int16 = CShort(Me.rtbDefinition.TextLength), iParam50 As Int16

    Me.rtbDefinition.Text &= "(from the Greek, meaning ""wheel-form"")  The Trochoid can be constructed by rolling a circle of radius ""a"" along a straight line (e.g., the x-axis).  The path made by a point, P, at a distance ""b"" from the center of the circle, as the circle rolls along, is a Trochoid curve."
    Me.rtbDefinition.Text &= vbCrLf & vbCrLf & "If b < a, then the Trochoid forms a ""Curtate Cycloid"" which never intersects the x-axis."
    Me.rtbDefinition.Text &= vbCrLf & vbCrLf & "If b = a, then the Trochoid forms a ""Cycloid"" which intersects the x-axis once per rotation of the circle."
    Me.rtbDefinition.Text &= vbCrLf & vbCrLf & "If b > a, then the Trochoid forms a ""Prolate Cycloid"" which intersects the x-axis twice per rotation of the circle."

    Me.rtbDefinition.Text &= vbCrLf & vbCrLf & "The primary polar form of a Trochoid is expressed as a set of parametric equations:" & vbCrLf
    ' Same blank-line handling as the tractrix. The character at this index is the line break that
    ' opens the equation block, and it gets HalfLine_Font.
    iParam50 = CShort(Me.rtbDefinition.TextLength)
    ' The equations include Form1.theta's text, but they come after the only recorded index, so
    ' its length shifts nothing that is formatted.
    Me.rtbDefinition.Text &= vbCrLf & vbTab & "x  =  a " & Form1.theta & " - b sin " & Form1.theta
    Me.rtbDefinition.Text &= vbCrLf & vbTab & "y  =  a - b cos " & Form1.theta & " )" & vbCrLf
    Me.rtbDefinition.Text &= vbCrLf & "For more information on the Trochoid, please visit the ""Famous Curves"" module." & vbCrLf

    '  Highlight and format the term
    Me.rtbDefinition.SelectAll()
    Me.rtbDefinition.SelectionFont = Definition_Font
    Me.rtbDefinition.Select(0, CInt(iDefinition))
    Me.rtbDefinition.SelectionFont = Definition_BoldFont
    Me.rtbDefinition.Select(CInt(iParam50), 1)
    Me.rtbDefinition.SelectionFont = HalfLine_Font
    Me.btnCloseForm.Select()
  End Sub

  ''' <summary>
  ''' Plain entry. "Undefined Slope:  " is 18 characters: 9 for "Undefined", a space, 5 for "Slope",
  ''' the colon and two spaces.
  ''' </summary>
  Private Sub lblUndefinedSlope_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblUndefinedSlope.Click
    Me.rtbDefinition.Text = "Undefined Slope:  "
    Dim iDefinition As Int16 = CShort(Me.rtbDefinition.TextLength)

    Me.rtbDefinition.Text &= "the slope of a vertical line on the Cartesian Plane.  The equation for such a line is ""x = c"", where c is a constant."

    '  Highlight and format the term
    Me.rtbDefinition.SelectAll()
    Me.rtbDefinition.SelectionFont = Definition_Font
    Me.rtbDefinition.Select(0, CInt(iDefinition))
    Me.rtbDefinition.SelectionFont = Definition_BoldFont
    Me.btnCloseForm.Select()
  End Sub

  ''' <summary>
  ''' Plain entry. "Uniform Distribution:  " gives iDefinition = 23, followed by a worked 25%
  ''' example.
  ''' </summary>
  Private Sub lblUniformDistribution_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblUniformDistribution.Click
    Me.rtbDefinition.Text = "Uniform Distribution:  "
    Dim iDefinition As Int16 = CShort(Me.rtbDefinition.TextLength)

    Me.rtbDefinition.Text &= "a probability distribution where all outcomes are equally likely."
    Me.rtbDefinition.Text &= vbCrLf & vbCrLf & "Example: If the possible outcomes are the integers 2, 3, 4 and 5, each would have a 25% chance of occurring."

    '  Highlight and format the term
    Me.rtbDefinition.SelectAll()
    Me.rtbDefinition.SelectionFont = Definition_Font
    Me.rtbDefinition.Select(0, CInt(iDefinition))
    Me.rtbDefinition.SelectionFont = Definition_BoldFont
    Me.btnCloseForm.Select()
  End Sub

  ''' <summary>
  ''' Shows unlike and like terms. Exponents are found by fixed distances from two markers rather
  ''' than by one marker per digit.
  ''' </summary>
  Private Sub lblUnlikeTerms_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblUnlikeTerms.Click
    Me.rtbDefinition.Text = "Unlike Terms:  "
    Dim iDefinition As Int16 = CShort(Me.rtbDefinition.TextLength), iExpUnlike1a, iExpLike1a As Int16

    Me.rtbDefinition.Text &= "terms that are different in more than their coefficients."
    ' Sits at the end of the definition sentence. The next line opens with two vbCrLf breaks, and
    ' the offsets below count them as two characters. That puts +13 on the "2" of x2 and +28 on
    ' the "4" of x4: the two breaks, "Examples: x" (11 characters), then the digit.
    iExpUnlike1a = CShort(Me.rtbDefinition.TextLength)
    Me.rtbDefinition.Text &= vbCrLf & vbCrLf & "Examples: x2 y   and   8 x4 y   are unlike terms."
    Me.rtbDefinition.Text &= vbCrLf & vbTab & "2 x y   and   -3 x z    are unlike terms."
    ' Form1.theta's text falls after the +28 position of this line's marker and before the next
    ' marker, which is read live, so its length does not disturb any exponent.
    Me.rtbDefinition.Text &= vbCrLf & vbTab & "2 cos 2" & Form1.theta & "   and   6 cos 4" & Form1.theta & "   are unlike terms."
    ' Second marker, placed before the "Whereas" line. "Whereas:  x3 y   and   8 x3 y" puts both
    ' of its exponent digits at the same distances, +13 and +28, as in the first line.
    iExpLike1a = CShort(Me.rtbDefinition.TextLength)
    Me.rtbDefinition.Text &= vbCrLf & vbCrLf & "Whereas:  x3 y   and   8 x3 y   are like terms."
    Me.rtbDefinition.Text &= vbCrLf & vbTab & " 2 x y z   and   -3 x y z    are like terms."
    Me.rtbDefinition.Text &= vbCrLf & vbTab & " 2 cos 2" & Form1.theta & "   and   6 cos 2" & Form1.theta & "   are like terms."

    '  Highlight and format the term
    Me.rtbDefinition.SelectAll()
    Me.rtbDefinition.SelectionFont = Definition_Font
    Me.rtbDefinition.Select(0, CInt(iDefinition))
    Me.rtbDefinition.SelectionFont = Definition_BoldFont

    ' Any change to the wording or spacing before these digits moves them off the fixed +13 and
    ' +28 offsets, so the literals and these numbers must be edited together.
    Me.rtbDefinition.Select(CInt(iExpUnlike1a) + 13, 1)
    Me.rtbDefinition.SelectionFont = Exponent_Font6
    Me.rtbDefinition.SelectionCharOffset = Exponent_Offset
    Me.rtbDefinition.Select(CInt(iExpUnlike1a) + 28, 1)
    Me.rtbDefinition.SelectionFont = Exponent_Font6
    Me.rtbDefinition.SelectionCharOffset = Exponent_Offset

    ' Same distances from the second marker, raising both "3"s in x3 y and 8 x3 y.
    Me.rtbDefinition.Select(CInt(iExpLike1a) + 13, 1)
    Me.rtbDefinition.SelectionFont = Exponent_Font6
    Me.rtbDefinition.SelectionCharOffset = Exponent_Offset
    Me.rtbDefinition.Select(CInt(iExpLike1a) + 28, 1)
    Me.rtbDefinition.SelectionFont = Exponent_Font6
    Me.rtbDefinition.SelectionCharOffset = Exponent_Offset
    Me.btnCloseForm.Select()
  End Sub

  ''' <summary>
  ''' Plain entry. "Variable:  " is 11 characters, so the bold range is Select(0, 11).
  ''' </summary>
  Private Sub lblVariable_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblVariable.Click
    Me.rtbDefinition.Text = "Variable:  "
    Dim iDefinition As Int16 = CShort(Me.rtbDefinition.TextLength)

    Me.rtbDefinition.Text &= "an unknown value in a mathematical expression, generally represented by a letter."
    Me.rtbDefinition.Text &= vbCrLf & vbCrLf & "Example:  In the equation ""y  =  2 x - 5"", the variables are ""x"" and ""y""."

    '  Highlight and format the term
    Me.rtbDefinition.SelectAll()
    Me.rtbDefinition.SelectionFont = Definition_Font
    Me.rtbDefinition.Select(0, CInt(iDefinition))
    Me.rtbDefinition.SelectionFont = Definition_BoldFont
    Me.btnCloseForm.Select()
  End Sub

  ''' <summary>
  ''' Plain entry. "Vector:  " gives iDefinition = 9; the two paragraphs stay in the base font.
  ''' </summary>
  Private Sub lblVector_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblVector.Click
    Me.rtbDefinition.Text = "Vector:  "
    Dim iDefinition As Int16 = CShort(Me.rtbDefinition.TextLength)

    Me.rtbDefinition.Text &= "an entity that has both magnitude and direction.  A vector is typically shown as a line segment with an arrow at the end.  The length of the line segment indicates its magnitude and the arrow indicates its direction."
    Me.rtbDefinition.Text &= vbCrLf & vbCrLf & "Vectors show up in many areas of mathematics that deal with the real world.  For example, an electromagnetic field can be represented by a set of vectors that indicate the strength and direction of force at various points within the field."

    '  Highlight and format the term
    Me.rtbDefinition.SelectAll()
    Me.rtbDefinition.SelectionFont = Definition_Font
    Me.rtbDefinition.Select(0, CInt(iDefinition))
    Me.rtbDefinition.SelectionFont = Definition_BoldFont
    Me.btnCloseForm.Select()
  End Sub

  ''' <summary>
  ''' Plain entry with three paragraphs and a trailing vbCrLf. The trailing break comes after the
  ''' heading offset, so it does not affect formatting.
  ''' </summary>
  Private Sub lblVertex_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblVertex.Click
    Me.rtbDefinition.Text = "Vertex:  "
    Dim iDefinition As Int16 = CShort(Me.rtbDefinition.TextLength)

    Me.rtbDefinition.Text &= "a minimum or maximum on a graph, when there are no other maxima or minima on the same curve.  Also, in geometry, a vertex is a point that connects the lines of a polygon."
    Me.rtbDefinition.Text &= vbCrLf & vbCrLf & "A parabola has a single vertex.  A hyperbola has two vertices.  For polynomials of degree higher than two, generally the concept of a vertex is replaced by the concept of local minima and maxima (together called extrema)."
    Me.rtbDefinition.Text &= vbCrLf & vbCrLf & "A polynomial of degree n may have up to n-1 extrema.  Note that for a quadratic equation, this means 1 extreme, which is the vertex." & vbCrLf

    '  Highlight and format the term
    Me.rtbDefinition.SelectAll()
    Me.rtbDefinition.SelectionFont = Definition_Font
    Me.rtbDefinition.Select(0, CInt(iDefinition))
    Me.rtbDefinition.SelectionFont = Definition_BoldFont
    Me.btnCloseForm.Select()
  End Sub

  ''' <summary>
  ''' Plain entry. "Vertical Line Test:  " is 21 characters, covering all three words in bold.
  ''' </summary>
  Private Sub lblVerticalLineTest_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblVerticalLineTest.Click
    Me.rtbDefinition.Text = "Vertical Line Test:  "
    Dim iDefinition As Int16 = CShort(Me.rtbDefinition.TextLength)

    Me.rtbDefinition.Text &= "a test designed to determine if a graphed curve is a function."
    Me.rtbDefinition.Text &= vbCrLf & vbCrLf & "Moving an imaginary vertical line across the graph, if there are no locations where the line intersects the curve in two places at once, the curve is a function."

    '  Highlight and format the term
    Me.rtbDefinition.SelectAll()
    Me.rtbDefinition.SelectionFont = Definition_Font
    Me.rtbDefinition.Select(0, CInt(iDefinition))
    Me.rtbDefinition.SelectionFont = Definition_BoldFont
    Me.btnCloseForm.Select()
  End Sub

  ''' <summary>
  ''' Plain entry. "Whole Number:  " is 15 characters; the list of numbers is plain text.
  ''' </summary>
  Private Sub lblWholeNumber_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblWholeNumber.Click
    Me.rtbDefinition.Text = "Whole Number:  "
    Dim iDefinition As Int16 = CShort(Me.rtbDefinition.TextLength)

    Me.rtbDefinition.Text &= "any number that is a natural number or zero."
    Me.rtbDefinition.Text &= vbCrLf & vbCrLf & "Whole numbers are:  0,  1,  2,  3,  4,  5,  6,  7,  ..."

    '  Highlight and format the term
    Me.rtbDefinition.SelectAll()
    Me.rtbDefinition.SelectionFont = Definition_Font
    Me.rtbDefinition.Select(0, CInt(iDefinition))
    Me.rtbDefinition.SelectionFont = Definition_BoldFont
    Me.btnCloseForm.Select()
  End Sub

  ''' <summary>
  ''' Shows the Witch of Agnesi with its parametric pair. Each equation line is preceded by a
  ''' shortened blank line, and t² is raised.
  ''' </summary>
  Private Sub lblWitchOfAgnesi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblWitchOfAgnesi.Click
    Me.rtbDefinition.Text = "Witch of Agnesi:  "
    Dim iDefinition As Int16 = CShort(Me.rtbDefinition.TextLength), iParam1, iParam2 As Int16

    Me.rtbDefinition.Text &= "a curve credited to Maria Gaetana Agnesi, who studied the curve in 1748.  It is a common misconception that the term ""witch"" refers to Maria.  It does not; it refers to the shape of the curve.  The word ""witch"" is actually a mistranslation of the italian word ""averisera""."
    Me.rtbDefinition.Text &= vbCrLf & vbCrLf & "The parametric form of the Witch of Agnesi is:" & vbCrLf
    ' iParam1 and iParam2 each mark the line break that opens the next equation line, so both of
    ' those blank lines get HalfLine_Font.
    iParam1 = CShort(Me.rtbDefinition.TextLength)
    Me.rtbDefinition.Text &= vbCrLf & vbTab & "x  =  2 a t" & vbCrLf
    iParam2 = CShort(Me.rtbDefinition.TextLength)
    Me.rtbDefinition.Text &= vbCrLf & vbTab & "y  =  2 a / ( 1 + t2 )" & vbCrLf
    Me.rtbDefinition.Text &= vbCrLf & "For more information on the Witch of Agnesi, please visit the ""Famous Curves"" module." & vbCrLf

    '  Highlight and format the term
    Me.rtbDefinition.SelectAll()
    Me.rtbDefinition.SelectionFont = Definition_Font
    Me.rtbDefinition.Select(0, CInt(iDefinition))
    Me.rtbDefinition.SelectionFont = Definition_BoldFont
    ' Both shortened breaks are formatted before the exponent. They are separate single
    ' characters, so their order relative to the exponent step does not matter.
    Me.rtbDefinition.Select(CInt(iParam1), 1)
    Me.rtbDefinition.SelectionFont = HalfLine_Font
    Me.rtbDefinition.Select(CInt(iParam2), 1)
    Me.rtbDefinition.SelectionFont = HalfLine_Font
    ' Counting from iParam2, with the opening vbCrLf and the tab as one character each, "y  =  2 a
    ' / ( 1 + t2 )" puts the "2" of t2 at +21. Raising it gives t².
    Me.rtbDefinition.Select(CInt(iParam2) + 21, 1)
    Me.rtbDefinition.SelectionFont = Exponent_Font6
    Me.rtbDefinition.SelectionCharOffset = Exponent_Offset
    Me.btnCloseForm.Select()
  End Sub

  ''' <summary>
  ''' Plain entry. "x-Axis:  " is 9 characters, so the bold range ends right after the two spaces.
  ''' </summary>
  Private Sub lblXaxis_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblXaxis.Click
    Me.rtbDefinition.Text = "x-Axis:  "
    Dim iDefinition As Int16 = CShort(Me.rtbDefinition.TextLength)

    Me.rtbDefinition.Text &= "on a graph, the axis associated with the variable x, generally the first variable in an ordered n-tuple (e.g., pair, triple, etc.)."

    '  Highlight and format the term
    Me.rtbDefinition.SelectAll()
    Me.rtbDefinition.SelectionFont = Definition_Font
    Me.rtbDefinition.Select(0, CInt(iDefinition))
    Me.rtbDefinition.SelectionFont = Definition_BoldFont
    Me.btnCloseForm.Select()
  End Sub

  ''' <summary>
  ''' Plain entry built the same way as the x-axis one, with a 9-character "y-Axis:  " heading.
  ''' </summary>
  Private Sub lblYaxis_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblYaxis.Click
    Me.rtbDefinition.Text = "y-Axis:  "
    Dim iDefinition As Int16 = CShort(Me.rtbDefinition.TextLength)

    Me.rtbDefinition.Text &= "on a graph, the axis associated with the variable y, generally the second variable in an ordered n-tuple (e.g., pair, triple, etc.)."

    '  Highlight and format the term
    Me.rtbDefinition.SelectAll()
    Me.rtbDefinition.SelectionFont = Definition_Font
    Me.rtbDefinition.Select(0, CInt(iDefinition))
    Me.rtbDefinition.SelectionFont = Definition_BoldFont
    Me.btnCloseForm.Select()
  End Sub

  ''' <summary>
  ''' Plain entry. The 9-character "z-Axis:  " heading is followed by a two-paragraph body.
  ''' </summary>
  Private Sub lblZaxis_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblZaxis.Click
    Me.rtbDefinition.Text = "z-Axis:  "
    Dim iDefinition As Int16 = CShort(Me.rtbDefinition.TextLength)

    Me.rtbDefinition.Text &= "on a graph, the axis associated with the variable z, generally the third variable in an ordered triple or, in higher dimensions, an ordered n-tuple."
    Me.rtbDefinition.Text &= vbCrLf & vbCrLf & "The z-axis does not exist in 2-dimensional Cartesian Space because the x-axis and y-axis are sufficient to identify all points."

    '  Highlight and format the term
    Me.rtbDefinition.SelectAll()
    Me.rtbDefinition.SelectionFont = Definition_Font
    Me.rtbDefinition.Select(0, CInt(iDefinition))
    Me.rtbDefinition.SelectionFont = Definition_BoldFont
    Me.btnCloseForm.Select()
  End Sub

  ''' <summary>
  ''' The heading is "Zero of a Polynomial:  ", so iDefinition is 23 and the bold covers the whole
  ''' phrase, not just "Zero".
  ''' </summary>
  Private Sub lblZero_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblZero.Click
    Me.rtbDefinition.Text = "Zero of a Polynomial:  "
    Dim iDefinition As Int16 = CShort(Me.rtbDefinition.TextLength)

    Me.rtbDefinition.Text &= "a value in the domain of a polynomial (e.g., x-values) that generates a functional value (e.g., y-values) of 0.  Also called a Root of a polynomial"
    ' The body ends with a vbCrLf written after every recorded offset, so it changes nothing that
    ' is formatted.
    Me.rtbDefinition.Text &= vbCrLf & vbCrLf & "A polynomial of degree n has exactly n complex zeros, of which all or none may be real.  If n is even, the polynomial will have either 0 real zeros or an even number of real zeros.  If n is odd, the polynomial will have at least one real zero, and it will have an odd number of real zeros." & vbCrLf

    '  Highlight and format the term
    Me.rtbDefinition.SelectAll()
    Me.rtbDefinition.SelectionFont = Definition_Font
    Me.rtbDefinition.Select(0, CInt(iDefinition))
    Me.rtbDefinition.SelectionFont = Definition_BoldFont
    Me.btnCloseForm.Select()
  End Sub

#End Region

#Region "Probability Terms Sorted"

  Private Sub lblNormalDistribution_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblNormalDistribution.Click

  End Sub

  Private Sub lblPoissonDistribution_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPoissonDistribution.Click

  End Sub

#End Region

End Class
