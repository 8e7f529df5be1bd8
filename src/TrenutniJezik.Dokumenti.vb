Imports System.ComponentModel

Partial Public Class TrenutniJezik
    Implements INotifyPropertyChanged
    Implements IDisposable


#Region "Readonly Propertis - Stavke koje se ne pune konstruktorom, ali se direktno preko Rjecnik(); pozivaju"

    ''' <summary>Tablica jezici, sluzila je za binding Jezika</summary>
    Public Property TablaJezici() As DataTable
        Get
            ' The setter discards whatever is assigned, so assigning through this property leaves
            ' the table as it was. Neither accessor calls NotifyPropertyChanged.
            Return _TablicaJezici
        End Get
        Set(ByVal value As DataTable)
            'Citanje jezika auto. puni listu TablicaJezici
        End Set
    End Property

    ''' <summary>ID aktivnog jezika</summary>
    Public Property IDJezik() As Integer
        Get
            ' DajStringBroj filters IznosiBroj on this same field, so the value returned here is
            ' the language its words come from. Assigning to IDJezik is ignored and raises
            ' nothing.
            Return _IDJezik
        End Get
        Set(ByVal value As Integer)
            'Citanje jezika auto. postavlja _IDJezik
        End Set
    End Property

    ''' <summary>Vraca string odredjenog broja</summary>
    ''' <param name="Broj">Broj</param>
    ''' <param name="sta">Jedinicno = 3, Tisuca = 2, Milion = 1, Milijarda = 0</param>
    Public Function DajStringBroj(ByVal Broj As Integer, ByVal sta As Integer) As String
        ' Starts as an empty string, so every path that ends in the Catch returns "" and never
        ' Nothing.
        Dim Rijec As String = String.Empty

        ' The connection is made once, on the first call, from PutDoBaze and kept in dbBrojevi.
        ' This method never closes it, so every later call on the same instance reuses it.
        If dbBrojevi Is Nothing Then dbBrojevi = New SQLite.SQLiteConnection(PutDoBaze)
        ' Declared before the Try so the Finally can reach it. It stays Nothing when Open throws,
        ' because the command is built only after Open.
        Dim komanda As SQLite.SQLiteCommand = Nothing
        ' upit is built in two steps, the shared IFNULL prefix and then one of four tails. It is
        ' used only as the text of the new SQLiteCommand.
        Dim upit As String
        ' Open, the query and the read sit inside this Try. The connection constructor above does
        ' not, so an exception from creating dbBrojevi reaches the caller.
        Try
            ' Opens only when the connection isn't already open, so repeated calls don't open it
            ' twice, and a connection found closed is opened again. A failure to open is swallowed
            ' by the Catch and the caller gets an empty string.
            If dbBrojevi.State <> ConnectionState.Open Then dbBrojevi.Open()

            upit = "SELECT IFNULL("
            ' The column name can't be passed as a parameter, so it is picked here from four fixed
            ' names. Only the number and the language id go in as parameters, and sta itself never
            ' enters the SQL text. For any sta other than 0, 1, 2 or 3, upit stays the bare
            ' "SELECT IFNULL(". That text fails to execute, the Catch below takes it, and the
            ' method returns an empty string.
            Select Case sta
                ' Case 3 reads Jedinicno. For example, Broj = 7 with sta = 3 runs SELECT
                ' IFNULL(Jedinicno,'') FROM IznosiBroj WHERE Broj = 7 AND IDJezik = the value of
                ' _IDJezik.
                Case 3
                    upit = upit & "Jedinicno,'') FROM IznosiBroj WHERE Broj = @Broj AND IDJezik = @IDJezik"

                ' Case 2 reads Tisuca from the same row Case 3 would use. Only the column differs,
                ' so the same Broj and language always select the same row.
                Case 2
                    upit = upit & "Tisuca,'') FROM IznosiBroj WHERE Broj = @Broj AND IDJezik = @IDJezik"

                ' The SQL column is spelled Milion here, while the in-memory property further down
                ' is Milijun. The two are not linked, and setting Milijun changes nothing this
                ' query returns.
                Case 1
                    upit = upit & "Milion,'') FROM IznosiBroj WHERE Broj = @Broj AND IDJezik = @IDJezik"

                ' Case 0 reads Milijarda. Following the parameter's doc comment, larger scales sit
                ' at smaller values of sta: 3, 2, 1, 0 go from units up to Milijarda.
                Case 0
                    upit = upit & "Milijarda,'') FROM IznosiBroj WHERE Broj = @Broj AND IDJezik = @IDJezik"
            End Select

            ' A new command is built on every call. The four query texts differ only in the column
            ' name inside IFNULL.
            komanda = New SQLite.SQLiteCommand(upit, dbBrojevi)
            ' The parameter names must match the @Broj and @IDJezik placeholders in all four query
            ' texts. A rename in one place only leaves a placeholder unbound and sends the call
            ' into the Catch.
            komanda.Parameters.AddWithValue("@Broj", Broj)
            ' _IDJezik is read at the moment of the call. The word therefore follows whichever
            ' language is active when the method runs, not the one active when the connection was
            ' made.
            komanda.Parameters.AddWithValue("@IDJezik", _IDJezik)
            ' IFNULL turns a NULL cell into '', so a row whose word is missing gives an empty
            ' string and not DBNull. When no row matches both Broj and the active language,
            ' ExecuteScalar returns Nothing and ToString throws. The Catch then leaves Rijec empty
            ' as well. Callers get the same empty result for a missing row, an empty cell, an
            ' unknown sta or a failed Open, and can't tell them apart.
            Rijec = komanda.ExecuteScalar.ToString

        Catch ex As Exception

        Finally
            ' The guard matters when Open threw: komanda was never assigned then, and calling
            ' Dispose on Nothing would raise a second exception inside the Finally.
            If komanda IsNot Nothing Then komanda.Dispose()
        End Try
        ' On every path through the Try this is a String, never Nothing.
        Return Rijec
    End Function
#End Region
#Region "Properties - Stavke koje nisu spremljene u bazu vec ostaju samo u memoriji"

    ''' <summary>
    ''' Veznik through MilijunM only store the value and call nothing else. A binding to any of them
    ''' keeps the text it read until it reads the property again.
    ''' </summary>
    Public Property Veznik() As String
        Get
            Return _Veznik
        End Get
        Set(ByVal value As String)
            _Veznik = value
        End Set
    End Property

    ''' <summary>
    ''' Stotina and StotinaM are separate fields. Setting one leaves the other unchanged, and
    ''' neither is computed from the other the way the _Dvotocka captions are.
    ''' </summary>
    Public Property Stotina() As String
        Get
            Return _Stotina
        End Get
        Set(ByVal value As String)
            _Stotina = value
        End Set
    End Property


    ''' <summary>
    ''' Each M form (StotinaM, TisucaM, MilijunM, MilijardaM) has a field of its own next to the
    ''' word with the same stem. Of the four, only MilijardaM notifies.
    ''' </summary>
    Public Property StotinaM() As String
        Get
            Return _StotinaM
        End Get
        Set(ByVal value As String)
            _StotinaM = value
        End Set
    End Property


    ''' <summary>
    ''' This is an in-memory text, not the Tisuca column that DajStringBroj can read. DajStringBroj
    ''' neither reads nor writes this property.
    ''' </summary>
    Public Property Tisuca() As String
        Get
            Return _Tisuca
        End Get
        Set(ByVal value As String)
            _Tisuca = value
        End Set
    End Property


    Public Property TisucaM() As String
        Get
            Return _TisucaM
        End Get
        Set(ByVal value As String)
            _TisucaM = value
        End Set
    End Property


    ''' <summary>
    ''' This holds its own text, independent of the Milion column that DajStringBroj reads when sta
    ''' is 1.
    ''' </summary>
    Public Property Milijun() As String
        Get
            Return _Milijun
        End Get
        Set(ByVal value As String)
            _Milijun = value
        End Set
    End Property

    Public Property MilijunM() As String
        Get
            Return _MilijunM
        End Get
        Set(ByVal value As String)
            _MilijunM = value
        End Set
    End Property

    Public Property Milijarda() As String
        Get
            Return _Milijarda
        End Get
        Set(ByVal value As String)
            _Milijarda = value
            ' Unlike Milijun and the other magnitude words above, Milijarda and MilijardaM do
            ' notify, so bindings to them refresh when they change. The string passed must match
            ' the property name exactly. A rename that misses the literal stops that binding from
            ' updating, and nothing reports it.
            NotifyPropertyChanged("Milijarda")
        End Set
    End Property

    ''' <summary>
    ''' This raises only its own name. Setting both Milijarda and MilijardaM raises two separate
    ''' notifications, one from each setter.
    ''' </summary>
    Public Property MilijardaM() As String
        Get
            Return _MilijardaM
        End Get
        Set(ByVal value As String)
            _MilijardaM = value
            NotifyPropertyChanged("MilijardaM")
        End Set
    End Property


    ''' <summary>
    ''' From here through ZiroRacun every setter notifies on every assignment, even when the new
    ''' text equals the old one, because nothing compares the two first.
    ''' </summary>
    Public Property VALUTA_TEXT() As String
        Get
            Return _VALUTA_TEXT
        End Get
        Set(ByVal value As String)
            _VALUTA_TEXT = value
            NotifyPropertyChanged("VALUTA_TEXT")
        End Set
    End Property
    Public Property TECAJ_TEXT() As String
        Get
            Return _TECAJ_TEXT
        End Get
        Set(ByVal value As String)
            _TECAJ_TEXT = value
            NotifyPropertyChanged("TECAJ_TEXT")
        End Set
    End Property
    ''' <summary>
    ''' IBAN_TEXT and Global_IBAN further down are separate fields with separate notifications.
    ''' Setting one does not refresh bindings to the other.
    ''' </summary>
    Public Property IBAN_TEXT() As String
        Get
            Return _IBAN_TEXT
        End Get
        Set(ByVal value As String)
            _IBAN_TEXT = value
            NotifyPropertyChanged("IBAN_TEXT")
        End Set
    End Property

    Public Property SWIFT_TEXT() As String
        Get
            Return _SWIFT_TEXT
        End Get
        Set(ByVal value As String)
            _SWIFT_TEXT = value
            NotifyPropertyChanged("SWIFT_TEXT")
        End Set
    End Property

    Public Property OIB_TEXT() As String
        Get
            Return _OIB_TEXT
        End Get
        Set(ByVal value As String)
            _OIB_TEXT = value
            NotifyPropertyChanged("OIB_TEXT")
        End Set
    End Property

    ''' <summary>
    ''' PDV_ID has no _TEXT suffix but follows the same pattern: store, then notify under the exact
    ''' string "PDV_ID".
    ''' </summary>
    Public Property PDV_ID() As String
        Get
            Return _PDV_ID
        End Get
        Set(ByVal value As String)
            _PDV_ID = value
            NotifyPropertyChanged("PDV_ID")
        End Set
    End Property
    ''' <summary>
    ''' The example program prints this after the optional language load, so its output shows
    ''' whatever text the object holds at that moment.
    ''' </summary>
    Public Property BrojRacuna() As String
        Get
            Return _BrojRacuna
        End Get
        Set(ByVal value As String)
            _BrojRacuna = value
            NotifyPropertyChanged("BrojRacuna")
        End Set
    End Property
    Public Property BrojPonude() As String
        Get
            Return _BrojPonude
        End Get
        Set(ByVal value As String)
            _BrojPonude = value
            NotifyPropertyChanged("BrojPonude")
        End Set
    End Property
    Public Property DevizniRacun() As String
        Get
            Return _DevizniRacun
        End Get
        Set(ByVal value As String)
            _DevizniRacun = value
            NotifyPropertyChanged("DevizniRacun")
        End Set
    End Property
    ''' <summary>
    ''' ZiroRacun is the last notifying member of this run. The properties from RobuPredao to
    ''' ValutaPlacanja below store without notifying.
    ''' </summary>
    Public Property ZiroRacun() As String
        Get
            Return _ZiroRacun
        End Get
        Set(ByVal value As String)
            _ZiroRacun = value
            NotifyPropertyChanged("ZiroRacun")
        End Set
    End Property
    ''' <summary>
    ''' RobuPredao through ValutaPlacanja only store the value. A bound control shows a new text
    ''' only when it reads the property again, for example after a rebind.
    ''' </summary>
    Public Property RobuPredao() As String
        Get
            Return _RobuPredao
        End Get
        Set(ByVal value As String)
            _RobuPredao = value
        End Set
    End Property

    Public Property RobuPreuzeo() As String
        Get
            Return _RobuPreuzeo
        End Get
        Set(ByVal value As String)
            _RobuPreuzeo = value
        End Set
    End Property
    ''' <summary>
    ''' DokumentUkupno, RabatUkupno, PopustUkupno, PorezUkupno and IznosUkupno are five independent
    ''' texts. None of them is computed from another.
    ''' </summary>
    Public Property DokumentUkupno() As String
        Get
            Return _DokumentUkupno
        End Get
        Set(ByVal value As String)
            _DokumentUkupno = value
        End Set
    End Property

    Public Property RabatUkupno() As String
        Get
            Return _RabatUkupno
        End Get
        Set(ByVal value As String)
            _RabatUkupno = value
        End Set
    End Property

    Public Property PopustUkupno() As String
        Get
            Return _PopustUkupno
        End Get
        Set(ByVal value As String)
            _PopustUkupno = value
        End Set
    End Property

    Public Property PorezUkupno() As String
        Get
            Return _PorezUkupno
        End Get
        Set(ByVal value As String)
            _PorezUkupno = value
        End Set
    End Property

    ''' <summary>
    ''' Global_IznosUkupno and its colon form are built from _Global_IznosUkupno, not from this
    ''' field, so setting IznosUkupno leaves both unchanged.
    ''' </summary>
    Public Property IznosUkupno() As String
        Get
            Return _IznosUkupno
        End Get
        Set(ByVal value As String)
            _IznosUkupno = value
        End Set
    End Property

    ''' <summary>
    ''' PrenosNaSljedecuStranu and DonosSaPrethodneStrane are stored in separate fields, and setting
    ''' one leaves the other as it was.
    ''' </summary>
    Public Property PrenosNaSljedecuStranu() As String
        Get
            Return _PrenosNaSljedecuStranu
        End Get
        Set(ByVal value As String)
            _PrenosNaSljedecuStranu = value
        End Set
    End Property

    Public Property DonosSaPrethodneStrane() As String
        Get
            Return _DonosSaPrethodneStrane
        End Get
        Set(ByVal value As String)
            _DonosSaPrethodneStrane = value
        End Set
    End Property

    ''' <summary>
    ''' The example program prints this next to other values. It is a String, and nothing here does
    ''' arithmetic on it.
    ''' </summary>
    Public Property Stranica() As String
        Get
            Return _Stranica
        End Get
        Set(ByVal value As String)
            _Stranica = value
        End Set
    End Property

    ''' <summary>
    ''' This is distinct from Global_NacinPlacanja, whose setter also refreshes a colon form. This
    ''' setter refreshes nothing.
    ''' </summary>
    Public Property NacinPlacanja() As String
        Get
            Return _NacinPlacanja
        End Get
        Set(ByVal value As String)
            _NacinPlacanja = value
        End Set
    End Property

    Public Property Storno() As String
        Get
            Return _Storno
        End Get
        Set(ByVal value As String)
            _Storno = value
        End Set
    End Property

    Public Property PorezKolona() As String
        Get
            Return _PorezKolona
        End Get
        Set(ByVal value As String)
            _PorezKolona = value
        End Set
    End Property

    Public Property Iznos() As String
        Get
            Return _Iznos
        End Get
        Set(ByVal value As String)
            _Iznos = value
        End Set
    End Property

    ''' <summary>
    ''' IznosIznos and Iznos are unrelated fields despite the shared stem. The getter returns
    ''' _IznosIznos exactly as it was stored.
    ''' </summary>
    Public Property IznosIznos() As String
        Get
            Return _IznosIznos
        End Get
        Set(ByVal value As String)
            _IznosIznos = value
        End Set
    End Property

    ''' <summary>
    ''' This stores and returns text as given. Nothing in this class computes it from Cijena or
    ''' RabatIznos.
    ''' </summary>
    Public Property CijenaMinusRabat() As String
        Get
            Return _CijenaMinusRabat
        End Get
        Set(ByVal value As String)
            _CijenaMinusRabat = value
        End Set
    End Property

    ''' <summary>
    ''' RabatIznos and RabatPosto each keep their own text, as do PopustIznos and PopustPosto below.
    ''' Changing the amount does not touch the percentage or the other way round.
    ''' </summary>
    Public Property RabatIznos() As String
        Get
            Return _RabatIznos
        End Get
        Set(ByVal value As String)
            _RabatIznos = value
        End Set
    End Property

    Public Property RabatPosto() As String
        Get
            Return _RabatPosto
        End Get
        Set(ByVal value As String)
            _RabatPosto = value
        End Set
    End Property

    Public Property PopustIznos() As String
        Get
            Return _PopustIznos
        End Get
        Set(ByVal value As String)
            _PopustIznos = value
        End Set
    End Property

    Public Property PopustPosto() As String
        Get
            Return _PopustPosto
        End Get
        Set(ByVal value As String)
            _PopustPosto = value
        End Set
    End Property

    Public Property Cijena() As String
        Get
            Return _Cijena
        End Get
        Set(ByVal value As String)
            _Cijena = value
        End Set
    End Property

    ''' <summary>
    ''' This is separate from Global_Kolicina, which has derived colon and asterisk forms. Nothing
    ''' is derived from this field.
    ''' </summary>
    Public Property Kolicina() As String
        Get
            Return _Kolicina
        End Get
        Set(ByVal value As String)
            _Kolicina = value
        End Set
    End Property

    ''' <summary>
    ''' This is separate from Global_MjernaJedinica. Only the Global_ one notifies and has a colon
    ''' form built from it.
    ''' </summary>
    Public Property MjernaJedinica() As String
        Get
            Return _MjernaJedinica
        End Get
        Set(ByVal value As String)
            _MjernaJedinica = value
        End Set
    End Property

    Public Property KataloskiBroj() As String
        Get
            Return _KataloskiBroj
        End Get
        Set(ByVal value As String)
            _KataloskiBroj = value
        End Set
    End Property

    Public Property NazivArtikla() As String
        Get
            Return _NazivArtikla
        End Get
        Set(ByVal value As String)
            _NazivArtikla = value
        End Set
    End Property

    Public Property Sifra() As String
        Get
            Return _Sifra
        End Get
        Set(ByVal value As String)
            _Sifra = value
        End Set
    End Property

    Public Property Rbr() As String
        Get
            Return _Rbr
        End Get
        Set(ByVal value As String)
            _Rbr = value
        End Set
    End Property


    ''' <summary>
    ''' MB and Global_MB are separate fields, and only Global_MB notifies.
    ''' </summary>
    Public Property MB() As String
        Get
            Return _MB
        End Get
        Set(ByVal value As String)
            _MB = value
        End Set
    End Property

    ''' <summary>
    ''' This is separate from Global_DatumIsporuke, and only the Global_ one notifies.
    ''' </summary>
    Public Property DatumIsporuke() As String
        Get
            Return _DatumIsporuke
        End Get
        Set(ByVal value As String)
            _DatumIsporuke = value
        End Set
    End Property
    ''' <summary>
    ''' This is the last of the run that stores without notifying.
    ''' </summary>
    Public Property ValutaPlacanja() As String
        Get
            Return _ValutaPlacanja
        End Get
        Set(ByVal value As String)
            _ValutaPlacanja = value
        End Set
    End Property

    ''' <summary>
    ''' From here to the end of the region, every setter that stores a value also calls
    ''' NotifyPropertyChanged with its own name. The setters of the derived _Dvotocka and _Zvjezdica
    ''' forms store nothing.
    ''' </summary>
    Public Property Global_Adresa() As String
        Get
            Return _Global_Adresa
        End Get
        Set(ByVal value As String)
            _Global_Adresa = value
            NotifyPropertyChanged("Global_Adresa")
            ' Global_Adresa_Dvotocka has no storage and is derived from this field, so the base
            ' setter must announce both names. Without the second call, the colon caption on
            ' screen keeps its old text.
            NotifyPropertyChanged("Global_Adresa_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' The setter ignores the value, and the text is built on every read: the caption, then a space
    ''' and a colon. For example, "Adresa" gives "Adresa :". While _Global_Adresa is Nothing, VB
    ''' string concatenation treats it as empty and the result is just " :".
    ''' </summary>
    Public Property Global_Adresa_Dvotocka() As String
        Get
            Return _Global_Adresa + " :"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    ''' <summary>
    ''' A plain caption: one field, one notification, and no derived form.
    ''' </summary>
    Public Property Global_Artikli() As String
        Get
            Return _Global_Artikli
        End Get
        Set(ByVal value As String)
            _Global_Artikli = value
            NotifyPropertyChanged("Global_Artikli")
        End Set
    End Property

    ''' <summary>
    ''' A binding to Global_Cijena refreshes on each set, while a binding to Cijena does not,
    ''' because only this setter notifies.
    ''' </summary>
    Public Property Global_Cijena() As String
        Get
            Return _Global_Cijena
        End Get
        Set(ByVal value As String)
            _Global_Cijena = value
            NotifyPropertyChanged("Global_Cijena")
        End Set
    End Property

    ''' <summary>
    ''' KolicinaPoruka has no Global_ prefix but notifies like the Global_ captions, unlike the
    ''' earlier unprefixed properties from RobuPredao onward.
    ''' </summary>
    Public Property KolicinaPoruka() As String
        Get
            Return _KolicinaPoruka
        End Get
        Set(ByVal value As String)
            _KolicinaPoruka = value
            NotifyPropertyChanged("KolicinaPoruka")
        End Set
    End Property

    ''' <summary>
    ''' Global_Cisti and Global_CistiSve are independent captions, and setting one does not raise
    ''' the other's name.
    ''' </summary>
    Public Property Global_Cisti() As String
        Get
            Return _Global_Cisti
        End Get
        Set(ByVal value As String)
            _Global_Cisti = value
            NotifyPropertyChanged("Global_Cisti")
        End Set
    End Property

    Public Property Global_CistiSve() As String
        Get
            Return _Global_CistiSve
        End Get
        Set(ByVal value As String)
            _Global_CistiSve = value
            NotifyPropertyChanged("Global_CistiSve")
        End Set
    End Property

    Public Property Global_Banka() As String
        Get
            Return _Global_Banka
        End Get
        Set(ByVal value As String)
            _Global_Banka = value
            NotifyPropertyChanged("Global_Banka")
        End Set
    End Property

    ''' <summary>
    ''' Global_Brisi and Global_BrisiSve pair the same way as the Cisti captions: two fields and two
    ''' separate notifications.
    ''' </summary>
    Public Property Global_Brisi() As String
        Get
            Return _Global_Brisi
        End Get
        Set(ByVal value As String)
            _Global_Brisi = value
            NotifyPropertyChanged("Global_Brisi")
        End Set
    End Property

    Public Property Global_BrisiSve() As String
        Get
            Return _Global_BrisiSve
        End Get
        Set(ByVal value As String)
            _Global_BrisiSve = value
            NotifyPropertyChanged("Global_BrisiSve")
        End Set
    End Property

    Public Property Global_Broj() As String
        Get
            Return _Global_Broj
        End Get
        Set(ByVal value As String)
            _Global_Broj = value
            NotifyPropertyChanged("Global_Broj")
            ' Global_Broj_Dvotocka is derived from this field, so the base setter raises both
            ' names.
            NotifyPropertyChanged("Global_Broj_Dvotocka")
        End Set
    End Property
    Public Property Global_Broj_Dvotocka() As String
        Get
            ' Built on every read. For example, "Broj" gives "Broj :". An unset caption gives "
            ' :".
            Return _Global_Broj + " :"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    ''' <summary>
    ''' A plain stored caption that raises only its own name, like the other Global_btn properties
    ''' that follow.
    ''' </summary>
    Public Property Global_btnBrisiOznacene() As String
        Get
            Return _Global_btnBrisiOznacene
        End Get
        Set(ByVal value As String)
            _Global_btnBrisiOznacene = value
            NotifyPropertyChanged("Global_btnBrisiOznacene")
        End Set
    End Property

    Public Property Global_btnIspis() As String
        Get
            Return _Global_btnIspis
        End Get
        Set(ByVal value As String)
            _Global_btnIspis = value
            NotifyPropertyChanged("Global_btnIspis")
        End Set
    End Property

    Public Property Global_btnPregledIspisa() As String
        Get
            Return _Global_btnPregledIspisa
        End Get
        Set(ByVal value As String)
            _Global_btnPregledIspisa = value
            NotifyPropertyChanged("Global_btnPregledIspisa")
        End Set
    End Property

    Public Property Global_chkPeriodicniRacun() As String
        Get
            Return _Global_chkPeriodicniRacun
        End Get
        Set(ByVal value As String)
            _Global_chkPeriodicniRacun = value
            NotifyPropertyChanged("Global_chkPeriodicniRacun")
        End Set
    End Property


    Public Property Global_Datum() As String
        Get
            Return _Global_Datum
        End Get
        Set(ByVal value As String)
            _Global_Datum = value
            NotifyPropertyChanged("Global_Datum")
            ' Both the plain caption and its colon form are raised, since the second is computed
            ' from the first.
            NotifyPropertyChanged("Global_Datum_Dvotocka")
        End Set
    End Property
    Public Property Global_Datum_Dvotocka() As String
        Get
            ' With "Datum" in _Global_Datum this returns "Datum :". Every _Dvotocka form puts a
            ' space before the colon.
            Return _Global_Datum + " :"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    ''' <summary>
    ''' This setter raises only its own name. Unlike Global_Datum, it has no colon form to refresh.
    ''' </summary>
    Public Property Global_DatumIsporuke() As String
        Get
            Return _Global_DatumIsporuke
        End Get
        Set(ByVal value As String)
            _Global_DatumIsporuke = value
            NotifyPropertyChanged("Global_DatumIsporuke")
        End Set
    End Property

    Public Property Global_DatumValute() As String
        Get
            Return _Global_DatumValute
        End Get
        Set(ByVal value As String)
            _Global_DatumValute = value
            NotifyPropertyChanged("Global_DatumValute")
        End Set
    End Property

    Public Property Global_Do() As String
        Get
            Return _Global_Do
        End Get
        Set(ByVal value As String)
            _Global_Do = value
            NotifyPropertyChanged("Global_Do")
            ' Global_Do_Dvotocka has no field of its own and depends on this setter for its
            ' notification.
            NotifyPropertyChanged("Global_Do_Dvotocka")
        End Set
    End Property
    Public Property Global_Do_Dvotocka() As String
        Get
            ' For example, "Do" gives "Do :". The setter below accepts a value, throws it away and
            ' raises nothing.
            Return _Global_Do + " :"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Property Global_Dobavljac() As String
        Get
            Return _Global_Dobavljac
        End Get
        Set(ByVal value As String)
            _Global_Dobavljac = value
            NotifyPropertyChanged("Global_Dobavljac")
            ' This is raised after the plain name, the same order used by every caption that has a
            ' colon form.
            NotifyPropertyChanged("Global_Dobavljac_Dvotocka")
        End Set
    End Property

    Public Property Global_Dobavljac_Dvotocka() As String
        Get
            ' The text is rebuilt from _Global_Dobavljac on every read, so only bindings can lag
            ' behind the field, until this name is raised. "Dobavljac" gives "Dobavljac :".
            Return _Global_Dobavljac + " :"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Property Global_Dodaj() As String
        Get
            Return _Global_Dodaj
        End Get
        Set(ByVal value As String)
            _Global_Dodaj = value
            NotifyPropertyChanged("Global_Dodaj")
        End Set
    End Property

    ''' <summary>
    ''' Derived from _Global_Dodaj, upper-cased with the current culture, and stores nothing of its
    ''' own. _Global_Dodaj must already hold a value when this is read, because ToUpper is called on
    ''' the field directly.
    ''' </summary>
    Public Property Global_DodajVeliko() As String
        Get
            ' For example, "Dodaj" gives "DODAJ". The _Dvotocka getters tolerate a field that is
            ' Nothing through +, but this call throws NullReferenceException instead.
            Return _Global_Dodaj.ToUpper
        End Get
        Set(ByVal value As String)
            ' Global_Dodaj's setter does not raise this name. After the caption changes, assigning
            ' any value here is what makes bindings read it again. The assigned value itself is
            ' dropped.
            NotifyPropertyChanged("Global_DodajVeliko")
        End Set
    End Property

    Public Property Global_DodatniPodatak() As String
        Get
            Return _Global_DodatniPodatak
        End Get
        Set(ByVal value As String)
            _Global_DodatniPodatak = value
            NotifyPropertyChanged("Global_DodatniPodatak")
            ' Both names are raised on every set, even when the text is unchanged.
            NotifyPropertyChanged("Global_DodatniPodatak_Dvotocka")
        End Set
    End Property

    Public Property Global_DodatniPodatak_Dvotocka() As String
        Get
            ' For example, "Dodatni podatak" gives "Dodatni podatak :". A value assigned here is
            ' discarded.
            Return _Global_DodatniPodatak + " :"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Property Global_DoDatuma() As String
        Get
            Return _Global_DoDatuma
        End Get
        Set(ByVal value As String)
            _Global_DoDatuma = value
            NotifyPropertyChanged("Global_DoDatuma")
            NotifyPropertyChanged("Global_DoDatuma_Dvotocka")
        End Set
    End Property

    Public Property Global_DoDatuma_Dvotocka() As String
        Get
            ' The result is built from _Global_DoDatuma, not from _Global_Do, so the two colon
            ' captions change independently.
            Return _Global_DoDatuma + " :"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Property Global_Drzava() As String
        Get
            Return _Global_Drzava
        End Get
        Set(ByVal value As String)
            _Global_Drzava = value
            NotifyPropertyChanged("Global_Drzava")
            NotifyPropertyChanged("Global_Drzava_Dvotocka")
        End Set
    End Property

    Public Property Global_Drzava_Dvotocka() As String
        Get
            ' For example, "Drzava" gives "Drzava :". Only the Global_Drzava setter refreshes
            ' bindings to this name.
            Return _Global_Drzava + " :"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Property Global_Duguje() As String
        Get
            Return _Global_Duguje
        End Get
        Set(ByVal value As String)
            _Global_Duguje = value
            NotifyPropertyChanged("Global_Duguje")
            NotifyPropertyChanged("Global_Duguje_Dvotocka")
        End Set
    End Property
    Public Property Global_Duguje_Dvotocka() As String
        Get
            ' The result follows _Global_Duguje at the moment of reading. The setter below has an
            ' empty body.
            Return _Global_Duguje + " :"
        End Get
        Set(ByVal value As String)
        End Set
    End Property


    Public Property Global_EMail() As String
        Get
            Return _Global_EMail
        End Get
        Set(ByVal value As String)
            _Global_EMail = value
            NotifyPropertyChanged("Global_EMail")
            NotifyPropertyChanged("Global_EMail_Dvotocka")
        End Set
    End Property
    Public Property Global_EMail_Dvotocka() As String
        Get
            ' For example, "EMail" gives "EMail :". Assigning here neither stores the value nor
            ' notifies.
            Return _Global_EMail + " :"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Property Global_ExcelDokument() As String
        Get
            Return _Global_ExcelDokument
        End Get
        Set(ByVal value As String)
            ' This caption has no colon form, so its setter raises a single name.
            _Global_ExcelDokument = value
            NotifyPropertyChanged("Global_ExcelDokument")
        End Set
    End Property

    Public Property Global_Fax() As String
        Get
            Return _Global_Fax
        End Get
        Set(ByVal value As String)
            _Global_Fax = value
            NotifyPropertyChanged("Global_Fax")
            NotifyPropertyChanged("Global_Fax_Dvotocka")
        End Set
    End Property

    Public Property Global_Fax_Dvotocka() As String
        Get
            ' For example, "Fax" gives "Fax :". This name is refreshed only by Global_Fax's
            ' setter.
            Return _Global_Fax + " :"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    ''' <summary>
    ''' Global_Filtriraj, Global_FiltrirajPo and Global_Filtriranje are three separate fields, and
    ''' each setter raises only its own name.
    ''' </summary>
    Public Property Global_Filtriraj() As String
        Get
            Return _Global_Filtriraj
        End Get
        Set(ByVal value As String)
            _Global_Filtriraj = value
            NotifyPropertyChanged("Global_Filtriraj")
        End Set
    End Property

    Public Property Global_FiltrirajPo() As String
        Get
            Return _Global_FiltrirajPo
        End Get
        Set(ByVal value As String)
            _Global_FiltrirajPo = value
            NotifyPropertyChanged("Global_FiltrirajPo")
        End Set
    End Property

    Public Property Global_Filtriranje() As String
        Get
            Return _Global_Filtriranje
        End Get
        Set(ByVal value As String)
            _Global_Filtriranje = value
            NotifyPropertyChanged("Global_Filtriranje")
        End Set
    End Property

    Public Property Global_Grupa() As String
        Get
            Return _Global_Grupa
        End Get
        Set(ByVal value As String)
            _Global_Grupa = value
            NotifyPropertyChanged("Global_Grupa")
        End Set
    End Property

    Public Property Global_Hitno() As String
        Get
            Return _Global_Hitno
        End Get
        Set(ByVal value As String)
            _Global_Hitno = value
            NotifyPropertyChanged("Global_Hitno")
        End Set
    End Property


    ''' <summary>
    ''' This is independent of IBAN_TEXT above, so both must be set when both are bound.
    ''' </summary>
    Public Property Global_IBAN() As String
        Get
            Return _Global_IBAN
        End Get
        Set(ByVal value As String)
            _Global_IBAN = value
            NotifyPropertyChanged("Global_IBAN")
        End Set
    End Property

    Public Property Global_Ispis() As String
        Get
            Return _Global_Ispis
        End Get
        Set(ByVal value As String)
            _Global_Ispis = value
            NotifyPropertyChanged("Global_Ispis")
        End Set
    End Property

    ''' <summary>
    ''' The tooltip text has its own field, and setting Global_Ispis does not change it.
    ''' </summary>
    Public Property Global_IspisToolTip() As String
        Get
            Return _Global_IspisToolTip
        End Get
        Set(ByVal value As String)
            _Global_IspisToolTip = value
            NotifyPropertyChanged("Global_IspisToolTip")
        End Set
    End Property

    Public Property Global_Iznos() As String
        Get
            Return _Global_Iznos
        End Get
        Set(ByVal value As String)
            _Global_Iznos = value
            NotifyPropertyChanged("Global_Iznos")
            NotifyPropertyChanged("Global_Iznos_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' The setter ignores the value. Only Global_Iznos's setter refreshes bindings to this name.
    ''' </summary>
    Public Property Global_Iznos_Dvotocka() As String
        Get
            Return _Global_Iznos + " :"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Property Global_IznosUkupno() As String
        Get
            Return _Global_IznosUkupno
        End Get
        Set(ByVal value As String)
            _Global_IznosUkupno = value
            NotifyPropertyChanged("Global_IznosUkupno")
            NotifyPropertyChanged("Global_IznosUkupno_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' For example, "Ukupno" gives "Ukupno :". The value only changes through Global_IznosUkupno.
    ''' </summary>
    Public Property Global_IznosUkupno_Dvotocka() As String
        Get
            Return _Global_IznosUkupno + " :"
        End Get
        Set(ByVal value As String)
        End Set
    End Property


    ''' <summary>
    ''' Global_Izvoz and Global_IzvozU are separate captions, each with its own notification.
    ''' </summary>
    Public Property Global_Izvoz() As String
        Get
            Return _Global_Izvoz
        End Get
        Set(ByVal value As String)
            _Global_Izvoz = value
            NotifyPropertyChanged("Global_Izvoz")
        End Set
    End Property

    Public Property Global_IzvozU() As String
        Get
            Return _Global_IzvozU
        End Get
        Set(ByVal value As String)
            _Global_IzvozU = value
            NotifyPropertyChanged("Global_IzvozU")
        End Set
    End Property

    Public Property Global_Jedinica() As String
        Get
            Return _Global_Jedinica
        End Get
        Set(ByVal value As String)
            _Global_Jedinica = value
            NotifyPropertyChanged("Global_Jedinica")
            NotifyPropertyChanged("Global_Jedinica_Dvotocka")
        End Set
    End Property
    Public Property Global_Jedinica_Dvotocka() As String
        Get
            ' For example, "Jedinica" gives "Jedinica :". This name is raised only by
            ' Global_Jedinica's setter.
            Return _Global_Jedinica + " :"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    ''' <summary>
    ''' Unlike Global_Jedinica, this caption has no colon form.
    ''' </summary>
    Public Property Global_JedinicaPretvorbe() As String
        Get
            Return _Global_JedinicaPretvorbe
        End Get
        Set(ByVal value As String)
            _Global_JedinicaPretvorbe = value
            NotifyPropertyChanged("Global_JedinicaPretvorbe")
        End Set
    End Property

    Public Property Global_Kolicina() As String
        Get
            Return _Global_Kolicina
        End Get
        Set(ByVal value As String)
            _Global_Kolicina = value
            NotifyPropertyChanged("Global_Kolicina")
            NotifyPropertyChanged("Global_Kolicina_Dvotocka")
            ' One caption feeds three bindable names: the plain text, the text with " :" and the
            ' text with " (*)". For example, "Kolicina" gives "Kolicina", "Kolicina :" and
            ' "Kolicina (*)".
            NotifyPropertyChanged("Global_Kolicina_Zvjezdica")
        End Set
    End Property
    Public Property Global_Kolicina_Dvotocka() As String
        Get
            Return _Global_Kolicina + " :"
        End Get
        Set(ByVal value As String)
        End Set
    End Property
    ''' <summary>
    ''' The setter ignores the value. Only Global_Kolicina's setter refreshes bindings to this name.
    ''' </summary>
    Public Property Global_Kolicina_Zvjezdica() As String
        Get
            Return _Global_Kolicina + " (*)"
        End Get
        Set(ByVal value As String)
        End Set
    End Property


    Public Property Global_Komentar() As String
        Get
            Return _Global_Komentar
        End Get
        Set(ByVal value As String)
            _Global_Komentar = value
            NotifyPropertyChanged("Global_Komentar")
            NotifyPropertyChanged("Global_Komentar_Dvotocka")
        End Set
    End Property

    Public Property Global_Komentar_Dvotocka() As String
        Get
            ' For example, "Komentar" gives "Komentar :". Any value assigned here is discarded.
            Return _Global_Komentar + " :"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Property Global_Kontakt() As String
        Get
            Return _Global_Kontakt
        End Get
        Set(ByVal value As String)
            _Global_Kontakt = value
            NotifyPropertyChanged("Global_Kontakt")
        End Set
    End Property

    Public Property Global_KorisnickoIme() As String
        Get
            Return _Global_KorisnickoIme
        End Get
        Set(ByVal value As String)
            _Global_KorisnickoIme = value
            NotifyPropertyChanged("Global_KorisnickoIme")
        End Set
    End Property

    Public Property Global_Kupac() As String
        Get
            Return _Global_Kupac
        End Get
        Set(ByVal value As String)
            _Global_Kupac = value
            NotifyPropertyChanged("Global_Kupac")
            ' This is raised right after Global_Kupac, so both bound texts refresh on a single
            ' set.
            NotifyPropertyChanged("Global_Kupac_Dvotocka")
        End Set
    End Property

    Public Property Global_Kupac_Dvotocka() As String
        Get
            ' This is rebuilt from _Global_Kupac on every read. For example, "Kupac" gives "Kupac
            ' :".
            Return _Global_Kupac + " :"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    ''' <summary>
    ''' Global_Kupovna, Global_KupovnaCijena, Global_KupovnaUkupno and Global_KupovniIznos each have
    ''' their own field, and none is derived from another.
    ''' </summary>
    Public Property Global_Kupovna() As String
        Get
            Return _Global_Kupovna
        End Get
        Set(ByVal value As String)
            _Global_Kupovna = value
            NotifyPropertyChanged("Global_Kupovna")
        End Set
    End Property

    Public Property Global_KupovnaCijena() As String
        Get
            Return _Global_KupovnaCijena
        End Get
        Set(ByVal value As String)
            _Global_KupovnaCijena = value
            NotifyPropertyChanged("Global_KupovnaCijena")
        End Set
    End Property

    Public Property Global_KupovnaUkupno() As String
        Get
            Return _Global_KupovnaUkupno
        End Get
        Set(ByVal value As String)
            _Global_KupovnaUkupno = value
            NotifyPropertyChanged("Global_KupovnaUkupno")
        End Set
    End Property

    Public Property Global_KupovniIznos() As String
        Get
            Return _Global_KupovniIznos
        End Get
        Set(ByVal value As String)
            _Global_KupovniIznos = value
            NotifyPropertyChanged("Global_KupovniIznos")
        End Set
    End Property
    Public Property Global_lnkFiltriranje() As String
        Get
            Return _Global_lnkFiltriranje
        End Get
        Set(ByVal value As String)
            _Global_lnkFiltriranje = value
            NotifyPropertyChanged("Global_lnkFiltriranje")
        End Set
    End Property
    ''' <summary>
    ''' This is independent of Global_lnkFiltriranje. Setting either one raises only its own name.
    ''' </summary>
    Public Property Global_lnkFiltriranjeArtikli() As String
        Get
            Return _Global_lnkFiltriranjeArtikli
        End Get
        Set(ByVal value As String)
            _Global_lnkFiltriranjeArtikli = value
            NotifyPropertyChanged("Global_lnkFiltriranjeArtikli")
        End Set
    End Property

    Public Property Global_lnkIspis() As String
        Get
            Return _Global_lnkIspis
        End Get
        Set(ByVal value As String)
            _Global_lnkIspis = value
            NotifyPropertyChanged("Global_lnkIspis")
        End Set
    End Property

    Public Property Global_lnkManipulacija() As String
        Get
            Return _Global_lnkManipulacija
        End Get
        Set(ByVal value As String)
            _Global_lnkManipulacija = value
            NotifyPropertyChanged("Global_lnkManipulacija")
        End Set
    End Property

    Public Property Global_lnkNova() As String
        Get
            Return _Global_lnkNova
        End Get
        Set(ByVal value As String)
            _Global_lnkNova = value
            NotifyPropertyChanged("Global_lnkNova")
        End Set
    End Property

    Public Property Global_lnkNovaUsluga() As String
        Get
            Return _Global_lnkNovaUsluga
        End Get
        Set(ByVal value As String)
            _Global_lnkNovaUsluga = value
            NotifyPropertyChanged("Global_lnkNovaUsluga")
        End Set
    End Property

    Public Property Global_lnkNoviJezik() As String
        Get
            Return _Global_lnkNoviJezik
        End Get
        Set(ByVal value As String)
            _Global_lnkNoviJezik = value
            NotifyPropertyChanged("Global_lnkNoviJezik")
        End Set
    End Property

    Public Property Global_lnkPartneri() As String
        Get
            Return _Global_lnkPartneri
        End Get
        Set(ByVal value As String)
            _Global_lnkPartneri = value
            NotifyPropertyChanged("Global_lnkPartneri")
        End Set
    End Property

    Public Property Global_lnkPeriodDo() As String
        Get
            Return _Global_lnkPeriodDo
        End Get
        Set(ByVal value As String)
            ' This raises only its own name. Global_Do, by contrast, also raises its colon form
            ' from the setter.
            _Global_lnkPeriodDo = value
            NotifyPropertyChanged("Global_lnkPeriodDo")
        End Set
    End Property

    ''' <summary>
    ''' Global_lnkPeriodDo's setter does not raise this name. A binding here keeps the text it read
    ''' last until it reads the property again.
    ''' </summary>
    Public Property Global_lnkPeriodDo_Dvotocka() As String
        Get
            Return _Global_lnkPeriodDo + " :"
        End Get
        Set(ByVal value As String)
        End Set
    End Property


    Public Property Global_lnkPeriodOd() As String
        Get
            Return _Global_lnkPeriodOd
        End Get
        Set(ByVal value As String)
            ' Like Global_lnkPeriodDo, this does not raise its colon form.
            _Global_lnkPeriodOd = value
            NotifyPropertyChanged("Global_lnkPeriodOd")
        End Set
    End Property

    ''' <summary>
    ''' Global_lnkPeriodOd's setter does not raise this name. A binding here keeps the text it read
    ''' last until it reads the property again.
    ''' </summary>
    Public Property Global_lnkPeriodOd_Dvotocka() As String
        Get
            Return _Global_lnkPeriodOd + " :"
        End Get
        Set(ByVal value As String)
        End Set
    End Property


    Public Property Global_lnkPopisArtikala() As String
        Get
            Return _Global_lnkPopisArtikala
        End Get
        Set(ByVal value As String)
            _Global_lnkPopisArtikala = value
            NotifyPropertyChanged("Global_lnkPopisArtikala")
        End Set
    End Property

    Public Property Global_lnkStatistika() As String
        Get
            Return _Global_lnkStatistika
        End Get
        Set(ByVal value As String)
            _Global_lnkStatistika = value
            NotifyPropertyChanged("Global_lnkStatistika")
        End Set
    End Property


    ''' <summary>
    ''' Stored and notified like any other caption. The getter returns the field as set.
    ''' </summary>
    Public Property Global_Lozinka() As String
        Get
            Return _Global_Lozinka
        End Get
        Set(ByVal value As String)
            _Global_Lozinka = value
            NotifyPropertyChanged("Global_Lozinka")
        End Set
    End Property


#Region "Mail"

    ''' <summary>
    ''' The three Mail captions differ only in name and field, and each raises its own notification.
    ''' </summary>
    Public Property Global_MailExcel() As String
        Get
            Return _Global_MailExcel
        End Get
        Set(ByVal value As String)
            _Global_MailExcel = value
            NotifyPropertyChanged("Global_MailExcel")
        End Set
    End Property

    Public Property Global_MailPDF() As String
        Get
            Return _Global_MailPDF
        End Get
        Set(ByVal value As String)
            _Global_MailPDF = value
            NotifyPropertyChanged("Global_MailPDF")
        End Set
    End Property

    Public Property Global_MailWord() As String
        Get
            Return _Global_MailWord
        End Get
        Set(ByVal value As String)
            _Global_MailWord = value
            NotifyPropertyChanged("Global_MailWord")
        End Set
    End Property
#End Region

    Public Property Global_MaticniBroj() As String
        Get
            Return _Global_MaticniBroj
        End Get
        Set(ByVal value As String)
            _Global_MaticniBroj = value
            ' This raises only its own name. The colon form below must be assigned separately to
            ' refresh.
            NotifyPropertyChanged("Global_MaticniBroj")
        End Set
    End Property
    ''' <summary>
    ''' Global_MaticniBroj's setter does not raise this name. A new caption reaches bindings here
    ''' only after something assigns to this property. That assignment is ignored except for the
    ''' notification it raises.
    ''' </summary>
    Public Property Global_MaticniBroj_Dvotocka() As String
        Get
            Return _Global_MaticniBroj + " :"
        End Get
        Set(ByVal value As String)
            NotifyPropertyChanged("Global_MaticniBroj_Dvotocka")
        End Set
    End Property

    ''' <summary>
    ''' Global_MB is separate from MB above, and only this one notifies.
    ''' </summary>
    Public Property Global_MB() As String
        Get
            Return _Global_MB
        End Get
        Set(ByVal value As String)
            _Global_MB = value
            NotifyPropertyChanged("Global_MB")
        End Set
    End Property

    Public Property Global_MjernaJedinica() As String
        Get
            Return _Global_MjernaJedinica
        End Get
        Set(ByVal value As String)
            _Global_MjernaJedinica = value
            NotifyPropertyChanged("Global_MjernaJedinica")
            NotifyPropertyChanged("Global_MjernaJedinica_Dvotocka")
        End Set
    End Property
    Public Property Global_MjernaJedinica_Dvotocka() As String
        Get
            ' For example, "Mjerna jedinica" gives "Mjerna jedinica :". This name is refreshed
            ' only by Global_MjernaJedinica's setter.
            Return _Global_MjernaJedinica + " :"
        End Get
        Set(ByVal value As String)
        End Set
    End Property


    ''' <summary>
    ''' This caption has no colon form, so a single notification covers it.
    ''' </summary>
    Public Property Global_Mjesto() As String
        Get
            Return _Global_Mjesto
        End Get
        Set(ByVal value As String)
            _Global_Mjesto = value
            NotifyPropertyChanged("Global_Mjesto")
        End Set
    End Property

    Public Property Global_mnOznaceniKupac() As String
        Get
            Return _Global_mnOznaceniKupac
        End Get
        Set(ByVal value As String)
            _Global_mnOznaceniKupac = value
            NotifyPropertyChanged("Global_mnOznaceniKupac")
        End Set
    End Property

    Public Property Global_mnPodatciPartner() As String
        Get
            Return _Global_mnPodatciPartner
        End Get
        Set(ByVal value As String)
            _Global_mnPodatciPartner = value
            NotifyPropertyChanged("Global_mnPodatciPartner")
        End Set
    End Property

    Public Property Global_Mobitel() As String
        Get
            Return _Global_Mobitel
        End Get
        Set(ByVal value As String)
            _Global_Mobitel = value
            NotifyPropertyChanged("Global_Mobitel")
        End Set
    End Property

    Public Property Global_NabavaIznos() As String
        Get
            Return _Global_NabavaIznos
        End Get
        Set(ByVal value As String)
            _Global_NabavaIznos = value
            NotifyPropertyChanged("Global_NabavaIznos")
            NotifyPropertyChanged("Global_NabavaIznos_Dvotocka")
        End Set
    End Property

    Public Property Global_NabavaIznos_Dvotocka() As String
        Get
            ' For example, "Nabava iznos" gives "Nabava iznos :". The setter body below is empty.
            Return _Global_NabavaIznos + " :"
        End Get
        Set(ByVal value As String)

        End Set
    End Property

    Public Property Global_NabavnaCijena() As String
        Get
            Return _Global_NabavnaCijena
        End Get
        Set(ByVal value As String)
            _Global_NabavnaCijena = value
            NotifyPropertyChanged("Global_NabavnaCijena")
        End Set
    End Property

    Public Property Global_NabavnaVrijednost() As String
        Get
            Return _Global_NabavnaVrijednost
        End Get
        Set(ByVal value As String)
            _Global_NabavnaVrijednost = value
            NotifyPropertyChanged("Global_NabavnaVrijednost")
            NotifyPropertyChanged("Global_NabavnaVrijednost_Dvotocka")
        End Set
    End Property
    Public Property Global_NabavnaVrijednost_Dvotocka() As String
        Get
            Return _Global_NabavnaVrijednost + " :"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    ''' <summary>
    ''' Global_NabavaIznos, Global_NabavniIznos and Global_NabavnaVrijednost are three separate
    ''' fields. Of these, only the first and the last have colon forms here.
    ''' </summary>
    Public Property Global_NabavniIznos() As String
        Get
            Return _Global_NabavniIznos
        End Get
        Set(ByVal value As String)
            _Global_NabavniIznos = value
            NotifyPropertyChanged("Global_NabavniIznos")
        End Set
    End Property

    Public Property Global_NacinPlacanja() As String
        Get
            Return _Global_NacinPlacanja
        End Get
        Set(ByVal value As String)
            _Global_NacinPlacanja = value
            NotifyPropertyChanged("Global_NacinPlacanja")
            NotifyPropertyChanged("Global_NacinPlacanja_Dvotocka")
        End Set
    End Property

    Public Property Global_NacinPlacanja_Dvotocka() As String
        Get
            ' For example, "Nacin placanja" gives "Nacin placanja :". Its setter discards the
            ' value.
            Return _Global_NacinPlacanja + " :"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Property Global_Naziv() As String
        Get
            Return _Global_Naziv
        End Get
        Set(ByVal value As String)
            _Global_Naziv = value
            NotifyPropertyChanged("Global_Naziv")
            NotifyPropertyChanged("Global_Naziv_Dvotocka")
            NotifyPropertyChanged("Global_Naziv_Zvjezdica")
            ' Four names derive from _Global_Naziv and none of them stores anything, so all four
            ' must be raised here. With "Naziv" they read "Naziv", "Naziv :", "Naziv (*)" and
            ' "Naziv (*) :".
            NotifyPropertyChanged("Global_Naziv_Zvjezdica_Dvotocka")
        End Set
    End Property
    Public Property Global_Naziv_Dvotocka() As String
        Get
            Return _Global_Naziv + " :"
        End Get
        Set(ByVal value As String)
        End Set
    End Property
    Public Property Global_Naziv_Zvjezdica() As String
        Get
            ' The asterisk is in parentheses here, unlike the bare " * :" used for the
            ' Global_NazivValute caption.
            Return _Global_Naziv + " (*)"
        End Get
        Set(ByVal value As String)
        End Set
    End Property
    ''' <summary>
    ''' Combines both suffixes. The text is always the caption followed by " (*) :".
    ''' </summary>
    Public Property Global_Naziv_Zvjezdica_Dvotocka() As String
        Get
            Return _Global_Naziv + " (*) :"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

    Public Property Global_NazivTvrtkeObrta() As String
        Get
            Return _Global_NazivTvrtkeObrta
        End Get
        Set(ByVal value As String)
            ' A plain caption with one field and one notification.
            _Global_NazivTvrtkeObrta = value
            NotifyPropertyChanged("Global_NazivTvrtkeObrta")
        End Set
    End Property

    Public Property Global_NazivValute() As String
        Get
            Return _Global_NazivValute
        End Get
        Set(ByVal value As String)
            _Global_NazivValute = value
            NotifyPropertyChanged("Global_NazivValute")
            ' The only derived name this setter raises is the starred colon form.
            NotifyPropertyChanged("Global_NazivValute_Zvjezdica_Dvotocka")
        End Set
    End Property

    ''' <summary>
    ''' The format differs from the other starred captions: a bare asterisk with no parentheses. For
    ''' example, "Valuta" gives "Valuta * :". Only Global_NazivValute's setter raises this name.
    ''' </summary>
    Public Property Global_NazivValute_Zvjezdica_Dvotocka() As String
        Get
            Return _Global_NazivValute + " * :"
        End Get
        Set(ByVal value As String)
        End Set
    End Property

#End Region


End Class
