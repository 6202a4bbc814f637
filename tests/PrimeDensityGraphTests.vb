''' <summary>
''' Checks that the density graph plots the table from the last Show Results. The table is filled by
''' a raised click on an unshown form. The graph window is then shown, and each of its four series
''' is compared point by point with the matching shared array. The second test uses a constant for
''' which the user's estimate has no first value, and expects that point to be empty while later
''' points stay in place.
''' </summary>
Public Class PrimeDensityGraphTests
    <Fact>
    Public Sub ShowGraphPlotsTheTableOfTheLastGo()
        ' The table is built unshown: Mono's RichTextBox formats a shown box slowly.
        Using density As New PR_PrimeDensity
            density.txtK.Text = "1.08366"
            RaiseClick(density.btnShowResults)
            Assert.Contains("78,498", density.rtbResults.Text)
            Dim graph As PR_PrimeDensityGraph = density.frmPR_PrimeDensityGraph
            graph.Show()
            ' Series are read by index in the order actual, Gauss, Legendre, user, so the arrays
            ' are listed in that order.
            Dim columns As Double()() = {PR_PrimeDensity.Actual, PR_PrimeDensity.Gauss, PR_PrimeDensity.Legendre, PR_PrimeDensity.User}
            For s As Integer = 0 To 3
                Dim points = graph.densityChart.Series(s).Points
                Assert.Equal(23, points.Count)
                For i As Integer = 0 To 22
                    Assert.Equal(columns(s)(i), points(i).YValues(0))
                Next
            Next
            ' Series can also be found by name. Point 1 of the actual series must equal 25 to six
            ' decimal places.
            Assert.Equal(25.0, graph.densityChart.Series("Actual").Points(1).YValues(0), 6)
            graph.Close()
        End Using
    End Sub

    <Fact>
    Public Sub AnEstimateWithoutAValueKeepsTheOtherPointsInPlace()
        Using density As New PR_PrimeDensity
            density.txtK.Text = "2.302585092994046"
            RaiseClick(density.btnShowResults)
            Dim graph As PR_PrimeDensityGraph = density.frmPR_PrimeDensityGraph
            graph.Show()
            Dim points = graph.densityChart.Series("Your Estimate").Points
            Assert.Equal(23, points.Count)
            ' The empty point keeps the count at 23, so index 1 still lines up with User(1).
            Assert.True(points(0).IsEmpty)
            Assert.Equal(PR_PrimeDensity.User(1), points(1).YValues(0))
            graph.Close()
        End Using
    End Sub
End Class
