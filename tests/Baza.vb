' Test helpers: a fresh folder with a Jezici.sqlite made from the shipped schema, and SQL run on it.
Friend Module Baza

    ' A new, empty temporary folder.
    Function NovaMapa() As String
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "jezici-" & Guid.NewGuid().ToString("N"))).FullName
    End Function

    Function NovaBaza() As String
        Dim mapa = NovaMapa()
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

    ' Adds a row to Jezici; its GID is id * 10.
    Sub DodajJezik(mapa As String, id As Integer, naziv As String, osnovni As Integer, veznik As String)
        Izvrsi(mapa, "INSERT INTO Jezici (ID, Naziv, Osnovni, GID, Veznik) VALUES (?, ?, ?, ?, ?)", id, naziv, osnovni, id * 10, veznik)
    End Sub

    Sub DodajRijec(mapa As String, idJezik As Integer, sta As String, vrijednost As String)
        Izvrsi(mapa, "INSERT INTO Rijeci (IDJezik, Sta, Vrijednost, Vrsta) VALUES (?, ?, ?, 0)", idJezik, sta, vrijednost)
    End Sub

    ' A folder with Hrvatski (ID 1, the default, with its words) and English (ID 2, with its words,
    ' number-group words and the number words of 5).
    Function DvaJezika() As String
        Dim mapa = NovaBaza()
        DodajJezik(mapa, 1, "Hrvatski", 1, "i")
        DodajRijec(mapa, 1, "BrojRacuna", "RAČUN broj ")
        DodajJezik(mapa, 2, "English", 0, "and")
        DodajRijec(mapa, 2, "BrojRacuna", "INVOICE no. ")
        DodajRijec(mapa, 2, "DokumentUkupno", "TOTAL :")
        Izvrsi(mapa, "INSERT INTO IznosiGrupe VALUES (2, 'hundred', 'hundreds', 'thousand', 'thousands', 'million', 'millions', 'billion', 'billions')")
        Izvrsi(mapa, "INSERT INTO IznosiBroj VALUES (5, 2, 'five', 'five thousand', NULL, '')")
        Return mapa
    End Function

End Module
