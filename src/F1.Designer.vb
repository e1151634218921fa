Partial Class F1
    Inherits System.Windows.Forms.Form

    'NOTE: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    'Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.P1_L1 = New System.Windows.Forms.Label()
        Me.P1_L2 = New System.Windows.Forms.Label()
        Me.P1_L3 = New System.Windows.Forms.Label()
        Me.P1_L4 = New System.Windows.Forms.Label()
        Me.Tab1 = New System.Windows.Forms.TabControl()
        Me.TP1 = New System.Windows.Forms.TabPage()
        Me.P1_GR3 = New System.Windows.Forms.GroupBox()
        Me.P1_B22 = New System.Windows.Forms.Button()
        Me.P1_GR32 = New System.Windows.Forms.GroupBox()
        Me.P1_L51 = New System.Windows.Forms.Label()
        Me.G26 = New System.Windows.Forms.Label()
        Me.G25 = New System.Windows.Forms.Label()
        Me.G22 = New System.Windows.Forms.Label()
        Me.P1_L52 = New System.Windows.Forms.Label()
        Me.G21 = New System.Windows.Forms.Label()
        Me.G24 = New System.Windows.Forms.Label()
        Me.P1_L54 = New System.Windows.Forms.Label()
        Me.G23 = New System.Windows.Forms.Label()
        Me.P1_L53 = New System.Windows.Forms.Label()
        Me.P1_L56 = New System.Windows.Forms.Label()
        Me.P1_L55 = New System.Windows.Forms.Label()
        Me.G16 = New System.Windows.Forms.Label()
        Me.G15 = New System.Windows.Forms.Label()
        Me.G11 = New System.Windows.Forms.Label()
        Me.P1_L46 = New System.Windows.Forms.Label()
        Me.P1_L45 = New System.Windows.Forms.Label()
        Me.P1_L41 = New System.Windows.Forms.Label()
        Me.G13 = New System.Windows.Forms.Label()
        Me.P1_L43 = New System.Windows.Forms.Label()
        Me.G12 = New System.Windows.Forms.Label()
        Me.P1_L42 = New System.Windows.Forms.Label()
        Me.G14 = New System.Windows.Forms.Label()
        Me.P1_L44 = New System.Windows.Forms.Label()
        Me.P1_GR33 = New System.Windows.Forms.GroupBox()
        Me.P1_CB31 = New System.Windows.Forms.CheckBox()
        Me.P1_CB32 = New System.Windows.Forms.CheckBox()
        Me.P1_Manual2 = New System.Windows.Forms.Label()
        Me.P1_Manual1 = New System.Windows.Forms.Label()
        Me.P1_B21 = New System.Windows.Forms.Button()
        Me.P1_GR31 = New System.Windows.Forms.GroupBox()
        Me.CB_L4 = New System.Windows.Forms.ComboBox()
        Me.CB_L3 = New System.Windows.Forms.ComboBox()
        Me.CB_L2 = New System.Windows.Forms.ComboBox()
        Me.CB_L1 = New System.Windows.Forms.ComboBox()
        Me.P1_GR1 = New System.Windows.Forms.GroupBox()
        Me.P1_DG1 = New System.Windows.Forms.DataGridView()
        Me.P1_GR2 = New System.Windows.Forms.GroupBox()
        Me.P1_GR201 = New System.Windows.Forms.GroupBox()
        Me.P1_B11 = New System.Windows.Forms.Button()
        Me.P1_B13 = New System.Windows.Forms.Button()
        Me.P1_B12 = New System.Windows.Forms.Button()
        Me.P1_GR202 = New System.Windows.Forms.GroupBox()
        Me.P1_B31 = New System.Windows.Forms.Button()
        Me.P1_B32 = New System.Windows.Forms.Button()
        Me.P1_GR26 = New System.Windows.Forms.GroupBox()
        Me.P1_CB24 = New System.Windows.Forms.CheckBox()
        Me.P1_CB23 = New System.Windows.Forms.CheckBox()
        Me.P1_CB21 = New System.Windows.Forms.CheckBox()
        Me.P1_CB22 = New System.Windows.Forms.CheckBox()
        Me.P1_GR22 = New System.Windows.Forms.GroupBox()
        Me.P1_L21 = New System.Windows.Forms.Label()
        Me.P1_L23 = New System.Windows.Forms.Label()
        Me.P1_L22 = New System.Windows.Forms.Label()
        Me.P1_L24 = New System.Windows.Forms.Label()
        Me.P1_GR24 = New System.Windows.Forms.GroupBox()
        Me.CB_Lv_min = New System.Windows.Forms.ComboBox()
        Me.CB_Lv_max = New System.Windows.Forms.ComboBox()
        Me.CB_H_min = New System.Windows.Forms.ComboBox()
        Me.P1_L31 = New System.Windows.Forms.Label()
        Me.CB_R = New System.Windows.Forms.ComboBox()
        Me.CB_H_max = New System.Windows.Forms.ComboBox()
        Me.P1_L33 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.P1_E1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.P1_L32 = New System.Windows.Forms.Label()
        Me.P1_GR25 = New System.Windows.Forms.GroupBox()
        Me.P1_CB08 = New System.Windows.Forms.CheckBox()
        Me.P1_CB07 = New System.Windows.Forms.CheckBox()
        Me.P1_CB06 = New System.Windows.Forms.CheckBox()
        Me.P1_CB05 = New System.Windows.Forms.CheckBox()
        Me.P1_CB04 = New System.Windows.Forms.CheckBox()
        Me.P1_CB03 = New System.Windows.Forms.CheckBox()
        Me.P1_CB02 = New System.Windows.Forms.CheckBox()
        Me.P1_CB01 = New System.Windows.Forms.CheckBox()
        Me.P1_CB0 = New System.Windows.Forms.CheckBox()
        Me.P1_GR27 = New System.Windows.Forms.GroupBox()
        Me.P1_I11 = New System.Windows.Forms.Label()
        Me.P1_I13 = New System.Windows.Forms.Label()
        Me.P1_I21 = New System.Windows.Forms.TextBox()
        Me.P1_I22 = New System.Windows.Forms.TextBox()
        Me.P1_I23 = New System.Windows.Forms.TextBox()
        Me.P1_I12 = New System.Windows.Forms.Label()
        Me.P1_I24 = New System.Windows.Forms.TextBox()
        Me.P1_I25 = New System.Windows.Forms.TextBox()
        Me.P1_I15 = New System.Windows.Forms.Label()
        Me.P1_I14 = New System.Windows.Forms.Label()
        Me.P1_GR23 = New System.Windows.Forms.GroupBox()
        Me.T21 = New System.Windows.Forms.TextBox()
        Me.T22 = New System.Windows.Forms.TextBox()
        Me.T23 = New System.Windows.Forms.TextBox()
        Me.T24 = New System.Windows.Forms.TextBox()
        Me.P1_GR21 = New System.Windows.Forms.GroupBox()
        Me.T4 = New System.Windows.Forms.TextBox()
        Me.T3 = New System.Windows.Forms.TextBox()
        Me.T2 = New System.Windows.Forms.TextBox()
        Me.T1 = New System.Windows.Forms.TextBox()
        Me.TP2 = New System.Windows.Forms.TabPage()
        Me.P2_DG1 = New System.Windows.Forms.DataGridView()
        Me.c1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.c4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cl1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cl2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cl3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cl4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ca1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ca2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ca3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ca4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cf1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cf2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cf3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cf4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cp1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cp2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cp3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cp4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cs1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cs2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cs3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cs4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TP3 = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.P3_GR0 = New System.Windows.Forms.GroupBox()
        Me.P3_Doll_Image = New System.Windows.Forms.PictureBox()
        Me.P3_GR2 = New System.Windows.Forms.GroupBox()
        Me.P3_B22 = New System.Windows.Forms.Button()
        Me.P3_DG2 = New System.Windows.Forms.DataGridView()
        Me.P3_C21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P3_C22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P3_B21 = New System.Windows.Forms.Button()
        Me.P3_GB21 = New System.Windows.Forms.GroupBox()
        Me.Colon2 = New System.Windows.Forms.Label()
        Me.P3_T22 = New System.Windows.Forms.TextBox()
        Me.P3_T21 = New System.Windows.Forms.TextBox()
        Me.P3_GR1 = New System.Windows.Forms.GroupBox()
        Me.P3_B12 = New System.Windows.Forms.Button()
        Me.P3_DG1 = New System.Windows.Forms.DataGridView()
        Me.P3_C11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P3_C12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P3_C13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P3_B11 = New System.Windows.Forms.Button()
        Me.P3_GB11 = New System.Windows.Forms.GroupBox()
        Me.Colon1 = New System.Windows.Forms.Label()
        Me.P3_T12 = New System.Windows.Forms.TextBox()
        Me.P3_T11 = New System.Windows.Forms.TextBox()
        Me.TP4 = New System.Windows.Forms.TabPage()
        Me.P4_GR0 = New System.Windows.Forms.GroupBox()
        Me.P4_DG1 = New System.Windows.Forms.DataGridView()
        Me.P4_C11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P4_C12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P4_C13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P4_C14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P4_C15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P4_C16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P4_C17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P4_C18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P4_C19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P4_GR1 = New System.Windows.Forms.GroupBox()
        Me.P4_GR11 = New System.Windows.Forms.GroupBox()
        Me.P4_CB_oa = New System.Windows.Forms.ComboBox()
        Me.P4_CB_H_min = New System.Windows.Forms.ComboBox()
        Me.P4_CB_drop = New System.Windows.Forms.ComboBox()
        Me.P4_CB_exp = New System.Windows.Forms.ComboBox()
        Me.P4_L14 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.P4_L13 = New System.Windows.Forms.Label()
        Me.P4_L15 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.P4_L12 = New System.Windows.Forms.Label()
        Me.P4_CB_unit = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.P4_CB_H_max = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.P4_L11 = New System.Windows.Forms.Label()
        Me.P4_B12 = New System.Windows.Forms.Button()
        Me.P4_B11 = New System.Windows.Forms.Button()
        Me.P4_GR12 = New System.Windows.Forms.GroupBox()
        Me.P4_CB23 = New System.Windows.Forms.CheckBox()
        Me.P4_CB22 = New System.Windows.Forms.CheckBox()
        Me.P4_CB21 = New System.Windows.Forms.CheckBox()
        Me.P4_GR13 = New System.Windows.Forms.GroupBox()
        Me.P4_CB8 = New System.Windows.Forms.CheckBox()
        Me.P4_CB7 = New System.Windows.Forms.CheckBox()
        Me.P4_CB6 = New System.Windows.Forms.CheckBox()
        Me.P4_CB5 = New System.Windows.Forms.CheckBox()
        Me.P4_CB4 = New System.Windows.Forms.CheckBox()
        Me.P4_CB3 = New System.Windows.Forms.CheckBox()
        Me.P4_CB2 = New System.Windows.Forms.CheckBox()
        Me.P4_CB1 = New System.Windows.Forms.CheckBox()
        Me.P4_CB0 = New System.Windows.Forms.CheckBox()
        Me.TP5 = New System.Windows.Forms.TabPage()
        Me.P5_GR1 = New System.Windows.Forms.GroupBox()
        Me.P5_DG12 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P5_DG11 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P5_GR3 = New System.Windows.Forms.GroupBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.P5_B32 = New System.Windows.Forms.Button()
        Me.P5_B31 = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.P5_L31 = New System.Windows.Forms.Label()
        Me.P5_T34 = New System.Windows.Forms.Label()
        Me.P5_T33 = New System.Windows.Forms.Label()
        Me.P5_T35 = New System.Windows.Forms.Label()
        Me.P5_T341 = New System.Windows.Forms.TextBox()
        Me.P5_T345 = New System.Windows.Forms.TextBox()
        Me.P5_T344 = New System.Windows.Forms.TextBox()
        Me.P5_T335 = New System.Windows.Forms.TextBox()
        Me.P5_T334 = New System.Windows.Forms.TextBox()
        Me.P5_T343 = New System.Windows.Forms.TextBox()
        Me.P5_T333 = New System.Windows.Forms.TextBox()
        Me.P5_T342 = New System.Windows.Forms.TextBox()
        Me.P5_T332 = New System.Windows.Forms.TextBox()
        Me.P5_T331 = New System.Windows.Forms.TextBox()
        Me.P5_T31 = New System.Windows.Forms.TextBox()
        Me.P5_T32 = New System.Windows.Forms.TextBox()
        Me.P5_L33 = New System.Windows.Forms.Label()
        Me.P5_L35 = New System.Windows.Forms.Label()
        Me.P5_L32 = New System.Windows.Forms.Label()
        Me.P5_L34 = New System.Windows.Forms.Label()
        Me.P5_GR0 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.P5_PB1 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.P5_B12 = New System.Windows.Forms.Button()
        Me.P5_T15 = New System.Windows.Forms.Label()
        Me.P5_B11 = New System.Windows.Forms.Button()
        Me.P5_L11 = New System.Windows.Forms.Label()
        Me.P5_T11 = New System.Windows.Forms.TextBox()
        Me.P5_T13 = New System.Windows.Forms.TextBox()
        Me.P5_L13 = New System.Windows.Forms.Label()
        Me.P5_T12 = New System.Windows.Forms.TextBox()
        Me.P5_L12 = New System.Windows.Forms.Label()
        Me.P5_T14 = New System.Windows.Forms.Label()
        Me.P5_L14 = New System.Windows.Forms.Label()
        Me.P5_GR2 = New System.Windows.Forms.GroupBox()
        Me.P5_DG2 = New System.Windows.Forms.DataGridView()
        Me.P3_C31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P3_C32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P3_C33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P3_C34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P5_L311 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.버전 = New System.Windows.Forms.Label()
        Me.B_Manual = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.B_Color_Change = New System.Windows.Forms.Button()
        Me.p1c1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p1_CRANK = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p1_CLV = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p1c2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P1R11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P1R12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P1R13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P1R14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P1R15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P1R16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P1R17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p1r1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p1r2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p1r3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p1r4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p1r5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p1r6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p1r7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p1item = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p1item1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p1item2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p1item3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p1item4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p1item5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p1item11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p1item12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p1item13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p1item14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.p1item15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P1_GR28 = New System.Windows.Forms.GroupBox()
        Me.P1_CB14 = New System.Windows.Forms.CheckBox()
        Me.P1_CB13 = New System.Windows.Forms.CheckBox()
        Me.P1_CB12 = New System.Windows.Forms.CheckBox()
        Me.P1_CB11 = New System.Windows.Forms.CheckBox()
        Me.Tab1.SuspendLayout()
        Me.TP1.SuspendLayout()
        Me.P1_GR3.SuspendLayout()
        Me.P1_GR32.SuspendLayout()
        Me.P1_GR33.SuspendLayout()
        Me.P1_GR31.SuspendLayout()
        Me.P1_GR1.SuspendLayout()
        CType(Me.P1_DG1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P1_GR2.SuspendLayout()
        Me.P1_GR201.SuspendLayout()
        Me.P1_GR202.SuspendLayout()
        Me.P1_GR26.SuspendLayout()
        Me.P1_GR22.SuspendLayout()
        Me.P1_GR24.SuspendLayout()
        Me.P1_GR25.SuspendLayout()
        Me.P1_GR27.SuspendLayout()
        Me.P1_GR23.SuspendLayout()
        Me.P1_GR21.SuspendLayout()
        Me.TP2.SuspendLayout()
        CType(Me.P2_DG1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP3.SuspendLayout()
        Me.P3_GR0.SuspendLayout()
        CType(Me.P3_Doll_Image, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P3_GR2.SuspendLayout()
        CType(Me.P3_DG2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P3_GB21.SuspendLayout()
        Me.P3_GR1.SuspendLayout()
        CType(Me.P3_DG1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P3_GB11.SuspendLayout()
        Me.TP4.SuspendLayout()
        Me.P4_GR0.SuspendLayout()
        CType(Me.P4_DG1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P4_GR1.SuspendLayout()
        Me.P4_GR11.SuspendLayout()
        Me.P4_GR12.SuspendLayout()
        Me.P4_GR13.SuspendLayout()
        Me.TP5.SuspendLayout()
        Me.P5_GR1.SuspendLayout()
        CType(Me.P5_DG12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P5_DG11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P5_GR3.SuspendLayout()
        Me.P5_GR0.SuspendLayout()
        CType(Me.P5_PB1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P5_GR2.SuspendLayout()
        CType(Me.P5_DG2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P1_GR28.SuspendLayout()
        Me.SuspendLayout()
        '
        'P1_L1
        '
        Me.P1_L1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P1_L1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1_L1.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_L1.Location = New System.Drawing.Point(11, 19)
        Me.P1_L1.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_L1.Name = "P1_L1"
        Me.P1_L1.Size = New System.Drawing.Size(50, 22)
        Me.P1_L1.TabIndex = 0
        Me.P1_L1.Text = "인력"
        Me.P1_L1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1_L2
        '
        Me.P1_L2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P1_L2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1_L2.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_L2.Location = New System.Drawing.Point(62, 19)
        Me.P1_L2.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_L2.Name = "P1_L2"
        Me.P1_L2.Size = New System.Drawing.Size(50, 22)
        Me.P1_L2.TabIndex = 0
        Me.P1_L2.Text = "탄약"
        Me.P1_L2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1_L3
        '
        Me.P1_L3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P1_L3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1_L3.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_L3.Location = New System.Drawing.Point(113, 19)
        Me.P1_L3.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_L3.Name = "P1_L3"
        Me.P1_L3.Size = New System.Drawing.Size(50, 22)
        Me.P1_L3.TabIndex = 0
        Me.P1_L3.Text = "식량"
        Me.P1_L3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1_L4
        '
        Me.P1_L4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P1_L4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1_L4.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_L4.Location = New System.Drawing.Point(164, 19)
        Me.P1_L4.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_L4.Name = "P1_L4"
        Me.P1_L4.Size = New System.Drawing.Size(50, 22)
        Me.P1_L4.TabIndex = 0
        Me.P1_L4.Text = "부품"
        Me.P1_L4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Tab1
        '
        Me.Tab1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.Tab1.Controls.Add(Me.TP1)
        Me.Tab1.Controls.Add(Me.TP2)
        Me.Tab1.Controls.Add(Me.TP3)
        Me.Tab1.Controls.Add(Me.TP4)
        Me.Tab1.Controls.Add(Me.TP5)
        Me.Tab1.Location = New System.Drawing.Point(5, 98)
        Me.Tab1.Margin = New System.Windows.Forms.Padding(1)
        Me.Tab1.MaximumSize = New System.Drawing.Size(1075, 660)
        Me.Tab1.MinimumSize = New System.Drawing.Size(825, 540)
        Me.Tab1.Multiline = True
        Me.Tab1.Name = "Tab1"
        Me.Tab1.SelectedIndex = 0
        Me.Tab1.Size = New System.Drawing.Size(825, 540)
        Me.Tab1.TabIndex = 1
        Me.Tab1.TabStop = False
        '
        'TP1
        '
        Me.TP1.BackColor = System.Drawing.Color.White
        Me.TP1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TP1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TP1.Controls.Add(Me.P1_GR3)
        Me.TP1.Controls.Add(Me.P1_GR1)
        Me.TP1.Controls.Add(Me.P1_GR2)
        Me.TP1.Location = New System.Drawing.Point(4, 25)
        Me.TP1.Name = "TP1"
        Me.TP1.Padding = New System.Windows.Forms.Padding(3)
        Me.TP1.Size = New System.Drawing.Size(817, 511)
        Me.TP1.TabIndex = 0
        Me.TP1.Text = "군수 지원 추천"
        '
        'P1_GR3
        '
        Me.P1_GR3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.P1_GR3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.P1_GR3.Controls.Add(Me.P1_B22)
        Me.P1_GR3.Controls.Add(Me.P1_GR32)
        Me.P1_GR3.Controls.Add(Me.P1_GR33)
        Me.P1_GR3.Controls.Add(Me.P1_Manual2)
        Me.P1_GR3.Controls.Add(Me.P1_Manual1)
        Me.P1_GR3.Controls.Add(Me.P1_B21)
        Me.P1_GR3.Controls.Add(Me.P1_GR31)
        Me.P1_GR3.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_GR3.Location = New System.Drawing.Point(3, 311)
        Me.P1_GR3.Name = "P1_GR3"
        Me.P1_GR3.Size = New System.Drawing.Size(501, 195)
        Me.P1_GR3.TabIndex = 12
        Me.P1_GR3.TabStop = False
        Me.P1_GR3.Text = "군수 지원 계산기"
        Me.ToolTip1.SetToolTip(Me.P1_GR3, "<군수 지원 장소>를 선택하고 <출력 버튼>을 누르면" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "자원 및 아이템의 시간당 획득량을 표시합니다.")
        '
        'P1_B22
        '
        Me.P1_B22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P1_B22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P1_B22.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_B22.Location = New System.Drawing.Point(442, 162)
        Me.P1_B22.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_B22.Name = "P1_B22"
        Me.P1_B22.Size = New System.Drawing.Size(47, 23)
        Me.P1_B22.TabIndex = 306
        Me.P1_B22.Text = "리셋"
        Me.P1_B22.UseVisualStyleBackColor = False
        '
        'P1_GR32
        '
        Me.P1_GR32.BackColor = System.Drawing.Color.Transparent
        Me.P1_GR32.Controls.Add(Me.P1_L51)
        Me.P1_GR32.Controls.Add(Me.G26)
        Me.P1_GR32.Controls.Add(Me.G25)
        Me.P1_GR32.Controls.Add(Me.G22)
        Me.P1_GR32.Controls.Add(Me.P1_L52)
        Me.P1_GR32.Controls.Add(Me.G21)
        Me.P1_GR32.Controls.Add(Me.G24)
        Me.P1_GR32.Controls.Add(Me.P1_L54)
        Me.P1_GR32.Controls.Add(Me.G23)
        Me.P1_GR32.Controls.Add(Me.P1_L53)
        Me.P1_GR32.Controls.Add(Me.P1_L56)
        Me.P1_GR32.Controls.Add(Me.P1_L55)
        Me.P1_GR32.Controls.Add(Me.G16)
        Me.P1_GR32.Controls.Add(Me.G15)
        Me.P1_GR32.Controls.Add(Me.G11)
        Me.P1_GR32.Controls.Add(Me.P1_L46)
        Me.P1_GR32.Controls.Add(Me.P1_L45)
        Me.P1_GR32.Controls.Add(Me.P1_L41)
        Me.P1_GR32.Controls.Add(Me.G13)
        Me.P1_GR32.Controls.Add(Me.P1_L43)
        Me.P1_GR32.Controls.Add(Me.G12)
        Me.P1_GR32.Controls.Add(Me.P1_L42)
        Me.P1_GR32.Controls.Add(Me.G14)
        Me.P1_GR32.Controls.Add(Me.P1_L44)
        Me.P1_GR32.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_GR32.Location = New System.Drawing.Point(8, 19)
        Me.P1_GR32.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_GR32.Name = "P1_GR32"
        Me.P1_GR32.Padding = New System.Windows.Forms.Padding(1)
        Me.P1_GR32.Size = New System.Drawing.Size(266, 123)
        Me.P1_GR32.TabIndex = 5
        Me.P1_GR32.TabStop = False
        Me.P1_GR32.Text = "획득량"
        '
        'P1_L51
        '
        Me.P1_L51.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P1_L51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1_L51.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_L51.Location = New System.Drawing.Point(5, 68)
        Me.P1_L51.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_L51.Name = "P1_L51"
        Me.P1_L51.Size = New System.Drawing.Size(42, 23)
        Me.P1_L51.TabIndex = 1
        Me.P1_L51.Text = "수복"
        Me.P1_L51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'G26
        '
        Me.G26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.G26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.G26.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.G26.Location = New System.Drawing.Point(220, 92)
        Me.G26.Margin = New System.Windows.Forms.Padding(1)
        Me.G26.Name = "G26"
        Me.G26.Size = New System.Drawing.Size(42, 23)
        Me.G26.TabIndex = 2
        Me.G26.Text = "0"
        Me.G26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'G25
        '
        Me.G25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.G25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.G25.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.G25.Location = New System.Drawing.Point(177, 92)
        Me.G25.Margin = New System.Windows.Forms.Padding(1)
        Me.G25.Name = "G25"
        Me.G25.Size = New System.Drawing.Size(42, 23)
        Me.G25.TabIndex = 2
        Me.G25.Text = "0"
        Me.G25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'G22
        '
        Me.G22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.G22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.G22.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.G22.Location = New System.Drawing.Point(48, 92)
        Me.G22.Margin = New System.Windows.Forms.Padding(1)
        Me.G22.Name = "G22"
        Me.G22.Size = New System.Drawing.Size(42, 23)
        Me.G22.TabIndex = 3
        Me.G22.Text = "0"
        Me.G22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1_L52
        '
        Me.P1_L52.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P1_L52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1_L52.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_L52.Location = New System.Drawing.Point(48, 68)
        Me.P1_L52.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_L52.Name = "P1_L52"
        Me.P1_L52.Size = New System.Drawing.Size(42, 23)
        Me.P1_L52.TabIndex = 4
        Me.P1_L52.Text = "제조"
        Me.P1_L52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'G21
        '
        Me.G21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.G21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.G21.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.G21.Location = New System.Drawing.Point(5, 92)
        Me.G21.Margin = New System.Windows.Forms.Padding(1)
        Me.G21.Name = "G21"
        Me.G21.Size = New System.Drawing.Size(42, 23)
        Me.G21.TabIndex = 5
        Me.G21.Text = "0"
        Me.G21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'G24
        '
        Me.G24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.G24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.G24.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.G24.Location = New System.Drawing.Point(134, 92)
        Me.G24.Margin = New System.Windows.Forms.Padding(1)
        Me.G24.Name = "G24"
        Me.G24.Size = New System.Drawing.Size(42, 23)
        Me.G24.TabIndex = 6
        Me.G24.Text = "0"
        Me.G24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1_L54
        '
        Me.P1_L54.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P1_L54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1_L54.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_L54.Location = New System.Drawing.Point(134, 68)
        Me.P1_L54.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_L54.Name = "P1_L54"
        Me.P1_L54.Size = New System.Drawing.Size(42, 23)
        Me.P1_L54.TabIndex = 7
        Me.P1_L54.Text = "장비"
        Me.P1_L54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'G23
        '
        Me.G23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.G23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.G23.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.G23.Location = New System.Drawing.Point(91, 92)
        Me.G23.Margin = New System.Windows.Forms.Padding(1)
        Me.G23.Name = "G23"
        Me.G23.Size = New System.Drawing.Size(42, 23)
        Me.G23.TabIndex = 8
        Me.G23.Text = "0"
        Me.G23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1_L53
        '
        Me.P1_L53.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P1_L53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1_L53.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_L53.Location = New System.Drawing.Point(91, 68)
        Me.P1_L53.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_L53.Name = "P1_L53"
        Me.P1_L53.Size = New System.Drawing.Size(42, 23)
        Me.P1_L53.TabIndex = 9
        Me.P1_L53.Text = "인형"
        Me.P1_L53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1_L56
        '
        Me.P1_L56.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P1_L56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1_L56.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_L56.Location = New System.Drawing.Point(220, 68)
        Me.P1_L56.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_L56.Name = "P1_L56"
        Me.P1_L56.Size = New System.Drawing.Size(42, 23)
        Me.P1_L56.TabIndex = 10
        Me.P1_L56.Text = "점수"
        Me.P1_L56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1_L55
        '
        Me.P1_L55.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P1_L55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1_L55.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_L55.Location = New System.Drawing.Point(177, 68)
        Me.P1_L55.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_L55.Name = "P1_L55"
        Me.P1_L55.Size = New System.Drawing.Size(42, 23)
        Me.P1_L55.TabIndex = 10
        Me.P1_L55.Text = "토큰"
        Me.P1_L55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'G16
        '
        Me.G16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.G16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.G16.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.G16.Location = New System.Drawing.Point(220, 41)
        Me.G16.Margin = New System.Windows.Forms.Padding(1)
        Me.G16.Name = "G16"
        Me.G16.Size = New System.Drawing.Size(42, 23)
        Me.G16.TabIndex = 0
        Me.G16.Text = "0"
        Me.G16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'G15
        '
        Me.G15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.G15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.G15.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.G15.Location = New System.Drawing.Point(177, 41)
        Me.G15.Margin = New System.Windows.Forms.Padding(1)
        Me.G15.Name = "G15"
        Me.G15.Size = New System.Drawing.Size(42, 23)
        Me.G15.TabIndex = 0
        Me.G15.Text = "0"
        Me.G15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'G11
        '
        Me.G11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.G11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.G11.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.G11.Location = New System.Drawing.Point(5, 41)
        Me.G11.Margin = New System.Windows.Forms.Padding(1)
        Me.G11.Name = "G11"
        Me.G11.Size = New System.Drawing.Size(42, 23)
        Me.G11.TabIndex = 0
        Me.G11.Text = "0"
        Me.G11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1_L46
        '
        Me.P1_L46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P1_L46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1_L46.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_L46.Location = New System.Drawing.Point(220, 17)
        Me.P1_L46.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_L46.Name = "P1_L46"
        Me.P1_L46.Size = New System.Drawing.Size(42, 23)
        Me.P1_L46.TabIndex = 0
        Me.P1_L46.Text = "제외"
        Me.P1_L46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1_L45
        '
        Me.P1_L45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P1_L45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1_L45.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_L45.Location = New System.Drawing.Point(177, 17)
        Me.P1_L45.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_L45.Name = "P1_L45"
        Me.P1_L45.Size = New System.Drawing.Size(42, 23)
        Me.P1_L45.TabIndex = 0
        Me.P1_L45.Text = "총합"
        Me.P1_L45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1_L41
        '
        Me.P1_L41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P1_L41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1_L41.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_L41.Location = New System.Drawing.Point(5, 17)
        Me.P1_L41.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_L41.Name = "P1_L41"
        Me.P1_L41.Size = New System.Drawing.Size(42, 23)
        Me.P1_L41.TabIndex = 0
        Me.P1_L41.Text = "인력"
        Me.P1_L41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'G13
        '
        Me.G13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.G13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.G13.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.G13.Location = New System.Drawing.Point(91, 41)
        Me.G13.Margin = New System.Windows.Forms.Padding(1)
        Me.G13.Name = "G13"
        Me.G13.Size = New System.Drawing.Size(42, 23)
        Me.G13.TabIndex = 0
        Me.G13.Text = "0"
        Me.G13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1_L43
        '
        Me.P1_L43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P1_L43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1_L43.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_L43.Location = New System.Drawing.Point(91, 17)
        Me.P1_L43.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_L43.Name = "P1_L43"
        Me.P1_L43.Size = New System.Drawing.Size(42, 23)
        Me.P1_L43.TabIndex = 0
        Me.P1_L43.Text = "식량"
        Me.P1_L43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'G12
        '
        Me.G12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.G12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.G12.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.G12.Location = New System.Drawing.Point(48, 41)
        Me.G12.Margin = New System.Windows.Forms.Padding(1)
        Me.G12.Name = "G12"
        Me.G12.Size = New System.Drawing.Size(42, 23)
        Me.G12.TabIndex = 0
        Me.G12.Text = "0"
        Me.G12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1_L42
        '
        Me.P1_L42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P1_L42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1_L42.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_L42.Location = New System.Drawing.Point(48, 17)
        Me.P1_L42.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_L42.Name = "P1_L42"
        Me.P1_L42.Size = New System.Drawing.Size(42, 23)
        Me.P1_L42.TabIndex = 0
        Me.P1_L42.Text = "탄약"
        Me.P1_L42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'G14
        '
        Me.G14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.G14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.G14.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.G14.Location = New System.Drawing.Point(134, 41)
        Me.G14.Margin = New System.Windows.Forms.Padding(1)
        Me.G14.Name = "G14"
        Me.G14.Size = New System.Drawing.Size(42, 23)
        Me.G14.TabIndex = 0
        Me.G14.Text = "0"
        Me.G14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1_L44
        '
        Me.P1_L44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P1_L44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.P1_L44.Font = New System.Drawing.Font("돋움", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_L44.Location = New System.Drawing.Point(134, 17)
        Me.P1_L44.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_L44.Name = "P1_L44"
        Me.P1_L44.Size = New System.Drawing.Size(42, 23)
        Me.P1_L44.TabIndex = 0
        Me.P1_L44.Text = "부품"
        Me.P1_L44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'P1_GR33
        '
        Me.P1_GR33.BackColor = System.Drawing.Color.Transparent
        Me.P1_GR33.Controls.Add(Me.P1_CB31)
        Me.P1_GR33.Controls.Add(Me.P1_CB32)
        Me.P1_GR33.Location = New System.Drawing.Point(278, 74)
        Me.P1_GR33.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_GR33.Name = "P1_GR33"
        Me.P1_GR33.Padding = New System.Windows.Forms.Padding(1)
        Me.P1_GR33.Size = New System.Drawing.Size(217, 36)
        Me.P1_GR33.TabIndex = 208
        Me.P1_GR33.TabStop = False
        Me.P1_GR33.Text = "획득량 표시 형식"
        '
        'P1_CB31
        '
        Me.P1_CB31.Checked = True
        Me.P1_CB31.CheckState = System.Windows.Forms.CheckState.Checked
        Me.P1_CB31.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_CB31.Location = New System.Drawing.Point(6, 16)
        Me.P1_CB31.Margin = New System.Windows.Forms.Padding(0)
        Me.P1_CB31.Name = "P1_CB31"
        Me.P1_CB31.Size = New System.Drawing.Size(101, 16)
        Me.P1_CB31.TabIndex = 3
        Me.P1_CB31.TabStop = False
        Me.P1_CB31.Text = "시간(평시용)"
        Me.P1_CB31.UseVisualStyleBackColor = True
        '
        'P1_CB32
        '
        Me.P1_CB32.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_CB32.Location = New System.Drawing.Point(110, 16)
        Me.P1_CB32.Margin = New System.Windows.Forms.Padding(0)
        Me.P1_CB32.Name = "P1_CB32"
        Me.P1_CB32.Size = New System.Drawing.Size(101, 16)
        Me.P1_CB32.TabIndex = 3
        Me.P1_CB32.TabStop = False
        Me.P1_CB32.Text = "전체(수면용)"
        Me.P1_CB32.UseVisualStyleBackColor = True
        '
        'P1_Manual2
        '
        Me.P1_Manual2.BackColor = System.Drawing.Color.Transparent
        Me.P1_Manual2.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_Manual2.ForeColor = System.Drawing.Color.Blue
        Me.P1_Manual2.Location = New System.Drawing.Point(278, 112)
        Me.P1_Manual2.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_Manual2.Name = "P1_Manual2"
        Me.P1_Manual2.Padding = New System.Windows.Forms.Padding(1)
        Me.P1_Manual2.Size = New System.Drawing.Size(215, 45)
        Me.P1_Manual2.TabIndex = 209
        Me.P1_Manual2.Text = "◆ 획득량 표시" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 시간 : 군수별 시간당 획득량 합산" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 전체 : 군수별 총 획득량 합산"
        '
        'P1_Manual1
        '
        Me.P1_Manual1.BackColor = System.Drawing.Color.Transparent
        Me.P1_Manual1.Font = New System.Drawing.Font("돋움", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_Manual1.ForeColor = System.Drawing.Color.Blue
        Me.P1_Manual1.Location = New System.Drawing.Point(10, 144)
        Me.P1_Manual1.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_Manual1.Name = "P1_Manual1"
        Me.P1_Manual1.Padding = New System.Windows.Forms.Padding(1)
        Me.P1_Manual1.Size = New System.Drawing.Size(260, 42)
        Me.P1_Manual1.TabIndex = 209
        Me.P1_Manual1.Text = "◆ 점수" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 각 자원 획득량*(1+가중치) +" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 각 아이템 획득량*(아이템 " & _
            "가치 설정값)"
        '
        'P1_B21
        '
        Me.P1_B21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P1_B21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.P1_B21.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_B21.Location = New System.Drawing.Point(393, 162)
        Me.P1_B21.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_B21.Name = "P1_B21"
        Me.P1_B21.Size = New System.Drawing.Size(47, 23)
        Me.P1_B21.TabIndex = 305
        Me.P1_B21.Text = "출력"
        Me.P1_B21.UseVisualStyleBackColor = False
        '
        'P1_GR31
        '
        Me.P1_GR31.BackColor = System.Drawing.Color.Transparent
        Me.P1_GR31.Controls.Add(Me.CB_L4)
        Me.P1_GR31.Controls.Add(Me.CB_L3)
        Me.P1_GR31.Controls.Add(Me.CB_L2)
        Me.P1_GR31.Controls.Add(Me.CB_L1)
        Me.P1_GR31.Location = New System.Drawing.Point(278, 19)
        Me.P1_GR31.Name = "P1_GR31"
        Me.P1_GR31.Size = New System.Drawing.Size(217, 51)
        Me.P1_GR31.TabIndex = 13
        Me.P1_GR31.TabStop = False
        Me.P1_GR31.Text = "장소 선택"
        Me.ToolTip1.SetToolTip(Me.P1_GR31, "군수 지원 장소를 선택하는 곳입니다.")
        '
        'CB_L4
        '
        Me.CB_L4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CB_L4.Font = New System.Drawing.Font("굴림", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CB_L4.FormattingEnabled = True
        Me.CB_L4.Location = New System.Drawing.Point(158, 17)
        Me.CB_L4.Margin = New System.Windows.Forms.Padding(1)
        Me.CB_L4.MaximumSize = New System.Drawing.Size(80, 0)
        Me.CB_L4.Name = "CB_L4"
        Me.CB_L4.Size = New System.Drawing.Size(50, 25)
        Me.CB_L4.TabIndex = 404
        '
        'CB_L3
        '
        Me.CB_L3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CB_L3.Font = New System.Drawing.Font("굴림", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CB_L3.FormattingEnabled = True
        Me.CB_L3.Location = New System.Drawing.Point(107, 17)
        Me.CB_L3.Margin = New System.Windows.Forms.Padding(1)
        Me.CB_L3.MaximumSize = New System.Drawing.Size(80, 0)
        Me.CB_L3.Name = "CB_L3"
        Me.CB_L3.Size = New System.Drawing.Size(50, 25)
        Me.CB_L3.TabIndex = 403
        '
        'CB_L2
        '
        Me.CB_L2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CB_L2.Font = New System.Drawing.Font("굴림", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CB_L2.FormattingEnabled = True
        Me.CB_L2.Location = New System.Drawing.Point(56, 17)
        Me.CB_L2.Margin = New System.Windows.Forms.Padding(1)
        Me.CB_L2.MaximumSize = New System.Drawing.Size(80, 0)
        Me.CB_L2.Name = "CB_L2"
        Me.CB_L2.Size = New System.Drawing.Size(50, 25)
        Me.CB_L2.TabIndex = 402
        '
        'CB_L1
        '
        Me.CB_L1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CB_L1.Font = New System.Drawing.Font("굴림", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.CB_L1.FormattingEnabled = True
        Me.CB_L1.Location = New System.Drawing.Point(5, 17)
        Me.CB_L1.Margin = New System.Windows.Forms.Padding(1)
        Me.CB_L1.MaximumSize = New System.Drawing.Size(80, 0)
        Me.CB_L1.Name = "CB_L1"
        Me.CB_L1.Size = New System.Drawing.Size(50, 25)
        Me.CB_L1.TabIndex = 401
        '
        'P1_GR1
        '
        Me.P1_GR1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.P1_GR1.Controls.Add(Me.P1_DG1)
        Me.P1_GR1.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_GR1.Location = New System.Drawing.Point(3, 6)
        Me.P1_GR1.Name = "P1_GR1"
        Me.P1_GR1.Size = New System.Drawing.Size(501, 299)
        Me.P1_GR1.TabIndex = 10
        Me.P1_GR1.TabStop = False
        Me.P1_GR1.Text = "추천 군수 지원"
        Me.ToolTip1.SetToolTip(Me.P1_GR1, "오른쪽 설정에 값을 채우고 출력 버튼을 눌러주세요.")
        '
        'P1_DG1
        '
        Me.P1_DG1.AllowUserToAddRows = False
        Me.P1_DG1.AllowUserToDeleteRows = False
        Me.P1_DG1.AllowUserToOrderColumns = True
        Me.P1_DG1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.P1_DG1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.P1_DG1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.P1_DG1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.P1_DG1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.P1_DG1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.P1_DG1.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.P1_DG1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.P1_DG1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.P1_DG1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.P1_DG1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.p1c1, Me.p1_CRANK, Me.p1_CLV, Me.p1c2, Me.P1R11, Me.P1R12, Me.P1R13, Me.P1R14, Me.P1R15, Me.P1R16, Me.P1R17, Me.p1r1, Me.p1r2, Me.p1r3, Me.p1r4, Me.p1r5, Me.p1r6, Me.p1r7, Me.p1item, Me.p1item1, Me.p1item2, Me.p1item3, Me.p1item4, Me.p1item5, Me.p1item11, Me.p1item12, Me.p1item13, Me.p1item14, Me.p1item15})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.P1_DG1.DefaultCellStyle = DataGridViewCellStyle3
        Me.P1_DG1.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.P1_DG1.Location = New System.Drawing.Point(9, 14)
        Me.P1_DG1.Margin = New System.Windows.Forms.Padding(1)
        Me.P1_DG1.Name = "P1_DG1"
        Me.P1_DG1.ReadOnly = True
        Me.P1_DG1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.P1_DG1.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.P1_DG1.RowHeadersVisible = False
        Me.P1_DG1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        Me.P1_DG1.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.P1_DG1.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.P1_DG1.RowTemplate.Height = 23
        Me.P1_DG1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.P1_DG1.Size = New System.Drawing.Size(482, 277)
        Me.P1_DG1.TabIndex = 7
        Me.P1_DG1.TabStop = False
        '
        'P1_GR2
        '
        Me.P1_GR2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.P1_GR2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.P1_GR2.Controls.Add(Me.P1_GR28)
        Me.P1_GR2.Controls.Add(Me.P1_GR201)
        Me.P1_GR2.Controls.Add(Me.P1_GR202)
        Me.P1_GR2.Controls.Add(Me.P1_GR26)
        Me.P1_GR2.Controls.Add(Me.P1_GR22)
        Me.P1_GR2.Controls.Add(Me.P1_GR24)
        Me.P1_GR2.Controls.Add(Me.P1_GR25)
        Me.P1_GR2.Controls.Add(Me.P1_GR27)
        Me.P1_GR2.Controls.Add(Me.P1_GR23)
        Me.P1_GR2.Controls.Add(Me.P1_GR21)
        Me.P1_GR2.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.P1_GR2.Location = New System.Drawing.Point(508, 6)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
