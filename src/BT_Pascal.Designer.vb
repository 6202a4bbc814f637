<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BT_Pascal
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BT_Pascal))
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.RichTextBox5 = New System.Windows.Forms.RichTextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.grpTriangle = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.lblRow7 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.lblRow5 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblRow3 = New System.Windows.Forms.Label
        Me.lblRow2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblDecimalExplain = New System.Windows.Forms.Label
        Me.btnShowCombos = New System.Windows.Forms.Button
        Me.rtb8C7 = New SelectSafeRichTextBox
        Me.rtb8C0 = New SelectSafeRichTextBox
        Me.btnShowValues = New System.Windows.Forms.Button
        Me.rtb8C1 = New SelectSafeRichTextBox
        Me.rtb8C2 = New SelectSafeRichTextBox
        Me.rtb8C3 = New SelectSafeRichTextBox
        Me.rtb8C4 = New SelectSafeRichTextBox
        Me.rtb8C5 = New SelectSafeRichTextBox
        Me.rtb8C6 = New SelectSafeRichTextBox
        Me.rtb8C8 = New SelectSafeRichTextBox
        Me.rtb7C7 = New SelectSafeRichTextBox
        Me.rtb7C0 = New SelectSafeRichTextBox
        Me.rtb7C1 = New SelectSafeRichTextBox
        Me.rtb7C2 = New SelectSafeRichTextBox
        Me.rtb7C3 = New SelectSafeRichTextBox
        Me.rtb7C4 = New SelectSafeRichTextBox
        Me.rtb7C5 = New SelectSafeRichTextBox
        Me.rtb7C6 = New SelectSafeRichTextBox
        Me.rtb1C0 = New SelectSafeRichTextBox
        Me.rtb2C0 = New SelectSafeRichTextBox
        Me.rtb2C1 = New SelectSafeRichTextBox
        Me.rtb2C2 = New SelectSafeRichTextBox
        Me.rtb3C0 = New SelectSafeRichTextBox
        Me.rtb3C1 = New SelectSafeRichTextBox
        Me.rtb3C2 = New SelectSafeRichTextBox
        Me.rtb3C3 = New SelectSafeRichTextBox
        Me.rtb4C0 = New SelectSafeRichTextBox
        Me.rtb4C1 = New SelectSafeRichTextBox
        Me.rtb4C2 = New SelectSafeRichTextBox
        Me.rtb4C3 = New SelectSafeRichTextBox
        Me.rtb4C4 = New SelectSafeRichTextBox
        Me.rtb5C0 = New SelectSafeRichTextBox
        Me.rtb5C1 = New SelectSafeRichTextBox
        Me.rtb5C2 = New SelectSafeRichTextBox
        Me.rtb5C3 = New SelectSafeRichTextBox
        Me.rtb5C4 = New SelectSafeRichTextBox
        Me.rtb5C5 = New SelectSafeRichTextBox
        Me.rtb6C0 = New SelectSafeRichTextBox
        Me.rtb6C1 = New SelectSafeRichTextBox
        Me.rtb6C2 = New SelectSafeRichTextBox
        Me.rtb6C3 = New SelectSafeRichTextBox
        Me.rtb6C4 = New SelectSafeRichTextBox
        Me.rtb6C5 = New SelectSafeRichTextBox
        Me.rtb1C1 = New SelectSafeRichTextBox
        Me.rtb6C6 = New SelectSafeRichTextBox
        Me.rtb0C0 = New SelectSafeRichTextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.rtbChar1 = New SelectSafeRichTextBox
        Me.rtbChar2 = New SelectSafeRichTextBox
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox
        Me.btnSum = New System.Windows.Forms.Button
        Me.btnPrimeRows = New System.Windows.Forms.Button
        Me.btnTriangle = New System.Windows.Forms.Button
        Me.btnOddSquares = New System.Windows.Forms.Button
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox
        Me.btnFibonacci = New System.Windows.Forms.Button
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox
        Me.btnBinomialTheorem = New System.Windows.Forms.Button
        Me.rtbExplain = New SelectSafeRichTextBox
        Me.btnEvenSquares = New System.Windows.Forms.Button
        Me.btnUserGuide = New System.Windows.Forms.Button
        Me.btnGlossary = New System.Windows.Forms.Button
        Me.btnCloseForm = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.grpTriangle.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(18, 80)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(194, 85)
        Me.Label20.TabIndex = 322
        Me.Label20.Text = "Pascal's Triangle is a very useful mechanism in both Probability Theory and Numbe" & _
            "r Theory"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label20.UseCompatibleTextRendering = True
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("High Tower Text", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label6.Location = New System.Drawing.Point(25, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(187, 42)
        Me.Label6.TabIndex = 321
        Me.Label6.Text = "Pascal's Triangle"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.UseCompatibleTextRendering = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.RichTextBox5)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.grpTriangle)
        Me.Panel1.Location = New System.Drawing.Point(430, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(566, 486)
        Me.Panel1.TabIndex = 325
        '
        'RichTextBox5
        '
        Me.RichTextBox5.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox5.Location = New System.Drawing.Point(3, 40)
        Me.RichTextBox5.Name = "RichTextBox5"
        Me.RichTextBox5.Size = New System.Drawing.Size(556, 55)
        Me.RichTextBox5.TabIndex = 374
        Me.RichTextBox5.Tag = "80"
        Me.RichTextBox5.Text = resources.GetString("RichTextBox5.Text")
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("High Tower Text", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label5.Location = New System.Drawing.Point(3, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(559, 24)
        Me.Label5.TabIndex = 371
        Me.Label5.Text = "Rows 0 to 8 of Pascal's Triangle"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.UseCompatibleTextRendering = True
        '
        'grpTriangle
        '
        Me.grpTriangle.Controls.Add(Me.Label11)
        Me.grpTriangle.Controls.Add(Me.lblRow7)
        Me.grpTriangle.Controls.Add(Me.Label13)
        Me.grpTriangle.Controls.Add(Me.lblRow5)
        Me.grpTriangle.Controls.Add(Me.Label9)
        Me.grpTriangle.Controls.Add(Me.lblRow3)
        Me.grpTriangle.Controls.Add(Me.lblRow2)
        Me.grpTriangle.Controls.Add(Me.Label4)
        Me.grpTriangle.Controls.Add(Me.Label1)
        Me.grpTriangle.Controls.Add(Me.lblDecimalExplain)
        Me.grpTriangle.Controls.Add(Me.btnShowCombos)
        Me.grpTriangle.Controls.Add(Me.rtb8C7)
        Me.grpTriangle.Controls.Add(Me.rtb8C0)
        Me.grpTriangle.Controls.Add(Me.btnShowValues)
        Me.grpTriangle.Controls.Add(Me.rtb8C1)
        Me.grpTriangle.Controls.Add(Me.rtb8C2)
        Me.grpTriangle.Controls.Add(Me.rtb8C3)
        Me.grpTriangle.Controls.Add(Me.rtb8C4)
        Me.grpTriangle.Controls.Add(Me.rtb8C5)
        Me.grpTriangle.Controls.Add(Me.rtb8C6)
        Me.grpTriangle.Controls.Add(Me.rtb8C8)
        Me.grpTriangle.Controls.Add(Me.rtb7C7)
        Me.grpTriangle.Controls.Add(Me.rtb7C0)
        Me.grpTriangle.Controls.Add(Me.rtb7C1)
        Me.grpTriangle.Controls.Add(Me.rtb7C2)
        Me.grpTriangle.Controls.Add(Me.rtb7C3)
        Me.grpTriangle.Controls.Add(Me.rtb7C4)
        Me.grpTriangle.Controls.Add(Me.rtb7C5)
        Me.grpTriangle.Controls.Add(Me.rtb7C6)
        Me.grpTriangle.Controls.Add(Me.rtb1C0)
        Me.grpTriangle.Controls.Add(Me.rtb2C0)
        Me.grpTriangle.Controls.Add(Me.rtb2C1)
        Me.grpTriangle.Controls.Add(Me.rtb2C2)
        Me.grpTriangle.Controls.Add(Me.rtb3C0)
        Me.grpTriangle.Controls.Add(Me.rtb3C1)
        Me.grpTriangle.Controls.Add(Me.rtb3C2)
        Me.grpTriangle.Controls.Add(Me.rtb3C3)
        Me.grpTriangle.Controls.Add(Me.rtb4C0)
        Me.grpTriangle.Controls.Add(Me.rtb4C1)
        Me.grpTriangle.Controls.Add(Me.rtb4C2)
        Me.grpTriangle.Controls.Add(Me.rtb4C3)
        Me.grpTriangle.Controls.Add(Me.rtb4C4)
        Me.grpTriangle.Controls.Add(Me.rtb5C0)
        Me.grpTriangle.Controls.Add(Me.rtb5C1)
        Me.grpTriangle.Controls.Add(Me.rtb5C2)
        Me.grpTriangle.Controls.Add(Me.rtb5C3)
        Me.grpTriangle.Controls.Add(Me.rtb5C4)
        Me.grpTriangle.Controls.Add(Me.rtb5C5)
        Me.grpTriangle.Controls.Add(Me.rtb6C0)
        Me.grpTriangle.Controls.Add(Me.rtb6C1)
        Me.grpTriangle.Controls.Add(Me.rtb6C2)
        Me.grpTriangle.Controls.Add(Me.rtb6C3)
        Me.grpTriangle.Controls.Add(Me.rtb6C4)
        Me.grpTriangle.Controls.Add(Me.rtb6C5)
        Me.grpTriangle.Controls.Add(Me.rtb1C1)
        Me.grpTriangle.Controls.Add(Me.rtb6C6)
        Me.grpTriangle.Controls.Add(Me.rtb0C0)
        Me.grpTriangle.Location = New System.Drawing.Point(3, 95)
        Me.grpTriangle.Name = "grpTriangle"
        Me.grpTriangle.Size = New System.Drawing.Size(558, 384)
        Me.grpTriangle.TabIndex = 0
        Me.grpTriangle.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(496, 303)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(43, 20)
        Me.Label11.TabIndex = 375
        Me.Label11.Text = "Row 8"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.UseCompatibleTextRendering = True
        '
        'lblRow7
        '
        Me.lblRow7.AutoSize = True
        Me.lblRow7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRow7.ForeColor = System.Drawing.Color.Black
        Me.lblRow7.Location = New System.Drawing.Point(471, 268)
        Me.lblRow7.Name = "lblRow7"
        Me.lblRow7.Size = New System.Drawing.Size(43, 20)
        Me.lblRow7.TabIndex = 376
        Me.lblRow7.Text = "Row 7"
        Me.lblRow7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRow7.UseCompatibleTextRendering = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(446, 233)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(43, 20)
        Me.Label13.TabIndex = 377
        Me.Label13.Text = "Row 6"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.UseCompatibleTextRendering = True
        '
        'lblRow5
        '
        Me.lblRow5.AutoSize = True
        Me.lblRow5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRow5.ForeColor = System.Drawing.Color.Black
        Me.lblRow5.Location = New System.Drawing.Point(421, 198)
        Me.lblRow5.Name = "lblRow5"
        Me.lblRow5.Size = New System.Drawing.Size(43, 20)
        Me.lblRow5.TabIndex = 374
        Me.lblRow5.Text = "Row 5"
        Me.lblRow5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRow5.UseCompatibleTextRendering = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(396, 163)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(43, 20)
        Me.Label9.TabIndex = 374
        Me.Label9.Text = "Row 4"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.UseCompatibleTextRendering = True
        '
        'lblRow3
        '
        Me.lblRow3.AutoSize = True
        Me.lblRow3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRow3.ForeColor = System.Drawing.Color.Black
        Me.lblRow3.Location = New System.Drawing.Point(371, 128)
        Me.lblRow3.Name = "lblRow3"
        Me.lblRow3.Size = New System.Drawing.Size(43, 20)
        Me.lblRow3.TabIndex = 374
        Me.lblRow3.Text = "Row 3"
        Me.lblRow3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRow3.UseCompatibleTextRendering = True
        '
        'lblRow2
        '
        Me.lblRow2.AutoSize = True
        Me.lblRow2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRow2.ForeColor = System.Drawing.Color.Black
        Me.lblRow2.Location = New System.Drawing.Point(346, 93)
        Me.lblRow2.Name = "lblRow2"
        Me.lblRow2.Size = New System.Drawing.Size(43, 20)
        Me.lblRow2.TabIndex = 374
        Me.lblRow2.Text = "Row 2"
        Me.lblRow2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRow2.UseCompatibleTextRendering = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(321, 58)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 20)
        Me.Label4.TabIndex = 374
        Me.Label4.Text = "Row 1"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.UseCompatibleTextRendering = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(296, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 20)
        Me.Label1.TabIndex = 373
        Me.Label1.Text = "Row 0"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.UseCompatibleTextRendering = True
        '
        'lblDecimalExplain
        '
        Me.lblDecimalExplain.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDecimalExplain.ForeColor = System.Drawing.Color.Black
        Me.lblDecimalExplain.Location = New System.Drawing.Point(121, 346)
        Me.lblDecimalExplain.Name = "lblDecimalExplain"
        Me.lblDecimalExplain.Size = New System.Drawing.Size(236, 17)
        Me.lblDecimalExplain.TabIndex = 327
        Me.lblDecimalExplain.Text = "(additional rows continue without end)"
        Me.lblDecimalExplain.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDecimalExplain.UseCompatibleTextRendering = True
        '
        'btnShowCombos
        '
        Me.btnShowCombos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnShowCombos.Location = New System.Drawing.Point(444, 37)
        Me.btnShowCombos.Name = "btnShowCombos"
        Me.btnShowCombos.Size = New System.Drawing.Size(91, 33)
        Me.btnShowCombos.TabIndex = 325
        Me.btnShowCombos.Text = "Show all as Combinations"
        Me.btnShowCombos.UseCompatibleTextRendering = True
        Me.btnShowCombos.UseVisualStyleBackColor = True
        '
        'rtb8C7
        '
        Me.rtb8C7.BackColor = System.Drawing.Color.Azure
        Me.rtb8C7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb8C7.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb8C7.Location = New System.Drawing.Point(371, 304)
        Me.rtb8C7.Multiline = False
        Me.rtb8C7.Name = "rtb8C7"
        Me.rtb8C7.Size = New System.Drawing.Size(36, 26)
        Me.rtb8C7.TabIndex = 44
        Me.rtb8C7.Tag = "87"
        Me.rtb8C7.Text = "8C7"
        '
        'rtb8C0
        '
        Me.rtb8C0.BackColor = System.Drawing.Color.Azure
        Me.rtb8C0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb8C0.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb8C0.Location = New System.Drawing.Point(21, 304)
        Me.rtb8C0.Multiline = False
        Me.rtb8C0.Name = "rtb8C0"
        Me.rtb8C0.Size = New System.Drawing.Size(36, 26)
        Me.rtb8C0.TabIndex = 43
        Me.rtb8C0.Tag = "80"
        Me.rtb8C0.Text = "8C0"
        '
        'btnShowValues
        '
        Me.btnShowValues.Location = New System.Drawing.Point(21, 37)
        Me.btnShowValues.Name = "btnShowValues"
        Me.btnShowValues.Size = New System.Drawing.Size(91, 33)
        Me.btnShowValues.TabIndex = 326
        Me.btnShowValues.Text = "Show all as Values"
        Me.btnShowValues.UseCompatibleTextRendering = True
        Me.btnShowValues.UseVisualStyleBackColor = True
        '
        'rtb8C1
        '
        Me.rtb8C1.BackColor = System.Drawing.Color.Azure
        Me.rtb8C1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb8C1.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb8C1.Location = New System.Drawing.Point(71, 304)
        Me.rtb8C1.Multiline = False
        Me.rtb8C1.Name = "rtb8C1"
        Me.rtb8C1.Size = New System.Drawing.Size(36, 26)
        Me.rtb8C1.TabIndex = 42
        Me.rtb8C1.Tag = "81"
        Me.rtb8C1.Text = "8C1"
        '
        'rtb8C2
        '
        Me.rtb8C2.BackColor = System.Drawing.Color.Azure
        Me.rtb8C2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb8C2.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb8C2.Location = New System.Drawing.Point(121, 304)
        Me.rtb8C2.Multiline = False
        Me.rtb8C2.Name = "rtb8C2"
        Me.rtb8C2.Size = New System.Drawing.Size(36, 26)
        Me.rtb8C2.TabIndex = 41
        Me.rtb8C2.Tag = "82"
        Me.rtb8C2.Text = "8C2"
        '
        'rtb8C3
        '
        Me.rtb8C3.BackColor = System.Drawing.Color.Azure
        Me.rtb8C3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb8C3.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb8C3.Location = New System.Drawing.Point(171, 304)
        Me.rtb8C3.Multiline = False
        Me.rtb8C3.Name = "rtb8C3"
        Me.rtb8C3.Size = New System.Drawing.Size(36, 26)
        Me.rtb8C3.TabIndex = 40
        Me.rtb8C3.Tag = "83"
        Me.rtb8C3.Text = "8C3"
        '
        'rtb8C4
        '
        Me.rtb8C4.BackColor = System.Drawing.Color.Azure
        Me.rtb8C4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb8C4.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb8C4.Location = New System.Drawing.Point(221, 304)
        Me.rtb8C4.Multiline = False
        Me.rtb8C4.Name = "rtb8C4"
        Me.rtb8C4.Size = New System.Drawing.Size(36, 26)
        Me.rtb8C4.TabIndex = 39
        Me.rtb8C4.Tag = "84"
        Me.rtb8C4.Text = "8C4"
        '
        'rtb8C5
        '
        Me.rtb8C5.BackColor = System.Drawing.Color.Azure
        Me.rtb8C5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb8C5.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb8C5.Location = New System.Drawing.Point(271, 304)
        Me.rtb8C5.Multiline = False
        Me.rtb8C5.Name = "rtb8C5"
        Me.rtb8C5.Size = New System.Drawing.Size(36, 26)
        Me.rtb8C5.TabIndex = 38
        Me.rtb8C5.Tag = "85"
        Me.rtb8C5.Text = "8C5"
        '
        'rtb8C6
        '
        Me.rtb8C6.BackColor = System.Drawing.Color.Azure
        Me.rtb8C6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb8C6.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb8C6.Location = New System.Drawing.Point(321, 304)
        Me.rtb8C6.Multiline = False
        Me.rtb8C6.Name = "rtb8C6"
        Me.rtb8C6.Size = New System.Drawing.Size(36, 26)
        Me.rtb8C6.TabIndex = 37
        Me.rtb8C6.Tag = "86"
        Me.rtb8C6.Text = "8C6"
        '
        'rtb8C8
        '
        Me.rtb8C8.BackColor = System.Drawing.Color.Azure
        Me.rtb8C8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb8C8.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb8C8.Location = New System.Drawing.Point(421, 304)
        Me.rtb8C8.Multiline = False
        Me.rtb8C8.Name = "rtb8C8"
        Me.rtb8C8.Size = New System.Drawing.Size(36, 26)
        Me.rtb8C8.TabIndex = 36
        Me.rtb8C8.Tag = "88"
        Me.rtb8C8.Text = "8C8"
        '
        'rtb7C7
        '
        Me.rtb7C7.BackColor = System.Drawing.Color.Azure
        Me.rtb7C7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb7C7.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb7C7.Location = New System.Drawing.Point(396, 269)
        Me.rtb7C7.Multiline = False
        Me.rtb7C7.Name = "rtb7C7"
        Me.rtb7C7.Size = New System.Drawing.Size(36, 26)
        Me.rtb7C7.TabIndex = 35
        Me.rtb7C7.Tag = "77"
        Me.rtb7C7.Text = "7C7"
        '
        'rtb7C0
        '
        Me.rtb7C0.BackColor = System.Drawing.Color.Azure
        Me.rtb7C0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb7C0.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb7C0.Location = New System.Drawing.Point(46, 269)
        Me.rtb7C0.Multiline = False
        Me.rtb7C0.Name = "rtb7C0"
        Me.rtb7C0.Size = New System.Drawing.Size(36, 26)
        Me.rtb7C0.TabIndex = 34
        Me.rtb7C0.Tag = "70"
        Me.rtb7C0.Text = "7C0"
        '
        'rtb7C1
        '
        Me.rtb7C1.BackColor = System.Drawing.Color.Azure
        Me.rtb7C1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb7C1.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb7C1.Location = New System.Drawing.Point(96, 269)
        Me.rtb7C1.Multiline = False
        Me.rtb7C1.Name = "rtb7C1"
        Me.rtb7C1.Size = New System.Drawing.Size(36, 26)
        Me.rtb7C1.TabIndex = 33
        Me.rtb7C1.Tag = "71"
        Me.rtb7C1.Text = "7C1"
        '
        'rtb7C2
        '
        Me.rtb7C2.BackColor = System.Drawing.Color.Azure
        Me.rtb7C2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb7C2.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb7C2.Location = New System.Drawing.Point(146, 269)
        Me.rtb7C2.Multiline = False
        Me.rtb7C2.Name = "rtb7C2"
        Me.rtb7C2.Size = New System.Drawing.Size(36, 26)
        Me.rtb7C2.TabIndex = 32
        Me.rtb7C2.Tag = "72"
        Me.rtb7C2.Text = "7C2"
        '
        'rtb7C3
        '
        Me.rtb7C3.BackColor = System.Drawing.Color.Azure
        Me.rtb7C3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb7C3.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb7C3.Location = New System.Drawing.Point(196, 269)
        Me.rtb7C3.Multiline = False
        Me.rtb7C3.Name = "rtb7C3"
        Me.rtb7C3.Size = New System.Drawing.Size(36, 26)
        Me.rtb7C3.TabIndex = 31
        Me.rtb7C3.Tag = "73"
        Me.rtb7C3.Text = "7C3"
        '
        'rtb7C4
        '
        Me.rtb7C4.BackColor = System.Drawing.Color.Azure
        Me.rtb7C4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb7C4.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb7C4.Location = New System.Drawing.Point(246, 269)
        Me.rtb7C4.Multiline = False
        Me.rtb7C4.Name = "rtb7C4"
        Me.rtb7C4.Size = New System.Drawing.Size(36, 26)
        Me.rtb7C4.TabIndex = 30
        Me.rtb7C4.Tag = "74"
        Me.rtb7C4.Text = "7C4"
        '
        'rtb7C5
        '
        Me.rtb7C5.BackColor = System.Drawing.Color.Azure
        Me.rtb7C5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb7C5.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb7C5.Location = New System.Drawing.Point(296, 269)
        Me.rtb7C5.Multiline = False
        Me.rtb7C5.Name = "rtb7C5"
        Me.rtb7C5.Size = New System.Drawing.Size(36, 26)
        Me.rtb7C5.TabIndex = 29
        Me.rtb7C5.Tag = "75"
        Me.rtb7C5.Text = "7C5"
        '
        'rtb7C6
        '
        Me.rtb7C6.BackColor = System.Drawing.Color.Azure
        Me.rtb7C6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb7C6.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb7C6.Location = New System.Drawing.Point(346, 269)
        Me.rtb7C6.Multiline = False
        Me.rtb7C6.Name = "rtb7C6"
        Me.rtb7C6.Size = New System.Drawing.Size(36, 26)
        Me.rtb7C6.TabIndex = 28
        Me.rtb7C6.Tag = "76"
        Me.rtb7C6.Text = "7C6"
        '
        'rtb1C0
        '
        Me.rtb1C0.BackColor = System.Drawing.Color.Azure
        Me.rtb1C0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb1C0.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb1C0.Location = New System.Drawing.Point(196, 59)
        Me.rtb1C0.Multiline = False
        Me.rtb1C0.Name = "rtb1C0"
        Me.rtb1C0.Size = New System.Drawing.Size(36, 26)
        Me.rtb1C0.TabIndex = 27
        Me.rtb1C0.Tag = "10"
        Me.rtb1C0.Text = "1C0"
        '
        'rtb2C0
        '
        Me.rtb2C0.BackColor = System.Drawing.Color.Azure
        Me.rtb2C0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb2C0.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb2C0.Location = New System.Drawing.Point(171, 94)
        Me.rtb2C0.Multiline = False
        Me.rtb2C0.Name = "rtb2C0"
        Me.rtb2C0.Size = New System.Drawing.Size(36, 26)
        Me.rtb2C0.TabIndex = 26
        Me.rtb2C0.Tag = "20"
        Me.rtb2C0.Text = "2C0"
        '
        'rtb2C1
        '
        Me.rtb2C1.BackColor = System.Drawing.Color.Azure
        Me.rtb2C1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb2C1.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb2C1.Location = New System.Drawing.Point(221, 94)
        Me.rtb2C1.Multiline = False
        Me.rtb2C1.Name = "rtb2C1"
        Me.rtb2C1.Size = New System.Drawing.Size(36, 26)
        Me.rtb2C1.TabIndex = 25
        Me.rtb2C1.Tag = "21"
        Me.rtb2C1.Text = "2C1"
        '
        'rtb2C2
        '
        Me.rtb2C2.BackColor = System.Drawing.Color.Azure
        Me.rtb2C2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb2C2.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb2C2.Location = New System.Drawing.Point(271, 94)
        Me.rtb2C2.Multiline = False
        Me.rtb2C2.Name = "rtb2C2"
        Me.rtb2C2.Size = New System.Drawing.Size(36, 26)
        Me.rtb2C2.TabIndex = 24
        Me.rtb2C2.Tag = "22"
        Me.rtb2C2.Text = "2C2"
        '
        'rtb3C0
        '
        Me.rtb3C0.BackColor = System.Drawing.Color.Azure
        Me.rtb3C0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb3C0.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb3C0.Location = New System.Drawing.Point(146, 129)
        Me.rtb3C0.Multiline = False
        Me.rtb3C0.Name = "rtb3C0"
        Me.rtb3C0.Size = New System.Drawing.Size(36, 26)
        Me.rtb3C0.TabIndex = 23
        Me.rtb3C0.Tag = "30"
        Me.rtb3C0.Text = "3C0"
        '
        'rtb3C1
        '
        Me.rtb3C1.BackColor = System.Drawing.Color.Azure
        Me.rtb3C1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb3C1.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb3C1.Location = New System.Drawing.Point(196, 129)
        Me.rtb3C1.Multiline = False
        Me.rtb3C1.Name = "rtb3C1"
        Me.rtb3C1.Size = New System.Drawing.Size(36, 26)
        Me.rtb3C1.TabIndex = 22
        Me.rtb3C1.Tag = "31"
        Me.rtb3C1.Text = "3C1"
        '
        'rtb3C2
        '
        Me.rtb3C2.BackColor = System.Drawing.Color.Azure
        Me.rtb3C2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb3C2.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb3C2.Location = New System.Drawing.Point(246, 129)
        Me.rtb3C2.Multiline = False
        Me.rtb3C2.Name = "rtb3C2"
        Me.rtb3C2.Size = New System.Drawing.Size(36, 26)
        Me.rtb3C2.TabIndex = 21
        Me.rtb3C2.Tag = "32"
        Me.rtb3C2.Text = "3C2"
        '
        'rtb3C3
        '
        Me.rtb3C3.BackColor = System.Drawing.Color.Azure
        Me.rtb3C3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb3C3.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb3C3.Location = New System.Drawing.Point(296, 129)
        Me.rtb3C3.Multiline = False
        Me.rtb3C3.Name = "rtb3C3"
        Me.rtb3C3.Size = New System.Drawing.Size(36, 26)
        Me.rtb3C3.TabIndex = 20
        Me.rtb3C3.Tag = "33"
        Me.rtb3C3.Text = "3C3"
        '
        'rtb4C0
        '
        Me.rtb4C0.BackColor = System.Drawing.Color.Azure
        Me.rtb4C0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb4C0.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb4C0.Location = New System.Drawing.Point(121, 164)
        Me.rtb4C0.Multiline = False
        Me.rtb4C0.Name = "rtb4C0"
        Me.rtb4C0.Size = New System.Drawing.Size(36, 26)
        Me.rtb4C0.TabIndex = 19
        Me.rtb4C0.Tag = "40"
        Me.rtb4C0.Text = "4C0"
        '
        'rtb4C1
        '
        Me.rtb4C1.BackColor = System.Drawing.Color.Azure
        Me.rtb4C1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb4C1.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb4C1.Location = New System.Drawing.Point(171, 164)
        Me.rtb4C1.Multiline = False
        Me.rtb4C1.Name = "rtb4C1"
        Me.rtb4C1.Size = New System.Drawing.Size(36, 26)
        Me.rtb4C1.TabIndex = 18
        Me.rtb4C1.Tag = "41"
        Me.rtb4C1.Text = "4C1"
        '
        'rtb4C2
        '
        Me.rtb4C2.BackColor = System.Drawing.Color.Azure
        Me.rtb4C2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb4C2.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb4C2.Location = New System.Drawing.Point(221, 164)
        Me.rtb4C2.Multiline = False
        Me.rtb4C2.Name = "rtb4C2"
        Me.rtb4C2.Size = New System.Drawing.Size(36, 26)
        Me.rtb4C2.TabIndex = 17
        Me.rtb4C2.Tag = "42"
        Me.rtb4C2.Text = "4C2"
        '
        'rtb4C3
        '
        Me.rtb4C3.BackColor = System.Drawing.Color.Azure
        Me.rtb4C3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb4C3.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb4C3.Location = New System.Drawing.Point(271, 164)
        Me.rtb4C3.Multiline = False
        Me.rtb4C3.Name = "rtb4C3"
        Me.rtb4C3.Size = New System.Drawing.Size(36, 26)
        Me.rtb4C3.TabIndex = 16
        Me.rtb4C3.Tag = "43"
        Me.rtb4C3.Text = "4C3"
        '
        'rtb4C4
        '
        Me.rtb4C4.BackColor = System.Drawing.Color.Azure
        Me.rtb4C4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb4C4.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb4C4.Location = New System.Drawing.Point(321, 164)
        Me.rtb4C4.Multiline = False
        Me.rtb4C4.Name = "rtb4C4"
        Me.rtb4C4.Size = New System.Drawing.Size(36, 26)
        Me.rtb4C4.TabIndex = 15
        Me.rtb4C4.Tag = "44"
        Me.rtb4C4.Text = "4C4"
        '
        'rtb5C0
        '
        Me.rtb5C0.BackColor = System.Drawing.Color.Azure
        Me.rtb5C0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb5C0.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb5C0.Location = New System.Drawing.Point(96, 199)
        Me.rtb5C0.Multiline = False
        Me.rtb5C0.Name = "rtb5C0"
        Me.rtb5C0.Size = New System.Drawing.Size(36, 26)
        Me.rtb5C0.TabIndex = 14
        Me.rtb5C0.Tag = "50"
        Me.rtb5C0.Text = "5C0"
        '
        'rtb5C1
        '
        Me.rtb5C1.BackColor = System.Drawing.Color.Azure
        Me.rtb5C1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb5C1.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb5C1.Location = New System.Drawing.Point(146, 199)
        Me.rtb5C1.Multiline = False
        Me.rtb5C1.Name = "rtb5C1"
        Me.rtb5C1.Size = New System.Drawing.Size(36, 26)
        Me.rtb5C1.TabIndex = 13
        Me.rtb5C1.Tag = "51"
        Me.rtb5C1.Text = "5C1"
        '
        'rtb5C2
        '
        Me.rtb5C2.BackColor = System.Drawing.Color.Azure
        Me.rtb5C2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb5C2.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb5C2.Location = New System.Drawing.Point(196, 199)
        Me.rtb5C2.Multiline = False
        Me.rtb5C2.Name = "rtb5C2"
        Me.rtb5C2.Size = New System.Drawing.Size(36, 26)
        Me.rtb5C2.TabIndex = 12
        Me.rtb5C2.Tag = "52"
        Me.rtb5C2.Text = "5C2"
        '
        'rtb5C3
        '
        Me.rtb5C3.BackColor = System.Drawing.Color.Azure
        Me.rtb5C3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb5C3.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb5C3.Location = New System.Drawing.Point(246, 199)
        Me.rtb5C3.Multiline = False
        Me.rtb5C3.Name = "rtb5C3"
        Me.rtb5C3.Size = New System.Drawing.Size(36, 26)
        Me.rtb5C3.TabIndex = 11
        Me.rtb5C3.Tag = "53"
        Me.rtb5C3.Text = "5C3"
        '
        'rtb5C4
        '
        Me.rtb5C4.BackColor = System.Drawing.Color.Azure
        Me.rtb5C4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb5C4.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb5C4.Location = New System.Drawing.Point(296, 199)
        Me.rtb5C4.Multiline = False
        Me.rtb5C4.Name = "rtb5C4"
        Me.rtb5C4.Size = New System.Drawing.Size(36, 26)
        Me.rtb5C4.TabIndex = 10
        Me.rtb5C4.Tag = "54"
        Me.rtb5C4.Text = "5C4"
        '
        'rtb5C5
        '
        Me.rtb5C5.BackColor = System.Drawing.Color.Azure
        Me.rtb5C5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb5C5.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb5C5.Location = New System.Drawing.Point(346, 199)
        Me.rtb5C5.Multiline = False
        Me.rtb5C5.Name = "rtb5C5"
        Me.rtb5C5.Size = New System.Drawing.Size(36, 26)
        Me.rtb5C5.TabIndex = 9
        Me.rtb5C5.Tag = "55"
        Me.rtb5C5.Text = "5C5"
        '
        'rtb6C0
        '
        Me.rtb6C0.BackColor = System.Drawing.Color.Azure
        Me.rtb6C0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb6C0.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb6C0.Location = New System.Drawing.Point(71, 234)
        Me.rtb6C0.Multiline = False
        Me.rtb6C0.Name = "rtb6C0"
        Me.rtb6C0.Size = New System.Drawing.Size(36, 26)
        Me.rtb6C0.TabIndex = 8
        Me.rtb6C0.Tag = "60"
        Me.rtb6C0.Text = "6C0"
        '
        'rtb6C1
        '
        Me.rtb6C1.BackColor = System.Drawing.Color.Azure
        Me.rtb6C1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb6C1.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb6C1.Location = New System.Drawing.Point(121, 234)
        Me.rtb6C1.Multiline = False
        Me.rtb6C1.Name = "rtb6C1"
        Me.rtb6C1.Size = New System.Drawing.Size(36, 26)
        Me.rtb6C1.TabIndex = 7
        Me.rtb6C1.Tag = "61"
        Me.rtb6C1.Text = "6C1"
        '
        'rtb6C2
        '
        Me.rtb6C2.BackColor = System.Drawing.Color.Azure
        Me.rtb6C2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb6C2.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb6C2.Location = New System.Drawing.Point(171, 234)
        Me.rtb6C2.Multiline = False
        Me.rtb6C2.Name = "rtb6C2"
        Me.rtb6C2.Size = New System.Drawing.Size(36, 26)
        Me.rtb6C2.TabIndex = 6
        Me.rtb6C2.Tag = "62"
        Me.rtb6C2.Text = "6C2"
        '
        'rtb6C3
        '
        Me.rtb6C3.BackColor = System.Drawing.Color.Azure
        Me.rtb6C3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb6C3.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb6C3.Location = New System.Drawing.Point(221, 234)
        Me.rtb6C3.Multiline = False
        Me.rtb6C3.Name = "rtb6C3"
        Me.rtb6C3.Size = New System.Drawing.Size(36, 26)
        Me.rtb6C3.TabIndex = 5
        Me.rtb6C3.Tag = "63"
        Me.rtb6C3.Text = "6C3"
        '
        'rtb6C4
        '
        Me.rtb6C4.BackColor = System.Drawing.Color.Azure
        Me.rtb6C4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb6C4.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb6C4.Location = New System.Drawing.Point(271, 234)
        Me.rtb6C4.Multiline = False
        Me.rtb6C4.Name = "rtb6C4"
        Me.rtb6C4.Size = New System.Drawing.Size(36, 26)
        Me.rtb6C4.TabIndex = 4
        Me.rtb6C4.Tag = "64"
        Me.rtb6C4.Text = "6C4"
        '
        'rtb6C5
        '
        Me.rtb6C5.BackColor = System.Drawing.Color.Azure
        Me.rtb6C5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb6C5.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb6C5.Location = New System.Drawing.Point(321, 234)
        Me.rtb6C5.Multiline = False
        Me.rtb6C5.Name = "rtb6C5"
        Me.rtb6C5.Size = New System.Drawing.Size(36, 26)
        Me.rtb6C5.TabIndex = 3
        Me.rtb6C5.Tag = "65"
        Me.rtb6C5.Text = "6C5"
        '
        'rtb1C1
        '
        Me.rtb1C1.BackColor = System.Drawing.Color.Azure
        Me.rtb1C1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb1C1.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb1C1.Location = New System.Drawing.Point(246, 59)
        Me.rtb1C1.Multiline = False
        Me.rtb1C1.Name = "rtb1C1"
        Me.rtb1C1.Size = New System.Drawing.Size(36, 26)
        Me.rtb1C1.TabIndex = 2
        Me.rtb1C1.Tag = "11"
        Me.rtb1C1.Text = "1C1"
        '
        'rtb6C6
        '
        Me.rtb6C6.BackColor = System.Drawing.Color.Azure
        Me.rtb6C6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb6C6.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb6C6.Location = New System.Drawing.Point(371, 234)
        Me.rtb6C6.Multiline = False
        Me.rtb6C6.Name = "rtb6C6"
        Me.rtb6C6.Size = New System.Drawing.Size(36, 26)
        Me.rtb6C6.TabIndex = 1
        Me.rtb6C6.Tag = "66"
        Me.rtb6C6.Text = "6C6"
        '
        'rtb0C0
        '
        Me.rtb0C0.BackColor = System.Drawing.Color.Azure
        Me.rtb0C0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtb0C0.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb0C0.Location = New System.Drawing.Point(221, 24)
        Me.rtb0C0.Multiline = False
        Me.rtb0C0.Name = "rtb0C0"
        Me.rtb0C0.Size = New System.Drawing.Size(36, 26)
        Me.rtb0C0.TabIndex = 0
        Me.rtb0C0.Tag = "00"
        Me.rtb0C0.Text = "0C0"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(12, 269)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(406, 26)
        Me.Label19.TabIndex = 369
        Me.Label19.Text = "Every other element in the row is obtained by adding the two elements above it."
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.UseCompatibleTextRendering = True
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("High Tower Text", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label7.Location = New System.Drawing.Point(18, 205)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(361, 24)
        Me.Label7.TabIndex = 368
        Me.Label7.Text = "Construction"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label7.UseCompatibleTextRendering = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("High Tower Text", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label2.Location = New System.Drawing.Point(18, 346)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(361, 24)
        Me.Label2.TabIndex = 370
        Me.Label2.Text = "Cool Stuff about Pascal's Triangle"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.UseCompatibleTextRendering = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(12, 246)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(194, 23)
        Me.Label3.TabIndex = 372
        Me.Label3.Text = "Each row begins and ends with a 1."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.UseCompatibleTextRendering = True
        '
        'rtbChar1
        '
        Me.rtbChar1.BackColor = System.Drawing.SystemColors.Control
        Me.rtbChar1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbChar1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbChar1.Location = New System.Drawing.Point(18, 393)
        Me.rtbChar1.Name = "rtbChar1"
        Me.rtbChar1.Size = New System.Drawing.Size(187, 33)
        Me.rtbChar1.TabIndex = 373
        Me.rtbChar1.Tag = "80"
        Me.rtbChar1.Text = "Each row contains the coefficients of the expansion of the binomial (a+b)n."
        '
        'rtbChar2
        '
        Me.rtbChar2.BackColor = System.Drawing.SystemColors.Control
        Me.rtbChar2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbChar2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbChar2.Location = New System.Drawing.Point(18, 453)
        Me.rtbChar2.Name = "rtbChar2"
        Me.rtbChar2.Size = New System.Drawing.Size(194, 17)
        Me.rtbChar2.TabIndex = 374
        Me.rtbChar2.Tag = "80"
        Me.rtbChar2.Text = "The sum of the elements in row n is 2n."
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(18, 492)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(187, 45)
        Me.RichTextBox1.TabIndex = 375
        Me.RichTextBox1.Tag = "80"
        Me.RichTextBox1.Text = "In a prime-numbered row, all of the elements in that row (except the 1's) are div" & _
            "isible by that prime number."
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox2.Location = New System.Drawing.Point(18, 547)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(187, 47)
        Me.RichTextBox2.TabIndex = 376
        Me.RichTextBox2.Tag = "80"
        Me.RichTextBox2.Text = "Triangle numbers (1, 3, 6, 10, etc. - think about racking pool balls) are located" & _
            " along the 3rd diagonal."
        '
        'btnSum
        '
        Me.btnSum.Location = New System.Drawing.Point(233, 443)
        Me.btnSum.Name = "btnSum"
        Me.btnSum.Size = New System.Drawing.Size(146, 33)
        Me.btnSum.TabIndex = 377
        Me.btnSum.Text = "Show Sums of Rows"
        Me.btnSum.UseCompatibleTextRendering = True
        Me.btnSum.UseVisualStyleBackColor = True
        '
        'btnPrimeRows
        '
        Me.btnPrimeRows.Location = New System.Drawing.Point(233, 498)
        Me.btnPrimeRows.Name = "btnPrimeRows"
        Me.btnPrimeRows.Size = New System.Drawing.Size(146, 33)
        Me.btnPrimeRows.TabIndex = 382
        Me.btnPrimeRows.Text = "Show Prime Rows"
        Me.btnPrimeRows.UseCompatibleTextRendering = True
        Me.btnPrimeRows.UseVisualStyleBackColor = True
        '
        'btnTriangle
        '
        Me.btnTriangle.Location = New System.Drawing.Point(233, 553)
        Me.btnTriangle.Name = "btnTriangle"
        Me.btnTriangle.Size = New System.Drawing.Size(146, 33)
        Me.btnTriangle.TabIndex = 384
        Me.btnTriangle.Text = "Show Triangle Numbers"
        Me.btnTriangle.UseCompatibleTextRendering = True
        Me.btnTriangle.UseVisualStyleBackColor = True
        '
        'btnOddSquares
        '
        Me.btnOddSquares.Location = New System.Drawing.Point(233, 608)
        Me.btnOddSquares.Name = "btnOddSquares"
        Me.btnOddSquares.Size = New System.Drawing.Size(70, 33)
        Me.btnOddSquares.TabIndex = 387
        Me.btnOddSquares.Text = "Show Odd Squares"
        Me.btnOddSquares.UseCompatibleTextRendering = True
        Me.btnOddSquares.UseVisualStyleBackColor = True
        '
        'RichTextBox3
        '
        Me.RichTextBox3.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox3.Location = New System.Drawing.Point(18, 602)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(187, 45)
        Me.RichTextBox3.TabIndex = 386
        Me.RichTextBox3.Tag = "80"
        Me.RichTextBox3.Text = "Perfect squares (1, 4, 9, 16, 25, etc.) are the sums of adjacent numbers along the" & _
            " 3rd diagonal."
        '
        'btnFibonacci
        '
        Me.btnFibonacci.Location = New System.Drawing.Point(233, 663)
        Me.btnFibonacci.Name = "btnFibonacci"
        Me.btnFibonacci.Size = New System.Drawing.Size(146, 33)
        Me.btnFibonacci.TabIndex = 389
        Me.btnFibonacci.Text = "Show Fibonacci Numbers"
        Me.btnFibonacci.UseCompatibleTextRendering = True
        Me.btnFibonacci.UseVisualStyleBackColor = True
        '
        'RichTextBox4
        '
        Me.RichTextBox4.BackColor = System.Drawing.SystemColors.Control
        Me.RichTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox4.Location = New System.Drawing.Point(18, 657)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.Size = New System.Drawing.Size(187, 45)
        Me.RichTextBox4.TabIndex = 388
        Me.RichTextBox4.Tag = "80"
        Me.RichTextBox4.Text = "Fibonacci Numbers (1, 1, 2, 3, 5, 8, 13, 21, 34, etc.) are the sums of elements in" & _
            " the ""shallow diagonals."""
        '
        'btnBinomialTheorem
        '
        Me.btnBinomialTheorem.Location = New System.Drawing.Point(233, 388)
        Me.btnBinomialTheorem.Name = "btnBinomialTheorem"
        Me.btnBinomialTheorem.Size = New System.Drawing.Size(146, 33)
        Me.btnBinomialTheorem.TabIndex = 390
        Me.btnBinomialTheorem.Text = "Show Triangle as" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Binomial Coefficients"
        Me.btnBinomialTheorem.UseCompatibleTextRendering = True
        Me.btnBinomialTheorem.UseVisualStyleBackColor = True
        '
        'rtbExplain
        '
        Me.rtbExplain.BackColor = System.Drawing.SystemColors.Control
        Me.rtbExplain.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbExplain.Location = New System.Drawing.Point(430, 504)
        Me.rtbExplain.Name = "rtbExplain"
        Me.rtbExplain.Size = New System.Drawing.Size(566, 164)
        Me.rtbExplain.TabIndex = 391
        Me.rtbExplain.Tag = "80"
        Me.rtbExplain.Text = ""
        '
        'btnEvenSquares
        '
        Me.btnEvenSquares.Location = New System.Drawing.Point(309, 608)
        Me.btnEvenSquares.Name = "btnEvenSquares"
        Me.btnEvenSquares.Size = New System.Drawing.Size(70, 33)
        Me.btnEvenSquares.TabIndex = 392
        Me.btnEvenSquares.Text = "Show Even Squares"
        Me.btnEvenSquares.UseCompatibleTextRendering = True
        Me.btnEvenSquares.UseVisualStyleBackColor = True
        '
        'btnUserGuide
        '
        Me.btnUserGuide.Enabled = False
        Me.btnUserGuide.Location = New System.Drawing.Point(233, 31)
        Me.btnUserGuide.Name = "btnUserGuide"
        Me.btnUserGuide.Size = New System.Drawing.Size(160, 24)
        Me.btnUserGuide.TabIndex = 461
        Me.btnUserGuide.Text = "User Guide"
        Me.btnUserGuide.UseCompatibleTextRendering = True
        Me.btnUserGuide.UseVisualStyleBackColor = True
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
        'BT_Pascal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.btnGlossary)
        Me.Controls.Add(Me.btnCloseForm)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnUserGuide)
        Me.Controls.Add(Me.btnEvenSquares)
        Me.Controls.Add(Me.rtbExplain)
        Me.Controls.Add(Me.btnBinomialTheorem)
        Me.Controls.Add(Me.btnFibonacci)
        Me.Controls.Add(Me.RichTextBox4)
        Me.Controls.Add(Me.btnOddSquares)
        Me.Controls.Add(Me.RichTextBox3)
        Me.Controls.Add(Me.btnTriangle)
        Me.Controls.Add(Me.btnPrimeRows)
        Me.Controls.Add(Me.btnSum)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.rtbChar2)
        Me.Controls.Add(Me.rtbChar1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label6)
        Me.Name = "BT_Pascal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Pascal's Triangle"
        Me.Panel1.ResumeLayout(False)
        Me.grpTriangle.ResumeLayout(False)
        Me.grpTriangle.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents grpTriangle As System.Windows.Forms.GroupBox
    Friend WithEvents rtb1C0 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb2C0 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb2C1 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb2C2 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb3C0 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb3C1 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb3C2 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb3C3 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb4C0 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb4C1 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb4C2 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb4C3 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb4C4 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb5C0 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb5C1 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb5C2 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb5C3 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb5C4 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb5C5 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb6C0 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb6C1 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb6C2 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb6C3 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb6C4 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb6C5 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb1C1 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb6C6 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb0C0 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb8C7 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb8C0 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb8C1 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb8C2 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb8C3 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb8C4 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb8C5 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb8C6 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb8C8 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb7C7 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb7C0 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb7C1 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb7C2 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb7C3 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb7C4 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb7C5 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtb7C6 As System.Windows.Forms.RichTextBox
    Friend WithEvents btnShowValues As System.Windows.Forms.Button
    Friend WithEvents btnShowCombos As System.Windows.Forms.Button
    Friend WithEvents lblDecimalExplain As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents rtbChar1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblRow7 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblRow5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblRow3 As System.Windows.Forms.Label
    Friend WithEvents lblRow2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rtbChar2 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents btnSum As System.Windows.Forms.Button
    Friend WithEvents btnPrimeRows As System.Windows.Forms.Button
    Friend WithEvents btnTriangle As System.Windows.Forms.Button
    Friend WithEvents btnOddSquares As System.Windows.Forms.Button
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents btnFibonacci As System.Windows.Forms.Button
    Friend WithEvents RichTextBox4 As System.Windows.Forms.RichTextBox
    Friend WithEvents btnBinomialTheorem As System.Windows.Forms.Button
    Friend WithEvents rtbExplain As System.Windows.Forms.RichTextBox
    Friend WithEvents btnEvenSquares As System.Windows.Forms.Button
    Friend WithEvents RichTextBox5 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnUserGuide As System.Windows.Forms.Button
    Friend WithEvents btnGlossary As System.Windows.Forms.Button
    Friend WithEvents btnCloseForm As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
End Class
