' The load handler sets fixed limits of 24 hours and level 60 and clears the shared counters, then
' fills the form by calling the M1, M2 and M3 routines in a set order. The other handlers keep
' shared fields in step with the controls. T1 to T4 copy numeric text into R(0) to R(3) as Single,
' and T21 to T24 copy whole numbers into the AddPoint fields. A picture click toggles
' always-on-top, and a grid click shows a picture chosen from the clicked row.
Imports System.Data.OleDb
Partial Public Class F1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Counters and flags are cleared before any M1, M2 or M3 routine runs, so those routines start
    ''' from zeroed values.
    ''' </summary>
    Sub F1_Load(sender As Object, e As EventArgs) Handles Me.Load

        max_hour = 24
        max_Lv = 60
        tm = 0
        Me.MaximizeBox = False
        F2.Visible = False
        M4.Color_Pattern = 0

        ' Only indexes 1 to 5 are cleared here, so index 0 of P5_T1 and P5_T2 is left as it was.
        For x = 1 To 5
            P5_T1(x) = 0
            P5_T2(x) = 0
        Next
        P5_T0(0) = 0 'SR
        P5_T0(1) = 0 'SSR

        '-----------------------
        M1.Load_main_info()
        M1.Load_time()
        M1.Load_resources()
        M1.Load_GainperHour()

        콤보박스()

        M2.P3_Info()
        M2.P5_info()

        M3.Info_Auto_Oper_General()
        M3.Info_Auto_Oper_Emergency()
        M3.Info_Auto_Oper_Night()
        M2.Skill_INSERT()
        M2.Core_INSERT()

    End Sub

    '==============================================================================
    '/////////////////////////Tab M_1 ///////////////

    '공통
    Sub T1_TextChanged(sender As Object, e As EventArgs) Handles T1.TextChanged
        ' Bad text empties the box and leaves R(0) at its last good value. Typing "1a" keeps R(0)
        ' at 1 from the keystroke before. Setting Text to "" when it is already "" raises no
        ' second event.
        If IsNumeric(T1.Text) = False Then
            T1.Text = ""
        Else
            R(0) = CSng(T1.Text)
        End If
    End Sub
    Sub T2_TextChanged(sender As Object, e As EventArgs) Handles T2.TextChanged
        If IsNumeric(T2.Text) = False Then
            T2.Text = ""
        Else
            R(1) = CSng(T2.Text)
        End If
    End Sub
    Sub T3_TextChanged(sender As Object, e As EventArgs) Handles T3.TextChanged
        If IsNumeric(T3.Text) = False Then
            T3.Text = ""
        Else
            R(2) = CSng(T3.Text)
        End If
    End Sub

    Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' tm mirrors TopMost. Load sets it to 0, so the first click pins the form and shows I1.
        ' Any value other than 0 or 1 makes the click do nothing.
        If tm = 0 Then
            Me.TopMost = True
            tm = 1
            PictureBox1.Image = My.Resources.I1
        ElseIf tm = 1 Then
            Me.TopMost = False
            PictureBox1.Image = My.Resources.I2
            tm = 0
        End If
    End Sub

    Sub T4_TextChanged(sender As Object, e As EventArgs) Handles T4.TextChanged
        If IsNumeric(T4.Text) = False Then
            T4.Text = ""
        Else
            R(3) = CSng(T4.Text)
        End If
    End Sub

    ' /////////////////////////////////////// Tap M_2 ////////////////////////////////////////////
    Sub T21_TextChanged(sender As Object, e As EventArgs) Handles T21.TextChanged
        If IsNumeric(T21.Text) = False OrElse Math.Abs(CDbl(T21.Text)) > Integer.MaxValue Then
            ' Writing "0" fires this handler again, and that pass is numeric, so bad input or a
            ' value past the Int32 range resets both the box and AddPoint_R to 0.
            T21.Text = 0
        Else
            ' CInt rounds halves to even, so "2.5" gives 2 and "3.5" gives 4.
            AddPoint_R = CInt(T21.Text)
        End If
    End Sub
    Sub T22_TextChanged(sender As Object, e As EventArgs) Handles T22.TextChanged
        ' Same rule as T21, feeding AddPoint_A.
        If IsNumeric(T22.Text) = False OrElse Math.Abs(CDbl(T22.Text)) > Integer.MaxValue Then
            T22.Text = 0
        Else
            AddPoint_A = CInt(T22.Text)
        End If
    End Sub
    Sub T23_TextChanged(sender As Object, e As EventArgs) Handles T23.TextChanged
        ' Same rule as T21, feeding AddPoint_F.
        If IsNumeric(T23.Text) = False OrElse Math.Abs(CDbl(T23.Text)) > Integer.MaxValue Then
            T23.Text = 0
        Else
            AddPoint_F = CInt(T23.Text)
        End If
    End Sub
    '//////////////////////////////////////////////////////////////
    '//////////////////////////////////////////////////////////////Tab M_3
    '//////////////////////////////////////////////////////////////

    Sub P3_DG1_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles P3_DG1.CellClick

        ' A failing statement is skipped. If Image.FromFile throws, for example on a missing file,
        ' the assignment is skipped and the old picture stays. oldImage then still equals the
        ' current image, so it is not disposed.
        On Error Resume Next

        ' Column 1 of the current row gives the type, and column 2 gives the file name without its
        ' extension. A row with "AR" and name N loads image/AR/N.gif under the startup folder.
        Type_Doll = P3_DG1.Item(1, P3_DG1.CurrentCellAddress.Y).Value

        ' A type other than these six leaves the picture unchanged. A replaced picture is disposed,
        ' which also frees its file.
        Dim oldImage As Image = P3_Doll_Image.Image
        Select Case Type_Doll
            Case "HG"
                P3_Doll_Image.Image = Image.FromFile(Application.StartupPath + "/image/HG/" + P3_DG1.Item(2, P3_DG1.CurrentCellAddress.Y).Value + ".gif")
            Case "SMG"
                P3_Doll_Image.Image = Image.FromFile(Application.StartupPath + "/image/SMG/" + P3_DG1.Item(2, P3_DG1.CurrentCellAddress.Y).Value + ".gif")
            Case "AR"
                P3_Doll_Image.Image = Image.FromFile(Application.StartupPath + "/image/AR/" + P3_DG1.Item(2, P3_DG1.CurrentCellAddress.Y).Value + ".gif")
            Case "RF"
                P3_Doll_Image.Image = Image.FromFile(Application.StartupPath + "/image/RF/" + P3_DG1.Item(2, P3_DG1.CurrentCellAddress.Y).Value + ".gif")
            Case "MG"
                P3_Doll_Image.Image = Image.FromFile(Application.StartupPath + "/image/MG/" + P3_DG1.Item(2, P3_DG1.CurrentCellAddress.Y).Value + ".gif")
            Case "SG"
                P3_Doll_Image.Image = Image.FromFile(Application.StartupPath + "/image/SG/" + P3_DG1.Item(2, P3_DG1.CurrentCellAddress.Y).Value + ".gif")
        End Select
        If oldImage IsNot Nothing AndAlso oldImage IsNot P3_Doll_Image.Image Then oldImage.Dispose()


    End Sub

    Sub T24_TextChanged(sender As Object, e As EventArgs) Handles T24.TextChanged
        ' Same rule as T21, feeding AddPoint_P.
        If IsNumeric(T24.Text) = False OrElse Math.Abs(CDbl(T24.Text)) > Integer.MaxValue Then
            T24.Text = 0
        Else
            AddPoint_P = CInt(T24.Text)
        End If
    End Sub
End Class
