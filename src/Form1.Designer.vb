<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblActions = New System.Windows.Forms.Label()
        Me.btnPR = New System.Windows.Forms.Button()
        Me.lblPR = New System.Windows.Forms.Label()
        Me.btnRT = New System.Windows.Forms.Button()
        Me.lblRT = New System.Windows.Forms.Label()
        Me.btnBT_Pascal = New System.Windows.Forms.Button()
        Me.lblBT_Pascal = New System.Windows.Forms.Label()
        Me.btnEN_PEMDAS = New System.Windows.Forms.Button()
        Me.lblEN_PEMDAS = New System.Windows.Forms.Label()
        Me.btnGL = New System.Windows.Forms.Button()
        Me.lblGL = New System.Windows.Forms.Label()
        Me.btnNT_Divisibility = New System.Windows.Forms.Button()
        Me.lblNT_Divisibility = New System.Windows.Forms.Label()
        Me.btnPDF_FractionOperations = New System.Windows.Forms.Button()
        Me.lblPDF_FractionOperations = New System.Windows.Forms.Label()
        Me.btnPDF_ConversionTable = New System.Windows.Forms.Button()
        Me.lblPDF_ConversionTable = New System.Windows.Forms.Label()
        Me.btnGlossary = New System.Windows.Forms.Button()
        Me.lblGlossary = New System.Windows.Forms.Label()
        Me.btnCredits = New System.Windows.Forms.Button()
        Me.lblCredits = New System.Windows.Forms.Label()
        Me.btnCloseForm = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("High Tower Text", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblTitle.Location = New System.Drawing.Point(78, 48)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "Basic Algebra"
        Me.lblTitle.UseCompatibleTextRendering = True
        '
        'lblActions
        '
        Me.lblActions.AutoSize = True
        Me.lblActions.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActions.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblActions.Location = New System.Drawing.Point(78, 103)
        Me.lblActions.Name = "lblActions"
        Me.lblActions.TabIndex = 1
        Me.lblActions.Text = "Possible Actions"
        Me.lblActions.UseCompatibleTextRendering = True
        '
        'btnPR
        '
        Me.btnPR.Location = New System.Drawing.Point(99, 142)
        Me.btnPR.Name = "btnPR"
        Me.btnPR.Size = New System.Drawing.Size(320, 24)
        Me.btnPR.TabIndex = 2
        Me.btnPR.Text = "Prime Numbers"
        Me.btnPR.UseCompatibleTextRendering = True
        Me.btnPR.UseVisualStyleBackColor = True
        '
        'lblPR
        '
        Me.lblPR.AutoSize = True
        Me.lblPR.ForeColor = System.Drawing.Color.Black
        Me.lblPR.Location = New System.Drawing.Point(120, 169)
        Me.lblPR.Name = "lblPR"
        Me.lblPR.TabIndex = 3
        Me.lblPR.Text = "Find, test and factor prime numbers"
        Me.lblPR.UseCompatibleTextRendering = True
        '
        'btnRT
        '
        Me.btnRT.Location = New System.Drawing.Point(99, 242)
        Me.btnRT.Name = "btnRT"
        Me.btnRT.Size = New System.Drawing.Size(320, 24)
        Me.btnRT.TabIndex = 4
        Me.btnRT.Text = "Roots and Radicals"
        Me.btnRT.UseCompatibleTextRendering = True
        Me.btnRT.UseVisualStyleBackColor = True
        '
        'lblRT
        '
        Me.lblRT.AutoSize = True
        Me.lblRT.ForeColor = System.Drawing.Color.Black
        Me.lblRT.Location = New System.Drawing.Point(120, 269)
        Me.lblRT.Name = "lblRT"
        Me.lblRT.TabIndex = 5
        Me.lblRT.Text = "Simplify square, cube and fourth roots"
        Me.lblRT.UseCompatibleTextRendering = True
        '
        'btnBT_Pascal
        '
        Me.btnBT_Pascal.Location = New System.Drawing.Point(99, 342)
        Me.btnBT_Pascal.Name = "btnBT_Pascal"
        Me.btnBT_Pascal.Size = New System.Drawing.Size(320, 24)
        Me.btnBT_Pascal.TabIndex = 6
        Me.btnBT_Pascal.Text = "Pascal's Triangle"
        Me.btnBT_Pascal.UseCompatibleTextRendering = True
        Me.btnBT_Pascal.UseVisualStyleBackColor = True
        '
        'lblBT_Pascal
        '
        Me.lblBT_Pascal.AutoSize = True
        Me.lblBT_Pascal.ForeColor = System.Drawing.Color.Black
        Me.lblBT_Pascal.Location = New System.Drawing.Point(120, 369)
        Me.lblBT_Pascal.Name = "lblBT_Pascal"
        Me.lblBT_Pascal.TabIndex = 7
        Me.lblBT_Pascal.Text = "Explore the binomial coefficients"
        Me.lblBT_Pascal.UseCompatibleTextRendering = True
        '
        'btnEN_PEMDAS
        '
        Me.btnEN_PEMDAS.Location = New System.Drawing.Point(99, 442)
        Me.btnEN_PEMDAS.Name = "btnEN_PEMDAS"
        Me.btnEN_PEMDAS.Size = New System.Drawing.Size(320, 24)
        Me.btnEN_PEMDAS.TabIndex = 8
        Me.btnEN_PEMDAS.Text = "Order of Operations (PEMDAS)"
        Me.btnEN_PEMDAS.UseCompatibleTextRendering = True
        Me.btnEN_PEMDAS.UseVisualStyleBackColor = True
        '
        'lblEN_PEMDAS
        '
        Me.lblEN_PEMDAS.AutoSize = True
        Me.lblEN_PEMDAS.ForeColor = System.Drawing.Color.Black
        Me.lblEN_PEMDAS.Location = New System.Drawing.Point(120, 469)
        Me.lblEN_PEMDAS.Name = "lblEN_PEMDAS"
        Me.lblEN_PEMDAS.TabIndex = 9
        Me.lblEN_PEMDAS.Text = "Evaluate an expression step by step"
        Me.lblEN_PEMDAS.UseCompatibleTextRendering = True
        '
        'btnGL
        '
        Me.btnGL.Location = New System.Drawing.Point(99, 542)
        Me.btnGL.Name = "btnGL"
        Me.btnGL.Size = New System.Drawing.Size(320, 24)
        Me.btnGL.TabIndex = 10
        Me.btnGL.Text = "Greatest Common Factor and Least Common Multiple"
        Me.btnGL.UseCompatibleTextRendering = True
        Me.btnGL.UseVisualStyleBackColor = True
        '
        'lblGL
        '
        Me.lblGL.AutoSize = True
        Me.lblGL.ForeColor = System.Drawing.Color.Black
        Me.lblGL.Location = New System.Drawing.Point(120, 569)
        Me.lblGL.Name = "lblGL"
        Me.lblGL.TabIndex = 11
        Me.lblGL.Text = "Find the GCF and LCM of a list of numbers"
        Me.lblGL.UseCompatibleTextRendering = True
        '
        'btnNT_Divisibility
        '
        Me.btnNT_Divisibility.Location = New System.Drawing.Point(500, 142)
        Me.btnNT_Divisibility.Name = "btnNT_Divisibility"
        Me.btnNT_Divisibility.Size = New System.Drawing.Size(320, 24)
        Me.btnNT_Divisibility.TabIndex = 12
        Me.btnNT_Divisibility.Text = "Divisibility Tests for Positive Integers"
        Me.btnNT_Divisibility.UseCompatibleTextRendering = True
        Me.btnNT_Divisibility.UseVisualStyleBackColor = True
        '
        'lblNT_Divisibility
        '
        Me.lblNT_Divisibility.AutoSize = True
        Me.lblNT_Divisibility.ForeColor = System.Drawing.Color.Black
        Me.lblNT_Divisibility.Location = New System.Drawing.Point(521, 169)
        Me.lblNT_Divisibility.Name = "lblNT_Divisibility"
        Me.lblNT_Divisibility.TabIndex = 13
        Me.lblNT_Divisibility.Text = "Test a number for divisibility by 2 to 20"
        Me.lblNT_Divisibility.UseCompatibleTextRendering = True
        '
        'btnPDF_FractionOperations
        '
        Me.btnPDF_FractionOperations.Location = New System.Drawing.Point(500, 242)
        Me.btnPDF_FractionOperations.Name = "btnPDF_FractionOperations"
        Me.btnPDF_FractionOperations.Size = New System.Drawing.Size(320, 24)
        Me.btnPDF_FractionOperations.TabIndex = 14
        Me.btnPDF_FractionOperations.Text = "Operations with Fractions"
        Me.btnPDF_FractionOperations.UseCompatibleTextRendering = True
        Me.btnPDF_FractionOperations.UseVisualStyleBackColor = True
        '
        'lblPDF_FractionOperations
        '
        Me.lblPDF_FractionOperations.AutoSize = True
        Me.lblPDF_FractionOperations.ForeColor = System.Drawing.Color.Black
        Me.lblPDF_FractionOperations.Location = New System.Drawing.Point(521, 269)
        Me.lblPDF_FractionOperations.Name = "lblPDF_FractionOperations"
        Me.lblPDF_FractionOperations.TabIndex = 15
        Me.lblPDF_FractionOperations.Text = "Add, subtract, multiply and divide fractions"
        Me.lblPDF_FractionOperations.UseCompatibleTextRendering = True
        '
        'btnPDF_ConversionTable
        '
        Me.btnPDF_ConversionTable.Location = New System.Drawing.Point(500, 342)
        Me.btnPDF_ConversionTable.Name = "btnPDF_ConversionTable"
        Me.btnPDF_ConversionTable.Size = New System.Drawing.Size(320, 24)
        Me.btnPDF_ConversionTable.TabIndex = 16
        Me.btnPDF_ConversionTable.Text = "Conversion Table"
        Me.btnPDF_ConversionTable.UseCompatibleTextRendering = True
        Me.btnPDF_ConversionTable.UseVisualStyleBackColor = True
        '
        'lblPDF_ConversionTable
        '
        Me.lblPDF_ConversionTable.AutoSize = True
        Me.lblPDF_ConversionTable.ForeColor = System.Drawing.Color.Black
        Me.lblPDF_ConversionTable.Location = New System.Drawing.Point(521, 369)
        Me.lblPDF_ConversionTable.Name = "lblPDF_ConversionTable"
        Me.lblPDF_ConversionTable.TabIndex = 17
        Me.lblPDF_ConversionTable.Text = "Common fractions as decimals and percents"
        Me.lblPDF_ConversionTable.UseCompatibleTextRendering = True
        '
        'btnGlossary
        '
        Me.btnGlossary.Location = New System.Drawing.Point(500, 442)
        Me.btnGlossary.Name = "btnGlossary"
        Me.btnGlossary.Size = New System.Drawing.Size(320, 24)
        Me.btnGlossary.TabIndex = 18
        Me.btnGlossary.Text = "Glossary"
        Me.btnGlossary.UseCompatibleTextRendering = True
        Me.btnGlossary.UseVisualStyleBackColor = True
        '
        'lblGlossary
        '
        Me.lblGlossary.AutoSize = True
        Me.lblGlossary.ForeColor = System.Drawing.Color.Black
        Me.lblGlossary.Location = New System.Drawing.Point(521, 469)
        Me.lblGlossary.Name = "lblGlossary"
        Me.lblGlossary.TabIndex = 19
        Me.lblGlossary.Text = "Definitions of terms from A to Z"
        Me.lblGlossary.UseCompatibleTextRendering = True
        '
        'btnCredits
        '
        Me.btnCredits.Location = New System.Drawing.Point(500, 542)
        Me.btnCredits.Name = "btnCredits"
        Me.btnCredits.Size = New System.Drawing.Size(320, 24)
        Me.btnCredits.TabIndex = 20
        Me.btnCredits.Text = "Credits"
        Me.btnCredits.UseCompatibleTextRendering = True
        Me.btnCredits.UseVisualStyleBackColor = True
        '
        'lblCredits
        '
        Me.lblCredits.AutoSize = True
        Me.lblCredits.ForeColor = System.Drawing.Color.Black
        Me.lblCredits.Location = New System.Drawing.Point(521, 569)
        Me.lblCredits.Name = "lblCredits"
        Me.lblCredits.TabIndex = 21
        Me.lblCredits.Text = "Who made this program"
        Me.lblCredits.UseCompatibleTextRendering = True
        '
        'btnCloseForm
        '
        Me.btnCloseForm.Location = New System.Drawing.Point(905, 685)
        Me.btnCloseForm.Name = "btnCloseForm"
        Me.btnCloseForm.Size = New System.Drawing.Size(91, 33)
        Me.btnCloseForm.TabIndex = 30
        Me.btnCloseForm.Text = "Close"
        Me.btnCloseForm.UseCompatibleTextRendering = True
        Me.btnCloseForm.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.lblActions)
        Me.Controls.Add(Me.btnPR)
        Me.Controls.Add(Me.lblPR)
        Me.Controls.Add(Me.btnRT)
        Me.Controls.Add(Me.lblRT)
        Me.Controls.Add(Me.btnBT_Pascal)
        Me.Controls.Add(Me.lblBT_Pascal)
        Me.Controls.Add(Me.btnEN_PEMDAS)
        Me.Controls.Add(Me.lblEN_PEMDAS)
        Me.Controls.Add(Me.btnGL)
        Me.Controls.Add(Me.lblGL)
        Me.Controls.Add(Me.btnNT_Divisibility)
        Me.Controls.Add(Me.lblNT_Divisibility)
        Me.Controls.Add(Me.btnPDF_FractionOperations)
        Me.Controls.Add(Me.lblPDF_FractionOperations)
        Me.Controls.Add(Me.btnPDF_ConversionTable)
        Me.Controls.Add(Me.lblPDF_ConversionTable)
        Me.Controls.Add(Me.btnGlossary)
        Me.Controls.Add(Me.lblGlossary)
        Me.Controls.Add(Me.btnCredits)
        Me.Controls.Add(Me.lblCredits)
        Me.Controls.Add(Me.btnCloseForm)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Basic Algebra"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblActions As System.Windows.Forms.Label
    Friend WithEvents btnPR As System.Windows.Forms.Button
    Friend WithEvents lblPR As System.Windows.Forms.Label
    Friend WithEvents btnRT As System.Windows.Forms.Button
    Friend WithEvents lblRT As System.Windows.Forms.Label
    Friend WithEvents btnBT_Pascal As System.Windows.Forms.Button
    Friend WithEvents lblBT_Pascal As System.Windows.Forms.Label
    Friend WithEvents btnEN_PEMDAS As System.Windows.Forms.Button
    Friend WithEvents lblEN_PEMDAS As System.Windows.Forms.Label
    Friend WithEvents btnGL As System.Windows.Forms.Button
    Friend WithEvents lblGL As System.Windows.Forms.Label
    Friend WithEvents btnNT_Divisibility As System.Windows.Forms.Button
    Friend WithEvents lblNT_Divisibility As System.Windows.Forms.Label
    Friend WithEvents btnPDF_FractionOperations As System.Windows.Forms.Button
    Friend WithEvents lblPDF_FractionOperations As System.Windows.Forms.Label
    Friend WithEvents btnPDF_ConversionTable As System.Windows.Forms.Button
    Friend WithEvents lblPDF_ConversionTable As System.Windows.Forms.Label
    Friend WithEvents btnGlossary As System.Windows.Forms.Button
    Friend WithEvents lblGlossary As System.Windows.Forms.Label
    Friend WithEvents btnCredits As System.Windows.Forms.Button
    Friend WithEvents lblCredits As System.Windows.Forms.Label
    Friend WithEvents btnCloseForm As System.Windows.Forms.Button

End Class
