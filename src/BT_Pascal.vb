''' <summary>
''' Shows Pascal's triangle as RichTextBox cells in grpTriangle, 45 of which get click handlers.
''' Each cell shows either the number zF.nCr gives for its row and column, or a label such as "5C3",
''' and can be flipped by clicking it or by buttons that act on the whole triangle. A cell is
''' identified only by its two-digit Tag (row digit, then column digit), which every handler parses
''' to index the shared showValue, pascalValues and pascalLabels arrays that Load fills. Each
''' pattern button calls ResetColors and ShowValues, recolours chosen cells, then builds an
''' explanation in rtbExplain. It paints that explanation's lines in matching colours, using
''' character offsets recorded while the text is appended.
''' </summary>
Public Class BT_Pascal

    ''' <summary>
    ''' Triangle-wide display mode for btnBinomialTheorem: 1 means values, 0 means labels. It is
    ''' flipped with 1 - x, so it must stay 0 or 1. Being Shared, it is common to every instance of
    ''' the form.
    ''' </summary>
    Public Shared showAllValues As Short = 1
    ''' <summary>
    ''' Highest row index. The arrays below run from 0 to PASCALROWS inclusive, and Tag parsing
    ''' reads one digit per index, so this cannot exceed 9 without changing that parsing.
    ''' </summary>
    Public Const PASCALROWS As Short = 8
    ''' <summary>
    ''' Per-cell display state, indexed (row, column): 1 while the cell shows its value, 0 while it
    ''' shows its label. RTB_Switch flips one entry; ShowValues and showBinomials set all of them.
    ''' </summary>
    Public Shared showValue(PASCALROWS, PASCALROWS) As Short
    ''' <summary>
    ''' Results of zF.nCr cached by Load for every (row, column) pair, including column &gt; row,
    ''' which no cell uses. ShowValues reads from here.
    ''' </summary>
    Public Shared pascalValues(PASCALROWS, PASCALROWS) As Short
    ''' <summary>
    ''' Labels of the form row, "C", column, e.g. "5C3". RTB_Switch and showBinomials style their
    ''' three characters by position.
    ''' </summary>
    Public Shared pascalLabels(PASCALROWS, PASCALROWS) As String
    ''' <summary>
    ''' One Glossary instance, created with this form and reused for every glossary click.
    ''' </summary>
    Public frmGlossary As New Glossary
    ''' <summary>
    ''' Text colour that marks a cell as showing its value. Labels are drawn black, and ResetColors
    ''' restores this colour.
    ''' </summary>
    Public Shared flipColor As Color = Color.Magenta

    ''' <summary>
    ''' The cells' handlers are added once, with the form: Load runs at every opening, and a
    ''' handler added twice would flip a cell twice per click.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' routine to handle all RTB's
        AddRTB_Handlers()
    End Sub

    ''' <summary>
    ''' Runs in this order: formats the two caption boxes, fills the shared arrays, writes every
    ''' cell's value, then returns the colours, the explanation box and the toggle state to their
    ''' starting values, so a reopened form starts in value mode.
    ''' </summary>
    Private Sub BT_Pascal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' highlight symbols - font size smaller and superscripted, regular
        rtbChar1.Text = "Each row contains the coefficients of the expansion of the binomial (a+b)n."
        Dim i As Short
        ' Worked example: the text ends "(a+b)n.", so with length i the "n" is at i - 2 and the
        ' period at i - 1. Everything before the n stays at size 8, the n becomes size 7 raised by
        ' 4 to read as an exponent, and the period returns to the baseline.
        i = CShort(Me.rtbChar1.TextLength)
        Me.rtbChar1.Select(0, i - 2)
        Me.rtbChar1.SelectionFont = New Font("SanSerif", 8, FontStyle.Regular)
        Me.rtbChar1.SelectionCharOffset = 0
        Me.rtbChar1.Select(i - 2, 1)
        Me.rtbChar1.SelectionFont = New Font("SanSerif", 7, FontStyle.Regular)
        Me.rtbChar1.SelectionCharOffset = 4
        Me.rtbChar1.Select(i - 1, 1)
        Me.rtbChar1.SelectionFont = New Font("SanSerif", 8, FontStyle.Regular)
        Me.rtbChar1.SelectionCharOffset = 0
        Me.rtbChar1.SelectAll()
        Me.rtbChar1.SelectionAlignment = HorizontalAlignment.Left

        ' highlight symbols - font size smaller and superscripted, regular
        rtbChar2.Text = "The sum of the elements in row n is 2n."
        ' Same three-part formatting for rtbChar2, whose text ends "2n.". The n at i - 2 is raised
        ' and the period at i - 1 is not, so the text must keep this ending for the offsets to
        ' land.
        i = CShort(Me.rtbChar2.TextLength)
        Me.rtbChar2.Select(0, i - 2)
        Me.rtbChar2.SelectionFont = New Font("SanSerif", 8, FontStyle.Regular)
        Me.rtbChar2.SelectionCharOffset = 0
        Me.rtbChar2.Select(i - 2, 1)
        Me.rtbChar2.SelectionFont = New Font("SanSerif", 7, FontStyle.Regular)
        Me.rtbChar2.SelectionCharOffset = 4
        Me.rtbChar2.Select(i - 1, 1)
        Me.rtbChar2.SelectionFont = New Font("SanSerif", 8, FontStyle.Regular)
        Me.rtbChar2.SelectionCharOffset = 0
        Me.rtbChar2.SelectAll()
        Me.rtbChar2.SelectionAlignment = HorizontalAlignment.Left

        ' populate array with values
        Dim j As Short
        ' Fills all (PASCALROWS + 1) squared entries, 81 for 8, because VB array bounds are upper
        ' indexes. Entries with j > i are filled too, though no cell reads them.
        For i = 0 To PASCALROWS
            For j = 0 To PASCALROWS
                showValue(i, j) = 1
                ' CShort throws OverflowException if the result is outside the Short range, so a
                ' larger PASCALROWS must keep every result at or below 32767.
                pascalValues(i, j) = CShort(zF.nCr(i, j))
                pascalLabels(i, j) = i & "C" & j
            Next
        Next
        ' Only RichTextBox children of grpTriangle are cells. Other controls in the group are
        ' skipped by this type test, here and in every loop below.
        For Each ctl As Control In grpTriangle.Controls
            If TypeOf ctl Is RichTextBox Then
                Dim rtb As RichTextBox = CType(ctl, RichTextBox)
                rtb.BackColor = grpTriangle.BackColor
                ' Tag rule for every cell: two characters, row digit then column digit, e.g. "53"
                ' for row 5, column 3. A missing or shorter Tag makes ToString, Substring or
                ' CShort throw.
                i = CShort(rtb.Tag.ToString().Substring(0, 1))
                j = CShort(rtb.Tag.ToString().Substring(1, 1))
                rtb.Text = CStr(zF.nCr(i, j))
                rtb.SelectAll()
                rtb.SelectionFont = New Font("Cambria", 12, FontStyle.Regular)
                rtb.SelectionCharOffset = 0
                ' Value mode is shown by flipColor text; RTB_Switch and showBinomials draw labels
                ' in black instead.
                rtb.ForeColor = flipColor
                rtb.SelectionAlignment = HorizontalAlignment.Center
            End If
        Next

        ' Also clears the row-label colours that btnPrimeRows leaves behind.
        ResetColors()

        rtbExplain.Text = ""
        rtbExplain.Visible = False

        ' showAllValues = 1 and this caption must be reset together. The caption offers the other
        ' mode, and the first btnBinomialTheorem click flips the flag to 0 and shows labels.
        btnBinomialTheorem.Text = "Show Triangle as" & vbNewLine & "Binomial Coefficients"
        showAllValues = 1

        ' Moves focus to the close button so it does not stay in a cell or on the button that was
        ' used; each pattern handler ends the same way.
        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' Flips one cell between its value and its label and records the new state in showValue(i, j).
    ''' i and j come from the cell's Tag via RTB_click.
    ''' </summary>
    Private Sub RTB_Switch(ByVal i As Short, ByVal j As Short, _
                            ByRef rtb As RichTextBox)

        ' toggle display between value and combination
        showValue(i, j) = 1 - showValue(i, j)
        ' State 0 means label. For example, row 5, column 3 becomes "5C3", with the 5 and the 3 at
        ' size 9 lowered by 1 and the C at size 12. These positions assume single-digit indexes,
        ' so the text is always three characters.
        If showValue(i, j) = 0 Then
            rtb.Text = i & "C" & j

            rtb.Select(0, 1)
            rtb.SelectionFont = New Font("Cambria", 9, FontStyle.Regular)
            rtb.SelectionCharOffset = -1
            rtb.Select(1, 1)
            rtb.SelectionFont = New Font("Cambria", 12, FontStyle.Regular)
            rtb.SelectionCharOffset = 0
            rtb.Select(2, 1)
            rtb.SelectionFont = New Font("Cambria", 9, FontStyle.Regular)
            rtb.SelectionCharOffset = -1
            rtb.SelectAll()
            rtb.ForeColor = Color.Black
            rtb.SelectionAlignment = HorizontalAlignment.Center
        Else
            ' Back in value mode, the number comes from a fresh zF.nCr call rather than from
            ' pascalValues, and is coloured flipColor.
            rtb.Text = CStr(zF.nCr(i, j))
            rtb.SelectAll()
            rtb.SelectionFont = New Font("Cambria", 12, FontStyle.Regular)
            rtb.SelectionCharOffset = 0
            rtb.ForeColor = flipColor
            rtb.SelectionAlignment = HorizontalAlignment.Center
        End If
    End Sub

    '--------------------------------------------------------------------------------------
    ' Reset all RTB's to original BackColor, then reset colors for whatever section is selected
    '--------------------------------------------------------------------------------------
