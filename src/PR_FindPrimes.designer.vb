<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PR_FindPrimes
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.radCommaNo = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.radCommaYes = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtHighRange = New System.Windows.Forms.TextBox()
        Me.radDensity = New System.Windows.Forms.RadioButton()
        Me.txtTestN = New System.Windows.Forms.TextBox()
        Me.txtLowRange = New System.Windows.Forms.TextBox()
        Me.radTestN = New System.Windows.Forms.RadioButton()
        Me.radBetween = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtPrimesToN = New System.Windows.Forms.TextBox()
        Me.radPrimesToN = New System.Windows.Forms.RadioButton()
        Me.txtNPrimes = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.radNPrimes = New System.Windows.Forms.RadioButton()
        Me.btnGetPrimes = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.primeDensityChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.rtbResults = New SelectSafeRichTextBox()
        Me.txtHidden = New System.Windows.Forms.TextBox()
        Me.btnGlossary = New System.Windows.Forms.Button()
        Me.btnCloseForm = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.primeDensityChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.btnGetPrimes)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Location = New System.Drawing.Point(10, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(989, 212)
        Me.Panel1.TabIndex = 143
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Location = New System.Drawing.Point(640, 38)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(330, 81)
        Me.GroupBox3.TabIndex = 145
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.UseCompatibleTextRendering = True
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(6, 10)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(315, 28)
        Me.Label9.TabIndex = 143
        Me.Label9.Text = "Note 1: Requesting a large number of prime numbers may take some time.  Please be " & _
            "patient for the results to appear."
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.UseCompatibleTextRendering = True
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(6, 46)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(315, 28)
        Me.Label8.TabIndex = 110
        Me.Label8.Text = "Note 2: To avoid ambiguity in which prime numbers you wish to identify, enter eve" & _
            "n numbers in the blue text boxes at left."
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.UseCompatibleTextRendering = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.radCommaNo)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.radCommaYes)
        Me.GroupBox2.Location = New System.Drawing.Point(640, 121)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(186, 89)
        Me.GroupBox2.TabIndex = 142
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.UseCompatibleTextRendering = True
        '
        'radCommaNo
        '
        Me.radCommaNo.AutoSize = True
        Me.radCommaNo.Location = New System.Drawing.Point(101, 62)
        Me.radCommaNo.Name = "radCommaNo"
        Me.radCommaNo.Size = New System.Drawing.Size(37, 18)
        Me.radCommaNo.TabIndex = 106
        Me.radCommaNo.TabStop = True
        Me.radCommaNo.Text = "No"
        Me.radCommaNo.UseCompatibleTextRendering = True
        Me.radCommaNo.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(15, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(154, 43)
        Me.Label5.TabIndex = 110
        Me.Label5.Text = "Do you  want the prime numbers shown to be formatted with commas?"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.UseCompatibleTextRendering = True
        '
        'radCommaYes
        '
        Me.radCommaYes.AutoSize = True
        Me.radCommaYes.Location = New System.Drawing.Point(39, 62)
        Me.radCommaYes.Name = "radCommaYes"
        Me.radCommaYes.Size = New System.Drawing.Size(42, 18)
        Me.radCommaYes.TabIndex = 0
        Me.radCommaYes.TabStop = True
        Me.radCommaYes.Text = "Yes"
        Me.radCommaYes.UseCompatibleTextRendering = True
        Me.radCommaYes.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtHighRange)
        Me.GroupBox1.Controls.Add(Me.radDensity)
        Me.GroupBox1.Controls.Add(Me.txtTestN)
        Me.GroupBox1.Controls.Add(Me.txtLowRange)
        Me.GroupBox1.Controls.Add(Me.radTestN)
        Me.GroupBox1.Controls.Add(Me.radBetween)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtPrimesToN)
        Me.GroupBox1.Controls.Add(Me.radPrimesToN)
        Me.GroupBox1.Controls.Add(Me.txtNPrimes)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.radNPrimes)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 38)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(620, 168)
        Me.GroupBox1.TabIndex = 106
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.UseCompatibleTextRendering = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(380, 116)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(235, 17)
        Me.Label10.TabIndex = 119
        Me.Label10.Text = "value of ""n"" cannot exceed 1,001,000,250,000"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.UseCompatibleTextRendering = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(435, 91)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 17)
        Me.Label7.TabIndex = 118
        Me.Label7.Text = "and"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label7.UseCompatibleTextRendering = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(274, 90)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 17)
        Me.Label6.TabIndex = 117
        Me.Label6.Text = "... between"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.UseCompatibleTextRendering = True
        '
        'txtHighRange
        '
        Me.txtHighRange.BackColor = System.Drawing.Color.LightCyan
        Me.txtHighRange.ForeColor = System.Drawing.Color.Red
        Me.txtHighRange.Location = New System.Drawing.Point(464, 90)
        Me.txtHighRange.Name = "txtHighRange"
        Me.txtHighRange.Size = New System.Drawing.Size(91, 20)
        Me.txtHighRange.TabIndex = 116
        Me.txtHighRange.Text = "Enter Value"
        Me.txtHighRange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'radDensity
        '
        Me.radDensity.AutoSize = True
        Me.radDensity.Location = New System.Drawing.Point(29, 140)
        Me.radDensity.Name = "radDensity"
        Me.radDensity.Size = New System.Drawing.Size(155, 18)
        Me.radDensity.TabIndex = 114
        Me.radDensity.TabStop = True
        Me.radDensity.Text = "Show Prime Density Chart"
        Me.radDensity.UseCompatibleTextRendering = True
        Me.radDensity.UseVisualStyleBackColor = True
        '
        'txtTestN
        '
        Me.txtTestN.ForeColor = System.Drawing.Color.Red
        Me.txtTestN.Location = New System.Drawing.Point(274, 114)
        Me.txtTestN.Name = "txtTestN"
        Me.txtTestN.Size = New System.Drawing.Size(100, 20)
        Me.txtTestN.TabIndex = 113
        Me.txtTestN.Text = "Enter Value"
        Me.txtTestN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtLowRange
        '
        Me.txtLowRange.BackColor = System.Drawing.Color.LightCyan
        Me.txtLowRange.ForeColor = System.Drawing.Color.Red
        Me.txtLowRange.Location = New System.Drawing.Point(338, 90)
        Me.txtLowRange.Name = "txtLowRange"
        Me.txtLowRange.Size = New System.Drawing.Size(91, 20)
        Me.txtLowRange.TabIndex = 112
        Me.txtLowRange.Text = "Enter Value"
        Me.txtLowRange.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'radTestN
        '
        Me.radTestN.AutoSize = True
        Me.radTestN.Location = New System.Drawing.Point(29, 114)
        Me.radTestN.Name = "radTestN"
        Me.radTestN.Size = New System.Drawing.Size(148, 18)
        Me.radTestN.TabIndex = 111
        Me.radTestN.TabStop = True
        Me.radTestN.Text = "Test whether ""n"" is prime"
        Me.radTestN.UseCompatibleTextRendering = True
        Me.radTestN.UseVisualStyleBackColor = True
        '
        'radBetween
        '
        Me.radBetween.AutoSize = True
        Me.radBetween.Location = New System.Drawing.Point(29, 88)
        Me.radBetween.Name = "radBetween"
        Me.radBetween.Size = New System.Drawing.Size(235, 18)
        Me.radBetween.TabIndex = 110
        Me.radBetween.TabStop = True
        Me.radBetween.Text = "Show prime numbers between ""m"" and ""n"""
        Me.radBetween.UseCompatibleTextRendering = True
        Me.radBetween.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(380, 63)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(191, 17)
        Me.Label3.TabIndex = 109
        Me.Label3.Text = "value of ""n"" cannot exceed 1,000,500"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.UseCompatibleTextRendering = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(380, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(175, 17)
        Me.Label2.TabIndex = 108
        Me.Label2.Text = "value of ""n"" cannot exceed 78,537"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.UseCompatibleTextRendering = True
        '
        'txtPrimesToN
        '
        Me.txtPrimesToN.BackColor = System.Drawing.Color.LightCyan
        Me.txtPrimesToN.ForeColor = System.Drawing.Color.Red
        Me.txtPrimesToN.Location = New System.Drawing.Point(274, 62)
        Me.txtPrimesToN.Name = "txtPrimesToN"
        Me.txtPrimesToN.Size = New System.Drawing.Size(100, 20)
        Me.txtPrimesToN.TabIndex = 107
        Me.txtPrimesToN.Text = "Enter Value"
        Me.txtPrimesToN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'radPrimesToN
        '
        Me.radPrimesToN.AutoSize = True
        Me.radPrimesToN.Location = New System.Drawing.Point(29, 62)
        Me.radPrimesToN.Name = "radPrimesToN"
        Me.radPrimesToN.Size = New System.Drawing.Size(195, 18)
        Me.radPrimesToN.TabIndex = 106
        Me.radPrimesToN.TabStop = True
        Me.radPrimesToN.Text = "Show prime numbers less than ""n"""
        Me.radPrimesToN.UseCompatibleTextRendering = True
        Me.radPrimesToN.UseVisualStyleBackColor = True
        '
        'txtNPrimes
        '
        Me.txtNPrimes.ForeColor = System.Drawing.Color.Red
        Me.txtNPrimes.Location = New System.Drawing.Point(274, 36)
        Me.txtNPrimes.Name = "txtNPrimes"
        Me.txtNPrimes.Size = New System.Drawing.Size(100, 20)
        Me.txtNPrimes.TabIndex = 105
        Me.txtNPrimes.Text = "Enter Value"
        Me.txtNPrimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(16, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 17)
        Me.Label1.TabIndex = 105
        Me.Label1.Text = "Select Option"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.UseCompatibleTextRendering = True
        '
        'radNPrimes
        '
        Me.radNPrimes.AutoSize = True
        Me.radNPrimes.Location = New System.Drawing.Point(29, 36)
        Me.radNPrimes.Name = "radNPrimes"
        Me.radNPrimes.Size = New System.Drawing.Size(186, 18)
        Me.radNPrimes.TabIndex = 0
        Me.radNPrimes.TabStop = True
        Me.radNPrimes.Text = "Show the first ""n"" prime numbers"
        Me.radNPrimes.UseCompatibleTextRendering = True
        Me.radNPrimes.UseVisualStyleBackColor = True
        '
        'btnGetPrimes
        '
        Me.btnGetPrimes.Location = New System.Drawing.Point(868, 137)
        Me.btnGetPrimes.Name = "btnGetPrimes"
        Me.btnGetPrimes.Size = New System.Drawing.Size(67, 54)
        Me.btnGetPrimes.TabIndex = 2
        Me.btnGetPrimes.Text = "Go"
        Me.btnGetPrimes.UseCompatibleTextRendering = True
        Me.btnGetPrimes.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("High Tower Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label4.Location = New System.Drawing.Point(30, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(227, 24)
        Me.Label4.TabIndex = 103
        Me.Label4.Text = "Find Prime Numbers"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.UseCompatibleTextRendering = True
        '
        'primeDensityChart
        '
        ChartArea1.Name = "ChartArea1"
        Me.primeDensityChart.ChartAreas.Add(ChartArea1)
        Legend1.Name = "Legend1"
        Me.primeDensityChart.Legends.Add(Legend1)
        Me.primeDensityChart.Location = New System.Drawing.Point(26, 483)
        Me.primeDensityChart.Name = "primeDensityChart"
        Series1.ChartArea = "ChartArea1"
        Series1.IsVisibleInLegend = False
        Series1.IsXValueIndexed = True
        Series1.Legend = "Legend1"
        Series1.Name = "PrimeDensity"
        Series1.XValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Series1.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Me.primeDensityChart.Series.Add(Series1)
        Me.primeDensityChart.Size = New System.Drawing.Size(877, 186)
        Me.primeDensityChart.TabIndex = 145
        Me.primeDensityChart.Text = "Prime Density Chart"
        Me.primeDensityChart.Visible = False
        '
        'rtbResults
        '
        Me.rtbResults.BackColor = System.Drawing.Color.WhiteSmoke
        Me.rtbResults.Location = New System.Drawing.Point(10, 230)
        Me.rtbResults.Name = "rtbResults"
        Me.rtbResults.ReadOnly = True
        Me.rtbResults.Size = New System.Drawing.Size(989, 451)
        Me.rtbResults.TabIndex = 147
        Me.rtbResults.Text = ""
        '
        'txtHidden
        '
        Me.txtHidden.Location = New System.Drawing.Point(461, 694)
        Me.txtHidden.Name = "txtHidden"
        Me.txtHidden.Size = New System.Drawing.Size(37, 20)
        Me.txtHidden.TabIndex = 146
        Me.txtHidden.Text = "0"
        Me.txtHidden.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtHidden.Visible = False
        '
        'btnGlossary
        '
        Me.btnGlossary.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGlossary.Location = New System.Drawing.Point(677, 685)
        Me.btnGlossary.Name = "btnGlossary"
        Me.btnGlossary.Size = New System.Drawing.Size(91, 33)
        Me.btnGlossary.TabIndex = 465
        Me.btnGlossary.Text = "Glossary"
        Me.btnGlossary.UseCompatibleTextRendering = True
        Me.btnGlossary.UseVisualStyleBackColor = True
        '
        'btnCloseForm
        '
        Me.btnCloseForm.Location = New System.Drawing.Point(905, 685)
        Me.btnCloseForm.Name = "btnCloseForm"
        Me.btnCloseForm.Size = New System.Drawing.Size(91, 33)
        Me.btnCloseForm.TabIndex = 463
        Me.btnCloseForm.Text = "Close"
        Me.btnCloseForm.UseCompatibleTextRendering = True
        Me.btnCloseForm.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Location = New System.Drawing.Point(791, 685)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(91, 33)
        Me.btnPrint.TabIndex = 464
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseCompatibleTextRendering = True
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'PR_FindPrimes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.btnGlossary)
        Me.Controls.Add(Me.btnCloseForm)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.txtHidden)
        Me.Controls.Add(Me.primeDensityChart)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.rtbResults)
        Me.Name = "PR_FindPrimes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Get Prime Numbers"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.primeDensityChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents radCommaNo As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents radCommaYes As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPrimesToN As System.Windows.Forms.TextBox
    Friend WithEvents radPrimesToN As System.Windows.Forms.RadioButton
    Friend WithEvents txtNPrimes As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents radNPrimes As System.Windows.Forms.RadioButton
    Friend WithEvents btnGetPrimes As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtLowRange As System.Windows.Forms.TextBox
    Friend WithEvents radTestN As System.Windows.Forms.RadioButton
    Friend WithEvents radBetween As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtHighRange As System.Windows.Forms.TextBox
    Friend WithEvents radDensity As System.Windows.Forms.RadioButton
    Friend WithEvents txtTestN As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents primeDensityChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents rtbResults As System.Windows.Forms.RichTextBox
    Friend WithEvents txtHidden As System.Windows.Forms.TextBox
    Friend WithEvents btnGlossary As System.Windows.Forms.Button
    Friend WithEvents btnCloseForm As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
End Class
