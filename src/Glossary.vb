' Serves as a menu that opens two glossary forms modally and closes itself only after a Yes/No
' confirmation. Each glossary form is created once with this form and reused by every button
' click.
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports System.Drawing

Public Class Glossary
#Region "Glossary 1"
    ''' <summary>
    ''' A form closed after ShowDialog is hidden rather than disposed, so this one instance can be
    ''' shown again.
    ''' </summary>
    Public frmGlossary_1 As New Glossary_1
#End Region

#Region "Glossary 2"
    Public frmGlossary_2 As New Glossary_2
#End Region

#Region "Subroutines"
    Private Sub btnGlossary1_Click(sender As Object, e As EventArgs) Handles btnGlossary1.Click
        ' ShowDialog blocks here until the glossary form closes.
        frmGlossary_1.ShowDialog()
    End Sub 'btnGlossary1_Click

    Private Sub btnGlossary2_Click(sender As Object, e As EventArgs) Handles btnGlossary2.Click
        frmGlossary_2.ShowDialog()
    End Sub 'btnGlossary2_Click

    Private Sub btnCloseForm_Click(sender As Object, e As EventArgs) Handles btnCloseForm.Click
        'Prompt user for confirmation. Close form only when user clicks yes (DialogResult.Yes).
        Dim dr As DialogResult = MessageBox.Show("Do you want to close """ & Me.Text & """?", _
                                    "Close", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If dr = DialogResult.Yes Then
            Me.Close()
        End If 'DialogResult.Yes

    End Sub 'btnCloseForm_Click
#End Region

End Class 'Glossary
