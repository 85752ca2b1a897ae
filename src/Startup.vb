Public Class Startup
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub SetCheckBoxes(ByVal icurrent As Integer)
    End Sub

    Private Sub DoCmdQuit()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Bound to the OK button through Handles, so the designer code adds no separate click wiring.
    ''' </summary>
    Public Sub OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK.Click
        ' Close current form.
        CloseForm()
    End Sub

    Private Sub Startup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The relative path resolves against the current working directory, so if the file is
        ' missing there, Image.FromFile throws during Load.
        Logo.Image = Image.FromFile("../Images/Logo.bmp")
    End Sub
End Class
