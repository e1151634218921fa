Imports 소녀전선

''' <summary>
''' UI.Run gives every test the same F1, so settings carry over from one test to the next. Recommend
''' therefore sets every input it depends on, and the tests put back what they change.
''' </summary>
Public Class LogisticsTests
    ' Weights 1, 2, 2, 3 give the weight bonuses 1, 1/3, 1/3 and -1/3 (Add_Point), no typed bonus,
    ' items worth 0, every chapter, and the rank and hour/level limits given.
    Private Shared Sub Recommend(form As F1, rank As String, hourMin As String, hourMax As String, levelMin As String, levelMax As String)
        form.Tab1.SelectedTab = form.TP1
        form.T1.Text = "1" : form.T2.Text = "2" : form.T3.Text = "2" : form.T4.Text = "3"
        ' Zeros are typed rather than left blank, because J3 and J16 show that these boxes turn a
        ' blank into 0.
        For Each box In {form.T21, form.T22, form.T23, form.T24, form.P1_I21, form.P1_I22, form.P1_I23, form.P1_I24, form.P1_I25}
            box.Text = "0"
        Next
        ' Checks P1_CB21 and P1_CB22 along with the chapter boxes, so J2 can then clear P1_CB21
        ' alone and see what it changes.
        For Each box In {form.P1_CB0, form.P1_CB01, form.P1_CB02, form.P1_CB03, form.P1_CB04, form.P1_CB05, form.P1_CB06, form.P1_CB07, form.P1_CB08, form.P1_CB21, form.P1_CB22}
            box.Checked = True
        Next
        ' P1_CB11 to P1_CB14 take a resource out of the sums: the excluded-resources test checks
        ' P1_CB11 for labor and P1_CB14 for parts. Clearing all four keeps every total whole.
        For Each box In {form.P1_CB11, form.P1_CB12, form.P1_CB13, form.P1_CB14}
            box.Checked = False
        Next
        form.CB_R.Text = rank
        ' Blank hour and level limits are replaced by the defaults 0, 12, 1 and 60, which J2
        ' asserts once the output has run.
        form.CB_H_min.Text = hourMin : form.CB_H_max.Text = hourMax
        form.CB_Lv_min.Text = levelMin : form.CB_Lv_max.Text = levelMax
        ' The limits only take effect on this output click, so every field has to be set before
        ' it.
        form.P1_B11.PerformClick()
    End Sub

    <Fact>
    Sub J2_Recommendation_ranks_the_missions_within_the_limits()
        UI.Run(Sub(form)
                   ' With rank 3, only the three best-scoring missions within the default limits
                   ' are listed.
                   Recommend(form, "3", "", "", "", "")
                   ' Per hour with the bonuses: 0-1 151*2 + 96*4/3 + 91*4/3 + 0 = 551, 1-2 512, 6-1 483;
                   ' 0-4 (24 hours) is past the default 12.
                   Assert.Equal({"0-1", "1-2", "6-1"}, Column(form.P1_DG1, 0))
                   Assert.Equal({"1", "2", "3"}, Column(form.P1_DG1, 1))
                   ' Row 0 is 0-1. Its time is shown as hh:mm, column 8 holds its per-run total
                   ' and column 17 the hourly score of 551 worked out above.
                   Assert.Equal({"00:50", "282", "551"}, {form.P1_DG1(3, 0).Value, CStr(form.P1_DG1(8, 0).Value), CStr(form.P1_DG1(17, 0).Value)})
                   ' The weight bonuses are shown to two places, so 1/3 is displayed as 0.33.
                   Assert.Equal({"1", "0.33", "0.33", "-0.33"}, {form.P1_L21.Text, form.P1_L22.Text, form.P1_L23.Text, form.P1_L24.Text})
                   Assert.Equal({"0", "12", "1", "60"}, {form.CB_H_min.Text, form.CB_H_max.Text, form.CB_Lv_min.Text, form.CB_Lv_max.Text})
                   Assert.Equal(36, form.P2_DG1.Rows.Count)
                   ' Row 5 of the full table is 1-2, a 00:30 run. 57 then 114 fits 57 labor a run
                   ' doubled to an hour, and 114 is the hourly labor the calculator test adds for
                   ' 1-2.
                   Assert.Equal({"1-2", "2", "00:30", "30", "57", "114"}, Enumerable.Range(0, 6).Select(Function(c) CStr(form.P2_DG1(c, 5).Value)))

                   ' Clearing P1_CB21 and outputting again is expected to hide P1R11 and show
                   ' p1r1, so which result panel is visible depends on that box at output time.
                   form.P1_CB21.Checked = False
                   form.P1_B11.PerformClick()
                   Assert.False(form.P1R11.Visible)
                   Assert.True(form.p1r1.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub J3_Reset_clears_the_recommendation()
        UI.Run(Sub(form)
                   Recommend(form, "3", "", "", "", "")
                   form.P1_B12.PerformClick()
                   Assert.Equal(0, form.P1_DG1.Rows.Count)
                   ' Reset blanks the weights, their labels and the rank, but puts 0 back in
                   ' numeric boxes such as T21 and P1_I21.
                   Assert.Equal({"", "", "0", "", "", "0"}, {form.T1.Text, form.T4.Text, form.T21.Text, form.P1_L21.Text, form.CB_R.Text, form.P1_I21.Text})
               End Sub)
    End Sub

    <Fact>
    Sub J4_Calculator_sums_four_missions_per_hour_or_per_run()
        UI.Run(Sub(form)
                   ' The score sums each mission's score, whose weighted items it already holds.
                   Recommend(form, "20", "", "", "", "")
                   ' The item weight is set before the output click, so the grid's scores already
                   ' include it and G26 must equal their sum.
                   form.P1_I21.Text = "10"
                   form.P1_B11.PerformClick()
                   ' Column 17 is the hourly score and column 10 the per-run score, matching the
                   ' per-hour (P1_CB31) or per-run (P1_CB32) mode of the calculator.
                   Dim score = Function(column As Integer) form.P1_DG1.Rows.Cast(Of DataGridViewRow).Where(Function(row) {"0-1", "1-2", "6-1", "4-1"}.Contains(CStr(row.Cells(0).Value))).Sum(Function(row) CInt(row.Cells(column).Value))
                   form.CB_L1.Text = "0-1" : form.CB_L2.Text = "1-2" : form.CB_L3.Text = "6-1" : form.CB_L4.Text = "4-1"
                   ' P1_CB12 excludes ammo. The total in G15 still includes it, while G16
                   ' subtracts it: 1242 minus 267 gives 975.
                   form.P1_CB12.Checked = True
                   form.P1_CB31.CheckState = CheckState.Checked
                   ' Checking P1_CB31 leaves P1_CB32 clear, so the two boxes act as a per-hour or
                   ' per-run choice.
                   Assert.False(form.P1_CB32.Checked)
                   form.P1_B21.PerformClick()
                   ' Labor per hour 151 + 114 + 128 + 126; the excluded ammo is taken from the total.
                   Assert.Equal({"519", "267", "315", "141", "1242", "975"}, {form.G11.Text, form.G12.Text, form.G13.Text, form.G14.Text, form.G15.Text, form.G16.Text})
                   Assert.Equal({"1.2", "2", "0.25", "0", "1.25"}, {form.G21.Text, form.G22.Text, form.G23.Text, form.G24.Text, form.G25.Text})
                   Assert.Equal(CStr(score(17)), form.G26.Text)

                   ' A CheckBox has no PerformClick, so the click is raised through OnClick, which
                   ' toggles it and runs the handler that clears P1_CB31.
                   UI.Click(form.P1_CB32)
                   Assert.False(form.P1_CB31.Checked)
                   form.P1_B21.PerformClick()
                   ' Labor per run is 126 for 0-1, 57 for 1-2, 126 for 4-1 (a 60-minute run) and
                   ' 256 for 6-1, twice its 128 an hour. 1322 is the sum of the four resources.
                   Assert.Equal({"565", "294", "321", "142", "1322"}, {form.G11.Text, form.G12.Text, form.G13.Text, form.G14.Text, form.G15.Text})
                   Assert.Equal("2", form.G25.Text)
                   Assert.Equal(CStr(score(10)), form.G26.Text)

                   ' P1_B22 clears both the chosen missions and the results.
                   form.P1_B22.PerformClick()
                   Assert.Equal({"", ""}, {form.CB_L1.Text, form.G11.Text})
                   ' The ammo exclusion and the per-hour mode are put back because later tests use
                   ' the same form.
                   form.P1_CB12.Checked = False
                   UI.Click(form.P1_CB31)
                   Assert.False(form.P1_CB32.Checked)
               End Sub)
    End Sub

    <Fact>
    Sub J5_Settings_are_saved_and_loaded_back()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
        UI.Run(Sub(form)
                   form.Tab1.SelectedTab = form.TP1
                   ' Four settings are changed before saving and then changed back before loading,
                   ' so only the load can restore them. P1_CB04 is never touched and must stay
                   ' checked.
                   form.P1_CB03.Checked = False : form.P1_CB22.Checked = False
                   form.T21.Text = "1" : form.P1_I22.Text = "3"
                   UI.Answering(path, AddressOf form.P1_B31.PerformClick)
                   form.P1_CB03.Checked = True : form.P1_CB22.Checked = True
                   form.T21.Text = "0" : form.P1_I22.Text = "0"
                   UI.Answering(path, AddressOf form.P1_B32.PerformClick)
                   Assert.False(form.P1_CB03.Checked)
                   Assert.False(form.P1_CB22.Checked)
                   Assert.True(form.P1_CB04.Checked)
                   Assert.Equal({"1", "3"}, {form.T21.Text, form.P1_I22.Text})

                   ' A comma in a box is saved and read back; a file with more fields loads its first 21.
                   form.T21.Text = "1,000" : form.P1_I22.Text = "3,5"
                   ' Deleting the file means the second save meets no existing file of that name.
                   IO.File.Delete(path)
                   UI.Answering(path, AddressOf form.P1_B31.PerformClick)
                   form.T21.Text = "0" : form.P1_I22.Text = "0"
                   UI.Answering(path, AddressOf form.P1_B32.PerformClick)
                   Assert.Equal({"1,000", "3,5"}, {form.T21.Text, form.P1_I22.Text})
                   ' Appending "7,8,9" adds extra fields after the saved ones. The load still has
                   ' to give T21 its saved value.
                   IO.File.AppendAllText(path, "7,8,9")
                   UI.Answering(path, AddressOf form.P1_B32.PerformClick)
                   Assert.Equal("1,000", form.T21.Text)
               End Sub)
        ' The temporary file is removed only after UI.Run returns, when the form has finished with
        ' it.
        IO.File.Delete(path)
    End Sub

    <Fact>
    Sub J6_Export_writes_the_grid_through_Excel()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".xls")
        UI.Run(Sub(form)
                   Recommend(form, "3", "", "", "", "")
                   ' The message box "엑셀로 저장" is the last caption Answering closes after the save.
                   Dim captions = UI.Answering(path, AddressOf form.P1_B13.PerformClick)
                   Assert.Equal("엑셀로 저장", captions.Last())
                   ' Cancel in the save dialog saves nothing and reports nothing.
                   Assert.DoesNotContain("엑셀로 저장", UI.Answering(Nothing, AddressOf form.P1_B13.PerformClick))
               End Sub)
        Dim lines = IO.File.ReadAllLines(path)
        IO.File.Delete(path)
        ' The file has a header line plus one line for each of the three missions that rank 3
        ' lists.
        Assert.Equal(4, lines.Length)
        Assert.StartsWith("지역" & vbTab & "순위" & vbTab & "Lv" & vbTab & "시간" & vbTab & "인력", lines(0))
        ' The region is written with an "s" in front of the grid's "0-1". The cells are
        ' tab-separated because the Excel stub's SaveAs writes them that way.
        Assert.StartsWith("s0-1" & vbTab & "1" & vbTab & "40" & vbTab & "00:50" & vbTab & "126", lines(1))
        Assert.StartsWith("s6-1" & vbTab & "3", lines(3))
    End Sub

    <Fact>
    Sub Hour_and_level_limits_are_inclusive_and_an_inverted_range_resets_the_maximum()
        UI.Run(Sub(form)
                   ' 4-1 is level 20 and 60 minutes, 3-2 level 15 and 90 minutes; 3-4 (level 20, 480
                   ' minutes) is past the hours and 2-2 (level 8, 90 minutes) below the levels.
                   Recommend(form, "20", "1", "2", "10", "20")
                   Assert.Equal({"3-2", "4-1"}, Column(form.P1_DG1, 0))
                   ' A minimum level of 30 is above the maximum of 20, so the maximum is reset to
                   ' 60. Within 1 to 2 hours, the range 30 to 60 then holds 6-1 and 8-1.
                   Recommend(form, "20", "1", "2", "30", "20")
                   Assert.Equal("60", form.CB_Lv_max.Text)
                   Assert.Equal({"6-1", "8-1"}, Column(form.P1_DG1, 0))
               End Sub)
    End Sub

    <Fact>
    Sub Excluded_resources_are_taken_from_the_sums()
        UI.Run(Sub(form)
                   Recommend(form, "1", "", "", "", "")
                   ' P1_CB11 takes labor out of the sums and P1_CB14 takes out parts.
                   form.P1_CB11.Checked = True : form.P1_CB14.Checked = True
                   form.P1_B11.PerformClick()
                   ' 0-1: 282 less labor 126 and parts 0; per hour 338 less 151.
                   Assert.Equal({"0-1", "156", "187"}, {CStr(form.P1_DG1(0, 0).Value), CStr(form.P1_DG1(9, 0).Value), CStr(form.P1_DG1(16, 0).Value)})
               End Sub)
    End Sub

    <Fact>
    Sub Ties_share_a_rank_and_the_next_rank_is_skipped()
        ' Clears all 36 entries (9 chapters of 4) so that only the three scores set below are
        ' nonzero.
        For i = 0 To 8
            For j = 0 To 3
                M1.R_sum_RANK(i, j) = 0
            Next
        Next
        M1.R_sum_RANK(1, 0) = 50 : M1.R_sum_RANK(2, 3) = 50 : M1.R_sum_RANK(5, 1) = 30
        M1.Load_Rank()
        ' The two 50s share rank 1, so 30 gets rank 3 rather than 2, and every 0 is ranked 4
        ' behind the three higher scores.
        Assert.Equal({1, 1, 3, 4}, {M1.R_Sum_R(1, 0), M1.R_Sum_R(2, 3), M1.R_Sum_R(5, 1), M1.R_Sum_R(0, 0)})
    End Sub
End Class
