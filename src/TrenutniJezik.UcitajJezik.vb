' Loads the text labels for one language into the TrenutniJezik fields used for document captions
' and number words. The language's conjunction comes from the in-memory table _TablicaJezici. The
' captions come from the Rijeci table, and the hundred, thousand, million and billion words come
' from the IznosiGrupe table of the SQLite database at PutDoBaze. Caption fields whose key has no
' row keep whatever value they held before the call. When no caption row is read, including when
' loading fails before the first row, UcitajOsnovni is called afterwards.
Imports System.Data.SQLite
Imports System.Data
Imports System.ComponentModel

Partial Public Class TrenutniJezik
    Implements INotifyPropertyChanged, IDisposable

#Region "Varijable"

    'VOZNE STVARI
#End Region

    ''' <summary>
    ''' Switches the current language to JezikId by overwriting the caption fields in place; errors
    ''' are shown to the user in a message box rather than rethrown.
    ''' </summary>
    Public Function UcitajJezik(ByVal JezikId As Integer) As Byte

        ' Becomes True on the first Rijeci row read and decides whether UcitajOsnovni runs at the
        ' end, so an empty result set or an exception before any row leads to the fallback.
        Dim Ucitano As Boolean = False

        Using SQLiteCon As New SQLiteConnection(PutDoBaze)
            Dim CMD As SQLiteCommand = Nothing
            Dim Rdr As SQLiteDataReader = Nothing
            Try
                ' Stored before any query runs, so the Rijeci lookup uses it; the new id stays set
                ' even if loading later fails.
                _IDJezik = JezikId

                ' The filter expression is built from the number, so JezikId 3 gives "ID = 3";
                ' only a single matching row is used, and zero or several matches fall back to
                ' "i".
                Dim Red() As DataRow = _TablicaJezici.Select("ID = " & JezikId.ToString)
                If (Red.Length = 1) Then
                    Try
                        ' A missing Veznik column throws here and is caught below, giving "i"; a
                        ' DBNull value becomes an empty string rather than the default.
                        _Veznik = Red(0)("Veznik").ToString
                    Catch ex As Exception
                        _Veznik = "i"
                    End Try
                Else
                    _Veznik = "i"
                End If

                SQLiteCon.Open()
                ' Each row is a key/value pair: Sta names the caption and Vrijednost holds its
                ' text in this language.
                CMD = New SQLiteCommand("SELECT Sta, Vrijednost FROM Rijeci WHERE IDJezik = " & _IDJezik.ToString, SQLiteCon)
                Rdr = CMD.ExecuteReader
                With Rdr
                    While .Read
                        Ucitano = True
                        ' Keys are compared exactly and case-sensitively; an unknown key is
                        ' ignored, and a key present twice keeps the text of the later row.
                        Dim Sta As String = .Item(0).ToString
                        If Sta = "VALUTA_TEXT" Then
                            _VALUTA_TEXT = .Item(1).ToString
                        ElseIf Sta = "TECAJ_TEXT" Then
                            _TECAJ_TEXT = .Item(1).ToString
                        ElseIf Sta = "SWIFT_TEXT" Then
                            _SWIFT_TEXT = .Item(1).ToString
                        ElseIf Sta = "IBAN_TEXT" Then
                            _IBAN_TEXT = .Item(1).ToString
                        ElseIf Sta = "ZiroRacun" Then
                            _ZiroRacun = .Item(1).ToString
                        ElseIf Sta = "OIB_TEXT" Then
                            _OIB_TEXT = .Item(1).ToString
                        ElseIf Sta = "PDV_ID" Then
                            _PDV_ID = .Item(1).ToString

                        ElseIf Sta = "BrojPonude" Then
                            _BrojPonude = .Item(1).ToString
                        ElseIf Sta = "DevizniRacun" Then
                            _DevizniRacun = .Item(1).ToString
                        ElseIf Sta = "BrojRacuna" Then
                            _BrojRacuna = .Item(1).ToString
                        ElseIf Sta = "ValutaPlacanja" Then
                            _ValutaPlacanja = .Item(1).ToString
                        ElseIf Sta = "DatumIsporuke" Then
                            _DatumIsporuke = .Item(1).ToString
                        ElseIf Sta = "NacinPlacanja" Then
                            _NacinPlacanja = .Item(1).ToString
                        ElseIf Sta = "MB" Then
                            _MB = .Item(1).ToString
                        ElseIf Sta = "Rbr" Then
                            _Rbr = .Item(1).ToString
                        ElseIf Sta = "Sifra" Then
                            _Sifra = .Item(1).ToString
                        ElseIf Sta = "NazivArtikla" Then
                            _NazivArtikla = .Item(1).ToString
                        ElseIf Sta = "MjernaJedinica" Then
                            _MjernaJedinica = .Item(1).ToString
                        ElseIf Sta = "KataloskiBroj" Then
                            _KataloskiBroj = .Item(1).ToString
                        ElseIf Sta = "Kolicina" Then
                            _Kolicina = .Item(1).ToString
                        ElseIf Sta = "Cijena" Then
                            _Cijena = .Item(1).ToString
                        ElseIf Sta = "RabatPosto" Then
                            _RabatPosto = .Item(1).ToString
                        ElseIf Sta = "RabatIznos" Then
                            _RabatIznos = .Item(1).ToString
                        ElseIf Sta = "PopustPosto" Then
                            _PopustPosto = .Item(1).ToString
                        ElseIf Sta = "PopustIznos" Then
                            _PopustIznos = .Item(1).ToString
                        ElseIf Sta = "PorezKolona" Then
                            _PorezKolona = .Item(1).ToString
                        ElseIf Sta = "CijenaMinusRabat" Then
                            _CijenaMinusRabat = .Item(1).ToString
                        ElseIf Sta = "IznosIznos" Then
                            _IznosIznos = .Item(1).ToString
                        ElseIf Sta = "Iznos" Then
                            _Iznos = .Item(1).ToString
                        ElseIf Sta = "Storno" Then
                            _Storno = .Item(1).ToString
                        ElseIf Sta = "Stranica" Then
                            _Stranica = .Item(1).ToString
                        ElseIf Sta = "PrenosNaSljedecuStranu" Then
                            _PrenosNaSljedecuStranu = .Item(1).ToString
                        ElseIf Sta = "DonosSaPrethodneStrane" Then
                            _DonosSaPrethodneStrane = .Item(1).ToString
                        ElseIf Sta = "IznosUkupno" Then
                            _IznosUkupno = .Item(1).ToString
                        ElseIf Sta = "PorezUkupno" Then
                            _PorezUkupno = .Item(1).ToString
                        ElseIf Sta = "RabatUkupno" Then
                            _RabatUkupno = .Item(1).ToString

                        ElseIf Sta = "PopustUkupno" Then
                            _PopustUkupno = .Item(1).ToString
                        ElseIf Sta = "DokumentUkupno" Then
                            _DokumentUkupno = .Item(1).ToString
                        ElseIf Sta = "RobuPreuzeo" Then
                            _RobuPreuzeo = .Item(1).ToString
                        ElseIf Sta = "RobuPredao" Then
                            _RobuPredao = .Item(1).ToString
                        End If
                    End While
                    ' The reader is closed here so the same command and connection can run the
                    ' next query.
                    .Close()
                End With

                'IznosGrupe
                CMD.CommandText = "SELECT Sto, StoM, Tisuca, TisucaM, Milion, MilionM, Milijarda, MilijardaM FROM IznosiGrupe WHERE IDJezik=" & JezikId.ToString
                ' SingleRow reads just the first row for the language, and any further rows are
                ' not used.
                Rdr = CMD.ExecuteReader(CommandBehavior.SingleRow)
                If Rdr.Read Then
                    _Stotina = Rdr.Item("Sto").ToString
                    _StotinaM = Rdr.Item("StoM").ToString
                    _Tisuca = Rdr.Item("Tisuca").ToString
                    _TisucaM = Rdr.Item("TisucaM").ToString
                    _Milijun = Rdr.Item("Milion").ToString
                    _MilijunM = Rdr.Item("MilionM").ToString
                    _Milijarda = Rdr.Item("Milijarda").ToString
                    _MilijardaM = Rdr.Item("MilijardaM").ToString
                Else
                    ' These Croatian words are used when the language has no IznosiGrupe row; each
                    ' plural-form field ending in M is set alongside its singular.
                    _Stotina = "sto"
                    _StotinaM = "stotine"
                    _Tisuca = "tisuća"
                    _TisucaM = "tisuće"
                    _Milijun = "milijun"
                    _Milijarda = "milijarda"
                    _MilijardaM = "milijarde"
                    _MilijunM = "milijuna"
                End If
                Rdr.Close()

            Catch ex As Exception
                ' Any failure in either query ends loading at that point, and fields assigned
                ' before the failure keep their new values.
                MsgBox("Greška kod učitavanja jezika !!!" & vbNewLine & "Opis greške : " & ex.Message, MsgBoxStyle.Critical, "Greška")
            Finally
                ' Runs on both the success and error paths, releasing the reader, command and
                ' connection.
                If Rdr IsNot Nothing Then Rdr.Close()
                If CMD IsNot Nothing Then CMD.Dispose()
                SQLiteCon.Close()
            End Try
        End Using

        ' The fallback runs outside the Using block, after the connection has been closed.
        If Ucitano = False Then UcitajOsnovni()
    End Function

End Class
