' Holds the display texts for controls on several forms as string properties, each named with a
' form prefix, an underscore and an element name. Every property keeps its own backing field. The
' getter returns that field as stored. The setter first stores the new value and then calls
' NotifyPropertyChanged with the property's own name, so anything listening through
' INotifyPropertyChanged can re-read the text and refresh the matching element. No property reads
' or writes another, so the texts can be assigned in any order; the only order the code relies on
' is store-then-notify inside each setter.
Partial Public Class TrenutniJezik : Implements System.ComponentModel.INotifyPropertyChanged, IDisposable

    ''' <summary>
    ''' Tekst elementa forme frmArtikli.
    ''' </summary>
    ''' <returns>The frmArtikli_Naziv.</returns>
    Public Property frmArtikli_Naziv() As String

        Get
            ' The getter hands back the backing field exactly as last stored, with no lookup,
            ' fallback text or formatting. A binding that re-reads it after a notification
            ' therefore sees precisely the string the setter received.
            Return _frmArtikli_Naziv
        End Get

        Set(ByVal value As String)
            ' The value is stored before the notification on purpose. A listener that reacts by
            ' reading frmArtikli_Naziv back gets the new text. If the two lines were swapped, it
            ' would read the old text and the control would lag one change behind.
            _frmArtikli_Naziv = value
            ' The name is a plain string literal that the compiler does not check against the
            ' enclosing property, so it has to spell the property name exactly. Renaming the
            ' property without editing this literal leaves listeners waiting for a name that is
            ' never raised.
            NotifyPropertyChanged("frmArtikli_Naziv")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmArtikli.
    ''' </summary>
    ''' <returns>The frmArtikli_ProsjecnaNabavna.</returns>
    Public Property frmArtikli_ProsjecnaNabavna() As String

        Get
            Return _frmArtikli_ProsjecnaNabavna
        End Get

        Set(ByVal value As String)
            ' The setter makes no comparison with the current value. Setting "A" and then "A"
            ' again produces two notifications for frmArtikli_ProsjecnaNabavna while the stored
            ' text stays "A".
            _frmArtikli_ProsjecnaNabavna = value
            ' Only this property's name is announced; none of the neighbouring frmArtikli texts
            ' change here. A listener that refreshes on this event updates just the element bound
            ' to frmArtikli_ProsjecnaNabavna.
            NotifyPropertyChanged("frmArtikli_ProsjecnaNabavna")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmArtikli.
    ''' </summary>
    ''' <returns>The frmArtikli_ProsjecnaProdajna.</returns>
    Public Property frmArtikli_ProsjecnaProdajna() As String

        Get
            ' Reading has no side effects and raises no notification. A binding can call this
            ' getter while it is handling a change event without starting another round of
            ' notifications.
            Return _frmArtikli_ProsjecnaProdajna
        End Get

        Set(ByVal value As String)
            ' Nothing is accepted like any other value. It is stored unchanged and the
            ' notification still fires, so whatever displays this property receives Nothing rather
            ' than a substitute text.
            _frmArtikli_ProsjecnaProdajna = value
            ' Each setter raises exactly one notification, for itself, and reads no other
            ' property. The frmArtikli texts can therefore be assigned in any order, and assigning
            ' all of them yields one event per assignment, in assignment order.
            NotifyPropertyChanged("frmArtikli_ProsjecnaProdajna")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmArtikli.
    ''' </summary>
    ''' <returns>The frmArtikli_NabavnaCijenaJe.</returns>
    Public Property frmArtikli_NabavnaCijenaJe() As String

        Get
            ' The value comes from _frmArtikli_NabavnaCijenaJe alone, which is separate from the
            ' field behind frmArtikli_NabavnaVrijednost. Similar names here never mean shared
            ' storage.
            Return _frmArtikli_NabavnaCijenaJe
        End Get

        Set(ByVal value As String)
            ' The text is stored without trimming or any other change. A value such as " X " keeps
            ' its spaces, so any spacing or punctuation the element needs must already be in the
            ' assigned string.
            _frmArtikli_NabavnaCijenaJe = value
            NotifyPropertyChanged("frmArtikli_NabavnaCijenaJe")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmArtikli.
    ''' </summary>
    ''' <returns>The frmArtikli_CijenaJe.</returns>
    Public Property frmArtikli_CijenaJe() As String

        Get
            Return _frmArtikli_CijenaJe
        End Get

        Set(ByVal value As String)
            ' Assigning to _frmArtikli_CijenaJe changes only this field. The other frmArtikli
            ' price and quantity texts keep their values until their own setters run.
            _frmArtikli_CijenaJe = value
            ' The assignment has already happened when this call runs. If the notification call
            ' throws, frmArtikli_CijenaJe still holds the new text even though the set itself ends
            ' in the exception.
            NotifyPropertyChanged("frmArtikli_CijenaJe")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmArtikli.
    ''' </summary>
    ''' <returns>The frmArtikli_KolicinaJe.</returns>
    Public Property frmArtikli_KolicinaJe() As String

        Get
            Return _frmArtikli_KolicinaJe
        End Get

        Set(ByVal value As String)
            ' Worked example: assigning "Q" stores "Q" in _frmArtikli_KolicinaJe. The next line
            ' then announces "frmArtikli_KolicinaJe", and a getter call made from any listener
            ' returns "Q".
            _frmArtikli_KolicinaJe = value
            NotifyPropertyChanged("frmArtikli_KolicinaJe")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmArtikli.
    ''' </summary>
    ''' <returns>The frmArtikli_TrenutniPorez.</returns>
    Public Property frmArtikli_TrenutniPorez() As String

        Get
            ' frmArtikli_TrenutniPorez and frmArtikli_NoviPorez read from different fields.
            ' Showing both on one form means two independent reads, each reflecting only its own
            ' last assignment.
            Return _frmArtikli_TrenutniPorez
        End Get

        Set(ByVal value As String)
            _frmArtikli_TrenutniPorez = value
            ' Setting frmArtikli_TrenutniPorez announces only its own name. An element bound to
            ' frmArtikli_NoviPorez is not told to refresh and keeps its text.
            NotifyPropertyChanged("frmArtikli_TrenutniPorez")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmArtikli.
    ''' </summary>
    ''' <returns>The frmArtikli_NoviPorez.</returns>
    Public Property frmArtikli_NoviPorez() As String

        Get
            Return _frmArtikli_NoviPorez
        End Get

        Set(ByVal value As String)
            ' Storing comes first so that the value a listener reads during the following
            ' notification is this one and not the previous text.
            _frmArtikli_NoviPorez = value
            NotifyPropertyChanged("frmArtikli_NoviPorez")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmArtikli.
    ''' </summary>
    ''' <returns>The frmArtikli_PromijeniPoreze.</returns>
    Public Property frmArtikli_PromijeniPoreze() As String

        Get
            Return _frmArtikli_PromijeniPoreze
        End Get

        Set(ByVal value As String)
            ' The setter accepts any string length, including an empty string. An empty text is
            ' stored and announced like any other, with no check that rejects it.
            _frmArtikli_PromijeniPoreze = value
            ' The literal matches the property name "frmArtikli_PromijeniPoreze" character for
            ' character. The nearby frmArtikli_PromjenaPorezneStope is a different name, with its
            ' own literal and its own field.
            NotifyPropertyChanged("frmArtikli_PromijeniPoreze")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmArtikli.
    ''' </summary>
    ''' <returns>The frmArtikli_PromjenaPorezneStope.</returns>
    Public Property frmArtikli_PromjenaPorezneStope() As String

        Get
            Return _frmArtikli_PromjenaPorezneStope
        End Get

        Set(ByVal value As String)
            ' This field is written only by this setter. Any change to the text therefore passes
            ' through the notification on the next line, and nothing here changes it silently.
            _frmArtikli_PromjenaPorezneStope = value
            NotifyPropertyChanged("frmArtikli_PromjenaPorezneStope")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmArtikli.
    ''' </summary>
    ''' <returns>The frmArtikli_PrikazNabavaIznos.</returns>
    Public Property frmArtikli_PrikazNabavaIznos() As String

        Get
            Return _frmArtikli_PrikazNabavaIznos
        End Get

        Set(ByVal value As String)
            ' Both Prikaz texts, frmArtikli_PrikazNabavaIznos and frmArtikli_PrikazProdajaIznos,
            ' follow the same store-then-notify steps but keep separate fields, so setting one
            ' never alters the other.
            _frmArtikli_PrikazNabavaIznos = value
            ' The announced name is the only link between this change and the bound element. A
            ' listener filtering on "frmArtikli_PrikazNabavaIznos" receives this event and no
            ' other.
            NotifyPropertyChanged("frmArtikli_PrikazNabavaIznos")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmArtikli.
    ''' </summary>
    ''' <returns>The frmArtikli_PrikazProdajaIznos.</returns>
    Public Property frmArtikli_PrikazProdajaIznos() As String

        Get
            Return _frmArtikli_PrikazProdajaIznos
        End Get

        Set(ByVal value As String)
            ' A repeated assignment of identical text is not filtered out here, so each call of
            ' this setter produces a notification.
            _frmArtikli_PrikazProdajaIznos = value
            NotifyPropertyChanged("frmArtikli_PrikazProdajaIznos")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmArtikli.
    ''' </summary>
    ''' <returns>The frmArtikli_UkupnaVrijedSkladista.</returns>
    Public Property frmArtikli_UkupnaVrijedSkladista() As String

        Get
            Return _frmArtikli_UkupnaVrijedSkladista
        End Get

        Set(ByVal value As String)
            ' The stored value is whatever string the caller passes, with no length limit or
            ' formatting applied. Display width is left entirely to the element that shows it.
            _frmArtikli_UkupnaVrijedSkladista = value
            NotifyPropertyChanged("frmArtikli_UkupnaVrijedSkladista")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmArtikli.
    ''' </summary>
    ''' <returns>The frmArtikli_ProsjecnaNabCijena.</returns>
    Public Property frmArtikli_ProsjecnaNabCijena() As String

        Get
            Return _frmArtikli_ProsjecnaNabCijena
        End Get

        Set(ByVal value As String)
            ' frmArtikli_ProsjecnaNabCijena and frmArtikli_ProsjecnaNabavna have different names
            ' and different fields. Updating one leaves the other's text and listeners untouched.
            _frmArtikli_ProsjecnaNabCijena = value
            NotifyPropertyChanged("frmArtikli_ProsjecnaNabCijena")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmArtikli.
    ''' </summary>
    ''' <returns>The frmArtikli_DodatneOpcijePopisa.</returns>
    Public Property frmArtikli_DodatneOpcijePopisa() As String

        Get
            Return _frmArtikli_DodatneOpcijePopisa
        End Get

        Set(ByVal value As String)
            ' Each assignment replaces the previous text completely; nothing is appended or
            ' merged.
            _frmArtikli_DodatneOpcijePopisa = value
            NotifyPropertyChanged("frmArtikli_DodatneOpcijePopisa")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmArtikli.
    ''' </summary>
    ''' <returns>The frmArtikli_GrupaJe.</returns>
    Public Property frmArtikli_GrupaJe() As String

        Get
            ' The getter returns _frmArtikli_GrupaJe directly. A read made before or after any
            ' notification always reflects the most recent assignment.
            Return _frmArtikli_GrupaJe
        End Get

        Set(ByVal value As String)
            _frmArtikli_GrupaJe = value
            NotifyPropertyChanged("frmArtikli_GrupaJe")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmArtikli.
    ''' </summary>
    ''' <returns>The frmArtikli_NabavnaVrijednost.</returns>
    Public Property frmArtikli_NabavnaVrijednost() As String

        Get
            Return _frmArtikli_NabavnaVrijednost
        End Get

        Set(ByVal value As String)
            ' If the caller passes Nothing, _frmArtikli_NabavnaVrijednost holds Nothing and the
            ' getter returns Nothing until another string is assigned.
            _frmArtikli_NabavnaVrijednost = value
            NotifyPropertyChanged("frmArtikli_NabavnaVrijednost")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmArtikli.
    ''' </summary>
    ''' <returns>The frmArtikli_ProdajnaVrijednost.</returns>
    Public Property frmArtikli_ProdajnaVrijednost() As String

        Get
            Return _frmArtikli_ProdajnaVrijednost
        End Get

        Set(ByVal value As String)
            ' Worked example: setting "V1" and then "V2" leaves _frmArtikli_ProdajnaVrijednost at
            ' "V2" after two notifications, and a listener that read during the first one saw
            ' "V1".
            _frmArtikli_ProdajnaVrijednost = value
            NotifyPropertyChanged("frmArtikli_ProdajnaVrijednost")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmArtikli.
    ''' </summary>
    ''' <returns>The frmArtikli_tBtnAkcije.</returns>
    Public Property frmArtikli_tBtnAkcije() As String

        Get
            Return _frmArtikli_tBtnAkcije
        End Get

        Set(ByVal value As String)
            ' Every text in this class uses the same three pieces: a field, an assignment to it,
            ' and a notification carrying the property's exact name. A text that lacks any one of
            ' them either cannot be stored or never reaches its bound element.
            _frmArtikli_tBtnAkcije = value
            NotifyPropertyChanged("frmArtikli_tBtnAkcije")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmArtikli.
    ''' </summary>
    ''' <returns>The frmArtikli_tBtnKarticePDF.</returns>
    Public Property frmArtikli_tBtnKarticePDF() As String

        Get
            Return _frmArtikli_tBtnKarticePDF
        End Get

        Set(ByVal value As String)
            ' This text is independent of frmArtikli_tBtnKarticeWord, even though the two names
            ' differ only at the end. Each has its own field and its own announced name.
            _frmArtikli_tBtnKarticePDF = value
            NotifyPropertyChanged("frmArtikli_tBtnKarticePDF")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmArtikli.
    ''' </summary>
    ''' <returns>The frmArtikli_tBtnKarticeWord.</returns>
    Public Property frmArtikli_tBtnKarticeWord() As String

        Get
            Return _frmArtikli_tBtnKarticeWord
        End Get

        Set(ByVal value As String)
            ' Storing precedes the notification, so an element refreshed in response shows the
            ' text passed in this call.
            _frmArtikli_tBtnKarticeWord = value
            NotifyPropertyChanged("frmArtikli_tBtnKarticeWord")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmArtikli.
    ''' </summary>
    ''' <returns>The frmArtikli_tBtnManipulacija.</returns>
    Public Property frmArtikli_tBtnManipulacija() As String

        Get
            Return _frmArtikli_tBtnManipulacija
        End Get

        Set(ByVal value As String)
            ' Any string is accepted here, with no validation, so the element displays exactly
            ' what the caller assigned.
            _frmArtikli_tBtnManipulacija = value
            NotifyPropertyChanged("frmArtikli_tBtnManipulacija")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmArtikli.
    ''' </summary>
    ''' <returns>The frmArtikli_tbtnPopisPDF.</returns>
    Public Property frmArtikli_tbtnPopisPDF() As String

        Get
            Return _frmArtikli_tbtnPopisPDF
        End Get

        Set(ByVal value As String)
            ' The property name uses a lowercase "tbtn", unlike the neighbouring
            ' frmArtikli_tBtnPopisWord.
            _frmArtikli_tbtnPopisPDF = value
            ' The literal repeats the lowercase "tbtn" of the declared name. Matching this
            ' property's own spelling, not its neighbours', keeps the notification tied to this
            ' property.
            NotifyPropertyChanged("frmArtikli_tbtnPopisPDF")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmArtikli.
    ''' </summary>
    ''' <returns>The frmArtikli_tBtnPopisWord.</returns>
    Public Property frmArtikli_tBtnPopisWord() As String

        Get
            Return _frmArtikli_tBtnPopisWord
        End Get

        Set(ByVal value As String)
            ' Assigning to _frmArtikli_tBtnPopisWord does not affect frmArtikli_tbtnPopisPDF,
            ' whose field and notification are separate.
            _frmArtikli_tBtnPopisWord = value
            NotifyPropertyChanged("frmArtikli_tBtnPopisWord")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmArtikli.
    ''' </summary>
    ''' <returns>The frmArtikli_tLabArtikli.</returns>
    Public Property frmArtikli_tLabArtikli() As String

        Get
            Return _frmArtikli_tLabArtikli
        End Get

        Set(ByVal value As String)
            ' Worked example: assigning "L" stores it and raises one event named
            ' "frmArtikli_tLabArtikli"; assigning "L" again raises a second event with the same
            ' name.
            _frmArtikli_tLabArtikli = value
            NotifyPropertyChanged("frmArtikli_tLabArtikli")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmArtikli.
    ''' </summary>
    ''' <returns>The frmArtikli_tLabSkladiste.</returns>
    Public Property frmArtikli_tLabSkladiste() As String

        Get
            Return _frmArtikli_tLabSkladiste
        End Get

        Set(ByVal value As String)
            ' This is the only writer of _frmArtikli_tLabSkladiste shown here, so the text changes
            ' exactly when this setter runs.
            _frmArtikli_tLabSkladiste = value
            NotifyPropertyChanged("frmArtikli_tLabSkladiste")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmArtikli.
    ''' </summary>
    ''' <returns>The frmArtikli_tMnBrisiOznacene.</returns>
    Public Property frmArtikli_tMnBrisiOznacene() As String

        Get
            Return _frmArtikli_tMnBrisiOznacene
        End Get

        Set(ByVal value As String)
            ' A Nothing value is stored and announced unchanged. The getter will then return
            ' Nothing for frmArtikli_tMnBrisiOznacene.
            _frmArtikli_tMnBrisiOznacene = value
            NotifyPropertyChanged("frmArtikli_tMnBrisiOznacene")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmArtikli.
    ''' </summary>
    ''' <returns>The frmArtikli_tMnKarticeExcell.</returns>
    Public Property frmArtikli_tMnKarticeExcell() As String

        Get
            Return _frmArtikli_tMnKarticeExcell
        End Get

        Set(ByVal value As String)
            ' The field name carries the same "Excell" spelling as the property.
            _frmArtikli_tMnKarticeExcell = value
            ' The literal repeats "Excell" exactly as the property is declared. Changing the
            ' spelling of the property or the literal alone would break the match, while
            ' frmArtikli_tMnPopisExcel keeps its own spelling and field.
            NotifyPropertyChanged("frmArtikli_tMnKarticeExcell")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmArtikli.
    ''' </summary>
    ''' <returns>The frmArtikli_tMnPopisExcel.</returns>
    Public Property frmArtikli_tMnPopisExcel() As String

        Get
            Return _frmArtikli_tMnPopisExcel
        End Get

        Set(ByVal value As String)
            _frmArtikli_tMnPopisExcel = value
            NotifyPropertyChanged("frmArtikli_tMnPopisExcel")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmArtikli.
    ''' </summary>
    ''' <returns>The frmArtikli_tMnPrebaciNaSkladiste.</returns>
    Public Property frmArtikli_tMnPrebaciNaSkladiste() As String

        Get
            Return _frmArtikli_tMnPrebaciNaSkladiste
        End Get

        Set(ByVal value As String)
            ' Storing first means a listener reading frmArtikli_tMnPrebaciNaSkladiste during the
            ' notification gets this new text.
            _frmArtikli_tMnPrebaciNaSkladiste = value
            NotifyPropertyChanged("frmArtikli_tMnPrebaciNaSkladiste")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmDostavnice.
    ''' </summary>
    ''' <returns>The frmDostavnice_lnkUMaloprodaju.</returns>
    Public Property frmDostavnice_lnkUMaloprodaju() As String

        Get
            ' frmDostavnice has two properties in this class, this one and
            ' frmDostavnice_lnkUVeleprodaju. Each getter reads only its own field.
            Return _frmDostavnice_lnkUMaloprodaju
        End Get

        Set(ByVal value As String)
            _frmDostavnice_lnkUMaloprodaju = value
            ' Only "frmDostavnice_lnkUMaloprodaju" is announced. The element bound to
            ' frmDostavnice_lnkUVeleprodaju keeps its current text.
            NotifyPropertyChanged("frmDostavnice_lnkUMaloprodaju")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmDostavnice.
    ''' </summary>
    ''' <returns>The frmDostavnice_lnkUVeleprodaju.</returns>
    Public Property frmDostavnice_lnkUVeleprodaju() As String

        Get
            Return _frmDostavnice_lnkUVeleprodaju
        End Get

        Set(ByVal value As String)
            ' No comparison with the old value is made, so the notification below fires on every
            ' assignment.
            _frmDostavnice_lnkUVeleprodaju = value
            NotifyPropertyChanged("frmDostavnice_lnkUVeleprodaju")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmDostavniceDobavljaca.
    ''' </summary>
    ''' <returns>The frmDostavniceDobavljaca_btnNova.</returns>
    Public Property frmDostavniceDobavljaca_btnNova() As String

        Get
            Return _frmDostavniceDobavljaca_btnNova
        End Get

        Set(ByVal value As String)
            ' The text is stored without change, so a button text that needs a trailing mark or
            ' spacing must already contain it.
            _frmDostavniceDobavljaca_btnNova = value
            NotifyPropertyChanged("frmDostavniceDobavljaca_btnNova")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmDostavniceDobavljaca.
    ''' </summary>
    ''' <returns>The frmDostavniceDobavljaca_TabText.</returns>
    Public Property frmDostavniceDobavljaca_TabText() As String

        Get
            Return _frmDostavniceDobavljaca_TabText
        End Get

        Set(ByVal value As String)
            ' Several forms have a TabText property, but each has its own field. Setting
            ' frmDostavniceDobavljaca_TabText leaves frmFakture_TabText and the other TabText
            ' values unchanged.
            _frmDostavniceDobavljaca_TabText = value
            ' The literal includes the form prefix. A listener waiting for frmFakture_TabText does
            ' not react to this event, because the two names differ.
            NotifyPropertyChanged("frmDostavniceDobavljaca_TabText")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmDostavniceDobavljaca.
    ''' </summary>
    ''' <returns>The frmDostavniceDobavljaca_tBtnPrenesiU.</returns>
    Public Property frmDostavniceDobavljaca_tBtnPrenesiU() As String

        Get
            Return _frmDostavniceDobavljaca_tBtnPrenesiU
        End Get

        Set(ByVal value As String)
            ' Store-then-notify applies here as in every setter: the field already holds the new
            ' value when the notification call starts.
            _frmDostavniceDobavljaca_tBtnPrenesiU = value
            NotifyPropertyChanged("frmDostavniceDobavljaca_tBtnPrenesiU")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmDostavniceDobavljaca.
    ''' </summary>
    ''' <returns>The frmDostavniceDobavljaca_tBtnSpremi.</returns>
    Public Property frmDostavniceDobavljaca_tBtnSpremi() As String

        Get
            ' The getter returns the stored string directly, with no conversion or default
            ' applied.
            Return _frmDostavniceDobavljaca_tBtnSpremi
        End Get

        Set(ByVal value As String)
            _frmDostavniceDobavljaca_tBtnSpremi = value
            NotifyPropertyChanged("frmDostavniceDobavljaca_tBtnSpremi")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmDostavniceDobavljaca.
    ''' </summary>
    ''' <returns>The frmDostavniceDobavljaca_tMNPrenosIzlazniRacun.</returns>
    Public Property frmDostavniceDobavljaca_tMNPrenosIzlazniRacun() As String

        Get
            Return _frmDostavniceDobavljaca_tMNPrenosIzlazniRacun
        End Get

        Set(ByVal value As String)
            ' The property is spelled with "tMN", while
            ' frmDostavniceDobavljaca_tMnPrenosOtpremnicaKupcu and
            ' frmDostavniceDobavljaca_tMnPrenosPonuda use "tMn".
            _frmDostavniceDobavljaca_tMNPrenosIzlazniRacun = value
            ' The literal keeps the "tMN" casing of its own property, so it is announced under the
            ' name the property actually has.
            NotifyPropertyChanged("frmDostavniceDobavljaca_tMNPrenosIzlazniRacun")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmDostavniceDobavljaca.
    ''' </summary>
    ''' <returns>The frmDostavniceDobavljaca_tMnPrenosOtpremnicaKupcu.</returns>
    Public Property frmDostavniceDobavljaca_tMnPrenosOtpremnicaKupcu() As String

        Get
            Return _frmDostavniceDobavljaca_tMnPrenosOtpremnicaKupcu
        End Get

        Set(ByVal value As String)
            ' Worked example: setting "K" stores "K" and raises one event named
            ' "frmDostavniceDobavljaca_tMnPrenosOtpremnicaKupcu", spelled with "tMn" as the
            ' property is declared.
            _frmDostavniceDobavljaca_tMnPrenosOtpremnicaKupcu = value
            NotifyPropertyChanged("frmDostavniceDobavljaca_tMnPrenosOtpremnicaKupcu")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmDostavniceDobavljaca.
    ''' </summary>
    ''' <returns>The frmDostavniceDobavljaca_tMnPrenosPonuda.</returns>
    Public Property frmDostavniceDobavljaca_tMnPrenosPonuda() As String

        Get
            Return _frmDostavniceDobavljaca_tMnPrenosPonuda
        End Get

        Set(ByVal value As String)
            ' Assigning the same text again still passes through the notification, so listeners
            ' are told twice even though nothing visible changed.
            _frmDostavniceDobavljaca_tMnPrenosPonuda = value
            NotifyPropertyChanged("frmDostavniceDobavljaca_tMnPrenosPonuda")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmDostavniceDobavljaca.
    ''' </summary>
    ''' <returns>The frmDostavniceDobavljaca_tMNPrenosUlazniRacun.</returns>
    Public Property frmDostavniceDobavljaca_tMNPrenosUlazniRacun() As String

        Get
            Return _frmDostavniceDobavljaca_tMNPrenosUlazniRacun
        End Get

        Set(ByVal value As String)
            _frmDostavniceDobavljaca_tMNPrenosUlazniRacun = value
            ' The literal uses the same "tMN" spelling as
            ' frmDostavniceDobavljaca_tMNPrenosUlazniRacun. The two tMN-prefixed properties in
            ' this group each announce their own name.
            NotifyPropertyChanged("frmDostavniceDobavljaca_tMNPrenosUlazniRacun")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmFakture.
    ''' </summary>
    ''' <returns>The frmFakture_btnSpremi.</returns>
    Public Property frmFakture_btnSpremi() As String

        Get
            Return _frmFakture_btnSpremi
        End Get

        Set(ByVal value As String)
            ' frmFakture_btnSpremi and frmDostavniceDobavljaca_tBtnSpremi are separate properties
            ' with separate fields. One assignment never updates both.
            _frmFakture_btnSpremi = value
            NotifyPropertyChanged("frmFakture_btnSpremi")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmFakture.
    ''' </summary>
    ''' <returns>The frmFakture_TabText.</returns>
    Public Property frmFakture_TabText() As String

        Get
            Return _frmFakture_TabText
        End Get

        Set(ByVal value As String)
            ' The value is stored before the announcement, so the tab text a listener reads is the
            ' one just assigned.
            _frmFakture_TabText = value
            NotifyPropertyChanged("frmFakture_TabText")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmFakture.
    ''' </summary>
    ''' <returns>The frmFakture_tBtnNovi.</returns>
    Public Property frmFakture_tBtnNovi() As String

        Get
            Return _frmFakture_tBtnNovi
        End Get

        Set(ByVal value As String)
            ' Empty strings and Nothing are stored as given. The element bound to
            ' frmFakture_tBtnNovi shows whatever the setter received.
            _frmFakture_tBtnNovi = value
            NotifyPropertyChanged("frmFakture_tBtnNovi")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmFakture.
    ''' </summary>
    ''' <returns>The frmFakture_tMnInozemni.</returns>
    Public Property frmFakture_tMnInozemni() As String

        Get
            Return _frmFakture_tMnInozemni
        End Get

        Set(ByVal value As String)
            ' frmFakture_tMnInozemni and frmFakture_tMnInozemniLike are distinct properties with
            ' distinct fields. The shorter name is a prefix of the longer one, but assigning it
            ' changes only its own field.
            _frmFakture_tMnInozemni = value
            NotifyPropertyChanged("frmFakture_tMnInozemni")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmFakture.
    ''' </summary>
    ''' <returns>The frmFakture_tMnInozemniLike.</returns>
    Public Property frmFakture_tMnInozemniLike() As String

        Get
            Return _frmFakture_tMnInozemniLike
        End Get

        Set(ByVal value As String)
            _frmFakture_tMnInozemniLike = value
            ' The full name is announced, "frmFakture_tMnInozemniLike". A listener that compares
            ' names by equality does not confuse it with frmFakture_tMnInozemni.
            NotifyPropertyChanged("frmFakture_tMnInozemniLike")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmFakture.
    ''' </summary>
    ''' <returns>The frmFakture_tMnPovratnicaOznaceni.</returns>
    Public Property frmFakture_tMnPovratnicaOznaceni() As String

        Get
            Return _frmFakture_tMnPovratnicaOznaceni
        End Get

        Set(ByVal value As String)
            ' Each assignment overwrites the whole text held for frmFakture_tMnPovratnicaOznaceni,
            ' and the getter returns only this latest value.
            _frmFakture_tMnPovratnicaOznaceni = value
            NotifyPropertyChanged("frmFakture_tMnPovratnicaOznaceni")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGeneriranjeFakture.
    ''' </summary>
    ''' <returns>The frmGeneriranjeFakture_KoristiMaloprodajnaPravilaIspisaRacuna.</returns>
    Public Property frmGeneriranjeFakture_KoristiMaloprodajnaPravilaIspisaRacuna() As String

        Get
            ' The getter reads the field with the same long name, so any rename has to change the
            ' property, the field and the literal together.
            Return _frmGeneriranjeFakture_KoristiMaloprodajnaPravilaIspisaRacuna
        End Get

        Set(ByVal value As String)
            _frmGeneriranjeFakture_KoristiMaloprodajnaPravilaIspisaRacuna = value
            ' The literal must stay identical to the long property name. A single differing
            ' character means listeners never see this text change.
            NotifyPropertyChanged("frmGeneriranjeFakture_KoristiMaloprodajnaPravilaIspisaRacuna")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGeneriranjeFakture.
    ''' </summary>
    ''' <returns>The frmGeneriranjeFakture_MaloprodajniRacun.</returns>
    Public Property frmGeneriranjeFakture_MaloprodajniRacun() As String

        Get
            Return _frmGeneriranjeFakture_MaloprodajniRacun
        End Get

        Set(ByVal value As String)
            ' frmGeneriranjeFakture_MaloprodajniRacun and frmGeneriranjeFakture_MaloprodajniRacuni
            ' differ only by the final letter, yet they are separate properties, each with its own
            ' field and its own notification.
            _frmGeneriranjeFakture_MaloprodajniRacun = value
            NotifyPropertyChanged("frmGeneriranjeFakture_MaloprodajniRacun")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGeneriranjeFakture.
    ''' </summary>
    ''' <returns>The frmGeneriranjeFakture_MaloprodajniRacuni.</returns>
    Public Property frmGeneriranjeFakture_MaloprodajniRacuni() As String

        Get
            Return _frmGeneriranjeFakture_MaloprodajniRacuni
        End Get

        Set(ByVal value As String)
            _frmGeneriranjeFakture_MaloprodajniRacuni = value
            NotifyPropertyChanged("frmGeneriranjeFakture_MaloprodajniRacuni")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGeneriranjeFakture.
    ''' </summary>
    ''' <returns>The frmGeneriranjeFakture_Label30.</returns>
    Public Property frmGeneriranjeFakture_Label30() As String

        Get
            Return _frmGeneriranjeFakture_Label30
        End Get

        Set(ByVal value As String)
            ' The property takes any string; the name frmGeneriranjeFakture_Label30 ties it to
            ' that element by name alone.
            _frmGeneriranjeFakture_Label30 = value
            NotifyPropertyChanged("frmGeneriranjeFakture_Label30")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGeneriranjeFakture.
    ''' </summary>
    ''' <returns>The frmGeneriranjeFakture_VeleprodajniRacun.</returns>
    Public Property frmGeneriranjeFakture_VeleprodajniRacun() As String

        Get
            Return _frmGeneriranjeFakture_VeleprodajniRacun
        End Get

        Set(ByVal value As String)
            ' Storing comes first, so a refresh triggered by the next line shows the new text for
            ' frmGeneriranjeFakture_VeleprodajniRacun.
            _frmGeneriranjeFakture_VeleprodajniRacun = value
            NotifyPropertyChanged("frmGeneriranjeFakture_VeleprodajniRacun")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGeneriranjeNarudzbenice.
    ''' </summary>
    ''' <returns>The frmGeneriranjeNarudzbenice_SluziKaoPredlozak.</returns>
    Public Property frmGeneriranjeNarudzbenice_SluziKaoPredlozak() As String

        Get
            Return _frmGeneriranjeNarudzbenice_SluziKaoPredlozak
        End Get

        Set(ByVal value As String)
            ' The text is kept exactly as assigned, with no trimming, so spacing around it comes
            ' from the value itself.
            _frmGeneriranjeNarudzbenice_SluziKaoPredlozak = value
            NotifyPropertyChanged("frmGeneriranjeNarudzbenice_SluziKaoPredlozak")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGeneriranjeNarudzbenice.
    ''' </summary>
    ''' <returns>The frmGeneriranjeNarudzbenice_TabText.</returns>
    Public Property frmGeneriranjeNarudzbenice_TabText() As String

        Get
            Return _frmGeneriranjeNarudzbenice_TabText
        End Get

        Set(ByVal value As String)
            ' This TabText belongs to frmGeneriranjeNarudzbenice only. Assigning it does not touch
            ' the TabText of any other form.
            _frmGeneriranjeNarudzbenice_TabText = value
            NotifyPropertyChanged("frmGeneriranjeNarudzbenice_TabText")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGeneriranjeNarudzbenice.
    ''' </summary>
    ''' <returns>The frmGeneriranjeNarudzbenice_TekstKoloneNabavnaCijena.</returns>
    Public Property frmGeneriranjeNarudzbenice_TekstKoloneNabavnaCijena() As String

        Get
            Return _frmGeneriranjeNarudzbenice_TekstKoloneNabavnaCijena
        End Get

        Set(ByVal value As String)
            ' Worked example: assigning "C" stores it, and the event named
            ' "frmGeneriranjeNarudzbenice_TekstKoloneNabavnaCijena" follows. A column header bound
            ' to it reads "C" when it handles that event.
            _frmGeneriranjeNarudzbenice_TekstKoloneNabavnaCijena = value
            NotifyPropertyChanged("frmGeneriranjeNarudzbenice_TekstKoloneNabavnaCijena")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGeneriranjeNarudzbenice.
    ''' </summary>
    ''' <returns>The frmGeneriranjeNarudzbenice_TekstKoloneNazivArtikla.</returns>
    Public Property frmGeneriranjeNarudzbenice_TekstKoloneNazivArtikla() As String

        Get
            Return _frmGeneriranjeNarudzbenice_TekstKoloneNazivArtikla
        End Get

        Set(ByVal value As String)
            ' frmGeneriranjeNarudzbenice_TekstKoloneNazivArtikla has its own field, so it changes
            ' independently of the neighbouring column text for the price.
            _frmGeneriranjeNarudzbenice_TekstKoloneNazivArtikla = value
            NotifyPropertyChanged("frmGeneriranjeNarudzbenice_TekstKoloneNazivArtikla")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGeneriranjeOtpremnice.
    ''' </summary>
    ''' <returns>The frmGeneriranjeOtpremnice_CijeneIUkupanIznosSeNaIspisuju.</returns>
    Public Property frmGeneriranjeOtpremnice_CijeneIUkupanIznosSeNaIspisuju() As String

        Get
            Return _frmGeneriranjeOtpremnice_CijeneIUkupanIznosSeNaIspisuju
        End Get

        Set(ByVal value As String)
            ' The setter stores the whole string and announces it; it does not split, shorten or
            ' otherwise process a longer sentence-like text.
            _frmGeneriranjeOtpremnice_CijeneIUkupanIznosSeNaIspisuju = value
            NotifyPropertyChanged("frmGeneriranjeOtpremnice_CijeneIUkupanIznosSeNaIspisuju")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGeneriranjeOtpremnice.
    ''' </summary>
    ''' <returns>The frmGeneriranjeOtpremnice_MaloprodajnaOtpremnica.</returns>
    Public Property frmGeneriranjeOtpremnice_MaloprodajnaOtpremnica() As String

        Get
            Return _frmGeneriranjeOtpremnice_MaloprodajnaOtpremnica
        End Get

        Set(ByVal value As String)
            ' A repeated identical assignment still produces a notification, because the setter
            ' never checks whether the value differs.
            _frmGeneriranjeOtpremnice_MaloprodajnaOtpremnica = value
            NotifyPropertyChanged("frmGeneriranjeOtpremnice_MaloprodajnaOtpremnica")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGeneriranjeOtpremnice.
    ''' </summary>
    ''' <returns>The frmGeneriranjeOtpremnice_SamoKolicina.</returns>
    Public Property frmGeneriranjeOtpremnice_SamoKolicina() As String

        Get
            Return _frmGeneriranjeOtpremnice_SamoKolicina
        End Get

        Set(ByVal value As String)
            ' Nothing is stored and announced like any other value, so a bound element can receive
            ' Nothing here.
            _frmGeneriranjeOtpremnice_SamoKolicina = value
            NotifyPropertyChanged("frmGeneriranjeOtpremnice_SamoKolicina")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGeneriranjeOtpremnice.
    ''' </summary>
    ''' <returns>The frmGeneriranjeOtpremnice_TabText.</returns>
    Public Property frmGeneriranjeOtpremnice_TabText() As String

        Get
            Return _frmGeneriranjeOtpremnice_TabText
        End Get

        Set(ByVal value As String)
            ' This is the TabText of frmGeneriranjeOtpremnice alone, held in its own field and
            ' announced under its own prefixed name.
            _frmGeneriranjeOtpremnice_TabText = value
            NotifyPropertyChanged("frmGeneriranjeOtpremnice_TabText")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGeneriranjeOtpremnice.
    ''' </summary>
    ''' <returns>The frmGeneriranjeOtpremnice_VeleprodajnaOtpremnica.</returns>
    Public Property frmGeneriranjeOtpremnice_VeleprodajnaOtpremnica() As String

        Get
            Return _frmGeneriranjeOtpremnice_VeleprodajnaOtpremnica
        End Get

        Set(ByVal value As String)
            ' The field is assigned before the notification, so listeners read the new text for
            ' frmGeneriranjeOtpremnice_VeleprodajnaOtpremnica.
            _frmGeneriranjeOtpremnice_VeleprodajnaOtpremnica = value
            NotifyPropertyChanged("frmGeneriranjeOtpremnice_VeleprodajnaOtpremnica")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGeneriranjePonude.
    ''' </summary>
    ''' <returns>The frmGeneriranjePonude_DatumPonude.</returns>
    Public Property frmGeneriranjePonude_DatumPonude() As String

        Get
            ' The value is a String, returned as stored. No date parsing or formatting happens
            ' here, even though the name contains DatumPonude.
            Return _frmGeneriranjePonude_DatumPonude
        End Get

        Set(ByVal value As String)
            ' frmGeneriranjePonude_DatumPonude is the only property in this class with the
            ' frmGeneriranjePonude prefix, and its setter follows the same store-then-notify order
            ' as all the others.
            _frmGeneriranjePonude_DatumPonude = value
            NotifyPropertyChanged("frmGeneriranjePonude_DatumPonude")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mainMnOsnovno.</returns>
    Public Property frmGlavna_mainMnOsnovno() As String

        Get
            Return _frmGlavna_mainMnOsnovno
        End Get

        Set(ByVal value As String)
            ' frmGlavna texts follow the same steps as the other groups: store the value, then
            ' announce the property's exact name.
            _frmGlavna_mainMnOsnovno = value
            NotifyPropertyChanged("frmGlavna_mainMnOsnovno")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnAlati.</returns>
    Public Property frmGlavna_mnAlati() As String

        Get
            Return _frmGlavna_mnAlati
        End Get

        Set(ByVal value As String)
            ' No comparison with the previous text is made, so every assignment of
            ' frmGlavna_mnAlati raises a notification.
            _frmGlavna_mnAlati = value
            NotifyPropertyChanged("frmGlavna_mnAlati")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnArtikli.</returns>
    Public Property frmGlavna_mnArtikli() As String

        Get
            Return _frmGlavna_mnArtikli
        End Get

        Set(ByVal value As String)
            ' frmGlavna_mnArtikli and the frmArtikli texts are unrelated in storage. Setting this
            ' one changes no frmArtikli property.
            _frmGlavna_mnArtikli = value
            NotifyPropertyChanged("frmGlavna_mnArtikli")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnBackup.</returns>
    Public Property frmGlavna_mnBackup() As String

        Get
            Return _frmGlavna_mnBackup
        End Get

        Set(ByVal value As String)
            ' frmGlavna_mnBackup and frmGlavna_mnRestore keep separate fields. Assigning one
            ' leaves the other's text and listeners untouched.
            _frmGlavna_mnBackup = value
            NotifyPropertyChanged("frmGlavna_mnBackup")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnDetaljniPregledPartnera.</returns>
    Public Property frmGlavna_mnDetaljniPregledPartnera() As String

        Get
            Return _frmGlavna_mnDetaljniPregledPartnera
        End Get

        Set(ByVal value As String)
            _frmGlavna_mnDetaljniPregledPartnera = value
            NotifyPropertyChanged("frmGlavna_mnDetaljniPregledPartnera")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnDostavniceDobavljaca.</returns>
    Public Property frmGlavna_mnDostavniceDobavljaca() As String

        Get
            Return _frmGlavna_mnDostavniceDobavljaca
        End Get

        Set(ByVal value As String)
            ' frmGlavna_mnDostavniceDobavljaca is independent of the frmDostavniceDobavljaca
            ' properties, despite the shared wording in the names.
            _frmGlavna_mnDostavniceDobavljaca = value
            NotifyPropertyChanged("frmGlavna_mnDostavniceDobavljaca")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnFakture.</returns>
    Public Property frmGlavna_mnFakture() As String

        Get
            Return _frmGlavna_mnFakture
        End Get

        Set(ByVal value As String)
            ' The value is stored as given. An empty string leaves the element bound to
            ' frmGlavna_mnFakture showing empty text after the notification.
            _frmGlavna_mnFakture = value
            NotifyPropertyChanged("frmGlavna_mnFakture")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnInfarktNaWebu.</returns>
    Public Property frmGlavna_mnInfarktNaWebu() As String

        Get
            Return _frmGlavna_mnInfarktNaWebu
        End Get

        Set(ByVal value As String)
            ' Storing precedes the announcement, so a listener reading frmGlavna_mnInfarktNaWebu
            ' in its handler gets the new text.
            _frmGlavna_mnInfarktNaWebu = value
            NotifyPropertyChanged("frmGlavna_mnInfarktNaWebu")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_InFarkturiranje.</returns>
    Public Property frmGlavna_InFarkturiranje() As String

        Get
            ' frmGlavna_InFarkturiranje has no "mn" after the prefix, unlike most frmGlavna
            ' properties. Its getter still just returns its own field.
            Return _frmGlavna_InFarkturiranje
        End Get

        Set(ByVal value As String)
            _frmGlavna_InFarkturiranje = value
            ' The literal repeats the name exactly, "frmGlavna_InFarkturiranje", without "mn".
            ' Listeners must match that spelling to receive the event.
            NotifyPropertyChanged("frmGlavna_InFarkturiranje")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnIzlaz.</returns>
    Public Property frmGlavna_mnIzlaz() As String

        Get
            Return _frmGlavna_mnIzlaz
        End Get

        Set(ByVal value As String)
            ' Worked example: setting "E" and then "F" leaves the field at "F" after two events
            ' named "frmGlavna_mnIzlaz", and the getter then returns "F".
            _frmGlavna_mnIzlaz = value
            NotifyPropertyChanged("frmGlavna_mnIzlaz")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnIzvjestaji.</returns>
    Public Property frmGlavna_mnIzvjestaji() As String

        Get
            Return _frmGlavna_mnIzvjestaji
        End Get

        Set(ByVal value As String)
            _frmGlavna_mnIzvjestaji = value
            NotifyPropertyChanged("frmGlavna_mnIzvjestaji")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnJezici.</returns>
    Public Property frmGlavna_mnJezici() As String

        Get
            Return _frmGlavna_mnJezici
        End Get

        Set(ByVal value As String)
            ' The string is not translated or looked up here. Whatever text is assigned to
            ' frmGlavna_mnJezici is what any listener reads.
            _frmGlavna_mnJezici = value
            NotifyPropertyChanged("frmGlavna_mnJezici")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnLicenciranje.</returns>
    Public Property frmGlavna_mnLicenciranje() As String

        Get
            Return _frmGlavna_mnLicenciranje
        End Get

        Set(ByVal value As String)
            _frmGlavna_mnLicenciranje = value
            NotifyPropertyChanged("frmGlavna_mnLicenciranje")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnMainNabava.</returns>
    Public Property frmGlavna_mnMainNabava() As String

        Get
            Return _frmGlavna_mnMainNabava
        End Get

        Set(ByVal value As String)
            _frmGlavna_mnMainNabava = value
            ' If the notification call throws, _frmGlavna_mnMainNabava already holds the new text,
            ' because the assignment ran first.
            NotifyPropertyChanged("frmGlavna_mnMainNabava")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnNadogradnjaPrograma.</returns>
    Public Property frmGlavna_mnNadogradnjaPrograma() As String

        Get
            Return _frmGlavna_mnNadogradnjaPrograma
        End Get

        Set(ByVal value As String)
            _frmGlavna_mnNadogradnjaPrograma = value
            NotifyPropertyChanged("frmGlavna_mnNadogradnjaPrograma")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnNarudzbeniceRobe.</returns>
    Public Property frmGlavna_mnNarudzbeniceRobe() As String

        Get
            Return _frmGlavna_mnNarudzbeniceRobe
        End Get

        Set(ByVal value As String)
            ' Each assignment overwrites the whole text; the setter never appends to the earlier
            ' value.
            _frmGlavna_mnNarudzbeniceRobe = value
            NotifyPropertyChanged("frmGlavna_mnNarudzbeniceRobe")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnNormativi.</returns>
    Public Property frmGlavna_mnNormativi() As String

        Get
            Return _frmGlavna_mnNormativi
        End Get

        Set(ByVal value As String)
            _frmGlavna_mnNormativi = value
            NotifyPropertyChanged("frmGlavna_mnNormativi")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnOpcije.</returns>
    Public Property frmGlavna_mnOpcije() As String

        Get
            Return _frmGlavna_mnOpcije
        End Get

        Set(ByVal value As String)
            ' frmGlavna_mnOpcije is separate from frmGlavna_mnSpremanjeOpcijaPrograma and
            ' frmGlavna_mnUcitavanjeOpcijaPrograma. Each of the three has its own field and
            ' notification.
            _frmGlavna_mnOpcije = value
            NotifyPropertyChanged("frmGlavna_mnOpcije")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnOProgramu.</returns>
    Public Property frmGlavna_mnOProgramu() As String

        Get
            Return _frmGlavna_mnOProgramu
        End Get

        Set(ByVal value As String)
            _frmGlavna_mnOProgramu = value
            NotifyPropertyChanged("frmGlavna_mnOProgramu")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnOtpremniceKupcima.</returns>
    Public Property frmGlavna_mnOtpremniceKupcima() As String

        Get
            Return _frmGlavna_mnOtpremniceKupcima
        End Get

        Set(ByVal value As String)
            ' Nothing passed in is stored and announced as is, with no substitute text.
            _frmGlavna_mnOtpremniceKupcima = value
            NotifyPropertyChanged("frmGlavna_mnOtpremniceKupcima")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnPartneri.</returns>
    Public Property frmGlavna_mnPartneri() As String

        Get
            Return _frmGlavna_mnPartneri
        End Get

        Set(ByVal value As String)
            _frmGlavna_mnPartneri = value
            NotifyPropertyChanged("frmGlavna_mnPartneri")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnPartneriTablicno.</returns>
    Public Property frmGlavna_mnPartneriTablicno() As String

        Get
            Return _frmGlavna_mnPartneriTablicno
        End Get

        Set(ByVal value As String)
            ' frmGlavna_mnPartneriTablicno and frmGlavna_mnPartneri differ only by their suffix
            ' but have separate storage, so setting one never changes the other.
            _frmGlavna_mnPartneriTablicno = value
            NotifyPropertyChanged("frmGlavna_mnPartneriTablicno")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnPeriodicno.</returns>
    Public Property frmGlavna_mnPeriodicno() As String

        Get
            Return _frmGlavna_mnPeriodicno
        End Get

        Set(ByVal value As String)
            ' frmGlavna_mnPeriodicno and frmGlavna_mnProvjeraPeriodicnih are independent texts,
            ' each announced under its own name.
            _frmGlavna_mnPeriodicno = value
            NotifyPropertyChanged("frmGlavna_mnPeriodicno")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnPlaner.</returns>
    Public Property frmGlavna_mnPlaner() As String

        Get
            Return _frmGlavna_mnPlaner
        End Get

        Set(ByVal value As String)
            _frmGlavna_mnPlaner = value
            NotifyPropertyChanged("frmGlavna_mnPlaner")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnPodesavanjeIzgledaPonude.</returns>
    Public Property frmGlavna_mnPodesavanjeIzgledaPonude() As String

        Get
            Return _frmGlavna_mnPodesavanjeIzgledaPonude
        End Get

        Set(ByVal value As String)
            ' The two Podesavanje texts, for the offer layout and the invoice layout, are stored
            ' in different fields and notify separately.
            _frmGlavna_mnPodesavanjeIzgledaPonude = value
            NotifyPropertyChanged("frmGlavna_mnPodesavanjeIzgledaPonude")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnPodesavanjeIzgledaRacuna.</returns>
    Public Property frmGlavna_mnPodesavanjeIzgledaRacuna() As String

        Get
            Return _frmGlavna_mnPodesavanjeIzgledaRacuna
        End Get

        Set(ByVal value As String)
            _frmGlavna_mnPodesavanjeIzgledaRacuna = value
            NotifyPropertyChanged("frmGlavna_mnPodesavanjeIzgledaRacuna")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnPodsjetnik.</returns>
    Public Property frmGlavna_mnPodsjetnik() As String

        Get
            Return _frmGlavna_mnPodsjetnik
        End Get

        Set(ByVal value As String)
            ' Reading this property elsewhere raises no event; only this setter announces a change
            ' to frmGlavna_mnPodsjetnik.
            _frmGlavna_mnPodsjetnik = value
            NotifyPropertyChanged("frmGlavna_mnPodsjetnik")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnPonudeKupcima.</returns>
    Public Property frmGlavna_mnPonudeKupcima() As String

        Get
            Return _frmGlavna_mnPonudeKupcima
        End Get

        Set(ByVal value As String)
            _frmGlavna_mnPonudeKupcima = value
            NotifyPropertyChanged("frmGlavna_mnPonudeKupcima")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnPovratniceDobavljacima.</returns>
    Public Property frmGlavna_mnPovratniceDobavljacima() As String

        Get
            Return _frmGlavna_mnPovratniceDobavljacima
        End Get

        Set(ByVal value As String)
            ' frmGlavna_mnPovratniceDobavljacima and frmGlavna_mnPovratniceKupaca differ only at
            ' the end but are separate properties, each with its own literal.
            _frmGlavna_mnPovratniceDobavljacima = value
            NotifyPropertyChanged("frmGlavna_mnPovratniceDobavljacima")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnPovratniceKupaca.</returns>
    Public Property frmGlavna_mnPovratniceKupaca() As String

        Get
            Return _frmGlavna_mnPovratniceKupaca
        End Get

        Set(ByVal value As String)
            _frmGlavna_mnPovratniceKupaca = value
            NotifyPropertyChanged("frmGlavna_mnPovratniceKupaca")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnProdaja.</returns>
    Public Property frmGlavna_mnProdaja() As String

        Get
            Return _frmGlavna_mnProdaja
        End Get

        Set(ByVal value As String)
            ' Repeated identical assignments each raise an event, because the setter compares
            ' nothing before announcing.
            _frmGlavna_mnProdaja = value
            NotifyPropertyChanged("frmGlavna_mnProdaja")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnProvjeraPeriodicnih.</returns>
    Public Property frmGlavna_mnProvjeraPeriodicnih() As String

        Get
            Return _frmGlavna_mnProvjeraPeriodicnih
        End Get

        Set(ByVal value As String)
            _frmGlavna_mnProvjeraPeriodicnih = value
            NotifyPropertyChanged("frmGlavna_mnProvjeraPeriodicnih")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnProzori.</returns>
    Public Property frmGlavna_mnProzori() As String

        Get
            Return _frmGlavna_mnProzori
        End Get

        Set(ByVal value As String)
            ' Storing comes first, so the text a listener reads during the frmGlavna_mnProzori
            ' event is the new one.
            _frmGlavna_mnProzori = value
            NotifyPropertyChanged("frmGlavna_mnProzori")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnRestore.</returns>
    Public Property frmGlavna_mnRestore() As String

        Get
            Return _frmGlavna_mnRestore
        End Get

        Set(ByVal value As String)
            _frmGlavna_mnRestore = value
            NotifyPropertyChanged("frmGlavna_mnRestore")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnSpremanjeOpcijaPrograma.</returns>
    Public Property frmGlavna_mnSpremanjeOpcijaPrograma() As String

        Get
            Return _frmGlavna_mnSpremanjeOpcijaPrograma
        End Get

        Set(ByVal value As String)
            _frmGlavna_mnSpremanjeOpcijaPrograma = value
            ' The literal has to follow any rename of frmGlavna_mnSpremanjeOpcijaPrograma, since
            ' the compiler does not link the two.
            NotifyPropertyChanged("frmGlavna_mnSpremanjeOpcijaPrograma")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnStatistika.</returns>
    Public Property frmGlavna_mnStatistika() As String

        Get
            Return _frmGlavna_mnStatistika
        End Get

        Set(ByVal value As String)
            _frmGlavna_mnStatistika = value
            NotifyPropertyChanged("frmGlavna_mnStatistika")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnTecajnaLista.</returns>
    Public Property frmGlavna_mnTecajnaLista() As String

        Get
            Return _frmGlavna_mnTecajnaLista
        End Get

        Set(ByVal value As String)
            ' The value is kept exactly as given, with no trimming or case change, so
            ' frmGlavna_mnTecajnaLista reads back the identical string.
            _frmGlavna_mnTecajnaLista = value
            NotifyPropertyChanged("frmGlavna_mnTecajnaLista")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnTema.</returns>
    Public Property frmGlavna_mnTema() As String

        Get
            Return _frmGlavna_mnTema
        End Get

        Set(ByVal value As String)
            _frmGlavna_mnTema = value
            NotifyPropertyChanged("frmGlavna_mnTema")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnTutorijaliWeb.</returns>
    Public Property frmGlavna_mnTutorijaliWeb() As String

        Get
            Return _frmGlavna_mnTutorijaliWeb
        End Get

        Set(ByVal value As String)
            ' frmGlavna_mnTutorijaliWeb and frmGlavna_mnUputeZaRadWeb are stored in different
            ' fields and announced under different names.
            _frmGlavna_mnTutorijaliWeb = value
            NotifyPropertyChanged("frmGlavna_mnTutorijaliWeb")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnTvrtka.</returns>
    Public Property frmGlavna_mnTvrtka() As String

        Get
            Return _frmGlavna_mnTvrtka
        End Get

        Set(ByVal value As String)
            _frmGlavna_mnTvrtka = value
            NotifyPropertyChanged("frmGlavna_mnTvrtka")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnUcitavanjeOpcijaPrograma.</returns>
    Public Property frmGlavna_mnUcitavanjeOpcijaPrograma() As String

        Get
            Return _frmGlavna_mnUcitavanjeOpcijaPrograma
        End Get

        Set(ByVal value As String)
            ' frmGlavna_mnUcitavanjeOpcijaPrograma is announced on its own. The element for
            ' frmGlavna_mnSpremanjeOpcijaPrograma keeps its text.
            _frmGlavna_mnUcitavanjeOpcijaPrograma = value
            NotifyPropertyChanged("frmGlavna_mnUcitavanjeOpcijaPrograma")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnUlazniRacuni.</returns>
    Public Property frmGlavna_mnUlazniRacuni() As String

        Get
            Return _frmGlavna_mnUlazniRacuni
        End Get

        Set(ByVal value As String)
            _frmGlavna_mnUlazniRacuni = value
            NotifyPropertyChanged("frmGlavna_mnUlazniRacuni")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnUnosNoveUsluge.</returns>
    Public Property frmGlavna_mnUnosNoveUsluge() As String

        Get
            Return _frmGlavna_mnUnosNoveUsluge
        End Get

        Set(ByVal value As String)
            ' frmGlavna_mnUnosNoveUsluge, frmGlavna_mnUnosNovogArtikla and
            ' frmGlavna_mnUnosNovogPartnera share a prefix but keep separate fields, so each Unos
            ' text changes only through its own setter.
            _frmGlavna_mnUnosNoveUsluge = value
            NotifyPropertyChanged("frmGlavna_mnUnosNoveUsluge")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnUnosNovogArtikla.</returns>
    Public Property frmGlavna_mnUnosNovogArtikla() As String

        Get
            Return _frmGlavna_mnUnosNovogArtikla
        End Get

        Set(ByVal value As String)
            _frmGlavna_mnUnosNovogArtikla = value
            NotifyPropertyChanged("frmGlavna_mnUnosNovogArtikla")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnUnosNovogPartnera.</returns>
    Public Property frmGlavna_mnUnosNovogPartnera() As String

        Get
            Return _frmGlavna_mnUnosNovogPartnera
        End Get

        Set(ByVal value As String)
            _frmGlavna_mnUnosNovogPartnera = value
            NotifyPropertyChanged("frmGlavna_mnUnosNovogPartnera")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnUnosPonude.</returns>
    Public Property frmGlavna_mnUnosPonude() As String

        Get
            Return _frmGlavna_mnUnosPonude
        End Get

        Set(ByVal value As String)
            ' Worked example: assigning "P" stores "P" and raises one event named
            ' "frmGlavna_mnUnosPonude". A listener reading the getter in its handler gets "P".
            _frmGlavna_mnUnosPonude = value
            NotifyPropertyChanged("frmGlavna_mnUnosPonude")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnUnosRacunaFakture.</returns>
    Public Property frmGlavna_mnUnosRacunaFakture() As String

        Get
            Return _frmGlavna_mnUnosRacunaFakture
        End Get

        Set(ByVal value As String)
            ' An empty string or Nothing is stored unchanged, and the notification still fires for
            ' frmGlavna_mnUnosRacunaFakture.
            _frmGlavna_mnUnosRacunaFakture = value
            NotifyPropertyChanged("frmGlavna_mnUnosRacunaFakture")
        End Set

    End Property

    ''' <summary>
    ''' Tekst elementa forme frmGlavna.
    ''' </summary>
    ''' <returns>The frmGlavna_mnUputeZaRadWeb.</returns>
    Public Property frmGlavna_mnUputeZaRadWeb() As String

        Get
            Return _frmGlavna_mnUputeZaRadWeb
        End Get

        Set(ByVal value As String)
            ' As in every setter here, the field is written before NotifyPropertyChanged runs, so
            ' frmGlavna_mnUputeZaRadWeb already returns the new text when listeners are told.
            _frmGlavna_mnUputeZaRadWeb = value
            NotifyPropertyChanged("frmGlavna_mnUputeZaRadWeb")
        End Set

    End Property

End Class
