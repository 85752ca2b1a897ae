''' <summary>
''' What the tests share: the program's screens run one at a time, on the thread that made them,
''' and a message box that a click shows is read and closed by a timer, as a user would close it.
''' </summary>
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Ui

    ''' <summary>Runs the action and closes every message box it shows; returns their captions.</summary>
    Function CloseMessageBoxes(ByVal action As Action) As List(Of String)
        Dim captions As New List(Of String)
        Dim timer As New Timer() With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If box.GetType().Name = "MessageBoxForm" Then
                                           captions.Add(box.Text)
                                           box.Close()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
            Application.DoEvents()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return captions
    End Function

End Module
