' Windows form that teaches Mersenne numbers and the perfect numbers built from them in three user
' steps: enter n and compute 2^n − 1, test that value for primality, then show the perfect number
' for a chosen exponent. Load writes and styles the explanatory sentences, fills the combo with 1
' to 12 and empties the result boxes. btnCalcMn_Click validates n and stores it and 2^n − 1 in
' shared fields; btnCheckPrime_Click reads those fields and refuses to run unless a successful
' Calculate has left mersenneNumber above zero. When the test lands on an exponent listed in
' pMersenne, it selects the matching combo item, whose change handler sets iPerfect, and
' btnShowPN_Click uses iPerfect to pick p. Every exponent and subscript is drawn by selecting a
' character range in a RichTextBox, then shrinking it and shifting it off the baseline.
Option Explicit On
Option Strict On
Option Infer Off
Imports System.Numerics

Public Class PR_Mersenne

    ''' <summary>
    ''' Created once with this form, so every Glossary click shows the same instance rather than a
    ''' new one.
    ''' </summary>
    Public frmGlossary As New Glossary

    ''' <summary>
    ''' Number of items loaded into cboN, numbered 1 to 12. The primality step bounds its pMersenne
    ''' search by the item count, so pMersenne and nSuffix must keep valid entries at indices 1 to
    ''' 12.
    ''' </summary>
    Public Const NPERFECTNUMBERS As Int16 = 12
    Public Const M_BREAK As Int16 = 78

    ''' <summary>
    ''' Index into pMersenne and nSuffix used by Show PN. It starts at 0, where pMersenne(0) = 1.
    ''' After any combo selection it holds the number printed on the chosen item, 1 to 12, because
    ''' the change handler parses the item text rather than taking SelectedIndex.
    ''' </summary>
    Public Shared iPerfect As Int16 = 0                 ' cbo values: 0 to 11 (n = 1 to 12)
    ''' <summary>
    ''' The n last accepted by Calculate, reset to 0 on load and on any click in txtN. Check if
    ''' Prime reads it to choose between prepared results and trial division.
    ''' </summary>
    Public Shared mersenneIndex As BigInteger = 0       ' Value of the index of the Mersenne number generator
    ''' <summary>
    ''' Holds 2^n − 1 for the current n, or 0 when no valid n has been calculated. Check if Prime
    ''' treats any value below 1 as the earlier steps not being done.
    ''' </summary>
    Public Shared mersenneNumber As BigInteger = 0      ' Value of the Mersenne number generator
    ' Shows the initial values for Mersenne primes. Starts with 1 to index them
    Public Shared pMersenne() As BigInteger = _
            {1, 2, 3, 5, 7, 13, 17, 19, 31, 61, 89, 107, 127, 521}
    ''' <summary>
    ''' Ordinal suffix indexed the same way as pMersenne, so 1 gives "st", 2 "nd", 3 "rd" and 4 to
    ''' 14 "th". For example, k = 12 prints "12th".
    ''' </summary>
    Public Shared nSuffix() As String = _
            {"th", "st", "nd", "rd", "th", "th", "th", "th", "th", "th", "th", "th", "th", "th", "th"}
    ''' <summary>
    ''' Prepared display text that Show PN uses instead of the formatted product when p is 89. The
    ''' digit count is part of the string, not derived from any computation.
    ''' </summary>
    Public Shared M89 As String = "191,561,942,608,236,107,294,793,378,084,303,638,130,997,321,548,169,216" _
                            & "    (value has 54 digits)"
    ''' <summary>
    ''' Used the same way when p is 107.
    ''' </summary>
    Public Shared M107 As String = "13,164,036,458,569,648,337,239,753,460,458,722,910,223,472,318,386,943,117,783,728,128" _
                            & "    (value has 65 digits)"
    ''' <summary>
    ''' Used the same way when p is 127.
    ''' </summary>
    Public Shared M127 As String = "14,474,011,154,664,524,427,946,373,126,085,988,481,573,677,491,474,835,889,066,354,349,131,199,152,128" _
                            & "    (value has 77 digits)"

    '===================================================================
    '           P R I M E   E Q U A T I O N S   F O R M   L O A D
    '===================================================================
    Private Sub PR_Mersenne_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        ' Brackets are required because VB names are case-insensitive, so iN would otherwise read
        ' as the keyword In.
        Dim [iN] As Int16
        ' Start offset of the formula inside each RichTextBox. It is measured before the formula
        ' is appended, so later Select calls can be written relative to it.
        Dim m As Int16

        ' Placeholder text. btnCalcMn_Click rejects any entry whose first character is "E", which
        ' catches this placeholder if the user never replaces it.
        txtN.Text = "Enter Value"

        ' Shared fields outlive a closed instance, so they are reset here. With mersenneNumber at
        ' 0, Check if Prime refuses to run until Calculate succeeds.
        iPerfect = 0
        mersenneIndex = 0
        mersenneNumber = 0

        ' ======================================================================
        '   S E T   F O R M A T   F O R   M E R S E N N E    P R I M E S
        ' ======================================================================
        rtbMP_Defn1.Text = "Mersenne Numbers are numbers of the form "
        ' m is the index of the "2" appended next, so m + 1 is the n that becomes the exponent.
        m = CShort(rtbMP_Defn1.TextLength)
        rtbMP_Defn1.Text &= "2n - 1."
        ' Styling runs from broad to narrow: the whole box gets regular text, then the formula is
        ' bolded, then the exponent is shrunk and raised. Reversing the order would overwrite the
        ' smaller styles.
        rtbMP_Defn1.SelectAll()
        rtbMP_Defn1.SelectionFont = New Font("SanSerif", 10, FontStyle.Regular)
        rtbMP_Defn1.Select(m, 6)                        ' 2n - 1 characters
        rtbMP_Defn1.SelectionFont = New Font("SanSerif", 10, FontStyle.Bold)
        rtbMP_Defn1.Select(CInt(m + 1), 1)              ' the n in 2n
        rtbMP_Defn1.SelectionFont = New Font("SanSerif", 7, FontStyle.Bold)
        ' A positive char offset raises the selection above the baseline, so "2n" reads as 2 to
        ' the power n. The negative offsets elsewhere lower subscripts.
        rtbMP_Defn1.SelectionCharOffset = 6

        ' Offsets here are fixed counts. Index 1 is the n after M, lowered as a subscript, and
        ' index 8 is the n after 2, counting both double spaces around the equals sign.
        rtbMn.Text = "Mn  =  2n - 1"
        rtbMn.SelectAll()
        rtbMn.SelectionFont = New Font("SanSerif", 10, FontStyle.Bold)
        rtbMn.Select(1, 1)                               ' the n in Mn
        rtbMn.SelectionFont = New Font("SanSerif", 7, FontStyle.Bold)
        rtbMn.SelectionCharOffset = -2
        rtbMn.Select(8, 1)                               ' the n in 2n
        rtbMn.SelectionFont = New Font("SanSerif", 7, FontStyle.Bold)
        rtbMn.SelectionCharOffset = 6

        ' Index 39 is where "a = 2" begins in this exact sentence. Editing the wording shifts it,
        ' and every hard-coded Select position must then be recounted.
        rtbMP_Fact1.Text = "If an - 1 is prime (a > 0, k > 1) then a = 2."
        rtbMP_Fact1.SelectAll()
        rtbMP_Fact1.SelectionFont = New Font("SanSerif", 10, FontStyle.Regular)
        rtbMP_Fact1.Select(3, 6)                        ' an - 1 characters
        rtbMP_Fact1.SelectionFont = New Font("SanSerif", 10, FontStyle.Bold)
        rtbMP_Fact1.Select(4, 1)               ' the n in an
        rtbMP_Fact1.SelectionFont = New Font("SanSerif", 7, FontStyle.Bold)
        rtbMP_Fact1.SelectionCharOffset = 6
        rtbMP_Fact1.Select(39, 5)                        ' "a = 2" here
        rtbMP_Fact1.SelectionFont = New Font("SanSerif", 10, FontStyle.Bold)

        ' This sentence has the same length up to "then " as the one above, so 39 now lands on the
        ' n in "n is prime".
        rtbMP_Fact2.Text = "If 2n - 1 is prime (a > 0, k > 1) then n is prime."
        rtbMP_Fact2.SelectAll()
        rtbMP_Fact2.SelectionFont = New Font("SanSerif", 10, FontStyle.Regular)
        rtbMP_Fact2.Select(3, 6)                        ' 2n - 1 characters
        rtbMP_Fact2.SelectionFont = New Font("SanSerif", 10, FontStyle.Bold)
        rtbMP_Fact2.Select(4, 1)               ' the n in 2n
        rtbMP_Fact2.SelectionFont = New Font("SanSerif", 7, FontStyle.Bold)
        rtbMP_Fact2.SelectionCharOffset = 6
        rtbMP_Fact2.Select(39, 1)                        ' "n" here
        rtbMP_Fact2.SelectionFont = New Font("SanSerif", 10, FontStyle.Bold)

        ' Later offsets are relative to m: m + 1 and m + 8 are the two p characters of "Mp  =  2p
        ' - 1", and m + 21 is the p in "where p is prime".
        rtbMP_Defn2.Text = "Because of these facts, Mersenne Primes are often shown in the form "
        m = CShort(rtbMP_Defn2.TextLength)
        rtbMP_Defn2.Text &= "Mp  =  2p - 1, where p is prime."
        rtbMP_Defn2.SelectAll()
        rtbMP_Defn2.SelectionFont = New Font("SanSerif", 10, FontStyle.Regular)
        rtbMP_Defn2.Select(m, 13)                        ' "Mp  =  2p - 1" characters
        rtbMP_Defn2.SelectionFont = New Font("SanSerif", 10, FontStyle.Bold)

        rtbMP_Defn2.Select(CInt(m + 1), 1)              ' the p in Mp
        rtbMP_Defn2.SelectionFont = New Font("SanSerif", 7, FontStyle.Bold)
        rtbMP_Defn2.SelectionCharOffset = -2
        rtbMP_Defn2.Select(CInt(m + 8), 1)              ' the p in 2p
        rtbMP_Defn2.SelectionFont = New Font("SanSerif", 7, FontStyle.Bold)
        rtbMP_Defn2.SelectionCharOffset = 6
        rtbMP_Defn2.Select(CInt(m + 21), 1)              ' the p in "where p is prime."
        rtbMP_Defn2.SelectionFont = New Font("SanSerif", 10, FontStyle.Bold)

        ' ======================================================================
        '   S E T   F O R M A T   F O R   P E R F E C T    N U M B E R S
        ' ======================================================================
        rtbPN_Fact1.Text = "If 2p - 1 is prime (i.e., a Mersenne Prime) then "
        ' Offsets from m assume Form1.multSign is a single character. With that, "n = (2p-1) X (2p
        ' - 1)" is 21 characters long, m + 6 covers "p-1" and m + 15 is the second p.
        m = CShort(rtbPN_Fact1.TextLength)
        rtbPN_Fact1.Text &= "n = (2p-1) " & Form1.multSign & " (2p - 1) is a perfect number."
        rtbPN_Fact1.SelectAll()
        rtbPN_Fact1.SelectionFont = New Font("SanSerif", 10, FontStyle.Regular)
        rtbPN_Fact1.Select(3, 6)                        ' 2p - 1 characters
        rtbPN_Fact1.SelectionFont = New Font("SanSerif", 10, FontStyle.Bold)
        rtbPN_Fact1.Select(4, 1)               ' the p in 2p
        rtbPN_Fact1.SelectionFont = New Font("SanSerif", 7, FontStyle.Bold)
        rtbPN_Fact1.SelectionCharOffset = 6
        rtbPN_Fact1.Select(m, 21)                        ' "n = (2p-1) * (2p - 1)" characters
        rtbPN_Fact1.SelectionFont = New Font("SanSerif", 10, FontStyle.Bold)
        rtbPN_Fact1.Select(CInt(m + 6), 3)              ' the p-1 in 2p-1
        rtbPN_Fact1.SelectionFont = New Font("SanSerif", 7, FontStyle.Bold)
        rtbPN_Fact1.SelectionCharOffset = 6
        rtbPN_Fact1.Select(CInt(m + 15), 1)              ' the p in 2p (2nd one)
        rtbPN_Fact1.SelectionFont = New Font("SanSerif", 7, FontStyle.Bold)
        rtbPN_Fact1.SelectionCharOffset = 6
        '=====================================================================
        '        L O A D   C B O
        '=====================================================================

        cboN.Items.Clear()
        ' Items are the numbers 1 to 12 with leading spaces. cboN_SelectedIndexChanged converts
        ' the item text back to a number, so the text must stay numeric apart from whitespace.
        For [iN] = 1 To NPERFECTNUMBERS
            cboN.Items.Add("     " & [iN].ToString)
        Next
        cboN.EndUpdate()
        ' Empties all result boxes; the same routine runs when txtN is clicked.
        ClearText()

        ' Puts focus on the Close button rather than on txtN.
        btnCloseForm.Select()

    End Sub     ' Prime Equations Form Load

    ''' <summary>
    ''' Empties every box filled by the three steps, plus the carry-over label. It leaves the shared
    ''' fields alone, so callers that need a full reset zero those themselves.
    ''' </summary>
    Private Sub ClearText()
        rtbMnLine1.Text = ""

        rtbIsPrime.Text = ""
        lblCarryover.Text = ""

        rtbPN_Begin.Text = ""
        rtbPN_Begin1.Text = ""

        rtbPN1.Text = ""
        rtbPN2.Text = ""
        rtbPN3.Text = ""
        rtbPN4.Text = ""

    End Sub


    '=======================================================================
    '    Calculates the Perfect Number of the generating prime.
    '=======================================================================
    Private Sub btnShowPN_Click(sender As System.Object, _
                                e As System.EventArgs) Handles btnShowPN.Click
        ' l1 to l4 record the text length just before and just after each exponent is appended, so
        ' Select(l1, l2 - l1) covers exactly the digits to restyle.
        Dim l1, l2, l3, l4 As Int16
        Dim mExpSq As BigInteger
        ' p is chosen through iPerfect, which the combo sets. Worked case: choosing item 5 gives
        ' iPerfect 5 and p = pMersenne(5) = 13.
        Dim p As BigInteger = pMersenne(iPerfect)

        ' The ordinal uses the same index, so iPerfect 5 reads "The 5th Mersenne prime's exponent
        ' is p = 13".
        rtbPN_Begin.Text = "The " & iPerfect & nSuffix(iPerfect) & " Mersenne prime's exponent is p = " & _
                                   pMersenne(iPerfect).ToString("#,###")
        rtbPN_Begin.SelectAll()
        rtbPN_Begin.SelectionFont = New Font("SanSerif", 10, FontStyle.Regular)
        rtbPN_Begin.SelectionAlignment = HorizontalAlignment.Center

        ' Mp = 2^p − 1, computed with the zF helpers; for p = 13 that is 8,191.
        mExpSq = zF.BigSub(zF.BigExp(2, p), 1)
        ' Built as "M", p, " = 2", p, " - 1 = ", Mp, giving "M13 = 213 - 1 = 8,191". The first 13
        ' is then lowered as a subscript and the second raised as the exponent.
        rtbPN_Begin1.Text = "M"                                                         ' Generate the Mersenne Prime
        l1 = CShort(rtbPN_Begin1.TextLength)
        rtbPN_Begin1.Text &= p.ToString("#,###")
        l2 = CShort(rtbPN_Begin1.TextLength)
        rtbPN_Begin1.Text &= " = 2"
        l3 = CShort(rtbPN_Begin1.TextLength)
        rtbPN_Begin1.Text &= pMersenne(iPerfect).ToString("#,###")
        l4 = CShort(rtbPN_Begin1.TextLength)
        rtbPN_Begin1.Text &= " - 1 = " & mExpSq.ToString("#,###")
        rtbPN_Begin1.SelectAll()
        rtbPN_Begin1.SelectionFont = New Font("SanSerif", 10, FontStyle.Regular)
        rtbPN_Begin1.SelectionAlignment = HorizontalAlignment.Center
        rtbPN_Begin1.Select(l1, l2 - l1)                          ' "M##" are identified as math characters
        rtbPN_Begin1.SelectionFont = New Font("SanSerif", 7, FontStyle.Regular)
        rtbPN_Begin1.SelectionCharOffset = -2
        rtbPN_Begin1.Select(l3, l4 - l3)                          ' "##" on the right are identified as math characters
        rtbPN_Begin1.SelectionFont = New Font("SanSerif", 7, FontStyle.Regular)
        rtbPN_Begin1.SelectionCharOffset = 6

        '                                                       Line 1:  PN = (2p-1) * (2p - 1)
        '===================================================================================================
        rtbPN1.Text = "PN  =  (2"                                                           ' Line 1 
        l1 = CShort(rtbPN1.TextLength)
        rtbPN1.Text &= "p - 1"
        l2 = CShort(rtbPN1.TextLength)
        rtbPN1.Text &= ") " & Form1.multSign & " (2"
        l3 = CShort(rtbPN1.TextLength)
        rtbPN1.Text &= "p"
        l4 = CShort(rtbPN1.TextLength)
        rtbPN1.Text &= " - 1)"
        rtbPN1.SelectAll()
        rtbPN1.SelectionFont = New Font("SanSerif", 10, FontStyle.Regular)
        rtbPN1.SelectionAlignment = HorizontalAlignment.Center
        rtbPN1.Select(l1, l2 - l1)                          ' "##-1" are identified as math characters
        rtbPN1.SelectionFont = New Font("SanSerif", 7, FontStyle.Regular)
        rtbPN1.SelectionCharOffset = 6
        rtbPN1.Select(l3, l4 - l3)                          ' "##" on the right are identified as math characters
        rtbPN1.SelectionFont = New Font("SanSerif", 7, FontStyle.Regular)
        rtbPN1.SelectionCharOffset = 6


        '                                                       Line 2:  PN = (2p-1) * (2p - 1)
        '===================================================================================================
        rtbPN2.Text = "PN  =  (2"                                                           ' Line 2 
        l1 = CShort(rtbPN2.TextLength)
        ' The first exponent is p − 1 with thousands separators. For p = 13 the row reads "PN  =
        ' (212) X (213 - 1)" before 12 and 13 are raised.
        rtbPN2.Text &= CStr(zF.BigSub(p, 1).ToString("#,###"))
        l2 = CShort(rtbPN2.TextLength)
        rtbPN2.Text &= ") " & Form1.multSign & " (2"
        l3 = CShort(rtbPN2.TextLength)
        rtbPN2.Text &= p.ToString("#,###")
        l4 = CShort(rtbPN2.TextLength)
        rtbPN2.Text &= " - 1)"
        rtbPN2.SelectAll()
        rtbPN2.SelectionFont = New Font("SanSerif", 10, FontStyle.Regular)
        rtbPN2.SelectionAlignment = HorizontalAlignment.Center
        rtbPN2.Select(l1, l2 - l1)                          ' "##-1" are identified as math characters
        rtbPN2.SelectionFont = New Font("SanSerif", 7, FontStyle.Regular)
        rtbPN2.SelectionCharOffset = 6
        rtbPN2.Select(l3, l4 - l3)                          ' "##" on the right are identified as math characters
        rtbPN2.SelectionFont = New Font("SanSerif", 7, FontStyle.Regular)
        rtbPN2.SelectionCharOffset = 6

        '                                                       Line 3:  PN = (2p-1) * (2p - 1)
        '===================================================================================================
        Dim x1 As BigInteger = zF.BigExp(2, p - 1)
        Dim x2 As BigInteger = zF.BigSub(zF.BigExp(2, p), 1)

        rtbPN3.Text = "PN  =  (" & x1.ToString("#,###") & ") " & Form1.multSign & " (" & x2.ToString("#,###") & ")"
        rtbPN3.SelectAll()
        rtbPN3.SelectionFont = New Font("SanSerif", 10, FontStyle.Regular)
        rtbPN3.SelectionAlignment = HorizontalAlignment.Center

        ' x3 is the perfect number itself: 4,096 × 8,191 = 33,550,336 for p = 13.
        Dim x3 As BigInteger = zF.BigMult(x1, x2)
        ' For p of 89, 107 and 127 the result row shows the prepared strings with their digit
        ' counts. Every other p shows the formatted x3.
        Select Case p
            Case 89
                rtbPN4.Text = "=  " & M89
            Case 107
                rtbPN4.Text = "=  " & M107
            Case 127
                rtbPN4.Text = "=  " & M127
            Case Else
                rtbPN4.Text = "=  " & CStr(x3.ToString("#,###"))
        End Select

        rtbPN4.SelectAll()
        rtbPN4.SelectionFont = New Font("SanSerif", 10, FontStyle.Regular)
        rtbPN4.SelectionAlignment = HorizontalAlignment.Center

        '===================================================================================================

    End Sub     ' Show Perfect Number


    '=====================================================================
    '    C B O   S E L E C T E D   I N D E X   C H A N G E D 
    '=====================================================================
    Private Sub cboN_SelectedIndexChanged(sender As System.Object, _
                                          e As System.EventArgs) Handles cboN.SelectedIndexChanged

        ' Parses the item text rather than SelectedIndex, so item "     5" yields 5. The same
        ' handler runs when Check if Prime or a txtN click sets SelectedIndex in code.
        iPerfect = CShort(cboN.Text)

    End Sub

    '=====================================================================
    '    C A L C U L A T E   M N 
    '=====================================================================
    Private Sub btnCalcMn_Click(sender As System.Object, e As System.EventArgs) Handles btnCalcMn.Click
        ' Uses the same offset bookkeeping as Show PN, applied to the n on both sides of the
        ' equals sign.
        Dim l1, l2, l3, l4 As Int16
        Dim dr As DialogResult
        ' Cleared first, so a rejected n leaves nothing for Check if Prime to test.
        mersenneNumber = 0

        ' An empty box or the "Enter Value" placeholder is rejected before parsing; any entry
        ' beginning with a capital E is also caught here.
        If txtN.Text.Length = 0 OrElse txtN.Text.Substring(0, 1) = "E" Then
            ' No value has been entered.  Asks the user to re-enter the value.
            dr = MessageBox.Show("The value of ""n"" is missing.  Please re-enter the value of ""n"" for your Mersenne Number.", _
                                 "Non-Numerical Parameter", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Exit Sub
        Else
            Try

                ' BigInteger.Parse throws on text that is not an integer, such as letters or a
                ' decimal point. The Catch then shows the same missing-value message.
                mersenneIndex = BigInteger.Parse(txtN.Text)

            Catch ex As Exception
                ' Value is non-numerical.  Asks the user to re-enter the value.
                dr = MessageBox.Show("The value of ""n"" is missing.  Please re-enter the value of ""n"" for your Mersenne Number.", _
                                     "Non-Numerical Parameter", MessageBoxButtons.OK, MessageBoxIcon.Hand)
                Exit Sub
            End Try
        End If

        ' Accepted n runs from 2 to 167. Any value outside that range exits with mersenneNumber
        ' still 0, so the primality step stays blocked.
        If mersenneIndex < 2 Then
            ' n is an invalid number.  Asks the user to re-enter "n".
            dr = MessageBox.Show("The value of ""n"" must be greater than 1.  Please re-enter the value of ""n"" for your Mersenne Number.", _
                                 "Minimum Value Violation", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Exit Sub
        End If

        If mersenneIndex > 167 Then
            ' Exponent is too large
            dr = MessageBox.Show("The value of ""n"" must be less than 168.  Please re-enter the value of ""n"" for your Mersenne Number.", _
                                 "Maximum Value Violation", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Exit Sub
        End If

        ' Computed only after both range checks pass. For example, n = 11 gives 2^11 − 1 = 2,047.
        mersenneNumber = zF.BigSub(zF.BigExp(2, mersenneIndex), 1)
        ' For n = 11 the display reads "M11  =  (211 - 1)  =  2,047". The l1–l2 range covers the
        ' first 11, which is lowered, and the l3–l4 range covers the second, which is raised.
        rtbMnLine1.Text = "M"                   ' Generate the Mersenne Number
        l1 = CShort(rtbMnLine1.TextLength)
        rtbMnLine1.Text &= mersenneIndex.ToString("#,###")
        l2 = CShort(rtbMnLine1.TextLength)
        rtbMnLine1.Text &= "  =  (2"
        l3 = CShort(rtbMnLine1.TextLength)
        rtbMnLine1.Text &= mersenneIndex.ToString("#,###")
        l4 = CShort(rtbMnLine1.TextLength)

        ' When n is 167 the value is written from a fixed digit string instead of the formatted
        ' mersenneNumber. Every other accepted n formats the computed value.
        Select Case mersenneIndex
            Case 2 To 166
                rtbMnLine1.Text &= " - 1)  =  " & mersenneNumber.ToString("#,###")

            Case 167
                rtbMnLine1.Text &= " - 1)  =  187,072,209,578,355,573,530,071,658,587,684,226,515,959,365,500,927"
        End Select

        rtbMnLine1.SelectAll()
        rtbMnLine1.SelectionFont = New Font("SanSerif", 10, FontStyle.Regular)
        rtbMnLine1.SelectionAlignment = HorizontalAlignment.Center
        rtbMnLine1.Select(l1, l2 - l1)                        ' "M/n = 2^" are identified as math characters
        rtbMnLine1.SelectionFont = New Font("SanSerif", 7, FontStyle.Regular)
        rtbMnLine1.SelectionCharOffset = -2
        rtbMnLine1.Select(l3, l4 - l3)                          ' "##" on the right are identified as math characters
        rtbMnLine1.SelectionFont = New Font("SanSerif", 7, FontStyle.Regular)
        rtbMnLine1.SelectionCharOffset = 6

    End Sub

    '===================================================================
    '       C H E C K   F O R   P R I M E (2^n - 1)
    '===================================================================
    Private Sub btnCheckPrime_Click(sender As Object, e As EventArgs) Handles btnCheckPrime.Click

        ' quotient and remainder come from the trial division below. When a divisor is found,
        ' quotient is displayed as the cofactor.
        Dim divisor, quotient As BigInteger
        Dim remainder As BigInteger     ' remainder after dividing the tested prime number into the number to be tested.
        Dim mNumber As BigInteger
        Dim dr As DialogResult
        Dim mPrime As BigInteger
        ' Kept after the For loop ends: once the loop exits, primes(i − 1) is the last prime that
        ' was tested.
        Dim i As Int64

        ' Zero means no number is calculated: since load, since txtN was clicked, or since
        ' Calculate last ran, up to its range checks; each of these resets it.
        If mersenneNumber < 1 Then
            dr = MessageBox.Show("Please complete Step 1 and Step 2 before proceeding to Step 3.", _
                                 "Steps Out of Order", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If mersenneIndex > 167 Then
            dr = MessageBox.Show("Mersenne numbers for values of ""n"" above 100 are beyond the ability of this App.  Please enter a smaller number.", _
                                 "Maximum value violation", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        mNumber = mersenneNumber        ' Sets the number to be tested for primality
        ' Output is rebuilt from empty on each run, so repeated clicks do not stack results.
        rtbIsPrime.Text = ""

        mPrime = mersenneIndex

        ' Exponents listed as cases get prepared text instead of trial division. Cases 61, 89, 107
        ' and 127 report prime and select their combo item; the rest report a fixed factor pair.
        ' Any other accepted n falls to Case Else.
        Select Case mPrime
            Case 61
                rtbIsPrime.Text &= vbCrLf & vbCrLf & mNumber.ToString("#,###") & " is prime."
                rtbIsPrime.SelectAll()
                rtbIsPrime.SelectionFont = New Font("SanSerif", 9, FontStyle.Regular)
                rtbIsPrime.SelectionAlignment = HorizontalAlignment.Center
                lblCarryover.Text = "From the left side of this sheet, n = " & mersenneIndex.ToString("#,###") & _
                                     " generates the 9th perfect number."
                ' Selecting index 8 fires cboN_SelectedIndexChanged, which reads item "     9" and
                ' sets iPerfect to 9. Show PN then uses pMersenne(9) = 61.
                cboN.SelectedIndex = 8
            Case 67
                ' Composite cases write the "not prime" sentence first, then a second row with the
                ' number and its two factors joined by Form1.multSign.
                rtbIsPrime.Text &= mNumber.ToString("#,###") & " is not prime." & vbCrLf & vbCrLf
                rtbIsPrime.Text = rtbIsPrime.Text & mNumber.ToString("#,###") & _
                                  "  =  193,707,721  " & Form1.multSign & "  761,838,257,287"
                rtbIsPrime.SelectAll()
                rtbIsPrime.SelectionFont = New Font("SanSerif", 9, FontStyle.Regular)
                rtbIsPrime.SelectionAlignment = HorizontalAlignment.Center

            Case 89     ' k = 10
                rtbIsPrime.Text &= vbCrLf & vbCrLf & vbTab & mNumber.ToString("#,###") & " is prime."
                rtbIsPrime.SelectAll()
                rtbIsPrime.SelectionFont = New Font("SanSerif", 9, FontStyle.Regular)
                rtbIsPrime.SelectionAlignment = HorizontalAlignment.Center
                lblCarryover.Text = "From the left side of this sheet, n = " & mersenneIndex.ToString("#,###") & _
                                     " generates the 10th perfect number."
                ' Index 9 maps to item 10, so iPerfect becomes 10 and p = pMersenne(10) = 89.
                cboN.SelectedIndex = 9

            Case 101
                rtbIsPrime.Text &= mNumber.ToString("#,###") & " is not prime." & vbCrLf & vbCrLf
                rtbIsPrime.Text = rtbIsPrime.Text & mNumber.ToString("#,###") & _
                                             "  =  7,432,339,208,719  " & Form1.multSign & "  341,117,531,003,194,129"
                rtbIsPrime.SelectAll()
                rtbIsPrime.SelectionFont = New Font("SanSerif", 9, FontStyle.Regular)
                rtbIsPrime.SelectionAlignment = HorizontalAlignment.Center

            Case 103
                rtbIsPrime.Text &= mNumber.ToString("#,###") & " is not prime." & vbCrLf & vbCrLf
                rtbIsPrime.Text = rtbIsPrime.Text & mNumber.ToString("#,###") & _
                                             "  =  2,550,183,799  " & Form1.multSign & "  3,976,656,429,941,438,590,393"
                rtbIsPrime.SelectAll()
                rtbIsPrime.SelectionFont = New Font("SanSerif", 9, FontStyle.Regular)
                rtbIsPrime.SelectionAlignment = HorizontalAlignment.Center

            Case 107    ' k = 11
                rtbIsPrime.Text &= vbCrLf & vbCrLf & mNumber.ToString("#,###") & " is prime."
                rtbIsPrime.SelectAll()
                rtbIsPrime.SelectionFont = New Font("SanSerif", 9, FontStyle.Regular)
                rtbIsPrime.SelectionAlignment = HorizontalAlignment.Center
                lblCarryover.Text = "From the left side of this sheet, n = " & mersenneIndex.ToString("#,###") & _
                                     " generates the 11th perfect number."
                ' Index 10 maps to item 11, so iPerfect becomes 11 and p = 107.
                cboN.SelectedIndex = 10

            Case 109
                rtbIsPrime.Text &= mNumber.ToString("#,###") & " is not prime." & vbCrLf & vbCrLf
                rtbIsPrime.Text = rtbIsPrime.Text & mNumber.ToString("#,###") & _
                                                     "  =  745,988,807  " & Form1.multSign & _
                                                     "  870,035,986,098,720,987,332,873"
                rtbIsPrime.SelectAll()
                rtbIsPrime.SelectionFont = New Font("SanSerif", 9, FontStyle.Regular)
                rtbIsPrime.SelectionAlignment = HorizontalAlignment.Center

            Case 127    ' k = 12
                rtbIsPrime.Text &= vbCrLf & vbCrLf & mNumber.ToString("#,###") & " is prime."
                rtbIsPrime.SelectAll()
                rtbIsPrime.SelectionFont = New Font("SanSerif", 9, FontStyle.Regular)
                rtbIsPrime.SelectionAlignment = HorizontalAlignment.Center
                lblCarryover.Text = "From the left side of this sheet, n = " & mersenneIndex.ToString("#,###") & _
                                     " generates the 12th perfect number."
                ' Index 11 maps to item 12, so iPerfect becomes 12 and p = 127.
                cboN.SelectedIndex = 11

            Case 137
                rtbIsPrime.Text &= mNumber.ToString("#,###") & " is not prime." & vbCrLf & vbCrLf
                rtbIsPrime.Text = rtbIsPrime.Text & mNumber.ToString("#,###") & _
                                             "  =  32,032,215,596,496,435,569  " & Form1.multSign & _
                                             "  5,439,042,183,600,204,290,159"
                rtbIsPrime.SelectAll()
                rtbIsPrime.SelectionFont = New Font("SanSerif", 9, FontStyle.Regular)
                rtbIsPrime.SelectionAlignment = HorizontalAlignment.Center

            Case 139
                rtbIsPrime.Text &= mNumber.ToString("#,###") & " is not prime." & vbCrLf & vbCrLf
                rtbIsPrime.Text = rtbIsPrime.Text & mNumber.ToString("#,###") & _
                                             "  =  5,625,767,248,687  " & Form1.multSign & _
                                             "  123,876,132,205,208,335,762,278,423,601"
                rtbIsPrime.SelectAll()
                rtbIsPrime.SelectionFont = New Font("SanSerif", 9, FontStyle.Regular)
                rtbIsPrime.SelectionAlignment = HorizontalAlignment.Center

            Case 149
                rtbIsPrime.Text &= mNumber.ToString("#,###") & " is not prime." & vbCrLf & vbCrLf
                rtbIsPrime.Text = rtbIsPrime.Text & mNumber.ToString("#,###") & _
                                             "  =  86,656,268,566,282,183,151  " & Form1.multSign & _
                                             "  8,235,109,336,690,846,723,986,161"
                rtbIsPrime.SelectAll()
                rtbIsPrime.SelectionFont = New Font("SanSerif", 9, FontStyle.Regular)
                rtbIsPrime.SelectionAlignment = HorizontalAlignment.Center

            Case 157
                rtbIsPrime.Text &= mNumber.ToString("#,###") & " is not prime." & vbCrLf & vbCrLf
                rtbIsPrime.Text = rtbIsPrime.Text & mNumber.ToString("#,###") & _
                                             "  =  852,133,201  " & Form1.multSign & _
                                             "  214,388,671,221,792,782,576,324,712,513,502,190,671"
                rtbIsPrime.SelectAll()
                rtbIsPrime.SelectionFont = New Font("SanSerif", 9, FontStyle.Regular)
                rtbIsPrime.SelectionAlignment = HorizontalAlignment.Center

            Case 167
                ' For 167 the number itself is written from fixed text, matching the fixed text
                ' Calculate showed for the same n.
                rtbIsPrime.Text &= "187,072,209,578,355,573,530,071,658,587,684,226,515,959,365,500,927 is not prime." _
                                    & vbCrLf & vbCrLf
                rtbIsPrime.Text &= "187,072,209,578,355,573,530,071,658,587,684,226,515,959,365,500,927" & _
                                   "  =  2,349,023  " & Form1.multSign & _
                                   "  79,638,304,766,856,507,377,778,616,296,087,448,490,695,649"
                rtbIsPrime.SelectAll()
                rtbIsPrime.SelectionFont = New Font("SanSerif", 9, FontStyle.Regular)
                rtbIsPrime.SelectionAlignment = HorizontalAlignment.Center


            ' Trial division: table primes are tried in turn until one's square exceeds the
            ' number, because any composite has a factor no larger than its square root.
            Case Else       ' Go through regular Mersenne prime checking process
                ' =========================================================================
                '       C H E C K   F O R   P R I M E   ( 2 ^ n   -   1 )
                ' =========================================================================

                For i = 0 To MAXPRIMES

                    ' Stops before testing a prime whose square is above mNumber. For 8,191 (n =
                    ' 13), with an ascending table, the loop ends at the first prime whose square
                    ' exceeds 8,191, leaving primes(i − 1) at 89.
                    If zF.BigExp(zPrime.primes(CInt(i)), 2) > mNumber Then Exit For            ' number is prime up to this point

                    divisor = zPrime.primes(CInt(i))
                    ' BigDiv supplies the cofactor shown when this divisor divides evenly; Mod
                    ' supplies the test itself.
                    quotient = zF.BigDiv(mNumber, divisor)  ' # of times key divides into mNumber
                    remainder = mNumber Mod divisor         ' Subtract results from the number to be tested to obtain remainder

                    ' The first divisor found ends the handler, so only the first factor in table
                    ' order and its cofactor are shown. For example, n = 11 gives 2,047 = 23 × 89.
                    If remainder = 0 Then         ' number isn't prime because the tested number divides evenly into it.
                        rtbIsPrime.Text &= mNumber.ToString("#,###") & " is not prime." & vbCrLf & vbCrLf

                        ' From n = 78 upward, a line break goes before the divisor, so the factor
                        ' pair sits on its own row under the number.
                        If mersenneIndex < 78 Then
                            rtbIsPrime.Text = rtbIsPrime.Text & mNumber.ToString("#,###") & _
                                              "  =  " & divisor.ToString("#,###") & "  " & Form1.multSign & "  " & _
                                              quotient.ToString("#,###")
                        Else
                            rtbIsPrime.Text = rtbIsPrime.Text & mNumber.ToString("#,###") & _
                                              "  =  " & vbCrLf & divisor.ToString("#,###") & _
                                              "  " & Form1.multSign & "  " & _
                                              quotient.ToString("#,###")
                        End If

                        rtbIsPrime.SelectAll()
                        rtbIsPrime.SelectionFont = New Font("SanSerif", 9, FontStyle.Regular)
                        rtbIsPrime.SelectionAlignment = HorizontalAlignment.Center
                        Exit Sub
                    End If
                Next

                ' These two cases write their text without reading primes(i − 1), which the
                ' general message below depends on.
                If mNumber = 2 Then       ' mNumber is prime
                    rtbIsPrime.Text = rtbIsPrime.Text & vbCrLf & "2 is the first prime."
                ElseIf mNumber = 3 Then
                    rtbIsPrime.Text = rtbIsPrime.Text & vbCrLf & "3 is the first odd prime."
                Else
                    If mersenneIndex < 31 Then      ' Keeps things straight in Print Preview
                        rtbIsPrime.Text &= vbCrLf
                    End If
                    ' Reports primes(i − 1) as the end of the search. For n = 13 this reads
                    ' "Tested prime numbers from 2 to 89".
                    rtbIsPrime.Text = rtbIsPrime.Text & "Tested prime numbers from 2  to " & _
                                      Format(zPrime.primes(CInt(i - 1)), "#,###") & _
                                        " and none divide into " & mNumber.ToString("#,###") & "." & vbCrLf
                    rtbIsPrime.Text = rtbIsPrime.Text & vbCrLf & Format(zPrime.primes(CInt(i - 1)), "#,##0") & _
                                                                " is the greatest prime number less than or equal to the square root of " & _
                                                                mNumber.ToString("#,###") & "."
                    rtbIsPrime.Text &= vbCrLf & vbCrLf & "Therefore, " & mNumber.ToString("#,###") & " is prime."
                End If
                rtbIsPrime.SelectAll()
                rtbIsPrime.SelectionFont = New Font("SanSerif", 9, FontStyle.Regular)
                rtbIsPrime.SelectionAlignment = HorizontalAlignment.Center

                ' After a prime result, looks up n among pMersenne(1) to pMersenne(12), since the
                ' loop runs to the combo's item count. An exponent not in the table leaves the
                ' label and the combo unchanged.
                Dim kPerfect As Int16
                For i = 1 To cboN.Items.Count
                    If mersenneIndex = pMersenne(CInt(i)) Then
                        ' For example, n = 13 matches pMersenne(5), so k = 5 and the label reads
                        ' "the 5th perfect number".
                        kPerfect = CShort(i)                    ' k is the associated Mersenne prime index within pMersenne().  Accounts for the 0 index of zero.
                        lblCarryover.Text = "From the left side of this sheet, n = " & mersenneIndex.ToString("#,###") & _
                                             " generates the " & kPerfect & nSuffix(kPerfect) & " perfect number."
                        ' Index 4 selects item "     5", and the change handler sets iPerfect to
                        ' 5, ready for Show PN.
                        cboN.SelectedIndex = CInt(kPerfect - 1)         ' n is one less than the Perfect Number index
                        Exit Sub
                    End If
                Next

        End Select


    End Sub     ' Check for prime

    '******************************************************************************************************************
    '     When txtN is clicked, clear the results and reset the values
    '******************************************************************************************************************
    Private Sub txtN_Click(sender As Object, e As EventArgs) Handles txtN.Click

        ' A click in txtN discards all results and zeroes the shared values, so Check if Prime
        ' refuses to run until Calculate is pressed again. The typed text is kept.
        ClearText()
        mersenneIndex = 0
        mersenneNumber = 0
        ' Setting index 0 also runs the change handler, which sets iPerfect to 1.
        cboN.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Does the same reset as a single click and also empties txtN, so Calculate reports a missing
    ''' value until a new n is typed.
    ''' </summary>
    Private Sub txtN_DoubleClick(sender As Object, e As EventArgs) Handles txtN.DoubleClick

        txtN.Text = ""

        ClearText()
        mersenneIndex = 0
        mersenneNumber = 0
        cboN.SelectedIndex = 0

    End Sub

    '===================================================================================================
    '       E V E N T   H A N D L E R S
    '===================================================================================================
    Private Sub btnCloseForm_Click(sender As System.Object, e As System.EventArgs) Handles btnCloseForm.Click

        ' Are you sure you want to close the program?

        Dim ans As DialogResult = MessageBox.Show("Do you want to close """ & Text & """?", "Close", _
                                                  MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' Closes only on Yes; No leaves the form and its results as they are.
        If ans = DialogResult.Yes Then Me.Close()

    End Sub

    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click

        zF.Print(Me)

    End Sub

    Private Sub btnGlossary_Click(sender As System.Object, e As System.EventArgs) Handles btnGlossary.Click

        ' ShowDialog blocks this form until the glossary is closed.
        frmGlossary.ShowDialog()

    End Sub


End Class
