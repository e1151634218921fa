''' <summary>
''' Loads a 9-by-4 table of cells from two "&gt;"-delimited text files into module-wide arrays. Each
''' cell has a level, a duration in minutes, four resource amounts, five item counts and an item
''' name. Load_main_info and Load_resources fill the base arrays. Load_time and Load_GainperHour
''' derive display times and per-hour rates from them. Add_Point turns the weights in R into offsets
''' that Load_Point folds into adjusted amounts; Load_except and then Load_Rank filter and rank the
''' cells, after which Recommand fills form F1's grid and 계산기 totals up to four chosen cells. Every
''' step reads what earlier steps left in the shared public fields, so the call order matters.
''' </summary>
Module M1

    ''' <summary>
    ''' Number of cells in the grid (rows 0 to 8, columns 0 to 3). Each data file stores one
    ''' 36-field block per quantity, so block k starts at field 36*k.
    ''' </summary>
    Private Const total_location As Integer = 36

    ''' <summary>
    ''' Every (8,3) array here is indexed the same way: row i from 0 to 8 and column j from 0 to 3.
    ''' Recommand and 계산기 show and match a cell by the label "i-(j+1)".
    ''' </summary>
    Public Lv(8, 3) As Byte
    Public Min(8, 3) As Short
    ''' <summary>
    ''' Ho has no type, so it is an Object that holds the hour-and-minute strings built by
    ''' Load_time.
    ''' </summary>
    Public Ho(8, 3)
    Public Item(8, 3) As String

    ''' <summary>
    ''' Base item counts per cell, filled from data_main.txt. Item_Gain holds their sum, raised to 1
    ''' when that sum is zero.
    ''' </summary>
    Public Item_Rapid_R(8, 3) As Byte
    Public Item_Rapid_M(8, 3) As Byte
    Public Item_Make_D(8, 3) As Byte
    Public Item_Make_E(8, 3) As Byte
    Public Item_Token(8, 3) As Byte
    Public Item_Gain(8, 3) As Byte
    ''' <summary>
    ''' Base resource amounts for one run of a cell, filled from data_resource.txt. R_Sum is the
    ''' plain sum of the four.
    ''' </summary>
    Public R_Labor(8, 3) As Short
    Public R_Ammo(8, 3) As Short
    Public R_Food(8, 3) As Short
    Public R_Part(8, 3) As Short
    Public R_Sum(8, 3) As Short
    Public R_Sum_except(8, 3) As Short
    ''' <summary>
    ''' One checkbox state per resource, in the order labor, ammo, food, parts. A value of 1
    ''' subtracts that resource from the excluded sums.
    ''' </summary>
    Public R_Except(3) As Byte

    ''' <summary>
    ''' Per-hour resource amounts, truncated to whole numbers by Load_GainperHour.
    ''' </summary>
    Public R_Labor_H(8, 3) As Short
    Public R_Ammo_H(8, 3) As Short
    Public R_Food_H(8, 3) As Short
    Public R_Part_H(8, 3) As Short
    Public R_Sum_H(8, 3) As Short
    Public R_Sum_except_H(8, 3) As Short

    ''' <summary>
    ''' Per-hour item shares, rounded to two decimals by Load_GainperHour.
    ''' </summary>
    Public Item_Rapid_R_H(8, 3) As Single
    Public Item_Rapid_M_H(8, 3) As Single
    Public Item_Make_D_H(8, 3) As Single
    Public Item_Make_E_H(8, 3) As Single
    Public Item_Token_H(8, 3) As Single

    ''' <summary>
    ''' The _P_H arrays hold per-hour values after Load_Point applies bonuses and multipliers. The
    ''' _P_T arrays below hold the same values for one full run.
    ''' </summary>
    Public R_Labor_P_H(8, 3) As Integer
    Public R_Ammo_P_H(8, 3) As Integer
    Public R_Food_P_H(8, 3) As Integer
    Public R_Part_P_H(8, 3) As Integer
    Public R_Sum_P_H(8, 3) As Integer
    Public Item_Token_P_H(8, 3) As Integer
    Public Item_P_H(8, 3) As Integer
    Public Item_Rapid_R_P_H(8, 3) As Integer
    Public Item_Rapid_M_P_H(8, 3) As Integer
    Public Item_Make_D_P_H(8, 3) As Integer
    Public Item_Make_E_P_H(8, 3) As Integer

    Public R_Labor_P_T(8, 3) As Integer
    Public R_Ammo_P_T(8, 3) As Integer
    Public R_Food_P_T(8, 3) As Integer
    Public R_Part_P_T(8, 3) As Integer
    Public R_Sum_P_T(8, 3) As Integer
    Public Item_Token_P_T(8, 3) As Integer
    Public Item_P_T(8, 3) As Integer
    Public Item_Rapid_R_P_T(8, 3) As Integer
    Public Item_Rapid_M_P_T(8, 3) As Integer
    Public Item_Make_D_P_T(8, 3) As Integer
    Public Item_Make_E_P_T(8, 3) As Integer

    ''' <summary>
    ''' Rank inputs: copies of the adjusted per-hour values, or 0 for cells that Load_except filters
    ''' out.
    ''' </summary>
    Public R_Labor_RANK(8, 3) As Integer
    Public R_Ammo_RANK(8, 3) As Integer
    Public R_Food_RANK(8, 3) As Integer
    Public R_Part_RANK(8, 3) As Integer
    Public R_sum_RANK(8, 3) As Integer

    ''' <summary>
    ''' Working counters for Load_Rank. Each ends as 1 plus the number of cells with a strictly
    ''' larger input.
    ''' </summary>
    Public R_Labor_RANK2(8, 3) As Integer
    Public R_Ammo_RANK2(8, 3) As Integer
    Public R_Food_RANK2(8, 3) As Integer
    Public R_Part_RANK2(8, 3) As Integer
    Public R_sum_RANK2(8, 3) As Integer

    ''' <summary>
    ''' Final ranks copied from the RANK2 arrays. Recommand compares R_Sum_R against RANKVALUE.
    ''' </summary>
    Public R_Labor_R(8, 3) As Integer
    Public R_Ammo_R(8, 3) As Integer
    Public R_Food_R(8, 3) As Integer
    Public R_Part_R(8, 3) As Integer
    Public R_Sum_R(8, 3) As Integer

    'Recommand
    Public RANKVALUE As Byte
    ''' <summary>
    ''' One checkbox state per row i. Load_except uses it to keep or zero a whole row.
    ''' </summary>
    Public CB_Ck(8) As Byte
    Public CB_Ck_Gain(2) As Byte
    Public AddPoint_R As Integer
    Public AddPoint_A As Integer
    Public AddPoint_F As Integer
    Public AddPoint_P As Integer
    ''' <summary>
    ''' Four weights, one per resource. Add_Point turns them into the RDMax_MA offsets and replaces
    ''' any zero weight with 1.
    ''' </summary>
    Public R(3) As Single
    Public RDMax(3) As Single
    Public minA As Single
    Public maxA As Single
    Public RDMax_MA(3) As Single

    ''' <summary>
    ''' Holds the values of up to four chosen cells for 계산기. Rows 1-4 hold per-hour values, rows 5-8
    ''' hold per-run values, and columns 1-11 hold the resources, items and sums.
    ''' </summary>
    Public s(8, 11) As Single
    Public P1_CB_Ck1(1) As Byte
    ''' <summary>
    ''' Raw fields of data_main.txt in file order. Only the first 288 (8 blocks of 36) are mapped to
    ''' arrays, and a file with more than 325 fields throws.
    ''' </summary>
    Public main_set1(324) As String


    ''' <summary>
    ''' Spreads data_main.txt over the base arrays. It must run before Load_time and
    ''' Load_GainperHour, which read Min and the item counts.
    ''' </summary>
    Public Sub Load_main_info()
        Dim here As String = System.IO.Directory.GetCurrentDirectory()
        Dim Path As String = here + "\data\data_main.txt"
        Dim CurrentField As String
        Dim CurrentLine As String()
        Dim loc As Integer

        ' The file is decoded with code page 949 and split on ">". A line break only ends a
        ' record, so fields are numbered continuously across lines.
        Using tfp As New Microsoft.VisualBasic.FileIO.TextFieldParser(Path, System.Text.Encoding.GetEncoding(949))
            tfp.TextFieldType = FileIO.FieldType.Delimited
            tfp.SetDelimiters(">")

            loc = 0
            While Not tfp.EndOfData
                CurrentLine = tfp.ReadFields()
                For Each CurrentField In CurrentLine
                    main_set1(loc) = CurrentField
                    loc = loc + 1
                Next
            End While
        End Using

        ' Fields are taken row-major, so cell (i,j) sits at offset i*4+j inside each block. For
        ' example, cell (2,1) reads its level from field 9 and its minutes from field 45. The
        ' block order puts Rapid_M before Rapid_R, and the implicit string-to-number assignments
        ' throw on non-numeric text.
        loc = 0
        For i = 0 To 8
            For j = 0 To 3
                Lv(i, j) = main_set1(loc)
                Min(i, j) = main_set1(total_location + loc)
                Item_Rapid_M(i, j) = main_set1(total_location * 2 + loc)
                Item_Rapid_R(i, j) = main_set1(total_location * 3 + loc)
                Item_Make_D(i, j) = main_set1(total_location * 4 + loc)
                Item_Make_E(i, j) = main_set1(total_location * 5 + loc)
                Item_Token(i, j) = main_set1(total_location * 6 + loc)
                Item(i, j) = main_set1(total_location * 7 + loc)
                loc = loc + 1
            Next
        Next

    End Sub

    ''' <summary>
    ''' Formats each cell's minutes as hours and minutes, with a leading zero on the hours only
    ''' below 600 minutes. So 5 gives "00:05", 75 gives "01:15" and 605 gives "10:05".
    ''' </summary>
    Public Sub Load_time()
        Dim i As Integer
        Dim j As Integer

        For i = 0 To 8
            For j = 0 To 3
                If Min(i, j) < 60 Then
                    If Min(i, j) < 10 Then
                        Ho(i, j) = "00:0" + CStr(Min(i, j))
                    Else
                        Ho(i, j) = "00:" + CStr(Min(i, j))
                    End If
                ElseIf Min(i, j) < 600 Then
                    ' Int(Min/60) gives the whole hours, and the subtraction leaves the remaining
                    ' minutes. A "0" is inserted below 10 minutes, so 125 shows as "02:05".
                    If Min(i, j) - Int(Min(i, j) / 60) * 60 < 10 Then
                        Ho(i, j) = "0" + CStr(Int(Min(i, j) / 60)) + ":0" + CStr(Min(i, j) - Int(Min(i, j) / 60) * 60)
                    ElseIf Min(i, j) - Int(Min(i, j) / 60) * 60 >= 10 Then
                        Ho(i, j) = "0" + CStr(Int(Min(i, j) / 60)) + ":" + CStr(Min(i, j) - Int(Min(i, j) / 60) * 60)
                    End If
                Else
                    If Min(i, j) - Int(Min(i, j) / 60) * 60 < 10 Then
                        Ho(i, j) = CStr(Int(Min(i, j) / 60)) + ":0" + CStr(Min(i, j) - Int(Min(i, j) / 60) * 60)
                    ElseIf Min(i, j) - Int(Min(i, j) / 60) * 60 >= 10 Then
                        Ho(i, j) = CStr(Int(Min(i, j) / 60)) + ":" + CStr(Min(i, j) - Int(Min(i, j) / 60) * 60)
                    End If
                End If

            Next
        Next
    End Sub

    ''' <summary>
    ''' Reads data_resource.txt the same way as Load_main_info, row-major, in four blocks: labor,
    ''' ammo, food and parts.
    ''' </summary>
    Public Sub Load_resources()

        Dim here As String = System.IO.Directory.GetCurrentDirectory()
        Dim Path As String = here + "\data\data_resource.txt"
        Dim CurrentField As String
        Dim CurrentLine As String()
        ' This local main_set1 shadows the module buffer, so this method leaves that untouched.
        ' There are 181 slots, but only four blocks of 36 (labor, ammo, food, parts) are read.
        ' More than 181 fields in the file throws.
        Dim main_set1(total_location * 5) As String
        Dim loc As Integer


        Using tfp As New Microsoft.VisualBasic.FileIO.TextFieldParser(Path, System.Text.Encoding.GetEncoding(949))
            tfp.TextFieldType = FileIO.FieldType.Delimited
            tfp.SetDelimiters(">")

            loc = 0
            While Not tfp.EndOfData
                CurrentLine = tfp.ReadFields()
                For Each CurrentField In CurrentLine
                    main_set1(loc) = CurrentField
                    loc = loc + 1
                Next
            End While
        End Using

        loc = 0

        For i = 0 To 8
            For j = 0 To 3
                ' Cell (1,2) is offset 6, so its ammo is field 42 and its parts amount is field
                ' 114.
                R_Labor(i, j) = main_set1(loc)
                R_Ammo(i, j) = main_set1(total_location * 1 + loc)
                R_Food(i, j) = main_set1(total_location * 2 + loc)
                R_Part(i, j) = main_set1(total_location * 3 + loc)
                R_Sum(i, j) = R_Labor(i, j) + R_Ammo(i, j) + R_Food(i, j) + R_Part(i, j)
                loc = loc + 1
            Next
        Next

    End Sub

    ''' <summary>
    ''' Needs Min, the resources and the item counts loaded first. Its results feed Load_Point,
    ''' Recommand and 계산기.
    ''' </summary>
    Public Sub Load_GainperHour()
        Dim i As Integer
        Dim j As Integer

        For i = 0 To 8
            For j = 0 To 3

                ' Amounts are scaled to 60 minutes and truncated by Int, so 300 labor on a
                ' 120-minute cell gives Int(300/120*60) = 150. Every Min must be nonzero here.
                R_Labor_H(i, j) = Int(R_Labor(i, j) / Min(i, j) * 60)
                R_Ammo_H(i, j) = Int(R_Ammo(i, j) / Min(i, j) * 60)
                R_Food_H(i, j) = Int(R_Food(i, j) / Min(i, j) * 60)
                R_Part_H(i, j) = Int(R_Part(i, j) / Min(i, j) * 60)
                R_Sum_H(i, j) = R_Labor_H(i, j) + R_Ammo_H(i, j) + R_Food_H(i, j) + R_Part_H(i, j)

                ' Item_Gain totals the five item counts. It is forced to 1 when zero so the
                ' divisions below stay defined and every item rate comes out 0.
                Item_Gain(i, j) = Item_Rapid_R(i, j) + Item_Rapid_M(i, j) + Item_Make_D(i, j) + Item_Make_E(i, j) + Item_Token(i, j)
                If Item_Gain(i, j) = 0 Then
                    Item_Gain(i, j) = 1
                End If

                ' Each item rate is that item's share of Item_Gain, spread per hour. With Rapid_R
                ' 2 as the only item (gain 2) and Min 120, 2/120/2*60 gives 0.5.
                Item_Rapid_R_H(i, j) = CSng(Math.Round(Item_Rapid_R(i, j) / Min(i, j) / Item_Gain(i, j) * 60, 2))
                Item_Rapid_M_H(i, j) = CSng(Math.Round(Item_Rapid_M(i, j) / Min(i, j) / Item_Gain(i, j) * 60, 2))
                Item_Make_D_H(i, j) = CSng(Math.Round(Item_Make_D(i, j) / Min(i, j) / Item_Gain(i, j) * 60, 2))
                Item_Make_E_H(i, j) = CSng(Math.Round(Item_Make_E(i, j) / Min(i, j) / Item_Gain(i, j) * 60, 2))
                Item_Token_H(i, j) = CSng(Math.Round(Item_Token(i, j) / Min(i, j) / Item_Gain(i, j) * 60, 2))
            Next
        Next

    End Sub

    ''' <summary>
    ''' Turns the four weights in R into the offsets RDMax_MA and shows each offset plus the user
    ''' bonus T21-T24 in labels P1_L21-P1_L24. It must run before Load_Point, which reads RDMax_MA.
    ''' </summary>
    Public Sub Add_Point()
        Dim i As Integer

        ' Zero weights become 1, so every weight is nonzero and maxA cannot be 0 in the division
        ' below.
        For i = 0 To 3
            If R(i) = 0 Then
                R(i) = 1
            End If
        Next

        ' minA is a Single like R, so the equality test below finds a fractional smallest weight.
        minA = R(0)
        For i = 0 To 3
            If minA > R(i) Then
                minA = R(i)
            End If
        Next

        maxA = R(0)
        For i = 0 To 3
            If maxA < R(i) Then
                maxA = R(i)
            End If
        Next

        ' The largest weight maps to 0 and smaller weights move toward 1. For example, R = 1, 2,
        ' 4, 4 gives maxA 4 and RDMax = 0.75, 0.5, 0, 0.
        For i = 0 To 3
            RDMax(i) = 1 - R(i) / maxA
        Next

        ' The mean of RDMax is added for the smallest weights and subtracted for the largest. With
        ' 1, 2, 4, 4 the mean is 0.3125, so RDMax_MA = 1.0625, 0.5, -0.3125, -0.3125. When all
        ' weights are equal the minA branch is taken, but every RDMax is 0, so every offset stays
        ' 0.
        For i = 0 To 3
            If R(i) = minA Then
                RDMax_MA(i) = RDMax(i) + (RDMax(0) + RDMax(1) + RDMax(2) + RDMax(3)) / 4
            ElseIf R(i) = maxA Then
                RDMax_MA(i) = RDMax(i) - (RDMax(0) + RDMax(1) + RDMax(2) + RDMax(3)) / 4
            Else
                RDMax_MA(i) = RDMax(i)
            End If
        Next

        ' Rounding to two places here is for display only, since Load_Point uses the unrounded
        ' RDMax_MA. The T2x text must parse as a number, or CDbl throws.
        F1.P1_L21.Text = CStr(Math.Round(RDMax_MA(0), 2) + CDbl(F1.T21.Text))
        F1.P1_L22.Text = CStr(Math.Round(RDMax_MA(1), 2) + CDbl(F1.T22.Text))
        F1.P1_L23.Text = CStr(Math.Round(RDMax_MA(2), 2) + CDbl(F1.T23.Text))
        F1.P1_L24.Text = CStr(Math.Round(RDMax_MA(3), 2) + CDbl(F1.T24.Text))

    End Sub

    ''' <summary>
    ''' Computes bonus-adjusted amounts per cell: per hour (_P_H) from the per-hour arrays and per
    ''' run (_P_T) from the base arrays. It reads AddPoint_*, the bonuses T21-T24, RDMax_MA and the
    ''' item multipliers P1_I21-P1_I25, so Load_GainperHour and Add_Point must run first.
    ''' </summary>
    Public Sub Load_Point()

        Dim i As Integer
        Dim j As Integer
        For i = 0 To 8
            For j = 0 To 3
                ' The resource factor is 1 + AddPoint + bonus + offset. For example, 150 per hour
                ' with AddPoint 0, bonus 0.1 and offset 0.5 gives 150*1.6 = 240. Math.Round rounds
                ' halves to even before the Integer store.
                R_Labor_P_H(i, j) = Math.Round(R_Labor_H(i, j) * (1 + AddPoint_R + CDbl(F1.T21.Text) + RDMax_MA(0)))
                R_Ammo_P_H(i, j) = Math.Round(R_Ammo_H(i, j) * (1 + AddPoint_A + CDbl(F1.T22.Text) + RDMax_MA(1)))
                R_Food_P_H(i, j) = Math.Round(R_Food_H(i, j) * (1 + AddPoint_F + CDbl(F1.T23.Text) + RDMax_MA(2)))
                R_Part_P_H(i, j) = Math.Round(R_Part_H(i, j) * (1 + AddPoint_P + CDbl(F1.T24.Text) + RDMax_MA(3)))
                ' Items use only their own multiplier box, not the resource factor.
                Item_Rapid_R_P_H(i, j) = Math.Round(Item_Rapid_R_H(i, j) * CDbl(F1.P1_I21.Text))
                Item_Rapid_M_P_H(i, j) = Math.Round(Item_Rapid_M_H(i, j) * CDbl(F1.P1_I22.Text))
                Item_Make_D_P_H(i, j) = Math.Round(Item_Make_D_H(i, j) * CDbl(F1.P1_I23.Text))
                Item_Make_E_P_H(i, j) = Math.Round(Item_Make_E_H(i, j) * CDbl(F1.P1_I24.Text))
                Item_Token_P_H(i, j) = Math.Round(Item_Token_H(i, j) * CDbl(F1.P1_I25.Text))
                Item_P_H(i, j) = Item_Rapid_R_P_H(i, j) + Item_Rapid_M_P_H(i, j) + Item_Make_D_P_H(i, j) + Item_Make_E_P_H(i, j) + Item_Token_P_H(i, j)
                ' The adjusted sum includes the adjusted item total, unlike R_Sum and R_Sum_H,
                ' which count resources only.
                R_Sum_P_H(i, j) = R_Labor_P_H(i, j) + R_Ammo_P_H(i, j) + R_Food_P_H(i, j) + R_Part_P_H(i, j) + Item_P_H(i, j)

                R_Labor_P_T(i, j) = Math.Round(R_Labor(i, j) * (1 + AddPoint_R + CDbl(F1.T21.Text) + RDMax_MA(0)))
                R_Ammo_P_T(i, j) = Math.Round(R_Ammo(i, j) * (1 + AddPoint_A + CDbl(F1.T22.Text) + RDMax_MA(1)))
                R_Food_P_T(i, j) = Math.Round(R_Food(i, j) * (1 + AddPoint_F + CDbl(F1.T23.Text) + RDMax_MA(2)))
                R_Part_P_T(i, j) = Math.Round(R_Part(i, j) * (1 + AddPoint_P + CDbl(F1.T24.Text) + RDMax_MA(3)))
                Item_Rapid_R_P_T(i, j) = Math.Round(Item_Rapid_R(i, j) * CDbl(F1.P1_I21.Text))
                Item_Rapid_M_P_T(i, j) = Math.Round(Item_Rapid_M(i, j) * CDbl(F1.P1_I22.Text))
                Item_Make_D_P_T(i, j) = Math.Round(Item_Make_D(i, j) * CDbl(F1.P1_I23.Text))
                Item_Make_E_P_T(i, j) = Math.Round(Item_Make_E(i, j) * CDbl(F1.P1_I24.Text))
                Item_Token_P_T(i, j) = Math.Round(Item_Token(i, j) * CDbl(F1.P1_I25.Text))
                Item_P_T(i, j) = Item_Rapid_R_P_T(i, j) + Item_Rapid_M_P_T(i, j) + Item_Make_D_P_T(i, j) + Item_Make_E_P_T(i, j) + Item_Token_P_T(i, j)
                R_Sum_P_T(i, j) = R_Labor_P_T(i, j) + R_Ammo_P_T(i, j) + R_Food_P_T(i, j) + R_Part_P_T(i, j) + Item_P_T(i, j)
            Next
        Next

    End Sub


    ''' <summary>
    ''' Builds the rank inputs from the adjusted per-hour values and zeroes every cell the filters
    ''' exclude. Load_Point must run first, and Load_Rank reads the result.
    ''' </summary>
    Public Sub Load_except()
        ' CheckState converts to 0 for unchecked, 1 for checked and 2 for indeterminate. CB_Ck(i)
        ' applies to the whole row i.
        CB_Ck(0) = CByte(F1.P1_CB0.CheckState)
        CB_Ck(1) = CByte(F1.P1_CB01.CheckState)
        CB_Ck(2) = CByte(F1.P1_CB02.CheckState)
        CB_Ck(3) = CByte(F1.P1_CB03.CheckState)
        CB_Ck(4) = CByte(F1.P1_CB04.CheckState)
        CB_Ck(5) = CByte(F1.P1_CB05.CheckState)
        CB_Ck(6) = CByte(F1.P1_CB06.CheckState)
        CB_Ck(7) = CByte(F1.P1_CB07.CheckState)
        CB_Ck(8) = CByte(F1.P1_CB08.CheckState)

        For i = 0 To 8
            For j = 0 To 3
                ' An indeterminate row (2) matches neither branch, so its cells keep the rank
                ' inputs from the previous call unless a filter below zeroes them.
                If CB_Ck(i) = 1 Then '랭크 결정
                    R_Labor_RANK(i, j) = R_Labor_P_H(i, j)
                    R_Ammo_RANK(i, j) = R_Ammo_P_H(i, j)
                    R_Food_RANK(i, j) = R_Food_P_H(i, j)
                    R_Part_RANK(i, j) = R_Part_P_H(i, j)
                    R_sum_RANK(i, j) = R_Sum_P_H(i, j)
                ElseIf CB_Ck(i) = 0 Then
                    R_Labor_RANK(i, j) = 0
                    R_Ammo_RANK(i, j) = 0
                    R_Food_RANK(i, j) = 0
                    R_Part_RANK(i, j) = 0
                    R_sum_RANK(i, j) = 0
                End If

                ' CB_H_min and CB_H_max are in hours, so 1 and 4 keep cells whose Min lies from 60
                ' to 240 inclusive. A zeroed cell is skipped by Recommand, which requires
                ' R_sum_RANK > 0.
                If Min(i, j) < CDbl(F1.CB_H_min.Text) * 60 Or Min(i, j) > CDbl(F1.CB_H_max.Text) * 60 Then
                    R_Labor_RANK(i, j) = 0
                    R_Ammo_RANK(i, j) = 0
                    R_Food_RANK(i, j) = 0
                    R_Part_RANK(i, j) = 0
                    R_sum_RANK(i, j) = 0
                End If

                ' The level filter is inclusive at both ends and applies regardless of the row
                ' checkbox.
                If Lv(i, j) < CDbl(F1.CB_Lv_min.Text) Or Lv(i, j) > CDbl(F1.CB_Lv_max.Text) Then
                    R_Labor_RANK(i, j) = 0
                    R_Ammo_RANK(i, j) = 0
                    R_Food_RANK(i, j) = 0
                    R_Part_RANK(i, j) = 0
                    R_sum_RANK(i, j) = 0
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Gives each cell a competition rank: 1 plus the number of cells with a strictly larger value,
    ''' so ties share a rank and the next rank is skipped. Values 500, 300, 300, 100 rank 1, 2, 2,
    ''' 4.
    ''' </summary>
    Public Sub Load_Rank()

        ' Counters start at 1 so the largest value gets rank 1. All five rankings are rebuilt on
        ' each call.
        For y = 0 To 8 '초기화 
            For x = 0 To 3
                R_Labor_RANK2(y, x) = 1
                R_Ammo_RANK2(y, x) = 1
                R_Food_RANK2(y, x) = 1
                R_Part_RANK2(y, x) = 1
                R_sum_RANK2(y, x) = 1
            Next
        Next

        ' Each cell is compared with all 36 cells, itself included, which never counts because the
        ' test is strict. Filtered cells hold 0, so they share one rank below every positive cell.
        For i1 = 0 To 8
            For j1 = 0 To 3
                For i = 0 To 8
                    For j = 0 To 3
                        If R_Labor_RANK(i1, j1) < R_Labor_RANK(i, j) Then
                            R_Labor_RANK2(i1, j1) = R_Labor_RANK2(i1, j1) + 1
                        End If

                        If R_Ammo_RANK(i1, j1) < R_Ammo_RANK(i, j) Then
                            R_Ammo_RANK2(i1, j1) = R_Ammo_RANK2(i1, j1) + 1
                        End If

                        If R_Food_RANK(i1, j1) < R_Food_RANK(i, j) Then
                            R_Food_RANK2(i1, j1) = R_Food_RANK2(i1, j1) + 1
                        End If

                        If R_Part_RANK(i1, j1) < R_Part_RANK(i, j) Then
                            R_Part_RANK2(i1, j1) = R_Part_RANK2(i1, j1) + 1
                        End If

                        If R_sum_RANK(i1, j1) < R_sum_RANK(i, j) Then
                            R_sum_RANK2(i1, j1) = R_sum_RANK2(i1, j1) + 1
                        End If

                    Next
                Next
            Next
        Next

        ' Copies the finished ranks into the _R arrays that Recommand filters on.
        For i = 0 To 8
            For j = 0 To 3
                R_Labor_R(i, j) = R_Labor_RANK2(i, j)
                R_Ammo_R(i, j) = R_Ammo_RANK2(i, j)
                R_Food_R(i, j) = R_Food_RANK2(i, j)
                R_Part_R(i, j) = R_Part_RANK2(i, j)
                R_Sum_R(i, j) = R_sum_RANK2(i, j)
            Next
        Next

    End Sub

    ''' <summary>
    ''' Refills grid P1_DG1 with cells that pass Load_except and whose summed rank is within
    ''' RANKVALUE, then shows or hides groups of controls. It relies on results from
    ''' Load_GainperHour, Load_Point, Load_except and Load_Rank.
    ''' </summary>
    Public Sub Recommand()
        Dim i As Integer
        Dim j As Integer
        Dim x As Integer

        If F1.P1_DG1.Rows.Count > 0 Then
            F1.P1_DG1.Rows.Clear()
        End If

        R_Except(0) = CByte(F1.P1_CB11.CheckState)
        R_Except(1) = CByte(F1.P1_CB12.CheckState)
        R_Except(2) = CByte(F1.P1_CB13.CheckState)
        R_Except(3) = CByte(F1.P1_CB14.CheckState)

        x = 0
        For i = 0 To 8
            For j = 0 To 3
                ' Both tests are needed because filtered cells also receive a rank. With a large
                ' RANKVALUE, the rank test alone would let them through.
                If R_sum_RANK(i, j) > 0 And R_Sum_R(i, j) <= RANKVALUE Then
                    ' The excluded sums drop each checked resource. R_Sum 1000 with labor 300 and
                    ' only the labor box checked gives 700.
                    R_Sum_except(i, j) = R_Sum(i, j) - (R_Labor(i, j) * R_Except(0) + R_Ammo(i, j) * R_Except(1) + R_Food(i, j) * R_Except(2) + R_Part(i, j) * R_Except(3))
                    R_Sum_except_H(i, j) = R_Sum_H(i, j) - (R_Labor_H(i, j) * R_Except(0) + R_Ammo_H(i, j) * R_Except(1) + R_Food_H(i, j) * R_Except(2) + R_Part_H(i, j) * R_Except(3))
                    ' Rows are inserted at x, which grows by one per listed cell, so the grid
                    ' keeps row-major cell order. The first value is the label, so cell (3,0)
                    ' shows as "3-1". The arguments must stay in the grid's column order.
                    F1.P1_DG1.Rows.Insert(x, CStr(i) + "-" + CStr(j + 1), R_sum_RANK2(i, j), Lv(i, j), Ho(i, j),
                        R_Labor(i, j), R_Ammo(i, j), R_Food(i, j), R_Part(i, j), R_Sum(i, j), R_Sum_except(i, j), R_Sum_P_T(i, j),
                        R_Labor_H(i, j), R_Ammo_H(i, j), R_Food_H(i, j), R_Part_H(i, j), R_Sum_H(i, j), R_Sum_except_H(i, j), R_Sum_P_H(i, j),
                        Item(i, j), Item_Rapid_R(i, j), Item_Rapid_M(i, j), Item_Make_D(i, j), Item_Make_E(i, j), Item_Token(i, j),
                        Item_Rapid_R_H(i, j), Item_Rapid_M_H(i, j), Item_Make_D_H(i, j), Item_Make_E_H(i, j), Item_Token_H(i, j))

                    x = x + 1
                End If
            Next
        Next

        ' Each of the four boxes shows its group of controls when checked and hides it when
        ' unchecked. An indeterminate box leaves its group as it was.
        If F1.P1_CB22.CheckState = CheckState.Unchecked Then
            F1.p1r1.Visible = False
            F1.p1r2.Visible = False
            F1.p1r3.Visible = False
            F1.p1r4.Visible = False
            F1.p1r5.Visible = False
            F1.p1r6.Visible = False
            F1.p1r7.Visible = False
        ElseIf F1.P1_CB22.CheckState = CheckState.Checked Then
            F1.p1r1.Visible = True
            F1.p1r2.Visible = True
            F1.p1r3.Visible = True
            F1.p1r4.Visible = True
            F1.p1r5.Visible = True
            F1.p1r6.Visible = True
            F1.p1r7.Visible = True
        End If

        If F1.P1_CB21.CheckState = CheckState.Unchecked Then
            F1.P1R11.Visible = False
            F1.P1R12.Visible = False
            F1.P1R13.Visible = False
            F1.P1R14.Visible = False
            F1.P1R15.Visible = False
            F1.P1R16.Visible = False
            F1.P1R17.Visible = False
        ElseIf F1.P1_CB21.CheckState = CheckState.Checked Then
            F1.P1R11.Visible = True
            F1.P1R12.Visible = True
            F1.P1R13.Visible = True
            F1.P1R14.Visible = True
            F1.P1R15.Visible = True
            F1.P1R16.Visible = True
            F1.P1R17.Visible = True
        End If

        If F1.P1_CB23.CheckState = CheckState.Unchecked Then
            F1.p1item1.Visible = False
            F1.p1item2.Visible = False
            F1.p1item3.Visible = False
            F1.p1item4.Visible = False
            F1.p1item5.Visible = False
        ElseIf F1.P1_CB23.CheckState = CheckState.Checked Then
            F1.p1item1.Visible = True
            F1.p1item2.Visible = True
            F1.p1item3.Visible = True
            F1.p1item4.Visible = True
            F1.p1item5.Visible = True
        End If

        If F1.P1_CB24.CheckState = CheckState.Unchecked Then
            F1.p1item11.Visible = False
            F1.p1item12.Visible = False
            F1.p1item13.Visible = False
            F1.p1item14.Visible = False
            F1.p1item15.Visible = False
        ElseIf F1.P1_CB24.CheckState = CheckState.Checked Then
            F1.p1item11.Visible = True
            F1.p1item12.Visible = True
            F1.p1item13.Visible = True
            F1.p1item14.Visible = True
            F1.p1item15.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Totals up to four cells picked by label in CB_L1-CB_L4 and writes the results to labels
    ''' G11-G16 and G21-G26. P1_CB31 selects per-hour values and P1_CB32 selects per-run values. If
    ''' both are checked only the per-hour branch runs, and if neither is, no label changes.
    ''' </summary>
    Public Sub 계산기()
        Dim i As Integer
        Dim j As Integer
        Dim t(4) As Single

        ' Only the value 1 (checked) selects a branch; the exclusion states are read again here so
        ' G16 uses the current boxes.
        P1_CB_Ck1(0) = CByte(F1.P1_CB31.CheckState)
        P1_CB_Ck1(1) = CByte(F1.P1_CB32.CheckState)

        R_Except(0) = CByte(F1.P1_CB11.CheckState)
        R_Except(1) = CByte(F1.P1_CB12.CheckState)
        R_Except(2) = CByte(F1.P1_CB13.CheckState)
        R_Except(3) = CByte(F1.P1_CB14.CheckState)
        If P1_CB_Ck1(0) = 1 Then
            For i = 0 To 8
                For j = 0 To 3

                    ' The combo text must equal the grid label form "i-(j+1)". A slot whose text
                    ' matches no cell keeps whatever its row of s held from an earlier call.
                    If F1.CB_L1.Text = CStr(i) + "-" + CStr(j + 1) Then
                        s(1, 1) = R_Labor_H(i, j)
                        s(1, 2) = R_Ammo_H(i, j)
                        s(1, 3) = R_Food_H(i, j)
                        s(1, 4) = R_Part_H(i, j)
                        s(1, 5) = Item_Rapid_R_H(i, j)
                        s(1, 6) = Item_Rapid_M_H(i, j)
                        s(1, 7) = Item_Make_D_H(i, j)
                        s(1, 8) = Item_Make_E_H(i, j)
                        s(1, 9) = Item_Token_H(i, j)
                        s(1, 10) = Item_P_H(i, j)
                        s(1, 11) = R_Sum_P_H(i, j)
                    End If

                    If F1.CB_L2.Text = CStr(i) + "-" + CStr(j + 1) Then
                        s(2, 1) = R_Labor_H(i, j)
                        s(2, 2) = R_Ammo_H(i, j)
                        s(2, 3) = R_Food_H(i, j)
                        s(2, 4) = R_Part_H(i, j)
                        s(2, 5) = Item_Rapid_R_H(i, j)
                        s(2, 6) = Item_Rapid_M_H(i, j)
                        s(2, 7) = Item_Make_D_H(i, j)
                        s(2, 8) = Item_Make_E_H(i, j)
                        s(2, 9) = Item_Token_H(i, j)
                        s(2, 10) = Item_P_H(i, j)
                        s(2, 11) = R_Sum_P_H(i, j)
                    End If

                    If F1.CB_L3.Text = CStr(i) + "-" + CStr(j + 1) Then
                        s(3, 1) = R_Labor_H(i, j)
                        s(3, 2) = R_Ammo_H(i, j)
                        s(3, 3) = R_Food_H(i, j)
                        s(3, 4) = R_Part_H(i, j)
                        s(3, 5) = Item_Rapid_R_H(i, j)
                        s(3, 6) = Item_Rapid_M_H(i, j)
                        s(3, 7) = Item_Make_D_H(i, j)
                        s(3, 8) = Item_Make_E_H(i, j)
                        s(3, 9) = Item_Token_H(i, j)
                        s(3, 10) = Item_P_H(i, j)
                        s(3, 11) = R_Sum_P_H(i, j)
                    End If

                    If F1.CB_L4.Text = CStr(i) + "-" + CStr(j + 1) Then
                        s(4, 1) = R_Labor_H(i, j)
                        s(4, 2) = R_Ammo_H(i, j)
                        s(4, 3) = R_Food_H(i, j)
                        s(4, 4) = R_Part_H(i, j)
                        s(4, 5) = Item_Rapid_R_H(i, j)
                        s(4, 6) = Item_Rapid_M_H(i, j)
                        s(4, 7) = Item_Make_D_H(i, j)
                        s(4, 8) = Item_Make_E_H(i, j)
                        s(4, 9) = Item_Token_H(i, j)
                        s(4, 10) = Item_P_H(i, j)
                        s(4, 11) = R_Sum_P_H(i, j)
                    End If
                Next
            Next
            ' t(1) to t(4) total each resource over the four slots, and t(0) totals all four
            ' resources.
            t(1) = s(1, 1) + s(2, 1) + s(3, 1) + s(4, 1)
            t(2) = s(1, 2) + s(2, 2) + s(3, 2) + s(4, 2)
            t(3) = s(1, 3) + s(2, 3) + s(3, 3) + s(4, 3)
            t(4) = s(1, 4) + s(2, 4) + s(3, 4) + s(4, 4)

            t(0) = t(1) + t(2) + t(3) + t(4)

            F1.G11.Text = CStr(t(1))
            F1.G12.Text = CStr(t(2))
            F1.G13.Text = CStr(t(3))
            F1.G14.Text = CStr(t(4))
            F1.G15.Text = CStr(t(0))
            ' G16 is the grand total minus the checked resources, the same exclusion Recommand
            ' applies per cell.
            F1.G16.Text = CStr(t(0) - (t(1) * R_Except(0) + t(2) * R_Except(1) + t(3) * R_Except(2) + t(4) * R_Except(3)))

            ' Item totals come from columns 5-9. G26 sums column 11, the adjusted per-hour totals
            ' that include items and bonuses.
            F1.G21.Text = CStr(s(1, 5) + s(2, 5) + s(3, 5) + s(4, 5))
            F1.G22.Text = CStr(s(1, 6) + s(2, 6) + s(3, 6) + s(4, 6))
            F1.G23.Text = CStr(s(1, 7) + s(2, 7) + s(3, 7) + s(4, 7))
            F1.G24.Text = CStr(s(1, 8) + s(2, 8) + s(3, 8) + s(4, 8))
            F1.G25.Text = CStr(s(1, 9) + s(2, 9) + s(3, 9) + s(4, 9))
            F1.G26.Text = CStr(s(1, 11) + s(2, 11) + s(3, 11) + s(4, 11))
        ElseIf P1_CB_Ck1(1) = 1 Then

            ' Per-run mode uses rows 5-8 of s, so it never mixes with the slots stored by the
            ' per-hour branch.
            For i = 0 To 8
                For j = 0 To 3
                    If F1.CB_L1.Text = CStr(i) + "-" + CStr(j + 1) Then
                        s(5, 1) = R_Labor(i, j)
                        s(5, 2) = R_Ammo(i, j)
                        s(5, 3) = R_Food(i, j)
                        s(5, 4) = R_Part(i, j)
                        s(5, 5) = Item_Rapid_R(i, j)
                        s(5, 6) = Item_Rapid_M(i, j)
                        s(5, 7) = Item_Make_D(i, j)
                        s(5, 8) = Item_Make_E(i, j)
                        s(5, 9) = Item_Token(i, j)
                        ' Column 11 holds R_Sum_P_T here, the bonus-adjusted per-run total
                        ' including items.
                        s(5, 10) = Item_P_T(i, j)
                        s(5, 11) = R_Sum_P_T(i, j)
                    End If

                    If F1.CB_L2.Text = CStr(i) + "-" + CStr(j + 1) Then
                        s(6, 1) = R_Labor(i, j)
                        s(6, 2) = R_Ammo(i, j)
                        s(6, 3) = R_Food(i, j)
                        s(6, 4) = R_Part(i, j)
                        s(6, 5) = Item_Rapid_R(i, j)
                        s(6, 6) = Item_Rapid_M(i, j)
                        s(6, 7) = Item_Make_D(i, j)
                        s(6, 8) = Item_Make_E(i, j)
                        s(6, 9) = Item_Token(i, j)
                        s(6, 10) = Item_P_T(i, j)
                        s(6, 11) = R_Sum_P_T(i, j)
                    End If

                    If F1.CB_L3.Text = CStr(i) + "-" + CStr(j + 1) Then
                        s(7, 1) = R_Labor(i, j)
                        s(7, 2) = R_Ammo(i, j)
                        s(7, 3) = R_Food(i, j)
                        s(7, 4) = R_Part(i, j)
                        s(7, 5) = Item_Rapid_R(i, j)
                        s(7, 6) = Item_Rapid_M(i, j)
                        s(7, 7) = Item_Make_D(i, j)
                        s(7, 8) = Item_Make_E(i, j)
                        s(7, 9) = Item_Token(i, j)
                        s(7, 10) = Item_P_T(i, j)
                        s(7, 11) = R_Sum_P_T(i, j)
                    End If

                    If F1.CB_L4.Text = CStr(i) + "-" + CStr(j + 1) Then
                        s(8, 1) = R_Labor(i, j)
                        s(8, 2) = R_Ammo(i, j)
                        s(8, 3) = R_Food(i, j)
                        s(8, 4) = R_Part(i, j)
                        s(8, 5) = Item_Rapid_R(i, j)
                        s(8, 6) = Item_Rapid_M(i, j)
                        s(8, 7) = Item_Make_D(i, j)
                        s(8, 8) = Item_Make_E(i, j)
                        s(8, 9) = Item_Token(i, j)
                        s(8, 10) = Item_P_T(i, j)
                        s(8, 11) = R_Sum_P_T(i, j)
                    End If
                Next
            Next

            t(1) = s(5, 1) + s(6, 1) + s(7, 1) + s(8, 1)
            t(2) = s(5, 2) + s(6, 2) + s(7, 2) + s(8, 2)
            t(3) = s(5, 3) + s(6, 3) + s(7, 3) + s(8, 3)
            t(4) = s(5, 4) + s(6, 4) + s(7, 4) + s(8, 4)
            t(0) = t(1) + t(2) + t(3) + t(4)

            F1.G11.Text = CStr(t(1))
            F1.G12.Text = CStr(t(2))
            F1.G13.Text = CStr(t(3))
            F1.G14.Text = CStr(t(4))
            F1.G15.Text = CStr(t(0))
            F1.G16.Text = CStr(t(0) - (t(1) * R_Except(0) + t(2) * R_Except(1) + t(3) * R_Except(2) + t(4) * R_Except(3)))

            F1.G21.Text = CStr(s(5, 5) + s(6, 5) + s(7, 5) + s(8, 5))
            F1.G22.Text = CStr(s(5, 6) + s(6, 6) + s(7, 6) + s(8, 6))
            F1.G23.Text = CStr(s(5, 7) + s(6, 7) + s(7, 7) + s(8, 7))
            F1.G24.Text = CStr(s(5, 8) + s(6, 8) + s(7, 8) + s(8, 8))
            F1.G25.Text = CStr(s(5, 9) + s(6, 9) + s(7, 9) + s(8, 9))
            F1.G26.Text = CStr(s(5, 11) + s(6, 11) + s(7, 11) + s(8, 11))
        End If

    End Sub

End Module
