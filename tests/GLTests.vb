''' <summary>
''' Runs GL on typed values and matches its results text, including repeated runs on one window and
''' entries that should raise a message box.
''' </summary>
Public Class GLTests
    Private Shared Function RunGL(gl As GL, values As String) As String
        gl.txtInput.Text = values
        gl.btnGo.PerformClick()
        Return gl.rtbResults.Text
    End Function

    <Fact>
    Public Sub GcfAndLcmOfTheWindowsOwnExample()
        Using gl As New GL
            gl.Show()
            gl.radBoth.Checked = True
            Dim text As String = RunGL(gl, "28, 49, 70")
            ' 28 = 2² × 7, 49 = 7², 70 = 2 × 5 × 7: GCF 7, LCM 2² × 5 × 7² = 980. The \b keeps 7
            ' from also matching 70.
            Assert.Matches("GCF =[^\n]*=\s+7\b", text)
            Assert.Matches("LCM =[^\n]*=\s+980\b", text)
        End Using
    End Sub

    <Fact>
    Public Sub AValueOfOneGivesAGcfOfOne()
        Using gl As New GL
            gl.Show()
            gl.radGCF.Checked = True
            Assert.Matches("GCF =[^\n]*=\s+1\b", RunGL(gl, "1, 6"))
            ' A 1 is tried first and last, so the GCF must be 1 whatever the order.
            Assert.Matches("GCF =[^\n]*=\s+1\b", RunGL(gl, "6, 1"))
        End Using
    End Sub

    ''' <summary>Mono's RichTextBox collapsed the selection here and SelectionFont threw.</summary>
    <Fact>
    Public Sub FormattingTheResultsTwiceDoesNotThrow()
        Using gl As New GL
            gl.Show()
            gl.radBoth.Checked = True
            RunGL(gl, "17")
            RunGL(gl, "17")
            Assert.Contains("LCM", RunGL(gl, "12, 18"))
            RunGL(gl, "12, 18")
            ' Selecting on the results box directly: the second range starts inside the first, the
            ' case the SelectionLength override of SelectSafeRichTextBox guards before
            ' SelectionFont is set.
            gl.rtbResults.Text = "A" & vbCrLf & "B" & vbCrLf & "C"
            gl.rtbResults.Select(0, 4)
            gl.rtbResults.Select(3, 3)
            gl.rtbResults.SelectionFont = New Font("Cambria", 10)
        End Using
    End Sub

    <Fact>
    Public Sub TwentyTwoValuesAreAllFactored()
        Using gl As New GL
            gl.Show()
            gl.radGCF.Checked = True
            ' Twenty-two equal values must all be read, or the GCF line would not end in 6.
            Assert.Matches("GCF =[^\n]*=\s+6\b", RunGL(gl, String.Join(", ", Enumerable.Repeat("6", 22))))
        End Using
    End Sub

    <Fact>
    Public Sub AnEntryThatIsNotANumberAsksForNumbers()
        Using gl As New GL
            gl.Show()
            ' Both a non-numeric entry and a trailing comma are expected to raise one box each
            ' with the caption "Input".
            Assert.Equal({"Input", "Input"}, CaptionsShownBy(Sub()
                                                                 RunGL(gl, "Enter Values")
                                                                 RunGL(gl, "12, 18,")
                                                             End Sub))
        End Using
    End Sub
End Class
