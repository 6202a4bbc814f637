''' <summary>
''' A menu form that opens its child forms modally and asks for confirmation before closing itself;
''' the two child forms are created once as fields, so every button click reuses the same instance.
''' </summary>
Public Class RT
    Public frmRT_SimplifyRoot As New RT_SimplifyRoot
    Public frmGlossary As New Glossary

    Public Const LOC_FORMS_X As Long = 260
    Public Const LOC_FORMS_Y As Long = 214
    Public Const SIZE_FORMS_X As Long = 752
    Public Const SIZE_FORMS_Y As Long = 542


    Private Sub RT_Load(sender As Object, e As System.EventArgs) Handles Me.Load

        ' Gives the close button initial focus, so Enter activates it as soon as the form appears.
        btnCloseForm.Select()

    End Sub

    Private Sub btnSimplifyRoot_Click_1(sender As System.Object, e As System.EventArgs) Handles btnSimplifyRoot.Click
        ' ShowDialog blocks this form until the child form closes.
        frmRT_SimplifyRoot.ShowDialog()

    End Sub

    Private Sub btnRationalizeDenominator_Click(sender As System.Object, e As System.EventArgs) Handles btnRationalizeDenominator.Click

    End Sub

    Private Sub btnRootArithmetic_Click(sender As System.Object, e As System.EventArgs) Handles btnRootArithmetic.Click

    End Sub

    Private Sub btnRadicalEquations_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub btnCloseForm_Click(sender As System.Object, e As System.EventArgs) Handles btnCloseForm.Click
        Dim reply As DialogResult
        ' Doubled quotes embed literal quotes, so a title of Roots shows: Do you want to close
        ' "Roots"?
        reply = MessageBox.Show("Do you want to close """ & Me.Text & """?", "Close", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        ' Any reply other than Yes leaves the form open.
        If reply = DialogResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub btnGlossary_Click(sender As Object, e As System.EventArgs) Handles btnGlossary.Click
        frmGlossary.ShowDialog()

    End Sub

End Class
