' Stand-in for Microsoft Excel's interop library (no Excel and no COM here): it keeps the cells that
' are set and SaveAs writes them as plain text, one sheet row a line, a tab between cells.
Public Class Application
    Public ReadOnly Property Workbooks As New Workbooks

    Public Sub Quit()
    End Sub
End Class

Public Class Workbooks
    Public Function Add(Optional template As Object = Nothing) As Workbook
        Return New Workbook
    End Function
End Class

Public Class Workbook
    Private ReadOnly sheetsByName As New Dictionary(Of String, Worksheet)(StringComparer.OrdinalIgnoreCase) From {{"Sheet1", New Worksheet}}

    Public ReadOnly Property Sheets(name As String) As Worksheet
        Get
            Return sheetsByName(name)
        End Get
    End Property

    ''' <summary>
    ''' The options, such as a file format, are ignored here and the cells are written as
    ''' tab-separated text. Excel itself writes the workbook in the format it is asked for.
    ''' </summary>
    Public Sub SaveAs(fileName As String, ParamArray options() As Object)
        Using writer As New IO.StreamWriter(fileName)
            For Each sheet In sheetsByName.Values
                sheet.Write(writer)
            Next
        End Using
    End Sub

    Public Sub Close(ParamArray options() As Object)
    End Sub
End Class

Public Class Worksheet
    Private ReadOnly values As New Dictionary(Of Tuple(Of Integer, Integer), Object)
    Private lastRow, lastColumn As Integer

    Public Property Cells(row As Integer, column As Integer) As Object
        Get
            Dim value As Object = Nothing
            values.TryGetValue(Tuple.Create(row, column), value)
            Return value
        End Get
        Set(value As Object)
            values(Tuple.Create(row, column)) = value
            lastRow = Math.Max(lastRow, row)
            lastColumn = Math.Max(lastColumn, column)
        End Set
    End Property

    Friend Sub Write(writer As IO.TextWriter)
        For row = 1 To lastRow
            Dim line(lastColumn - 1) As String
            For column = 1 To lastColumn
                line(column - 1) = Convert.ToString(Cells(row, column))
            Next
            writer.WriteLine(String.Join(vbTab, line))
        Next
    End Sub
End Class

Public Enum XlFileFormat
    xlWorkbookNormal
End Enum

Public Enum XlSaveAsAccessMode
    xlExclusive
End Enum
