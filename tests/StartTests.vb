Imports 소녀전선

Public Class StartTests
    <Fact>
    Sub J1_Start_loads_the_data_into_the_lists()
        UI.Run(Sub()
                   Dim form = Global.소녀전선.My.MyProject.Forms.F1
                   Assert.True(form.Visible)
                   Assert.Equal(36, form.CB_L1.Items.Count)
                   Assert.Equal("8-4", form.CB_L4.Items(35))
                   Assert.Equal(9, form.P5_DG2.Rows.Count)
                   Assert.Equal(4, form.P5_DG11.Rows.Count)
                   Assert.Equal(4, form.P5_DG12.Rows.Count)
               End Sub)
    End Sub
End Class
