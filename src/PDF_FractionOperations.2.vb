Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing

Partial Public Class PDF_FractionOperations
    Inherits System.Windows.Forms.Form

    '
    '       System Variables
    '//////////////////////////////////
    Public Shared nRound As Short = 2
    ''' <summary>
    ''' Shared like a and b, so a code set here is seen by every instance until set back to 0.
    ''' </summary>
    Public Shared iError As Short = 0 'error Code, 0 is no error
    '
    '
    ''' <summary>
    ''' Load the form
    ''' -Call Checks
    ''' -Set Text for other labels
    ''' -Hides Panels
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub PDF_FractionOperations_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        'Completed on: 8-7-2013 12:40
        'General intro code for the 4 operation forms
        '
        '
        '
        'Call Checks
        ResetValues()
        ' Runs every time the form loads, so text boxes always start with their container's
        ' colour, whatever colour the designer gave them.
        SetBackColor()
        ' All seven containers start hidden, and nothing in Load shows any of them again.
        HidePanels()

        'Set Text for other labels
        chkMultiply.Text = "Multiplication  ( a " & Form1.multSign & " b )"
        ' The operator signs are read from Form1 once per load; changing them later does not
        ' update an open form.
        chkDivide.Text = "Division  ( a " & Form1.divideSign & " b )"
        ''
        'Set Dot unicode
        lblDotAdd1.Text = Form1.multSign
        ' Every dot label uses the multiplication sign, not a separate dot character.
        lblDotAdd2.Text = Form1.multSign

        lblDotSub1.Text = Form1.multSign
        lblDotSub2.Text = Form1.multSign
        lblDotMult.Text = Form1.multSign
        lblDotDiv.Text = Form1.multSign

        '%%%%%%%%%%%%%%
        'Set Slash unicode
        lblSlash.Text = Form1.divideSign
        '%%%%%%%%%%%%%
        'Initialize checkboxes
        chkAdd.Checked = False
        ' All four choices start cleared on every load, so none is carried over from an earlier
        ' opening.
        chkSubtract.Checked = False
        chkMultiply.Checked = False
        chkDivide.Checked = False
        ''''''''''''

        btnCloseForm.Select()

    End Sub

    ''' <summary>
    ''' Only the two input prompts are reset; panel visibility and check box states are left as they
    ''' are.
    ''' </summary>
    Private Sub btnResetValues_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnResetValues.Click
        'Completed on: 4-27-2013 03:02
        ResetValues()
    End Sub

#Region "Subs and Functions"
    ''' <summary>
    ''' Shared by Load and the reset button, so both leave the inputs in the same state.
    ''' </summary>
    Private Sub ResetValues()
        'Reset text values
        txtA.Text = "Enter Value"
        ' The prompt is not a number, so any code reading txtA or txtB must cope with this text as
        ' well as with an empty box.
        txtB.Text = "Enter Value"

    End Sub

    ''' <summary>
    ''' Only these six containers are visited; text boxes in pnlMixed keep their own colour.
    ''' </summary>
    Private Sub SetBackColor()
        ' set back color for text fields
        For Each TBox As Control In pnlAdd.Controls
            ' The TypeOf test leaves labels, check boxes and buttons in the panel untouched.
            If TypeOf TBox Is TextBox Then TBox.BackColor = pnlAdd.BackColor

        Next

        For Each TBox As Control In pnlSub.Controls
            If TypeOf TBox Is TextBox Then
                TBox.BackColor = pnlSub.BackColor
            End If
        Next

        For Each TBox As Control In pnlMult.Controls
            If TypeOf TBox Is TextBox Then
                TBox.BackColor = pnlMult.BackColor
            End If
        Next
        For Each TBox As Control In pnlDiv.Controls
            If TypeOf TBox Is TextBox Then
                TBox.BackColor = pnlDiv.BackColor
            End If
        Next

        For Each TBox As Control In grpA.Controls
            If TypeOf TBox Is TextBox Then
                TBox.BackColor = grpA.BackColor
            End If
        Next

        For Each TBox As Control In grpB.Controls
            If TypeOf TBox Is TextBox Then
                TBox.BackColor = grpB.BackColor
            End If
        Next

    End Sub

    Private Sub HidePanels()
        'All panels are hidden
        pnlMixed.Hide()
        grpA.Hide()
        grpB.Hide()

        pnlAdd.Hide()
        pnlSub.Hide()
        pnlMult.Hide()
        pnlDiv.Hide()
    End Sub

#End Region
End Class
