Public Class PascalTests
    Private Shared Sub ClickCell(cell As RichTextBox)
        ' The cells' Click handlers are added in Load; OnClick raises the event as a mouse click does.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(cell, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub FirstClickOnACellShowsItsLabel()
        Using pascal As New BT_Pascal
            pascal.Show()
            Assert.Equal("10", pascal.rtb5C2.Text)
            ClickCell(pascal.rtb5C2)
            Assert.Equal("5C2", pascal.rtb5C2.Text)
            ClickCell(pascal.rtb5C2)
            Assert.Equal("10", pascal.rtb5C2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RowSumsAreShownAsPowersOfTwo()
        Using pascal As New BT_Pascal
            pascal.Show()
            pascal.btnSum.PerformClick()
            Assert.True(pascal.rtbExplain.Visible)
            Assert.Contains("28 = 256 = 1 + 8 + 28 + 56 + 70 + 56 + 28 + 8 + 1", pascal.rtbExplain.Text)
            Assert.Equal(Color.Orchid, pascal.rtb7C3.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub ReopeningResetsTheBinomialButton()
        Dim pascal As New BT_Pascal
        pascal.Show()
        pascal.btnBinomialTheorem.PerformClick()
        Assert.Equal("8C4", pascal.rtb8C4.Text)
        pascal.Close()
        pascal = New BT_Pascal
        pascal.Show()
        pascal.btnBinomialTheorem.PerformClick()
        Assert.Equal("8C4", pascal.rtb8C4.Text)
        pascal.Close()
    End Sub
End Class
