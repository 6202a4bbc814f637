''' <summary>
''' Checks the root simplifier by choosing square, cube or fourth root, entering a radicand and
''' pressing Go. The trimmed final label is then read, where any coefficient comes before the root
''' sign with a space between. Simplify performs those steps for one case on a form that is already
''' shown.
''' </summary>
Public Class RootTests
    Private Shared Function Simplify(form As RT_SimplifyRoot, root As RadioButton, radicand As String) As String
        root.PerformClick()
        form.txtRadicand.Text = radicand
        form.btnGo.PerformClick()
        Return form.lblFinalResult.Text.Trim()
    End Function

    <Fact>
    Public Sub SimplifiesSquareCubeAndFourthRoots()
        Dim menu As New RT
        Dim form As RT_SimplifyRoot = menu.frmRT_SimplifyRoot
        form.Show()
        ' 72 is 36·2, 54 is 27·2 and 48 is 16·3, giving coefficients 6, 3 and 2.
        Assert.Equal("6 " & Form1.sqRootSign & " 2", Simplify(form, form.radSquareRoot, "72"))
        Assert.Equal("3 " & Form1.cubeRootSign & " 2", Simplify(form, form.radCubeRoot, "54"))
        Assert.Equal("2 " & Form1.fourthRootSign & " 3", Simplify(form, form.radFourthRoot, "48"))
        form.Close()
    End Sub

    <Fact>
    Public Sub KeepsAPrimeFactorAboveTheTable()
        Dim form As New RT_SimplifyRoot
        form.Show()
        ' The radicand is above 1,000,457, the last entry of the prime table checked in
        ' StartTests. 4,002,028 is 4 times 1,000,507, so only the 2 moves outside.
        Assert.Equal(Form1.sqRootSign & " 1,000,507", Simplify(form, form.radSquareRoot, "1000507"))
        Assert.Equal("2 " & Form1.sqRootSign & " 1,000,507", Simplify(form, form.radSquareRoot, "4002028"))
        form.Close()
    End Sub

    <Fact>
    Public Sub ReopeningAfterACubeRootTakesSquareRootsAgain()
        Dim form As New RT_SimplifyRoot
        form.Show()
        Simplify(form, form.radCubeRoot, "54")
        form.Close()
        ' No radio button is clicked on the new form, so square root is expected to be the default
        ' again.
        form = New RT_SimplifyRoot
        form.Show()
        form.txtRadicand.Text = "72"
        form.btnGo.PerformClick()
        Assert.Equal("6 " & Form1.sqRootSign & " 2", form.lblFinalResult.Text.Trim())
        form.Close()
    End Sub

    <Fact>
    Public Sub TextThatIsNotANumberAsksForANumber()
        Dim form As New RT_SimplifyRoot
        form.Show()
        ' Go is pressed without setting the radicand, and exactly one message box caption is
        ' expected.
        Assert.Equal({"Radicand value violation"}, CaptionsShownBy(Sub() form.btnGo.PerformClick()))
        form.Close()
    End Sub
End Class
