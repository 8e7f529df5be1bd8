' Test helpers: a fresh folder with a Jezici.sqlite made from the shipped schema, and SQL run on it.
Friend Module Baza

    Function NovaBaza() As String
        Dim mapa As String = Path.Combine(Path.GetTempPath(), "jezici-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(mapa)
        Izvrsi(mapa, File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Jezici.sql")))
        Return mapa
    End Function

    ' Runs sql on the folder's Jezici.sqlite, binding the values in order to its ? placeholders.
    Function Izvrsi(mapa As String, sql As String, ParamArray vrijednosti() As Object) As Object
        Using con As New SQLiteConnection("Data Source=" & Path.Combine(mapa, "Jezici.sqlite"))
            con.Open()
            Using cmd As New SQLiteCommand(sql, con)
                For Each v In vrijednosti
                    cmd.Parameters.Add(New SQLiteParameter With {.Value = v})
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

End Module
