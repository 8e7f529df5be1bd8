' Provides a set of string properties that data-bound controls can read, and refreshes those
' controls whenever a value is assigned. Most properties keep their value in a matching
' underscore-prefixed field; the setter writes that field and then raises a change notification
' carrying the property's own name, and the binding engine uses that name to re-read the value.
' Properties ending in _Dvotocka store nothing themselves. They read the field of their base
' property and append " :", and the base setter raises a second notification so that both bound
' forms update together. frmUnosArtikal_CijenaPorez is built from two other fields, and its setter
' is used only to trigger a refresh.
Imports System.ComponentModel

Partial Public Class TrenutniJezik
    Implements INotifyPropertyChanged 'dodano zbog omogućavanja bindinga na ini file
    Implements IDisposable

    ''' <summary>
    ''' This property sits outside every region but follows the same contract as the rest. The
    ''' setter writes _frmToDo_URACUN first and notifies second, so a listener that re-reads the
    ''' property during the event already sees the new text.
    ''' </summary>
    Public Property frmToDo_URACUN As String
        Get
            Return _frmToDo_URACUN
        End Get
        Set(value As String)
            _frmToDo_URACUN = value
            ' The string passed here must match the property name exactly, character for
            ' character, because the binding engine matches on it. If a rename misses this
            ' literal, or the literal has a typo, bound controls keep showing the old text and no
            ' error is raised.
            NotifyPropertyChanged("frmToDo_URACUN")
        End Set
    End Property

#Region " Property "

    ''' <summary>
    ''' The setters do not compare the old value with the new one. Assigning the same text again
    ''' still raises the event, and every control bound to this name re-reads it.
    ''' </summary>
    Public Property frmTraziDetaljnoPartneri_FILTRIRAJPOPIS As String
        Get
            Return _frmTraziDetaljnoPartneri_FILTRIRAJPOPIS
        End Get
        Set(ByVal value As String)
            ' Nothing is validated. Nothing or an empty string is stored as given and passed
            ' straight to any bound control.
            _frmTraziDetaljnoPartneri_FILTRIRAJPOPIS = value
            ' The event is raised only after the field write. If it were raised before, a listener
            ' that re-reads the property would fetch and keep the previous text.
            NotifyPropertyChanged("frmTraziDetaljnoPartneri_FILTRIRAJPOPIS")
        End Set
    End Property

    ''' <summary>
    ''' This is a plain pass-through with one field and one notification. Changing it affects only
    ''' bindings that name frmTraziDetaljnoPartneri_Label1 directly.
    ''' </summary>
    Public Property frmTraziDetaljnoPartneri_Label1 As String
        Get
            Return _frmTraziDetaljnoPartneri_Label1
        End Get
        Set(ByVal value As String)
            _frmTraziDetaljnoPartneri_Label1 = value
            NotifyPropertyChanged("frmTraziDetaljnoPartneri_Label1")
        End Set
    End Property

    ''' <summary>
    ''' Each getter returns its field unchanged, with no trimming or formatting. Whatever text was
    ''' last assigned is exactly what a bound control shows.
    ''' </summary>
    Public Property frmTraziDetaljnoPartneri_Text As String
        Get
            Return _frmTraziDetaljnoPartneri_Text
        End Get
        Set(ByVal value As String)
            _frmTraziDetaljnoPartneri_Text = value
            NotifyPropertyChanged("frmTraziDetaljnoPartneri_Text")
        End Set
    End Property
#End Region

#Region " xls "

    ''' <summary>
    ''' A #Region only groups members in the editor and has no effect on compiled behaviour. The
    ''' members under " xls " use the same store-then-notify pattern as the rest.
    ''' </summary>
    Public Property frmTraziDetaljnoRacuni_Text As String
        Get
            Return _frmTraziDetaljnoRacuni_Text
        End Get
        Set(ByVal value As String)
            _frmTraziDetaljnoRacuni_Text = value
            NotifyPropertyChanged("frmTraziDetaljnoRacuni_Text")
        End Set
    End Property

    ''' <summary>
    ''' The double underscore is part of the property name. The notification string repeats it
    ''' exactly, and any binding must spell it the same way or it will not resolve.
    ''' </summary>
    Public Property frmTraziDetaljnoRacuni__PregledOznacenih As String
        Get
            Return _frmTraziDetaljnoRacuni__PregledOznacenih
        End Get
        Set(ByVal value As String)
            _frmTraziDetaljnoRacuni__PregledOznacenih = value
            NotifyPropertyChanged("frmTraziDetaljnoRacuni__PregledOznacenih")
        End Set
    End Property

    ''' <summary>
    ''' This property has its own field, separate from frmTraziDetaljnoRacuni__PregledOznacenih.
    ''' Setting one never refreshes bindings on the other.
    ''' </summary>
    Public Property frmTraziDetaljnoRacuni__PRIHVATI As String
        Get
            Return _frmTraziDetaljnoRacuni__PRIHVATI
        End Get
        Set(ByVal value As String)
            _frmTraziDetaljnoRacuni__PRIHVATI = value
            NotifyPropertyChanged("frmTraziDetaljnoRacuni__PRIHVATI")
        End Set
    End Property

    ''' <summary>
    ''' A single notification is raised, and no _Dvotocka companion exists for this name, so there
    ''' is no colon form to keep in step.
    ''' </summary>
    Public Property frmTraziDetaljnoRacuni_PopisUsluga As String
        Get
            Return _frmTraziDetaljnoRacuni_PopisUsluga
        End Get
        Set(ByVal value As String)
            _frmTraziDetaljnoRacuni_PopisUsluga = value
            NotifyPropertyChanged("frmTraziDetaljnoRacuni_PopisUsluga")
        End Set
    End Property

#End Region

    ''' <summary>
    ''' The six frmUFakture_ properties that follow are independent of one another. Setting one
    ''' raises a single event and leaves the other five unchanged.
    ''' </summary>
    Public Property frmUFakture_tBtnNovi As String
        Get
            Return _frmUFakture_tBtnNovi
        End Get
        Set(ByVal value As String)
            _frmUFakture_tBtnNovi = value
            NotifyPropertyChanged("frmUFakture_tBtnNovi")
        End Set
    End Property

    Public Property frmUFakture_tBtnSpremi As String
        Get
            Return _frmUFakture_tBtnSpremi
        End Get
        Set(ByVal value As String)
            _frmUFakture_tBtnSpremi = value
            NotifyPropertyChanged("frmUFakture_tBtnSpremi")
        End Set
    End Property

    Public Property frmUFakture_tMnNovaPonuda As String
        Get
            Return _frmUFakture_tMnNovaPonuda
        End Get
        Set(ByVal value As String)
            _frmUFakture_tMnNovaPonuda = value
            NotifyPropertyChanged("frmUFakture_tMnNovaPonuda")
        End Set
    End Property

    Public Property frmUFakture_tMnNoviIno As String
        Get
            Return _frmUFakture_tMnNoviIno
        End Get
        Set(ByVal value As String)
            _frmUFakture_tMnNoviIno = value
            NotifyPropertyChanged("frmUFakture_tMnNoviIno")
        End Set
    End Property

    ''' <summary>
    ''' The Like variants and the plain tMnNoviIno and tMnNovi properties do not share a field. Each
    ''' one has to be assigned on its own for its bound controls to update.
    ''' </summary>
    Public Property frmUFakture_tMnNoviInoLike As String
        Get
            Return _frmUFakture_tMnNoviInoLike
        End Get
        Set(ByVal value As String)
            _frmUFakture_tMnNoviInoLike = value
            NotifyPropertyChanged("frmUFakture_tMnNoviInoLike")
        End Set
    End Property

    Public Property frmUFakture_tMnNoviLike As String
        Get
            Return _frmUFakture_tMnNoviLike
        End Get
        Set(ByVal value As String)
            _frmUFakture_tMnNoviLike = value
            NotifyPropertyChanged("frmUFakture_tMnNoviLike")
        End Set
    End Property

    ''' <summary>
    ''' The setter discards its value and only raises the notification. Assigning anything, even
    ''' Nothing, is therefore just a way to make bound controls re-read the combined text. Nothing
    ''' in this property reacts when _Global_Cijena or _Global_Porez change, so that assignment must
    ''' follow any change to those fields.
    ''' </summary>
    Public Property frmUnosArtikal_CijenaPorez As String
        Get
            ' The result is built on every read by joining the two fields with " + ". For example,
            ' fields holding "A" and "B" give "A + B". A field still holding Nothing counts as an
            ' empty string under VB's &, so "A" with Nothing gives "A + ".
            Return (_Global_Cijena & " + " & _Global_Porez)
        End Get
        Set(ByVal value As String)
            'dodano radi NotifyPropertyChanged
            NotifyPropertyChanged("frmUnosArtikal_CijenaPorez")
        End Set
    End Property

    ''' <summary>
    ''' This is a plain stored property. Its field is separate from the one behind
    ''' frmUnosUsluga_NovaSifra, so the two can hold different text.
    ''' </summary>
    Public Property frmUnosArtikal_NovaSifra As String
        Get
            Return _frmUnosArtikal_NovaSifra
        End Get
        Set(ByVal value As String)
            _frmUnosArtikal_NovaSifra = value
            NotifyPropertyChanged("frmUnosArtikal_NovaSifra")
        End Set
    End Property

    Public Property frmUnosArtikal_UnosNaSkladiste As String
        Get
            Return _frmUnosArtikal_UnosNaSkladiste
        End Get
        Set(ByVal value As String)
            _frmUnosArtikal_UnosNaSkladiste = value
            NotifyPropertyChanged("frmUnosArtikal_UnosNaSkladiste")
        End Set
    End Property

#Region " frmUnosDostavnice "

    ''' <summary>
    ''' These two properties are kept apart from the frmUnosDostavniceDobavljaca_ ones below, even
    ''' though some names match. Each has its own field, so identical text has to be assigned to
    ''' each property separately.
    ''' </summary>
    Public Property frmUnosDostavnice_btnSpremi As String
        Get
            Return _frmUnosDostavnice_btnSpremi
        End Get
        Set(ByVal value As String)
            _frmUnosDostavnice_btnSpremi = value
            NotifyPropertyChanged("frmUnosDostavnice_btnSpremi")
        End Set
    End Property

    Public Property frmUnosDostavnice_TabText As String
        Get
            Return _frmUnosDostavnice_TabText
        End Get
        Set(ByVal value As String)
            _frmUnosDostavnice_TabText = value
            NotifyPropertyChanged("frmUnosDostavnice_TabText")
        End Set
    End Property

