' Shows glossary definitions in a rich text box. Each term label's Click handler rebuilds
' rtbDefinition's text piece by piece and records character positions (anchors) as it appends. It
' then sets the whole box in the regular definition font, bolds the term heading up to the first
' anchor, and restyles single characters at anchor-relative offsets as raised exponents, lowered
' subscripts or half-height blank lines. The shared fonts and offsets declared at the top supply
' those styles. Every Click handler ends by moving focus to the close button, which asks for
' confirmation before closing, while the print button hands the form to zF.Print.
Partial Public Class Glossary_2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared styles for definition text. The handlers here use Definition_Font for the whole box,
    ''' Definition_BoldFont for each term heading, HalfLine_Font (4 point) for blank-line breaks and
    ''' Exponent_Font6 for raised or lowered digits.
    ''' </summary>
    Public Shared Definition_Font As Font = New Font("SanSerif", 8, FontStyle.Regular)
    Public Shared HalfLine_Font As Font = New Font("SanSerif", 4, FontStyle.Regular)
    Public Shared QuarterLine_Font As Font = New Font("SanSerif", 2, FontStyle.Regular)
    Public Shared Definition_BigFont As Font = New Font("Cambria", 10, FontStyle.Regular)
    Public Shared Definition_VeryBigFont As Font = New Font("Cambria", 24, FontStyle.Regular)
    Public Shared Definition_PL_Font As Font = New Font("Palatino Linotype", 9, FontStyle.Regular)
    Public Shared Definition_BoldFont As Font = New Font("Cambria", 10, FontStyle.Bold)
    Public Shared Definition_PL_BoldFont As Font = New Font("Palatino Linotype", 10, FontStyle.Bold)
    Public Shared Definition_PL_ItalicFont As Font = New Font("Cambria", 10, FontStyle.Italic)
    Public Shared Exponent_Font6 As Font = New Font("SanSerif", 6, FontStyle.Regular)
    Public Shared Exponent_Font7 As Font = New Font("SanSerif", 7, FontStyle.Regular)

    ''' <summary>
    ''' Pixel values for SelectionCharOffset. A positive value raises a character above the
    ''' baseline, as for exponents, and a negative one lowers it, as for subscripts. The handlers
    ''' pair these offsets with the smaller Exponent_Font6.
    ''' </summary>
    Public Shared Exponent_Offset As Short = 5
    Public Shared Subscript_Offset As Short = -3
    Public Shared SpecialNotation_Offset As Short = -6
    Public Shared PEMDAS_Color As Color = Color.Black

    ''' <summary>
    ''' Clears any previous definition and fills the Pi and Phi labels from values held on Form1,
    ''' padded with trailing spaces.
    ''' </summary>
    Private Sub Glossary_2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'initialize text box
        rtbDefinition.Text = ""

        'initialize labels
        lblPi.Text = Form1.pi & " (Pi)            "
        lblPhi.Text = Form1.phi & " (Phi)           "

        ' Starts with focus on the close button, the same control every definition handler returns
        ' focus to.
        btnCloseForm.Select()
    End Sub
    Private Sub btnCloseForm_Click(sender As System.Object, e As System.EventArgs) Handles btnCloseForm.Click
        ' Asks before closing. The form's caption (Text) appears inside literal quotation marks,
        ' which the doubled quotes produce.
        Dim result As DialogResult = MessageBox.Show("Do you want to close """ & Text & """?", "Close", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' Any answer other than Yes leaves the form open.
        If result = Windows.Forms.DialogResult.Yes Then
            Me.Close()
        End If
    End Sub
    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click
        zF.Print(Me)
    End Sub
    Private Sub lblMagnitude_Click(sender As System.Object, e As System.EventArgs) Handles lblMagnitude.Click
        ' Each definition follows one pattern. The heading is written first and its length kept as
        ' anchor, then the body is appended, and only then is formatting applied. This order
        ' matters because every Text &= reassigns the whole text and would drop any styling set
        ' earlier.
        rtbDefinition.Text = "Magnitude:  "
        Dim anchor As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "the size or length of a vector."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "The concept of magnitude is very closely related to the concept of absolute value."
        ' The whole box gets the regular font before the heading is bolded. Doing it in the other
        ' order would overwrite the bold.
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        ' Select(0, anchor) covers the heading with its colon and two spaces, for example 12
        ' characters for "Magnitude:  ".
        rtbDefinition.Select(0, anchor)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' Focus moves to the close button once formatting is finished, as in every handler here.
        btnCloseForm.Select()
    End Sub
    Private Sub lblMajorAxis_Click(sender As System.Object, e As System.EventArgs) Handles lblMajorAxis.Click
        rtbDefinition.Text = "Major Axis:  "
        Dim anchor As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "for an ellipse, the line segment on the focal axis that connect the two vertices (points where the ellipse intersects the focal axis - at the widest point of the ellipse)."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "The major axis also runs through the center of the ellipse and both foci.  The vertices are the endpoints of the major axis.  The length of the major axis is 2a."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, anchor)
        rtbDefinition.SelectionFont = Definition_BoldFont
        btnCloseForm.Select()
    End Sub
    Private Sub lblMatrix_Click(sender As System.Object, e As System.EventArgs) Handles lblMatrix.Click
        rtbDefinition.Text = "Matrix:  "
        Dim anchor As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "a set of values or expressions arranged in a rectangular formation of rows and columns."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Matrices are mathematical shorthand, and allow mathematicians to show processes in a concise manner."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, anchor)
        rtbDefinition.SelectionFont = Definition_BoldFont
        btnCloseForm.Select()
    End Sub
    Private Sub lblMean_Click(sender As System.Object, e As System.EventArgs) Handles lblMean.Click
        rtbDefinition.Text = "Mean:  "
        Dim anchor As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "the sum of n values, divided by n.  Also called the ""Arithmetic Mean"" or the ""Average""."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Example: the Arithmetic mean (A) of 4, 8 and 15 is:" & vbCrLf
        ' anchor2 is taken after the break that ends the example sentence, so it points at the
        ' next appended break, which starts the blank line before the fraction.
        Dim anchor2 As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf
        ' The fraction is drawn in plain text with spaces and a dashed bar, (4 + 8 + 15) / 3 = 27
        ' / 3 = 9. Its alignment depends on the tab and spacing in these three strings.
        rtbDefinition.Text &= vbTab & "           4  +  8  +  15" & vbCrLf
        rtbDefinition.Text &= vbTab & "A  =  -------------------------  =  9" & vbCrLf
        rtbDefinition.Text &= vbTab & "                    3"
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, anchor)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' Shrinking that one break character to HalfLine_Font makes the blank line above the
        ' fraction about half height.
        rtbDefinition.Select(anchor2, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        btnCloseForm.Select()
    End Sub
    Private Sub lblMeasures_Click(sender As System.Object, e As System.EventArgs) Handles lblMeasures.Click
        rtbDefinition.Text = "Measures of Central Tendency:  "
        Dim anchor As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "statistical values that provide information about the ""middle"" of a set of data."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Two of the most frequently used measures, the mean and median, relate to the middle of the data.  The third measure, the mode, provides information on what values occur most often, which may be (but is not always) near the center of the data.  Together, the three measures provide a significant amount of information about a set of data."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, anchor)
        rtbDefinition.SelectionFont = Definition_BoldFont
        btnCloseForm.Select()
    End Sub
    Private Sub lblMedian_Click(sender As System.Object, e As System.EventArgs) Handles lblMedian.Click
        rtbDefinition.Text = "Median:  "
        Dim anchor As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "in a set of ordered values the median is the one in the middle.  If there are two middle values, the median is the average (mean) of the two."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "The median is a statistical measure of central tendency.  It is the one most often quoted in public discourse, such as when you hear how home prices have performed over time.  Even though the median is not the best statistical measure for purposes such as this, it is often used because it is easy to calculate."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, anchor)
        rtbDefinition.SelectionFont = Definition_BoldFont
        btnCloseForm.Select()
    End Sub
    Private Sub lblMidpoint_Click(sender As System.Object, e As System.EventArgs) Handles lblMidpoint.Click
        rtbDefinition.Text = "Midpoint:  "
        Dim anchor As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "a point that is exactly halfway between two points." & vbCrLf
        rtbDefinition.Text &= vbCrLf & "In two dimensions, given two points:" & vbCrLf
        ' anchor2 marks the break that opens the points line. Offsets from it count each line
        ' break as one character of the box's text, so the tab sits at +1 and the digit in "( x1"
        ' falls at +5.
        Dim anchor2 As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbTab & "( x1, y1 )  and  ( x2, y2 )   ..." & vbCrLf
        Dim anchor3 As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & "The coordinates of the midpoint are:" & vbCrLf
        Dim anchor4 As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbTab & "( [ x1 + x2 ] / 2,  [ y1 + y2 ] / 2 )"
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, anchor)
        rtbDefinition.SelectionFont = Definition_BoldFont
        rtbDefinition.Select(anchor2, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        ' Offsets +5, +9, +22 and +26 are the digits in x1, y1, x2 and y2, which become small
        ' lowered subscripts. Changing the spacing of the string above shifts all four.
        rtbDefinition.Select(anchor2 + 5, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset
        rtbDefinition.Select(anchor2 + 9, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset
        rtbDefinition.Select(anchor2 + 22, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset
        rtbDefinition.Select(anchor2 + 26, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset
        ' anchor3 and anchor4 are the leading breaks of the next two appends, reduced to half-line
        ' height like anchor2.
        rtbDefinition.Select(anchor3, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        rtbDefinition.Select(anchor4, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        ' In the midpoint formula line, after the break and tab, the subscript digits of x1, x2,
        ' y1 and y2 fall at +7, +12, +25 and +30.
        rtbDefinition.Select(anchor4 + 7, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset
        rtbDefinition.Select(anchor4 + 12, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset
        rtbDefinition.Select(anchor4 + 25, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset
        rtbDefinition.Select(anchor4 + 30, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Subscript_Offset
        btnCloseForm.Select()
    End Sub
    Private Sub lblMinorAxis_Click(sender As System.Object, e As System.EventArgs) Handles lblMinorAxis.Click
        rtbDefinition.Text = "Minor Axis:  "
        Dim anchor As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "for an ellipse, the line segment perpendicular to the major axis that runs through the center of the ellipse."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "The endpoints of the minor axis are at the points where the minor axis intersects the ellipse.  This occurs at the narrowest point of the ellipse.  The length of the minor axis is 2b."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, anchor)
        rtbDefinition.SelectionFont = Definition_BoldFont
        btnCloseForm.Select()
    End Sub
    Private Sub lblMinuend_Click(sender As System.Object, e As System.EventArgs) Handles lblMinuend.Click
        rtbDefinition.Text = "Minuend:  "
        Dim anchor As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "an item (number, expression, etc.) from which another item is being subtracted."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "For example, in the expression: 11 - 5 = 6, the minuend is 11.  Also, the subtrahend is 5, and the difference is 6."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, anchor)
        rtbDefinition.SelectionFont = Definition_BoldFont
        btnCloseForm.Select()
    End Sub
    Private Sub lblMixedNumber_Click(sender As System.Object, e As System.EventArgs) Handles lblMixedNumber.Click
        rtbDefinition.Text = "Mixed Number:  "
        Dim anchor As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "a number that contains an integer and a proper fraction."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Examples:  1 2/3,  3 4/5, -2 1/7"
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, anchor)
        rtbDefinition.SelectionFont = Definition_BoldFont
        btnCloseForm.Select()
    End Sub
    Private Sub lblMode_Click(sender As System.Object, e As System.EventArgs) Handles lblMode.Click
        rtbDefinition.Text = "Mode:  "
        Dim anchor As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "in a set of values the mode is the one that appears most frequently.  If there are multiple values occurring most frequently, there are multiple modes."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "The mode is a statistical measure of central tendency.  If a distribution of values is plotted on a graph, the mode occurs where the graph reaches its highest point.  If the graph uses ranges for values of x (the independent variable), then a range may be the mode for that distribution."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, anchor)
        rtbDefinition.SelectionFont = Definition_BoldFont
        btnCloseForm.Select()
    End Sub
    Private Sub lblModuloArithmetic_Click(sender As System.Object, e As System.EventArgs) Handles lblModuloArithmetic.Click
        rtbDefinition.Text = "Modulo Arithmetic:  "
        Dim anchor As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "the arithmetic of remainders.  n (mod m) is the remainder when n is divided by m."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Modulo arithmetic is a branch of number theory.  It can be used in a practical sense, for example, to easily calculate the day of the week you were born.  Examples of modulo arithmetic (excluding division):"
        ' anchor2 is the end of the explanatory paragraph, so the two characters selected later
        ' are the two line breaks that open the example block. Both are set to half-line height.
        Dim anchor2 As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbCrLf & vbTab & "6 (mod 5) = 1" & vbTab & "    8 (mod 5) = 3"
        rtbDefinition.Text &= vbCrLf & vbTab & "( 6 + 8 ) (mod 5) = 1 + 3 = 4"
        ' Form1.multSign supplies the multiplication symbol. The samples are consistent: 6 + 8 =
        ' 14 and 14 mod 5 = 4; 6 times 8 = 48 and 48 mod 5 = 3, matching 1 times 3.
        rtbDefinition.Text &= vbCrLf & vbTab & "( 6  " & Form1.multSign & " 8 ) (mod 5) = 1  " & Form1.multSign & " 3 = 3"
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, anchor)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' The selection length is 2 because the two line breaks appended at anchor2 each count as
        ' one character.
        rtbDefinition.Select(anchor2, 2)
        rtbDefinition.SelectionFont = HalfLine_Font
        btnCloseForm.Select()
    End Sub
    Private Sub lblMonomial_Click(sender As System.Object, e As System.EventArgs) Handles lblMonomial.Click
        rtbDefinition.Text = "Monomial:  "
        Dim anchor As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "a polynomial containing exactly one term."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Examples:  - 5 x"
        ' anchor2 points at the digit about to be appended after "- 5 x", so x is shown squared
        ' once that digit is raised.
        Dim anchor2 As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "2" & vbCrLf
        ' anchor3, anchor5 and anchor8 mark leading line breaks that get the half-line font.
        ' anchor2, anchor4, anchor6 and anchor7 mark exponent digits.
        Dim anchor3 As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbTab & "  x"
        Dim anchor4 As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "3" & vbCrLf
        Dim anchor5 As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbTab & "  4 x y2 z"
        Dim anchor6 As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "5 w"
        Dim anchor7 As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "2" & vbCrLf
        Dim anchor8 As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= vbCrLf & vbTab & "  13 z"
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, anchor)
        rtbDefinition.SelectionFont = Definition_BoldFont
        rtbDefinition.Select(anchor2, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        ' Exponent_Offset (5) lifts the digit above the baseline, which reads as a power rather
        ' than a coefficient.
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(anchor3, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        rtbDefinition.Select(anchor4, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(anchor5, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        ' anchor6 - 3 steps back over "z" and the space before it to the 2 in "y2". Raising that
        ' digit too gives y squared, z to the fifth and w squared.
        rtbDefinition.Select(anchor6 - 3, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(anchor6, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(anchor7, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        ' The last break, before "  13 z", is shrunk like the others so the examples stay evenly
        ' spaced.
        rtbDefinition.Select(anchor8, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        btnCloseForm.Select()
    End Sub
    Private Sub lblMonteCarlo_Click(sender As System.Object, e As System.EventArgs) Handles lblMonteCarlo.Click
        rtbDefinition.Text = "Monte Carlo Simulation:  "
        Dim anchor As Short = rtbDefinition.TextLength
        rtbDefinition.Text &= "a basic tool for calculating experimental probabilities that uses random numbers to model a mathematical process.  In a Monte Carlo simulation, a series of outcomes are simulated based on repeated trials with random numbers, and probabilities are estimated based on these outcomes."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Monte Carlo simulation is a great tool for modeling complex processes.  Developing theoretical probabilities for many processes is complex or even impossible.  In these cases, estimating probabilities experimentally with Monte Carlo simulation is both practical and a big time-saver."
        ' The cross-reference to another entry is plain text with a trailing line break; only the
        ' heading gets extra formatting.
        rtbDefinition.Text &= vbCrLf & vbCrLf & "See also the entry for ""Latin Hypercube Simulation"" in this glossary." & vbCrLf
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, anchor)
        rtbDefinition.SelectionFont = Definition_BoldFont
        btnCloseForm.Select()
    End Sub
End Class
