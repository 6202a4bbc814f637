' Walks the user through adding, subtracting, multiplying and dividing two fractions, filling text
' boxes on separate panels with each step of the arithmetic. The Go handler resets iError, calls
' HidePanels and readValues, and stops if reading failed. Otherwise it passes a and b to
' zF.FractionPiecesLimit and works from aNum, aDenom, bNum and bDenom from then on. Each checked
' operation then fills its own panel in turn. The operations share the scratch array cArray and
' the result fields cNum, cDenom and cSign, so each block overwrites what the previous block left
' there. The other handlers tick every operation, clear an input, print, open the glossary or
' close the form after a confirmation.
Partial Public Class PDF_FractionOperations
    Inherits System.Windows.Forms.Form

    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGoComplex.Click

        Dim outString1 As String = "", outString2 As String = "", cArray(2) As Int64, gcfValue As Int64, lcmValue As Int64

        ' iError is reset on every click so that a failure from an earlier click cannot block this
        ' one; readValues sets it to 1 on its first problem.
        iError = 0

        HidePanels()
        readValues()
        ' readValues has already shown its message and selected the offending box, so this handler
        ' only has to stop.
        If iError > 0 Then Exit Sub

        ' From here on, aNum and aDenom serve as the numerator and denominator of a. When the
        ' numerator's magnitude reaches the denominator, three forms are shown: the whole part
        ' over the denominator, the remainder over the denominator, and the full numerator. With 7
        ' and 3, 7 \ 3 is 2, giving 6/3, 1/3 and 7/3. With -7, integer division truncates toward
        ' zero, giving -6/3 and -1/3.
        zF.FractionPiecesLimit(a, DENOM_LIMIT, aNum, aDenom)
        If Math.Abs(aNum) >= aDenom Then
            pnlMixed.Show()
            grpA.Show()
            zF.WriteFraction(a, outString1, outString2)
            txtAstart.Text = outString2
            txtAtop1.Text = CStr((aNum \ aDenom) * aDenom)
            txtAbottom1.Text = CStr(aDenom)
            txtAtop2.Text = CStr(aNum - (aNum \ aDenom) * aDenom)
            txtAbottom2.Text = CStr(aDenom)
            txtAtop3.Text = CStr(aNum)
            txtAbottom3.Text = CStr(aDenom)
        End If

        ' Same split for b; pnlMixed appears if either value is improper, while grpA and grpB are
        ' each shown only for their own value.
        zF.FractionPiecesLimit(b, DENOM_LIMIT, bNum, bDenom)
        If Math.Abs(bNum) >= bDenom Then
            pnlMixed.Show()
            grpB.Show()
            zF.WriteFraction(b, outString1, outString2)
            txtBstart.Text = outString2
            txtBtop1.Text = CStr((bNum \ bDenom) * bDenom)
            txtBbottom1.Text = CStr(bDenom)
            txtBtop2.Text = CStr(bNum - (bNum \ bDenom) * bDenom)
            txtBbottom2.Text = CStr(bDenom)
            txtBtop3.Text = CStr(bNum)
            txtBbottom3.Text = CStr(bDenom)
        End If

        ' Both fractions are rewritten over lcmValue by multiplying each one by lcmValue divided
        ' by its own denominator, placed over itself, a factor equal to one. With 1/4, 1/6 and
        ' lcmValue 12, the factors are 3/3 and 2/2, the rewritten fractions are 3/12 and 2/12, and
        ' the sum is 5/12.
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
            ' Only slots 1 and 2 of cArray are filled before each zF call.
            cArray(1) = aDenom
            cArray(2) = bDenom
            zF.LCM(cArray, lcmValue)
            txtAddTop3.Text = RF(lcmValue / aDenom, 0)
            txtAddBottom3.Text = RF(lcmValue / aDenom, 0)
            txtAddTop6.Text = RF(lcmValue / bDenom, 0)
            txtAddBottom6.Text = RF(lcmValue / bDenom, 0)
            txtAddTop7.Text = RF((aNum * lcmValue) / aDenom, 0)
            txtAddBottom7.Text = RF(lcmValue, 0)
            txtAddTop8.Text = RF((bNum * lcmValue) / bDenom, 0)
            txtAddBottom8.Text = RF(lcmValue, 0)
            ' The / operator yields Double here, and the result is stored back into cNum; both
            ' quotients are whole whenever lcmValue is a multiple of both denominators.
            cNum = (aNum * lcmValue) / aDenom + _
            (bNum * lcmValue) / bDenom
            cDenom = lcmValue
            txtAddTop9.Text = RF(cNum, 0)
            txtAddBottom9.Text = RF(cDenom, 0)
            cArray(1) = cNum
            cArray(2) = cDenom
            ' gcfValue, found from the signed numerator and the common denominator, divides both
            ' of them to give the reduced form shown in box 10.
            zF.GCF(cArray, gcfValue)
            txtAddTop10.Text = RF(cNum / gcfValue, 0)
            txtAddBottom10.Text = RF(cDenom / gcfValue, 0)
            ' The whole-part and remainder boxes are hidden first and shown again only when
            ' needed, so a result from an earlier click does not stay on screen.
            lblAddEqual.Hide()
            txtAddInteger.Hide()
            txtAddTop11.Hide()
            lblAddLine.Hide()
            txtAddBottom11.Hide()
            ' The sign is set aside and cNum made non-negative so that the comparison and the
            ' integer division below work on magnitudes; the sign is put back only on the whole
            ' part.
            cSign = Math.Sign(cNum)
            cNum = Math.Abs(cNum)
            ' An improper result shows its whole part and, if a remainder is left, that remainder
            ' reduced by gcfValue. For cNum 10, cDenom 4 and gcfValue 2, the whole part is 10 \ 4
            ' = 2 and the remainder is (10 - 8) / 2 = 1 over 4 / 2 = 2, so it reads 2 1/2. Had
            ' cNum been -10, the whole part would show -2 and the fraction part would stay 1/2.
            If cNum >= cDenom Then
                lblAddEqual.Show()
                txtAddInteger.Show()
                txtAddInteger.Text = RF(cSign * (cNum \ cDenom), 0)
                If (cNum Mod cDenom) <> 0 Then
                    txtAddTop11.Show()
                    lblAddLine.Show()
                    txtAddBottom11.Show()
                    txtAddTop11.Text = RF(cNum / gcfValue - _
                        ((cNum \ cDenom) * cDenom) / gcfValue, 0)
                    txtAddBottom11.Text = RF(cDenom / gcfValue, 0)
                End If
            End If
        End If

        ' Subtraction repeats the addition steps exactly, differing only in the minus sign when
        ' cNum is formed; a negative difference carries its sign in cNum.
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
            cArray(1) = aDenom
            cArray(2) = bDenom
            zF.LCM(cArray, lcmValue)
            txtSubTop3.Text = RF(lcmValue / aDenom, 0)
            txtSubBottom3.Text = RF(lcmValue / aDenom, 0)
            txtSubTop6.Text = RF(lcmValue / bDenom, 0)
            txtSubBottom6.Text = RF(lcmValue / bDenom, 0)
            txtSubTop7.Text = RF((aNum * lcmValue) / aDenom, 0)
            txtSubBottom7.Text = RF(lcmValue, 0)
            txtSubTop8.Text = RF((bNum * lcmValue) / bDenom, 0)
            txtSubBottom8.Text = RF(lcmValue, 0)
            ' With 1/4 and 1/6 over 12, this gives 3 - 2 = 1, so box 9 shows 1/12.
            cNum = (aNum * lcmValue) / aDenom - _
            (bNum * lcmValue) / bDenom
            cDenom = lcmValue
            txtSubTop9.Text = RF(cNum, 0)
            txtSubBottom9.Text = RF(cDenom, 0)
            cArray(1) = cNum
            cArray(2) = cDenom
            zF.GCF(cArray, gcfValue)
            txtSubTop10.Text = RF(cNum / gcfValue, 0)
            txtSubBottom10.Text = RF(cDenom / gcfValue, 0)
            lblSubEqual.Hide()
            txtSubInteger.Hide()
            txtSubTop11.Hide()
            lblSubLine.Hide()
            txtSubBottom11.Hide()
            cSign = Math.Sign(cNum)
            cNum = Math.Abs(cNum)
            If cNum >= cDenom Then
                lblSubEqual.Show()
                txtSubInteger.Show()
                txtSubInteger.Text = RF(cSign * (cNum \ cDenom), 0)
                If (cNum Mod cDenom) <> 0 Then
                    txtSubTop11.Show()
                    lblSubLine.Show()
                    txtSubBottom11.Show()
                    txtSubTop11.Text = RF(cNum / gcfValue - _
                        ((cNum \ cDenom) * cDenom) / gcfValue, 0)
                    txtSubBottom11.Text = RF(cDenom / gcfValue, 0)
                End If
            End If
        End If

        ' Multiplication needs no common denominator: numerators and denominators are multiplied
        ' directly, then reduced and split the same way. With 2/3 and 3/4, box 3 shows 6/12.
        If chkMultiply.Checked Then
            pnlMult.Show()
            txtMultTop1.Text = RF(aNum, 0)
            txtMultBottom1.Text = RF(aDenom, 0)
            txtMultTop2.Text = RF(bNum, 0)
            txtMultBottom2.Text = RF(bDenom, 0)
            cNum = aNum * bNum
            cDenom = bDenom * aDenom
            txtMultTop3.Text = RF(cNum, 0)
            txtMultBottom3.Text = RF(cDenom, 0)
            cArray(1) = cNum
            cArray(2) = cDenom
            zF.GCF(cArray, gcfValue)
            txtMultTop4.Text = RF(cNum / gcfValue, 0)
            txtMultBottom4.Text = RF(cDenom / gcfValue, 0)
            lblMultEqual.Hide()
            txtMultInteger.Hide()
            txtMultTop5.Hide()
            lblMultLine.Hide()
            txtMultBottom5.Hide()
            cSign = Math.Sign(cNum)
            cNum = Math.Abs(cNum)
            If cNum >= cDenom Then
                lblMultEqual.Show()
                txtMultInteger.Show()
                txtMultInteger.Text = RF(cSign * (cNum \ cDenom), 0)
                If (cNum Mod cDenom) <> 0 Then
                    txtMultTop5.Show()
                    lblMultLine.Show()
                    txtMultBottom5.Show()
                    txtMultTop5.Text = RF(cNum / gcfValue - _
                        ((cNum \ cDenom) * cDenom) / gcfValue, 0)
                    txtMultBottom5.Text = RF(cDenom / gcfValue, 0)
                End If
            End If
        End If

        ' A zero bNum would give the reciprocal in box 4 a zero denominator, so the division panel
        ' is skipped and focus moves to txtB. The panels for the other operations have already
        ' been filled by this point.
        If chkDivide.Checked AndAlso bNum = 0 Then
            MessageBox.Show("Division by zero is not defined.  " & _
            "Please enter a value of ""b"" that is not zero.", "Data Entry Error", _
            MessageBoxButtons.OK, MessageBoxIcon.Error)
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
            ' Dividing by b is done as multiplying by its reciprocal, bDenom over bNum. For 1/2
            ' divided by -3/4, this gives 4 over -6.
            cNum = aNum * bDenom
            cDenom = bNum * aDenom
            txtDivTop5.Text = RF(cNum, 0)
            txtDivBottom5.Text = RF(cDenom, 0)
            ' A negative bNum makes cDenom negative. Flipping both signs keeps the value and moves
            ' the sign to the numerator, which the Math.Sign step and the cNum >= cDenom test rely
            ' on. In the example, 4/-6 becomes -4/6, while box 5 still shows the unflipped form.
            If cDenom < 0 Then
                cNum = -cNum
                cDenom = -cDenom
            End If
            cArray(1) = cNum
            cArray(2) = cDenom
            zF.GCF(cArray, gcfValue)
            txtDivTop6.Text = RF(cNum / gcfValue, 0)
            txtDivBottom6.Text = RF(cDenom / gcfValue, 0)
            lblDivEqual.Hide()
            txtDivInteger.Hide()
            txtDivTop7.Hide()
            lblDivLine.Hide()
            txtDivBottom7.Hide()
            cSign = Math.Sign(cNum)
            cNum = Math.Abs(cNum)
            If cNum >= cDenom Then
                lblDivEqual.Show()
                txtDivInteger.Show()
                txtDivInteger.Text = RF(cSign * (cNum \ cDenom), 0)
                If (cNum Mod cDenom) <> 0 Then
                    txtDivTop7.Show()
                    lblDivLine.Show()
                    txtDivBottom7.Show()
                    txtDivTop7.Text = RF(cNum / gcfValue - _
                        ((cNum \ cDenom) * cDenom) / gcfValue, 0)
                    txtDivBottom7.Text = RF(cDenom / gcfValue, 0)
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Checks and reads a, then b, stopping at the first problem: it sets iError to 1, shows a
    ''' message, selects the offending box and returns, so b is never examined when a fails. An
    ''' entry whose first character is a capital E gets the same message as an empty box.
    ''' </summary>
    Private Sub readValues()
        If txtA.Text.Length = 0 Then
            iError = 1
            Dim outMessage As DialogResult
            outMessage = MessageBox.Show("No value of ""a"" has been entered.  " & _
            "Please enter a value of ""a"".", "Data Entry Error", _
            MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtA.Select()
            Exit Sub
        Else
            If txtA.Text.Substring(0, 1) = "E" Then
                iError = 1
                Dim outMessage As DialogResult
                outMessage = MessageBox.Show("No value of ""a"" has been entered.  " & _
                "Please enter a value of ""a"".", "Data Entry Error", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtA.Select()
                Exit Sub
            End If
        End If
        ' Any exception thrown by zF.Read is turned into the invalid-value message instead of
        ' escaping the click handler.
        Try
            zF.Read(a, txtA)
        Catch ex As Exception
            iError = 1
            Dim outMessage As DialogResult
            outMessage = MessageBox.Show("The value of ""a"" is not valid.  " & _
            "Please re-enter your value of ""a"".", "Data Entry Error", _
            MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtA.Select()
            Exit Sub
        End Try
        If txtB.Text.Length = 0 Then
            iError = 1
            Dim outMessage As DialogResult
            outMessage = MessageBox.Show("No value of ""b"" has been entered.  " & _
            "Please enter a value of ""b"".", "Data Entry Error", _
            MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtB.Select()
            Exit Sub
        Else
            If txtB.Text.Substring(0, 1) = "E" Then
                iError = 1
                Dim outMessage As DialogResult
                outMessage = MessageBox.Show("No value of ""b"" has been entered.  " & _
                "Please enter a value of ""b"".", "Data Entry Error", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtB.Select()
                Exit Sub
            End If
        End If
        Try
            zF.Read(b, txtB)
        Catch ex As Exception
            iError = 1
            Dim outMessage As DialogResult
            outMessage = MessageBox.Show("The value of ""b"" is not valid.  " & _
            "Please re-enter your value of ""b"".", "Data Entry Error", _
            MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtB.Select()
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Only ticks the four operation boxes; it does not call btnGo_Click itself.
    ''' </summary>
    Private Sub btnCheckBoxes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckBoxes.Click

        chkAdd.Checked = True
        chkSubtract.Checked = True
        chkMultiply.Checked = True
        chkDivide.Checked = True

    End Sub
    ''' <summary>
    ''' Double-clicking an input clears it, so pressing Go afterwards produces the no-value message
    ''' from readValues.
    ''' </summary>
    Private Sub txtA_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtA.DoubleClick

        txtA.Text = ""

    End Sub
    Private Sub txtB_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtB.DoubleClick

        txtB.Text = ""

    End Sub
    ''' <summary>
    ''' The prompt includes the form's own title, and any answer other than Yes leaves the form
    ''' open.
    ''' </summary>
    Private Sub btnCloseForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseForm.Click

        Dim outMessage As DialogResult

        outMessage = MessageBox.Show("Do you want to close """ & Me.Text & """?", _
            "Close", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If outMessage = DialogResult.Yes Then
            Me.Close()
        End If

    End Sub
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        zF.Print(Me)

    End Sub
    Private Sub btnGlossary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGlossary.Click

        ' ShowDialog opens the glossary modally, so this handler does not return until the
        ' glossary is closed.
        frmGlossary.ShowDialog()

    End Sub
End Class
