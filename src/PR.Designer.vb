<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PR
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
        Me.btnPrimeFactorization = New System.Windows.Forms.Button()
        Me.btnGeneratePrimes = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnGetPrimes = New System.Windows.Forms.Button()
        Me.btnPrimeDensityFunction = New System.Windows.Forms.Button()
        Me.btnTwinPrimes = New System.Windows.Forms.Button()
        Me.btnMersenne = New System.Windows.Forms.Button()
        Me.btnFermat = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btnGlossary = New System.Windows.Forms.Button()
        Me.btnCloseForm = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label4.Location = New System.Drawing.Point(78, 103)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(129, 24)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "Possible Actions"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.UseCompatibleTextRendering = True
        '
        'btnPrimeFactorization
        '
        Me.btnPrimeFactorization.Location = New System.Drawing.Point(382, 142)
        Me.btnPrimeFactorization.Name = "btnPrimeFactorization"
        Me.btnPrimeFactorization.Size = New System.Drawing.Size(160, 24)
        Me.btnPrimeFactorization.TabIndex = 25
        Me.btnPrimeFactorization.Text = "Factorization"
        Me.btnPrimeFactorization.UseCompatibleTextRendering = True
        Me.btnPrimeFactorization.UseVisualStyleBackColor = True
        '
        'btnGeneratePrimes
        '
        Me.btnGeneratePrimes.Location = New System.Drawing.Point(99, 671)
        Me.btnGeneratePrimes.Name = "btnGeneratePrimes"
        Me.btnGeneratePrimes.Size = New System.Drawing.Size(160, 24)
        Me.btnGeneratePrimes.TabIndex = 24
        Me.btnGeneratePrimes.Text = "Generate Primes"
        Me.btnGeneratePrimes.UseCompatibleTextRendering = True
        Me.btnGeneratePrimes.UseVisualStyleBackColor = True
        Me.btnGeneratePrimes.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("High Tower Text", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label2.Location = New System.Drawing.Point(78, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(143, 28)
        Me.Label2.TabIndex = 119
        Me.Label2.Text = "Prime Numbers"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.UseCompatibleTextRendering = True
        '
        'btnGetPrimes
        '
        Me.btnGetPrimes.Location = New System.Drawing.Point(99, 142)
        Me.btnGetPrimes.Name = "btnGetPrimes"
        Me.btnGetPrimes.Size = New System.Drawing.Size(160, 24)
        Me.btnGetPrimes.TabIndex = 120
        Me.btnGetPrimes.Text = "Find Primes"
        Me.btnGetPrimes.UseCompatibleTextRendering = True
        Me.btnGetPrimes.UseVisualStyleBackColor = True
        '
        'btnPrimeDensityFunction
        '
        Me.btnPrimeDensityFunction.Location = New System.Drawing.Point(382, 242)
        Me.btnPrimeDensityFunction.Name = "btnPrimeDensityFunction"
        Me.btnPrimeDensityFunction.Size = New System.Drawing.Size(160, 24)
        Me.btnPrimeDensityFunction.TabIndex = 121
        Me.btnPrimeDensityFunction.Text = "Pi(n) Function"
        Me.btnPrimeDensityFunction.UseCompatibleTextRendering = True
        Me.btnPrimeDensityFunction.UseVisualStyleBackColor = True
        '
        'btnTwinPrimes
        '
        Me.btnTwinPrimes.Location = New System.Drawing.Point(99, 242)
        Me.btnTwinPrimes.Name = "btnTwinPrimes"
        Me.btnTwinPrimes.Size = New System.Drawing.Size(160, 24)
        Me.btnTwinPrimes.TabIndex = 122
        Me.btnTwinPrimes.Text = "Twin Primes"
        Me.btnTwinPrimes.UseCompatibleTextRendering = True
        Me.btnTwinPrimes.UseVisualStyleBackColor = True
        '
        'btnMersenne
        '
        Me.btnMersenne.Location = New System.Drawing.Point(99, 342)
        Me.btnMersenne.Name = "btnMersenne"
        Me.btnMersenne.Size = New System.Drawing.Size(160, 24)
        Me.btnMersenne.TabIndex = 123
        Me.btnMersenne.Text = "Mersenne Primes"
        Me.btnMersenne.UseCompatibleTextRendering = True
        Me.btnMersenne.UseVisualStyleBackColor = True
        '
        'btnFermat
        '
        Me.btnFermat.Enabled = False
        Me.btnFermat.Location = New System.Drawing.Point(99, 442)
        Me.btnFermat.Name = "btnFermat"
        Me.btnFermat.Size = New System.Drawing.Size(160, 24)
        Me.btnFermat.TabIndex = 124
        Me.btnFermat.Text = "Fermat Primes"
        Me.btnFermat.UseCompatibleTextRendering = True
        Me.btnFermat.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(120, 169)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(117, 17)
        Me.Label5.TabIndex = 125
        Me.Label5.Text = "Find a range of primes"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.UseCompatibleTextRendering = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(120, 186)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 17)
        Me.Label1.TabIndex = 126
        Me.Label1.Text = "Test a value to see if it is prime"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.UseCompatibleTextRendering = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(120, 203)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(146, 17)
        Me.Label3.TabIndex = 127
        Me.Label3.Text = "View the prime density chart"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.UseCompatibleTextRendering = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(120, 269)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(140, 17)
        Me.Label6.TabIndex = 128
        Me.Label6.Text = "Find a range of twin primes"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.UseCompatibleTextRendering = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(120, 286)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(196, 17)
        Me.Label7.TabIndex = 129
        Me.Label7.Text = "Note: the difference of twin primes is 2"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.UseCompatibleTextRendering = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(403, 269)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(193, 17)
        Me.Label8.TabIndex = 130
        Me.Label8.Text = "Work with the prime counting function"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.UseCompatibleTextRendering = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(403, 169)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(219, 17)
        Me.Label9.TabIndex = 131
        Me.Label9.Text = "Factor a number into its prime components"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.UseCompatibleTextRendering = True
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(403, 286)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(193, 32)
        Me.Label10.TabIndex = 132
        Me.Label10.Text = "Approximate the number of primes below a threshold number"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.UseCompatibleTextRendering = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(120, 386)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(122, 17)
        Me.Label11.TabIndex = 134
        Me.Label11.Text = "Find ""Perfect Numbers"""
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.UseCompatibleTextRendering = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(120, 369)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(118, 17)
        Me.Label12.TabIndex = 133
        Me.Label12.Text = "Find Mersenne Primes"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.UseCompatibleTextRendering = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(120, 486)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(180, 17)
        Me.Label13.TabIndex = 136
        Me.Label13.Text = "Prime number generating functions"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.UseCompatibleTextRendering = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(120, 469)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(103, 17)
        Me.Label14.TabIndex = 135
        Me.Label14.Text = "Find Fermat Primes"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.UseCompatibleTextRendering = True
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
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(403, 186)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(168, 17)
        Me.Label15.TabIndex = 466
        Me.Label15.Text = "Get all of the factors of a number"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.UseCompatibleTextRendering = True
        '
        'PR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.btnGlossary)
        Me.Controls.Add(Me.btnCloseForm)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.btnFermat)
        Me.Controls.Add(Me.btnMersenne)
        Me.Controls.Add(Me.btnTwinPrimes)
        Me.Controls.Add(Me.btnPrimeDensityFunction)
        Me.Controls.Add(Me.btnGetPrimes)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnPrimeFactorization)
        Me.Controls.Add(Me.btnGeneratePrimes)
        Me.Name = "PR"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Prime Numbers"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnPrimeFactorization As System.Windows.Forms.Button
    Friend WithEvents btnGeneratePrimes As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnGetPrimes As System.Windows.Forms.Button
    Friend WithEvents btnPrimeDensityFunction As System.Windows.Forms.Button
    Friend WithEvents btnTwinPrimes As System.Windows.Forms.Button
    Friend WithEvents btnMersenne As System.Windows.Forms.Button
    Friend WithEvents btnFermat As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents btnGlossary As System.Windows.Forms.Button
    Friend WithEvents btnCloseForm As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label

End Class
