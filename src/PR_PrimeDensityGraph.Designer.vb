<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PR_PrimeDensityGraph
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.densityChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnCloseForm = New System.Windows.Forms.Button()
        CType(Me.densityChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("High Tower Text", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTitle.Location = New System.Drawing.Point(78, 30)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "Prime Number Density"
        Me.lblTitle.UseCompatibleTextRendering = True
        '
        'densityChart
        '
        ChartArea1.AxisX.Title = "n"
        ChartArea1.AxisY.Title = "Percent of numbers that are prime"
        ChartArea1.AxisX.LabelStyle.Interval = 2
        ChartArea1.AxisY.LabelStyle.Format = "0.0"
        ChartArea1.Name = "ChartArea1"
        Me.densityChart.ChartAreas.Add(ChartArea1)
        Legend1.Name = "Legend1"
        Me.densityChart.Legends.Add(Legend1)
        Me.densityChart.Location = New System.Drawing.Point(26, 80)
        Me.densityChart.Name = "densityChart"
        Series1.BorderWidth = 2
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.IsXValueIndexed = True
        Series1.Legend = "Legend1"
        Series1.Name = "Actual"
        Me.densityChart.Series.Add(Series1)
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series2.IsXValueIndexed = True
        Series2.Legend = "Legend1"
        Series2.Name = "Gauss Estimate"
        Me.densityChart.Series.Add(Series2)
        Series3.BorderWidth = 2
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series3.IsXValueIndexed = True
        Series3.Legend = "Legend1"
        Series3.Name = "Legendre Estimate"
        Me.densityChart.Series.Add(Series3)
        Series4.BorderWidth = 2
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series4.IsXValueIndexed = True
        Series4.Legend = "Legend1"
        Series4.Name = "Your Estimate"
        Me.densityChart.Series.Add(Series4)
        Me.densityChart.Size = New System.Drawing.Size(956, 580)
        Me.densityChart.TabIndex = 1
        Me.densityChart.Text = "Prime Number Density"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Location = New System.Drawing.Point(791, 685)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(91, 33)
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseCompatibleTextRendering = True
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnCloseForm
        '
        Me.btnCloseForm.Location = New System.Drawing.Point(905, 685)
        Me.btnCloseForm.Name = "btnCloseForm"
        Me.btnCloseForm.Size = New System.Drawing.Size(91, 33)
        Me.btnCloseForm.TabIndex = 3
        Me.btnCloseForm.Text = "Close"
        Me.btnCloseForm.UseCompatibleTextRendering = True
        Me.btnCloseForm.UseVisualStyleBackColor = True
        '
        'PR_PrimeDensityGraph
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.densityChart)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnCloseForm)
        Me.Name = "PR_PrimeDensityGraph"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Prime Number Density Graph"
        CType(Me.densityChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents densityChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnCloseForm As System.Windows.Forms.Button

End Class
