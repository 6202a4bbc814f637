Imports System.Threading.Tasks

''' <summary>
''' Drives the order-of-operations window by typing an expression, pressing Proceed and reading the
''' worked steps from the results box. Solve runs this on a worker task with a 30-second limit, so
''' an expression that never finishes fails with that expression in the message. It then keeps the
''' non-empty lines after "Solution:". Tests compare every step or only the last line, which can
''' give decimal, mixed and improper forms joined by spaced equals signs.
''' </summary>
Public Class PemdasTests
    ''' <summary>
    ''' Evaluates an expression as Proceed does and returns the solution's lines. It runs on its own
    ''' thread so that an expression that froze the window fails the test instead of hanging it.
    ''' </summary>
    Private Shared Function Solve(expression As String) As String()
        ' Written by the task and read only after Wait succeeds.
        Dim text As String = Nothing
        Dim work As Task = Task.Run(Sub()
                                        Using pemdas As New EN_PEMDAS
                                            pemdas.Show()
                                            pemdas.txtOriginal.Text = expression
                                            pemdas.btnProceed.PerformClick()
                                            text = pemdas.rtbResults.Text
                                        End Using
                                    End Sub)
        Assert.True(work.Wait(30000), "Proceed froze on " & expression)
        Dim all As String() = text.Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
        ' If "Solution:" is missing, IndexOf gives -1, so Skip(0) returns every line.
        Return all.Skip(Array.IndexOf(all, "Solution:") + 1).ToArray()
    End Function

    <Fact>
    Public Sub EvaluatesStepByStep()
        Assert.Equal({"8 / 2 * 4", "4 * 4", "16"}, Solve("8 / 2 * 4"))
        Assert.Equal("23", Solve(" 4 1/2 -  -6/3^2 * (28 - 2^2 - (2-5)) + 1/2").Last())
    End Sub

    <Fact>
    Public Sub SlashIsADivisionSignUnlessItJoinsTwoDigits()
        Assert.Equal("2", Solve("8/(2+2)").Last())
        Assert.Equal("8", Solve("64/4/2").Last())
        ' Evaluated left to right: 1/2, then divided by 3, gives 1/6, shown rounded to 0.17 beside
        ' the fraction.
        Assert.Equal("0.17  =  1/6", Solve("1/2/3").Last())
        ' 4*2 is 8 and (1-5)^2 is 16, so 3 + 8/16 gives 3.5.
        Assert.Equal("3.5  =  3 1/2  =  7/2", Solve("3+4*2/(1-5)^2").Last())
    End Sub

    <Fact>
    Public Sub BracketsSideBySideAreMultiplied()
        Assert.Equal("45", Solve("(2+3)(4+5)").Last())
    End Sub

    <Fact>
    Public Sub AnExpressionWithoutANumberEnds()
        ' Only finishing within the time limit is checked; no result is asserted.
        Solve("abc")
        Solve("()")
    End Sub

    <Fact>
    Public Sub AWhollyBracketedInputEndsOnItsValue()
        Assert.Equal("19", Solve("(17+2)").Last())
        Assert.Equal("72", Solve("((18*4))").Last())
    End Sub

    <Fact>
    Public Sub AMinusSignBeforeABracketNegatesIt()
        Assert.Equal("-5", Solve("-(2+3)").Last())
        Assert.Equal("6", Solve("4 - -(2)").Last())
    End Sub
End Class
