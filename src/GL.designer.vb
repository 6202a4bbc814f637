<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GL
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
        Me.btnUserGuide = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtInput = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.radCommaNo = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.radCommaYes = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.radBoth = New System.Windows.Forms.RadioButton()
        Me.radLCM = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.radGCF = New System.Windows.Forms.RadioButton()
        Me.btnGo = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblWhichOne = New System.Windows.Forms.Label()
        Me.rtbResults = New SelectSafeRichTextBox()
        Me.btnGlossary = New System.Windows.Forms.Button()
        Me.btnCloseForm = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.btnUserGuide)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.btnGo)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(743, 245)
        Me.Panel1.TabIndex = 139
        '
        'btnUserGuide
        '
        Me.btnUserGuide.Enabled = False
        Me.btnUserGuide.Location = New System.Drawing.Point(234, 11)
        Me.btnUserGuide.Name = "btnUserGuide"
        Me.btnUserGuide.Size = New System.Drawing.Size(160, 24)
        Me.btnUserGuide.TabIndex = 461
        Me.btnUserGuide.Text = "User Guide"
        Me.btnUserGuide.UseCompatibleTextRendering = True
        Me.btnUserGuide.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.txtInput)
        Me.GroupBox3.Location = New System.Drawing.Point(14, 133)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(580, 89)
        Me.GroupBox3.TabIndex = 144
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.UseCompatibleTextRendering = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(6, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(374, 17)
        Me.Label6.TabIndex = 105
        Me.Label6.Text = "Enter the numbers you wish to use, separated by commas (ex: 28, 49, 70)"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.UseCompatibleTextRendering = True
        '
        'txtInput
        '
        Me.txtInput.ForeColor = System.Drawing.Color.Red
        Me.txtInput.Location = New System.Drawing.Point(6, 48)
        Me.txtInput.Name = "txtInput"
        Me.txtInput.Size = New System.Drawing.Size(568, 20)
        Me.txtInput.TabIndex = 107
        Me.txtInput.Text = "Enter Values"
        Me.txtInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.radCommaNo)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.radCommaYes)
        Me.GroupBox2.Location = New System.Drawing.Point(523, 38)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(196, 89)
        Me.GroupBox2.TabIndex = 143
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.UseCompatibleTextRendering = True
        '
        'radCommaNo
        '
        Me.radCommaNo.AutoSize = True
        Me.radCommaNo.Location = New System.Drawing.Point(108, 62)
        Me.radCommaNo.Name = "radCommaNo"
        Me.radCommaNo.Size = New System.Drawing.Size(37, 18)
        Me.radCommaNo.TabIndex = 106
        Me.radCommaNo.TabStop = True
        Me.radCommaNo.Text = "No"
        Me.radCommaNo.UseCompatibleTextRendering = True
        Me.radCommaNo.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(28, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(135, 43)
        Me.Label1.TabIndex = 110
        Me.Label1.Text = "Do you  want the numbers shown to be formatted with commas?"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.UseCompatibleTextRendering = True
        '
        'radCommaYes
        '
        Me.radCommaYes.AutoSize = True
        Me.radCommaYes.Location = New System.Drawing.Point(46, 62)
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
        Me.GroupBox1.Controls.Add(Me.radBoth)
        Me.GroupBox1.Controls.Add(Me.radLCM)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.radGCF)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 38)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(445, 89)
        Me.GroupBox1.TabIndex = 140
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.UseCompatibleTextRendering = True
        '
        'radBoth
        '
        Me.radBoth.AutoSize = True
        Me.radBoth.Location = New System.Drawing.Point(161, 62)
        Me.radBoth.Name = "radBoth"
        Me.radBoth.Size = New System.Drawing.Size(45, 18)
        Me.radBoth.TabIndex = 145
        Me.radBoth.TabStop = True
        Me.radBoth.Text = "Both"
        Me.radBoth.UseCompatibleTextRendering = True
        Me.radBoth.UseVisualStyleBackColor = True
        '
        'radLCM
        '
        Me.radLCM.AutoSize = True
        Me.radLCM.Location = New System.Drawing.Point(161, 38)
        Me.radLCM.Name = "radLCM"
        Me.radLCM.Size = New System.Drawing.Size(141, 18)
        Me.radLCM.TabIndex = 106
        Me.radLCM.TabStop = True
        Me.radLCM.Text = "Least Common Multiple"
        Me.radLCM.UseCompatibleTextRendering = True
        Me.radLCM.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(6, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(133, 17)
        Me.Label5.TabIndex = 105
        Me.Label5.Text = "What do you wish to find?"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.UseCompatibleTextRendering = True
        '
        'radGCF
        '
        Me.radGCF.AutoSize = True
        Me.radGCF.Location = New System.Drawing.Point(161, 14)
        Me.radGCF.Name = "radGCF"
        Me.radGCF.Size = New System.Drawing.Size(150, 18)
        Me.radGCF.TabIndex = 0
        Me.radGCF.TabStop = True
        Me.radGCF.Text = "Greatest Common Factor"
        Me.radGCF.UseCompatibleTextRendering = True
        Me.radGCF.UseVisualStyleBackColor = True
        '
        'btnGo
        '
        Me.btnGo.Location = New System.Drawing.Point(628, 148)
        Me.btnGo.Name = "btnGo"
        Me.btnGo.Size = New System.Drawing.Size(75, 55)
        Me.btnGo.TabIndex = 106
        Me.btnGo.Text = "Go"
        Me.btnGo.UseCompatibleTextRendering = True
        Me.btnGo.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("High Tower Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label4.Location = New System.Drawing.Point(30, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(184, 24)
        Me.Label4.TabIndex = 103
        Me.Label4.Text = "GCF and LCM"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.UseCompatibleTextRendering = True
        '
        'lblWhichOne
        '
        Me.lblWhichOne.AutoSize = True
        Me.lblWhichOne.Font = New System.Drawing.Font("Cambria", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWhichOne.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblWhichOne.Location = New System.Drawing.Point(28, 270)
        Me.lblWhichOne.Name = "lblWhichOne"
        Me.lblWhichOne.Size = New System.Drawing.Size(145, 19)
        Me.lblWhichOne.TabIndex = 143
        Me.lblWhichOne.Text = "Greatest Common Factor"
        Me.lblWhichOne.UseCompatibleTextRendering = True
        '
        'rtbResults
        '
        Me.rtbResults.Location = New System.Drawing.Point(12, 292)
        Me.rtbResults.Name = "rtbResults"
        Me.rtbResults.ReadOnly = True
        Me.rtbResults.Size = New System.Drawing.Size(984, 426)
        Me.rtbResults.TabIndex = 144
        Me.rtbResults.Text = ""
        '
        'btnGlossary
        '
        Me.btnGlossary.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGlossary.Location = New System.Drawing.Point(905, 147)
        Me.btnGlossary.Name = "btnGlossary"
        Me.btnGlossary.Size = New System.Drawing.Size(91, 33)
        Me.btnGlossary.TabIndex = 465
        Me.btnGlossary.Text = "Glossary"
        Me.btnGlossary.UseCompatibleTextRendering = True
        Me.btnGlossary.UseVisualStyleBackColor = True
        '
        'btnCloseForm
        '
        Me.btnCloseForm.Location = New System.Drawing.Point(905, 241)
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
        Me.btnPrint.Location = New System.Drawing.Point(905, 194)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(91, 33)
        Me.btnPrint.TabIndex = 464
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseCompatibleTextRendering = True
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'GL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.btnGlossary)
        Me.Controls.Add(Me.btnCloseForm)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.rtbResults)
        Me.Controls.Add(Me.lblWhichOne)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "GL"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Greatest Common Factor and Least Common Multiple"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnGo As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents radLCM As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents radGCF As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents radCommaNo As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents radCommaYes As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtInput As System.Windows.Forms.TextBox
    Friend WithEvents lblWhichOne As System.Windows.Forms.Label
    Friend WithEvents radBoth As System.Windows.Forms.RadioButton
    Friend WithEvents rtbResults As System.Windows.Forms.RichTextBox
    Friend WithEvents btnUserGuide As System.Windows.Forms.Button
    Friend WithEvents btnGlossary As System.Windows.Forms.Button
    Friend WithEvents btnCloseForm As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
End Class
