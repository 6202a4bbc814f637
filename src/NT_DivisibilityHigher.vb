Public Class NT_DivisibilityHigher
    ' Continues NT_Divisibility to the divisors 13 to 20. The value is read through the parent's
    ' ReadParameters, so its Shared nValue, iError and LargestN apply here too.

    Public frmGlossary As New Glossary

    Private Sub NT_DivisibilityHigher_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtStartingValue.Text = "Enter Value"
        CheckAll(True)
        ShowPanels(True)
        btnCloseForm.Select()
    End Sub

    Private Sub btnCheckAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckAll.Click
        CheckAll(True)
    End Sub

    Private Sub btnUncheckAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUncheckAll.Click
        CheckAll(False)
    End Sub

    Private Sub CheckAll(ByVal ticked As Boolean)
        For Each box As CheckBox In {chk13, chk14, chk15, chk16, chk17, chk18, chk19, chk20}
            box.Checked = ticked
        Next
    End Sub

    Private Sub ShowPanels(ByVal visible As Boolean)
        For Each pnl As Panel In {pnl13, pnl14, pnl15, pnl16, pnl17, pnl18, pnl19, pnl20}
            pnl.Visible = visible
        Next
    End Sub

    Private Sub btnGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGo.Click
        ShowPanels(False)
        NT_Divisibility.iError = 0
        NT_Divisibility.ReadParameters(txtStartingValue)
        If NT_Divisibility.iError = 1 Then Exit Sub
        Dim nValue As Long = NT_Divisibility.nValue

        If chk13.Checked Then
            ' 40 = 3 × 13 + 1: with n = 10q + v, 4n = 40q + 4v leaves the remainder of q + 4v.
            pnl13.Show()
            RepeatedRule(nValue, 13, 4, 39, txt13Work, txt13Result, txt13Final)
        End If
        If chk14.Checked Then
            pnl14.Show()
            ShowAnswer(nValue Mod 2 = 0 And nValue Mod 7 = 0, txt14Result, txt14Final)
        End If
        If chk15.Checked Then
            pnl15.Show()
            ShowAnswer(nValue Mod 3 = 0 And nValue Mod 5 = 0, txt15Result, txt15Final)
        End If
        If chk16.Checked Then
            ' 10,000 = 16 × 625, so only the last four digits matter.
            pnl16.Show()
            Dim f16 As Long = nValue Mod 10000
            If f16 Mod 16 = 0 Then
                txt16Work.Text = CStr(f16) & "  =  16 " & Form1.multSign & " " & CStr(f16 / 16.0) & vbNewLine & "So, " & RF(nValue, 0) & " is divisible by 16."
            Else
                txt16Work.Text = CStr(f16) & " is not divisible by 16." & vbNewLine & "So, " & RF(nValue, 0) & " is not divisible by 16."
            End If
            If nValue < 10000 Then
                If nValue Mod 16 = 0 Then
                    txt16Work.Text = CStr(nValue) & " is divisible by 16." & vbNewLine & vbNewLine & CStr(nValue) & "  =  16 " & Form1.multSign & " " & RF(nValue / 16.0, 0)
                Else
                    txt16Work.Text = CStr(nValue) & " is not divisible by 16."
                End If
            End If
            ShowAnswer(f16 Mod 16 = 0, txt16Result, txt16Final)
        End If
        If chk17.Checked Then
            ' 10(q - 5v) = n - 51v and 51 = 3 × 17. The value may end negative, as for 7.
            pnl17.Show()
            RepeatedRule(nValue, 17, -5, 9, txt17Work, txt17Result, txt17Final)
        End If
        If chk18.Checked Then
            pnl18.Show()
            ShowAnswer(nValue Mod 2 = 0 And nValue Mod 9 = 0, txt18Result, txt18Final)
        End If
        If chk19.Checked Then
            ' 10(q + 2v) = n + 19v.
            pnl19.Show()
            RepeatedRule(nValue, 19, 2, 19, txt19Work, txt19Result, txt19Final)
        End If
        If chk20.Checked Then
            ' 100 = 5 × 20, so the last two digits decide.
            pnl20.Show()
            ShowAnswer(nValue Mod 100 Mod 20 = 0, txt20Result, txt20Final)
        End If
    End Sub

    ''' <summary>
    ''' Writes n = 10q + v as q + k × v, one line a step, while the value is above limit; n is
    ''' divisible by d exactly when the last value is. At or below limit only a plain answer.
    ''' </summary>
    Private Sub RepeatedRule(ByVal nValue As Long, ByVal d As Long, ByVal k As Long, ByVal limit As Long, ByVal workBox As TextBox, ByVal resultBox As TextBox, ByVal finalBox As TextBox)
        Dim q, v, f As Long
        Dim n As Long = nValue
        Dim sign As String = If(k < 0, " - ", " + ")
        workBox.Text = ""
        Do While n > limit
            v = n Mod 10
            q = (n - v) \ 10
            f = q + k * v
            workBox.Text = workBox.Text & RF(q, 0) & sign & CStr(Math.Abs(k)) & " " & Form1.multSign & " " & CStr(v) & " = " & RF(f, 0)
            If f > limit Then workBox.Text = workBox.Text & vbNewLine
            n = f
        Loop
        ' Mod keeps the sign of the dividend, so a negative multiple of d still gives 0.
        Dim divisible As Boolean = (n Mod d = 0)
        Dim nt As String = If(divisible, "", "not ")
        If nValue > limit Then
            workBox.Text = workBox.Text & "   which is " & nt & "divisible by " & d & "." & vbNewLine & "So, " & RF(nValue, 0) & " is " & nt & "divisible by " & d & "."
        Else
            workBox.Text = CStr(nValue) & " is " & nt & "divisible by " & d & "."
        End If
        ShowAnswer(divisible, resultBox, finalBox)
    End Sub

    Private Sub ShowAnswer(ByVal divisible As Boolean, ByVal resultBox As TextBox, ByVal finalBox As TextBox)
        resultBox.Text = If(divisible, "Yes", "No")
        finalBox.Text = resultBox.Text
        resultBox.ForeColor = If(divisible, NT_Divisibility.yesColor, NT_Divisibility.noColor)
        finalBox.ForeColor = resultBox.ForeColor
    End Sub

    Private Sub txtStartingValue_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStartingValue.DoubleClick
        txtStartingValue.Text = ""
    End Sub

    Private Sub btnGlossary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGlossary.Click
        frmGlossary.ShowDialog()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Print(Me)
    End Sub

    Private Sub btnCloseForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseForm.Click
        If MessageBox.Show("Do you want to close """ & Me.Text & """?", "Close", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
