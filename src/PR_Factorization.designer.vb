<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PR_Factorization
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.radCommaNo = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.radCommaYes = New System.Windows.Forms.RadioButton()
        Me.lblMaxValue = New System.Windows.Forms.Label()
        Me.txtStartingValue = New System.Windows.Forms.TextBox()
        Me.btnGo = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.rtbPrimeFactorization = New SelectSafeRichTextBox()
        Me.btnGlossary = New System.Windows.Forms.Button()
        Me.btnCloseForm = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.rtbAllFactors = New SelectSafeRichTextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnUserGuide = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.lblMaxValue)
        Me.Panel1.Controls.Add(Me.txtStartingValue)
        Me.Panel1.Controls.Add(Me.btnGo)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(486, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(510, 145)
        Me.Panel1.TabIndex = 138
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(172, 51)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(99, 55)
        Me.Label6.TabIndex = 144
        Me.Label6.Text = "You may enter the number with or without commas."
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.UseCompatibleTextRendering = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.radCommaNo)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.radCommaYes)
        Me.GroupBox2.Location = New System.Drawing.Point(296, 7)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(186, 89)
        Me.GroupBox2.TabIndex = 143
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
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(15, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(154, 43)
        Me.Label3.TabIndex = 110
        Me.Label3.Text = "Do you  want the results shown to be formatted with commas?"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.UseCompatibleTextRendering = True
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
        'lblMaxValue
        '
        Me.lblMaxValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxValue.ForeColor = System.Drawing.Color.Black
        Me.lblMaxValue.Location = New System.Drawing.Point(24, 97)
        Me.lblMaxValue.Name = "lblMaxValue"
        Me.lblMaxValue.Size = New System.Drawing.Size(140, 36)
        Me.lblMaxValue.TabIndex = 109
        Me.lblMaxValue.Text = "Maximum value is" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1,001,000,250,000"
        Me.lblMaxValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMaxValue.UseCompatibleTextRendering = True
        '
        'txtStartingValue
        '
        Me.txtStartingValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStartingValue.ForeColor = System.Drawing.Color.Red
        Me.txtStartingValue.Location = New System.Drawing.Point(24, 68)
        Me.txtStartingValue.Name = "txtStartingValue"
        Me.txtStartingValue.Size = New System.Drawing.Size(140, 22)
        Me.txtStartingValue.TabIndex = 107
        Me.txtStartingValue.Text = "Enter Value"
        Me.txtStartingValue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnGo
        '
        Me.btnGo.Location = New System.Drawing.Point(296, 102)
        Me.btnGo.Name = "btnGo"
        Me.btnGo.Size = New System.Drawing.Size(186, 35)
        Me.btnGo.TabIndex = 106
        Me.btnGo.Text = "Go"
        Me.btnGo.UseCompatibleTextRendering = True
        Me.btnGo.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(18, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(152, 39)
        Me.Label2.TabIndex = 104
        Me.Label2.Text = "What is the number that you wish to factor?"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.UseCompatibleTextRendering = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("High Tower Text", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label4.Location = New System.Drawing.Point(24, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(181, 24)
        Me.Label4.TabIndex = 103
        Me.Label4.Text = "Factorization"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.UseCompatibleTextRendering = True
        '
        'rtbPrimeFactorization
        '
        Me.rtbPrimeFactorization.BackColor = System.Drawing.Color.White
        Me.rtbPrimeFactorization.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbPrimeFactorization.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbPrimeFactorization.ForeColor = System.Drawing.Color.Black
        Me.rtbPrimeFactorization.Location = New System.Drawing.Point(13, 14)
        Me.rtbPrimeFactorization.Name = "rtbPrimeFactorization"
        Me.rtbPrimeFactorization.ReadOnly = True
        Me.rtbPrimeFactorization.Size = New System.Drawing.Size(964, 192)
        Me.rtbPrimeFactorization.TabIndex = 141
        Me.rtbPrimeFactorization.Text = ""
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("High Tower Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(12, 163)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(149, 24)
        Me.Label1.TabIndex = 466
        Me.Label1.Text = "Prime Factorization"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.UseCompatibleTextRendering = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("High Tower Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label5.Location = New System.Drawing.Point(12, 421)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(86, 24)
        Me.Label5.TabIndex = 468
        Me.Label5.Text = "All Factors"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.UseCompatibleTextRendering = True
        '
        'rtbAllFactors
        '
        Me.rtbAllFactors.BackColor = System.Drawing.Color.White
        Me.rtbAllFactors.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbAllFactors.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbAllFactors.ForeColor = System.Drawing.Color.Black
        Me.rtbAllFactors.Location = New System.Drawing.Point(13, 14)
        Me.rtbAllFactors.Name = "rtbAllFactors"
        Me.rtbAllFactors.ReadOnly = True
        Me.rtbAllFactors.Size = New System.Drawing.Size(964, 192)
        Me.rtbAllFactors.TabIndex = 467
        Me.rtbAllFactors.Text = ""
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.rtbPrimeFactorization)
        Me.Panel2.Location = New System.Drawing.Point(8, 190)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(984, 213)
        Me.Panel2.TabIndex = 469
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.rtbAllFactors)
        Me.Panel3.Location = New System.Drawing.Point(8, 448)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(984, 213)
        Me.Panel3.TabIndex = 470
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(24, 65)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(181, 63)
        Me.Label7.TabIndex = 471
        Me.Label7.Text = "Every number has a unique prime factorization.  You can find it using this module" & _
            "."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label7.UseCompatibleTextRendering = True
        '
        'btnUserGuide
        '
        Me.btnUserGuide.Enabled = False
        Me.btnUserGuide.Location = New System.Drawing.Point(264, 81)
        Me.btnUserGuide.Name = "btnUserGuide"
        Me.btnUserGuide.Size = New System.Drawing.Size(160, 24)
        Me.btnUserGuide.TabIndex = 472
        Me.btnUserGuide.Text = "User Guide"
        Me.btnUserGuide.UseCompatibleTextRendering = True
        Me.btnUserGuide.UseVisualStyleBackColor = True
        '
        'PR_Factorization
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.btnUserGuide)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnGlossary)
        Me.Controls.Add(Me.btnCloseForm)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "PR_Factorization"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Prime Factorization"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnGo As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtStartingValue As System.Windows.Forms.TextBox
    Friend WithEvents lblMaxValue As System.Windows.Forms.Label
    Friend WithEvents rtbPrimeFactorization As System.Windows.Forms.RichTextBox
    Friend WithEvents btnGlossary As System.Windows.Forms.Button
    Friend WithEvents btnCloseForm As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents rtbAllFactors As System.Windows.Forms.RichTextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents radCommaNo As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents radCommaYes As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnUserGuide As System.Windows.Forms.Button
End Class
