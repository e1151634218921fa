Imports 소녀전선

Public Class ProductionTests
    <Fact>
    Sub J7_Dolls_are_listed_by_production_time()
        UI.Run(Sub(form)
                   form.Tab1.SelectedTab = form.TP3
                   form.P3_T11.Text = "01" : form.P3_T12.Text = "00"
                   ' The boxes reparse what is typed, so "01" and "00" are read back without their
                   ' leading zeros.
                   Assert.Equal({"1", "0"}, {form.P3_T11.Text, form.P3_T12.Text})
                   form.P3_B11.PerformClick()
                   Assert.Equal({"HG09", "HG20", "RF01", "RF09", "RF17"}, Column(form.P3_DG1, 2))
                   ' Column 0 holds the star rating and column 1 the doll type.
                   Assert.Equal({"★★★★", "HG"}, {form.P3_DG1(0, 0).Value, form.P3_DG1(1, 0).Value})
                   form.P3_B12.PerformClick()
                   Assert.Equal(0, form.P3_DG1.Rows.Count)
                   form.P3_B11.PerformClick()
                   ' With the time boxes left empty after the reset, the output lists every doll,
                   ' 130 of them.
                   Assert.Equal(130, form.P3_DG1.Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Sub J8_Clicking_a_doll_shows_its_picture()
        UI.Run(Sub(form)
                   form.Tab1.SelectedTab = form.TP3
                   form.P3_B12.PerformClick()
                   form.P3_B11.PerformClick()
                   ' The picture is cleared first, so a non-null image proves that the click
                   ' loaded it. DataGridView has no PerformClick, so OnCellClick is invoked
                   ' through reflection on the current cell.
                   form.P3_Doll_Image.Image = Nothing
                   form.P3_DG1.CurrentCell = form.P3_DG1(2, 60)
                   GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.P3_DG1, {New DataGridViewCellEventArgs(2, 60)})
                   Assert.NotNull(form.P3_Doll_Image.Image)
               End Sub)
    End Sub

    <Fact>
    Sub J9_Equipment_is_listed_by_production_minutes()
        UI.Run(Sub(form)
                   form.Tab1.SelectedTab = form.TP3
                   form.P3_T22.Text = "15"
                   form.P3_B21.PerformClick()
                   Assert.Equal({"도트사이트 A", "도트사이트 B", "도트사이트 C", "도트사이트 D", "도트사이트 E", "도트사이트 F"}, Column(form.P3_DG2, 1))
                   form.P3_B22.PerformClick()
                   Assert.Equal({0, 0}, {form.P3_DG2.Rows.Count, form.P3_T22.TextLength})
                   form.P3_B21.PerformClick()
                   ' After the reset clears both the grid and the box, the output lists all 57
                   ' equipment entries.
                   Assert.Equal(57, form.P3_DG2.Rows.Count)
               End Sub)
    End Sub
End Class
