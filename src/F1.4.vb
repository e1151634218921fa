' Event handlers for the form's five tabbed pages. They fill the combo boxes with choices, clamp
' or normalise typed numbers, and run calculation routines on button clicks. Reset buttons clear
' the inputs and shared arrays. P1_B11 runs its routines in a fixed order, then copies the
' per-hour arrays into the RANK arrays before ranking again to fill the P2 grid. P1_B31 writes 21
' fields that P1_B32 reads back into the same controls in the same order. On page 5, each P5_T33x
' box keeps its slot of P5_T1 and the running total in P5_T33 in step, and P5_B31 reads those
' values back.
Imports System.IO.Path
Imports System.Security.Cryptography
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports Microsoft.Win32
Imports System.Globalization.CultureInfo
Partial Public Class F1
    Inherits Form

    Public Sub CB_R_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_R.SelectedIndexChanged
        ' Non-numeric text is blanked and RANKVALUE keeps its previous value. Numeric text is
        ' converted implicitly when it is assigned.
        If IsNumeric(CB_R.Text) = False Then CB_R.Text = "" : Exit Sub
        RANKVALUE = CB_R.Text
    End Sub
    ''' <summary>
    ''' Each CB_L box gets 36 codes, "0-1" through "8-4", ordered by the first number and then the
    ''' second. This matches the row labels P1_B11 writes to P2_DG1.
    ''' </summary>
    Sub 콤보박스()
        For x = 0 To 8
            For y = 1 To 4
                CB_L1.Items.Add(x & "-" & y)
                CB_L2.Items.Add(x & "-" & y)
                CB_L3.Items.Add(x & "-" & y)
                CB_L4.Items.Add(x & "-" & y)
            Next
        Next
        ' The minimum lists alone get an extra lowest entry: 0 for hours, 1 for level. The maximum
        ' lists start at 1 and at 10.
        CB_H_min.Items.Add(0)
        CB_Lv_min.Items.Add(1)
        For z = 1 To max_hour
            CB_H_min.Items.Add(z)
            CB_H_max.Items.Add(z)
        Next
        For z = 1 To 20
            CB_R.Items.Add(z)
        Next
        ' Level choices are multiples of 10 up to max_Lv. If max_Lv were 65, the last entry would
        ' be 60.
        For z = 10 To max_Lv Step 10
            CB_Lv_min.Items.Add(z)
            CB_Lv_max.Items.Add(z)
        Next
        P4_CB_H_min.Items.Add(0)
        For x = 1 To 8
            P4_CB_H_min.Items.Add(x)
            P4_CB_H_max.Items.Add(x)
        Next
        ' This gives 23 entries (0, 1000, … 22000). The exp and drop lists below each get 11
        ' entries.
        For x = 0 To 22000 Step 1000
            P4_CB_oa.Items.Add(x)
        Next
        For x = 0 To 3000 Step 300
            P4_CB_exp.Items.Add(x)
        Next
        For x = 0 To 10 Step 1
            P4_CB_drop.Items.Add(x)
        Next
        P4_CB_unit.Items.Add(1)
        P4_CB_unit.Items.Add(2)
    End Sub
    ''' <summary>
    ''' Any click on the tab control removes the highlighted cells in these three grids.
    ''' </summary>
    Sub CLEARSELECTION(sender As Object, e As EventArgs) Handles Tab1.Click
        P5_DG2.ClearSelection()
        P5_DG11.ClearSelection()
        P5_DG12.ClearSelection()
    End Sub
    Sub P1_B11_Click(sender As Object, e As EventArgs) Handles P1_B11.Click
        If P1_DG1.Rows.Count > 0 Then P1_DG1.Rows.Clear() '1번 데이터 그리드뷰 삭제
        ' Empty boxes get defaults before the Int calls below, which need numeric or empty text.
        ' Text that cannot convert to a number makes Int throw.
        If CB_R.Text = Nothing Then CB_R.Text = "6"
        If CB_H_min.Text = Nothing Then CB_H_min.Text = "0"
        If CB_H_max.Text = Nothing Then CB_H_max.Text = "12"
        If CB_Lv_min.Text = Nothing Then CB_Lv_min.Text = "1"
        If CB_Lv_max.Text = Nothing Then CB_Lv_max.Text = "60"
        ' A reversed range is not swapped; only the maximum is raised to the overall limit.
        ' Example: level 50 to 20 becomes 50 to max_Lv. The comparison is numeric, so "9" is less
        ' than "10".
        If Int(CB_Lv_min.Text) > Int(CB_Lv_max.Text) Then CB_Lv_max.Text = max_Lv
        If Int(CB_H_min.Text) > Int(CB_H_max.Text) Then CB_H_max.Text = max_hour
        ' The first pass runs points, per-hour values, exclusions, ranking and the recommendation
        ' copy, in that order. Each step works from what the previous one left.
        Add_Point() '1번데이터 입력 : 10레벨단위로 devide
        Load_Point() '1번데이터로부터 소숫점 인자 데이터 계산
        Load_except() '소숫점인자 데이터로부터 제외계산
        Load_Rank() '소숫점인자 데이터로부터 랭크짜기

        Recommand() '계산용 데이터 복사.. 묻고 따지지 말고 기계적으로 복사
        P1_DG1.ClearSelection()
        '<P2 출력부>
        If P2_DG1.Rows.Count > 0 Then P2_DG1.Rows.Clear()
        'DG초기화
        Add_Point() '1번데이터 입력 : 10레벨단위로 devide
        ' Points and per-hour values are computed afresh for the P2 table, independent of what the
        ' first pass left.
        Load_Point() '1번데이터로부터 소숫점 인자 데이터 계산 

        ' The 9×4 RANK arrays are overwritten with the per-hour values from the Load_Point call
        ' just above, right before Load_Rank runs again.
        For x = 0 To 8
            For y = 0 To 3
                R_Labor_RANK(x, y) = R_Labor_P_H(x, y)
                R_Ammo_RANK(x, y) = R_Ammo_P_H(x, y)
                R_Food_RANK(x, y) = R_Food_P_H(x, y)
                R_Part_RANK(x, y) = R_Part_P_H(x, y)
                R_sum_RANK(x, y) = R_Sum_P_H(x, y)
            Next
        Next
        Load_Rank() ' 출력할 데이터 소트)
        행 = 0
        For x = 0 To 8 'G
            For y = 0 To 3 '1-2
                ' In VB, + binds tighter than &, so labels come out as "0-1" … "8-4". Each row has
                ' level, hour and minute. Then labour, ammo, food, part and sum follow, each as
                ' base, _H, _R and _P_H. The rows are inserted at increasing indexes, which keeps
                ' the 36 rows in loop order.
                P2_DG1.Rows.Insert(행, x & "-" & y + 1, Lv(x, y), Ho(x, y), Min(x, y), R_Labor(x, y), R_Labor_H(x, y), R_Labor_R(x, y), R_Labor_P_H(x, y), R_Ammo(x, y), R_Ammo_H(x, y), R_Ammo_R(x, y), R_Ammo_P_H(x, y), R_Food(x, y), R_Food_H(x, y), R_Food_R(x, y), R_Food_P_H(x, y), R_Part(x, y), R_Part_H(x, y), R_Part_R(x, y), R_Part_P_H(x, y), R_Sum(x, y), R_Sum_H(x, y), R_Sum_R(x, y), R_Sum_P_H(x, y))
                행 += 1 : Next
        Next 'Down
        P2_DG1.ClearSelection()
    End Sub
    Sub P1_B21_Click(sender As Object, e As EventArgs) Handles P1_B21.Click
        ' Per-hour values are recomputed before the calculator runs, so it works from current
        ' inputs.
        Load_Point()
        계산기()
    End Sub
    Sub P3_B11_Click(sender As Object, e As EventArgs) Handles P3_B11.Click
        DOLL_INSERT()
        P3_DG1.ClearSelection()
    End Sub
    Sub P3_B21_Click(sender As Object, e As EventArgs) Handles P3_B21.Click
        Equip_INSERT()
        P3_DG2.ClearSelection()
    End Sub
    Sub P4_B11_Click(sender As Object, e As EventArgs) Handles P4_B11.Click
        AO_Recommand()
        P4_DG1.ClearSelection()
    End Sub
    Sub P5_B11_Click(sender As Object, e As EventArgs) Handles P5_B11.Click
        작전보고서()
    End Sub
    Sub P3_T11_TextChanged(sender As Object, e As EventArgs) Handles P3_T11.TextChanged
        For x = 0 To 9
            ' Only the two-character forms "00" to "09" are rewritten, so "05" becomes "5" and
            ' "007" is left as is. The new text no longer matches, so the event it raises changes
            ' nothing.
            If P3_T11.Text = "0" & x Then P3_T11.Text = x
        Next
    End Sub
    Sub P3_T12_TextChanged(sender As Object, e As EventArgs) Handles P3_T12.TextChanged
        For x = 0 To 9
            If P3_T12.Text = "0" & x Then P3_T12.Text = x
        Next
    End Sub
    Sub P3_T22_TextChanged(sender As Object, e As EventArgs) Handles P3_T22.TextChanged
        For x = 0 To 9
            If P3_T22.Text = "0" & x Then P3_T22.Text = x
        Next
    End Sub

    Sub P5_T11_TextChanged(sender As Object, e As EventArgs) Handles P5_T11.TextChanged
        ' The text is clamped to 1 to 99 by numeric comparison: "150" becomes 99, and "0" or "0.5"
        ' becomes 1. Each rewrite raises the event again, and the new value then passes.
        If IsNumeric(P5_T11.Text) = False Then P5_T11.Text = "" : Exit Sub
        If P5_T11.Text > 99 Then P5_T11.Text = 99 : Exit Sub
        If P5_T11.Text < 1 Then P5_T11.Text = 1 : Exit Sub
    End Sub

    Sub P5_T12_TextChanged(sender As Object, e As EventArgs) Handles P5_T12.TextChanged
        If IsNumeric(P5_T12.Text) = False Then P5_T12.Text = "" : Exit Sub
        If P5_T12.Text > 100 Then P5_T12.Text = 100 : Exit Sub
        If P5_T12.Text < 1 Then P5_T12.Text = 1 : Exit Sub
    End Sub
    Sub B_Color_Change_Click(sender As Object, e As EventArgs) Handles B_Color_Change.Click
        설정()
    End Sub

    Sub P1_B12_Click(sender As Object, e As EventArgs) Handles P1_B12.Click
        If P1_DG1.Rows.Count > 0 Then P1_DG1.Rows.Clear()
        T1.Text = "" : T2.Text = "" : T3.Text = "" : T4.Text = ""
        T21.Text = "" : T22.Text = "" : T23.Text = "" : T24.Text = ""
        P1_L21.Text = "" : P1_L22.Text = "" : P1_L23.Text = "" : P1_L24.Text = ""
        CB_R.Text = "" : CB_Lv_min.Text = "" : CB_Lv_max.Text = "" : CB_H_min.Text = "" : CB_H_max.Text = ""
        P1_I21.Text = 0 : P1_I22.Text = 0 : P1_I23.Text = 0 : P1_I24.Text = 0 : P1_I25.Text = 0
        ' The shared values R, AddPoint_* and RDMax_MA are zeroed along with the boxes, so the
        ' next calculation does not start from stale totals.
        R(0) = 0 : R(1) = 0 : R(2) = 0 : R(3) = 0
        AddPoint_R = 0 : AddPoint_A = 0 : AddPoint_F = 0 : AddPoint_P = 0
        RDMax_MA(0) = 0 : RDMax_MA(1) = 0 : RDMax_MA(2) = 0 : RDMax_MA(3) = 0
    End Sub
    Sub P1_B22_Click(sender As Object, e As EventArgs) Handles P1_B22.Click
        CB_L1.Text = "" : CB_L2.Text = "" : CB_L3.Text = "" : CB_L4.Text = ""
        G11.Text = "" : G12.Text = "" : G13.Text = "" : G14.Text = "" : G15.Text = "" : G16.Text = ""
        G21.Text = "" : G22.Text = "" : G23.Text = "" : G24.Text = "" : G25.Text = "" : G26.Text = ""
    End Sub
    Sub P3_B12_Click(sender As Object, e As EventArgs) Handles P3_B12.Click
        P3_DG1.Rows.Clear() : P3_T11.Text = "" : P3_T12.Text = ""
    End Sub
    Sub P3_B22_Click(sender As Object, e As EventArgs) Handles P3_B22.Click
        P3_DG2.Rows.Clear() : P3_T22.Text = ""
    End Sub
    Sub P4_B12_Click(sender As Object, e As EventArgs) Handles P4_B12.Click
        If P4_DG1.Rows.Count > 0 Then P4_DG1.Rows.Clear()
        P4_CB_H_min.Text = "" : P4_CB_H_max.Text = "" : P4_CB_drop.Text = "" : P4_CB_exp.Text = "" : P4_CB_unit.Text = "" : P4_CB_oa.Text = ""
    End Sub
    Sub P5_B12_Click(sender As Object, e As EventArgs) Handles P5_B12.Click
        P5_T11.Text = "" : P5_T12.Text = "" : P5_T13.Text = "" : P5_T14.Text = "" : P5_T15.Text = ""
    End Sub
    Sub P1_B32_Click(sender As Object, e As EventArgs) Handles P1_B32.Click
        '파일 지정
        OpenFileDialog1.FileName = Nothing 'Nothing for 한글
        OpenFileDialog1.InitialDirectory = Directory.GetCurrentDirectory 'for Current Directory
        OpenFileDialog1.DefaultExt = "txt"
        OpenFileDialog1.Filter = "Text files (*.txt)|*.txt"
        OpenFileDialog1.ShowDialog()
        Dim InputFilePATH As String = OpenFileDialog1.FileName
        ' A cancelled dialog leaves FileName empty, which equals Nothing in a VB string
        ' comparison, so nothing is loaded.
        If InputFilePATH = Nothing Then Exit Sub
        ' 열기
        Dim arr(20) As String
        ' All fields from all lines go into one flat array in file order. That gives 9 + 3 + 4 + 5
        ' = 21 fields, arr(0) to arr(20), which is exactly what P1_B31 writes. Fields past the
        ' 21st are ignored.
        Using Parser As New Microsoft.VisualBasic.FileIO.TextFieldParser(InputFilePATH)
            Parser.TextFieldType = FileIO.FieldType.Delimited
            Parser.SetDelimiters(",")
            'While 문으로 EOF까지 읽습니다.
            x = 0
            Dim currentRow As String()
            Do While Not Parser.EndOfData
                currentRow = Parser.ReadFields()
                Dim currentField As String
                For Each currentField In currentRow
                    If x <= UBound(arr) Then arr(x) = currentField : x += 1
                Next
            Loop
        End Using
        '데이터 입력
        P1_CB0.CheckState = arr(0)
        P1_CB01.CheckState = arr(1)
        P1_CB02.CheckState = arr(2)
        P1_CB03.CheckState = arr(3)
        P1_CB04.CheckState = arr(4)
        P1_CB05.CheckState = arr(5)
        P1_CB06.CheckState = arr(6)
        P1_CB07.CheckState = arr(7)
        P1_CB08.CheckState = arr(8)
        P1_CB22.CheckState = arr(9)
        P1_CB21.CheckState = arr(10)
        P1_CB23.CheckState = arr(11)
        T21.Text = arr(12)
        T22.Text = arr(13)
        T23.Text = arr(14)
        T24.Text = arr(15)
        P1_I21.Text = arr(16)
        P1_I22.Text = arr(17)
        P1_I23.Text = arr(18)
        P1_I24.Text = arr(19)
        P1_I25.Text = arr(20)
    End Sub
    Sub P1_B31_Click(sender As Object, e As EventArgs) Handles P1_B31.Click
        Dim nFileNum As Integer
        ' A free file number is taken before the dialog; if the user cancels, it is never opened.
        nFileNum = FreeFile()
        '파일 저장
        SaveFileDialog1.InitialDirectory = Directory.GetCurrentDirectory 'for Current Directory
        SaveFileDialog1.FileName = Nothing 'Nothing for 한글
        SaveFileDialog1.DefaultExt = "txt"
        SaveFileDialog1.Filter = "Text files (*.txt)|*.txt"
        SaveFileDialog1.ShowDialog()
        Dim OutputFilePATH As String = SaveFileDialog1.FileName
        If OutputFilePATH = Nothing Then Exit Sub
        FileOpen(nFileNum, OutputFilePATH, OpenMode.Output)
        ' 열기
        PrintLine(nFileNum, P1_CB0.CheckState & ",", P1_CB01.CheckState & ",", P1_CB02.CheckState & ",", P1_CB03.CheckState & ",", P1_CB04.CheckState & ",", P1_CB05.CheckState & ",", P1_CB06.CheckState & ",", P1_CB07.CheckState & ",", P1_CB08.CheckState)
        PrintLine(nFileNum, P1_CB22.CheckState & ",", P1_CB21.CheckState & ",", P1_CB23.CheckState)
        ' The texts are written in quotes, so a comma in a box stays inside its field.
        WriteLine(nFileNum, T21.Text, T22.Text, T23.Text, T24.Text)
        ' The parser treats quoted fields as enclosed by default, so the quotes WriteLine adds are
        ' removed on reading.
        WriteLine(nFileNum, P1_I21.Text, P1_I22.Text, P1_I23.Text, P1_I24.Text, P1_I25.Text)
        FileClose(nFileNum)
    End Sub
    Sub B_Manual_Click(sender As Object, e As EventArgs) Handles B_Manual.Click
        F2.Visible = True
    End Sub
    Sub P1_CB31_CheckedChanged(sender As Object, e As EventArgs) Handles P1_CB31.CheckStateChanged
        ' The two boxes behave as a pair. Setting the partner raises its handler, which sets this
        ' box to the state it already has, so the chain stops. Indeterminate matches neither
        ' branch and leaves the partner alone.
        If P1_CB31.CheckState = CheckState.Checked Then P1_CB32.CheckState = CheckState.Unchecked : Exit Sub
        If P1_CB31.CheckState = CheckState.Unchecked Then P1_CB32.CheckState = CheckState.Checked : Exit Sub
    End Sub
    Sub P1_CB32_CheckedChanged(sender As Object, e As EventArgs) Handles P1_CB32.CheckStateChanged
        If P1_CB32.CheckState = CheckState.Checked Then P1_CB31.CheckState = CheckState.Unchecked : Exit Sub
        If P1_CB32.CheckState = CheckState.Unchecked Then P1_CB31.CheckState = CheckState.Checked : Exit Sub
    End Sub
    Sub P5_T31_TextChanged(sender As Object, e As EventArgs) Handles P5_T31.TextChanged
        ' An empty box is not numeric, so clearing it puts 0 back.
        If IsNumeric(P5_T31.Text) = False Then P5_T31.Text = 0
    End Sub
    Sub P5_T32_TextChanged(sender As Object, e As EventArgs) Handles P5_T32.TextChanged
        If IsNumeric(P5_T32.Text) = False Then P5_T32.Text = 0
    End Sub
    Sub P5_B32_Click(sender As Object, e As EventArgs) Handles P5_B32.Click
        For x = 1 To 5
            P5_T1(x) = 0
            P5_T2(x) = 0
        Next
        P5_T0(0) = 0
        P5_T0(1) = 0
        ' Setting the P5_T33x boxes to 0 raises their handlers, which zero their P5_T1 slots and
        ' put P5_T33 back to 100.
        P5_T31.Text = 0
        P5_T32.Text = 0
        P5_T331.Text = 0
        P5_T332.Text = 0
        P5_T333.Text = 0
        P5_T334.Text = 0
        P5_T335.Text = 0
        P5_T341.Text = 0
        P5_T342.Text = 0
        P5_T343.Text = 0
        P5_T344.Text = 0
        P5_T345.Text = 0
        P5_T35.Text = 0
        P5_T34.Text = 100
        P5_T33.Text = 100
    End Sub
    Sub P5_B31_Click(sender As Object, e As EventArgs) Handles P5_B31.Click
        If P5_T31.Text = Nothing Then P5_T31.Text = "0"
        If P5_T32.Text = Nothing Then P5_T32.Text = "0"
        P5_T0(0) = P5_T31.Text
        P5_T0(1) = P5_T32.Text
        P5_T1(0) = P5_T33.Text
        P5_T2(0) = P5_T34.Text
        ' This is the ceiling of (P5_T31 + P5_T32) × P5_T33% × P5_T34%. Example: 101 with 150 and
        ' 100 gives 101 × 1.5 × 1.0 = 151.5, which becomes 152.
        P5_T35.Text = Math.Ceiling((P5_T0(0) + P5_T0(1)) * (P5_T1(0) / 100) * (P5_T2(0) / 100))
    End Sub
    Sub P5_T331_TextChanged(sender As Object, e As EventArgs) Handles P5_T331.TextChanged
        ' A numeric entry is stored in slot 1, and P5_T33 becomes 100 plus all five slots; entries
        ' 10, 20, 0, 0, 0 give 130. Non-numeric text is blanked, which re-raises the event, so the
        ' next line zeroes the slot.
        If IsNumeric(P5_T331.Text) = False Then P5_T331.Text = "" Else P5_T1(1) = P5_T331.Text : P5_T33.Text = 100 + P5_T1(1) + P5_T1(2) + P5_T1(3) + P5_T1(4) + P5_T1(5)
        If P5_T331.Text = Nothing Then P5_T1(1) = 0 : P5_T33.Text = 100 + P5_T1(1) + P5_T1(2) + P5_T1(3) + P5_T1(4) + P5_T1(5) : Exit Sub
        ' Int truncates, so "0.5" or "00" turns the box to 0 and the slot to 0. Negative numbers
        ' pass and lower the total, so −5 alone gives 95.
        If Int(P5_T331.Text) = 0 Then P5_T1(1) = 0 : P5_T331.Text = 0 : P5_T33.Text = 100 + P5_T1(1) + P5_T1(2) + P5_T1(3) + P5_T1(4) + P5_T1(5) : Exit Sub
    End Sub
    Sub P5_T332_TextChanged(sender As Object, e As EventArgs) Handles P5_T332.TextChanged
        ' This is the same rule as P5_T331, for slot 2 of P5_T1.
        If IsNumeric(P5_T332.Text) = False Then P5_T332.Text = "" Else P5_T1(2) = P5_T332.Text : P5_T33.Text = 100 + P5_T1(1) + P5_T1(2) + P5_T1(3) + P5_T1(4) + P5_T1(5)
        If P5_T332.Text = Nothing Then P5_T1(2) = 0 : P5_T33.Text = 100 + P5_T1(1) + P5_T1(2) + P5_T1(3) + P5_T1(4) + P5_T1(5) : Exit Sub
        If Int(P5_T332.Text) = 0 Then P5_T1(2) = 0 : P5_T332.Text = 0 : P5_T33.Text = 100 + P5_T1(1) + P5_T1(2) + P5_T1(3) + P5_T1(4) + P5_T1(5) : Exit Sub
    End Sub
    Private Sub ReleaseObject(obj As Object)
        ' This lowers the COM wrapper's reference count. A failure is shown in a message box
        ' instead of being rethrown, and a full garbage collection runs in every case.
        Try
            Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
            MessageBox.Show("Exception Occured while releasing object " + ex.ToString())
        Finally
            GC.Collect()
        End Try
    End Sub
    Sub P5_T333_TextChanged(sender As Object, e As EventArgs) Handles P5_T333.TextChanged
        ' This is the same rule as P5_T331, for slot 3 of P5_T1.
        If IsNumeric(P5_T333.Text) = False Then P5_T333.Text = "" Else P5_T1(3) = P5_T333.Text : P5_T33.Text = 100 + P5_T1(1) + P5_T1(2) + P5_T1(3) + P5_T1(4) + P5_T1(5)
        If P5_T333.Text = Nothing Then P5_T1(3) = 0 : P5_T33.Text = 100 + P5_T1(1) + P5_T1(2) + P5_T1(3) + P5_T1(4) + P5_T1(5) : Exit Sub
        If Int(P5_T333.Text) = 0 Then P5_T1(3) = 0 : P5_T333.Text = 0 : P5_T33.Text = 100 + P5_T1(1) + P5_T1(2) + P5_T1(3) + P5_T1(4) + P5_T1(5) : Exit Sub
    End Sub
End Class