#Region "formLoad"

    ''' <summary>
    ''' Shared Click handler for every cell, attached in AddRTB_Handlers. It reads row and column
    ''' from the sender's Tag and passes the cell to RTB_Switch. sender.tag is late-bound on Object,
    ''' which needs Option Strict Off.
    ''' </summary>
    Private Sub RTB_click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs)
        Dim i As Short = CShort(sender.tag.ToString().Substring(0, 1))
        Dim j As Short = CShort(sender.tag.ToString().Substring(1, 1))
        RTB_Switch(i, j, CType(sender, System.Windows.Forms.RichTextBox))
    End Sub

    ''' <summary>
    ''' Returns every cell to the group's background with flipColor text, and clears the four row
    ''' labels. It changes neither cell text nor showValue. Every button handler that calls it then
    ''' calls ShowValues or showBinomials, which restyle the text to fit the mode.
    ''' </summary>
    Private Sub ResetColors()

        Dim c As Control
        Dim rtb As RichTextBox
        For Each c In grpTriangle.Controls
            If TypeOf c Is RichTextBox Then
                rtb = CType(c, System.Windows.Forms.RichTextBox)
                rtb.BackColor = grpTriangle.BackColor
                rtb.ForeColor = flipColor
            End If
        Next
        ' Rows 2, 3, 5 and 7 are the only labels btnPrimeRows colours, so only these need
        ' resetting.
        lblRow2.BackColor = grpTriangle.BackColor
        lblRow3.BackColor = grpTriangle.BackColor
        lblRow5.BackColor = grpTriangle.BackColor
        lblRow7.BackColor = grpTriangle.BackColor
    End Sub

    ''' <summary>
    ''' Attaches RTB_click to each of the 45 cells: rows 0 to 8, with columns 0 to row. A cell added
    ''' to the form gets no click behaviour unless it is listed here.
    ''' </summary>
    Private Sub AddRTB_Handlers()
        AddHandler rtb0C0.Click, AddressOf RTB_click
        AddHandler rtb1C0.Click, AddressOf RTB_click
        AddHandler rtb1C1.Click, AddressOf RTB_click
        AddHandler rtb2C0.Click, AddressOf RTB_click
        AddHandler rtb2C1.Click, AddressOf RTB_click
        AddHandler rtb2C2.Click, AddressOf RTB_click
        AddHandler rtb3C0.Click, AddressOf RTB_click
        AddHandler rtb3C1.Click, AddressOf RTB_click
        AddHandler rtb3C2.Click, AddressOf RTB_click
        AddHandler rtb3C3.Click, AddressOf RTB_click
        AddHandler rtb4C0.Click, AddressOf RTB_click
        AddHandler rtb4C1.Click, AddressOf RTB_click
        AddHandler rtb4C2.Click, AddressOf RTB_click
        AddHandler rtb4C3.Click, AddressOf RTB_click
        AddHandler rtb4C4.Click, AddressOf RTB_click
        AddHandler rtb5C0.Click, AddressOf RTB_click
        AddHandler rtb5C1.Click, AddressOf RTB_click
        AddHandler rtb5C2.Click, AddressOf RTB_click
        AddHandler rtb5C3.Click, AddressOf RTB_click
        AddHandler rtb5C4.Click, AddressOf RTB_click
        AddHandler rtb5C5.Click, AddressOf RTB_click
        AddHandler rtb6C0.Click, AddressOf RTB_click
        AddHandler rtb6C1.Click, AddressOf RTB_click
        AddHandler rtb6C2.Click, AddressOf RTB_click
        AddHandler rtb6C3.Click, AddressOf RTB_click
        AddHandler rtb6C4.Click, AddressOf RTB_click
        AddHandler rtb6C5.Click, AddressOf RTB_click
        AddHandler rtb6C6.Click, AddressOf RTB_click
        AddHandler rtb7C0.Click, AddressOf RTB_click
        AddHandler rtb7C1.Click, AddressOf RTB_click
        AddHandler rtb7C2.Click, AddressOf RTB_click
        AddHandler rtb7C3.Click, AddressOf RTB_click
        AddHandler rtb7C4.Click, AddressOf RTB_click
        AddHandler rtb7C5.Click, AddressOf RTB_click
        AddHandler rtb7C6.Click, AddressOf RTB_click
        AddHandler rtb7C7.Click, AddressOf RTB_click
        AddHandler rtb8C0.Click, AddressOf RTB_click
        AddHandler rtb8C1.Click, AddressOf RTB_click
        AddHandler rtb8C2.Click, AddressOf RTB_click
        AddHandler rtb8C3.Click, AddressOf RTB_click
        AddHandler rtb8C4.Click, AddressOf RTB_click
        AddHandler rtb8C5.Click, AddressOf RTB_click
        AddHandler rtb8C6.Click, AddressOf RTB_click
        AddHandler rtb8C7.Click, AddressOf RTB_click
        AddHandler rtb8C8.Click, AddressOf RTB_click
    End Sub


