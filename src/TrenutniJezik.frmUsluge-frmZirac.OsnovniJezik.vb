' Holds the interface captions for the services, bank-account and account-entry screens as
' bindable string properties, plus the default texts for printed documents and the loading of the
' language list from the SQLite database. Every caption setter stores its value and raises a
' change notification, so bound controls update when a language is applied. A few read-only
' variants (upper-case, or with a trailing colon) are computed from another caption's field; that
' caption's setter raises their notifications too. RefreshJezika fills _TablicaJezici from the
' Jezici table. DajIDJezikOsnovni and DajNazivJezikOsnovni read the row flagged Osnovni = 1 from
' TablaJezici and fall back to -1 or an empty string. UcitajDefault and PropertyDajDefaultValue
' supply the built-in Croatian texts.
Option Strict Off
Imports System.Data.SQLite
Imports System.ComponentModel
Imports Jezici.Glavno

Partial Public Class TrenutniJezik
    Implements INotifyPropertyChanged, IDisposable


#Region "Jezik globale"

    ''' <summary>
    ''' Every caption property below has the same shape: the getter returns a backing field declared
    ''' elsewhere in the partial class, and the setter stores the value and then notifies under the
    ''' property's own name, written as a literal string. Bindings match on that string, so a
    ''' misspelt literal leaves bound controls showing the old text.
    ''' </summary>
    Public Property frmUnosZiro_PoslovnaBanka() As String
        Get
            Return _frmUnosZiro_PoslovnaBanka
        End Get
        Set(ByVal value As String)
            _frmUnosZiro_PoslovnaBanka = value
            NotifyPropertyChanged("frmUnosZiro_PoslovnaBanka")
        End Set
    End Property

    Public Property frmUnosZiro_SpremiRacun() As String
        Get
            Return _frmUnosZiro_SpremiRacun
        End Get
        Set(ByVal value As String)
            _frmUnosZiro_SpremiRacun = value
            NotifyPropertyChanged("frmUnosZiro_SpremiRacun")
        End Set
    End Property

    Public Property frmUsluge_BrisanjeToolTip() As String
        Get
            Return _frmUsluge_BrisanjeToolTip
        End Get
        Set(ByVal value As String)
            _frmUsluge_BrisanjeToolTip = value
            NotifyPropertyChanged("frmUsluge_BrisanjeToolTip")
        End Set
    End Property

    Public Property frmUsluge_btnPopisExcel() As String
        Get
            Return _frmUsluge_btnPopisExcel
        End Get
        Set(ByVal value As String)
            _frmUsluge_btnPopisExcel = value
            NotifyPropertyChanged("frmUsluge_btnPopisExcel")
        End Set
    End Property

    Public Property frmUsluge_btnSpremiPdf() As String
        Get
            Return _frmUsluge_btnSpremiPdf
        End Get
        Set(ByVal value As String)
            _frmUsluge_btnSpremiPdf = value
            NotifyPropertyChanged("frmUsluge_btnSpremiPdf")
        End Set
    End Property

    Public Property frmUsluge_btnSpremiWord() As String
        Get
            Return _frmUsluge_btnSpremiWord
        End Get
        Set(ByVal value As String)
            _frmUsluge_btnSpremiWord = value
            NotifyPropertyChanged("frmUsluge_btnSpremiWord")
        End Set
    End Property

    Public Property frmUsluge_chkJednaka() As String
        Get
            Return _frmUsluge_chkJednaka
        End Get
        Set(ByVal value As String)
            _frmUsluge_chkJednaka = value
            NotifyPropertyChanged("frmUsluge_chkJednaka")
        End Set
    End Property

    Public Property frmUsluge_FiltriranjePopisa() As String
        Get
            Return _frmUsluge_FiltriranjePopisa
        End Get
        Set(ByVal value As String)
            _frmUsluge_FiltriranjePopisa = value
            NotifyPropertyChanged("frmUsluge_FiltriranjePopisa")
        End Set
    End Property

    Public Property frmUsluge_KnjigaPrometaPDF() As String
        Get
            Return _frmUsluge_KnjigaPrometaPDF
        End Get
        Set(ByVal value As String)
            _frmUsluge_KnjigaPrometaPDF = value
            NotifyPropertyChanged("frmUsluge_KnjigaPrometaPDF")
        End Set
    End Property

    Public Property frmUsluge_KnjigaPrometaWord() As String
        Get
            Return _frmUsluge_KnjigaPrometaWord
        End Get
        Set(ByVal value As String)
            _frmUsluge_KnjigaPrometaWord = value
            NotifyPropertyChanged("frmUsluge_KnjigaPrometaWord")
        End Set
    End Property

    Public Property frmUsluge_lnkKnjigaPrometaUsluga() As String
        Get
            Return _frmUsluge_lnkKnjigaPrometaUsluga
        End Get
        Set(ByVal value As String)
            _frmUsluge_lnkKnjigaPrometaUsluga = value
            NotifyPropertyChanged("frmUsluge_lnkKnjigaPrometaUsluga")
        End Set
    End Property

    Public Property frmUsluge_lnkPopisUsluga() As String
        Get
            Return _frmUsluge_lnkPopisUsluga
        End Get
        Set(ByVal value As String)
            _frmUsluge_lnkPopisUsluga = value
            NotifyPropertyChanged("frmUsluge_lnkPopisUsluga")
        End Set
    End Property

    Public Property frmUsluge_ManjaOd() As String
        Get
            Return _frmUsluge_ManjaOd
        End Get
        Set(ByVal value As String)
            _frmUsluge_ManjaOd = value
            NotifyPropertyChanged("frmUsluge_ManjaOd")
        End Set
    End Property

    Public Property frmUsluge_NazivUsluge() As String
        Get
            Return _frmUsluge_NazivUsluge
        End Get
        Set(ByVal value As String)
            _frmUsluge_NazivUsluge = value
            NotifyPropertyChanged("frmUsluge_NazivUsluge")
        End Set
    End Property

    Public Property frmUsluge_NovaUsluga() As String
        Get
            Return _frmUsluge_NovaUsluga
        End Get
        Set(ByVal value As String)
            _frmUsluge_NovaUsluga = value
            NotifyPropertyChanged("frmUsluge_NovaUsluga")
        End Set
    End Property

    Public Property frmUsluge_SifraUsluge() As String
        Get
            Return _frmUsluge_SifraUsluge
        End Get
        Set(ByVal value As String)
            _frmUsluge_SifraUsluge = value
            NotifyPropertyChanged("frmUsluge_SifraUsluge")
        End Set
    End Property

    Public Property frmUsluge_VecaOd() As String
        Get
            Return _frmUsluge_VecaOd
        End Get
        Set(ByVal value As String)
            _frmUsluge_VecaOd = value
            NotifyPropertyChanged("frmUsluge_VecaOd")
        End Set
    End Property

    ''' <summary>
    ''' The frmZirac captions start here. Some of them also feed the derived read-only properties
    ''' further down.
    ''' </summary>
    Public Property frmZirac_FiltrirajPodatke() As String
        Get
            Return _frmZirac_FiltrirajPodatke
        End Get
        Set(ByVal value As String)
            _frmZirac_FiltrirajPodatke = value
            NotifyPropertyChanged("frmZirac_FiltrirajPodatke")
        End Set
    End Property

    Public Property frmZirac_Filtriranje() As String
        Get
            Return _frmZirac_Filtriranje
        End Get
        Set(ByVal value As String)
            _frmZirac_Filtriranje = value
            NotifyPropertyChanged("frmZirac_Filtriranje")
        End Set
    End Property

    Public Property frmZirac_Isplate() As String
        Get
            Return _frmZirac_Isplate
        End Get
        Set(ByVal value As String)
            ' The field is stored before either notification is raised, so a control refreshed by
            ' the second notification already reads the new value.
            _frmZirac_Isplate = value
            NotifyPropertyChanged("frmZirac_Isplate")
            ' The upper-case variant has no field of its own. Its notification must be raised
            ' here, or controls bound to it would keep the previous text after a language change.
            NotifyPropertyChanged("frmZirac_Isplate_Veliko")
        End Set
    End Property

    ''' <summary>
    ''' The setter is empty, so assigning to this property has no effect. The value only changes
    ''' through frmZirac_Isplate.
    ''' </summary>
    Public Property frmZirac_Isplate_Veliko() As String
        Get
            ' Computed on every read from the frmZirac_Isplate field with String.ToUpper, which
            ' uses the current culture's casing; for example "Isplate" becomes "ISPLATE". Unlike
            ' the colon variant below, this needs the field to be set before a binding reads it.
            Return _frmZirac_Isplate.ToUpper()
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Property frmZirac_PopisUplataIsplata() As String
        Get
            Return _frmZirac_PopisUplataIsplata
        End Get
        Set(ByVal value As String)
            _frmZirac_PopisUplataIsplata = value
            NotifyPropertyChanged("frmZirac_PopisUplataIsplata")
        End Set
    End Property

    Public Property frmZirac_Racun() As String
        Get
            Return _frmZirac_Racun
        End Get
        Set(ByVal value As String)
            _frmZirac_Racun = value
            NotifyPropertyChanged("frmZirac_Racun")
        End Set
    End Property

    Public Property frmZirac_Sve() As String
        Get
            Return _frmZirac_Sve
        End Get
        Set(ByVal value As String)
            _frmZirac_Sve = value
            NotifyPropertyChanged("frmZirac_Sve")
        End Set
    End Property

    Public Property frmZirac_Uplate() As String
        Get
            Return _frmZirac_Uplate
        End Get
        Set(ByVal value As String)
            ' Storing the value and raising both notifications keeps frmZirac_Uplate_Veliko in
            ' step, exactly as the Isplate pair above does.
            _frmZirac_Uplate = value
            NotifyPropertyChanged("frmZirac_Uplate")
            NotifyPropertyChanged("frmZirac_Uplate_Veliko")
        End Set
    End Property

    ''' <summary>
    ''' Read-only in effect: the empty setter discards any assigned value, and the getter
    ''' upper-cases the frmZirac_Uplate field on each read.
    ''' </summary>
    Public Property frmZirac_Uplate_Veliko() As String
        Get
            Return _frmZirac_Uplate.ToUpper()
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Property frmZirac_Vrsta() As String
        Get
            Return _frmZirac_Vrsta
        End Get
        Set(ByVal value As String)
            _frmZirac_Vrsta = value
            NotifyPropertyChanged("frmZirac_Vrsta")
            ' Raised so that labels bound to the colon form pick up the new caption as well.
            NotifyPropertyChanged("frmZirac_Vrsta_Dvotocka")
        End Set
    End Property

    Public Property frmZirac_Vrsta_Dvotocka() As String
        Get
            ' Appends a space and a colon, so "Vrsta" becomes "Vrsta :". VB's & treats a Nothing
            ' field as an empty string, so an unset caption yields " :" instead of an error.
            Return _frmZirac_Vrsta & " :"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Property frmZirac_ZiroRacuni() As String
        Get
            Return _frmZirac_ZiroRacuni
        End Get
        Set(ByVal value As String)
            _frmZirac_ZiroRacuni = value
            NotifyPropertyChanged("frmZirac_ZiroRacuni")
        End Set
    End Property

    Public Property frmZirac_Novi() As String
        Get
            Return _frmZirac_Novi
        End Get
        Set(ByVal value As String)
            _frmZirac_Novi = value
            NotifyPropertyChanged("frmZirac_Novi")
        End Set
    End Property

    Public Property frmZirac_PopisZiroRacuna() As String
        Get
            Return _frmZirac_PopisZiroRacuna
        End Get
        Set(ByVal value As String)
            _frmZirac_PopisZiroRacuna = value
            NotifyPropertyChanged("frmZirac_PopisZiroRacuna")
        End Set
    End Property

    ''' <summary>
    ''' Returns the ID of the language row marked as the base language, or -1 when that row cannot
    ''' be read.
    ''' </summary>
    Public Function DajIDJezikOsnovni() As Integer

        Try
            ' DataTable.Select with the filter "Osnovni = 1" returns the matching rows, and (0)
            ' takes the first of them, so with several flagged rows the first one wins. No match
            ' (index out of range) or a non-numeric ID makes CInt or the indexer throw, which
            ' leads to the catch.
            Return CInt(TablaJezici.Select("Osnovni = 1")(0)("ID"))

        Catch ex As Exception
            ' -1 is the sentinel value, so callers have to test for it before using the result as
            ' a key.
            Return -1
        End Try

    End Function

    ''' <summary>
    ''' Same lookup as DajIDJezikOsnovni, but it returns the Naziv column as text.
    ''' </summary>
    Public Function DajNazivJezikOsnovni() As String

        Try
            ' A DBNull Naziv gives an empty string through ToString. A missing row throws and is
            ' caught below.
            Return TablaJezici.Select("Osnovni = 1")(0)("Naziv").ToString()

        Catch ex As Exception
            Return String.Empty
        End Try

    End Function
#End Region


#Region "Promjena svih vrijednosti iz jezici"

    ''' <summary>
    ''' Writes the built-in Croatian texts straight into the backing fields, bypassing the setters,
    ''' so no change notifications are raised and bound controls are not refreshed by this call
    ''' alone. The function has no Return statement, so the Byte result is always 0.
    ''' </summary>
    Function UcitajDefault() As Byte

        ' Conjunction and number-word fragments (hundred, thousand, million, billion) in their
        ' singular and plural forms.
        _Veznik = "i"
        _Stotina = "sto"
        _StotinaM = "stotine"
        _Tisuca = "tisuća"
        _TisucaM = "tisuće"
        _Milijun = "milijun"
        _Milijarda = "milijarda"
        _MilijardaM = "milijarde"
        _MilijunM = "milijuna"


        ' Captions used in document headers; several keep a trailing " : " so that a value can be
        ' appended directly.
        _ValutaPlacanja = "Valuta plaćanja : "
        _DatumIsporuke = "Datum isporuke :"
        _NacinPlacanja = "Način plaćanja : "
        _MB = "MB : "

        ' Column headings for the item table on printed documents.
        _Rbr = "Rbr."
        _Sifra = "Šifra"
        _NazivArtikla = "Naziv artikla / usluge"
        _MjernaJedinica = "Mjera"
        _KataloskiBroj = "Kat.br."
        _Kolicina = "Količina"
        _Cijena = "Cijena"
        _RabatPosto = "Rabat (%)"
        _RabatIznos = "Rabat"
        _PopustPosto = "Popust (%)"
        _PopustIznos = "Popust"
        _CijenaMinusRabat = "Cij.-Rab."
        _PorezKolona = "Porez"
        _Iznos = "Iznos"
        ' Markers and carry-over texts for multi-page output. The trailing spaces in the two
        ' carry-over strings are part of the value and are repeated exactly in
        ' PropertyDajDefaultValue.
        _Storno = "STORNO"
        _Stranica = "Stranica "
        _PrenosNaSljedecuStranu = "Prijenos na sljedeću stranicu   "
        _DonosSaPrethodneStrane = "Donos sa prethodne stranice   "
        ' Captions for the totals block.
        _IznosIznos = "IZNOS :"
        _IznosUkupno = "UKUPNO :"
        _PorezUkupno = "POREZ :"
        _RabatUkupno = "RABAT :"
        _PopustUkupno = "POPUST :"
        _DokumentUkupno = "UKUPNO ZA PLATITI :"
        _RobuPreuzeo = "Robu preuzeo :"
        _RobuPredao = "Robu predao :"
        ' Document number prefixes and bank or tax identifier labels, each ending in a space or
        ' separator so that the number can follow directly.
        _BrojPonude = "PONUDA br. "
        _DevizniRacun = "Dev.rčn. : "
        _BrojRacuna = "RAČUN br. "
        _ZiroRacun = "ž.r. "
        _OIB_TEXT = "OIB : "
        _PDV_ID = "PDV ID : "
        _SWIFT_TEXT = "SWIFT : "
        _IBAN_TEXT = "IBAN   : "
        _TECAJ_TEXT = "Tečaj   : "
        _VALUTA_TEXT = "Valuta : "

    End Function

    '-------------------------------------------------------------------------------------------------
    ' Funkcija koja vraća default vrijednost svojstva TrenutniJezik čije ime je proslijeđeno u args 
    Public Function PropertyDajDefaultValue(_PropertyName As String) As String

        ' Stays empty for any name without a Case below, for example "Veznik", so callers get an
        ' empty string instead of an error.
        Dim ReturnValue As String = String.Empty

        ' Keys are the property names without the leading underscore of the backing fields;
        ' "Tisuca", for instance, returns "tisuća".
        Select Case _PropertyName

            Case "Stotina"
                ReturnValue = "sto"

            Case "StotinaM"
                ReturnValue = "stotine"

            Case "Tisuca"
                ReturnValue = "tisuća"

            Case "TisucaM"
                ReturnValue = "tisuće"

            Case "Milijun"
                ReturnValue = "milijun"

            Case "MilijunM"
                ReturnValue = "milijuna"

            Case "Milijarda"
                ReturnValue = "milijarda"

            Case "MilijardaM"
                ReturnValue = "milijarde"

            Case "VALUTA_TEXT"
                ReturnValue = "Valuta : "

            Case "TECAJ_TEXT"
                ReturnValue = "Tečaj   : "

            Case "SWIFT_TEXT"
                ReturnValue = "SWIFT : "

            Case "IBAN_TEXT"
                ReturnValue = "IBAN   : "

            Case "ZiroRacun"
                ReturnValue = "ž.r. "

            Case "OIB_TEXT"
                ReturnValue = "OIB : "

            Case "PDV_ID"
                ReturnValue = "PDV ID : "

            Case "BrojPonude"
                ReturnValue = "PONUDA br. "

            Case "DevizniRacun"
                ReturnValue = "Dev.rčn. : "

            Case "BrojRacuna"
                ReturnValue = "RAČUN br. "

            Case "ValutaPlacanja"
                ReturnValue = "Valuta plaćanja : "

            Case "DatumIsporuke"
                ReturnValue = "Datum isporuke : "

            Case "NacinPlacanja"
                ReturnValue = "Način plaćanja : "

            Case "MB"
                ReturnValue = "MB : "

            Case "Rbr"
                ReturnValue = "Rbr."

            Case "Sifra"
                ReturnValue = "Šifra"

            Case "NazivArtikla"
                ReturnValue = "Naziv artikla / usluge"

            Case "MjernaJedinica"
                ReturnValue = "Mjera"

            Case "Kolicina"
                ReturnValue = "Količina"

            Case "Cijena"
                ReturnValue = "Cijena"

            Case "RabatPosto"
                ReturnValue = "Rabat (%)"

            Case "RabatIznos"
                ReturnValue = "Rabat"

            Case "PopustPosto"
                ReturnValue = "Popust (%)"

            Case "PopustIznos"
                ReturnValue = "Popust"

            Case "CijenaMinusRabat"
                ReturnValue = "Cij.-Rab."

            Case "Iznos"
                ReturnValue = "Iznos"

            Case "IznosIznos"
                ReturnValue = "IZNOS :"

            Case "Storno"
                ReturnValue = "STORNO"

            Case "Stranica"
                ReturnValue = "Stranica "

            Case "PrenosNaSljedecuStranu"
                ReturnValue = "Prijenos na sljedeću stranicu   "

            Case "DonosSaPrethodneStrane"
                ReturnValue = "Donos sa prethodne stranice   "

            Case "IznosUkupno"
                ReturnValue = "UKUPNO :"

            Case "PorezUkupno"
                ReturnValue = "POREZ :"

            Case "RabatUkupno"
                ReturnValue = "RABAT :"

            Case "PopustUkupno"
                ReturnValue = "POPUST :"

            Case "DokumentUkupno"
                ReturnValue = "UKUPNO ZA PLATITI :"

            Case "RobuPreuzeo"
                ReturnValue = "Robu preuzeo :"

            Case "RobuPredao"
                ReturnValue = "Robu predao :"

        End Select

        Return ReturnValue
    End Function

    ''' <summary>
    ''' Reloads the language list from the database at PutDoBaze into _TablicaJezici. If the full
    ''' query fails, it retries with only the original three columns. Errors are reported in a
    ''' message box and never thrown to the caller, and the Byte result is always 0.
    ''' </summary>
    Public Function RefreshJezika() As Byte
        Using con As New SQLiteConnection(PutDoBaze)
            Try
                ' The table is cleared before the connection opens. If both queries fail, the
                ' table stays empty and the base-language lookups return their fallback values.
                _TablicaJezici.Rows.Clear()
                
                con.Open()

                ' Values are copied by position, so this column order must match the column order
                ' of _TablicaJezici: ID, Naziv, Osnovni, GID, Veznik.
                Using Cmd As SQLiteCommand = New SQLiteCommand("SELECT ID, Naziv, Osnovni, GID, Veznik FROM Jezici", con),
                      DataReader As SQLiteDataReader = Cmd.ExecuteReader

                    With DataReader
                        Dim Red As DataRow = Nothing
                        Dim i As Integer

                        ' Each database row becomes one new DataRow. With five selected columns
                        ' the inner loop fills indexes 0 through 4.
                        While .Read

                            Red = _TablicaJezici.NewRow
                            For i = 0 To .FieldCount - 1
                                ' Item(i) copies the raw value, so a NULL in the database arrives
                                ' as DBNull in the table row.
                                Red(i) = .Item(i)
                            Next

                            _TablicaJezici.Rows.Add(Red)
                        End While

                        ' The reader is closed explicitly before the Using block disposes it and
                        ' the command.
                        .Close()
                    End With
                End Using
            Catch ex As Exception

                ' This second attempt runs only when the first query or the read loop throws.
                Try

                    '******************************************************************************************
                    'Izlazi u slucaju da su napravljeni novi stupci u .db dokumentu
                    ' Runs on the connection opened above. If Open itself failed, this also fails
                    ' and ends in the message box. Rows loaded here leave GID and Veznik unset.
                    Using Cmd2 As SQLiteCommand = New SQLiteCommand("SELECT ID, Naziv, Osnovni FROM Jezici", con),
                          DataReader As SQLiteDataReader = Cmd2.ExecuteReader

                        With DataReader
                            Dim Red As DataRow = Nothing
                            Dim i As Integer

                            While .Read

                                Red = _TablicaJezici.NewRow
                                ' FieldCount is 3 here, so only ID, Naziv and Osnovni are copied
                                ' into each new row.
                                For i = 0 To .FieldCount - 1
                                    Red(i) = .Item(i)
                                Next

                                _TablicaJezici.Rows.Add(Red)
                            End While
                            .Close()
                        End With
                    End Using
                    '******************************************************************************************

                Catch ex_source As Exception
                    ' The error is shown and then swallowed. RefreshJezika returns normally, so a
                    ' caller cannot tell a failed load from a successful one.
                    MsgBox("Greška kod učitavanja jezika !!!" & vbCrLf &
                           "Opis greške : " & ex_source.Message,
                        MsgBoxStyle.Critical, "Greška")
                End Try

            Finally
                ' This runs on every path. The connection is closed here, and the enclosing Using
                ' then disposes it.
                con.Close()
            End Try

        End Using

    End Function

#End Region


End Class
