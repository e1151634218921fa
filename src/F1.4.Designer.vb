Partial Class F1
    Inherits System.Windows.Forms.Form


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F1))
        Me.B_Color_Change.Location = New System.Drawing.Point(772, 38)
        Me.B_Color_Change.Margin = New System.Windows.Forms.Padding(1)
        Me.B_Color_Change.Name = "B_Color_Change"
        Me.B_Color_Change.Size = New System.Drawing.Size(25, 25)
        Me.B_Color_Change.TabIndex = 1000
        Me.B_Color_Change.TabStop = False
        Me.B_Color_Change.Text = "C"
        Me.B_Color_Change.UseVisualStyleBackColor = False
        '
        'p1c1
        '
        Me.p1c1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.p1c1.HeaderText = "지역"
        Me.p1c1.Name = "p1c1"
        Me.p1c1.ReadOnly = True
        Me.p1c1.Width = 40
        '
        'p1_CRANK
        '
        Me.p1_CRANK.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.p1_CRANK.HeaderText = "순위"
        Me.p1_CRANK.Name = "p1_CRANK"
        Me.p1_CRANK.ReadOnly = True
        Me.p1_CRANK.Width = 40
        '
        'p1_CLV
        '
        Me.p1_CLV.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.p1_CLV.HeaderText = "Lv"
        Me.p1_CLV.Name = "p1_CLV"
        Me.p1_CLV.ReadOnly = True
        Me.p1_CLV.Width = 30
        '
        'p1c2
        '
        Me.p1c2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.p1c2.DefaultCellStyle = DataGridViewCellStyle2
        Me.p1c2.HeaderText = "시간"
        Me.p1c2.Name = "p1c2"
        Me.p1c2.ReadOnly = True
        Me.p1c2.Width = 50
        '
        'P1R11
        '
        Me.P1R11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.P1R11.HeaderText = "인력"
        Me.P1R11.Name = "P1R11"
        Me.P1R11.ReadOnly = True
        Me.P1R11.Width = 40
        '
        'P1R12
        '
        Me.P1R12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.P1R12.HeaderText = "탄약"
        Me.P1R12.Name = "P1R12"
        Me.P1R12.ReadOnly = True
        Me.P1R12.Width = 40
        '
        'P1R13
        '
        Me.P1R13.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.P1R13.HeaderText = "식량"
        Me.P1R13.Name = "P1R13"
        Me.P1R13.ReadOnly = True
        Me.P1R13.Width = 40
        '
        'P1R14
        '
        Me.P1R14.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.P1R14.HeaderText = "부품"
        Me.P1R14.Name = "P1R14"
        Me.P1R14.ReadOnly = True
        Me.P1R14.Width = 40
        '
        'P1R15
        '
        Me.P1R15.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.P1R15.HeaderText = "총합"
        Me.P1R15.Name = "P1R15"
        Me.P1R15.ReadOnly = True
        Me.P1R15.Width = 50
        '
        'P1R16
        '
        Me.P1R16.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.P1R16.HeaderText = "제외"
        Me.P1R16.Name = "P1R16"
        Me.P1R16.ReadOnly = True
        Me.P1R16.Width = 50
        '
        'P1R17
        '
        Me.P1R17.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.P1R17.HeaderText = "총점"
        Me.P1R17.Name = "P1R17"
        Me.P1R17.ReadOnly = True
        Me.P1R17.Width = 50
        '
        'p1r1
        '
        Me.p1r1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.p1r1.HeaderText = "인/H"
        Me.p1r1.Name = "p1r1"
        Me.p1r1.ReadOnly = True
        Me.p1r1.Width = 50
        '
        'p1r2
        '
        Me.p1r2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.p1r2.HeaderText = "탄/H"
        Me.p1r2.Name = "p1r2"
        Me.p1r2.ReadOnly = True
        Me.p1r2.Width = 50
        '
        'p1r3
        '
        Me.p1r3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.p1r3.HeaderText = "식/H"
        Me.p1r3.Name = "p1r3"
        Me.p1r3.ReadOnly = True
        Me.p1r3.Width = 50
        '
        'p1r4
        '
        Me.p1r4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.p1r4.HeaderText = "부/H"
        Me.p1r4.Name = "p1r4"
        Me.p1r4.ReadOnly = True
        Me.p1r4.Width = 50
        '
        'p1r5
        '
        Me.p1r5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.p1r5.HeaderText = "총합/H"
        Me.p1r5.Name = "p1r5"
        Me.p1r5.ReadOnly = True
        Me.p1r5.Width = 60
        '
        'p1r6
        '
        Me.p1r6.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.p1r6.HeaderText = "제외/H"
        Me.p1r6.Name = "p1r6"
        Me.p1r6.ReadOnly = True
        Me.p1r6.Width = 60
        '
        'p1r7
        '
        Me.p1r7.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.p1r7.HeaderText = "점수/H"
        Me.p1r7.Name = "p1r7"
        Me.p1r7.ReadOnly = True
        Me.p1r7.Width = 60
        '
        'p1item
        '
        Me.p1item.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.p1item.HeaderText = "아이템"
        Me.p1item.Name = "p1item"
        Me.p1item.ReadOnly = True
        Me.p1item.Width = 120
        '
        'p1item1
        '
        Me.p1item1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.p1item1.HeaderText = "수복"
        Me.p1item1.Name = "p1item1"
        Me.p1item1.ReadOnly = True
        Me.p1item1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.p1item1.Width = 40
        '
        'p1item2
        '
        Me.p1item2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.p1item2.HeaderText = "제조"
        Me.p1item2.Name = "p1item2"
        Me.p1item2.ReadOnly = True
        Me.p1item2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.p1item2.Width = 40
        '
        'p1item3
        '
        Me.p1item3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.p1item3.HeaderText = "인형"
        Me.p1item3.Name = "p1item3"
        Me.p1item3.ReadOnly = True
        Me.p1item3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.p1item3.Width = 40
        '
        'p1item4
        '
        Me.p1item4.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.p1item4.HeaderText = "장비"
        Me.p1item4.Name = "p1item4"
        Me.p1item4.ReadOnly = True
        Me.p1item4.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.p1item4.Width = 40
        '
        'p1item5
        '
        Me.p1item5.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.p1item5.HeaderText = "토큰"
        Me.p1item5.Name = "p1item5"
        Me.p1item5.ReadOnly = True
        Me.p1item5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.p1item5.Width = 40
        '
        'p1item11
        '
        Me.p1item11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.p1item11.HeaderText = "수복/H"
        Me.p1item11.Name = "p1item11"
        Me.p1item11.ReadOnly = True
        Me.p1item11.Width = 60
        '
        'p1item12
        '
        Me.p1item12.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.p1item12.HeaderText = "제조/H"
        Me.p1item12.Name = "p1item12"
        Me.p1item12.ReadOnly = True
        Me.p1item12.Width = 60
        '
        'p1item13
        '
        Me.p1item13.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.p1item13.HeaderText = "인형/H"
        Me.p1item13.Name = "p1item13"
        Me.p1item13.ReadOnly = True
        Me.p1item13.Width = 60
        '
        'p1item14
        '
        Me.p1item14.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.p1item14.HeaderText = "장비/H"
        Me.p1item14.Name = "p1item14"
        Me.p1item14.ReadOnly = True
        Me.p1item14.Width = 60
        '
        'p1item15
        '
        Me.p1item15.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.p1item15.HeaderText = "토큰/H"
        Me.p1item15.Name = "p1item15"
        Me.p1item15.ReadOnly = True
        Me.p1item15.Width = 60
        '
        'P1_GR28
        '
        Me.P1_GR28.BackColor = System.Drawing.Color.Transparent
        Me.P1_GR28.Controls.Add(Me.P1_CB14)
        Me.P1_GR28.Controls.Add(Me.P1_CB13)
        Me.P1_GR28.Controls.Add(Me.P1_CB12)
        Me.P1_GR28.Controls.Add(Me.P1_CB11)
        Me.P1_GR28.Location = New System.Drawing.Point(12, 379)
        Me.P1_GR28.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_GR28.Name = "P1_GR28"
        Me.P1_GR28.Padding = New System.Windows.Forms.Padding(1)
        Me.P1_GR28.Size = New System.Drawing.Size(225, 39)
        Me.P1_GR28.TabIndex = 209
        Me.P1_GR28.TabStop = False
        Me.P1_GR28.Text = "특정 자원을 총합에서 제외"
        Me.ToolTip1.SetToolTip(Me.P1_GR28, "체크된 자원을 총합에서 뺀 값을 제외 칸에 표시합니다.")
        '
        'P1_CB14
        '
        Me.P1_CB14.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_CB14.Location = New System.Drawing.Point(167, 17)
        Me.P1_CB14.Margin = New System.Windows.Forms.Padding(0)
        Me.P1_CB14.Name = "P1_CB14"
        Me.P1_CB14.Size = New System.Drawing.Size(52, 17)
        Me.P1_CB14.TabIndex = 3
        Me.P1_CB14.TabStop = False
        Me.P1_CB14.Text = "부품"
        Me.P1_CB14.UseVisualStyleBackColor = True
        '
        'P1_CB13
        '
        Me.P1_CB13.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_CB13.Location = New System.Drawing.Point(115, 17)
        Me.P1_CB13.Margin = New System.Windows.Forms.Padding(0)
        Me.P1_CB13.Name = "P1_CB13"
        Me.P1_CB13.Size = New System.Drawing.Size(52, 17)
        Me.P1_CB13.TabIndex = 3
        Me.P1_CB13.TabStop = False
        Me.P1_CB13.Text = "식량"
        Me.P1_CB13.UseVisualStyleBackColor = True
        '
        'P1_CB12
        '
        Me.P1_CB12.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_CB12.Location = New System.Drawing.Point(63, 17)
        Me.P1_CB12.Margin = New System.Windows.Forms.Padding(0)
        Me.P1_CB12.Name = "P1_CB12"
        Me.P1_CB12.Size = New System.Drawing.Size(52, 17)
        Me.P1_CB12.TabIndex = 3
        Me.P1_CB12.TabStop = False
        Me.P1_CB12.Text = "탄약"
        Me.P1_CB12.UseVisualStyleBackColor = True
        '
        'P1_CB11
        '
        Me.P1_CB11.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_CB11.Location = New System.Drawing.Point(11, 17)
        Me.P1_CB11.Margin = New System.Windows.Forms.Padding(0)
        Me.P1_CB11.Name = "P1_CB11"
        Me.P1_CB11.Size = New System.Drawing.Size(52, 17)
        Me.P1_CB11.TabIndex = 3
        Me.P1_CB11.TabStop = False
        Me.P1_CB11.Text = "인력"
        Me.P1_CB11.UseVisualStyleBackColor = True
        '
        'F1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.B1
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(834, 642)
        Me.Controls.Add(Me.B_Manual)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.버전)
        Me.Controls.Add(Me.B_Color_Change)
        Me.Controls.Add(Me.Tab1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1100, 800)
        Me.MinimumSize = New System.Drawing.Size(850, 680)
        Me.Name = "F1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Girl's FrontLine Supporter"
        Me.Tab1.ResumeLayout(False)
        Me.TP1.ResumeLayout(False)
        Me.P1_GR3.ResumeLayout(False)
        Me.P1_GR32.ResumeLayout(False)
        Me.P1_GR33.ResumeLayout(False)
        Me.P1_GR31.ResumeLayout(False)
        Me.P1_GR1.ResumeLayout(False)
        CType(Me.P1_DG1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P1_GR2.ResumeLayout(False)
        Me.P1_GR201.ResumeLayout(False)
        Me.P1_GR202.ResumeLayout(False)
        Me.P1_GR26.ResumeLayout(False)
        Me.P1_GR22.ResumeLayout(False)
        Me.P1_GR24.ResumeLayout(False)
        Me.P1_GR25.ResumeLayout(False)
        Me.P1_GR27.ResumeLayout(False)
        Me.P1_GR27.PerformLayout()
        Me.P1_GR23.ResumeLayout(False)
        Me.P1_GR23.PerformLayout()
        Me.P1_GR21.ResumeLayout(False)
        Me.P1_GR21.PerformLayout()
        Me.TP2.ResumeLayout(False)
        CType(Me.P2_DG1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP3.ResumeLayout(False)
        Me.P3_GR0.ResumeLayout(False)
        CType(Me.P3_Doll_Image, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P3_GR2.ResumeLayout(False)
        CType(Me.P3_DG2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P3_GB21.ResumeLayout(False)
        Me.P3_GB21.PerformLayout()
        Me.P3_GR1.ResumeLayout(False)
        CType(Me.P3_DG1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P3_GB11.ResumeLayout(False)
        Me.P3_GB11.PerformLayout()
        Me.TP4.ResumeLayout(False)
        Me.P4_GR0.ResumeLayout(False)
        CType(Me.P4_DG1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P4_GR1.ResumeLayout(False)
        Me.P4_GR11.ResumeLayout(False)
        Me.P4_GR12.ResumeLayout(False)
        Me.P4_GR12.PerformLayout()
        Me.P4_GR13.ResumeLayout(False)
        Me.P4_GR13.PerformLayout()
        Me.TP5.ResumeLayout(False)
        Me.P5_GR1.ResumeLayout(False)
        CType(Me.P5_DG12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.P5_DG11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P5_GR3.ResumeLayout(False)
        Me.P5_GR3.PerformLayout()
        Me.P5_GR0.ResumeLayout(False)
        Me.P5_GR0.PerformLayout()
        CType(Me.P5_PB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P5_GR2.ResumeLayout(False)
        CType(Me.P5_DG2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P1_GR28.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
