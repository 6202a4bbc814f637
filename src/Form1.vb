''' <summary>
''' Serves as the program's start window. Each button opens one of the other windows through
''' ShowDialog, and this window stays blocked until that window closes. The close button ends the
''' program only after a Yes. The sign constants and the Shared print settings hold no logic here:
''' they sit on this class so other windows' code can reach them through the class name, as
''' NT_DivisibilityHigher does with Form1.multSign.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' The signs the other windows write into their text, each one character long.
    ''' </summary>
    Public Const multSign As String = ChrW(&HD7)
    ''' <summary>
    ''' A Const is implicitly Shared in Visual Basic, so these are read as Form1.multSign and so on
    ''' without any Form1 instance, and each ChrW here gives a single Char.
    ''' </summary>
    Public Const divideSign As String = ChrW(&HF7)
    Public Const sqRootSign As String = ChrW(&H221A)
    Public Const cubeRootSign As String = ChrW(&H221B)
    Public Const fourthRootSign As String = ChrW(&H221C)
    Public Const degreeSign As String = ChrW(&HB0)
    Public Const plusMinusSign As String = ChrW(&HB1)
    Public Const notEqualSign As String = ChrW(&H2260)
    Public Const gteSign As String = ChrW(&H2265)
    Public Const lteSign As String = ChrW(&H2264)
    Public Const infinity As String = ChrW(&H221E)
    Public Const pi As String = ChrW(&H3C0)
    Public Const theta As String = ChrW(&H3B8)
    Public Const phi As String = ChrW(&H3C6)
    Public Const gamma As String = ChrW(&H3B3)
    Public Const zeta As String = ChrW(&H3B6)
    Public Const rho As String = ChrW(&H3C1)
    Public Const capDelta As String = ChrW(&H394)
    Public Const capSigma As String = ChrW(&H3A3)
    Public Const capPi As String = ChrW(&H3A0)

    ''' <summary>
    ''' Print settings read by zF.Print: printDevice 0 printer, 1 preview, 2 file;
    ''' printOrientation 0 portrait, 1 landscape; margins in inches.
    ''' </summary>
    Public Shared printDevice As Short = 0
    ''' <summary>
    ''' Being Shared and not Const, these can be changed at run time from any window, and a change
    ''' holds for every later print until it is changed again or the program restarts.
    ''' </summary>
    Public Shared printOrientation As Short = 0
    Public Shared marginLeft As Double = 0.5
    Public Shared marginRight As Double = 0.5
    Public Shared marginTop As Double = 0.5
    Public Shared marginBottom As Double = 0.5

    ''' <summary>
    ''' Each window is created once with the main window and reused, as PR does with its dialogs.
    ''' </summary>
    Public frmPR As New PR
    ''' <summary>
    ''' As instance fields with New, all ten windows are built inside the Form1 constructor, before
    ''' Load and before any button is pressed. That is why a test can use
    ''' main.frmPDF_FractionOperations straight after New Form1.
    ''' </summary>
    Public frmRT As New RT
    Public frmBT_Pascal As New BT_Pascal
    Public frmEN_PEMDAS As New EN_PEMDAS
    Public frmGL As New GL
    Public frmNT_Divisibility As New NT_Divisibility
    Public frmPDF_FractionOperations As New PDF_FractionOperations
    Public frmPDF_ConversionTable As New PDF_ConversionTable
    Public frmGlossary As New Glossary
    Public frmCredits As New Credits

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Gives the close button the focus when the window opens, instead of the first control in
        ' tab order.
        btnCloseForm.Select()
    End Sub

    Private Sub btnPR_Click(sender As Object, e As EventArgs) Handles btnPR.Click
        ' ShowDialog returns only once frmPR closes. A form shown this way is hidden rather than
        ' disposed by Close, so this same instance is shown again on the next click.
        frmPR.ShowDialog()
    End Sub

    Private Sub btnRT_Click(sender As Object, e As EventArgs) Handles btnRT.Click
        frmRT.ShowDialog()
    End Sub

    Private Sub btnBT_Pascal_Click(sender As Object, e As EventArgs) Handles btnBT_Pascal.Click
        frmBT_Pascal.ShowDialog()
    End Sub

    Private Sub btnEN_PEMDAS_Click(sender As Object, e As EventArgs) Handles btnEN_PEMDAS.Click
        frmEN_PEMDAS.ShowDialog()
    End Sub

    Private Sub btnGL_Click(sender As Object, e As EventArgs) Handles btnGL.Click
        frmGL.ShowDialog()
    End Sub

    Private Sub btnNT_Divisibility_Click(sender As Object, e As EventArgs) Handles btnNT_Divisibility.Click
        frmNT_Divisibility.ShowDialog()
    End Sub

    Private Sub btnPDF_FractionOperations_Click(sender As Object, e As EventArgs) Handles btnPDF_FractionOperations.Click
        frmPDF_FractionOperations.ShowDialog()
    End Sub

    Private Sub btnPDF_ConversionTable_Click(sender As Object, e As EventArgs) Handles btnPDF_ConversionTable.Click
        frmPDF_ConversionTable.ShowDialog()
    End Sub

    Private Sub btnGlossary_Click(sender As Object, e As EventArgs) Handles btnGlossary.Click
        frmGlossary.ShowDialog()
    End Sub

    Private Sub btnCredits_Click(sender As Object, e As EventArgs) Handles btnCredits.Click
        frmCredits.ShowDialog()
    End Sub

    Private Sub btnCloseForm_Click(sender As Object, e As EventArgs) Handles btnCloseForm.Click
        ' Closing the main window ends the program.
        If MessageBox.Show("Do you want to close """ & Me.Text & """?", "Close", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
