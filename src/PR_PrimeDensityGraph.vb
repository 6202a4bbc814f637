Public Class PR_PrimeDensityGraph
    ' The graph of PR_PrimeDensity's table. This window is created with PR_PrimeDensity, before
    ' any Go, so it reads the Shared arrays each time it is shown: all 0 until the first Go.

    Private Sub PR_PrimeDensityGraph_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        Dim columns As Double()() = {PR_PrimeDensity.Actual, PR_PrimeDensity.Gauss, PR_PrimeDensity.Legendre, PR_PrimeDensity.User}
        Dim colors As Object() = {PR_PrimeDensity.ActualColor, PR_PrimeDensity.GaussColor, PR_PrimeDensity.LegendreColor, PR_PrimeDensity.UserColor}
        For s As Integer = 0 To 3
            With densityChart.Series(s)
                .Color = colors(s)
                .Points.Clear()
                For i As Integer = 0 To PR_PrimeDensity.NLINES
                    ' Your Estimate has no value where k equals ln n: that point is an empty point,
                    ' so the points after it stay at their own powers of ten.
                    Dim empty As Boolean = Double.IsNaN(columns(s)(i)) OrElse Double.IsInfinity(columns(s)(i))
                    .Points(.Points.AddXY("10^" & (i + 1), If(empty, 0, columns(s)(i)))).IsEmpty = empty
                Next i
            End With
        Next s
        densityChart.Invalidate()
        btnCloseForm.Select()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        zF.Print(Me)
    End Sub

    Private Sub btnCloseForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseForm.Click
        If MessageBox.Show("Do you want to close """ & Me.Text & """?", "Close", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
