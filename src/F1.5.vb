' Keeps two summary boxes on the form in step with numeric input boxes, and exports the P1_DG1
' grid to an Excel workbook. P5_T334 and P5_T335 feed slots 4 and 5 of P5_T1, whose slots 1 to 5
' are added to a base of 100 for P5_T33. P5_T341 to P5_T345 feed slots 1 to 5 of P5_T2, which
' compound as percentages into P5_T34. Every handler first clears text that is not a number, so
' the later checks see only numbers or an empty box, and each change recomputes the whole total
' from the shared arrays. The export runs only after a file is chosen and shuts Excel down in a
' Finally block.
Imports VB = Microsoft.VisualBasic
Imports System.Reflection
Imports System
Imports System.IO
Imports Microsoft.Office.Interop
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class F1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Slot 4 of P5_T1 takes this box's text as entered, without Int; P5_T33 shows 100 plus slots 1
    ''' to 5, so slots 10, 0, 5, 20, 0 give 135.
    ''' </summary>
    Public Sub P5_T334_TextChanged(sender As Object, e As System.EventArgs) Handles P5_T334.TextChanged '//최종성장
        If IsNumeric(P5_T334.Text) = False Then
            ' Clearing raises this handler again for the empty text, and the empty check below
            ' then zeroes the slot.
            P5_T334.Text = ""
        Else
            P5_T1(4) = P5_T334.Text
            P5_T33.Text = 100 + P5_T1(1) + P5_T1(2) + P5_T1(3) + P5_T1(4) + P5_T1(5)
        End If
        ' An empty Text compares equal to Nothing in VB, so a cleared or rejected entry counts as
        ' 0 in the total.
        If P5_T334.Text = Nothing Then
            P5_T1(4) = 0
            P5_T33.Text = 100 + P5_T1(1) + P5_T1(2) + P5_T1(3) + P5_T1(4) + P5_T1(5)
        ElseIf Int(P5_T334.Text) = 0 Then
            ' Text whose Int is 0, such as 0.5, resets the slot and is rewritten as 0; writing the
            ' box raises this handler once more.
            P5_T1(4) = 0
            P5_T334.Text = 0
            P5_T33.Text = 100 + P5_T1(1) + P5_T1(2) + P5_T1(3) + P5_T1(4) + P5_T1(5)
        End If
    End Sub
    ''' <summary>
    ''' Same steps as the handler above, applied to slot 5 of P5_T1.
    ''' </summary>
    Public Sub P5_T335_TextChanged(sender As Object, e As System.EventArgs) Handles P5_T335.TextChanged
        If IsNumeric(P5_T335.Text) = False Then
            P5_T335.Text = ""
        Else
            P5_T1(5) = P5_T335.Text
            P5_T33.Text = 100 + P5_T1(1) + P5_T1(2) + P5_T1(3) + P5_T1(4) + P5_T1(5)
        End If
        If P5_T335.Text = Nothing Then
            P5_T1(5) = 0
            P5_T33.Text = 100 + P5_T1(1) + P5_T1(2) + P5_T1(3) + P5_T1(4) + P5_T1(5)
        ElseIf Int(P5_T335.Text) = 0 Then
            P5_T1(5) = 0
            P5_T335.Text = 0
            P5_T33.Text = 100 + P5_T1(1) + P5_T1(2) + P5_T1(3) + P5_T1(4) + P5_T1(5)
        End If
    End Sub

    ''' <summary>
    ''' Stores the floored value in slot 1 of P5_T2 (Int turns 12.7 into 12 and -1.5 into -2) and
    ''' recomputes P5_T34 from all five slots, rounded to two decimals.
    ''' </summary>
    Public Sub P5_T341_TextChanged(sender As Object, e As System.EventArgs) Handles P5_T341.TextChanged
        If IsNumeric(P5_T341.Text) = False Then
            P5_T341.Text = ""
        Else
            P5_T2(1) = Int(P5_T341.Text)
            ' Each slot scales by (100 + slot) / 100, so slots 10 and 20 with the rest 0 give 100
            ' × 1.1 × 1.2 = 132.
            P5_T34.Text = Math.Round(100 * ((100 + P5_T2(1)) / 100 * (100 + P5_T2(2)) / 100 * (100 + P5_T2(3)) / 100 * (100 + P5_T2(4)) / 100 * (100 + P5_T2(5)) / 100), 2)
        End If
        If P5_T341.Text = Nothing Then
            P5_T2(1) = 0
            P5_T34.Text = Math.Round(100 * ((100 + P5_T2(1)) / 100 * (100 + P5_T2(2)) / 100 * (100 + P5_T2(3)) / 100 * (100 + P5_T2(4)) / 100 * (100 + P5_T2(5)) / 100), 2)
        ElseIf Int(P5_T341.Text) = 0 Then
            P5_T2(1) = 0
            P5_T341.Text = 0
            P5_T34.Text = Math.Round(100 * ((100 + P5_T2(1)) / 100 * (100 + P5_T2(2)) / 100 * (100 + P5_T2(3)) / 100 * (100 + P5_T2(4)) / 100 * (100 + P5_T2(5)) / 100), 2)
        End If
    End Sub
    ''' <summary>
    ''' Same steps as the P5_T341 handler, for slot 2 of P5_T2.
    ''' </summary>
    Public Sub P5_T342_TextChanged(sender As Object, e As System.EventArgs) Handles P5_T342.TextChanged
        If IsNumeric(P5_T342.Text) = False Then
            P5_T342.Text = ""
        Else
            P5_T2(2) = Int(P5_T342.Text)
            P5_T34.Text = Math.Round(100 * ((100 + P5_T2(1)) / 100 * (100 + P5_T2(2)) / 100 * (100 + P5_T2(3)) / 100 * (100 + P5_T2(4)) / 100 * (100 + P5_T2(5)) / 100), 2)
        End If
        If P5_T342.Text = Nothing Then
            P5_T2(2) = 0
            P5_T34.Text = Math.Round(100 * ((100 + P5_T2(1)) / 100 * (100 + P5_T2(2)) / 100 * (100 + P5_T2(3)) / 100 * (100 + P5_T2(4)) / 100 * (100 + P5_T2(5)) / 100), 2)
        ElseIf Int(P5_T342.Text) = 0 Then
            P5_T2(2) = 0
            P5_T342.Text = 0
            P5_T34.Text = Math.Round(100 * ((100 + P5_T2(1)) / 100 * (100 + P5_T2(2)) / 100 * (100 + P5_T2(3)) / 100 * (100 + P5_T2(4)) / 100 * (100 + P5_T2(5)) / 100), 2)
        End If
    End Sub
    ''' <summary>
    ''' Same steps for slot 3 of P5_T2.
    ''' </summary>
    Public Sub P5_T343_TextChanged(sender As Object, e As System.EventArgs) Handles P5_T343.TextChanged
        If IsNumeric(P5_T343.Text) = False Then
            P5_T343.Text = ""
        Else
            P5_T2(3) = Int(P5_T343.Text)
            P5_T34.Text = Math.Round(100 * ((100 + P5_T2(1)) / 100 * (100 + P5_T2(2)) / 100 * (100 + P5_T2(3)) / 100 * (100 + P5_T2(4)) / 100 * (100 + P5_T2(5)) / 100), 2)
        End If
        If P5_T343.Text = Nothing Then
            P5_T2(3) = 0
            P5_T34.Text = Math.Round(100 * ((100 + P5_T2(1)) / 100 * (100 + P5_T2(2)) / 100 * (100 + P5_T2(3)) / 100 * (100 + P5_T2(4)) / 100 * (100 + P5_T2(5)) / 100), 2)
        ElseIf Int(P5_T343.Text) = 0 Then
            P5_T2(3) = 0
            P5_T343.Text = 0
            P5_T34.Text = Math.Round(100 * ((100 + P5_T2(1)) / 100 * (100 + P5_T2(2)) / 100 * (100 + P5_T2(3)) / 100 * (100 + P5_T2(4)) / 100 * (100 + P5_T2(5)) / 100), 2)
        End If
    End Sub
    ''' <summary>
    ''' Same steps for slot 4 of P5_T2.
    ''' </summary>
    Public Sub P5_T344_TextChanged(sender As Object, e As System.EventArgs) Handles P5_T344.TextChanged
        If IsNumeric(P5_T344.Text) = False Then
            P5_T344.Text = ""
        Else
            P5_T2(4) = Int(P5_T344.Text)
            P5_T34.Text = Math.Round(100 * ((100 + P5_T2(1)) / 100 * (100 + P5_T2(2)) / 100 * (100 + P5_T2(3)) / 100 * (100 + P5_T2(4)) / 100 * (100 + P5_T2(5)) / 100), 2)
        End If
        If P5_T344.Text = Nothing Then
            P5_T2(4) = 0
            P5_T34.Text = Math.Round(100 * ((100 + P5_T2(1)) / 100 * (100 + P5_T2(2)) / 100 * (100 + P5_T2(3)) / 100 * (100 + P5_T2(4)) / 100 * (100 + P5_T2(5)) / 100), 2)
        ElseIf Int(P5_T344.Text) = 0 Then
            P5_T2(4) = 0
            P5_T344.Text = 0
            P5_T34.Text = Math.Round(100 * ((100 + P5_T2(1)) / 100 * (100 + P5_T2(2)) / 100 * (100 + P5_T2(3)) / 100 * (100 + P5_T2(4)) / 100 * (100 + P5_T2(5)) / 100), 2)
        End If
    End Sub
    ''' <summary>
    ''' Same steps for slot 5 of P5_T2, the last factor of the product.
    ''' </summary>
    Public Sub P5_T345_TextChanged(sender As Object, e As System.EventArgs) Handles P5_T345.TextChanged
        If IsNumeric(P5_T345.Text) = False Then
            P5_T345.Text = ""
        Else
            P5_T2(5) = Int(P5_T345.Text)
            P5_T34.Text = Math.Round(100 * ((100 + P5_T2(1)) / 100 * (100 + P5_T2(2)) / 100 * (100 + P5_T2(3)) / 100 * (100 + P5_T2(4)) / 100 * (100 + P5_T2(5)) / 100), 2)
        End If
        If P5_T345.Text = Nothing Then
            P5_T2(5) = 0
            P5_T34.Text = Math.Round(100 * ((100 + P5_T2(1)) / 100 * (100 + P5_T2(2)) / 100 * (100 + P5_T2(3)) / 100 * (100 + P5_T2(4)) / 100 * (100 + P5_T2(5)) / 100), 2)
        ElseIf Int(P5_T345.Text) = 0 Then
            P5_T2(5) = 0
            P5_T345.Text = 0
            P5_T34.Text = Math.Round(100 * ((100 + P5_T2(1)) / 100 * (100 + P5_T2(2)) / 100 * (100 + P5_T2(3)) / 100 * (100 + P5_T2(4)) / 100 * (100 + P5_T2(5)) / 100), 2)
        End If
    End Sub


    ''' <summary>
    ''' Writes the grid's header texts to row 1 and its cell texts to the rows below in a new
    ''' workbook, then saves it at the path chosen in the dialog.
    ''' </summary>
    Private Sub P1_B13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles P1_B13.Click
        Dim xlApp As Excel.Application
        Dim xlWbs As Excel.Workbook
        Dim xlWks As Excel.Worksheet

        ' Missing.Value is passed for each optional COM argument that should take Excel's default.
        Dim misValue As Object = Reflection.Missing.Value

        SaveFileDialog1.InitialDirectory = IO.Directory.GetCurrentDirectory()
        SaveFileDialog1.FileName = Nothing
        SaveFileDialog1.DefaultExt = "xls"
        SaveFileDialog1.Filter = "EXCELL files (*.xls)|*.xls"
        ' Cancel leaves the export before Excel is started.
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        Dim path As String = SaveFileDialog1.FileName
        ' The counters are Short, so row and column indices run up to 32767.
        Dim r, c As Short

        xlApp = New Excel.Application
        Try
            xlWbs = xlApp.Workbooks.Add(misValue)
            ' The sheet is looked up by the name "sheet1" in the newly added workbook.
            xlWks = xlWbs.Sheets("sheet1")

            For c = 0 To P1_DG1.ColumnCount - 1
                ' Excel cells are 1-based while grid columns are 0-based, hence c + 1.
                xlWks.Cells(1, c + 1) = P1_DG1.Columns(c).HeaderText
            Next

            For r = 0 To P1_DG1.Rows.Count - 1
                For c = 0 To (P1_DG1.ColumnCount() - 1)
                    If c = 0 Then
                        ' Grid row r goes to sheet row r + 2 because row 1 holds the headers; the
                        ' first column's text gets an "s" in front.
                        xlWks.Cells(r + 2, c + 1) = "s" + P1_DG1(c, r).Value.ToString()
                    Else
                        xlWks.Cells(r + 2, c + 1) = P1_DG1(c, r).Value.ToString()
                    End If
                Next
            Next
            ' xlWorkbookNormal matches the .xls extension set on the dialog, and the file is saved
            ' with exclusive access.
            xlWbs.SaveAs(path, Excel.XlFileFormat.xlWorkbookNormal, misValue, misValue, misValue, misValue, Excel.XlSaveAsAccessMode.xlExclusive, misValue, misValue, misValue, misValue, misValue)
            ' Passing True saves any changes again as the workbook closes.
            xlWbs.Close(True, misValue, misValue)
        Finally
            ' Excel is told to quit before its objects are released, also when the export fails.
            xlApp.Quit()

            ReleaseObject(xlWks)
            ReleaseObject(xlWbs)
            ReleaseObject(xlApp)
        End Try
        ' Reached only when the export did not throw, since the Finally block releases Excel but
        ' does not catch exceptions.
        MsgBox("완료", MsgBoxStyle.Information, "엑셀로 저장")

    End Sub

End Class
