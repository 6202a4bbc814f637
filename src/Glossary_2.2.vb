' Shows glossary entries in the rtbDefinition rich text box. Each Click handler for a term label
' replaces the box's text with a title, a definition and examples, then formats that text. Every
' handler works in the same order. It assigns the title and records its length, then appends the
' body, noting character positions that need special formatting. Next it applies Definition_Font
' to everything, bolds the title, and applies exponent or spacing fonts at the noted positions.
' Last, it moves focus to btnCloseForm. The handlers share the font members and Exponent_Offset,
' and some example text borrows Form1.multSign and Form1.theta.
Partial Public Class Glossary_2
    Inherits System.Windows.Forms.Form

#Region " GLOSSARY DEFINITIONS "

    ''' <summary>
    ''' Builds the Multiplicand entry. titleLength is read right after the title is assigned, so it
    ''' covers exactly "Multiplicand:  " (15 characters, including the two trailing spaces). That
    ''' prefix later becomes the only bold span.
    ''' </summary>
    Private Sub lblMultiplicand_Click(sender As Object, e As EventArgs) Handles lblMultiplicand.Click
        rtbDefinition.Text = "Multiplicand:  "
        ' CShort would throw an OverflowException above 32767 characters; every title here is only
        ' a few dozen characters long.
        Dim titleLength As Short = CShort(rtbDefinition.TextLength)
        rtbDefinition.Text &= "the first of two items (number, expression, etc.) being multiplied together."
        ' Form1.multSign is spliced between the example's operands. No index is computed after it
        ' in this handler, so its length does not affect the formatting.
        rtbDefinition.Text &= vbCrLf & vbCrLf & "For example, in the expression: 8 " & Form1.multSign & " 5 = 40, the multiplicand is 8.  Also, the multiplier is 5, and the product is 40."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Note that since multiplication is commutative, it generally does not matter whether the first or second item in a multiplication is the multiplicand and which is the multiplier.  That said, the rule is that the first item is the multiplicand and the second is the multiplier."
        ' Formatting starts only after the last append, because each Text assignment rewrites the
        ' whole content. SelectAll sets the base font first, so the bold title applied next is not
        ' overwritten by it.
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        ' Select(0, titleLength) reselects just the title prefix so that only it receives the bold
        ' font.
        rtbDefinition.Select(0, titleLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' Moves focus to the close button once formatting is finished, so rtbDefinition is not
        ' left focused with its last selection.
        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Multiplicity entry follows the plain pattern: capture the title length, append two
    ''' paragraphs, set the base font, then bold the title. No positions are tracked because nothing
    ''' in the body needs a special font.
    ''' </summary>
    Private Sub lblMultiplicity_Click(sender As Object, e As EventArgs) Handles lblMultiplicity.Click
        rtbDefinition.Text = "Multiplicity:  "
        Dim titleLength As Short = CShort(rtbDefinition.TextLength)
        rtbDefinition.Text &= "the number of times a root occurs in a polynomial."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "For example, in the polynomial  y = (x-5)(x-5)(x+2), the root -2 has a multiplicy of 1 and the root 5 has a multiplicity of 2."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "A corollary to the Fundamental Theorem of Algebra states that any polynomial of degree n has exactly n complex roots, when each root's multiplicity is taken into account.  The polynomial in the example is of degree 3 and has 3 roots; one root of -2 and two roots of 5."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, titleLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Multiplier entry mirrors the Multiplicand handler; only the first sentence and the example
    ''' answer differ. The shared commutativity note appears in both, so an edit to it belongs in
    ''' both handlers.
    ''' </summary>
    Private Sub lblMultiplier_Click(sender As Object, e As EventArgs) Handles lblMultiplier.Click
        rtbDefinition.Text = "Multiplier:  "
        Dim titleLength As Short = CShort(rtbDefinition.TextLength)
        rtbDefinition.Text &= "the second of two items (number, expression, etc.) being multiplied together."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "For example, in the expression: 8 " & Form1.multSign & " 5 = 40, the multiplier is 5.  Also, the multiplicand is 8, and the product is 40."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Note that since multiplication is commutative, it generally does not matter whether the first or second item in a multiplication is the multiplicand and which is the multiplier.  That said, the rule is that the first item is the multiplicand and the second is the multiplier."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, titleLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Natural Logarithm entry is built in several appends. pos1, pos2 and pos3 capture TextLength
    ''' at chosen moments so that each marks one character to italicize or raise.
    ''' </summary>
    Private Sub lblNaturalLog_Click(sender As Object, e As EventArgs) Handles lblNaturalLog.Click
        rtbDefinition.Text = "Natural Logarithm:  "
        Dim titleLength As Short = CShort(rtbDefinition.TextLength)
        Dim pos1, pos2, pos3 As Short
        rtbDefinition.Text &= "logarithm with base "
        ' pos1 is taken before "e." is appended, so index pos1 is the base letter e. The title is
        ' 20 characters and "logarithm with base " is 20 more, so pos1 is 40.
        pos1 = CShort(rtbDefinition.TextLength)
        rtbDefinition.Text &= "e.  Typically written   ln ( x )."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Examples:  ln ( 10 )  =  2.3026    to 4 decimals"
        rtbDefinition.Text &= vbCrLf & vbTab & "  ln ( e"
        ' pos2 is taken right after "  ln ( e", so pos2 - 1 is that e and the text appended next
        ' starts at pos2.
        pos2 = CShort(rtbDefinition.TextLength)
        rtbDefinition.Text &= " )  =  1"
        rtbDefinition.Text &= vbCrLf & vbTab & "  ln ( e"
        ' pos3 also follows an e, so pos3 - 1 is the e and the character appended at pos3 is the 5
        ' that becomes its exponent.
        pos3 = CShort(rtbDefinition.TextLength)
        rtbDefinition.Text &= "5 )  =  5"
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, titleLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' Each of the three e characters (pos1, pos2 - 1 and pos3 - 1) gets
        ' Definition_PL_ItalicFont. These overrides must come after SelectAll, or the base font
        ' would replace them.
        rtbDefinition.Select(pos1, 1)
        rtbDefinition.SelectionFont = Definition_PL_ItalicFont
        rtbDefinition.Select(pos2 - 1, 1)
        rtbDefinition.SelectionFont = Definition_PL_ItalicFont
        rtbDefinition.Select(pos3 - 1, 1)
        rtbDefinition.SelectionFont = Definition_PL_ItalicFont
        ' Only the 5 at pos3 gets Exponent_Font6 plus the vertical shift of Exponent_Offset, so
        ' "ln ( e5 )" shows the 5 raised above the e.
        rtbDefinition.Select(pos3, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Natural Number entry has no positional formatting; the title is the only span that differs
    ''' from Definition_Font.
    ''' </summary>
    Private Sub lblNaturalNumber_Click(sender As Object, e As EventArgs) Handles lblNaturalNumber.Click
        rtbDefinition.Text = "Natural Number:  "
        Dim titleLength As Short = CShort(rtbDefinition.TextLength)
        rtbDefinition.Text &= "the number 1 and each successive value obtained by adding 1 repeatedly.  Also referred to as counting numbers because these are the numbers we first learn when learning how to count."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Natural numbers are:  1,  2,  3,  4,  5,  6,  7,  ..."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, titleLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Negative Number entry is a single sentence. It keeps the SelectAll-then-title order so the
    ''' title is the only bold span.
    ''' </summary>
    Private Sub lblNegativeNumber_Click(sender As Object, e As EventArgs) Handles lblNegativeNumber.Click
        rtbDefinition.Text = "Negative Number:  "
        Dim titleLength As Short = CShort(rtbDefinition.TextLength)
        rtbDefinition.Text &= "a number less than zero."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, titleLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Nephroid entry tracks one position, pos1, to adjust the height of the blank line above the
    ''' parametric equations.
    ''' </summary>
    Private Sub lblNephroid_Click(sender As Object, e As EventArgs) Handles lblNephroid.Click
        rtbDefinition.Text = "Nephroid:  "
        Dim titleLength As Short = CShort(rtbDefinition.TextLength)
        Dim pos1 As Short
        rtbDefinition.Text &= "An epicycloid with two cusps."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "The primary polar form of a Nephroid is expressed as a set of parametric equations:" & vbCrLf
        ' pos1 is read after the text ending in "equations:" and its line break, so index pos1 is
        ' the first line break of the next append, which forms the blank line before the
        ' equations.
        pos1 = CShort(rtbDefinition.TextLength)
        ' Form1.theta is inserted as text in both equations. No index is computed after it, so its
        ' length does not matter here.
        rtbDefinition.Text &= vbCrLf & vbTab & "x  =  a ( 3 cos " & Form1.theta & " - cos 3" & Form1.theta & " )"
        rtbDefinition.Text &= vbCrLf & vbTab & "y  =  a ( 3 sin " & Form1.theta & " - sin 3" & Form1.theta & " )" & vbCrLf
        rtbDefinition.Text &= vbCrLf & "For more information on the Nephroid, please visit the ""Famous Curves"" module." & vbCrLf
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, titleLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' HalfLine_Font is applied to that single line-break character, so the blank line's height
        ' follows that font instead of Definition_Font.
        rtbDefinition.Select(pos1, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Numerator entry uses the plain pattern: base font for all, bold title, no tracked positions.
    ''' </summary>
    Private Sub lblNumerator_Click(sender As Object, e As EventArgs) Handles lblNumerator.Click
        rtbDefinition.Text = "Numerator:  "
        Dim titleLength As Short = CShort(rtbDefinition.TextLength)
        rtbDefinition.Text &= "in a fraction, the number above the horizontal line."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "The numerator is the number being divided by the denominator."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, titleLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Octant entry is plain text. The trailing vbCrLf only adds an empty last line, and no index
    ''' depends on it.
    ''' </summary>
    Private Sub lblOctant_Click(sender As Object, e As EventArgs) Handles lblOctant.Click
        rtbDefinition.Text = "Octant:  "
        Dim titleLength As Short = CShort(rtbDefinition.TextLength)
        rtbDefinition.Text &= "in the 3-dimensional Cartesian Coordinate system, any of the eight areas separated from each other by the axes."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "The quadrants are separated based on whether the values of ""x"", ""y"" and ""z"" that they contain are positive or negative.  There is no standard numbering system for octants in 3 dimensions like there is for quadrants in 2 dimensions.  Therefore, when referring to a particular octant, it may be best to refer to the signs of the individual variables in the octant.  For example, you might refer to the octant in which ""x"" is positive, ""y"" is negative, and ""z"" is negative as ""(+, -, -)""." & vbCrLf
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, titleLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Odd Function entry tracks pos1 and pos2. They mark where the blank lines between the three
    ''' example functions begin, and pos2 also marks the end of "y = x3".
    ''' </summary>
    Private Sub lblOddFunction_Click(sender As Object, e As EventArgs) Handles lblOddFunction.Click
        rtbDefinition.Text = "Odd Function:  "
        Dim titleLength As Short = CShort(rtbDefinition.TextLength)
        Dim pos1, pos2 As Short
        rtbDefinition.Text &= "one in which  f(- x)  =  - f(x)  for all x in the domain of f.  On a graph, odd functions are symmetric (mirror images) about the origin ( 0, 0 )."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Examples of odd functions:" & vbTab & "y = x"
        ' pos1 is right after "y = x", so the two characters starting there are the next vbCrLf
        ' pair. Select(pos1, 2) covers both breaks only because the control stores each vbCrLf as
        ' a single character.
        pos1 = CShort(rtbDefinition.TextLength)
        rtbDefinition.Text &= vbCrLf & vbCrLf & vbTab & vbTab & vbTab & "y = x3"
        ' pos2 is read right after "y = x3", before the next pair of line breaks is appended.
        pos2 = CShort(rtbDefinition.TextLength)
        rtbDefinition.Text &= vbCrLf & vbCrLf & vbTab & vbTab & vbTab & "y = sin ( x )"
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, titleLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' Applying HalfLine_Font to the two breaks after "y = x" sets the height of the gap
        ' between the first and second examples.
        rtbDefinition.Select(pos1, 2)
        rtbDefinition.SelectionFont = HalfLine_Font
        ' pos2 - 1 is the 3 of "y = x3", which gets the exponent font and offset.
        rtbDefinition.Select(pos2 - 1, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        ' Select(pos2, 2) then covers the two line breaks before "y = sin ( x )", giving that gap
        ' the same spacing as the first one.
        rtbDefinition.Select(pos2, 2)
        rtbDefinition.SelectionFont = HalfLine_Font
        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Odds entry is text only. The ratios and percentages in it are literal, not computed, so
    ''' changing one example number means editing the others to match.
    ''' </summary>
    Private Sub lblOdds_Click(sender As Object, e As EventArgs) Handles lblOdds.Click
        rtbDefinition.Text = "Odds:  "
        Dim titleLength As Short = CShort(rtbDefinition.TextLength)
        rtbDefinition.Text &= "a ratio indicating the likelihood that an event will occur.  The numerator of the ratio is the number of chances that the event will occur, and the denominator is the number of chances that the event will not occur.  Often, these values are recuced to lowest terms."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Odds may be expressed as a ratio (e.g., 5/3) or with a colon between the values (e.g., 5:3).  Both of these expressions indicate that there are 5 chances the event will occur for every 3 chances the event will not occur.  The corresponding probability of the event with 5:3 odds is 5/8 or 62.5%."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "In general, an event with odds ""x:y"" has ""x/(x+y)"" probability of occurring." & vbCrLf
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, titleLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' One-to-One Function entry uses the plain pattern, with the title as the only formatted span.
    ''' </summary>
    Private Sub lblOneToOneFunction_Click(sender As Object, e As EventArgs) Handles lblOneToOneFunction.Click
        rtbDefinition.Text = "One-to-One Function:  "
        Dim titleLength As Short = CShort(rtbDefinition.TextLength)
        rtbDefinition.Text &= "a function in which each output is produced by at most one input."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Whether a function is one-to-one can be determined by the horizonatal line test.  If anywhere in the function, you can draw a horizontal line that touches two or more points on the curve, then the curve is not one-to-one.  If this is not possible, then the curve is one-to-one.  A function must be one-to-one in order to have an inverse."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, titleLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Order of Operations entry tracks four positions. Each posN is read just after text ending in
    ''' vbCrLf, so index posN is the first line break of the following append: the blank line before
    ''' numbered rule N.
    ''' </summary>
    Private Sub lblOrderOfOperations_Click(sender As Object, e As EventArgs) Handles lblOrderOfOperations.Click
        rtbDefinition.Text = "Order of Operations:  "
        Dim titleLength As Short = CShort(rtbDefinition.TextLength)
        Dim pos1, pos2, pos3, pos4 As Short
        rtbDefinition.Text &= "rules that determine the order in which operations are performed in evaluating an expression.  In particular, the order of operations is:" & vbCrLf
        ' pos1 marks the blank line between the introduction and rule 1. pos2 to pos4 are captured
        ' the same way before rules 2 to 4.
        pos1 = CShort(rtbDefinition.TextLength)
        rtbDefinition.Text &= vbCrLf & "1. Parentheses take precedence over all operations.  If parentheses are nested, the inner parentheses are evaluated first." & vbCrLf
        pos2 = CShort(rtbDefinition.TextLength)
        rtbDefinition.Text &= vbCrLf & "2. Within parentheses, Exponents are performed first." & vbCrLf
        pos3 = CShort(rtbDefinition.TextLength)
        rtbDefinition.Text &= vbCrLf & "3. Within parentheses, Multiplication and Division are performed next, from left to right." & vbCrLf
        pos4 = CShort(rtbDefinition.TextLength)
        rtbDefinition.Text &= vbCrLf & "4. Within parentheses, Addition and Subtraction are performed last, from left to right."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Many students find the acronym PEMDAS helpful in remembering the order - Parentheses, Exponents, Multiplication and Division, Addition and Subtraction."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "A mnemonic device for remembering PEMDAS is:  Please Excuse My Dear Aunt Sally" & vbCrLf
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, titleLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' Each of the four blank lines gets HalfLine_Font, which sets the gap above every numbered
        ' rule. Adding a rule means adding another position capture and its Select pair here.
        rtbDefinition.Select(pos1, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        rtbDefinition.Select(pos2, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        rtbDefinition.Select(pos3, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        rtbDefinition.Select(pos4, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Ordinate entry uses the plain pattern; no character inside the body is formatted
    ''' differently.
    ''' </summary>
    Private Sub lblOrdinate_Click(sender As Object, e As EventArgs) Handles lblOrdinate.Click
        rtbDefinition.Text = "Ordinate:  "
        Dim titleLength As Short = CShort(rtbDefinition.TextLength)
        rtbDefinition.Text &= "the second element of an ordered pair expressed in Cartesian Coordinates, usually denoted by the variable ""y"".  The ordinate is the distance along the vertical axis that must be traveled to plot the point on a Cartesian Plane."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Example:  in the ordered pair (3, 1), 1 is the ordinate."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Note: the first element of an ordered pair expressed in Cartesian Coordinates is called the ""abscissa""."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, titleLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Orthogonal entry uses the plain pattern: base font, then bold title, then focus moves to the
    ''' close button.
    ''' </summary>
    Private Sub lblOrthogonal_Click(sender As Object, e As EventArgs) Handles lblOrthogonal.Click
        rtbDefinition.Text = "Orthogonal:  "
        Dim titleLength As Short = CShort(rtbDefinition.TextLength)
        rtbDefinition.Text &= "objects (e.g., axes) are orthogonal if each is at a right angle to each of the others."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Example:  the x-axis, y-axis and z-axis are orthogonal."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, titleLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Orthonormal entry is a single sentence with only the title bolded.
    ''' </summary>
    Private Sub lblOrthonormal_Click(sender As Object, e As EventArgs) Handles lblOrthonormal.Click
        rtbDefinition.Text = "Orthonormal:  "
        Dim titleLength As Short = CShort(rtbDefinition.TextLength)
        rtbDefinition.Text &= "objects are orthonormal if they are orthogonal and of unit length (i.e., length = 1 unit)."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, titleLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Ovals of Cassini entry captures only pos1. The five exponent digits are reached by fixed
    ''' offsets from it into the single formula line.
    ''' </summary>
    Private Sub lblOvalsOfCassini_Click(sender As Object, e As EventArgs) Handles lblOvalsOfCassini.Click
        rtbDefinition.Text = "Ovals of Cassini:  "
        Dim titleLength As Short = CShort(rtbDefinition.TextLength)
        Dim pos1 As Short
        rtbDefinition.Text &= "a curve which, for some parameters produces a pair of ovals on a graph.  For other parameters, the ovals merge and form a single continuous curve."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "The Cartesian form of the Ovals of Cassini is:" & vbCrLf
        ' pos1 is read after the text ending in "is:" plus its break, so index pos1 is the leading
        ' line break of the formula append.
        pos1 = CShort(rtbDefinition.TextLength)
        ' Counting from pos1, six spaces and "[ ( x - a )" put the first 2 at pos1 + 18 and the 2
        ' of y2 at pos1 + 23. The second bracket's digits fall at +40 and +45, and the 4 of b4 at
        ' +55. These offsets hold only while Form1.multSign is one character and this literal's
        ' spacing is unchanged.
        rtbDefinition.Text &= vbCrLf & "      [ ( x - a )2 + y2 ] " & Form1.multSign & " [ ( x + a )2 + y2 ]   =  b4" & vbCrLf
        rtbDefinition.Text &= vbCrLf & "For more information on the Ovals of Cassini, please visit the ""Famous Curves"" module." & vbCrLf
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, titleLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' pos1 itself is the blank line before the formula; it gets HalfLine_Font to set that gap.
        rtbDefinition.Select(pos1, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        ' Each exponent digit is selected alone and given Exponent_Font6 plus Exponent_Offset. The
        ' first two are the squares inside the left bracket.
        rtbDefinition.Select(pos1 + 18, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(pos1 + 23, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        ' +40 and +45 are the squares inside the right bracket, 22 characters after their
        ' left-bracket counterparts.
        rtbDefinition.Select(pos1 + 40, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        rtbDefinition.Select(pos1 + 45, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        ' +55 is the 4 of b4, the last exponent. The trailing text after the formula is not
        ' indexed.
        rtbDefinition.Select(pos1 + 55, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Parabola entry tracks four positions. pos1 and pos3 are taken after lines ending in vbCrLf,
    ''' so they index the blank line before each equation. pos2 and pos4 are taken after each
    ''' equation line and its own trailing break.
    ''' </summary>
    Private Sub lblParabola_Click(sender As Object, e As EventArgs) Handles lblParabola.Click
        rtbDefinition.Text = "Parabola:  "
        Dim titleLength As Short = CShort(rtbDefinition.TextLength)
        Dim pos1, pos2, pos3, pos4 As Short
        rtbDefinition.Text &= "the set of all points equidistant between a point (the ""focus"") and a line (the ""directrix"").  The shape of a quadratic function is a parabola."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "The standard equations for a parabola follow." & vbCrLf
        rtbDefinition.Text &= vbCrLf & "     For a parabola opening up or down:" & vbCrLf
        pos1 = CShort(rtbDefinition.TextLength)
        rtbDefinition.Text &= vbCrLf & vbTab & "y - k  =  a ( x - h )2" & vbCrLf
        pos2 = CShort(rtbDefinition.TextLength)
        rtbDefinition.Text &= vbCrLf & "     For a parabola opening left or right:" & vbCrLf
        pos3 = CShort(rtbDefinition.TextLength)
        rtbDefinition.Text &= vbCrLf & vbTab & "x - h  =  a ( y - k )2" & vbCrLf
        pos4 = CShort(rtbDefinition.TextLength)
        rtbDefinition.Text &= vbCrLf & "     where ( h, k ) is the vertex of the parabola." & vbCrLf
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, titleLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        rtbDefinition.Select(pos1, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        ' pos2 - 1 is the equation line's break, so pos2 - 2 is the 2 at the end of "( x - h )2".
        rtbDefinition.Select(pos2 - 2, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        ' pos2 itself is the blank line before the "opening left or right" heading; it gets
        ' HalfLine_Font like pos1.
        rtbDefinition.Select(pos2, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        ' pos3 is the blank line before the second equation.
        rtbDefinition.Select(pos3, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        ' pos4 - 2 is the 2 of "( y - k )2", found the same way as pos2 - 2.
        rtbDefinition.Select(pos4 - 2, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        ' pos4 is the blank line before the vertex note.
        rtbDefinition.Select(pos4, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Parallel entry is wired to lblParallel.Click through its Handles clause and uses the plain
    ''' pattern.
    ''' </summary>
    Private Sub txtParallel_Click(sender As Object, e As EventArgs) Handles lblParallel.Click
        rtbDefinition.Text = "Parallel:  "
        Dim titleLength As Short = CShort(rtbDefinition.TextLength)
        rtbDefinition.Text &= "In Euclidean space, two lines are parallel if they never intersect and travel in the same direction.  They can be thought of as being ""side-by-side""."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "In 3-dimensional Euclidean space, planes are parallel if they never intersect.  They also can be thought of as being ""side-by-side""."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, titleLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Parameter entry uses the plain pattern; the parabola coefficients it mentions are literal
    ''' text.
    ''' </summary>
    Private Sub lblParameter_Click(sender As Object, e As EventArgs) Handles lblParameter.Click
        rtbDefinition.Text = "Parameter:  "
        Dim titleLength As Short = CShort(rtbDefinition.TextLength)
        rtbDefinition.Text &= "an element that is an input to a mathematical process, such as a coefficient, a variable or a constant."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "In this app, parameters are the items that define the characteristics of what we are working on.  For example, in working with the general form of a parabola, the parameters are the coefficients a and b, and the constant c."
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, titleLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Parametric Equations entry tracks four positions. pos2 and pos4 are taken right after
    ''' equation text with no trailing line break, so one step back reaches the exponent. In
    ''' Parabola a trailing vbCrLf makes that step two.
    ''' </summary>
    Private Sub lblParametricEquations_Click(sender As Object, e As EventArgs) Handles lblParametricEquations.Click
        rtbDefinition.Text = "Parametric Equations:  "
        Dim titleLength As Short = CShort(rtbDefinition.TextLength)
        Dim pos1, pos2, pos3, pos4 As Short
        rtbDefinition.Text &= "a set of equations that express each variable of a mathematical expression in terms of an additional variable, often the variable ""t""."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "For example, a parabola with Cartesian form: " & vbCrLf
        ' pos1 is the blank line before the Cartesian form, since the previous append ends with
        ' vbCrLf.
        pos1 = CShort(rtbDefinition.TextLength)
        rtbDefinition.Text &= vbCrLf & vbTab & "(y - k) = a (x - h)2"
        pos2 = CShort(rtbDefinition.TextLength)
        rtbDefinition.Text &= vbCrLf & vbCrLf & "can be expressed in parametric form as: " & vbCrLf
        pos3 = CShort(rtbDefinition.TextLength)
        rtbDefinition.Text &= vbCrLf & vbTab & "x = h + t"
        rtbDefinition.Text &= vbCrLf & vbTab & "y = k + a t2"
        pos4 = CShort(rtbDefinition.TextLength)
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Then, each value of ""t"" produces one value of ""x"" and one value of ""y"".  The ordered pair (x, y) is a point on the parabola and can be plotted on the Cartesian Plane."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "It is also possible to produce parametric equations for curves represented by polar equations in 2-dimensional space and the various coordinate systems in 3-dimensional space, as well as coordinate systems in higher dimensional spaces." & vbCrLf
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, titleLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        rtbDefinition.Select(pos1, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        ' pos2 - 1 is the 2 in "(x - h)2", raised with Exponent_Font6 and Exponent_Offset.
        rtbDefinition.Select(pos2 - 1, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        ' pos3 is the blank line before the parametric pair, sized with HalfLine_Font like pos1.
        rtbDefinition.Select(pos3, 1)
        rtbDefinition.SelectionFont = HalfLine_Font
        ' pos4 - 1 is the 2 in "a t2". pos4 is read after both parametric lines, so only the y
        ' line's exponent is reached.
        rtbDefinition.Select(pos4 - 1, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Partial Fractions entry draws its example as three text lines aligned with tabs and spaces.
    ''' pos1 is read before the denominator line, so the exponent offset below depends on that
    ''' line's literal spacing.
    ''' </summary>
    Private Sub lblPartialFractions_Click(sender As Object, e As EventArgs) Handles lblPartialFractions.Click
        rtbDefinition.Text = "Partial Fractions:  "
        Dim titleLength As Short = CShort(rtbDefinition.TextLength)
        Dim pos1 As Short
        rtbDefinition.Text &= "Every rational function has rational expressions in both the numerator and the denominator.  It is possible to re-write the function so that it is the sum of a set of fractions, where:"
        rtbDefinition.Text &= vbCrLf & vbCrLf & "1. the denominator of each fraction is a first or second degree factor of the denominator of the original fraction."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "2. the numerator of any fraction with a first degree denominator is a constant."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "3. the numerator of any fraction with a second degree denominator is either first degree or a constant."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "Example:"
        rtbDefinition.Text &= vbCrLf & vbCrLf & vbTab & "       x + 5             7          -6"
        rtbDefinition.Text &= vbCrLf & vbTab & " ------------------  =  -------  +  -------"
        ' pos1 is the line break that starts the denominator line, because it is captured before
        ' that append.
        pos1 = CShort(rtbDefinition.TextLength)
        rtbDefinition.Text &= vbCrLf & vbTab & "  x2 - 3 x + 2       x - 2      x - 1" & vbCrLf
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, titleLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        ' From pos1, +1 is the tab, +2 and +3 are two spaces, +4 is the x and +5 is the 2 of "x2",
        ' which is raised as an exponent.
        rtbDefinition.Select(pos1 + 5, 1)
        rtbDefinition.SelectionFont = Exponent_Font6
        rtbDefinition.SelectionCharOffset = Exponent_Offset
        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Pedal Curve entry separates its numbered steps with full blank lines and tracks no
    ''' positions, unlike Order of Operations, which shrinks those gaps with HalfLine_Font.
    ''' </summary>
    Private Sub lblPedalCurve_Click(sender As Object, e As EventArgs) Handles lblPedalCurve.Click
        rtbDefinition.Text = "Pedal Curve:  "
        Dim titleLength As Short = CShort(rtbDefinition.TextLength)
        rtbDefinition.Text &= "the curve of points determined as follows:"
        rtbDefinition.Text &= vbCrLf & vbCrLf & "1. Pick a point on a curve C and draw a line tangent to C at that point."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "2. Pick another point P (usually the center of the curve, a focus of the curve or a cusp on the curve).  This point is called the ""Pedal Point""."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "3. Draw a perpendicular from the center of the curve to the tangent line."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "4. The point at the intersection of the tangent line and the perpendicular (i.e., the foot of the perpendicular) is a point on the Pedal Curve of the original curve."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "The set of all points constructed in this manner constitutes the Pedal Curve of C with respect to P."
        rtbDefinition.Text &= vbCrLf & vbCrLf & "For more information on Pedal Curves, please visit the ""Famous Curves"" module." & vbCrLf
        rtbDefinition.SelectAll()
        rtbDefinition.SelectionFont = Definition_Font
        rtbDefinition.Select(0, titleLength)
        rtbDefinition.SelectionFont = Definition_BoldFont
        btnCloseForm.Select()
    End Sub

#End Region

End Class