#End Region

    ''' <summary>
    ''' A single event is raised here, unlike Label2 below, because no colon companion depends on
    ''' this field.
    ''' </summary>
    Public Property frmUnosDostavniceDobavljaca_btnSpremi As String
        Get
            Return _frmUnosDostavniceDobavljaca_btnSpremi
        End Get
        Set(ByVal value As String)
            _frmUnosDostavniceDobavljaca_btnSpremi = value
            NotifyPropertyChanged("frmUnosDostavniceDobavljaca_btnSpremi")
        End Set
    End Property

    ''' <summary>
    ''' Setting this property raises two events: first for the property itself, then for
    ''' frmUnosDostavniceDobavljaca_Label2_Dvotocka. The companion reads this same field and has no
    ''' working setter to announce the change on its own.
    ''' </summary>
    Public Property frmUnosDostavniceDobavljaca_Label2 As String
        Get
            Return _frmUnosDostavniceDobavljaca_Label2
        End Get
        Set(ByVal value As String)
            _frmUnosDostavniceDobavljaca_Label2 = value
            NotifyPropertyChanged("frmUnosDostavniceDobavljaca_Label2")
            ' Without this second notification, a control bound to the colon form would keep its
            ' old text after this property is set, while controls bound to the plain form would
            ' update.
            NotifyPropertyChanged("frmUnosDostavniceDobavljaca_Label2_Dvotocka")
        End Set
    End Property

    ''' <summary>
    ''' The getter returns the Label2 field followed by " :", so "Abc" becomes "Abc :". If the field
    ''' is Nothing, the result is just " :". Writing to this property changes nothing and raises no
    ''' event, so callers must assign the base property instead.
    ''' </summary>
    Public Property frmUnosDostavniceDobavljaca_Label2_Dvotocka As String
        Get
            Return (_frmUnosDostavniceDobavljaca_Label2 & " :")
        End Get
        Set(ByVal value As String)
            'ne diramo ništa
        End Set
    End Property

    ''' <summary>
    ''' This is a plain pass-through. Only the Label2 pair in this group has a colon form; Label5,
    ''' Odgoda and TabText do not.
    ''' </summary>
    Public Property frmUnosDostavniceDobavljaca_Label5 As String
        Get
            Return _frmUnosDostavniceDobavljaca_Label5
        End Get
        Set(ByVal value As String)
            _frmUnosDostavniceDobavljaca_Label5 = value
            NotifyPropertyChanged("frmUnosDostavniceDobavljaca_Label5")
        End Set
    End Property

    Public Property frmUnosDostavniceDobavljaca_Odgoda As String
        Get
            Return _frmUnosDostavniceDobavljaca_Odgoda
        End Get
        Set(ByVal value As String)
            _frmUnosDostavniceDobavljaca_Odgoda = value
            NotifyPropertyChanged("frmUnosDostavniceDobavljaca_Odgoda")
        End Set
    End Property

    Public Property frmUnosDostavniceDobavljaca_TabText As String
        Get
            Return _frmUnosDostavniceDobavljaca_TabText
        End Get
        Set(ByVal value As String)
            _frmUnosDostavniceDobavljaca_TabText = value
            NotifyPropertyChanged("frmUnosDostavniceDobavljaca_TabText")
        End Set
    End Property

    ''' <summary>
    ''' This property stands alone, with no region and no companion. Its setter's single event is
    ''' the only thing that refreshes controls bound to it.
    ''' </summary>
    Public Property frmUnosFakturaDostavnica_BrojOtpremnice As String
        Get
            Return _frmUnosFakturaDostavnica_BrojOtpremnice
        End Get
        Set(ByVal value As String)
            _frmUnosFakturaDostavnica_BrojOtpremnice = value
            NotifyPropertyChanged("frmUnosFakturaDostavnica_BrojOtpremnice")
        End Set
    End Property

