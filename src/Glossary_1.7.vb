Partial Public Class Glossary_1
    Inherits System.Windows.Forms.Form

    '   declare as shared variables the fonts that are used repeatedly


    ''' <summary>
    ''' Builds the ellipse entry. All text is appended first, and TextLength is recorded before each
    ''' part. Formatting runs only after the last append, because each &amp;= replaces the whole
    ''' Text and any formatting applied earlier would not survive it.
    ''' </summary>
    Private Sub lblEllipse_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblEllipse.Click

        rtbDefinition.Text = "Ellipse:  "

        ' The heading length, for example "Ellipse:  " = 10 characters, later bounds the bold run.
        ' Positions are held in Short, so they stop at 32767, and a longer text would overflow the
        ' conversion from TextLength.
        Dim DefinitionTextLen As Short = rtbDefinition.TextLength


        rtbDefinition.Text &= "the set of all points for which the sum of the distances from two points (called ""foci"") is the same."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "The standard equations for an ellipse follow." & vbCrLf

        rtbDefinition.Text &= vbCrLf & "     For an ellipse with a major axis parallel to the x-axis:" & vbCrLf

        ' EqnBegin is where the leading line break of the equation block lands. That single break
        ' is shrunk to HalfLine_Font, and the hard-coded exponent offsets below are counted from
        ' it.
        Dim EqnBegin As Short = rtbDefinition.TextLength

        ' Counted from EqnBegin, with each vbCrLf taken as one character: the break is at +0, the
        ' tab at +1, "(" at +2 and the first "2" at +11. After six spaces, the second "2" is at
        ' +27. Changing the spacing in this line moves both offsets.
        rtbDefinition.Text &= vbCrLf & Chr(9) & "( x - h )2      ( y - k )2"
        rtbDefinition.Text &= vbCrLf & Chr(9) & "------------  +  ------------  =  1"

        Dim FirstEqnTerm As Short = rtbDefinition.TextLength

        ' Counted from FirstEqnTerm: the break is at +0, the tab at +1, five spaces, "a" at +7 and
        ' "2" at +8. After fourteen spaces, "b" is at +23 and "2" at +24.
        rtbDefinition.Text &= vbCrLf & Chr(9) & "     a2              b2" & vbCrLf

        ' FirstEqnEnd points at the break that opens the next append, which is the blank line
        ' after the first equation.
        Dim FirstEqnEnd As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= vbCrLf & "     For an ellipse with a major axis parallel to the y-axis:" & vbCrLf

        Dim SecondEqnBegin As Short = rtbDefinition.TextLength

        ' This line must keep exactly the same character layout as the first equation, because the
        ' +11 and +27 offsets are reused from SecondEqnBegin.
        rtbDefinition.Text &= vbCrLf & Chr(9) & "( x - h )2      ( y - k )2"
        rtbDefinition.Text &= vbCrLf & Chr(9) & "------------  +  ------------  =  1"

        Dim SecondEqnTerm As Short = rtbDefinition.TextLength

        ' Only the letters swap compared with the first denominator line, so +8 and +24 still land
        ' on the two "2"s.
        rtbDefinition.Text &= vbCrLf & Chr(9) & "     b2              a2" & vbCrLf

        Dim SecondEqnEnd As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= vbCrLf & "     where ( h, k ) is the center of the ellipse, and a > b." & vbCrLf

        ' The whole-text reset must come first. The bold, half-line and exponent runs below are
        ' layered over it and would be wiped out if this ran last.
        rtbDefinition.SelectAll()   '   select the whole text
        rtbDefinition.SelectionFont = Definition_Font   '   make everything normal

        ' The bold run covers the term together with its colon and the two trailing spaces.
        rtbDefinition.Select(0, DefinitionTextLen)  '   select the text of the definition
        rtbDefinition.SelectionFont = Definition_BoldFont  '   make it bold

        '   formatting of the first equation

        rtbDefinition.Select(EqnBegin, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        ' Font and offset apply only to the current one-character selection, so each exponent
        ' needs its own Select call.
        rtbDefinition.Select(EqnBegin + 11, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        rtbDefinition.Select(EqnBegin + 27, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        rtbDefinition.Select(FirstEqnTerm + 8, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        rtbDefinition.Select(FirstEqnTerm + 24, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        rtbDefinition.Select(FirstEqnEnd, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        '   formatting of the second equation

        rtbDefinition.Select(SecondEqnBegin, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        rtbDefinition.Select(SecondEqnBegin + 11, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        rtbDefinition.Select(SecondEqnBegin + 27, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        rtbDefinition.Select(SecondEqnTerm + 8, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        rtbDefinition.Select(SecondEqnTerm + 24, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        rtbDefinition.Select(SecondEqnEnd, 1)
        rtbDefinition.SelectionFont = HalfLine_Font


        btnCloseForm.Select()   '   this moves the "focus" to the "Close"
        '   button.  This stops the rich text box from scrolling
        '   back to the "select" location.

    End Sub

    ''' <summary>
    ''' Only positions measured with TextLength are used here, so the length of Form1.theta has no
    ''' effect on where the formatting lands.
    ''' </summary>
    Private Sub lblEpicycloid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblEpicycloid.Click


        rtbDefinition.Text = "Epicycloid:  "

        Dim DefinitionTextLen As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= "(from the Greek, ""over circle form"") an epicycloid can be constructed by rolling one circle around outside of another circle. The path made by a point P on the outer circle as it rolls around the inner one is an epicycloid."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "The epicycloid is a class of curves made popular by the geometric drawing toy, Spirograph."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "The primary polar form of a Epicycloid is expressed as a set of parametric equations:" & vbCrLf

        ' EqnBegin is the break before the two parametric lines, and EqnEnd is the break after
        ' them. Both are shrunk to half height.
        Dim EqnBegin As Short = rtbDefinition.TextLength


        rtbDefinition.Text &= vbCrLf & Chr(9) & "x  =  ( a + b ) cos " & Form1.theta & " - b cos [ ( a + b ) / b ] " & Form1.theta

        rtbDefinition.Text &= vbCrLf & Chr(9) & "y  =  ( a + b ) sin " & Form1.theta & " - b sin [ ( a + b ) / b ] " & Form1.theta & vbCrLf

        Dim EqnEnd As Short = rtbDefinition.TextLength


        rtbDefinition.Text &= vbCrLf & "For more information on the Epicycloid, please visit the ""Famous Curves"" module." & vbCrLf

        ' now do the formatting

        rtbDefinition.SelectAll()   '   select the whole text
        rtbDefinition.SelectionFont = Definition_Font   '   make everything normal

        rtbDefinition.Select(0, DefinitionTextLen)  '   select the text of the definition
        rtbDefinition.SelectionFont = Definition_BoldFont  '   make it bold

        rtbDefinition.Select(EqnBegin, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        rtbDefinition.Select(EqnEnd, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        btnCloseForm.Select()   '   this moves the "focus" to the "Close"
        '   button.  This stops the rich text box from scrolling
        '   back to the "select" location.


    End Sub

    ''' <summary>
    ''' Same layout pattern as the epicycloid entry, with one extra shrunken break among the
    ''' special-case notes.
    ''' </summary>
    Private Sub lblEpitrochoid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblEpitrochoid.Click


        rtbDefinition.Text = "Epitrochoid:  "

        Dim DefinitionTextLen As Short = rtbDefinition.TextLength


        rtbDefinition.Text &= "(from the Greek, ""over wheel form"") an epitrochoid can be constructed by rolling one circle around outside of another circle.  The path made by a point P, a distance of h from the center of the outer circle as it rolls around the inner one is an Epitrochoid."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "The Epitrochoid is a class of curves made popular by the geometric drawing toy, Spirograph."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "The primary polar form of a Epitrochoid is expressed as a set of parametric equations:" & vbCrLf

        Dim EqnBegin As Short = rtbDefinition.TextLength


        rtbDefinition.Text &= vbCrLf & Chr(9) & "x  =  ( a + b ) cos " & Form1.theta & " - h cos [ ( a + b ) / b ] " & Form1.theta

        rtbDefinition.Text &= vbCrLf & Chr(9) & "y  =  ( a + b ) sin " & Form1.theta & " - h sin [ ( a + b ) / b ] " & Form1.theta & vbCrLf

        rtbDefinition.Text &= vbCrLf & vbCrLf & "Note that: if h = 0, the Epitrochoid becomes a circle of radius a + b." & vbCrLf

        ' EqnEnd is taken after the "Note that" line, not directly after the equations. The break
        ' shrunk at EqnEnd is therefore the one that opens the "if a = b" line.
        Dim EqnEnd As Short = rtbDefinition.TextLength


        rtbDefinition.Text &= vbCrLf & Chr(9) & "if a = b, the Epitrochoid becomes a limacon." & vbCrLf

        ' Line3End is the break that opens the "if h = b" line.
        Dim Line3End As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= vbCrLf & Chr(9) & "if h = b, the Epitrochoid becomes an epicycloid."


        rtbDefinition.Text &= vbCrLf & vbCrLf & "For more information on the Epitrochoid , please visit the ""Famous Curves"" module." & vbCrLf

        ' now do the formatting

        rtbDefinition.SelectAll()   '   select the whole text
        rtbDefinition.SelectionFont = Definition_Font   '   make everything normal

        rtbDefinition.Select(0, DefinitionTextLen)  '   select the text of the definition
        rtbDefinition.SelectionFont = Definition_BoldFont  '   make it bold

        rtbDefinition.Select(EqnBegin, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        rtbDefinition.Select(EqnEnd, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        rtbDefinition.Select(Line3End, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        btnCloseForm.Select()   '   this moves the "focus" to the "Close"
        '   button.  This stops the rich text box from scrolling
        '   back to the "select" location.

    End Sub

    ''' <summary>
    ''' The examples are spaced with half-height blank lines, and one exponent is raised.
    ''' </summary>
    Private Sub lblEquation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblEquation.Click

        rtbDefinition.Text = "Equation:  "

        Dim DefinitionTextLen As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= "a mathematical expression indicating that two things are equal to each other." & _
                              "  The following are examples of equations:"

        rtbDefinition.Text &= vbCrLf & vbCrLf & Chr(9) & "y - 13 = -4 x"

        ' ExpoEquationEnd is where the "2" of the next append lands, directly after "-4 x". That
        ' "2" is formatted as the exponent of that x, so no space may be added between the two
        ' appends.
        Dim ExpoEquationEnd As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= "2 + 6x + 12"

        Dim QuadEquationEnd As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= vbCrLf & vbCrLf

        ' EquationStart is the tab that begins the linear equation. The gap from QuadEquationEnd
        ' up to it is exactly the two line breaks.
        Dim EquationStart As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= Chr(9) & "3x - 6y = 5"

        Dim LinearEquationEnd As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= vbCrLf & vbCrLf

        Dim FoodEquationStart As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= Chr(9) & "sandwich  +  apple  =  my lunch" & vbCrLf

        rtbDefinition.SelectAll()   '   select the whole text
        rtbDefinition.SelectionFont = Definition_Font   '   make everything normal

        rtbDefinition.Select(0, DefinitionTextLen)  '   select the text of the definition
        rtbDefinition.SelectionFont = Definition_BoldFont  '   make it bold


        '   formatting the quadratic equation only
        rtbDefinition.Select(ExpoEquationEnd, 1)  '   select the exponent
        rtbDefinition.SelectionFont = Exponent_Font6  '   make it a little smaller and lower than normal
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        '   shrink the line breaks after the quadratic equation
        rtbDefinition.Select(QuadEquationEnd, EquationStart - QuadEquationEnd)   '   select the line breaks
        ' The selection length EquationStart - QuadEquationEnd works out to 2, one for each
        ' vbCrLf, so both breaks of the blank line are shrunk.
        rtbDefinition.SelectionFont = HalfLine_Font

        '   shrink the line breaks after the linear equation
        rtbDefinition.Select(LinearEquationEnd, FoodEquationStart - LinearEquationEnd)   '   select the line breaks
        ' Same measure as above: the two breaks between the linear equation and the food example.
        rtbDefinition.SelectionFont = HalfLine_Font


        btnCloseForm.Select()   '   this moves the "focus" to the "Close"
        '   button.  This stops the rich text box from scrolling
        '   back to the "select" location.

    End Sub


    Private Sub lblEquidistant_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblEquidistant.Click

        rtbDefinition.Text = "Equidistant:  "

        Dim DefinitionTextLen As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= "the same distance between."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "Something is equidistant between two or more objects (points, lines, etc.) if the distance from it to each of the other objects is the same."

        rtbDefinition.SelectAll()   '   select the whole text
        rtbDefinition.SelectionFont = Definition_Font   '   make everything normal

        rtbDefinition.Select(0, DefinitionTextLen)  '   select the text of the definition
        rtbDefinition.SelectionFont = Definition_BoldFont  '   make it bold

        btnCloseForm.Select()   '   this moves the "focus" to the "Close"
        '   button.  This stops the rich text box from scrolling
        '   back to the "select" location.

    End Sub

    Private Sub lblEuclideanSpace_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblEuclideanSpace.Click

        rtbDefinition.Text = "Euclidean Space:  "

        Dim DefinitionTextLen As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= "Normal space as we think about it.  Euclidean space does not curve, whereas non-Euclidean spaces curve (e.g., space on the face of a sphere or a cylinder)." & vbCrLf & vbCrLf & _
        "2-dimensional Euclidean space is a flat surface.  3 dimensional Euclidean space is the space we see around us.  Higher dimensions of Euclidean space can also be defined."

        rtbDefinition.SelectAll()   '   select the whole text
        rtbDefinition.SelectionFont = Definition_Font   '   make everything normal

        rtbDefinition.Select(0, DefinitionTextLen)  '   select the text of the definition
        rtbDefinition.SelectionFont = Definition_BoldFont  '   make it bold

        btnCloseForm.Select()   '   this moves the "focus" to the "Close"
        '   button.  This stops the rich text box from scrolling
        '   back to the "select" location.

    End Sub


    ''' <summary>
    ''' The first example shares the "Examples of even functions:" line. The later examples get
    ''' their own lines, separated by half-height breaks.
    ''' </summary>
    Private Sub lblEvenFunction_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblEvenFunction.Click

        rtbDefinition.Text = "Even Function:  "

        Dim DefinitionTextLen As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= "one in which  f(x)  =  f(- x)  for all x in the domain of f.  On a graph, even functions are symmetric (mirror images) about the y-axis."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "Examples of even functions:" & Chr(9) & "y = x2"

        ' EquationEnd is one past the "2" of "x2". So EquationEnd - 1 is the exponent, and
        ' EquationEnd is the first of the two breaks that follow.
        Dim EquationEnd As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= vbCrLf & vbCrLf & vbTab & vbTab & vbTab & "y = |x|"

        ' Line2End is the first of the two breaks after "y = |x|".
        Dim Line2End As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= vbCrLf & vbCrLf & vbTab & vbTab & vbTab & "y = cos x"

        rtbDefinition.SelectAll()   '   select the whole text
        rtbDefinition.SelectionFont = Definition_Font   '   make everything normal

        rtbDefinition.Select(0, DefinitionTextLen)  '   select the text of the definition
        rtbDefinition.SelectionFont = Definition_BoldFont  '   make it bold


        '   formatting the equation
        rtbDefinition.Select(EquationEnd - 1, 1)  '   select the exponent
        rtbDefinition.SelectionFont = Exponent_Font6  '   make it a little smaller and lower than normal
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        rtbDefinition.Select(EquationEnd, 2)   '   select the line breaks after the equation
        rtbDefinition.SelectionFont = HalfLine_Font  '   make them half height

        rtbDefinition.Select(Line2End, 2)   '   select the next line breaks
        rtbDefinition.SelectionFont = HalfLine_Font  '   make them half height

        btnCloseForm.Select()   '   this moves the "focus" to the "Close"
        '   button.  This stops the rich text box from scrolling
        '   back to the "select" location.

    End Sub

    Private Sub lblExperimentalProbability_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblExperimentalProbability.Click

        rtbDefinition.Text = "Experimental Probability:  "

        Dim DefinitionTextLen As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= "The estimated probability that an event will occur based on repeated trials (experiments) that simulate the event." & _
                              vbCrLf & vbCrLf & "Many real world probabilities are developed based on experimentation.  While it is possible to calculate theoretical probabilities for, say, the flip of a coin, there is no underlying mathematical method for determining the probability that a machine part will fail or that a medical claim will cost in excess of $100,000.  Experimental probabilities are required for these situations."

        rtbDefinition.SelectAll()   '   select the whole text
        rtbDefinition.SelectionFont = Definition_Font   '   make everything normal

        rtbDefinition.Select(0, DefinitionTextLen)  '   select the text of the definition
        rtbDefinition.SelectionFont = Definition_BoldFont  '   make it bold

        btnCloseForm.Select()   '   this moves the "focus" to the "Close"
        '   button.  This stops the rich text box from scrolling
        '   back to the "select" location.

    End Sub

    ''' <summary>
    ''' The worked example shows 5 raised to 3 by formatting one character of plain text.
    ''' </summary>
    Private Sub lblExponent_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblExponent.Click

        rtbDefinition.Text = "Exponent:  "

        Dim DefinitionTextLen As Short = rtbDefinition.TextLength


        rtbDefinition.Text &= "a number that indicates the power of a number; that is, how many times a number is to be multiplied by itself.  An exponent is shown as a small number raised and placed to the right of the number to be raised to a power."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "Example: 5  to the third power is   5  " & Form1.multSign & "  5  " & Form1.multSign & "  5   =   5"

        ' ExponentPosition is where the "3" of the next append lands. The text before it must end
        ' exactly at the base "5" so the exponent sits next to it.
        Dim ExponentPosition As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= "3   =  125" & vbCrLf & vbCrLf & "In the above expression, the number 3 is the exponent.  It indicates how many 5's are to be multiplied together."

        rtbDefinition.SelectAll()   '   select the whole text
        rtbDefinition.SelectionFont = Definition_Font   '   make everything normal
        rtbDefinition.Select(0, DefinitionTextLen)  '   select the text of the definition
        rtbDefinition.SelectionFont = Definition_BoldFont  '   make it bold
        rtbDefinition.Select(ExponentPosition, 1)  '   select the exponent
        rtbDefinition.SelectionFont = Exponent_Font6  '   make it a little smaller and lower than normal
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        btnCloseForm.Select()   '   this moves the "focus" to the "Close"
        '   button.  This stops the rich text box from scrolling
        '   back to the "select" location.

    End Sub


    
    ''' <summary>
    ''' The exponent here starts with the character at ExponentPosition, immediately after the base
    ''' "2".
    ''' </summary>
    Private Sub lblExponentialEquation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblExponentialEquation.Click

        rtbDefinition.Text = "Exponential Equation:  "

        Dim DefinitionTextLen As Short = rtbDefinition.TextLength


        rtbDefinition.Text &= "an equation that contains a variable as an exponent." & vbCrLf & vbCrLf & "Example:     6  =  2"

        ' ExponentPosition lands on the "x" of "x - 2". Only that one character is selected and
        ' reformatted below.
        Dim ExponentPosition As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= "x - 2           (Solution:  x  =  3)" & vbCrLf & vbCrLf & "Exponential equations are typically solved by isolating the term with the variable as an exponent and taking a logarithm of both sides."

        rtbDefinition.SelectAll()   '   select the whole text
        rtbDefinition.SelectionFont = Definition_Font   '   make everything normal
        rtbDefinition.Select(0, DefinitionTextLen)  '   select the text of the definition
        rtbDefinition.SelectionFont = Definition_BoldFont  '   make it bold
        rtbDefinition.Select(ExponentPosition, 1)  '   select the exponent
        rtbDefinition.SelectionFont = Exponent_Font7  '   make it a little smaller and lower than normal
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        btnCloseForm.Select()   '   this moves the "focus" to the "Close"
        '   button.  This stops the rich text box from scrolling
        '   back to the "select" location.

    End Sub


    Private Sub lblExponentialFunction_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblExponentialFunction.Click

        rtbDefinition.Text = "Exponential Function:  "

        Dim DefinitionTextLen As Short = rtbDefinition.TextLength


        rtbDefinition.Text &= "a function that contains a variable as an exponent." & vbCrLf & vbCrLf & "Example:     y  =  2x"

        ' ExponentPosition is taken after "2x", so the exponent "x" sits at ExponentPosition - 1.
        Dim ExponentPosition As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= vbCrLf & vbCrLf & "The exponential function is the inverse of the logarithmic function."

        rtbDefinition.SelectAll()   '   select the whole text
        rtbDefinition.SelectionFont = Definition_Font   '   make everything normal
        rtbDefinition.Select(0, DefinitionTextLen)  '   select the text of the definition
        rtbDefinition.SelectionFont = Definition_BoldFont  '   make it bold
        rtbDefinition.Select(ExponentPosition - 1, 1)  '   select the exponent
        rtbDefinition.SelectionFont = Exponent_Font7  '   make it a little smaller and lower than normal
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        btnCloseForm.Select()   '   this moves the "focus" to the "Close"
        '   button.  This stops the rich text box from scrolling
        '   back to the "select" location.

    End Sub

    Private Sub lblExpression_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblExpression.Click

        rtbDefinition.Text = "Expression:  "

        Dim DefinitionTextLen As Short = rtbDefinition.TextLength


        rtbDefinition.Text &= "a mathematical relation which describes how outputs are derived from inputs."


        rtbDefinition.Text &= vbCrLf & vbCrLf & "An expression need not be a function.  A function is an expression where each input produces at most one output.  An expression may produce zero outputs, one output or more than one output for a single input."

        rtbDefinition.SelectAll()   '   select the whole text
        rtbDefinition.SelectionFont = Definition_Font   '   make everything normal

        rtbDefinition.Select(0, DefinitionTextLen)  '   select the text of the definition
        rtbDefinition.SelectionFont = Definition_BoldFont  '   make it bold

        btnCloseForm.Select()   '   this moves the "focus" to the "Close"
        '   button.  This stops the rich text box from scrolling
        '   back to the "select" location.

    End Sub


    ''' <summary>
    ''' The equation is framed by half-height breaks measured before and after it. The length of
    ''' Form1.sqRootSign does not shift those measured positions.
    ''' </summary>
    Private Sub lblExtraneousRoots_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblExtraneousRoots.Click

        rtbDefinition.Text = "Extraneous Roots:  "


        Dim DefinitionTextLen As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= "apparent solutions of an equation that have been introduced by the mechanics of solving an equation and are not truly solutions to the equation."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "Consider the following equation:" & vbCrLf

        ' EquationStart is the break that opens the equation line.
        Dim EquationStart As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= vbCrLf & Chr(9) & "x - 2  =  " & Form1.sqRootSign & " ( 8 - x )" & vbCrLf

        ' EquationEnd is the break that opens the blank line after the equation.
        Dim EquationEnd As Short = rtbDefinition.TextLength


        rtbDefinition.Text &= vbCrLf & "Solving this by squaring both sides, combining all terms on one side of the equal sign, and factoring the result produces solutions of x = { -1, 4 }.  Testing these values in the original equation, however, shows that 4 is a solution, but -1 is not.  In this case, -1 is extraneous."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "Extraneous roots are fairly common any time you must square expressions to solve an equation.  To weed out any extraneous roots, you must substitute the apparent solutions you derive back into the original equation to see if they are, in fact, solutions to the original equation." & vbCrLf

        rtbDefinition.SelectAll()   '   select the whole text
        rtbDefinition.SelectionFont = Definition_Font   '   make everything normal

        rtbDefinition.Select(0, DefinitionTextLen)  '   select the text of the definition
        rtbDefinition.SelectionFont = Definition_BoldFont  '   make it bold

        rtbDefinition.Select(EquationStart, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        rtbDefinition.Select(EquationEnd, 1)
        rtbDefinition.SelectionFont = HalfLine_Font

        btnCloseForm.Select()   '   this moves the "focus" to the "Close"
        '   button.  This stops the rich text box from scrolling
        '   back to the "select" location.

    End Sub

    Private Sub lblExtrema_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblExtrema.Click

        rtbDefinition.Text = "Extrema:  "

        Dim DefinitionTextLen As Short = rtbDefinition.TextLength


        rtbDefinition.Text &= "all local or global maxima and minima of a curve."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "Extrema are any points on a curve where function values for points to both the left and the right are either both lower, or both higher, than at the given point.  A polynomial of degree ""n"" may have as many as ""n-1"" extrema."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "At an extreme, the slope of the curve is zero."


        rtbDefinition.SelectAll()   '   select the whole text
        rtbDefinition.SelectionFont = Definition_Font   '   make everything normal

        rtbDefinition.Select(0, DefinitionTextLen)  '   select the text of the definition
        rtbDefinition.SelectionFont = Definition_BoldFont  '   make it bold

        btnCloseForm.Select()   '   this moves the "focus" to the "Close"
        '   button.  This stops the rich text box from scrolling
        '   back to the "select" location.

    End Sub

    ''' <summary>
    ''' Three examples. The first break is shrunk, and the quadratic on each side of the last
    ''' example gets a raised "2".
    ''' </summary>
    Private Sub lblFactor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblFactor.Click

        rtbDefinition.Text = "Factor:  "


        Dim DefinitionTextLen As Short = rtbDefinition.TextLength


        rtbDefinition.Text &= "a number or expression that divides into a given number or expression, with no remainder."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "Examples:    6 is a factor of 42    because    6 " & Form1.multSign & " 7  =  42" & vbCrLf

        ' Example1End is the break that opens the blank line after the first example.
        Dim Example1End As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= vbCrLf & Chr(9) & "  - 3 is a factor of 24    because    (- 3) " & Form1.multSign & " (- 8)  =  24"

        rtbDefinition.Text &= vbCrLf & vbCrLf & Chr(9) & "  ( x - 2 ) is a factor of x"

        ' Example2End is where the "2" of the next append lands, directly after "x". That makes it
        ' the exponent of x².
        Dim Example2End As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= "2 - 3x + 2    because" & vbCrLf & Chr(9) & Chr(9) & "( x - 2 ) " & Form1.multSign & " ( x - 1 )  =  x"

        ' Example2RHS is the matching "2" on the right-hand side, again appended directly after
        ' "x".
        Dim Example2RHS As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= "2 - 3x + 2" & vbCrLf

        rtbDefinition.SelectAll()   '   select the whole text
        rtbDefinition.SelectionFont = Definition_Font   '   make everything normal

        rtbDefinition.Select(0, DefinitionTextLen)  '   select the text of the definition
        rtbDefinition.SelectionFont = Definition_BoldFont  '   make it bold

        ' shrink the line break after the first example
        rtbDefinition.Select(Example1End, 1)  '   select the line break
        rtbDefinition.SelectionFont = HalfLine_Font  '   make it half height

        ' format the exponent of the quadratic expression
        rtbDefinition.Select(Example2End, 1)  '   select the exponent
        rtbDefinition.SelectionFont = Exponent_Font6  '   make it a little smaller and lower than normal
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        ' format the exponent on the right hand side of the equation
        rtbDefinition.Select(Example2RHS, 1)  '   select the exponent
        rtbDefinition.SelectionFont = Exponent_Font6  '   make it a little smaller and lower than normal
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        btnCloseForm.Select()   '   this moves the "focus" to the "Close"
        '   button.  This stops the rich text box from scrolling
        '   back to the "select" location.

    End Sub

    ''' <summary>
    ''' The heading is followed directly by two breaks. The bold run therefore covers only "Factor
    ''' Theorem:  ", and the statement starts on its own line.
    ''' </summary>
    Private Sub lblFactorTheorem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblFactorTheorem.Click

        rtbDefinition.Text = "Factor Theorem:  "

        Dim DefinitionTextLen As Short = rtbDefinition.TextLength


        rtbDefinition.Text &= vbCrLf & vbCrLf & "If r is a zero (i.e., a root) of a polynomial f(x), then ( x - r ) is a factor of f(x)."

        rtbDefinition.SelectAll()   '   select the whole text
        rtbDefinition.SelectionFont = Definition_Font   '   make everything normal

        rtbDefinition.Select(0, DefinitionTextLen)  '   select the text of the definition
        rtbDefinition.SelectionFont = Definition_BoldFont  '   make it bold

        btnCloseForm.Select()   '   this moves the "focus" to the "Close"
        '   button.  This stops the rich text box from scrolling
        '   back to the "select" location.

    End Sub

    ''' <summary>
    ''' The polynomial example uses hard-coded offsets for three exponents and a measured position
    ''' for the fourth.
    ''' </summary>
    Private Sub lblFactoring_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblFactoring.Click

        rtbDefinition.Text = "Factoring:  "


        Dim DefinitionTextLen As Short = rtbDefinition.TextLength


        rtbDefinition.Text &= "the process of extracting smaller entities from a larger entity, so that the product of the smaller entities is equal to the larger entity."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "For integers, this generally means finding the prime numbers that multiply to get the number in question."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "Example:  420  =  2 " & Form1.multSign & " 2 " & Form1.multSign & " 3 " & Form1.multSign & " 5 " & Form1.multSign & " 7"

        rtbDefinition.Text &= vbCrLf & vbCrLf & "For polynomials, this generally means finding the binomials and trinomials that multiply to get the polynomial in question."

        rtbDefinition.Text &= vbCrLf & vbCrLf & "Example:" & vbCrLf

        Dim EquationStart As Short = rtbDefinition.TextLength

        ' Counted from EquationStart: the break is at +0, "x" at +1 and "4" at +2. The "3" of "x3"
        ' is at +9, and the "2" of "10 x2" is at +17. Changing any spacing in this line moves
        ' those offsets.
        rtbDefinition.Text &= vbCrLf & "x4 - 6 x3 + 10 x2 + 2 x - 15  =  ( x - 3 ) ( x + 1 ) ( x"

        ' The last exponent is measured, not counted. It is the "2" of the next append, which
        ' follows "( x" directly.
        Dim EquationEnd As Short = rtbDefinition.TextLength


        rtbDefinition.Text &= "2 - 4 x + 5 )" & vbCrLf

        rtbDefinition.SelectAll()   '   select the whole text
        rtbDefinition.SelectionFont = Definition_Font   '   make everything normal

        rtbDefinition.Select(0, DefinitionTextLen)  '   select the text of the definition
        rtbDefinition.SelectionFont = Definition_BoldFont  '   make it bold


        ' shrink the line break before the equation
        rtbDefinition.Select(EquationStart, 1)  '   select the line break
        rtbDefinition.SelectionFont = HalfLine_Font  '   make it half height

        ' format the first & second exponents of the equation
        rtbDefinition.Select(EquationStart + 2, 1)  '   select the exponent
        rtbDefinition.SelectionFont = Exponent_Font6  '   make it a little smaller and lower than normal
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        rtbDefinition.Select(EquationStart + 9, 1)  '   select the exponent
        rtbDefinition.SelectionFont = Exponent_Font6  '   make it a little smaller and lower than normal
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        ' format the last two exponents of the equation
        rtbDefinition.Select(EquationStart + 17, 1)  '   select the exponent
        rtbDefinition.SelectionFont = Exponent_Font6  '   make it a little smaller and lower than normal
        rtbDefinition.SelectionCharOffset = Exponent_Offset

        rtbDefinition.Select(EquationEnd, 1)  '   select the exponent
        rtbDefinition.SelectionFont = Exponent_Font6  '   make it a little smaller and lower than normal
        rtbDefinition.SelectionCharOffset = Exponent_Offset


        btnCloseForm.Select()   '   this moves the "focus" to the "Close"
        '   button.  This stops the rich text box from scrolling
        '   back to the "select" location.

    End Sub

    ''' <summary>
    ''' The product line is framed by half-height breaks. These are measured, so the length of
    ''' Form1.multSign does not matter.
    ''' </summary>
    Private Sub lblFactorial_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblFactorial.Click

        rtbDefinition.Text = "Factorial:  "


        Dim DefinitionTextLen As Short = rtbDefinition.TextLength


        rtbDefinition.Text &= "n - factorial is the product of numbers from 1 to n.  For example, 5 - factorial (denoted ""5 !"") is:" & vbCrLf

        ' EquationStart is the break that opens the product line.
        Dim EquationStart As Short = rtbDefinition.TextLength

        rtbDefinition.Text &= vbCrLf & Chr(9) & "5 !  =  5  " & Form1.multSign & "  4  " & Form1.multSign & "  3  " & Form1.multSign & "  2  " & Form1.multSign & "  1  =  120" & vbCrLf

        ' EquationEnd is the break that opens the blank line after the product line.
        Dim EquationEnd As Short = rtbDefinition.TextLength


        rtbDefinition.Text &= vbCrLf & "Factorials are useful in the calculation of probabilities using permutations and combinations.  They also show up in infinite series and the definition of the mathematical constant ""e""."

        rtbDefinition.SelectAll()   '   select the whole text
        rtbDefinition.SelectionFont = Definition_Font   '   make everything normal

        rtbDefinition.Select(0, DefinitionTextLen)  '   select the text of the definition
        rtbDefinition.SelectionFont = Definition_BoldFont  '   make it bold


        ' shrink the line breaks around the equation
        rtbDefinition.Select(EquationStart, 1)  '   select the line break
        rtbDefinition.SelectionFont = HalfLine_Font  '   make it half height

        rtbDefinition.Select(EquationEnd, 1)  '   select the line break
        rtbDefinition.SelectionFont = HalfLine_Font  '   make it half height


        btnCloseForm.Select()   '   this moves the "focus" to the "Close"
        '   button.  This stops the rich text box from scrolling
        '   back to the "select" location.

    End Sub


End Class