#End Region

    '-------------------------------------------------------------------------------------------
    ' Button Event Handlers
    '-------------------------------------------------------------------------------------------
#Region "Button Events"

    ''' <summary>
    ''' Puts every cell in value mode and hides the explanation. showAllValues and
    ''' btnBinomialTheorem's caption are left as they were.
    ''' </summary>
    Private Sub btnShowValues_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowValues.Click
        ResetColors()
        ShowValues()
        rtbExplain.Text = ""
        rtbExplain.Visible = False
    End Sub

    ''' <summary>
    ''' Same as btnShowValues_Click, but puts every cell in label mode; showAllValues is again left
    ''' untouched.
    ''' </summary>
    Private Sub btnShowCombos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowCombos.Click
        ResetColors()
        showBinomials()
        rtbExplain.Text = ""
        rtbExplain.Visible = False
    End Sub

    ''' <summary>
    ''' Uses the cached pascalValues rather than calling nCr again, and marks each cell as showing
    ''' its value in showValue.
    ''' </summary>
    Private Sub ShowValues()
        Dim i As Short
        Dim j As Short
        ' Overwrites any label or individually flipped cell, so afterwards every showValue entry
        ' that has a cell is 1.
        For Each ctl As Control In grpTriangle.Controls
            If TypeOf ctl Is RichTextBox Then
                Dim rtb As RichTextBox = CType(ctl, RichTextBox)
                i = CShort(rtb.Tag.ToString().Substring(0, 1))
                j = CShort(rtb.Tag.ToString().Substring(1, 1))
                rtb.Text = CStr(pascalValues(i, j))
                showValue(i, j) = 1
                rtb.SelectAll()
                rtb.SelectionFont = New Font("Cambria", 12, FontStyle.Regular)
                rtb.SelectionCharOffset = 0
                rtb.ForeColor = flipColor
                rtb.SelectionAlignment = HorizontalAlignment.Center
            End If
        Next
    End Sub

    ''' <summary>
    ''' Label mode for every cell, formatted exactly like the label branch of RTB_Switch but with
    ''' text taken from pascalLabels. showValue is set to 0, so a later click on a cell flips it
    ''' back to its value.
    ''' </summary>
    Private Sub showBinomials()
        Dim i As Short
        Dim j As Short
        For Each ctl As Control In grpTriangle.Controls
            If TypeOf ctl Is RichTextBox Then
                Dim rtb As RichTextBox = CType(ctl, RichTextBox)
                i = CShort(rtb.Tag.ToString().Substring(0, 1))
                j = CShort(rtb.Tag.ToString().Substring(1, 1))
                rtb.Text = pascalLabels(i, j)
                showValue(i, j) = 0
                ' Positions 0 and 2 are the row and column digits, drawn smaller and lowered;
                ' position 1 is the C. This relies on the three-character labels Load builds.
                rtb.Select(0, 1)
                rtb.SelectionFont = New Font("Cambria", 9, FontStyle.Regular)
                rtb.SelectionCharOffset = -1
                rtb.Select(1, 1)
                rtb.SelectionFont = New Font("Cambria", 12, FontStyle.Regular)
                rtb.SelectionCharOffset = 0
                rtb.Select(2, 1)
                rtb.SelectionFont = New Font("Cambria", 9, FontStyle.Regular)
                rtb.SelectionCharOffset = -1
                rtb.SelectAll()
                rtb.ForeColor = Color.Black
                rtb.SelectionAlignment = HorizontalAlignment.Center
            End If
        Next
    End Sub

    ''' <summary>
    ''' Triangle-wide toggle. Starting from showAllValues = 1, the first click sets 0, shows labels
    ''' and changes the caption to offer values; the next click reverses both. Cells flipped by
    ''' clicking are overwritten either way.
    ''' </summary>
    Private Sub btnBinomialTheorem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBinomialTheorem.Click

        ResetColors()

        showAllValues = 1 - showAllValues
        If showAllValues = 0 Then
            showBinomials()
            btnBinomialTheorem.Text = "Show Triangle as" & vbNewLine & "Values"
        Else
            ShowValues()
            btnBinomialTheorem.Text = "Show Triangle as" & vbNewLine & "Binomial Coefficients"
        End If
        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' Shows row sums. Each row of cells gets its own background colour, chosen from the row digit
    ''' of its Tag. rtbExplain then lists powers of 2 from exponent 0 to 8, each line painted in the
    ''' colour of the matching row. The text is built by appending pieces and recording TextLength
    ''' before each one; ranges are then selected from those offsets.
    ''' </summary>
    Private Sub btnSum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSum.Click

        ResetColors()
        ShowValues()

        rtbExplain.Visible = True

        ' i10 marks the end of the first sentence. i0, i2, i4, i6 and i8 start the left-column
        ' entries for exponents 0 to 4. i1, i3, i5 and i7 start the right-column entries for
        ' exponents 5 to 8. i9 is the end of the text.
        Dim i0 As Short
        Dim i1 As Short
        Dim i2 As Short
        Dim i3 As Short
        Dim i4 As Short
        Dim i5 As Short
        Dim i6 As Short
        Dim i7 As Short
        Dim i8 As Short
        Dim i9 As Short
        Dim i10 As Short
        ' multicolor background discussion
        For Each ctl As Control In grpTriangle.Controls
            If TypeOf ctl Is RichTextBox Then
                Dim rtb As RichTextBox = CType(ctl, RichTextBox)
                ' Only the row digit is used. The nine cases cover rows 0 to 8, so every cell is
                ' coloured.
                Select Case CType(rtb.Tag.ToString().Substring(0, 1), Short)
                    Case 0
                        rtb.BackColor = Color.White
                    Case 1
                        rtb.BackColor = Color.LightPink
                    Case 2
                        rtb.BackColor = Color.Wheat
                    Case 3
                        rtb.BackColor = Color.LemonChiffon
                    Case 4
                        rtb.BackColor = Color.PaleGreen
                    Case 5
                        rtb.BackColor = Color.PaleTurquoise
                    Case 6
                        rtb.BackColor = Color.LightSalmon
                    Case 7
                        rtb.BackColor = Color.Orchid
                    Case 8
                        rtb.BackColor = Color.LightGoldenrodYellow
                End Select
                ' Black text on every coloured cell. The cells stay in value mode, so showValue is
                ' unchanged.
                rtb.ForeColor = Color.Black
            End If
        Next

        ' i10 is the length of this sentence, so its final "n" sits at i10 - 1 and is raised later
        ' to read as an exponent.
        rtbExplain.Text = "The sum of the elements in each row is 2n"
        i10 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += ".  Notice the following from Pascal's Triangle:" & vbNewLine & vbNewLine

        i0 = CShort(rtbExplain.TextLength)
        ' Each entry writes base and exponent as two digits, e.g. "20". The second digit, one past
        ' the entry's text start, is later shrunk and raised. The trailing tabs keep the right
        ' column aligned.
        rtbExplain.Text += vbTab + "20 =   1" + vbTab + vbTab + vbTab + vbTab
        i1 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += "25 =   32 = 1 + 5 + 10 + 10 + 5 + 1" & vbNewLine

        i2 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += vbTab + "21 =   2 = 1 + 1" + vbTab + vbTab + vbTab
        i3 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += "26 =   64 = 1 + 6 + 15 + 20 + 15 + 6 + 1" & vbNewLine

        i4 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += vbTab + "22 =   4 = 1 + 2 + 1" + vbTab + vbTab
        i5 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += "27 = 128 = 1 + 7 + 21 + 35 + 35 + 21 + 7 + 1" & vbNewLine

        i6 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += vbTab + "23 =   8 = 1 + 3 + 3 + 1" + vbTab + vbTab
        i7 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += "28 = 256 = 1 + 8 + 28 + 56 + 70 + 56 + 28 + 8 + 1" & vbNewLine

        i8 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += vbTab + "24 = 16 = 1 + 4 + 6 + 4 + 1"
        i9 = CShort(rtbExplain.TextLength)

        ' highlight symbols - font size smaller and superscripted, regular
        rtbExplain.Select(0, i10 - 1)
        rtbExplain.SelectionBackColor = rtbExplain.BackColor
        ' Raises the n of "2n" at i10 - 1, using size 8 and offset 6.
        rtbExplain.Select(i10 - 1, 1)
        rtbExplain.SelectionBackColor = rtbExplain.BackColor
        rtbExplain.SelectionFont = New Font("Cambria", 8, FontStyle.Regular)
        rtbExplain.SelectionCharOffset = 6

        rtbExplain.Select(i10, i0 - i10)
        rtbExplain.SelectionBackColor = rtbExplain.BackColor
        ' Left entry for row 0: the piece from i0 to i1 is one leading tab, the 8 characters "20 =
        ' 1" and four trailing tabs, 13 in all. Start i0 + 1 with length 13 - 5 = 8 covers just
        ' the text. The other left entries subtract one plus their trailing-tab count (4, 3, 3)
        ' the same way. White matches row 0's cells.
        rtbExplain.Select(i0 + 1, i1 - i0 - 5)
        rtbExplain.SelectionBackColor = Color.White
        ' i0 + 2 is the exponent digit after the base 2.
        rtbExplain.Select(i0 + 2, 1)
        rtbExplain.SelectionFont = New Font("Cambria", 8, FontStyle.Regular)
        rtbExplain.SelectionCharOffset = 6

        ' Right entries have no leading tab, so the range begins at i1 itself, the exponent sits
        ' at i1 + 1, and the range stops one short of the next entry. PaleTurquoise matches row
        ' 5's cells, and each right entry likewise uses its row's colour.
        rtbExplain.Select(i1, i2 - i1 - 1)
        rtbExplain.SelectionBackColor = Color.PaleTurquoise
        rtbExplain.Select(i1 + 1, 1)
        rtbExplain.SelectionFont = New Font("Cambria", 8, FontStyle.Regular)
        rtbExplain.SelectionCharOffset = 6
        ' Row 1 entry: 20 characters from i2, minus the leading tab and three trailing tabs,
        ' leaves the 16 characters of text. LightPink matches row 1.
        rtbExplain.Select(i2 + 1, i3 - i2 - 4)
        rtbExplain.SelectionBackColor = Color.LightPink
        rtbExplain.Select(i2 + 2, 1)
        rtbExplain.SelectionFont = New Font("Cambria", 8, FontStyle.Regular)
        rtbExplain.SelectionCharOffset = 6

        rtbExplain.Select(i3, i4 - i3 - 1)
        rtbExplain.SelectionBackColor = Color.LightSalmon
        rtbExplain.Select(i3 + 1, 1)
        rtbExplain.SelectionFont = New Font("Cambria", 8, FontStyle.Regular)
        rtbExplain.SelectionCharOffset = 6
        rtbExplain.Select(i4 + 1, i5 - i4 - 3)
        rtbExplain.SelectionBackColor = Color.Wheat
        rtbExplain.Select(i4 + 2, 1)
        rtbExplain.SelectionFont = New Font("Cambria", 8, FontStyle.Regular)
        rtbExplain.SelectionCharOffset = 6

        rtbExplain.Select(i5, i6 - i5 - 1)
        rtbExplain.SelectionBackColor = Color.Orchid
        rtbExplain.Select(i5 + 1, 1)
        rtbExplain.SelectionFont = New Font("Cambria", 8, FontStyle.Regular)
        rtbExplain.SelectionCharOffset = 6
        rtbExplain.Select(i6 + 1, i7 - i6 - 3)
        rtbExplain.SelectionBackColor = Color.LemonChiffon
        rtbExplain.Select(i6 + 2, 1)
        rtbExplain.SelectionFont = New Font("Cambria", 8, FontStyle.Regular)
        rtbExplain.SelectionCharOffset = 6

        rtbExplain.Select(i7, i8 - i7 - 1)
        rtbExplain.SelectionBackColor = Color.LightGoldenrodYellow
        rtbExplain.Select(i7 + 1, 1)
        rtbExplain.SelectionFont = New Font("Cambria", 8, FontStyle.Regular)
        rtbExplain.SelectionCharOffset = 6
        ' The last entry has nothing after it, so its length is the whole remaining piece.
        ' PaleGreen matches row 4.
        rtbExplain.Select(i8 + 1, i9 - i8)
        rtbExplain.SelectionBackColor = Color.PaleGreen
        rtbExplain.Select(i8 + 2, 1)
        rtbExplain.SelectionFont = New Font("Cambria", 8, FontStyle.Regular)
        rtbExplain.SelectionCharOffset = 6

        btnCloseForm.Select()


    End Sub

    ''' <summary>
    ''' Shows prime rows. In rows 2, 3, 5 and 7, every cell except the two end cells is coloured,
    ''' and the matching row labels get the same colours. rtbExplain lists the factorizations
    ''' written in its text, each entry painted in its row's colour.
    ''' </summary>
    Private Sub btnPrimeRows_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrimeRows.Click

        ResetColors()
        ShowValues()

        rtbExplain.Visible = True

        For Each ctl As Control In grpTriangle.Controls
            Dim row As Short
            Dim col As Short
            If TypeOf ctl Is RichTextBox Then
                Dim rtb As RichTextBox = CType(ctl, RichTextBox)
                row = CShort(rtb.Tag.ToString().Substring(0, 1))
                col = CShort(rtb.Tag.ToString().Substring(1, 1))
                ' row - 2 maps rows 2, 3, 5 and 7 to cases 0, 1, 3 and 5; every other row falls
                ' through and stays uncoloured.
                Select Case row - 2
                    Case 0
                        ' col > 0 And col < row excludes the first and last cells of the row. For
                        ' example, row 5 colours columns 1 to 4.
                        If col > 0 And col < row Then
                            rtb.BackColor = Color.Wheat
                            rtb.ForeColor = Color.Black
                        End If
                    Case 1
                        If col > 0 And col < row Then
                            rtb.BackColor = Color.LemonChiffon
                            rtb.ForeColor = Color.Black
                        End If
                    Case 3
                        If col > 0 And col < row Then
                            rtb.BackColor = Color.PaleTurquoise
                            rtb.ForeColor = Color.Black
                        End If
                    Case 5
                        If col > 0 And col < row Then
                            rtb.BackColor = Color.Orchid
                            rtb.ForeColor = Color.Black
                        End If
                End Select

            End If
        Next
        ' Row labels take the same colours as their cells; ResetColors clears them on the next
        ' button click.
        lblRow2.BackColor = Color.Wheat
        lblRow3.BackColor = Color.LemonChiffon
        lblRow5.BackColor = Color.PaleTurquoise
        lblRow7.BackColor = Color.Orchid

        rtbExplain.Text = "In a prime-numbered row, all of the elements in that row (except " & _
        "the 1's) are divisible by that prime number.  Notice the following from Pascal's " & _
        "Triangle:" & vbNewLine & vbNewLine

        Dim i1 As Short
        Dim i2 As Short
        Dim i3 As Short
        Dim i4 As Short
        Dim i5 As Short
        Dim i6 As Short
        Dim i7 As Short
        Dim i8 As Short
        ' i1 to i8 mark the start of each entry and the end of the text. Rows 5 and 7 put several
        ' entries on one line, separated by tabs.
        i1 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += vbTab & "2 = 2 " & Form1.multSign & " 1" & vbNewLine
        i2 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += vbTab & "3 = 3 " & Form1.multSign & " 1" & vbNewLine
        i3 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += vbTab & "5 = 5 " & Form1.multSign & " 1" & vbTab
        i4 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += vbTab & "10 = 5 " & Form1.multSign & " 2" & vbNewLine
        i5 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += vbTab & "7 = 7 " & Form1.multSign & " 1" & vbTab
        i6 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += vbTab & "21 = 7 " & Form1.multSign & " 3"
        i7 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += vbTab & "35 = 7 " & Form1.multSign & " 5"
        i8 = CShort(rtbExplain.TextLength)

        ' Each range starts after its entry's leading tab. Every range takes the colour of its
        ' row: two entries for row 5 and three for row 7.
        rtbExplain.Select(i1 + 1, i2 - i1 - 1)
        rtbExplain.SelectionBackColor = Color.Wheat
        rtbExplain.Select(i2 + 1, i3 - i2 - 1)
        rtbExplain.SelectionBackColor = Color.LemonChiffon
        rtbExplain.Select(i3 + 1, i4 - i3 - 2)
        rtbExplain.SelectionBackColor = Color.PaleTurquoise
        rtbExplain.Select(i4 + 1, i5 - i4 - 2)
        rtbExplain.SelectionBackColor = Color.PaleTurquoise
        rtbExplain.Select(i5 + 1, i6 - i5 - 2)
        rtbExplain.SelectionBackColor = Color.Orchid
        rtbExplain.Select(i6 + 1, i7 - i6 - 1)
        rtbExplain.SelectionBackColor = Color.Orchid
        rtbExplain.Select(i7 + 1, i8 - i7 - 1)
        rtbExplain.SelectionBackColor = Color.Orchid

        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' Highlights the column-2 cells, which exist in rows 2 to 8, in PaleGreen. rtbExplain then
    ''' lists seven sums from 1 to 28 in the same colour, one per highlighted cell.
    ''' </summary>
    Private Sub btnTriangle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTriangle.Click

        ResetColors()
        ShowValues()

        rtbExplain.Visible = True

        For Each ctl As Control In grpTriangle.Controls
            Dim col As Short
            If TypeOf ctl Is RichTextBox Then
                Dim rtb As RichTextBox = CType(ctl, RichTextBox)
                col = CShort(rtb.Tag.ToString().Substring(1, 1))
                ' Only the column digit matters, so each row from 2 to 8 contributes its column-2
                ' cell; rows 0 and 1 have none.
                If col = 2 Then
                    rtb.BackColor = Color.PaleGreen
                    rtb.ForeColor = Color.Black
                End If
            End If
        Next

        Dim i0 As Short
        Dim i1 As Short
        Dim i2 As Short
        Dim i3 As Short
        Dim i4 As Short
        Dim i5 As Short
        Dim i6 As Short
        Dim i7 As Short
        rtbExplain.Text = "Triangle numbers are located along the 3rd diagonal.  " & _
        "Notice the following from Pascal's Triangle:" & vbNewLine & vbNewLine

        ' Each line starts with a tab and ends with a line break. i0 to i6 are the line starts and
        ' i7 is the end of the text.
        i0 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += vbTab + "  1 = 1" & vbNewLine
        i1 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += vbTab + "  3 = 1 + 2" & vbNewLine
        i2 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += vbTab + "  6 = 1 + 2 + 3" & vbNewLine
        i3 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += vbTab + "10 = 1 + 2 + 3 + 4" & vbNewLine
        i4 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += vbTab + "15 = 1 + 2 + 3 + 4 + 5" & vbNewLine
        i5 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += vbTab + "21 = 1 + 2 + 3 + 4 + 5 + 6" & vbNewLine
        i6 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += vbTab + "28 = 1 + 2 + 3 + 4 + 5 + 6 + 7"
        i7 = CShort(rtbExplain.TextLength)
        ' Ranges start after the tab. Subtracting 2 rather than 1 keeps the colour off the end of
        ' the line; the last line has no break, so it subtracts only 1.
        rtbExplain.Select(i0 + 1, i1 - i0 - 2)
        rtbExplain.SelectionBackColor = Color.PaleGreen
        rtbExplain.Select(i1 + 1, i2 - i1 - 2)
        rtbExplain.SelectionBackColor = Color.PaleGreen
        rtbExplain.Select(i2 + 1, i3 - i2 - 2)
        rtbExplain.SelectionBackColor = Color.PaleGreen
        rtbExplain.Select(i3 + 1, i4 - i3 - 2)
        rtbExplain.SelectionBackColor = Color.PaleGreen
        rtbExplain.Select(i4 + 1, i5 - i4 - 2)
        rtbExplain.SelectionBackColor = Color.PaleGreen
        rtbExplain.Select(i5 + 1, i6 - i5 - 2)
        rtbExplain.SelectionBackColor = Color.PaleGreen
        rtbExplain.Select(i6 + 1, i7 - i6 - 1)
        rtbExplain.SelectionBackColor = Color.PaleGreen

        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' Odd squares: adjacent column-2 cells in rows 3-4, 5-6 and 7-8 share a colour, row 2 stands
    ''' alone in PaleGreen, and each explanation line is painted in its pair's colour.
    ''' </summary>
    Private Sub btnOddSquares_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOddSquares.Click

        ResetColors()
        ShowValues()

        rtbExplain.Visible = True

        For Each ctl As Control In grpTriangle.Controls
            Dim row As Short
            Dim col As Short
            If TypeOf ctl Is RichTextBox Then
                Dim rtb As RichTextBox = CType(ctl, RichTextBox)
                row = CShort(rtb.Tag.ToString().Substring(0, 1))
                col = CShort(rtb.Tag.ToString().Substring(1, 1))
                If col = 2 Then
                    ' Row 2 stands alone because its line pairs it with 0, which has no cell. Rows
                    ' 0 and 1 have no column-2 cell and never reach this.
                    Select Case (row)
                        Case 2
                            rtb.BackColor = Color.PaleGreen
                        Case 3, 4
                            rtb.BackColor = Color.PaleTurquoise
                        Case 5, 6
                            rtb.BackColor = Color.LightSalmon
                        Case 7, 8
                            rtb.BackColor = Color.LightGoldenrodYellow
                    End Select
                    ' Every column-2 cell in rows 2 to 8 hits one of the cases above, so each
                    ' coloured cell gets black text.
                    rtb.ForeColor = Color.Black
                End If
            End If
        Next

        Dim i0 As Short
        Dim i1 As Short
        Dim i2 As Short
        Dim i3 As Short
        Dim i4 As Short
        rtbExplain.Text = "Perfect squares (1, 4, 9, 16, 25, etc.) are the sums of adjacent numbers along the 3rd diagonal.  " & _
        "Notice the following, regarding the formation of odd squares, from Pascal's Triangle:" & vbNewLine & vbNewLine

        ' Each line writes base and exponent as two digits, e.g. "32". The exponent, at line start
        ' + 2, is shrunk and raised below.
        i0 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += vbTab + "12 =   1 =   0 +   1" & vbNewLine
        i1 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += vbTab + "32 =   9 =   3 +   6" & vbNewLine
        i2 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += vbTab + "52 = 25 = 10 + 15" & vbNewLine
        i3 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += vbTab + "72 = 49 = 21 + 28"
        i4 = CShort(rtbExplain.TextLength)
        ' Line colours follow the pairs in the triangle: PaleGreen for row 2, PaleTurquoise for
        ' rows 3-4, LightSalmon for 5-6 and LightGoldenrodYellow for 7-8.
        rtbExplain.Select(i0 + 1, i1 - i0 - 2)
        rtbExplain.SelectionBackColor = Color.PaleGreen
        rtbExplain.Select(i0 + 2, 1)
        rtbExplain.SelectionFont = New Font("Cambria", 8, FontStyle.Regular)
        rtbExplain.SelectionCharOffset = 6
        rtbExplain.Select(i1 + 1, i2 - i1 - 2)
        rtbExplain.SelectionBackColor = Color.PaleTurquoise
        rtbExplain.Select(i1 + 2, 1)
        rtbExplain.SelectionFont = New Font("Cambria", 8, FontStyle.Regular)
        rtbExplain.SelectionCharOffset = 6
        rtbExplain.Select(i2 + 1, i3 - i2 - 2)
        rtbExplain.SelectionBackColor = Color.LightSalmon
        rtbExplain.Select(i2 + 2, 1)
        rtbExplain.SelectionFont = New Font("Cambria", 8, FontStyle.Regular)
        rtbExplain.SelectionCharOffset = 6
        rtbExplain.Select(i3 + 1, i4 - i3 - 1)
        rtbExplain.SelectionBackColor = Color.LightGoldenrodYellow
        rtbExplain.Select(i3 + 2, 1)
        rtbExplain.SelectionFont = New Font("Cambria", 8, FontStyle.Regular)
        rtbExplain.SelectionCharOffset = 6

        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' Even squares: adjacent column-2 cells in rows 2-3, 4-5 and 6-7 share a colour, and the three
    ''' explanation lines use the same three colours. Row 8's column-2 cell matches no case and
    ''' keeps the group background and flipColor text.
    ''' </summary>
    Private Sub btnEvenSquares_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEvenSquares.Click

        ResetColors()
        ShowValues()

        rtbExplain.Visible = True

        For Each ctl As Control In grpTriangle.Controls
            Dim row As Short
            Dim col As Short
            If TypeOf ctl Is RichTextBox Then
                Dim rtb As RichTextBox = CType(ctl, RichTextBox)
                row = CShort(rtb.Tag.ToString().Substring(0, 1))
                col = CShort(rtb.Tag.ToString().Substring(1, 1))
                If col = 2 Then
                    Select Case (row)
                        Case 2, 3
                            rtb.BackColor = Color.PaleGreen
                            rtb.ForeColor = Color.Black
                        Case 4, 5
                            rtb.BackColor = Color.PaleTurquoise
                            rtb.ForeColor = Color.Black
                        Case 6, 7
                            rtb.BackColor = Color.LightSalmon
                            rtb.ForeColor = Color.Black
                    End Select
                End If
            End If
        Next

        Dim i0 As Short
        Dim i1 As Short
        Dim i2 As Short
        Dim i3 As Short
        rtbExplain.Text = "Perfect squares (1, 4, 9, 16, 25, etc.) are the sums of adjacent numbers along the 3rd diagonal.  " & _
        "Notice the following, regarding the formation of even squares, from Pascal's Triangle:" & vbNewLine & vbNewLine

        i0 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += vbTab + "22 =   4 =   1 +   3" & vbNewLine
        i1 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += vbTab + "42 = 16 =   6 + 10" & vbNewLine
        i2 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += vbTab + "62 = 36 = 15 + 21"
        i3 = CShort(rtbExplain.TextLength)
        ' Same layout as the odd-square lines: each range starts after the tab, and the exponent
        ' at line start + 2 is raised. The last line has no break, so it subtracts 1 instead of 2.
        rtbExplain.Select(i0 + 1, i1 - i0 - 2)
        rtbExplain.SelectionBackColor = Color.PaleGreen
        rtbExplain.Select(i0 + 2, 1)
        rtbExplain.SelectionFont = New Font("Cambria", 8, FontStyle.Regular)
        rtbExplain.SelectionCharOffset = 6
        rtbExplain.Select(i1 + 1, i2 - i1 - 2)
        rtbExplain.SelectionBackColor = Color.PaleTurquoise
        rtbExplain.Select(i1 + 2, 1)
        rtbExplain.SelectionFont = New Font("Cambria", 8, FontStyle.Regular)
        rtbExplain.SelectionCharOffset = 6
        rtbExplain.Select(i2 + 1, i3 - i2 - 1)
        rtbExplain.SelectionBackColor = Color.LightSalmon
        rtbExplain.Select(i2 + 2, 1)
        rtbExplain.SelectionFont = New Font("Cambria", 8, FontStyle.Regular)
        rtbExplain.SelectionCharOffset = 6

        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' Fibonacci: cells whose row and column add to the same total share one colour, for totals 0
    ''' to 8. Each explanation entry, a sum of such cells' numbers, is painted in the colour of its
    ''' total.
    ''' </summary>
    Private Sub btnFibonacci_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles btnFibonacci.Click
        ResetColors()
        ShowValues()

        rtbExplain.Visible = True

        For Each ctl As Control In grpTriangle.Controls
            Dim row As Short
            Dim col As Short
            If TypeOf ctl Is RichTextBox Then
                Dim rtb As RichTextBox = CType(ctl, RichTextBox)
                row = CShort(rtb.Tag.ToString().Substring(0, 1))
                col = CShort(rtb.Tag.ToString().Substring(1, 1))
                ' Example: total 5 covers cells (5,0), (4,1) and (3,2), painted PaleTurquoise, the
                ' colour given below to the entry "  8 = 3 + 4 + 1". Totals of 9 and above match
                ' no case and keep the group background.
                Select Case row + col
                    Case 0
                        rtb.BackColor = Color.White
                    Case 1
                        rtb.BackColor = Color.LightPink
                    Case 2
                        rtb.BackColor = Color.Wheat
                    Case 3
                        rtb.BackColor = Color.LemonChiffon
                    Case 4
                        rtb.BackColor = Color.PaleGreen
                    Case 5
                        rtb.BackColor = Color.PaleTurquoise
                    Case 6
                        rtb.BackColor = Color.LightSalmon
                    Case 7
                        rtb.BackColor = Color.Orchid
                    Case 8
                        rtb.BackColor = Color.LightGoldenrodYellow
                End Select
                ' Cells with a total of 9 or more keep flipColor text, which sets them apart from
                ' the highlighted diagonals.
                If row + col < 9 Then
                    rtb.ForeColor = Color.Black
                End If
            End If
        Next

        Dim i0 As Short
        Dim i1 As Short
        Dim i2 As Short
        Dim i3 As Short
        Dim i4 As Short
        Dim i5 As Short
        Dim i6 As Short
        Dim i7 As Short
        Dim i8 As Short
        Dim i9 As Short
        rtbExplain.Text = "The Fibonacci Sequence is a sequence of numbers beginning with a pair of 1's, and followed by successive terms where each is the sum of the two previous terms.  " & _
        "That is, the sequence of numbers 1, 1, 2, 3, 5, 8, 13, 21, 34, ...  Notice the following from Pascal's Triangle:" & vbNewLine & vbNewLine

        ' Two columns again. Left entries (totals 0 to 4) start with a tab and end with two tabs;
        ' right entries (totals 5 to 8) have no leading tab and end with a line break.
        i0 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += vbTab + "1 = 0 + 1" + vbTab + vbTab
        i1 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += "  8 = 3 + 4 + 1" & vbNewLine
        i2 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += vbTab + "1 = 0 + 1" + vbTab + vbTab
        i3 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += "13 = 1 + 6 + 5 + 1" & vbNewLine
        i4 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += vbTab + "2 = 1 + 1" + vbTab + vbTab
        i5 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += "21 = 4 + 10 + 6 + 1" & vbNewLine
        i6 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += vbTab + "3 = 2 + 1" + vbTab + vbTab
        i7 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += "34 = 1 + 10 + 15 + 7 + 1" & vbNewLine
        i8 = CShort(rtbExplain.TextLength)
        rtbExplain.Text += vbTab + "5 = 1 + 3 + 1"
        i9 = CShort(rtbExplain.TextLength)
        ' Left ranges start after the tab; right ranges start at their offset and stop one short
        ' of the next line. Colours pair with the triangle: White for total 0, PaleTurquoise 5,
        ' LightPink 1, LightSalmon 6, Wheat 2, Orchid 7, LemonChiffon 3, LightGoldenrodYellow 8
        ' and PaleGreen 4.
        rtbExplain.Select(i0 + 1, i1 - i0 - 2)
        rtbExplain.SelectionBackColor = Color.White
        rtbExplain.Select(i1, i2 - i1 - 1)
        rtbExplain.SelectionBackColor = Color.PaleTurquoise
        rtbExplain.Select(i2 + 1, i3 - i2 - 2)
        rtbExplain.SelectionBackColor = Color.LightPink
        rtbExplain.Select(i3, i4 - i3 - 1)
        rtbExplain.SelectionBackColor = Color.LightSalmon
        rtbExplain.Select(i4 + 1, i5 - i4 - 2)
        rtbExplain.SelectionBackColor = Color.Wheat
        rtbExplain.Select(i5, i6 - i5 - 1)
        rtbExplain.SelectionBackColor = Color.Orchid
        rtbExplain.Select(i6 + 1, i7 - i6 - 2)
        rtbExplain.SelectionBackColor = Color.LemonChiffon
        rtbExplain.Select(i7, i8 - i7 - 1)
        rtbExplain.SelectionBackColor = Color.LightGoldenrodYellow
        rtbExplain.Select(i8 + 1, i9 - i8)
        rtbExplain.SelectionBackColor = Color.PaleGreen

        btnCloseForm.Select()

    End Sub

    Private Sub btnCloseForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseForm.Click
        Dim myAnswer As DialogResult
        ' The question quotes the form's caption, and the form closes only on Yes.
        myAnswer = MessageBox.Show("Do you want to close """ + Me.Text + """?", "Close", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If myAnswer = Windows.Forms.DialogResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Passes this whole form instance to zF.Print.
        zF.Print(Me)
    End Sub

    Private Sub btnGlossary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGlossary.Click
        ' Modal: this form waits until the glossary window closes, and the same frmGlossary
        ' instance is shown on every click.
        Me.frmGlossary.ShowDialog()
    End Sub

#End Region

End Class
