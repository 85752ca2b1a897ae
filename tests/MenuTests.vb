' Sub Main runs on its own thread while the test waits for the menu window and drives it through
' Invoke. The about box and the menu items are then checked on a FormMenu made directly. Main's
' thread must end once Exit is clicked.
Imports System.Threading

''' <summary>Jobs 1 to 3: the menu window that Sub Main opens, its about box and its Exit.</summary>
Public Class MenuTests

    <Fact>
    Public Sub MainOpensTheMenuWithEveryScreenAndExitEndsTheProgram()
        Dim menu As FormMenu = Nothing
        Dim program As New Thread(Sub() northwind_m.Main())
        program.Start()
        ' The test polls up to 100 times, 100 ms apart (about 10 seconds), for a menu whose handle
        ' exists, since Invoke needs that handle.
        For i As Integer = 1 To 100
            menu = Application.OpenForms.OfType(Of FormMenu)().FirstOrDefault()
            If menu IsNot Nothing AndAlso menu.IsHandleCreated Then Exit For
            Thread.Sleep(100)
        Next
        Assert.NotNull(menu)
        Assert.Equal("northwind Menu", menu.Text)
        ' The menu belongs to the program's thread, so its items are read through Invoke. There
        ' are 19 items, and Exit comes last.
        Dim items As String() = menu.Invoke(Function() menu.MenuForm.MenuItems.Cast(Of MenuItem)().Select(Function(item) item.Text).ToArray())
        Assert.Equal(19, items.Length)
        Assert.Equal("Exit", items.Last())
        Assert.Contains("Employees (page break)", items)

        menu.Invoke(Sub() menu.cmdExit.PerformClick())
        ' Exit has 10 000 ms to end Main's thread, and no form may stay open afterwards.
        Assert.True(program.Join(10000), "the program did not end")
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub AboutShowsItsMessageBox()
        Using menu As New FormMenu()
            menu.Show()
            Assert.Equal({"about"}, Ui.CloseMessageBoxes(Sub() menu.Menuabout.PerformClick()))
        End Using
    End Sub

End Class
