' Shows glossary definitions: clicking a term's label rebuilds the rtbDefinition RichTextBox with
' that term's text and then styles parts of it. Each handler follows the same order. It sets Text
' to the heading and records TextLength as a character offset. It appends the rest, recording more
' offsets just before the pieces that need their own style. It then selects all text to apply the
' base font and reselects each recorded range for bold, italic, shrunken or raised styling.
' Styling always comes after the last text assignment because each reassignment of Text replaces
' the whole content along with its formatting, and the shared fonts and offsets below are the set
' the handlers draw on.
Partial Public Class Glossary_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Base font applied to the whole definition first, before any narrower range gets its own
    ''' style.
    ''' </summary>
    Public Shared Definition_Font As New System.Drawing.Font("SanSerif", 8, FontStyle.Regular)
    ''' <summary>
    ''' A tiny font applied to a single line break so the blank line it starts is drawn at reduced
    ''' height, giving a tighter gap around examples.
    ''' </summary>
    Public Shared HalfLine_Font As New System.Drawing.Font("SanSerif", 4, FontStyle.Regular)
    Public Shared QuarterLine_Font As New System.Drawing.Font("SanSerif", 2, FontStyle.Regular)
    Public Shared Definition_BigFont As New System.Drawing.Font("Cambria", 10, FontStyle.Regular)
    Public Shared Definition_VeryBigFont As New System.Drawing.Font("Cambria", 24, FontStyle.Regular)
    Public Shared Definition_PL_Font As New System.Drawing.Font("Palatino Linotype", 9, FontStyle.Regular)
    ''' <summary>
    ''' Bold heading font, applied to the range from 0 to FirstPart in every handler.
    ''' </summary>
    Public Shared Definition_BoldFont As New System.Drawing.Font("Cambria", 10, FontStyle.Bold)
    Public Shared Definition_PL_BoldFont As New System.Drawing.Font("Palatino Linotype", 10, FontStyle.Bold)
    ''' <summary>
    ''' Cambria italic; it styles the transliterated phrase in the Algebra entry.
    ''' </summary>
    Public Shared Definition_PL_ItalicFont As New System.Drawing.Font("Cambria", 10, FontStyle.Italic)
    ''' <summary>
    ''' Small font for raised exponent digits, used together with Exponent_Offset.
    ''' </summary>
    Public Shared Exponent_Font6 As New System.Drawing.Font("SanSerif", 6, FontStyle.Regular)
    Public Shared Exponent_Font7 As New System.Drawing.Font("SanSerif", 7, FontStyle.Regular)
    ''' <summary>
    ''' Values for SelectionCharOffset, in pixels: a positive value raises characters above the
    ''' baseline (exponents), a negative one lowers them.
    ''' </summary>
    Public Shared Exponent_Offset As Short = 5
    Public Shared Subscript_Offset As Short = -3
    Public Shared SpecialNotation_Offset As Short = -6

    ''' <summary>
    ''' Starts with an empty definition, builds the gamma label from Form1.gamma plus padding
    ''' spaces, and gives focus to the Close button.
    ''' </summary>
    Private Sub Glossary_1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.rtbDefinition.Text = ""
        Me.lblGamma.Text = Form1.gamma & " (Gamma)         "
        Me.btnCloseForm.Select()
    End Sub


    Private Sub btnCloseForm_Click(sender As Object, e As EventArgs) Handles btnCloseForm.Click
        'Close the current form, ask for confirmation:
        Dim ans As New DialogResult
        ' Doubled quotes put the form's title inside quotes in the prompt; any answer other than
        ' Yes leaves the form open.
        ans = MessageBox.Show("Do you want to close """ & Me.Text & """?", "Close", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If ans = Windows.Forms.DialogResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        zF.Print(Me)
    End Sub

    Private Sub lblAbscissa_Click(sender As Object, e As EventArgs) Handles lblAbscissa.Click
        Me.rtbDefinition.Text = "Abscissa:  "
        ' FirstPart is read right after the heading is set, so it equals the heading length
        ' including its two trailing spaces, e.g. 11 for "Abscissa:  ". Reading TextLength from
        ' the control keeps every offset in the control's own character count.
        Dim FirstPart As Short = Me.rtbDefinition.TextLength

        Me.rtbDefinition.Text &= "the first element of an ordered pair expressed in Cartesian Coordinates, usually denoted by the variable ""x"".  The abscissa is the distance along the horizontal axis that must be traveled to plot the point on a Cartesian Plane."
        Me.rtbDefinition.Text &= ControlChars.CrLf & ControlChars.CrLf & "Example:  in the ordered pair (3, 1), 3 is the abscissa."
        Me.rtbDefinition.Text &= ControlChars.CrLf & ControlChars.CrLf & "Note: the second element of an ordered pair expressed in Cartesian Coordinates is called the ""ordinate""."

        'FORMAT DOCUMENT:

        Me.rtbDefinition.SelectAll()
        ' The whole text gets the base font first; the selections that follow override it only
        ' inside their ranges.
        Me.rtbDefinition.SelectionFont = Definition_Font
        Me.rtbDefinition.Select(0, FirstPart)
        Me.rtbDefinition.SelectionFont = Definition_BoldFont

        ' Hands focus back to the Close button once formatting is done, as every handler here
        ' does.
        Me.btnCloseForm.Select()
    End Sub

    Private Sub lblAbsoluteValue_Click(sender As Object, e As EventArgs) Handles lblAbsoluteValue.Click
        Me.rtbDefinition.Text = "Absolute Value:  "
        Dim FirstPart As Short = Me.rtbDefinition.TextLength
        Dim SecondPart, Special, Third As Short

        Me.rtbDefinition.Text &= "the distance from the origin to a number or point.  Also, the length or magnitude of a vector."
        Me.rtbDefinition.Text &= ControlChars.CrLf & ControlChars.CrLf & "The absolute value of a number is the number without its sign.  In two dimensions, the absolute value of a point or vector is the square root of the sum of the squares of its coordinates:" & ControlChars.CrLf
        ' SecondPart marks the line break that opens the blank line before the example; only that
        ' one character is shrunk below.
        SecondPart = Me.rtbDefinition.TextLength

        Me.rtbDefinition.Text &= ControlChars.CrLf & vbTab & "Example: | (3,4) |  =  " & Form1.sqRootSign & " ( 3"
        ' Special is the offset of the character right after "( 3", which is the first "2" of the
        ' next append and becomes the exponent of 3.
        Special = Me.rtbDefinition.TextLength
        Me.rtbDefinition.Text &= "2  +  42 )  =  5" & ControlChars.CrLf
        ' Third marks the line break after "= 5" that opens the blank line before the last
        ' paragraph.
        Third = Me.rtbDefinition.TextLength

        Me.rtbDefinition.Text &= ControlChars.CrLf & "In n dimensions, the absolute value of a point or vector is the square root of the sum of the squares of its coordinates." & ControlChars.CrLf

        'FORMAT DOCUMENT:

        Me.rtbDefinition.SelectAll()
        Me.rtbDefinition.SelectionFont = Definition_Font

        Me.rtbDefinition.Select(0, FirstPart)
        Me.rtbDefinition.SelectionFont = Definition_BoldFont

        Me.rtbDefinition.Select(SecondPart, 1)
        Me.rtbDefinition.SelectionFont = HalfLine_Font

        'EXPONENT FORMAT:
        Me.rtbDefinition.Select(Special, 1)
        Me.rtbDefinition.SelectionFont = Exponent_Font6
        ' Raises the selected digit 5 pixels so "3" followed by "2" reads as three squared.
        Me.rtbDefinition.SelectionCharOffset = Exponent_Offset

        ' Counting across "2  +  4" (the 2, two spaces, the plus sign, two spaces, the 4 occupy
        ' positions 0 to 6), Special + 7 lands on the second "2", the exponent of 4. Any change to
        ' the spacing in that append shifts this target.
        Me.rtbDefinition.Select(Special + 7, 1)
        Me.rtbDefinition.SelectionFont = Exponent_Font6
        Me.rtbDefinition.SelectionCharOffset = Exponent_Offset

        Me.rtbDefinition.Select(Third, 1)
        Me.rtbDefinition.SelectionFont = HalfLine_Font

        Me.btnCloseForm.Select()
    End Sub

    Private Sub lblAddend_Click(sender As Object, e As EventArgs) Handles lblAddend.Click
        Me.rtbDefinition.Text = "Addend:  "
        Dim FirstPart As Short = Me.rtbDefinition.TextLength

        Me.rtbDefinition.Text &= "any item (number, expression, etc.) that is being added to obtain a total (called the ""sum"")."
        Me.rtbDefinition.Text &= ControlChars.CrLf & ControlChars.CrLf & "For example, in the expression: 3 + 4 = 7, both 3 and 4 are addends, and 7 is the sum."

        'FORMAT DOCUMENT:

        Me.rtbDefinition.SelectAll()
        Me.rtbDefinition.SelectionFont = Definition_Font
        Me.rtbDefinition.Select(0, FirstPart)
        Me.rtbDefinition.SelectionFont = Definition_BoldFont

        Me.btnCloseForm.Select()
    End Sub

    Private Sub lblAlgebra_Click(sender As Object, e As EventArgs) Handles lblAlgebra.Click
        Me.rtbDefinition.Text = "Algebra:  "
        Dim FirstPart As Short = Me.rtbDefinition.TextLength

        Me.rtbDefinition.Text &= "from the arabic al jebr wal mugabala, meaning ""transposition and removal"" (as in the steps involved in working with an equation)."
        Me.rtbDefinition.Text &= ControlChars.CrLf & ControlChars.CrLf & "It is the branch of mathematics concerned with number systems and operations on those number systems."

        'FORMAT DOCUMENT:

        Me.rtbDefinition.SelectAll()
        Me.rtbDefinition.SelectionFont = Definition_Font
        Me.rtbDefinition.Select(0, FirstPart)
        Me.rtbDefinition.SelectionFont = Definition_BoldFont

        ' "from the arabic " is 16 characters, so FirstPart + 16 is the start of "al jebr wal
        ' mugabala", whose 20 characters are italicised. Both numbers must follow any change to
        ' the wording appended above.
        Me.rtbDefinition.Select(FirstPart + 16, 20)
        Me.rtbDefinition.SelectionFont = Definition_PL_ItalicFont


        Me.btnCloseForm.Select()
    End Sub

    Private Sub lblAlgebraicNumber_Click(sender As Object, e As EventArgs) Handles lblAlgebraicNumber.Click
        Me.rtbDefinition.Text = "Algebraic Number:  "
        Dim FirstPart As Short = Me.rtbDefinition.TextLength

        ' The whole body is one append, so only the heading range needs its own style here.
        Me.rtbDefinition.Text &= "a real number that is the root of a polynomial with rational coefficients.  Numbers that are not roots of polynomials with rational coefficients are transcendental." & ControlChars.CrLf & ControlChars.CrLf & "All real numbers are either algebraic or transcendental."

        'FORMAT DOCUMENT:

        Me.rtbDefinition.SelectAll()
        Me.rtbDefinition.SelectionFont = Definition_Font
        Me.rtbDefinition.Select(0, FirstPart)
        Me.rtbDefinition.SelectionFont = Definition_BoldFont

        Me.btnCloseForm.Select()
    End Sub

    Private Sub lblAlgorithm_Click(sender As Object, e As EventArgs) Handles lblAlgorithm.Click
        Me.rtbDefinition.Text = "Algorithm:  "
        Dim FirstPart As Short = Me.rtbDefinition.TextLength

        Me.rtbDefinition.Text &= "a mathematical process that takes inputs, and using a set of rules, generates outputs."
        Me.rtbDefinition.Text &= ControlChars.CrLf & ControlChars.CrLf & "Example:  the equation  y = x + 2  is a kind of algorithm; it takes a value of x and, using the rule of ""add 2"", generates avalue of y.  Generally, however, algorithms are more complex than this."

        'FORMAT DOCUMENT:

        Me.rtbDefinition.SelectAll()
        Me.rtbDefinition.SelectionFont = Definition_Font
        Me.rtbDefinition.Select(0, FirstPart)
        Me.rtbDefinition.SelectionFont = Definition_BoldFont

        Me.btnCloseForm.Select()
    End Sub

    Private Sub lblArithmeticMean_Click(sender As Object, e As EventArgs) Handles lblArithmeticMean.Click
        Me.rtbDefinition.Text = "Arithmetic Mean:  "
        Dim FirstPart As Short = Me.rtbDefinition.TextLength
        Dim SecondPart, Third As Short

        Me.rtbDefinition.Text &= "the sum of n values, divided by n.  Also called the ""Mean"" or the ""Average"".  Note that the Arithmetic Mean is generally greater than both the Geometric Mean and the Harmonic Mean."
        Me.rtbDefinition.Text &= ControlChars.CrLf & ControlChars.CrLf & "Example: the Arithmetic mean (A) of 4, 8 and 15 is:" & ControlChars.CrLf
        ' SecondPart and Third bracket exactly the one line break appended between them, so Third
        ' - SecondPart is that break's length as the control counts it.
        SecondPart = Me.rtbDefinition.TextLength

        Me.rtbDefinition.Text &= ControlChars.CrLf
        Third = Me.rtbDefinition.TextLength
        ' The fraction is drawn as text; the alignment of numerator, dashed bar and denominator
        ' rests only on the tab and the padding spaces.
        Me.rtbDefinition.Text &= vbTab & "           4  +  8  +  15" & ControlChars.CrLf
        Me.rtbDefinition.Text &= vbTab & "A  =  -------------------------  =  9" & ControlChars.CrLf
        Me.rtbDefinition.Text &= vbTab & "                    3" & ControlChars.CrLf

        'FORMAT DOCUMENT:

        Me.rtbDefinition.SelectAll()
        Me.rtbDefinition.SelectionFont = Definition_Font
        Me.rtbDefinition.Select(0, FirstPart)
        Me.rtbDefinition.SelectionFont = Definition_BoldFont

        ' Shrinks only the blank line above the fraction; the fraction's own lines keep the base
        ' font.
        Me.rtbDefinition.Select(SecondPart, Third - SecondPart)
        Me.rtbDefinition.SelectionFont = HalfLine_Font

        Me.btnCloseForm.Select()
    End Sub

    Private Sub lblAssociativeProperty_Click(sender As Object, e As EventArgs) Handles lblAssociativeProperty.Click
        Me.rtbDefinition.Text = "Associative Property:  "
        Dim FirstPart As Short = Me.rtbDefinition.TextLength
        Dim SecondPart As Short

        Me.rtbDefinition.Text &= "the property of addition and multiplication that allows the order of operations to be changed when using the same operation on more than two items."
        Me.rtbDefinition.Text &= ControlChars.CrLf & ControlChars.CrLf & "In particular, if a, b, and c are Real or Complex, then:" & ControlChars.CrLf
        ' Only the line break right after "then:" is shrunk; the breaks before "and" and before
        ' the second identity keep full height.
        SecondPart = Me.rtbDefinition.TextLength
        Me.rtbDefinition.Text &= ControlChars.CrLf & vbTab & "a + ( b + c )  =  ( a + b ) + c"
        Me.rtbDefinition.Text &= ControlChars.CrLf & "and"
        ' Form1.multSign is placed in all four product positions to build the multiplicative
        ' identity.
        Me.rtbDefinition.Text &= ControlChars.CrLf & vbTab & "a " & Form1.multSign & " ( b " & Form1.multSign & " c )  =  ( a " & Form1.multSign & " b ) " & Form1.multSign & " c"

        'FORMAT DOCUMENT:

        Me.rtbDefinition.SelectAll()
        Me.rtbDefinition.SelectionFont = Definition_Font
        Me.rtbDefinition.Select(0, FirstPart)
        Me.rtbDefinition.SelectionFont = Definition_BoldFont

        Me.rtbDefinition.Select(SecondPart, 1)
        Me.rtbDefinition.SelectionFont = HalfLine_Font

        Me.btnCloseForm.Select()
    End Sub

    Private Sub lblAsymptote_Click(sender As Object, e As EventArgs) Handles lblAsymptote.Click
        Me.rtbDefinition.Text = "Asymptote:  "
        Dim FirstPart As Short = Me.rtbDefinition.TextLength

        Me.rtbDefinition.Text &= "a line that becomes increasingly nearer to a curve as x or y increases (or decreases), but which is never reached."
        Me.rtbDefinition.Text &= ControlChars.CrLf & ControlChars.CrLf & "Example:  The curve  xy = 1  is a hyperbola with both the x- and y-axes as asymptotes."

        'FORMAT DOCUMENT:

        Me.rtbDefinition.SelectAll()
        Me.rtbDefinition.SelectionFont = Definition_Font
        Me.rtbDefinition.Select(0, FirstPart)
        Me.rtbDefinition.SelectionFont = Definition_BoldFont

        Me.btnCloseForm.Select()
    End Sub

    Private Sub lblArithmetricSequence_Click(sender As Object, e As EventArgs) Handles lblArithmetricSequence.Click
        Me.rtbDefinition.Text = "Arithmetic Sequence/Series:  "
        Dim FirstPart As Short = Me.rtbDefinition.TextLength
        Dim SecondPart, Third As Short

        Me.rtbDefinition.Text &= "a sequence or series where the difference between successive terms is a constant."
        Me.rtbDefinition.Text &= ControlChars.CrLf & ControlChars.CrLf & "Example of an arithmetic sequence with a difference of 3:" & ControlChars.CrLf
        ' Same bracketing as the mean entry: SecondPart and Third enclose the single line break
        ' before the example sequence.
        SecondPart = Me.rtbDefinition.TextLength
        Me.rtbDefinition.Text &= ControlChars.CrLf
        Third = Me.rtbDefinition.TextLength
        Me.rtbDefinition.Text &= vbTab & "-4,  -1,  2,  5,  8,  11,  14,  ..."

        'FORMAT DOCUMENT:

        Me.rtbDefinition.SelectAll()
        Me.rtbDefinition.SelectionFont = Definition_Font
        Me.rtbDefinition.Select(0, FirstPart)
        Me.rtbDefinition.SelectionFont = Definition_BoldFont

        ' Shrinks that break so the sequence sits closer to its caption.
        Me.rtbDefinition.Select(SecondPart, Third - SecondPart)
        Me.rtbDefinition.SelectionFont = HalfLine_Font

        Me.btnCloseForm.Select()
    End Sub

    Private Sub lblAxis_Click(sender As Object, e As EventArgs) Handles lblAxis.Click
        ' A short two-paragraph entry, so only the heading needs a style beyond the base font.
        Me.rtbDefinition.Text = "Axis:  "
        Dim FirstPart As Short = Me.rtbDefinition.TextLength

        Me.rtbDefinition.Text &= "a line used to measure coordinates."
        Me.rtbDefinition.Text &= ControlChars.CrLf & ControlChars.CrLf & "For example, the Cartesian plane contains an x-axis and a y-axis that are used to plot (x, y) ordered pairs."

        'FORMAT DOCUMENT:

        Me.rtbDefinition.SelectAll()
        Me.rtbDefinition.SelectionFont = Definition_Font
        ' The heading range ends at FirstPart, 7 for "Axis:  ", so the two spaces after the colon
        ' are bold too.
        Me.rtbDefinition.Select(0, FirstPart)
        Me.rtbDefinition.SelectionFont = Definition_BoldFont

        Me.btnCloseForm.Select()
    End Sub


End Class
