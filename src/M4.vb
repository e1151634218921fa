''' <summary>
''' Cycles the form F1 through four fixed color palettes and repaints its controls with the one
''' chosen. Color_Pattern is the only state kept between calls: it says which palette the next call
''' to 설정 applies. Each call picks the palette for the current value, moves Color_Pattern on by one
''' (3 wraps to 0), and then writes the colors into F1's group boxes, labels, text boxes, combo
''' boxes, grids and buttons. Starting from 0, four calls apply patterns 0, 1, 2 and 3 and bring the
''' state back to 0.
''' </summary>
Module M4
''' <summary>
''' Holds the palette index the next call applies. As a Byte it starts at 0, so the first call shows
''' pattern 0. A value outside 0 to 3 matches no branch, so Color_Pattern is left unchanged.
''' </summary>
Public Color_Pattern As Byte
    ''' <summary>
    ''' Applies the palette for the current Color_Pattern, advances the index, and repaints F1. The
    ''' repaint goes to F1's controls and no other form.
    ''' </summary>
    Public Sub 설정()
        ' The variables have no As clause, so they are Object holding boxed Color values, and the
        ' property writes below are late-bound. Each branch sets the three pairs to equal colors:
        ' CR2 = CR5, CR3 = CR4 and CR0 = CR1. A palette therefore has three distinct shades, but
        ' each use keeps its own variable.
        Dim CR0, CR1, CR2, CR3, CR4, CR5 '사실상 변수는 다섯개면 충분하나, '신개념'으로 변수를 사용하기 때문에 하나 더 쓴다. 귀찮아서 아님.
        ' The six variables start at 0 and keep that value only if no branch below matches.
        CR0 = 0
        CR1 = 0
        CR2 = 0
        CR3 = 0
        CR4 = 0
        CR5 = 0
        ' A single If/ElseIf chain is needed because each branch changes Color_Pattern at its end.
        ' With separate If blocks, a call starting at 0 would fall through every test and come
        ' back to 0 with the last palette applied.
        If Color_Pattern = 0 Then
            CR2 = Color.FromArgb(246, 246, 246)
            CR5 = Color.FromArgb(246, 246, 246)
            CR3 = Color.FromArgb(235, 235, 235)
            CR4 = Color.FromArgb(235, 235, 235)
            CR0 = Color.FromArgb(211, 211, 211)
            CR1 = Color.FromArgb(211, 211, 211)
            ' For example, a call with Color_Pattern = 0 applies the shades (246,246,246),
            ' (235,235,235) and (211,211,211) and leaves 1 for the next call.
            Color_Pattern = 1
        ElseIf Color_Pattern = 1 Then
            CR2 = Color.FromArgb(255, 210, 110)
            CR5 = Color.FromArgb(255, 210, 110)
            CR3 = Color.FromArgb(255, 255, 192)
            CR4 = Color.FromArgb(255, 255, 192)
            CR0 = Color.FromArgb(255, 187, 0)
            CR1 = Color.FromArgb(255, 187, 0)
            Color_Pattern = 2
        ElseIf Color_Pattern = 2 Then
            CR2 = Color.FromArgb(220, 245, 245)
            CR5 = Color.FromArgb(220, 245, 245)
            CR3 = Color.FromArgb(255, 255, 255)
            CR4 = Color.FromArgb(255, 255, 255)
            CR0 = Color.FromArgb(100, 200, 200)
            CR1 = Color.FromArgb(100, 200, 200)
            Color_Pattern = 3
        ElseIf Color_Pattern = 3 Then
            CR2 = Color.FromArgb(255, 255, 192)
            CR5 = Color.FromArgb(255, 255, 192)
            CR3 = Color.FromArgb(255, 255, 128)
            CR4 = Color.FromArgb(255, 255, 128)
            CR0 = Color.FromArgb(255, 192, 0)
            CR1 = Color.FromArgb(255, 192, 0)
            ' Wrapping 3 back to 0 closes the cycle of four palettes.
            Color_Pattern = 0
        End If
        ' The assignments from here to the end run whichever branch was taken. The P*_GR* controls
        ' take CR2.
        F1.P1_GR1.BackColor = CR2
        F1.P1_GR2.BackColor = CR2
        F1.P1_GR3.BackColor = CR2
        F1.P3_GR0.BackColor = CR2
        F1.P3_GR1.BackColor = CR2
        F1.P3_GR2.BackColor = CR2
        F1.P4_GR0.BackColor = CR2
        F1.P4_GR1.BackColor = CR2
        F1.P5_GR0.BackColor = CR2
        F1.P5_GR1.BackColor = CR2
        F1.P5_GR2.BackColor = CR2
        F1.P5_GR3.BackColor = CR2
        ' The P*_L*, P1_I1* and P4_L1* controls take CR0, the darkest shade of each palette, which
        ' also colors the grid lines further down.
        F1.P1_L1.BackColor = CR0
        F1.P1_L2.BackColor = CR0
        F1.P1_L3.BackColor = CR0
        F1.P1_L4.BackColor = CR0
        F1.P1_L31.BackColor = CR0
        F1.P1_L32.BackColor = CR0
        F1.P1_L33.BackColor = CR0
        F1.P1_L41.BackColor = CR0
        F1.P1_L42.BackColor = CR0
        F1.P1_L43.BackColor = CR0
        F1.P1_L44.BackColor = CR0
        F1.P1_L45.BackColor = CR0
        F1.P1_L46.BackColor = CR0
        F1.P1_L51.BackColor = CR0
        F1.P1_L52.BackColor = CR0
        F1.P1_L53.BackColor = CR0
        F1.P1_L54.BackColor = CR0
        F1.P1_L55.BackColor = CR0
        F1.P1_L56.BackColor = CR0
        F1.P1_I11.BackColor = CR0
        F1.P1_I12.BackColor = CR0
        F1.P1_I13.BackColor = CR0
        F1.P1_I14.BackColor = CR0
        F1.P1_I15.BackColor = CR0
        F1.P4_L11.BackColor = CR0
        F1.P4_L12.BackColor = CR0
        F1.P4_L13.BackColor = CR0
        F1.P4_L14.BackColor = CR0
        F1.P4_L15.BackColor = CR0
        F1.P5_L11.BackColor = CR0
        F1.P5_L12.BackColor = CR0
        F1.P5_L13.BackColor = CR0
        F1.P5_L14.BackColor = CR0
        F1.P5_L31.BackColor = CR0
        F1.P5_L32.BackColor = CR0
        F1.P5_L33.BackColor = CR0
        F1.P5_L34.BackColor = CR0
        F1.P5_L35.BackColor = CR0
        ' CR3 colors the P1_L2* labels, the G* and T* controls, and the P*_T* controls. It is used
        ' again below for the alternating grid rows.
        F1.P1_L21.BackColor = CR3
        F1.P1_L22.BackColor = CR3
        F1.P1_L23.BackColor = CR3
        F1.P1_L24.BackColor = CR3
        F1.G11.BackColor = CR3
        F1.G12.BackColor = CR3
        F1.G13.BackColor = CR3
        F1.G14.BackColor = CR3
        F1.G15.BackColor = CR3
        F1.G16.BackColor = CR3
        F1.G21.BackColor = CR3
        F1.G22.BackColor = CR3
        F1.G23.BackColor = CR3
        F1.G24.BackColor = CR3
        F1.G25.BackColor = CR3
        F1.G26.BackColor = CR3
        F1.P1_I21.BackColor = CR3
        F1.P1_I22.BackColor = CR3
        F1.P1_I23.BackColor = CR3
        F1.P1_I24.BackColor = CR3
        F1.P1_I25.BackColor = CR3
        F1.T1.BackColor = CR3
        F1.T2.BackColor = CR3
        F1.T3.BackColor = CR3
        F1.T4.BackColor = CR3
        F1.T21.BackColor = CR3
        F1.T22.BackColor = CR3
        F1.T23.BackColor = CR3
        F1.T24.BackColor = CR3
        F1.P3_T11.BackColor = CR3
        F1.P3_T12.BackColor = CR3
        F1.P3_T21.BackColor = CR3
        F1.P3_T22.BackColor = CR3
        F1.P5_T11.BackColor = CR3
        F1.P5_T12.BackColor = CR3
        F1.P5_T13.BackColor = CR3
        F1.P5_T14.BackColor = CR3
        F1.P5_T15.BackColor = CR3
        F1.P5_T31.BackColor = CR3
        F1.P5_T32.BackColor = CR3
        F1.P5_T33.BackColor = CR3
        F1.P5_T331.BackColor = CR3
        F1.P5_T332.BackColor = CR3
        F1.P5_T333.BackColor = CR3
        F1.P5_T334.BackColor = CR3
        F1.P5_T335.BackColor = CR3
        F1.P5_T34.BackColor = CR3
        F1.P5_T341.BackColor = CR3
        F1.P5_T342.BackColor = CR3
        F1.P5_T343.BackColor = CR3
        F1.P5_T344.BackColor = CR3
        F1.P5_T345.BackColor = CR3
        F1.P5_T35.BackColor = CR3
        ' The CB_* and P4_CB_* controls take CR4.
        F1.CB_L1.BackColor = CR4
        F1.CB_L2.BackColor = CR4
        F1.CB_L3.BackColor = CR4
        F1.CB_L4.BackColor = CR4
        F1.CB_H_max.BackColor = CR4
        F1.CB_H_min.BackColor = CR4
        F1.CB_Lv_max.BackColor = CR4
        F1.CB_Lv_min.BackColor = CR4
        F1.CB_R.BackColor = CR4
        F1.P4_CB_drop.BackColor = CR4
        F1.P4_CB_exp.BackColor = CR4
        F1.P4_CB_H_max.BackColor = CR4
        F1.P4_CB_H_min.BackColor = CR4
        F1.P4_CB_oa.BackColor = CR4
        F1.P4_CB_unit.BackColor = CR4
        ' BackgroundColor colors the part of a DataGridView not covered by cells, which is
        ' separate from the cell colors.
        F1.P1_DG1.BackgroundColor = CR5
        F1.P2_DG1.BackgroundColor = CR5
        F1.P3_DG1.BackgroundColor = CR5
        F1.P3_DG2.BackgroundColor = CR5
        F1.P4_DG1.BackgroundColor = CR5
        F1.P5_DG11.BackgroundColor = CR5
        F1.P5_DG12.BackgroundColor = CR5
        F1.P5_DG2.BackgroundColor = CR5
        ' Every other row uses the CR3 shade, so grid rows match the T* controls above.
        F1.P1_DG1.AlternatingRowsDefaultCellStyle.BackColor = CR3
        F1.P2_DG1.AlternatingRowsDefaultCellStyle.BackColor = CR3
        F1.P3_DG1.AlternatingRowsDefaultCellStyle.BackColor = CR3
        F1.P3_DG2.AlternatingRowsDefaultCellStyle.BackColor = CR3
        F1.P4_DG1.AlternatingRowsDefaultCellStyle.BackColor = CR3
        F1.P5_DG11.AlternatingRowsDefaultCellStyle.BackColor = CR3
        F1.P5_DG12.AlternatingRowsDefaultCellStyle.BackColor = CR3
        F1.P5_DG2.AlternatingRowsDefaultCellStyle.BackColor = CR3
        ' Grid lines share CR0 with the P*_L* controls.
        F1.P1_DG1.GridColor = CR0
        F1.P2_DG1.GridColor = CR0
        F1.P3_DG1.GridColor = CR0
        F1.P3_DG2.GridColor = CR0
        F1.P4_DG1.GridColor = CR0
        F1.P5_DG11.GridColor = CR0
        F1.P5_DG12.GridColor = CR0
        F1.P5_DG2.GridColor = CR0
        ' All P*_B* controls, B_Color_Change and B_Manual take CR1.
        F1.P1_B11.BackColor = CR1
        F1.P1_B12.BackColor = CR1
        F1.P1_B13.BackColor = CR1
        F1.P1_B21.BackColor = CR1
        F1.P1_B22.BackColor = CR1
        F1.P1_B31.BackColor = CR1
        F1.P1_B32.BackColor = CR1
        F1.P3_B11.BackColor = CR1
        F1.P3_B12.BackColor = CR1
        F1.P3_B21.BackColor = CR1
        F1.P3_B22.BackColor = CR1
        F1.P4_B11.BackColor = CR1
        F1.P4_B12.BackColor = CR1
        F1.P5_B11.BackColor = CR1
        F1.P5_B12.BackColor = CR1
        F1.P5_B31.BackColor = CR1
        F1.P5_B32.BackColor = CR1
        F1.B_Color_Change.BackColor = CR1
        F1.B_Manual.BackColor = CR1
    End Sub
End Module
