Imports System.Data.OleDb

Module northwind_m
Public _strwhere As String = ""

    Public northwindconnstr As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=..\Data\northwind.mdb;Password=;User ID=Admin"


    Public Sub Main()
    Application.Run(New FormMenu())
    End Sub

    Public Function set_Form(ByRef formname As String) As Form
    
   
        Select Case formname
        Case "Startup"
            set_Form = New Startup()
        Case "Categories"
            set_Form = New Categories()
        Case "Customer Labels Dialog"
            set_Form = New CustomerLabelsDialog()
        Case "Customer Orders"
            set_Form = New CustomerOrders()
        Case "Customer Orders Subform2"
            set_Form = New CustomerOrdersSubform2()
        Case "Customer Phone List"
            set_Form = New CustomerPhoneList()
        Case "Customers"
            set_Form = New Customers()
        Case "Product List"
            set_Form = New ProductList()
        Case "Customer Orders Subform1"
            set_Form = New CustomerOrdersSubform1()
        Case "Employees"
            set_Form = New Employees()
        Case "Employees (page break)"
            set_Form = New Employeespagebreak()
        Case "Main Switchboard"
            set_Form = New MainSwitchboard()
        Case "Orders"
            set_Form = New Orders()
        Case "Orders Subform"
            set_Form = New OrdersSubform()
        Case "Products"
            set_Form = New Products()
        Case "Sales by Year Dialog"
            set_Form = New SalesbyYearDialog()
        Case "Sales Reports Dialog"
            set_Form = New SalesReportsDialog()
        Case "Suppliers"
            set_Form = New Suppliers()
        End Select


    End Function

    Public Sub DoCmdClose()

        System.Windows.Forms.Form.ActiveForm.Close()

    End Sub

    Public Sub DoCmdOpenForm(ByRef formname As String, ByRef View As Short, ByRef FilterName As String, ByRef WhereCondition As String, ByRef DataMode As Short, ByRef WindowMode As Short, ByRef OpenArgs As String)

        If Find_Form(formname) Then

            _strwhere = WhereCondition
            Dim objform As Form = set_Form(formname)

            objform.Show()

        End If


    End Sub

    Public Function Find_Form(ByRef formname As String) As Boolean
        Select Case formname
            Case "Startup"
                Return True
            Case "Sales Analysis"
                ' set_Form makes no such screen yet.
                MsgBox("Under Conversion!")
            Case "Categories"
                Return True
            Case "Customer Labels Dialog"
                Return True
            Case "Customer Orders"
                Return True
            Case "Customer Orders Subform2"
                Return True
            Case "Customer Phone List"
                Return True
            Case "Customers"
                Return True
            Case "Product List"
                Return True
            Case "Quarterly Orders"
                ' set_Form makes no such screen yet.
                MsgBox("Under Conversion!")
            Case "Quarterly Orders Subform"
                ' set_Form makes no such screen yet.
                MsgBox("Under Conversion!")
            Case "Customer Orders Subform1"
                Return True
            Case "Employees"
                Return True
            Case "Employees (page break)"
                Return True
            Case "Main Switchboard"
                Return True
            Case "Orders"
                Return True
            Case "Orders Subform"
                Return True
            Case "Products"
                Return True
            Case "Sales by Year Dialog"
                Return True
            Case "Sales Reports Dialog"
                Return True
            Case "Suppliers"
                Return True
            Case Else
                MsgBox("Under Conversion!")
        End Select

    End Function

    'reportname	The name of the report.
    'filtername	Optional	The name of the filter in effect for the object. If the filter name is omitted, the object has no filter. 
    'wherecondition	    A valid SQL WHERE clause without the word "WHERE."

    Public Sub DoCmdOpenReport(ByRef Reportname As String, Optional ByRef View As Integer = 2, Optional ByRef FilterName As String = "", Optional ByRef WhereCondition As String = "")
        'to make it easy to develop we run them with normal access
        'The runner is named with a forward slash and closed by its quote, so that both Windows
        'and Mono find it
        'This was written to avoid problems with the dialogs or wizards that open and do
        'something automatically
        Dim strcmd As String

        If View = 0 Or View = 2 Then 'we just use print preview to display it
            strcmd = """../runaccessreport.exe"" /dbname:""c:\northwind\northwind.mdb"" /report:""" & Reportname & _
                    """ /view:" & View & _
                    " /filter:""" & FilterName & _
                    """  /where:""" & WhereCondition & """ "

        Else
            'This redirects the report to the web
            strcmd = """../runaccessreport.exe"" /dbname:""c:\northwind\northwind.mdb"" /report:""" & Reportname & _
                    """  /filter:""" & FilterName & _
                    """  /where:""" & WhereCondition & """" & _
                    " /format:HTML /folder:""c:\accessreports"" /extension:htm"

    End If
        Shell(strcmd, AppWinStyle.Hide, False, -1)

    End Sub

    Public Sub LoadDataGrid(ByVal objdatagrid As System.Windows.Forms.DataGrid, ByVal dgname As String, ByVal strsql As String, ByVal ParamArray values() As Object)
        Dim objcmd As OleDbCommand
        Dim dgdataset As New System.Data.DataSet()
        Dim dgoledbDataAdapter As New OleDb.OleDbDataAdapter()
        Try
            Dim objconn As New OleDb.OleDbConnection(northwindconnstr)

            objcmd = objconn.CreateCommand()
            objcmd.CommandText = strsql
            ' Each value fills the next ? of strsql.
            For Each value As Object In values
                objcmd.Parameters.Add(New OleDbParameter() With {.Value = value})
            Next

            dgoledbDataAdapter.SelectCommand = objcmd
            dgoledbDataAdapter.Fill(dgdataset, dgname)

            With objdatagrid
                .CaptionText = dgname
                .DataSource = dgdataset
                .DataMember = dgname
            End With
        Catch ex As Exception
            MsgBox("Problem to load " + dgname + "-" + ex.Message)
        End Try

    End Sub
    Public Function GetValue(ByRef strsql As String) As Double
        Dim objcmd As OleDbCommand
        Dim objconn As New OleDb.OleDbConnection(northwindconnstr)
        Try
            objconn.Open()
            objcmd = New OleDbCommand(strsql, objconn)
            GetValue = objcmd.ExecuteScalar()
        Catch ex As Exception
            GetValue = 0
        Finally
            objconn.Close()
        End Try
    End Function
    ''' <summary>
    ''' Handles Binding.Parse of a bound box whose text the screen formats: "$1,234.50" goes back
    ''' into its number column as 1234.50, a dd-MMM-yyyy date into its date column, and an empty box
    ''' is null.
    ''' </summary>
    Public Sub ParseFormatted(ByVal sender As Object, ByVal e As ConvertEventArgs)
        Dim text As String = e.Value.ToString()
        If text = "" Then
            e.Value = DBNull.Value
        ElseIf e.DesiredType Is GetType(Date) Then
            e.Value = Date.Parse(text)
        Else
            e.Value = System.Convert.ChangeType(Decimal.Parse(text.Replace("$", "")), e.DesiredType)
        End If
    End Sub
    ''' <summary>
    ''' Refresh: puts the record that the currency manager shows back as it was last loaded or
    ''' saved. Under Mono a value typed after a move is already in the row, where
    ''' CancelCurrentEdit does not reach it. A record just added is not in its table yet: it is
    ''' left to CancelCurrentEdit, which drops it.
    ''' </summary>
    Public Sub RejectCurrentRow(ByVal manager As BindingManagerBase)
        If manager.Count > 0 AndAlso CurrentRow(manager).RowState <> DataRowState.Detached Then CurrentRow(manager).RejectChanges()
    End Sub

    ''' <summary>
    ''' The row that the currency manager shows. The position does not index the table's Rows: a
    ''' deleted row stays in Rows and a row just added is not there yet.
    ''' </summary>
    Public Function CurrentRow(ByVal manager As BindingManagerBase) As DataRow
        Return CType(manager.Current, DataRowView).Row
    End Function

    ''' <summary>
    ''' Before a save, puts the value chosen in each list into the column of the current row that
    ''' bears the list's name: the ID of the clCombointIDName or clCombostrIDName item that the list
    ''' shows, or else its text. An empty list leaves the column null.
    ''' </summary>
    Public Sub SetComboColumns(ByVal manager As BindingManagerBase, ByVal ParamArray combos() As System.Windows.Forms.ComboBox)
        If manager.Count = 0 Then Exit Sub
        Dim row As DataRowView = manager.Current
        For Each objcombo As System.Windows.Forms.ComboBox In combos
            Dim v As Object = DBNull.Value
            If objcombo.Text <> "" Then v = objcombo.Text
            For Each objdata As Object In objcombo.Items
                If Not TypeOf objdata Is String AndAlso objdata.Name = objcombo.Text Then v = objdata.ID
            Next
            If Not row(objcombo.Name).Equals(v) Then row(objcombo.Name) = v
        Next
    End Sub

    Public Sub SetintListBox(ByVal objlistbox As Object, ByVal v As String)
        Dim objdata As clCombointIDName
        If v = "" Then
            objlistbox.Text = ""
        Else
            Dim i As Short
            For i = 0 To objlistbox.Items.Count - 1
                objdata = objlistbox.Items(i)
                If CInt(v) = objdata.ID Then
                    objlistbox.Text = objdata.Name
                    Exit Sub
                End If
            Next

        End If
    End Sub
    Public Sub SetstrListBox(ByVal objlistbox As Object, ByVal v As String)
        Dim objdata As clCombostrIDName
        If v = "" Then
            objlistbox.Text = ""
        Else
            Dim i As Short
            For i = 0 To objlistbox.Items.Count - 1
                objdata = objlistbox.Items(i)
                If v = objdata.ID Then
                    objlistbox.Text = objdata.Name
                    Exit Sub
                End If
            Next

        End If
    End Sub

    Public Function getComboCol(ByVal objComboBox As System.Windows.Forms.ComboBox, ByVal ith As Integer) As String

        Dim strdata() As String = Split(objComboBox.Text, "|")
        getComboCol = ""
        ' A column that the text does not have, as in text typed without "|", gives "".
        If ith >= 0 And ith <= UBound(strdata) Then
            getComboCol = strdata(ith)
        End If

    End Function

    Public Sub SetintComboBox(ByVal objcombo As System.Windows.Forms.ComboBox, ByVal v As String)
        Dim objdata As clCombointIDName
        If v = "" Then
            ' No entry stays selected, so that picking any entry shows it. Under Mono a list filled
            ' through DataSource goes to its first entry at the first -1, and to none at the second.
            objcombo.SelectedIndex = -1
            objcombo.SelectedIndex = -1
            objcombo.Text = ""
        Else
            Dim i As Short
            For i = 0 To objcombo.Items.Count - 1
                objdata = objcombo.Items(i)
                If CInt(v) = objdata.ID Then
                    objcombo.Text = objdata.Name
                    Exit Sub
                End If
            Next

        End If
    End Sub

    Public Sub SetstrComboBox(ByVal objcombo As System.Windows.Forms.ComboBox, ByVal v As String)
        Dim objdata As clCombostrIDName
        If v = "" Then
            ' As in SetintComboBox, the second -1 leaves no entry selected.
            objcombo.SelectedIndex = -1
            objcombo.SelectedIndex = -1
            objcombo.Text = ""
        Else
            Dim i As Short
            For i = 0 To objcombo.Items.Count - 1
                objdata = objcombo.Items(i)
                If v = objdata.ID Then
                    objcombo.Text = objdata.Name
                    Exit Sub
                End If
            Next

        End If
    End Sub

    Public Sub LoadComboBox(ByVal rstype As String, ByVal rs As String, ByVal cntrl As Object, ByRef ierror As Integer)
        ierror = 0
        Dim v As String
        Dim i As Integer
        Dim ncols As Integer
        Dim str1 As String
        Dim objcommand As OleDbCommand
        Dim objconnect As OleDbConnection
        Dim objdatareader As OleDbDataReader
        Dim objdata1 As clCombointIDName
        Dim objdata2 As clCombostrIDName
        Dim objcoll As Microsoft.VisualBasic.Collection
        Try
            cntrl.Items.Clear()
            If rstype = "V" Then
                ncols = Len(rs)

                str1 = ""
                For i = 1 To ncols
                    v = Mid(rs, i, 1)
                    If v = ";" Then
                        cntrl.Items.Add(str1)
                        str1 = ""
                    Else
                        str1 = str1 & v
                    End If
                Next
                If str1 <> "" Then
                    cntrl.Items.Add(str1)
                End If
            ElseIf rstype = "T" Then
                objcoll = New Microsoft.VisualBasic.Collection
                objconnect = New OleDb.OleDbConnection(northwindconnstr)
                objconnect.Open()
                objcommand = New OleDbCommand(rs, objconnect)
                objdatareader = objcommand.ExecuteReader()
                ncols = objdatareader.FieldCount
                If InStr(objdatareader.GetDataTypeName(0), "_I") = 0 Then
                    While objdatareader.Read()
                        objdata2 = New clCombostrIDName
                        objdata2.ID = objdatareader.GetValue(0)
                        If ncols > 1 Then
                            str1 = ""
                            For i = 0 To ncols - 1
                                str1 = str1 & objdatareader.GetValue(i)
                                If i <> ncols - 1 Then
                                    str1 = str1 & "|"
                                End If
                            Next
                        Else
                            str1 = objdatareader.GetValue(0).ToString
                        End If
                        objdata2.Name = str1
                        objcoll.Add(objdata2)
                    End While
                Else
                    While objdatareader.Read()
                        objdata1 = New clCombointIDName
                        objdata1.ID = objdatareader.GetValue(0)


                        If ncols > 1 Then
                            str1 = ""
                            For i = 1 To ncols - 1
                                str1 = str1 & objdatareader.GetValue(i)
                                If i <> ncols - 1 Then
                                    str1 = str1 & " "
                                End If
                            Next
                        Else
                            str1 = objdatareader.GetValue(0).ToString
                        End If
                        objdata1.Name = str1
                        objcoll.Add(objdata1)
                    End While
                End If
                objdatareader.Close()
                With cntrl
                    .DataSource = objcoll
                    .ValueMember = "ID"
                    .DisplayMember = "Name"
                End With
                objconnect.Close()
                cntrl.Refresh()
            End If


        Catch ex As Exception
            ierror = 1
        Finally
            ' A failed query or read leaves neither the reader nor the connection open.
            If Not objdatareader Is Nothing Then objdatareader.Close()
            If Not objconnect Is Nothing Then objconnect.Close()
        End Try


    End Sub
    Public Sub DoCmdSetWarnings(ByRef yesno As Boolean)

    End Sub

    Public Function Sum(ByVal v As String) As Double

    End Function

    Public Function Nz(ByVal Ex As Object, Optional ByVal V As Object = Nothing) As Object
        If Not IsNothing(V) Then
            If IsNothing(Ex) OrElse IsDBNull(Ex) Then
                Return V
            End If
        Else
            If IsNothing(Ex) OrElse IsDBNull(Ex) Then
                Return 0
            End If
        End If
        Return Ex
    End Function

    Public Sub DoCmdHourglass(ByRef onoff As Boolean)

    End Sub

    Public Sub DoCmdRename(ByVal NewName As String, ByVal acobj As Integer, ByVal OldName As String)

    End Sub

    Public Sub DoCmdDeleteObject(ByRef acobj As Integer, ByRef objName As String)

    End Sub
    Public Sub DoCmdOpenQuery(ByRef queryname As String)

    End Sub
    Public Sub DoCmdRunSQL(ByRef strsql As String)

    End Sub

    Public Function DLookup(ByRef fname As String, ByRef tname As String, Optional ByRef strwhere As String = "") As Object

    End Function

    Public Function DCount(ByRef fname As String, ByRef tname As String, Optional ByRef strwhere As String = "") As Object

    End Function

    Public Function DMax(ByRef fname As String, ByRef tname As String, Optional ByRef strwhere As String = "") As Object

    End Function

    Public Function DMin(ByRef fname As String, ByRef tname As String, Optional ByRef strwhere As String = "") As Object

    End Function

    Public Function DSum(ByRef fname As String, ByRef tname As String, Optional ByRef strwhere As String = "") As Object

    End Function

    Public Function DValue(ByRef func As String, ByRef fname As String, ByRef tname As String, Optional ByRef strwhere As String = "") As Object

    End Function

    Public Sub Line_Input(ByVal Filenum As Integer, ByVal Str As String)

    End Sub
    Public Sub File_Open(ByVal Filename As String, ByVal Fmode As Integer, ByVal Filenum As Integer)

    End Sub

    Public Function IsLoaded(ByVal strFormName As String) As Boolean

    End Function

    Public Function CloseForm() As Boolean
        DoCmdClose()
        Return True
    End Function

End Module

Friend Class clCombointIDName
    Private _id As Integer
    Private _name As String = ""
    Public Sub New()
        _id = 0
    End Sub
    Public Property ID() As Integer
        Get
            Return _id
        End Get
        Set(ByVal Value As Integer)
            _id = Value
        End Set
    End Property
    Public Property Name() As String
        Get
            Return _name
        End Get
        Set(ByVal Value As String)
            _name = Value
        End Set
    End Property
    Public Overrides Function ToString() As String
        ToString = _name
    End Function
End Class
Friend Class clCombostrIDName
    Private _id As String
    Private _name As String = ""
    Public Sub New()
        _id = ""
    End Sub
    Public Property ID() As String
        Get
            Return _id
        End Get
        Set(ByVal Value As String)
            _id = Value
        End Set
    End Property
    Public Property Name() As String
        Get
            Return _name
        End Get
        Set(ByVal Value As String)
            _name = Value
        End Set
    End Property
    Public Overrides Function ToString() As String
        ToString = _name
    End Function
End Class
