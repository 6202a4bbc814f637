<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PR_TwinPrimes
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
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PR_TwinPrimes))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.radCommaNo = New System.Windows.Forms.RadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.radCommaYes = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtHighRange = New System.Windows.Forms.TextBox()
        Me.radDensity = New System.Windows.Forms.RadioButton()
        Me.txtTestN = New System.Windows.Forms.TextBox()
        Me.txtLowRange = New System.Windows.Forms.TextBox()
        Me.radTestN = New System.Windows.Forms.RadioButton()
        Me.radBetween = New System.Windows.Forms.RadioButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtTwinPrimesToN = New System.Windows.Forms.TextBox()
        Me.radPrimesToN = New System.Windows.Forms.RadioButton()
        Me.txtNTwinPrimes = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.radNPrimes = New System.Windows.Forms.RadioButton()
        Me.btnGetTwinPrimes = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.rtbResults = New SelectSafeRichTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.primeDensityChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.txtHidden = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ratioChart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.lblChart1 = New System.Windows.Forms.Label()
        Me.lblChart2 = New System.Windows.Forms.Label()
        Me.btnBrun = New System.Windows.Forms.Button()
        Me.pnlBrun = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.btnGlossary = New System.Windows.Forms.Button()
        Me.btnCloseForm = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.primeDensityChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ratioChart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBrun.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(12, 227)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(194, 47)
        Me.Label2.TabIndex = 105
        Me.Label2.Text = "All twin primes except for (3, 5) are of the form 6n-1, 6n+1."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.UseCompatibleTextRendering = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(3, 131)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(518, 53)
        Me.Label1.TabIndex = 106
        Me.Label1.Text = "Brun's Theorem states that the series of inverse twin primes converges.  That is," & _
            " there is a number which the series never exceeds, no matter how many terms you " & _
            "add."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.UseCompatibleTextRendering = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(666, 227)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(330, 47)
        Me.Label4.TabIndex = 108
        Me.Label4.Text = "Other prime families exist, e.g., (p, p+4), (p, p+6), etc.  Primes of the form (p" & _
            ", p+4)  are called Prime Cousins."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.UseCompatibleTextRendering = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(84, 688)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(228, 17)
        Me.Label5.TabIndex = 109
        Me.Label5.Text = "(1) mathworld.wolfram.com/TwinPrimes.html"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.UseCompatibleTextRendering = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.btnGetTwinPrimes)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Location = New System.Drawing.Point(10, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(989, 212)
        Me.Panel1.TabIndex = 144
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(604, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(366, 17)
        Me.Label21.TabIndex = 146
        Me.Label21.Text = "This page inspired by Dana Fielding, math teacher at Northfield High School."
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label21.UseCompatibleTextRendering = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Location = New System.Drawing.Point(640, 38)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(330, 81)
        Me.GroupBox3.TabIndex = 145
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.UseCompatibleTextRendering = True
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(6, 31)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(297, 28)
        Me.Label8.TabIndex = 110
        Me.Label8.Text = "Note: To avoid ambiguity in which twin primes you wish to identify, enter even nu" & _
            "mbers in the blue text boxes at left."
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.UseCompatibleTextRendering = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.radCommaNo)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.radCommaYes)
        Me.GroupBox2.Location = New System.Drawing.Point(640, 121)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(180, 89)
        Me.GroupBox2.TabIndex = 142
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.UseCompatibleTextRendering = True
        '
        'radCommaNo
        '
        Me.radCommaNo.AutoSize = True
        Me.radCommaNo.Location = New System.Drawing.Point(100, 62)
        Me.radCommaNo.Name = "radCommaNo"
        Me.radCommaNo.Size = New System.Drawing.Size(37, 18)
        Me.radCommaNo.TabIndex = 106
        Me.radCommaNo.TabStop = True
        Me.radCommaNo.Text = "No"
        Me.radCommaNo.UseCompatibleTextRendering = True
        Me.radCommaNo.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(14, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(154, 43)
        Me.Label6.TabIndex = 110
        Me.Label6.Text = "Do you  want the prime numbers shown to be formatted with commas?"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.UseCompatibleTextRendering = True
        '
        'radCommaYes
        '
        Me.radCommaYes.AutoSize = True
        Me.radCommaYes.Location = New System.Drawing.Point(38, 62)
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
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.txtHighRange)
        Me.GroupBox1.Controls.Add(Me.radDensity)
        Me.GroupBox1.Controls.Add(Me.txtTestN)
        Me.GroupBox1.Controls.Add(Me.txtLowRange)
        Me.GroupBox1.Controls.Add(Me.radTestN)
        Me.GroupBox1.Controls.Add(Me.radBetween)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.txtTwinPrimesToN)
        Me.GroupBox1.Controls.Add(Me.radPrimesToN)
        Me.GroupBox1.Controls.Add(Me.txtNTwinPrimes)
        Me.GroupBox1.Controls.Add(Me.Label14)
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
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(274, 90)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(59, 17)
        Me.Label11.TabIndex = 117
        Me.Label11.Text = "... between"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label11.UseCompatibleTextRendering = True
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
        Me.radDensity.Size = New System.Drawing.Size(182, 18)
        Me.radDensity.TabIndex = 114
        Me.radDensity.Text = "Show Twin Prime Density Chart"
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
        Me.radTestN.Size = New System.Drawing.Size(180, 18)
        Me.radTestN.TabIndex = 111
        Me.radTestN.Text = "Test whether ""n"" is a twin prime"
        Me.radTestN.UseCompatibleTextRendering = True
        Me.radTestN.UseVisualStyleBackColor = True
        '
        'radBetween
        '
        Me.radBetween.AutoSize = True
        Me.radBetween.Location = New System.Drawing.Point(29, 88)
        Me.radBetween.Name = "radBetween"
        Me.radBetween.Size = New System.Drawing.Size(216, 18)
        Me.radBetween.TabIndex = 110
        Me.radBetween.Text = "Show twin primes between ""m"" and ""n"""
        Me.radBetween.UseCompatibleTextRendering = True
        Me.radBetween.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(380, 63)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(191, 17)
        Me.Label12.TabIndex = 109
        Me.Label12.Text = "value of ""n"" cannot exceed 1,000,500"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label12.UseCompatibleTextRendering = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(380, 36)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(169, 17)
        Me.Label13.TabIndex = 108
        Me.Label13.Text = "value of ""n"" cannot exceed 8,173"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label13.UseCompatibleTextRendering = True
        '
        'txtTwinPrimesToN
        '
        Me.txtTwinPrimesToN.BackColor = System.Drawing.Color.LightCyan
        Me.txtTwinPrimesToN.ForeColor = System.Drawing.Color.Red
        Me.txtTwinPrimesToN.Location = New System.Drawing.Point(274, 62)
        Me.txtTwinPrimesToN.Name = "txtTwinPrimesToN"
        Me.txtTwinPrimesToN.Size = New System.Drawing.Size(100, 20)
        Me.txtTwinPrimesToN.TabIndex = 107
        Me.txtTwinPrimesToN.Text = "Enter Value"
        Me.txtTwinPrimesToN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'radPrimesToN
        '
        Me.radPrimesToN.AutoSize = True
        Me.radPrimesToN.Location = New System.Drawing.Point(29, 62)
        Me.radPrimesToN.Name = "radPrimesToN"
        Me.radPrimesToN.Size = New System.Drawing.Size(176, 18)
        Me.radPrimesToN.TabIndex = 106
        Me.radPrimesToN.Text = "Show twin primes less than ""n"""
        Me.radPrimesToN.UseCompatibleTextRendering = True
        Me.radPrimesToN.UseVisualStyleBackColor = True
        '
        'txtNTwinPrimes
        '
        Me.txtNTwinPrimes.ForeColor = System.Drawing.Color.Red
        Me.txtNTwinPrimes.Location = New System.Drawing.Point(274, 36)
        Me.txtNTwinPrimes.Name = "txtNTwinPrimes"
        Me.txtNTwinPrimes.Size = New System.Drawing.Size(100, 20)
        Me.txtNTwinPrimes.TabIndex = 105
        Me.txtNTwinPrimes.Text = "Enter Value"
        Me.txtNTwinPrimes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(16, 15)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 17)
        Me.Label14.TabIndex = 105
        Me.Label14.Text = "Select Option"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label14.UseCompatibleTextRendering = True
        '
        'radNPrimes
        '
        Me.radNPrimes.AutoSize = True
        Me.radNPrimes.Location = New System.Drawing.Point(29, 36)
        Me.radNPrimes.Name = "radNPrimes"
        Me.radNPrimes.Size = New System.Drawing.Size(190, 18)
        Me.radNPrimes.TabIndex = 0
        Me.radNPrimes.Text = "Show the first ""n"" twin prime pairs"
        Me.radNPrimes.UseCompatibleTextRendering = True
        Me.radNPrimes.UseVisualStyleBackColor = True
        '
        'btnGetTwinPrimes
        '
        Me.btnGetTwinPrimes.Location = New System.Drawing.Point(868, 137)
        Me.btnGetTwinPrimes.Name = "btnGetTwinPrimes"
        Me.btnGetTwinPrimes.Size = New System.Drawing.Size(67, 54)
        Me.btnGetTwinPrimes.TabIndex = 2
        Me.btnGetTwinPrimes.Text = "Go"
        Me.btnGetTwinPrimes.UseCompatibleTextRendering = True
        Me.btnGetTwinPrimes.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("High Tower Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label15.Location = New System.Drawing.Point(30, 11)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(227, 24)
        Me.Label15.TabIndex = 103
        Me.Label15.Text = "Find Twin Primes"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label15.UseCompatibleTextRendering = True
        '
        'rtbResults
        '
        Me.rtbResults.BackColor = System.Drawing.Color.WhiteSmoke
        Me.rtbResults.Location = New System.Drawing.Point(10, 285)
        Me.rtbResults.Name = "rtbResults"
        Me.rtbResults.ReadOnly = True
        Me.rtbResults.Size = New System.Drawing.Size(989, 394)
        Me.rtbResults.TabIndex = 148
        Me.rtbResults.Text = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(9, 688)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 17)
        Me.Label3.TabIndex = 149
        Me.Label3.Text = "Resources:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.UseCompatibleTextRendering = True
        '
        'primeDensityChart
        '
        ChartArea1.Name = "ChartArea1"
        Me.primeDensityChart.ChartAreas.Add(ChartArea1)
        Legend1.Name = "Legend1"
        Me.primeDensityChart.Legends.Add(Legend1)
        Me.primeDensityChart.Location = New System.Drawing.Point(598, 294)
        Me.primeDensityChart.Name = "primeDensityChart"
        Series1.BorderWidth = 2
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series1.IsXValueIndexed = True
        Series1.Legend = "Legend1"
        Series1.Name = "Primes"
        Series2.BorderWidth = 2
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series2.IsXValueIndexed = True
        Series2.Legend = "Legend1"
        Series2.Name = "TwinPrimes"
        Me.primeDensityChart.Series.Add(Series1)
        Me.primeDensityChart.Series.Add(Series2)
        Me.primeDensityChart.Size = New System.Drawing.Size(398, 184)
        Me.primeDensityChart.TabIndex = 150
        Me.primeDensityChart.Text = "Prime Density Chart"
        Me.primeDensityChart.Visible = False
        '
        'txtHidden
        '
        Me.txtHidden.Location = New System.Drawing.Point(620, 695)
        Me.txtHidden.Name = "txtHidden"
        Me.txtHidden.Size = New System.Drawing.Size(37, 20)
        Me.txtHidden.TabIndex = 151
        Me.txtHidden.Text = "0"
        Me.txtHidden.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtHidden.Visible = False
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(396, 227)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(264, 47)
        Me.Label16.TabIndex = 153
        Me.Label16.Text = "Twin Prime Conjecture: there are an infinite number of pairs of twin primes (unpr" & _
            "oven)."
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label16.UseCompatibleTextRendering = True
        '
        'ratioChart
        '
        ChartArea2.AxisY.Maximum = 0.4R
        ChartArea2.AxisY.Minimum = 0.1R
        ChartArea2.Name = "ChartArea1"
        Me.ratioChart.ChartAreas.Add(ChartArea2)
        Legend2.Name = "Legend1"
        Me.ratioChart.Legends.Add(Legend2)
        Me.ratioChart.Location = New System.Drawing.Point(598, 488)
        Me.ratioChart.Name = "ratioChart"
        Series3.BorderWidth = 2
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series3.Color = System.Drawing.Color.Green
        Series3.IsXValueIndexed = True
        Series3.Legend = "Legend1"
        Series3.Name = "Incremental"
        Series4.BorderWidth = 2
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Spline
        Series4.Color = System.Drawing.Color.Red
        Series4.IsXValueIndexed = True
        Series4.Legend = "Legend1"
        Series4.Name = "Cumulative"
        Me.ratioChart.Series.Add(Series3)
        Me.ratioChart.Series.Add(Series4)
        Me.ratioChart.Size = New System.Drawing.Size(398, 184)
        Me.ratioChart.TabIndex = 154
        Me.ratioChart.Text = "Ratio Chart"
        Me.ratioChart.Visible = False
        '
        'lblChart1
        '
        Me.lblChart1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblChart1.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChart1.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblChart1.Location = New System.Drawing.Point(883, 347)
        Me.lblChart1.Name = "lblChart1"
        Me.lblChart1.Size = New System.Drawing.Size(91, 106)
        Me.lblChart1.TabIndex = 155
        Me.lblChart1.Text = "Numbers of Primes and Twin Primes, in 10,000 Number Intervals"
        Me.lblChart1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblChart1.UseCompatibleTextRendering = True
        '
        'lblChart2
        '
        Me.lblChart2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.lblChart2.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChart2.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblChart2.Location = New System.Drawing.Point(878, 543)
        Me.lblChart2.Name = "lblChart2"
        Me.lblChart2.Size = New System.Drawing.Size(102, 106)
        Me.lblChart2.TabIndex = 156
        Me.lblChart2.Text = "Ratios of Twin Primes to All Primes, on Incremental and Cumulative Bases"
        Me.lblChart2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblChart2.UseCompatibleTextRendering = True
        '
        'btnBrun
        '
        Me.btnBrun.Location = New System.Drawing.Point(226, 235)
        Me.btnBrun.Name = "btnBrun"
        Me.btnBrun.Size = New System.Drawing.Size(150, 39)
        Me.btnBrun.TabIndex = 157
        Me.btnBrun.Text = "Check Out Brun's Theorem and Brun's Constant"
        Me.btnBrun.UseCompatibleTextRendering = True
        Me.btnBrun.UseVisualStyleBackColor = True
        '
        'pnlBrun
        '
        Me.pnlBrun.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlBrun.Controls.Add(Me.PictureBox2)
        Me.pnlBrun.Controls.Add(Me.PictureBox1)
        Me.pnlBrun.Controls.Add(Me.Label20)
        Me.pnlBrun.Controls.Add(Me.Label19)
        Me.pnlBrun.Controls.Add(Me.Label17)
        Me.pnlBrun.Controls.Add(Me.Label9)
        Me.pnlBrun.Controls.Add(Me.PictureBox4)
        Me.pnlBrun.Controls.Add(Me.Label1)
        Me.pnlBrun.Location = New System.Drawing.Point(26, 294)
        Me.pnlBrun.Name = "pnlBrun"
        Me.pnlBrun.Size = New System.Drawing.Size(765, 378)
        Me.pnlBrun.TabIndex = 158
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(614, 53)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(118, 149)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 271
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(3, 59)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(455, 49)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 270
        Me.PictureBox1.TabStop = False
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(3, 10)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(585, 41)
        Me.Label20.TabIndex = 268
        Me.Label20.Text = "The series of inverse primes (see series A below) diverges.  That is, if you pick" & _
            " any number greater than zero, there is a point in the series where the sum excee" & _
            "ds the number you selected."
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.UseCompatibleTextRendering = True
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(3, 301)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(358, 37)
        Me.Label19.TabIndex = 267
        Me.Label19.Text = "The value of B is estimated to be approximately 1.90216, but there is no known ex" & _
            "act value for the constant."
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.UseCompatibleTextRendering = True
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(594, 205)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(158, 93)
        Me.Label17.TabIndex = 266
        Me.Label17.Text = "Viggo Brun (1885-1978), was a Norwegian mathematician who worked extensively in t" & _
            "he field of number theory."
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label17.UseCompatibleTextRendering = True
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(3, 249)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(365, 44)
        Me.Label9.TabIndex = 265
        Me.Label9.Text = "The value to which this series converges is called Brun's Constant, and is genera" & _
            "lly denoted by the letter ""B""."
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.UseCompatibleTextRendering = True
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(3, 187)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(559, 54)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 264
        Me.PictureBox4.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(84, 705)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(303, 17)
        Me.Label18.TabIndex = 159
        Me.Label18.Text = "(2) prime-notes.example/Constants/Primes/twin.html"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label18.UseCompatibleTextRendering = True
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
        'PR_TwinPrimes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.btnGlossary)
        Me.Controls.Add(Me.btnCloseForm)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.pnlBrun)
        Me.Controls.Add(Me.btnBrun)
        Me.Controls.Add(Me.lblChart2)
        Me.Controls.Add(Me.lblChart1)
        Me.Controls.Add(Me.ratioChart)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtHidden)
        Me.Controls.Add(Me.primeDensityChart)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.rtbResults)
        Me.Name = "PR_TwinPrimes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Twin Primes"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.primeDensityChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ratioChart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBrun.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents radCommaNo As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents radCommaYes As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtHighRange As System.Windows.Forms.TextBox
    Friend WithEvents radDensity As System.Windows.Forms.RadioButton
    Friend WithEvents txtTestN As System.Windows.Forms.TextBox
    Friend WithEvents txtLowRange As System.Windows.Forms.TextBox
    Friend WithEvents radTestN As System.Windows.Forms.RadioButton
    Friend WithEvents radBetween As System.Windows.Forms.RadioButton
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtTwinPrimesToN As System.Windows.Forms.TextBox
    Friend WithEvents radPrimesToN As System.Windows.Forms.RadioButton
    Friend WithEvents txtNTwinPrimes As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents radNPrimes As System.Windows.Forms.RadioButton
    Friend WithEvents btnGetTwinPrimes As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents rtbResults As System.Windows.Forms.RichTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents primeDensityChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents txtHidden As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ratioChart As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents lblChart1 As System.Windows.Forms.Label
    Friend WithEvents lblChart2 As System.Windows.Forms.Label
    Friend WithEvents btnBrun As System.Windows.Forms.Button
    Friend WithEvents pnlBrun As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents btnGlossary As System.Windows.Forms.Button
    Friend WithEvents btnCloseForm As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
End Class
