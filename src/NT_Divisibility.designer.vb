<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NT_Divisibility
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
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtStartingValue = New System.Windows.Forms.TextBox
        Me.btnGo = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnUserGuide = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.grpDivisibility = New System.Windows.Forms.GroupBox
        Me.btnUncheckAll = New System.Windows.Forms.Button
        Me.btnCheckAll = New System.Windows.Forms.Button
        Me.txt10Final = New System.Windows.Forms.TextBox
        Me.txt12Final = New System.Windows.Forms.TextBox
        Me.txt8Final = New System.Windows.Forms.TextBox
        Me.txt9Final = New System.Windows.Forms.TextBox
        Me.txt7Final = New System.Windows.Forms.TextBox
        Me.txt11Final = New System.Windows.Forms.TextBox
        Me.txt5Final = New System.Windows.Forms.TextBox
        Me.txt6Final = New System.Windows.Forms.TextBox
        Me.txt4Final = New System.Windows.Forms.TextBox
        Me.txt3Final = New System.Windows.Forms.TextBox
        Me.txt2Final = New System.Windows.Forms.TextBox
        Me.chk9 = New System.Windows.Forms.CheckBox
        Me.chk11 = New System.Windows.Forms.CheckBox
        Me.chk8 = New System.Windows.Forms.CheckBox
        Me.chk12 = New System.Windows.Forms.CheckBox
        Me.chk10 = New System.Windows.Forms.CheckBox
        Me.chk6 = New System.Windows.Forms.CheckBox
        Me.chk7 = New System.Windows.Forms.CheckBox
        Me.chk5 = New System.Windows.Forms.CheckBox
        Me.chk3 = New System.Windows.Forms.CheckBox
        Me.chk4 = New System.Windows.Forms.CheckBox
        Me.chk2 = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.pnl2 = New System.Windows.Forms.Panel
        Me.txt2Result = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.pnl3 = New System.Windows.Forms.Panel
        Me.txt3Result = New System.Windows.Forms.TextBox
        Me.txt3Work = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.pnl4 = New System.Windows.Forms.Panel
        Me.txt4Result = New System.Windows.Forms.TextBox
        Me.txt4Work = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.pnl9 = New System.Windows.Forms.Panel
        Me.txt9Result = New System.Windows.Forms.TextBox
        Me.txt9Work = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.pnl5 = New System.Windows.Forms.Panel
        Me.txt5Result = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.pnl8 = New System.Windows.Forms.Panel
        Me.txt8Work = New System.Windows.Forms.TextBox
        Me.txt8Result = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.pnl6 = New System.Windows.Forms.Panel
        Me.txt6Result = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.pnl7 = New System.Windows.Forms.Panel
        Me.txt7Result = New System.Windows.Forms.TextBox
        Me.txt7Work = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.pnl10 = New System.Windows.Forms.Panel
        Me.txt10Result = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.pnl11 = New System.Windows.Forms.Panel
        Me.txt11Work = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.txt11Result = New System.Windows.Forms.TextBox
        Me.pnl12 = New System.Windows.Forms.Panel
        Me.txt12Result = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.btnHigher = New System.Windows.Forms.Button
        Me.btnGlossary = New System.Windows.Forms.Button
        Me.btnCloseForm = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.grpDivisibility.SuspendLayout()
        Me.pnl2.SuspendLayout()
        Me.pnl3.SuspendLayout()
        Me.pnl4.SuspendLayout()
        Me.pnl9.SuspendLayout()
        Me.pnl5.SuspendLayout()
        Me.pnl8.SuspendLayout()
        Me.pnl6.SuspendLayout()
        Me.pnl7.SuspendLayout()
        Me.pnl10.SuspendLayout()
        Me.pnl11.SuspendLayout()
        Me.pnl12.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(210, 97)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(214, 17)
        Me.Label3.TabIndex = 109
        Me.Label3.Text = "Maximum value is 1,000,000,000,000,000"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.UseCompatibleTextRendering = True
        '
        'txtStartingValue
        '
        Me.txtStartingValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStartingValue.ForeColor = System.Drawing.Color.Red
        Me.txtStartingValue.Location = New System.Drawing.Point(43, 103)
        Me.txtStartingValue.Name = "txtStartingValue"
        Me.txtStartingValue.Size = New System.Drawing.Size(152, 22)
        Me.txtStartingValue.TabIndex = 107
        Me.txtStartingValue.Text = "Enter Value"
        Me.txtStartingValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnGo
        '
        Me.btnGo.Location = New System.Drawing.Point(381, 85)
        Me.btnGo.Name = "btnGo"
        Me.btnGo.Size = New System.Drawing.Size(128, 45)
        Me.btnGo.TabIndex = 106
        Me.btnGo.Text = "Go"
        Me.btnGo.UseCompatibleTextRendering = True
        Me.btnGo.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.btnUserGuide)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.grpDivisibility)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.txtStartingValue)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(984, 145)
        Me.Panel1.TabIndex = 295
        '
        'btnUserGuide
        '
        Me.btnUserGuide.Enabled = False
        Me.btnUserGuide.Location = New System.Drawing.Point(282, 57)
        Me.btnUserGuide.Name = "btnUserGuide"
        Me.btnUserGuide.Size = New System.Drawing.Size(160, 24)
        Me.btnUserGuide.TabIndex = 462
        Me.btnUserGuide.Text = "User Guide"
        Me.btnUserGuide.UseCompatibleTextRendering = True
        Me.btnUserGuide.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(210, 114)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(206, 17)
        Me.Label1.TabIndex = 111
        Me.Label1.Text = "(any positive integer with up to 15 digits)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.UseCompatibleTextRendering = True
        '
        'grpDivisibility
        '
        Me.grpDivisibility.Controls.Add(Me.btnUncheckAll)
        Me.grpDivisibility.Controls.Add(Me.btnCheckAll)
        Me.grpDivisibility.Controls.Add(Me.txt10Final)
        Me.grpDivisibility.Controls.Add(Me.txt12Final)
        Me.grpDivisibility.Controls.Add(Me.txt8Final)
        Me.grpDivisibility.Controls.Add(Me.txt9Final)
        Me.grpDivisibility.Controls.Add(Me.btnGo)
        Me.grpDivisibility.Controls.Add(Me.txt7Final)
        Me.grpDivisibility.Controls.Add(Me.txt11Final)
        Me.grpDivisibility.Controls.Add(Me.txt5Final)
        Me.grpDivisibility.Controls.Add(Me.txt6Final)
        Me.grpDivisibility.Controls.Add(Me.txt4Final)
        Me.grpDivisibility.Controls.Add(Me.txt3Final)
        Me.grpDivisibility.Controls.Add(Me.txt2Final)
        Me.grpDivisibility.Controls.Add(Me.chk9)
        Me.grpDivisibility.Controls.Add(Me.chk11)
        Me.grpDivisibility.Controls.Add(Me.chk8)
        Me.grpDivisibility.Controls.Add(Me.chk12)
        Me.grpDivisibility.Controls.Add(Me.chk10)
        Me.grpDivisibility.Controls.Add(Me.chk6)
        Me.grpDivisibility.Controls.Add(Me.chk7)
        Me.grpDivisibility.Controls.Add(Me.chk5)
        Me.grpDivisibility.Controls.Add(Me.chk3)
        Me.grpDivisibility.Controls.Add(Me.chk4)
        Me.grpDivisibility.Controls.Add(Me.chk2)
        Me.grpDivisibility.Controls.Add(Me.Label5)
        Me.grpDivisibility.Location = New System.Drawing.Point(459, 0)
        Me.grpDivisibility.Name = "grpDivisibility"
        Me.grpDivisibility.Size = New System.Drawing.Size(513, 140)
        Me.grpDivisibility.TabIndex = 110
        Me.grpDivisibility.TabStop = False
        '
        'btnUncheckAll
        '
        Me.btnUncheckAll.Location = New System.Drawing.Point(447, 16)
        Me.btnUncheckAll.Name = "btnUncheckAll"
        Me.btnUncheckAll.Size = New System.Drawing.Size(60, 45)
        Me.btnUncheckAll.TabIndex = 535
        Me.btnUncheckAll.Text = "Uncheck All Boxes"
        Me.btnUncheckAll.UseCompatibleTextRendering = True
        Me.btnUncheckAll.UseVisualStyleBackColor = True
        '
        'btnCheckAll
        '
        Me.btnCheckAll.Location = New System.Drawing.Point(381, 16)
        Me.btnCheckAll.Name = "btnCheckAll"
        Me.btnCheckAll.Size = New System.Drawing.Size(60, 45)
        Me.btnCheckAll.TabIndex = 463
        Me.btnCheckAll.Text = "Check All Boxes"
        Me.btnCheckAll.UseCompatibleTextRendering = True
        Me.btnCheckAll.UseVisualStyleBackColor = True
        '
        'txt10Final
        '
        Me.txt10Final.BackColor = System.Drawing.SystemColors.Control
        Me.txt10Final.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt10Final.ForeColor = System.Drawing.Color.Magenta
        Me.txt10Final.Location = New System.Drawing.Point(302, 62)
        Me.txt10Final.Name = "txt10Final"
        Me.txt10Final.ReadOnly = True
        Me.txt10Final.Size = New System.Drawing.Size(53, 22)
        Me.txt10Final.TabIndex = 533
        Me.txt10Final.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt12Final
        '
        Me.txt12Final.BackColor = System.Drawing.SystemColors.Control
        Me.txt12Final.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt12Final.ForeColor = System.Drawing.Color.Magenta
        Me.txt12Final.Location = New System.Drawing.Point(302, 108)
        Me.txt12Final.Name = "txt12Final"
        Me.txt12Final.ReadOnly = True
        Me.txt12Final.Size = New System.Drawing.Size(53, 22)
        Me.txt12Final.TabIndex = 530
        Me.txt12Final.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt8Final
        '
        Me.txt8Final.BackColor = System.Drawing.SystemColors.Control
        Me.txt8Final.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt8Final.ForeColor = System.Drawing.Color.Magenta
        Me.txt8Final.Location = New System.Drawing.Point(302, 16)
        Me.txt8Final.Name = "txt8Final"
        Me.txt8Final.ReadOnly = True
        Me.txt8Final.Size = New System.Drawing.Size(53, 22)
        Me.txt8Final.TabIndex = 532
        Me.txt8Final.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt9Final
        '
        Me.txt9Final.BackColor = System.Drawing.SystemColors.Control
        Me.txt9Final.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt9Final.ForeColor = System.Drawing.Color.Magenta
        Me.txt9Final.Location = New System.Drawing.Point(302, 39)
        Me.txt9Final.Name = "txt9Final"
        Me.txt9Final.ReadOnly = True
        Me.txt9Final.Size = New System.Drawing.Size(53, 22)
        Me.txt9Final.TabIndex = 534
        Me.txt9Final.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt7Final
        '
        Me.txt7Final.BackColor = System.Drawing.SystemColors.Control
        Me.txt7Final.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt7Final.ForeColor = System.Drawing.Color.Magenta
        Me.txt7Final.Location = New System.Drawing.Point(183, 108)
        Me.txt7Final.Name = "txt7Final"
        Me.txt7Final.ReadOnly = True
        Me.txt7Final.Size = New System.Drawing.Size(53, 22)
        Me.txt7Final.TabIndex = 530
        Me.txt7Final.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt11Final
        '
        Me.txt11Final.BackColor = System.Drawing.SystemColors.Control
        Me.txt11Final.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt11Final.ForeColor = System.Drawing.Color.Magenta
        Me.txt11Final.Location = New System.Drawing.Point(302, 85)
        Me.txt11Final.Name = "txt11Final"
        Me.txt11Final.ReadOnly = True
        Me.txt11Final.Size = New System.Drawing.Size(53, 22)
        Me.txt11Final.TabIndex = 531
        Me.txt11Final.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt5Final
        '
        Me.txt5Final.BackColor = System.Drawing.SystemColors.Control
        Me.txt5Final.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt5Final.ForeColor = System.Drawing.Color.Magenta
        Me.txt5Final.Location = New System.Drawing.Point(183, 62)
        Me.txt5Final.Name = "txt5Final"
        Me.txt5Final.ReadOnly = True
        Me.txt5Final.Size = New System.Drawing.Size(53, 22)
        Me.txt5Final.TabIndex = 528
        Me.txt5Final.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt6Final
        '
        Me.txt6Final.BackColor = System.Drawing.SystemColors.Control
        Me.txt6Final.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt6Final.ForeColor = System.Drawing.Color.Magenta
        Me.txt6Final.Location = New System.Drawing.Point(183, 85)
        Me.txt6Final.Name = "txt6Final"
        Me.txt6Final.ReadOnly = True
        Me.txt6Final.Size = New System.Drawing.Size(53, 22)
        Me.txt6Final.TabIndex = 531
        Me.txt6Final.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt4Final
        '
        Me.txt4Final.BackColor = System.Drawing.SystemColors.Control
        Me.txt4Final.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt4Final.ForeColor = System.Drawing.Color.Magenta
        Me.txt4Final.Location = New System.Drawing.Point(64, 108)
        Me.txt4Final.Name = "txt4Final"
        Me.txt4Final.ReadOnly = True
        Me.txt4Final.Size = New System.Drawing.Size(53, 22)
        Me.txt4Final.TabIndex = 528
        Me.txt4Final.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt3Final
        '
        Me.txt3Final.BackColor = System.Drawing.SystemColors.Control
        Me.txt3Final.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3Final.ForeColor = System.Drawing.Color.Magenta
        Me.txt3Final.Location = New System.Drawing.Point(64, 85)
        Me.txt3Final.Name = "txt3Final"
        Me.txt3Final.ReadOnly = True
        Me.txt3Final.Size = New System.Drawing.Size(53, 22)
        Me.txt3Final.TabIndex = 529
        Me.txt3Final.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt2Final
        '
        Me.txt2Final.BackColor = System.Drawing.SystemColors.Control
        Me.txt2Final.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2Final.ForeColor = System.Drawing.Color.Magenta
        Me.txt2Final.Location = New System.Drawing.Point(64, 62)
        Me.txt2Final.Name = "txt2Final"
        Me.txt2Final.ReadOnly = True
        Me.txt2Final.Size = New System.Drawing.Size(53, 22)
        Me.txt2Final.TabIndex = 527
        Me.txt2Final.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chk9
        '
        Me.chk9.AutoSize = True
        Me.chk9.Location = New System.Drawing.Point(266, 44)
        Me.chk9.Name = "chk9"
        Me.chk9.Size = New System.Drawing.Size(32, 17)
        Me.chk9.TabIndex = 300
        Me.chk9.Text = "9"
        Me.chk9.UseVisualStyleBackColor = True
        '
        'chk11
        '
        Me.chk11.AutoSize = True
        Me.chk11.Location = New System.Drawing.Point(266, 90)
        Me.chk11.Name = "chk11"
        Me.chk11.Size = New System.Drawing.Size(38, 17)
        Me.chk11.TabIndex = 113
        Me.chk11.Text = "11"
        Me.chk11.UseVisualStyleBackColor = True
        '
        'chk8
        '
        Me.chk8.AutoSize = True
        Me.chk8.Location = New System.Drawing.Point(266, 21)
        Me.chk8.Name = "chk8"
        Me.chk8.Size = New System.Drawing.Size(32, 17)
        Me.chk8.TabIndex = 299
        Me.chk8.Text = "8"
        Me.chk8.UseVisualStyleBackColor = True
        '
        'chk12
        '
        Me.chk12.AutoSize = True
        Me.chk12.Location = New System.Drawing.Point(266, 113)
        Me.chk12.Name = "chk12"
        Me.chk12.Size = New System.Drawing.Size(38, 17)
        Me.chk12.TabIndex = 112
        Me.chk12.Text = "12"
        Me.chk12.UseVisualStyleBackColor = True
        '
        'chk10
        '
        Me.chk10.AutoSize = True
        Me.chk10.Location = New System.Drawing.Point(266, 67)
        Me.chk10.Name = "chk10"
        Me.chk10.Size = New System.Drawing.Size(38, 17)
        Me.chk10.TabIndex = 111
        Me.chk10.Text = "10"
        Me.chk10.UseVisualStyleBackColor = True
        '
        'chk6
        '
        Me.chk6.AutoSize = True
        Me.chk6.Location = New System.Drawing.Point(147, 90)
        Me.chk6.Name = "chk6"
        Me.chk6.Size = New System.Drawing.Size(32, 17)
        Me.chk6.TabIndex = 110
        Me.chk6.Text = "6"
        Me.chk6.UseVisualStyleBackColor = True
        '
        'chk7
        '
        Me.chk7.AutoSize = True
        Me.chk7.Location = New System.Drawing.Point(147, 113)
        Me.chk7.Name = "chk7"
        Me.chk7.Size = New System.Drawing.Size(32, 17)
        Me.chk7.TabIndex = 109
        Me.chk7.Text = "7"
        Me.chk7.UseVisualStyleBackColor = True
        '
        'chk5
        '
        Me.chk5.AutoSize = True
        Me.chk5.Location = New System.Drawing.Point(147, 67)
        Me.chk5.Name = "chk5"
        Me.chk5.Size = New System.Drawing.Size(32, 17)
        Me.chk5.TabIndex = 108
        Me.chk5.Text = "5"
        Me.chk5.UseVisualStyleBackColor = True
        '
        'chk3
        '
        Me.chk3.AutoSize = True
        Me.chk3.Location = New System.Drawing.Point(28, 90)
        Me.chk3.Name = "chk3"
        Me.chk3.Size = New System.Drawing.Size(32, 17)
        Me.chk3.TabIndex = 107
        Me.chk3.Text = "3"
        Me.chk3.UseVisualStyleBackColor = True
        '
        'chk4
        '
        Me.chk4.AutoSize = True
        Me.chk4.Location = New System.Drawing.Point(28, 113)
        Me.chk4.Name = "chk4"
        Me.chk4.Size = New System.Drawing.Size(32, 17)
        Me.chk4.TabIndex = 106
        Me.chk4.Text = "4"
        Me.chk4.UseVisualStyleBackColor = True
        '
        'chk2
        '
        Me.chk2.AutoSize = True
        Me.chk2.Location = New System.Drawing.Point(28, 67)
        Me.chk2.Name = "chk2"
        Me.chk2.Size = New System.Drawing.Size(32, 17)
        Me.chk2.TabIndex = 105
        Me.chk2.Text = "2"
        Me.chk2.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(18, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(127, 20)
        Me.Label5.TabIndex = 104
        Me.Label5.Text = "Check Divisibility by:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.UseCompatibleTextRendering = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(3, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(231, 32)
        Me.Label2.TabIndex = 104
        Me.Label2.Text = "What is the number that you wish to check for divisibility?"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.UseCompatibleTextRendering = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("High Tower Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label4.Location = New System.Drawing.Point(12, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(368, 24)
        Me.Label4.TabIndex = 103
        Me.Label4.Text = "Divisibility Tests (by 2 to 12) for Positive Integers"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.UseCompatibleTextRendering = True
        '
        'pnl2
        '
        Me.pnl2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl2.Controls.Add(Me.txt2Result)
        Me.pnl2.Controls.Add(Me.Label6)
        Me.pnl2.Controls.Add(Me.Label10)
        Me.pnl2.Location = New System.Drawing.Point(12, 163)
        Me.pnl2.Name = "pnl2"
        Me.pnl2.Size = New System.Drawing.Size(163, 118)
        Me.pnl2.TabIndex = 300
        '
        'txt2Result
        '
        Me.txt2Result.BackColor = System.Drawing.SystemColors.Control
        Me.txt2Result.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt2Result.ForeColor = System.Drawing.Color.Magenta
        Me.txt2Result.Location = New System.Drawing.Point(43, 77)
        Me.txt2Result.Name = "txt2Result"
        Me.txt2Result.ReadOnly = True
        Me.txt2Result.Size = New System.Drawing.Size(69, 22)
        Me.txt2Result.TabIndex = 524
        Me.txt2Result.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(3, 30)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(153, 38)
        Me.Label6.TabIndex = 105
        Me.Label6.Text = "Is the number even (e.g., ending in 0, 2, 4, 6 or 8)?"
        Me.Label6.UseCompatibleTextRendering = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label10.Location = New System.Drawing.Point(0, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(121, 26)
        Me.Label10.TabIndex = 103
        Me.Label10.Text = "Divisibility by 2"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label10.UseCompatibleTextRendering = True
        '
        'pnl3
        '
        Me.pnl3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl3.Controls.Add(Me.txt3Result)
        Me.pnl3.Controls.Add(Me.txt3Work)
        Me.pnl3.Controls.Add(Me.Label7)
        Me.pnl3.Controls.Add(Me.Label8)
        Me.pnl3.Location = New System.Drawing.Point(182, 163)
        Me.pnl3.Name = "pnl3"
        Me.pnl3.Size = New System.Drawing.Size(487, 104)
        Me.pnl3.TabIndex = 301
        '
        'txt3Result
        '
        Me.txt3Result.BackColor = System.Drawing.SystemColors.Control
        Me.txt3Result.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3Result.ForeColor = System.Drawing.Color.Magenta
        Me.txt3Result.Location = New System.Drawing.Point(40, 71)
        Me.txt3Result.Name = "txt3Result"
        Me.txt3Result.ReadOnly = True
        Me.txt3Result.Size = New System.Drawing.Size(69, 22)
        Me.txt3Result.TabIndex = 525
        Me.txt3Result.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt3Work
        '
        Me.txt3Work.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt3Work.Location = New System.Drawing.Point(147, 14)
        Me.txt3Work.Multiline = True
        Me.txt3Work.Name = "txt3Work"
        Me.txt3Work.ReadOnly = True
        Me.txt3Work.Size = New System.Drawing.Size(322, 79)
        Me.txt3Work.TabIndex = 300
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(3, 30)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(138, 38)
        Me.Label7.TabIndex = 105
        Me.Label7.Text = "Is the sum of the digits divisible by 3?"
        Me.Label7.UseCompatibleTextRendering = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label8.Location = New System.Drawing.Point(0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(121, 26)
        Me.Label8.TabIndex = 103
        Me.Label8.Text = "Divisibility by 3"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label8.UseCompatibleTextRendering = True
        '
        'pnl4
        '
        Me.pnl4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl4.Controls.Add(Me.txt4Result)
        Me.pnl4.Controls.Add(Me.txt4Work)
        Me.pnl4.Controls.Add(Me.Label9)
        Me.pnl4.Controls.Add(Me.Label11)
        Me.pnl4.Location = New System.Drawing.Point(675, 163)
        Me.pnl4.Name = "pnl4"
        Me.pnl4.Size = New System.Drawing.Size(321, 118)
        Me.pnl4.TabIndex = 302
        '
        'txt4Result
        '
        Me.txt4Result.BackColor = System.Drawing.SystemColors.Control
        Me.txt4Result.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt4Result.ForeColor = System.Drawing.Color.Magenta
        Me.txt4Result.Location = New System.Drawing.Point(43, 77)
        Me.txt4Result.Name = "txt4Result"
        Me.txt4Result.ReadOnly = True
        Me.txt4Result.Size = New System.Drawing.Size(69, 22)
        Me.txt4Result.TabIndex = 525
        Me.txt4Result.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt4Work
        '
        Me.txt4Work.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt4Work.Location = New System.Drawing.Point(135, 11)
        Me.txt4Work.Multiline = True
        Me.txt4Work.Name = "txt4Work"
        Me.txt4Work.ReadOnly = True
        Me.txt4Work.Size = New System.Drawing.Size(174, 82)
        Me.txt4Work.TabIndex = 301
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(3, 30)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(126, 38)
        Me.Label9.TabIndex = 105
        Me.Label9.Text = "Are the last two digits divisible by 4?"
        Me.Label9.UseCompatibleTextRendering = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label11.Location = New System.Drawing.Point(0, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(121, 26)
        Me.Label11.TabIndex = 103
        Me.Label11.Text = "Divisibility by 4"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label11.UseCompatibleTextRendering = True
        '
        'pnl9
        '
        Me.pnl9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl9.Controls.Add(Me.txt9Result)
        Me.pnl9.Controls.Add(Me.txt9Work)
        Me.pnl9.Controls.Add(Me.Label12)
        Me.pnl9.Controls.Add(Me.Label13)
        Me.pnl9.Location = New System.Drawing.Point(12, 535)
        Me.pnl9.Name = "pnl9"
        Me.pnl9.Size = New System.Drawing.Size(493, 116)
        Me.pnl9.TabIndex = 303
        '
        'txt9Result
        '
        Me.txt9Result.BackColor = System.Drawing.SystemColors.Control
        Me.txt9Result.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt9Result.ForeColor = System.Drawing.Color.Magenta
        Me.txt9Result.Location = New System.Drawing.Point(43, 77)
        Me.txt9Result.Name = "txt9Result"
        Me.txt9Result.ReadOnly = True
        Me.txt9Result.Size = New System.Drawing.Size(69, 22)
        Me.txt9Result.TabIndex = 525
        Me.txt9Result.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt9Work
        '
        Me.txt9Work.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt9Work.Location = New System.Drawing.Point(147, 14)
        Me.txt9Work.Multiline = True
        Me.txt9Work.Name = "txt9Work"
        Me.txt9Work.ReadOnly = True
        Me.txt9Work.Size = New System.Drawing.Size(329, 92)
        Me.txt9Work.TabIndex = 300
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(3, 30)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(138, 38)
        Me.Label12.TabIndex = 105
        Me.Label12.Text = "Is the sum of the digits divisible by 9?"
        Me.Label12.UseCompatibleTextRendering = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label13.Location = New System.Drawing.Point(0, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(121, 26)
        Me.Label13.TabIndex = 103
        Me.Label13.Text = "Divisibility by 9"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label13.UseCompatibleTextRendering = True
        '
        'pnl5
        '
        Me.pnl5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl5.Controls.Add(Me.txt5Result)
        Me.pnl5.Controls.Add(Me.Label14)
        Me.pnl5.Controls.Add(Me.Label15)
        Me.pnl5.Location = New System.Drawing.Point(12, 287)
        Me.pnl5.Name = "pnl5"
        Me.pnl5.Size = New System.Drawing.Size(163, 118)
        Me.pnl5.TabIndex = 304
        '
        'txt5Result
        '
        Me.txt5Result.BackColor = System.Drawing.SystemColors.Control
        Me.txt5Result.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt5Result.ForeColor = System.Drawing.Color.Magenta
        Me.txt5Result.Location = New System.Drawing.Point(43, 77)
        Me.txt5Result.Name = "txt5Result"
        Me.txt5Result.ReadOnly = True
        Me.txt5Result.Size = New System.Drawing.Size(69, 22)
        Me.txt5Result.TabIndex = 528
        Me.txt5Result.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(3, 30)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(153, 38)
        Me.Label14.TabIndex = 105
        Me.Label14.Text = "Does the number end in a 0 or a 5?"
        Me.Label14.UseCompatibleTextRendering = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label15.Location = New System.Drawing.Point(0, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(121, 26)
        Me.Label15.TabIndex = 103
        Me.Label15.Text = "Divisibility by 5"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label15.UseCompatibleTextRendering = True
        '
        'pnl8
        '
        Me.pnl8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl8.Controls.Add(Me.txt8Work)
        Me.pnl8.Controls.Add(Me.txt8Result)
        Me.pnl8.Controls.Add(Me.Label16)
        Me.pnl8.Controls.Add(Me.Label17)
        Me.pnl8.Location = New System.Drawing.Point(675, 287)
        Me.pnl8.Name = "pnl8"
        Me.pnl8.Size = New System.Drawing.Size(321, 118)
        Me.pnl8.TabIndex = 305
        '
        'txt8Work
        '
        Me.txt8Work.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt8Work.Location = New System.Drawing.Point(135, 11)
        Me.txt8Work.Multiline = True
        Me.txt8Work.Name = "txt8Work"
        Me.txt8Work.ReadOnly = True
        Me.txt8Work.Size = New System.Drawing.Size(174, 82)
        Me.txt8Work.TabIndex = 302
        '
        'txt8Result
        '
        Me.txt8Result.BackColor = System.Drawing.SystemColors.Control
        Me.txt8Result.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt8Result.ForeColor = System.Drawing.Color.Magenta
        Me.txt8Result.Location = New System.Drawing.Point(43, 77)
        Me.txt8Result.Name = "txt8Result"
        Me.txt8Result.ReadOnly = True
        Me.txt8Result.Size = New System.Drawing.Size(69, 22)
        Me.txt8Result.TabIndex = 525
        Me.txt8Result.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(3, 30)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(126, 38)
        Me.Label16.TabIndex = 105
        Me.Label16.Text = "Are the last three digits divisible by 8?"
        Me.Label16.UseCompatibleTextRendering = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label17.Location = New System.Drawing.Point(0, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(121, 26)
        Me.Label17.TabIndex = 103
        Me.Label17.Text = "Divisibility by 8"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label17.UseCompatibleTextRendering = True
        '
        'pnl6
        '
        Me.pnl6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl6.Controls.Add(Me.txt6Result)
        Me.pnl6.Controls.Add(Me.Label18)
        Me.pnl6.Controls.Add(Me.Label19)
        Me.pnl6.Location = New System.Drawing.Point(12, 411)
        Me.pnl6.Name = "pnl6"
        Me.pnl6.Size = New System.Drawing.Size(163, 118)
        Me.pnl6.TabIndex = 306
        '
        'txt6Result
        '
        Me.txt6Result.BackColor = System.Drawing.SystemColors.Control
        Me.txt6Result.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt6Result.ForeColor = System.Drawing.Color.Magenta
        Me.txt6Result.Location = New System.Drawing.Point(43, 77)
        Me.txt6Result.Name = "txt6Result"
        Me.txt6Result.ReadOnly = True
        Me.txt6Result.Size = New System.Drawing.Size(69, 22)
        Me.txt6Result.TabIndex = 527
        Me.txt6Result.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(3, 30)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(153, 38)
        Me.Label18.TabIndex = 105
        Me.Label18.Text = "Is the number divisible by both 2 and 3?"
        Me.Label18.UseCompatibleTextRendering = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label19.Location = New System.Drawing.Point(0, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(121, 26)
        Me.Label19.TabIndex = 103
        Me.Label19.Text = "Divisibility by 6"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label19.UseCompatibleTextRendering = True
        '
        'pnl7
        '
        Me.pnl7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl7.Controls.Add(Me.txt7Result)
        Me.pnl7.Controls.Add(Me.txt7Work)
        Me.pnl7.Controls.Add(Me.Label20)
        Me.pnl7.Controls.Add(Me.Label21)
        Me.pnl7.Location = New System.Drawing.Point(182, 273)
        Me.pnl7.Name = "pnl7"
        Me.pnl7.Size = New System.Drawing.Size(487, 256)
        Me.pnl7.TabIndex = 307
        '
        'txt7Result
        '
        Me.txt7Result.BackColor = System.Drawing.SystemColors.Control
        Me.txt7Result.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt7Result.ForeColor = System.Drawing.Color.Magenta
        Me.txt7Result.Location = New System.Drawing.Point(40, 102)
        Me.txt7Result.Name = "txt7Result"
        Me.txt7Result.ReadOnly = True
        Me.txt7Result.Size = New System.Drawing.Size(69, 22)
        Me.txt7Result.TabIndex = 527
        Me.txt7Result.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt7Work
        '
        Me.txt7Work.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt7Work.Location = New System.Drawing.Point(147, 14)
        Me.txt7Work.Multiline = True
        Me.txt7Work.Name = "txt7Work"
        Me.txt7Work.ReadOnly = True
        Me.txt7Work.Size = New System.Drawing.Size(322, 233)
        Me.txt7Work.TabIndex = 300
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(3, 30)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(138, 72)
        Me.Label20.TabIndex = 105
        Me.Label20.Text = "Is the number without its last digit, less double the last digit, divisible by 7?"
        Me.Label20.UseCompatibleTextRendering = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label21.Location = New System.Drawing.Point(0, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(121, 26)
        Me.Label21.TabIndex = 103
        Me.Label21.Text = "Divisibility by 7"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label21.UseCompatibleTextRendering = True
        '
        'pnl10
        '
        Me.pnl10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl10.Controls.Add(Me.txt10Result)
        Me.pnl10.Controls.Add(Me.Label22)
        Me.pnl10.Controls.Add(Me.Label23)
        Me.pnl10.Location = New System.Drawing.Point(675, 411)
        Me.pnl10.Name = "pnl10"
        Me.pnl10.Size = New System.Drawing.Size(156, 118)
        Me.pnl10.TabIndex = 308
        '
        'txt10Result
        '
        Me.txt10Result.BackColor = System.Drawing.SystemColors.Control
        Me.txt10Result.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt10Result.ForeColor = System.Drawing.Color.Magenta
        Me.txt10Result.Location = New System.Drawing.Point(43, 77)
        Me.txt10Result.Name = "txt10Result"
        Me.txt10Result.ReadOnly = True
        Me.txt10Result.Size = New System.Drawing.Size(69, 22)
        Me.txt10Result.TabIndex = 526
        Me.txt10Result.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(3, 30)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(153, 38)
        Me.Label22.TabIndex = 105
        Me.Label22.Text = "Does the number end in a zero?"
        Me.Label22.UseCompatibleTextRendering = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label23.Location = New System.Drawing.Point(0, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(129, 26)
        Me.Label23.TabIndex = 103
        Me.Label23.Text = "Divisibility by 10"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label23.UseCompatibleTextRendering = True
        '
        'pnl11
        '
        Me.pnl11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl11.Controls.Add(Me.txt11Work)
        Me.pnl11.Controls.Add(Me.Label24)
        Me.pnl11.Controls.Add(Me.Label25)
        Me.pnl11.Controls.Add(Me.txt11Result)
        Me.pnl11.Location = New System.Drawing.Point(511, 535)
        Me.pnl11.Name = "pnl11"
        Me.pnl11.Size = New System.Drawing.Size(487, 116)
        Me.pnl11.TabIndex = 309
        '
        'txt11Work
        '
        Me.txt11Work.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt11Work.Location = New System.Drawing.Point(143, 14)
        Me.txt11Work.Multiline = True
        Me.txt11Work.Name = "txt11Work"
        Me.txt11Work.ReadOnly = True
        Me.txt11Work.Size = New System.Drawing.Size(326, 92)
        Me.txt11Work.TabIndex = 300
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(3, 30)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(137, 48)
        Me.Label24.TabIndex = 105
        Me.Label24.Text = "Is the difference of the sums of alternating digits divisible by 11?"
        Me.Label24.UseCompatibleTextRendering = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label25.Location = New System.Drawing.Point(0, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(129, 26)
        Me.Label25.TabIndex = 103
        Me.Label25.Text = "Divisibility by 11"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label25.UseCompatibleTextRendering = True
        '
        'txt11Result
        '
        Me.txt11Result.BackColor = System.Drawing.SystemColors.Control
        Me.txt11Result.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt11Result.ForeColor = System.Drawing.Color.Magenta
        Me.txt11Result.Location = New System.Drawing.Point(38, 81)
        Me.txt11Result.Name = "txt11Result"
        Me.txt11Result.ReadOnly = True
        Me.txt11Result.Size = New System.Drawing.Size(69, 22)
        Me.txt11Result.TabIndex = 526
        Me.txt11Result.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnl12
        '
        Me.pnl12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl12.Controls.Add(Me.txt12Result)
        Me.pnl12.Controls.Add(Me.Label26)
        Me.pnl12.Controls.Add(Me.Label27)
        Me.pnl12.Location = New System.Drawing.Point(840, 411)
        Me.pnl12.Name = "pnl12"
        Me.pnl12.Size = New System.Drawing.Size(156, 118)
        Me.pnl12.TabIndex = 310
        '
        'txt12Result
        '
        Me.txt12Result.BackColor = System.Drawing.SystemColors.Control
        Me.txt12Result.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt12Result.ForeColor = System.Drawing.Color.Magenta
        Me.txt12Result.Location = New System.Drawing.Point(43, 77)
        Me.txt12Result.Name = "txt12Result"
        Me.txt12Result.ReadOnly = True
        Me.txt12Result.Size = New System.Drawing.Size(69, 22)
        Me.txt12Result.TabIndex = 527
        Me.txt12Result.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(3, 30)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(153, 38)
        Me.Label26.TabIndex = 105
        Me.Label26.Text = "Is the number divisible by both 4 and 3?"
        Me.Label26.UseCompatibleTextRendering = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label27.Location = New System.Drawing.Point(0, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(129, 26)
        Me.Label27.TabIndex = 103
        Me.Label27.Text = "Divisibility by 12"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label27.UseCompatibleTextRendering = True
        '
        'btnHigher
        '
        Me.btnHigher.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnHigher.Location = New System.Drawing.Point(161, 674)
        Me.btnHigher.Name = "btnHigher"
        Me.btnHigher.Size = New System.Drawing.Size(344, 33)
        Me.btnHigher.TabIndex = 311
        Me.btnHigher.Text = "Divisibility by Greater Numbers"
        Me.btnHigher.UseCompatibleTextRendering = True
        Me.btnHigher.UseVisualStyleBackColor = True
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
        'NT_Divisibility
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.btnGlossary)
        Me.Controls.Add(Me.btnCloseForm)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnHigher)
        Me.Controls.Add(Me.pnl12)
        Me.Controls.Add(Me.pnl11)
        Me.Controls.Add(Me.pnl10)
        Me.Controls.Add(Me.pnl7)
        Me.Controls.Add(Me.pnl6)
        Me.Controls.Add(Me.pnl8)
        Me.Controls.Add(Me.pnl5)
        Me.Controls.Add(Me.pnl9)
        Me.Controls.Add(Me.pnl4)
        Me.Controls.Add(Me.pnl3)
        Me.Controls.Add(Me.pnl2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "NT_Divisibility"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Divisibility Tests for Positive Integers"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.grpDivisibility.ResumeLayout(False)
        Me.grpDivisibility.PerformLayout()
        Me.pnl2.ResumeLayout(False)
        Me.pnl2.PerformLayout()
        Me.pnl3.ResumeLayout(False)
        Me.pnl3.PerformLayout()
        Me.pnl4.ResumeLayout(False)
        Me.pnl4.PerformLayout()
        Me.pnl9.ResumeLayout(False)
        Me.pnl9.PerformLayout()
        Me.pnl5.ResumeLayout(False)
        Me.pnl5.PerformLayout()
        Me.pnl8.ResumeLayout(False)
        Me.pnl8.PerformLayout()
        Me.pnl6.ResumeLayout(False)
        Me.pnl6.PerformLayout()
        Me.pnl7.ResumeLayout(False)
        Me.pnl7.PerformLayout()
        Me.pnl10.ResumeLayout(False)
        Me.pnl10.PerformLayout()
        Me.pnl11.ResumeLayout(False)
        Me.pnl11.PerformLayout()
        Me.pnl12.ResumeLayout(False)
        Me.pnl12.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtStartingValue As System.Windows.Forms.TextBox
    Friend WithEvents btnGo As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grpDivisibility As System.Windows.Forms.GroupBox
    Friend WithEvents chk9 As System.Windows.Forms.CheckBox
    Friend WithEvents chk11 As System.Windows.Forms.CheckBox
    Friend WithEvents chk8 As System.Windows.Forms.CheckBox
    Friend WithEvents chk12 As System.Windows.Forms.CheckBox
    Friend WithEvents chk10 As System.Windows.Forms.CheckBox
    Friend WithEvents chk6 As System.Windows.Forms.CheckBox
    Friend WithEvents chk7 As System.Windows.Forms.CheckBox
    Friend WithEvents chk5 As System.Windows.Forms.CheckBox
    Friend WithEvents chk3 As System.Windows.Forms.CheckBox
    Friend WithEvents chk4 As System.Windows.Forms.CheckBox
    Friend WithEvents chk2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pnl2 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents pnl3 As System.Windows.Forms.Panel
    Friend WithEvents txt3Work As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents pnl4 As System.Windows.Forms.Panel
    Friend WithEvents txt4Work As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents pnl9 As System.Windows.Forms.Panel
    Friend WithEvents txt9Work As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents pnl5 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents pnl8 As System.Windows.Forms.Panel
    Friend WithEvents txt8Work As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents pnl6 As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents pnl7 As System.Windows.Forms.Panel
    Friend WithEvents txt7Work As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents pnl10 As System.Windows.Forms.Panel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents pnl11 As System.Windows.Forms.Panel
    Friend WithEvents txt11Work As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents pnl12 As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txt2Result As System.Windows.Forms.TextBox
    Friend WithEvents txt3Result As System.Windows.Forms.TextBox
    Friend WithEvents txt4Result As System.Windows.Forms.TextBox
    Friend WithEvents txt5Result As System.Windows.Forms.TextBox
    Friend WithEvents txt8Result As System.Windows.Forms.TextBox
    Friend WithEvents txt7Result As System.Windows.Forms.TextBox
    Friend WithEvents txt10Result As System.Windows.Forms.TextBox
    Friend WithEvents txt12Result As System.Windows.Forms.TextBox
    Friend WithEvents txt2Final As System.Windows.Forms.TextBox
    Friend WithEvents txt9Result As System.Windows.Forms.TextBox
    Friend WithEvents txt6Result As System.Windows.Forms.TextBox
    Friend WithEvents txt11Result As System.Windows.Forms.TextBox
    Friend WithEvents txt10Final As System.Windows.Forms.TextBox
    Friend WithEvents txt12Final As System.Windows.Forms.TextBox
    Friend WithEvents txt8Final As System.Windows.Forms.TextBox
    Friend WithEvents txt9Final As System.Windows.Forms.TextBox
    Friend WithEvents txt7Final As System.Windows.Forms.TextBox
    Friend WithEvents txt11Final As System.Windows.Forms.TextBox
    Friend WithEvents txt5Final As System.Windows.Forms.TextBox
    Friend WithEvents txt6Final As System.Windows.Forms.TextBox
    Friend WithEvents txt4Final As System.Windows.Forms.TextBox
    Friend WithEvents txt3Final As System.Windows.Forms.TextBox
    Friend WithEvents btnUserGuide As System.Windows.Forms.Button
    Friend WithEvents btnUncheckAll As System.Windows.Forms.Button
    Friend WithEvents btnCheckAll As System.Windows.Forms.Button
    Friend WithEvents btnHigher As System.Windows.Forms.Button
    Friend WithEvents btnGlossary As System.Windows.Forms.Button
    Friend WithEvents btnCloseForm As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
End Class
