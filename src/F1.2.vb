Partial Public Class F1
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'P1_GR2
        '
        Me.P1_GR2.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_GR2.MaximumSize = New System.Drawing.Size(500, 700)
        Me.P1_GR2.Name = "P1_GR2"
        Me.P1_GR2.Padding = New System.Windows.Forms.Padding(1)
        Me.P1_GR2.Size = New System.Drawing.Size(303, 500)
        Me.P1_GR2.TabIndex = 1
        Me.P1_GR2.TabStop = False
        Me.P1_GR2.Text = "설정"
        Me.ToolTip1.SetToolTip(Me.P1_GR2, "출력 버튼을 누르면 왼쪽 표에 추천 군수 지원 장소를 출력합니다.")
        '
        'P1_GR201
        '
        Me.P1_GR201.BackColor = System.Drawing.Color.Transparent
        Me.P1_GR201.Controls.Add(Me.P1_B11)
        Me.P1_GR201.Controls.Add(Me.P1_B13)
        Me.P1_GR201.Controls.Add(Me.P1_B12)
        Me.P1_GR201.Location = New System.Drawing.Point(134, 450)
        Me.P1_GR201.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_GR201.Name = "P1_GR201"
        Me.P1_GR201.Size = New System.Drawing.Size(157, 45)
        Me.P1_GR201.TabIndex = 13
        Me.P1_GR201.TabStop = False
        Me.P1_GR201.Text = "추천 군수 지원"
        '
        'P1_B11
        '
        Me.P1_B11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P1_B11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P1_B11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P1_B11.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_B11.Location = New System.Drawing.Point(7, 15)
        Me.P1_B11.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_B11.Name = "P1_B11"
        Me.P1_B11.Size = New System.Drawing.Size(47, 23)
        Me.P1_B11.TabIndex = 306
        Me.P1_B11.Text = "출력"
        Me.ToolTip1.SetToolTip(Me.P1_B11, "추천 군수 지원 목록 출력")
        Me.P1_B11.UseVisualStyleBackColor = False
        '
        'P1_B13
        '
        Me.P1_B13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P1_B13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P1_B13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P1_B13.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_B13.Location = New System.Drawing.Point(105, 15)
        Me.P1_B13.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_B13.Name = "P1_B13"
        Me.P1_B13.Size = New System.Drawing.Size(47, 23)
        Me.P1_B13.TabIndex = 307
        Me.P1_B13.Text = "저장"
        Me.P1_B13.UseVisualStyleBackColor = False
        '
        'P1_B12
        '
        Me.P1_B12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P1_B12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P1_B12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P1_B12.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_B12.Location = New System.Drawing.Point(56, 15)
        Me.P1_B12.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_B12.Name = "P1_B12"
        Me.P1_B12.Size = New System.Drawing.Size(47, 23)
        Me.P1_B12.TabIndex = 307
        Me.P1_B12.Text = "리셋"
        Me.ToolTip1.SetToolTip(Me.P1_B12, "추천 군수 지원 목록 및 설정 리셋")
        Me.P1_B12.UseVisualStyleBackColor = False
        '
        'P1_GR202
        '
        Me.P1_GR202.BackColor = System.Drawing.Color.Transparent
        Me.P1_GR202.Controls.Add(Me.P1_B31)
        Me.P1_GR202.Controls.Add(Me.P1_B32)
        Me.P1_GR202.Location = New System.Drawing.Point(12, 450)
        Me.P1_GR202.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_GR202.Name = "P1_GR202"
        Me.P1_GR202.Size = New System.Drawing.Size(120, 45)
        Me.P1_GR202.TabIndex = 13
        Me.P1_GR202.TabStop = False
        Me.P1_GR202.Text = "설정값"
        Me.ToolTip1.SetToolTip(Me.P1_GR202, "<가중치 추가 설정>, <지역>, <출력 제한 설정>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<획득량 표시>, <아이템 가치 설정>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 값을 저장하고 불러옵니다.")
        '
        'P1_B31
        '
        Me.P1_B31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P1_B31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P1_B31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P1_B31.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_B31.Location = New System.Drawing.Point(4, 15)
        Me.P1_B31.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_B31.Name = "P1_B31"
        Me.P1_B31.Size = New System.Drawing.Size(55, 23)
        Me.P1_B31.TabIndex = 206
        Me.P1_B31.TabStop = False
        Me.P1_B31.Text = "Save"
        Me.ToolTip1.SetToolTip(Me.P1_B31, "설정값 저장")
        Me.P1_B31.UseVisualStyleBackColor = False
        '
        'P1_B32
        '
        Me.P1_B32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P1_B32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P1_B32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P1_B32.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_B32.Location = New System.Drawing.Point(61, 15)
        Me.P1_B32.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_B32.Name = "P1_B32"
        Me.P1_B32.Size = New System.Drawing.Size(55, 23)
        Me.P1_B32.TabIndex = 206
        Me.P1_B32.TabStop = False
        Me.P1_B32.Text = "Load"
        Me.ToolTip1.SetToolTip(Me.P1_B32, "설정값 불러오기")
        Me.P1_B32.UseVisualStyleBackColor = False
        '
        'P1_GR26
        '
        Me.P1_GR26.BackColor = System.Drawing.Color.Transparent
        Me.P1_GR26.Controls.Add(Me.P1_CB24)
        Me.P1_GR26.Controls.Add(Me.P1_CB23)
        Me.P1_GR26.Controls.Add(Me.P1_CB21)
        Me.P1_GR26.Controls.Add(Me.P1_CB22)
        Me.P1_GR26.Location = New System.Drawing.Point(187, 202)
        Me.P1_GR26.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_GR26.Name = "P1_GR26"
        Me.P1_GR26.Padding = New System.Windows.Forms.Padding(1)
        Me.P1_GR26.Size = New System.Drawing.Size(103, 95)
        Me.P1_GR26.TabIndex = 208
        Me.P1_GR26.TabStop = False
        Me.P1_GR26.Text = "획득량 표시"
        Me.ToolTip1.SetToolTip(Me.P1_GR26, "자원 및 아이템 획득량 표시 형식을 결정하는 곳입니다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "자원(전체) : 군수 1회당 자원 획득량 표시" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "자원(시간) : 시간당 자원 획득량 표시" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
                "아이템(전체) : 군수 1회당 아이템 획득량 표시" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "아이템(시간) : 시간당 아이템 획득량 표시" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "개별로 체크할 수도 있고 전부 체크할 수도 있습니다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "전부 다 체크 할 경우 모든 값이 표시됩니다.")
        '
        'P1_CB24
        '
        Me.P1_CB24.Checked = True
        Me.P1_CB24.CheckState = System.Windows.Forms.CheckState.Checked
        Me.P1_CB24.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_CB24.Location = New System.Drawing.Point(6, 73)
        Me.P1_CB24.Name = "P1_CB24"
        Me.P1_CB24.Size = New System.Drawing.Size(102, 16)
        Me.P1_CB24.TabIndex = 3
        Me.P1_CB24.TabStop = False
        Me.P1_CB24.Text = "아이템(시간)"
        Me.P1_CB24.UseVisualStyleBackColor = True
        '
        'P1_CB23
        '
        Me.P1_CB23.Checked = True
        Me.P1_CB23.CheckState = System.Windows.Forms.CheckState.Checked
        Me.P1_CB23.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_CB23.Location = New System.Drawing.Point(6, 54)
        Me.P1_CB23.Name = "P1_CB23"
        Me.P1_CB23.Size = New System.Drawing.Size(102, 16)
        Me.P1_CB23.TabIndex = 3
        Me.P1_CB23.TabStop = False
        Me.P1_CB23.Text = "아이템(전체)"
        Me.P1_CB23.UseVisualStyleBackColor = True
        '
        'P1_CB21
        '
        Me.P1_CB21.Checked = True
        Me.P1_CB21.CheckState = System.Windows.Forms.CheckState.Checked
        Me.P1_CB21.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_CB21.Location = New System.Drawing.Point(6, 16)
        Me.P1_CB21.Name = "P1_CB21"
        Me.P1_CB21.Size = New System.Drawing.Size(102, 16)
        Me.P1_CB21.TabIndex = 3
        Me.P1_CB21.TabStop = False
        Me.P1_CB21.Text = "자원(전체)"
        Me.P1_CB21.UseVisualStyleBackColor = True
        '
        'P1_CB22
        '
        Me.P1_CB22.Checked = True
        Me.P1_CB22.CheckState = System.Windows.Forms.CheckState.Checked
        Me.P1_CB22.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_CB22.Location = New System.Drawing.Point(6, 35)
        Me.P1_CB22.Margin = New System.Windows.Forms.Padding(0)
        Me.P1_CB22.Name = "P1_CB22"
        Me.P1_CB22.Size = New System.Drawing.Size(102, 16)
        Me.P1_CB22.TabIndex = 3
        Me.P1_CB22.TabStop = False
        Me.P1_CB22.Text = "자원(시간)"
        Me.P1_CB22.UseVisualStyleBackColor = True
        '
        'P1_GR22
        '
        Me.P1_GR22.BackColor = System.Drawing.Color.Transparent
        Me.P1_GR22.Controls.Add(Me.P1_L21)
        Me.P1_GR22.Controls.Add(Me.P1_L23)
        Me.P1_GR22.Controls.Add(Me.P1_L22)
        Me.P1_GR22.Controls.Add(Me.P1_L24)
        Me.P1_GR22.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_GR22.Location = New System.Drawing.Point(12, 150)
        Me.P1_GR22.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_GR22.Name = "P1_GR22"
        Me.P1_GR22.Size = New System.Drawing.Size(225, 48)
        Me.P1_GR22.TabIndex = 5
        Me.P1_GR22.TabStop = False
        Me.P1_GR22.Text = "현재 가중치"
        Me.ToolTip1.SetToolTip(Me.P1_GR22, "보유 자원 입력에 의해 자동으로 계산되는 가중치입니다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "상단에 있는 <가중치 추가>에 수치를 입력하면 추가적으로 가중치를 부여할 " &
                "수 있습니다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "")
        '
        'P1_L21
        '
        Me.P1_L21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P1_L21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1_L21.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_L21.Location = New System.Drawing.Point(11, 19)
        Me.P1_L21.Margin = New System.Windows.Forms.Padding(0)
        Me.P1_L21.Name = "P1_L21"
        Me.P1_L21.Size = New System.Drawing.Size(50, 22)
        Me.P1_L21.TabIndex = 0
        Me.P1_L21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1_L23
        '
        Me.P1_L23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P1_L23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1_L23.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_L23.Location = New System.Drawing.Point(113, 19)
        Me.P1_L23.Margin = New System.Windows.Forms.Padding(0)
        Me.P1_L23.Name = "P1_L23"
        Me.P1_L23.Size = New System.Drawing.Size(50, 22)
        Me.P1_L23.TabIndex = 0
        Me.P1_L23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1_L22
        '
        Me.P1_L22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P1_L22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1_L22.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_L22.Location = New System.Drawing.Point(62, 19)
        Me.P1_L22.Margin = New System.Windows.Forms.Padding(0)
        Me.P1_L22.Name = "P1_L22"
        Me.P1_L22.Size = New System.Drawing.Size(50, 22)
        Me.P1_L22.TabIndex = 0
        Me.P1_L22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1_L24
        '
        Me.P1_L24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P1_L24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1_L24.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_L24.Location = New System.Drawing.Point(164, 19)
        Me.P1_L24.Margin = New System.Windows.Forms.Padding(0)
        Me.P1_L24.Name = "P1_L24"
        Me.P1_L24.Size = New System.Drawing.Size(50, 22)
        Me.P1_L24.TabIndex = 0
        Me.P1_L24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1_GR24
        '
        Me.P1_GR24.BackColor = System.Drawing.Color.Transparent
        Me.P1_GR24.Controls.Add(Me.CB_Lv_min)
        Me.P1_GR24.Controls.Add(Me.CB_Lv_max)
        Me.P1_GR24.Controls.Add(Me.CB_H_min)
        Me.P1_GR24.Controls.Add(Me.P1_L31)
        Me.P1_GR24.Controls.Add(Me.CB_R)
        Me.P1_GR24.Controls.Add(Me.CB_H_max)
        Me.P1_GR24.Controls.Add(Me.P1_L33)
        Me.P1_GR24.Controls.Add(Me.Label6)
        Me.P1_GR24.Controls.Add(Me.P1_E1)
        Me.P1_GR24.Controls.Add(Me.Label2)
        Me.P1_GR24.Controls.Add(Me.P1_L32)
        Me.P1_GR24.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_GR24.Location = New System.Drawing.Point(12, 202)
        Me.P1_GR24.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_GR24.Name = "P1_GR24"
        Me.P1_GR24.Padding = New System.Windows.Forms.Padding(1)
        Me.P1_GR24.Size = New System.Drawing.Size(172, 95)
        Me.P1_GR24.TabIndex = 6
        Me.P1_GR24.TabStop = False
        Me.P1_GR24.Text = "출력 제한 설정"
        Me.ToolTip1.SetToolTip(Me.P1_GR24, "순위 : 해당 순위 내의 군수 지원 목록만을 출력합니다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "시간 : 해당 시간 내의 군수 지원 목록" &
                "만을 출력합니다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "레벨 : 해당 레벨 내의 군수 지원 목록만을 출력합니다.")
        '
        'CB_Lv_min
        '
        Me.CB_Lv_min.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CB_Lv_min.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CB_Lv_min.FormattingEnabled = True
        Me.CB_Lv_min.Location = New System.Drawing.Point(55, 65)
        Me.CB_Lv_min.Margin = New System.Windows.Forms.Padding(1)
        Me.CB_Lv_min.Name = "CB_Lv_min"
        Me.CB_Lv_min.Size = New System.Drawing.Size(45, 23)
        Me.CB_Lv_min.TabIndex = 204
        '
        'CB_Lv_max
        '
        Me.CB_Lv_max.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CB_Lv_max.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CB_Lv_max.FormattingEnabled = True
        Me.CB_Lv_max.Location = New System.Drawing.Point(122, 68)
        Me.CB_Lv_max.Margin = New System.Windows.Forms.Padding(1)
        Me.CB_Lv_max.Name = "CB_Lv_max"
        Me.CB_Lv_max.Size = New System.Drawing.Size(45, 23)
        Me.CB_Lv_max.TabIndex = 205
        '
        'CB_H_min
        '
        Me.CB_H_min.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CB_H_min.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CB_H_min.FormattingEnabled = True
        Me.CB_H_min.Location = New System.Drawing.Point(55, 41)
        Me.CB_H_min.Margin = New System.Windows.Forms.Padding(1)
        Me.CB_H_min.Name = "CB_H_min"
        Me.CB_H_min.Size = New System.Drawing.Size(45, 23)
        Me.CB_H_min.TabIndex = 202
        '
        'P1_L31
        '
        Me.P1_L31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P1_L31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1_L31.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_L31.Location = New System.Drawing.Point(6, 17)
        Me.P1_L31.Margin = New System.Windows.Forms.Padding(3)
        Me.P1_L31.Name = "P1_L31"
        Me.P1_L31.Size = New System.Drawing.Size(45, 23)
        Me.P1_L31.TabIndex = 0
        Me.P1_L31.Text = "순위"
        Me.P1_L31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CB_R
        '
        Me.CB_R.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CB_R.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CB_R.FormattingEnabled = True
        Me.CB_R.Location = New System.Drawing.Point(55, 17)
        Me.CB_R.Margin = New System.Windows.Forms.Padding(1)
        Me.CB_R.Name = "CB_R"
        Me.CB_R.Size = New System.Drawing.Size(45, 23)
        Me.CB_R.TabIndex = 201
        '
        'CB_H_max
        '
        Me.CB_H_max.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CB_H_max.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CB_H_max.FormattingEnabled = True
        Me.CB_H_max.Location = New System.Drawing.Point(122, 44)
        Me.CB_H_max.Margin = New System.Windows.Forms.Padding(1)
        Me.CB_H_max.Name = "CB_H_max"
        Me.CB_H_max.Size = New System.Drawing.Size(45, 23)
        Me.CB_H_max.TabIndex = 203
        '
        'P1_L33
        '
        Me.P1_L33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P1_L33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1_L33.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_L33.Location = New System.Drawing.Point(6, 65)
        Me.P1_L33.Margin = New System.Windows.Forms.Padding(3)
        Me.P1_L33.Name = "P1_L33"
        Me.P1_L33.Size = New System.Drawing.Size(45, 23)
        Me.P1_L33.TabIndex = 7
        Me.P1_L33.Text = "레벨"
        Me.P1_L33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label6.Location = New System.Drawing.Point(100, 64)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(25, 23)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "~"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1_E1
        '
        Me.P1_E1.BackColor = System.Drawing.Color.Transparent
        Me.P1_E1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.P1_E1.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_E1.Location = New System.Drawing.Point(100, 16)
        Me.P1_E1.Margin = New System.Windows.Forms.Padding(3)
        Me.P1_E1.Name = "P1_E1"
        Me.P1_E1.Size = New System.Drawing.Size(37, 23)
        Me.P1_E1.TabIndex = 7
        Me.P1_E1.Text = "까지"
        Me.P1_E1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label2.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.Location = New System.Drawing.Point(100, 40)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 23)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "~"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1_L32
        '
        Me.P1_L32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P1_L32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1_L32.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_L32.Location = New System.Drawing.Point(6, 41)
        Me.P1_L32.Margin = New System.Windows.Forms.Padding(3)
        Me.P1_L32.Name = "P1_L32"
        Me.P1_L32.Size = New System.Drawing.Size(45, 23)
        Me.P1_L32.TabIndex = 7
        Me.P1_L32.Text = "시간"
        Me.P1_L32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1_GR25
        '
        Me.P1_GR25.BackColor = System.Drawing.Color.Transparent
        Me.P1_GR25.Controls.Add(Me.P1_CB08)
        Me.P1_GR25.Controls.Add(Me.P1_CB07)
        Me.P1_GR25.Controls.Add(Me.P1_CB06)
        Me.P1_GR25.Controls.Add(Me.P1_CB05)
        Me.P1_GR25.Controls.Add(Me.P1_CB04)
        Me.P1_GR25.Controls.Add(Me.P1_CB03)
        Me.P1_GR25.Controls.Add(Me.P1_CB02)
        Me.P1_GR25.Controls.Add(Me.P1_CB01)
        Me.P1_GR25.Controls.Add(Me.P1_CB0)
        Me.P1_GR25.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_GR25.ForeColor = System.Drawing.Color.Black
        Me.P1_GR25.Location = New System.Drawing.Point(239, 20)
        Me.P1_GR25.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_GR25.Name = "P1_GR25"
        Me.P1_GR25.Padding = New System.Windows.Forms.Padding(0)
        Me.P1_GR25.Size = New System.Drawing.Size(51, 178)
        Me.P1_GR25.TabIndex = 3
        Me.P1_GR25.TabStop = False
        Me.P1_GR25.Text = "지역"
        Me.ToolTip1.SetToolTip(Me.P1_GR25, "박스가 체크된 지역만 출력 됩니다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "체크를 해제하면 해당 지역을 제외하고 군수 지원 목록을 출력할 수 있습니다.")
        '
        'P1_CB08
        '
        Me.P1_CB08.Checked = True
        Me.P1_CB08.CheckState = System.Windows.Forms.CheckState.Checked
        Me.P1_CB08.Location = New System.Drawing.Point(12, 155)
        Me.P1_CB08.Name = "P1_CB08"
        Me.P1_CB08.Size = New System.Drawing.Size(33, 15)
        Me.P1_CB08.TabIndex = 2
        Me.P1_CB08.TabStop = False
        Me.P1_CB08.Text = "8"
        Me.P1_CB08.UseVisualStyleBackColor = True
        '
        'P1_CB07
        '
        Me.P1_CB07.Checked = True
        Me.P1_CB07.CheckState = System.Windows.Forms.CheckState.Checked
        Me.P1_CB07.Location = New System.Drawing.Point(12, 138)
        Me.P1_CB07.Name = "P1_CB07"
        Me.P1_CB07.Size = New System.Drawing.Size(33, 15)
        Me.P1_CB07.TabIndex = 2
        Me.P1_CB07.TabStop = False
        Me.P1_CB07.Text = "7"
        Me.P1_CB07.UseVisualStyleBackColor = True
        '
        'P1_CB06
        '
        Me.P1_CB06.Checked = True
        Me.P1_CB06.CheckState = System.Windows.Forms.CheckState.Checked
        Me.P1_CB06.Location = New System.Drawing.Point(12, 121)
        Me.P1_CB06.Name = "P1_CB06"
        Me.P1_CB06.Size = New System.Drawing.Size(33, 15)
        Me.P1_CB06.TabIndex = 2
        Me.P1_CB06.TabStop = False
        Me.P1_CB06.Text = "6"
        Me.P1_CB06.UseVisualStyleBackColor = True
        '
        'P1_CB05
        '
        Me.P1_CB05.Checked = True
        Me.P1_CB05.CheckState = System.Windows.Forms.CheckState.Checked
        Me.P1_CB05.Location = New System.Drawing.Point(12, 104)
        Me.P1_CB05.Name = "P1_CB05"
        Me.P1_CB05.Size = New System.Drawing.Size(33, 15)
        Me.P1_CB05.TabIndex = 2
        Me.P1_CB05.TabStop = False
        Me.P1_CB05.Text = "5"
        Me.P1_CB05.UseVisualStyleBackColor = True
        '
        'P1_CB04
        '
        Me.P1_CB04.Checked = True
        Me.P1_CB04.CheckState = System.Windows.Forms.CheckState.Checked
        Me.P1_CB04.Location = New System.Drawing.Point(12, 87)
        Me.P1_CB04.Name = "P1_CB04"
        Me.P1_CB04.Size = New System.Drawing.Size(33, 15)
        Me.P1_CB04.TabIndex = 2
        Me.P1_CB04.TabStop = False
        Me.P1_CB04.Text = "4"
        Me.P1_CB04.UseVisualStyleBackColor = True
        '
        'P1_CB03
        '
        Me.P1_CB03.Checked = True
        Me.P1_CB03.CheckState = System.Windows.Forms.CheckState.Checked
        Me.P1_CB03.Location = New System.Drawing.Point(12, 70)
        Me.P1_CB03.Name = "P1_CB03"
        Me.P1_CB03.Size = New System.Drawing.Size(33, 15)
        Me.P1_CB03.TabIndex = 2
        Me.P1_CB03.TabStop = False
        Me.P1_CB03.Text = "3"
        Me.P1_CB03.UseVisualStyleBackColor = True
        '
        'P1_CB02
        '
        Me.P1_CB02.Checked = True
        Me.P1_CB02.CheckState = System.Windows.Forms.CheckState.Checked
        Me.P1_CB02.Location = New System.Drawing.Point(12, 53)
        Me.P1_CB02.Name = "P1_CB02"
        Me.P1_CB02.Size = New System.Drawing.Size(33, 15)
        Me.P1_CB02.TabIndex = 2
        Me.P1_CB02.TabStop = False
        Me.P1_CB02.Text = "2"
        Me.P1_CB02.UseVisualStyleBackColor = True
        '
        'P1_CB01
        '
        Me.P1_CB01.Checked = True
        Me.P1_CB01.CheckState = System.Windows.Forms.CheckState.Checked
        Me.P1_CB01.Location = New System.Drawing.Point(12, 36)
        Me.P1_CB01.Name = "P1_CB01"
        Me.P1_CB01.Size = New System.Drawing.Size(33, 15)
        Me.P1_CB01.TabIndex = 2
        Me.P1_CB01.TabStop = False
        Me.P1_CB01.Text = "1"
        Me.P1_CB01.UseVisualStyleBackColor = True
        '
        'P1_CB0
        '
        Me.P1_CB0.Checked = True
        Me.P1_CB0.CheckState = System.Windows.Forms.CheckState.Checked
        Me.P1_CB0.Location = New System.Drawing.Point(12, 19)
        Me.P1_CB0.Name = "P1_CB0"
        Me.P1_CB0.Size = New System.Drawing.Size(33, 15)
        Me.P1_CB0.TabIndex = 2
        Me.P1_CB0.TabStop = False
        Me.P1_CB0.Text = "0"
        Me.P1_CB0.UseVisualStyleBackColor = True
        '
        'P1_GR27
        '
        Me.P1_GR27.BackColor = System.Drawing.Color.Transparent
        Me.P1_GR27.Controls.Add(Me.P1_I11)
        Me.P1_GR27.Controls.Add(Me.P1_I13)
        Me.P1_GR27.Controls.Add(Me.P1_I21)
        Me.P1_GR27.Controls.Add(Me.P1_I22)
        Me.P1_GR27.Controls.Add(Me.P1_I23)
        Me.P1_GR27.Controls.Add(Me.P1_I12)
        Me.P1_GR27.Controls.Add(Me.P1_I24)
        Me.P1_GR27.Controls.Add(Me.P1_I25)
        Me.P1_GR27.Controls.Add(Me.P1_I15)
        Me.P1_GR27.Controls.Add(Me.P1_I14)
        Me.P1_GR27.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_GR27.Location = New System.Drawing.Point(12, 299)
        Me.P1_GR27.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_GR27.Name = "P1_GR27"
        Me.P1_GR27.Padding = New System.Windows.Forms.Padding(1)
        Me.P1_GR27.Size = New System.Drawing.Size(279, 76)
        Me.P1_GR27.TabIndex = 7
        Me.P1_GR27.TabStop = False
        Me.P1_GR27.Text = "아이템 가치 설정"
        Me.ToolTip1.SetToolTip(Me.P1_GR27, "해당 아이템의 가치를 <입력수치>의 <자원량>과 동일하게 설정합니다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "*군수 1회 기준입니다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "")
        '
        'P1_I11
        '
        Me.P1_I11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P1_I11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1_I11.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_I11.Location = New System.Drawing.Point(12, 19)
        Me.P1_I11.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_I11.Name = "P1_I11"
        Me.P1_I11.Size = New System.Drawing.Size(50, 22)
        Me.P1_I11.TabIndex = 0
        Me.P1_I11.Text = "수복"
        Me.P1_I11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1_I13
        '
        Me.P1_I13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P1_I13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1_I13.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_I13.Location = New System.Drawing.Point(114, 19)
        Me.P1_I13.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_I13.Name = "P1_I13"
        Me.P1_I13.Size = New System.Drawing.Size(50, 22)
        Me.P1_I13.TabIndex = 0
        Me.P1_I13.Text = "인형"
        Me.P1_I13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1_I21
        '
        Me.P1_I21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P1_I21.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_I21.Location = New System.Drawing.Point(11, 43)
        Me.P1_I21.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_I21.MaxLength = 6
        Me.P1_I21.Name = "P1_I21"
        Me.P1_I21.Size = New System.Drawing.Size(50, 22)
        Me.P1_I21.TabIndex = 301
        Me.P1_I21.Text = "0"
        Me.P1_I21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'P1_I22
        '
        Me.P1_I22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P1_I22.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_I22.Location = New System.Drawing.Point(63, 43)
        Me.P1_I22.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_I22.MaxLength = 6
        Me.P1_I22.Name = "P1_I22"
        Me.P1_I22.Size = New System.Drawing.Size(50, 22)
        Me.P1_I22.TabIndex = 302
        Me.P1_I22.Text = "0"
        Me.P1_I22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'P1_I23
        '
        Me.P1_I23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P1_I23.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_I23.Location = New System.Drawing.Point(114, 43)
        Me.P1_I23.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_I23.MaxLength = 6
        Me.P1_I23.Name = "P1_I23"
        Me.P1_I23.Size = New System.Drawing.Size(50, 22)
        Me.P1_I23.TabIndex = 303
        Me.P1_I23.Text = "0"
        Me.P1_I23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'P1_I12
        '
        Me.P1_I12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P1_I12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1_I12.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_I12.Location = New System.Drawing.Point(63, 19)
        Me.P1_I12.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_I12.Name = "P1_I12"
        Me.P1_I12.Size = New System.Drawing.Size(50, 22)
        Me.P1_I12.TabIndex = 0
        Me.P1_I12.Text = "제조"
        Me.P1_I12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1_I24
        '
        Me.P1_I24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P1_I24.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_I24.Location = New System.Drawing.Point(165, 43)
        Me.P1_I24.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_I24.MaxLength = 6
        Me.P1_I24.Name = "P1_I24"
        Me.P1_I24.Size = New System.Drawing.Size(50, 22)
        Me.P1_I24.TabIndex = 304
        Me.P1_I24.Text = "0"
        Me.P1_I24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'P1_I25
        '
        Me.P1_I25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P1_I25.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_I25.Location = New System.Drawing.Point(216, 43)
        Me.P1_I25.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_I25.MaxLength = 6
        Me.P1_I25.Name = "P1_I25"
        Me.P1_I25.Size = New System.Drawing.Size(50, 22)
        Me.P1_I25.TabIndex = 305
        Me.P1_I25.Text = "0"
        Me.P1_I25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'P1_I15
        '
        Me.P1_I15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P1_I15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1_I15.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_I15.Location = New System.Drawing.Point(217, 19)
        Me.P1_I15.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_I15.Name = "P1_I15"
        Me.P1_I15.Size = New System.Drawing.Size(50, 22)
        Me.P1_I15.TabIndex = 0
        Me.P1_I15.Text = "토큰"
        Me.P1_I15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1_I14
        '
        Me.P1_I14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P1_I14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1_I14.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_I14.Location = New System.Drawing.Point(165, 19)
        Me.P1_I14.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_I14.Name = "P1_I14"
        Me.P1_I14.Size = New System.Drawing.Size(50, 22)
        Me.P1_I14.TabIndex = 0
        Me.P1_I14.Text = "장비"
        Me.P1_I14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1_GR23
        '
        Me.P1_GR23.BackColor = System.Drawing.Color.Transparent
        Me.P1_GR23.Controls.Add(Me.T21)
        Me.P1_GR23.Controls.Add(Me.T22)
        Me.P1_GR23.Controls.Add(Me.T23)
        Me.P1_GR23.Controls.Add(Me.T24)
        Me.P1_GR23.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_GR23.Location = New System.Drawing.Point(12, 96)
        Me.P1_GR23.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_GR23.Name = "P1_GR23"
        Me.P1_GR23.Size = New System.Drawing.Size(225, 48)
        Me.P1_GR23.TabIndex = 5
        Me.P1_GR23.TabStop = False
        Me.P1_GR23.Text = "가중치 추가 설정"
        Me.ToolTip1.SetToolTip(Me.P1_GR23, "각 칸별로 수치를 입력하면 가중치를 추가로 부여합니다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1당 100%, 0.1당 10% 씩입니다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "예를들어 0.43이면 43%를 추가합니다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "공식 : 자원 획득량 *(1+가중치) = 해당 자원 점수" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "자원별" &
                " 점수를 합산해서 총점수가 높은 순서대로 순위를 매깁니다.")
        '
        'T21
        '
        Me.T21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.T21.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.T21.Location = New System.Drawing.Point(11, 19)
        Me.T21.Margin = New System.Windows.Forms.Padding(1)
        Me.T21.MaxLength = 6
        Me.T21.Name = "T21"
        Me.T21.Size = New System.Drawing.Size(50, 22)
        Me.T21.TabIndex = 105
        Me.T21.Text = "0"
        Me.T21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T22
        '
        Me.T22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.T22.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.T22.Location = New System.Drawing.Point(62, 19)
        Me.T22.Margin = New System.Windows.Forms.Padding(1)
        Me.T22.MaxLength = 6
        Me.T22.Name = "T22"
        Me.T22.Size = New System.Drawing.Size(50, 22)
        Me.T22.TabIndex = 106
        Me.T22.Text = "0"
        Me.T22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T23
        '
        Me.T23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.T23.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.T23.Location = New System.Drawing.Point(113, 19)
        Me.T23.Margin = New System.Windows.Forms.Padding(1)
        Me.T23.MaxLength = 6
        Me.T23.Name = "T23"
        Me.T23.Size = New System.Drawing.Size(50, 22)
        Me.T23.TabIndex = 107
        Me.T23.Text = "0"
        Me.T23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T24
        '
        Me.T24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.T24.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.T24.Location = New System.Drawing.Point(164, 19)
        Me.T24.Margin = New System.Windows.Forms.Padding(1)
        Me.T24.MaxLength = 6
        Me.T24.Name = "T24"
        Me.T24.Size = New System.Drawing.Size(50, 22)
        Me.T24.TabIndex = 108
        Me.T24.Text = "1"
        Me.T24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'P1_GR21
        '
        Me.P1_GR21.BackColor = System.Drawing.Color.Transparent
        Me.P1_GR21.Controls.Add(Me.P1_L1)
        Me.P1_GR21.Controls.Add(Me.P1_L3)
        Me.P1_GR21.Controls.Add(Me.T4)
        Me.P1_GR21.Controls.Add(Me.P1_L2)
        Me.P1_GR21.Controls.Add(Me.T3)
        Me.P1_GR21.Controls.Add(Me.P1_L4)
        Me.P1_GR21.Controls.Add(Me.T2)
        Me.P1_GR21.Controls.Add(Me.T1)
        Me.P1_GR21.Font = New System.Drawing.Font("굴림", 9.75!)
        Me.P1_GR21.Location = New System.Drawing.Point(12, 20)
        Me.P1_GR21.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_GR21.Name = "P1_GR21"
        Me.P1_GR21.Size = New System.Drawing.Size(225, 70)
        Me.P1_GR21.TabIndex = 4
        Me.P1_GR21.TabStop = False
        Me.P1_GR21.Text = "보유 자원"
        Me.ToolTip1.SetToolTip(Me.P1_GR21, "현재 보유 자원을 입력하면 각 자원별로 가중치를 부여하여" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "추천 군수 지원 목록을 선정하는데 반영합니다.")
        '
        'T4
        '
        Me.T4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.T4.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.T4.Location = New System.Drawing.Point(164, 42)
        Me.T4.Margin = New System.Windows.Forms.Padding(1)
        Me.T4.MaxLength = 6
        Me.T4.Name = "T4"
        Me.T4.Size = New System.Drawing.Size(50, 22)
        Me.T4.TabIndex = 104
        Me.T4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T3
        '
        Me.T3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.T3.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.T3.Location = New System.Drawing.Point(113, 42)
        Me.T3.Margin = New System.Windows.Forms.Padding(1)
        Me.T3.MaxLength = 6
        Me.T3.Name = "T3"
        Me.T3.Size = New System.Drawing.Size(50, 22)
        Me.T3.TabIndex = 103
        Me.T3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T2
        '
        Me.T2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.T2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.T2.Location = New System.Drawing.Point(62, 42)
        Me.T2.Margin = New System.Windows.Forms.Padding(1)
        Me.T2.MaxLength = 6
        Me.T2.Name = "T2"
        Me.T2.Size = New System.Drawing.Size(50, 22)
        Me.T2.TabIndex = 102
        Me.T2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T1
        '
        Me.T1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.T1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.T1.Location = New System.Drawing.Point(11, 42)
        Me.T1.Margin = New System.Windows.Forms.Padding(1)
        Me.T1.MaxLength = 6
        Me.T1.Name = "T1"
        Me.T1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.T1.Size = New System.Drawing.Size(50, 22)
        Me.T1.TabIndex = 101
        Me.T1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TP2
        '
        Me.TP2.BackColor = System.Drawing.Color.White
        Me.TP2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TP2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TP2.Controls.Add(Me.P2_DG1)
        Me.TP2.Location = New System.Drawing.Point(4, 25)
        Me.TP2.Name = "TP2"
        Me.TP2.Padding = New System.Windows.Forms.Padding(3)
        Me.TP2.Size = New System.Drawing.Size(817, 511)
        Me.TP2.TabIndex = 1
        Me.TP2.Text = "군수 지원표"
        Me.ToolTip1.SetToolTip(Me.TP2, "군수 지원 계산기의 설정값을 채우고 출력 버튼을 눌러주세요.")
        '
        'P2_DG1
        '
        Me.P2_DG1.AllowUserToAddRows = False
        Me.P2_DG1.AllowUserToDeleteRows = False
        Me.P2_DG1.AllowUserToResizeColumns = False
        Me.P2_DG1.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P2_DG1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.P2_DG1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.P2_DG1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.P2_DG1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle3.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.P2_DG1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.P2_DG1.ColumnHeadersHeight = 30
        Me.P2_DG1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.P2_DG1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.c1, Me.c2, Me.c3, Me.c4, Me.cl1, Me.cl2, Me.cl3, Me.cl4, Me.ca1, Me.ca2, Me.ca3, Me.ca4, Me.cf1, Me.cf2, Me.cf3, Me.cf4, Me.cp1, Me.cp2, Me.cp3, Me.cp4, Me.cs1, Me.cs2, Me.cs3, Me.cs4})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.P2_DG1.DefaultCellStyle = DataGridViewCellStyle4
        Me.P2_DG1.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P2_DG1.Location = New System.Drawing.Point(8, 15)
        Me.P2_DG1.Name = "P2_DG1"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.P2_DG1.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.P2_DG1.RowHeadersVisible = False
        Me.P2_DG1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P2_DG1.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.P2_DG1.RowTemplate.Height = 23
        Me.P2_DG1.Size = New System.Drawing.Size(792, 488)
        Me.P2_DG1.TabIndex = 1
        '
        'c1
        '
        Me.c1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.c1.DataPropertyName = "112"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.c1.DefaultCellStyle = DataGridViewCellStyle8
        Me.c1.HeaderText = "지역"
        Me.c1.MaxInputLength = 10
        Me.c1.Name = "c1"
        Me.c1.ReadOnly = True
        Me.c1.Width = 54
        '
        'c2
        '
        Me.c2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.c2.DefaultCellStyle = DataGridViewCellStyle9
        Me.c2.HeaderText = "LV"
        Me.c2.Name = "c2"
        Me.c2.Width = 45
        '
        'c3
        '
        Me.c3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.c3.DefaultCellStyle = DataGridViewCellStyle10
        Me.c3.HeaderText = "시간"
        Me.c3.Name = "c3"
        Me.c3.Width = 54
        '
        'c4
        '
        Me.c4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.c4.HeaderText = "분"
        Me.c4.Name = "c4"
        Me.c4.Width = 42
        '
        'cl1
        '
        Me.cl1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.cl1.HeaderText = "인력"
        Me.cl1.Name = "cl1"
        Me.cl1.ReadOnly = True
        Me.cl1.Width = 54
        '
        'cl2
        '
        Me.cl2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.cl2.HeaderText = "시간당"
        Me.cl2.Name = "cl2"
        Me.cl2.Width = 66
        '
        'cl3
        '
        Me.cl3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.cl3.HeaderText = "순위"
        Me.cl3.Name = "cl3"
        Me.cl3.Width = 54
        '
        'cl4
        '
        Me.cl4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.cl4.HeaderText = "점수"
        Me.cl4.Name = "cl4"
        Me.cl4.Visible = False
        Me.cl4.Width = 54
        '
        'ca1
        '
        Me.ca1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ca1.HeaderText = "탄약"
        Me.ca1.Name = "ca1"
        Me.ca1.Width = 54
        '
        'ca2
        '
        Me.ca2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ca2.HeaderText = "시간당"
        Me.ca2.Name = "ca2"
        Me.ca2.Width = 66
        '
        'ca3
        '
        Me.ca3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ca3.HeaderText = "순위"
        Me.ca3.Name = "ca3"
        Me.ca3.Width = 54
        '
        'ca4
        '
        Me.ca4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ca4.HeaderText = "점수"
        Me.ca4.Name = "ca4"
        Me.ca4.Visible = False
        Me.ca4.Width = 54
        '
        'cf1
        '
        Me.cf1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.cf1.HeaderText = "식량"
        Me.cf1.Name = "cf1"
        Me.cf1.Width = 54
        '
        'cf2
        '
        Me.cf2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.cf2.HeaderText = "시간당"
        Me.cf2.Name = "cf2"
        Me.cf2.Width = 66
        '
        'cf3
        '
        Me.cf3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.cf3.HeaderText = "순위"
        Me.cf3.Name = "cf3"
        Me.cf3.Width = 54
        '
        'cf4
        '
        Me.cf4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.cf4.HeaderText = "점수"
        Me.cf4.Name = "cf4"
        Me.cf4.Visible = False
        Me.cf4.Width = 54
        '
        'cp1
        '
        Me.cp1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.cp1.HeaderText = "부품"
        Me.cp1.Name = "cp1"
        Me.cp1.Width = 54
        '
        'cp2
        '
        Me.cp2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.cp2.HeaderText = "시간당"
        Me.cp2.Name = "cp2"
        Me.cp2.Width = 66
        '
        'cp3
        '
        Me.cp3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.cp3.HeaderText = "순위"
        Me.cp3.Name = "cp3"
        Me.cp3.Width = 54
        '
        'cp4
        '
        Me.cp4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.cp4.HeaderText = "점수"
        Me.cp4.Name = "cp4"
        Me.cp4.Visible = False
        Me.cp4.Width = 54
        '
        'cs1
        '
        Me.cs1.HeaderText = "총합"
        Me.cs1.Name = "cs1"
        Me.cs1.Width = 54
        '
        'cs2
        '
        Me.cs2.HeaderText = "시간당"
        Me.cs2.Name = "cs2"
        Me.cs2.Width = 66
        '
        'cs3
        '
        Me.cs3.HeaderText = "순위"
        Me.cs3.Name = "cs3"
        Me.cs3.Width = 54
        '
        'cs4
        '
        Me.cs4.HeaderText = "점수"
        Me.cs4.Name = "cs4"
        Me.cs4.Visible = False
        Me.cs4.Width = 54
        '
        'TP3
        '
        Me.TP3.BackColor = System.Drawing.Color.White
        Me.TP3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TP3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TP3.Controls.Add(Me.Label3)
        Me.TP3.Controls.Add(Me.P3_GR0)
        Me.TP3.Controls.Add(Me.P3_GR2)
        Me.TP3.Controls.Add(Me.P3_GR1)
        Me.TP3.Cursor = System.Windows.Forms.Cursors.Default
        Me.TP3.Location = New System.Drawing.Point(4, 25)
        Me.TP3.Name = "TP3"
        Me.TP3.Padding = New System.Windows.Forms.Padding(3)
        Me.TP3.Size = New System.Drawing.Size(817, 511)
        Me.TP3.TabIndex = 2
        Me.TP3.Text = "제조시간"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(402, 180)
        Me.Label3.Margin = New System.Windows.Forms.Padding(1)
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New System.Windows.Forms.Padding(1)
        Me.Label3.Size = New System.Drawing.Size(382, 39)
        Me.Label3.TabIndex = 304
        Me.Label3.Text = "◆ 인형" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "출력된 인형 텍스트를 누르면 인형의 이미지를 왼쪽에 표시함"
        '
        'P3_GR0
        '
        Me.P3_GR0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.P3_GR0.Controls.Add(Me.P3_Doll_Image)
        Me.P3_GR0.Location = New System.Drawing.Point(2, 6)
        Me.P3_GR0.Name = "P3_GR0"
        Me.P3_GR0.Size = New System.Drawing.Size(396, 500)
        Me.P3_GR0.TabIndex = 303
        Me.P3_GR0.TabStop = False
        Me.P3_GR0.Text = "이미지"
        '
        'P3_Doll_Image
        '
        Me.P3_Doll_Image.BackColor = System.Drawing.Color.Transparent
        Me.P3_Doll_Image.Location = New System.Drawing.Point(10, 20)
        Me.P3_Doll_Image.Name = "P3_Doll_Image"
        Me.P3_Doll_Image.Size = New System.Drawing.Size(377, 474)
        Me.P3_Doll_Image.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.P3_Doll_Image.TabIndex = 303
        Me.P3_Doll_Image.TabStop = False
        '
        'P3_GR2
        '
        Me.P3_GR2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.P3_GR2.Controls.Add(Me.P3_B22)
        Me.P3_GR2.Controls.Add(Me.P3_DG2)
        Me.P3_GR2.Controls.Add(Me.P3_B21)
        Me.P3_GR2.Controls.Add(Me.P3_GB21)
        Me.P3_GR2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P3_GR2.Location = New System.Drawing.Point(405, 245)
        Me.P3_GR2.Name = "P3_GR2"
        Me.P3_GR2.Size = New System.Drawing.Size(380, 170)
        Me.P3_GR2.TabIndex = 200
        Me.P3_GR2.TabStop = False
        Me.P3_GR2.Text = "장비"
        Me.ToolTip1.SetToolTip(Me.P3_GR2, "제작 시간을 입력하고 출력 버튼을 눌러주세요.")
        '
        'P3_B22
        '
        Me.P3_B22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P3_B22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.P3_B22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P3_B22.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P3_B22.Location = New System.Drawing.Point(321, 139)
        Me.P3_B22.Margin = New System.Windows.Forms.Padding(1)
        Me.P3_B22.Name = "P3_B22"
        Me.P3_B22.Size = New System.Drawing.Size(47, 23)
        Me.P3_B22.TabIndex = 204
        Me.P3_B22.Text = "리셋"
        Me.P3_B22.UseVisualStyleBackColor = False
        '
        'P3_DG2
        '
        Me.P3_DG2.AllowUserToAddRows = False
        Me.P3_DG2.AllowUserToDeleteRows = False
        Me.P3_DG2.AllowUserToResizeColumns = False
        Me.P3_DG2.AllowUserToResizeRows = False
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.P3_DG2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.P3_DG2.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.P3_DG2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.P3_DG2.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.P3_DG2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.P3_DG2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.P3_DG2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.P3_C21, Me.P3_C22})
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle13.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.P3_DG2.DefaultCellStyle = DataGridViewCellStyle13
        Me.P3_DG2.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P3_DG2.Location = New System.Drawing.Point(12, 17)
        Me.P3_DG2.Margin = New System.Windows.Forms.Padding(0)
        Me.P3_DG2.Name = "P3_DG2"
        Me.P3_DG2.ReadOnly = True
        Me.P3_DG2.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.P3_DG2.RowHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.P3_DG2.RowHeadersVisible = False
        Me.P3_DG2.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P3_DG2.RowsDefaultCellStyle = DataGridViewCellStyle15
        Me.P3_DG2.RowTemplate.Height = 23
        Me.P3_DG2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.P3_DG2.ShowCellErrors = False
        Me.P3_DG2.ShowEditingIcon = False
        Me.P3_DG2.ShowRowErrors = False
        Me.P3_DG2.Size = New System.Drawing.Size(261, 145)
        Me.P3_DG2.TabIndex = 0
        Me.P3_DG2.TabStop = False
        '
        'P3_C21
        '
        Me.P3_C21.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None

    End Sub

End Class
