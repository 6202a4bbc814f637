<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RT_SimplifyRoot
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
        Me.lblFinalResult = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblCollectionLine = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtTest = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.radFourthRoot = New System.Windows.Forms.RadioButton()
        Me.radCubeRoot = New System.Windows.Forms.RadioButton()
        Me.radSquareRoot = New System.Windows.Forms.RadioButton()
        Me.btnGo = New System.Windows.Forms.Button()
        Me.txtRadicand = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pnlPrimeFactors = New System.Windows.Forms.Panel()
        Me.rtbStep1 = New System.Windows.Forms.RichTextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblOutsideRadical = New System.Windows.Forms.Label()
        Me.btnGlossary = New System.Windows.Forms.Button()
        Me.btnCloseForm = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnUserGuide = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.pnlPrimeFactors.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblFinalResult
        '
        Me.lblFinalResult.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFinalResult.ForeColor = System.Drawing.Color.Black
        Me.lblFinalResult.Location = New System.Drawing.Point(3, 216)
        Me.lblFinalResult.Name = "lblFinalResult"
        Me.lblFinalResult.Size = New System.Drawing.Size(509, 40)
        Me.lblFinalResult.TabIndex = 136
        Me.lblFinalResult.Tag = ""
        Me.lblFinalResult.Text = "Final Result Line"
        Me.lblFinalResult.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblFinalResult.UseCompatibleTextRendering = True
        '
        'Label17
        '
        Me.Label17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.Font = New System.Drawing.Font("Cambria", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label17.Location = New System.Drawing.Point(3, 186)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(509, 20)
        Me.Label17.TabIndex = 135
        Me.Label17.Tag = ""
        Me.Label17.Text = "Step 4: Multiply Remaing Components"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label17.UseCompatibleTextRendering = True
        '
        'Label19
        '
        Me.Label19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.Font = New System.Drawing.Font("Cambria", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label19.Location = New System.Drawing.Point(3, 100)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(509, 20)
        Me.Label19.TabIndex = 133
        Me.Label19.Tag = ""
        Me.Label19.Text = "Step 3: Pull Factors Outside Radical"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label19.UseCompatibleTextRendering = True
        '
        'lblCollectionLine
        '
        Me.lblCollectionLine.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCollectionLine.ForeColor = System.Drawing.Color.Black
        Me.lblCollectionLine.Location = New System.Drawing.Point(3, 40)
        Me.lblCollectionLine.Name = "lblCollectionLine"
        Me.lblCollectionLine.Size = New System.Drawing.Size(509, 40)
        Me.lblCollectionLine.TabIndex = 131
        Me.lblCollectionLine.Tag = ""
        Me.lblCollectionLine.Text = "Collection Line"
        Me.lblCollectionLine.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblCollectionLine.UseCompatibleTextRendering = True
        '
        'Label22
        '
        Me.Label22.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.Font = New System.Drawing.Font("Cambria", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label22.Location = New System.Drawing.Point(3, 10)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(509, 20)
        Me.Label22.TabIndex = 130
        Me.Label22.Text = "Step 2: Group Like Factors"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label22.UseCompatibleTextRendering = True
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Cambria", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label3.Location = New System.Drawing.Point(3, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(479, 20)
        Me.Label3.TabIndex = 118
        Me.Label3.Text = "Step 1: Find the Prime Factorization of your number"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.UseCompatibleTextRendering = True
        '
        'txtTest
        '
        Me.txtTest.Location = New System.Drawing.Point(482, 640)
        Me.txtTest.Multiline = True
        Me.txtTest.Name = "txtTest"
        Me.txtTest.Size = New System.Drawing.Size(93, 80)
        Me.txtTest.TabIndex = 117
        Me.txtTest.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.btnUserGuide)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.radFourthRoot)
        Me.Panel1.Controls.Add(Me.radCubeRoot)
        Me.Panel1.Controls.Add(Me.radSquareRoot)
        Me.Panel1.Controls.Add(Me.btnGo)
        Me.Panel1.Controls.Add(Me.txtRadicand)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Location = New System.Drawing.Point(10, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(981, 109)
        Me.Panel1.TabIndex = 137
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(288, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(133, 60)
        Me.Label1.TabIndex = 110
        Me.Label1.Text = "Value entered must be at least 2, and cannot exceed 10,021,811,881."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.UseCompatibleTextRendering = True
        '
        'radFourthRoot
        '
        Me.radFourthRoot.AutoSize = True
        Me.radFourthRoot.Location = New System.Drawing.Point(507, 77)
        Me.radFourthRoot.Name = "radFourthRoot"
        Me.radFourthRoot.Size = New System.Drawing.Size(82, 18)
        Me.radFourthRoot.TabIndex = 109
        Me.radFourthRoot.TabStop = True
        Me.radFourthRoot.Text = "Fourth Root"
        Me.radFourthRoot.UseCompatibleTextRendering = True
        Me.radFourthRoot.UseVisualStyleBackColor = True
        '
        'radCubeRoot
        '
        Me.radCubeRoot.AutoSize = True
        Me.radCubeRoot.Location = New System.Drawing.Point(507, 53)
        Me.radCubeRoot.Name = "radCubeRoot"
        Me.radCubeRoot.Size = New System.Drawing.Size(76, 18)
        Me.radCubeRoot.TabIndex = 108
        Me.radCubeRoot.TabStop = True
        Me.radCubeRoot.Text = "Cube Root"
        Me.radCubeRoot.UseCompatibleTextRendering = True
        Me.radCubeRoot.UseVisualStyleBackColor = True
        '
        'radSquareRoot
        '
        Me.radSquareRoot.AutoSize = True
        Me.radSquareRoot.Location = New System.Drawing.Point(507, 29)
        Me.radSquareRoot.Name = "radSquareRoot"
        Me.radSquareRoot.Size = New System.Drawing.Size(86, 18)
        Me.radSquareRoot.TabIndex = 107
        Me.radSquareRoot.TabStop = True
        Me.radSquareRoot.Text = "Square Root"
        Me.radSquareRoot.UseCompatibleTextRendering = True
        Me.radSquareRoot.UseVisualStyleBackColor = True
        '
        'btnGo
        '
        Me.btnGo.Location = New System.Drawing.Point(682, 35)
        Me.btnGo.Name = "btnGo"
        Me.btnGo.Size = New System.Drawing.Size(75, 55)
        Me.btnGo.TabIndex = 106
        Me.btnGo.Text = "Go"
        Me.btnGo.UseCompatibleTextRendering = True
        Me.btnGo.UseVisualStyleBackColor = True
        '
        'txtRadicand
        '
        Me.txtRadicand.ForeColor = System.Drawing.Color.Red
        Me.txtRadicand.Location = New System.Drawing.Point(153, 56)
        Me.txtRadicand.Name = "txtRadicand"
        Me.txtRadicand.Size = New System.Drawing.Size(129, 20)
        Me.txtRadicand.TabIndex = 105
        Me.txtRadicand.Text = "Enter Value"
        Me.txtRadicand.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(14, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(133, 60)
        Me.Label2.TabIndex = 104
        Me.Label2.Text = "What is the number for which you wish to simplify a root?"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.UseCompatibleTextRendering = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("High Tower Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label4.Location = New System.Drawing.Point(91, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(123, 24)
        Me.Label4.TabIndex = 103
        Me.Label4.Text = "Simplify a Root"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.UseCompatibleTextRendering = True
        '
        'pnlPrimeFactors
        '
        Me.pnlPrimeFactors.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlPrimeFactors.Controls.Add(Me.rtbStep1)
        Me.pnlPrimeFactors.Controls.Add(Me.Label3)
        Me.pnlPrimeFactors.Location = New System.Drawing.Point(10, 127)
        Me.pnlPrimeFactors.Name = "pnlPrimeFactors"
        Me.pnlPrimeFactors.Size = New System.Drawing.Size(465, 591)
        Me.pnlPrimeFactors.TabIndex = 138
        '
        'rtbStep1
        '
        Me.rtbStep1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.rtbStep1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbStep1.Location = New System.Drawing.Point(3, 40)
        Me.rtbStep1.Name = "rtbStep1"
        Me.rtbStep1.Size = New System.Drawing.Size(456, 551)
        Me.rtbStep1.TabIndex = 130
        Me.rtbStep1.Text = "Step 1 Rich Text Box"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.lblOutsideRadical)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.lblCollectionLine)
        Me.Panel2.Controls.Add(Me.lblFinalResult)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Location = New System.Drawing.Point(477, 127)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(519, 300)
        Me.Panel2.TabIndex = 139
        '
        'lblOutsideRadical
        '
        Me.lblOutsideRadical.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOutsideRadical.ForeColor = System.Drawing.Color.Black
        Me.lblOutsideRadical.Location = New System.Drawing.Point(3, 126)
        Me.lblOutsideRadical.Name = "lblOutsideRadical"
        Me.lblOutsideRadical.Size = New System.Drawing.Size(509, 40)
        Me.lblOutsideRadical.TabIndex = 137
        Me.lblOutsideRadical.Tag = ""
        Me.lblOutsideRadical.Text = "Pull Outside Radical Line"
        Me.lblOutsideRadical.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblOutsideRadical.UseCompatibleTextRendering = True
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
        'btnUserGuide
        '
        Me.btnUserGuide.Enabled = False
        Me.btnUserGuide.Location = New System.Drawing.Point(271, 12)
        Me.btnUserGuide.Name = "btnUserGuide"
        Me.btnUserGuide.Size = New System.Drawing.Size(160, 24)
        Me.btnUserGuide.TabIndex = 462
        Me.btnUserGuide.Text = "User Guide"
        Me.btnUserGuide.UseCompatibleTextRendering = True
        Me.btnUserGuide.UseVisualStyleBackColor = True
        '
        'RT_SimplifyRoot
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.btnGlossary)
        Me.Controls.Add(Me.btnCloseForm)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.txtTest)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.pnlPrimeFactors)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "RT_SimplifyRoot"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Simplify a Root"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlPrimeFactors.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblFinalResult As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblCollectionLine As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtTest As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtRadicand As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents radFourthRoot As System.Windows.Forms.RadioButton
    Friend WithEvents radCubeRoot As System.Windows.Forms.RadioButton
    Friend WithEvents radSquareRoot As System.Windows.Forms.RadioButton
    Friend WithEvents btnGo As System.Windows.Forms.Button
    Friend WithEvents pnlPrimeFactors As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblOutsideRadical As System.Windows.Forms.Label
    Friend WithEvents rtbStep1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnGlossary As System.Windows.Forms.Button
    Friend WithEvents btnCloseForm As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnUserGuide As System.Windows.Forms.Button
End Class
