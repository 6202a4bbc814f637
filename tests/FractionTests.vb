''' <summary>
''' Checks the fraction window's add, subtract, multiply and divide results and its mixed-number
''' split, by setting two entries and clicking its buttons on a window built by New Form1.
''' </summary>
Public Class FractionTests
    Private Shared Function Fraction(top As TextBox, bottom As TextBox) As String
        Return top.Text & "/" & bottom.Text
    End Function

    ''' <summary>
    ''' The window is shown before its buttons are clicked, because PerformClick raises Click only
    ''' on a button that can be selected.
    ''' </summary>
    Private Shared Function Operate(a As String, b As String) As PDF_FractionOperations
        Dim main As New Form1
        Dim fractions As PDF_FractionOperations = main.frmPDF_FractionOperations
        fractions.Show()
        fractions.txtA.Text = a
        fractions.txtB.Text = b
        fractions.btnCheckBoxes.PerformClick()
        fractions.btnGoComplex.PerformClick()
        Return fractions
    End Function

    <Fact>
    Public Sub AllFourOperationsOnOnePair()
        Dim f As PDF_FractionOperations = Operate("2/3", "9/4")
        ' 2/3 + 9/4 = 8/12 + 27/12 = 35/12, and 35 = 2 × 12 + 11 gives the mixed form 2 11/12.
        Assert.Equal("35/12", Fraction(f.txtAddTop10, f.txtAddBottom10))
        Assert.Equal("2 11/12", f.txtAddInteger.Text & " " & Fraction(f.txtAddTop11, f.txtAddBottom11))
        Assert.Equal("-19/12", Fraction(f.txtSubTop10, f.txtSubBottom10))
        Assert.Equal("-1 7/12", f.txtSubInteger.Text & " " & Fraction(f.txtSubTop11, f.txtSubBottom11))
        ' 2/3 × 9/4 = 18/12, expected reduced to 3/2. 2/3 ÷ 9/4 = 2/3 × 4/9 = 8/27.
        Assert.Equal("3/2", Fraction(f.txtMultTop4, f.txtMultBottom4))
        Assert.Equal("8/27", Fraction(f.txtDivTop6, f.txtDivBottom6))
        f.Close()
    End Sub

    <Fact>
    Public Sub MixedNumbersSplitIntoWholeAndRest()
        Dim f As PDF_FractionOperations = Operate("7/3", "2 3/4")
        ' 7/3 is split as 6/3 + 1/3; 2 3/4 as 8/4 + 3/4, which rejoin to 11/4.
        Assert.Equal({"6/3", "1/3", "7/3"}, {Fraction(f.txtAtop1, f.txtAbottom1), Fraction(f.txtAtop2, f.txtAbottom2), Fraction(f.txtAtop3, f.txtAbottom3)})
        Assert.Equal({"8/4", "3/4", "11/4"}, {Fraction(f.txtBtop1, f.txtBbottom1), Fraction(f.txtBtop2, f.txtBbottom2), Fraction(f.txtBtop3, f.txtBbottom3)})
        f.Close()
    End Sub

    <Fact>
    Public Sub DividingByZeroIsRefusedAndTheOtherOperationsStay()
        Dim f As PDF_FractionOperations = Nothing
        ' CaptionsShownBy closes the error box, which would otherwise block Operate. The other
        ' operations still run with B as 0, so the sum stays 2/3.
        Assert.Equal({"Data Entry Error"}, CaptionsShownBy(Sub() f = Operate("2/3", "0")))
        Assert.Equal("2/3", Fraction(f.txtAddTop10, f.txtAddBottom10))
        Assert.False(f.pnlDiv.Visible)
        f.Close()
    End Sub
End Class
