' Stands in for the Excel program, which the forms start as "Excel.exe /r file" to show a sample
' workbook read-only: prints each sheet's used cells, a row a line, tab-separated. The switch /r
' is skipped.
Module Viewer

    Sub Main(ByVal args As String())
        Dim app As New Excel.Application
        For Each file As String In args.Where(Function(a) a <> "/r")
            Dim book As Excel.Workbook = app.Workbooks.Open(file)
            For s As Integer = 1 To book.Worksheets.Count
                Dim sheet As Excel.Worksheet = book.Worksheets(s)
                Console.WriteLine("[" & sheet.Name & "]")
                Dim cells As Object = sheet.UsedRange.Value
                If TypeOf cells Is Array Then
                    For r As Integer = 1 To cells.GetUpperBound(0)
                        Console.WriteLine(String.Join(vbTab, Enumerable.Range(1, cells.GetUpperBound(1)).Select(Function(c) CStr(cells(r, c)))))
                    Next
                Else
                    Console.WriteLine(cells)
                End If
            Next
        Next
        app.Quit()
    End Sub

End Module
