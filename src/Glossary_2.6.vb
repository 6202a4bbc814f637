' Shows glossary definitions in the rich-text box rtbDefinition, one label click handler per term
' from Slope through Tangent. Each handler replaces the box's text and builds its entry with
' repeated Text assignments. At chosen points it stores TextLength into Short markers. Once the
' text is complete, it sets the whole range to Definition_Font, bolds the term name, and styles
' single characters found by offsets from those markers: smaller raised or lowered exponent fonts,
' enlarged symbols, or smaller fonts on newline characters to shorten blank lines. The fonts, char
' offsets and Form1 symbols are shared by all handlers, and every handler finishes by moving focus
' to btnCloseForm.
Partial Public Class Glossary_2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the slope entry and records three markers, Equation1, Equation2 and Equation3, so
    ''' that once the text is final the digit after each x or y in the point names and in the
    ''' two-line fraction can be lowered as a subscript.
    ''' </summary>
    Private Sub lblSlope_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSlope.Click
        rtbDefinition.Text = "Slope:  "
        ' End_Of_Name is the length of the heading alone, so Select(0, End_Of_Name) later bolds
        ' exactly "Slope:  " with its two trailing spaces; every handler opens with this same
        ' pattern.
        Dim End_Of_Name As Short = rtbDefinition.TextLength
        rtbDefinition.Text += "the rate of change in the dependent variable (e.g., ""y"") relative to the independent variable (e.g., ""x"")."
        rtbDefinition.Text += vbNewLine & vbNewLine & "For a line on a Cartesian Plane, slope indicates the steepness of the line.  It can be measured on a graph as how many units the line moves up (positive slope) or down (negative slope) as the curve moves one unit to the right.  A slope of zero is a flat horizontal line and an undefined slope is a line that is straight up and down."

        rtbDefinition.Text += vbNewLine & vbNewLine & "A formula for slope in a cartesian plane is based on selecting two points, ( x"
        ' Equation1 is taken right after "( x", so the character at Equation1 is the "1" of x1. In
        ' the string appended next, counting '1', ',', ' ', 'y', '1' puts the 1 of y1 at +4, the 2
        ' of x2 at +15 and the 2 of y2 at +19.
        Dim Equation1 As Short = rtbDefinition.TextLength
        rtbDefinition.Text += "1, y1 ) and ( x2, y2 ).  The slope, m, is given by:" & vbNewLine
        ' Equation2 points at the newline that starts the numerator line. These offsets count
        ' vbNewLine as one character, because the RichTextBox stores a line break as a single line
        ' feed. With that, +1 is the tab, +2 to +12 are the eleven spaces, +13 is y, +14 is the 2
        ' of y2 and +21 is the 1 of y1.
        Dim Equation2 As Short = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & vbTab & "           y2  -  y1"
        rtbDefinition.Text += vbNewLine & vbTab & "m  =  ----------------"
        ' Equation3 has the same layout for the denominator, so the same +14 and +21 land on the 2
        ' of x2 and the 1 of x1. The spacing in the numerator and denominator literals must stay
        ' identical, or both sets of offsets must change together.
        Dim Equation3 As Short = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & vbTab & "           x2  -  x1"
        rtbDefinition.Text += vbNewLine & vbNewLine & "For curves other than a straight line, the slope of the curve at any point is the slope of the line tangent to the curve at that point.  Where a curve moves downward to the right, its slope is negative; where a curve moves upward to the right, its slope is positive.  At a curve's minima and maxima, its slope is zero."

        rtbDefinition.Text += vbNewLine & vbNewLine & "Using Calculus, the slope of a curve at any point can be calculated as the derivative of the curve at that point." & vbNewLine

        ' Styling comes only after the text is complete. Each += assigns the whole Text again, so
        ' formatting set earlier would not be kept. SelectAll with Definition_Font comes first, so
        ' the later, narrower selections override the base font instead of being overwritten by
        ' it.
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, End_Of_Name)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' Each subscript gets both the smaller Exponent_Font7 and the vertical shift
        ' Subscript_Offset. A Select length of 1 styles one character, so a multi-digit subscript
        ' would need a longer run.
        rtbDefinition.Select(Equation1, 1)
        rtbDefinition.SelectionFont = Exponent_Font7
        rtbDefinition.SelectionCharOffset = Subscript_Offset
        rtbDefinition.Select(Equation1 + 4, 1)
        rtbDefinition.SelectionFont = Exponent_Font7
        rtbDefinition.SelectionCharOffset = Subscript_Offset
        rtbDefinition.Select(Equation1 + 15, 1)
        rtbDefinition.SelectionFont = Exponent_Font7
        rtbDefinition.SelectionCharOffset = Subscript_Offset
        rtbDefinition.Select(Equation1 + 19, 1)
        rtbDefinition.SelectionFont = Exponent_Font7
        rtbDefinition.SelectionCharOffset = Subscript_Offset
        rtbDefinition.Select(Equation2 + 14, 1)
        rtbDefinition.SelectionFont = Exponent_Font7
        rtbDefinition.SelectionCharOffset = Subscript_Offset
        rtbDefinition.Select(Equation2 + 21, 1)
        rtbDefinition.SelectionFont = Exponent_Font7
        rtbDefinition.SelectionCharOffset = Subscript_Offset
        rtbDefinition.Select(Equation3 + 14, 1)
        rtbDefinition.SelectionFont = Exponent_Font7
        rtbDefinition.SelectionCharOffset = Subscript_Offset
        rtbDefinition.Select(Equation3 + 21, 1)
        rtbDefinition.SelectionFont = Exponent_Font7
        rtbDefinition.SelectionCharOffset = Subscript_Offset
        ' Focus moves to the close button and out of the definition box, while the last styled
        ' range stays selected in the box; every handler ends this way.
        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' This entry has no raised or lowered characters; its two markers only shorten blank lines.
    ''' </summary>
    Private Sub lblSlopeIntecept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSlopeIntecept.Click
        rtbDefinition.Text = "Slope-Intercept Form:  "
        Dim End_Of_Name As Short = rtbDefinition.TextLength
        rtbDefinition.Text += "the form of a line that includes both the slope and the y-intercept in the equation.  The general form is:" & vbNewLine
        ' Equation is taken after the trailing vbNewLine, so the character at it is the newline
        ' that opens the blank line above "y  =  m x  +  b". Giving that one newline HalfLine_Font
        ' makes the empty line's height follow that font instead of Definition_Font.
        Dim Equation As Short = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & vbTab & "y  =  m x  +  b" & vbNewLine
        ' Explanation does the same for the blank line just before the "where" block.
        Dim Explanation As Short = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & vbTab & "where" & vbTab & "m  is the slope of the line, and"
        rtbDefinition.Text += vbNewLine & vbTab & vbTab & "b  is the y-intercept of the line."
        rtbDefinition.Text += vbNewLine & vbNewLine & "Examples:   y  =    2 x  -  5"
        rtbDefinition.Text += vbNewLine & vbTab & "   y  =  - 4 x  +  9"
        rtbDefinition.Text += vbNewLine & vbTab & "   y  =    3       (in this case, the slope is 0)"

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, End_Of_Name)
        rtbDefinition.SelectionFont = Definition_BoldFont
        rtbDefinition.Select(Equation, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        rtbDefinition.Select(Explanation, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Form1.rho, Form1.theta and Form1.phi are inserted as the symbol characters. Only the name is
    ''' styled here, so no offset depends on how long those symbols are.
    ''' </summary>
    Private Sub lblSphericalCoordinates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSphericalCoordinates.Click
        rtbDefinition.Text = "Spherical Coordinates:  "
        Dim End_Of_Name As Short = rtbDefinition.TextLength
        rtbDefinition.Text += "a 3-dimensional coordinate system that uses the magnitude (length) of the segment from the origin to the point and two angles to define its location."

        rtbDefinition.Text += vbNewLine & vbNewLine & "The coordinates are generally shown as (" & Form1.rho & ", " & Form1.theta & ", " & Form1.phi & ")." & vbNewLine

        ' Each symbol's explanation is indented with a fixed run of ten spaces and continues on
        ' lines with the same indent, breaking lines explicitly inside the literal.
        rtbDefinition.Text += vbNewLine & _
                              "          " & Form1.rho & " is the magnitude of the segment from the origin to" & vbNewLine & _
                              "          the point being defined." & vbNewLine
        rtbDefinition.Text += vbNewLine & _
                              "          " & Form1.theta & " is the counter-clockwise angle between the x-axis" & vbNewLine & _
                              "          and the line in the xy-plane containing the origin and" & vbNewLine & _
                              "          the point directly beneath the point being defined." & vbNewLine
        rtbDefinition.Text += vbNewLine & _
                              "          " & Form1.phi & " is the angle rotating from the positive z-axis to" & vbNewLine & _
                              "          the point being defined."
        rtbDefinition.Text += vbNewLine & vbNewLine & _
                              "See the ""3D Polar Coordinates"" module in the ""Polar Coordinates"" section of this app for more information on spherical coordinates, including an illustration of how they are defined." & vbNewLine

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, End_Of_Name)
        rtbDefinition.SelectionFont = Definition_BoldFont
        btnCloseForm.Select()
    End Sub

    Private Sub lblSpiral_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSpiral.Click
        rtbDefinition.Text = "Spiral:  "
        Dim End_Of_Name As Short = rtbDefinition.TextLength
        rtbDefinition.Text += "a curve that winds around its center, getting progressively further away from the center as the curve lengthens."
        rtbDefinition.Text += vbNewLine & vbNewLine & "The primary polar form of a Spiral is:" & vbNewLine
        ' Equation points at the newline before the formula line, and that newline gets
        ' HalfLine_Font. +1 is the tab and +2 is r, so +3 is the b after r and +10 is the b after
        ' a; both are raised with Exponent_Offset. Form1.theta is appended after these positions,
        ' so its length does not move them.
        Dim Equation As Short = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & vbTab & "rb  =  ab " & Form1.theta & vbNewLine
        rtbDefinition.Text += vbNewLine & "There are a number of special cases of the Spiral.  For more information on the Spiral, please visit the ""Polar Coordinates"" module."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, End_Of_Name)
        rtbDefinition.SelectionFont = Definition_BoldFont
        rtbDefinition.Select(Equation, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        rtbDefinition.Select(Equation + 3, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(Equation + 10, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        btnCloseForm.Select()
    End Sub

    Private Sub lblSquareRoot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSquareRoot.Click
        rtbDefinition.Text = "Square Root:  "
        Dim End_Of_Name As Short = rtbDefinition.TextLength
        rtbDefinition.Text += "the number or expression that, when squared, results in the starting value."
        rtbDefinition.Text += vbNewLine & vbNewLine & "Example:   " & Form1.sqRootSign & " 9  =  3   because   3"
        ' Examle_Exponent marks the "2" right after "3", which becomes the superscript of 3
        ' squared. The square-root sign from Form1 comes before the marker and is already counted
        ' in TextLength, so its length does not shift this position.
        Dim Examle_Exponent As Short = rtbDefinition.TextLength
        rtbDefinition.Text += "2  =  9"

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, End_Of_Name)
        rtbDefinition.SelectionFont = Definition_BoldFont
        rtbDefinition.Select(Examle_Exponent, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        btnCloseForm.Select()
    End Sub

    Private Sub lblStandardForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblStandardForm.Click
        rtbDefinition.Text = "Standard Form:  "
        Dim End_Of_Name As Short = rtbDefinition.TextLength
        rtbDefinition.Text += "the form of a function or expression that has been determined by mathematicians to be most useful for certain purposes.  Each function type has its own standard form.  " & vbNewLine
        ' For_A_Line, Line, For_A_Quadratic_Function and Quadratic are each taken just after a
        ' string ending in vbNewLine, so each points at the newline that opens the next blank
        ' line. The blank lines before prose get HalfLine_Font, and the ones before a formula get
        ' QuarterLine_Font.
        Dim For_A_Line As Short = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & "For a line the standard form is:" & vbNewLine
        Dim Line As Short = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & vbTab & "        Ax + By  =  C" & vbNewLine
        Dim For_A_Quadratic_Function As Short = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & "For a quadratic function, the standard form is:" & vbNewLine
        Dim Quadratic As Short = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & vbTab & "        y  =  m " & Form1.multSign & " ( x - h )2 + k"
        ' Parentheses is the end of the quadratic line. Parentheses - 5 counts back over "k", " ",
        ' "+", " " to the "2" after ")", which is raised as the square. This count depends on the
        ' literal " + k" staying unchanged.
        Dim Parentheses As Short = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & vbNewLine & vbTab & "        where, ( h, k ) is the vertex of the curve."
        Dim Explanation As Short = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & vbNewLine & "For conic sections, the standard form is provided for each curve in the ""Conic Section"" module of this app."
        Dim See_Module As Short = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & vbNewLine & "For other functions, the standard form is provided in the appropriate section of this app." & vbNewLine

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, End_Of_Name)
        rtbDefinition.SelectionFont = Definition_BoldFont
        rtbDefinition.Select(For_A_Line, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        rtbDefinition.Select(Line, 1)
        rtbDefinition.SelectionFont = QuarterLine_Font
        rtbDefinition.Select(For_A_Quadratic_Function, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        rtbDefinition.Select(Quadratic, 1)
        rtbDefinition.SelectionFont = QuarterLine_Font
        rtbDefinition.Select(Parentheses - 5, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        ' A length of 2 covers both line feeds of the vbNewLine & vbNewLine pair that follows, so
        ' the blank line is shortened. Explanation and See_Module below use the same two-character
        ' pattern.
        rtbDefinition.Select(Parentheses, 2)
        rtbDefinition.SelectionFont = HalfLine_Font
        rtbDefinition.Select(Explanation, 2)
        rtbDefinition.SelectionFont = HalfLine_Font
        rtbDefinition.Select(See_Module, 2)
        rtbDefinition.SelectionFont = HalfLine_Font
        btnCloseForm.Select()
    End Sub

    Private Sub lblStretch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblStretch.Click
        rtbDefinition.Text = "Stretch or Compression:  "
        Dim End_Of_Name As Short = rtbDefinition.TextLength
        rtbDefinition.Text += "a change in the apparent size of a set of points (as in a graph) in the plane that preserves the shape and orientation of the points on the page.  It can be thought of as enlarging (stretching) or shrinking (compressing) the image on the graph."

        rtbDefinition.Text += vbNewLine & vbNewLine & "Alternatively, a compression or stretch can be thought of as leaving the points where they are and changing the scale of the axes."

        ' Only the heading is styled, because this entry has no formulas or symbols to position.
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, End_Of_Name)
        rtbDefinition.SelectionFont = Definition_BoldFont

        btnCloseForm.Select()
    End Sub

    Private Sub lblSubstitution_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSubstitution.Click
        rtbDefinition.Text = "Substitution Method:  "
        Dim End_Of_Name As Short = rtbDefinition.TextLength
        rtbDefinition.Text += "a method for solving simutaneous equations.  The steps provided here are for two equations in two unknowns (variables), but the method extends to more equations in more unknowns by repeating the process until all variables have been solved." & vbNewLine
        ' Each marker in this handler (Steps, Step_1 through Step_4, the four example markers and
        ' Final_Solution) is recorded after a string ending in vbNewLine. Each one therefore
        ' points at the newline that opens the following blank line, and all of them get
        ' HalfLine_Font to tighten the spacing between steps.
        Dim Steps As Short = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & "Step 1. Use either equation to solve for one variable in terms of the other." & vbNewLine
        Dim Step_1 As Short = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & "Step 2. Substitute the expression for the first variable into the other equation." & vbNewLine
        Dim Step_2 As Short = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & "Step 3. Solve for the first variable." & vbNewLine
        Dim Step_3 As Short = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & "Step 4. Substitute the result for the first variable into one of the original equations." & vbNewLine
        Dim Step_4 As Short = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & "Step 5. Solve for the second variable."
        ' The blank lines before "Example:" and before the example's Step 1 have no marker, so
        ' they keep the full Definition_Font height and set the example apart from the general
        ' steps.
        rtbDefinition.Text += vbNewLine & vbNewLine & "Example:  Solve   y - 2 = x + 1    and    2 y = x + 5"

        rtbDefinition.Text += vbNewLine & vbNewLine & "Step 1:  Solve the first equation for y to get:   y = x + 3" & vbNewLine
        Dim Example_Step_1 As Short = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & "Step 2:  Substitute:   2 ( x + 3 ) = x + 5" & vbNewLine
        Dim Example_Step_2 As Short = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & "Step 3:  Solve:   2 x + 6 = x + 5"
        ' The worked example is fixed text. Substituting y = x + 3 gives 2 x + 6 = x + 5, so x =
        ' -1, and then 2 y = 4 gives y = 2. These values satisfy both y - 2 = x + 1 (0 = 0) and 2
        ' y = x + 5 (4 = 4).
        rtbDefinition.Text += vbNewLine & "                           x = -1" & vbNewLine
        Dim Example_Step_3 As Short = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & "Step 4:  Substitute:    2 y = ( - 1 ) + 5" & vbNewLine
        Dim Example_Step_4 As Short = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & "Step 5:  Solve:   2 y = 4"
        rtbDefinition.Text += vbNewLine & "                           y = 2" & vbNewLine
        Dim Final_Solution As Short = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & "Final solution:     x = -1      y = 2" & vbNewLine

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, End_Of_Name)
        rtbDefinition.SelectionFont = Definition_BoldFont
        rtbDefinition.Select(Steps, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        rtbDefinition.Select(Step_1, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        rtbDefinition.Select(Step_2, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        rtbDefinition.Select(Step_3, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        rtbDefinition.Select(Step_4, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        rtbDefinition.Select(Example_Step_1, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        rtbDefinition.Select(Example_Step_2, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        rtbDefinition.Select(Example_Step_3, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        rtbDefinition.Select(Example_Step_4, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        rtbDefinition.Select(Final_Solution, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        btnCloseForm.Select()
    End Sub

    Private Sub lblSubtrahend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSubtrahend.Click
        rtbDefinition.Text = "Subtrahend:  "
        Dim End_Of_Name As Short = rtbDefinition.TextLength
        rtbDefinition.Text += "an item (number, expression, etc.) that is being subtracted from another item."
        rtbDefinition.Text += vbNewLine & vbNewLine & "For example, in the expression: 11 - 5 = 6, the subtrahend is 5.  Also, the minuend is 11, and the difference is 6."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, End_Of_Name)
        rtbDefinition.SelectionFont = Definition_BoldFont
        btnCloseForm.Select()
    End Sub

    Private Sub lblSum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSum.Click
        rtbDefinition.Text = "Sum:  "
        Dim End_Of_Name As Short = rtbDefinition.TextLength
        rtbDefinition.Text += "The total obtained by adding items (numbers, expressions, etc.) together."
        rtbDefinition.Text += vbNewLine & vbNewLine & "For example, in the expression: 3 + 4 = 7, the sum is 7."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, End_Of_Name)
        rtbDefinition.SelectionFont = Definition_BoldFont
        btnCloseForm.Select()
    End Sub

    Private Sub lblSummationNotation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSummationNotation.Click
        rtbDefinition.Text = "Summation Notation:  "
        Dim End_Of_Name As Short = rtbDefinition.TextLength
        rtbDefinition.Text += "involves the use of a Greek capital sigma (corresponding to the English letter ""S"") to indicate that a sum of terms is being taken."
        rtbDefinition.Text += vbNewLine & vbNewLine & "For example, Summation Notation is used in defining power series of functions.  The following summation occurs over all integer values of n, from 0 to " & Form1.infinity & "." & vbNewLine
        ' Format_Infinity is taken after the infinity symbol, ".", and the newline, so
        ' Format_Infinity - 3 is the infinity in the sentence, enlarged with Definition_BigFont.
        ' This holds only while Form1.infinity is a single character.
        Dim Format_Infinity As Short = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & "             " & Form1.infinity
        ' Formatted_Formula - 1 is the infinity set as the upper limit above the sigma. In the
        ' formula line that follows, +0 is the newline, +1 to +3 are spaces, +4 is e, +5 is its
        ' exponent x, +11 is the sigma from Form1.capSigma and +15 is the n of x to the n.
        Dim Formatted_Formula As Short = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & "   ex  =  " & Form1.capSigma & "  xn / (n!)  =  1 + x + ( x"
        ' Second_Term_Exponent is the 2 of x squared. +13 counts across "2 / 2 ) + ( x" to the 3
        ' of x cubed.
        Dim Second_Term_Exponent As Short = rtbDefinition.TextLength
        rtbDefinition.Text += "2 / 2 ) + ( x3 / 6 ) + ..."
        Dim Terms_Exponents As Short = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & "            n = 0" & vbNewLine

        rtbDefinition.Text += vbNewLine & vbNewLine & "For more on Summation and Power Series, please visit the ""Sequences and Series"" module." & vbNewLine

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, End_Of_Name)
        rtbDefinition.SelectionFont = Definition_BoldFont
        rtbDefinition.Select(Format_Infinity - 3, 1)
        rtbDefinition.SelectionFont = Definition_BigFont
        rtbDefinition.Select(Formatted_Formula - 1, 1)
        rtbDefinition.SelectionFont = Definition_BigFont
        rtbDefinition.Select(Formatted_Formula + 5, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        ' The sigma gets the largest font, Definition_VeryBigFont, and its own
        ' SpecialNotation_Offset, so it sits between the infinity above and the index line below.
        ' The +15 styled next lands on n only while capSigma is one character.
        rtbDefinition.Select(Formatted_Formula + 11, 1)
        rtbDefinition.SelectionFont = Definition_VeryBigFont
        rtbDefinition.SelectionCharOffset = SpecialNotation_Offset
        rtbDefinition.Select(Formatted_Formula + 15, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(Second_Term_Exponent, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(Second_Term_Exponent + 13, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        ' A five-character run starting 12 past Terms_Exponents, inside the index line under the
        ' sigma, gets Exponent_Font7 with no char offset. It is smaller but stays on the baseline.
        rtbDefinition.Select(Terms_Exponents + 12, 5)
        rtbDefinition.SelectionFont = Exponent_Font7
        btnCloseForm.Select()
    End Sub

    Private Sub lblSurd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSurd.Click
        rtbDefinition.Text = "Surd:  "
        Dim End_Of_Name As Short = rtbDefinition.TextLength
        rtbDefinition.Text += "an irrational number.  Note that a Surd may be expressed as the sum of a rational number and an irrational number, which is necessarily irrational."
        ' Form1.sqRootSign and Form1.cubeRootSign are inserted as symbols, and no offsets are
        ' measured after them, so their lengths do not affect the styling.
        rtbDefinition.Text += vbNewLine & vbNewLine & "Examples:  " & Form1.sqRootSign & " 2,  3 + " & Form1.cubeRootSign & " 6,   ( " & Form1.sqRootSign & " 2 ) / 2   are all Surds."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, End_Of_Name)
        rtbDefinition.SelectionFont = Definition_BoldFont
        btnCloseForm.Select()
    End Sub

    Private Sub lblSymmetry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSymmetry.Click
        rtbDefinition.Text = "Symmetry:  "
        Dim End_Of_Name As Short = rtbDefinition.TextLength
        rtbDefinition.Text += "the property of having parts that are mirror images (reflections) of each other."

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, End_Of_Name)
        rtbDefinition.SelectionFont = Definition_BoldFont
        btnCloseForm.Select()
    End Sub

    Private Sub lblSyntheticDivision_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSyntheticDivision.Click
        rtbDefinition.Text = "Synthetic Division:  "
        Dim End_Of_Name As Short = rtbDefinition.TextLength
        rtbDefinition.Text += "a shortcut for dividing a polynomial by a term  ( x - r ).  The letter ""r"" is used because synthetic division is often used to check whether a value is a root of the polynomial."

        rtbDefinition.Text += vbNewLine & vbNewLine & "Example:  See if ( x - 2 ) divides into  x"
        ' Example marks the 3 after the leading x, giving x cubed. +7 counts "3", two spaces, "+",
        ' two spaces and "x" to reach the 2 of x squared.
        Dim Example As Short = rtbDefinition.TextLength
        rtbDefinition.Text += "3  +  x2  -  5 x  -  2"
        ' The division table is fixed text aligned with tabs and spaces. Bring down 1; 2 × 1 = 2,
        ' and 1 + 2 = 3; 2 × 3 = 6, and -5 + 6 = 1; 2 × 1 = 2, and -2 + 2 = 0, the remainder in
        ' the last column.
        rtbDefinition.Text += vbNewLine & vbNewLine & vbTab & "2   |    1     1    -5    -2"
        rtbDefinition.Text += vbNewLine & vbTab & "     |           2     6     2"
        rtbDefinition.Text += vbNewLine & vbTab & "     ----------------------------"
        rtbDefinition.Text += vbNewLine & vbTab & "          1     3     1     0"
        rtbDefinition.Text += vbNewLine & vbNewLine & "Result: the division produces   x"
        ' Result_Exponent marks the 2 of the quotient's x squared; it is raised like the exponents
        ' in the example polynomial.
        Dim Result_Exponent As Short = rtbDefinition.TextLength
        rtbDefinition.Text += "2  +  3 x  +  1  with no remainder.  So, the original polynomial and the binomial" & vbNewLine & "( x - r ) do divide, and 2 is a root of the original polynomial.  This process is explained in detail in the ""Polynomial"" module of this app." & vbNewLine

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, End_Of_Name)
        rtbDefinition.SelectionFont = Definition_BoldFont
        rtbDefinition.Select(Example, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(Example + 7, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(Result_Exponent, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        btnCloseForm.Select()
    End Sub

    Private Sub lblSystemOfEquations_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSystemOfEquations.Click
        rtbDefinition.Text = "System of Equations:  "
        Dim End_Of_Name As Short = rtbDefinition.TextLength
        rtbDefinition.Text += "multiple equations in multiple unknowns.  The system must be solved for the value(s) of each variable that satisfies all of the equations in the system."
        ' The system's columns line up only through literal spaces and the tab at the start of
        ' each continuation line, so the three equations depend on the box's tab stops and
        ' spacing.
        rtbDefinition.Text += vbNewLine & vbNewLine & "Example:    3x  - 4y + 6z  =    1"
        rtbDefinition.Text += vbNewLine & vbTab & "- 2x + 5y + 2z  =    7"
        rtbDefinition.Text += vbNewLine & vbTab & "  5x  - 2y  - 3z  =  - 4"

        rtbDefinition.Text += vbNewLine & vbNewLine & "Also referred to as ""Simultaneous Equations""" & vbNewLine

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, End_Of_Name)
        rtbDefinition.SelectionFont = Definition_BoldFont
        btnCloseForm.Select()
    End Sub

    Private Sub lblTangent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTangent.Click
        rtbDefinition.Text = "Tangent:  "
        Dim End_Of_Name As Short = rtbDefinition.TextLength
        rtbDefinition.Text += "a trigonometric function that, in a right triangle, relates the length of the side opposite an angle to the length of the side adjacent to the angle.  Generally abbreviated as ""tan""."
        rtbDefinition.Text += vbNewLine & vbNewLine & "Examples:" & vbTab & "tan ( 0" & Form1.degreeSign & " )  =  0"
        rtbDefinition.Text += vbNewLine & vbTab & vbTab & "tan ( 30" & Form1.degreeSign & " )  =  ( " & Form1.sqRootSign & "3 ) / 3"
        rtbDefinition.Text += vbNewLine & vbTab & vbTab & "tan ( 45" & Form1.degreeSign & " )  =  1"
        rtbDefinition.Text += vbNewLine & vbTab & vbTab & "tan ( 60" & Form1.degreeSign & " )  =  " & Form1.sqRootSign & "3"
        Dim Angle_90 As Short = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & vbTab & vbTab & "tan ( 90" & Form1.degreeSign & " )  =  "
        ' Infinity_Sign is recorded just before Form1.infinity is appended, so that symbol starts
        ' there and is enlarged with Definition_BigFont. The length of 1 styles only its first
        ' character.
        Dim Infinity_Sign As Short = rtbDefinition.TextLength
        rtbDefinition.Text += Form1.infinity

        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, End_Of_Name)
        rtbDefinition.SelectionFont = Definition_BoldFont
        rtbDefinition.Select(Infinity_Sign, 1)
        rtbDefinition.SelectionFont = Definition_BigFont
        btnCloseForm.Select()
    End Sub

End Class
