<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PR_PrimeDensity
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
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RichTextBox7 = New System.Windows.Forms.RichTextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.RichTextBox8 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox9 = New System.Windows.Forms.RichTextBox
        Me.rtbPiThree = New SelectSafeRichTextBox
        Me.RichTextBox11 = New System.Windows.Forms.RichTextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.RichTextBox5 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox6 = New System.Windows.Forms.RichTextBox
        Me.rtbPiTwo = New SelectSafeRichTextBox
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox
        Me.rtbPiOne = New SelectSafeRichTextBox
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.btnShowResults = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtK = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.rtbResults = New SelectSafeRichTextBox
        Me.btnShowGraph = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.rtbPiOfX = New SelectSafeRichTextBox
        Me.btnGlossary = New System.Windows.Forms.Button
        Me.btnCloseForm = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(12, 682)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(284, 17)
        Me.Label5.TabIndex = 137
        Me.Label5.Text = "(1) mathworld.wolfram.com/PrimeNumberTheorem.html"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.UseCompatibleTextRendering = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.RichTextBox7)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.RichTextBox8)
        Me.GroupBox1.Controls.Add(Me.RichTextBox9)
        Me.GroupBox1.Controls.Add(Me.rtbPiThree)
        Me.GroupBox1.Controls.Add(Me.RichTextBox11)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.RichTextBox5)
        Me.GroupBox1.Controls.Add(Me.RichTextBox6)
        Me.GroupBox1.Controls.Add(Me.rtbPiTwo)
        Me.GroupBox1.Controls.Add(Me.RichTextBox2)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.RichTextBox4)
        Me.GroupBox1.Controls.Add(Me.RichTextBox3)
        Me.GroupBox1.Controls.Add(Me.rtbPiOne)
        Me.GroupBox1.Controls.Add(Me.RichTextBox1)
        Me.GroupBox1.Controls.Add(Me.btnShowResults)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtK)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 38)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(981, 142)
        Me.GroupBox1.TabIndex = 148
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.UseCompatibleTextRendering = True
        '
        'RichTextBox7
        '
        Me.RichTextBox7.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.RichTextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox7.Location = New System.Drawing.Point(685, 64)
        Me.RichTextBox7.Name = "RichTextBox7"
        Me.RichTextBox7.Size = New System.Drawing.Size(138, 46)
        Me.RichTextBox7.TabIndex = 170
        Me.RichTextBox7.Text = "Note: reasonable values of k are close to 1.  But, go ahead ... expereiment!"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Location = New System.Drawing.Point(530, 104)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(16, 13)
        Me.TextBox3.TabIndex = 169
        Me.TextBox3.Text = "~"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RichTextBox8
        '
        Me.RichTextBox8.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.RichTextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox8.Location = New System.Drawing.Point(553, 107)
        Me.RichTextBox8.Name = "RichTextBox8"
        Me.RichTextBox8.Size = New System.Drawing.Size(72, 17)
        Me.RichTextBox8.TabIndex = 168
        Me.RichTextBox8.Text = "ln ( n ) - k"
        '
        'RichTextBox9
        '
        Me.RichTextBox9.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.RichTextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox9.Location = New System.Drawing.Point(568, 87)
        Me.RichTextBox9.Name = "RichTextBox9"
        Me.RichTextBox9.Size = New System.Drawing.Size(44, 17)
        Me.RichTextBox9.TabIndex = 167
        Me.RichTextBox9.Text = "   n"
        '
        'rtbPiThree
        '
        Me.rtbPiThree.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.rtbPiThree.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbPiThree.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbPiThree.Location = New System.Drawing.Point(493, 98)
        Me.rtbPiThree.Name = "rtbPiThree"
        Me.rtbPiThree.Size = New System.Drawing.Size(35, 18)
        Me.rtbPiThree.TabIndex = 166
        Me.rtbPiThree.Text = "Pi(n)"
        '
        'RichTextBox11
        '
        Me.RichTextBox11.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.RichTextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox11.Location = New System.Drawing.Point(469, 22)
        Me.RichTextBox11.Name = "RichTextBox11"
        Me.RichTextBox11.Size = New System.Drawing.Size(190, 62)
        Me.RichTextBox11.TabIndex = 165
        Me.RichTextBox11.Text = "Try your own constant and see if you can get a closer approximation than Legendre." & _
            ""
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Location = New System.Drawing.Point(287, 104)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(16, 13)
        Me.TextBox2.TabIndex = 164
        Me.TextBox2.Text = "~"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RichTextBox5
        '
        Me.RichTextBox5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.RichTextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox5.Location = New System.Drawing.Point(310, 107)
        Me.RichTextBox5.Name = "RichTextBox5"
        Me.RichTextBox5.Size = New System.Drawing.Size(103, 17)
        Me.RichTextBox5.TabIndex = 163
        Me.RichTextBox5.Text = "ln ( n ) - 1.08366"
        '
        'RichTextBox6
        '
        Me.RichTextBox6.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.RichTextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox6.Location = New System.Drawing.Point(343, 87)
        Me.RichTextBox6.Name = "RichTextBox6"
        Me.RichTextBox6.Size = New System.Drawing.Size(44, 17)
        Me.RichTextBox6.TabIndex = 162
        Me.RichTextBox6.Text = "   n"
        '
        'rtbPiTwo
        '
        Me.rtbPiTwo.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.rtbPiTwo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbPiTwo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbPiTwo.Location = New System.Drawing.Point(250, 98)
        Me.rtbPiTwo.Name = "rtbPiTwo"
        Me.rtbPiTwo.Size = New System.Drawing.Size(35, 18)
        Me.rtbPiTwo.TabIndex = 161
        Me.rtbPiTwo.Text = "Pi(n)"
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox2.Location = New System.Drawing.Point(234, 15)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(197, 73)
        Me.RichTextBox2.TabIndex = 160
        Me.RichTextBox2.Text = "In 1808, Legendre suggested a better approximation by subtracting a constant from " & _
            "the denominator:"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Location = New System.Drawing.Point(59, 100)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(16, 13)
        Me.TextBox1.TabIndex = 159
        Me.TextBox1.Text = "~"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RichTextBox4
        '
        Me.RichTextBox4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.RichTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox4.Location = New System.Drawing.Point(82, 107)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.Size = New System.Drawing.Size(48, 17)
        Me.RichTextBox4.TabIndex = 157
        Me.RichTextBox4.Text = "ln ( n )"
        '
        'RichTextBox3
        '
        Me.RichTextBox3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.RichTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox3.Location = New System.Drawing.Point(86, 87)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(44, 17)
        Me.RichTextBox3.TabIndex = 156
        Me.RichTextBox3.Text = "   n"
        '
        'rtbPiOne
        '
        Me.rtbPiOne.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.rtbPiOne.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbPiOne.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbPiOne.Location = New System.Drawing.Point(22, 94)
        Me.rtbPiOne.Name = "rtbPiOne"
        Me.rtbPiOne.Size = New System.Drawing.Size(35, 18)
        Me.rtbPiOne.TabIndex = 155
        Me.rtbPiOne.Text = "Pi(n)"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(6, 15)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(197, 73)
        Me.RichTextBox1.TabIndex = 154
        Me.RichTextBox1.Text = "In 1792, at age 15, Carl Friedrich Gauss suggested that the number of primes belo" & _
            "w ""n"" could be approximated by:"
        '
        'btnShowResults
        '
        Me.btnShowResults.Location = New System.Drawing.Point(852, 52)
        Me.btnShowResults.Name = "btnShowResults"
        Me.btnShowResults.Size = New System.Drawing.Size(67, 48)
        Me.btnShowResults.TabIndex = 146
        Me.btnShowResults.Text = "Go"
        Me.btnShowResults.UseCompatibleTextRendering = True
        Me.btnShowResults.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(689, 38)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(19, 17)
        Me.Label2.TabIndex = 108
        Me.Label2.Text = "k ="
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.UseCompatibleTextRendering = True
        '
        'txtK
        '
        Me.txtK.ForeColor = System.Drawing.Color.Red
        Me.txtK.Location = New System.Drawing.Point(714, 38)
        Me.txtK.Name = "txtK"
        Me.txtK.Size = New System.Drawing.Size(77, 20)
        Me.txtK.TabIndex = 105
        Me.txtK.Text = "Enter Value"
        Me.txtK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("High Tower Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label11.Location = New System.Drawing.Point(31, 11)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(227, 24)
        Me.Label11.TabIndex = 147
        Me.Label11.Text = "Prime Number Density"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label11.UseCompatibleTextRendering = True
        '
        'rtbResults
        '
        Me.rtbResults.BackColor = System.Drawing.Color.WhiteSmoke
        Me.rtbResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbResults.Location = New System.Drawing.Point(7, 186)
        Me.rtbResults.Name = "rtbResults"
        Me.rtbResults.Size = New System.Drawing.Size(989, 476)
        Me.rtbResults.TabIndex = 151
        Me.rtbResults.Text = ""
        '
        'btnShowGraph
        '
        Me.btnShowGraph.Location = New System.Drawing.Point(377, 685)
        Me.btnShowGraph.Name = "btnShowGraph"
        Me.btnShowGraph.Size = New System.Drawing.Size(250, 33)
        Me.btnShowGraph.TabIndex = 153
        Me.btnShowGraph.Text = "ShowGraph"
        Me.btnShowGraph.UseCompatibleTextRendering = True
        Me.btnShowGraph.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 665)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 17)
        Me.Label1.TabIndex = 154
        Me.Label1.Text = "References:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.UseCompatibleTextRendering = True
        '
        'rtbPiOfX
        '
        Me.rtbPiOfX.BackColor = System.Drawing.SystemColors.Control
        Me.rtbPiOfX.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbPiOfX.Font = New System.Drawing.Font("High Tower Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbPiOfX.ForeColor = System.Drawing.Color.SteelBlue
        Me.rtbPiOfX.Location = New System.Drawing.Point(300, 11)
        Me.rtbPiOfX.Name = "rtbPiOfX"
        Me.rtbPiOfX.Size = New System.Drawing.Size(315, 24)
        Me.rtbPiOfX.TabIndex = 153
        Me.rtbPiOfX.Text = "Pi(n) is the Prime Counting Function"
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
        Me.Label40.BackColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(76, 104)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(42, 1)
        Me.Label40.TabIndex = 590
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(305, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 1)
        Me.Label3.TabIndex = 591
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(547, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 1)
        Me.Label4.TabIndex = 592
        '
        'PR_PrimeDensity
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.btnGlossary)
        Me.Controls.Add(Me.btnCloseForm)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnShowGraph)
        Me.Controls.Add(Me.rtbResults)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.rtbPiOfX)
        Me.Name = "PR_PrimeDensity"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Prime Number Density"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtK As System.Windows.Forms.TextBox
    Friend WithEvents btnShowResults As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents rtbResults As System.Windows.Forms.RichTextBox
    Friend WithEvents btnShowGraph As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox4 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbPiOne As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox8 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox9 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbPiThree As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox11 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox5 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox6 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbPiTwo As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox7 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbPiOfX As System.Windows.Forms.RichTextBox
    Friend WithEvents btnGlossary As System.Windows.Forms.Button
    Friend WithEvents btnCloseForm As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
End Class
