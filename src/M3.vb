' Loads three tables of entries (general, emergency and night) and filters them into the rows of
' F1's P4_DG1. Each loader puts an h:mm time text in slot 0 of its array. It then reads a
' '>'-delimited file from the data folder under the current directory and spreads seven attributes
' into slots 1 to 7. AO_Recommand derives slots 8 and 9 from those attributes, so the loaders must
' run before it. It reads checkbox states and filter boxes, keeps only entries that pass every
' test, and lists them in table order.
Option Explicit On

Module M3
    ''' <summary>
    ''' The first index is X and the second is Y. In the last index, slot 0 holds the time text,
    ''' slots 1 to 7 the file attributes, and slots 8 and 9 the derived values. As Object applies to
    ''' all three arrays, so the file text is combined with numbers by late binding.
    ''' </summary>
    Public AO_G(8, 6, 9), AO_E(8, 4, 9), AO_N(8, 4, 9) As Object
    ''' <summary>
    ''' Per-entry flag in AO_Recommand, reset before each entry. It is 0 when the entry is kept and
    ''' 1 once any filter test fails.
    ''' </summary>
    Public AO_G_Conditon, AO_E_Conditon, AO_N_Conditon As Byte
    ''' <summary>
    ''' Entry counts per table. They also set the block length used to split each file's flat field
    ''' list into attributes.
    ''' </summary>
    Public total_AO_G, total_AO_E, total_AO_N As Byte
    ''' <summary>
    ''' Raw CheckState values. P4_CB_CK selects X rows 0 to 8 across all three tables, and P4_CB_CK2
    ''' selects the general, emergency and night tables.
    ''' </summary>
    Public P4_CB_CK(8), P4_CB_CK2(2) As Object
    Public Sub Info_Auto_Oper_General()
        AO_G(0, 1, 0) = "2:00"
        AO_G(0, 2, 0) = "4:00"
        AO_G(0, 3, 0) = "6:00"
        AO_G(0, 4, 0) = "8:00"

        AO_G(1, 1, 0) = "0:01"
        AO_G(1, 2, 0) = "0:10"
        AO_G(1, 3, 0) = "0:20"
        AO_G(1, 4, 0) = "0:30"
        AO_G(1, 5, 0) = "0:40"
        AO_G(1, 6, 0) = "1:00"

        AO_G(2, 1, 0) = "0:30"
        AO_G(2, 2, 0) = "0:35"
        AO_G(2, 3, 0) = "0:55"
        AO_G(2, 4, 0) = "1:00"
        AO_G(2, 5, 0) = "1:20"
        AO_G(2, 6, 0) = "1:40"

        AO_G(3, 1, 0) = "0:50"
        AO_G(3, 2, 0) = "1:20"
        AO_G(3, 3, 0) = "1:10"
        AO_G(3, 4, 0) = "1:40"
        AO_G(3, 5, 0) = "1:50"
        AO_G(3, 6, 0) = "3:00"

        AO_G(4, 1, 0) = "1:00"
        AO_G(4, 2, 0) = "1:40"
        AO_G(4, 3, 0) = "1:55"
        AO_G(4, 4, 0) = "2:00"
        AO_G(4, 5, 0) = "2:50"
        AO_G(4, 6, 0) = "3:30"

        AO_G(5, 1, 0) = "3:00"
        AO_G(5, 2, 0) = "1:15"
        AO_G(5, 3, 0) = "3:30"
        AO_G(5, 4, 0) = "2:30"
        AO_G(5, 5, 0) = "3:00"
        AO_G(5, 6, 0) = "4:00"

        AO_G(6, 1, 0) = "3:00"
        AO_G(6, 2, 0) = "3:00"
        AO_G(6, 3, 0) = "3:10"
        AO_G(6, 4, 0) = "3:20"
        AO_G(6, 5, 0) = "3:30"
        AO_G(6, 6, 0) = "6:00"
        AO_G(7, 1, 0) = "1:40"
        AO_G(7, 2, 0) = "1:55"
        AO_G(7, 3, 0) = "2:40"
        AO_G(7, 4, 0) = "3:20"
        AO_G(7, 5, 0) = "3:00"
        AO_G(7, 6, 0) = "4:30"

        AO_G(8, 1, 0) = "2:00"
        AO_G(8, 2, 0) = "2:10"
        AO_G(8, 3, 0) = "2:20"
        AO_G(8, 4, 0) = "2:30"
        AO_G(8, 5, 0) = "2:40"
        AO_G(8, 6, 0) = "5:00"

        Dim filename As String
        ' The path is resolved against the current working directory, so the data folder must sit
        ' there.
        filename = System.IO.Directory.GetCurrentDirectory() & "\data\data_ao_g.txt"
        ' 52 entries: 4 for X 0 plus 6 for each of X 1 to 8.
        total_AO_G = 52

        ' Holds every field in reading order, with line breaks ignored. There is room for
        ' total_AO_G * 8 + 1 fields, so a longer file would run past the end.
        Dim data(total_AO_G * 8) As String
        Dim ii As Integer
        ' Opened without an explicit encoding, unlike the emergency and night files, which use
        ' code page 949.
        Using parser As New FileIO.TextFieldParser(filename)
            parser.TextFieldType = FileIO.FieldType.Delimited
            parser.SetDelimiters(">")
            ii = 0
            While Not parser.EndOfData
                Dim field As String
                Dim fields As String() = parser.ReadFields()
                ' Fields from all lines are appended to one flat list, so only the overall field
                ' order matters.
                For Each field In fields
                    data(ii) = field
                    ii = ii + 1
                Next
            End While
        End Using

        ' The file is attribute-major: the first 52 fields are attribute 1 of each entry in
        ' X-then-Y order, the next 52 attribute 2, and so on, and only seven of the eight blocks
        ' are read. For example X 1, Y 1 is entry 4, so its attribute 2 is data(52 + 4) =
        ' data(56).
        ii = 0
        ' X and Y are the module-level fields declared further down, shared with AO_Recommand.
        For X = 0 To 8
            For Y = 1 To 6
                ' Skipping X 0 with Y 5 or 6 keeps ii in step with the file, which has no entries
                ' for those cells.
                If Not (X = 0 And Y > 4) Then
                    AO_G(X, Y, 1) = data(ii)
                    AO_G(X, Y, 2) = data(total_AO_G * 1 + ii) ''연속
                    AO_G(X, Y, 3) = data(total_AO_G * 2 + ii) ''부대
                    AO_G(X, Y, 4) = data(total_AO_G * 3 + ii) ''전투력
                    AO_G(X, Y, 5) = data(total_AO_G * 4 + ii) ''경험치
                    AO_G(X, Y, 6) = data(total_AO_G * 5 + ii) ''전술 포인트
                    AO_G(X, Y, 7) = data(total_AO_G * 6 + ii) ''드랍 확률
                    ii = ii + 1
                End If
            Next
        Next

    End Sub
    Public Sub Info_Auto_Oper_Emergency()

        AO_E(1, 1, 0) = "0:40"
        AO_E(1, 2, 0) = "0:45"
        AO_E(1, 3, 0) = "1:00"
        AO_E(1, 4, 0) = "1:40"

        AO_E(2, 1, 0) = "1:10"
        AO_E(2, 2, 0) = "1:30"
        AO_E(2, 3, 0) = "1:40"
        AO_E(2, 4, 0) = "3:00"

        AO_E(3, 1, 0) = "2:00"
        AO_E(3, 2, 0) = "2:10"
        AO_E(3, 3, 0) = "2:30"
        AO_E(3, 4, 0) = "3:30"

        AO_E(4, 1, 0) = "2:00"
        AO_E(4, 2, 0) = "2:30"
        AO_E(4, 3, 0) = "2:40"
        AO_E(4, 4, 0) = "4:00"

        AO_E(5, 1, 0) = "4:30"
        AO_E(5, 2, 0) = "3:00"
        AO_E(5, 3, 0) = "5:00"
        AO_E(5, 4, 0) = "5:30"

        AO_E(6, 1, 0) = "3:20"
        AO_E(6, 2, 0) = "4:00"
        AO_E(6, 3, 0) = "4:30"
        AO_E(6, 4, 0) = "6:30"

        AO_E(7, 1, 0) = "2:50"
        AO_E(7, 2, 0) = "4:10"
        AO_E(7, 3, 0) = "4:30"
        AO_E(7, 4, 0) = "7:00"

        AO_E(8, 1, 0) = "3:10"
        AO_E(8, 2, 0) = "3:30"
        AO_E(8, 3, 0) = "4:20"
        AO_E(8, 4, 0) = "6:00"

        Dim filename As String
        filename = System.IO.Directory.GetCurrentDirectory() & "\data\data_ao_e.txt"
        ' 32 entries: X 1 to 8 by Y 1 to 4. X 0 of AO_E stays empty.
        total_AO_E = 32

        Dim data(total_AO_E * 8) As String
        Dim ii As Integer
        Using parser As New FileIO.TextFieldParser(filename, System.Text.Encoding.GetEncoding(949))
            parser.TextFieldType = FileIO.FieldType.Delimited
            parser.SetDelimiters(">")
            ii = 0
            While Not parser.EndOfData
                Dim field As String
                Dim fields As String() = parser.ReadFields()
                For Each field In fields
                    data(ii) = field
                    ii = ii + 1
                Next
            End While
        End Using

        ' Same attribute-major layout with blocks of 32. For example X 2, Y 1 is entry 4, so its
        ' attribute 7 is data(32 * 6 + 4) = data(196).
        ii = 0
        For X = 1 To 8
            For Y = 1 To 4
                AO_E(X, Y, 1) = data(ii)
                AO_E(X, Y, 2) = data(total_AO_E * 1 + ii) ''연속
                AO_E(X, Y, 3) = data(total_AO_E * 2 + ii) ''부대
                AO_E(X, Y, 4) = data(total_AO_E * 3 + ii) ''전투력
                AO_E(X, Y, 5) = data(total_AO_E * 4 + ii) ''경험치
                AO_E(X, Y, 6) = data(total_AO_E * 5 + ii) ''전술 포인트
                AO_E(X, Y, 7) = data(total_AO_E * 6 + ii) ''드랍 확률
                ii = ii + 1
            Next
        Next
    End Sub
    Public Sub Info_Auto_Oper_Night()

        AO_N(1, 1, 0) = "1:00"
        AO_N(1, 2, 0) = "1:40"
        AO_N(1, 3, 0) = "2:00"
        AO_N(1, 4, 0) = "3:00"

        AO_N(2, 1, 0) = "2:15"
        AO_N(2, 2, 0) = "2:30"
        AO_N(2, 3, 0) = "3:00"
        AO_N(2, 4, 0) = "3:30"

        AO_N(3, 1, 0) = "3:00"
        AO_N(3, 2, 0) = "4:00"
        AO_N(3, 3, 0) = "4:30"
        AO_N(3, 4, 0) = "5:00"

        AO_N(4, 1, 0) = "3:20"
        AO_N(4, 2, 0) = "2:50"
        AO_N(4, 3, 0) = "3:30"
        AO_N(4, 4, 0) = "5:30"

        AO_N(5, 1, 0) = "4:40"
        AO_N(5, 2, 0) = "5:00"
        AO_N(5, 3, 0) = "5:30"
        AO_N(5, 4, 0) = "5:40"

        AO_N(6, 1, 0) = "5:40"
        AO_N(6, 2, 0) = "4:30"
        AO_N(6, 3, 0) = "6:30"
        AO_N(6, 4, 0) = "8:00"


        Dim filename As String
        filename = System.IO.Directory.GetCurrentDirectory() & "\data\data_ao_n.txt"
        ' 24 entries: X 1 to 6 by Y 1 to 4. X 0, 7 and 8 of AO_N stay empty.
        total_AO_N = 24

        Dim data(total_AO_N * 8) As String
        Dim ii As Integer
        Using parser As New FileIO.TextFieldParser(filename, System.Text.Encoding.GetEncoding(949))
            parser.TextFieldType = FileIO.FieldType.Delimited
            parser.SetDelimiters(">")
            ii = 0
            While Not parser.EndOfData
                Dim field As String
                Dim fields As String() = parser.ReadFields()
                For Each field In fields
                    data(ii) = field
                    ii = ii + 1
                Next
            End While
        End Using

        ' Blocks of 24. For example X 6, Y 4 is the last entry, 23, so its attribute 7 is data(24
        ' * 6 + 23) = data(167).
        ii = 0
        For X = 1 To 6
            For Y = 1 To 4
                AO_N(X, Y, 1) = data(ii)
                AO_N(X, Y, 2) = data(total_AO_N * 1 + ii) ''연속
                AO_N(X, Y, 3) = data(total_AO_N * 2 + ii) ''부대
                AO_N(X, Y, 4) = data(total_AO_N * 3 + ii) ''전투력
                AO_N(X, Y, 5) = data(total_AO_N * 4 + ii) ''경험치
                AO_N(X, Y, 6) = data(total_AO_N * 5 + ii) ''전술 포인트
                AO_N(X, Y, 7) = data(total_AO_N * 6 + ii) ''드랍 확률
                ii = ii + 1
            Next
        Next
    End Sub
    ''' <summary>
    ''' Loop indices shared by every sub in the module. A is the next grid row position in
    ''' AO_Recommand.
    ''' </summary>
    Private X, Y As Integer
    Private A As Byte
    ''' <summary>
    ''' Rebuilds the grid list on each call from the current checkbox and filter state, using the
    ''' attributes the loaders stored.
    ''' </summary>
    Public Sub AO_Recommand()
        ' These are later compared with 1, so only Checked (1) selects a row or table. Unchecked
        ' (0) and Indeterminate (2) do not.
        P4_CB_CK(0) = F1.P4_CB0.CheckState
        P4_CB_CK(1) = F1.P4_CB1.CheckState
        P4_CB_CK(2) = F1.P4_CB2.CheckState
        P4_CB_CK(3) = F1.P4_CB3.CheckState
        P4_CB_CK(4) = F1.P4_CB4.CheckState
        P4_CB_CK(5) = F1.P4_CB5.CheckState
        P4_CB_CK(6) = F1.P4_CB6.CheckState
        P4_CB_CK(7) = F1.P4_CB7.CheckState
        P4_CB_CK(8) = F1.P4_CB8.CheckState

        P4_CB_CK2(0) = F1.P4_CB21.CheckState
        P4_CB_CK2(1) = F1.P4_CB22.CheckState
        P4_CB_CK2(2) = F1.P4_CB23.CheckState

        ' VB's string = treats Nothing as an empty string, so an empty box receives its default:
        ' hours 0 to 8, unit 2, P4_CB_oa 22000, drop 4 and exp 0.
        If F1.P4_CB_H_min.Text = Nothing Then F1.P4_CB_H_min.Text = 0
        If F1.P4_CB_H_max.Text = Nothing Then F1.P4_CB_H_max.Text = 8
        If F1.P4_CB_unit.Text = Nothing Then F1.P4_CB_unit.Text = 2
        If F1.P4_CB_oa.Text = Nothing Then F1.P4_CB_oa.Text = 22000
        If F1.P4_CB_drop.Text = Nothing Then F1.P4_CB_drop.Text = 4
        If F1.P4_CB_exp.Text = Nothing Then F1.P4_CB_exp.Text = 0
        ' When the minimum text compares greater than the maximum text, the maximum falls back to
        ' 8.
        If F1.P4_CB_H_min.Text > F1.P4_CB_H_max.Text Then F1.P4_CB_H_max.Text = 8

        If F1.P4_DG1.Rows.Count > 0 Then
            F1.P4_DG1.Rows.Clear()
        End If

        ' The grid holds at most 52 + 32 + 24 = 108 rows, so the Byte counter never overflows.
        A = 0
        If P4_CB_CK2(0) = 1 Then
            For X = 0 To 8
                If P4_CB_CK(X) = 1 Then
                    For Y = 1 To 6
                        If Not (X = 0 And Y > 4) Then
                            AO_G_Conditon = 0
                            ' Slot 8 is attribute 4 times 10 divided by attribute 3. Slot 9 turns
                            ' that into a per-hour rate, because attribute 1 is in minutes (it is
                            ' checked against hours times 60). Example: 300, 3 and 120 give 1000,
                            ' then Int(1000 / 120 * 60) = 500.
                            AO_G(X, Y, 8) = AO_G(X, Y, 4) * 10 / AO_G(X, Y, 3)
                            AO_G(X, Y, 9) = Int(AO_G(X, Y, 8) / AO_G(X, Y, 1) * 60)
                            ' The ElseIf chain stops at the first failed test, and any failure
                            ' rejects the entry. An entry passes when attribute 2 is below
                            ' P4_CB_oa + 1, attribute 7 is at least P4_CB_drop, slot 9 is at least
                            ' P4_CB_exp, attribute 1 lies between the hour bounds times 60, and
                            ' attribute 3 is at most P4_CB_unit. CDbl throws on non-numeric box
                            ' text.
                            If (Not (CDbl(F1.P4_CB_oa.Text) + 1 > AO_G(X, Y, 2))) Then
                                AO_G_Conditon = 1
                            ElseIf (Not (CDbl(F1.P4_CB_drop.Text) <= AO_G(X, Y, 7))) Then
                                AO_G_Conditon = 1
                            ElseIf (Not (F1.P4_CB_exp.Text <= AO_G(X, Y, 9))) Then
                                AO_G_Conditon = 1
                            ElseIf (Not (CDbl(F1.P4_CB_H_min.Text) * 60 <= AO_G(X, Y, 1))) Then
                                AO_G_Conditon = 1
                            ElseIf (Not (CDbl(F1.P4_CB_H_max.Text) * 60 >= AO_G(X, Y, 1))) Then
                                AO_G_Conditon = 1
                            ElseIf (Not (CDbl(F1.P4_CB_unit.Text) >= AO_G(X, Y, 3))) Then
                                AO_G_Conditon = 1
                            End If
                            If AO_G_Conditon = 0 Then
                                ' The label is the table letter plus X and Y, such as G1-3. The
                                ' cells are the time text, attributes 2 and 3, slots 8 and 9, then
                                ' attributes 5 to 7. Inserting at A appends rows in loop order.
                                F1.P4_DG1.Rows.Insert(A, "G" & X & "-" & Y, AO_G(X, Y, 0), AO_G(X, Y, 2), AO_G(X, Y, 3), AO_G(X, Y, 8), AO_G(X, Y, 9), AO_G(X, Y, 5), AO_G(X, Y, 6), AO_G(X, Y, 7))
                                A = A + 1
                            End If
                        End If
                    Next
                End If
            Next
        End If
        ' Same tests for the emergency table. X starts at 1, so P4_CB_CK(0) only affects the
        ' general table.
        If P4_CB_CK2(1) = 1 Then
            For X = 1 To 8
                If P4_CB_CK(X) = 1 Then
                    For Y = 1 To 4
                        AO_E_Conditon = 0
                        ' Same derivation as the general table. An entry with attribute 4 of 200,
                        ' attribute 3 of 4 and attribute 1 of 60 gets 500 and 500.
                        AO_E(X, Y, 8) = AO_E(X, Y, 4) * 10 / AO_E(X, Y, 3)
                        AO_E(X, Y, 9) = Int(AO_E(X, Y, 8) / AO_E(X, Y, 1) * 60)
                        If (Not (CDbl(F1.P4_CB_oa.Text) + 1 > AO_E(X, Y, 2))) Then
                            AO_E_Conditon = 1
                        ElseIf (Not (CDbl(F1.P4_CB_drop.Text) <= AO_E(X, Y, 7))) Then
                            AO_E_Conditon = 1
                        ElseIf (Not (F1.P4_CB_exp.Text <= AO_E(X, Y, 9))) Then
                            AO_E_Conditon = 1
                        ElseIf (Not (CDbl(F1.P4_CB_H_min.Text) * 60 <= AO_E(X, Y, 1))) Then
                            AO_E_Conditon = 1
                        ElseIf (Not (CDbl(F1.P4_CB_H_max.Text) * 60 >= AO_E(X, Y, 1))) Then
                            AO_E_Conditon = 1
                        ElseIf (Not (CDbl(F1.P4_CB_unit.Text) >= AO_E(X, Y, 3))) Then
                            AO_E_Conditon = 1
                        End If
                        If AO_E_Conditon = 0 Then
                            F1.P4_DG1.Rows.Insert(A, "E" & X & "-" & Y, AO_E(X, Y, 0), AO_E(X, Y, 2), AO_E(X, Y, 3), AO_E(X, Y, 8), AO_E(X, Y, 9), AO_E(X, Y, 5), AO_E(X, Y, 6), AO_E(X, Y, 7))
                            A = A + 1
                        End If
                    Next
                End If
            Next
        End If
        ' The night table only has X 1 to 6, so P4_CB_CK(7) and P4_CB_CK(8) never select night
        ' entries.
        If P4_CB_CK2(2) = 1 Then
            For X = 1 To 6
                If P4_CB_CK(X) = 1 Then
                    For Y = 1 To 4
                        AO_N_Conditon = 0
                        AO_N(X, Y, 8) = AO_N(X, Y, 4) * 10 / AO_N(X, Y, 3)
                        AO_N(X, Y, 9) = Int(AO_N(X, Y, 8) / AO_N(X, Y, 1) * 60)
                        If (Not (CDbl(F1.P4_CB_oa.Text) + 1 > AO_N(X, Y, 2))) Then
                            AO_N_Conditon = 1
                        ElseIf (Not (CDbl(F1.P4_CB_drop.Text) <= AO_N(X, Y, 7))) Then
                            AO_N_Conditon = 1
                        ElseIf (Not (F1.P4_CB_exp.Text <= AO_N(X, Y, 9))) Then
                            AO_N_Conditon = 1
                        ElseIf (Not (CDbl(F1.P4_CB_H_min.Text) * 60 <= AO_N(X, Y, 1))) Then
                            AO_N_Conditon = 1
                        ElseIf (Not (CDbl(F1.P4_CB_H_max.Text) * 60 >= AO_N(X, Y, 1))) Then
                            AO_N_Conditon = 1
                        ElseIf (Not (CDbl(F1.P4_CB_unit.Text) >= AO_N(X, Y, 3))) Then
                            AO_N_Conditon = 1
                        End If
                        If AO_N_Conditon = 0 Then
                            ' Night rows carry the N prefix and continue from the position A
                            ' reached after the earlier tables.
                            F1.P4_DG1.Rows.Insert(A, "N" & X & "-" & Y, AO_N(X, Y, 0), AO_N(X, Y, 2), AO_N(X, Y, 3), AO_N(X, Y, 8), AO_N(X, Y, 9), AO_N(X, Y, 5), AO_N(X, Y, 6), AO_N(X, Y, 7))
                            A = A + 1
                        End If
                    Next
                End If
            Next
        End If
    End Sub
End Module
