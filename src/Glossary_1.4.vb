' Shows a glossary entry in the rtbDefinition rich text box when one of the term labels is
' clicked, with each handler replacing the whole contents of the box with one definition. Every
' handler follows the same order. It assigns the lead-in term with Text, records its length, and
' appends the rest with Text +=. It then formats the whole text with Definition_Font, bolds the
' lead-in with Definition_BoldFont, and applies HalfLine_Font, Exponent_Font6 and the offset
' fields to single characters found from saved positions plus fixed counts. Formatting has to come
' last because each Text assignment rewrites the whole content and drops any fonts set earlier,
' and each handler then moves focus to btnCloseForm.
Partial Public Class Glossary_1
    Inherits System.Windows.Forms.Form

    ' ERROR CHECK -- DONE N/A


#Region "lblAstroid"
    ' ERROR CHECK -- DONE N/A
    Private Sub lblAstroid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAstroid.Click
        ' add definition
        rtbDefinition.Text = "Astroid:  "
        ' boldLength is read right after the lead-in is assigned, so it covers the term, the colon
        ' and both trailing spaces. For example, "Astroid:  " gives 10, and Select(0, 10) later
        ' bolds exactly that. Positions are held in Int16, so a definition must stay shorter than
        ' 32,768 characters.
        Dim boldLength As Int16 = rtbDefinition.TextLength
        rtbDefinition.Text += "a hypocycloid with four cusps.  Also called the tetracuspid."
        rtbDefinition.Text += vbNewLine & vbNewLine & _
                            "The primary polar form of an Astroid is expressed as a set of parametric equations:" & vbNewLine
        ' The heading ends in a line break and the formula line starts with another, which leaves
        ' a blank line between them. Cosine1 points at the second break, and both the half-line
        ' font and the superscript counts below are measured from it.
        Dim Cosine1 As Int16 = rtbDefinition.TextLength
        ' The fixed offsets from Cosine1 reach only characters before Form1.theta, so the length
        ' of theta does not affect them. Any change to the text before "cos3", however, shifts
        ' which character gets raised.
        rtbDefinition.Text += vbNewLine & ControlChars.Tab & "x  =  a cos3 " & Form1.theta
        ' Cosine2 marks the break that starts the y line. Unlike Cosine1, it is not given the
        ' half-line font, so the two formula lines keep normal spacing between them.
        Dim Cosine2 As Int16 = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & ControlChars.Tab & "y  =  b sin3 " & Form1.theta & vbNewLine
        rtbDefinition.Text += vbNewLine & _
                                "For more information on the Astroid, please visit the ""Famous Curves"" module."
        ' format definition
        rtbDefinition.SelectAll()
        ' Assigning one font to the whole selection sets a known base for every character. Each
        ' later Select then overrides only its own range, which is why the bold lead-in and
        ' superscripts must come after this step and not before.
        rtbDefinition.SelectionFont = Definition_Font
        ' bold lead-in word (due to error with bold in Select All above)
        rtbDefinition.Select(0, boldLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' superscripts
        rtbDefinition.Select(Cosine1, 1)
        ' The character at Cosine1 is the line break itself. Giving it HalfLine_Font shrinks the
        ' blank line above the formula instead of changing any visible text.
        rtbDefinition.SelectionFont = HalfLine_Font
        ' The count treats a line break as one character, as the RichTextBox stores it. From
        ' Cosine1, the break is 0, the tab is 1, and "x  =  a cos" fills 2 to 12, so 13 is the "3"
        ' after "cos". If the text before it changes length, this number must change too.
        rtbDefinition.Select(Cosine1 + 13, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        ' The offset is set on the same one-character selection as the small font, so the digit is
        ' both shrunk and raised and reads as a power.
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        ' The same count of 13 from Cosine2 lands on the "3" after "sin", because "y  =  b sin" is
        ' exactly as long as "x  =  a cos".
        rtbDefinition.Select(Cosine2 + 13, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        ' remove focus from richtextbox
        btnCloseForm.Select()
    End Sub
#End Region

#Region "lblAxisOfSymmetry"
    ' ERROR CHECK -- DONE N/A
    Private Sub lblAxisOfSymmetry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblAxisOfSymmetry.Click
        ' add definition
        rtbDefinition.Text = "Axis of Symmetry:  "
        ' boldLength here is 19, covering "Axis of Symmetry:" plus its two spaces.
        Dim boldLength As Int16 = rtbDefinition.TextLength
        ' This entry records no positions past the lead-in, so its body text can be edited freely
        ' without touching the formatting steps.
        rtbDefinition.Text += "a line that divides a curve or object into parts that are mirror images (reflections) of each other."
        ' format definition
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        ' bold lead-in word (due to error with bold in Select All above)
        rtbDefinition.Select(0, boldLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' remove focus from richtextbox
        btnCloseForm.Select()
    End Sub
#End Region

#Region "lblBinomial"
    ' ERROR CHECK -- DONE N/A
    Private Sub lblBinomial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblBinomial.Click
        ' add definition
        rtbDefinition.Text = "Binomial:  "
        Dim boldLength As Int16 = rtbDefinition.TextLength
        rtbDefinition.Text += "a polynomial containing exactly two terms."
        ' The examples are appended in pieces so that each exponent's position is captured between
        ' appends, rather than counted by hand from a longer string.
        rtbDefinition.Text += vbNewLine & vbNewLine & "Examples:" & vbNewLine & ControlChars.Tab & "    2 x"
        ' exponent1 is the length after "2 x", which is the index of the next character appended,
        ' the "4". Once formatted, the line reads 2x⁴ - 2.
        Dim exponent1 As Int16 = rtbDefinition.TextLength
        rtbDefinition.Text += "4 - 2" & vbNewLine
        ' exponent2 is taken after the trailing vbNewLine, so it points at the line break that
        ' starts the following blank line. That break only gets the half-line font.
        Dim exponent2 As Int16 = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & ControlChars.Tab & "    - x"
        ' exponent3 points at the "3" that is appended next, giving -x³ + 2x.
        Dim exponent3 As Int16 = rtbDefinition.TextLength
        rtbDefinition.Text += "3 + 2x" & vbNewLine
        Dim exponent4 As Int16 = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & ControlChars.Tab & "    4 x2 y"
        ' exponent5 points at the "7" that follows. The "2" in "x2" lies three characters earlier,
        ' counting back over "y" and the space, which is why exponent5 - 3 is used below.
        Dim exponent5 As Int16 = rtbDefinition.TextLength
        rtbDefinition.Text += "7 + 3 x y"
        ' exponent6 points at the final "5", so the third example reads 4x²y⁷ + 3xy⁵.
        Dim exponent6 As Int16 = rtbDefinition.TextLength
        rtbDefinition.Text += "5"
        ' format definition
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        ' bold lead-in word (due to error with bold in Select All above)
        rtbDefinition.Select(0, boldLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' superscripts
        rtbDefinition.Select(exponent1, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        ' The even-numbered markers are line breaks, not digits, so they get HalfLine_Font and no
        ' character offset.
        rtbDefinition.Select(exponent2, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        rtbDefinition.Select(exponent3, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(exponent4, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        ' Trace: when exponent5 was taken the text ended "...4 x2 y", so exponent5 - 1 is "y",
        ' exponent5 - 2 is the space, and exponent5 - 3 is the "2".
        rtbDefinition.Select(exponent5 - 3, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(exponent5, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(exponent6, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        ' remove focus from richtextbox
        btnCloseForm.Select()
    End Sub
#End Region

#Region "lblCardioid"
    ' ERROR CHECK -- DONE N/A
    Private Sub lblCardioid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCardioid.Click
        ' add definition
        rtbDefinition.Text = "Cardioid:  "
        Dim boldLength As Int16 = rtbDefinition.TextLength
        rtbDefinition.Text += _
           "(from the Greek, meaning ""heart-form"").  A Cardioid is a curve that can be constructed by rolling one circle around the outside of another circle with the same radius.  The path made by a point P on the outer circle as it rolls around the inner one is a Cardioid."
        rtbDefinition.Text += vbNewLine & vbNewLine & _
                                "The primary polar form of a Cardioid is:" & vbNewLine
        ' cosine marks the line break before the formula line, not any character of the formula.
        ' It only receives the half-line font.
        Dim cosine As Int16 = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & ControlChars.Tab & "r  =  2a ( 1 + cos " & Form1.theta & " )" & vbNewLine
        ' Greek is taken after the formula's trailing vbNewLine, so it marks the break before the
        ' closing "For more information" line. This halves the gap after the formula as well as
        ' the one before it.
        Dim Greek As Int16 = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & _
                                "For more information on the Cardioid, please visit the ""Polar Coordinates"" module."
        ' format definition
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        ' bold lead-in word (due to error with bold in Select All above)
        rtbDefinition.Select(0, boldLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' half-line
        rtbDefinition.Select(cosine, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        ' half-line
        rtbDefinition.Select(Greek, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        ' remove focus from richtextbox
        btnCloseForm.Select()
    End Sub
#End Region

#Region "lblCartesianCoordinates"
    ' ERROR CHECK -- DONE N/A
    Private Sub lblCartesianCoordinates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCartesianCoordinates.Click
        ' add definition
        rtbDefinition.Text = "Cartesian Coordinates:  "
        Dim boldLength As Int16 = rtbDefinition.TextLength
        rtbDefinition.Text += "a coordinate system that identifies a point distances in each dimension to define the location of a point." & vbNewLine
        rtbDefinition.Text += vbNewLine & _
                                "In two dimensions, the coordinates are generally shown as ( x, y )." & vbNewLine
        ' Explicit line breaks and matching leading spaces keep each "defined." indented under its
        ' own line. No positions are recorded in this entry, so only the lead-in gets special
        ' formatting.
        rtbDefinition.Text += vbNewLine & _
                         "          x is the distance along the x-axis to the point being" & vbNewLine & _
                         "          defined." & vbNewLine
        rtbDefinition.Text += vbNewLine & _
                         "          y is the distance along the y-axis to the point being" & vbNewLine & _
                         "          defined." & vbNewLine
        rtbDefinition.Text += vbNewLine & _
                                "In three dimensions, the variable z is added and the coordinates are generally shown as ( x, y, z )." & vbNewLine
        rtbDefinition.Text += vbNewLine & _
                                    "          z is the distance along the z-axis to the point being" & vbNewLine & _
                                    "          defined." & vbNewLine
        rtbDefinition.Text += vbNewLine & _
                                "Additional variables may be added for more than three dimensions." & vbNewLine
        ' format definition
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        ' bold lead-in word (due to error with bold in Select All above)
        rtbDefinition.Select(0, boldLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' remove focus from richtextbox
        btnCloseForm.Select()
    End Sub
#End Region

#Region "lblCartesianPlane"
    ' ERROR CHECK -- DONE N/A
    Private Sub lblCartesianPlane_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCartesianPlane.Click
        ' add definition
        rtbDefinition.Text = "Cartesian Plane:  "
        Dim boldLength As Int16 = rtbDefinition.TextLength
        ' boldLength is 18 for "Cartesian Plane:  ". The rest of the text can change length
        ' without affecting any later Select call.
        rtbDefinition.Text += "a plane containing a pair of perpendicular axes, typically labeled X and Y."
        rtbDefinition.Text += vbNewLine & vbNewLine & _
                    "Points are plotted on the Cartesian Plane as ordered pairs, where the first coordinate relates to the horizontal axis and the second coordinate relates to the vertical axis.  The form of the ordered pairs is typically (x, y)."
        ' format definition
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        ' bold lead-in word (due to error with bold in Select All above)
        rtbDefinition.Select(0, boldLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' remove focus from richtextbox
        btnCloseForm.Select()
    End Sub
#End Region

#Region "lblCatenary"
    ' ERROR CHECK -- DONE N/A
    Private Sub lblCatenary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCatenary.Click
        ' add definition
        rtbDefinition.Text = "Catenary:  "
        Dim boldLength As Int16 = rtbDefinition.TextLength
        rtbDefinition.Text += _
            "(from the Latin: catena, meaning ""chain"") the shape of a hanging chain.  The name was first used in a letter from Christiaan Huygens to Gottfried Leibnitz in 1690."
        rtbDefinition.Text += vbNewLine & vbNewLine & _
                                "The Cartesian form of a Catenary is:" & vbNewLine
        ' exp1 marks the break before the Cartesian formula, and both exponent ranges below are
        ' counted from it.
        Dim exp1 As Int16 = rtbDefinition.TextLength
        ' "ex/a" and "e-x/a" are written flat. The parts after each "e" are raised later by the
        ' character offset alone.
        rtbDefinition.Text += vbNewLine & ControlChars.Tab & "y  =  (a / 2) ( ex/a + e-x/a )"
        rtbDefinition.Text += vbNewLine & vbNewLine & _
                                "Using hyperbolic functions, the form of a Catenary is:" & vbNewLine
        Dim exp2 As Int16 = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & ControlChars.Tab & "y  =  a cosh ( x / a )"
        rtbDefinition.Text += vbNewLine & vbNewLine & _
                                "The St. Louis Arch is roughly an inverted (i.e., upside down) Catenary curve."
        rtbDefinition.Text += vbNewLine & vbNewLine & _
                                "For more information on the Catenary, please visit the ""Famous Curves"" module."
        rtbDefinition.Text += vbNewLine & vbNewLine & _
                        "For more information on Hyperbolic Functions, please visit the ""More Advanced Topics"" module." & vbNewLine
        ' format definition
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        ' bold lead-in word (due to error with bold in Select All above)
        rtbDefinition.Select(0, boldLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        ' bold lead-in word (due to error with bold in Select All above)
        rtbDefinition.Select(0, boldLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' half-line
        rtbDefinition.Select(exp1, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        ' Trace from exp1: the break is 0, the tab is 1, "y  =  (a / 2) ( " spans 2 to 17, and "e"
        ' is 18, so 19 with length 3 is "x/a". Only the offset changes, so the exponent keeps the
        ' full Definition_Font size.
        rtbDefinition.Select(exp1 + 19, 3)
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        ' Continuing the count, " + " covers 22 to 24 and "e" is 25, so 26 with length 4 covers
        ' "-x/a".
        rtbDefinition.Select(exp1 + 26, 4)
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        ' half-line
        rtbDefinition.Select(exp2, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        ' remove focus from richtextbox
        btnCloseForm.Select()
    End Sub
#End Region

#Region "lblCenter"
    ' ERROR CHECK -- DONE N/A
    Private Sub lblCenter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCenter.Click
        ' add definition
        rtbDefinition.Text = "Center:  "
        ' boldLength is 9 for "Center:  ". The two trailing spaces are bolded along with the word.
        Dim boldLength As Int16 = rtbDefinition.TextLength
        rtbDefinition.Text += _
                  "in a circle, the center is the point that is equidistant from all points on the circle.  It appears physically in the middle of the curve."
        rtbDefinition.Text += vbNewLine & vbNewLine & _
                               "In a curve other than a circle, the center is the point that is equidistant from the extremities of the curve, if such a point exists.  For example, an ellipse has a center, but a parabola does not."
        ' format definition
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        ' bold lead-in word (due to error with bold in Select All above)
        rtbDefinition.Select(0, boldLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' remove focus from richtextbox
        btnCloseForm.Select()
    End Sub
#End Region

#Region "lblCentralLimitTheorem"
    ' ERROR CHECK -- DONE N/A
    Private Sub lblCentralLimitTheorem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCentralLimitTheorem.Click
        ' add definition
        rtbDefinition.Text = "Central Limit Theorem:  "
        Dim boldLength As Int16 = rtbDefinition.TextLength
        ' The body opens with two line breaks, so the lead-in stands on a line of its own.
        ' boldLength was recorded before those breaks, so they stay in Definition_Font.
        rtbDefinition.Text += _
               vbNewLine & vbNewLine & _
               "If a large number of random samples of a constant size are chosen from virtually any population, the means of the samples will themselves be distributed normally."
        ' format definition
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        ' bold lead-in word (due to error with bold in Select All above)
        rtbDefinition.Select(0, boldLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' remove focus from richtextbox
        btnCloseForm.Select()
    End Sub
#End Region

#Region "lblCircle"
    ' ERROR CHECK -- DONE N/A
    Private Sub lblCircle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCircle.Click
        ' add definition
        rtbDefinition.Text = "Circle:  "
        Dim boldLength As Int16 = rtbDefinition.TextLength
        rtbDefinition.Text += "the set of all points equidistant from a point (called the ""center"")."
        rtbDefinition.Text += vbNewLine & vbNewLine & _
                                "The standard equation for a circle is:" & vbNewLine
        ' exp1 marks the break before the standard equation, and the three exponents are found by
        ' counting from it.
        Dim exp1 As Int16 = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & ControlChars.Tab & "( x - h )2 + ( y - k )2  =  r2" & vbNewLine
        ' exp2 marks the break after the equation line, which gives the gap before the "where"
        ' line a half line.
        Dim exp2 As Int16 = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & _
                                "where ( h, k ) is the center of the circle, and r is the radius of the circle." & vbNewLine
        ' format definition
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        ' bold lead-in word (due to error with bold in Select All above)
        rtbDefinition.Select(0, boldLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' half-line
        rtbDefinition.Select(exp1, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        ' exponents
        rtbDefinition.Select(exp1 + 11, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        ' After a space at 12, "+ ( y - k )" runs from 13 to 23, so 24 is the second "2".
        rtbDefinition.Select(exp1 + 24, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        ' Two spaces, "=", two spaces and "r" take 25 to 30, so 31 is the "2" of r squared.
        rtbDefinition.Select(exp1 + 31, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        ' half-line
        rtbDefinition.Select(exp2, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        ' remove focus from richtextbox
        btnCloseForm.Select()
    End Sub
#End Region

#Region "lblCissoidOfDiocles"
    ' ERROR CHECK -- DONE N/A
    Private Sub lblCissoidOfDiocles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCissoidOfDiocles.Click
        ' add definition
        rtbDefinition.Text = "Cissoid of Diocles:  "
        Dim boldLength As Int16 = rtbDefinition.TextLength
        rtbDefinition.Text += _
                        "(from the Greek, meaning ivy-form).  If two congruent parabolas are set vertex-to-vertex, and one of them is rolled along the other, the path of the vertex of the rolling parabaola is a Cissoid."
        rtbDefinition.Text += vbNewLine & vbNewLine & _
                                "The primary polar form of a Cissoid is:" & vbNewLine
        ' exponent1 marks only the line break before the formula. Nothing in this entry is raised;
        ' that break just gets the half-line font.
        Dim exponent1 As Int16 = rtbDefinition.TextLength
        ' Form1.theta appears twice here, but no recorded position comes after it, so its length
        ' does not affect any formatting.
        rtbDefinition.Text += vbNewLine & ControlChars.Tab & "r  =  2 a sin " & Form1.theta & " tan " & Form1.theta
        rtbDefinition.Text += vbNewLine & vbNewLine & _
                                "For more information on the Cissoid of Diocles, please visit the ""Famous Curves"" module."
        ' format definition
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        ' bold lead-in word (due to error with bold in Select All above)
        rtbDefinition.Select(0, boldLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' half-line
        rtbDefinition.Select(exponent1, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        ' remove focus from richtextbox
        btnCloseForm.Select()
    End Sub
#End Region

#Region "lblCoefficient"
    ' ERROR CHECK -- DONE N/A
    Private Sub lblCoefficient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCoefficient.Click
        ' add definition
        rtbDefinition.Text = "Coefficient:  "
        Dim boldLength As Int16 = rtbDefinition.TextLength
        ' Only the lead-in is formatted in this entry, so the example sentence can be reworded
        ' without adjusting any count.
        rtbDefinition.Text += _
                    "in an equation, a coefficient is a value that is multiplied by a variable.  Typically, it will show up as the number in front of the variable."
        rtbDefinition.Text += vbNewLine & vbNewLine & _
                                "Example:  in the equation   3x  +  4y  =  6,   the number 3 is the coefficient of the variable x and the number 4 is the coefficient of the variable y."
        ' format definition
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        ' bold lead-in word (due to error with bold in Select All above)
        rtbDefinition.Select(0, boldLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' remove focus from richtextbox
        btnCloseForm.Select()
    End Sub
#End Region

#Region "lblCombination"
    ' ERROR CHECK -- DONE N/A
    Private Sub lblCombination_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCombination.Click
        ' add definition
        rtbDefinition.Text = "Combination:  "
        Dim boldLength As Int16 = rtbDefinition.TextLength
        ' boldLength is 14 for "Combination:  ". Everything after it stays in Definition_Font.
        rtbDefinition.Text += "a collection of items without regard to order."
        rtbDefinition.Text += vbNewLine & vbNewLine & _
                                    "Combinations are useful in calculating probabilities in which order is not an issue.  Combinations, as calculated using factorials, also show up in Pascal's Triangle."
        ' format definition
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        ' bold lead-in word (due to error with bold in Select All above)
        rtbDefinition.Select(0, boldLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' remove focus from richtextbox
        btnCloseForm.Select()
    End Sub
#End Region

#Region "lblCommonLog"
    ' ERROR CHECK -- DONE N/A
    Private Sub lblCommonLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCommonLog.Click
        ' add definition
        rtbDefinition.Text = "Common Logarithm:  "
        Dim boldLength As Int16 = rtbDefinition.TextLength
        rtbDefinition.Text += _
           "logarithm with base 10.  Logarithms were originally created to assist in multiplication and division, using 10 as a base.  Any number can be used as a base in logarithms, but using 10 as a base was most common.  Hence the term ""common"" logarithm."
        rtbDefinition.Text += vbNewLine & vbNewLine & _
                                    "Because common logartihms are so common, the identification of the base, 10, is often omitted in notation."
        rtbDefinition.Text += vbNewLine & vbNewLine & _
                                    "Examples:   log"
        ' Subscript1 is taken right after "log", so it is the index of the "1" in the base "10".
        Dim Subscript1 As Int16 = rtbDefinition.TextLength
        rtbDefinition.Text += "10 ( 1,000 )  =  log ( 1,000 )  =  3"
        ' This line has no recorded position, so the second example shows "log" without a base and
        ' needs no subscript formatting.
        rtbDefinition.Text += vbNewLine & ControlChars.Tab & "   log ( 35 )  =  1.5441    to 4 decimals" & vbNewLine
        ' format definition
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        ' bold lead-in word (due to error with bold in Select All above)
        rtbDefinition.Select(0, boldLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' subscripts
        rtbDefinition.Select(Subscript1, 2)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset
        ' remove focus from richtextbox
        btnCloseForm.Select()
    End Sub
#End Region

#Region "lblCommutativeProperty"
    ' ERROR CHECK -- DONE N/A
    Private Sub lblCommutativeProperty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCommutativeProperty.Click
        ' add definition
        rtbDefinition.Text = "Commutative Property:  "
        Dim boldLength As Int16 = rtbDefinition.TextLength
        rtbDefinition.Text += _
                   "the property of addition and multiplication that allows the order of the items being operated upon to be reversed."
        rtbDefinition.Text += vbNewLine & vbNewLine & _
                               "In particular, if a and b are Real or Complex, then:" & vbNewLine
        ' italic marks the line break before "a + b  =  b + a". Only the half-line font is applied
        ' to it; no italics are set.
        Dim italic As Int16 = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & ControlChars.Tab & "a + b  =  b + a"
        rtbDefinition.Text += vbNewLine & "and"
        ' Form1.multSign sits between the operands. Because no position is recorded after it, its
        ' length does not shift any formatting.
        rtbDefinition.Text += vbNewLine & ControlChars.Tab & "a " & Form1.multSign & " b  =  b " & Form1.multSign & " a"
        ' format definition
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        ' bold lead-in word (due to error with bold in Select All above)
        rtbDefinition.Select(0, boldLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' half-line
        rtbDefinition.Select(italic, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        ' remove focus from richtextbox
        btnCloseForm.Select()
    End Sub
#End Region

#Region "lblCompletingTheSquare"
    ' ERROR CHECK -- DONE N/A
    Private Sub lblCompletingTheSquare_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCompletingTheSquare.Click
        ' add definition
        rtbDefinition.Text = "Completing the Square:  "
        Dim boldLength As Int16 = rtbDefinition.TextLength
        ' boldLength is 24 for "Completing the Square:  ". The body text can be edited freely.
        rtbDefinition.Text += _
                    "a process whereby a quadratic expression is reduced to the square of a binomial plus a constant."
        rtbDefinition.Text += vbNewLine & vbNewLine & _
                                "Completing the square is useful in solving quadratic equations and is the basis for the derivation of the Quadratic Formula."
        ' format definition
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        ' bold lead-in word (due to error with bold in Select All above)
        rtbDefinition.Select(0, boldLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' remove focus from richtextbox
        btnCloseForm.Select()
    End Sub
#End Region

#Region "lblComplexFraction"
    ' ERROR CHECK -- DONE N/A
    Private Sub lblComplexFraction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblComplexFraction.Click
        ' add definition
        rtbDefinition.Text = "Complex Fraction:  "
        Dim boldLength As Int16 = rtbDefinition.TextLength
        rtbDefinition.Text += _
                    "any ratio where either the numerator or denominator is a fraction."
        rtbDefinition.Text += vbNewLine & vbNewLine & _
                                "Values of complex fractions are calculated by inverting the denominator and multiplying that by the numerator.  The phrase that helps students remember this is ""flip that guy and multiply."""
        rtbDefinition.Text += vbNewLine & vbNewLine & _
                        "Example:" & vbNewLine
        ' bracket marks the line break before the stacked fraction and only gets the half-line
        ' font.
        Dim bracket As Int16 = rtbDefinition.TextLength
        ' The seven lines draw the fraction with spaces and dashes so that numerators, bars and
        ' denominators line up in columns. Editing one of these lines without the others misaligns
        ' the figure. The figure shows (3/4)/(5/8) = 3/4 × 8/5 = 24/20, reduced to 6/5.
        rtbDefinition.Text += vbNewLine & ControlChars.Tab & "    3"
        rtbDefinition.Text += vbNewLine & ControlChars.Tab & "   ----"
        rtbDefinition.Text += vbNewLine & ControlChars.Tab & "    4           3     8        6"
        rtbDefinition.Text += vbNewLine & ControlChars.Tab & "----------  =  ---- " & Form1.multSign & " ----  =  ----"
        rtbDefinition.Text += vbNewLine & ControlChars.Tab & "    5           4     5        5"
        rtbDefinition.Text += vbNewLine & ControlChars.Tab & "   ----"
        rtbDefinition.Text += vbNewLine & ControlChars.Tab & "    8" & vbNewLine
        ' format definition
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        ' bold lead-in word (due to error with bold in Select All above)
        rtbDefinition.Select(0, boldLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' half-line
        rtbDefinition.Select(bracket, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        ' remove focus from richtextbox
        btnCloseForm.Select()
    End Sub
#End Region

#Region "lblComplexNumber"
    ' ERROR CHECK -- DONE N/A
    Private Sub lblComplexNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblComplexNumber.Click
        ' add definition
        rtbDefinition.Text = "Complex Number:  "
        Dim boldLength As Int16 = rtbDefinition.TextLength
        ' Nothing after the lead-in is formatted, so the definition and closure paragraph can
        ' change freely.
        rtbDefinition.Text += _
                    "a number with a real component (a) and an imaginary component (b), typically shown as ""a + bi""."
        rtbDefinition.Text += vbNewLine & vbNewLine & _
                                "The set of complex numbers is closed under addition, subtraction, multiplication, division (by other than zero), and exponentiation.  Note that taking roots is part of exponentiation.  This means that any of these operations on complex numbers results in another complex number.  This property makes complex numbers very useful to mathematicians and engineers alike."
        ' format definition
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        ' bold lead-in word (due to error with bold in Select All above)
        rtbDefinition.Select(0, boldLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' remove focus from richtextbox
        btnCloseForm.Select()
    End Sub
#End Region

#Region "lblComplexPlane"
    ' ERROR CHECK -- DONE N/A
    Private Sub lblComplexPlane_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblComplexPlane.Click
        ' add definition
        rtbDefinition.Text = "Complex Plane:  "
        Dim boldLength As Int16 = rtbDefinition.TextLength
        ' This entry is plain text after the lead-in, like the Cartesian Plane entry; no positions
        ' depend on it.
        rtbDefinition.Text += _
                    "a plane containing a pair of perpendicular axes, typically labeled R (for real numbers) and I (for imaginary numbers)."
        rtbDefinition.Text += vbNewLine & vbNewLine & _
                                "Points representing complex numbers are plotted on the Complex Plane, with the real component of the complex number plotted horizontally and the imaginary compnent plotted vertically.  In essence, the complex number ""a + bi"" is plotted as the ordered pair (a, b)."
        ' format definition
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        ' bold lead-in word (due to error with bold in Select All above)
        rtbDefinition.Select(0, boldLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' remove focus from richtextbox
        btnCloseForm.Select()
    End Sub
#End Region

#Region "lblCompoundInterest"
    ' ERROR CHECK -- DONE N/A
    Private Sub lblCompoundInterest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCompoundInterest.Click
        ' add definition
        rtbDefinition.Text = "Compound Interest:  "
        Dim boldLength As Int16 = rtbDefinition.TextLength
        rtbDefinition.Text += _
                    "a system where interest is earned and credited periodically, so that future interest is earned not only on the original principal, but also on the interest previously earned and credited."
        rtbDefinition.Text += vbNewLine & vbNewLine & _
                                "Interest can be compounded on any basis, but the most common bases are monthly, daily, and continuously."
        rtbDefinition.Text += vbNewLine & vbNewLine & _
                                "Example: If interest is earned and compounded annually at a rate of 5%, and if an original amount invested is $100, then:"
        ' Worked example: $100.00 × 1.05 = $105.00 after one year.
        rtbDefinition.Text += vbNewLine & vbNewLine & _
                        "After one year, the account would have a balance of $100.00 " & Form1.multSign & " 1.05  =  $105.00."
        ' $105.00 × 1.05 = $110.25 after two years.
        rtbDefinition.Text += vbNewLine & vbNewLine & _
                        "After two years, the account would have a balance of $105.00 " & Form1.multSign & " 1.05  =  $110.25."
        ' Simple interest would add $5.00 each year, for $110.00. The $0.25 difference from the
        ' compound figure is interest earned on the first year's interest.
        rtbDefinition.Text += vbNewLine & vbNewLine & _
                                "If interest had been ""simple"" instead of ""compound"", the balance after two years would have been $110.00.  Over short time periods, the difference between simple and compound interest is small, but over long periods of time, the differene in accumulated value can be substantial." & vbNewLine
        ' format definition
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        ' bold lead-in word (due to error with bold in Select All above)
        rtbDefinition.Select(0, boldLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' remove focus from richtextbox
        btnCloseForm.Select()
    End Sub
#End Region

#Region "lblCompositeFunction"
    ' ERROR CHECK -- DONE N/A
    Private Sub lblCompositeFunction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCompositeFunction.Click
        ' add definition
        rtbDefinition.Text = "Composite Function:  "
        Dim boldLength As Int16 = rtbDefinition.TextLength
        rtbDefinition.Text += "a function of a function."
        rtbDefinition.Text += vbNewLine & vbNewLine & _
                                "For example, f(g(x)) is the function f of g(x).  To find the value of f(g(x)), you first calculate y = g(x), and then calculate f(y)."
        rtbDefinition.Text += vbNewLine & vbNewLine & _
                        "Example: Consider:" & vbNewLine
        ' gOFx marks the break before the definitions of f and g, which gets the half-line font.
        Dim gOFx As Int16 = rtbDefinition.TextLength
        rtbDefinition.Text += vbNewLine & ControlChars.Tab & " f(x)  =  3 x - 4"
        rtbDefinition.Text += vbNewLine & ControlChars.Tab & " g(x)  =  -2 x + 1" & vbNewLine
        ' value is taken after g(x)'s trailing vbNewLine. The next append opens with two more
        ' breaks, so value points at the middle one of three consecutive breaks, and only that one
        ' is halved.
        Dim value As Int16 = rtbDefinition.TextLength
        ' Trace: g(3) = -2·3 + 1 = -5, and f(-5) = 3·(-5) - 4 = -19.
        rtbDefinition.Text += vbNewLine & vbNewLine & ControlChars.Tab & " If x = 3, then g(x) = -5 and f(-5) = -19"
        rtbDefinition.Text += vbNewLine & vbNewLine & ControlChars.Tab & " So f(g(3)) = -19"
        rtbDefinition.Text += vbNewLine & vbNewLine & ControlChars.Tab & " More generally," & vbNewLine
        ' normal marks the break before the general formula. Like gOFx and value, it only receives
        ' HalfLine_Font; no text here is made non-bold.
        Dim normal As Int16 = rtbDefinition.TextLength
        ' Expanding gives 3(-2x + 1) - 4 = -6x + 3 - 4 = -6x - 1, which matches f(g(3)) = -6·3 - 1
        ' = -19 above.
        rtbDefinition.Text += vbNewLine & ControlChars.Tab & " f(g(x)) = 3 (-2 x + 1 ) - 4  =  -6 x - 1" & vbNewLine
        ' format definition
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        ' bold lead-in word (due to error with bold in Select All above)
        rtbDefinition.Select(0, boldLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' half-line
        rtbDefinition.Select(gOFx, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        ' half-line
        rtbDefinition.Select(value, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        ' non-bold
        rtbDefinition.Select(normal, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        ' remove focus from richtextbox
        btnCloseForm.Select()
    End Sub
#End Region

#Region "lblCompressionStretch"
    ' ERROR CHECK -- DONE N/A
    Private Sub lblCompressionStretch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCompressionStretch.Click
        ' add definition
        rtbDefinition.Text = "Compression or Stretch:  "
        Dim boldLength As Int16 = rtbDefinition.TextLength
        ' boldLength is 25 for "Compression or Stretch:  ". The body has no recorded positions.
        rtbDefinition.Text += _
                    "a change in the apparent size of a set of points (as in a graph) in the plane that preserves the shape and orientation of the points on the page.  It can be thought of as shrinking (compressing) or enlarging (stretching) the image on the graph."
        rtbDefinition.Text += vbNewLine & vbNewLine & _
                                "Alternatively, a compression or stretch can be thought of as leaving the points where they are and changing the scale of the axes."
        ' format definition
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        ' bold lead-in word (due to error with bold in Select All above)
        rtbDefinition.Select(0, boldLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' remove focus from richtextbox
        btnCloseForm.Select()
    End Sub
#End Region

#Region "lblConicSection"
    ' ERROR CHECK -- DONE N/A
    Private Sub lblConicSection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblConicSection.Click
        ' add definition
        rtbDefinition.Text = "Conic Section:  "
        ' boldLength is 16 for "Conic Section:  ", which covers five letters, a space, seven
        ' letters, the colon and two spaces.
        Dim boldLength As Int16 = rtbDefinition.TextLength
        rtbDefinition.Text += "any of the various curves that can be formed by the intersection of a cone and a plane."
        rtbDefinition.Text += vbNewLine & vbNewLine & _
                                "Conic sections are the parabola, the circle, the ellipse, and the hyperbola.  Note that it is also possible to form a line or a point from the intersection of a cone and a plane.  However, these are considered special cases and are not typically considered in the study of conic sections."
        ' format definition
        rtbDefinition.SelectAll()
        ' As in every handler, the whole-text font has to be applied before the lead-in bold, or
        ' the bold would be overwritten.
        rtbDefinition.SelectionFont = Definition_Font
        ' bold lead-in word (due to error with bold in Select All above)
        rtbDefinition.Select(0, boldLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' remove focus from richtextbox
        btnCloseForm.Select()
    End Sub
#End Region

End Class
