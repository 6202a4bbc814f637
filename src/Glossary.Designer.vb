<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Glossary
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
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnCloseForm = New System.Windows.Forms.Button()
        Me.btnGlossary2 = New System.Windows.Forms.Button()
        Me.btnGlossary1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Palatino Linotype", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label8.Location = New System.Drawing.Point(18, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(86, 32)
        Me.Label8.TabIndex = 572
        Me.Label8.Text = "Glossary"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label8.UseCompatibleTextRendering = True
        '
        'btnCloseForm
        '
        Me.btnCloseForm.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCloseForm.Location = New System.Drawing.Point(302, 155)
        Me.btnCloseForm.Name = "btnCloseForm"
        Me.btnCloseForm.Size = New System.Drawing.Size(91, 33)
        Me.btnCloseForm.TabIndex = 571
        Me.btnCloseForm.Text = "Close"
        Me.btnCloseForm.UseCompatibleTextRendering = True
        Me.btnCloseForm.UseVisualStyleBackColor = True
        '
        'btnGlossary2
        '
        Me.btnGlossary2.Location = New System.Drawing.Point(177, 79)
        Me.btnGlossary2.Name = "btnGlossary2"
        Me.btnGlossary2.Size = New System.Drawing.Size(113, 33)
        Me.btnGlossary2.TabIndex = 803
        Me.btnGlossary2.Text = "M - Z"
        Me.btnGlossary2.UseCompatibleTextRendering = True
        Me.btnGlossary2.UseVisualStyleBackColor = True
        '
        'btnGlossary1
        '
        Me.btnGlossary1.Location = New System.Drawing.Point(45, 79)
        Me.btnGlossary1.Name = "btnGlossary1"
        Me.btnGlossary1.Size = New System.Drawing.Size(113, 33)
        Me.btnGlossary1.TabIndex = 804
        Me.btnGlossary1.Text = "A - L"
        Me.btnGlossary1.UseCompatibleTextRendering = True
        Me.btnGlossary1.UseVisualStyleBackColor = True
        '
        'Glossary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(405, 200)
        Me.Controls.Add(Me.btnGlossary1)
        Me.Controls.Add(Me.btnGlossary2)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btnCloseForm)
        Me.Name = "Glossary"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Glossary"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnCloseForm As System.Windows.Forms.Button
    Friend WithEvents btnGlossary2 As System.Windows.Forms.Button
    Friend WithEvents btnGlossary1 As System.Windows.Forms.Button
End Class
