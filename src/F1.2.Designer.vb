Partial Class F1
    Inherits System.Windows.Forms.Form

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
		Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle74 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle75 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle76 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle77 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle78 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle79 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle80 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle81 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle82 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle83 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle84 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle85 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle86 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle87 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		Dim DataGridViewCellStyle88 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
		'
		'P3_C21
		'
		DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		Me.P3_C21.DefaultCellStyle = DataGridViewCellStyle60
		Me.P3_C21.HeaderText = "등급"
		Me.P3_C21.Name = "P3_C21"
		Me.P3_C21.ReadOnly = true
		Me.P3_C21.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
		Me.P3_C21.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		Me.P3_C21.Width = 80
		'
		'P3_C22
		'
		Me.P3_C22.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
		DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		Me.P3_C22.DefaultCellStyle = DataGridViewCellStyle61
		Me.P3_C22.HeaderText = "이름"
		Me.P3_C22.Name = "P3_C22"
		Me.P3_C22.ReadOnly = true
		Me.P3_C22.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
		Me.P3_C22.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		Me.P3_C22.Width = 180
		'
		'P3_B21
		'
		Me.P3_B21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.P3_B21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
		Me.P3_B21.Cursor = System.Windows.Forms.Cursors.Hand
		Me.P3_B21.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.P3_B21.Location = New System.Drawing.Point(275, 139)
		Me.P3_B21.Margin = New System.Windows.Forms.Padding(1)
		Me.P3_B21.Name = "P3_B21"
		Me.P3_B21.Size = New System.Drawing.Size(47, 23)
		Me.P3_B21.TabIndex = 203
		Me.P3_B21.Text = "출력"
		Me.P3_B21.UseVisualStyleBackColor = false
		'
		'P3_GB21
		'
		Me.P3_GB21.Controls.Add(Me.Colon2)
		Me.P3_GB21.Controls.Add(Me.P3_T22)
		Me.P3_GB21.Controls.Add(Me.P3_T21)
		Me.P3_GB21.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.P3_GB21.Location = New System.Drawing.Point(281, 77)
		Me.P3_GB21.Name = "P3_GB21"
		Me.P3_GB21.Size = New System.Drawing.Size(85, 55)
		Me.P3_GB21.TabIndex = 1
		Me.P3_GB21.TabStop = false
		Me.P3_GB21.Text = "제작 시간"
		'
		'Colon2
		'
		Me.Colon2.BackColor = System.Drawing.Color.Transparent
		Me.Colon2.Font = New System.Drawing.Font("굴림", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.Colon2.Location = New System.Drawing.Point(39, 21)
		Me.Colon2.Margin = New System.Windows.Forms.Padding(0)
		Me.Colon2.Name = "Colon2"
		Me.Colon2.Size = New System.Drawing.Size(10, 25)
		Me.Colon2.TabIndex = 2
		Me.Colon2.Text = ":"
		Me.Colon2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'P3_T22
		'
		Me.P3_T22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
		Me.P3_T22.Font = New System.Drawing.Font("굴림", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.P3_T22.Location = New System.Drawing.Point(48, 21)
		Me.P3_T22.MaxLength = 2
		Me.P3_T22.Name = "P3_T22"
		Me.P3_T22.Size = New System.Drawing.Size(30, 26)
		Me.P3_T22.TabIndex = 202
		Me.P3_T22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'P3_T21
		'
		Me.P3_T21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
		Me.P3_T21.Enabled = false
		Me.P3_T21.Font = New System.Drawing.Font("굴림", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.P3_T21.Location = New System.Drawing.Point(6, 21)
		Me.P3_T21.MaxLength = 2
		Me.P3_T21.Name = "P3_T21"
		Me.P3_T21.Size = New System.Drawing.Size(30, 26)
		Me.P3_T21.TabIndex = 201
		Me.P3_T21.Text = "0"
		Me.P3_T21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'P3_GR1
		'
		Me.P3_GR1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.P3_GR1.Controls.Add(Me.P3_B12)
		Me.P3_GR1.Controls.Add(Me.P3_DG1)
		Me.P3_GR1.Controls.Add(Me.P3_B11)
		Me.P3_GR1.Controls.Add(Me.P3_GB11)
		Me.P3_GR1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.P3_GR1.Location = New System.Drawing.Point(404, 6)
		Me.P3_GR1.Name = "P3_GR1"
		Me.P3_GR1.Size = New System.Drawing.Size(380, 170)
		Me.P3_GR1.TabIndex = 100
		Me.P3_GR1.TabStop = false
		Me.P3_GR1.Text = "인형"
		Me.ToolTip1.SetToolTip(Me.P3_GR1, "제작 시간을 입력하고 출력 버튼을 눌러주세요.")
		'
		'P3_B12
		'
		Me.P3_B12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.P3_B12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
		Me.P3_B12.Cursor = System.Windows.Forms.Cursors.Hand
		Me.P3_B12.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.P3_B12.Location = New System.Drawing.Point(322, 141)
		Me.P3_B12.Margin = New System.Windows.Forms.Padding(1)
		Me.P3_B12.Name = "P3_B12"
		Me.P3_B12.Size = New System.Drawing.Size(47, 23)
		Me.P3_B12.TabIndex = 104
		Me.P3_B12.Text = "리셋"
		Me.P3_B12.UseVisualStyleBackColor = false
		'
		'P3_DG1
		'
		Me.P3_DG1.AllowUserToAddRows = false
		Me.P3_DG1.AllowUserToDeleteRows = false
		Me.P3_DG1.AllowUserToResizeColumns = false
		Me.P3_DG1.AllowUserToResizeRows = false
		DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		DataGridViewCellStyle62.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
		Me.P3_DG1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle62
		Me.P3_DG1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.P3_DG1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.P3_DG1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
		DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		DataGridViewCellStyle63.BackColor = System.Drawing.SystemColors.Window
		DataGridViewCellStyle63.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		DataGridViewCellStyle63.ForeColor = System.Drawing.SystemColors.WindowText
		DataGridViewCellStyle63.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle63.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle63.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
		Me.P3_DG1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle63
		Me.P3_DG1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
		Me.P3_DG1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.P3_C11, Me.P3_C12, Me.P3_C13})
		DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		DataGridViewCellStyle64.BackColor = System.Drawing.SystemColors.Window
		DataGridViewCellStyle64.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		DataGridViewCellStyle64.ForeColor = System.Drawing.SystemColors.ControlText
		DataGridViewCellStyle64.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle64.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle64.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
		Me.P3_DG1.DefaultCellStyle = DataGridViewCellStyle64
		Me.P3_DG1.GridColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.P3_DG1.Location = New System.Drawing.Point(11, 18)
		Me.P3_DG1.Margin = New System.Windows.Forms.Padding(0)
		Me.P3_DG1.Name = "P3_DG1"
		Me.P3_DG1.ReadOnly = true
		Me.P3_DG1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
		DataGridViewCellStyle65.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		DataGridViewCellStyle65.BackColor = System.Drawing.SystemColors.Window
		DataGridViewCellStyle65.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		DataGridViewCellStyle65.ForeColor = System.Drawing.SystemColors.WindowText
		DataGridViewCellStyle65.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle65.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle65.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
		Me.P3_DG1.RowHeadersDefaultCellStyle = DataGridViewCellStyle65
		Me.P3_DG1.RowHeadersVisible = false
		Me.P3_DG1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
		DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		Me.P3_DG1.RowsDefaultCellStyle = DataGridViewCellStyle66
		Me.P3_DG1.RowTemplate.Height = 23
		Me.P3_DG1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
		Me.P3_DG1.ShowCellErrors = false
		Me.P3_DG1.ShowEditingIcon = false
		Me.P3_DG1.ShowRowErrors = false
		Me.P3_DG1.Size = New System.Drawing.Size(261, 146)
		Me.P3_DG1.TabIndex = 0
		Me.P3_DG1.TabStop = false
		'
		'P3_C11
		'
		Me.P3_C11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
		DataGridViewCellStyle67.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		Me.P3_C11.DefaultCellStyle = DataGridViewCellStyle67
		Me.P3_C11.HeaderText = "등급"
		Me.P3_C11.Name = "P3_C11"
		Me.P3_C11.ReadOnly = true
		Me.P3_C11.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
		Me.P3_C11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		Me.P3_C11.Width = 80
		'
		'P3_C12
		'
		Me.P3_C12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
		DataGridViewCellStyle68.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		Me.P3_C12.DefaultCellStyle = DataGridViewCellStyle68
		Me.P3_C12.HeaderText = "종류"
		Me.P3_C12.Name = "P3_C12"
		Me.P3_C12.ReadOnly = true
		Me.P3_C12.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
		Me.P3_C12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		Me.P3_C12.Width = 60
		'
		'P3_C13
		'
		Me.P3_C13.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
		DataGridViewCellStyle69.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		Me.P3_C13.DefaultCellStyle = DataGridViewCellStyle69
		Me.P3_C13.HeaderText = "이름"
		Me.P3_C13.Name = "P3_C13"
		Me.P3_C13.ReadOnly = true
		Me.P3_C13.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
		Me.P3_C13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		Me.P3_C13.Width = 120
		'
		'P3_B11
		'
		Me.P3_B11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.P3_B11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
		Me.P3_B11.Cursor = System.Windows.Forms.Cursors.Hand
		Me.P3_B11.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.P3_B11.Location = New System.Drawing.Point(276, 141)
		Me.P3_B11.Margin = New System.Windows.Forms.Padding(1)
		Me.P3_B11.Name = "P3_B11"
		Me.P3_B11.Size = New System.Drawing.Size(47, 23)
		Me.P3_B11.TabIndex = 103
		Me.P3_B11.Text = "출력"
		Me.P3_B11.UseVisualStyleBackColor = false
		'
		'P3_GB11
		'
		Me.P3_GB11.Controls.Add(Me.Colon1)
		Me.P3_GB11.Controls.Add(Me.P3_T12)
		Me.P3_GB11.Controls.Add(Me.P3_T11)
		Me.P3_GB11.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.P3_GB11.Location = New System.Drawing.Point(280, 77)
		Me.P3_GB11.Name = "P3_GB11"
		Me.P3_GB11.Size = New System.Drawing.Size(85, 55)
		Me.P3_GB11.TabIndex = 1
		Me.P3_GB11.TabStop = false
		Me.P3_GB11.Text = "제작 시간"
		'
		'Colon1
		'
		Me.Colon1.BackColor = System.Drawing.Color.Transparent
		Me.Colon1.Font = New System.Drawing.Font("굴림", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.Colon1.Location = New System.Drawing.Point(39, 20)
		Me.Colon1.Margin = New System.Windows.Forms.Padding(0)
		Me.Colon1.Name = "Colon1"
		Me.Colon1.Size = New System.Drawing.Size(10, 25)
		Me.Colon1.TabIndex = 2
		Me.Colon1.Text = ":"
		Me.Colon1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'P3_T12
		'
		Me.P3_T12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
		Me.P3_T12.Font = New System.Drawing.Font("굴림", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.P3_T12.Location = New System.Drawing.Point(48, 20)
		Me.P3_T12.MaxLength = 2
		Me.P3_T12.Name = "P3_T12"
		Me.P3_T12.Size = New System.Drawing.Size(30, 26)
		Me.P3_T12.TabIndex = 102
		Me.P3_T12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'P3_T11
		'
		Me.P3_T11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
		Me.P3_T11.Font = New System.Drawing.Font("굴림", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.P3_T11.Location = New System.Drawing.Point(6, 20)
		Me.P3_T11.MaxLength = 2
		Me.P3_T11.Name = "P3_T11"
		Me.P3_T11.Size = New System.Drawing.Size(30, 26)
		Me.P3_T11.TabIndex = 101
		Me.P3_T11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TP4
		'
		Me.TP4.BackColor = System.Drawing.Color.White
		Me.TP4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
		Me.TP4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TP4.Controls.Add(Me.P4_GR0)
		Me.TP4.Controls.Add(Me.P4_GR1)
		Me.TP4.Location = New System.Drawing.Point(4, 25)
		Me.TP4.Name = "TP4"
		Me.TP4.Padding = New System.Windows.Forms.Padding(3)
		Me.TP4.Size = New System.Drawing.Size(817, 511)
		Me.TP4.TabIndex = 3
		Me.TP4.Text = "자율작전"
		'
		'P4_GR0
		'
		Me.P4_GR0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.P4_GR0.Controls.Add(Me.P4_DG1)
		Me.P4_GR0.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.P4_GR0.Location = New System.Drawing.Point(8, 15)
		Me.P4_GR0.Name = "P4_GR0"
		Me.P4_GR0.Size = New System.Drawing.Size(474, 460)
		Me.P4_GR0.TabIndex = 308
		Me.P4_GR0.TabStop = false
		Me.P4_GR0.Text = "추천 자율 작전"
		'
		'P4_DG1
		'
		Me.P4_DG1.AllowUserToAddRows = false
		Me.P4_DG1.AllowUserToDeleteRows = false
		DataGridViewCellStyle70.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		DataGridViewCellStyle70.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
		DataGridViewCellStyle70.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.P4_DG1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle70
		Me.P4_DG1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.P4_DG1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.P4_DG1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
		DataGridViewCellStyle71.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		DataGridViewCellStyle71.BackColor = System.Drawing.Color.Yellow
		DataGridViewCellStyle71.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		DataGridViewCellStyle71.ForeColor = System.Drawing.SystemColors.WindowText
		DataGridViewCellStyle71.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle71.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle71.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
		Me.P4_DG1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle71
		Me.P4_DG1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
		Me.P4_DG1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.P4_C11, Me.P4_C12, Me.P4_C13, Me.P4_C14, Me.P4_C15, Me.P4_C16, Me.P4_C17, Me.P4_C18, Me.P4_C19})
		DataGridViewCellStyle72.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		DataGridViewCellStyle72.BackColor = System.Drawing.SystemColors.Window
		DataGridViewCellStyle72.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		DataGridViewCellStyle72.ForeColor = System.Drawing.SystemColors.ControlText
		DataGridViewCellStyle72.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle72.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle72.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
		Me.P4_DG1.DefaultCellStyle = DataGridViewCellStyle72
		Me.P4_DG1.GridColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.P4_DG1.Location = New System.Drawing.Point(11, 19)
		Me.P4_DG1.Margin = New System.Windows.Forms.Padding(1)
		Me.P4_DG1.MaximumSize = New System.Drawing.Size(455, 420)
		Me.P4_DG1.Name = "P4_DG1"
		DataGridViewCellStyle73.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		DataGridViewCellStyle73.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer))
		DataGridViewCellStyle73.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		DataGridViewCellStyle73.ForeColor = System.Drawing.SystemColors.WindowText
		DataGridViewCellStyle73.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle73.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle73.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
		Me.P4_DG1.RowHeadersDefaultCellStyle = DataGridViewCellStyle73
		Me.P4_DG1.RowHeadersVisible = false
		DataGridViewCellStyle74.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		DataGridViewCellStyle74.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		DataGridViewCellStyle74.ForeColor = System.Drawing.Color.Black
		Me.P4_DG1.RowsDefaultCellStyle = DataGridViewCellStyle74
		Me.P4_DG1.RowTemplate.Height = 23
		Me.P4_DG1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.P4_DG1.Size = New System.Drawing.Size(451, 420)
		Me.P4_DG1.TabIndex = 2
		'
		'P4_C11
		'
		Me.P4_C11.FillWeight = 5!
		Me.P4_C11.HeaderText = "지역"
		Me.P4_C11.MaxInputLength = 10
		Me.P4_C11.Name = "P4_C11"
		Me.P4_C11.Width = 40
		'
		'P4_C12
		'
		Me.P4_C12.HeaderText = "시간"
		Me.P4_C12.Name = "P4_C12"
		Me.P4_C12.Width = 40
		'
		'P4_C13
		'
		Me.P4_C13.HeaderText = "작전능력"
		Me.P4_C13.Name = "P4_C13"
		Me.P4_C13.Width = 65
		'
		'P4_C14
		'
		Me.P4_C14.HeaderText = "부대"
		Me.P4_C14.Name = "P4_C14"
		Me.P4_C14.Width = 40
		'
		'P4_C15
		'
		Me.P4_C15.HeaderText = "경험치"
		Me.P4_C15.Name = "P4_C15"
		Me.P4_C15.Width = 55
		'
		'P4_C16
		'
		Me.P4_C16.HeaderText = "시간당"
		Me.P4_C16.Name = "P4_C16"
		Me.P4_C16.Width = 55
		'
		'P4_C17
		'
		Me.P4_C17.HeaderText = "인탄식"
		Me.P4_C17.Name = "P4_C17"
		Me.P4_C17.Width = 55
		'
		'P4_C18
		'
		Me.P4_C18.HeaderText = "부품"
		Me.P4_C18.Name = "P4_C18"
		Me.P4_C18.Width = 40
		'
		'P4_C19
		'
		Me.P4_C19.HeaderText = "드랍"
		Me.P4_C19.Name = "P4_C19"
		Me.P4_C19.Width = 40
		'
		'P4_GR1
		'
		Me.P4_GR1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.P4_GR1.Controls.Add(Me.P4_GR11)
		Me.P4_GR1.Controls.Add(Me.P4_B12)
		Me.P4_GR1.Controls.Add(Me.P4_B11)
		Me.P4_GR1.Controls.Add(Me.P4_GR12)
		Me.P4_GR1.Controls.Add(Me.P4_GR13)
		Me.P4_GR1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.P4_GR1.ForeColor = System.Drawing.Color.Black
		Me.P4_GR1.Location = New System.Drawing.Point(488, 15)
		Me.P4_GR1.Name = "P4_GR1"
		Me.P4_GR1.Size = New System.Drawing.Size(317, 240)
		Me.P4_GR1.TabIndex = 307
		Me.P4_GR1.TabStop = false
		Me.P4_GR1.Text = "설정"
		'
		'P4_GR11
		'
		Me.P4_GR11.BackColor = System.Drawing.Color.Transparent
		Me.P4_GR11.Controls.Add(Me.P4_CB_oa)
		Me.P4_GR11.Controls.Add(Me.P4_CB_H_min)
		Me.P4_GR11.Controls.Add(Me.P4_CB_drop)
		Me.P4_GR11.Controls.Add(Me.P4_CB_exp)
		Me.P4_GR11.Controls.Add(Me.P4_L14)
		Me.P4_GR11.Controls.Add(Me.Label18)
		Me.P4_GR11.Controls.Add(Me.P4_L13)
		Me.P4_GR11.Controls.Add(Me.P4_L15)
		Me.P4_GR11.Controls.Add(Me.Label10)
		Me.P4_GR11.Controls.Add(Me.Label11)
		Me.P4_GR11.Controls.Add(Me.P4_L12)
		Me.P4_GR11.Controls.Add(Me.P4_CB_unit)
		Me.P4_GR11.Controls.Add(Me.Label16)
		Me.P4_GR11.Controls.Add(Me.P4_CB_H_max)
		Me.P4_GR11.Controls.Add(Me.Label12)
		Me.P4_GR11.Controls.Add(Me.Label14)
		Me.P4_GR11.Controls.Add(Me.P4_L11)
		Me.P4_GR11.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.P4_GR11.Location = New System.Drawing.Point(6, 18)
		Me.P4_GR11.Name = "P4_GR11"
		Me.P4_GR11.Size = New System.Drawing.Size(221, 145)
		Me.P4_GR11.TabIndex = 308
		Me.P4_GR11.TabStop = false
		Me.P4_GR11.Text = "출력 제한 설정"
		Me.ToolTip1.SetToolTip(Me.P4_GR11, "시간 : <최소>~<최대> 범위 내의 작전을 표시합니다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "작전능력 : <>이하 작전 능력을 필요로 하는 작전을 표시합니다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "경험치 : <>이하의 시간당 획득 경험치를 제공하는 작전"& _ 
				"을 표시합니다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "드랍 : <>이상의 아이템 혹은 인형을 드랍하는 작전을 표시합니다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "부대수 : <> 이하의 작전 수행에 필요한 제대수를 표시합니다.")
		'
		'P4_CB_oa
		'
		Me.P4_CB_oa.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
		Me.P4_CB_oa.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.P4_CB_oa.FormattingEnabled = true
		Me.P4_CB_oa.Location = New System.Drawing.Point(78, 41)
		Me.P4_CB_oa.Margin = New System.Windows.Forms.Padding(1)
		Me.P4_CB_oa.Name = "P4_CB_oa"
		Me.P4_CB_oa.Size = New System.Drawing.Size(101, 23)
		Me.P4_CB_oa.TabIndex = 103
		'
		'P4_CB_H_min
		'
		Me.P4_CB_H_min.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
		Me.P4_CB_H_min.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.P4_CB_H_min.FormattingEnabled = true
		Me.P4_CB_H_min.Location = New System.Drawing.Point(78, 16)
		Me.P4_CB_H_min.Margin = New System.Windows.Forms.Padding(1)
		Me.P4_CB_H_min.Name = "P4_CB_H_min"
		Me.P4_CB_H_min.Size = New System.Drawing.Size(40, 23)
		Me.P4_CB_H_min.TabIndex = 101
		'
		'P4_CB_drop
		'
		Me.P4_CB_drop.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
		Me.P4_CB_drop.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.P4_CB_drop.FormattingEnabled = true
		Me.P4_CB_drop.Location = New System.Drawing.Point(78, 91)
		Me.P4_CB_drop.Margin = New System.Windows.Forms.Padding(1)
		Me.P4_CB_drop.Name = "P4_CB_drop"
		Me.P4_CB_drop.Size = New System.Drawing.Size(50, 23)
		Me.P4_CB_drop.TabIndex = 105
		'
		'P4_CB_exp
		'
		Me.P4_CB_exp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
		Me.P4_CB_exp.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.P4_CB_exp.FormattingEnabled = true
		Me.P4_CB_exp.Location = New System.Drawing.Point(78, 66)
		Me.P4_CB_exp.Margin = New System.Windows.Forms.Padding(1)
		Me.P4_CB_exp.Name = "P4_CB_exp"
		Me.P4_CB_exp.Size = New System.Drawing.Size(101, 23)
		Me.P4_CB_exp.TabIndex = 104
		'
		'P4_L14
		'
		Me.P4_L14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.P4_L14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.P4_L14.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.P4_L14.Location = New System.Drawing.Point(9, 91)
		Me.P4_L14.Margin = New System.Windows.Forms.Padding(3)
		Me.P4_L14.Name = "P4_L14"
		Me.P4_L14.Size = New System.Drawing.Size(65, 23)
		Me.P4_L14.TabIndex = 7
		Me.P4_L14.Text = "드랍"
		Me.P4_L14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label18
		'
		Me.Label18.BackColor = System.Drawing.Color.Transparent
		Me.Label18.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.Label18.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.Label18.Location = New System.Drawing.Point(129, 91)
		Me.Label18.Margin = New System.Windows.Forms.Padding(3)
		Me.Label18.Name = "Label18"
		Me.Label18.Size = New System.Drawing.Size(40, 23)
		Me.Label18.TabIndex = 7
		Me.Label18.Text = "이상"
		Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'P4_L13
		'
		Me.P4_L13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.P4_L13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.P4_L13.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.P4_L13.Location = New System.Drawing.Point(9, 66)
		Me.P4_L13.Margin = New System.Windows.Forms.Padding(3)
		Me.P4_L13.Name = "P4_L13"
		Me.P4_L13.Size = New System.Drawing.Size(65, 23)
		Me.P4_L13.TabIndex = 7
		Me.P4_L13.Text = "경험치"
		Me.P4_L13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'P4_L15
		'
		Me.P4_L15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.P4_L15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.P4_L15.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.P4_L15.Location = New System.Drawing.Point(9, 116)
		Me.P4_L15.Margin = New System.Windows.Forms.Padding(3)
		Me.P4_L15.Name = "P4_L15"
		Me.P4_L15.Size = New System.Drawing.Size(65, 23)
		Me.P4_L15.TabIndex = 7
		Me.P4_L15.Text = "부대수"
		Me.P4_L15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.Color.Transparent
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.Label10.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.Label10.Location = New System.Drawing.Point(179, 66)
		Me.Label10.Margin = New System.Windows.Forms.Padding(3)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(40, 23)
		Me.Label10.TabIndex = 7
		Me.Label10.Text = "이상"
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label11
		'
		Me.Label11.BackColor = System.Drawing.Color.Transparent
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.Label11.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.Label11.Location = New System.Drawing.Point(129, 116)
		Me.Label11.Margin = New System.Windows.Forms.Padding(3)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(40, 23)
		Me.Label11.TabIndex = 7
		Me.Label11.Text = "까지"
		Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'P4_L12
		'
		Me.P4_L12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.P4_L12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.P4_L12.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.P4_L12.Location = New System.Drawing.Point(9, 41)
		Me.P4_L12.Margin = New System.Windows.Forms.Padding(3)
		Me.P4_L12.Name = "P4_L12"
		Me.P4_L12.Size = New System.Drawing.Size(65, 23)
		Me.P4_L12.TabIndex = 7
		Me.P4_L12.Text = "작전능력"
		Me.P4_L12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'P4_CB_unit
		'
		Me.P4_CB_unit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
		Me.P4_CB_unit.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.P4_CB_unit.FormattingEnabled = true
		Me.P4_CB_unit.Location = New System.Drawing.Point(78, 116)
		Me.P4_CB_unit.Margin = New System.Windows.Forms.Padding(1)
		Me.P4_CB_unit.Name = "P4_CB_unit"
		Me.P4_CB_unit.Size = New System.Drawing.Size(50, 23)
		Me.P4_CB_unit.TabIndex = 106
		'
		'Label16
		'
		Me.Label16.BackColor = System.Drawing.Color.Transparent
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.Label16.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.Label16.Location = New System.Drawing.Point(179, 41)
		Me.Label16.Margin = New System.Windows.Forms.Padding(3)
		Me.Label16.Name = "Label16"
		Me.Label16.Size = New System.Drawing.Size(40, 23)
		Me.Label16.TabIndex = 7
		Me.Label16.Text = "까지"
		Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'P4_CB_H_max
		'
		Me.P4_CB_H_max.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
		Me.P4_CB_H_max.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.P4_CB_H_max.FormattingEnabled = true
		Me.P4_CB_H_max.Location = New System.Drawing.Point(139, 16)
		Me.P4_CB_H_max.Margin = New System.Windows.Forms.Padding(1)
		Me.P4_CB_H_max.Name = "P4_CB_H_max"
		Me.P4_CB_H_max.Size = New System.Drawing.Size(40, 23)
		Me.P4_CB_H_max.TabIndex = 102
		'
		'Label12
		'
		Me.Label12.BackColor = System.Drawing.Color.Transparent
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.Label12.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.Label12.Location = New System.Drawing.Point(179, 16)
		Me.Label12.Margin = New System.Windows.Forms.Padding(3)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(40, 23)
		Me.Label12.TabIndex = 7
		Me.Label12.Text = "까지"
		Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label14
		'
		Me.Label14.BackColor = System.Drawing.Color.Transparent
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Arrow
		Me.Label14.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.Label14.Location = New System.Drawing.Point(117, 16)
		Me.Label14.Margin = New System.Windows.Forms.Padding(3)
		Me.Label14.Name = "Label14"
		Me.Label14.Size = New System.Drawing.Size(25, 23)
		Me.Label14.TabIndex = 7
		Me.Label14.Text = "~"
		Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'P4_L11
		'
		Me.P4_L11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.P4_L11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.P4_L11.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.P4_L11.Location = New System.Drawing.Point(9, 16)
		Me.P4_L11.Margin = New System.Windows.Forms.Padding(3)
		Me.P4_L11.Name = "P4_L11"
		Me.P4_L11.Size = New System.Drawing.Size(65, 23)
		Me.P4_L11.TabIndex = 7
		Me.P4_L11.Text = "시간"
		Me.P4_L11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'P4_B12
		'
		Me.P4_B12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.P4_B12.Cursor = System.Windows.Forms.Cursors.Hand
		Me.P4_B12.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.P4_B12.Location = New System.Drawing.Point(165, 210)
		Me.P4_B12.Name = "P4_B12"
		Me.P4_B12.Size = New System.Drawing.Size(60, 23)
		Me.P4_B12.TabIndex = 306
		Me.P4_B12.TabStop = false
		Me.P4_B12.Text = "리셋"
		Me.P4_B12.UseVisualStyleBackColor = false
		'
		'P4_B11
		'
		Me.P4_B11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.P4_B11.Cursor = System.Windows.Forms.Cursors.Hand
		Me.P4_B11.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.P4_B11.Location = New System.Drawing.Point(99, 210)
		Me.P4_B11.Name = "P4_B11"
		Me.P4_B11.Size = New System.Drawing.Size(60, 23)
		Me.P4_B11.TabIndex = 306
		Me.P4_B11.TabStop = false
		Me.P4_B11.Text = "출력"
		Me.P4_B11.UseVisualStyleBackColor = false
		'
		'P4_GR12
		'
		Me.P4_GR12.BackColor = System.Drawing.Color.Transparent
		Me.P4_GR12.Controls.Add(Me.P4_CB23)
		Me.P4_GR12.Controls.Add(Me.P4_CB22)
		Me.P4_GR12.Controls.Add(Me.P4_CB21)
		Me.P4_GR12.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.P4_GR12.ForeColor = System.Drawing.Color.Black
		Me.P4_GR12.Location = New System.Drawing.Point(6, 169)
		Me.P4_GR12.Name = "P4_GR12"
		Me.P4_GR12.Size = New System.Drawing.Size(219, 38)
		Me.P4_GR12.TabIndex = 307
		Me.P4_GR12.TabStop = false
		Me.P4_GR12.Text = "분류 선택"
		Me.ToolTip1.SetToolTip(Me.P4_GR12, "자율작전 분류를 선택합니다.")
		'
		'P4_CB23
		'
		Me.P4_CB23.AutoSize = true
		Me.P4_CB23.Checked = true
		Me.P4_CB23.CheckState = System.Windows.Forms.CheckState.Checked
		Me.P4_CB23.Location = New System.Drawing.Point(146, 18)
		Me.P4_CB23.Name = "P4_CB23"
		Me.P4_CB23.Size = New System.Drawing.Size(52, 17)
		Me.P4_CB23.TabIndex = 2
		Me.P4_CB23.TabStop = false
		Me.P4_CB23.Text = "야간"
		Me.P4_CB23.UseVisualStyleBackColor = true
		'
		'P4_CB22
		'
		Me.P4_CB22.AutoSize = true
		Me.P4_CB22.Checked = true
		Me.P4_CB22.CheckState = System.Windows.Forms.CheckState.Checked
		Me.P4_CB22.Location = New System.Drawing.Point(86, 18)
		Me.P4_CB22.Name = "P4_CB22"
		Me.P4_CB22.Size = New System.Drawing.Size(52, 17)
		Me.P4_CB22.TabIndex = 2
		Me.P4_CB22.TabStop = false
		Me.P4_CB22.Text = "긴급"
		Me.P4_CB22.UseVisualStyleBackColor = true
		'
		'P4_CB21
		'
		Me.P4_CB21.AutoSize = true
		Me.P4_CB21.Checked = true
		Me.P4_CB21.CheckState = System.Windows.Forms.CheckState.Checked
		Me.P4_CB21.Location = New System.Drawing.Point(26, 18)
		Me.P4_CB21.Name = "P4_CB21"
		Me.P4_CB21.Size = New System.Drawing.Size(52, 17)
		Me.P4_CB21.TabIndex = 2
		Me.P4_CB21.TabStop = false
		Me.P4_CB21.Text = "일반"
		Me.P4_CB21.UseVisualStyleBackColor = true
		'
		'P4_GR13
		'
		Me.P4_GR13.BackColor = System.Drawing.Color.Transparent
		Me.P4_GR13.Controls.Add(Me.P4_CB8)
		Me.P4_GR13.Controls.Add(Me.P4_CB7)
		Me.P4_GR13.Controls.Add(Me.P4_CB6)
		Me.P4_GR13.Controls.Add(Me.P4_CB5)
		Me.P4_GR13.Controls.Add(Me.P4_CB4)
		Me.P4_GR13.Controls.Add(Me.P4_CB3)
		Me.P4_GR13.Controls.Add(Me.P4_CB2)
		Me.P4_GR13.Controls.Add(Me.P4_CB1)
		Me.P4_GR13.Controls.Add(Me.P4_CB0)
		Me.P4_GR13.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.P4_GR13.ForeColor = System.Drawing.Color.Black
		Me.P4_GR13.Location = New System.Drawing.Point(231, 18)
		Me.P4_GR13.Name = "P4_GR13"
		Me.P4_GR13.Size = New System.Drawing.Size(56, 215)
		Me.P4_GR13.TabIndex = 307
		Me.P4_GR13.TabStop = false
		Me.P4_GR13.Text = "지역"
		Me.ToolTip1.SetToolTip(Me.P4_GR13, "박스가 체크된 지역만 출력 됩니다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "체크를 해제하면 해당 지역을 제외하고 군수 지원 목록을 출력할 수 있습니다..")
		'
		'P4_CB8
		'
		Me.P4_CB8.AutoSize = true
		Me.P4_CB8.Checked = true
		Me.P4_CB8.CheckState = System.Windows.Forms.CheckState.Checked
		Me.P4_CB8.Location = New System.Drawing.Point(12, 195)
		Me.P4_CB8.Name = "P4_CB8"
		Me.P4_CB8.Size = New System.Drawing.Size(33, 17)
		Me.P4_CB8.TabIndex = 2
		Me.P4_CB8.TabStop = false
		Me.P4_CB8.Text = "8"
		Me.P4_CB8.UseVisualStyleBackColor = true
		'
		'P4_CB7
		'
		Me.P4_CB7.AutoSize = true
		Me.P4_CB7.Checked = true
		Me.P4_CB7.CheckState = System.Windows.Forms.CheckState.Checked
		Me.P4_CB7.Location = New System.Drawing.Point(12, 173)
		Me.P4_CB7.Name = "P4_CB7"
		Me.P4_CB7.Size = New System.Drawing.Size(33, 17)
		Me.P4_CB7.TabIndex = 2
		Me.P4_CB7.TabStop = false
		Me.P4_CB7.Text = "7"
		Me.P4_CB7.UseVisualStyleBackColor = true
		'
		'P4_CB6
		'
		Me.P4_CB6.AutoSize = true
		Me.P4_CB6.Checked = true
		Me.P4_CB6.CheckState = System.Windows.Forms.CheckState.Checked
		Me.P4_CB6.Location = New System.Drawing.Point(12, 151)
		Me.P4_CB6.Name = "P4_CB6"
		Me.P4_CB6.Size = New System.Drawing.Size(33, 17)
		Me.P4_CB6.TabIndex = 2
		Me.P4_CB6.TabStop = false
		Me.P4_CB6.Text = "6"
		Me.P4_CB6.UseVisualStyleBackColor = true
		'
		'P4_CB5
		'
		Me.P4_CB5.AutoSize = true
		Me.P4_CB5.Checked = true
		Me.P4_CB5.CheckState = System.Windows.Forms.CheckState.Checked
		Me.P4_CB5.Location = New System.Drawing.Point(12, 129)
		Me.P4_CB5.Name = "P4_CB5"
		Me.P4_CB5.Size = New System.Drawing.Size(33, 17)
		Me.P4_CB5.TabIndex = 2
		Me.P4_CB5.TabStop = false
		Me.P4_CB5.Text = "5"
		Me.P4_CB5.UseVisualStyleBackColor = true
		'
		'P4_CB4
		'
		Me.P4_CB4.AutoSize = true
		Me.P4_CB4.Checked = true
		Me.P4_CB4.CheckState = System.Windows.Forms.CheckState.Checked
		Me.P4_CB4.Location = New System.Drawing.Point(12, 107)
		Me.P4_CB4.Name = "P4_CB4"
		Me.P4_CB4.Size = New System.Drawing.Size(33, 17)
		Me.P4_CB4.TabIndex = 2
		Me.P4_CB4.TabStop = false
		Me.P4_CB4.Text = "4"
		Me.P4_CB4.UseVisualStyleBackColor = true
		'
		'P4_CB3
		'
		Me.P4_CB3.AutoSize = true
		Me.P4_CB3.Checked = true
		Me.P4_CB3.CheckState = System.Windows.Forms.CheckState.Checked
		Me.P4_CB3.Location = New System.Drawing.Point(12, 85)
		Me.P4_CB3.Name = "P4_CB3"
		Me.P4_CB3.Size = New System.Drawing.Size(33, 17)
		Me.P4_CB3.TabIndex = 2
		Me.P4_CB3.TabStop = false
		Me.P4_CB3.Text = "3"
		Me.P4_CB3.UseVisualStyleBackColor = true
		'
		'P4_CB2
		'
		Me.P4_CB2.AutoSize = true
		Me.P4_CB2.Checked = true
		Me.P4_CB2.CheckState = System.Windows.Forms.CheckState.Checked
		Me.P4_CB2.Location = New System.Drawing.Point(12, 63)
		Me.P4_CB2.Name = "P4_CB2"
		Me.P4_CB2.Size = New System.Drawing.Size(33, 17)
		Me.P4_CB2.TabIndex = 2
		Me.P4_CB2.TabStop = false
		Me.P4_CB2.Text = "2"
		Me.P4_CB2.UseVisualStyleBackColor = true
		'
		'P4_CB1
		'
		Me.P4_CB1.AutoSize = true
		Me.P4_CB1.Checked = true
		Me.P4_CB1.CheckState = System.Windows.Forms.CheckState.Checked
		Me.P4_CB1.Location = New System.Drawing.Point(12, 41)
		Me.P4_CB1.Name = "P4_CB1"
		Me.P4_CB1.Size = New System.Drawing.Size(33, 17)
		Me.P4_CB1.TabIndex = 2
		Me.P4_CB1.TabStop = false
		Me.P4_CB1.Text = "1"
		Me.P4_CB1.UseVisualStyleBackColor = true
		'
		'P4_CB0
		'
		Me.P4_CB0.AutoSize = true
		Me.P4_CB0.Checked = true
		Me.P4_CB0.CheckState = System.Windows.Forms.CheckState.Checked
		Me.P4_CB0.Location = New System.Drawing.Point(12, 20)
		Me.P4_CB0.Name = "P4_CB0"
		Me.P4_CB0.Size = New System.Drawing.Size(33, 17)
		Me.P4_CB0.TabIndex = 2
		Me.P4_CB0.TabStop = false
		Me.P4_CB0.Text = "0"
		Me.P4_CB0.UseVisualStyleBackColor = true
		'
		'TP5
		'
		Me.TP5.BackColor = System.Drawing.Color.White
		Me.TP5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
		Me.TP5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TP5.Controls.Add(Me.P5_GR1)
		Me.TP5.Controls.Add(Me.P5_GR3)
		Me.TP5.Controls.Add(Me.P5_GR0)
		Me.TP5.Controls.Add(Me.P5_GR2)
		Me.TP5.Location = New System.Drawing.Point(4, 25)
		Me.TP5.Name = "TP5"
		Me.TP5.Padding = New System.Windows.Forms.Padding(3)
		Me.TP5.Size = New System.Drawing.Size(817, 511)
		Me.TP5.TabIndex = 4
		Me.TP5.Text = "작전보고서/기타"
		'
		'P5_GR1
		'
		Me.P5_GR1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.P5_GR1.Controls.Add(Me.P5_DG12)
		Me.P5_GR1.Controls.Add(Me.P5_DG11)
		Me.P5_GR1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		Me.P5_GR1.Location = New System.Drawing.Point(368, 6)
		Me.P5_GR1.Name = "P5_GR1"
		Me.P5_GR1.Size = New System.Drawing.Size(251, 209)
		Me.P5_GR1.TabIndex = 303
		Me.P5_GR1.TabStop = false
		Me.P5_GR1.Text = "편제 확대"
		'
		'P5_DG12
		'
		Me.P5_DG12.AllowUserToAddRows = false
		Me.P5_DG12.AllowUserToDeleteRows = false
		Me.P5_DG12.AllowUserToResizeColumns = false
		Me.P5_DG12.AllowUserToResizeRows = false
		DataGridViewCellStyle75.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		DataGridViewCellStyle75.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
		DataGridViewCellStyle75.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle75.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		Me.P5_DG12.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle75
		Me.P5_DG12.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.P5_DG12.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.P5_DG12.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
		DataGridViewCellStyle76.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		DataGridViewCellStyle76.BackColor = System.Drawing.SystemColors.Window
		DataGridViewCellStyle76.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		DataGridViewCellStyle76.ForeColor = System.Drawing.SystemColors.WindowText
		DataGridViewCellStyle76.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle76.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle76.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
		Me.P5_DG12.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle76
		Me.P5_DG12.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
		Me.P5_DG12.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
		Me.P5_DG12.Cursor = System.Windows.Forms.Cursors.Default
		DataGridViewCellStyle77.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		DataGridViewCellStyle77.BackColor = System.Drawing.SystemColors.Window
		DataGridViewCellStyle77.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		DataGridViewCellStyle77.ForeColor = System.Drawing.SystemColors.ControlText
		DataGridViewCellStyle77.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle77.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle77.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
		Me.P5_DG12.DefaultCellStyle = DataGridViewCellStyle77
		Me.P5_DG12.GridColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.P5_DG12.Location = New System.Drawing.Point(122, 18)
		Me.P5_DG12.Margin = New System.Windows.Forms.Padding(0)
		Me.P5_DG12.Name = "P5_DG12"
		Me.P5_DG12.ReadOnly = true
		Me.P5_DG12.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
		DataGridViewCellStyle78.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		DataGridViewCellStyle78.BackColor = System.Drawing.SystemColors.Window
		DataGridViewCellStyle78.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		DataGridViewCellStyle78.ForeColor = System.Drawing.SystemColors.WindowText
		DataGridViewCellStyle78.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle78.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle78.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
		Me.P5_DG12.RowHeadersDefaultCellStyle = DataGridViewCellStyle78
		Me.P5_DG12.RowHeadersVisible = false
		Me.P5_DG12.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
		DataGridViewCellStyle79.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		Me.P5_DG12.RowsDefaultCellStyle = DataGridViewCellStyle79
		Me.P5_DG12.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		Me.P5_DG12.RowTemplate.Height = 23
		Me.P5_DG12.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.P5_DG12.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
		Me.P5_DG12.ShowCellErrors = false
		Me.P5_DG12.ShowEditingIcon = false
		Me.P5_DG12.ShowRowErrors = false
		Me.P5_DG12.Size = New System.Drawing.Size(115, 100)
		Me.P5_DG12.TabIndex = 0
		Me.P5_DG12.TabStop = false
		'
		'DataGridViewTextBoxColumn1
		'
		Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
		DataGridViewCellStyle80.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle80
		Me.DataGridViewTextBoxColumn1.HeaderText = "등급"
		Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
		Me.DataGridViewTextBoxColumn1.ReadOnly = true
		Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
		Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		Me.DataGridViewTextBoxColumn1.Width = 70
		'
		'DataGridViewTextBoxColumn2
		'
		Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
		DataGridViewCellStyle81.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle81
		Me.DataGridViewTextBoxColumn2.HeaderText = "개수"
		Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
		Me.DataGridViewTextBoxColumn2.ReadOnly = true
		Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
		Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		Me.DataGridViewTextBoxColumn2.Width = 40
		'
		'P5_DG11
		'
		Me.P5_DG11.AllowUserToAddRows = false
		Me.P5_DG11.AllowUserToDeleteRows = false
		Me.P5_DG11.AllowUserToResizeColumns = false
		Me.P5_DG11.AllowUserToResizeRows = false
		DataGridViewCellStyle82.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		DataGridViewCellStyle82.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(128,Byte),Integer))
		DataGridViewCellStyle82.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle82.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		Me.P5_DG11.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle82
		Me.P5_DG11.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
		Me.P5_DG11.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.P5_DG11.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
		DataGridViewCellStyle83.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		DataGridViewCellStyle83.BackColor = System.Drawing.SystemColors.Window
		DataGridViewCellStyle83.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		DataGridViewCellStyle83.ForeColor = System.Drawing.SystemColors.WindowText
		DataGridViewCellStyle83.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle83.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle83.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
		Me.P5_DG11.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle83
		Me.P5_DG11.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
		Me.P5_DG11.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
		Me.P5_DG11.Cursor = System.Windows.Forms.Cursors.Default
		DataGridViewCellStyle84.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		DataGridViewCellStyle84.BackColor = System.Drawing.SystemColors.Window
		DataGridViewCellStyle84.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		DataGridViewCellStyle84.ForeColor = System.Drawing.SystemColors.ControlText
		DataGridViewCellStyle84.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle84.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle84.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
		Me.P5_DG11.DefaultCellStyle = DataGridViewCellStyle84
		Me.P5_DG11.GridColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer))
		Me.P5_DG11.Location = New System.Drawing.Point(6, 18)
		Me.P5_DG11.Margin = New System.Windows.Forms.Padding(0)
		Me.P5_DG11.Name = "P5_DG11"
		Me.P5_DG11.ReadOnly = true
		Me.P5_DG11.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
		DataGridViewCellStyle85.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		DataGridViewCellStyle85.BackColor = System.Drawing.SystemColors.HotTrack
		DataGridViewCellStyle85.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129,Byte))
		DataGridViewCellStyle85.ForeColor = System.Drawing.SystemColors.WindowText
		DataGridViewCellStyle85.SelectionBackColor = System.Drawing.SystemColors.Highlight
		DataGridViewCellStyle85.SelectionForeColor = System.Drawing.SystemColors.HighlightText
		DataGridViewCellStyle85.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
		Me.P5_DG11.RowHeadersDefaultCellStyle = DataGridViewCellStyle85
		Me.P5_DG11.RowHeadersVisible = false
		Me.P5_DG11.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
		DataGridViewCellStyle86.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		Me.P5_DG11.RowsDefaultCellStyle = DataGridViewCellStyle86
		Me.P5_DG11.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		Me.P5_DG11.RowTemplate.Height = 23
		Me.P5_DG11.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.P5_DG11.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
		Me.P5_DG11.ShowCellErrors = false
		Me.P5_DG11.ShowEditingIcon = false
		Me.P5_DG11.ShowRowErrors = false
		Me.P5_DG11.Size = New System.Drawing.Size(116, 100)
		Me.P5_DG11.TabIndex = 0
		Me.P5_DG11.TabStop = false
		'
		'DataGridViewTextBoxColumn3
		'
		Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
		DataGridViewCellStyle87.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle87
		Me.DataGridViewTextBoxColumn3.HeaderText = "링크/레벨"
		Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
		Me.DataGridViewTextBoxColumn3.ReadOnly = true
		Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
		Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		Me.DataGridViewTextBoxColumn3.Width = 70
		'
		'DataGridViewTextBoxColumn4
		'
		Me.DataGridViewTextBoxColumn4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
		DataGridViewCellStyle88.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
		Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle88
		Me.DataGridViewTextBoxColumn4.HeaderText = "개수"
		Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
		Me.DataGridViewTextBoxColumn4.ReadOnly = true
		Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
		Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
		Me.DataGridViewTextBoxColumn4.Width = 40
		'
		'P5_GR3
		'
		Me.P5_GR3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(200,Byte),Integer))
		Me.P5_GR3.Controls.Add(Me.Label25)
		Me.P5_GR3.Controls.Add(Me.Label32)
		Me.P5_GR3.Controls.Add(Me.Label17)
		Me.P5_GR3.Controls.Add(Me.Label24)
		Me.P5_GR3.Controls.Add(Me.Label23)
		Me.P5_GR3.Controls.Add(Me.Label29)
		Me.P5_GR3.Controls.Add(Me.Label28)
		Me.P5_GR3.Controls.Add(Me.Label27)
		Me.P5_GR3.Controls.Add(Me.Label26)
	End Sub
End Class
