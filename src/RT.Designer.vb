<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RT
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
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnRationalizeDenominator = New System.Windows.Forms.Button()
        Me.btnSimplifyRoot = New System.Windows.Forms.Button()
        Me.btnRootArithmetic = New System.Windows.Forms.Button()
        Me.btnRationalize = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnGlossary = New System.Windows.Forms.Button()
        Me.btnCloseForm = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Cambria", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label4.Location = New System.Drawing.Point(99, 78)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(114, 23)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "Possible Actions"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.UseCompatibleTextRendering = True
        '
        'btnRationalizeDenominator
        '
        Me.btnRationalizeDenominator.Enabled = False
        Me.btnRationalizeDenominator.Location = New System.Drawing.Point(320, 120)
        Me.btnRationalizeDenominator.Name = "btnRationalizeDenominator"
        Me.btnRationalizeDenominator.Size = New System.Drawing.Size(160, 24)
        Me.btnRationalizeDenominator.TabIndex = 28
        Me.btnRationalizeDenominator.Text = "Rationalize a Denominator"
        Me.btnRationalizeDenominator.UseCompatibleTextRendering = True
        Me.btnRationalizeDenominator.UseVisualStyleBackColor = True
        '
        'btnSimplifyRoot
        '
        Me.btnSimplifyRoot.Location = New System.Drawing.Point(80, 120)
        Me.btnSimplifyRoot.Name = "btnSimplifyRoot"
        Me.btnSimplifyRoot.Size = New System.Drawing.Size(160, 24)
        Me.btnSimplifyRoot.TabIndex = 27
        Me.btnSimplifyRoot.Text = "Simplify a Root"
        Me.btnSimplifyRoot.UseCompatibleTextRendering = True
        Me.btnSimplifyRoot.UseVisualStyleBackColor = True
        '
        'btnRootArithmetic
        '
        Me.btnRootArithmetic.Enabled = False
        Me.btnRootArithmetic.Location = New System.Drawing.Point(80, 280)
        Me.btnRootArithmetic.Name = "btnRootArithmetic"
        Me.btnRootArithmetic.Size = New System.Drawing.Size(160, 26)
        Me.btnRootArithmetic.TabIndex = 26
        Me.btnRootArithmetic.Text = "Root Arithmetic"
        Me.btnRootArithmetic.UseCompatibleTextRendering = True
        Me.btnRootArithmetic.UseVisualStyleBackColor = True
        '
        'btnRationalize
        '
        Me.btnRationalize.Location = New System.Drawing.Point(535, 85)
        Me.btnRationalize.Name = "btnRationalize"
        Me.btnRationalize.Size = New System.Drawing.Size(160, 24)
        Me.btnRationalize.TabIndex = 28
        Me.btnRationalize.Text = "Rationalize a Denominator"
        Me.btnRationalize.UseCompatibleTextRendering = True
        Me.btnRationalize.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("High Tower Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(38, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(184, 24)
        Me.Label1.TabIndex = 104
        Me.Label1.Text = "Roots and Radicals"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.UseCompatibleTextRendering = True
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(80, 150)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(160, 32)
        Me.Label5.TabIndex = 126
        Me.Label5.Text = "Simplify a square root, a cube root, or a 4th root."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.UseCompatibleTextRendering = True
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(320, 150)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 70)
        Me.Label2.TabIndex = 127
        Me.Label2.Text = "Rationalize the denominator of a radical expression.  The denominator may be a s" & _
    "ingle root, a sum of roots, or a difference of roots."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.UseCompatibleTextRendering = True
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(80, 310)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 32)
        Me.Label3.TabIndex = 128
        Me.Label3.Text = "Add, subtract, multiply or divide radical expressions."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.UseCompatibleTextRendering = True
        '
        'btnGlossary
        '
        Me.btnGlossary.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGlossary.Location = New System.Drawing.Point(787, 685)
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
        'RT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.btnGlossary)
        Me.Controls.Add(Me.btnCloseForm)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnRationalizeDenominator)
        Me.Controls.Add(Me.btnSimplifyRoot)
        Me.Controls.Add(Me.btnRootArithmetic)
        Me.Name = "RT"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Roots and Radicals"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnRationalizeDenominator As System.Windows.Forms.Button
    Friend WithEvents btnSimplifyRoot As System.Windows.Forms.Button
    Friend WithEvents btnRootArithmetic As System.Windows.Forms.Button
    Friend WithEvents btnRationalize As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnGlossary As System.Windows.Forms.Button
    Friend WithEvents btnCloseForm As System.Windows.Forms.Button
End Class
