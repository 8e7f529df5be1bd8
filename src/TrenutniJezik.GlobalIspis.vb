' Holds display strings as string properties that raise PropertyChanged, so anything bound to them
' (for example through INotifyPropertyChanged-aware data binding) refreshes when a string is
' replaced. Most properties store the assigned value in a matching underscore-prefixed field and
' then raise a notification whose name is the property's exact spelling. A few properties are
' derived: each builds its value from another property's field plus a fixed suffix, and its setter
' ignores the value. The source property's setter raises notifications for those derived names
' too, so both refresh together. Assigning the base property is therefore the only way to change
' what a derived one returns.
Imports System.ComponentModel

Partial Public Class TrenutniJezik
    Implements INotifyPropertyChanged, IDisposable


#Region "Public Properties"

    ''' <summary>
    ''' Plain pattern: the getter returns the backing field and nothing else. Until a value is
    ''' assigned, it returns whatever the field holds, which for an uninitialised String field is
    ''' Nothing.
    ''' </summary>
    Public Property GlobalIspis_KarticeArtikala As String
        Get
            Return _GlobalIspis_KarticeArtikala
        End Get
        Set(ByVal value As String)
            ' The field is written before the notification below is raised, so any handler that
            ' reads the property inside PropertyChanged already sees the new text.
            _GlobalIspis_KarticeArtikala = value
            ' The name passed must match the property spelling exactly, because bindings look up
            ' the property by that string. A misspelled name raises an event that no binding
            ' reacts to. There is no equality check, so assigning the same text again still raises
            ' the event.
            NotifyPropertyChanged("GlobalIspis_KarticeArtikala")
        End Set
    End Property

    Public Property GlobalIspis_KarticePartnera As String
        Get
            Return _GlobalIspis_KarticePartnera
        End Get
        Set(ByVal value As String)
            ' The field assigned here is also read by the three derived getters below, so this one
            ' setter is what updates all four strings.
            _GlobalIspis_KarticePartnera = value
            NotifyPropertyChanged("GlobalIspis_KarticePartnera")
            ' These three extra notifications are needed because the derived properties have no
            ' storage or setter logic of their own. Without them, bindings to the PDF, Word and
            ' Excel variants would keep showing the old text after this property changes.
            NotifyPropertyChanged("GlobalIspis_KarticePartnera_PDF")
            NotifyPropertyChanged("GlobalIspis_KarticePartnera_Word")
            NotifyPropertyChanged("GlobalIspis_KarticePartnera_Excel")
        End Set
    End Property

    ''' <summary>
    ''' Derived value: the partner-card text followed by " -&gt; PDF". Example: if the base is set
    ''' to "Abc", this returns "Abc -&gt; PDF".
    ''' </summary>
    Public Property GlobalIspis_KarticePartnera_PDF As String
        Get
            ' The VB & operator treats a Nothing operand as an empty string. If the base field was
            ' never set, this returns " -> PDF" rather than throwing.
            Return _GlobalIspis_KarticePartnera & " -> PDF"
        End Get
        Set(ByVal value As String)

        End Set
    End Property

    ''' <summary>
    ''' Same derivation as the PDF variant with the " -&gt; Word" suffix. Its setter discards the
    ''' value, so a two-way binding that writes here leaves both this property and the base
    ''' unchanged.
    ''' </summary>
    Public Property GlobalIspis_KarticePartnera_Word As String
        Get
            ' Example: base "Abc" gives "Abc -> Word"; base Nothing gives " -> Word".
            Return _GlobalIspis_KarticePartnera & " -> Word"
        End Get
        Set(ByVal value As String)

        End Set
    End Property

    ''' <summary>
    ''' Third derived variant, refreshed by the GlobalIspis_KarticePartnera setter. The suffix is
    ''' fixed text and is not read from any field.
    ''' </summary>
    Public Property GlobalIspis_KarticePartnera_Excel As String
        Get
            ' Example: base "Abc" gives "Abc -> Excel".
            Return _GlobalIspis_KarticePartnera & " -> Excel"
        End Get
        Set(ByVal value As String)

        End Set
    End Property

    Public Property GlobalIspis_KnjigaDugovanja As String
        Get
            Return _GlobalIspis_KnjigaDugovanja
        End Get
        Set(ByVal value As String)
            _GlobalIspis_KnjigaDugovanja = value
            ' Only this one name is raised, so no other property depends on this field.
            NotifyPropertyChanged("GlobalIspis_KnjigaDugovanja")
        End Set
    End Property

    Public Property GlobalIspis_KnjigaIzlaznihRacuna As String
        Get
            Return _GlobalIspis_KnjigaIzlaznihRacuna
        End Get
        Set(ByVal value As String)
            _GlobalIspis_KnjigaIzlaznihRacuna = value
            NotifyPropertyChanged("GlobalIspis_KnjigaIzlaznihRacuna")
        End Set
    End Property

    Public Property GlobalIspis_KnjigaPrimitakaIIzdataka As String
        Get
            Return _GlobalIspis_KnjigaPrimitakaIIzdataka
        End Get
        Set(ByVal value As String)
            _GlobalIspis_KnjigaPrimitakaIIzdataka = value
            ' The text is stored exactly as given, with no trimming or null check. Assigning
            ' Nothing stores Nothing and still raises the notification.
            NotifyPropertyChanged("GlobalIspis_KnjigaPrimitakaIIzdataka")
        End Set
    End Property

    Public Property GlobalIspis_KnjigaProdajeUsluga As String
        Get
            Return _GlobalIspis_KnjigaProdajeUsluga
        End Get
        Set(ByVal value As String)
            _GlobalIspis_KnjigaProdajeUsluga = value
            NotifyPropertyChanged("GlobalIspis_KnjigaProdajeUsluga")
        End Set
    End Property

    Public Property GlobalIspis_KnjigaUlaznihRacuna As String
        Get
            Return _GlobalIspis_KnjigaUlaznihRacuna
        End Get
        Set(ByVal value As String)
            _GlobalIspis_KnjigaUlaznihRacuna = value
            NotifyPropertyChanged("GlobalIspis_KnjigaUlaznihRacuna")
        End Set
    End Property

    Public Property GlobalIspis_KPISamoPlaceni As String
        Get
            Return _GlobalIspis_KPISamoPlaceni
        End Get
        Set(ByVal value As String)
            _GlobalIspis_KPISamoPlaceni = value
            NotifyPropertyChanged("GlobalIspis_KPISamoPlaceni")
        End Set
    End Property

    Public Property GlobalIspis_Lijevo As String
        Get
            Return _GlobalIspis_Lijevo
        End Get
        Set(ByVal value As String)
            _GlobalIspis_Lijevo = value
            ' As with every plain property here, the setter has no guard against repeated values.
            ' A loop that reassigns all strings fires one PropertyChanged per assignment, even if
            ' nothing changed.
            NotifyPropertyChanged("GlobalIspis_Lijevo")
        End Set
    End Property

    Public Property GlobalIspis_LijevoIspodPopisaArtikala As String
        Get
            Return _GlobalIspis_LijevoIspodPopisaArtikala
        End Get
        Set(ByVal value As String)
            _GlobalIspis_LijevoIspodPopisaArtikala = value
            NotifyPropertyChanged("GlobalIspis_LijevoIspodPopisaArtikala")
        End Set
    End Property

    Public Property GlobalIspis_LijevoIznadPopisaArtikala As String
        Get
            Return _GlobalIspis_LijevoIznadPopisaArtikala
        End Get
        Set(ByVal value As String)
            _GlobalIspis_LijevoIznadPopisaArtikala = value
            NotifyPropertyChanged("GlobalIspis_LijevoIznadPopisaArtikala")
        End Set
    End Property

    Public Property GlobalIspis_LinijaIspodZaglavlja As String
        Get
            Return _GlobalIspis_LinijaIspodZaglavlja
        End Get
        Set(ByVal value As String)
            _GlobalIspis_LinijaIspodZaglavlja = value
            NotifyPropertyChanged("GlobalIspis_LinijaIspodZaglavlja")
        End Set
    End Property

    Public Property GlobalIspis_LinijaIzmeduOpisaIOstalihPodataka As String
        Get
            Return _GlobalIspis_LinijaIzmeduOpisaIOstalihPodataka
        End Get
        Set(ByVal value As String)
            _GlobalIspis_LinijaIzmeduOpisaIOstalihPodataka = value
            NotifyPropertyChanged("GlobalIspis_LinijaIzmeduOpisaIOstalihPodataka")
        End Set
    End Property

    Public Property GlobalIspis_LOGOTvrtke As String
        Get
            Return _GlobalIspis_LOGOTvrtke
        End Get
        Set(ByVal value As String)
            _GlobalIspis_LOGOTvrtke = value
            ' The stored value is only a String. Nothing here loads or checks an image; whatever
            ' consumes this text decides how it is used.
            NotifyPropertyChanged("GlobalIspis_LOGOTvrtke")
        End Set
    End Property

    Public Property GlobalIspis_MargineDokumenta As String
        Get
            Return _GlobalIspis_MargineDokumenta
        End Get
        Set(ByVal value As String)
            _GlobalIspis_MargineDokumenta = value
            NotifyPropertyChanged("GlobalIspis_MargineDokumenta")
        End Set
    End Property

    Public Property GlobalIspis_Mjera As String
        Get
            Return _GlobalIspis_Mjera
        End Get
        Set(ByVal value As String)
            _GlobalIspis_Mjera = value
            NotifyPropertyChanged("GlobalIspis_Mjera")
        End Set
    End Property

    Public Property GlobalIspis_MSB As String
        Get
            Return _GlobalIspis_MSB
        End Get
        Set(ByVal value As String)
            _GlobalIspis_MSB = value
            NotifyPropertyChanged("GlobalIspis_MSB")
        End Set
    End Property

    Public Property GlobalIspis_NaMail As String
        Get
            Return _GlobalIspis_NaMail
        End Get
        Set(ByVal value As String)
            _GlobalIspis_NaMail = value
            NotifyPropertyChanged("GlobalIspis_NaMail")
        End Set
    End Property

    Public Property GlobalIspis_NaslovDokumenta As String
        Get
            Return _GlobalIspis_NaslovDokumenta
        End Get
        Set(ByVal value As String)
            _GlobalIspis_NaslovDokumenta = value
            ' The title setter raises two names because GlobalIspis_NaslovDokumenta_Dvotocka is
            ' computed from the same field. Dropping the second call would leave bound
            ' colon-suffixed labels stale.
            NotifyPropertyChanged("GlobalIspis_NaslovDokumenta")
            ' Uses the exact derived property name so its binding re-reads the getter and picks up
            ' the new title with " :" appended.
            NotifyPropertyChanged("GlobalIspis_NaslovDokumenta_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' Derived value: the title field followed by " :". Example: title "Abc" gives "Abc :", and an
    ''' unset title gives " :". The empty setter means writes through this property are ignored.
    ''' </summary>
    Public Property GlobalIspis_NaslovDokumenta_Dvotocka As String
        Get
            ' The colon is preceded by a space because the suffix literal is " :". Any consumer
            ' that trims or compares this text sees that exact form.
            Return _GlobalIspis_NaslovDokumenta & " :"
        End Get
        Set(ByVal value As String)

        End Set
    End Property


    Public Property GlobalIspis_NazivBanke As String
        Get
            Return _GlobalIspis_NazivBanke
        End Get
        Set(ByVal value As String)
            _GlobalIspis_NazivBanke = value
            NotifyPropertyChanged("GlobalIspis_NazivBanke")
        End Set
    End Property

    Public Property GlobalIspis_NazivPartnera As String
        Get
            Return _GlobalIspis_NazivPartnera
        End Get
        Set(ByVal value As String)
            _GlobalIspis_NazivPartnera = value
            NotifyPropertyChanged("GlobalIspis_NazivPartnera")
        End Set
    End Property

    Public Property GlobalIspis_NazivTvrtke As String
        Get
            Return _GlobalIspis_NazivTvrtke
        End Get
        Set(ByVal value As String)
            _GlobalIspis_NazivTvrtke = value
            NotifyPropertyChanged("GlobalIspis_NazivTvrtke")
        End Set
    End Property

    Public Property GlobalIspis_Nista As String
        Get
            Return _GlobalIspis_Nista
        End Get
        Set(ByVal value As String)
            _GlobalIspis_Nista = value
            ' Behaves like the other plain properties, so an empty string is stored and notified
            ' the same way as any other text.
            NotifyPropertyChanged("GlobalIspis_Nista")
        End Set
    End Property

    Public Property GlobalIspis_OdabirPartneraZaIspis As String
        Get
            Return _GlobalIspis_OdabirPartneraZaIspis
        End Get
        Set(ByVal value As String)
            _GlobalIspis_OdabirPartneraZaIspis = value
            NotifyPropertyChanged("GlobalIspis_OdabirPartneraZaIspis")
        End Set
    End Property

    Public Property GlobalIspis_OdabirSlikeLOGOTvrtke As String
        Get
            Return _GlobalIspis_OdabirSlikeLOGOTvrtke
        End Get
        Set(ByVal value As String)
            _GlobalIspis_OdabirSlikeLOGOTvrtke = value
            NotifyPropertyChanged("GlobalIspis_OdabirSlikeLOGOTvrtke")
        End Set
    End Property

    Public Property GlobalIspis_OdabirSlikePecataPotpisa As String
        Get
            Return _GlobalIspis_OdabirSlikePecataPotpisa
        End Get
        Set(ByVal value As String)
            _GlobalIspis_OdabirSlikePecataPotpisa = value
            NotifyPropertyChanged("GlobalIspis_OdabirSlikePecataPotpisa")
        End Set
    End Property

    Public Property GlobalIspis_OdgovornaOsoba As String
        Get
            Return _GlobalIspis_OdgovornaOsoba
        End Get
        Set(ByVal value As String)
            _GlobalIspis_OdgovornaOsoba = value
            NotifyPropertyChanged("GlobalIspis_OdgovornaOsoba")
        End Set
    End Property

    Public Property GlobalIspis_Opomene As String
        Get
            Return _GlobalIspis_Opomene
        End Get
        Set(ByVal value As String)
            _GlobalIspis_Opomene = value
            NotifyPropertyChanged("GlobalIspis_Opomene")
        End Set
    End Property

    Public Property GlobalIspis_Pisac As String
        Get
            Return _GlobalIspis_Pisac
        End Get
        Set(ByVal value As String)
            _GlobalIspis_Pisac = value
            ' Each plain property has its own backing field, so changing one never alters
            ' another's value, except where a setter below explicitly notifies a derived name.
            NotifyPropertyChanged("GlobalIspis_Pisac")
        End Set
    End Property

    Public Property GlobalIspis_Podatci As String
        Get
            Return _GlobalIspis_Podatci
        End Get
        Set(ByVal value As String)
            _GlobalIspis_Podatci = value
            NotifyPropertyChanged("GlobalIspis_Podatci")
        End Set
    End Property

    Public Property GlobalIspis_Podglavlje As String
        Get
            Return _GlobalIspis_Podglavlje
        End Get
        Set(ByVal value As String)
            _GlobalIspis_Podglavlje = value
            NotifyPropertyChanged("GlobalIspis_Podglavlje")
        End Set
    End Property

    Public Property GlobalIspis_Pogled As String
        Get
            Return _GlobalIspis_Pogled
        End Get
        Set(ByVal value As String)
            _GlobalIspis_Pogled = value
            NotifyPropertyChanged("GlobalIspis_Pogled")
        End Set
    End Property

    Public Property GlobalIspis_PopisArtikala As String
        Get
            Return _GlobalIspis_PopisArtikala
        End Get
        Set(ByVal value As String)
            _GlobalIspis_PopisArtikala = value
            NotifyPropertyChanged("GlobalIspis_PopisArtikala")
        End Set
    End Property

    Public Property GlobalIspis_PostavkePisaca As String
        Get
            Return _GlobalIspis_PostavkePisaca
        End Get
        Set(ByVal value As String)
            _GlobalIspis_PostavkePisaca = value
            NotifyPropertyChanged("GlobalIspis_PostavkePisaca")
        End Set
    End Property

    Public Property GlobalIspis_PotpisDirektora As String
        Get
            Return _GlobalIspis_PotpisDirektora
        End Get
        Set(ByVal value As String)
            _GlobalIspis_PotpisDirektora = value
            NotifyPropertyChanged("GlobalIspis_PotpisDirektora")
        End Set
    End Property

    Public Property GlobalIspis_Pozicija As String
        Get
            Return _GlobalIspis_Pozicija
        End Get
        Set(ByVal value As String)
            _GlobalIspis_Pozicija = value
            ' Set independently of the left, centre and right position properties that follow. No
            ' setter here keeps them consistent with one another.
            NotifyPropertyChanged("GlobalIspis_Pozicija")
        End Set
    End Property

    Public Property GlobalIspis_PozicijaNaziva As String
        Get
            Return _GlobalIspis_PozicijaNaziva
        End Get
        Set(ByVal value As String)
            _GlobalIspis_PozicijaNaziva = value
            NotifyPropertyChanged("GlobalIspis_PozicijaNaziva")
        End Set
    End Property

    Public Property GlobalIspis_PozicijaSlikeCentar As String
        Get
            Return _GlobalIspis_PozicijaSlikeCentar
        End Get
        Set(ByVal value As String)
            _GlobalIspis_PozicijaSlikeCentar = value
            NotifyPropertyChanged("GlobalIspis_PozicijaSlikeCentar")
        End Set
    End Property

    Public Property GlobalIspis_PozicijaSlikeDesno As String
        Get
            Return _GlobalIspis_PozicijaSlikeDesno
        End Get
        Set(ByVal value As String)
            _GlobalIspis_PozicijaSlikeDesno = value
            NotifyPropertyChanged("GlobalIspis_PozicijaSlikeDesno")
        End Set
    End Property

    Public Property GlobalIspis_PozicijaSlikeLijevo As String
        Get
            Return _GlobalIspis_PozicijaSlikeLijevo
        End Get
        Set(ByVal value As String)
            _GlobalIspis_PozicijaSlikeLijevo = value
            NotifyPropertyChanged("GlobalIspis_PozicijaSlikeLijevo")
        End Set
    End Property

    Public Property GlobalIspis_PozicijaTekstaCentar As String
        Get
            Return _GlobalIspis_PozicijaTekstaCentar
        End Get
        Set(ByVal value As String)
            _GlobalIspis_PozicijaTekstaCentar = value
            NotifyPropertyChanged("GlobalIspis_PozicijaTekstaCentar")
        End Set
    End Property

    Public Property GlobalIspis_PozicijaTekstaDesno As String
        Get
            Return _GlobalIspis_PozicijaTekstaDesno
        End Get
        Set(ByVal value As String)
            _GlobalIspis_PozicijaTekstaDesno = value
            NotifyPropertyChanged("GlobalIspis_PozicijaTekstaDesno")
        End Set
    End Property

    Public Property GlobalIspis_PozicijaTekstaLijevo As String
        Get
            Return _GlobalIspis_PozicijaTekstaLijevo
        End Get
        Set(ByVal value As String)
            _GlobalIspis_PozicijaTekstaLijevo = value
            ' The three text-position and three image-position strings are separate fields, each
            ' with its own notification. Updating all six means six separate assignments and six
            ' events.
            NotifyPropertyChanged("GlobalIspis_PozicijaTekstaLijevo")
        End Set
    End Property

    Public Property GlobalIspis_PredlozakRacuna As String
        Get
            Return _GlobalIspis_PredlozakRacuna
        End Get
        Set(ByVal value As String)
            _GlobalIspis_PredlozakRacuna = value
            NotifyPropertyChanged("GlobalIspis_PredlozakRacuna")
        End Set
    End Property

    Public Property GlobalIspis_PregledDnevnihUtrzaka As String
        Get
            Return _GlobalIspis_PregledDnevnihUtrzaka
        End Get
        Set(ByVal value As String)
            _GlobalIspis_PregledDnevnihUtrzaka = value
            NotifyPropertyChanged("GlobalIspis_PregledDnevnihUtrzaka")
        End Set
    End Property

    Public Property GlobalIspis_PrilagodiVelicinuSlike As String
        Get
            Return _GlobalIspis_PrilagodiVelicinuSlike
        End Get
        Set(ByVal value As String)
            _GlobalIspis_PrilagodiVelicinuSlike = value
            ' Stores text only. The property type is String, so it carries no boolean or numeric
            ' state for a consumer to test.
            NotifyPropertyChanged("GlobalIspis_PrilagodiVelicinuSlike")
        End Set
    End Property

    'R1 stoje za Razmak 1
    Public Property GlobalIspis_R1 As String
        Get
            ' Returns the backing field unchanged; no formatting is applied, unlike the derived
            ' colon or suffix properties.
            Return _GlobalIspis_R1
        End Get
        Set(ByVal value As String)
            _GlobalIspis_R1 = value
            ' Raises only its own name; GlobalIspis_R2 and GlobalIspis_Razmak are not refreshed by
            ' this setter.
            NotifyPropertyChanged("GlobalIspis_R1")
        End Set
    End Property

    'R2 stoje za Razmak 2
    Public Property GlobalIspis_R2 As String
        Get
            Return _GlobalIspis_R2
        End Get
        Set(ByVal value As String)
            _GlobalIspis_R2 = value
            NotifyPropertyChanged("GlobalIspis_R2")
        End Set
    End Property

    Public Property GlobalIspis_Razmak As String
        Get
            Return _GlobalIspis_Razmak
        End Get
        Set(ByVal value As String)
            _GlobalIspis_Razmak = value
            NotifyPropertyChanged("GlobalIspis_Razmak")
        End Set
    End Property

    Public Property GlobalIspis_RazmakOdZaglavljaDoNazivaPrimateljaCM As String
        Get
            Return _GlobalIspis_RazmakOdZaglavljaDoNazivaPrimateljaCM
        End Get
        Set(ByVal value As String)
            _GlobalIspis_RazmakOdZaglavljaDoNazivaPrimateljaCM = value
            ' Despite a name that ends in a unit, the value is stored and returned as plain text
            ' with no conversion or parsing.
            NotifyPropertyChanged("GlobalIspis_RazmakOdZaglavljaDoNazivaPrimateljaCM")
        End Set
    End Property

    Public Property GlobalIspis_RazmakOkoNaslovaCM As String
        Get
            Return _GlobalIspis_RazmakOkoNaslovaCM
        End Get
        Set(ByVal value As String)
            _GlobalIspis_RazmakOkoNaslovaCM = value
            NotifyPropertyChanged("GlobalIspis_RazmakOkoNaslovaCM")
        End Set
    End Property

    Public Property GlobalIspis_RazmakOkoRedaka As String
        Get
            Return _GlobalIspis_RazmakOkoRedaka
        End Get
        Set(ByVal value As String)
            _GlobalIspis_RazmakOkoRedaka = value
            NotifyPropertyChanged("GlobalIspis_RazmakOkoRedaka")
        End Set
    End Property

    Public Property GlobalIspis_RazmakTabliceIITekstaNakonPodataka As String
        Get
            Return _GlobalIspis_RazmakTabliceIITekstaNakonPodataka
        End Get
        Set(ByVal value As String)
            _GlobalIspis_RazmakTabliceIITekstaNakonPodataka = value
            ' Plain pattern. The backing field has the same identifier as the property, prefixed
            ' with an underscore, and the notification string repeats the property name verbatim.
            NotifyPropertyChanged("GlobalIspis_RazmakTabliceIITekstaNakonPodataka")
        End Set
    End Property

    Public Property GlobalIspis_Rbr As String
        Get
            Return _GlobalIspis_Rbr
        End Get
        Set(ByVal value As String)
            _GlobalIspis_Rbr = value
            NotifyPropertyChanged("GlobalIspis_Rbr")
        End Set
    End Property

    Public Property GlobalIspis_RobuPreuzeoPredao As String
        Get
            Return _GlobalIspis_RobuPreuzeoPredao
        End Get
        Set(ByVal value As String)
            _GlobalIspis_RobuPreuzeoPredao = value
            NotifyPropertyChanged("GlobalIspis_RobuPreuzeoPredao")
        End Set
    End Property

    Public Property GlobalIspis_Rubovi As String
        Get
            Return _GlobalIspis_Rubovi
        End Get
        Set(ByVal value As String)
            _GlobalIspis_Rubovi = value
            NotifyPropertyChanged("GlobalIspis_Rubovi")
        End Set
    End Property

    ''' <summary>
    ''' This setter refreshes two bindings, because GlobalIspis_Sirina_PX reads the same field.
    ''' </summary>
    Public Property GlobalIspis_Sirina As String
        Get
            Return _GlobalIspis_Sirina
        End Get
        Set(ByVal value As String)
            _GlobalIspis_Sirina = value
            NotifyPropertyChanged("GlobalIspis_Sirina")
            ' Without this call, a label bound to the pixel variant would keep its previous text
            ' after the base text changes.
            NotifyPropertyChanged("GlobalIspis_Sirina_PX")
        End Set
    End Property

    ''' <summary>
    ''' Derived value: the base text followed by " (px)". Example: base "Abc" gives "Abc (px)", and
    ''' an unset base gives " (px)" because &amp; treats Nothing as empty.
    ''' </summary>
    Public Property GlobalIspis_Sirina_PX As String
        Get
            ' The suffix is appended on every read, so nothing is cached; the result always
            ' reflects the current field.
            Return _GlobalIspis_Sirina & " (px)"
        End Get
        Set(ByVal value As String)

        End Set
    End Property

    Public Property GlobalIspis_SjedisteIspredDatumaDokumenta As String
        Get
            Return _GlobalIspis_SjedisteIspredDatumaDokumenta
        End Get
        Set(ByVal value As String)
            _GlobalIspis_SjedisteIspredDatumaDokumenta = value
            NotifyPropertyChanged("GlobalIspis_SjedisteIspredDatumaDokumenta")
        End Set
    End Property

    Public Property GlobalIspis_SlikaPecataPotpisa As String
        Get
            Return _GlobalIspis_SlikaPecataPotpisa
        End Get
        Set(ByVal value As String)
            _GlobalIspis_SlikaPecataPotpisa = value
            NotifyPropertyChanged("GlobalIspis_SlikaPecataPotpisa")
        End Set
    End Property

    Public Property GlobalIspis_SpremiKao As String
        Get
            Return _GlobalIspis_SpremiKao
        End Get
        Set(ByVal value As String)
            _GlobalIspis_SpremiKao = value
            NotifyPropertyChanged("GlobalIspis_SpremiKao")
        End Set
    End Property

    ''' <summary>
    ''' The property, its field and its notification string all spell "GlobalISpis" with a capital
    ''' S. A binding path typed as "GlobalIspis_SpremiPredlozak" would not match this name, so any
    ''' rename must keep all three spellings in step.
    ''' </summary>
    Public Property GlobalISpis_SpremiPredlozak As String
        Get
            Return _GlobalISpis_SpremiPredlozak
        End Get
        Set(ByVal value As String)
            _GlobalISpis_SpremiPredlozak = value
            ' The notification string matches this property's own unusual casing exactly, which is
            ' what lets a binding with that same path refresh.
            NotifyPropertyChanged("GlobalISpis_SpremiPredlozak")
        End Set
    End Property

    Public Property GlobalIspis_SpremiUDatoteku As String
        Get
            Return _GlobalIspis_SpremiUDatoteku
        End Get
        Set(ByVal value As String)
            _GlobalIspis_SpremiUDatoteku = value
            NotifyPropertyChanged("GlobalIspis_SpremiUDatoteku")
        End Set
    End Property

    Public Property GlobalIspis_Stranica As String
        Get
            Return _GlobalIspis_Stranica
        End Get
        Set(ByVal value As String)
            ' The page text setter is the only thing that changes what
            ' GlobalIspis_Stranica_Dvotocka returns.
            _GlobalIspis_Stranica = value
            NotifyPropertyChanged("GlobalIspis_Stranica")
            ' Keeps the colon-suffixed page label in step; omitting it would leave that binding
            ' showing the old text.
            NotifyPropertyChanged("GlobalIspis_Stranica_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' Derived value: the page field followed by " :". Example: "Abc" gives "Abc :". Writes to this
    ''' property are ignored.
    ''' </summary>
    Public Property GlobalIspis_Stranica_Dvotocka As String
        Get
            Return _GlobalIspis_Stranica & " :"
        End Get
        Set(ByVal value As String)

        End Set
    End Property

    Public Property GlobalIspis_SviPartneri As String
        Get
            Return _GlobalIspis_SviPartneri
        End Get
        Set(ByVal value As String)
            _GlobalIspis_SviPartneri = value
            NotifyPropertyChanged("GlobalIspis_SviPartneri")
        End Set
    End Property

    Public Property GlobalIspis_TablicaKolone As String
        Get
            Return _GlobalIspis_TablicaKolone
        End Get
        Set(ByVal value As String)
            _GlobalIspis_TablicaKolone = value
            NotifyPropertyChanged("GlobalIspis_TablicaKolone")
        End Set
    End Property

    Public Property GlobalIspis_TablicaRubovi As String
        Get
            Return _GlobalIspis_TablicaRubovi
        End Get
        Set(ByVal value As String)
            _GlobalIspis_TablicaRubovi = value
            NotifyPropertyChanged("GlobalIspis_TablicaRubovi")
        End Set
    End Property

    Public Property GlobalIspis_TekstIspredDatumaDokumenta As String
        Get
            Return _GlobalIspis_TekstIspredDatumaDokumenta
        End Get
        Set(ByVal value As String)
            _GlobalIspis_TekstIspredDatumaDokumenta = value
            NotifyPropertyChanged("GlobalIspis_TekstIspredDatumaDokumenta")
        End Set
    End Property

    Public Property GlobalIspis_TekstNakonPopisaArtikala As String
        Get
            Return _GlobalIspis_TekstNakonPopisaArtikala
        End Get
        Set(ByVal value As String)
            ' The field set here feeds GlobalIspis_TekstNakonPopisaArtikala_Dvotocka as well as
            ' this property.
            _GlobalIspis_TekstNakonPopisaArtikala = value
            NotifyPropertyChanged("GlobalIspis_TekstNakonPopisaArtikala")
            ' Second notification for the derived colon form, so both bindings update from this
            ' single assignment.
            NotifyPropertyChanged("GlobalIspis_TekstNakonPopisaArtikala_Dvotocka")
        End Set
    End Property

    ''' <summary>
    ''' Derived value: the after-list text followed by " :". Example: "Abc" gives "Abc :", and an
    ''' unset field gives " :".
    ''' </summary>
    Public Property GlobalIspis_TekstNakonPopisaArtikala_Dvotocka As String
        Get
            Return _GlobalIspis_TekstNakonPopisaArtikala & " :"
        End Get
        Set(ByVal value As String)

        End Set
    End Property

    Public Property GlobalIspis_TekstoviKolonaIOstalo As String
        Get
            Return _GlobalIspis_TekstoviKolonaIOstalo
        End Get
        Set(ByVal value As String)
            _GlobalIspis_TekstoviKolonaIOstalo = value
            NotifyPropertyChanged("GlobalIspis_TekstoviKolonaIOstalo")
        End Set
    End Property

    Public Property GlobalIspis_TekstPoslijePopisaDugovanja As String
        Get
            Return _GlobalIspis_TekstPoslijePopisaDugovanja
        End Get
        Set(ByVal value As String)
            _GlobalIspis_TekstPoslijePopisaDugovanja = value
            NotifyPropertyChanged("GlobalIspis_TekstPoslijePopisaDugovanja")
        End Set
    End Property

    Public Property GlobalIspis_TekstPrijePopisaArtikala As String
        Get
            Return _GlobalIspis_TekstPrijePopisaArtikala
        End Get
        Set(ByVal value As String)
            ' The field set here also feeds GlobalIspis_TekstPrijePopisaArtikala_Dvotocka, hence
            ' the two notifications below.
            _GlobalIspis_TekstPrijePopisaArtikala = value
            NotifyPropertyChanged("GlobalIspis_TekstPrijePopisaArtikala")
            NotifyPropertyChanged("GlobalIspis_TekstPrijePopisaArtikala_Dvotocka")
        End Set
    End Property

    ''' <summary>
    ''' Derived value: the before-list text followed by " :". Its empty setter means only
    ''' GlobalIspis_TekstPrijePopisaArtikala can change it.
    ''' </summary>
    Public Property GlobalIspis_TekstPrijePopisaArtikala_Dvotocka As String
        Get
            Return _GlobalIspis_TekstPrijePopisaArtikala & " :"
        End Get
        Set(ByVal value As String)

        End Set
    End Property

    Public Property GlobalIspis_TekstPrijePopisaDugovanja As String
        Get
            Return _GlobalIspis_TekstPrijePopisaDugovanja
        End Get
        Set(ByVal value As String)
            _GlobalIspis_TekstPrijePopisaDugovanja = value
            ' Unlike the before-article-list text above, this setter raises a single name because
            ' no derived colon variant reads this field.
            NotifyPropertyChanged("GlobalIspis_TekstPrijePopisaDugovanja")
        End Set
    End Property

    Public Property GlobalIspis_TemeljniKapital As String
        Get
            Return _GlobalIspis_TemeljniKapital
        End Get
        Set(ByVal value As String)
            _GlobalIspis_TemeljniKapital = value
            NotifyPropertyChanged("GlobalIspis_TemeljniKapital")
        End Set
    End Property

    Public Property GlobalIspis_UcitajIzDatoteke As String
        Get
            Return _GlobalIspis_UcitajIzDatoteke
        End Get
        Set(ByVal value As String)
            _GlobalIspis_UcitajIzDatoteke = value
            NotifyPropertyChanged("GlobalIspis_UcitajIzDatoteke")
        End Set
    End Property

    Public Property GlobalIspis_LinijaIznadFootera As String
        Get
            Return _GlobalIspis_LinijaIznadFootera
        End Get
        Set(ByVal value As String)
            ' Plain pattern; it has no derived variant, so only its own name is raised.
            _GlobalIspis_LinijaIznadFootera = value
            NotifyPropertyChanged("GlobalIspis_LinijaIznadFootera")
        End Set
    End Property

    Public Property GlobalIspis_UcitajIzPredloskaOtpremnice As String
        Get
            Return _GlobalIspis_UcitajIzPredloskaOtpremnice
        End Get
        Set(ByVal value As String)
            _GlobalIspis_UcitajIzPredloskaOtpremnice = value
            NotifyPropertyChanged("GlobalIspis_UcitajIzPredloskaOtpremnice")
        End Set
    End Property

    Public Property GlobalIspis_UcitajIzPredloskaPonude As String
        Get
            Return _GlobalIspis_UcitajIzPredloskaPonude
        End Get
        Set(ByVal value As String)
            _GlobalIspis_UcitajIzPredloskaPonude = value
            NotifyPropertyChanged("GlobalIspis_UcitajIzPredloskaPonude")
        End Set
    End Property

    Public Property GlobalIspis_UcitajIzPredloskaRacuna As String
        Get
            Return _GlobalIspis_UcitajIzPredloskaRacuna
        End Get
        Set(ByVal value As String)
            _GlobalIspis_UcitajIzPredloskaRacuna = value
            NotifyPropertyChanged("GlobalIspis_UcitajIzPredloskaRacuna")
        End Set
    End Property

    Public Property GlobalIspis_UcitajPredlozak As String
        Get
            Return _GlobalIspis_UcitajPredlozak
        End Get
        Set(ByVal value As String)
            _GlobalIspis_UcitajPredlozak = value
            ' Stores whatever text is assigned. The string is only a display value, and nothing
            ' here reads a template from it.
            NotifyPropertyChanged("GlobalIspis_UcitajPredlozak")
        End Set
    End Property

    Public Property GlobalIspis_UkupniIznosiMasnoBold As String
        Get
            Return _GlobalIspis_UkupniIznosiMasnoBold
        End Get
        Set(ByVal value As String)
            _GlobalIspis_UkupniIznosiMasnoBold = value
            NotifyPropertyChanged("GlobalIspis_UkupniIznosiMasnoBold")
        End Set
    End Property

    Public Property GlobalIspis_Visina As String
        Get
            Return _GlobalIspis_Visina
        End Get
        Set(ByVal value As String)
            _GlobalIspis_Visina = value
            NotifyPropertyChanged("GlobalIspis_Visina")
        End Set
    End Property

    Public Property GlobalIspis_Vrh As String
        Get
            Return _GlobalIspis_Vrh
        End Get
        Set(ByVal value As String)
            _GlobalIspis_Vrh = value
            NotifyPropertyChanged("GlobalIspis_Vrh")
        End Set
    End Property

    Public Property GlobalIspis_Zaglavlje As String
        Get
            Return _GlobalIspis_Zaglavlje
        End Get
        Set(ByVal value As String)
            _GlobalIspis_Zaglavlje = value
            NotifyPropertyChanged("GlobalIspis_Zaglavlje")
        End Set
    End Property

    Public Property GlobalIspis_ZaglavljeDokumenta As String
        Get
            Return _GlobalIspis_ZaglavljeDokumenta
        End Get
        Set(ByVal value As String)
            _GlobalIspis_ZaglavljeDokumenta = value
            NotifyPropertyChanged("GlobalIspis_ZaglavljeDokumenta")
        End Set
    End Property

    Public Property GlobalOdabir_IzlazniRacun As String
        Get
            Return _GlobalOdabir_IzlazniRacun
        End Get
        Set(ByVal value As String)
            _GlobalOdabir_IzlazniRacun = value
            ' This group of properties uses the GlobalOdabir_ prefix but follows the same
            ' store-then-notify pattern as the GlobalIspis_ ones.
            NotifyPropertyChanged("GlobalOdabir_IzlazniRacun")
        End Set
    End Property

    Public Property GlobalOdabir_IzlazniRacunMaloprodaja As String
        Get
            Return _GlobalOdabir_IzlazniRacunMaloprodaja
        End Get
        Set(ByVal value As String)
            _GlobalOdabir_IzlazniRacunMaloprodaja = value
            NotifyPropertyChanged("GlobalOdabir_IzlazniRacunMaloprodaja")
        End Set
    End Property

    Public Property GlobalOdabir_Otpremnice As String
        Get
            Return _GlobalOdabir_Otpremnice
        End Get
        Set(ByVal value As String)
            _GlobalOdabir_Otpremnice = value
            NotifyPropertyChanged("GlobalOdabir_Otpremnice")
        End Set
    End Property

    Public Property GlobalOdabir_OtpremniceMaloprodaja As String
        Get
            Return _GlobalOdabir_OtpremniceMaloprodaja
        End Get
        Set(ByVal value As String)
            _GlobalOdabir_OtpremniceMaloprodaja = value
            NotifyPropertyChanged("GlobalOdabir_OtpremniceMaloprodaja")
        End Set
    End Property

    Public Property GlobalUnos_BrojDodatnoOpcija As String
        Get
            Return _GlobalUnos_BrojDodatnoOpcija
        End Get
        Set(ByVal value As String)
            ' Stored as String like every other property here. The name mentions a number, but no
            ' numeric parsing or range check happens in this setter.
            _GlobalUnos_BrojDodatnoOpcija = value
            NotifyPropertyChanged("GlobalUnos_BrojDodatnoOpcija")
        End Set
    End Property

    Public Property GlobalUnos_DodajNaPopis As String
        Get
            Return _GlobalUnos_DodajNaPopis
        End Get
        Set(ByVal value As String)
            _GlobalUnos_DodajNaPopis = value
            NotifyPropertyChanged("GlobalUnos_DodajNaPopis")
        End Set
    End Property

    Public Property GlobalUnos_NoviArtikal As String
        Get
            Return _GlobalUnos_NoviArtikal
        End Get
        Set(ByVal value As String)
            _GlobalUnos_NoviArtikal = value
            NotifyPropertyChanged("GlobalUnos_NoviArtikal")
        End Set
    End Property

    'Grid tooltipovi
    Public Property GridArtikliDataError As String
        Get
            Return _GridArtikliDataError
        End Get
        Set(ByVal value As String)
            _GridArtikliDataError = value
            ' Plain pattern; the getter and setter do no formatting, so any placeholders in the
            ' text reach the consumer unchanged.
            NotifyPropertyChanged("GridArtikliDataError")
        End Set
    End Property

    Public Property GridArtikliKolicinaNula As String
        Get
            Return _GridArtikliKolicinaNula
        End Get
        Set(ByVal value As String)
            _GridArtikliKolicinaNula = value
            NotifyPropertyChanged("GridArtikliKolicinaNula")
        End Set
    End Property

    ''' <summary>
    ''' This has its own separate field and notification, distinct from GridArtikliKolicinaNula.
    ''' Setting one does not update the other.
    ''' </summary>
    Public Property GridArtikliKolicinaNula1 As String
        Get
            Return _GridArtikliKolicinaNula1
        End Get
        Set(ByVal value As String)
            _GridArtikliKolicinaNula1 = value
            NotifyPropertyChanged("GridArtikliKolicinaNula1")
        End Set
    End Property

    Public Property GridArtikliObavezanPodatak As String
        Get
            Return _GridArtikliObavezanPodatak
        End Get
        Set(ByVal value As String)
            _GridArtikliObavezanPodatak = value
            NotifyPropertyChanged("GridArtikliObavezanPodatak")
        End Set
    End Property

    Public Property GridToolTip_AutoSirina As String
        Get
            Return _GridToolTip_AutoSirina
        End Get
        Set(ByVal value As String)
            _GridToolTip_AutoSirina = value
            NotifyPropertyChanged("GridToolTip_AutoSirina")
        End Set
    End Property

    ''' <summary>
    ''' The name uses "Tooltip" with a lower-case t, while GridToolTip_AutoSirina uses an upper-case
    ''' T. Bindings must use each property's exact spelling.
    ''' </summary>
    Public Property GridTooltip_AutoVisina As String
        Get
            Return _GridTooltip_AutoVisina
        End Get
        Set(ByVal value As String)
            _GridTooltip_AutoVisina = value
            NotifyPropertyChanged("GridTooltip_AutoVisina")
        End Set
    End Property

    Public Property GridTooltip_Lock As String
        Get
            Return _GridTooltip_Lock
        End Get
        Set(ByVal value As String)
            _GridTooltip_Lock = value
            NotifyPropertyChanged("GridTooltip_Lock")
        End Set
    End Property

    'frmPocetna
    Public Property frmPocetna_PrilagodiSucelje As String
        Get
            Return _frmPocetna_PrilagodiSucelje
        End Get
        Set(ByVal value As String)
            _frmPocetna_PrilagodiSucelje = value
            ' Same pattern applies to the frmPocetna_ group: assign the field, then raise the
            ' property's own name.
            NotifyPropertyChanged("frmPocetna_PrilagodiSucelje")
        End Set
    End Property

    Public Property frmPocetna_Podatke As String
        Get
            Return _frmPocetna_Podatke
        End Get
        Set(ByVal value As String)
            _frmPocetna_Podatke = value
            NotifyPropertyChanged("frmPocetna_Podatke")
        End Set
    End Property

    Public Property frmPocetna_Ucitavam As String
        Get
            Return _frmPocetna_Ucitavam
        End Get
        Set(ByVal value As String)
            _frmPocetna_Ucitavam = value
            ' Assigning this text more than once, for example while a sequence of status messages
            ' is shown, raises PropertyChanged on every assignment, so bound status text updates
            ' each time.
            NotifyPropertyChanged("frmPocetna_Ucitavam")
        End Set
    End Property


    Public Property frmPocetna_ProvjeraLicence As String
        Get
            Return _frmPocetna_ProvjeraLicence
        End Get
        Set(ByVal value As String)
            _frmPocetna_ProvjeraLicence = value
            NotifyPropertyChanged("frmPocetna_ProvjeraLicence")
        End Set
    End Property

    Public Property frmPocetna_ProvijeraBaza As String
        Get
            Return _frmPocetna_ProvijeraBaza
        End Get
        Set(ByVal value As String)
            ' The notification string repeats the property name exactly as it is spelled here, so
            ' the two must be renamed together.
            _frmPocetna_ProvijeraBaza = value
            NotifyPropertyChanged("frmPocetna_ProvijeraBaza")
        End Set
    End Property

    'modul frmArtikli
    Public Property frmArtikli_Aktivan As String
        Get
            Return _frmArtikli_Aktivan
        End Get
        Set(ByVal value As String)
            _frmArtikli_Aktivan = value
            NotifyPropertyChanged("frmArtikli_Aktivan")
        End Set
    End Property

    Public Property frmArtikli_clmProdajniIznos As String
        Get
            Return _frmArtikli_clmProdajniIznos
        End Get
        Set(ByVal value As String)
            _frmArtikli_clmProdajniIznos = value
            ' Plain pattern for the frmArtikli_ group; each property has a dedicated field and
            ' raises only its own name.
            NotifyPropertyChanged("frmArtikli_clmProdajniIznos")
        End Set
    End Property

    Public Property frmArtikli_clmProsjekNabCijena As String
        Get
            Return _frmArtikli_clmProsjekNabCijena
        End Get
        Set(ByVal value As String)
            _frmArtikli_clmProsjekNabCijena = value
            ' The last plain property here. Like the others, a Nothing value is stored and
            ' notified without substitution.
            NotifyPropertyChanged("frmArtikli_clmProsjekNabCijena")
        End Set
    End Property

#End Region

End Class
