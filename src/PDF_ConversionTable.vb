''' <summary>
''' A form that closes only after a Yes/No confirmation, passes itself to zF.Print from its print
''' button, and shows one reusable Glossary instance modally.
''' </summary>
Public Class PDF_ConversionTable

    ''' <summary>
    ''' Created once with this form, so each glossary click reopens the same Glossary instance.
    ''' </summary>
    Public frmGlossary As New Glossary

    Private Sub EN_PDF_ConversionTable_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Focusing the close button on load gives keyboard activation to it first.
        btnCloseForm.Select()
    End Sub

    Private Sub btnCloseForm_Click(sender As Object, e As EventArgs) Handles btnCloseForm.Click
        Dim result As DialogResult = MessageBox.Show("Do you want to close """ & Me.Text & """?", "Close", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If result = Windows.Forms.DialogResult.Yes Then
            Close()
        End If
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        zF.Print(Me)
    End Sub

    Private Sub btnGlossary_Click(sender As Object, e As EventArgs) Handles btnGlossary.Click
        frmGlossary.ShowDialog()
    End Sub

End Class
