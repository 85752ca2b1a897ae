Partial Public Class SalesbyYearDialog
   Inherits System.Windows.Forms.Form


   ''' <summary>
   ''' Any error raised by DoCmdClose jumps to L1, which shows its description in a message box and
   ''' then leaves through ExitRoutine.
   ''' </summary>
   Public Sub Cancel_Click(sender As System.Object, e As System.EventArgs) Handles Cancel.Click
      On Error GoTo L1
      DoCmdClose()
ExitRoutine:
      ' Exit Sub keeps the normal path from falling into the handler below.
      Exit Sub
L1:
      MessageBox.Show(Err.Description)
      Resume ExitRoutine
   End Sub

   ''' <summary>
   ''' Setting Visible to False does not dispose the form, so the date boxes and ShowDetails keep
   ''' their values.
   ''' </summary>
   Public Sub OK_Click(sender As System.Object, e As System.EventArgs) Handles OK.Click
      On Error GoTo L1
      Me.Visible = False
ExitRoutine:
      Exit Sub
' If hiding fails, the user gets a fixed message rather than the error text.
L1:
      Dim message As String = "To use this form, you must preview or print the Sales by Year " &
                              "report from the Database window or Design view."
      Dim title As String = "Open from Report"
      MessageBox.Show(message, title)
      Resume ExitRoutine
   End Sub

   Private Sub SetTextBoxes(icurrent As Integer)
      Try

      Catch ex As Exception
      End Try
   End Sub


   Private Sub SetCheckBoxes(icurrent As Integer)

   End Sub

   Private Sub DoCmdQuit()
      ' Dispose runs the form's Dispose override, which also releases components.
      Me.Dispose()
   End Sub

   Private Sub SalesbyYearDialog_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
   End Sub

End Class
