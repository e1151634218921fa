Imports 소녀전선

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Runs the steps of each test on the thread that started the program the way it starts itself
' (My.Application.Run), so that its F1, its dialogs and timers share one message loop.
Module UI
    Private main As F1

    Sub Run(steps As Action(Of F1))
        If main Is Nothing Then
            Dim t As New Threading.Thread(Sub() Global.소녀전선.My.MyProject.Application.Run({}))
            t.SetApartmentState(Threading.ApartmentState.STA)
            t.IsBackground = True
            t.Start()
            ' Ends the program's message loop before the runner exits, so that no paint is cut off.
            AddHandler AppDomain.CurrentDomain.ProcessExit, Sub()
                                                               main.Invoke(Sub() main.Close())
                                                               t.Join()
                                                           End Sub
            Do
                Threading.Thread.Sleep(100)
                main = Application.OpenForms.OfType(Of F1).FirstOrDefault()
            Loop Until main IsNot Nothing AndAlso main.Visible AndAlso main.InvokeRequired
        End If
        main.Invoke(Sub() steps(Global.소녀전선.My.MyProject.Forms.F1))
    End Sub

    ' Answers each file dialog that opens during the steps with the path (Nothing cancels it), and
    ' closes each message box, returning their captions.
    Function Answering(path As String, steps As Action) As List(Of String)
        Dim captions As New List(Of String)
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each dialog In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal).ToList()
                                       Dim fileName = Descendants(dialog).OfType(Of ComboBox).FirstOrDefault(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                                       If fileName Is Nothing OrElse path Is Nothing Then
                                           captions.Add(dialog.Text)
                                           dialog.Close()
                                       Else
                                           fileName.Text = path
                                           CType(dialog.AcceptButton, Button).PerformClick()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            steps()
        Finally
            timer.Dispose()
        End Try
        Return captions
    End Function

    Iterator Function Descendants(parent As Control) As IEnumerable(Of Control)
        For Each child As Control In parent.Controls
            Yield child
            For Each grandchild In Descendants(child)
                Yield grandchild
            Next
        Next
    End Function

    Function Column(grid As DataGridView, index As Integer) As String()
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(row) CStr(row.Cells(index).Value)).ToArray()
    End Function

    ' Raises a control's Click as a mouse click does, for controls that have no PerformClick.
    Sub Click(target As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub
End Module
