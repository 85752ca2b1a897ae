Imports System.IO

''' <summary>
''' What the tests share: a fresh database in a folder of its own, the program's screens run one at
''' a time, and a message box that a click shows is read and closed by a timer, as a user would.
''' </summary>
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Ui

    ''' <summary>
    ''' Makes a temporary folder laid out as src/ is: Data/northwind.sql, and bin/ as the working
    ''' directory, so that the program's "..\Data\northwind.mdb" is made afresh from the script.
    ''' </summary>
    Function FreshDatabase() As String
        Dim root As String = Path.Combine(Path.GetTempPath(), "northwind-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(root, "Data"))
        Directory.CreateDirectory(Path.Combine(root, "bin"))
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "northwind.sql"), Path.Combine(root, "Data", "northwind.sql"))
        Directory.SetCurrentDirectory(Path.Combine(root, "bin"))
        Return root
    End Function

    ''' <summary>Types into a bound box and leaves it: its bindings write the text to the row.</summary>
    Sub Type(ByVal box As Control, ByVal text As String)
        box.Text = text
        For Each binding As Binding In box.DataBindings
            binding.WriteValue()
        Next
    End Sub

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
