Partial Public Class TrenutniJezik
        Implements System.ComponentModel.INotifyPropertyChanged, IDisposable


#Region " Const "

    ''' <summary>
    ''' Finds the default language (Osnovni = 1) and loads it. When there is none, it seeds a
    ''' Croatian default with its document labels. If anything in that path throws, it retries with
    ''' the older Jezici layout, which has no GId or Veznik columns and a shorter label set.
    ''' </summary>
    Function UcitajOsnovni() As Byte

        ' Stays False unless an existing default row is found, and only then is the language
        ' loaded at the end.
        Dim Osnovni As Boolean
        ' The single connection opened here serves both the newer path and the older-layout
        ' fallback in the Catch. The fallback's inserts therefore go to the same database, named
        ' by PutDoBaze, that UcitajJezik reads when it loads the language later.
        Using conn = New SQLite.SQLiteConnection(PutDoBaze)

            ' Everything from opening the connection to the last label insert sits inside this
            ' Try. A failure at any of those steps, not only at the first insert, switches to the
            ' older-layout inserts instead of leaving the method.
            Try
                ' The connection is opened once here. Every command below runs on it until the
                ' Finally closes it, including the MAX(ID) lookup, the inserts and the
                ' last_insert_rowid queries.
                conn.Open()

                ' When several rows are flagged as default, MAX(ID) picks the highest ID.
                Dim comm As New SQLite.SQLiteCommand("SELECT MAX(ID) FROM Jezici WHERE Osnovni = 1", conn)
                ' ExecuteScalar returns the first column of the first row. For example, with
                ' Osnovni = 1 on the rows with IDs 2 and 5, this gives 5 boxed as a 64-bit
                ' integer, CInt makes it 5, and UcitajJezik(5) runs at the end of the method.
                Dim obj As Object = comm.ExecuteScalar

                ' An aggregate over no rows still returns one row holding NULL, so "no default"
                ' arrives as DBNull and Osnovni keeps False. The Else is reached only if no row
                ' comes back at all.
                If obj IsNot Nothing Then
                    ' Only a real ID passes this test. The DBNull that comes back when no row is
                    ' flagged as default skips it, so the method goes on to seed a new default.
                    If Not obj.Equals(DBNull.Value) Then
                        ' CInt throws for an ID outside Integer range, and that exception lands in
                        ' the older-layout fallback below.
                        _IDJezik = CInt(obj)
                        ' This is the only place Osnovni becomes True, and only then does
                        ' UcitajJezik run after the connection is closed.
                        Osnovni = True
                    End If
                Else
                    ' An unassigned Boolean already starts as False, so this line only restates
                    ' that value for the branch with no returned row.
                    Osnovni = False
                End If

                ' With an existing default, only the conjunction is set here and every other text
                ' comes from UcitajJezik at the end. With no default, a new Croatian language and
                ' its labels are written to the database, and nothing is loaded into the fields in
                ' this call.
                If Osnovni Then
                    ' Looks the ID up in the in-memory table, not in the database, so the table
                    ' must already hold that row. Example: _IDJezik 3 gives the filter "ID = 3".
                    Dim row() As DataRow = _TablicaJezici.Select("ID = " & _IDJezik.ToString)
                    ' Select matches on the ID column, so exactly one row means the in-memory
                    ' table agrees with the ID just read from the database.
                    If row.Length = 1 Then
                        ' A missing Veznik column in the in-memory table throws here. It is caught
                        ' locally, so only the conjunction falls back to "i" and the language
                        ' still loads.
                        Try
                            ' UcitajJezik, called at the end with this same ID, repeats this
                            ' lookup and assigns _Veznik again. The value set here therefore lasts
                            ' only until that call.
                            _Veznik = row(0)("Veznik").ToString
                        Catch ex As Exception
                            _Veznik = "i"
                        End Try
                    Else
                        ' Zero or several matching rows also fall back to "i", the same value the
                        ' seeded default stores.
                        _Veznik = "i"
                    End If
                    'Učitaj jezik uz Id Jez
                Else
                    ' Osnovni = 1 is what lets the query above find this row as the default on the
                    ' next call.
                    comm.CommandText = "INSERT INTO Jezici (Naziv, Osnovni, GId, Veznik) VALUES ('Hrvatski',1, 17,'i')"
                    ' If Jezici lacks the GId or Veznik column, SQLite rejects this statement
                    ' before it adds any row. Control then moves to the older-layout insert, and
                    ' no half-made default is left behind from this step.
                    comm.ExecuteNonQuery()
                    ' last_insert_rowid is per connection, so it must run on this same connection
                    ' right after the insert, before any other insert changes it.
                    comm.CommandText = "SELECT last_insert_rowid()"
                    ' obj is reused here and now holds the row ID of the Hrvatski row just
                    ' inserted. That ID becomes the IDJezik of every label row written below.
                    obj = comm.ExecuteScalar()
                    ' Throwing here sends control to the older-layout fallback, which inserts
                    ' another default row.
                    If obj Is Nothing OrElse obj.Equals(DBNull.Value) Then Throw New Exception("Unos osnovnog jezika nije uspio !!!")

                    ' One command serves every label. The parameters are added once, and each
                    ' block below only swaps @Sta, @Vrijednost and @Vrsta before executing.
                    ' @IDJezik keeps the new language ID for all rows.
                    comm.CommandText = "INSERT INTO Rijeci (IDJezik, Sta, Vrijednost, Vrsta) VALUES (@IDJezik, @Sta, @Vrijednost, @Vrsta)"

                    With comm.Parameters
                        ' Int64 because SQLite row IDs are 64-bit; obj is passed through without
                        ' narrowing.
                        .Add("@IDJezik", DbType.Int64).Value = obj
                        ' @Sta, @Vrijednost and @Vrsta get no value when they are added. Each
                        ' label block below fills all three before its own ExecuteNonQuery.
                        .Add("@Sta", DbType.String)
                        .Add("@Vrijednost", DbType.String)
                        .Add("@Vrsta", DbType.Int32)
                    End With

                    ' Every label is stored with Vrsta 0, with Sta as the key and Vrijednost as
                    ' the printed text. The keys here and in the fallback branch must stay
                    ' identical, so add or rename a label in both places.
                    With comm.Parameters
                        ' Each Sta key must match one of the strings UcitajJezik compares against.
                        ' A key spelled any other way is still stored in Rijeci but never fills a
                        ' field.
                        .Item("@Sta").Value = "VALUTA_TEXT"
                        .Item("@Vrijednost").Value = "Valuta : "
                        .Item("@Vrsta").Value = 0
                    End With
                    ' Each insert runs on its own, with no transaction around them. If a later
                    ' insert throws, the labels already written stay in Rijeci under the new ID,
                    ' and the fallback then adds a second Hrvatski row with its own labels.
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "TECAJ_TEXT"
                        .Item("@Vrijednost").Value = "Tečaj   : "
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "SWIFT_TEXT"
                        .Item("@Vrijednost").Value = "SWIFT : "
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "IBAN_TEXT"
                        .Item("@Vrijednost").Value = "IBAN : "
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "OIB_TEXT"
                        .Item("@Vrijednost").Value = "OIB : "
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "PDV_ID"
                        .Item("@Vrijednost").Value = "PDV ID : "
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        ' Keys follow no single pattern, some with the _TEXT suffix and some
                        ' without. ZiroRacun is matched exactly as written and fills _ZiroRacun in
                        ' UcitajJezik.
                        .Item("@Sta").Value = "ZiroRacun"
                        .Item("@Vrijednost").Value = "ž.r. "
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "BrojRacuna"
                        .Item("@Vrijednost").Value = "RAČUN br. "
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "DevizniRacun"
                        .Item("@Vrijednost").Value = "Dev.rčn. : "
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "BrojPonude"
                        .Item("@Vrijednost").Value = "PONUDA br. "
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        ' ValutaPlacanja is a separate key from VALUTA_TEXT, and UcitajJezik reads
                        ' the two into different fields, _ValutaPlacanja and _VALUTA_TEXT.
                        ' Changing the text of one leaves the other untouched.
                        .Item("@Sta").Value = "ValutaPlacanja"
                        .Item("@Vrijednost").Value = "Valuta plaćanja : "
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "DatumIsporuke"
                        .Item("@Vrijednost").Value = "Datum isporuke : "
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "NacinPlacanja"
                        .Item("@Vrijednost").Value = "Način plaćanja : "
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "MB"
                        .Item("@Vrijednost").Value = "MB : "
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "Rbr"
                        .Item("@Vrijednost").Value = "Rbr."
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        ' Values containing Croatian letters such as Š are passed as DbType.String
                        ' parameter values, so neither they nor any apostrophe in a value need
                        ' quoting or escaping in the SQL text.
                        .Item("@Sta").Value = "Sifra"
                        .Item("@Vrijednost").Value = "Šifra"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "NazivArtikla"
                        .Item("@Vrijednost").Value = "Naziv artikla / usluge"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        ' UcitajJezik also recognizes KataloskiBroj and PorezKolona, but this
                        ' branch seeds neither. When the seeded language is loaded later, those
                        ' two fields keep the text of whichever language was loaded before it.
                        .Item("@Sta").Value = "MjernaJedinica"
                        .Item("@Vrijednost").Value = "Mjera"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "Kolicina"
                        .Item("@Vrijednost").Value = "Količina"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "Cijena"
                        .Item("@Vrijednost").Value = "Cijena"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "RabatPosto"
                        .Item("@Vrijednost").Value = "Rabat (%)"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "RabatIznos"
                        .Item("@Vrijednost").Value = "Rabat"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "PopustPosto"
                        .Item("@Vrijednost").Value = "Popust (%)"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "PopustIznos"
                        .Item("@Vrijednost").Value = "Popust"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        ' The order of the inserts has no effect on what is read back, because
                        ' UcitajJezik matches each row by its key. Order would matter only if the
                        ' same key were inserted twice, since the last row read wins.
                        .Item("@Sta").Value = "CijenaMinusRabat"
                        .Item("@Vrijednost").Value = "Cij.-Rab."
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "Iznos"
                        .Item("@Vrijednost").Value = "Iznos"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "Storno"
                        .Item("@Vrijednost").Value = "STORNO"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "Stranica"
                        .Item("@Vrijednost").Value = "Stranica"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "PrenosNaSljedecuStranu"
                        ' Trailing spaces in values are stored exactly as written, and trimming
                        ' them changes the printed text.
                        .Item("@Vrijednost").Value = "Prijenos na sljedeću stranicu   "
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "DonosSaPrethodneStrane"
                        .Item("@Vrijednost").Value = "Donos sa prethodne stranice   "
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        ' IznosIznos and IznosUkupno are distinct keys with distinct texts, "IZNOS
                        ' :" and "UKUPNO :", so each can be changed without affecting the other.
                        .Item("@Sta").Value = "IznosIznos"
                        .Item("@Vrijednost").Value = "IZNOS :"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()
                    With comm.Parameters
                        .Item("@Sta").Value = "IznosUkupno"
                        .Item("@Vrijednost").Value = "UKUPNO :"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()
                    With comm.Parameters
                        .Item("@Sta").Value = "PorezUkupno"
                        .Item("@Vrijednost").Value = "POREZ :"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()
                    With comm.Parameters
                        .Item("@Sta").Value = "RabatUkupno"
                        .Item("@Vrijednost").Value = "RABAT :"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()
                    With comm.Parameters
                        .Item("@Sta").Value = "PopustUkupno"
                        .Item("@Vrijednost").Value = "POPUST :"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "DokumentUkupno"
                        .Item("@Vrijednost").Value = "UKUPNO ZA PLATITI :"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "RobuPreuzeo"
                        .Item("@Vrijednost").Value = "Robu preuzeo :"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "RobuPredao"
                        .Item("@Vrijednost").Value = "Robu predao :"
                        .Item("@Vrsta").Value = 0
                    End With
                    ' No IznosiGrupe row is written for the new language. When that language is
                    ' loaded later, UcitajJezik uses its built-in Croatian number words.
                    comm.ExecuteNonQuery()

                End If
                ' This line is reached only when every statement above finished without throwing.
                ' On any throw the Catch below starts over with a fresh command of its own.
                comm.Dispose()

            Catch ex As Exception
                'Stara verzija
                Try

                    ' Any exception from the block above lands here, not only one caused by a
                    ' missing newer column. This insert leaves out GId and Veznik so it works on
                    ' the older Jezici layout.
                    Dim comm As New SQLite.SQLiteCommand("INSERT INTO Jezici (Naziv, Osnovni) VALUES ('Hrvatski',1)", conn)
                    ' The Naziv and Osnovni values match the newer insert. The older layout
                    ' therefore also flags this row as the default that the MAX(ID) query finds on
                    ' the next call.
                    comm.ExecuteNonQuery()
                    ' As in the newer branch, last_insert_rowid reads the ID of the insert just
                    ' run on this same connection.
                    comm.CommandText = "SELECT last_insert_rowid()"
                    ' This obj is a new local variable, because the one from the Try block is out
                    ' of scope here. The ID bound below is therefore the ID of the row inserted in
                    ' this branch.
                    Dim obj As Object = comm.ExecuteScalar()
                    ' An exception thrown here ends in the error message below.
                    If obj Is Nothing OrElse obj.Equals(DBNull.Value) Then Throw New Exception("Unos osnovnog jezika nije uspio !!!")

                    ' Both layouts use the same Rijeci columns, IDJezik, Sta, Vrijednost and
                    ' Vrsta; only the Jezici insert differs between them. Rijeci must therefore
                    ' have all four columns even in the older layout.
                    comm.CommandText = "INSERT INTO Rijeci (IDJezik, Sta, Vrijednost, Vrsta) VALUES (@IDJezik, @Sta, @Vrijednost, @Vrsta)"

                    With comm.Parameters
                        ' obj is bound exactly as ExecuteScalar returned it, so every label in
                        ' this branch gets the ID of the older-layout row.
                        .Add("@IDJezik", DbType.Int64).Value = obj
                        .Add("@Sta", DbType.String)
                        .Add("@Vrijednost", DbType.String)
                        .Add("@Vrsta", DbType.Int32)
                    End With

                    ' The older set has no VALUTA_TEXT, TECAJ_TEXT or PDV_ID labels. The rest
                    ' match the newer branch, with CijenaMinusRabat placed before the Popust
                    ' labels.
                    With comm.Parameters
                        ' Because VALUTA_TEXT, TECAJ_TEXT and PDV_ID are left out, loading a
                        ' language seeded here leaves _VALUTA_TEXT, _TECAJ_TEXT and _PDV_ID with
                        ' the values they held before.
                        .Item("@Sta").Value = "SWIFT_TEXT"
                        .Item("@Vrijednost").Value = "SWIFT : "
                        .Item("@Vrsta").Value = 0
                    End With
                    ' Here too each insert commits on its own. A failure partway leaves the new
                    ' Jezici row and the labels written so far in place, and the message box below
                    ' reports the error.
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "IBAN_TEXT"
                        .Item("@Vrijednost").Value = "IBAN : "
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "OIB_TEXT"
                        .Item("@Vrijednost").Value = "OIB : "
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "ZiroRacun"
                        .Item("@Vrijednost").Value = "ž.r. "
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "BrojRacuna"
                        .Item("@Vrijednost").Value = "RAČUN br. "
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "DevizniRacun"
                        .Item("@Vrijednost").Value = "Dev.rčn. : "
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "BrojPonude"
                        .Item("@Vrijednost").Value = "PONUDA br. "
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "ValutaPlacanja"
                        .Item("@Vrijednost").Value = "Valuta plaćanja : "
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "DatumIsporuke"
                        .Item("@Vrijednost").Value = "Datum isporuke : "
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "NacinPlacanja"
                        .Item("@Vrijednost").Value = "Način plaćanja : "
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "MB"
                        .Item("@Vrijednost").Value = "MB : "
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "Rbr"
                        .Item("@Vrijednost").Value = "Rbr."
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "Sifra"
                        .Item("@Vrijednost").Value = "Šifra"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "NazivArtikla"
                        .Item("@Vrijednost").Value = "Naziv artikla / usluge"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "MjernaJedinica"
                        .Item("@Vrijednost").Value = "Mjera"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "Kolicina"
                        .Item("@Vrijednost").Value = "Količina"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "Cijena"
                        .Item("@Vrijednost").Value = "Cijena"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "RabatPosto"
                        .Item("@Vrijednost").Value = "Rabat (%)"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "RabatIznos"
                        .Item("@Vrijednost").Value = "Rabat"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        ' Placing CijenaMinusRabat before the Popust labels changes only the order
                        ' of the inserts. UcitajJezik reads rows by key, so the fields it loads
                        ' come out the same as with the newer branch.
                        .Item("@Sta").Value = "CijenaMinusRabat"
                        .Item("@Vrijednost").Value = "Cij.-Rab."
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "PopustPosto"
                        .Item("@Vrijednost").Value = "Popust (%)"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "PopustIznos"
                        .Item("@Vrijednost").Value = "Popust"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "Iznos"
                        .Item("@Vrijednost").Value = "Iznos"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "Storno"
                        .Item("@Vrijednost").Value = "STORNO"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "Stranica"
                        .Item("@Vrijednost").Value = "Stranica"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "PrenosNaSljedecuStranu"
                        .Item("@Vrijednost").Value = "Prijenos na sljedeću stranicu   "
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "DonosSaPrethodneStrane"
                        .Item("@Vrijednost").Value = "Donos sa prethodne stranice   "
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "IznosIznos"
                        .Item("@Vrijednost").Value = "IZNOS :"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()
                    With comm.Parameters
                        .Item("@Sta").Value = "IznosUkupno"
                        .Item("@Vrijednost").Value = "UKUPNO :"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()
                    With comm.Parameters
                        .Item("@Sta").Value = "PorezUkupno"
                        .Item("@Vrijednost").Value = "POREZ :"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()
                    With comm.Parameters
                        .Item("@Sta").Value = "RabatUkupno"
                        .Item("@Vrijednost").Value = "RABAT :"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()
                    With comm.Parameters
                        .Item("@Sta").Value = "PopustUkupno"
                        .Item("@Vrijednost").Value = "POPUST :"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()
                    With comm.Parameters
                        .Item("@Sta").Value = "DokumentUkupno"
                        .Item("@Vrijednost").Value = "UKUPNO ZA PLATITI :"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "RobuPreuzeo"
                        .Item("@Vrijednost").Value = "Robu preuzeo :"
                        .Item("@Vrsta").Value = 0
                    End With
                    comm.ExecuteNonQuery()

                    With comm.Parameters
                        .Item("@Sta").Value = "RobuPredao"
                        .Item("@Vrijednost").Value = "Robu predao :"
                        .Item("@Vrsta").Value = 0
                    End With
                    ' This is the last label of this branch. As in the newer branch, nothing is
                    ' written to IznosiGrupe, and KataloskiBroj and PorezKolona are not seeded.
                    comm.ExecuteNonQuery()
                    ' The command is disposed only after the last label insert succeeds. On a
                    ' throw, control goes straight to the message box below.
                    comm.Dispose()

                Catch exc As Exception
                    ' Reached only when the older-layout path also fails. Osnovni is cleared, so
                    ' no language is loaded afterwards.
                    MsgBox("Greška kod učitavanja jezika !!!" & vbNewLine & _
                           "Opis greške : " & exc.Message, MsgBoxStyle.Critical, "Greška")
                    Osnovni = False
                End Try
            Finally
                ' The connection is closed before UcitajJezik runs below. UcitajJezik opens its
                ' own connection on PutDoBaze, so this method's connection is no longer open while
                ' the language is read.
                conn.Close()
                conn.Dispose()
            End Try

        End Using

        ' Runs after the connection has been closed, and only for an existing default. A default
        ' seeded above is not loaded in this call, because Osnovni stays False on that path.
        If Osnovni Then UcitajJezik(_IDJezik)
    End Function


#End Region
    ''' <summary>
    ''' RaiseEvent does nothing when no handler is attached, so no null check is needed.
    ''' </summary>
    Private Sub NotifyPropertyChanged(ByVal info As String)
        ' Me is sent as the sender and info is passed on unchanged as the property name. Handlers
        ' receive exactly the name the caller gave, and nothing here checks that it names a real
        ' property.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(info))
    End Sub

End Class
