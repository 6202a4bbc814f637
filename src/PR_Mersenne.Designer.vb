<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PR_Mersenne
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PR_Mersenne))
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtN = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.rtbIsPrime = New System.Windows.Forms.RichTextBox()
        Me.rtbMnLine1 = New SelectSafeRichTextBox()
        Me.btnCalcMn = New System.Windows.Forms.Button()
        Me.btnCheckPrime = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.rtbMP_Fact2 = New SelectSafeRichTextBox()
        Me.rtbMP_Fact1 = New SelectSafeRichTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.rtbMn = New SelectSafeRichTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.rtbMP_Defn2 = New SelectSafeRichTextBox()
        Me.rtbMP_Defn1 = New SelectSafeRichTextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblCarryover = New System.Windows.Forms.Label()
        Me.rtbPN_Begin1 = New SelectSafeRichTextBox()
        Me.rtbPN_Begin = New System.Windows.Forms.RichTextBox()
        Me.rtbPN4 = New System.Windows.Forms.RichTextBox()
        Me.rtbPN3 = New System.Windows.Forms.RichTextBox()
        Me.rtbPN2 = New SelectSafeRichTextBox()
        Me.cboN = New System.Windows.Forms.ComboBox()
        Me.btnShowPN = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.rtbPN1 = New SelectSafeRichTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.rtbPN_Fact1 = New SelectSafeRichTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btnGlossary = New System.Windows.Forms.Button()
        Me.btnCloseForm = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("High Tower Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label4.Location = New System.Drawing.Point(12, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(132, 24)
        Me.Label4.TabIndex = 119
        Me.Label4.Text = "Mersenne Primes"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.UseCompatibleTextRendering = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.rtbMP_Fact2)
        Me.Panel1.Controls.Add(Me.rtbMP_Fact1)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.rtbMn)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.rtbMP_Defn2)
        Me.Panel1.Controls.Add(Me.rtbMP_Defn1)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Location = New System.Drawing.Point(8, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(491, 619)
        Me.Panel1.TabIndex = 120
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(15, 244)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(271, 20)
        Me.Label20.TabIndex = 281
        Me.Label20.Text = "Values of ""n"" that generate Perfect Numbers:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.UseCompatibleTextRendering = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(12, 264)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(300, 20)
        Me.Label19.TabIndex = 154
        Me.Label19.Text = " 2, 3, 5, 7, 13, 17, 19, 31, 61, 89, 107, 127, 521, ..."
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.UseCompatibleTextRendering = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.txtN)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.rtbIsPrime)
        Me.GroupBox2.Controls.Add(Me.rtbMnLine1)
        Me.GroupBox2.Controls.Add(Me.btnCalcMn)
        Me.GroupBox2.Controls.Add(Me.btnCheckPrime)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 283)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(467, 329)
        Me.GroupBox2.TabIndex = 280
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.UseCompatibleTextRendering = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(9, 112)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(270, 20)
        Me.Label17.TabIndex = 280
        Me.Label17.Text = "Step 2: Calculate the n-th Mersenne Number"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.UseCompatibleTextRendering = True
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(9, 191)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(329, 38)
        Me.Label18.TabIndex = 281
        Me.Label18.Text = "Step 3: Check whether the Mersenne number is prime"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.UseCompatibleTextRendering = True
        '
        'txtN
        '
        Me.txtN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtN.ForeColor = System.Drawing.Color.Red
        Me.txtN.Location = New System.Drawing.Point(140, 49)
        Me.txtN.Name = "txtN"
        Me.txtN.Size = New System.Drawing.Size(81, 20)
        Me.txtN.TabIndex = 279
        Me.txtN.Text = "Enter Value"
        Me.txtN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(48, 72)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(284, 19)
        Me.Label16.TabIndex = 278
        Me.Label16.Text = "Note: ""n"" must be greater than 1 and less than 168."
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label16.UseCompatibleTextRendering = True
        '
        'rtbIsPrime
        '
        Me.rtbIsPrime.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.rtbIsPrime.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbIsPrime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbIsPrime.ForeColor = System.Drawing.Color.SteelBlue
        Me.rtbIsPrime.Location = New System.Drawing.Point(4, 235)
        Me.rtbIsPrime.Name = "rtbIsPrime"
        Me.rtbIsPrime.Size = New System.Drawing.Size(458, 88)
        Me.rtbIsPrime.TabIndex = 157
        Me.rtbIsPrime.Text = "Prime?"
        '
        'rtbMnLine1
        '
        Me.rtbMnLine1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.rtbMnLine1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbMnLine1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbMnLine1.ForeColor = System.Drawing.Color.SteelBlue
        Me.rtbMnLine1.Location = New System.Drawing.Point(4, 140)
        Me.rtbMnLine1.Name = "rtbMnLine1"
        Me.rtbMnLine1.Size = New System.Drawing.Size(457, 47)
        Me.rtbMnLine1.TabIndex = 155
        Me.rtbMnLine1.Text = "Mn  =  (2n-1)  =  31"
        '
        'btnCalcMn
        '
        Me.btnCalcMn.Location = New System.Drawing.Point(285, 112)
        Me.btnCalcMn.Name = "btnCalcMn"
        Me.btnCalcMn.Size = New System.Drawing.Size(88, 24)
        Me.btnCalcMn.TabIndex = 153
        Me.btnCalcMn.Text = "Calculate"
        Me.btnCalcMn.UseCompatibleTextRendering = True
        Me.btnCalcMn.UseVisualStyleBackColor = True
        '
        'btnCheckPrime
        '
        Me.btnCheckPrime.Location = New System.Drawing.Point(344, 191)
        Me.btnCheckPrime.Name = "btnCheckPrime"
        Me.btnCheckPrime.Size = New System.Drawing.Size(80, 38)
        Me.btnCheckPrime.TabIndex = 156
        Me.btnCheckPrime.Text = "Check if Prime"
        Me.btnCheckPrime.UseCompatibleTextRendering = True
        Me.btnCheckPrime.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(9, 48)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(108, 20)
        Me.Label11.TabIndex = 152
        Me.Label11.Text = "Step 1: Select ""n"""
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label11.UseCompatibleTextRendering = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label15.Location = New System.Drawing.Point(6, 18)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(257, 20)
        Me.Label15.TabIndex = 148
        Me.Label15.Text = "Generate Mersenne Numbers and Primes"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label15.UseCompatibleTextRendering = True
        '
        'rtbMP_Fact2
        '
        Me.rtbMP_Fact2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.rtbMP_Fact2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbMP_Fact2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbMP_Fact2.Location = New System.Drawing.Point(50, 152)
        Me.rtbMP_Fact2.Name = "rtbMP_Fact2"
        Me.rtbMP_Fact2.Size = New System.Drawing.Size(287, 20)
        Me.rtbMP_Fact2.TabIndex = 279
        Me.rtbMP_Fact2.Text = "If 2n - 1 is prime (a > 0, k > 1) then n is prime."
        '
        'rtbMP_Fact1
        '
        Me.rtbMP_Fact1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.rtbMP_Fact1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbMP_Fact1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbMP_Fact1.Location = New System.Drawing.Point(50, 130)
        Me.rtbMP_Fact1.Name = "rtbMP_Fact1"
        Me.rtbMP_Fact1.Size = New System.Drawing.Size(287, 20)
        Me.rtbMP_Fact1.TabIndex = 278
        Me.rtbMP_Fact1.Text = "If an - 1 is prime (a > 0, k > 1) then a = 2."
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(12, 108)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(197, 20)
        Me.Label13.TabIndex = 277
        Me.Label13.Text = "Facts about Mersenne numbers:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label13.UseCompatibleTextRendering = True
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(12, 68)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(186, 24)
        Me.Label12.TabIndex = 276
        Me.Label12.Text = "In notation, they are shown as:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.UseCompatibleTextRendering = True
        '
        'rtbMn
        '
        Me.rtbMn.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.rtbMn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbMn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbMn.Location = New System.Drawing.Point(204, 72)
        Me.rtbMn.Name = "rtbMn"
        Me.rtbMn.Size = New System.Drawing.Size(110, 23)
        Me.rtbMn.TabIndex = 275
        Me.rtbMn.Text = "Mn  =  2n - 1"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(348, 189)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(136, 91)
        Me.Label10.TabIndex = 273
        Me.Label10.Text = "Marin Marsenne (1588-1648) was a French monk who was studied in theology, philosop" & _
    "hy and mathematics."
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label10.UseCompatibleTextRendering = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(356, 27)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(118, 149)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 272
        Me.PictureBox2.TabStop = False
        '
        'rtbMP_Defn2
        '
        Me.rtbMP_Defn2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.rtbMP_Defn2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbMP_Defn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbMP_Defn2.Location = New System.Drawing.Point(15, 193)
        Me.rtbMP_Defn2.Name = "rtbMP_Defn2"
        Me.rtbMP_Defn2.Size = New System.Drawing.Size(322, 42)
        Me.rtbMP_Defn2.TabIndex = 149
        Me.rtbMP_Defn2.Text = "Because of these facts, Mersenne Primes are often shown in the form Mp  =  2p - 1," & _
    " where p is prime."
        '
        'rtbMP_Defn1
        '
        Me.rtbMP_Defn1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.rtbMP_Defn1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbMP_Defn1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbMP_Defn1.Location = New System.Drawing.Point(12, 48)
        Me.rtbMP_Defn1.Name = "rtbMP_Defn1"
        Me.rtbMP_Defn1.Size = New System.Drawing.Size(439, 22)
        Me.rtbMP_Defn1.TabIndex = 148
        Me.rtbMP_Defn1.Text = "Mersenne Numbers are numbers of the form 2n - 1."
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.RichTextBox1)
        Me.Panel2.Controls.Add(Me.RichTextBox3)
        Me.Panel2.Controls.Add(Me.RichTextBox2)
        Me.Panel2.Controls.Add(Me.GroupBox1)
        Me.Panel2.Controls.Add(Me.rtbPN_Fact1)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Location = New System.Drawing.Point(508, 12)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(491, 661)
        Me.Panel2.TabIndex = 121
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(42, 73)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(142, 20)
        Me.Label23.TabIndex = 156
        Me.Label23.Text = "Example:  6 = 1 + 2 + 3"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label23.UseCompatibleTextRendering = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(211, 73)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(202, 20)
        Me.Label22.TabIndex = 155
        Me.Label22.Text = "Example:  28 = 1 + 2 + 4 + 7 + 14"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.UseCompatibleTextRendering = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(50, 209)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(395, 20)
        Me.RichTextBox1.TabIndex = 153
        Me.RichTextBox1.Text = "All even perfect numbers (except 6) end in 16, 28, 36, 56, 76, or 96."
        '
        'RichTextBox3
        '
        Me.RichTextBox3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.RichTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox3.Location = New System.Drawing.Point(50, 235)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(395, 68)
        Me.RichTextBox3.TabIndex = 152
        Me.RichTextBox3.Text = resources.GetString("RichTextBox3.Text")
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox2.Location = New System.Drawing.Point(50, 183)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(395, 20)
        Me.RichTextBox2.TabIndex = 151
        Me.RichTextBox2.Text = "All even perfect numbers are of the above form."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblCarryover)
        Me.GroupBox1.Controls.Add(Me.rtbPN_Begin1)
        Me.GroupBox1.Controls.Add(Me.rtbPN_Begin)
        Me.GroupBox1.Controls.Add(Me.rtbPN4)
        Me.GroupBox1.Controls.Add(Me.rtbPN3)
        Me.GroupBox1.Controls.Add(Me.rtbPN2)
        Me.GroupBox1.Controls.Add(Me.cboN)
        Me.GroupBox1.Controls.Add(Me.btnShowPN)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.rtbPN1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 325)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(467, 329)
        Me.GroupBox1.TabIndex = 150
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.UseCompatibleTextRendering = True
        '
        'lblCarryover
        '
        Me.lblCarryover.AutoSize = True
        Me.lblCarryover.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCarryover.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblCarryover.Location = New System.Drawing.Point(6, 49)
        Me.lblCarryover.Name = "lblCarryover"
        Me.lblCarryover.Size = New System.Drawing.Size(433, 20)
        Me.lblCarryover.TabIndex = 160
        Me.lblCarryover.Text = "From the left side of this sheet, n = 19 generates the 7th perfect number."
        Me.lblCarryover.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCarryover.UseCompatibleTextRendering = True
        '
        'rtbPN_Begin1
        '
        Me.rtbPN_Begin1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.rtbPN_Begin1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbPN_Begin1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbPN_Begin1.Location = New System.Drawing.Point(6, 149)
        Me.rtbPN_Begin1.Name = "rtbPN_Begin1"
        Me.rtbPN_Begin1.Size = New System.Drawing.Size(455, 23)
        Me.rtbPN_Begin1.TabIndex = 159
        Me.rtbPN_Begin1.Text = "M15 = "
        '
        'rtbPN_Begin
        '
        Me.rtbPN_Begin.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.rtbPN_Begin.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbPN_Begin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbPN_Begin.Location = New System.Drawing.Point(6, 120)
        Me.rtbPN_Begin.Name = "rtbPN_Begin"
        Me.rtbPN_Begin.Size = New System.Drawing.Size(455, 23)
        Me.rtbPN_Begin.TabIndex = 158
        Me.rtbPN_Begin.Text = "The k-th Mersenne prime's exponent is 4"
        '
        'rtbPN4
        '
        Me.rtbPN4.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.rtbPN4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbPN4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbPN4.Location = New System.Drawing.Point(0, 284)
        Me.rtbPN4.Name = "rtbPN4"
        Me.rtbPN4.Size = New System.Drawing.Size(467, 40)
        Me.rtbPN4.TabIndex = 157
        Me.rtbPN4.Text = "Line 4:  PN = (2p-1) * (2p - 1) "
        '
        'rtbPN3
        '
        Me.rtbPN3.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.rtbPN3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbPN3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbPN3.Location = New System.Drawing.Point(0, 238)
        Me.rtbPN3.Name = "rtbPN3"
        Me.rtbPN3.Size = New System.Drawing.Size(467, 40)
        Me.rtbPN3.TabIndex = 156
        Me.rtbPN3.Text = "Line 3:  PN = (2p-1) * (2p - 1) "
        '
        'rtbPN2
        '
        Me.rtbPN2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.rtbPN2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbPN2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbPN2.Location = New System.Drawing.Point(0, 209)
        Me.rtbPN2.Name = "rtbPN2"
        Me.rtbPN2.Size = New System.Drawing.Size(467, 23)
        Me.rtbPN2.TabIndex = 155
        Me.rtbPN2.Text = "Line 2:  PN = (2p-1) * (2p - 1) "
        '
        'cboN
        '
        Me.cboN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboN.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cboN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboN.ForeColor = System.Drawing.Color.Red
        Me.cboN.FormattingEnabled = True
        Me.cboN.Location = New System.Drawing.Point(86, 82)
        Me.cboN.Name = "cboN"
        Me.cboN.Size = New System.Drawing.Size(59, 24)
        Me.cboN.TabIndex = 154
        '
        'btnShowPN
        '
        Me.btnShowPN.Location = New System.Drawing.Point(170, 82)
        Me.btnShowPN.Name = "btnShowPN"
        Me.btnShowPN.Size = New System.Drawing.Size(198, 24)
        Me.btnShowPN.TabIndex = 153
        Me.btnShowPN.Text = "Generate the k-th Perfect Number"
        Me.btnShowPN.UseCompatibleTextRendering = True
        Me.btnShowPN.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(6, 83)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(62, 20)
        Me.Label5.TabIndex = 152
        Me.Label5.Text = "Select ""k"""
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.UseCompatibleTextRendering = True
        '
        'rtbPN1
        '
        Me.rtbPN1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.rtbPN1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbPN1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbPN1.Location = New System.Drawing.Point(0, 180)
        Me.rtbPN1.Name = "rtbPN1"
        Me.rtbPN1.Size = New System.Drawing.Size(467, 23)
        Me.rtbPN1.TabIndex = 150
        Me.rtbPN1.Text = "Line 1:  PN = (2p-1) * (2p - 1)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label3.Location = New System.Drawing.Point(6, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(295, 20)
        Me.Label3.TabIndex = 148
        Me.Label3.Text = "Generate Any of the First Twelve Perfect Numbers"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.UseCompatibleTextRendering = True
        '
        'rtbPN_Fact1
        '
        Me.rtbPN_Fact1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.rtbPN_Fact1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbPN_Fact1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbPN_Fact1.Location = New System.Drawing.Point(50, 140)
        Me.rtbPN_Fact1.Name = "rtbPN_Fact1"
        Me.rtbPN_Fact1.Size = New System.Drawing.Size(395, 37)
        Me.rtbPN_Fact1.TabIndex = 149
        Me.rtbPN_Fact1.Text = "If 2p - 1 is prime (i.e., a Mersenne Prime) then n = (2p-1) * (2p - 1) is a perfec" & _
    "t number."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(12, 117)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(178, 20)
        Me.Label2.TabIndex = 148
        Me.Label2.Text = "Facts about perfect numbers:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.UseCompatibleTextRendering = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("High Tower Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 24)
        Me.Label1.TabIndex = 120
        Me.Label1.Text = "Perfect Numbers"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.UseCompatibleTextRendering = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(12, 46)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(467, 20)
        Me.Label21.TabIndex = 147
        Me.Label21.Text = "A perfect number is one whose factors (excluding itself) add up to the number."
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label21.UseCompatibleTextRendering = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(8, 641)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 17)
        Me.Label6.TabIndex = 149
        Me.Label6.Text = "References:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.UseCompatibleTextRendering = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(8, 658)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 17)
        Me.Label7.TabIndex = 150
        Me.Label7.Text = "(1) planetmath.org"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.UseCompatibleTextRendering = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(8, 675)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(252, 17)
        Me.Label8.TabIndex = 151
        Me.Label8.Text = "(2) mathforum.org/library/drmath/view/51516.html"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.UseCompatibleTextRendering = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(8, 692)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(303, 17)
        Me.Label9.TabIndex = 152
        Me.Label9.Text = "(3) www2.stetson.edu/~efriedma/periodictable/html/Mn.html"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.UseCompatibleTextRendering = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(8, 709)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(413, 17)
        Me.Label14.TabIndex = 153
        Me.Label14.Text = "(4) Burton, David M, ""Elementary Number Theory,"" New York, McGraw-Hill, 2002."
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.UseCompatibleTextRendering = True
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
        'PR_Mersenne
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.btnGlossary)
        Me.Controls.Add(Me.btnCloseForm)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "PR_Mersenne"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Mersenne Primes and Perfect Numbers"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents rtbMP_Defn1 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbPN_Fact1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents rtbMP_Defn2 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents rtbPN1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox3 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents btnShowPN As System.Windows.Forms.Button
    Friend WithEvents cboN As System.Windows.Forms.ComboBox
    Friend WithEvents rtbPN4 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbPN3 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbPN2 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbPN_Begin1 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbPN_Begin As System.Windows.Forms.RichTextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents rtbMn As System.Windows.Forms.RichTextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents rtbMP_Fact1 As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbMP_Fact2 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtN As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents rtbIsPrime As System.Windows.Forms.RichTextBox
    Friend WithEvents btnCheckPrime As System.Windows.Forms.Button
    Friend WithEvents rtbMnLine1 As System.Windows.Forms.RichTextBox
    Friend WithEvents btnCalcMn As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblCarryover As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents btnGlossary As System.Windows.Forms.Button
    Friend WithEvents btnCloseForm As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
End Class
