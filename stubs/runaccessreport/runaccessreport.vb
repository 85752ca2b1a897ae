' Stand-in for the outside report runner, which runs a report inside Access, a host program that is
' not here and is not rebuilt. It runs no report: for each request it appends one line to
' runaccessreport.log in its working directory, with the report, view, filter and where that
' DoCmdOpenReport hands it, and the format and folder when given.
Module runaccessreport

    Sub Main(ByVal args() As String)
        Dim given As New Dictionary(Of String, String)
        For Each arg As String In args
            Dim colon As Integer = arg.IndexOf(":"c)
            If arg.StartsWith("/") AndAlso colon > 1 Then given(arg.Substring(1, colon - 1)) = arg.Substring(colon + 1)
        Next
        Dim fields As New List(Of String)
        For Each name As String In {"report", "view", "filter", "where", "format", "folder"}
            If given.ContainsKey(name) Then
                fields.Add(name & "=" & given(name))
            ElseIf name <> "format" AndAlso name <> "folder" Then
                fields.Add(name & "=")
            End If
        Next
        File.AppendAllText("runaccessreport.log", String.Join(vbTab, fields) & Environment.NewLine)
    End Sub

End Module