#Region " frmUnosInoPonude "

    ''' <summary>
    ''' Of the five stored properties in this region, BrojPonude, JezikZaIspisPonude and
    ''' PonudaJeUValuti each have a _Dvotocka companion. PonudaVrijedi and SpremiPonudu do not.
    ''' </summary>
    Public Property frmUnosInoPonude_BrojPonude As String
        Get
            Return _frmUnosInoPonude_BrojPonude
        End Get
        Set(ByVal value As String)
            _frmUnosInoPonude_BrojPonude = value
            NotifyPropertyChanged("frmUnosInoPonude_BrojPonude")
            ' Both events read from the field that has just been written. The field must be
            ' assigned before either event so that both bound forms show the same new text.
            NotifyPropertyChanged("frmUnosInoPonude_BrojPonude_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' The getter derives its value from _frmUnosInoPonude_BrojPonude on every read, for example
    ''' "No" becomes "No :". It can never drift from the base property, because it has no storage of
    ''' its own.
    ''' </summary>
    Public Property frmUnosInoPonude_BrojPonude_Dvotocka As String
        Get
            Return (_frmUnosInoPonude_BrojPonude & " :")
        End Get
        Set(ByVal value As String)
            'ne diramo ništa
        End Set
    End Property

    ''' <summary>
    ''' This follows the same paired pattern as BrojPonude. If another derived name is added, it
    ''' needs its own NotifyPropertyChanged call in this setter, or its bindings will not refresh.
    ''' </summary>
    Public Property frmUnosInoPonude_JezikZaIspisPonude As String
        Get
            Return _frmUnosInoPonude_JezikZaIspisPonude
        End Get
        Set(ByVal value As String)
            _frmUnosInoPonude_JezikZaIspisPonude = value
            NotifyPropertyChanged("frmUnosInoPonude_JezikZaIspisPonude")
            NotifyPropertyChanged("frmUnosInoPonude_JezikZaIspisPonude_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' The value is computed on each read as the base field plus " :". An empty base string gives "
    ''' :".
    ''' </summary>
    Public Property frmUnosInoPonude_JezikZaIspisPonude_Dvotocka As String
        Get
            Return (_frmUnosInoPonude_JezikZaIspisPonude & " :")
        End Get
        Set(ByVal value As String)
            'ne diramo ništa
        End Set
    End Property

    ''' <summary>
    ''' Setting this property refreshes both the plain binding and the colon binding, in that order.
    ''' </summary>
    Public Property frmUnosInoPonude_PonudaJeUValuti As String
        Get
            Return _frmUnosInoPonude_PonudaJeUValuti
        End Get
        Set(ByVal value As String)
            _frmUnosInoPonude_PonudaJeUValuti = value
            NotifyPropertyChanged("frmUnosInoPonude_PonudaJeUValuti")
            NotifyPropertyChanged("frmUnosInoPonude_PonudaJeUValuti_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' The setter is intentionally inert, so a two-way binding that writes back to this property
    ''' has no effect on the stored text.
    ''' </summary>
    Public Property frmUnosInoPonude_PonudaJeUValuti_Dvotocka As String
        Get
            Return (_frmUnosInoPonude_PonudaJeUValuti & " :")
        End Get
        Set(ByVal value As String)
            'ne diramo ništa
        End Set
    End Property

    ''' <summary>
    ''' This property has no colon companion, so its setter raises exactly one event.
    ''' </summary>
    Public Property frmUnosInoPonude_PonudaVrijedi As String
        Get
            Return _frmUnosInoPonude_PonudaVrijedi
        End Get
        Set(ByVal value As String)
            _frmUnosInoPonude_PonudaVrijedi = value
            NotifyPropertyChanged("frmUnosInoPonude_PonudaVrijedi")
        End Set
    End Property

    ''' <summary>
    ''' This is a plain stored property. Its bound controls update only when it is assigned
    ''' directly.
    ''' </summary>
    Public Property frmUnosInoPonude_SpremiPonudu As String
        Get
            Return _frmUnosInoPonude_SpremiPonudu
        End Get
        Set(ByVal value As String)
            _frmUnosInoPonude_SpremiPonudu = value
            NotifyPropertyChanged("frmUnosInoPonude_SpremiPonudu")
        End Set
    End Property

#End Region

#Region " frmUnosInoRacun "

    ''' <summary>
    ''' This setter raises a second notification under the _Dvotocka name in the same way as the
    ''' paired properties in this region.
    ''' </summary>
    Public Property frmUnosInoRacun_TabText As String
        Get
            Return _frmUnosInoRacun_TabText
        End Get
        Set(ByVal value As String)
            _frmUnosInoRacun_TabText = value
            NotifyPropertyChanged("frmUnosInoRacun_TabText")
            NotifyPropertyChanged("frmUnosInoRacun_TabText_Dvotocka")
        End Set
    End Property

    ''' <summary>
    ''' Setting this property notifies both the plain name and
    ''' frmUnosInoRacun_JezikZaIspis_Dvotocka, so the two bindings stay in step.
    ''' </summary>
    Public Property frmUnosInoRacun_JezikZaIspis As String
        Get
            Return _frmUnosInoRacun_JezikZaIspis
        End Get
        Set(ByVal value As String)
            _frmUnosInoRacun_JezikZaIspis = value
            NotifyPropertyChanged("frmUnosInoRacun_JezikZaIspis")
            NotifyPropertyChanged("frmUnosInoRacun_JezikZaIspis_Dvotocka")
        End Set

    End Property
    ''' <summary>
    ''' The getter returns _frmUnosInoRacun_JezikZaIspis plus " :". It holds no field, and assigning
    ''' to it is ignored.
    ''' </summary>
    Public Property frmUnosInoRacun_JezikZaIspis_Dvotocka As String
        Get
            Return (_frmUnosInoRacun_JezikZaIspis & " :")
        End Get
        Set(ByVal value As String)
            'ne diramo ništa
        End Set
    End Property

    ''' <summary>
    ''' This is a single-event property. No derived form reads
    ''' _frmUnosInoRacun_PrevediNaziveArtikala.
    ''' </summary>
    Public Property frmUnosInoRacun_PrevediNaziveArtikala As String
        Get
            Return _frmUnosInoRacun_PrevediNaziveArtikala
        End Get
        Set(ByVal value As String)
            _frmUnosInoRacun_PrevediNaziveArtikala = value
            NotifyPropertyChanged("frmUnosInoRacun_PrevediNaziveArtikala")
        End Set
    End Property

    ''' <summary>
    ''' This base property has a colon companion, so its setter raises two events.
    ''' </summary>
    Public Property frmUnosInoRacun_RacunJeUValuti As String
        Get
            Return _frmUnosInoRacun_RacunJeUValuti
        End Get
        Set(ByVal value As String)
            _frmUnosInoRacun_RacunJeUValuti = value
            NotifyPropertyChanged("frmUnosInoRacun_RacunJeUValuti")
            NotifyPropertyChanged("frmUnosInoRacun_RacunJeUValuti_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' The value is derived on each read. For example, "X" gives "X :", and Nothing gives " :".
    ''' </summary>
    Public Property frmUnosInoRacun_RacunJeUValuti_Dvotocka As String
        Get
            Return (_frmUnosInoRacun_RacunJeUValuti & " :")
        End Get
        Set(ByVal value As String)
            'ne diramo ništa
        End Set
    End Property

    ''' <summary>
    ''' Both the plain name and the _Dvotocka name are announced after the field is written, so
    ''' neither binding can read stale text.
    ''' </summary>
    Public Property frmUnosInoRacun_UnosArtikalaUValuti As String
        Get
            Return _frmUnosInoRacun_UnosArtikalaUValuti
        End Get
        Set(ByVal value As String)
            _frmUnosInoRacun_UnosArtikalaUValuti = value
            NotifyPropertyChanged("frmUnosInoRacun_UnosArtikalaUValuti")
            NotifyPropertyChanged("frmUnosInoRacun_UnosArtikalaUValuti_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' The colon form of UnosArtikalaUValuti has no storage. Its setter does nothing.
    ''' </summary>
    Public Property frmUnosInoRacun_UnosArtikalaUValuti_Dvotocka As String
        Get
            Return (_frmUnosInoRacun_UnosArtikalaUValuti & " :")
        End Get
        Set(ByVal value As String)
            'ne diramo ništa
        End Set
    End Property

#End Region

#Region " frmUnosNarudzbe "

    ''' <summary>
    ''' This region holds a single base property and its colon companion. The base setter keeps both
    ''' refreshed.
    ''' </summary>
    Public Property frmUnosNarudzbe_Label5 As String
        Get
            Return _frmUnosNarudzbe_Label5
        End Get
        Set(ByVal value As String)
            _frmUnosNarudzbe_Label5 = value
            NotifyPropertyChanged("frmUnosNarudzbe_Label5")
            NotifyPropertyChanged("frmUnosNarudzbe_Label5_Dvotocka")
        End Set
    End Property

    ''' <summary>
    ''' The getter reads _frmUnosNarudzbe_Label5 and appends " :". Any write to this property is
    ''' discarded.
    ''' </summary>
    Public Property frmUnosNarudzbe_Label5_Dvotocka As String
        Get
            Return (_frmUnosNarudzbe_Label5 & " :")
        End Get
        Set(ByVal value As String)
            'ne diramo ništa
        End Set
    End Property

#End Region

#Region " frmUnosNarudzbenica "

    ''' <summary>
    ''' The region label differs from the frmUnosNarudzbenice_ prefix used by the members. Only the
    ''' property names matter to bindings. Of the fifteen stored properties here, only VrijediDana
    ''' has a colon companion.
    ''' </summary>
    Public Property frmUnosNarudzbenice_btnSpremi As String
        Get
            Return _frmUnosNarudzbenice_btnSpremi
        End Get
        Set(ByVal value As String)
            _frmUnosNarudzbenice_btnSpremi = value
            NotifyPropertyChanged("frmUnosNarudzbenice_btnSpremi")
        End Set
    End Property

    Public Property frmUnosNarudzbenice_chkUcitavanjeDobavljacJeNabavljac As String
        Get
            Return _frmUnosNarudzbenice_chkUcitavanjeDobavljacJeNabavljac
        End Get
        Set(ByVal value As String)
            _frmUnosNarudzbenice_chkUcitavanjeDobavljacJeNabavljac = value
            NotifyPropertyChanged("frmUnosNarudzbenice_chkUcitavanjeDobavljacJeNabavljac")
        End Set
    End Property

    ''' <summary>
    ''' The name is spelled Skladictu in both the property and the notification string. A binding
    ''' must use this exact spelling to find the property.
    ''' </summary>
    Public Property frmUnosNarudzbenice_KolicinaRobeNaSkladictuJeManjaIliJednaka As String
        Get
            Return _frmUnosNarudzbenice_KolicinaRobeNaSkladictuJeManjaIliJednaka
        End Get
        Set(ByVal value As String)
            _frmUnosNarudzbenice_KolicinaRobeNaSkladictuJeManjaIliJednaka = value
            NotifyPropertyChanged("frmUnosNarudzbenice_KolicinaRobeNaSkladictuJeManjaIliJednaka")
        End Set
    End Property

    Public Property frmUnosNarudzbenice_Label1 As String
        Get
            Return _frmUnosNarudzbenice_Label1
        End Get
        Set(ByVal value As String)
            _frmUnosNarudzbenice_Label1 = value
            NotifyPropertyChanged("frmUnosNarudzbenice_Label1")
        End Set
    End Property

    Public Property frmUnosNarudzbenice_lnkOdabirParametara As String
        Get
            Return _frmUnosNarudzbenice_lnkOdabirParametara
        End Get
        Set(ByVal value As String)
            _frmUnosNarudzbenice_lnkOdabirParametara = value
            NotifyPropertyChanged("frmUnosNarudzbenice_lnkOdabirParametara")
        End Set
    End Property

    ''' <summary>
    ''' This is a plain pass-through. It is independent of UcitajArtikle and UcitavanjeArtikala,
    ''' which have fields of their own.
    ''' </summary>
    Public Property frmUnosNarudzbenice_PopisArtikala As String
        Get
            Return _frmUnosNarudzbenice_PopisArtikala
        End Get
        Set(ByVal value As String)
            _frmUnosNarudzbenice_PopisArtikala = value
            NotifyPropertyChanged("frmUnosNarudzbenice_PopisArtikala")
        End Set
    End Property

    Public Property frmUnosNarudzbenice_PostoProdaneRobeURazdobljuOd As String
        Get
            Return _frmUnosNarudzbenice_PostoProdaneRobeURazdobljuOd
        End Get
        Set(ByVal value As String)
            _frmUnosNarudzbenice_PostoProdaneRobeURazdobljuOd = value
            NotifyPropertyChanged("frmUnosNarudzbenice_PostoProdaneRobeURazdobljuOd")
        End Set
    End Property

    ''' <summary>
    ''' The value is stored and returned as text. No numeric parsing or range check is applied,
    ''' whatever the name suggests.
    ''' </summary>
    Public Property frmUnosNarudzbenice_Postotak As String
        Get
            Return _frmUnosNarudzbenice_Postotak
        End Get
        Set(ByVal value As String)
            _frmUnosNarudzbenice_Postotak = value
            NotifyPropertyChanged("frmUnosNarudzbenice_Postotak")
        End Set
    End Property

    Public Property frmUnosNarudzbenice_TabText As String
        Get
            Return _frmUnosNarudzbenice_TabText
        End Get
        Set(ByVal value As String)
            _frmUnosNarudzbenice_TabText = value
            NotifyPropertyChanged("frmUnosNarudzbenice_TabText")
        End Set
    End Property

    ''' <summary>
    ''' Member order inside a class has no effect on binding. This property works the same way even
    ''' though it sits apart from the other checkbox property.
    ''' </summary>
    Public Property frmUnosNarudzbenice_chkUcitavanjeKolicinaNarudzbenica As String
        Get
            Return _frmUnosNarudzbenice_chkUcitavanjeKolicinaNarudzbenica
        End Get
        Set(ByVal value As String)
            _frmUnosNarudzbenice_chkUcitavanjeKolicinaNarudzbenica = value
            NotifyPropertyChanged("frmUnosNarudzbenice_chkUcitavanjeKolicinaNarudzbenica")
        End Set
    End Property

    Public Property frmUnosNarudzbenice_UcitajArtikle As String
        Get
            Return _frmUnosNarudzbenice_UcitajArtikle
        End Get
        Set(ByVal value As String)
            _frmUnosNarudzbenice_UcitajArtikle = value
            NotifyPropertyChanged("frmUnosNarudzbenice_UcitajArtikle")
        End Set
    End Property

    Public Property frmUnosNarudzbenice_UcitajRobuSamoPromet As String
        Get
            Return _frmUnosNarudzbenice_UcitajRobuSamoPromet
        End Get
        Set(ByVal value As String)
            _frmUnosNarudzbenice_UcitajRobuSamoPromet = value
            NotifyPropertyChanged("frmUnosNarudzbenice_UcitajRobuSamoPromet")
        End Set
    End Property

    Public Property frmUnosNarudzbenice_UcitajSvuRobuNaSkladistu As String
        Get
            Return _frmUnosNarudzbenice_UcitajSvuRobuNaSkladistu
        End Get
        Set(ByVal value As String)
            _frmUnosNarudzbenice_UcitajSvuRobuNaSkladistu = value
            NotifyPropertyChanged("frmUnosNarudzbenice_UcitajSvuRobuNaSkladistu")
        End Set
    End Property

    Public Property frmUnosNarudzbenice_UcitavanjeArtikala As String
        Get
            Return _frmUnosNarudzbenice_UcitavanjeArtikala
        End Get
        Set(ByVal value As String)
            _frmUnosNarudzbenice_UcitavanjeArtikala = value
            NotifyPropertyChanged("frmUnosNarudzbenice_UcitavanjeArtikala")
        End Set
    End Property

    ''' <summary>
    ''' This is the only property in this region whose setter raises two events, because
    ''' VrijediDana_Dvotocka reads the same field.
    ''' </summary>
    Public Property frmUnosNarudzbenice_VrijediDana As String
        Get
            Return _frmUnosNarudzbenice_VrijediDana
        End Get
        Set(ByVal value As String)
            _frmUnosNarudzbenice_VrijediDana = value
            NotifyPropertyChanged("frmUnosNarudzbenice_VrijediDana")
            NotifyPropertyChanged("frmUnosNarudzbenice_VrijediDana_Dvotocka")
        End Set
    End Property

    ''' <summary>
    ''' The getter returns the VrijediDana field plus " :". For example, "5" gives "5 :". Writing to
    ''' this property is ignored.
    ''' </summary>
    Public Property frmUnosNarudzbenice_VrijediDana_Dvotocka As String
        Get
            Return (_frmUnosNarudzbenice_VrijediDana & " :")
        End Get
        Set(ByVal value As String)
            'ne diramo ništa
        End Set
    End Property

#End Region

#Region " frmUnosPartner "

    ''' <summary>
    ''' The three properties in this region are plain pass-throughs. Each setter raises exactly one
    ''' event with its own name.
    ''' </summary>
    Public Property frmUnosPartner_Text As String
        Get
            Return _frmUnosPartner_Text
        End Get
        Set(ByVal value As String)
            _frmUnosPartner_Text = value
            NotifyPropertyChanged("frmUnosPartner_Text")
        End Set
    End Property

    Public Property frmUnosPartner_DodatniPodatak As String
        Get
            Return _frmUnosPartner_DodatniPodatak
        End Get
        Set(ByVal value As String)
            _frmUnosPartner_DodatniPodatak = value
            NotifyPropertyChanged("frmUnosPartner_DodatniPodatak")
        End Set
    End Property

    Public Property frmUnosPartner_Sjediste As String
        Get
            Return _frmUnosPartner_Sjediste
        End Get
        Set(ByVal value As String)
            _frmUnosPartner_Sjediste = value
            NotifyPropertyChanged("frmUnosPartner_Sjediste")
        End Set
    End Property

#End Region


    ''' <summary>
    ''' These two properties lie outside any region but behave like the rest: store, then notify.
    ''' </summary>
    Public Property frmUnosPonude_chkPeriodicnaPonuda As String
        Get
            Return _frmUnosPonude_chkPeriodicnaPonuda
        End Get
        Set(ByVal value As String)
            _frmUnosPonude_chkPeriodicnaPonuda = value
            NotifyPropertyChanged("frmUnosPonude_chkPeriodicnaPonuda")
        End Set
    End Property

    Public Property frmUnosPonude_TabText As String
        Get
            Return _frmUnosPonude_TabText
        End Get
        Set(ByVal value As String)
            _frmUnosPonude_TabText = value
            NotifyPropertyChanged("frmUnosPonude_TabText")
        End Set
    End Property

#Region " frmUnosPovratnice "

    ''' <summary>
    ''' BrojPovratnice is the only property in this region with a colon companion. Its setter
    ''' therefore raises two events.
    ''' </summary>
    Public Property frmUnosPovratnice_BrojPovratnice As String
        Get
            Return _frmUnosPovratnice_BrojPovratnice
        End Get
        Set(ByVal value As String)
            _frmUnosPovratnice_BrojPovratnice = value
            NotifyPropertyChanged("frmUnosPovratnice_BrojPovratnice")
            NotifyPropertyChanged("frmUnosPovratnice_BrojPovratnice_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' The value is computed on each read from _frmUnosPovratnice_BrojPovratnice. The setter is a
    ''' no-op.
    ''' </summary>
    Public Property frmUnosPovratnice_BrojPovratnice_Dvotocka As String
        Get
            Return (_frmUnosPovratnice_BrojPovratnice & " :")
        End Get
        Set(ByVal value As String)
            'ne diramo ništa
        End Set
    End Property

    Public Property frmUnosPovratnice_btnSpremi As String
        Get
            Return _frmUnosPovratnice_btnSpremi
        End Get
        Set(ByVal value As String)
            _frmUnosPovratnice_btnSpremi = value
            NotifyPropertyChanged("frmUnosPovratnice_btnSpremi")
        End Set
    End Property

    ''' <summary>
    ''' The property holds plain text with no formatting applied, so whatever is assigned is shown
    ''' verbatim by any bound control.
    ''' </summary>
    Public Property frmUnosPovratnice_colNabCijena As String
        Get
            Return _frmUnosPovratnice_colNabCijena
        End Get
        Set(ByVal value As String)
            _frmUnosPovratnice_colNabCijena = value
            NotifyPropertyChanged("frmUnosPovratnice_colNabCijena")
        End Set
    End Property

#End Region

    ''' <summary>
    ''' This is a separate field from frmUnosPovratniceKupcu_TabText and
    ''' frmUnosPovratnice_BrojPovratnice. Each TabText must be assigned individually.
    ''' </summary>
    Public Property frmUnosPovratniceDobavljacu_TabText As String
        Get
            Return _frmUnosPovratniceDobavljacu_TabText
        End Get
        Set(ByVal value As String)
            _frmUnosPovratniceDobavljacu_TabText = value
            NotifyPropertyChanged("frmUnosPovratniceDobavljacu_TabText")
        End Set
    End Property

#Region " frmUnosPovratniceKupcu "

    ''' <summary>
    ''' Of the five stored properties in this region, only NaTemeljuDokumenta has a colon companion.
    ''' The rest raise one event each.
    ''' </summary>
    Public Property frmUnosPovratniceKupcu_chkGenerirajPovratniceDobavljacu As String
        Get
            Return _frmUnosPovratniceKupcu_chkGenerirajPovratniceDobavljacu
        End Get
        Set(ByVal value As String)
            _frmUnosPovratniceKupcu_chkGenerirajPovratniceDobavljacu = value
            NotifyPropertyChanged("frmUnosPovratniceKupcu_chkGenerirajPovratniceDobavljacu")
        End Set
    End Property

    Public Property frmUnosPovratniceKupcu_colChkPovrat As String
        Get
            Return _frmUnosPovratniceKupcu_colChkPovrat
        End Get
        Set(ByVal value As String)
            _frmUnosPovratniceKupcu_colChkPovrat = value
            NotifyPropertyChanged("frmUnosPovratniceKupcu_colChkPovrat")
        End Set
    End Property

    Public Property frmUnosPovratniceKupcu_Label3 As String
        Get
            Return _frmUnosPovratniceKupcu_Label3
        End Get
        Set(ByVal value As String)
            _frmUnosPovratniceKupcu_Label3 = value
            NotifyPropertyChanged("frmUnosPovratniceKupcu_Label3")
        End Set
    End Property

    ''' <summary>
    ''' Both events are raised after the single field write, so bindings to the plain form and to
    ''' the colon form see the same text.
    ''' </summary>
    Public Property frmUnosPovratniceKupcu_NaTemeljuDokumenta As String
        Get
            Return _frmUnosPovratniceKupcu_NaTemeljuDokumenta
        End Get
        Set(ByVal value As String)
            _frmUnosPovratniceKupcu_NaTemeljuDokumenta = value
            NotifyPropertyChanged("frmUnosPovratniceKupcu_NaTemeljuDokumenta")
            NotifyPropertyChanged("frmUnosPovratniceKupcu_NaTemeljuDokumenta_Dvotocka")
        End Set
    End Property

    ''' <summary>
    ''' The getter appends " :" to the NaTemeljuDokumenta field. For example, "Doc" becomes "Doc :".
    ''' </summary>
    Public Property frmUnosPovratniceKupcu_NaTemeljuDokumenta_Dvotocka As String
        Get
            Return (_frmUnosPovratniceKupcu_NaTemeljuDokumenta & " :")
        End Get
        Set(ByVal value As String)
            'ne diramo ništa
        End Set
    End Property

    Public Property frmUnosPovratniceKupcu_TabText As String
        Get
            Return _frmUnosPovratniceKupcu_TabText
        End Get
        Set(ByVal value As String)
            _frmUnosPovratniceKupcu_TabText = value
            NotifyPropertyChanged("frmUnosPovratniceKupcu_TabText")
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Of the six frmUnosProdajaRate_ stored properties, IzradaRata and Uvecanje have colon
    ''' companions, and their setters raise two events. The other four raise one.
    ''' </summary>
    Public Property frmUnosProdajaRate_btnSpremi As String
        Get
            Return _frmUnosProdajaRate_btnSpremi
        End Get
        Set(ByVal value As String)
            _frmUnosProdajaRate_btnSpremi = value
            NotifyPropertyChanged("frmUnosProdajaRate_btnSpremi")
        End Set
    End Property

    Public Property frmUnosProdajaRate_DatumPocetak As String
        Get
            Return _frmUnosProdajaRate_DatumPocetak
        End Get
        Set(ByVal value As String)
            _frmUnosProdajaRate_DatumPocetak = value
            NotifyPropertyChanged("frmUnosProdajaRate_DatumPocetak")
        End Set
    End Property

    Public Property frmUnosProdajaRate_IzradaRata As String
        Get
            Return _frmUnosProdajaRate_IzradaRata
        End Get
        Set(ByVal value As String)
            _frmUnosProdajaRate_IzradaRata = value
            NotifyPropertyChanged("frmUnosProdajaRate_IzradaRata")
            NotifyPropertyChanged("frmUnosProdajaRate_IzradaRata_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' The IzradaRata colon form has no field. It tracks the base property on every read, and
    ''' writes to it are ignored.
    ''' </summary>
    Public Property frmUnosProdajaRate_IzradaRata_Dvotocka As String
        Get
            Return (_frmUnosProdajaRate_IzradaRata & " :")
        End Get
        Set(ByVal value As String)
            'ne diramo ništa
        End Set
    End Property

    Public Property frmUnosProdajaRate_Label6 As String
        Get
            Return _frmUnosProdajaRate_Label6
        End Get
        Set(ByVal value As String)
            _frmUnosProdajaRate_Label6 = value
            NotifyPropertyChanged("frmUnosProdajaRate_Label6")
        End Set
    End Property

    Public Property frmUnosProdajaRate_RateDefiniranjePravila As String
        Get
            Return _frmUnosProdajaRate_RateDefiniranjePravila
        End Get
        Set(ByVal value As String)
            _frmUnosProdajaRate_RateDefiniranjePravila = value
            NotifyPropertyChanged("frmUnosProdajaRate_RateDefiniranjePravila")
        End Set
    End Property

    Public Property frmUnosProdajaRate_Uvecanje As String
        Get
            Return _frmUnosProdajaRate_Uvecanje
        End Get
        Set(ByVal value As String)
            _frmUnosProdajaRate_Uvecanje = value
            NotifyPropertyChanged("frmUnosProdajaRate_Uvecanje")
            NotifyPropertyChanged("frmUnosProdajaRate_Uvecanje_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' The getter reads _frmUnosProdajaRate_Uvecanje plus " :". It is kept current only because the
    ''' Uvecanje setter also notifies this name.
    ''' </summary>
    Public Property frmUnosProdajaRate_Uvecanje_Dvotocka As String
        Get
            Return (_frmUnosProdajaRate_Uvecanje & " :")
        End Get
        Set(ByVal value As String)
            'ne diramo ništa
        End Set
    End Property

    Public Property frmUnosRacuna_btnSpremi As String
        Get
            Return _frmUnosRacuna_btnSpremi
        End Get
        Set(ByVal value As String)
            _frmUnosRacuna_btnSpremi = value
            NotifyPropertyChanged("frmUnosRacuna_btnSpremi")
        End Set
    End Property

    ''' <summary>
    ''' Setting this property refreshes both lbBroj bindings, because frmUnosRacuna_lbBroj_Dvotocka
    ''' derives from the same field.
    ''' </summary>
    Public Property frmUnosRacuna_lbBroj As String
        Get
            Return _frmUnosRacuna_lbBroj
        End Get
        Set(ByVal value As String)
            _frmUnosRacuna_lbBroj = value
            NotifyPropertyChanged("frmUnosRacuna_lbBroj")
            NotifyPropertyChanged("frmUnosRacuna_lbBroj_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' The value is derived on each read. For example, "Broj" gives "Broj :", and an unset field
    ''' gives " :".
    ''' </summary>
    Public Property frmUnosRacuna_lbBroj_Dvotocka As String
        Get
            Return (_frmUnosRacuna_lbBroj & " :")
        End Get
        Set(ByVal value As String)
            'ne diramo ništa
        End Set
    End Property

    Public Property frmUnosRacuna_TabText As String
        Get
            Return _frmUnosRacuna_TabText
        End Get
        Set(ByVal value As String)
            _frmUnosRacuna_TabText = value
            NotifyPropertyChanged("frmUnosRacuna_TabText")
        End Set
    End Property

    ''' <summary>
    ''' The four frmUnosSkladista_ properties are independent pass-throughs with no colon forms.
    ''' </summary>
    Public Property frmUnosSkladista_WinTextGrupaPartnera As String
        Get
            Return _frmUnosSkladista_WinTextGrupaPartnera
        End Get
        Set(ByVal value As String)
            _frmUnosSkladista_WinTextGrupaPartnera = value
            NotifyPropertyChanged("frmUnosSkladista_WinTextGrupaPartnera")
        End Set
    End Property

    Public Property frmUnosSkladista_WinTextSkladiste As String
        Get
            Return _frmUnosSkladista_WinTextSkladiste
        End Get
        Set(ByVal value As String)
            _frmUnosSkladista_WinTextSkladiste = value
            NotifyPropertyChanged("frmUnosSkladista_WinTextSkladiste")
        End Set
    End Property

    Public Property frmUnosSkladista_Label1 As String
        Get
            Return _frmUnosSkladista_Label1
        End Get
        Set(ByVal value As String)
            _frmUnosSkladista_Label1 = value
            NotifyPropertyChanged("frmUnosSkladista_Label1")
        End Set
    End Property

    Public Property frmUnosSkladista_Label2 As String
        Get
            Return _frmUnosSkladista_Label2
        End Get
        Set(ByVal value As String)
            _frmUnosSkladista_Label2 = value
            NotifyPropertyChanged("frmUnosSkladista_Label2")
        End Set
    End Property

    ''' <summary>
    ''' This base property has a companion. Its setter announces both names, so both bindings
    ''' re-read the shared field.
    ''' </summary>
    Public Property frmUnosUlazniRacun_DobavljacBrojRacun As String
        Get
            Return _frmUnosUlazniRacun_DobavljacBrojRacun
        End Get
        Set(ByVal value As String)
            _frmUnosUlazniRacun_DobavljacBrojRacun = value
            NotifyPropertyChanged("frmUnosUlazniRacun_DobavljacBrojRacun")
            NotifyPropertyChanged("frmUnosUlazniRacun_DobavljacBrojRacun_Dvotocka")
        End Set
    End Property

    ''' <summary>
    ''' The getter returns the DobavljacBrojRacun field plus " :". Writes to this property are
    ''' dropped.
    ''' </summary>
    Public Property frmUnosUlazniRacun_DobavljacBrojRacun_Dvotocka As String
        Get
            Return (_frmUnosUlazniRacun_DobavljacBrojRacun & " :")
        End Get
        Set(ByVal value As String)
            'ne diramo ništa
        End Set
    End Property

    Public Property frmUnosUlazniRacun_TabText As String
        Get
            Return _frmUnosUlazniRacun_TabText
        End Get
        Set(ByVal value As String)
            _frmUnosUlazniRacun_TabText = value
            NotifyPropertyChanged("frmUnosUlazniRacun_TabText")
        End Set
    End Property

    ''' <summary>
    ''' This property is distinct from frmUnosUlazniRacun_TabText above, with its own field and
    ''' notification name. Setting one does not update bindings on the other.
    ''' </summary>
    Public Property frmUnosUlaznogRacuna_TabText As String
        Get
            Return _frmUnosUlaznogRacuna_TabText
        End Get
        Set(ByVal value As String)
            _frmUnosUlaznogRacuna_TabText = value
            NotifyPropertyChanged("frmUnosUlaznogRacuna_TabText")
        End Set
    End Property

    ''' <summary>
    ''' The UPLATA and ISPLATA properties hold separate text, so each needs its own assignment to
    ''' update its bindings.
    ''' </summary>
    Public Property frmUnosUplata_ISPLATA As String
        Get
            Return _frmUnosUplata_ISPLATA
        End Get
        Set(ByVal value As String)
            _frmUnosUplata_ISPLATA = value
            NotifyPropertyChanged("frmUnosUplata_ISPLATA")
        End Set
    End Property

    Public Property frmUnosUplata_Label4 As String
        Get
            Return _frmUnosUplata_Label4
        End Get
        Set(ByVal value As String)
            _frmUnosUplata_Label4 = value
            NotifyPropertyChanged("frmUnosUplata_Label4")
        End Set
    End Property

    Public Property frmUnosUplata_UPLATA As String
        Get
            Return _frmUnosUplata_UPLATA
        End Get
        Set(ByVal value As String)
            _frmUnosUplata_UPLATA = value
            NotifyPropertyChanged("frmUnosUplata_UPLATA")
        End Set
    End Property

    Public Property frmUnosUsluga_NovaSifra As String
        Get
            Return _frmUnosUsluga_NovaSifra
        End Get
        Set(ByVal value As String)
            _frmUnosUsluga_NovaSifra = value
            NotifyPropertyChanged("frmUnosUsluga_NovaSifra")
        End Set
    End Property

    ''' <summary>
    ''' These two are plain stored properties. Neither has a colon companion.
    ''' </summary>
    Public Property frmUnosValute_btnSpremi As String
        Get
            Return _frmUnosValute_btnSpremi
        End Get
        Set(ByVal value As String)
            _frmUnosValute_btnSpremi = value
            NotifyPropertyChanged("frmUnosValute_btnSpremi")
        End Set
    End Property

    Public Property frmUnosValute_SifraValute As String
        Get
            Return _frmUnosValute_SifraValute
        End Get
        Set(ByVal value As String)
            _frmUnosValute_SifraValute = value
            NotifyPropertyChanged("frmUnosValute_SifraValute")
        End Set
    End Property


#Region " frmUnosZiro "

    ''' <summary>
    ''' Both properties in this region come paired with a _Dvotocka form, so each setter raises two
    ''' events.
    ''' </summary>
    Public Property frmUnosZiro_lbBrojRacuna As String
        Get
            Return _frmUnosZiro_lbBrojRacuna
        End Get
        Set(ByVal value As String)
            _frmUnosZiro_lbBrojRacuna = value
            NotifyPropertyChanged("frmUnosZiro_lbBrojRacuna")
            NotifyPropertyChanged("frmUnosZiro_lbBrojRacuna_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' The getter returns the lbBrojRacuna field plus " :". Assigning to this property does
    ''' nothing.
    ''' </summary>
    Public Property frmUnosZiro_lbBrojRacuna_Dvotocka As String
        Get
            Return (_frmUnosZiro_lbBrojRacuna & " :")
        End Get
        Set(ByVal value As String)
            'ne diramo ništa
        End Set
    End Property

    Public Property frmUnosZiro_PocetnoStanje As String
        Get
            Return _frmUnosZiro_PocetnoStanje
        End Get
        Set(ByVal value As String)
            _frmUnosZiro_PocetnoStanje = value
            NotifyPropertyChanged("frmUnosZiro_PocetnoStanje")
            NotifyPropertyChanged("frmUnosZiro_PocetnoStanje_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' The colon form of PocetnoStanje is recomputed on each read. For example, "Start" becomes
    ''' "Start :". It depends on the PocetnoStanje setter to announce every change.
    ''' </summary>
    Public Property frmUnosZiro_PocetnoStanje_Dvotocka As String
        Get
            Return (_frmUnosZiro_PocetnoStanje & " :")
        End Get
        Set(ByVal value As String)
            'ne diramo ništa
        End Set
    End Property

#End Region

End Class
