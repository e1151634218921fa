Imports 소녀전선

Public Class ReportTests
    <Fact>
    Sub J11_Reports_needed_and_exp_left_over()
        UI.Run(Sub(form)
                   form.Tab1.SelectedTab = form.TP5
                   ' P5_T11 is the current level, P5_T13 the exp already held and P5_T12 the
                   ' target level.
                   form.P5_T11.Text = "10" : form.P5_T13.Text = "500" : form.P5_T12.Text = "20"
                   form.P5_B11.PerformClick()
                   ' 64600 - (9300 + 500) = 54800 exp: 19 reports of 3000, 2200 left over.
                   Assert.Equal({"19", "2200"}, {form.P5_T14.Text, form.P5_T15.Text})
                   ' Exp that is not a number counts as 0: 64600 - 9300 = 55300, 19 reports, 1700 left.
                   form.P5_T13.Text = "abc"
                   form.P5_B11.PerformClick()
                   ' Non-numeric exp is not only treated as 0 but also written back into the box
                   ' as "0".
                   Assert.Equal({"0", "19", "1700"}, {form.P5_T13.Text, form.P5_T14.Text, form.P5_T15.Text})
                   form.P5_B12.PerformClick()
                   Assert.Equal({"", ""}, {form.P5_T11.Text, form.P5_T14.Text})
               End Sub)
    End Sub

    <Fact>
    Sub J12_Bonus_total()
        UI.Run(Sub(form)
                   form.Tab1.SelectedTab = form.TP5
                   ' Resetting first puts P5_T33 and P5_T34 back at their starting value of 100.
                   form.P5_B32.PerformClick()
                   form.P5_T331.Text = "10" : form.P5_T332.Text = "5"
                   ' The two bonuses multiply rather than add: 1.10 times 1.20 is 1.32, shown as
                   ' 132, while adding them would give 130.
                   form.P5_T341.Text = "10" : form.P5_T342.Text = "20"
                   form.P5_T31.Text = "1000" : form.P5_T32.Text = "234"
                   form.P5_B31.PerformClick()
                   ' 1234 x 1.15 x 1.32 = 1873.2, rounded up.
                   Assert.Equal({"115", "132", "1874"}, {form.P5_T33.Text, form.P5_T34.Text, form.P5_T35.Text})
                   form.P5_B32.PerformClick()
                   Assert.Equal({"100", "100", "0", "0"}, {form.P5_T33.Text, form.P5_T34.Text, form.P5_T35.Text, form.P5_T331.Text})
               End Sub)
    End Sub

    <Fact>
    Sub J16_Each_box_clears_resets_or_clamps_bad_input()
        UI.Run(Sub(form)
                   Dim typed = Function(box As Control, text As String) As String
                                   box.Text = text
                                   Return box.Text
                               End Function
                   Assert.Equal("", typed(form.T1, "abc"))
                   Assert.Equal("0", typed(form.T22, "abc"))
                   ' RANKVALUE is the selected index plus one, so index 4 gives rank 5.
                   form.CB_R.SelectedIndex = 4
                   Assert.Equal(5, M1.RANKVALUE)
                   Assert.Equal("7", typed(form.P3_T11, "07"))
                   Assert.Equal("5", typed(form.P3_T22, "05"))
                   ' The level box is clamped to 1 to 99 and blanked when the text is not a
                   ' number. The target box P5_T12 is capped at 100.
                   Assert.Equal("99", typed(form.P5_T11, "150"))
                   Assert.Equal("1", typed(form.P5_T11, "0"))
                   Assert.Equal("", typed(form.P5_T11, "x"))
                   Assert.Equal("100", typed(form.P5_T12, "101"))
                   Assert.Equal("0", typed(form.P5_T31, "x"))
                   Assert.Equal("", typed(form.P5_T331, "x"))
                   ' A fraction is not kept, so "0.5" becomes 0.
                   Assert.Equal("0", typed(form.P5_T341, "0.5"))
                   ' Reset puts the bonus boxes back, so later tests using this shared form start
                   ' from their defaults.
                   form.P5_B32.PerformClick()
               End Sub)
    End Sub
End Class
