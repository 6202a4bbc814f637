''' <summary>
''' A menu form that opens each prime-number tool and the glossary as a modal dialog from its own
''' button, and asks for confirmation before closing itself. Each dialog form is created once, along
''' with this form, and held in a field, so every click shows that same instance again.
''' </summary>
Public Class PR
    ''' <summary>
    ''' These are built when PR is constructed. A form shown with ShowDialog is hidden rather than
    ''' disposed when it closes, so these instances can be shown repeatedly.
    ''' </summary>
    Public frmPR_FindPrimes As New PR_FindPrimes
    Public frmPR_GeneratePrimes As New PR_GeneratePrimes
    Public frmPR_Mersenne As New PR_Mersenne
    Public frmPR_PrimeDensity As New PR_PrimeDensity
    Public frmPR_PrimeFactorization As New PR_Factorization
    Public frmPR_TwinPrimes As New PR_TwinPrimes
    Public frmGlossary As New Glossary

    Private Sub PR_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The caption is set at load time by joining Form1.pi with "(x) Function".
        btnPrimeDensityFunction.Text = Form1.pi & "(x) Function"
        ' The close button gets initial focus, so pressing Enter right after opening starts the
        ' close prompt rather than a tool.
        btnCloseForm.Select()
    End Sub

    Private Sub btnGeneratePrimes_Click(sender As Object, e As EventArgs) Handles btnGeneratePrimes.Click
        ' ShowDialog blocks this menu until the tool dialog is closed.
        frmPR_GeneratePrimes.ShowDialog()
    End Sub

    Private Sub btnGetPrimes_Click(sender As Object, e As EventArgs) Handles btnGetPrimes.Click
        frmPR_FindPrimes.ShowDialog()
    End Sub

    Private Sub btnPrimeDensityFunction_Click(sender As Object, e As EventArgs) Handles btnPrimeDensityFunction.Click
        frmPR_PrimeDensity.ShowDialog()
    End Sub

    Private Sub btnPrimeFactorization_Click(sender As Object, e As EventArgs) Handles btnPrimeFactorization.Click
        frmPR_PrimeFactorization.ShowDialog()
    End Sub

    Private Sub btnTwinPrimes_Click(sender As Object, e As EventArgs) Handles btnTwinPrimes.Click
        frmPR_TwinPrimes.ShowDialog()
    End Sub

    Private Sub btnMersenne_Click(sender As Object, e As EventArgs) Handles btnMersenne.Click
        frmPR_Mersenne.ShowDialog()
    End Sub

    Private Sub btnCloseForm_Click(sender As Object, e As EventArgs) Handles btnCloseForm.Click
        Dim msgres As DialogResult
        ' The prompt quotes the form's current caption. Any answer other than Yes leaves the form
        ' open.
        msgres = MessageBox.Show("Do you want to close """ & Me.Text & """?", "Close", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If msgres = Windows.Forms.DialogResult.Yes Then
            Me.Close()
        End If
    End Sub

    Private Sub btnGlossary_Click(sender As Object, e As EventArgs) Handles btnGlossary.Click
        frmGlossary.ShowDialog()
    End Sub
End Class
