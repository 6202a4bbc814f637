''' <summary>
''' Drives the Pascal's triangle window through its cells and buttons and checks the text or colour
''' the cells and explanation box end up with. Cells are clicked with RaiseClick and buttons with
''' PerformClick. Cell names give row, C and position, and rtb5C2 starts by showing 10. OpenAsDialog
''' mimics a modal opening: it arms a timer before ShowDialog, so the action runs inside the
''' dialog's message loop and the dialog is then closed.
''' </summary>
Public Class PascalTests
    <Fact>
    Public Sub FirstClickOnACellShowsItsLabel()
        Using pascal As New BT_Pascal
            pascal.Show()
            Assert.Equal("10", pascal.rtb5C2.Text)
            ' Each click toggles the cell between its value and its label, so the third assert
            ' expects the value again.
            RaiseClick(pascal.rtb5C2)
            Assert.Equal("5C2", pascal.rtb5C2.Text)
            RaiseClick(pascal.rtb5C2)
            Assert.Equal("10", pascal.rtb5C2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RowSumsAreShownAsPowersOfTwo()
        Using pascal As New BT_Pascal
            pascal.Show()
            pascal.btnSum.PerformClick()
            Assert.True(pascal.rtbExplain.Visible)
            ' Row 8 sums to 2 to the 8th, 256. The exponent sits right after the 2 in the plain
            ' text, so the line reads "28 = 256".
            Assert.Contains("28 = 256 = 1 + 8 + 28 + 56 + 70 + 56 + 28 + 8 + 1", pascal.rtbExplain.Text)
            Assert.Equal(Color.Orchid, pascal.rtb7C3.BackColor)
        End Using
    End Sub

    ''' <summary>Opens the form modally, as Form1 does, runs the action in it, then closes it.</summary>
    Private Shared Sub OpenAsDialog(form As Form, action As Action)
        ' A WinForms timer ticks on the UI thread, so the first tick runs while ShowDialog's loop
        ' is active. Stopping the timer first keeps the action from running on a later tick.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   action()
                                   form.Close()
                               End Sub
        timer.Start()
        form.ShowDialog()
    End Sub

    <Fact>
    Public Sub ReopeningKeepsTheCellsAndTheBinomialButtonWorking()
        Dim main As New Form1
        Dim pascal As BT_Pascal = main.frmBT_Pascal
        ' A form shown with ShowDialog is hidden, not disposed, by Close. The same instance can
        ' therefore be opened a second time and checked for still working.
        OpenAsDialog(pascal, Sub() pascal.btnBinomialTheorem.PerformClick())
        ' The texts are captured inside the action because the dialog is already closed when
        ' ShowDialog returns.
        Dim combination As String = "", label As String = ""
        OpenAsDialog(pascal, Sub()
                                 pascal.btnBinomialTheorem.PerformClick()
                                 combination = pascal.rtb8C4.Text
                                 pascal.btnShowValues.PerformClick()
                                 RaiseClick(pascal.rtb5C2)
                                 label = pascal.rtb5C2.Text
                             End Sub)
        Assert.Equal("8C4", combination)
        Assert.Equal("5C2", label)
        main.Dispose()
    End Sub

    <Fact>
    Public Sub AClickAfterShowingAllFlipsWhatTheCellShows()
        Using pascal As New BT_Pascal
            pascal.Show()
            RaiseClick(pascal.rtb8C4)
            pascal.btnShowValues.PerformClick()
            ' After Show Values, a click flips the cell to its label instead of leaving the value.
            RaiseClick(pascal.rtb8C4)
            Assert.Equal("8C4", pascal.rtb8C4.Text)
            pascal.btnShowCombos.PerformClick()
            ' After Show Combos, a click flips 4C2 to its value, 6.
            RaiseClick(pascal.rtb4C2)
            Assert.Equal("6", pascal.rtb4C2.Text)
        End Using
    End Sub
End Class
