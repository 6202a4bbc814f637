''' <summary>
''' Drives the prime windows (finding, factorizing, twin primes and Mersenne numbers) and matches
''' the formatted text in their result boxes. Each test fills text boxes, picks radio buttons and
''' clicks. Factor joins the prime factorization box and the full factor list with a bar, so one
''' string can be searched for both. The last test uses CaptionsShownBy to gather, in order, the
''' captions of the message boxes raised during its action.
''' </summary>
Public Class PrimeTests
    <Fact>
    Public Sub FindPrimesListsTheFirstTenAndTestsNinetyOne()
        Dim menu As New PR
        Dim find As PR_FindPrimes = menu.frmPR_FindPrimes
        find.Show()
        ' The radio button picks the mode; the same Get Primes button serves both modes.
        find.radNPrimes.PerformClick()
        find.txtNPrimes.Text = "10"
        find.btnGetPrimes.PerformClick()
        Assert.EndsWith("2, 3, 5, 7, 11, 13, 17, 19, 23, 29", find.rtbResults.Text.TrimEnd())
        find.radTestN.PerformClick()
        find.txtTestN.Text = "91"
        find.btnGetPrimes.PerformClick()
        ' 91 is 7 times 13.
        Assert.Contains("not prime", find.rtbResults.Text)
        find.Close()
    End Sub

    Private Shared Function Factor(form As PR_Factorization, value As String) As String
        form.txtStartingValue.Text = value
        form.btnGo.PerformClick()
        Return form.rtbPrimeFactorization.Text & "|" & form.rtbAllFactors.Text
    End Function

    <Fact>
    Public Sub FactorizationOf360()
        Using form As New PR_Factorization
            form.Show()
            Dim text As String = Factor(form, "360")
            ' 360 is 2 cubed times 3 squared times 5. Each repeated factor is listed separately,
            ' joined by the multiplication sign with two spaces on each side.
            Assert.Contains("360  =  2  " & Form1.multSign & "  2  " & Form1.multSign & "  2  " & Form1.multSign & "  3  " & Form1.multSign & "  3  " & Form1.multSign & "  5", text)
            ' The factor count is (3+1)(2+1)(1+1) = 24.
            Assert.Contains("360 has 24 factors:", text)
            ' The list runs in ascending order, separated by a comma and two spaces, so it ends
            ' with the largest factors.
            Assert.EndsWith("120,  180,  360", text.TrimEnd())
        End Using
    End Sub

    <Fact>
    Public Sub FactorizationListsThousandsOfFactors()
        ' Not shown, so Go is clicked through OnClick: Mono's RichTextBox lays a shown box out
        ' again at every one of the 2,000 appends, which takes minutes.
        Using form As New PR_Factorization
            form.txtStartingValue.Text = "245044800"
            RaiseClick(form.btnGo)
            ' 245,044,800 is 2^6 · 3^2 · 5^2 · 7 · 11 · 13 · 17, giving 7·3·3·2·2·2·2 = 1,008
            ' factors. Both numbers appear with thousands separators.
            Assert.StartsWith("245,044,800 has 1,008 factors:", form.rtbAllFactors.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TwinPrimesBelowOneHundred()
        Using twins As New PR_TwinPrimes
            twins.Show()
            twins.radPrimesToN.PerformClick()
            twins.txtTwinPrimesToN.Text = "100"
            twins.btnGetTwinPrimes.PerformClick()
            ' The pairs below 100 are (3,5), (5,7), (11,13), (17,19), (29,31), (41,43), (59,61)
            ' and (71,73), eight in all.
            Assert.Contains("71; 73", twins.rtbResults.Text)
            Assert.Contains("There are 8 twin prime pairs in this group.", twins.rtbResults.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MersenneNumberElevenAndTheFourthPerfectNumber()
        Using mersenne As New PR_Mersenne
            mersenne.Show()
            mersenne.txtN.Text = "11"
            mersenne.btnCalcMn.PerformClick()
            mersenne.btnCheckPrime.PerformClick()
            ' 2^11 − 1 = 2,047, which factors as 23 times 89.
            Assert.Contains("2,047  =  23  " & Form1.multSign & "  89", mersenne.rtbIsPrime.Text)
            ' Index 3 selects the fourth perfect number, 2^6 · (2^7 − 1) = 8,128.
            mersenne.cboN.SelectedIndex = 3
            mersenne.btnShowPN.PerformClick()
            Assert.Equal("=  8,128", mersenne.rtbPN4.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CheckIfPrimeRefusesAfterARejectedCalculate()
        Using mersenne As New PR_Mersenne
            mersenne.Show()
            mersenne.txtN.Text = "11"
            ' A valid Calculate comes first, so the later refusal comes from the rejected value
            ' and not from Calculate never having been pressed.
            mersenne.btnCalcMn.PerformClick()
            mersenne.txtN.Text = "1"
            Dim captions As List(Of String) = CaptionsShownBy(Sub()
                                                                  mersenne.btnCalcMn.PerformClick()
                                                                  mersenne.btnCheckPrime.PerformClick()
                                                              End Sub)
            ' The rejection of 1 is expected first, then the out-of-order warning from Check if
            ' Prime.
            Assert.Equal({"Minimum Value Violation", "Steps Out of Order"}, captions)
        End Using
    End Sub
End Class
