Imports 소녀전선

Public Class StartTests
    <Fact>
    Sub J1_Start_loads_the_data_into_the_lists()
        UI.Run(Sub(form)
                   Assert.True(form.Visible)
                   ' 36 missions, 0-1 through 8-4, are loaded into each mission list at startup,
                   ' with 8-4 last.
                   Assert.Equal(36, form.CB_L1.Items.Count)
                   Assert.Equal("8-4", form.CB_L4.Items(35))
                   Assert.Equal(9, form.P5_DG2.Rows.Count)
                   Assert.Equal(4, form.P5_DG11.Rows.Count)
                   Assert.Equal(4, form.P5_DG12.Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Sub J13_Colour_change_applies_the_next_palette()
        UI.Run(Sub(form)
                   ' Setting the pattern to 0 makes the first click show pattern 1 and the second
                   ' show pattern 2.
                   M4.Color_Pattern = 0
                   form.B_Color_Change.PerformClick()
                   Assert.Equal(Color.FromArgb(246, 246, 246), form.P1_GR1.BackColor)
                   Assert.Equal(Color.FromArgb(211, 211, 211), form.P1_B11.BackColor)
                   form.B_Color_Change.PerformClick()
                   Assert.Equal(Color.FromArgb(255, 210, 110), form.P1_GR1.BackColor)
                   Assert.Equal(2, M4.Color_Pattern)
               End Sub)
    End Sub

    <Fact>
    Sub J14_Manual_shows_F2()
        UI.Run(Sub(form)
                   ' The shared default F2 exists but stays hidden at startup. It is hidden again
                   ' at the end so that later tests find it hidden too.
                   Assert.False(Global.소녀전선.My.MyProject.Forms.F2.Visible)
                   form.B_Manual.PerformClick()
                   Assert.True(Global.소녀전선.My.MyProject.Forms.F2.Visible)
                   Global.소녀전선.My.MyProject.Forms.F2.Visible = False
               End Sub)
    End Sub

    <Fact>
    Sub J15_Pin_toggles_top_most_and_the_picture()
        UI.Run(Sub(form)
                   ' A PictureBox has no PerformClick, so OnClick is raised through reflection.
                   ' The image widths of 1 and 2 tell the two pin pictures apart.
                   UI.Click(form.PictureBox1)
                   Assert.True(form.TopMost)
                   Assert.Equal(1, form.PictureBox1.Image.Width) ' I1
                   UI.Click(form.PictureBox1)
                   Assert.False(form.TopMost)
                   Assert.Equal(2, form.PictureBox1.Image.Width) ' I2
               End Sub)
    End Sub

    <Fact>
    Sub J17_Tab_click_clears_the_selection_of_the_TP5_grids()
        UI.Run(Sub(form)
                   form.Tab1.SelectedTab = form.TP5
                   form.P5_DG2.Rows(3).Selected = True
                   form.P5_DG11.Rows(1).Selected = True
                   ' A click on the tab control alone clears the selections in both TP5 grids.
                   UI.Click(form.Tab1)
                   Assert.Empty(form.P5_DG2.SelectedRows)
                   Assert.Empty(form.P5_DG11.SelectedRows)
               End Sub)
    End Sub
End Class
