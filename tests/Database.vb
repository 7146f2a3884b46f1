''' <summary>A fresh database file, made by the program's own start step (DBAddTables.GetSetTables).</summary>
Public Module Database
    Public Function Fresh() As String
        Dim dir = IO.Path.Combine(IO.Path.GetTempPath(), "jalnerel-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(dir)
        AppDomain.CurrentDomain.SetData("DataDirectory", dir)
        Call New DLLClass.DBAddTables().GetSetTables()
        Return dir
    End Function
End Module
