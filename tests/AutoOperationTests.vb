Imports 소녀전선

Public Class AutoOperationTests
    ' Chapter 1 only, all three kinds, with the limits given ("" takes the default).
    Private Shared Function Recommend(form As F1, power As String, hourMax As String, exp As String) As String()
        form.Tab1.SelectedTab = form.TP4
        form.P4_B12.PerformClick()
        For Each box In {form.P4_CB0, form.P4_CB2, form.P4_CB3, form.P4_CB4, form.P4_CB5, form.P4_CB6, form.P4_CB7, form.P4_CB8}
            box.Checked = False
        Next
        For Each box In {form.P4_CB1, form.P4_CB21, form.P4_CB22, form.P4_CB23}
            box.Checked = True
        Next
        form.P4_CB_oa.Text = power : form.P4_CB_H_max.Text = hourMax : form.P4_CB_exp.Text = exp
        form.P4_B11.PerformClick()
        Return Column(form.P4_DG1, 0)
    End Function

    <Fact>
    Sub J10_Operations_that_pass_every_limit_are_listed()
        UI.Run(Sub(form)
                   ' G1-3 drops 2 (below 4), G1-6 needs 4 units (above 2), E1-x and N1-x fail on power,
                   ' drop or units, but E1-3, N1-2 and N1-3.
                   Assert.Equal({"G1-1", "G1-2", "G1-4", "G1-5", "E1-3", "N1-2", "N1-3"}, Recommend(form, "", "", ""))
                   Assert.Equal({"G1-2", "0:10", "12500", "2", "170", "1020", "40", "20", "8"}, Enumerable.Range(0, 9).Select(Function(c) CStr(form.P4_DG1(c, 1).Value)))
               End Sub)
    End Sub

    <Fact>
    Sub Empty_limits_take_their_defaults_and_each_limit_excludes()
        UI.Run(Sub(form)
                   Recommend(form, "", "", "")
                   Assert.Equal({"0", "8", "2", "22000", "4", "0"}, {form.P4_CB_H_min.Text, form.P4_CB_H_max.Text, form.P4_CB_unit.Text, form.P4_CB_oa.Text, form.P4_CB_drop.Text, form.P4_CB_exp.Text})
                   ' Power 10000 keeps G1-1 (5500) and G1-4 (3500); 10500 is past it.
                   Assert.Equal({"G1-1", "G1-4"}, Recommend(form, "10000", "", ""))
                   ' One hour keeps 60 minutes (E1-3) and drops N1-2 (100) and N1-3 (120).
                   Assert.Equal({"G1-1", "G1-2", "G1-4", "G1-5", "E1-3"}, Recommend(form, "", "1", ""))
                   ' Exp per hour 900 or more: G1-2 1020, E1-3 2280, N1-2 1260, N1-3 1080.
                   Assert.Equal({"G1-2", "E1-3", "N1-2", "N1-3"}, Recommend(form, "", "", "900"))
                   ' Drop and units are compared as numbers: no operation drops 10, and 10 units add E1-2 (4 units).
                   Recommend(form, "", "", "")
                   form.P4_CB_drop.Text = "10"
                   form.P4_B11.PerformClick()
                   Assert.Empty(Column(form.P4_DG1, 0))
                   form.P4_CB_drop.Text = "" : form.P4_CB_unit.Text = "10"
                   form.P4_B11.PerformClick()
                   Assert.Equal({"G1-1", "G1-2", "G1-4", "G1-5", "E1-2", "E1-3", "N1-2", "N1-3"}, Column(form.P4_DG1, 0))
               End Sub)
    End Sub
End Class
