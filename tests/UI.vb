Imports 소녀전선

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Runs the steps of each test on the thread that started the program the way it starts itself
' (My.Application.Run), so that its F1, its dialogs and timers share one message loop.
Module UI
    Private main As F1

    Sub Run(steps As Action)
        If main Is Nothing Then
            Dim t As New Threading.Thread(Sub() Global.소녀전선.My.MyProject.Application.Run({}))
            t.SetApartmentState(Threading.ApartmentState.STA)
            t.IsBackground = True
            t.Start()
            Do
                Threading.Thread.Sleep(100)
                main = Application.OpenForms.OfType(Of F1).FirstOrDefault()
            Loop Until main IsNot Nothing AndAlso main.Visible AndAlso main.InvokeRequired
        End If
        main.Invoke(steps)
    End Sub
End Module
