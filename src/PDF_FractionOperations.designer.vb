Partial Class PDF_FractionOperations
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtAddBottom1 = New System.Windows.Forms.TextBox()
        Me.txtAddInteger = New System.Windows.Forms.TextBox()
        Me.txtAddTop1 = New System.Windows.Forms.TextBox()
        Me.pnlAdd = New System.Windows.Forms.Panel()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.lblAddEqual = New System.Windows.Forms.Label()
        Me.lblAddLine = New System.Windows.Forms.Label()
        Me.txtAddBottom11 = New System.Windows.Forms.TextBox()
        Me.txtAddTop11 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtAddBottom10 = New System.Windows.Forms.TextBox()
        Me.txtAddTop10 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txtAddBottom9 = New System.Windows.Forms.TextBox()
        Me.txtAddTop9 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtAddBottom8 = New System.Windows.Forms.TextBox()
        Me.txtAddTop8 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txtAddBottom7 = New System.Windows.Forms.TextBox()
        Me.txtAddTop7 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.lblDotAdd2 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtAddBottom5 = New System.Windows.Forms.TextBox()
        Me.txtAddTop5 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txtAddBottom6 = New System.Windows.Forms.TextBox()
        Me.txtAddTop6 = New System.Windows.Forms.TextBox()
        Me.lblDotAdd1 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtAddBottom3 = New System.Windows.Forms.TextBox()
        Me.txtAddTop3 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtAddBottom4 = New System.Windows.Forms.TextBox()
        Me.txtAddTop4 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtAddBottom2 = New System.Windows.Forms.TextBox()
        Me.txtAddTop2 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.lblAdd = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnCheckBoxes = New System.Windows.Forms.Button()
        Me.btnResetValues = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnGoComplex = New System.Windows.Forms.Button()
        Me.chkSubtract = New System.Windows.Forms.CheckBox()
        Me.chkAdd = New System.Windows.Forms.CheckBox()
        Me.chkDivide = New System.Windows.Forms.CheckBox()
        Me.chkMultiply = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtB = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtA = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnGlossary = New System.Windows.Forms.Button()
        Me.btnCloseForm = New System.Windows.Forms.Button()
        Me.btnUserGuide = New System.Windows.Forms.Button()
        Me.txtTest = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.pnlMixed = New System.Windows.Forms.Panel()
        Me.grpB = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtBbottom3 = New System.Windows.Forms.TextBox()
        Me.txtBtop3 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtBbottom2 = New System.Windows.Forms.TextBox()
        Me.txtBtop2 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtBbottom1 = New System.Windows.Forms.TextBox()
        Me.txtBtop1 = New System.Windows.Forms.TextBox()
        Me.txtBstart = New System.Windows.Forms.TextBox()
        Me.grpA = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtAbottom3 = New System.Windows.Forms.TextBox()
        Me.txtAtop3 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtAbottom2 = New System.Windows.Forms.TextBox()
        Me.txtAtop2 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtAbottom1 = New System.Windows.Forms.TextBox()
        Me.txtAtop1 = New System.Windows.Forms.TextBox()
        Me.txtAstart = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pnlMult = New System.Windows.Forms.Panel()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.lblMultEqual = New System.Windows.Forms.Label()
        Me.lblMultLine = New System.Windows.Forms.Label()
        Me.txtMultBottom5 = New System.Windows.Forms.TextBox()
        Me.txtMultTop5 = New System.Windows.Forms.TextBox()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.txtMultBottom4 = New System.Windows.Forms.TextBox()
        Me.TextBox70 = New System.Windows.Forms.TextBox()
        Me.txtMultTop4 = New System.Windows.Forms.TextBox()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.txtMultInteger = New System.Windows.Forms.TextBox()
        Me.TextBox74 = New System.Windows.Forms.TextBox()
        Me.lblDotMult = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.txtMultBottom3 = New System.Windows.Forms.TextBox()
        Me.TextBox72 = New System.Windows.Forms.TextBox()
        Me.txtMultTop3 = New System.Windows.Forms.TextBox()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.txtMultBottom2 = New System.Windows.Forms.TextBox()
        Me.TextBox76 = New System.Windows.Forms.TextBox()
        Me.txtMultTop2 = New System.Windows.Forms.TextBox()
        Me.TextBox77 = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.txtMultBottom1 = New System.Windows.Forms.TextBox()
        Me.TextBox79 = New System.Windows.Forms.TextBox()
        Me.txtMultTop1 = New System.Windows.Forms.TextBox()
        Me.TextBox80 = New System.Windows.Forms.TextBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.pnlSub = New System.Windows.Forms.Panel()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.lblSubEqual = New System.Windows.Forms.Label()
        Me.lblSubLine = New System.Windows.Forms.Label()
        Me.txtSubBottom11 = New System.Windows.Forms.TextBox()
        Me.txtSubTop11 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.txtSubBottom10 = New System.Windows.Forms.TextBox()
        Me.txtSubTop10 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.txtSubBottom9 = New System.Windows.Forms.TextBox()
        Me.txtSubTop9 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.txtSubBottom8 = New System.Windows.Forms.TextBox()
        Me.txtSubTop8 = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.txtSubBottom7 = New System.Windows.Forms.TextBox()
        Me.txtSubTop7 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.lblDotSub2 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.txtSubBottom5 = New System.Windows.Forms.TextBox()
        Me.txtSubTop5 = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.txtSubBottom6 = New System.Windows.Forms.TextBox()
        Me.txtSubTop6 = New System.Windows.Forms.TextBox()
        Me.lblDotSub1 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.txtSubBottom3 = New System.Windows.Forms.TextBox()
        Me.txtSubTop3 = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.txtSubBottom4 = New System.Windows.Forms.TextBox()
        Me.txtSubTop4 = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.txtSubBottom2 = New System.Windows.Forms.TextBox()
        Me.txtSubTop2 = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.txtSubInteger = New System.Windows.Forms.TextBox()
        Me.txtSubBottom1 = New System.Windows.Forms.TextBox()
        Me.txtSubTop1 = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.pnlDiv = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblDotDiv = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.txtDivBottom3 = New System.Windows.Forms.TextBox()
        Me.txtDivTop3 = New System.Windows.Forms.TextBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.txtDivBottom4 = New System.Windows.Forms.TextBox()
        Me.txtDivTop4 = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.lblDivEqual = New System.Windows.Forms.Label()
        Me.lblDivLine = New System.Windows.Forms.Label()
        Me.txtDivBottom7 = New System.Windows.Forms.TextBox()
        Me.txtDivTop7 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtDivBottom6 = New System.Windows.Forms.TextBox()
        Me.txtDivTop6 = New System.Windows.Forms.TextBox()
        Me.txtDivInteger = New System.Windows.Forms.TextBox()
        Me.lblSlash = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtDivBottom5 = New System.Windows.Forms.TextBox()
        Me.txtDivTop5 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txtDivBottom2 = New System.Windows.Forms.TextBox()
        Me.txtDivTop2 = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.txtDivBottom1 = New System.Windows.Forms.TextBox()
        Me.txtDivTop1 = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.pnlAdd.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.pnlMixed.SuspendLayout()
        Me.grpB.SuspendLayout()
        Me.grpA.SuspendLayout()
        Me.pnlMult.SuspendLayout()
        Me.pnlSub.SuspendLayout()
        Me.pnlDiv.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtAddBottom1
        '
        Me.txtAddBottom1.BackColor = System.Drawing.Color.LightGray
        Me.txtAddBottom1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddBottom1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddBottom1.ForeColor = System.Drawing.Color.Green
        Me.txtAddBottom1.Location = New System.Drawing.Point(27, 76)
        Me.txtAddBottom1.Multiline = True
        Me.txtAddBottom1.Name = "txtAddBottom1"
        Me.txtAddBottom1.ReadOnly = True
        Me.txtAddBottom1.Size = New System.Drawing.Size(55, 20)
        Me.txtAddBottom1.TabIndex = 418
        Me.txtAddBottom1.Tag = "3"
        Me.txtAddBottom1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAddInteger
        '
        Me.txtAddInteger.BackColor = System.Drawing.Color.LightGray
        Me.txtAddInteger.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddInteger.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddInteger.ForeColor = System.Drawing.Color.Magenta
        Me.txtAddInteger.Location = New System.Drawing.Point(213, 257)
        Me.txtAddInteger.Multiline = True
        Me.txtAddInteger.Name = "txtAddInteger"
        Me.txtAddInteger.ReadOnly = True
        Me.txtAddInteger.Size = New System.Drawing.Size(45, 20)
        Me.txtAddInteger.TabIndex = 419
        Me.txtAddInteger.Tag = "3"
        Me.txtAddInteger.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAddTop1
        '
        Me.txtAddTop1.BackColor = System.Drawing.Color.LightGray
        Me.txtAddTop1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddTop1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddTop1.ForeColor = System.Drawing.Color.Green
        Me.txtAddTop1.Location = New System.Drawing.Point(27, 49)
        Me.txtAddTop1.Multiline = True
        Me.txtAddTop1.Name = "txtAddTop1"
        Me.txtAddTop1.ReadOnly = True
        Me.txtAddTop1.Size = New System.Drawing.Size(55, 20)
        Me.txtAddTop1.TabIndex = 417
        Me.txtAddTop1.Tag = "3"
        Me.txtAddTop1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnlAdd
        '
        Me.pnlAdd.BackColor = System.Drawing.Color.White
        Me.pnlAdd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlAdd.Controls.Add(Me.Label68)
        Me.pnlAdd.Controls.Add(Me.lblAddEqual)
        Me.pnlAdd.Controls.Add(Me.lblAddLine)
        Me.pnlAdd.Controls.Add(Me.txtAddBottom11)
        Me.pnlAdd.Controls.Add(Me.txtAddTop11)
        Me.pnlAdd.Controls.Add(Me.Label47)
        Me.pnlAdd.Controls.Add(Me.Label48)
        Me.pnlAdd.Controls.Add(Me.txtAddBottom10)
        Me.pnlAdd.Controls.Add(Me.txtAddTop10)
        Me.pnlAdd.Controls.Add(Me.Label49)
        Me.pnlAdd.Controls.Add(Me.txtAddBottom9)
        Me.pnlAdd.Controls.Add(Me.txtAddTop9)
        Me.pnlAdd.Controls.Add(Me.Label50)
        Me.pnlAdd.Controls.Add(Me.Label44)
        Me.pnlAdd.Controls.Add(Me.Label45)
        Me.pnlAdd.Controls.Add(Me.txtAddBottom8)
        Me.pnlAdd.Controls.Add(Me.txtAddTop8)
        Me.pnlAdd.Controls.Add(Me.Label46)
        Me.pnlAdd.Controls.Add(Me.txtAddBottom7)
        Me.pnlAdd.Controls.Add(Me.txtAddTop7)
        Me.pnlAdd.Controls.Add(Me.Label43)
        Me.pnlAdd.Controls.Add(Me.Label42)
        Me.pnlAdd.Controls.Add(Me.lblDotAdd2)
        Me.pnlAdd.Controls.Add(Me.Label40)
        Me.pnlAdd.Controls.Add(Me.txtAddBottom5)
        Me.pnlAdd.Controls.Add(Me.txtAddTop5)
        Me.pnlAdd.Controls.Add(Me.Label41)
        Me.pnlAdd.Controls.Add(Me.txtAddBottom6)
        Me.pnlAdd.Controls.Add(Me.txtAddTop6)
        Me.pnlAdd.Controls.Add(Me.lblDotAdd1)
        Me.pnlAdd.Controls.Add(Me.Label38)
        Me.pnlAdd.Controls.Add(Me.txtAddBottom3)
        Me.pnlAdd.Controls.Add(Me.txtAddTop3)
        Me.pnlAdd.Controls.Add(Me.Label35)
        Me.pnlAdd.Controls.Add(Me.Label37)
        Me.pnlAdd.Controls.Add(Me.txtAddBottom4)
        Me.pnlAdd.Controls.Add(Me.txtAddTop4)
        Me.pnlAdd.Controls.Add(Me.Label34)
        Me.pnlAdd.Controls.Add(Me.Label33)
        Me.pnlAdd.Controls.Add(Me.txtAddBottom2)
        Me.pnlAdd.Controls.Add(Me.txtAddTop2)
        Me.pnlAdd.Controls.Add(Me.Label32)
        Me.pnlAdd.Controls.Add(Me.txtAddInteger)
        Me.pnlAdd.Controls.Add(Me.txtAddBottom1)
        Me.pnlAdd.Controls.Add(Me.txtAddTop1)
        Me.pnlAdd.Controls.Add(Me.lblAdd)
        Me.pnlAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlAdd.ForeColor = System.Drawing.Color.Magenta
        Me.pnlAdd.Location = New System.Drawing.Point(252, 134)
        Me.pnlAdd.Name = "pnlAdd"
        Me.pnlAdd.Size = New System.Drawing.Size(365, 321)
        Me.pnlAdd.TabIndex = 422
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(193, 35)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(137, 61)
        Me.Label68.TabIndex = 618
        Me.Label68.Text = "Find a common denominator and convert both fractions to have that denominator."
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label68.UseCompatibleTextRendering = True
        '
        'lblAddEqual
        '
        Me.lblAddEqual.AutoSize = True
        Me.lblAddEqual.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddEqual.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblAddEqual.Location = New System.Drawing.Point(188, 255)
        Me.lblAddEqual.Name = "lblAddEqual"
        Me.lblAddEqual.Size = New System.Drawing.Size(16, 24)
        Me.lblAddEqual.TabIndex = 597
        Me.lblAddEqual.Text = "="
        Me.lblAddEqual.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAddEqual.UseCompatibleTextRendering = True
        '
        'lblAddLine
        '
        Me.lblAddLine.BackColor = System.Drawing.Color.Magenta
        Me.lblAddLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddLine.ForeColor = System.Drawing.Color.Magenta
        Me.lblAddLine.Location = New System.Drawing.Point(260, 267)
        Me.lblAddLine.Name = "lblAddLine"
        Me.lblAddLine.Size = New System.Drawing.Size(55, 1)
        Me.lblAddLine.TabIndex = 596
        Me.lblAddLine.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAddLine.UseCompatibleTextRendering = True
        '
        'txtAddBottom11
        '
        Me.txtAddBottom11.BackColor = System.Drawing.Color.LightGray
        Me.txtAddBottom11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddBottom11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddBottom11.ForeColor = System.Drawing.Color.Magenta
        Me.txtAddBottom11.Location = New System.Drawing.Point(260, 271)
        Me.txtAddBottom11.Multiline = True
        Me.txtAddBottom11.Name = "txtAddBottom11"
        Me.txtAddBottom11.ReadOnly = True
        Me.txtAddBottom11.Size = New System.Drawing.Size(55, 20)
        Me.txtAddBottom11.TabIndex = 595
        Me.txtAddBottom11.Tag = "3"
        Me.txtAddBottom11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAddTop11
        '
        Me.txtAddTop11.BackColor = System.Drawing.Color.LightGray
        Me.txtAddTop11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddTop11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddTop11.ForeColor = System.Drawing.Color.Magenta
        Me.txtAddTop11.Location = New System.Drawing.Point(260, 244)
        Me.txtAddTop11.Multiline = True
        Me.txtAddTop11.Name = "txtAddTop11"
        Me.txtAddTop11.ReadOnly = True
        Me.txtAddTop11.Size = New System.Drawing.Size(55, 20)
        Me.txtAddTop11.TabIndex = 594
        Me.txtAddTop11.Tag = "3"
        Me.txtAddTop11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label47.Location = New System.Drawing.Point(101, 255)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(16, 24)
        Me.Label47.TabIndex = 593
        Me.Label47.Text = "="
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label47.UseCompatibleTextRendering = True
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Magenta
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Magenta
        Me.Label48.Location = New System.Drawing.Point(126, 267)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(55, 1)
        Me.Label48.TabIndex = 592
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label48.UseCompatibleTextRendering = True
        '
        'txtAddBottom10
        '
        Me.txtAddBottom10.BackColor = System.Drawing.Color.LightGray
        Me.txtAddBottom10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddBottom10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddBottom10.ForeColor = System.Drawing.Color.Magenta
        Me.txtAddBottom10.Location = New System.Drawing.Point(126, 271)
        Me.txtAddBottom10.Multiline = True
        Me.txtAddBottom10.Name = "txtAddBottom10"
        Me.txtAddBottom10.ReadOnly = True
        Me.txtAddBottom10.Size = New System.Drawing.Size(55, 20)
        Me.txtAddBottom10.TabIndex = 591
        Me.txtAddBottom10.Tag = "3"
        Me.txtAddBottom10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAddTop10
        '
        Me.txtAddTop10.BackColor = System.Drawing.Color.LightGray
        Me.txtAddTop10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddTop10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddTop10.ForeColor = System.Drawing.Color.Magenta
        Me.txtAddTop10.Location = New System.Drawing.Point(126, 244)
        Me.txtAddTop10.Multiline = True
        Me.txtAddTop10.Name = "txtAddTop10"
        Me.txtAddTop10.ReadOnly = True
        Me.txtAddTop10.Size = New System.Drawing.Size(55, 20)
        Me.txtAddTop10.TabIndex = 590
        Me.txtAddTop10.Tag = "3"
        Me.txtAddTop10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Black
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(39, 267)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(55, 1)
        Me.Label49.TabIndex = 589
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label49.UseCompatibleTextRendering = True
        '
        'txtAddBottom9
        '
        Me.txtAddBottom9.BackColor = System.Drawing.Color.LightGray
        Me.txtAddBottom9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddBottom9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddBottom9.ForeColor = System.Drawing.Color.Black
        Me.txtAddBottom9.Location = New System.Drawing.Point(39, 271)
        Me.txtAddBottom9.Multiline = True
        Me.txtAddBottom9.Name = "txtAddBottom9"
        Me.txtAddBottom9.ReadOnly = True
        Me.txtAddBottom9.Size = New System.Drawing.Size(55, 20)
        Me.txtAddBottom9.TabIndex = 588
        Me.txtAddBottom9.Tag = "3"
        Me.txtAddBottom9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAddTop9
        '
        Me.txtAddTop9.BackColor = System.Drawing.Color.LightGray
        Me.txtAddTop9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddTop9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddTop9.ForeColor = System.Drawing.Color.Black
        Me.txtAddTop9.Location = New System.Drawing.Point(39, 244)
        Me.txtAddTop9.Multiline = True
        Me.txtAddTop9.Name = "txtAddTop9"
        Me.txtAddTop9.ReadOnly = True
        Me.txtAddTop9.Size = New System.Drawing.Size(55, 20)
        Me.txtAddTop9.TabIndex = 587
        Me.txtAddTop9.Tag = "3"
        Me.txtAddTop9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label50.Location = New System.Drawing.Point(18, 255)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(16, 24)
        Me.Label50.TabIndex = 586
        Me.Label50.Text = "="
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label50.UseCompatibleTextRendering = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(101, 190)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(16, 24)
        Me.Label44.TabIndex = 585
        Me.Label44.Text = "+"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label44.UseCompatibleTextRendering = True
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Black
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(126, 202)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(55, 1)
        Me.Label45.TabIndex = 584
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label45.UseCompatibleTextRendering = True
        '
        'txtAddBottom8
        '
        Me.txtAddBottom8.BackColor = System.Drawing.Color.LightGray
        Me.txtAddBottom8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddBottom8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddBottom8.ForeColor = System.Drawing.Color.Black
        Me.txtAddBottom8.Location = New System.Drawing.Point(126, 206)
        Me.txtAddBottom8.Multiline = True
        Me.txtAddBottom8.Name = "txtAddBottom8"
        Me.txtAddBottom8.ReadOnly = True
        Me.txtAddBottom8.Size = New System.Drawing.Size(55, 20)
        Me.txtAddBottom8.TabIndex = 583
        Me.txtAddBottom8.Tag = "3"
        Me.txtAddBottom8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAddTop8
        '
        Me.txtAddTop8.BackColor = System.Drawing.Color.LightGray
        Me.txtAddTop8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddTop8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddTop8.ForeColor = System.Drawing.Color.Black
        Me.txtAddTop8.Location = New System.Drawing.Point(126, 179)
        Me.txtAddTop8.Multiline = True
        Me.txtAddTop8.Name = "txtAddTop8"
        Me.txtAddTop8.ReadOnly = True
        Me.txtAddTop8.Size = New System.Drawing.Size(55, 20)
        Me.txtAddTop8.TabIndex = 582
        Me.txtAddTop8.Tag = "3"
        Me.txtAddTop8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Black
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(39, 202)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(55, 1)
        Me.Label46.TabIndex = 581
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label46.UseCompatibleTextRendering = True
        '
        'txtAddBottom7
        '
        Me.txtAddBottom7.BackColor = System.Drawing.Color.LightGray
        Me.txtAddBottom7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddBottom7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddBottom7.ForeColor = System.Drawing.Color.Black
        Me.txtAddBottom7.Location = New System.Drawing.Point(39, 206)
        Me.txtAddBottom7.Multiline = True
        Me.txtAddBottom7.Name = "txtAddBottom7"
        Me.txtAddBottom7.ReadOnly = True
        Me.txtAddBottom7.Size = New System.Drawing.Size(55, 20)
        Me.txtAddBottom7.TabIndex = 580
        Me.txtAddBottom7.Tag = "3"
        Me.txtAddBottom7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAddTop7
        '
        Me.txtAddTop7.BackColor = System.Drawing.Color.LightGray
        Me.txtAddTop7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddTop7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddTop7.ForeColor = System.Drawing.Color.Black
        Me.txtAddTop7.Location = New System.Drawing.Point(39, 179)
        Me.txtAddTop7.Multiline = True
        Me.txtAddTop7.Name = "txtAddTop7"
        Me.txtAddTop7.ReadOnly = True
        Me.txtAddTop7.Size = New System.Drawing.Size(55, 20)
        Me.txtAddTop7.TabIndex = 579
        Me.txtAddTop7.Tag = "3"
        Me.txtAddTop7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label43.Location = New System.Drawing.Point(18, 190)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(16, 24)
        Me.Label43.TabIndex = 578
        Me.Label43.Text = "="
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label43.UseCompatibleTextRendering = True
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label42.Location = New System.Drawing.Point(18, 125)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(16, 24)
        Me.Label42.TabIndex = 577
        Me.Label42.Text = "="
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label42.UseCompatibleTextRendering = True
        '
        'lblDotAdd2
        '
        Me.lblDotAdd2.Font = New System.Drawing.Font("Cambria", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDotAdd2.ForeColor = System.Drawing.Color.Black
        Me.lblDotAdd2.Location = New System.Drawing.Point(249, 125)
        Me.lblDotAdd2.Name = "lblDotAdd2"
        Me.lblDotAdd2.Size = New System.Drawing.Size(10, 23)
        Me.lblDotAdd2.TabIndex = 576
        Me.lblDotAdd2.Text = "*"
        Me.lblDotAdd2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDotAdd2.UseCompatibleTextRendering = True
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Black
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(193, 137)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(55, 1)
        Me.Label40.TabIndex = 575
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label40.UseCompatibleTextRendering = True
        '
        'txtAddBottom5
        '
        Me.txtAddBottom5.BackColor = System.Drawing.Color.LightGray
        Me.txtAddBottom5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddBottom5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddBottom5.ForeColor = System.Drawing.Color.Black
        Me.txtAddBottom5.Location = New System.Drawing.Point(193, 141)
        Me.txtAddBottom5.Multiline = True
        Me.txtAddBottom5.Name = "txtAddBottom5"
        Me.txtAddBottom5.ReadOnly = True
        Me.txtAddBottom5.Size = New System.Drawing.Size(55, 20)
        Me.txtAddBottom5.TabIndex = 574
        Me.txtAddBottom5.Tag = "3"
        Me.txtAddBottom5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAddTop5
        '
        Me.txtAddTop5.BackColor = System.Drawing.Color.LightGray
        Me.txtAddTop5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddTop5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddTop5.ForeColor = System.Drawing.Color.Black
        Me.txtAddTop5.Location = New System.Drawing.Point(193, 114)
        Me.txtAddTop5.Multiline = True
        Me.txtAddTop5.Name = "txtAddTop5"
        Me.txtAddTop5.ReadOnly = True
        Me.txtAddTop5.Size = New System.Drawing.Size(55, 20)
        Me.txtAddTop5.TabIndex = 573
        Me.txtAddTop5.Tag = "3"
        Me.txtAddTop5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Black
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(260, 137)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(55, 1)
        Me.Label41.TabIndex = 572
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label41.UseCompatibleTextRendering = True
        '
        'txtAddBottom6
        '
        Me.txtAddBottom6.BackColor = System.Drawing.Color.LightGray
        Me.txtAddBottom6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddBottom6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddBottom6.ForeColor = System.Drawing.Color.Black
        Me.txtAddBottom6.Location = New System.Drawing.Point(260, 141)
        Me.txtAddBottom6.Multiline = True
        Me.txtAddBottom6.Name = "txtAddBottom6"
        Me.txtAddBottom6.ReadOnly = True
        Me.txtAddBottom6.Size = New System.Drawing.Size(55, 20)
        Me.txtAddBottom6.TabIndex = 571
        Me.txtAddBottom6.Tag = "3"
        Me.txtAddBottom6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAddTop6
        '
        Me.txtAddTop6.BackColor = System.Drawing.Color.LightGray
        Me.txtAddTop6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddTop6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddTop6.ForeColor = System.Drawing.Color.Black
        Me.txtAddTop6.Location = New System.Drawing.Point(260, 114)
        Me.txtAddTop6.Multiline = True
        Me.txtAddTop6.Name = "txtAddTop6"
        Me.txtAddTop6.ReadOnly = True
        Me.txtAddTop6.Size = New System.Drawing.Size(55, 20)
        Me.txtAddTop6.TabIndex = 570
        Me.txtAddTop6.Tag = "3"
        Me.txtAddTop6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblDotAdd1
        '
        Me.lblDotAdd1.Font = New System.Drawing.Font("Cambria", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDotAdd1.ForeColor = System.Drawing.Color.Black
        Me.lblDotAdd1.Location = New System.Drawing.Point(95, 125)
        Me.lblDotAdd1.Name = "lblDotAdd1"
        Me.lblDotAdd1.Size = New System.Drawing.Size(10, 23)
        Me.lblDotAdd1.TabIndex = 569
        Me.lblDotAdd1.Text = "*"
        Me.lblDotAdd1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDotAdd1.UseCompatibleTextRendering = True
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Black
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(39, 137)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(55, 1)
        Me.Label38.TabIndex = 568
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label38.UseCompatibleTextRendering = True
        '
        'txtAddBottom3
        '
        Me.txtAddBottom3.BackColor = System.Drawing.Color.LightGray
        Me.txtAddBottom3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddBottom3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddBottom3.ForeColor = System.Drawing.Color.Black
        Me.txtAddBottom3.Location = New System.Drawing.Point(39, 141)
        Me.txtAddBottom3.Multiline = True
        Me.txtAddBottom3.Name = "txtAddBottom3"
        Me.txtAddBottom3.ReadOnly = True
        Me.txtAddBottom3.Size = New System.Drawing.Size(55, 20)
        Me.txtAddBottom3.TabIndex = 567
        Me.txtAddBottom3.Tag = "3"
        Me.txtAddBottom3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAddTop3
        '
        Me.txtAddTop3.BackColor = System.Drawing.Color.LightGray
        Me.txtAddTop3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddTop3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddTop3.ForeColor = System.Drawing.Color.Black
        Me.txtAddTop3.Location = New System.Drawing.Point(39, 114)
        Me.txtAddTop3.Multiline = True
        Me.txtAddTop3.Name = "txtAddTop3"
        Me.txtAddTop3.ReadOnly = True
        Me.txtAddTop3.Size = New System.Drawing.Size(55, 20)
        Me.txtAddTop3.TabIndex = 566
        Me.txtAddTop3.Tag = "3"
        Me.txtAddTop3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(168, 125)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(16, 24)
        Me.Label35.TabIndex = 565
        Me.Label35.Text = "+"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label35.UseCompatibleTextRendering = True
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Black
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(106, 137)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(55, 1)
        Me.Label37.TabIndex = 561
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label37.UseCompatibleTextRendering = True
        '
        'txtAddBottom4
        '
        Me.txtAddBottom4.BackColor = System.Drawing.Color.LightGray
        Me.txtAddBottom4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddBottom4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddBottom4.ForeColor = System.Drawing.Color.Black
        Me.txtAddBottom4.Location = New System.Drawing.Point(106, 141)
        Me.txtAddBottom4.Multiline = True
        Me.txtAddBottom4.Name = "txtAddBottom4"
        Me.txtAddBottom4.ReadOnly = True
        Me.txtAddBottom4.Size = New System.Drawing.Size(55, 20)
        Me.txtAddBottom4.TabIndex = 560
        Me.txtAddBottom4.Tag = "3"
        Me.txtAddBottom4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAddTop4
        '
        Me.txtAddTop4.BackColor = System.Drawing.Color.LightGray
        Me.txtAddTop4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddTop4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddTop4.ForeColor = System.Drawing.Color.Black
        Me.txtAddTop4.Location = New System.Drawing.Point(106, 114)
        Me.txtAddTop4.Multiline = True
        Me.txtAddTop4.Name = "txtAddTop4"
        Me.txtAddTop4.ReadOnly = True
        Me.txtAddTop4.Size = New System.Drawing.Size(55, 20)
        Me.txtAddTop4.TabIndex = 559
        Me.txtAddTop4.Tag = "3"
        Me.txtAddTop4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(89, 60)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(16, 24)
        Me.Label34.TabIndex = 558
        Me.Label34.Text = "+"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label34.UseCompatibleTextRendering = True
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Green
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Green
        Me.Label33.Location = New System.Drawing.Point(114, 72)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(55, 1)
        Me.Label33.TabIndex = 557
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label33.UseCompatibleTextRendering = True
        '
        'txtAddBottom2
        '
        Me.txtAddBottom2.BackColor = System.Drawing.Color.LightGray
        Me.txtAddBottom2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddBottom2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddBottom2.ForeColor = System.Drawing.Color.Green
        Me.txtAddBottom2.Location = New System.Drawing.Point(114, 76)
        Me.txtAddBottom2.Multiline = True
        Me.txtAddBottom2.Name = "txtAddBottom2"
        Me.txtAddBottom2.ReadOnly = True
        Me.txtAddBottom2.Size = New System.Drawing.Size(55, 20)
        Me.txtAddBottom2.TabIndex = 556
        Me.txtAddBottom2.Tag = "3"
        Me.txtAddBottom2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAddTop2
        '
        Me.txtAddTop2.BackColor = System.Drawing.Color.LightGray
        Me.txtAddTop2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddTop2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddTop2.ForeColor = System.Drawing.Color.Green
        Me.txtAddTop2.Location = New System.Drawing.Point(114, 49)
        Me.txtAddTop2.Multiline = True
        Me.txtAddTop2.Name = "txtAddTop2"
        Me.txtAddTop2.ReadOnly = True
        Me.txtAddTop2.Size = New System.Drawing.Size(55, 20)
        Me.txtAddTop2.TabIndex = 555
        Me.txtAddTop2.Tag = "3"
        Me.txtAddTop2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Green
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Green
        Me.Label32.Location = New System.Drawing.Point(27, 72)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(55, 1)
        Me.Label32.TabIndex = 554
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label32.UseCompatibleTextRendering = True
        '
        'lblAdd
        '
        Me.lblAdd.AutoSize = True
        Me.lblAdd.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdd.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblAdd.Location = New System.Drawing.Point(14, 12)
        Me.lblAdd.Name = "lblAdd"
        Me.lblAdd.Size = New System.Drawing.Size(59, 20)
        Me.lblAdd.TabIndex = 402
        Me.lblAdd.Text = "Addition"
        Me.lblAdd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAdd.UseCompatibleTextRendering = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.btnCheckBoxes)
        Me.Panel2.Controls.Add(Me.btnResetValues)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.btnGoComplex)
        Me.Panel2.Controls.Add(Me.chkSubtract)
        Me.Panel2.Controls.Add(Me.chkAdd)
        Me.Panel2.Controls.Add(Me.chkDivide)
        Me.Panel2.Controls.Add(Me.chkMultiply)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.txtB)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.txtA)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Location = New System.Drawing.Point(252, 12)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(744, 115)
        Me.Panel2.TabIndex = 513
        '
        'btnCheckBoxes
        '
        Me.btnCheckBoxes.Location = New System.Drawing.Point(331, 74)
        Me.btnCheckBoxes.Name = "btnCheckBoxes"
        Me.btnCheckBoxes.Size = New System.Drawing.Size(142, 20)
        Me.btnCheckBoxes.TabIndex = 533
        Me.btnCheckBoxes.Text = "Check All Boxes"
        Me.btnCheckBoxes.UseCompatibleTextRendering = True
        Me.btnCheckBoxes.UseVisualStyleBackColor = True
        '
        'btnResetValues
        '
        Me.btnResetValues.Location = New System.Drawing.Point(204, 8)
        Me.btnResetValues.Name = "btnResetValues"
        Me.btnResetValues.Size = New System.Drawing.Size(93, 20)
        Me.btnResetValues.TabIndex = 532
        Me.btnResetValues.Text = "Reset Values"
        Me.btnResetValues.UseCompatibleTextRendering = True
        Me.btnResetValues.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Silver
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(312, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(1, 84)
        Me.Label5.TabIndex = 531
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.UseCompatibleTextRendering = True
        '
        'btnGoComplex
        '
        Me.btnGoComplex.Location = New System.Drawing.Point(651, 56)
        Me.btnGoComplex.Name = "btnGoComplex"
        Me.btnGoComplex.Size = New System.Drawing.Size(73, 44)
        Me.btnGoComplex.TabIndex = 420
        Me.btnGoComplex.Text = "Go"
        Me.btnGoComplex.UseCompatibleTextRendering = True
        Me.btnGoComplex.UseVisualStyleBackColor = True
        '
        'chkSubtract
        '
        Me.chkSubtract.AutoSize = True
        Me.chkSubtract.Location = New System.Drawing.Point(496, 37)
        Me.chkSubtract.Name = "chkSubtract"
        Me.chkSubtract.Size = New System.Drawing.Size(119, 17)
        Me.chkSubtract.TabIndex = 438
        Me.chkSubtract.Text = "Subtraction  ( a - b )"
        Me.chkSubtract.UseVisualStyleBackColor = True
        '
        'chkAdd
        '
        Me.chkAdd.AutoSize = True
        Me.chkAdd.Location = New System.Drawing.Point(496, 14)
        Me.chkAdd.Name = "chkAdd"
        Me.chkAdd.Size = New System.Drawing.Size(106, 17)
        Me.chkAdd.TabIndex = 435
        Me.chkAdd.Text = "Addition  ( a + b )"
        Me.chkAdd.UseVisualStyleBackColor = True
        '
        'chkDivide
        '
        Me.chkDivide.AutoSize = True
        Me.chkDivide.Location = New System.Drawing.Point(496, 83)
        Me.chkDivide.Name = "chkDivide"
        Me.chkDivide.Size = New System.Drawing.Size(104, 17)
        Me.chkDivide.TabIndex = 436
        Me.chkDivide.Text = "Division  ( a / b )"
        Me.chkDivide.UseVisualStyleBackColor = True
        '
        'chkMultiply
        '
        Me.chkMultiply.AutoSize = True
        Me.chkMultiply.Location = New System.Drawing.Point(496, 60)
        Me.chkMultiply.Name = "chkMultiply"
        Me.chkMultiply.Size = New System.Drawing.Size(127, 17)
        Me.chkMultiply.TabIndex = 437
        Me.chkMultiply.Text = "Multiplication  ( a * b )"
        Me.chkMultiply.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(328, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(156, 46)
        Me.Label11.TabIndex = 440
        Me.Label11.Text = "Check the box next to each operation you wish to perform; then click ""Go""."
        Me.Label11.UseCompatibleTextRendering = True
        '
        'txtB
        '
        Me.txtB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtB.ForeColor = System.Drawing.Color.Red
        Me.txtB.Location = New System.Drawing.Point(204, 69)
        Me.txtB.Name = "txtB"
        Me.txtB.Size = New System.Drawing.Size(93, 20)
        Me.txtB.TabIndex = 427
        Me.txtB.Text = "Enter Value"
        Me.txtB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(166, 66)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(32, 23)
        Me.Label21.TabIndex = 426
        Me.Label21.Text = "b  ="
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label21.UseCompatibleTextRendering = True
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(19, 37)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(142, 55)
        Me.Label19.TabIndex = 419
        Me.Label19.Text = "Enter two fractions or mixed numbers and select which operations you wish to perf" & _
    "orm."
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.UseCompatibleTextRendering = True
        '
        'txtA
        '
        Me.txtA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA.ForeColor = System.Drawing.Color.Red
        Me.txtA.Location = New System.Drawing.Point(204, 43)
        Me.txtA.Name = "txtA"
        Me.txtA.Size = New System.Drawing.Size(93, 20)
        Me.txtA.TabIndex = 416
        Me.txtA.Text = "Enter Value"
        Me.txtA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(166, 40)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(32, 23)
        Me.Label22.TabIndex = 415
        Me.Label22.Text = "a  ="
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label22.UseCompatibleTextRendering = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("High Tower Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label4.Location = New System.Drawing.Point(6, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 27)
        Me.Label4.TabIndex = 398
        Me.Label4.Text = "Fractions"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.UseCompatibleTextRendering = True
        '
        'btnGlossary
        '
        Me.btnGlossary.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGlossary.Location = New System.Drawing.Point(677, 685)
        Me.btnGlossary.Name = "btnGlossary"
        Me.btnGlossary.Size = New System.Drawing.Size(91, 33)
        Me.btnGlossary.TabIndex = 530
        Me.btnGlossary.Text = "Glossary"
        Me.btnGlossary.UseCompatibleTextRendering = True
        Me.btnGlossary.UseVisualStyleBackColor = True
        '
        'btnCloseForm
        '
        Me.btnCloseForm.Location = New System.Drawing.Point(905, 685)
        Me.btnCloseForm.Name = "btnCloseForm"
        Me.btnCloseForm.Size = New System.Drawing.Size(91, 33)
        Me.btnCloseForm.TabIndex = 528
        Me.btnCloseForm.Text = "Close"
        Me.btnCloseForm.UseCompatibleTextRendering = True
        Me.btnCloseForm.UseVisualStyleBackColor = True
        '
        'btnUserGuide
        '
        Me.btnUserGuide.Enabled = False
        Me.btnUserGuide.Location = New System.Drawing.Point(45, 181)
        Me.btnUserGuide.Name = "btnUserGuide"
        Me.btnUserGuide.Size = New System.Drawing.Size(160, 24)
        Me.btnUserGuide.TabIndex = 526
        Me.btnUserGuide.Text = "User Guide"
        Me.btnUserGuide.UseCompatibleTextRendering = True
        Me.btnUserGuide.UseVisualStyleBackColor = True
        '
        'txtTest
        '
        Me.txtTest.Location = New System.Drawing.Point(406, 685)
        Me.txtTest.Multiline = True
        Me.txtTest.Name = "txtTest"
        Me.txtTest.Size = New System.Drawing.Size(205, 31)
        Me.txtTest.TabIndex = 519
        Me.txtTest.Visible = False
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(16, 86)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(218, 70)
        Me.Label20.TabIndex = 515
        Me.Label20.Text = "This module allows you to perform basic arithmetic operations with fractions and" & _
    " mixed numbers."
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label20.UseCompatibleTextRendering = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("High Tower Text", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(20, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(203, 42)
        Me.Label1.TabIndex = 514
        Me.Label1.Text = "Operations with Fractions"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.UseCompatibleTextRendering = True
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Location = New System.Drawing.Point(791, 685)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(91, 33)
        Me.btnPrint.TabIndex = 529
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseCompatibleTextRendering = True
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'pnlMixed
        '
        Me.pnlMixed.BackColor = System.Drawing.Color.White
        Me.pnlMixed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlMixed.Controls.Add(Me.grpB)
        Me.pnlMixed.Controls.Add(Me.grpA)
        Me.pnlMixed.Controls.Add(Me.Label6)
        Me.pnlMixed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlMixed.ForeColor = System.Drawing.Color.Black
        Me.pnlMixed.Location = New System.Drawing.Point(12, 237)
        Me.pnlMixed.Name = "pnlMixed"
        Me.pnlMixed.Size = New System.Drawing.Size(228, 425)
        Me.pnlMixed.TabIndex = 531
        '
        'grpB
        '
        Me.grpB.Controls.Add(Me.Label16)
        Me.grpB.Controls.Add(Me.Label25)
        Me.grpB.Controls.Add(Me.txtBbottom3)
        Me.grpB.Controls.Add(Me.txtBtop3)
        Me.grpB.Controls.Add(Me.Label26)
        Me.grpB.Controls.Add(Me.txtBbottom2)
        Me.grpB.Controls.Add(Me.txtBtop2)
        Me.grpB.Controls.Add(Me.Label27)
        Me.grpB.Controls.Add(Me.Label28)
        Me.grpB.Controls.Add(Me.Label30)
        Me.grpB.Controls.Add(Me.Label31)
        Me.grpB.Controls.Add(Me.txtBbottom1)
        Me.grpB.Controls.Add(Me.txtBtop1)
        Me.grpB.Controls.Add(Me.txtBstart)
        Me.grpB.Location = New System.Drawing.Point(10, 231)
        Me.grpB.Name = "grpB"
        Me.grpB.Size = New System.Drawing.Size(200, 179)
        Me.grpB.TabIndex = 533
        Me.grpB.TabStop = False
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Green
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Green
        Me.Label16.Location = New System.Drawing.Point(55, 147)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(53, 1)
        Me.Label16.TabIndex = 553
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.UseCompatibleTextRendering = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label25.Location = New System.Drawing.Point(33, 134)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(16, 24)
        Me.Label25.TabIndex = 552
        Me.Label25.Text = "="
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label25.UseCompatibleTextRendering = True
        '
        'txtBbottom3
        '
        Me.txtBbottom3.BackColor = System.Drawing.Color.LightGray
        Me.txtBbottom3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBbottom3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBbottom3.ForeColor = System.Drawing.Color.Green
        Me.txtBbottom3.Location = New System.Drawing.Point(55, 151)
        Me.txtBbottom3.Multiline = True
        Me.txtBbottom3.Name = "txtBbottom3"
        Me.txtBbottom3.ReadOnly = True
        Me.txtBbottom3.Size = New System.Drawing.Size(53, 20)
        Me.txtBbottom3.TabIndex = 551
        Me.txtBbottom3.Tag = "3"
        Me.txtBbottom3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBtop3
        '
        Me.txtBtop3.BackColor = System.Drawing.Color.LightGray
        Me.txtBtop3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBtop3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBtop3.ForeColor = System.Drawing.Color.Green
        Me.txtBtop3.Location = New System.Drawing.Point(55, 124)
        Me.txtBtop3.Multiline = True
        Me.txtBtop3.Name = "txtBtop3"
        Me.txtBtop3.ReadOnly = True
        Me.txtBtop3.Size = New System.Drawing.Size(53, 20)
        Me.txtBtop3.TabIndex = 550
        Me.txtBtop3.Tag = "3"
        Me.txtBtop3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Black
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(127, 83)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(44, 1)
        Me.Label26.TabIndex = 549
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label26.UseCompatibleTextRendering = True
        '
        'txtBbottom2
        '
        Me.txtBbottom2.BackColor = System.Drawing.Color.LightGray
        Me.txtBbottom2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBbottom2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBbottom2.ForeColor = System.Drawing.Color.Black
        Me.txtBbottom2.Location = New System.Drawing.Point(127, 87)
        Me.txtBbottom2.Multiline = True
        Me.txtBbottom2.Name = "txtBbottom2"
        Me.txtBbottom2.ReadOnly = True
        Me.txtBbottom2.Size = New System.Drawing.Size(44, 20)
        Me.txtBbottom2.TabIndex = 548
        Me.txtBbottom2.Tag = "3"
        Me.txtBbottom2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBtop2
        '
        Me.txtBtop2.BackColor = System.Drawing.Color.LightGray
        Me.txtBtop2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBtop2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBtop2.ForeColor = System.Drawing.Color.Black
        Me.txtBtop2.Location = New System.Drawing.Point(127, 60)
        Me.txtBtop2.Multiline = True
        Me.txtBtop2.Name = "txtBtop2"
        Me.txtBtop2.ReadOnly = True
        Me.txtBtop2.Size = New System.Drawing.Size(44, 20)
        Me.txtBtop2.TabIndex = 547
        Me.txtBtop2.Tag = "3"
        Me.txtBtop2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Black
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(55, 83)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(44, 1)
        Me.Label27.TabIndex = 546
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label27.UseCompatibleTextRendering = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(104, 70)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(16, 24)
        Me.Label28.TabIndex = 545
        Me.Label28.Text = "+"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label28.UseCompatibleTextRendering = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label30.Location = New System.Drawing.Point(33, 70)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(16, 24)
        Me.Label30.TabIndex = 544
        Me.Label30.Text = "="
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label30.UseCompatibleTextRendering = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label31.Location = New System.Drawing.Point(21, 17)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(29, 24)
        Me.Label31.TabIndex = 543
        Me.Label31.Text = "b ="
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label31.UseCompatibleTextRendering = True
        '
        'txtBbottom1
        '
        Me.txtBbottom1.BackColor = System.Drawing.Color.LightGray
        Me.txtBbottom1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBbottom1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBbottom1.ForeColor = System.Drawing.Color.Black
        Me.txtBbottom1.Location = New System.Drawing.Point(55, 87)
        Me.txtBbottom1.Multiline = True
        Me.txtBbottom1.Name = "txtBbottom1"
        Me.txtBbottom1.ReadOnly = True
        Me.txtBbottom1.Size = New System.Drawing.Size(44, 20)
        Me.txtBbottom1.TabIndex = 542
        Me.txtBbottom1.Tag = "3"
        Me.txtBbottom1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBtop1
        '
        Me.txtBtop1.BackColor = System.Drawing.Color.LightGray
        Me.txtBtop1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBtop1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBtop1.ForeColor = System.Drawing.Color.Black
        Me.txtBtop1.Location = New System.Drawing.Point(55, 60)
        Me.txtBtop1.Multiline = True
        Me.txtBtop1.Name = "txtBtop1"
        Me.txtBtop1.ReadOnly = True
        Me.txtBtop1.Size = New System.Drawing.Size(44, 20)
        Me.txtBtop1.TabIndex = 541
        Me.txtBtop1.Tag = "3"
        Me.txtBtop1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBstart
        '
        Me.txtBstart.BackColor = System.Drawing.Color.LightGray
        Me.txtBstart.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBstart.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBstart.ForeColor = System.Drawing.Color.Red
        Me.txtBstart.Location = New System.Drawing.Point(55, 22)
        Me.txtBstart.Multiline = True
        Me.txtBstart.Name = "txtBstart"
        Me.txtBstart.ReadOnly = True
        Me.txtBstart.Size = New System.Drawing.Size(77, 20)
        Me.txtBstart.TabIndex = 540
        Me.txtBstart.Tag = "3"
        Me.txtBstart.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpA
        '
        Me.grpA.Controls.Add(Me.Label23)
        Me.grpA.Controls.Add(Me.Label24)
        Me.grpA.Controls.Add(Me.txtAbottom3)
        Me.grpA.Controls.Add(Me.txtAtop3)
        Me.grpA.Controls.Add(Me.Label18)
        Me.grpA.Controls.Add(Me.txtAbottom2)
        Me.grpA.Controls.Add(Me.txtAtop2)
        Me.grpA.Controls.Add(Me.Label10)
        Me.grpA.Controls.Add(Me.Label14)
        Me.grpA.Controls.Add(Me.Label13)
        Me.grpA.Controls.Add(Me.Label9)
        Me.grpA.Controls.Add(Me.txtAbottom1)
        Me.grpA.Controls.Add(Me.txtAtop1)
        Me.grpA.Controls.Add(Me.txtAstart)
        Me.grpA.Location = New System.Drawing.Point(10, 46)
        Me.grpA.Name = "grpA"
        Me.grpA.Size = New System.Drawing.Size(200, 179)
        Me.grpA.TabIndex = 532
        Me.grpA.TabStop = False
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Green
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Green
        Me.Label23.Location = New System.Drawing.Point(55, 147)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(53, 1)
        Me.Label23.TabIndex = 553
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label23.UseCompatibleTextRendering = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label24.Location = New System.Drawing.Point(33, 134)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(16, 24)
        Me.Label24.TabIndex = 552
        Me.Label24.Text = "="
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label24.UseCompatibleTextRendering = True
        '
        'txtAbottom3
        '
        Me.txtAbottom3.BackColor = System.Drawing.Color.LightGray
        Me.txtAbottom3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAbottom3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbottom3.ForeColor = System.Drawing.Color.Green
        Me.txtAbottom3.Location = New System.Drawing.Point(55, 151)
        Me.txtAbottom3.Multiline = True
        Me.txtAbottom3.Name = "txtAbottom3"
        Me.txtAbottom3.ReadOnly = True
        Me.txtAbottom3.Size = New System.Drawing.Size(53, 20)
        Me.txtAbottom3.TabIndex = 551
        Me.txtAbottom3.Tag = "3"
        Me.txtAbottom3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAtop3
        '
        Me.txtAtop3.BackColor = System.Drawing.Color.LightGray
        Me.txtAtop3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAtop3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAtop3.ForeColor = System.Drawing.Color.Green
        Me.txtAtop3.Location = New System.Drawing.Point(55, 124)
        Me.txtAtop3.Multiline = True
        Me.txtAtop3.Name = "txtAtop3"
        Me.txtAtop3.ReadOnly = True
        Me.txtAtop3.Size = New System.Drawing.Size(53, 20)
        Me.txtAtop3.TabIndex = 550
        Me.txtAtop3.Tag = "3"
        Me.txtAtop3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Black
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(127, 83)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(44, 1)
        Me.Label18.TabIndex = 549
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.UseCompatibleTextRendering = True
        '
        'txtAbottom2
        '
        Me.txtAbottom2.BackColor = System.Drawing.Color.LightGray
        Me.txtAbottom2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAbottom2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbottom2.ForeColor = System.Drawing.Color.Black
        Me.txtAbottom2.Location = New System.Drawing.Point(127, 87)
        Me.txtAbottom2.Multiline = True
        Me.txtAbottom2.Name = "txtAbottom2"
        Me.txtAbottom2.ReadOnly = True
        Me.txtAbottom2.Size = New System.Drawing.Size(44, 20)
        Me.txtAbottom2.TabIndex = 548
        Me.txtAbottom2.Tag = "3"
        Me.txtAbottom2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAtop2
        '
        Me.txtAtop2.BackColor = System.Drawing.Color.LightGray
        Me.txtAtop2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAtop2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAtop2.ForeColor = System.Drawing.Color.Black
        Me.txtAtop2.Location = New System.Drawing.Point(127, 60)
        Me.txtAtop2.Multiline = True
        Me.txtAtop2.Name = "txtAtop2"
        Me.txtAtop2.ReadOnly = True
        Me.txtAtop2.Size = New System.Drawing.Size(44, 20)
        Me.txtAtop2.TabIndex = 547
        Me.txtAtop2.Tag = "3"
        Me.txtAtop2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Black
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(55, 83)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(44, 1)
        Me.Label10.TabIndex = 546
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.UseCompatibleTextRendering = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(104, 70)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(16, 24)
        Me.Label14.TabIndex = 545
        Me.Label14.Text = "+"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label14.UseCompatibleTextRendering = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label13.Location = New System.Drawing.Point(33, 70)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(16, 24)
        Me.Label13.TabIndex = 544
        Me.Label13.Text = "="
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label13.UseCompatibleTextRendering = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label9.Location = New System.Drawing.Point(21, 17)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(28, 24)
        Me.Label9.TabIndex = 543
        Me.Label9.Text = "a ="
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label9.UseCompatibleTextRendering = True
        '
        'txtAbottom1
        '
        Me.txtAbottom1.BackColor = System.Drawing.Color.LightGray
        Me.txtAbottom1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAbottom1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAbottom1.ForeColor = System.Drawing.Color.Black
        Me.txtAbottom1.Location = New System.Drawing.Point(55, 87)
        Me.txtAbottom1.Multiline = True
        Me.txtAbottom1.Name = "txtAbottom1"
        Me.txtAbottom1.ReadOnly = True
        Me.txtAbottom1.Size = New System.Drawing.Size(44, 20)
        Me.txtAbottom1.TabIndex = 542
        Me.txtAbottom1.Tag = "3"
        Me.txtAbottom1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAtop1
        '
        Me.txtAtop1.BackColor = System.Drawing.Color.LightGray
        Me.txtAtop1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAtop1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAtop1.ForeColor = System.Drawing.Color.Black
        Me.txtAtop1.Location = New System.Drawing.Point(55, 60)
        Me.txtAtop1.Multiline = True
        Me.txtAtop1.Name = "txtAtop1"
        Me.txtAtop1.ReadOnly = True
        Me.txtAtop1.Size = New System.Drawing.Size(44, 20)
        Me.txtAtop1.TabIndex = 541
        Me.txtAtop1.Tag = "3"
        Me.txtAtop1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAstart
        '
        Me.txtAstart.BackColor = System.Drawing.Color.LightGray
        Me.txtAstart.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAstart.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAstart.ForeColor = System.Drawing.Color.Red
        Me.txtAstart.Location = New System.Drawing.Point(55, 22)
        Me.txtAstart.Multiline = True
        Me.txtAstart.Name = "txtAstart"
        Me.txtAstart.ReadOnly = True
        Me.txtAstart.Size = New System.Drawing.Size(77, 20)
        Me.txtAstart.TabIndex = 540
        Me.txtAstart.Tag = "3"
        Me.txtAstart.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label6.Location = New System.Drawing.Point(20, 5)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(183, 38)
        Me.Label6.TabIndex = 402
        Me.Label6.Text = "Conversion of Mixed Numbers to Fractions"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.UseCompatibleTextRendering = True
        '
        'pnlMult
        '
        Me.pnlMult.BackColor = System.Drawing.Color.White
        Me.pnlMult.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlMult.Controls.Add(Me.Label64)
        Me.pnlMult.Controls.Add(Me.lblMultEqual)
        Me.pnlMult.Controls.Add(Me.lblMultLine)
        Me.pnlMult.Controls.Add(Me.txtMultBottom5)
        Me.pnlMult.Controls.Add(Me.txtMultTop5)
        Me.pnlMult.Controls.Add(Me.TextBox69)
        Me.pnlMult.Controls.Add(Me.Label77)
        Me.pnlMult.Controls.Add(Me.Label78)
        Me.pnlMult.Controls.Add(Me.txtMultBottom4)
        Me.pnlMult.Controls.Add(Me.TextBox70)
        Me.pnlMult.Controls.Add(Me.txtMultTop4)
        Me.pnlMult.Controls.Add(Me.TextBox71)
        Me.pnlMult.Controls.Add(Me.txtMultInteger)
        Me.pnlMult.Controls.Add(Me.TextBox74)
        Me.pnlMult.Controls.Add(Me.lblDotMult)
        Me.pnlMult.Controls.Add(Me.Label74)
        Me.pnlMult.Controls.Add(Me.Label79)
        Me.pnlMult.Controls.Add(Me.txtMultBottom3)
        Me.pnlMult.Controls.Add(Me.TextBox72)
        Me.pnlMult.Controls.Add(Me.txtMultTop3)
        Me.pnlMult.Controls.Add(Me.TextBox73)
        Me.pnlMult.Controls.Add(Me.Label83)
        Me.pnlMult.Controls.Add(Me.txtMultBottom2)
        Me.pnlMult.Controls.Add(Me.TextBox76)
        Me.pnlMult.Controls.Add(Me.txtMultTop2)
        Me.pnlMult.Controls.Add(Me.TextBox77)
        Me.pnlMult.Controls.Add(Me.Label84)
        Me.pnlMult.Controls.Add(Me.txtMultBottom1)
        Me.pnlMult.Controls.Add(Me.TextBox79)
        Me.pnlMult.Controls.Add(Me.txtMultTop1)
        Me.pnlMult.Controls.Add(Me.TextBox80)
        Me.pnlMult.Controls.Add(Me.Label85)
        Me.pnlMult.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlMult.ForeColor = System.Drawing.Color.Black
        Me.pnlMult.Location = New System.Drawing.Point(252, 470)
        Me.pnlMult.Name = "pnlMult"
        Me.pnlMult.Size = New System.Drawing.Size(365, 192)
        Me.pnlMult.TabIndex = 533
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Black
        Me.Label64.Location = New System.Drawing.Point(204, 58)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(137, 30)
        Me.Label64.TabIndex = 617
        Me.Label64.Text = "Multiply numerators and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "multiply denominators." & _
    ""
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label64.UseCompatibleTextRendering = True
        '
        'lblMultEqual
        '
        Me.lblMultEqual.AutoSize = True
        Me.lblMultEqual.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMultEqual.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblMultEqual.Location = New System.Drawing.Point(187, 125)
        Me.lblMultEqual.Name = "lblMultEqual"
        Me.lblMultEqual.Size = New System.Drawing.Size(16, 24)
        Me.lblMultEqual.TabIndex = 607
        Me.lblMultEqual.Text = "="
        Me.lblMultEqual.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMultEqual.UseCompatibleTextRendering = True
        '
        'lblMultLine
        '
        Me.lblMultLine.BackColor = System.Drawing.Color.Magenta
        Me.lblMultLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMultLine.ForeColor = System.Drawing.Color.Magenta
        Me.lblMultLine.Location = New System.Drawing.Point(259, 137)
        Me.lblMultLine.Name = "lblMultLine"
        Me.lblMultLine.Size = New System.Drawing.Size(55, 1)
        Me.lblMultLine.TabIndex = 606
        Me.lblMultLine.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMultLine.UseCompatibleTextRendering = True
        '
        'txtMultBottom5
        '
        Me.txtMultBottom5.BackColor = System.Drawing.Color.LightGray
        Me.txtMultBottom5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMultBottom5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMultBottom5.ForeColor = System.Drawing.Color.Magenta
        Me.txtMultBottom5.Location = New System.Drawing.Point(259, 141)
        Me.txtMultBottom5.Multiline = True
        Me.txtMultBottom5.Name = "txtMultBottom5"
        Me.txtMultBottom5.ReadOnly = True
        Me.txtMultBottom5.Size = New System.Drawing.Size(55, 20)
        Me.txtMultBottom5.TabIndex = 605
        Me.txtMultBottom5.Tag = "3"
        Me.txtMultBottom5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMultTop5
        '
        Me.txtMultTop5.BackColor = System.Drawing.Color.LightGray
        Me.txtMultTop5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMultTop5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMultTop5.ForeColor = System.Drawing.Color.Magenta
        Me.txtMultTop5.Location = New System.Drawing.Point(259, 114)
        Me.txtMultTop5.Multiline = True
        Me.txtMultTop5.Name = "txtMultTop5"
        Me.txtMultTop5.ReadOnly = True
        Me.txtMultTop5.Size = New System.Drawing.Size(55, 20)
        Me.txtMultTop5.TabIndex = 604
        Me.txtMultTop5.Tag = "3"
        Me.txtMultTop5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox69
        '
        Me.TextBox69.BackColor = System.Drawing.Color.LightGray
        Me.TextBox69.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox69.ForeColor = System.Drawing.Color.Magenta
        Me.TextBox69.Location = New System.Drawing.Point(259, 114)
        Me.TextBox69.Multiline = True
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.ReadOnly = True
        Me.TextBox69.Size = New System.Drawing.Size(55, 20)
        Me.TextBox69.TabIndex = 604
        Me.TextBox69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label77.Location = New System.Drawing.Point(100, 125)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(16, 24)
        Me.Label77.TabIndex = 603
        Me.Label77.Text = "="
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label77.UseCompatibleTextRendering = True
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Magenta
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Magenta
        Me.Label78.Location = New System.Drawing.Point(125, 137)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(55, 1)
        Me.Label78.TabIndex = 602
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label78.UseCompatibleTextRendering = True
        '
        'txtMultBottom4
        '
        Me.txtMultBottom4.BackColor = System.Drawing.Color.LightGray
        Me.txtMultBottom4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMultBottom4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMultBottom4.ForeColor = System.Drawing.Color.Magenta
        Me.txtMultBottom4.Location = New System.Drawing.Point(125, 141)
        Me.txtMultBottom4.Multiline = True
        Me.txtMultBottom4.Name = "txtMultBottom4"
        Me.txtMultBottom4.ReadOnly = True
        Me.txtMultBottom4.Size = New System.Drawing.Size(55, 20)
        Me.txtMultBottom4.TabIndex = 601
        Me.txtMultBottom4.Tag = "3"
        Me.txtMultBottom4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox70
        '
        Me.TextBox70.BackColor = System.Drawing.Color.LightGray
        Me.TextBox70.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox70.ForeColor = System.Drawing.Color.Magenta
        Me.TextBox70.Location = New System.Drawing.Point(125, 141)
        Me.TextBox70.Multiline = True
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.ReadOnly = True
        Me.TextBox70.Size = New System.Drawing.Size(55, 20)
        Me.TextBox70.TabIndex = 601
        Me.TextBox70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMultTop4
        '
        Me.txtMultTop4.BackColor = System.Drawing.Color.LightGray
        Me.txtMultTop4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMultTop4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMultTop4.ForeColor = System.Drawing.Color.Magenta
        Me.txtMultTop4.Location = New System.Drawing.Point(125, 114)
        Me.txtMultTop4.Multiline = True
        Me.txtMultTop4.Name = "txtMultTop4"
        Me.txtMultTop4.ReadOnly = True
        Me.txtMultTop4.Size = New System.Drawing.Size(55, 20)
        Me.txtMultTop4.TabIndex = 600
        Me.txtMultTop4.Tag = "3"
        Me.txtMultTop4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox71
        '
        Me.TextBox71.BackColor = System.Drawing.Color.LightGray
        Me.TextBox71.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox71.ForeColor = System.Drawing.Color.Magenta
        Me.TextBox71.Location = New System.Drawing.Point(125, 114)
        Me.TextBox71.Multiline = True
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.ReadOnly = True
        Me.TextBox71.Size = New System.Drawing.Size(55, 20)
        Me.TextBox71.TabIndex = 600
        Me.TextBox71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMultInteger
        '
        Me.txtMultInteger.BackColor = System.Drawing.Color.LightGray
        Me.txtMultInteger.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMultInteger.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMultInteger.ForeColor = System.Drawing.Color.Magenta
        Me.txtMultInteger.Location = New System.Drawing.Point(212, 127)
        Me.txtMultInteger.Multiline = True
        Me.txtMultInteger.Name = "txtMultInteger"
        Me.txtMultInteger.ReadOnly = True
        Me.txtMultInteger.Size = New System.Drawing.Size(45, 20)
        Me.txtMultInteger.TabIndex = 599
        Me.txtMultInteger.Tag = "3"
        Me.txtMultInteger.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox74
        '
        Me.TextBox74.BackColor = System.Drawing.Color.LightGray
        Me.TextBox74.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox74.ForeColor = System.Drawing.Color.Magenta
        Me.TextBox74.Location = New System.Drawing.Point(212, 127)
        Me.TextBox74.Multiline = True
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.ReadOnly = True
        Me.TextBox74.Size = New System.Drawing.Size(45, 20)
        Me.TextBox74.TabIndex = 599
        Me.TextBox74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblDotMult
        '
        Me.lblDotMult.Font = New System.Drawing.Font("Cambria", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDotMult.ForeColor = System.Drawing.Color.Black
        Me.lblDotMult.Location = New System.Drawing.Point(93, 60)
        Me.lblDotMult.Name = "lblDotMult"
        Me.lblDotMult.Size = New System.Drawing.Size(10, 23)
        Me.lblDotMult.TabIndex = 598
        Me.lblDotMult.Text = "*"
        Me.lblDotMult.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDotMult.UseCompatibleTextRendering = True
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label74.Location = New System.Drawing.Point(18, 125)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(16, 24)
        Me.Label74.TabIndex = 577
        Me.Label74.Text = "="
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label74.UseCompatibleTextRendering = True
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Black
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Location = New System.Drawing.Point(39, 137)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(55, 1)
        Me.Label79.TabIndex = 568
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label79.UseCompatibleTextRendering = True
        '
        'txtMultBottom3
        '
        Me.txtMultBottom3.BackColor = System.Drawing.Color.LightGray
        Me.txtMultBottom3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMultBottom3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMultBottom3.ForeColor = System.Drawing.Color.Black
        Me.txtMultBottom3.Location = New System.Drawing.Point(39, 141)
        Me.txtMultBottom3.Multiline = True
        Me.txtMultBottom3.Name = "txtMultBottom3"
        Me.txtMultBottom3.ReadOnly = True
        Me.txtMultBottom3.Size = New System.Drawing.Size(55, 20)
        Me.txtMultBottom3.TabIndex = 567
        Me.txtMultBottom3.Tag = "3"
        Me.txtMultBottom3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox72
        '
        Me.TextBox72.BackColor = System.Drawing.Color.LightGray
        Me.TextBox72.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox72.ForeColor = System.Drawing.Color.Black
        Me.TextBox72.Location = New System.Drawing.Point(39, 141)
        Me.TextBox72.Multiline = True
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.ReadOnly = True
        Me.TextBox72.Size = New System.Drawing.Size(55, 20)
        Me.TextBox72.TabIndex = 567
        Me.TextBox72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMultTop3
        '
        Me.txtMultTop3.BackColor = System.Drawing.Color.LightGray
        Me.txtMultTop3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMultTop3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMultTop3.ForeColor = System.Drawing.Color.Black
        Me.txtMultTop3.Location = New System.Drawing.Point(39, 114)
        Me.txtMultTop3.Multiline = True
        Me.txtMultTop3.Name = "txtMultTop3"
        Me.txtMultTop3.ReadOnly = True
        Me.txtMultTop3.Size = New System.Drawing.Size(55, 20)
        Me.txtMultTop3.TabIndex = 566
        Me.txtMultTop3.Tag = "3"
        Me.txtMultTop3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox73
        '
        Me.TextBox73.BackColor = System.Drawing.Color.LightGray
        Me.TextBox73.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox73.ForeColor = System.Drawing.Color.Black
        Me.TextBox73.Location = New System.Drawing.Point(39, 114)
        Me.TextBox73.Multiline = True
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.ReadOnly = True
        Me.TextBox73.Size = New System.Drawing.Size(55, 20)
        Me.TextBox73.TabIndex = 566
        Me.TextBox73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Green
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Green
        Me.Label83.Location = New System.Drawing.Point(114, 72)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(55, 1)
        Me.Label83.TabIndex = 557
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label83.UseCompatibleTextRendering = True
        '
        'txtMultBottom2
        '
        Me.txtMultBottom2.BackColor = System.Drawing.Color.LightGray
        Me.txtMultBottom2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMultBottom2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMultBottom2.ForeColor = System.Drawing.Color.Green
        Me.txtMultBottom2.Location = New System.Drawing.Point(114, 76)
        Me.txtMultBottom2.Multiline = True
        Me.txtMultBottom2.Name = "txtMultBottom2"
        Me.txtMultBottom2.ReadOnly = True
        Me.txtMultBottom2.Size = New System.Drawing.Size(55, 20)
        Me.txtMultBottom2.TabIndex = 556
        Me.txtMultBottom2.Tag = "3"
        Me.txtMultBottom2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox76
        '
        Me.TextBox76.BackColor = System.Drawing.Color.LightGray
        Me.TextBox76.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox76.ForeColor = System.Drawing.Color.Green
        Me.TextBox76.Location = New System.Drawing.Point(114, 76)
        Me.TextBox76.Multiline = True
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.ReadOnly = True
        Me.TextBox76.Size = New System.Drawing.Size(55, 20)
        Me.TextBox76.TabIndex = 556
        Me.TextBox76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMultTop2
        '
        Me.txtMultTop2.BackColor = System.Drawing.Color.LightGray
        Me.txtMultTop2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMultTop2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMultTop2.ForeColor = System.Drawing.Color.Green
        Me.txtMultTop2.Location = New System.Drawing.Point(114, 49)
        Me.txtMultTop2.Multiline = True
        Me.txtMultTop2.Name = "txtMultTop2"
        Me.txtMultTop2.ReadOnly = True
        Me.txtMultTop2.Size = New System.Drawing.Size(55, 20)
        Me.txtMultTop2.TabIndex = 555
        Me.txtMultTop2.Tag = "3"
        Me.txtMultTop2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox77
        '
        Me.TextBox77.BackColor = System.Drawing.Color.LightGray
        Me.TextBox77.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox77.ForeColor = System.Drawing.Color.Green
        Me.TextBox77.Location = New System.Drawing.Point(114, 49)
        Me.TextBox77.Multiline = True
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.ReadOnly = True
        Me.TextBox77.Size = New System.Drawing.Size(55, 20)
        Me.TextBox77.TabIndex = 555
        Me.TextBox77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.Green
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Green
        Me.Label84.Location = New System.Drawing.Point(27, 72)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(55, 1)
        Me.Label84.TabIndex = 554
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label84.UseCompatibleTextRendering = True
        '
        'txtMultBottom1
        '
        Me.txtMultBottom1.BackColor = System.Drawing.Color.LightGray
        Me.txtMultBottom1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMultBottom1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMultBottom1.ForeColor = System.Drawing.Color.Green
        Me.txtMultBottom1.Location = New System.Drawing.Point(27, 76)
        Me.txtMultBottom1.Multiline = True
        Me.txtMultBottom1.Name = "txtMultBottom1"
        Me.txtMultBottom1.ReadOnly = True
        Me.txtMultBottom1.Size = New System.Drawing.Size(55, 20)
        Me.txtMultBottom1.TabIndex = 418
        Me.txtMultBottom1.Tag = "3"
        Me.txtMultBottom1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox79
        '
        Me.TextBox79.BackColor = System.Drawing.Color.LightGray
        Me.TextBox79.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox79.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox79.ForeColor = System.Drawing.Color.Green
        Me.TextBox79.Location = New System.Drawing.Point(27, 76)
        Me.TextBox79.Multiline = True
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.ReadOnly = True
        Me.TextBox79.Size = New System.Drawing.Size(55, 20)
        Me.TextBox79.TabIndex = 418
        Me.TextBox79.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtMultTop1
        '
        Me.txtMultTop1.BackColor = System.Drawing.Color.LightGray
        Me.txtMultTop1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMultTop1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMultTop1.ForeColor = System.Drawing.Color.Green
        Me.txtMultTop1.Location = New System.Drawing.Point(27, 49)
        Me.txtMultTop1.Multiline = True
        Me.txtMultTop1.Name = "txtMultTop1"
        Me.txtMultTop1.ReadOnly = True
        Me.txtMultTop1.Size = New System.Drawing.Size(55, 20)
        Me.txtMultTop1.TabIndex = 417
        Me.txtMultTop1.Tag = "3"
        Me.txtMultTop1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox80
        '
        Me.TextBox80.BackColor = System.Drawing.Color.LightGray
        Me.TextBox80.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox80.ForeColor = System.Drawing.Color.Green
        Me.TextBox80.Location = New System.Drawing.Point(27, 49)
        Me.TextBox80.Multiline = True
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.ReadOnly = True
        Me.TextBox80.Size = New System.Drawing.Size(55, 20)
        Me.TextBox80.TabIndex = 417
        Me.TextBox80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label85.Location = New System.Drawing.Point(14, 12)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(84, 20)
        Me.Label85.TabIndex = 402
        Me.Label85.Text = "Multilication"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label85.UseCompatibleTextRendering = True
        '
        'pnlSub
        '
        Me.pnlSub.BackColor = System.Drawing.Color.White
        Me.pnlSub.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlSub.Controls.Add(Me.Label82)
        Me.pnlSub.Controls.Add(Me.lblSubEqual)
        Me.pnlSub.Controls.Add(Me.lblSubLine)
        Me.pnlSub.Controls.Add(Me.txtSubBottom11)
        Me.pnlSub.Controls.Add(Me.txtSubTop11)
        Me.pnlSub.Controls.Add(Me.Label54)
        Me.pnlSub.Controls.Add(Me.Label55)
        Me.pnlSub.Controls.Add(Me.txtSubBottom10)
        Me.pnlSub.Controls.Add(Me.txtSubTop10)
        Me.pnlSub.Controls.Add(Me.Label56)
        Me.pnlSub.Controls.Add(Me.txtSubBottom9)
        Me.pnlSub.Controls.Add(Me.txtSubTop9)
        Me.pnlSub.Controls.Add(Me.Label57)
        Me.pnlSub.Controls.Add(Me.Label58)
        Me.pnlSub.Controls.Add(Me.Label59)
        Me.pnlSub.Controls.Add(Me.txtSubBottom8)
        Me.pnlSub.Controls.Add(Me.txtSubTop8)
        Me.pnlSub.Controls.Add(Me.Label60)
        Me.pnlSub.Controls.Add(Me.txtSubBottom7)
        Me.pnlSub.Controls.Add(Me.txtSubTop7)
        Me.pnlSub.Controls.Add(Me.Label61)
        Me.pnlSub.Controls.Add(Me.Label62)
        Me.pnlSub.Controls.Add(Me.lblDotSub2)
        Me.pnlSub.Controls.Add(Me.Label65)
        Me.pnlSub.Controls.Add(Me.txtSubBottom5)
        Me.pnlSub.Controls.Add(Me.txtSubTop5)
        Me.pnlSub.Controls.Add(Me.Label67)
        Me.pnlSub.Controls.Add(Me.txtSubBottom6)
        Me.pnlSub.Controls.Add(Me.txtSubTop6)
        Me.pnlSub.Controls.Add(Me.lblDotSub1)
        Me.pnlSub.Controls.Add(Me.Label69)
        Me.pnlSub.Controls.Add(Me.txtSubBottom3)
        Me.pnlSub.Controls.Add(Me.txtSubTop3)
        Me.pnlSub.Controls.Add(Me.Label70)
        Me.pnlSub.Controls.Add(Me.Label71)
        Me.pnlSub.Controls.Add(Me.txtSubBottom4)
        Me.pnlSub.Controls.Add(Me.txtSubTop4)
        Me.pnlSub.Controls.Add(Me.Label72)
        Me.pnlSub.Controls.Add(Me.Label73)
        Me.pnlSub.Controls.Add(Me.txtSubBottom2)
        Me.pnlSub.Controls.Add(Me.txtSubTop2)
        Me.pnlSub.Controls.Add(Me.Label80)
        Me.pnlSub.Controls.Add(Me.txtSubInteger)
        Me.pnlSub.Controls.Add(Me.txtSubBottom1)
        Me.pnlSub.Controls.Add(Me.txtSubTop1)
        Me.pnlSub.Controls.Add(Me.Label81)
        Me.pnlSub.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlSub.ForeColor = System.Drawing.Color.Black
        Me.pnlSub.Location = New System.Drawing.Point(631, 134)
        Me.pnlSub.Name = "pnlSub"
        Me.pnlSub.Size = New System.Drawing.Size(365, 321)
        Me.pnlSub.TabIndex = 535
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.Location = New System.Drawing.Point(193, 35)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(137, 61)
        Me.Label82.TabIndex = 619
        Me.Label82.Text = "Find a common denominator and convert both fractions to have that denominator."
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label82.UseCompatibleTextRendering = True
        '
        'lblSubEqual
        '
        Me.lblSubEqual.AutoSize = True
        Me.lblSubEqual.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubEqual.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblSubEqual.Location = New System.Drawing.Point(188, 255)
        Me.lblSubEqual.Name = "lblSubEqual"
        Me.lblSubEqual.Size = New System.Drawing.Size(16, 24)
        Me.lblSubEqual.TabIndex = 597
        Me.lblSubEqual.Text = "="
        Me.lblSubEqual.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSubEqual.UseCompatibleTextRendering = True
        '
        'lblSubLine
        '
        Me.lblSubLine.BackColor = System.Drawing.Color.Magenta
        Me.lblSubLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubLine.ForeColor = System.Drawing.Color.Magenta
        Me.lblSubLine.Location = New System.Drawing.Point(260, 267)
        Me.lblSubLine.Name = "lblSubLine"
        Me.lblSubLine.Size = New System.Drawing.Size(55, 1)
        Me.lblSubLine.TabIndex = 596
        Me.lblSubLine.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSubLine.UseCompatibleTextRendering = True
        '
        'txtSubBottom11
        '
        Me.txtSubBottom11.BackColor = System.Drawing.Color.LightGray
        Me.txtSubBottom11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubBottom11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubBottom11.ForeColor = System.Drawing.Color.Magenta
        Me.txtSubBottom11.Location = New System.Drawing.Point(260, 271)
        Me.txtSubBottom11.Multiline = True
        Me.txtSubBottom11.Name = "txtSubBottom11"
        Me.txtSubBottom11.ReadOnly = True
        Me.txtSubBottom11.Size = New System.Drawing.Size(55, 20)
        Me.txtSubBottom11.TabIndex = 595
        Me.txtSubBottom11.Tag = "3"
        Me.txtSubBottom11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSubTop11
        '
        Me.txtSubTop11.BackColor = System.Drawing.Color.LightGray
        Me.txtSubTop11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubTop11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTop11.ForeColor = System.Drawing.Color.Magenta
        Me.txtSubTop11.Location = New System.Drawing.Point(260, 244)
        Me.txtSubTop11.Multiline = True
        Me.txtSubTop11.Name = "txtSubTop11"
        Me.txtSubTop11.ReadOnly = True
        Me.txtSubTop11.Size = New System.Drawing.Size(55, 20)
        Me.txtSubTop11.TabIndex = 594
        Me.txtSubTop11.Tag = "3"
        Me.txtSubTop11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label54.Location = New System.Drawing.Point(101, 255)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(16, 24)
        Me.Label54.TabIndex = 593
        Me.Label54.Text = "="
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label54.UseCompatibleTextRendering = True
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Magenta
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Magenta
        Me.Label55.Location = New System.Drawing.Point(126, 267)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(55, 1)
        Me.Label55.TabIndex = 592
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label55.UseCompatibleTextRendering = True
        '
        'txtSubBottom10
        '
        Me.txtSubBottom10.BackColor = System.Drawing.Color.LightGray
        Me.txtSubBottom10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubBottom10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubBottom10.ForeColor = System.Drawing.Color.Magenta
        Me.txtSubBottom10.Location = New System.Drawing.Point(126, 271)
        Me.txtSubBottom10.Multiline = True
        Me.txtSubBottom10.Name = "txtSubBottom10"
        Me.txtSubBottom10.ReadOnly = True
        Me.txtSubBottom10.Size = New System.Drawing.Size(55, 20)
        Me.txtSubBottom10.TabIndex = 591
        Me.txtSubBottom10.Tag = "3"
        Me.txtSubBottom10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSubTop10
        '
        Me.txtSubTop10.BackColor = System.Drawing.Color.LightGray
        Me.txtSubTop10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubTop10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTop10.ForeColor = System.Drawing.Color.Magenta
        Me.txtSubTop10.Location = New System.Drawing.Point(126, 244)
        Me.txtSubTop10.Multiline = True
        Me.txtSubTop10.Name = "txtSubTop10"
        Me.txtSubTop10.ReadOnly = True
        Me.txtSubTop10.Size = New System.Drawing.Size(55, 20)
        Me.txtSubTop10.TabIndex = 590
        Me.txtSubTop10.Tag = "3"
        Me.txtSubTop10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Black
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(39, 267)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(55, 1)
        Me.Label56.TabIndex = 589
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label56.UseCompatibleTextRendering = True
        '
        'txtSubBottom9
        '
        Me.txtSubBottom9.BackColor = System.Drawing.Color.LightGray
        Me.txtSubBottom9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubBottom9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubBottom9.ForeColor = System.Drawing.Color.Black
        Me.txtSubBottom9.Location = New System.Drawing.Point(39, 271)
        Me.txtSubBottom9.Multiline = True
        Me.txtSubBottom9.Name = "txtSubBottom9"
        Me.txtSubBottom9.ReadOnly = True
        Me.txtSubBottom9.Size = New System.Drawing.Size(55, 20)
        Me.txtSubBottom9.TabIndex = 588
        Me.txtSubBottom9.Tag = "3"
        Me.txtSubBottom9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSubTop9
        '
        Me.txtSubTop9.BackColor = System.Drawing.Color.LightGray
        Me.txtSubTop9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubTop9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTop9.ForeColor = System.Drawing.Color.Black
        Me.txtSubTop9.Location = New System.Drawing.Point(39, 244)
        Me.txtSubTop9.Multiline = True
        Me.txtSubTop9.Name = "txtSubTop9"
        Me.txtSubTop9.ReadOnly = True
        Me.txtSubTop9.Size = New System.Drawing.Size(55, 20)
        Me.txtSubTop9.TabIndex = 587
        Me.txtSubTop9.Tag = "3"
        Me.txtSubTop9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label57.Location = New System.Drawing.Point(18, 255)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(16, 24)
        Me.Label57.TabIndex = 586
        Me.Label57.Text = "="
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label57.UseCompatibleTextRendering = True
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Cambria", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(102, 187)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(15, 31)
        Me.Label58.TabIndex = 585
        Me.Label58.Text = "-"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label58.UseCompatibleTextRendering = True
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Black
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(126, 202)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(55, 1)
        Me.Label59.TabIndex = 584
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label59.UseCompatibleTextRendering = True
        '
        'txtSubBottom8
        '
        Me.txtSubBottom8.BackColor = System.Drawing.Color.LightGray
        Me.txtSubBottom8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubBottom8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubBottom8.ForeColor = System.Drawing.Color.Black
        Me.txtSubBottom8.Location = New System.Drawing.Point(126, 206)
        Me.txtSubBottom8.Multiline = True
        Me.txtSubBottom8.Name = "txtSubBottom8"
        Me.txtSubBottom8.ReadOnly = True
        Me.txtSubBottom8.Size = New System.Drawing.Size(55, 20)
        Me.txtSubBottom8.TabIndex = 583
        Me.txtSubBottom8.Tag = "3"
        Me.txtSubBottom8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSubTop8
        '
        Me.txtSubTop8.BackColor = System.Drawing.Color.LightGray
        Me.txtSubTop8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubTop8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTop8.ForeColor = System.Drawing.Color.Black
        Me.txtSubTop8.Location = New System.Drawing.Point(126, 179)
        Me.txtSubTop8.Multiline = True
        Me.txtSubTop8.Name = "txtSubTop8"
        Me.txtSubTop8.ReadOnly = True
        Me.txtSubTop8.Size = New System.Drawing.Size(55, 20)
        Me.txtSubTop8.TabIndex = 582
        Me.txtSubTop8.Tag = "3"
        Me.txtSubTop8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Black
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(39, 202)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(55, 1)
        Me.Label60.TabIndex = 581
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label60.UseCompatibleTextRendering = True
        '
        'txtSubBottom7
        '
        Me.txtSubBottom7.BackColor = System.Drawing.Color.LightGray
        Me.txtSubBottom7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubBottom7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubBottom7.ForeColor = System.Drawing.Color.Black
        Me.txtSubBottom7.Location = New System.Drawing.Point(39, 206)
        Me.txtSubBottom7.Multiline = True
        Me.txtSubBottom7.Name = "txtSubBottom7"
        Me.txtSubBottom7.ReadOnly = True
        Me.txtSubBottom7.Size = New System.Drawing.Size(55, 20)
        Me.txtSubBottom7.TabIndex = 580
        Me.txtSubBottom7.Tag = "3"
        Me.txtSubBottom7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSubTop7
        '
        Me.txtSubTop7.BackColor = System.Drawing.Color.LightGray
        Me.txtSubTop7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubTop7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTop7.ForeColor = System.Drawing.Color.Black
        Me.txtSubTop7.Location = New System.Drawing.Point(39, 179)
        Me.txtSubTop7.Multiline = True
        Me.txtSubTop7.Name = "txtSubTop7"
        Me.txtSubTop7.ReadOnly = True
        Me.txtSubTop7.Size = New System.Drawing.Size(55, 20)
        Me.txtSubTop7.TabIndex = 579
        Me.txtSubTop7.Tag = "3"
        Me.txtSubTop7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label61.Location = New System.Drawing.Point(18, 190)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(16, 24)
        Me.Label61.TabIndex = 578
        Me.Label61.Text = "="
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label61.UseCompatibleTextRendering = True
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label62.Location = New System.Drawing.Point(18, 125)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(16, 24)
        Me.Label62.TabIndex = 577
        Me.Label62.Text = "="
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label62.UseCompatibleTextRendering = True
        '
        'lblDotSub2
        '
        Me.lblDotSub2.Font = New System.Drawing.Font("Cambria", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDotSub2.ForeColor = System.Drawing.Color.Black
        Me.lblDotSub2.Location = New System.Drawing.Point(249, 125)
        Me.lblDotSub2.Name = "lblDotSub2"
        Me.lblDotSub2.Size = New System.Drawing.Size(10, 23)
        Me.lblDotSub2.TabIndex = 576
        Me.lblDotSub2.Text = "*"
        Me.lblDotSub2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDotSub2.UseCompatibleTextRendering = True
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Black
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(193, 137)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(55, 1)
        Me.Label65.TabIndex = 575
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label65.UseCompatibleTextRendering = True
        '
        'txtSubBottom5
        '
        Me.txtSubBottom5.BackColor = System.Drawing.Color.LightGray
        Me.txtSubBottom5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubBottom5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubBottom5.ForeColor = System.Drawing.Color.Black
        Me.txtSubBottom5.Location = New System.Drawing.Point(193, 141)
        Me.txtSubBottom5.Multiline = True
        Me.txtSubBottom5.Name = "txtSubBottom5"
        Me.txtSubBottom5.ReadOnly = True
        Me.txtSubBottom5.Size = New System.Drawing.Size(55, 20)
        Me.txtSubBottom5.TabIndex = 574
        Me.txtSubBottom5.Tag = "3"
        Me.txtSubBottom5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSubTop5
        '
        Me.txtSubTop5.BackColor = System.Drawing.Color.LightGray
        Me.txtSubTop5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubTop5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTop5.ForeColor = System.Drawing.Color.Black
        Me.txtSubTop5.Location = New System.Drawing.Point(193, 114)
        Me.txtSubTop5.Multiline = True
        Me.txtSubTop5.Name = "txtSubTop5"
        Me.txtSubTop5.ReadOnly = True
        Me.txtSubTop5.Size = New System.Drawing.Size(55, 20)
        Me.txtSubTop5.TabIndex = 573
        Me.txtSubTop5.Tag = "3"
        Me.txtSubTop5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Black
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(260, 137)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(55, 1)
        Me.Label67.TabIndex = 572
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label67.UseCompatibleTextRendering = True
        '
        'txtSubBottom6
        '
        Me.txtSubBottom6.BackColor = System.Drawing.Color.LightGray
        Me.txtSubBottom6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubBottom6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubBottom6.ForeColor = System.Drawing.Color.Black
        Me.txtSubBottom6.Location = New System.Drawing.Point(260, 141)
        Me.txtSubBottom6.Multiline = True
        Me.txtSubBottom6.Name = "txtSubBottom6"
        Me.txtSubBottom6.ReadOnly = True
        Me.txtSubBottom6.Size = New System.Drawing.Size(55, 20)
        Me.txtSubBottom6.TabIndex = 571
        Me.txtSubBottom6.Tag = "3"
        Me.txtSubBottom6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSubTop6
        '
        Me.txtSubTop6.BackColor = System.Drawing.Color.LightGray
        Me.txtSubTop6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubTop6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTop6.ForeColor = System.Drawing.Color.Black
        Me.txtSubTop6.Location = New System.Drawing.Point(260, 114)
        Me.txtSubTop6.Multiline = True
        Me.txtSubTop6.Name = "txtSubTop6"
        Me.txtSubTop6.ReadOnly = True
        Me.txtSubTop6.Size = New System.Drawing.Size(55, 20)
        Me.txtSubTop6.TabIndex = 570
        Me.txtSubTop6.Tag = "3"
        Me.txtSubTop6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblDotSub1
        '
        Me.lblDotSub1.Font = New System.Drawing.Font("Cambria", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDotSub1.ForeColor = System.Drawing.Color.Black
        Me.lblDotSub1.Location = New System.Drawing.Point(95, 125)
        Me.lblDotSub1.Name = "lblDotSub1"
        Me.lblDotSub1.Size = New System.Drawing.Size(10, 23)
        Me.lblDotSub1.TabIndex = 569
        Me.lblDotSub1.Text = "*"
        Me.lblDotSub1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDotSub1.UseCompatibleTextRendering = True
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Black
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(39, 137)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(55, 1)
        Me.Label69.TabIndex = 568
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label69.UseCompatibleTextRendering = True
        '
        'txtSubBottom3
        '
        Me.txtSubBottom3.BackColor = System.Drawing.Color.LightGray
        Me.txtSubBottom3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubBottom3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubBottom3.ForeColor = System.Drawing.Color.Black
        Me.txtSubBottom3.Location = New System.Drawing.Point(39, 141)
        Me.txtSubBottom3.Multiline = True
        Me.txtSubBottom3.Name = "txtSubBottom3"
        Me.txtSubBottom3.ReadOnly = True
        Me.txtSubBottom3.Size = New System.Drawing.Size(55, 20)
        Me.txtSubBottom3.TabIndex = 567
        Me.txtSubBottom3.Tag = "3"
        Me.txtSubBottom3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSubTop3
        '
        Me.txtSubTop3.BackColor = System.Drawing.Color.LightGray
        Me.txtSubTop3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubTop3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTop3.ForeColor = System.Drawing.Color.Black
        Me.txtSubTop3.Location = New System.Drawing.Point(39, 114)
        Me.txtSubTop3.Multiline = True
        Me.txtSubTop3.Name = "txtSubTop3"
        Me.txtSubTop3.ReadOnly = True
        Me.txtSubTop3.Size = New System.Drawing.Size(55, 20)
        Me.txtSubTop3.TabIndex = 566
        Me.txtSubTop3.Tag = "3"
        Me.txtSubTop3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Cambria", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Black
        Me.Label70.Location = New System.Drawing.Point(169, 122)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(15, 31)
        Me.Label70.TabIndex = 565
        Me.Label70.Text = "-"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label70.UseCompatibleTextRendering = True
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Black
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.Black
        Me.Label71.Location = New System.Drawing.Point(106, 137)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(55, 1)
        Me.Label71.TabIndex = 561
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label71.UseCompatibleTextRendering = True
        '
        'txtSubBottom4
        '
        Me.txtSubBottom4.BackColor = System.Drawing.Color.LightGray
        Me.txtSubBottom4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubBottom4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubBottom4.ForeColor = System.Drawing.Color.Black
        Me.txtSubBottom4.Location = New System.Drawing.Point(106, 141)
        Me.txtSubBottom4.Multiline = True
        Me.txtSubBottom4.Name = "txtSubBottom4"
        Me.txtSubBottom4.ReadOnly = True
        Me.txtSubBottom4.Size = New System.Drawing.Size(55, 20)
        Me.txtSubBottom4.TabIndex = 560
        Me.txtSubBottom4.Tag = "3"
        Me.txtSubBottom4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSubTop4
        '
        Me.txtSubTop4.BackColor = System.Drawing.Color.LightGray
        Me.txtSubTop4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubTop4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTop4.ForeColor = System.Drawing.Color.Black
        Me.txtSubTop4.Location = New System.Drawing.Point(106, 114)
        Me.txtSubTop4.Multiline = True
        Me.txtSubTop4.Name = "txtSubTop4"
        Me.txtSubTop4.ReadOnly = True
        Me.txtSubTop4.Size = New System.Drawing.Size(55, 20)
        Me.txtSubTop4.TabIndex = 559
        Me.txtSubTop4.Tag = "3"
        Me.txtSubTop4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Cambria", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.Black
        Me.Label72.Location = New System.Drawing.Point(90, 57)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(15, 31)
        Me.Label72.TabIndex = 558
        Me.Label72.Text = "-"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label72.UseCompatibleTextRendering = True
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Green
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Green
        Me.Label73.Location = New System.Drawing.Point(114, 72)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(55, 1)
        Me.Label73.TabIndex = 557
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label73.UseCompatibleTextRendering = True
        '
        'txtSubBottom2
        '
        Me.txtSubBottom2.BackColor = System.Drawing.Color.LightGray
        Me.txtSubBottom2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubBottom2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubBottom2.ForeColor = System.Drawing.Color.Green
        Me.txtSubBottom2.Location = New System.Drawing.Point(114, 76)
        Me.txtSubBottom2.Multiline = True
        Me.txtSubBottom2.Name = "txtSubBottom2"
        Me.txtSubBottom2.ReadOnly = True
        Me.txtSubBottom2.Size = New System.Drawing.Size(55, 20)
        Me.txtSubBottom2.TabIndex = 556
        Me.txtSubBottom2.Tag = "3"
        Me.txtSubBottom2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSubTop2
        '
        Me.txtSubTop2.BackColor = System.Drawing.Color.LightGray
        Me.txtSubTop2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubTop2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTop2.ForeColor = System.Drawing.Color.Green
        Me.txtSubTop2.Location = New System.Drawing.Point(114, 49)
        Me.txtSubTop2.Multiline = True
        Me.txtSubTop2.Name = "txtSubTop2"
        Me.txtSubTop2.ReadOnly = True
        Me.txtSubTop2.Size = New System.Drawing.Size(55, 20)
        Me.txtSubTop2.TabIndex = 555
        Me.txtSubTop2.Tag = "3"
        Me.txtSubTop2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Green
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Green
        Me.Label80.Location = New System.Drawing.Point(27, 72)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(55, 1)
        Me.Label80.TabIndex = 554
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label80.UseCompatibleTextRendering = True
        '
        'txtSubInteger
        '
        Me.txtSubInteger.BackColor = System.Drawing.Color.LightGray
        Me.txtSubInteger.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubInteger.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubInteger.ForeColor = System.Drawing.Color.Magenta
        Me.txtSubInteger.Location = New System.Drawing.Point(213, 257)
        Me.txtSubInteger.Multiline = True
        Me.txtSubInteger.Name = "txtSubInteger"
        Me.txtSubInteger.ReadOnly = True
        Me.txtSubInteger.Size = New System.Drawing.Size(45, 20)
        Me.txtSubInteger.TabIndex = 419
        Me.txtSubInteger.Tag = "3"
        Me.txtSubInteger.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSubBottom1
        '
        Me.txtSubBottom1.BackColor = System.Drawing.Color.LightGray
        Me.txtSubBottom1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubBottom1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubBottom1.ForeColor = System.Drawing.Color.Green
        Me.txtSubBottom1.Location = New System.Drawing.Point(27, 76)
        Me.txtSubBottom1.Multiline = True
        Me.txtSubBottom1.Name = "txtSubBottom1"
        Me.txtSubBottom1.ReadOnly = True
        Me.txtSubBottom1.Size = New System.Drawing.Size(55, 20)
        Me.txtSubBottom1.TabIndex = 418
        Me.txtSubBottom1.Tag = "3"
        Me.txtSubBottom1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSubTop1
        '
        Me.txtSubTop1.BackColor = System.Drawing.Color.LightGray
        Me.txtSubTop1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSubTop1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSubTop1.ForeColor = System.Drawing.Color.Green
        Me.txtSubTop1.Location = New System.Drawing.Point(27, 49)
        Me.txtSubTop1.Multiline = True
        Me.txtSubTop1.Name = "txtSubTop1"
        Me.txtSubTop1.ReadOnly = True
        Me.txtSubTop1.Size = New System.Drawing.Size(55, 20)
        Me.txtSubTop1.TabIndex = 417
        Me.txtSubTop1.Tag = "3"
        Me.txtSubTop1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label81.Location = New System.Drawing.Point(14, 12)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(77, 20)
        Me.Label81.TabIndex = 402
        Me.Label81.Text = "Subtraction"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label81.UseCompatibleTextRendering = True
        '
        'pnlDiv
        '
        Me.pnlDiv.BackColor = System.Drawing.Color.White
        Me.pnlDiv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlDiv.Controls.Add(Me.Label15)
        Me.pnlDiv.Controls.Add(Me.lblDotDiv)
        Me.pnlDiv.Controls.Add(Me.Label87)
        Me.pnlDiv.Controls.Add(Me.txtDivBottom3)
        Me.pnlDiv.Controls.Add(Me.txtDivTop3)
        Me.pnlDiv.Controls.Add(Me.Label88)
        Me.pnlDiv.Controls.Add(Me.txtDivBottom4)
        Me.pnlDiv.Controls.Add(Me.txtDivTop4)
        Me.pnlDiv.Controls.Add(Me.Label89)
        Me.pnlDiv.Controls.Add(Me.lblDivEqual)
        Me.pnlDiv.Controls.Add(Me.lblDivLine)
        Me.pnlDiv.Controls.Add(Me.txtDivBottom7)
        Me.pnlDiv.Controls.Add(Me.txtDivTop7)
        Me.pnlDiv.Controls.Add(Me.Label7)
        Me.pnlDiv.Controls.Add(Me.Label8)
        Me.pnlDiv.Controls.Add(Me.txtDivBottom6)
        Me.pnlDiv.Controls.Add(Me.txtDivTop6)
        Me.pnlDiv.Controls.Add(Me.txtDivInteger)
        Me.pnlDiv.Controls.Add(Me.lblSlash)
        Me.pnlDiv.Controls.Add(Me.Label17)
        Me.pnlDiv.Controls.Add(Me.Label36)
        Me.pnlDiv.Controls.Add(Me.txtDivBottom5)
        Me.pnlDiv.Controls.Add(Me.txtDivTop5)
        Me.pnlDiv.Controls.Add(Me.Label39)
        Me.pnlDiv.Controls.Add(Me.txtDivBottom2)
        Me.pnlDiv.Controls.Add(Me.txtDivTop2)
        Me.pnlDiv.Controls.Add(Me.Label63)
        Me.pnlDiv.Controls.Add(Me.txtDivBottom1)
        Me.pnlDiv.Controls.Add(Me.txtDivTop1)
        Me.pnlDiv.Controls.Add(Me.Label66)
        Me.pnlDiv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlDiv.ForeColor = System.Drawing.Color.Black
        Me.pnlDiv.Location = New System.Drawing.Point(631, 470)
        Me.pnlDiv.Name = "pnlDiv"
        Me.pnlDiv.Size = New System.Drawing.Size(365, 192)
        Me.pnlDiv.TabIndex = 536
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(259, 10)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(79, 30)
        Me.Label15.TabIndex = 616
        Me.Label15.Text = "Flip that guy" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and multiply."
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label15.UseCompatibleTextRendering = True
        '
        'lblDotDiv
        '
        Me.lblDotDiv.Font = New System.Drawing.Font("Cambria", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDotDiv.ForeColor = System.Drawing.Color.Black
        Me.lblDotDiv.Location = New System.Drawing.Point(260, 60)
        Me.lblDotDiv.Name = "lblDotDiv"
        Me.lblDotDiv.Size = New System.Drawing.Size(10, 23)
        Me.lblDotDiv.TabIndex = 615
        Me.lblDotDiv.Text = "*"
        Me.lblDotDiv.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDotDiv.UseCompatibleTextRendering = True
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.Black
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.Location = New System.Drawing.Point(204, 72)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(55, 1)
        Me.Label87.TabIndex = 614
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label87.UseCompatibleTextRendering = True
        '
        'txtDivBottom3
        '
        Me.txtDivBottom3.BackColor = System.Drawing.Color.LightGray
        Me.txtDivBottom3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDivBottom3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDivBottom3.ForeColor = System.Drawing.Color.Black
        Me.txtDivBottom3.Location = New System.Drawing.Point(204, 76)
        Me.txtDivBottom3.Multiline = True
        Me.txtDivBottom3.Name = "txtDivBottom3"
        Me.txtDivBottom3.ReadOnly = True
        Me.txtDivBottom3.Size = New System.Drawing.Size(55, 20)
        Me.txtDivBottom3.TabIndex = 613
        Me.txtDivBottom3.Tag = "3"
        Me.txtDivBottom3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDivTop3
        '
        Me.txtDivTop3.BackColor = System.Drawing.Color.LightGray
        Me.txtDivTop3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDivTop3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDivTop3.ForeColor = System.Drawing.Color.Black
        Me.txtDivTop3.Location = New System.Drawing.Point(204, 49)
        Me.txtDivTop3.Multiline = True
        Me.txtDivTop3.Name = "txtDivTop3"
        Me.txtDivTop3.ReadOnly = True
        Me.txtDivTop3.Size = New System.Drawing.Size(55, 20)
        Me.txtDivTop3.TabIndex = 612
        Me.txtDivTop3.Tag = "3"
        Me.txtDivTop3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.Black
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Black
        Me.Label88.Location = New System.Drawing.Point(271, 72)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(55, 1)
        Me.Label88.TabIndex = 611
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label88.UseCompatibleTextRendering = True
        '
        'txtDivBottom4
        '
        Me.txtDivBottom4.BackColor = System.Drawing.Color.LightGray
        Me.txtDivBottom4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDivBottom4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDivBottom4.ForeColor = System.Drawing.Color.Black
        Me.txtDivBottom4.Location = New System.Drawing.Point(271, 76)
        Me.txtDivBottom4.Multiline = True
        Me.txtDivBottom4.Name = "txtDivBottom4"
        Me.txtDivBottom4.ReadOnly = True
        Me.txtDivBottom4.Size = New System.Drawing.Size(55, 20)
        Me.txtDivBottom4.TabIndex = 610
        Me.txtDivBottom4.Tag = "3"
        Me.txtDivBottom4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDivTop4
        '
        Me.txtDivTop4.BackColor = System.Drawing.Color.LightGray
        Me.txtDivTop4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDivTop4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDivTop4.ForeColor = System.Drawing.Color.Black
        Me.txtDivTop4.Location = New System.Drawing.Point(271, 49)
        Me.txtDivTop4.Multiline = True
        Me.txtDivTop4.Name = "txtDivTop4"
        Me.txtDivTop4.ReadOnly = True
        Me.txtDivTop4.Size = New System.Drawing.Size(55, 20)
        Me.txtDivTop4.TabIndex = 609
        Me.txtDivTop4.Tag = "3"
        Me.txtDivTop4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label89.Location = New System.Drawing.Point(179, 60)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(16, 24)
        Me.Label89.TabIndex = 608
        Me.Label89.Text = "="
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label89.UseCompatibleTextRendering = True
        '
        'lblDivEqual
        '
        Me.lblDivEqual.AutoSize = True
        Me.lblDivEqual.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDivEqual.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblDivEqual.Location = New System.Drawing.Point(187, 125)
        Me.lblDivEqual.Name = "lblDivEqual"
        Me.lblDivEqual.Size = New System.Drawing.Size(16, 24)
        Me.lblDivEqual.TabIndex = 607
        Me.lblDivEqual.Text = "="
        Me.lblDivEqual.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblDivEqual.UseCompatibleTextRendering = True
        '
        'lblDivLine
        '
        Me.lblDivLine.BackColor = System.Drawing.Color.Magenta
        Me.lblDivLine.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDivLine.ForeColor = System.Drawing.Color.Magenta
        Me.lblDivLine.Location = New System.Drawing.Point(259, 137)
        Me.lblDivLine.Name = "lblDivLine"
        Me.lblDivLine.Size = New System.Drawing.Size(55, 1)
        Me.lblDivLine.TabIndex = 606
        Me.lblDivLine.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDivLine.UseCompatibleTextRendering = True
        '
        'txtDivBottom7
        '
        Me.txtDivBottom7.BackColor = System.Drawing.Color.LightGray
        Me.txtDivBottom7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDivBottom7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDivBottom7.ForeColor = System.Drawing.Color.Magenta
        Me.txtDivBottom7.Location = New System.Drawing.Point(259, 141)
        Me.txtDivBottom7.Multiline = True
        Me.txtDivBottom7.Name = "txtDivBottom7"
        Me.txtDivBottom7.ReadOnly = True
        Me.txtDivBottom7.Size = New System.Drawing.Size(55, 20)
        Me.txtDivBottom7.TabIndex = 605
        Me.txtDivBottom7.Tag = "3"
        Me.txtDivBottom7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDivTop7
        '
        Me.txtDivTop7.BackColor = System.Drawing.Color.LightGray
        Me.txtDivTop7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDivTop7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDivTop7.ForeColor = System.Drawing.Color.Magenta
        Me.txtDivTop7.Location = New System.Drawing.Point(259, 114)
        Me.txtDivTop7.Multiline = True
        Me.txtDivTop7.Name = "txtDivTop7"
        Me.txtDivTop7.ReadOnly = True
        Me.txtDivTop7.Size = New System.Drawing.Size(55, 20)
        Me.txtDivTop7.TabIndex = 604
        Me.txtDivTop7.Tag = "3"
        Me.txtDivTop7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label7.Location = New System.Drawing.Point(100, 125)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 24)
        Me.Label7.TabIndex = 603
        Me.Label7.Text = "="
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label7.UseCompatibleTextRendering = True
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Magenta
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Magenta
        Me.Label8.Location = New System.Drawing.Point(125, 137)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 1)
        Me.Label8.TabIndex = 602
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.UseCompatibleTextRendering = True
        '
        'txtDivBottom6
        '
        Me.txtDivBottom6.BackColor = System.Drawing.Color.LightGray
        Me.txtDivBottom6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDivBottom6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDivBottom6.ForeColor = System.Drawing.Color.Magenta
        Me.txtDivBottom6.Location = New System.Drawing.Point(125, 141)
        Me.txtDivBottom6.Multiline = True
        Me.txtDivBottom6.Name = "txtDivBottom6"
        Me.txtDivBottom6.ReadOnly = True
        Me.txtDivBottom6.Size = New System.Drawing.Size(55, 20)
        Me.txtDivBottom6.TabIndex = 601
        Me.txtDivBottom6.Tag = "3"
        Me.txtDivBottom6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDivTop6
        '
        Me.txtDivTop6.BackColor = System.Drawing.Color.LightGray
        Me.txtDivTop6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDivTop6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDivTop6.ForeColor = System.Drawing.Color.Magenta
        Me.txtDivTop6.Location = New System.Drawing.Point(125, 114)
        Me.txtDivTop6.Multiline = True
        Me.txtDivTop6.Name = "txtDivTop6"
        Me.txtDivTop6.ReadOnly = True
        Me.txtDivTop6.Size = New System.Drawing.Size(55, 20)
        Me.txtDivTop6.TabIndex = 600
        Me.txtDivTop6.Tag = "3"
        Me.txtDivTop6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDivInteger
        '
        Me.txtDivInteger.BackColor = System.Drawing.Color.LightGray
        Me.txtDivInteger.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDivInteger.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDivInteger.ForeColor = System.Drawing.Color.Magenta
        Me.txtDivInteger.Location = New System.Drawing.Point(212, 127)
        Me.txtDivInteger.Multiline = True
        Me.txtDivInteger.Name = "txtDivInteger"
        Me.txtDivInteger.ReadOnly = True
        Me.txtDivInteger.Size = New System.Drawing.Size(45, 20)
        Me.txtDivInteger.TabIndex = 599
        Me.txtDivInteger.Tag = "3"
        Me.txtDivInteger.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSlash
        '
        Me.lblSlash.Font = New System.Drawing.Font("Cambria", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlash.ForeColor = System.Drawing.Color.Black
        Me.lblSlash.Location = New System.Drawing.Point(92, 60)
        Me.lblSlash.Name = "lblSlash"
        Me.lblSlash.Size = New System.Drawing.Size(10, 23)
        Me.lblSlash.TabIndex = 598
        Me.lblSlash.Text = "/"
        Me.lblSlash.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSlash.UseCompatibleTextRendering = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Cambria", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label17.Location = New System.Drawing.Point(18, 125)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(16, 24)
        Me.Label17.TabIndex = 577
        Me.Label17.Text = "="
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label17.UseCompatibleTextRendering = True
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Black
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(39, 137)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(55, 1)
        Me.Label36.TabIndex = 568
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label36.UseCompatibleTextRendering = True
        '
        'txtDivBottom5
        '
        Me.txtDivBottom5.BackColor = System.Drawing.Color.LightGray
        Me.txtDivBottom5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDivBottom5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDivBottom5.ForeColor = System.Drawing.Color.Black
        Me.txtDivBottom5.Location = New System.Drawing.Point(39, 141)
        Me.txtDivBottom5.Multiline = True
        Me.txtDivBottom5.Name = "txtDivBottom5"
        Me.txtDivBottom5.ReadOnly = True
        Me.txtDivBottom5.Size = New System.Drawing.Size(55, 20)
        Me.txtDivBottom5.TabIndex = 567
        Me.txtDivBottom5.Tag = "3"
        Me.txtDivBottom5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDivTop5
        '
        Me.txtDivTop5.BackColor = System.Drawing.Color.LightGray
        Me.txtDivTop5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDivTop5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDivTop5.ForeColor = System.Drawing.Color.Black
        Me.txtDivTop5.Location = New System.Drawing.Point(39, 114)
        Me.txtDivTop5.Multiline = True
        Me.txtDivTop5.Name = "txtDivTop5"
        Me.txtDivTop5.ReadOnly = True
        Me.txtDivTop5.Size = New System.Drawing.Size(55, 20)
        Me.txtDivTop5.TabIndex = 566
        Me.txtDivTop5.Tag = "3"
        Me.txtDivTop5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Green
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Green
        Me.Label39.Location = New System.Drawing.Point(114, 72)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(55, 1)
        Me.Label39.TabIndex = 557
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label39.UseCompatibleTextRendering = True
        '
        'txtDivBottom2
        '
        Me.txtDivBottom2.BackColor = System.Drawing.Color.LightGray
        Me.txtDivBottom2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDivBottom2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDivBottom2.ForeColor = System.Drawing.Color.Green
        Me.txtDivBottom2.Location = New System.Drawing.Point(114, 76)
        Me.txtDivBottom2.Multiline = True
        Me.txtDivBottom2.Name = "txtDivBottom2"
        Me.txtDivBottom2.ReadOnly = True
        Me.txtDivBottom2.Size = New System.Drawing.Size(55, 20)
        Me.txtDivBottom2.TabIndex = 556
        Me.txtDivBottom2.Tag = "3"
        Me.txtDivBottom2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDivTop2
        '
        Me.txtDivTop2.BackColor = System.Drawing.Color.LightGray
        Me.txtDivTop2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDivTop2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDivTop2.ForeColor = System.Drawing.Color.Green
        Me.txtDivTop2.Location = New System.Drawing.Point(114, 49)
        Me.txtDivTop2.Multiline = True
        Me.txtDivTop2.Name = "txtDivTop2"
        Me.txtDivTop2.ReadOnly = True
        Me.txtDivTop2.Size = New System.Drawing.Size(55, 20)
        Me.txtDivTop2.TabIndex = 555
        Me.txtDivTop2.Tag = "3"
        Me.txtDivTop2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Green
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Green
        Me.Label63.Location = New System.Drawing.Point(27, 72)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(55, 1)
        Me.Label63.TabIndex = 554
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label63.UseCompatibleTextRendering = True
        '
        'txtDivBottom1
        '
        Me.txtDivBottom1.BackColor = System.Drawing.Color.LightGray
        Me.txtDivBottom1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDivBottom1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDivBottom1.ForeColor = System.Drawing.Color.Green
        Me.txtDivBottom1.Location = New System.Drawing.Point(27, 76)
        Me.txtDivBottom1.Multiline = True
        Me.txtDivBottom1.Name = "txtDivBottom1"
        Me.txtDivBottom1.ReadOnly = True
        Me.txtDivBottom1.Size = New System.Drawing.Size(55, 20)
        Me.txtDivBottom1.TabIndex = 418
        Me.txtDivBottom1.Tag = "3"
        Me.txtDivBottom1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDivTop1
        '
        Me.txtDivTop1.BackColor = System.Drawing.Color.LightGray
        Me.txtDivTop1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDivTop1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDivTop1.ForeColor = System.Drawing.Color.Green
        Me.txtDivTop1.Location = New System.Drawing.Point(27, 49)
        Me.txtDivTop1.Multiline = True
        Me.txtDivTop1.Name = "txtDivTop1"
        Me.txtDivTop1.ReadOnly = True
        Me.txtDivTop1.Size = New System.Drawing.Size(55, 20)
        Me.txtDivTop1.TabIndex = 417
        Me.txtDivTop1.Tag = "3"
        Me.txtDivTop1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label66.Location = New System.Drawing.Point(14, 12)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(56, 20)
        Me.Label66.TabIndex = 402
        Me.Label66.Text = "Division"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label66.UseCompatibleTextRendering = True
        '
        'EN_PDF_FractionOperations
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.pnlDiv)
        Me.Controls.Add(Me.pnlSub)
        Me.Controls.Add(Me.pnlMult)
        Me.Controls.Add(Me.pnlMixed)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.btnGlossary)
        Me.Controls.Add(Me.btnCloseForm)
        Me.Controls.Add(Me.btnUserGuide)
        Me.Controls.Add(Me.txtTest)
        Me.Controls.Add(Me.pnlAdd)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnPrint)
        Me.Name = "EN_PDF_FractionOperations"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Operations with Fractions"
        Me.pnlAdd.ResumeLayout(False)
        Me.pnlAdd.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.pnlMixed.ResumeLayout(False)
        Me.grpB.ResumeLayout(False)
        Me.grpB.PerformLayout()
        Me.grpA.ResumeLayout(False)
        Me.grpA.PerformLayout()
        Me.pnlMult.ResumeLayout(False)
        Me.pnlMult.PerformLayout()
        Me.pnlSub.ResumeLayout(False)
        Me.pnlSub.PerformLayout()
        Me.pnlDiv.ResumeLayout(False)
        Me.pnlDiv.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
