''' <summary>
''' Plant databases for tests. NewPlant makes a plant as the program's new-plant code does: a row in
''' the main database (point = MAX(point)+1), the file maint_DB_&lt;id&gt;.sdf copied from the template
''' maint_DB_1000.sdf with its own Plant row, then opens it as the main window does
''' (AppDatabase.Collegamento) and leaves PlantNum on it. Clear removes every plant.
''' </summary>
Public NotInheritable Class TestDatabase

    Public Shared Function PlantFile(ByVal number As Integer) As String
        Return IO.Path.Combine(AppDatabase.GetAppPath(), "maint_DB_" & number & ".sdf")
    End Function

    Public Shared Function NewPlant(Optional ByVal name As String = "Test plant") As Integer
        AppDatabase.MainConnect()
        Dim cmd As New SqlServerCe.SqlCeCommand("INSERT INTO Plant(point, name) SELECT COALESCE(MAX(point), 0) + 1, @name FROM Plant", AppDatabase.CnMain)
        cmd.Parameters.AddWithValue("@name", name)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "SELECT MAX(id) FROM Plant"
        Dim number As Integer = CInt(cmd.ExecuteScalar())
        AppDatabase.CnMain.Close()
        IO.File.Copy(PlantFile(1000), PlantFile(number), True)
        If Not AppDatabase.Collegamento(number) Then Throw New InvalidOperationException("Collegamento failed for " & PlantFile(number))
        Dim row As New SqlServerCe.SqlCeCommand("INSERT INTO Plant(id, name) VALUES(@id, @name)", AppDatabase.Cnn)
        row.Parameters.AddWithValue("@id", number)
        row.Parameters.AddWithValue("@name", name)
        row.ExecuteNonQuery()
        AppDatabase.PlantNum = number
        Return number
    End Function

    ''' <summary>
    ''' Empties the main database's plant list and deletes the plant files and their backups.
    ''' </summary>
    Public Shared Sub Clear()
        If AppDatabase.Cnn IsNot Nothing Then AppDatabase.Cnn.Close()
        AppDatabase.MainConnect()
        Dim cmd As New SqlServerCe.SqlCeCommand("DELETE FROM Plant", AppDatabase.CnMain)
        cmd.ExecuteNonQuery()
        AppDatabase.CnMain.Close()
        For Each f As String In IO.Directory.GetFiles(AppDatabase.GetAppPath(), "maint_DB_*.sdf*")
            If f <> PlantFile(1000) Then IO.File.Delete(f)
        Next
    End Sub
End Class
