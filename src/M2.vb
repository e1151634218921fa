''' <summary>
''' Loads doll, equipment and level-experience tables from "&gt;"-delimited text files in the data
''' folder under the current directory (read with code page 949) into public module arrays. It also
''' fills the skill and core tables with fixed values in code. The insert routines then copy these
''' arrays into grids on form F1, so P3_Info and P5_info must run before the routines that read
''' their arrays. 작전보고서 turns a current and a target level into a count of 3000-exp units needed. 행
''' is a row counter shared by the P5 grid routines, each of which resets it.
''' </summary>
Module M2

    Public 행 As Byte 'DataGridView에 쓰는데 사용

    '■■■■■■■■■■■■■■■■ 프로그램 1 Info ■■■■■■■■■■■■■■■■■■
    Public total_doll As Integer '배열에 필요, total_doll 수만큼 인형테이블렌더링
    Public total_equipment As Integer '배열에 필요, total_equipment 수만큼 장비테이블렌더링

    ''' <summary>
    ''' 130 rows, indexed 0 to total_doll. DOLL_INSERT matches columns 0 and 1 against the filter
    ''' boxes and shows columns 2 to 4.
    ''' </summary>
    Public Doll(129, 4) As String
    ''' <summary>
    ''' 57 rows. Column 0 is the key matched against P3_T22, and columns 1 and 2 are shown.
    ''' </summary>
    Public Equip(56, 2) As String

    '■■■■■■■■■■■■■■■■ 프로그램 2 Info ■■■■■■■■■■■■■■■■■■
    Public Skill(8, 3) As String '9개 x 4개

    ''▽상세▽
    Public Lv_exp(100) As Integer '100개
    ''' <summary>
    ''' Index 2 holds the number of 3000-exp units, rounded up.
    ''' </summary>
    Public exp_doll(2) As Integer '3개 Current, Remain, needDoll
    Public doll_card(3, 1) As String 'card
    Public doll_core(3, 1) As String
    Public Sub P3_Info()
        total_doll = 129

        Dim fileName As String = IO.Directory.GetCurrentDirectory + "\data\data_doll.txt"
        ' Holds (129+1)*6+1 = 781 fields. Only 5 columns of 130 are read back, and a file with
        ' more than 781 fields throws on the store below.
        Dim arr(((total_doll + 1) * 6)) As String '0부터 총갯수 
        Dim idx As Integer
        Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(fileName, Text.Encoding.GetEncoding(949))
            MyReader.TextFieldType = FileIO.FieldType.Delimited
            MyReader.SetDelimiters(">")
            idx = 0
            While Not MyReader.EndOfData
                Dim currentRow As String() = MyReader.ReadFields() 'textfield 배열
                For Each currentField In currentRow
                    ' Fields from every line are appended in one running sequence, so line breaks
                    ' don't matter. The file is column-major: the first 130 fields are column 0,
                    ' the next 130 are column 1, and so on.
                    arr(idx) = currentField
                    idx = idx + 1
                Next
            End While
        End Using
        For i As Integer = 0 To total_doll Step +1
            Doll(i, 0) = arr(i)
            ' Example: for i = 3, column 1 reads arr(130 + 3) = arr(133).
            Doll(i, 1) = arr(((total_doll + 1) * 1) + i)
            Doll(i, 2) = arr(((total_doll + 1) * 2) + i)
            Doll(i, 3) = arr(((total_doll + 1) * 3) + i)
            Doll(i, 4) = arr(((total_doll + 1) * 4) + i)
        Next

        '------2번
        Dim fileName2 As String = IO.Directory.GetCurrentDirectory + "\data\data_equipment.txt"
        total_equipment = 56 '직접 배열만큼 직접입력
        ' Holds 57*4+1 = 229 fields, of which three columns of 57 are read back.
        Dim arr2(((total_equipment + 1) * 4)) As String '0부터 총갯수 

        Using MyReader2 As New Microsoft.VisualBasic.FileIO.TextFieldParser(fileName2, Text.Encoding.GetEncoding(949))
            MyReader2.TextFieldType = FileIO.FieldType.Delimited
            MyReader2.SetDelimiters(">")
            idx = 0
            While Not MyReader2.EndOfData
                Dim currentRow2 As String() = MyReader2.ReadFields() 'textfield 배열
                For Each currentField As String In currentRow2
                    arr2(idx) = currentField
                    idx = idx + 1
                Next
            End While
        End Using

        For i As Integer = 0 To total_equipment Step +1
            Equip(i, 0) = arr2(i)
            Equip(i, 1) = arr2(((total_equipment + 1) * 1) + i)
            Equip(i, 2) = arr2(((total_equipment + 1) * 2) + i)
        Next

    End Sub
    Public Sub P5_info()

        '====스킬레벨 정보====
        Skill(0, 0) = "1→2"
        Skill(1, 0) = "2→3"
        Skill(2, 0) = "3→4"
        Skill(3, 0) = "4→5"
        Skill(4, 0) = "5→6"
        Skill(5, 0) = "6→7"
        Skill(6, 0) = "7→8"
        Skill(7, 0) = "8→9"
        Skill(8, 0) = "9→10"
        Skill(0, 1) = "초급"
        Skill(1, 1) = "초급"
        Skill(2, 1) = "초급"
        Skill(3, 1) = "중급"
        Skill(4, 1) = "중급"
        Skill(5, 1) = "중급"
        Skill(6, 1) = "중급"
        Skill(7, 1) = "고급"
        Skill(8, 1) = "고급"
        Skill(0, 2) = "100개"
        Skill(1, 2) = "200개"
        Skill(2, 2) = "300개"
        Skill(3, 2) = "120개"
        Skill(4, 2) = "200개"
        Skill(5, 2) = "300개"
        Skill(6, 2) = "400개"
        Skill(7, 2) = "200개"
        Skill(8, 2) = "300개"
        ' Skill is a String array, so these numbers are stored as text.
        Skill(0, 3) = 1
        Skill(1, 3) = 2
        Skill(2, 3) = 3
        Skill(3, 3) = 4
        Skill(4, 3) = 6
        Skill(5, 3) = 9
        Skill(6, 3) = 12
        Skill(7, 3) = 18
        Skill(8, 3) = 24

        '====코어강화정보====
        doll_card(0, 0) = "2 / 10"
        doll_card(1, 0) = "3 / 30"
        doll_card(2, 0) = "4 / 70"
        doll_card(3, 0) = "5 / 90"
        doll_card(0, 1) = 1
        doll_card(1, 1) = 1
        doll_card(2, 1) = 2
        doll_card(3, 1) = 3
        doll_core(0, 0) = "★★"
        doll_core(1, 0) = "★★★"
        doll_core(2, 0) = "★★★★"
        doll_core(3, 0) = "★★★★★"
        doll_core(0, 1) = 1
        doll_core(1, 1) = 3
        doll_core(2, 1) = 9
        doll_core(3, 1) = 15

        '=================휴식===================
        'https://stackoverflow.com/questions/6741381/reading-file-from-txt-and-putting-into-an-array

        Dim fileName3 As String = IO.Directory.GetCurrentDirectory + "\data\data_exp.txt"
        ' Fields are stored from index 1, so at most 100 fit. Level n's value ends up in arr3(n).
        Dim arr3(100) As String
        Dim i As Integer

        Using MyReader3 As New Microsoft.VisualBasic.FileIO.TextFieldParser(fileName3, Text.Encoding.GetEncoding(949))
            MyReader3.TextFieldType = FileIO.FieldType.Delimited
            MyReader3.SetDelimiters(">")
            i = 1 '0대신 1부터
            While Not MyReader3.EndOfData
                Dim currentRow3 As String() = MyReader3.ReadFields() 'textfield 배열
                For Each currentField As String In currentRow3
                    arr3(i) = currentField
                    i = i + 1
                Next
            End While
        End Using

        For i = 1 To 100 Step +1 '0대신 1부터
            Lv_exp(i) = arr3(i)
        Next


    End Sub

    '■■■■■■■■■■■■■■■■ 프로그램 1 Grid ■■■■■■■■■■■■■■■■■■
    Public Sub DOLL_INSERT()
        ' The grid is cleared and rebuilt on each call. idx is a Byte, which is enough because
        ' there are at most 130 rows.
        F1.P3_DG1.Rows.Clear()


        Dim idx As Byte = 0
        For i As Integer = 0 To total_doll
            ' Both boxes must equal the row's columns 0 and 1 exactly. If both boxes are empty,
            ' every row is shown. If only one is filled, the empty one must match an empty column.
            If (F1.P3_T11.Text = Doll(i, 0)) And (F1.P3_T12.Text = Doll(i, 1)) Then
                '대입한다.
                F1.P3_DG1.Rows.Insert(idx, Doll(i, 2), Doll(i, 3), Doll(i, 4))
                idx = idx + 1 '3번 대입한 후 조건에 맞게 대입
            ElseIf (F1.P3_T11.Text = "" And F1.P3_T12.Text = "") Then
                F1.P3_DG1.Rows.Insert(idx, Doll(i, 2), Doll(i, 3), Doll(i, 4))
                idx = idx + 1
            End If
        Next

    End Sub
    Public Sub Equip_INSERT()
        F1.P3_DG2.Rows.Clear()


        Dim idx As Byte = 0

        For i As Integer = 0 To total_equipment
            ' A row is shown when P3_T22 equals its key, or for every row when the box is empty.
            If F1.P3_T22.Text = Equip(i, 0) Then
                '대입한다.
                F1.P3_DG2.Rows.Insert(idx, Equip(i, 1), Equip(i, 2))
                idx = idx + 1 '3번 대입한 후 조건에 맞게 대입
            ElseIf (F1.P3_T22.Text = "") Then
                F1.P3_DG2.Rows.Insert(idx, Equip(i, 1), Equip(i, 2))
                idx = idx + 1
            End If
        Next

    End Sub
    '■■■■■■■■■■■■■■■■ 프로그램 2 Grid ■■■■■■■■■■■■■■■■■■
    Public Sub Skill_INSERT()
        행 = 0
        ' Rows are not cleared first, so each call adds nine more rows after the existing ones.
        For i As Integer = 0 To 8
            F1.P5_DG2.Rows.Insert(행, Skill(i, 0), Skill(i, 1), Skill(i, 2), Skill(i, 3))
            행 = 행 + 1
        Next
        ' Sizes the grid to (row count + 1 for the header) header-heights plus 1 pixel. This fits
        ' the rows without scrolling while rows stay as tall as the header.
        F1.P5_DG2.Height = (F1.P5_DG2.Rows.Count + 1) * F1.P5_DG2.ColumnHeadersHeight + 1
        F1.P5_DG2.Width = F1.P5_DG2.Columns(0).Width + F1.P5_DG2.Columns(1).Width + F1.P5_DG2.Columns(2).Width + F1.P5_DG2.Columns(3).Width + 1


    End Sub

    Public Sub Core_INSERT()
        행 = 0
        For i As Integer = 0 To 3
            F1.P5_DG11.Rows.Insert(행, doll_card(i, 0), doll_card(i, 1))
            F1.P5_DG12.Rows.Insert(행, doll_core(i, 0), doll_core(i, 1))
            행 = 행 + 1
        Next

        F1.P5_DG11.Height = (F1.P5_DG11.Rows.Count + 1) * F1.P5_DG11.ColumnHeadersHeight + 3
        F1.P5_DG11.Width = F1.P5_DG11.Columns(0).Width + F1.P5_DG11.Columns(1).Width + 1
        F1.P5_DG12.Width = F1.P5_DG12.Columns(0).Width + F1.P5_DG12.Columns(1).Width + 1
        ' Splits the group box's spare width into three equal gaps. Example: box 400, grids 120
        ' and 100 gives gaps of 60, so DG11 sits at 60 and DG12 at 120 + 60*2 = 240.
        F1.P5_DG11.Left = (F1.P5_GR1.Width - (F1.P5_DG11.Width + F1.P5_DG12.Width)) / 3
        F1.P5_DG11.Top = (F1.P5_GR1.Height - F1.P5_DG11.Height) / 2

        F1.P5_DG12.Height = (F1.P5_DG12.Rows.Count + 1) * F1.P5_DG12.ColumnHeadersHeight + 3
        F1.P5_DG12.Left = F1.P5_DG11.Width + F1.P5_DG11.Location.X * 2
        ' Uses DG11's height because both grids hold four rows and get the same height.
        F1.P5_DG12.Top = (F1.P5_GR1.Height - F1.P5_DG11.Height) / 2

    End Sub

    '■■■■■■■■■■■■■■■■ 프로그램 2 Click ■■■■■■■■■■■■■■■■■■
    Public Sub 작전보고서()
        ' Empty boxes default to level 1, 0 exp and target level 100, so the lookups below always
        ' get an index; exp that is not a number counts as 0.
        If F1.P5_T11.Text = Nothing Then
            F1.P5_T11.Text = 1
        End If
        If IsNumeric(F1.P5_T13.Text) = False Then
            F1.P5_T13.Text = 0
        End If
        If F1.P5_T12.Text = Nothing Then
            F1.P5_T12.Text = 100
        End If
        ' The text boxes are converted implicitly to an Integer index and a number. Example: level
        ' 10 with 500 exp gives Lv_exp(10) + 500.
        exp_doll(0) = Lv_exp(F1.P5_T11.Text) + F1.P5_T13.Text '현재exp(Current)
        exp_doll(1) = Lv_exp(F1.P5_T12.Text) - exp_doll(0) '남은exp(Remain)
        ' Example: 7000 remaining gives 7000/3000 = 2.33, which rounds up to 3 units. If the
        ' target is already passed, the remainder is negative and the count is 0 or negative.
        exp_doll(2) = Math.Ceiling(exp_doll(1) / 3000)
        F1.P5_T14.Text = exp_doll(2)
        ' Shows the surplus exp past the target. Example: current 1000 and target 8000 give 3
        ' units, 1000 + 9000 = 10000, and a surplus of 2000.
        F1.P5_T15.Text = -(Lv_exp(F1.P5_T12.Text) - (exp_doll(0) + exp_doll(2) * 3000))
    End Sub

End Module
