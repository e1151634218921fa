Partial Class F1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.P5_GR3.Controls.Add(Me.Label31)
        Me.P5_GR3.Controls.Add(Me.Label30)
        Me.P5_GR3.Controls.Add(Me.Label22)
        Me.P5_GR3.Controls.Add(Me.Label21)
        Me.P5_GR3.Controls.Add(Me.Label15)
        Me.P5_GR3.Controls.Add(Me.Label1)
        Me.P5_GR3.Controls.Add(Me.Label5)
        Me.P5_GR3.Controls.Add(Me.P5_B32)
        Me.P5_GR3.Controls.Add(Me.P5_B31)
        Me.P5_GR3.Controls.Add(Me.Label13)
        Me.P5_GR3.Controls.Add(Me.Label9)
        Me.P5_GR3.Controls.Add(Me.Label20)
        Me.P5_GR3.Controls.Add(Me.Label19)
        Me.P5_GR3.Controls.Add(Me.P5_L31)
        Me.P5_GR3.Controls.Add(Me.P5_T34)
        Me.P5_GR3.Controls.Add(Me.P5_T33)
        Me.P5_GR3.Controls.Add(Me.P5_T35)
        Me.P5_GR3.Controls.Add(Me.P5_T341)
        Me.P5_GR3.Controls.Add(Me.P5_T345)
        Me.P5_GR3.Controls.Add(Me.P5_T344)
        Me.P5_GR3.Controls.Add(Me.P5_T335)
        Me.P5_GR3.Controls.Add(Me.P5_T334)
        Me.P5_GR3.Controls.Add(Me.P5_T343)
        Me.P5_GR3.Controls.Add(Me.P5_T333)
        Me.P5_GR3.Controls.Add(Me.P5_T342)
        Me.P5_GR3.Controls.Add(Me.P5_T332)
        Me.P5_GR3.Controls.Add(Me.P5_T331)
        Me.P5_GR3.Controls.Add(Me.P5_T31)
        Me.P5_GR3.Controls.Add(Me.P5_T32)
        Me.P5_GR3.Controls.Add(Me.P5_L33)
        Me.P5_GR3.Controls.Add(Me.P5_L35)
        Me.P5_GR3.Controls.Add(Me.P5_L32)
        Me.P5_GR3.Controls.Add(Me.P5_L34)
        Me.P5_GR3.Font = New System.Drawing.Font("굴림", 9.75!)
        Me.P5_GR3.Location = New System.Drawing.Point(230, 217)
        Me.P5_GR3.Name = "P5_GR3"
        Me.P5_GR3.Size = New System.Drawing.Size(572, 286)
        Me.P5_GR3.TabIndex = 200
        Me.P5_GR3.TabStop = False
        Me.P5_GR3.Text = "사속 계산"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label25.Location = New System.Drawing.Point(217, 223)
        Me.Label25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label25.Name = "Label25"
        Me.Label25.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label25.Size = New System.Drawing.Size(73, 16)
        Me.Label25.TabIndex = 311
        Me.Label25.Text = "+"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Blue
        Me.Label32.Location = New System.Drawing.Point(4, 267)
        Me.Label32.Margin = New System.Windows.Forms.Padding(1)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(416, 13)
        Me.Label32.TabIndex = 304
        Me.Label32.Text = "*실제 사속 = (기본 사속+ 아이템) * (진영버프 합연산) * (스킬버프 곱연산)"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Blue
        Me.Label17.Location = New System.Drawing.Point(10, 197)
        Me.Label17.Margin = New System.Windows.Forms.Padding(1)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(152, 64)
        Me.Label17.TabIndex = 304
        Me.Label17.Text = "◆총기별 최대 사속" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   HG,SMG,AR : 116" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   RF :108" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   S" & _
        "G :60" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   MG :고정" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label24.Location = New System.Drawing.Point(217, 185)
        Me.Label24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label24.Name = "Label24"
        Me.Label24.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label24.Size = New System.Drawing.Size(73, 16)
        Me.Label24.TabIndex = 311
        Me.Label24.Text = "+"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label23.Location = New System.Drawing.Point(217, 147)
        Me.Label23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label23.Name = "Label23"
        Me.Label23.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label23.Size = New System.Drawing.Size(73, 16)
        Me.Label23.TabIndex = 311
        Me.Label23.Text = "+"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label29.Location = New System.Drawing.Point(310, 223)
        Me.Label29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label29.Name = "Label29"
        Me.Label29.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.Label29.Size = New System.Drawing.Size(73, 16)
        Me.Label29.TabIndex = 311
        Me.Label29.Text = "*"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label28.Location = New System.Drawing.Point(310, 185)
        Me.Label28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label28.Name = "Label28"
        Me.Label28.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.Label28.Size = New System.Drawing.Size(73, 16)
        Me.Label28.TabIndex = 311
        Me.Label28.Text = "*"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label27.Location = New System.Drawing.Point(310, 147)
        Me.Label27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label27.Name = "Label27"
        Me.Label27.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.Label27.Size = New System.Drawing.Size(73, 16)
        Me.Label27.TabIndex = 311
        Me.Label27.Text = "*"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label26.Location = New System.Drawing.Point(310, 109)
        Me.Label26.Margin = New System.Windows.Forms.Padding(0)
        Me.Label26.Name = "Label26"
        Me.Label26.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.Label26.Size = New System.Drawing.Size(73, 16)
        Me.Label26.TabIndex = 311
        Me.Label26.Text = "*"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label31.Location = New System.Drawing.Point(310, 69)
        Me.Label31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label31.Name = "Label31"
        Me.Label31.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label31.Size = New System.Drawing.Size(73, 16)
        Me.Label31.TabIndex = 311
        Me.Label31.Text = "∥"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label30.Location = New System.Drawing.Point(217, 69)
        Me.Label30.Margin = New System.Windows.Forms.Padding(0)
        Me.Label30.Name = "Label30"
        Me.Label30.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label30.Size = New System.Drawing.Size(73, 16)
        Me.Label30.TabIndex = 311
        Me.Label30.Text = "∥"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label22.Location = New System.Drawing.Point(217, 109)
        Me.Label22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label22.Name = "Label22"
        Me.Label22.Padding = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label22.Size = New System.Drawing.Size(73, 16)
        Me.Label22.TabIndex = 311
        Me.Label22.Text = "+"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label21.Location = New System.Drawing.Point(179, 43)
        Me.Label21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label21.Name = "Label21"
        Me.Label21.Padding = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.Label21.Size = New System.Drawing.Size(20, 26)
        Me.Label21.TabIndex = 310
        Me.Label21.Text = ")"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label15.Location = New System.Drawing.Point(9, 43)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Padding = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.Label15.Size = New System.Drawing.Size(20, 26)
        Me.Label15.TabIndex = 310
        Me.Label15.Text = "("
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.Location = New System.Drawing.Point(102, 43)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.Label1.Size = New System.Drawing.Size(20, 26)
        Me.Label1.TabIndex = 310
        Me.Label1.Text = "+"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.Location = New System.Drawing.Point(383, 43)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Padding = New System.Windows.Forms.Padding(1, 0, 0, 1)
        Me.Label5.Size = New System.Drawing.Size(20, 26)
        Me.Label5.TabIndex = 310
        Me.Label5.Text = "="
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P5_B32
        '
        Me.P5_B32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P5_B32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P5_B32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P5_B32.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_B32.Location = New System.Drawing.Point(519, 257)
        Me.P5_B32.Name = "P5_B32"
        Me.P5_B32.Size = New System.Drawing.Size(47, 23)
        Me.P5_B32.TabIndex = 305
        Me.P5_B32.Text = "리셋"
        Me.P5_B32.UseVisualStyleBackColor = False
        '
        'P5_B31
        '
        Me.P5_B31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P5_B31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P5_B31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P5_B31.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_B31.Location = New System.Drawing.Point(466, 257)
        Me.P5_B31.Name = "P5_B31"
        Me.P5_B31.Size = New System.Drawing.Size(47, 23)
        Me.P5_B31.TabIndex = 304
        Me.P5_B31.Text = "출력"
        Me.P5_B31.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label13.Location = New System.Drawing.Point(383, 87)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.Label13.Size = New System.Drawing.Size(20, 174)
        Me.Label13.TabIndex = 310
        Me.Label13.Text = "%"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label9.Location = New System.Drawing.Point(290, 87)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.Label9.Size = New System.Drawing.Size(20, 174)
        Me.Label9.TabIndex = 310
        Me.Label9.Text = "%"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label20.Location = New System.Drawing.Point(290, 43)
        Me.Label20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label20.Name = "Label20"
        Me.Label20.Padding = New System.Windows.Forms.Padding(1, 0, 0, 1)
        Me.Label20.Size = New System.Drawing.Size(20, 26)
        Me.Label20.TabIndex = 310
        Me.Label20.Text = "*"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label19.Location = New System.Drawing.Point(196, 43)
        Me.Label19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label19.Name = "Label19"
        Me.Label19.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.Label19.Size = New System.Drawing.Size(20, 26)
        Me.Label19.TabIndex = 310
        Me.Label19.Text = "*"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P5_L31
        '
        Me.P5_L31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P5_L31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P5_L31.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_L31.Location = New System.Drawing.Point(29, 19)
        Me.P5_L31.Margin = New System.Windows.Forms.Padding(1)
        Me.P5_L31.Name = "P5_L31"
        Me.P5_L31.Size = New System.Drawing.Size(73, 22)
        Me.P5_L31.TabIndex = 305
        Me.P5_L31.Text = "기본사속"
        Me.P5_L31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P5_T34
        '
        Me.P5_T34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P5_T34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P5_T34.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_T34.Location = New System.Drawing.Point(310, 43)
        Me.P5_T34.Margin = New System.Windows.Forms.Padding(1)
        Me.P5_T34.Name = "P5_T34"
        Me.P5_T34.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.P5_T34.Size = New System.Drawing.Size(73, 22)
        Me.P5_T34.TabIndex = 304
        Me.P5_T34.Text = "100"
        Me.P5_T34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P5_T33
        '
        Me.P5_T33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P5_T33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P5_T33.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_T33.Location = New System.Drawing.Point(217, 43)
        Me.P5_T33.Margin = New System.Windows.Forms.Padding(1)
        Me.P5_T33.Name = "P5_T33"
        Me.P5_T33.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.P5_T33.Size = New System.Drawing.Size(73, 22)
        Me.P5_T33.TabIndex = 304
        Me.P5_T33.Text = "100"
        Me.P5_T33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P5_T35
        '
        Me.P5_T35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P5_T35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P5_T35.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_T35.Location = New System.Drawing.Point(403, 43)
        Me.P5_T35.Margin = New System.Windows.Forms.Padding(1)
        Me.P5_T35.Name = "P5_T35"
        Me.P5_T35.Padding = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.P5_T35.Size = New System.Drawing.Size(65, 22)
        Me.P5_T35.TabIndex = 304
        Me.P5_T35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P5_T341
        '
        Me.P5_T341.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P5_T341.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_T341.Location = New System.Drawing.Point(310, 87)
        Me.P5_T341.Margin = New System.Windows.Forms.Padding(0)
        Me.P5_T341.MaxLength = 3
        Me.P5_T341.Name = "P5_T341"
        Me.P5_T341.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.P5_T341.Size = New System.Drawing.Size(73, 22)
        Me.P5_T341.TabIndex = 221
        Me.P5_T341.Text = "0"
        Me.P5_T341.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'P5_T345
        '
        Me.P5_T345.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P5_T345.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_T345.Location = New System.Drawing.Point(310, 239)
        Me.P5_T345.Margin = New System.Windows.Forms.Padding(0)
        Me.P5_T345.MaxLength = 3
        Me.P5_T345.Name = "P5_T345"
        Me.P5_T345.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.P5_T345.Size = New System.Drawing.Size(74, 22)
        Me.P5_T345.TabIndex = 225
        Me.P5_T345.Text = "0"
        Me.P5_T345.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'P5_T344
        '
        Me.P5_T344.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P5_T344.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_T344.Location = New System.Drawing.Point(310, 201)
        Me.P5_T344.Margin = New System.Windows.Forms.Padding(0)
        Me.P5_T344.MaxLength = 3
        Me.P5_T344.Name = "P5_T344"
        Me.P5_T344.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.P5_T344.Size = New System.Drawing.Size(74, 22)
        Me.P5_T344.TabIndex = 224
        Me.P5_T344.Text = "0"
        Me.P5_T344.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'P5_T335
        '
        Me.P5_T335.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P5_T335.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_T335.Location = New System.Drawing.Point(216, 239)
        Me.P5_T335.Margin = New System.Windows.Forms.Padding(0)
        Me.P5_T335.MaxLength = 3
        Me.P5_T335.Name = "P5_T335"
        Me.P5_T335.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.P5_T335.Size = New System.Drawing.Size(73, 22)
        Me.P5_T335.TabIndex = 207
        Me.P5_T335.Text = "0"
        Me.P5_T335.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'P5_T334
        '
        Me.P5_T334.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P5_T334.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_T334.Location = New System.Drawing.Point(217, 201)
        Me.P5_T334.Margin = New System.Windows.Forms.Padding(0)
        Me.P5_T334.MaxLength = 3
        Me.P5_T334.Name = "P5_T334"
        Me.P5_T334.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.P5_T334.Size = New System.Drawing.Size(73, 22)
        Me.P5_T334.TabIndex = 206
        Me.P5_T334.Text = "0"
        Me.P5_T334.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'P5_T343
        '
        Me.P5_T343.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P5_T343.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_T343.Location = New System.Drawing.Point(310, 163)
        Me.P5_T343.Margin = New System.Windows.Forms.Padding(0)
        Me.P5_T343.MaxLength = 3
        Me.P5_T343.Name = "P5_T343"
        Me.P5_T343.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.P5_T343.Size = New System.Drawing.Size(74, 22)
        Me.P5_T343.TabIndex = 223
        Me.P5_T343.Text = "0"
        Me.P5_T343.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'P5_T333
        '
        Me.P5_T333.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P5_T333.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_T333.Location = New System.Drawing.Point(217, 163)
        Me.P5_T333.Margin = New System.Windows.Forms.Padding(0)
        Me.P5_T333.MaxLength = 3
        Me.P5_T333.Name = "P5_T333"
        Me.P5_T333.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.P5_T333.Size = New System.Drawing.Size(73, 22)
        Me.P5_T333.TabIndex = 205
        Me.P5_T333.Text = "0"
        Me.P5_T333.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'P5_T342
        '
        Me.P5_T342.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P5_T342.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_T342.Location = New System.Drawing.Point(310, 125)
        Me.P5_T342.Margin = New System.Windows.Forms.Padding(0)
        Me.P5_T342.MaxLength = 3
        Me.P5_T342.Name = "P5_T342"
        Me.P5_T342.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.P5_T342.Size = New System.Drawing.Size(74, 22)
        Me.P5_T342.TabIndex = 222
        Me.P5_T342.Text = "0"
        Me.P5_T342.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'P5_T332
        '
        Me.P5_T332.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P5_T332.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_T332.Location = New System.Drawing.Point(217, 125)
        Me.P5_T332.Margin = New System.Windows.Forms.Padding(0)
        Me.P5_T332.MaxLength = 3
        Me.P5_T332.Name = "P5_T332"
        Me.P5_T332.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.P5_T332.Size = New System.Drawing.Size(73, 22)
        Me.P5_T332.TabIndex = 204
        Me.P5_T332.Text = "0"
        Me.P5_T332.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'P5_T331
        '
        Me.P5_T331.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P5_T331.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_T331.Location = New System.Drawing.Point(217, 87)
        Me.P5_T331.Margin = New System.Windows.Forms.Padding(0)
        Me.P5_T331.MaxLength = 3
        Me.P5_T331.Name = "P5_T331"
        Me.P5_T331.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.P5_T331.Size = New System.Drawing.Size(73, 22)
        Me.P5_T331.TabIndex = 203
        Me.P5_T331.Text = "0"
        Me.P5_T331.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'P5_T31
        '
        Me.P5_T31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P5_T31.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_T31.Location = New System.Drawing.Point(29, 43)
        Me.P5_T31.Margin = New System.Windows.Forms.Padding(1)
        Me.P5_T31.MaxLength = 4
        Me.P5_T31.Name = "P5_T31"
        Me.P5_T31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.P5_T31.Size = New System.Drawing.Size(73, 22)
        Me.P5_T31.TabIndex = 201
        Me.P5_T31.Text = "0"
        Me.P5_T31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'P5_T32
        '
        Me.P5_T32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P5_T32.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_T32.Location = New System.Drawing.Point(122, 43)
        Me.P5_T32.Margin = New System.Windows.Forms.Padding(1)
        Me.P5_T32.MaxLength = 7
        Me.P5_T32.Name = "P5_T32"
        Me.P5_T32.Size = New System.Drawing.Size(57, 22)
        Me.P5_T32.TabIndex = 202
        Me.P5_T32.Text = "0"
        Me.P5_T32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'P5_L33
        '
        Me.P5_L33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P5_L33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P5_L33.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_L33.Location = New System.Drawing.Point(217, 19)
        Me.P5_L33.Margin = New System.Windows.Forms.Padding(1)
        Me.P5_L33.Name = "P5_L33"
        Me.P5_L33.Size = New System.Drawing.Size(73, 22)
        Me.P5_L33.TabIndex = 306
        Me.P5_L33.Text = "진영버프"
        Me.P5_L33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P5_L35
        '
        Me.P5_L35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P5_L35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P5_L35.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_L35.Location = New System.Drawing.Point(403, 19)
        Me.P5_L35.Margin = New System.Windows.Forms.Padding(1)
        Me.P5_L35.Name = "P5_L35"
        Me.P5_L35.Size = New System.Drawing.Size(65, 22)
        Me.P5_L35.TabIndex = 307
        Me.P5_L35.Text = "사속"
        Me.P5_L35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P5_L32
        '
        Me.P5_L32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P5_L32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P5_L32.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_L32.Location = New System.Drawing.Point(122, 19)
        Me.P5_L32.Margin = New System.Windows.Forms.Padding(1)
        Me.P5_L32.Name = "P5_L32"
        Me.P5_L32.Size = New System.Drawing.Size(57, 22)
        Me.P5_L32.TabIndex = 307
        Me.P5_L32.Text = "아이템"
        Me.P5_L32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P5_L34
        '
        Me.P5_L34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P5_L34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P5_L34.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_L34.Location = New System.Drawing.Point(310, 19)
        Me.P5_L34.Margin = New System.Windows.Forms.Padding(1)
        Me.P5_L34.Name = "P5_L34"
        Me.P5_L34.Size = New System.Drawing.Size(73, 22)
        Me.P5_L34.TabIndex = 308
        Me.P5_L34.Text = "스킬버프"
        Me.P5_L34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P5_GR0
        '
        Me.P5_GR0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.P5_GR0.Controls.Add(Me.Label8)
        Me.P5_GR0.Controls.Add(Me.P5_PB1)
        Me.P5_GR0.Controls.Add(Me.Label7)
        Me.P5_GR0.Controls.Add(Me.Label4)
        Me.P5_GR0.Controls.Add(Me.P5_B12)
        Me.P5_GR0.Controls.Add(Me.P5_T15)
        Me.P5_GR0.Controls.Add(Me.P5_B11)
        Me.P5_GR0.Controls.Add(Me.P5_L11)
        Me.P5_GR0.Controls.Add(Me.P5_T11)
        Me.P5_GR0.Controls.Add(Me.P5_T13)
        Me.P5_GR0.Controls.Add(Me.P5_L13)
        Me.P5_GR0.Controls.Add(Me.P5_T12)
        Me.P5_GR0.Controls.Add(Me.P5_L12)
        Me.P5_GR0.Controls.Add(Me.P5_T14)
        Me.P5_GR0.Controls.Add(Me.P5_L14)
        Me.P5_GR0.Font = New System.Drawing.Font("굴림", 9.75!)
        Me.P5_GR0.Location = New System.Drawing.Point(6, 6)
        Me.P5_GR0.Name = "P5_GR0"
        Me.P5_GR0.Size = New System.Drawing.Size(356, 209)
        Me.P5_GR0.TabIndex = 100
        Me.P5_GR0.TabStop = False
        Me.P5_GR0.Text = "작전 보고서 계산기"
        Me.ToolTip1.SetToolTip(Me.P5_GR0, "<현재 레벨> → <목표 레벨> 과 <현재 경험치>를 입력하고" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "출력 버튼을 누르면 작전 보고서 필요 수량과 잉여 경험치를 표시합니다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "*잉여 경험치 : " & _
        "해당 레벨에 도달하고 추가로 남는 경험치")
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(9, 143)
        Me.Label8.Margin = New System.Windows.Forms.Padding(1)
        Me.Label8.Name = "Label8"
        Me.Label8.Padding = New System.Windows.Forms.Padding(1)
        Me.Label8.Size = New System.Drawing.Size(343, 60)
        Me.Label8.TabIndex = 315
        Me.Label8.Text = "◆ 작전 보고서 계산기" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<현재 레벨> → <목표 레벨>과 <현재 경험치>를 입력하고" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "출력 버튼을 누" & _
        "르면 작전 보고서 필요 수량과 잉여 경험치를 표시합니다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "*잉여 경험치 : 해당 레벨에 도달하고 추가로 남는 경험치"
        '
        'P5_PB1
        '
        Me.P5_PB1.BackgroundImage = My.Resources.Resources.report
        Me.P5_PB1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.P5_PB1.Location = New System.Drawing.Point(220, 14)
        Me.P5_PB1.Name = "P5_PB1"
        Me.P5_PB1.Size = New System.Drawing.Size(113, 102)
        Me.P5_PB1.TabIndex = 314
        Me.P5_PB1.TabStop = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Indigo
        Me.Label7.Location = New System.Drawing.Point(8, 72)
        Me.Label7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(208, 21)
        Me.Label7.TabIndex = 310
        Me.Label7.Text = "↓"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label4.Location = New System.Drawing.Point(49, 45)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 26)
        Me.Label4.TabIndex = 310
        Me.Label4.Text = "→"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P5_B12
        '
        Me.P5_B12.BackColor = System.Drawing.Color.Gold
        Me.P5_B12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P5_B12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P5_B12.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_B12.Location = New System.Drawing.Point(268, 119)
        Me.P5_B12.Name = "P5_B12"
        Me.P5_B12.Size = New System.Drawing.Size(47, 23)
        Me.P5_B12.TabIndex = 305
        Me.P5_B12.Text = "리셋"
        Me.P5_B12.UseVisualStyleBackColor = False
        '
        'P5_T15
        '
        Me.P5_T15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P5_T15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P5_T15.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_T15.Location = New System.Drawing.Point(113, 119)
        Me.P5_T15.Margin = New System.Windows.Forms.Padding(1)
        Me.P5_T15.Name = "P5_T15"
        Me.P5_T15.Size = New System.Drawing.Size(100, 22)
        Me.P5_T15.TabIndex = 304
        Me.P5_T15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P5_B11
        '
        Me.P5_B11.BackColor = System.Drawing.Color.Gold
        Me.P5_B11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P5_B11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P5_B11.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_B11.Location = New System.Drawing.Point(220, 119)
        Me.P5_B11.Name = "P5_B11"
        Me.P5_B11.Size = New System.Drawing.Size(47, 23)
        Me.P5_B11.TabIndex = 304
        Me.P5_B11.Text = "출력"
        Me.P5_B11.UseVisualStyleBackColor = False
        '
        'P5_L11
        '
        Me.P5_L11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P5_L11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P5_L11.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_L11.Location = New System.Drawing.Point(8, 19)
        Me.P5_L11.Margin = New System.Windows.Forms.Padding(1)
        Me.P5_L11.Name = "P5_L11"
        Me.P5_L11.Size = New System.Drawing.Size(100, 22)
        Me.P5_L11.TabIndex = 305
        Me.P5_L11.Text = "레벨"
        Me.P5_L11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P5_T11
        '
        Me.P5_T11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P5_T11.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_T11.Location = New System.Drawing.Point(8, 45)
        Me.P5_T11.Margin = New System.Windows.Forms.Padding(1)
        Me.P5_T11.MaxLength = 4
        Me.P5_T11.Name = "P5_T11"
        Me.P5_T11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.P5_T11.Size = New System.Drawing.Size(38, 26)
        Me.P5_T11.TabIndex = 101
        Me.P5_T11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'P5_T13
        '
        Me.P5_T13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P5_T13.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_T13.Location = New System.Drawing.Point(114, 45)
        Me.P5_T13.Margin = New System.Windows.Forms.Padding(1)
        Me.P5_T13.MaxLength = 7
        Me.P5_T13.Name = "P5_T13"
        Me.P5_T13.Size = New System.Drawing.Size(100, 26)
        Me.P5_T13.TabIndex = 103
        Me.P5_T13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'P5_L13
        '
        Me.P5_L13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P5_L13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P5_L13.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_L13.Location = New System.Drawing.Point(8, 94)
        Me.P5_L13.Margin = New System.Windows.Forms.Padding(1)
        Me.P5_L13.Name = "P5_L13"
        Me.P5_L13.Size = New System.Drawing.Size(100, 22)
        Me.P5_L13.TabIndex = 306
        Me.P5_L13.Text = "필요 수량"
        Me.P5_L13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P5_T12
        '
        Me.P5_T12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P5_T12.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_T12.Location = New System.Drawing.Point(70, 45)
        Me.P5_T12.Margin = New System.Windows.Forms.Padding(1)
        Me.P5_T12.MaxLength = 4
        Me.P5_T12.Name = "P5_T12"
        Me.P5_T12.Size = New System.Drawing.Size(38, 26)
        Me.P5_T12.TabIndex = 102
        Me.P5_T12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'P5_L12
        '
        Me.P5_L12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P5_L12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P5_L12.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_L12.Location = New System.Drawing.Point(114, 19)
        Me.P5_L12.Margin = New System.Windows.Forms.Padding(1)
        Me.P5_L12.Name = "P5_L12"
        Me.P5_L12.Size = New System.Drawing.Size(100, 22)
        Me.P5_L12.TabIndex = 307
        Me.P5_L12.Text = "현재 경험치"
        Me.P5_L12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P5_T14
        '
        Me.P5_T14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P5_T14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P5_T14.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_T14.Location = New System.Drawing.Point(8, 119)
        Me.P5_T14.Margin = New System.Windows.Forms.Padding(1)
        Me.P5_T14.Name = "P5_T14"
        Me.P5_T14.Size = New System.Drawing.Size(100, 22)
        Me.P5_T14.TabIndex = 309
        Me.P5_T14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P5_L14
        '
        Me.P5_L14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P5_L14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P5_L14.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_L14.Location = New System.Drawing.Point(113, 94)
        Me.P5_L14.Margin = New System.Windows.Forms.Padding(1)
        Me.P5_L14.Name = "P5_L14"
        Me.P5_L14.Size = New System.Drawing.Size(100, 22)
        Me.P5_L14.TabIndex = 308
        Me.P5_L14.Text = "잉여 경험치"
        Me.P5_L14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P5_GR2
        '
        Me.P5_GR2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.P5_GR2.Controls.Add(Me.P5_DG2)
        Me.P5_GR2.Controls.Add(Me.P5_L311)
        Me.P5_GR2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_GR2.Location = New System.Drawing.Point(6, 217)
        Me.P5_GR2.Name = "P5_GR2"
        Me.P5_GR2.Size = New System.Drawing.Size(218, 286)
        Me.P5_GR2.TabIndex = 301
        Me.P5_GR2.TabStop = False
        Me.P5_GR2.Text = "스킬"
        '
        'P5_DG2
        '
        Me.P5_DG2.AllowUserToAddRows = False
        Me.P5_DG2.AllowUserToDeleteRows = False
        Me.P5_DG2.AllowUserToResizeColumns = False
        Me.P5_DG2.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.P5_DG2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.P5_DG2.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.P5_DG2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.P5_DG2.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.P5_DG2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.P5_DG2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.P5_DG2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.P3_C31, Me.P3_C32, Me.P3_C33, Me.P3_C34})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.P5_DG2.DefaultCellStyle = DataGridViewCellStyle3
        Me.P5_DG2.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P5_DG2.Location = New System.Drawing.Point(10, 18)
        Me.P5_DG2.Margin = New System.Windows.Forms.Padding(0)
        Me.P5_DG2.Name = "P5_DG2"
        Me.P5_DG2.ReadOnly = True
        Me.P5_DG2.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.P5_DG2.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.P5_DG2.RowHeadersVisible = False
        Me.P5_DG2.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P5_DG2.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.P5_DG2.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P5_DG2.RowTemplate.Height = 23
        Me.P5_DG2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.P5_DG2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.P5_DG2.ShowCellErrors = False
        Me.P5_DG2.ShowEditingIcon = False
        Me.P5_DG2.ShowRowErrors = False
        Me.P5_DG2.Size = New System.Drawing.Size(191, 224)
        Me.P5_DG2.TabIndex = 0
        Me.P5_DG2.TabStop = False
        '
        'P3_C31
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P3_C31.DefaultCellStyle = DataGridViewCellStyle6
        Me.P3_C31.HeaderText = "레벨"
        Me.P3_C31.Name = "P3_C31"
        Me.P3_C31.ReadOnly = True
        Me.P3_C31.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.P3_C31.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.P3_C31.Width = 60
        '
        'P3_C32
        '
        Me.P3_C32.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P3_C32.DefaultCellStyle = DataGridViewCellStyle7
        Me.P3_C32.HeaderText = "등급"
        Me.P3_C32.Name = "P3_C32"
        Me.P3_C32.ReadOnly = True
        Me.P3_C32.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.P3_C32.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.P3_C32.Width = 40
        '
        'P3_C33
        '
        Me.P3_C33.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P3_C33.DefaultCellStyle = DataGridViewCellStyle9
        Me.P3_C33.HeaderText = "개수"
        Me.P3_C33.Name = "P3_C33"
        Me.P3_C33.ReadOnly = True
        Me.P3_C33.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.P3_C33.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.P3_C33.Width = 50
        '
        'P3_C34
        '
        Me.P3_C34.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P3_C34.DefaultCellStyle = DataGridViewCellStyle8
        Me.P3_C34.HeaderText = "시간"
        Me.P3_C34.Name = "P3_C34"
        Me.P3_C34.ReadOnly = True
        Me.P3_C34.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.P3_C34.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.P3_C34.Width = 40
        '
        'P5_L311
        '
        Me.P5_L311.BackColor = System.Drawing.Color.Transparent
        Me.P5_L311.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P5_L311.ForeColor = System.Drawing.Color.Blue
        Me.P5_L311.Location = New System.Drawing.Point(7, 250)
        Me.P5_L311.Margin = New System.Windows.Forms.Padding(1)
        Me.P5_L311.Name = "P5_L311"
        Me.P5_L311.Size = New System.Drawing.Size(197, 28)
        Me.P5_L311.TabIndex = 304
        Me.P5_L311.Text = "스킬 레벨업에는 자료 필요" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "자료는 모의작전에서 획득 가능"
        Me.P5_L311.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolTip1
        '
        Me.ToolTip1.BackColor = System.Drawing.Color.Silver
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "기능 설명"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox1.Image = My.Resources.Resources.I2
        Me.PictureBox1.Location = New System.Drawing.Point(800, 38)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "항상 위에 설정")
        '
        '버전
        '
        Me.버전.AutoSize = True
        Me.버전.BackColor = System.Drawing.Color.Transparent
        Me.버전.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.버전.ForeColor = System.Drawing.Color.Yellow
        Me.버전.Location = New System.Drawing.Point(722, 10)
        Me.버전.Margin = New System.Windows.Forms.Padding(1)
        Me.버전.Name = "버전"
        Me.버전.Size = New System.Drawing.Size(102, 13)
        Me.버전.TabIndex = 2
        Me.버전.Text = "Ver.1.8(170829)"
        Me.버전.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B_Manual
        '
        Me.B_Manual.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.B_Manual.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B_Manual.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.B_Manual.Location = New System.Drawing.Point(755, 67)
        Me.B_Manual.Name = "B_Manual"
        Me.B_Manual.Size = New System.Drawing.Size(70, 25)
        Me.B_Manual.TabIndex = 307
        Me.B_Manual.TabStop = False
        Me.B_Manual.Text = "설명서"
        Me.B_Manual.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Title = "설정 파일 불러오기"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Title = "설정 파일 저장"
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog2"
        '
        'B_Color_Change
        '
        Me.B_Color_Change.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.B_Color_Change.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.B_Color_Change.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B_Color_Change.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.B_Color_Change.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    End Sub
End Class
