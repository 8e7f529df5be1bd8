Imports System.ComponentModel
Imports System.Data.SQLite

Partial Public Class TrenutniJezik
    Implements INotifyPropertyChanged, IDisposable

    ''' <summary>
    ''' Each property in this partial part wraps one backing field holding one screen text. The
    ''' setter stores the value before calling NotifyPropertyChanged, so a bound control that
    ''' re-reads the property from the event handler already gets the new text. The string passed
    ''' must match the property name exactly, because bindings look the property up by that name. A
    ''' property renamed without its string leaves its controls showing the old text.
    ''' </summary>
    Public Property frmOstalo_Porezi As String
        Get
            ' A String field starts as Nothing, so this returns Nothing until a text has been
            ' assigned.
            Return _frmOstalo_Porezi
        End Get
        Set(value As String)
            ' Any string is stored exactly as given, including Nothing or an empty string, with no
            ' trimming or validation, so a bound control shows exactly what the caller assigned.
            _frmOstalo_Porezi = value
            ' There is no equality check, so every assignment raises the event, even one that
            ' repeats the current text.
            NotifyPropertyChanged("frmOstalo_Porezi")
        End Set
    End Property

    ''' <summary>
    ''' The getter returns the field unchanged, and the setter writes the field and then raises the
    ''' event under the property's own name. The plain properties that follow repeat this pattern
    ''' with only the names changed.
    ''' </summary>
    Public Property frmOstalo_Skladista As String
        Get
            Return _frmOstalo_Skladista
        End Get
        Set(value As String)
            _frmOstalo_Skladista = value
            ' This literal must stay identical to the property name, letter case included. A
            ' setter copied from a neighbour without editing the literal would notify the
            ' neighbour's name and leave this property's controls stale.
            NotifyPropertyChanged("frmOstalo_Skladista")
        End Set
    End Property

    ''' <summary>
    ''' frmOstalo_Stopa has its own field, so assigning it changes no other text on this class and
    ''' raises no event except its own.
    ''' </summary>
    Public Property frmOstalo_Stopa As String
        Get
            Return _frmOstalo_Stopa
        End Get
        Set(value As String)
            _frmOstalo_Stopa = value
            NotifyPropertyChanged("frmOstalo_Stopa")
        End Set
    End Property

    ''' <summary>
    ''' Several form prefixes in this class each have their own TabText property, each backed by a
    ''' separate field, so setting one form's tab text leaves every other TabText as it was.
    ''' </summary>
    Public Property frmOstalo_TabText As String
        Get
            Return _frmOstalo_TabText
        End Get
        Set(value As String)
            _frmOstalo_TabText = value
            NotifyPropertyChanged("frmOstalo_TabText")
        End Set
    End Property

    Public Property frmOstalo_DostavljaciLink As String
        Get
            Return _frmOstalo_DostavljaciLink
        End Get
        Set(value As String)
            ' A link text is stored like any other string here, and nothing checks its form or
            ' content before it reaches the bound control.
            _frmOstalo_DostavljaciLink = value
            NotifyPropertyChanged("frmOstalo_DostavljaciLink")
        End Set
    End Property

    ''' <summary>
    ''' This property shares the frmOstalo_Dostavljaci prefix with the link property above but not
    ''' its field, so the two texts are assigned and notified independently.
    ''' </summary>
    Public Property frmOstalo_DostavljaciImeDostavljac As String
        Get
            Return _frmOstalo_DostavljaciImeDostavljac
        End Get
        Set(value As String)
            _frmOstalo_DostavljaciImeDostavljac = value
            NotifyPropertyChanged("frmOstalo_DostavljaciImeDostavljac")
        End Set
    End Property

    ''' <summary>
    ''' The frmOtpremnice group starts here. Its tab text is independent of frmOstalo_TabText, even
    ''' though both properties follow the same pattern.
    ''' </summary>
    Public Property frmOtpremnice_TabText As String
        Get
            Return _frmOtpremnice_TabText
        End Get
        Set(value As String)
            _frmOtpremnice_TabText = value
            NotifyPropertyChanged("frmOtpremnice_TabText")
        End Set
    End Property

    Public Property frmOtpremnice_tBtnSpremi As String
        Get
            Return _frmOtpremnice_tBtnSpremi
        End Get
        Set(value As String)
            _frmOtpremnice_tBtnSpremi = value
            ' This name differs from frmPovratDobavljaci_tBtnSpremi only in its prefix, and from
            ' frmPonude_btnSpremi in its prefix and the letter t, which makes a copied literal
            ' easy to miss when editing.
            NotifyPropertyChanged("frmOtpremnice_tBtnSpremi")
        End Set
    End Property

    ''' <summary>
    ''' tBtnUnos and tBtnURacun below differ only after the letters tBtnU, so when changing either,
    ''' check that the field, the getter and the notified name all refer to the same property.
    ''' </summary>
    Public Property frmOtpremnice_tBtnUnos As String
        Get
            Return _frmOtpremnice_tBtnUnos
        End Get
        Set(value As String)
            _frmOtpremnice_tBtnUnos = value
            NotifyPropertyChanged("frmOtpremnice_tBtnUnos")
        End Set
    End Property

    Public Property frmOtpremnice_tBtnURacun As String
        Get
            Return _frmOtpremnice_tBtnURacun
        End Get
        Set(value As String)
            _frmOtpremnice_tBtnURacun = value
            NotifyPropertyChanged("frmOtpremnice_tBtnURacun")
        End Set
    End Property

    ''' <summary>
    ''' Changing this text raises only this name's event, and none of the suffixed properties here
    ''' read this field.
    ''' </summary>
    Public Property frmOtpremnice_tMnDostavniceArtikli As String
        Get
            Return _frmOtpremnice_tMnDostavniceArtikli
        End Get
        Set(value As String)
            _frmOtpremnice_tMnDostavniceArtikli = value
            NotifyPropertyChanged("frmOtpremnice_tMnDostavniceArtikli")
        End Set
    End Property

    ''' <summary>
    ''' The frmPartneri group starts here. Each of its texts has its own field, except the three
    ''' suffixed PopisPartnera properties, which read the field of frmPartneri_PopisPartnera.
    ''' </summary>
    Public Property frmPartneri_BrisanjeOznacenih As String
        Get
            Return _frmPartneri_BrisanjeOznacenih
        End Get
        Set(value As String)
            _frmPartneri_BrisanjeOznacenih = value
            NotifyPropertyChanged("frmPartneri_BrisanjeOznacenih")
        End Set
    End Property

    ''' <summary>
    ''' frmPartneri_DetaljniPrikaz and frmPartneri_TablicniPrikaz further down have separate fields,
    ''' so assigning one leaves the other unchanged.
    ''' </summary>
    Public Property frmPartneri_DetaljniPrikaz As String
        Get
            Return _frmPartneri_DetaljniPrikaz
        End Get
        Set(value As String)
            _frmPartneri_DetaljniPrikaz = value
            NotifyPropertyChanged("frmPartneri_DetaljniPrikaz")
        End Set
    End Property

    Public Property frmPartneri_Kontakti As String
        Get
            Return _frmPartneri_Kontakti
        End Get
        Set(value As String)
            _frmPartneri_Kontakti = value
            NotifyPropertyChanged("frmPartneri_Kontakti")
        End Set
    End Property

    ''' <summary>
    ''' frmPartneri_KontaktIme is a different property from frmPartneri_Kontakti above, with its own
    ''' field and its own notified name.
    ''' </summary>
    Public Property frmPartneri_KontaktIme As String
        Get
            Return _frmPartneri_KontaktIme
        End Get
        Set(value As String)
            _frmPartneri_KontaktIme = value
            NotifyPropertyChanged("frmPartneri_KontaktIme")
        End Set
    End Property

    Public Property frmPartneri_NazivSadrzi As String
        Get
            Return _frmPartneri_NazivSadrzi
        End Get
        Set(value As String)
            _frmPartneri_NazivSadrzi = value
            NotifyPropertyChanged("frmPartneri_NazivSadrzi")
        End Set
    End Property

    ''' <summary>
    ''' The _PDF, _Excel and _Word getters below read this property's field directly, so renaming or
    ''' replacing the field means updating all four getters together.
    ''' </summary>
    Public Property frmPartneri_PopisPartnera As String
        Get
            Return _frmPartneri_PopisPartnera
        End Get
        Set(value As String)
            _frmPartneri_PopisPartnera = value
            ' This line raises no event for the _PDF, _Excel or _Word names, and those properties'
            ' setters raise none either, so no property here lets a caller push a refresh to them.
            NotifyPropertyChanged("frmPartneri_PopisPartnera")
        End Set
    End Property

    ''' <summary>
    ''' This is a derived text, rebuilt on each read from the same field as
    ''' frmPartneri_PopisPartnera plus a fixed suffix. For example, a base text "X" reads back as "X
    ''' -&gt; PDF". VB's &amp; treats Nothing as an empty string, so before the base text is set
    ''' this returns only " -&gt; PDF". The setter discards its argument and raises no event.
    ''' Setting frmPartneri_PopisPartnera raises an event only under its own name, so a control
    ''' bound to this name shows a new base text only when it next reads the value.
    ''' </summary>
    Public Property frmPartneri_PopisPartnera_PDF As String
        Get
            ' An empty base text gives the same result as Nothing, because both put no characters
            ' before the space that opens the suffix: "" also reads as " -> PDF".
            Return _frmPartneri_PopisPartnera & " -> PDF"
        End Get
        Set(value As String)
        End Set
    End Property

    ''' <summary>
    ''' This follows the same rule as the PDF variant with the suffix " -&gt; Excel". For example,
    ''' "X" reads as "X -&gt; Excel", and an unset base reads as " -&gt; Excel". Assigning to this
    ''' property has no effect.
    ''' </summary>
    Public Property frmPartneri_PopisPartnera_Excel As String
        Get
            ' This getter reads the base field, not the PDF property, so the suffixes never stack:
            ' a base of "X" gives "X -> Excel", never "X -> PDF -> Excel".
            Return _frmPartneri_PopisPartnera & " -> Excel"
        End Get
        Set(value As String)
        End Set
    End Property

    ''' <summary>
    ''' This follows the same rule as the PDF variant with the suffix " -&gt; Word". For example,
    ''' "X" reads as "X -&gt; Word", and an unset base reads as " -&gt; Word". Assigning to this
    ''' property has no effect.
    ''' </summary>
    Public Property frmPartneri_PopisPartnera_Word As String
        Get
            ' A two-way binding that writes user edits back through this name loses them, because
            ' the setter body is empty and the next read rebuilds the text from the base field.
            Return _frmPartneri_PopisPartnera & " -> Word"
        End Get
        Set(value As String)
        End Set
    End Property

    ''' <summary>
    ''' This text is independent of every other frmPartneri property, and no suffixed property here
    ''' reads its field.
    ''' </summary>
    Public Property frmPartneri_TablicniPrikaz As String
        Get
            Return _frmPartneri_TablicniPrikaz
        End Get
        Set(value As String)
            _frmPartneri_TablicniPrikaz = value
            NotifyPropertyChanged("frmPartneri_TablicniPrikaz")
        End Set
    End Property

    ''' <summary>
    ''' The frmPlaner group starts here, and each of its eight properties is backed by its own
    ''' field.
    ''' </summary>
    Public Property frmPlaner_BrisiDogadjaj As String
        Get
            Return _frmPlaner_BrisiDogadjaj
        End Get
        Set(value As String)
            _frmPlaner_BrisiDogadjaj = value
            NotifyPropertyChanged("frmPlaner_BrisiDogadjaj")
        End Set
    End Property

    ''' <summary>
    ''' frmPlaner_lnkSinkroniziraj and frmPlaner_Sinkronizacija further down have separate fields,
    ''' so setting one does not update controls bound to the other.
    ''' </summary>
    Public Property frmPlaner_lnkSinkroniziraj As String
        Get
            Return _frmPlaner_lnkSinkroniziraj
        End Get
        Set(value As String)
            _frmPlaner_lnkSinkroniziraj = value
            NotifyPropertyChanged("frmPlaner_lnkSinkroniziraj")
        End Set
    End Property

    ''' <summary>
    ''' frmPlaner_Minuta and frmPlaner_Sat are stored and notified separately, so a screen that
    ''' shows both needs both assigned.
    ''' </summary>
    Public Property frmPlaner_Minuta As String
        Get
            Return _frmPlaner_Minuta
        End Get
        Set(value As String)
            _frmPlaner_Minuta = value
            NotifyPropertyChanged("frmPlaner_Minuta")
        End Set
    End Property

    Public Property frmPlaner_Sakrij As String
        Get
            Return _frmPlaner_Sakrij
        End Get
        Set(value As String)
            _frmPlaner_Sakrij = value
            NotifyPropertyChanged("frmPlaner_Sakrij")
        End Set
    End Property

    Public Property frmPlaner_Sat As String
        Get
            Return _frmPlaner_Sat
        End Get
        Set(value As String)
            _frmPlaner_Sat = value
            NotifyPropertyChanged("frmPlaner_Sat")
        End Set
    End Property

    Public Property frmPlaner_Sinkronizacija As String
        Get
            Return _frmPlaner_Sinkronizacija
        End Get
        Set(value As String)
            _frmPlaner_Sinkronizacija = value
            NotifyPropertyChanged("frmPlaner_Sinkronizacija")
        End Set
    End Property

    Public Property frmPlaner_UrediTekst As String
        Get
            Return _frmPlaner_UrediTekst
        End Get
        Set(value As String)
            _frmPlaner_UrediTekst = value
            NotifyPropertyChanged("frmPlaner_UrediTekst")
        End Set
    End Property

    Public Property frmPlaner_VremenskiPeriod As String
        Get
            Return _frmPlaner_VremenskiPeriod
        End Get
        Set(value As String)
            _frmPlaner_VremenskiPeriod = value
            NotifyPropertyChanged("frmPlaner_VremenskiPeriod")
        End Set
    End Property

    ''' <summary>
    ''' The frmPonude group starts here. frmPonude_btnNovi and frmPonude_btnSpremi use a btn prefix,
    ''' while the frmOtpremnice and frmPovratDobavljaci save buttons use tBtn, so bindings must keep
    ''' the exact spelling.
    ''' </summary>
    Public Property frmPonude_btnNovi As String
        Get
            Return _frmPonude_btnNovi
        End Get
        Set(value As String)
            _frmPonude_btnNovi = value
            NotifyPropertyChanged("frmPonude_btnNovi")
        End Set
    End Property

    Public Property frmPonude_btnSpremi As String
        Get
            Return _frmPonude_btnSpremi
        End Get
        Set(value As String)
            _frmPonude_btnSpremi = value
            NotifyPropertyChanged("frmPonude_btnSpremi")
        End Set
    End Property

    ''' <summary>
    ''' frmPonude_NoviInoLike, frmPonude_tMnNoviIno and frmPonude_tMnNoviLike share parts of their
    ''' names, but each has its own field and notified name, so setting the combined one does not
    ''' set the other two.
    ''' </summary>
    Public Property frmPonude_NoviInoLike As String
        Get
            Return _frmPonude_NoviInoLike
        End Get
        Set(value As String)
            _frmPonude_NoviInoLike = value
            NotifyPropertyChanged("frmPonude_NoviInoLike")
        End Set
    End Property

    Public Property frmPonude_TabText As String
        Get
            Return _frmPonude_TabText
        End Get
        Set(value As String)
            _frmPonude_TabText = value
            NotifyPropertyChanged("frmPonude_TabText")
        End Set
    End Property

    ''' <summary>
    ''' frmPonude_tMNInozemna spells tMN with a capital N, unlike the tMn prefix of its neighbours.
    ''' The notified literal keeps that spelling, and a binding must use it exactly.
    ''' </summary>
    Public Property frmPonude_tMNInozemna As String
        Get
            Return _frmPonude_tMNInozemna
        End Get
        Set(value As String)
            _frmPonude_tMNInozemna = value
            NotifyPropertyChanged("frmPonude_tMNInozemna")
        End Set
    End Property

    Public Property frmPonude_tMnNoviIno As String
        Get
            Return _frmPonude_tMnNoviIno
        End Get
        Set(value As String)
            _frmPonude_tMnNoviIno = value
            NotifyPropertyChanged("frmPonude_tMnNoviIno")
        End Set
    End Property

    Public Property frmPonude_tMnNoviLike As String
        Get
            Return _frmPonude_tMnNoviLike
        End Get
        Set(value As String)
            _frmPonude_tMnNoviLike = value
            NotifyPropertyChanged("frmPonude_tMnNoviLike")
        End Set
    End Property

    ''' <summary>
    ''' This is the last frmPonude text, and none of the frmPonude properties derive from each
    ''' other.
    ''' </summary>
    Public Property frmPonude_tMnPrenosDostavnica As String
        Get
            Return _frmPonude_tMnPrenosDostavnica
        End Get
        Set(value As String)
            _frmPonude_tMnPrenosDostavnica = value
            NotifyPropertyChanged("frmPonude_tMnPrenosDostavnica")
        End Set
    End Property

    ''' <summary>
    ''' The frmPovratDobavljaci group starts here. frmPovratDobavljaci_IznosNabave and
    ''' frmPovratDobavljaci_IznosProdaja are two separate texts, not one text with two forms.
    ''' </summary>
    Public Property frmPovratDobavljaci_IznosNabave As String
        Get
            Return _frmPovratDobavljaci_IznosNabave
        End Get
        Set(value As String)
            _frmPovratDobavljaci_IznosNabave = value
            NotifyPropertyChanged("frmPovratDobavljaci_IznosNabave")
        End Set
    End Property

    Public Property frmPovratDobavljaci_IznosProdaja As String
        Get
            Return _frmPovratDobavljaci_IznosProdaja
        End Get
        Set(value As String)
            _frmPovratDobavljaci_IznosProdaja = value
            NotifyPropertyChanged("frmPovratDobavljaci_IznosProdaja")
        End Set
    End Property

    ''' <summary>
    ''' frmPovratDobavljaci_NovaPovratnica has no suffixed companion, so its setter notifies only
    ''' its own name.
    ''' </summary>
    Public Property frmPovratDobavljaci_NovaPovratnica As String
        Get
            Return _frmPovratDobavljaci_NovaPovratnica
        End Get
        Set(value As String)
            _frmPovratDobavljaci_NovaPovratnica = value
            NotifyPropertyChanged("frmPovratDobavljaci_NovaPovratnica")
        End Set
    End Property

    Public Property frmPovratDobavljaci_tBtnSpremi As String
        Get
            Return _frmPovratDobavljaci_tBtnSpremi
        End Get
        Set(value As String)
            _frmPovratDobavljaci_tBtnSpremi = value
            NotifyPropertyChanged("frmPovratDobavljaci_tBtnSpremi")
        End Set
    End Property

    ''' <summary>
    ''' The frmPovratKupci group has three texts, each with its own field, and
    ''' frmPovratKupci_TabText is one more independent tab text.
    ''' </summary>
    Public Property frmPovratKupci_NabavneCijene As String
        Get
            Return _frmPovratKupci_NabavneCijene
        End Get
        Set(value As String)
            _frmPovratKupci_NabavneCijene = value
            NotifyPropertyChanged("frmPovratKupci_NabavneCijene")
        End Set
    End Property

    Public Property frmPovratKupci_TabText As String
        Get
            Return _frmPovratKupci_TabText
        End Get
        Set(value As String)
            _frmPovratKupci_TabText = value
            NotifyPropertyChanged("frmPovratKupci_TabText")
        End Set
    End Property

    Public Property frmPovratKupci_TemeljniDokument As String
        Get
            Return _frmPovratKupci_TemeljniDokument
        End Get
        Set(value As String)
            _frmPovratKupci_TemeljniDokument = value
            NotifyPropertyChanged("frmPovratKupci_TemeljniDokument")
        End Set
    End Property

    ''' <summary>
    ''' frmPredlozakPonude has only this one text here, its tab text, which is independent of
    ''' frmPonude_TabText despite the similar prefix.
    ''' </summary>
    Public Property frmPredlozakPonude_TabText As String
        Get
            Return _frmPredlozakPonude_TabText
        End Get
        Set(value As String)
            _frmPredlozakPonude_TabText = value
            NotifyPropertyChanged("frmPredlozakPonude_TabText")
        End Set
    End Property

    ''' <summary>
    ''' frmProdajaPeriodicni_Svakih and frmProdajaPeriodicni_Svakog use their own fields. The
    ''' frmProdajaRate_Svakih and frmProdajaRate_Svakog properties further down are separate, so
    ''' setting one group never changes the other.
    ''' </summary>
    Public Property frmProdajaPeriodicni_Svakih As String
        Get
            Return _frmProdajaPeriodicni_Svakih
        End Get
        Set(value As String)
            _frmProdajaPeriodicni_Svakih = value
            NotifyPropertyChanged("frmProdajaPeriodicni_Svakih")
        End Set
    End Property

    Public Property frmProdajaPeriodicni_Svakog As String
        Get
            Return _frmProdajaPeriodicni_Svakog
        End Get
        Set(value As String)
            _frmProdajaPeriodicni_Svakog = value
            NotifyPropertyChanged("frmProdajaPeriodicni_Svakog")
        End Set
    End Property

    ''' <summary>
    ''' frmProdajaRate_Aktivan and frmProdajaRate_Aktivna below are two distinct properties that
    ''' differ only in their last letter. Each has its own field, and each notified literal must
    ''' match the ending of its own property.
    ''' </summary>
    Public Property frmProdajaRate_Aktivan As String
        Get
            Return _frmProdajaRate_Aktivan
        End Get
        Set(value As String)
            _frmProdajaRate_Aktivan = value
            NotifyPropertyChanged("frmProdajaRate_Aktivan")
        End Set
    End Property

    Public Property frmProdajaRate_Aktivna As String
        Get
            Return _frmProdajaRate_Aktivna
        End Get
        Set(value As String)
            _frmProdajaRate_Aktivna = value
            NotifyPropertyChanged("frmProdajaRate_Aktivna")
        End Set
    End Property

    ''' <summary>
    ''' The spelling Bekonacno is the same in the property, the field and the literal, and a binding
    ''' must use this same spelling.
    ''' </summary>
    Public Property frmProdajaRate_Bekonacno As String
        Get
            Return _frmProdajaRate_Bekonacno
        End Get
        Set(value As String)
            _frmProdajaRate_Bekonacno = value
            NotifyPropertyChanged("frmProdajaRate_Bekonacno")
        End Set
    End Property

    Public Property frmProdajaRate_BrojIzvrsavanja As String
        Get
            Return _frmProdajaRate_BrojIzvrsavanja
        End Get
        Set(value As String)
            _frmProdajaRate_BrojIzvrsavanja = value
            NotifyPropertyChanged("frmProdajaRate_BrojIzvrsavanja")
        End Set
    End Property

    ''' <summary>
    ''' This is the base text of frmProdajaRate_BrojRata_Dvotocka, which calls this getter rather
    ''' than reading the field, so any change to this getter's result also reaches the colon
    ''' variant.
    ''' </summary>
    Public Property frmProdajaRate_BrojRata As String
        Get
            Return _frmProdajaRate_BrojRata
        End Get
        Set(value As String)
            _frmProdajaRate_BrojRata = value
            ' Only this name is notified here. To refresh controls bound to the colon variant,
            ' assign any value to frmProdajaRate_BrojRata_Dvotocka after this line runs, since
            ' assigning it first would let those controls re-read the old base text.
            NotifyPropertyChanged("frmProdajaRate_BrojRata")
        End Set
    End Property

    ''' <summary>
    ''' This reads through the property frmProdajaRate_BrojRata rather than its field, so it always
    ''' equals that getter's result followed by a space and a colon. For example, "X" gives "X :",
    ''' and an unset base gives " :". The setter of frmProdajaRate_BrojRata raises an event only
    ''' under its own name.
    ''' </summary>
    Public Property frmProdajaRate_BrojRata_Dvotocka As String
        Get
            ' With the current getter, an empty base and Nothing both give " :", so the colon
            ' variant is never empty or Nothing, even when its base is.
            Return frmProdajaRate_BrojRata & " :"
        End Get
        Set(value As String)
            ' The assigned value is ignored. Assigning anything here only raises the change event
            ' under this name, which makes bound controls re-read the text built from the current
            ' base text.
            NotifyPropertyChanged("frmProdajaRate_BrojRata_Dvotocka")
        End Set
    End Property

    ''' <summary>
    ''' frmProdajaRate_Prvi, frmProdajaRate_Drugi, frmProdajaRate_Treci and this property are four
    ''' unrelated fields that only share a naming style. Their order in the source has no effect in
    ''' the code.
    ''' </summary>
    Public Property frmProdajaRate_Cetvrti As String
        Get
            Return _frmProdajaRate_Cetvrti
        End Get
        Set(value As String)
            _frmProdajaRate_Cetvrti = value
            NotifyPropertyChanged("frmProdajaRate_Cetvrti")
        End Set
    End Property

    ''' <summary>
    ''' The prefix here is frmUnosProdajaRate, not frmProdajaRate like the properties around it. The
    ''' field and the notified literal use the same full prefix, so a binding must use it too.
    ''' </summary>
    Public Property frmUnosProdajaRate_Label5 As String
        Get
            Return _frmUnosProdajaRate_Label5
        End Get
        Set(value As String)
            _frmUnosProdajaRate_Label5 = value
            NotifyPropertyChanged("frmUnosProdajaRate_Label5")
        End Set
    End Property

    ''' <summary>
    ''' This is the base text of the chkNaziviArtikalaTekst colon variant below, which reads this
    ''' field directly.
    ''' </summary>
    Public Property frmProdajaRate_chkNaziviArtikalaTekst As String
        Get
            Return _frmProdajaRate_chkNaziviArtikalaTekst
        End Get
        Set(value As String)
            _frmProdajaRate_chkNaziviArtikalaTekst = value
            ' To refresh controls bound to the colon variant, assign any value to
            ' frmProdajaRate_chkNaziviArtikalaTekst_Dvotocka after setting this property, not
            ' before.
            NotifyPropertyChanged("frmProdajaRate_chkNaziviArtikalaTekst")
        End Set
    End Property

    ''' <summary>
    ''' This reads the backing field directly and appends " :". For example, "X" gives "X :". The
    ''' value always matches frmProdajaRate_chkNaziviArtikalaTekst as that property's getter returns
    ''' the same field.
    ''' </summary>
    Public Property frmProdajaRate_chkNaziviArtikalaTekst_Dvotocka As String
        Get
            ' The match with the base property holds only while that property's getter returns its
            ' field unchanged. A getter that altered the text would leave this variant showing the
            ' unaltered field with the colon.
            Return _frmProdajaRate_chkNaziviArtikalaTekst & " :"
        End Get
        Set(value As String)
            ' The value is discarded. This assignment acts only as a trigger for controls bound to
            ' this name to re-read the derived text after the base text changed.
            NotifyPropertyChanged("frmProdajaRate_chkNaziviArtikalaTekst_Dvotocka")
        End Set
    End Property

    ''' <summary>
    ''' frmProdajaRate_Dan, frmProdajaRate_Tjedan, frmProdajaRate_Mjesec and frmProdajaRate_Godina
    ''' are separate fields, so setting one leaves the others unchanged.
    ''' </summary>
    Public Property frmProdajaRate_Dan As String
        Get
            Return _frmProdajaRate_Dan
        End Get
        Set(value As String)
            _frmProdajaRate_Dan = value
            NotifyPropertyChanged("frmProdajaRate_Dan")
        End Set
    End Property

    ''' <summary>
    ''' frmProdajaRate_DatumZavrsetka is stored as text, not as a date, and no parsing or formatting
    ''' happens here.
    ''' </summary>
    Public Property frmProdajaRate_DatumZavrsetka As String
        Get
            Return _frmProdajaRate_DatumZavrsetka
        End Get
        Set(value As String)
            _frmProdajaRate_DatumZavrsetka = value
            NotifyPropertyChanged("frmProdajaRate_DatumZavrsetka")
        End Set
    End Property

    Public Property frmProdajaRate_DefiniranjeTermina As String
        Get
            Return _frmProdajaRate_DefiniranjeTermina
        End Get
        Set(value As String)
            _frmProdajaRate_DefiniranjeTermina = value
            NotifyPropertyChanged("frmProdajaRate_DefiniranjeTermina")
        End Set
    End Property

    ''' <summary>
    ''' Text of any length is stored, and nothing here limits or wraps it.
    ''' </summary>
    Public Property frmProdajaRate_DodatniTekst As String
        Get
            Return _frmProdajaRate_DodatniTekst
        End Get
        Set(value As String)
            _frmProdajaRate_DodatniTekst = value
            NotifyPropertyChanged("frmProdajaRate_DodatniTekst")
        End Set
    End Property

    Public Property frmProdajaRate_Drugi As String
        Get
            Return _frmProdajaRate_Drugi
        End Get
        Set(value As String)
            _frmProdajaRate_Drugi = value
            NotifyPropertyChanged("frmProdajaRate_Drugi")
        End Set
    End Property

    Public Property frmProdajaRate_Godina As String
        Get
            Return _frmProdajaRate_Godina
        End Get
        Set(value As String)
            _frmProdajaRate_Godina = value
            NotifyPropertyChanged("frmProdajaRate_Godina")
        End Set
    End Property

    Public Property frmProdajaRate_Izvrseno As String
        Get
            Return _frmProdajaRate_Izvrseno
        End Get
        Set(value As String)
            _frmProdajaRate_Izvrseno = value
            NotifyPropertyChanged("frmProdajaRate_Izvrseno")
        End Set
    End Property

    ''' <summary>
    ''' This is the base text of frmProdajaRate_Label4_Tocka, which reads this field directly rather
    ''' than through this getter.
    ''' </summary>
    Public Property frmProdajaRate_Label4 As String
        Get
            Return _frmProdajaRate_Label4
        End Get
        Set(value As String)
            _frmProdajaRate_Label4 = value
            ' Assign frmProdajaRate_Label4_Tocka only after this setter has run. If the order is
            ' reversed, its bound controls re-read the text built from the old value.
            NotifyPropertyChanged("frmProdajaRate_Label4")
        End Set
    End Property

    ''' <summary>
    ''' The suffix is a space followed by a full stop. For example, "X" reads as "X .", and an unset
    ''' base reads as " .".
    ''' </summary>
    Public Property frmProdajaRate_Label4_Tocka As String
        Get
            Return _frmProdajaRate_Label4 & " ."
        End Get
        Set(value As String)
            ' The assigned value is ignored. The event raised here is the only notification under
            ' this name, because setting frmProdajaRate_Label4 notifies only its own name.
            NotifyPropertyChanged("frmProdajaRate_Label4_Tocka")
        End Set
    End Property

    Public Property frmProdajaRate_Mjesec As String
        Get
            Return _frmProdajaRate_Mjesec
        End Get
        Set(value As String)
            _frmProdajaRate_Mjesec = value
            NotifyPropertyChanged("frmProdajaRate_Mjesec")
        End Set
    End Property

    Public Property frmProdajaRate_Osnovno As String
        Get
            Return _frmProdajaRate_Osnovno
        End Get
        Set(value As String)
            _frmProdajaRate_Osnovno = value
            NotifyPropertyChanged("frmProdajaRate_Osnovno")
        End Set
    End Property

    ''' <summary>
    ''' frmProdajaRate_Pauziran, frmProdajaRate_Aktivan and frmProdajaRate_Aktivna are three
    ''' independent texts with three fields.
    ''' </summary>
    Public Property frmProdajaRate_Pauziran As String
        Get
            Return _frmProdajaRate_Pauziran
        End Get
        Set(value As String)
            _frmProdajaRate_Pauziran = value
            NotifyPropertyChanged("frmProdajaRate_Pauziran")
        End Set
    End Property

    ''' <summary>
    ''' frmProdajaRate_PeriodicniDokumenti sits under the frmProdajaRate prefix and is separate from
    ''' the frmProdajaPeriodicni group, despite the similar word.
    ''' </summary>
    Public Property frmProdajaRate_PeriodicniDokumenti As String
        Get
            Return _frmProdajaRate_PeriodicniDokumenti
        End Get
        Set(value As String)
            _frmProdajaRate_PeriodicniDokumenti = value
            NotifyPropertyChanged("frmProdajaRate_PeriodicniDokumenti")
        End Set
    End Property

    Public Property frmProdajaRate_Pocetak As String
        Get
            Return _frmProdajaRate_Pocetak
        End Get
        Set(value As String)
            _frmProdajaRate_Pocetak = value
            NotifyPropertyChanged("frmProdajaRate_Pocetak")
        End Set
    End Property

    ''' <summary>
    ''' frmProdajaRate_Ponisti and frmProdajaRate_PrihvatiPromijene are separate texts with separate
    ''' fields.
    ''' </summary>
    Public Property frmProdajaRate_Ponisti As String
        Get
            Return _frmProdajaRate_Ponisti
        End Get
        Set(value As String)
            _frmProdajaRate_Ponisti = value
            NotifyPropertyChanged("frmProdajaRate_Ponisti")
        End Set
    End Property

    ''' <summary>
    ''' The literal spells PrihvatiPromijene exactly as the property does, so if either is renamed,
    ''' both must change together.
    ''' </summary>
    Public Property frmProdajaRate_PrihvatiPromijene As String
        Get
            Return _frmProdajaRate_PrihvatiPromijene
        End Get
        Set(value As String)
            _frmProdajaRate_PrihvatiPromijene = value
            NotifyPropertyChanged("frmProdajaRate_PrihvatiPromijene")
        End Set
    End Property

    ''' <summary>
    ''' The name frmProdajaRate_ProdajaNaRate repeats part of its prefix, and the literal must carry
    ''' both parts in full.
    ''' </summary>
    Public Property frmProdajaRate_ProdajaNaRate As String
        Get
            Return _frmProdajaRate_ProdajaNaRate
        End Get
        Set(value As String)
            _frmProdajaRate_ProdajaNaRate = value
            NotifyPropertyChanged("frmProdajaRate_ProdajaNaRate")
        End Set
    End Property

    Public Property frmProdajaRate_Prvi As String
        Get
            Return _frmProdajaRate_Prvi
        End Get
        Set(value As String)
            _frmProdajaRate_Prvi = value
            NotifyPropertyChanged("frmProdajaRate_Prvi")
        End Set
    End Property

    ''' <summary>
    ''' frmProdajaRate_Rata, frmProdajaRate_BrojRata and frmProdajaRate_ZadnjaRata all contain Rata
    ''' but share no field, so setting this one refreshes neither of the others.
    ''' </summary>
    Public Property frmProdajaRate_Rata As String
        Get
            Return _frmProdajaRate_Rata
        End Get
        Set(value As String)
            _frmProdajaRate_Rata = value
            NotifyPropertyChanged("frmProdajaRate_Rata")
        End Set
    End Property

    ''' <summary>
    ''' This is the base text of frmProdajaRate_GroupBox1_Dvotocka, which goes through this getter.
    ''' Assign that colon variant after this one to refresh controls bound to it.
    ''' </summary>
    Public Property frmProdajaRate_GroupBox1 As String
        Get
            Return _frmProdajaRate_GroupBox1
        End Get
        Set(value As String)
            _frmProdajaRate_GroupBox1 = value
            NotifyPropertyChanged("frmProdajaRate_GroupBox1")
        End Set
    End Property

    ''' <summary>
    ''' This goes through the property frmProdajaRate_GroupBox1, so "X" reads as "X :". An unset
    ''' base gives " :".
    ''' </summary>
    Public Property frmProdajaRate_GroupBox1_Dvotocka As String
        Get
            ' Of the colon variants, this one and the BrojRata one call the base getter, while the
            ' chkNaziviArtikalaTekst one reads the field. With the current getters, all three give
            ' the same text.
            Return frmProdajaRate_GroupBox1 & " :"
        End Get
        Set(value As String)
            ' Any assignment here refreshes bindings on this name, and the value is not stored.
            NotifyPropertyChanged("frmProdajaRate_GroupBox1_Dvotocka")
        End Set
    End Property

    ''' <summary>
    ''' The Set accessor is written before Get here. VB accepts accessors in either order, and the
    ''' behaviour is the same as in the other properties.
    ''' </summary>
    Public Property frmProdajaRate_rbKorisnikDefinira As String
        Set(value As String)
            ' The field is still written before the event is raised, so the accessor order in the
            ' source does not change the order of effects at run time.
            _frmProdajaRate_rbKorisnikDefinira = value
            NotifyPropertyChanged("frmProdajaRate_rbKorisnikDefinira")
        End Set
        Get
            Return _frmProdajaRate_rbKorisnikDefinira
        End Get
    End Property

    ''' <summary>
    ''' frmProdajaRate_Realizirano and frmProdajaRate_Izvrseno above are separate fields, so each
    ''' must be assigned on its own.
    ''' </summary>
    Public Property frmProdajaRate_Realizirano As String
        Get
            Return _frmProdajaRate_Realizirano
        End Get
        Set(value As String)
            _frmProdajaRate_Realizirano = value
            NotifyPropertyChanged("frmProdajaRate_Realizirano")
        End Set
    End Property

    ''' <summary>
    ''' frmProdajaRate_Svaki, frmProdajaRate_Svakih and frmProdajaRate_Svakog are three properties
    ''' with three fields that differ only in their endings, and the literal in each setter ends the
    ''' same way as its own property.
    ''' </summary>
    Public Property frmProdajaRate_Svaki As String
        Get
            Return _frmProdajaRate_Svaki
        End Get
        Set(value As String)
            _frmProdajaRate_Svaki = value
            NotifyPropertyChanged("frmProdajaRate_Svaki")
        End Set
    End Property

    Public Property frmProdajaRate_Svakih As String
        Get
            Return _frmProdajaRate_Svakih
        End Get
        Set(value As String)
            _frmProdajaRate_Svakih = value
            NotifyPropertyChanged("frmProdajaRate_Svakih")
        End Set
    End Property

    Public Property frmProdajaRate_Svakog As String
        Get
            Return _frmProdajaRate_Svakog
        End Get
        Set(value As String)
            _frmProdajaRate_Svakog = value
            NotifyPropertyChanged("frmProdajaRate_Svakog")
        End Set
    End Property

    Public Property frmProdajaRate_Tjedan As String
        Get
            Return _frmProdajaRate_Tjedan
        End Get
        Set(value As String)
            _frmProdajaRate_Tjedan = value
            NotifyPropertyChanged("frmProdajaRate_Tjedan")
        End Set
    End Property

    Public Property frmProdajaRate_Treci As String
        Get
            Return _frmProdajaRate_Treci
        End Get
        Set(value As String)
            _frmProdajaRate_Treci = value
            NotifyPropertyChanged("frmProdajaRate_Treci")
        End Set
    End Property

    ''' <summary>
    ''' frmProdajaRate_UkupnoIznos holds a string, and nothing here computes or formats a number.
    ''' </summary>
    Public Property frmProdajaRate_UkupnoIznos As String
        Get
            Return _frmProdajaRate_UkupnoIznos
        End Get
        Set(value As String)
            _frmProdajaRate_UkupnoIznos = value
            NotifyPropertyChanged("frmProdajaRate_UkupnoIznos")
        End Set
    End Property

    ''' <summary>
    ''' frmProdajaRate_Zadano and frmProdajaRate_rbKorisnikDefinira are independent texts, so
    ''' setting one does not clear or change the other.
    ''' </summary>
    Public Property frmProdajaRate_Zadano As String
        Get
            Return _frmProdajaRate_Zadano
        End Get
        Set(value As String)
            _frmProdajaRate_Zadano = value
            NotifyPropertyChanged("frmProdajaRate_Zadano")
        End Set
    End Property

    Public Property frmProdajaRate_ZadnjaRata As String
        Get
            Return _frmProdajaRate_ZadnjaRata
        End Get
        Set(value As String)
            _frmProdajaRate_ZadnjaRata = value
            NotifyPropertyChanged("frmProdajaRate_ZadnjaRata")
        End Set
    End Property

    ''' <summary>
    ''' frmProdajaRate_ZavrsetakAkcije and frmProdajaRate_DatumZavrsetka are separate fields.
    ''' </summary>
    Public Property frmProdajaRate_ZavrsetakAkcije As String
        Get
            Return _frmProdajaRate_ZavrsetakAkcije
        End Get
        Set(value As String)
            _frmProdajaRate_ZavrsetakAkcije = value
            NotifyPropertyChanged("frmProdajaRate_ZavrsetakAkcije")
        End Set
    End Property

    ''' <summary>
    ''' The frmRacuniPlacanje group starts here. Most of its later names come in pairs, one spelt
    ''' with Uplat or UPLAT and one with Isplat or ISPLAT, and each member of a pair has its own
    ''' field.
    ''' </summary>
    Public Property frmRacuniPlacanje_tekstUlazniRacun As String
        Get
            Return _frmRacuniPlacanje_tekstUlazniRacun
        End Get
        Set(value As String)
            _frmRacuniPlacanje_tekstUlazniRacun = value
            NotifyPropertyChanged("frmRacuniPlacanje_tekstUlazniRacun")
        End Set
    End Property

    ''' <summary>
    ''' Assigning one text of a pair does not touch the other, so a screen that shows both needs
    ''' both assigned.
    ''' </summary>
    Public Property frmRacuniPlacanje_DatumIsplate As String
        Get
            Return _frmRacuniPlacanje_DatumIsplate
        End Get
        Set(value As String)
            _frmRacuniPlacanje_DatumIsplate = value
            NotifyPropertyChanged("frmRacuniPlacanje_DatumIsplate")
        End Set
    End Property

    Public Property frmRacuniPlacanje_DatumUplate As String
        Get
            Return _frmRacuniPlacanje_DatumUplate
        End Get
        Set(value As String)
            _frmRacuniPlacanje_DatumUplate = value
            NotifyPropertyChanged("frmRacuniPlacanje_DatumUplate")
        End Set
    End Property

    Public Property frmRacuniPlacanje_IznosUplate As String
        Get
            Return _frmRacuniPlacanje_IznosUplate
        End Get
        Set(value As String)
            _frmRacuniPlacanje_IznosUplate = value
            NotifyPropertyChanged("frmRacuniPlacanje_IznosUplate")
        End Set
    End Property

    Public Property frmRacuniPlacanje_IznosIsplate As String
        Get
            Return _frmRacuniPlacanje_IznosIsplate
        End Get
        Set(value As String)
            _frmRacuniPlacanje_IznosIsplate = value
            NotifyPropertyChanged("frmRacuniPlacanje_IznosIsplate")
        End Set
    End Property

    Public Property frmRacuniPlacanje_PopisUplataPoRacunu As String
        Get
            Return _frmRacuniPlacanje_PopisUplataPoRacunu
        End Get
        Set(value As String)
            _frmRacuniPlacanje_PopisUplataPoRacunu = value
            NotifyPropertyChanged("frmRacuniPlacanje_PopisUplataPoRacunu")
        End Set
    End Property

    Public Property frmRacuniPlacanje_PopisIsplataPoRacunu As String
        Get
            Return _frmRacuniPlacanje_PopisIsplataPoRacunu
        End Get
        Set(value As String)
            _frmRacuniPlacanje_PopisIsplataPoRacunu = value
            NotifyPropertyChanged("frmRacuniPlacanje_PopisIsplataPoRacunu")
        End Set
    End Property

    ''' <summary>
    ''' Several names in this group are all upper case, and the notified literal repeats the
    ''' property name letter for letter, upper case included.
    ''' </summary>
    Public Property frmRacuniPlacanje_RACUNIZNOS As String
        Get
            Return _frmRacuniPlacanje_RACUNIZNOS
        End Get
        Set(value As String)
            _frmRacuniPlacanje_RACUNIZNOS = value
            NotifyPropertyChanged("frmRacuniPlacanje_RACUNIZNOS")
        End Set
    End Property

    ''' <summary>
    ''' frmRacuniPlacanje_RAZLIKA is a plain stored string, and nothing here derives it from
    ''' RACUNIZNOS or the totals.
    ''' </summary>
    Public Property frmRacuniPlacanje_RAZLIKA As String
        Get
            Return _frmRacuniPlacanje_RAZLIKA
        End Get
        Set(value As String)
            _frmRacuniPlacanje_RAZLIKA = value
            NotifyPropertyChanged("frmRacuniPlacanje_RAZLIKA")
        End Set
    End Property

    ''' <summary>
    ''' SPREMIUPLATU and SPREMIISPLATU differ only by the letters IS, so when editing either setter,
    ''' check the field and the literal together.
    ''' </summary>
    Public Property frmRacuniPlacanje_SPREMIUPLATU As String
        Get
            Return _frmRacuniPlacanje_SPREMIUPLATU
        End Get
        Set(value As String)
            _frmRacuniPlacanje_SPREMIUPLATU = value
            NotifyPropertyChanged("frmRacuniPlacanje_SPREMIUPLATU")
        End Set
    End Property

    Public Property frmRacuniPlacanje_SPREMIISPLATU As String
        Get
            Return _frmRacuniPlacanje_SPREMIISPLATU
        End Get
        Set(value As String)
            _frmRacuniPlacanje_SPREMIISPLATU = value
            NotifyPropertyChanged("frmRacuniPlacanje_SPREMIISPLATU")
        End Set
    End Property

    Public Property frmRacuniPlacanje_UplataNaZiroRacun As String
        Get
            Return _frmRacuniPlacanje_UplataNaZiroRacun
        End Get
        Set(value As String)
            _frmRacuniPlacanje_UplataNaZiroRacun = value
            NotifyPropertyChanged("frmRacuniPlacanje_UplataNaZiroRacun")
        End Set
    End Property

    Public Property frmRacuniPlacanje_IsplataSaZiroRacuna As String
        Get
            Return _frmRacuniPlacanje_IsplataSaZiroRacuna
        End Get
        Set(value As String)
            _frmRacuniPlacanje_IsplataSaZiroRacuna = value
            NotifyPropertyChanged("frmRacuniPlacanje_IsplataSaZiroRacuna")
        End Set
    End Property

    ''' <summary>
    ''' UPLATAUKUPNO and ISPLATAUKUPNO store texts only, and no totals are added up here.
    ''' </summary>
    Public Property frmRacuniPlacanje_UPLATAUKUPNO As String
        Get
            Return _frmRacuniPlacanje_UPLATAUKUPNO
        End Get
        Set(value As String)
            _frmRacuniPlacanje_UPLATAUKUPNO = value
            NotifyPropertyChanged("frmRacuniPlacanje_UPLATAUKUPNO")
        End Set
    End Property

    Public Property frmRacuniPlacanje_ISPLATAUKUPNO As String
        Get
            Return _frmRacuniPlacanje_ISPLATAUKUPNO
        End Get
        Set(value As String)
            _frmRacuniPlacanje_ISPLATAUKUPNO = value
            NotifyPropertyChanged("frmRacuniPlacanje_ISPLATAUKUPNO")
        End Set
    End Property

    ''' <summary>
    ''' This is the last frmRacuniPlacanje text, and it has no pair.
    ''' </summary>
    Public Property frmRacuniPlacanje_ZATVORI As String
        Get
            Return _frmRacuniPlacanje_ZATVORI
        End Get
        Set(value As String)
            _frmRacuniPlacanje_ZATVORI = value
            NotifyPropertyChanged("frmRacuniPlacanje_ZATVORI")
        End Set
    End Property

    ''' <summary>
    ''' frmSifrePartneri has one text here, and its setter notifies only its own name.
    ''' </summary>
    Public Property frmSifrePartneri_OdaberitePartnera As String
        Get
            Return _frmSifrePartneri_OdaberitePartnera
        End Get
        Set(value As String)
            _frmSifrePartneri_OdaberitePartnera = value
            NotifyPropertyChanged("frmSifrePartneri_OdaberitePartnera")
        End Set
    End Property

    ''' <summary>
    ''' The four frmSifreProizvoda texts each have their own field, and frmSifreProizvoda_Roba and
    ''' frmSifreProizvoda_Usluge are not linked to each other.
    ''' </summary>
    Public Property frmSifreProizvoda_GrupaProizvoda As String
        Get
            Return _frmSifreProizvoda_GrupaProizvoda
        End Get
        Set(value As String)
            _frmSifreProizvoda_GrupaProizvoda = value
            NotifyPropertyChanged("frmSifreProizvoda_GrupaProizvoda")
        End Set
    End Property

    ''' <summary>
    ''' This Label1 belongs to the frmSifreProizvoda prefix and is unrelated to
    ''' frmProdajaRate_Label4 or frmUnosProdajaRate_Label5.
    ''' </summary>
    Public Property frmSifreProizvoda_Label1 As String
        Get
            Return _frmSifreProizvoda_Label1
        End Get
        Set(value As String)
            _frmSifreProizvoda_Label1 = value
            NotifyPropertyChanged("frmSifreProizvoda_Label1")
        End Set
    End Property

    Public Property frmSifreProizvoda_Roba As String
        Get
            Return _frmSifreProizvoda_Roba
        End Get
        Set(value As String)
            _frmSifreProizvoda_Roba = value
            NotifyPropertyChanged("frmSifreProizvoda_Roba")
        End Set
    End Property

    Public Property frmSifreProizvoda_Usluge As String
        Get
            Return _frmSifreProizvoda_Usluge
        End Get
        Set(value As String)
            _frmSifreProizvoda_Usluge = value
            NotifyPropertyChanged("frmSifreProizvoda_Usluge")
        End Set
    End Property

    ''' <summary>
    ''' The frmTecaj group starts here. frmTecaj_NovaValuta, frmTecaj_OsnovnaValuta and
    ''' frmTecaj_NoviTecaj are separate fields.
    ''' </summary>
    Public Property frmTecaj_NovaValuta As String
        Get
            Return _frmTecaj_NovaValuta
        End Get
        Set(value As String)
            _frmTecaj_NovaValuta = value
            NotifyPropertyChanged("frmTecaj_NovaValuta")
        End Set
    End Property

    ''' <summary>
    ''' Setting frmTecaj_NoviTecaj does not notify frmTecaj_OznakaZaIspis or its companion. The
    ''' OznakaZaIspis setter is the only setter here that notifies two names.
    ''' </summary>
    Public Property frmTecaj_NoviTecaj As String
        Get
            Return _frmTecaj_NoviTecaj
        End Get
        Set(value As String)
            _frmTecaj_NoviTecaj = value
            NotifyPropertyChanged("frmTecaj_NoviTecaj")
        End Set
    End Property

    Public Property frmTecaj_OsnovnaValuta As String
        Get
            Return _frmTecaj_OsnovnaValuta
        End Get
        Set(value As String)
            _frmTecaj_OsnovnaValuta = value
            NotifyPropertyChanged("frmTecaj_OsnovnaValuta")
        End Set
    End Property

    ''' <summary>
    ''' Besides its own name, this setter also notifies the derived property that is built from the
    ''' same field. The derived property's setter stores nothing and raises nothing, so this is the
    ''' only path that refreshes controls bound to it.
    ''' </summary>
    Public Property frmTecaj_OznakaZaIspis As String
        Get
            ' The base text is returned unchanged, and only its companion adds the suffix.
            Return _frmTecaj_OznakaZaIspis
        End Get
        Set(value As String)
            _frmTecaj_OznakaZaIspis = value
            ' The base name is raised first, then the derived name. Both events fire after the
            ' field is stored, so each handler reads the new text.
            NotifyPropertyChanged("frmTecaj_OznakaZaIspis")
            ' Without this line, controls bound to frmTecaj_OznakaZaIspis_Zvjezdica_Dvotocka would
            ' keep showing the text built from the previous value.
            NotifyPropertyChanged("frmTecaj_OznakaZaIspis_Zvjezdica_Dvotocka")
        End Set
    End Property

    ''' <summary>
    ''' This is rebuilt on each read from the field behind frmTecaj_OznakaZaIspis with " * :"
    ''' appended. For example, "X" reads as "X * :", and an unset base reads as " * :". Assigning to
    ''' this property has no effect, so the text can only be changed through frmTecaj_OznakaZaIspis.
    ''' </summary>
    Public Property frmTecaj_OznakaZaIspis_Zvjezdica_Dvotocka As String
        Get
            ' The frmPartneri suffix properties also have empty setters, but only this one has a
            ' base setter that notifies its name, so only this one refreshes its bound controls
            ' without extra assignments.
            Return _frmTecaj_OznakaZaIspis & " * :"
        End Get
        Set(value As String)
        End Set
    End Property

    ''' <summary>
    ''' frmTecaj_PopisValuta is a plain text with no derived companion.
    ''' </summary>
    Public Property frmTecaj_PopisValuta As String
        Get
            Return _frmTecaj_PopisValuta
        End Get
        Set(value As String)
            _frmTecaj_PopisValuta = value
            NotifyPropertyChanged("frmTecaj_PopisValuta")
        End Set
    End Property

    ''' <summary>
    ''' The frmToDo group closes the class. Its four names are all upper case after the prefix, and
    ''' each notified literal repeats that case exactly.
    ''' </summary>
    Public Property frmToDo_ODUSTANI As String
        Get
            Return _frmToDo_ODUSTANI
        End Get
        Set(value As String)
            _frmToDo_ODUSTANI = value
            NotifyPropertyChanged("frmToDo_ODUSTANI")
        End Set
    End Property

    Public Property frmToDo_PONUDA As String
        Get
            Return _frmToDo_PONUDA
        End Get
        Set(value As String)
            _frmToDo_PONUDA = value
            NotifyPropertyChanged("frmToDo_PONUDA")
        End Set
    End Property

    ''' <summary>
    ''' frmToDo_RACUN and frmToDo_PONUDA are separate texts, and frmToDo_UPONUDU below is a third
    ''' one, unrelated to either despite the shared letters.
    ''' </summary>
    Public Property frmToDo_RACUN As String
        Get
            Return _frmToDo_RACUN
        End Get
        Set(value As String)
            _frmToDo_RACUN = value
            NotifyPropertyChanged("frmToDo_RACUN")
        End Set
    End Property

    Public Property frmToDo_UPONUDU As String
        Get
            Return _frmToDo_UPONUDU
        End Get
        Set(value As String)
            _frmToDo_UPONUDU = value
            NotifyPropertyChanged("frmToDo_UPONUDU")
        End Set
    End Property

End Class
