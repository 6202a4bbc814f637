' Shows, step by step, how the two values entered in txtA and txtB are written as fractions and
' then added, subtracted, multiplied and divided. Loading the form and each Go click hide every
' result panel. btnGo_Click then calls readValues, which sets the shared iError flag on bad input
' so the click can stop early. When input is good, FractionPiecesLimit supplies aNum, aDenom, bNum
' and bDenom, and each checked operation fills its own panel from them. The operation blocks reuse
' aVal, cNum, cDenom and cFactor, so each block sets these itself before reading them.
Partial Public Class PDF_Convert
    Inherits System.Windows.Forms.Form

    Public Shared nRound As Short = 2
    ''' <summary>
    ''' Set to 0 at the start of each Go click and to 1 by readValues on any input error; being
    ''' Shared, it is one value for every instance of the form.
    ''' </summary>
    Public Shared iError As Short = 0

    ''' <summary>
    ''' Resets the inputs, gives text boxes their container's background and hides all results, then
    ''' labels the check boxes and the dot and slash labels with Form1's sign strings so the shown
    ''' signs follow Form1.
    ''' </summary>
    Private Sub PDF_Convert_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call ResetValues()
        Call SetBackColor()
        Call HidePanels()

        chkMultiply.Text = "Multiplication  ( a " & Form1.multSign & " b )"
        chkDivide.Text = "Division  ( a " & Form1.divideSign & " b )"
        lblDotAdd1.Text = Form1.multSign
        lblDotAdd2.Text = Form1.multSign
        lblDotSub1.Text = Form1.multSign
        lblDotSub2.Text = Form1.multSign
        lblDotMult.Text = Form1.multSign
        lblDotDiv.Text = Form1.multSign
        lblSlash.Text = Form1.divideSign

        ' All operations start unchecked, so a first Go click shows at most the mixed-number
        ' breakdowns.
        chkAdd.Checked = False
        chkSubtract.Checked = False
        chkMultiply.Checked = False
        chkDivide.Checked = False

        btnCloseForm.Select()

    End Sub
    Private Sub btnResetValues_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetValues.Click
        Call ResetValues()
    End Sub
    ''' <summary>
    ''' The placeholder starts with "E", which readValues treats as no value entered, so Go after a
    ''' reset reports a missing value rather than an invalid one.
    ''' </summary>
    Private Sub ResetValues()
        txtA.Text = "Enter Value"
        txtB.Text = "Enter Value"
    End Sub
    ''' <summary>
    ''' Only direct children of each panel and group box are visited, so a text box nested one level
    ''' deeper keeps its own background.
    ''' </summary>
    Private Sub SetBackColor()
        Dim ctrl As Control

        For Each ctrl In pnlAdd.Controls
            If TypeOf ctrl Is TextBox Then
                ctrl.BackColor = pnlAdd.BackColor
            End If
        Next

        For Each ctrl In pnlSub.Controls
            If TypeOf ctrl Is TextBox Then
                ctrl.BackColor = pnlSub.BackColor
            End If
        Next

        For Each ctrl In pnlMult.Controls
            If TypeOf ctrl Is TextBox Then
                ctrl.BackColor = pnlMult.BackColor
            End If
        Next

        For Each ctrl In pnlDiv.Controls
            If TypeOf ctrl Is TextBox Then
                ctrl.BackColor = pnlDiv.BackColor
            End If
        Next

        For Each ctrl In grpA.Controls
            If TypeOf ctrl Is TextBox Then
                ctrl.BackColor = grpA.BackColor
            End If
        Next

        For Each ctrl In grpB.Controls
            If TypeOf ctrl Is TextBox Then
                ctrl.BackColor = grpB.BackColor
            End If
        Next


    End Sub
    ''' <summary>
    ''' Called on load and before each calculation so panels from an earlier click, or for an
    ''' operation since unchecked, don't stay on screen.
    ''' </summary>
    Private Sub HidePanels()
        pnlMixed.Hide()
        grpA.Hide()
        grpB.Hide()
        pnlAdd.Hide()
        pnlSub.Hide()
        pnlMult.Hide()
        pnlDiv.Hide()
    End Sub
    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGoComplex.Click
        Dim sPrime As String = ""
        Dim cDecimal As String = ""
        ' Operands go in slots 1 and 2 before each LCM or GCF call; slot 0 is left at 0.
        Dim aVal() As Int64 = New Int64() {0, 0, 0}

        Dim cFactor As Int64
        Dim aLCM As Int64
        ' Cleared first so an error from an earlier click does not block this one.
        iError = 0

        Call HidePanels()


        Call readValues()
        ' readValues has already shown its message and moved focus, and the panels were just
        ' hidden, so the form is left blank.
        If iError > 0 Then Exit Sub

        FractionPiecesLimit(a, DENOM_LIMIT, aNum, aDenom)
        ' An improper fraction gets the mixed-number rows. With aNum = 7 and aDenom = 3, 7 \ 3 =
        ' 2, so the rows show 6/3, 1/3 and 7/3. Integer division truncates toward zero, so -7/3
        ' splits into -6/3 and -1/3.
        If Math.Abs(aNum) >= aDenom Then
            Call pnlMixed.Show()
            Call grpA.Show()
            ' sPrime and cDecimal are reused for b below, so txtAstart must be set before that
            ' second call.
            WriteFraction(a, sPrime, cDecimal)
            txtAstart.Text = cDecimal
            txtAtop1.Text = (aNum \ aDenom) * aDenom
            txtAbottom1.Text = aDenom
            txtAtop2.Text = aNum - (aNum \ aDenom) * aDenom
            txtAbottom2.Text = aDenom
            txtAtop3.Text = aNum
            txtAbottom3.Text = aDenom

        End If

        FractionPiecesLimit(b, DENOM_LIMIT, bNum, bDenom)
        If Math.Abs(bNum) >= bDenom Then
            Call Me.pnlMixed.Show()
            Call Me.grpB.Show()
            WriteFraction(b, sPrime, cDecimal)
            txtBstart.Text = cDecimal
            txtBtop1.Text = (bNum \ bDenom) * bDenom
            txtBbottom1.Text = bDenom
            txtBtop2.Text = bNum - (bNum \ bDenom) * bDenom
            txtBbottom2.Text = bDenom
            txtBtop3.Text = bNum
            txtBbottom3.Text = bDenom
        End If


        ' Addition shows the scale factors aLCM/aDenom and aLCM/bDenom as n/n, then the rescaled
        ' fractions over aLCM. Example: for 1/2 + 1/3 with aLCM = 6, the factors are 3/3 and 2/2,
        ' the rescaled fractions are 3/6 and 2/6, and cNum = 5, cDenom = 6.
        If chkAdd.Checked Then
            pnlAdd.Show()
            txtAddTop1.Text = RF(aNum, 0)
            txtAddBottom1.Text = RF(aDenom, 0)
            txtAddTop2.Text = RF(bNum, 0)
            txtAddBottom2.Text = RF(bDenom, 0)

            txtAddTop4.Text = RF(aNum, 0)
            txtAddBottom4.Text = RF(aDenom, 0)
            txtAddTop5.Text = RF(bNum, 0)
            txtAddBottom5.Text = RF(bDenom, 0)

            aVal(1) = aDenom : aVal(2) = bDenom
            ' aLCM becomes the shared denominator below; the factor rows are whole numbers only
            ' when aLCM is a multiple of both denominators.
            Call LCM(aVal, aLCM)
            txtAddTop3.Text = RF(aLCM / aDenom, 0)
            txtAddBottom3.Text = RF(aLCM / aDenom, 0)
            txtAddTop6.Text = RF(aLCM / bDenom, 0)
            txtAddBottom6.Text = RF(aLCM / bDenom, 0)
            txtAddTop7.Text = RF(aNum * aLCM / aDenom, 0)
            txtAddBottom7.Text = RF(aLCM, 0)
            txtAddTop8.Text = RF(bNum * aLCM / bDenom, 0)
            txtAddBottom8.Text = RF(aLCM, 0)
            cNum = aNum * aLCM / aDenom + bNum * aLCM / bDenom
            cDenom = aLCM
            aVal(1) = cNum : aVal(2) = cDenom
            Call GCF(aVal, cFactor)
            ' The sign is kept in cSign so cNum can be compared with cDenom as a magnitude.
            cSign = Math.Sign(cNum)
            cNum = Math.Abs(cNum)
            If cNum >= cDenom Then
                If cNum Mod cDenom <> 0 Then
                End If

            End If

        End If

        ' Mirrors addition except for the minus sign when cNum is formed: 1/2 - 1/3 over 6 gives 3
        ' - 2, so cNum = 1 and cDenom = 6.
        If chkSubtract.Checked Then
            pnlSub.Show()
            txtSubTop1.Text = RF(aNum, 0)
            txtSubBottom1.Text = RF(aDenom, 0)
            txtSubTop2.Text = RF(bNum, 0)
            txtSubBottom2.Text = RF(bDenom, 0)
            txtSubTop4.Text = RF(aNum, 0)
            txtSubBottom4.Text = RF(aDenom, 0)
            txtSubTop5.Text = RF(bNum, 0)
            txtSubBottom5.Text = RF(bDenom, 0)


            aVal(1) = aDenom : aVal(2) = bDenom
            Call LCM(aVal, aLCM)
            txtSubTop3.Text = RF(aLCM / aDenom, 0)
            txtSubBottom3.Text = RF(aLCM / aDenom, 0)
            txtSubTop6.Text = RF(aLCM / bDenom, 0)
            txtSubBottom6.Text = RF(aLCM / bDenom, 0)
            txtSubTop7.Text = RF(aNum * aLCM / aDenom, 0)
            txtSubBottom7.Text = RF(aLCM, 0)
            txtSubTop8.Text = RF(bNum * aLCM / bDenom, 0)
            txtSubBottom8.Text = RF(aLCM, 0)
            cNum = aNum * aLCM / aDenom - bNum * aLCM / bDenom
            cDenom = aLCM
            aVal(1) = cNum : aVal(2) = cDenom
            Call GCF(aVal, cFactor)
            cSign = Math.Sign(cNum)
            cNum = Math.Abs(cNum)

        End If

        ' No common denominator is needed here. Numerators and denominators multiply straight
        ' across, and dividing by cFactor gives the reduced row. Example: 3/4 times 10/3 gives
        ' 30/12, and with cFactor = 6 the reduced row shows 5/2.
        If chkMultiply.Checked Then
            pnlMult.Show()
            txtMultTop1.Text = RF(aNum, 0)
            txtMultBottom1.Text = RF(aDenom, 0)
            txtMultTop2.Text = RF(bNum, 0)
            txtMultBottom2.Text = RF(bDenom, 0)
            cNum = aNum * bNum : cDenom = bDenom * aDenom
            txtMultTop3.Text = RF(cNum, 0)
            txtMultBottom3.Text = RF(cDenom, 0)
            aVal(1) = cNum : aVal(2) = cDenom
            Call GCF(aVal, cFactor)
            txtMultTop4.Text = RF(cNum / cFactor, 0)
            txtMultBottom4.Text = RF(cDenom / cFactor, 0)
            ' The mixed-number pieces are hidden first, so a proper result leaves no stale values
            ' from an earlier click visible.
            lblMultEqual.Hide()
            txtMultInteger.Hide()
            txtMultTop5.Hide()
            lblMultLine.Hide()
            txtMultBottom5.Hide()
            cSign = Math.Sign(cNum)
            cNum = Math.Abs(cNum)
            ' Continuing 30/12: 30 \ 12 = 2 is the whole part. 30 Mod 12 = 6 is not zero, so the
            ' remainder row shows 30/6 - 24/6 = 1 over 12/6 = 2, giving 2 1/2. With a zero
            ' remainder only the whole part appears.
            If cNum >= cDenom Then
                lblMultEqual.Show()
                txtMultInteger.Show()
                txtMultInteger.Text = RF(cSign * (cNum \ cDenom), 0)
                If cNum Mod cDenom <> 0 Then
                    txtMultTop5.Show()
                    lblMultLine.Show()
                    txtMultBottom5.Show()
                    txtMultTop5.Text = RF(cNum / cFactor - (cNum \ cDenom) * cDenom / cFactor, 0)
                    txtMultBottom5.Text = RF(cDenom / cFactor, 0)
                End If
            End If

        End If


        ' A zero bNum is caught before the division panel is shown, because the flipped b would
        ' have a zero denominator. Operations checked above have already been drawn.
        If chkDivide.Checked AndAlso bNum = 0 Then
            Call MessageBox.Show("Division by zero is undefined.  Please enter a non-zero value of ""b"".",
                                  "Data Entry Error",
                                   MessageBoxButtons.OK,
                                   MessageBoxIcon.Error)
            txtB.Select()
        ElseIf chkDivide.Checked Then
            pnlDiv.Show()
            txtDivTop1.Text = RF(aNum, 0)
            txtDivBottom1.Text = RF(aDenom, 0)
            txtDivTop2.Text = RF(bNum, 0)
            txtDivBottom2.Text = RF(bDenom, 0)
            txtDivTop3.Text = RF(aNum, 0)
            txtDivBottom3.Text = RF(aDenom, 0)
            txtDivTop4.Text = RF(bDenom, 0)
            txtDivBottom4.Text = RF(bNum, 0)
            ' Cross products of the flipped b. Example: 1/2 divided by -3/4 gives cNum = 1*4 = 4
            ' and cDenom = -3*2 = -6.
            cNum = aNum * bDenom : cDenom = bNum * aDenom
            txtDivTop5.Text = RF(cNum, 0)
            txtDivBottom5.Text = RF(cDenom, 0)
            ' The sign moves onto the numerator so cDenom is positive for the comparison and Mod
            ' below. Continuing the example, 4/-6 becomes -4/6. The unflipped cross products are
            ' already in txtDivTop5 and txtDivBottom5.
            If cDenom < 0 Then
                cNum = -cNum
                cDenom = -cDenom
            End If
            aVal(1) = cNum : aVal(2) = cDenom
            Call GCF(aVal, cFactor)
            txtDivTop6.Text = RF(cNum / cFactor, 0)
            txtDivBottom6.Text = RF(cDenom / cFactor, 0)
            lblDivEqual.Hide()
            txtDivInteger.Hide()
            txtDivTop7.Hide()
            lblDivLine.Hide()
            txtDivBottom7.Hide()
            ' Same whole-and-remainder split as multiplication. For -4/6, cNum becomes 4, which is
            ' below 6, so if cFactor is 2 only the reduced row -2/3 shows.
            cSign = Math.Sign(cNum)
            cNum = Math.Abs(cNum)
            If cNum >= cDenom Then
                lblDivEqual.Show()
                txtDivInteger.Show()
                txtDivInteger.Text = RF(cSign * (cNum \ cDenom), 0)
                If cNum Mod cDenom <> 0 Then
                    txtDivTop7.Show()
                    lblDivLine.Show()
                    txtDivBottom7.Show()
                    txtDivTop7.Text = RF(cNum / cFactor - (cNum \ cDenom) * cDenom / cFactor, 0)
                    txtDivBottom7.Text = RF(cDenom / cFactor, 0)

                End If

            End If

        End If

    End Sub
    ''' <summary>
    ''' txtA is checked fully before txtB, and each failure sets iError, selects the offending box
    ''' and returns. At most one message appears per click.
    ''' </summary>
    Private Sub readValues()
        If txtA.Text.Length = 0 Then
            iError = 1
            Call MessageBox.Show("No value of ""a"" has been entered.  Please enter a value of ""a"".",
                                  "Data Entry Error",
                                   MessageBoxButtons.OK,
                                   MessageBoxIcon.Error)
            txtA.Select()
            Exit Sub
        ElseIf txtA.Text.Substring(0, 1) = "E" Then
            iError = 1
            Call MessageBox.Show("No value of ""a"" has been entered.  Please enter a value of ""a"".",
                                  "Data Entry Error",
                                   MessageBoxButtons.OK,
                                   MessageBoxIcon.Error)
            txtA.Select()
            Exit Sub
        Else
            ' Any exception from Read becomes a data-entry message instead of escaping the click
            ' handler.
            Try
                Read(a, txtA)
            Catch ex As Exception
                iError = 1
                Call MessageBox.Show("The value of ""a"" is not valid.  Please re-enter your value of ""a"".",
                                     "Data Entry Error",
                                      MessageBoxButtons.OK,
                                      MessageBoxIcon.Error)
                txtA.Select()
                Exit Sub
            End Try

        End If

        If txtB.Text.Length = 0 Then
            iError = 1
            Call MessageBox.Show("No value of ""b"" has been entered.  Please enter a value of ""b"".",
                                  "Data Entry Error",
                                   MessageBoxButtons.OK,
                                   MessageBoxIcon.Error)
            txtB.Select()
            Exit Sub
        ElseIf txtB.Text.Substring(0, 1) = "E" Then
            iError = 1
            Call MessageBox.Show("No value of ""b"" has been entered.  Please enter a value of ""b"".",
                                  "Data Entry Error",
                                   MessageBoxButtons.OK,
                                   MessageBoxIcon.Error)
            txtB.Select()
            Exit Sub
        Else
            Try
                Read(b, txtB)
            Catch ex As Exception
                iError = 1
                Call MessageBox.Show("The value of ""b"" is not valid.  Please re-enter your value of ""b"".",
                                      "Data Entry Error",
                                       MessageBoxButtons.OK,
                                      MessageBoxIcon.Error)
                txtB.Select()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Only ticks the boxes; results appear on the next Go click, since nothing here redraws the
    ''' panels.
    ''' </summary>
    Private Sub btnCheckBoxes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckBoxes.Click
        chkAdd.Checked = True
        chkSubtract.Checked = True
        chkMultiply.Checked = True
        chkDivide.Checked = True

    End Sub

    ''' <summary>
    ''' Double-clicking clears the placeholder so a value can be typed without selecting the old
    ''' text.
    ''' </summary>
    Private Sub txtB_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtB.DoubleClick
        txtB.Text = ""
    End Sub

    Private Sub txtA_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtA.DoubleClick
        txtA.Text = ""
    End Sub
    ''' <summary>
    ''' The form closes only on Yes; No leaves it and its results as they are.
    ''' </summary>
    Private Sub btnCloseForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseForm.Click
        Dim dlgResult As DialogResult

        dlgResult = MessageBox.Show("Do you want to close """ & Me.Text & """?",
                             "Close",
                              MessageBoxButtons.YesNo,
                             MessageBoxIcon.Question)

        If dlgResult = Windows.Forms.DialogResult.Yes Then
            Me.Close()
            Exit Sub
        End If

    End Sub
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Call Print(Me)

    End Sub
    Private Sub btnGlossary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGlossary.Click
        ' ShowDialog keeps this form inactive until the glossary is closed.
        Call frmGlossary.ShowDialog()
    End Sub
End Class
