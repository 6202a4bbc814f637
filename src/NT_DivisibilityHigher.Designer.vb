<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NT_DivisibilityHigher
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblQuestion = New System.Windows.Forms.Label()
        Me.txtStartingValue = New System.Windows.Forms.TextBox()
        Me.lblMaximum = New System.Windows.Forms.Label()
        Me.lblDigits = New System.Windows.Forms.Label()
        Me.grpDivisibility = New System.Windows.Forms.GroupBox()
        Me.lblCheck = New System.Windows.Forms.Label()
        Me.btnCheckAll = New System.Windows.Forms.Button()
        Me.btnUncheckAll = New System.Windows.Forms.Button()
        Me.btnGo = New System.Windows.Forms.Button()
        Me.btnGlossary = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnCloseForm = New System.Windows.Forms.Button()
        Me.chk13 = New System.Windows.Forms.CheckBox()
        Me.txt13Final = New System.Windows.Forms.TextBox()
        Me.pnl13 = New System.Windows.Forms.Panel()
        Me.lbl13Title = New System.Windows.Forms.Label()
        Me.lbl13Question = New System.Windows.Forms.Label()
        Me.txt13Result = New System.Windows.Forms.TextBox()
        Me.txt13Work = New System.Windows.Forms.TextBox()
        Me.chk14 = New System.Windows.Forms.CheckBox()
        Me.txt14Final = New System.Windows.Forms.TextBox()
        Me.pnl14 = New System.Windows.Forms.Panel()
        Me.lbl14Title = New System.Windows.Forms.Label()
        Me.lbl14Question = New System.Windows.Forms.Label()
        Me.txt14Result = New System.Windows.Forms.TextBox()
        Me.chk15 = New System.Windows.Forms.CheckBox()
        Me.txt15Final = New System.Windows.Forms.TextBox()
        Me.pnl15 = New System.Windows.Forms.Panel()
        Me.lbl15Title = New System.Windows.Forms.Label()
        Me.lbl15Question = New System.Windows.Forms.Label()
        Me.txt15Result = New System.Windows.Forms.TextBox()
        Me.chk16 = New System.Windows.Forms.CheckBox()
        Me.txt16Final = New System.Windows.Forms.TextBox()
        Me.pnl16 = New System.Windows.Forms.Panel()
        Me.lbl16Title = New System.Windows.Forms.Label()
        Me.lbl16Question = New System.Windows.Forms.Label()
        Me.txt16Result = New System.Windows.Forms.TextBox()
        Me.txt16Work = New System.Windows.Forms.TextBox()
        Me.chk17 = New System.Windows.Forms.CheckBox()
        Me.txt17Final = New System.Windows.Forms.TextBox()
        Me.pnl17 = New System.Windows.Forms.Panel()
        Me.lbl17Title = New System.Windows.Forms.Label()
        Me.lbl17Question = New System.Windows.Forms.Label()
        Me.txt17Result = New System.Windows.Forms.TextBox()
        Me.txt17Work = New System.Windows.Forms.TextBox()
        Me.chk18 = New System.Windows.Forms.CheckBox()
        Me.txt18Final = New System.Windows.Forms.TextBox()
        Me.pnl18 = New System.Windows.Forms.Panel()
        Me.lbl18Title = New System.Windows.Forms.Label()
        Me.lbl18Question = New System.Windows.Forms.Label()
        Me.txt18Result = New System.Windows.Forms.TextBox()
        Me.chk19 = New System.Windows.Forms.CheckBox()
        Me.txt19Final = New System.Windows.Forms.TextBox()
        Me.pnl19 = New System.Windows.Forms.Panel()
        Me.lbl19Title = New System.Windows.Forms.Label()
        Me.lbl19Question = New System.Windows.Forms.Label()
        Me.txt19Result = New System.Windows.Forms.TextBox()
        Me.txt19Work = New System.Windows.Forms.TextBox()
        Me.chk20 = New System.Windows.Forms.CheckBox()
        Me.txt20Final = New System.Windows.Forms.TextBox()
        Me.pnl20 = New System.Windows.Forms.Panel()
        Me.lbl20Title = New System.Windows.Forms.Label()
        Me.lbl20Question = New System.Windows.Forms.Label()
        Me.txt20Result = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        Me.grpDivisibility.SuspendLayout()
        Me.pnl13.SuspendLayout()
        Me.pnl14.SuspendLayout()
        Me.pnl15.SuspendLayout()
        Me.pnl16.SuspendLayout()
        Me.pnl17.SuspendLayout()
        Me.pnl18.SuspendLayout()
        Me.pnl19.SuspendLayout()
        Me.pnl20.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.grpDivisibility)
        Me.Panel1.Controls.Add(Me.lblDigits)
        Me.Panel1.Controls.Add(Me.lblMaximum)
        Me.Panel1.Controls.Add(Me.txtStartingValue)
        Me.Panel1.Controls.Add(Me.lblQuestion)
        Me.Panel1.Controls.Add(Me.lblTitle)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(984, 145)
        Me.Panel1.TabIndex = 0
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("High Tower Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTitle.Location = New System.Drawing.Point(12, 21)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(380, 24)
        Me.lblTitle.TabIndex = 1
        Me.lblTitle.Text = "Divisibility Tests (by 13 to 20) for Positive Integers"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTitle.UseCompatibleTextRendering = True
        '
        'lblQuestion
        '
        Me.lblQuestion.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQuestion.ForeColor = System.Drawing.Color.Black
        Me.lblQuestion.Location = New System.Drawing.Point(3, 57)
        Me.lblQuestion.Name = "lblQuestion"
        Me.lblQuestion.Size = New System.Drawing.Size(231, 32)
        Me.lblQuestion.TabIndex = 2
        Me.lblQuestion.Text = "What is the number that you wish to check for divisibility?"
        Me.lblQuestion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblQuestion.UseCompatibleTextRendering = True
        '
        'txtStartingValue
        '
        Me.txtStartingValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStartingValue.ForeColor = System.Drawing.Color.Red
        Me.txtStartingValue.Location = New System.Drawing.Point(43, 103)
        Me.txtStartingValue.Name = "txtStartingValue"
        Me.txtStartingValue.Size = New System.Drawing.Size(152, 22)
        Me.txtStartingValue.TabIndex = 3
        Me.txtStartingValue.Text = "Enter Value"
        Me.txtStartingValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblMaximum
        '
        Me.lblMaximum.AutoSize = True
        Me.lblMaximum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaximum.ForeColor = System.Drawing.Color.Black
        Me.lblMaximum.Location = New System.Drawing.Point(210, 97)
        Me.lblMaximum.Name = "lblMaximum"
        Me.lblMaximum.Size = New System.Drawing.Size(214, 17)
        Me.lblMaximum.TabIndex = 4
        Me.lblMaximum.Text = "Maximum value is 1,000,000,000,000,000"
        Me.lblMaximum.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMaximum.UseCompatibleTextRendering = True
        '
        'lblDigits
        '
        Me.lblDigits.AutoSize = True
        Me.lblDigits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDigits.ForeColor = System.Drawing.Color.Black
        Me.lblDigits.Location = New System.Drawing.Point(210, 114)
        Me.lblDigits.Name = "lblDigits"
        Me.lblDigits.Size = New System.Drawing.Size(206, 17)
        Me.lblDigits.TabIndex = 5
        Me.lblDigits.Text = "(any positive integer with up to 15 digits)"
        Me.lblDigits.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDigits.UseCompatibleTextRendering = True
        '
        'grpDivisibility
        '
        Me.grpDivisibility.Controls.Add(Me.btnUncheckAll)
        Me.grpDivisibility.Controls.Add(Me.btnCheckAll)
        Me.grpDivisibility.Controls.Add(Me.btnGo)
        Me.grpDivisibility.Controls.Add(Me.txt13Final)
        Me.grpDivisibility.Controls.Add(Me.txt14Final)
        Me.grpDivisibility.Controls.Add(Me.txt15Final)
        Me.grpDivisibility.Controls.Add(Me.txt16Final)
        Me.grpDivisibility.Controls.Add(Me.txt17Final)
        Me.grpDivisibility.Controls.Add(Me.txt18Final)
        Me.grpDivisibility.Controls.Add(Me.txt19Final)
        Me.grpDivisibility.Controls.Add(Me.txt20Final)
        Me.grpDivisibility.Controls.Add(Me.chk13)
        Me.grpDivisibility.Controls.Add(Me.chk14)
        Me.grpDivisibility.Controls.Add(Me.chk15)
        Me.grpDivisibility.Controls.Add(Me.chk16)
        Me.grpDivisibility.Controls.Add(Me.chk17)
        Me.grpDivisibility.Controls.Add(Me.chk18)
        Me.grpDivisibility.Controls.Add(Me.chk19)
        Me.grpDivisibility.Controls.Add(Me.chk20)
        Me.grpDivisibility.Controls.Add(Me.lblCheck)
        Me.grpDivisibility.Location = New System.Drawing.Point(459, 0)
        Me.grpDivisibility.Name = "grpDivisibility"
        Me.grpDivisibility.Size = New System.Drawing.Size(513, 140)
        Me.grpDivisibility.TabIndex = 6
        Me.grpDivisibility.TabStop = False
        '
        'lblCheck
        '
        Me.lblCheck.AutoSize = True
        Me.lblCheck.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCheck.ForeColor = System.Drawing.Color.Black
        Me.lblCheck.Location = New System.Drawing.Point(18, 20)
        Me.lblCheck.Name = "lblCheck"
        Me.lblCheck.Size = New System.Drawing.Size(127, 20)
        Me.lblCheck.TabIndex = 7
        Me.lblCheck.Text = "Check Divisibility by:"
        Me.lblCheck.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCheck.UseCompatibleTextRendering = True
        '
        'chk13
        '
        Me.chk13.AutoSize = True
        Me.chk13.Location = New System.Drawing.Point(28, 67)
        Me.chk13.Name = "chk13"
        Me.chk13.Size = New System.Drawing.Size(38, 17)
        Me.chk13.TabIndex = 8
        Me.chk13.Text = "13"
        Me.chk13.UseVisualStyleBackColor = True
        '
        'txt13Final
        '
        Me.txt13Final.BackColor = System.Drawing.SystemColors.Control
        Me.txt13Final.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt13Final.ForeColor = System.Drawing.Color.Magenta
        Me.txt13Final.Location = New System.Drawing.Point(64, 62)
        Me.txt13Final.Name = "txt13Final"
        Me.txt13Final.ReadOnly = True
        Me.txt13Final.Size = New System.Drawing.Size(53, 22)
        Me.txt13Final.TabIndex = 9
        Me.txt13Final.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chk14
        '
        Me.chk14.AutoSize = True
        Me.chk14.Location = New System.Drawing.Point(28, 90)
        Me.chk14.Name = "chk14"
        Me.chk14.Size = New System.Drawing.Size(38, 17)
        Me.chk14.TabIndex = 10
        Me.chk14.Text = "14"
        Me.chk14.UseVisualStyleBackColor = True
        '
        'txt14Final
        '
        Me.txt14Final.BackColor = System.Drawing.SystemColors.Control
        Me.txt14Final.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt14Final.ForeColor = System.Drawing.Color.Magenta
        Me.txt14Final.Location = New System.Drawing.Point(64, 85)
        Me.txt14Final.Name = "txt14Final"
        Me.txt14Final.ReadOnly = True
        Me.txt14Final.Size = New System.Drawing.Size(53, 22)
        Me.txt14Final.TabIndex = 11
        Me.txt14Final.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chk15
        '
        Me.chk15.AutoSize = True
        Me.chk15.Location = New System.Drawing.Point(28, 113)
        Me.chk15.Name = "chk15"
        Me.chk15.Size = New System.Drawing.Size(38, 17)
        Me.chk15.TabIndex = 12
        Me.chk15.Text = "15"
        Me.chk15.UseVisualStyleBackColor = True
        '
        'txt15Final
        '
        Me.txt15Final.BackColor = System.Drawing.SystemColors.Control
        Me.txt15Final.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt15Final.ForeColor = System.Drawing.Color.Magenta
        Me.txt15Final.Location = New System.Drawing.Point(64, 108)
        Me.txt15Final.Name = "txt15Final"
        Me.txt15Final.ReadOnly = True
        Me.txt15Final.Size = New System.Drawing.Size(53, 22)
        Me.txt15Final.TabIndex = 13
        Me.txt15Final.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chk16
        '
        Me.chk16.AutoSize = True
        Me.chk16.Location = New System.Drawing.Point(147, 67)
        Me.chk16.Name = "chk16"
        Me.chk16.Size = New System.Drawing.Size(38, 17)
        Me.chk16.TabIndex = 14
        Me.chk16.Text = "16"
        Me.chk16.UseVisualStyleBackColor = True
        '
        'txt16Final
        '
        Me.txt16Final.BackColor = System.Drawing.SystemColors.Control
        Me.txt16Final.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt16Final.ForeColor = System.Drawing.Color.Magenta
        Me.txt16Final.Location = New System.Drawing.Point(183, 62)
        Me.txt16Final.Name = "txt16Final"
        Me.txt16Final.ReadOnly = True
        Me.txt16Final.Size = New System.Drawing.Size(53, 22)
        Me.txt16Final.TabIndex = 15
        Me.txt16Final.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chk17
        '
        Me.chk17.AutoSize = True
        Me.chk17.Location = New System.Drawing.Point(147, 90)
        Me.chk17.Name = "chk17"
        Me.chk17.Size = New System.Drawing.Size(38, 17)
        Me.chk17.TabIndex = 16
        Me.chk17.Text = "17"
        Me.chk17.UseVisualStyleBackColor = True
        '
        'txt17Final
        '
        Me.txt17Final.BackColor = System.Drawing.SystemColors.Control
        Me.txt17Final.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt17Final.ForeColor = System.Drawing.Color.Magenta
        Me.txt17Final.Location = New System.Drawing.Point(183, 85)
        Me.txt17Final.Name = "txt17Final"
        Me.txt17Final.ReadOnly = True
        Me.txt17Final.Size = New System.Drawing.Size(53, 22)
        Me.txt17Final.TabIndex = 17
        Me.txt17Final.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chk18
        '
        Me.chk18.AutoSize = True
        Me.chk18.Location = New System.Drawing.Point(147, 113)
        Me.chk18.Name = "chk18"
        Me.chk18.Size = New System.Drawing.Size(38, 17)
        Me.chk18.TabIndex = 18
        Me.chk18.Text = "18"
        Me.chk18.UseVisualStyleBackColor = True
        '
        'txt18Final
        '
        Me.txt18Final.BackColor = System.Drawing.SystemColors.Control
        Me.txt18Final.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt18Final.ForeColor = System.Drawing.Color.Magenta
        Me.txt18Final.Location = New System.Drawing.Point(183, 108)
        Me.txt18Final.Name = "txt18Final"
        Me.txt18Final.ReadOnly = True
        Me.txt18Final.Size = New System.Drawing.Size(53, 22)
        Me.txt18Final.TabIndex = 19
        Me.txt18Final.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chk19
        '
        Me.chk19.AutoSize = True
        Me.chk19.Location = New System.Drawing.Point(266, 67)
        Me.chk19.Name = "chk19"
        Me.chk19.Size = New System.Drawing.Size(38, 17)
        Me.chk19.TabIndex = 20
        Me.chk19.Text = "19"
        Me.chk19.UseVisualStyleBackColor = True
        '
        'txt19Final
        '
        Me.txt19Final.BackColor = System.Drawing.SystemColors.Control
        Me.txt19Final.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt19Final.ForeColor = System.Drawing.Color.Magenta
        Me.txt19Final.Location = New System.Drawing.Point(302, 62)
        Me.txt19Final.Name = "txt19Final"
        Me.txt19Final.ReadOnly = True
        Me.txt19Final.Size = New System.Drawing.Size(53, 22)
        Me.txt19Final.TabIndex = 21
        Me.txt19Final.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chk20
        '
        Me.chk20.AutoSize = True
        Me.chk20.Location = New System.Drawing.Point(266, 90)
        Me.chk20.Name = "chk20"
        Me.chk20.Size = New System.Drawing.Size(38, 17)
        Me.chk20.TabIndex = 22
        Me.chk20.Text = "20"
        Me.chk20.UseVisualStyleBackColor = True
        '
        'txt20Final
        '
        Me.txt20Final.BackColor = System.Drawing.SystemColors.Control
        Me.txt20Final.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt20Final.ForeColor = System.Drawing.Color.Magenta
        Me.txt20Final.Location = New System.Drawing.Point(302, 85)
        Me.txt20Final.Name = "txt20Final"
        Me.txt20Final.ReadOnly = True
        Me.txt20Final.Size = New System.Drawing.Size(53, 22)
        Me.txt20Final.TabIndex = 23
        Me.txt20Final.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnCheckAll
        '
        Me.btnCheckAll.Location = New System.Drawing.Point(381, 16)
        Me.btnCheckAll.Name = "btnCheckAll"
        Me.btnCheckAll.Size = New System.Drawing.Size(60, 45)
        Me.btnCheckAll.TabIndex = 24
        Me.btnCheckAll.Text = "Check All Boxes"
        Me.btnCheckAll.UseCompatibleTextRendering = True
        Me.btnCheckAll.UseVisualStyleBackColor = True
        '
        'btnUncheckAll
        '
        Me.btnUncheckAll.Location = New System.Drawing.Point(447, 16)
        Me.btnUncheckAll.Name = "btnUncheckAll"
        Me.btnUncheckAll.Size = New System.Drawing.Size(60, 45)
        Me.btnUncheckAll.TabIndex = 25
        Me.btnUncheckAll.Text = "Uncheck All Boxes"
        Me.btnUncheckAll.UseCompatibleTextRendering = True
        Me.btnUncheckAll.UseVisualStyleBackColor = True
        '
        'btnGo
        '
        Me.btnGo.Location = New System.Drawing.Point(381, 85)
        Me.btnGo.Name = "btnGo"
        Me.btnGo.Size = New System.Drawing.Size(128, 45)
        Me.btnGo.TabIndex = 26
        Me.btnGo.Text = "Go"
        Me.btnGo.UseCompatibleTextRendering = True
        Me.btnGo.UseVisualStyleBackColor = True
        '
        'pnl13
        '
        Me.pnl13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl13.Controls.Add(Me.txt13Result)
        Me.pnl13.Controls.Add(Me.txt13Work)
        Me.pnl13.Controls.Add(Me.lbl13Question)
        Me.pnl13.Controls.Add(Me.lbl13Title)
        Me.pnl13.Location = New System.Drawing.Point(12, 163)
        Me.pnl13.Name = "pnl13"
        Me.pnl13.Size = New System.Drawing.Size(487, 256)
        Me.pnl13.TabIndex = 27
        '
        'lbl13Title
        '
        Me.lbl13Title.AutoSize = True
        Me.lbl13Title.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl13Title.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl13Title.Location = New System.Drawing.Point(0, 0)
        Me.lbl13Title.Name = "lbl13Title"
        Me.lbl13Title.Size = New System.Drawing.Size(129, 26)
        Me.lbl13Title.TabIndex = 28
        Me.lbl13Title.Text = "Divisibility by 13"
        Me.lbl13Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl13Title.UseCompatibleTextRendering = True
        '
        'lbl13Question
        '
        Me.lbl13Question.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl13Question.ForeColor = System.Drawing.Color.Black
        Me.lbl13Question.Location = New System.Drawing.Point(3, 30)
        Me.lbl13Question.Name = "lbl13Question"
        Me.lbl13Question.Size = New System.Drawing.Size(138, 72)
        Me.lbl13Question.TabIndex = 29
        Me.lbl13Question.Text = "Is the number without its last digit, plus four times the last digit, divisible by 13?"
        Me.lbl13Question.UseCompatibleTextRendering = True
        '
        'txt13Result
        '
        Me.txt13Result.BackColor = System.Drawing.SystemColors.Control
        Me.txt13Result.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt13Result.ForeColor = System.Drawing.Color.Magenta
        Me.txt13Result.Location = New System.Drawing.Point(40, 102)
        Me.txt13Result.Name = "txt13Result"
        Me.txt13Result.ReadOnly = True
        Me.txt13Result.Size = New System.Drawing.Size(69, 22)
        Me.txt13Result.TabIndex = 30
        Me.txt13Result.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt13Work
        '
        Me.txt13Work.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt13Work.Location = New System.Drawing.Point(147, 14)
        Me.txt13Work.Multiline = True
        Me.txt13Work.Name = "txt13Work"
        Me.txt13Work.ReadOnly = True
        Me.txt13Work.Size = New System.Drawing.Size(322, 233)
        Me.txt13Work.TabIndex = 31
        '
        'pnl14
        '
        Me.pnl14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl14.Controls.Add(Me.txt14Result)
        Me.pnl14.Controls.Add(Me.lbl14Question)
        Me.pnl14.Controls.Add(Me.lbl14Title)
        Me.pnl14.Location = New System.Drawing.Point(511, 549)
        Me.pnl14.Name = "pnl14"
        Me.pnl14.Size = New System.Drawing.Size(156, 118)
        Me.pnl14.TabIndex = 32
        '
        'lbl14Title
        '
        Me.lbl14Title.AutoSize = True
        Me.lbl14Title.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl14Title.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl14Title.Location = New System.Drawing.Point(0, 0)
        Me.lbl14Title.Name = "lbl14Title"
        Me.lbl14Title.Size = New System.Drawing.Size(129, 26)
        Me.lbl14Title.TabIndex = 33
        Me.lbl14Title.Text = "Divisibility by 14"
        Me.lbl14Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl14Title.UseCompatibleTextRendering = True
        '
        'lbl14Question
        '
        Me.lbl14Question.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl14Question.ForeColor = System.Drawing.Color.Black
        Me.lbl14Question.Location = New System.Drawing.Point(3, 30)
        Me.lbl14Question.Name = "lbl14Question"
        Me.lbl14Question.Size = New System.Drawing.Size(148, 38)
        Me.lbl14Question.TabIndex = 34
        Me.lbl14Question.Text = "Is the number divisible by both 2 and 7?"
        Me.lbl14Question.UseCompatibleTextRendering = True
        '
        'txt14Result
        '
        Me.txt14Result.BackColor = System.Drawing.SystemColors.Control
        Me.txt14Result.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt14Result.ForeColor = System.Drawing.Color.Magenta
        Me.txt14Result.Location = New System.Drawing.Point(43, 77)
        Me.txt14Result.Name = "txt14Result"
        Me.txt14Result.ReadOnly = True
        Me.txt14Result.Size = New System.Drawing.Size(69, 22)
        Me.txt14Result.TabIndex = 35
        Me.txt14Result.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnl15
        '
        Me.pnl15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl15.Controls.Add(Me.txt15Result)
        Me.pnl15.Controls.Add(Me.lbl15Question)
        Me.pnl15.Controls.Add(Me.lbl15Title)
        Me.pnl15.Location = New System.Drawing.Point(674, 549)
        Me.pnl15.Name = "pnl15"
        Me.pnl15.Size = New System.Drawing.Size(156, 118)
        Me.pnl15.TabIndex = 37
        '
        'lbl15Title
        '
        Me.lbl15Title.AutoSize = True
        Me.lbl15Title.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl15Title.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl15Title.Location = New System.Drawing.Point(0, 0)
        Me.lbl15Title.Name = "lbl15Title"
        Me.lbl15Title.Size = New System.Drawing.Size(129, 26)
        Me.lbl15Title.TabIndex = 38
        Me.lbl15Title.Text = "Divisibility by 15"
        Me.lbl15Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl15Title.UseCompatibleTextRendering = True
        '
        'lbl15Question
        '
        Me.lbl15Question.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl15Question.ForeColor = System.Drawing.Color.Black
        Me.lbl15Question.Location = New System.Drawing.Point(3, 30)
        Me.lbl15Question.Name = "lbl15Question"
        Me.lbl15Question.Size = New System.Drawing.Size(148, 38)
        Me.lbl15Question.TabIndex = 39
        Me.lbl15Question.Text = "Is the number divisible by both 3 and 5?"
        Me.lbl15Question.UseCompatibleTextRendering = True
        '
        'txt15Result
        '
        Me.txt15Result.BackColor = System.Drawing.SystemColors.Control
        Me.txt15Result.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt15Result.ForeColor = System.Drawing.Color.Magenta
        Me.txt15Result.Location = New System.Drawing.Point(43, 77)
        Me.txt15Result.Name = "txt15Result"
        Me.txt15Result.ReadOnly = True
        Me.txt15Result.Size = New System.Drawing.Size(69, 22)
        Me.txt15Result.TabIndex = 40
        Me.txt15Result.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnl16
        '
        Me.pnl16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl16.Controls.Add(Me.txt16Result)
        Me.pnl16.Controls.Add(Me.txt16Work)
        Me.pnl16.Controls.Add(Me.lbl16Question)
        Me.pnl16.Controls.Add(Me.lbl16Title)
        Me.pnl16.Location = New System.Drawing.Point(511, 425)
        Me.pnl16.Name = "pnl16"
        Me.pnl16.Size = New System.Drawing.Size(321, 118)
        Me.pnl16.TabIndex = 42
        '
        'lbl16Title
        '
        Me.lbl16Title.AutoSize = True
        Me.lbl16Title.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl16Title.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl16Title.Location = New System.Drawing.Point(0, 0)
        Me.lbl16Title.Name = "lbl16Title"
        Me.lbl16Title.Size = New System.Drawing.Size(129, 26)
        Me.lbl16Title.TabIndex = 43
        Me.lbl16Title.Text = "Divisibility by 16"
        Me.lbl16Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl16Title.UseCompatibleTextRendering = True
        '
        'lbl16Question
        '
        Me.lbl16Question.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl16Question.ForeColor = System.Drawing.Color.Black
        Me.lbl16Question.Location = New System.Drawing.Point(3, 30)
        Me.lbl16Question.Name = "lbl16Question"
        Me.lbl16Question.Size = New System.Drawing.Size(126, 38)
        Me.lbl16Question.TabIndex = 44
        Me.lbl16Question.Text = "Are the last four digits divisible by 16?"
        Me.lbl16Question.UseCompatibleTextRendering = True
        '
        'txt16Result
        '
        Me.txt16Result.BackColor = System.Drawing.SystemColors.Control
        Me.txt16Result.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt16Result.ForeColor = System.Drawing.Color.Magenta
        Me.txt16Result.Location = New System.Drawing.Point(43, 77)
        Me.txt16Result.Name = "txt16Result"
        Me.txt16Result.ReadOnly = True
        Me.txt16Result.Size = New System.Drawing.Size(69, 22)
        Me.txt16Result.TabIndex = 45
        Me.txt16Result.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt16Work
        '
        Me.txt16Work.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt16Work.Location = New System.Drawing.Point(135, 11)
        Me.txt16Work.Multiline = True
        Me.txt16Work.Name = "txt16Work"
        Me.txt16Work.ReadOnly = True
        Me.txt16Work.Size = New System.Drawing.Size(174, 82)
        Me.txt16Work.TabIndex = 46
        '
        'pnl17
        '
        Me.pnl17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl17.Controls.Add(Me.txt17Result)
        Me.pnl17.Controls.Add(Me.txt17Work)
        Me.pnl17.Controls.Add(Me.lbl17Question)
        Me.pnl17.Controls.Add(Me.lbl17Title)
        Me.pnl17.Location = New System.Drawing.Point(511, 163)
        Me.pnl17.Name = "pnl17"
        Me.pnl17.Size = New System.Drawing.Size(487, 256)
        Me.pnl17.TabIndex = 47
        '
        'lbl17Title
        '
        Me.lbl17Title.AutoSize = True
        Me.lbl17Title.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl17Title.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl17Title.Location = New System.Drawing.Point(0, 0)
        Me.lbl17Title.Name = "lbl17Title"
        Me.lbl17Title.Size = New System.Drawing.Size(129, 26)
        Me.lbl17Title.TabIndex = 48
        Me.lbl17Title.Text = "Divisibility by 17"
        Me.lbl17Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl17Title.UseCompatibleTextRendering = True
        '
        'lbl17Question
        '
        Me.lbl17Question.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl17Question.ForeColor = System.Drawing.Color.Black
        Me.lbl17Question.Location = New System.Drawing.Point(3, 30)
        Me.lbl17Question.Name = "lbl17Question"
        Me.lbl17Question.Size = New System.Drawing.Size(138, 72)
        Me.lbl17Question.TabIndex = 49
        Me.lbl17Question.Text = "Is the number without its last digit, less five times the last digit, divisible by 17?"
        Me.lbl17Question.UseCompatibleTextRendering = True
        '
        'txt17Result
        '
        Me.txt17Result.BackColor = System.Drawing.SystemColors.Control
        Me.txt17Result.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt17Result.ForeColor = System.Drawing.Color.Magenta
        Me.txt17Result.Location = New System.Drawing.Point(40, 102)
        Me.txt17Result.Name = "txt17Result"
        Me.txt17Result.ReadOnly = True
        Me.txt17Result.Size = New System.Drawing.Size(69, 22)
        Me.txt17Result.TabIndex = 50
        Me.txt17Result.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt17Work
        '
        Me.txt17Work.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt17Work.Location = New System.Drawing.Point(147, 14)
        Me.txt17Work.Multiline = True
        Me.txt17Work.Name = "txt17Work"
        Me.txt17Work.ReadOnly = True
        Me.txt17Work.Size = New System.Drawing.Size(322, 233)
        Me.txt17Work.TabIndex = 51
        '
        'pnl18
        '
        Me.pnl18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl18.Controls.Add(Me.txt18Result)
        Me.pnl18.Controls.Add(Me.lbl18Question)
        Me.pnl18.Controls.Add(Me.lbl18Title)
        Me.pnl18.Location = New System.Drawing.Point(837, 549)
        Me.pnl18.Name = "pnl18"
        Me.pnl18.Size = New System.Drawing.Size(156, 118)
        Me.pnl18.TabIndex = 52
        '
        'lbl18Title
        '
        Me.lbl18Title.AutoSize = True
        Me.lbl18Title.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl18Title.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl18Title.Location = New System.Drawing.Point(0, 0)
        Me.lbl18Title.Name = "lbl18Title"
        Me.lbl18Title.Size = New System.Drawing.Size(129, 26)
        Me.lbl18Title.TabIndex = 53
        Me.lbl18Title.Text = "Divisibility by 18"
        Me.lbl18Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl18Title.UseCompatibleTextRendering = True
        '
        'lbl18Question
        '
        Me.lbl18Question.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl18Question.ForeColor = System.Drawing.Color.Black
        Me.lbl18Question.Location = New System.Drawing.Point(3, 30)
        Me.lbl18Question.Name = "lbl18Question"
        Me.lbl18Question.Size = New System.Drawing.Size(148, 38)
        Me.lbl18Question.TabIndex = 54
        Me.lbl18Question.Text = "Is the number divisible by both 2 and 9?"
        Me.lbl18Question.UseCompatibleTextRendering = True
        '
        'txt18Result
        '
        Me.txt18Result.BackColor = System.Drawing.SystemColors.Control
        Me.txt18Result.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt18Result.ForeColor = System.Drawing.Color.Magenta
        Me.txt18Result.Location = New System.Drawing.Point(43, 77)
        Me.txt18Result.Name = "txt18Result"
        Me.txt18Result.ReadOnly = True
        Me.txt18Result.Size = New System.Drawing.Size(69, 22)
        Me.txt18Result.TabIndex = 55
        Me.txt18Result.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnl19
        '
        Me.pnl19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl19.Controls.Add(Me.txt19Result)
        Me.pnl19.Controls.Add(Me.txt19Work)
        Me.pnl19.Controls.Add(Me.lbl19Question)
        Me.pnl19.Controls.Add(Me.lbl19Title)
        Me.pnl19.Location = New System.Drawing.Point(12, 425)
        Me.pnl19.Name = "pnl19"
        Me.pnl19.Size = New System.Drawing.Size(487, 250)
        Me.pnl19.TabIndex = 57
        '
        'lbl19Title
        '
        Me.lbl19Title.AutoSize = True
        Me.lbl19Title.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl19Title.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl19Title.Location = New System.Drawing.Point(0, 0)
        Me.lbl19Title.Name = "lbl19Title"
        Me.lbl19Title.Size = New System.Drawing.Size(129, 26)
        Me.lbl19Title.TabIndex = 58
        Me.lbl19Title.Text = "Divisibility by 19"
        Me.lbl19Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl19Title.UseCompatibleTextRendering = True
        '
        'lbl19Question
        '
        Me.lbl19Question.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl19Question.ForeColor = System.Drawing.Color.Black
        Me.lbl19Question.Location = New System.Drawing.Point(3, 30)
        Me.lbl19Question.Name = "lbl19Question"
        Me.lbl19Question.Size = New System.Drawing.Size(138, 72)
        Me.lbl19Question.TabIndex = 59
        Me.lbl19Question.Text = "Is the number without its last digit, plus double the last digit, divisible by 19?"
        Me.lbl19Question.UseCompatibleTextRendering = True
        '
        'txt19Result
        '
        Me.txt19Result.BackColor = System.Drawing.SystemColors.Control
        Me.txt19Result.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt19Result.ForeColor = System.Drawing.Color.Magenta
        Me.txt19Result.Location = New System.Drawing.Point(40, 102)
        Me.txt19Result.Name = "txt19Result"
        Me.txt19Result.ReadOnly = True
        Me.txt19Result.Size = New System.Drawing.Size(69, 22)
        Me.txt19Result.TabIndex = 60
        Me.txt19Result.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt19Work
        '
        Me.txt19Work.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt19Work.Location = New System.Drawing.Point(147, 14)
        Me.txt19Work.Multiline = True
        Me.txt19Work.Name = "txt19Work"
        Me.txt19Work.ReadOnly = True
        Me.txt19Work.Size = New System.Drawing.Size(322, 227)
        Me.txt19Work.TabIndex = 61
        '
        'pnl20
        '
        Me.pnl20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl20.Controls.Add(Me.txt20Result)
        Me.pnl20.Controls.Add(Me.lbl20Question)
        Me.pnl20.Controls.Add(Me.lbl20Title)
        Me.pnl20.Location = New System.Drawing.Point(838, 425)
        Me.pnl20.Name = "pnl20"
        Me.pnl20.Size = New System.Drawing.Size(156, 118)
        Me.pnl20.TabIndex = 62
        '
        'lbl20Title
        '
        Me.lbl20Title.AutoSize = True
        Me.lbl20Title.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl20Title.ForeColor = System.Drawing.Color.SteelBlue
        Me.lbl20Title.Location = New System.Drawing.Point(0, 0)
        Me.lbl20Title.Name = "lbl20Title"
        Me.lbl20Title.Size = New System.Drawing.Size(129, 26)
        Me.lbl20Title.TabIndex = 63
        Me.lbl20Title.Text = "Divisibility by 20"
        Me.lbl20Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl20Title.UseCompatibleTextRendering = True
        '
        'lbl20Question
        '
        Me.lbl20Question.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl20Question.ForeColor = System.Drawing.Color.Black
        Me.lbl20Question.Location = New System.Drawing.Point(3, 30)
        Me.lbl20Question.Name = "lbl20Question"
        Me.lbl20Question.Size = New System.Drawing.Size(148, 38)
        Me.lbl20Question.TabIndex = 64
        Me.lbl20Question.Text = "Does the number end in 00, 20, 40, 60 or 80?"
        Me.lbl20Question.UseCompatibleTextRendering = True
        '
        'txt20Result
        '
        Me.txt20Result.BackColor = System.Drawing.SystemColors.Control
        Me.txt20Result.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt20Result.ForeColor = System.Drawing.Color.Magenta
        Me.txt20Result.Location = New System.Drawing.Point(43, 77)
        Me.txt20Result.Name = "txt20Result"
        Me.txt20Result.ReadOnly = True
        Me.txt20Result.Size = New System.Drawing.Size(69, 22)
        Me.txt20Result.TabIndex = 65
        Me.txt20Result.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnGlossary
        '
        Me.btnGlossary.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGlossary.Location = New System.Drawing.Point(677, 685)
        Me.btnGlossary.Name = "btnGlossary"
        Me.btnGlossary.Size = New System.Drawing.Size(91, 33)
        Me.btnGlossary.TabIndex = 67
        Me.btnGlossary.Text = "Glossary"
        Me.btnGlossary.UseCompatibleTextRendering = True
        Me.btnGlossary.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Location = New System.Drawing.Point(791, 685)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(91, 33)
        Me.btnPrint.TabIndex = 68
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseCompatibleTextRendering = True
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnCloseForm
        '
        Me.btnCloseForm.Location = New System.Drawing.Point(905, 685)
        Me.btnCloseForm.Name = "btnCloseForm"
        Me.btnCloseForm.Size = New System.Drawing.Size(91, 33)
        Me.btnCloseForm.TabIndex = 69
        Me.btnCloseForm.Text = "Close"
        Me.btnCloseForm.UseCompatibleTextRendering = True
        Me.btnCloseForm.UseVisualStyleBackColor = True
        '
        'NT_DivisibilityHigher
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.btnGlossary)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnCloseForm)
        Me.Controls.Add(Me.pnl13)
        Me.Controls.Add(Me.pnl14)
        Me.Controls.Add(Me.pnl15)
        Me.Controls.Add(Me.pnl16)
        Me.Controls.Add(Me.pnl17)
        Me.Controls.Add(Me.pnl18)
        Me.Controls.Add(Me.pnl19)
        Me.Controls.Add(Me.pnl20)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "NT_DivisibilityHigher"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Divisibility by Greater Numbers"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.grpDivisibility.ResumeLayout(False)
        Me.grpDivisibility.PerformLayout()
        Me.pnl13.ResumeLayout(False)
        Me.pnl13.PerformLayout()
        Me.pnl14.ResumeLayout(False)
        Me.pnl14.PerformLayout()
        Me.pnl15.ResumeLayout(False)
        Me.pnl15.PerformLayout()
        Me.pnl16.ResumeLayout(False)
        Me.pnl16.PerformLayout()
        Me.pnl17.ResumeLayout(False)
        Me.pnl17.PerformLayout()
        Me.pnl18.ResumeLayout(False)
        Me.pnl18.PerformLayout()
        Me.pnl19.ResumeLayout(False)
        Me.pnl19.PerformLayout()
        Me.pnl20.ResumeLayout(False)
        Me.pnl20.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblQuestion As System.Windows.Forms.Label
    Friend WithEvents txtStartingValue As System.Windows.Forms.TextBox
    Friend WithEvents lblMaximum As System.Windows.Forms.Label
    Friend WithEvents lblDigits As System.Windows.Forms.Label
    Friend WithEvents grpDivisibility As System.Windows.Forms.GroupBox
    Friend WithEvents lblCheck As System.Windows.Forms.Label
    Friend WithEvents btnCheckAll As System.Windows.Forms.Button
    Friend WithEvents btnUncheckAll As System.Windows.Forms.Button
    Friend WithEvents btnGo As System.Windows.Forms.Button
    Friend WithEvents btnGlossary As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnCloseForm As System.Windows.Forms.Button
    Friend WithEvents chk13 As System.Windows.Forms.CheckBox
    Friend WithEvents txt13Final As System.Windows.Forms.TextBox
    Friend WithEvents pnl13 As System.Windows.Forms.Panel
    Friend WithEvents lbl13Title As System.Windows.Forms.Label
    Friend WithEvents lbl13Question As System.Windows.Forms.Label
    Friend WithEvents txt13Result As System.Windows.Forms.TextBox
    Friend WithEvents txt13Work As System.Windows.Forms.TextBox
    Friend WithEvents chk14 As System.Windows.Forms.CheckBox
    Friend WithEvents txt14Final As System.Windows.Forms.TextBox
    Friend WithEvents pnl14 As System.Windows.Forms.Panel
    Friend WithEvents lbl14Title As System.Windows.Forms.Label
    Friend WithEvents lbl14Question As System.Windows.Forms.Label
    Friend WithEvents txt14Result As System.Windows.Forms.TextBox
    Friend WithEvents chk15 As System.Windows.Forms.CheckBox
    Friend WithEvents txt15Final As System.Windows.Forms.TextBox
    Friend WithEvents pnl15 As System.Windows.Forms.Panel
    Friend WithEvents lbl15Title As System.Windows.Forms.Label
    Friend WithEvents lbl15Question As System.Windows.Forms.Label
    Friend WithEvents txt15Result As System.Windows.Forms.TextBox
    Friend WithEvents chk16 As System.Windows.Forms.CheckBox
    Friend WithEvents txt16Final As System.Windows.Forms.TextBox
    Friend WithEvents pnl16 As System.Windows.Forms.Panel
    Friend WithEvents lbl16Title As System.Windows.Forms.Label
    Friend WithEvents lbl16Question As System.Windows.Forms.Label
    Friend WithEvents txt16Result As System.Windows.Forms.TextBox
    Friend WithEvents txt16Work As System.Windows.Forms.TextBox
    Friend WithEvents chk17 As System.Windows.Forms.CheckBox
    Friend WithEvents txt17Final As System.Windows.Forms.TextBox
    Friend WithEvents pnl17 As System.Windows.Forms.Panel
    Friend WithEvents lbl17Title As System.Windows.Forms.Label
    Friend WithEvents lbl17Question As System.Windows.Forms.Label
    Friend WithEvents txt17Result As System.Windows.Forms.TextBox
    Friend WithEvents txt17Work As System.Windows.Forms.TextBox
    Friend WithEvents chk18 As System.Windows.Forms.CheckBox
    Friend WithEvents txt18Final As System.Windows.Forms.TextBox
    Friend WithEvents pnl18 As System.Windows.Forms.Panel
    Friend WithEvents lbl18Title As System.Windows.Forms.Label
    Friend WithEvents lbl18Question As System.Windows.Forms.Label
    Friend WithEvents txt18Result As System.Windows.Forms.TextBox
    Friend WithEvents chk19 As System.Windows.Forms.CheckBox
    Friend WithEvents txt19Final As System.Windows.Forms.TextBox
    Friend WithEvents pnl19 As System.Windows.Forms.Panel
    Friend WithEvents lbl19Title As System.Windows.Forms.Label
    Friend WithEvents lbl19Question As System.Windows.Forms.Label
    Friend WithEvents txt19Result As System.Windows.Forms.TextBox
    Friend WithEvents txt19Work As System.Windows.Forms.TextBox
    Friend WithEvents chk20 As System.Windows.Forms.CheckBox
    Friend WithEvents txt20Final As System.Windows.Forms.TextBox
    Friend WithEvents pnl20 As System.Windows.Forms.Panel
    Friend WithEvents lbl20Title As System.Windows.Forms.Label
    Friend WithEvents lbl20Question As System.Windows.Forms.Label
    Friend WithEvents txt20Result As System.Windows.Forms.TextBox

End Class
