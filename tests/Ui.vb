Imports System.IO

''' <summary>
''' What the tests share: a fresh database in a folder of its own, the program's screens run one at
''' a time, and a message box that a click shows is read and closed by a timer, as a user would.
''' </summary>
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Ui

    ''' <summary>
    ''' Makes a temporary folder laid out as src/ is: Data/northwind.sql, Images/Logo.bmp, the report runner, and bin/ as the working
    ''' directory, so that the program's "..\Data\northwind.mdb" is made afresh from the script.
    ''' </summary>
    Function FreshDatabase() As String
        For Each screen As Form In Application.OpenForms.Cast(Of Form)().ToList()
            screen.Dispose()
        Next
        Dim root As String = Path.Combine(Path.GetTempPath(), "northwind-" & Guid.NewGuid().ToString("N"))
        For Each file As String In {Path.Combine("Data", "northwind.sql"), Path.Combine("Images", "Logo.bmp"), "runaccessreport.exe"}
            Directory.CreateDirectory(Path.Combine(root, Path.GetDirectoryName(file)))
            IO.File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, file), Path.Combine(root, file))
        Next
        Directory.CreateDirectory(Path.Combine(root, "bin"))
        Directory.SetCurrentDirectory(Path.Combine(root, "bin"))
        Return root
    End Function

    ''' <summary>
    ''' The requests that the report runner's stand-in logged in the working directory, once it has
    ''' logged as many as expected (it runs apart from the program).
    ''' </summary>
    Function ReportRequests(ByVal expected As Integer) As String()
        Dim since As DateTime = DateTime.Now
        Dim lines As String() = {}
        While lines.Length < expected AndAlso (DateTime.Now - since).TotalSeconds < 20
            Threading.Thread.Sleep(100)
            If File.Exists("runaccessreport.log") Then lines = File.ReadAllLines("runaccessreport.log")
        End While
        Return lines
    End Function

    ''' <summary>Brings the screen to the front, as a click on it does, and waits for the window manager.</summary>
    Sub Activate(ByVal screen As Form)
        screen.Activate()
        Dim since As DateTime = DateTime.Now
        While Form.ActiveForm IsNot screen AndAlso (DateTime.Now - since).TotalSeconds < 5
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>Raises a control's event through its protected On method (OnClick, OnLostFocus, OnScroll), as the user's action does.</summary>
    Sub Raise(ByVal control As Control, ByVal method As String, ByVal e As EventArgs)
        control.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {e})
    End Sub

    ''' <summary>Types into a bound box and leaves it: its bindings write the text to the row.</summary>
    Sub Type(ByVal box As Control, ByVal text As String)
        box.Text = text
        For Each binding As Binding In box.DataBindings
            binding.WriteValue()
        Next
    End Sub

    ''' <summary>Opens the screen as the menu does (New, then Show) on a fresh database; no message box.</summary>
    Function Open(Of T As {Form, New})() As T
        FreshDatabase()
        Dim screen As New T()
        Assert.Empty(CloseMessageBoxes(Sub() screen.Show()))
        Return screen
    End Function

    ''' <summary>Closes the screen and opens it anew on the same database, as the menu does.</summary>
    Function Reopen(Of T As {Form, New})(ByVal screen As T) As T
        screen.Close()
        screen = New T()
        screen.Show()
        Return screen
    End Function

    ''' <summary>The rows that a grid shows.</summary>
    Function Rows(ByVal grid As DataGrid) As DataRowCollection
        Return CType(grid.DataSource, DataSet).Tables(grid.DataMember).Rows
    End Function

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
