<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EN_PEMDAS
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EN_PEMDAS))
        Me.pnlLeft = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblDecimalExplain = New System.Windows.Forms.Label()
        Me.txtDecimals = New System.Windows.Forms.TextBox()
        Me.lblDecimals = New System.Windows.Forms.Label()
        Me.rtbMnemonic = New SelectSafeRichTextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.btnUserGuide = New System.Windows.Forms.Button()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.radDecimals = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.radFractions = New System.Windows.Forms.RadioButton()
        Me.btnProceed = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnResetExpression = New System.Windows.Forms.Button()
        Me.pnlCenter = New System.Windows.Forms.Panel()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblMult = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblEnterABC = New System.Windows.Forms.Label()
        Me.txtOriginal = New System.Windows.Forms.TextBox()
        Me.rtbResults = New SelectSafeRichTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.rtbP = New SelectSafeRichTextBox()
        Me.rtbS = New SelectSafeRichTextBox()
        Me.rtbA = New SelectSafeRichTextBox()
        Me.rtbD = New SelectSafeRichTextBox()
        Me.rtbM = New SelectSafeRichTextBox()
        Me.rtbE = New SelectSafeRichTextBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblExample = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.btnGlossary = New System.Windows.Forms.Button()
        Me.btnCloseForm = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.pnlLeft.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.pnlCenter.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlLeft
        '
        Me.pnlLeft.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlLeft.Controls.Add(Me.GroupBox1)
        Me.pnlLeft.Controls.Add(Me.rtbMnemonic)
        Me.pnlLeft.Controls.Add(Me.Label29)
        Me.pnlLeft.Controls.Add(Me.Label28)
        Me.pnlLeft.Controls.Add(Me.btnUserGuide)
        Me.pnlLeft.Controls.Add(Me.Label30)
        Me.pnlLeft.Controls.Add(Me.Label1)
        Me.pnlLeft.Controls.Add(Me.Label5)
        Me.pnlLeft.Controls.Add(Me.GroupBox2)
        Me.pnlLeft.Location = New System.Drawing.Point(14, 12)
        Me.pnlLeft.Name = "pnlLeft"
        Me.pnlLeft.Size = New System.Drawing.Size(242, 706)
        Me.pnlLeft.TabIndex = 317
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblDecimalExplain)
        Me.GroupBox1.Controls.Add(Me.txtDecimals)
        Me.GroupBox1.Controls.Add(Me.lblDecimals)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 599)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(212, 100)
        Me.GroupBox1.TabIndex = 145
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.UseCompatibleTextRendering = True
        '
        'lblDecimalExplain
        '
        Me.lblDecimalExplain.ForeColor = System.Drawing.Color.Black
        Me.lblDecimalExplain.Location = New System.Drawing.Point(77, 65)
        Me.lblDecimalExplain.Name = "lblDecimalExplain"
        Me.lblDecimalExplain.Size = New System.Drawing.Size(121, 29)
        Me.lblDecimalExplain.TabIndex = 111
        Me.lblDecimalExplain.Text = "Enter value above.  Default = 2 decimals."
        Me.lblDecimalExplain.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDecimalExplain.UseCompatibleTextRendering = True
        '
        'txtDecimals
        '
        Me.txtDecimals.ForeColor = System.Drawing.Color.Red
        Me.txtDecimals.Location = New System.Drawing.Point(138, 27)
        Me.txtDecimals.Name = "txtDecimals"
        Me.txtDecimals.Size = New System.Drawing.Size(32, 20)
        Me.txtDecimals.TabIndex = 28
        Me.txtDecimals.Text = "2"
        Me.txtDecimals.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblDecimals
        '
        Me.lblDecimals.Font = New System.Drawing.Font("Cambria", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDecimals.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblDecimals.Location = New System.Drawing.Point(15, 12)
        Me.lblDecimals.Name = "lblDecimals"
        Me.lblDecimals.Size = New System.Drawing.Size(115, 50)
        Me.lblDecimals.TabIndex = 27
        Me.lblDecimals.Text = "Number of Decimals to Show in Calculations:"
        Me.lblDecimals.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDecimals.UseCompatibleTextRendering = True
        '
        'rtbMnemonic
        '
        Me.rtbMnemonic.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbMnemonic.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbMnemonic.Location = New System.Drawing.Point(56, 382)
        Me.rtbMnemonic.Name = "rtbMnemonic"
        Me.rtbMnemonic.ReadOnly = True
        Me.rtbMnemonic.Size = New System.Drawing.Size(125, 43)
        Me.rtbMnemonic.TabIndex = 466
        Me.rtbMnemonic.Text = "Please Excuse My Dear Aunt Sally"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(44, 341)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(150, 35)
        Me.Label29.TabIndex = 465
        Me.Label29.Text = "A mnemonic device for remembering PEMDAS is:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label29.UseCompatibleTextRendering = True
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("High Tower Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label28.Location = New System.Drawing.Point(13, 317)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(212, 24)
        Me.Label28.TabIndex = 464
        Me.Label28.Text = "Remembering PEMDAS"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label28.UseCompatibleTextRendering = True
        '
        'btnUserGuide
        '
        Me.btnUserGuide.Enabled = False
        Me.btnUserGuide.Location = New System.Drawing.Point(34, 214)
        Me.btnUserGuide.Name = "btnUserGuide"
        Me.btnUserGuide.Size = New System.Drawing.Size(160, 24)
        Me.btnUserGuide.TabIndex = 463
        Me.btnUserGuide.Text = "User Guide"
        Me.btnUserGuide.UseCompatibleTextRendering = True
        Me.btnUserGuide.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("High Tower Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label30.Location = New System.Drawing.Point(13, 57)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(212, 29)
        Me.Label30.TabIndex = 146
        Me.Label30.Text = "Evaluating an Expression"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label30.UseCompatibleTextRendering = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("High Tower Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(13, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(212, 42)
        Me.Label1.TabIndex = 145
        Me.Label1.Text = "Order of Operations"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.UseCompatibleTextRendering = True
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(28, 108)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(183, 78)
        Me.Label5.TabIndex = 24
        Me.Label5.Text = "This module allows you to evaluate an expression using the mathematical ""order of" &
    " operations""."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.UseCompatibleTextRendering = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.radDecimals)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.radFractions)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 492)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(212, 106)
        Me.GroupBox2.TabIndex = 144
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.UseCompatibleTextRendering = True
        '
        'radDecimals
        '
        Me.radDecimals.AutoSize = True
        Me.radDecimals.Location = New System.Drawing.Point(37, 80)
        Me.radDecimals.Name = "radDecimals"
        Me.radDecimals.Size = New System.Drawing.Size(63, 18)
        Me.radDecimals.TabIndex = 106
        Me.radDecimals.TabStop = True
        Me.radDecimals.Text = "Decimal"
        Me.radDecimals.UseCompatibleTextRendering = True
        Me.radDecimals.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Cambria", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label2.Location = New System.Drawing.Point(15, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(183, 33)
        Me.Label2.TabIndex = 110
        Me.Label2.Text = "Show the final result as a fractions or as a decimal?"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.UseCompatibleTextRendering = True
        '
        'radFractions
        '
        Me.radFractions.AutoSize = True
        Me.radFractions.Location = New System.Drawing.Point(37, 56)
        Me.radFractions.Name = "radFractions"
        Me.radFractions.Size = New System.Drawing.Size(63, 18)
        Me.radFractions.TabIndex = 0
        Me.radFractions.TabStop = True
        Me.radFractions.Text = "Fraction"
        Me.radFractions.UseCompatibleTextRendering = True
        Me.radFractions.UseVisualStyleBackColor = True
        '
        'btnProceed
        '
        Me.btnProceed.Location = New System.Drawing.Point(205, 89)
        Me.btnProceed.Name = "btnProceed"
        Me.btnProceed.Size = New System.Drawing.Size(282, 24)
        Me.btnProceed.TabIndex = 162
        Me.btnProceed.Text = "Proceed"
        Me.btnProceed.UseCompatibleTextRendering = True
        Me.btnProceed.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label6.Location = New System.Drawing.Point(12, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(240, 23)
        Me.Label6.TabIndex = 161
        Me.Label6.Text = "Enter Expression to be Evaluated"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.UseCompatibleTextRendering = True
        '
        'btnResetExpression
        '
        Me.btnResetExpression.Location = New System.Drawing.Point(93, 89)
        Me.btnResetExpression.Name = "btnResetExpression"
        Me.btnResetExpression.Size = New System.Drawing.Size(106, 24)
        Me.btnResetExpression.TabIndex = 6
        Me.btnResetExpression.Text = "Reset Expression"
        Me.btnResetExpression.UseCompatibleTextRendering = True
        Me.btnResetExpression.UseVisualStyleBackColor = True
        '
        'pnlCenter
        '
        Me.pnlCenter.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlCenter.Controls.Add(Me.Label31)
        Me.pnlCenter.Controls.Add(Me.Label9)
        Me.pnlCenter.Controls.Add(Me.Label11)
        Me.pnlCenter.Controls.Add(Me.Label12)
        Me.pnlCenter.Controls.Add(Me.Label10)
        Me.pnlCenter.Controls.Add(Me.lblMult)
        Me.pnlCenter.Controls.Add(Me.Label8)
        Me.pnlCenter.Controls.Add(Me.Label7)
        Me.pnlCenter.Controls.Add(Me.Label3)
        Me.pnlCenter.Controls.Add(Me.btnProceed)
        Me.pnlCenter.Controls.Add(Me.Label6)
        Me.pnlCenter.Controls.Add(Me.Label4)
        Me.pnlCenter.Controls.Add(Me.lblEnterABC)
        Me.pnlCenter.Controls.Add(Me.txtOriginal)
        Me.pnlCenter.Controls.Add(Me.btnResetExpression)
        Me.pnlCenter.Location = New System.Drawing.Point(262, 12)
        Me.pnlCenter.Name = "pnlCenter"
        Me.pnlCenter.Size = New System.Drawing.Size(731, 169)
        Me.pnlCenter.TabIndex = 318
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(73, 118)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(221, 19)
        Me.Label31.TabIndex = 323
        Me.Label31.Text = "Put negative exponents in parentheses."
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label31.UseCompatibleTextRendering = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(73, 137)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(438, 19)
        Me.Label9.TabIndex = 322
        Me.Label9.Text = "Example of an acceptable expression:  4 1/2 -  -6/3^2 * (28 - 2^(-2) - (2-5)) + 1" &
    "/2"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.UseCompatibleTextRendering = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(535, 137)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(114, 20)
        Me.Label11.TabIndex = 320
        Me.Label11.Text = """ - "" for subtraction"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label11.UseCompatibleTextRendering = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(535, 117)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(99, 20)
        Me.Label12.TabIndex = 321
        Me.Label12.Text = """ + "" for addition"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label12.UseCompatibleTextRendering = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(535, 97)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(93, 20)
        Me.Label10.TabIndex = 167
        Me.Label10.Text = """ / "" for division"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label10.UseCompatibleTextRendering = True
        '
        'lblMult
        '
        Me.lblMult.AutoSize = True
        Me.lblMult.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMult.ForeColor = System.Drawing.Color.Black
        Me.lblMult.Location = New System.Drawing.Point(535, 77)
        Me.lblMult.Name = "lblMult"
        Me.lblMult.Size = New System.Drawing.Size(170, 20)
        Me.lblMult.TabIndex = 166
        Me.lblMult.Text = """ * "" or "" x "" for multiplication"
        Me.lblMult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMult.UseCompatibleTextRendering = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(535, 57)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(112, 20)
        Me.Label8.TabIndex = 165
        Me.Label8.Text = """ ^ "" for exponents"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label8.UseCompatibleTextRendering = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(535, 37)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(148, 20)
        Me.Label7.TabIndex = 164
        Me.Label7.Text = """("" or "")"" for parentheses"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label7.UseCompatibleTextRendering = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(509, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(150, 20)
        Me.Label3.TabIndex = 163
        Me.Label3.Text = "Use any of the following:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.UseCompatibleTextRendering = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(93, 65)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(394, 17)
        Me.Label4.TabIndex = 158
        Me.Label4.Text = "Enter numbers as integers, decimals, fractions or mixed numbers"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.UseCompatibleTextRendering = True
        '
        'lblEnterABC
        '
        Me.lblEnterABC.AutoSize = True
        Me.lblEnterABC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterABC.ForeColor = System.Drawing.Color.Black
        Me.lblEnterABC.Location = New System.Drawing.Point(18, 42)
        Me.lblEnterABC.Name = "lblEnterABC"
        Me.lblEnterABC.Size = New System.Drawing.Size(69, 19)
        Me.lblEnterABC.TabIndex = 5
        Me.lblEnterABC.Text = "Expression:"
        Me.lblEnterABC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEnterABC.UseCompatibleTextRendering = True
        '
        'txtOriginal
        '
        Me.txtOriginal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOriginal.ForeColor = System.Drawing.Color.Red
        Me.txtOriginal.Location = New System.Drawing.Point(93, 41)
        Me.txtOriginal.Name = "txtOriginal"
        Me.txtOriginal.Size = New System.Drawing.Size(394, 21)
        Me.txtOriginal.TabIndex = 8
        Me.txtOriginal.Text = " 4 1/2 -  -6/3^2 * (28 - 2^2 - (2-5)) + 1/2"
        Me.txtOriginal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rtbResults
        '
        Me.rtbResults.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbResults.Location = New System.Drawing.Point(570, 187)
        Me.rtbResults.Name = "rtbResults"
        Me.rtbResults.ReadOnly = True
        Me.rtbResults.Size = New System.Drawing.Size(423, 476)
        Me.rtbResults.TabIndex = 320
        Me.rtbResults.Text = ""
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("High Tower Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label13.Location = New System.Drawing.Point(262, 191)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(148, 24)
        Me.Label13.TabIndex = 321
        Me.Label13.Text = "What is PEMDAS?"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label13.UseCompatibleTextRendering = True
        '
        'rtbP
        '
        Me.rtbP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbP.Location = New System.Drawing.Point(282, 218)
        Me.rtbP.Name = "rtbP"
        Me.rtbP.ReadOnly = True
        Me.rtbP.Size = New System.Drawing.Size(115, 22)
        Me.rtbP.TabIndex = 322
        Me.rtbP.Text = "P  parentheses"
        '
        'rtbS
        '
        Me.rtbS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbS.Location = New System.Drawing.Point(282, 343)
        Me.rtbS.Name = "rtbS"
        Me.rtbS.ReadOnly = True
        Me.rtbS.Size = New System.Drawing.Size(115, 22)
        Me.rtbS.TabIndex = 323
        Me.rtbS.Text = "S  subtraction"
        '
        'rtbA
        '
        Me.rtbA.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbA.Location = New System.Drawing.Point(282, 318)
        Me.rtbA.Name = "rtbA"
        Me.rtbA.ReadOnly = True
        Me.rtbA.Size = New System.Drawing.Size(115, 22)
        Me.rtbA.TabIndex = 324
        Me.rtbA.Text = "A  addition"
        '
        'rtbD
        '
        Me.rtbD.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbD.Location = New System.Drawing.Point(282, 293)
        Me.rtbD.Name = "rtbD"
        Me.rtbD.ReadOnly = True
        Me.rtbD.Size = New System.Drawing.Size(115, 22)
        Me.rtbD.TabIndex = 325
        Me.rtbD.Text = "D  division"
        '
        'rtbM
        '
        Me.rtbM.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbM.Location = New System.Drawing.Point(282, 268)
        Me.rtbM.Name = "rtbM"
        Me.rtbM.ReadOnly = True
        Me.rtbM.Size = New System.Drawing.Size(115, 22)
        Me.rtbM.TabIndex = 326
        Me.rtbM.Text = "M  multiplication"
        '
        'rtbE
        '
        Me.rtbE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbE.Location = New System.Drawing.Point(282, 243)
        Me.rtbE.Name = "rtbE"
        Me.rtbE.ReadOnly = True
        Me.rtbE.Size = New System.Drawing.Size(115, 22)
        Me.rtbE.TabIndex = 327
        Me.rtbE.Text = "E  exponents"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(393, 271)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(16, 39)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 330
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(393, 323)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(16, 39)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 331
        Me.PictureBox4.TabStop = False
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(276, 412)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(240, 27)
        Me.Label14.TabIndex = 332
        Me.Label14.Text = "They are considered the same for purposes of order, and are performed from left t" &
    "o right."
        Me.Label14.UseCompatibleTextRendering = True
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(418, 273)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(125, 39)
        Me.Label16.TabIndex = 334
        Me.Label16.Text = "Multiplication and division are equivalent in order (see below)."
        Me.Label16.UseCompatibleTextRendering = True
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(418, 323)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(117, 39)
        Me.Label17.TabIndex = 335
        Me.Label17.Text = "Addition and sub-traction are equivalent in order (see below)."
        Me.Label17.UseCompatibleTextRendering = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("High Tower Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label18.Location = New System.Drawing.Point(366, 601)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(31, 117)
        Me.Label18.TabIndex = 336
        Me.Label18.Text = "P" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "M" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "D" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "S"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.UseCompatibleTextRendering = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("High Tower Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label19.Location = New System.Drawing.Point(465, 619)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(44, 80)
        Me.Label19.TabIndex = 337
        Me.Label19.Text = "P" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "AS"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.UseCompatibleTextRendering = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(276, 445)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(51, 17)
        Me.Label20.TabIndex = 338
        Me.Label20.Text = "Example:"
        Me.Label20.UseCompatibleTextRendering = True
        '
        'lblExample
        '
        Me.lblExample.AutoSize = True
        Me.lblExample.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExample.ForeColor = System.Drawing.Color.Black
        Me.lblExample.Location = New System.Drawing.Point(300, 462)
        Me.lblExample.Name = "lblExample"
        Me.lblExample.Size = New System.Drawing.Size(209, 17)
        Me.lblExample.TabIndex = 339
        Me.lblExample.Text = "8 / 2 x 4  =  4 x 4  =  16  ( not:  8 / 8  =  1 )"
        Me.lblExample.UseCompatibleTextRendering = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(276, 390)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(273, 21)
        Me.Label24.TabIndex = 342
        Me.Label24.Text = "Multiplication does NOT come before division."
        Me.Label24.UseCompatibleTextRendering = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(276, 494)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(259, 21)
        Me.Label15.TabIndex = 346
        Me.Label15.Text = "Addition does NOT come before subtraction."
        Me.Label15.UseCompatibleTextRendering = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(300, 566)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(231, 17)
        Me.Label22.TabIndex = 345
        Me.Label22.Text = "12 - 5 + 6  =  7 + 6  =  13  ( not:  12 - 11  =  1 )"
        Me.Label22.UseCompatibleTextRendering = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(276, 549)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(51, 17)
        Me.Label23.TabIndex = 344
        Me.Label23.Text = "Example:"
        Me.Label23.UseCompatibleTextRendering = True
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(276, 516)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(240, 27)
        Me.Label25.TabIndex = 343
        Me.Label25.Text = "They are considered the same for purposes of order, and are performed from left t" &
    "o right."
        Me.Label25.UseCompatibleTextRendering = True
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(277, 628)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(69, 64)
        Me.Label26.TabIndex = 347
        Me.Label26.Text = "Therefore, it may be better to think of:"
        Me.Label26.UseCompatibleTextRendering = True
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(416, 652)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(23, 20)
        Me.Label27.TabIndex = 348
        Me.Label27.Text = "as:"
        Me.Label27.UseCompatibleTextRendering = True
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
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Silver
        Me.Label40.Location = New System.Drawing.Point(277, 593)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(266, 1)
        Me.Label40.TabIndex = 589
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Silver
        Me.Label21.Location = New System.Drawing.Point(277, 379)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(266, 1)
        Me.Label21.TabIndex = 590
        '
        'EN_PEMDAS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.btnGlossary)
        Me.Controls.Add(Me.btnCloseForm)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.lblExample)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.rtbE)
        Me.Controls.Add(Me.rtbM)
        Me.Controls.Add(Me.rtbD)
        Me.Controls.Add(Me.rtbA)
        Me.Controls.Add(Me.rtbS)
        Me.Controls.Add(Me.rtbP)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.rtbResults)
        Me.Controls.Add(Me.pnlLeft)
        Me.Controls.Add(Me.pnlCenter)
        Me.Name = "EN_PEMDAS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Order of Operations (PEMDAS)"
        Me.pnlLeft.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.pnlCenter.ResumeLayout(False)
        Me.pnlCenter.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlLeft As System.Windows.Forms.Panel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDecimalExplain As System.Windows.Forms.Label
    Friend WithEvents radDecimals As System.Windows.Forms.RadioButton
    Friend WithEvents txtDecimals As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblDecimals As System.Windows.Forms.Label
    Friend WithEvents radFractions As System.Windows.Forms.RadioButton
    Friend WithEvents btnProceed As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnResetExpression As System.Windows.Forms.Button
    Friend WithEvents pnlCenter As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblEnterABC As System.Windows.Forms.Label
    Friend WithEvents txtOriginal As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblMult As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents rtbResults As System.Windows.Forms.RichTextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents rtbP As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbS As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbA As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbD As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbM As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbE As System.Windows.Forms.RichTextBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lblExample As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents rtbMnemonic As System.Windows.Forms.RichTextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents btnUserGuide As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnGlossary As System.Windows.Forms.Button
    Friend WithEvents btnCloseForm As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents Label40 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label31 As Label
End Class
