Imports System.Windows.Forms
Public Class Credits
#Region "Subroutines"

    Private Sub btnCloseForm_Click(sender As Object, e As EventArgs) Handles btnCloseForm.Click
        'Prompt user for confirmation. Close form only when user clicks yes (DialogResult.Yes).
        Dim dr As DialogResult = MessageBox.Show("Do you want to close """ & Me.Text & """?", _
                                    "Close", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' Only Yes closes the form; No leaves it open. Me.Text is quoted in the prompt, so the
        ' window title appears in the question.
        If dr = DialogResult.Yes Then
            Me.Close()
        End If 'DialogResult.Yes
    End Sub 'btnCloseForm_Click

    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click
        zF.Print(Me)
    End Sub 'btnPrint_Click

#End Region

End Class 'Credits
