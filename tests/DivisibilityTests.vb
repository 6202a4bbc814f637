''' <summary>
''' Drives NT_DivisibilityHigher as a user would, by typing a value and clicking Go, then reads the
''' Yes or No boxes and the worked steps.
''' </summary>
Public Class DivisibilityTests
    ''' <summary>
    ''' Show must come before the value is typed: Show raises Load, which writes "Enter Value" and
    ''' ticks every box, and would overwrite any earlier text. PerformClick also raises Click only
    ''' on a button that can be selected, which needs the form shown.
    ''' </summary>
    Private Shared Function RunHigher(value As String) As NT_DivisibilityHigher
        Dim parent As New NT_Divisibility
        Dim higher As NT_DivisibilityHigher = parent.frmNT_DivisibilityHigher
        higher.Show()
        higher.txtStartingValue.Text = value
        higher.btnGo.PerformClick()
        Return higher
    End Function

    <Fact>
    Public Sub GreaterDivisorsAnswerForEachTickedDivisor()
        ' 4,084,080 = 16 × 3 × 5 × 7 × 11 × 13 × 17
        Dim higher As NT_DivisibilityHigher = RunHigher("4,084,080")
        ' 18 is No because the digit sum 24 is no multiple of 9. 16 is Yes from the last four
        ' digits, 4080 = 16 × 255, and 20 is Yes from the last two, 80.
        Dim expected As String() = {"Yes", "Yes", "Yes", "Yes", "Yes", "No", "No", "Yes"}
        Dim finals As TextBox() = {higher.txt13Final, higher.txt14Final, higher.txt15Final, higher.txt16Final,
            higher.txt17Final, higher.txt18Final, higher.txt19Final, higher.txt20Final}
        For i As Integer = 0 To 7
            Assert.Equal(expected(i), finals(i).Text)
        Next
        Assert.Equal("Yes", higher.txt13Result.Text)
        Assert.EndsWith("So, 4,084,080 is divisible by 17.", higher.txt17Work.Text)
        higher.Close()
    End Sub

    <Fact>
    Public Sub RulesFor13And19KeepTheirOwnSteps()
        ' 361 = 19 × 19: 36 + 2 × 1 = 38 for 19, and 36 + 4 × 1 = 40, 4 + 4 × 0 = 4 for 13.
        Dim higher As NT_DivisibilityHigher = RunHigher("361")
        Assert.Equal("No", higher.txt13Result.Text)
        Assert.Equal("Yes", higher.txt19Result.Text)
        ' For 19 the limit is 19, so the loop runs a second step: 3 + 2 × 8 = 19, where it stops
        ' and 19 Mod 19 = 0.
        Assert.StartsWith("36 + 2 " & Form1.multSign & " 1 = 38", higher.txt19Work.Text)
        Assert.Contains("36 + 4 " & Form1.multSign & " 1 = 40", higher.txt13Work.Text)
        Assert.Contains("4 + 4 " & Form1.multSign & " 0 = 4", higher.txt13Work.Text)
        Assert.EndsWith("So, 361 is not divisible by 13.", higher.txt13Work.Text)
        higher.Close()
    End Sub
End Class
