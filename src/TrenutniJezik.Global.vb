Imports System.Data.SQLite
Imports System.ComponentModel

Partial Public Class TrenutniJezik
    Implements INotifyPropertyChanged, IDisposable

    ''' <summary>
    ''' Every label follows one pattern: a private field, a getter returning it, and a setter that
    ''' stores the value and then calls NotifyPropertyChanged with the property's exact name as a
    ''' string literal. Bindings match on that name, so renaming a property without renaming its
    ''' literal leaves bound screens showing stale text. The setter has no equality check, so
    ''' assigning identical text still raises a notification.
    ''' </summary>
    Public Property Global_NijeBitno() As String
        Get
            Return Me._Global_NijeBitno
        End Get
        Set(value As String)
            ' The field is stored before the notification is raised, so any handler that reads the
            ' property back during the change already sees the new text.
            Me._Global_NijeBitno = value
            Me.NotifyPropertyChanged("Global_NijeBitno")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. The setter raises only its own name, so any property that later builds text
    ''' from _Global_NoviKupac needs its own NotifyPropertyChanged call added to this setter.
    ''' </summary>
    Public Property Global_NoviKupac() As String
        Get
            ' Returns the stored text exactly as assigned, with no trimming, casing or fallback,
            ' so bindings show whatever was last written to the field.
            Return Me._Global_NoviKupac
        End Get
        Set(value As String)
            Me._Global_NoviKupac = value
            Me.NotifyPropertyChanged("Global_NoviKupac")
        End Set
    End Property
    ''' <summary>
    ''' Same store-then-notify shape as Global_NoviKupac. It has its own field, so assigning one of
    ''' the two "Novi" labels raises nothing for the other.
    ''' </summary>
    Public Property Global_NoviPartner() As String
        Get
            Return Me._Global_NoviPartner
        End Get
        Set(value As String)
            Me._Global_NoviPartner = value
            Me.NotifyPropertyChanged("Global_NoviPartner")
        End Set
    End Property
    ''' <summary>
    ''' Base label for Global_NoviPorez_Dvotocka. It is separate from Global_Porez and
    ''' Global_TrenutniPorez, and each of those keeps its own field and notifications.
    ''' </summary>
    Public Property Global_NoviPorez() As String
        Get
            Return Me._Global_NoviPorez
        End Get
        Set(value As String)
            Me._Global_NoviPorez = value
            Me.NotifyPropertyChanged("Global_NoviPorez")
            ' The _Dvotocka label has no field of its own and is computed from _Global_NoviPorez
            ' on every read. The base setter therefore has to announce it too, or screens bound to
            ' it keep the previous text.
            Me.NotifyPropertyChanged("Global_NoviPorez_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' Appends a space and a colon to the base label; for example, "Novi porez" gives "Novi porez
    ''' :". The empty setter discards anything assigned, so change the text through
    ''' Global_NoviPorez.
    ''' </summary>
    Public Property Global_NoviPorez_Dvotocka() As String
        Get
            ' VB's & treats Nothing as an empty string, so before the base label is set this
            ' returns " :" rather than failing.
            Return Me._Global_NoviPorez & " :"
        End Get
        Set(value As String)
        End Set
    End Property
    ''' <summary>
    ''' Base of Global_Od_Dvotocka. Assigning "Od" makes this label read "Od" and the colon variant
    ''' read "Od :", and both bindings hear about it from this one assignment.
    ''' </summary>
    Public Property Global_Od() As String
        Get
            Return Me._Global_Od
        End Get
        Set(value As String)
            Me._Global_Od = value
            Me.NotifyPropertyChanged("Global_Od")
            ' The colon variant reads _Global_Od directly, so it is announced together with the
            ' base label.
            Me.NotifyPropertyChanged("Global_Od_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' The empty setter makes this label read-only in practice. A two-way binding that writes to it
    ''' changes nothing, and the text can only move through Global_Od.
    ''' </summary>
    Public Property Global_Od_Dvotocka() As String
        Get
            Return Me._Global_Od & " :"
        End Get
        Set(value As String)
        End Set
    End Property
    ''' <summary>
    ''' Plain label with no derived variant. Global_OdgodaDana and Global_OdgodaPlacanja share the
    ''' prefix but keep their own fields, so setting this one refreshes neither.
    ''' </summary>
    Public Property Global_Odgoda() As String
        Get
            Return Me._Global_Odgoda
        End Get
        Set(value As String)
            Me._Global_Odgoda = value
            Me.NotifyPropertyChanged("Global_Odgoda")
        End Set
    End Property
    ''' <summary>
    ''' Independent of Global_Odgoda. Assigning either raises only that label's own name.
    ''' </summary>
    Public Property Global_OdgodaDana() As String
        Get
            Return Me._Global_OdgodaDana
        End Get
        Set(value As String)
            Me._Global_OdgodaDana = value
            Me.NotifyPropertyChanged("Global_OdgodaDana")
        End Set
    End Property
    ''' <summary>
    ''' Setting "Abc" here raises two names. After that, Global_OdgodaPlacanja_Dvotocka reads "Abc
    ''' :".
    ''' </summary>
    Public Property Global_OdgodaPlacanja() As String
        Get
            Return Me._Global_OdgodaPlacanja
        End Get
        Set(value As String)
            Me._Global_OdgodaPlacanja = value
            Me.NotifyPropertyChanged("Global_OdgodaPlacanja")
            ' Keeps Global_OdgodaPlacanja_Dvotocka in step with the base text it is built from.
            Me.NotifyPropertyChanged("Global_OdgodaPlacanja_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' The value given to the setter is dropped. To change this text, assign Global_OdgodaPlacanja,
    ''' whose setter also raises this name.
    ''' </summary>
    Public Property Global_OdgodaPlacanja_Dvotocka() As String
        Get
            Return Me._Global_OdgodaPlacanja & " :"
        End Get
        Set(value As String)
        End Set
    End Property
    ''' <summary>
    ''' Source of two labels: this one and Global_OdobreniRabat_Dvotocka. Its field is separate from
    ''' _Global_Rabat, so the discount labels further down are not refreshed from here.
    ''' </summary>
    Public Property Global_OdobreniRabat() As String
        Get
            Return Me._Global_OdobreniRabat
        End Get
        Set(value As String)
            Me._Global_OdobreniRabat = value
            Me.NotifyPropertyChanged("Global_OdobreniRabat")
            ' Keeps the colon variant of the approved-discount label in step with its base field.
            Me.NotifyPropertyChanged("Global_OdobreniRabat_Dvotocka")
        End Set
    End Property
    Public Property Global_OdobreniRabat_Dvotocka() As String
        Get
            ' The text is joined on every read and never cached, so the result always matches
            ' whatever _Global_OdobreniRabat holds at that moment.
            Return Me._Global_OdobreniRabat & " :"
        End Get
        Set(value As String)
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised when it changes.
    ''' </summary>
    Public Property Global_Odustani() As String
        Get
            Return Me._Global_Odustani
        End Get
        Set(value As String)
            Me._Global_Odustani = value
            Me.NotifyPropertyChanged("Global_Odustani")
        End Set
    End Property
    ''' <summary>
    ''' Base of Global_OIB_Dvotocka. Both names are raised together, so a screen bound to either one
    ''' updates after a single assignment.
    ''' </summary>
    Public Property Global_OIB() As String
        Get
            Return Me._Global_OIB
        End Get
        Set(value As String)
            Me._Global_OIB = value
            Me.NotifyPropertyChanged("Global_OIB")
            ' Global_OIB_Dvotocka is derived from this same field, so it is re-announced here.
            Me.NotifyPropertyChanged("Global_OIB_Dvotocka")
        End Set
    End Property
    Public Property Global_OIB_Dvotocka() As String
        Get
            ' For example, "OIB" gives "OIB :". The colon is always preceded by one space, which
            ' comes from the literal and not from the stored text.
            Return Me._Global_OIB & " :"
        End Get
        Set(value As String)
        End Set
    End Property
    ''' <summary>
    ''' Plain label with its own field. Assigning it raises only Global_OpcijePopisa.
    ''' </summary>
    Public Property Global_OpcijePopisa() As String
        Get
            Return Me._Global_OpcijePopisa
        End Get
        Set(value As String)
            Me._Global_OpcijePopisa = value
            Me.NotifyPropertyChanged("Global_OpcijePopisa")
        End Set
    End Property
    ''' <summary>
    ''' Global_Opis and Global_OpisGreske keep separate fields. Changing the description label does
    ''' not refresh the error-description label.
    ''' </summary>
    Public Property Global_Opis() As String
        Get
            Return Me._Global_Opis
        End Get
        Set(value As String)
            Me._Global_Opis = value
            Me.NotifyPropertyChanged("Global_Opis")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. The setter announces only this exact name.
    ''' </summary>
    Public Property Global_OpisGreske() As String
        Get
            Return Me._Global_OpisGreske
        End Get
        Set(value As String)
            Me._Global_OpisGreske = value
            Me.NotifyPropertyChanged("Global_OpisGreske")
        End Set
    End Property
    ''' <summary>
    ''' Separate from Global_OvisniTroskovi even though the names overlap. Setting this label leaves
    ''' the costs label and its colon variant untouched.
    ''' </summary>
    Public Property Global_Ovisni() As String
        Get
            Return Me._Global_Ovisni
        End Get
        Set(value As String)
            Me._Global_Ovisni = value
            Me.NotifyPropertyChanged("Global_Ovisni")
        End Set
    End Property
    ''' <summary>
    ''' Base for Global_OvisniTroskovi_Dvotocka. The stored text feeds both names.
    ''' </summary>
    Public Property Global_OvisniTroskovi() As String
        Get
            Return Me._Global_OvisniTroskovi
        End Get
        Set(value As String)
            Me._Global_OvisniTroskovi = value
            Me.NotifyPropertyChanged("Global_OvisniTroskovi")
            ' Keeps the colon variant in step with _Global_OvisniTroskovi.
            Me.NotifyPropertyChanged("Global_OvisniTroskovi_Dvotocka")
        End Set
    End Property
    Public Property Global_OvisniTroskovi_Dvotocka() As String
        Get
            ' For example, "Abc" gives "Abc :". The setter below ignores its value, so assign
            ' Global_OvisniTroskovi to change it.
            Return Me._Global_OvisniTroskovi & " :"
        End Get
        Set(value As String)
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is announced.
    ''' </summary>
    Public Property Global_OznaciSve() As String
        Get
            Return Me._Global_OznaciSve
        End Get
        Set(value As String)
            Me._Global_OznaciSve = value
            Me.NotifyPropertyChanged("Global_OznaciSve")
        End Set
    End Property
    ''' <summary>
    ''' The three panel labels that follow each have their own field and notification. None is
    ''' computed from another, so each one has to be assigned separately.
    ''' </summary>
    Public Property Global_PanelAutoZatvaranje() As String
        Get
            Return Me._Global_PanelAutoZatvaranje
        End Get
        Set(value As String)
            Me._Global_PanelAutoZatvaranje = value
            Me.NotifyPropertyChanged("Global_PanelAutoZatvaranje")
        End Set
    End Property
    ''' <summary>
    ''' Plain panel label. It is independent of Global_PanelOtvoriSve.
    ''' </summary>
    Public Property Global_PanelZatvoriSve() As String
        Get
            Return Me._Global_PanelZatvoriSve
        End Get
        Set(value As String)
            Me._Global_PanelZatvoriSve = value
            Me.NotifyPropertyChanged("Global_PanelZatvoriSve")
        End Set
    End Property
    ''' <summary>
    ''' Plain panel label. It is independent of Global_PanelZatvoriSve.
    ''' </summary>
    Public Property Global_PanelOtvoriSve() As String
        Get
            Return Me._Global_PanelOtvoriSve
        End Get
        Set(value As String)
            Me._Global_PanelOtvoriSve = value
            Me.NotifyPropertyChanged("Global_PanelOtvoriSve")
        End Set
    End Property
    ''' <summary>
    ''' Base of Global_Partner_Dvotocka. Global_NoviPartner and Global_PartnerBroj have their own
    ''' fields and are not refreshed by this setter.
    ''' </summary>
    Public Property Global_Partner() As String
        Get
            Return Me._Global_Partner
        End Get
        Set(value As String)
            Me._Global_Partner = value
            Me.NotifyPropertyChanged("Global_Partner")
            ' The colon variant is built from _Global_Partner on each read, so it is re-announced
            ' with the base.
            Me.NotifyPropertyChanged("Global_Partner_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' Unlike most colon variants, assigning here still raises this name. Writing any value, even
    ''' Nothing, prompts bindings to recompute the text from _Global_Partner.
    ''' </summary>
    Public Property Global_Partner_Dvotocka() As String
        Get
            Return Me._Global_Partner & " :"
        End Get
        Set(value As String)
            ' Assigning here stores nothing. It only re-announces this label, so bindings re-read
            ' the text derived from _Global_Partner.
            Me.NotifyPropertyChanged("Global_Partner_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' Has its own field, so changing Global_Partner leaves this label and its bindings as they
    ''' were.
    ''' </summary>
    Public Property Global_PartnerBroj() As String
        Get
            Return Me._Global_PartnerBroj
        End Get
        Set(value As String)
            Me._Global_PartnerBroj = value
            Me.NotifyPropertyChanged("Global_PartnerBroj")
        End Set
    End Property
    ''' <summary>
    ''' Plain label, separate from Global_WordDokument. Each document-type label is set on its own.
    ''' </summary>
    Public Property Global_PDFDokument() As String
        Get
            Return Me._Global_PDFDokument
        End Get
        Set(value As String)
            Me._Global_PDFDokument = value
            Me.NotifyPropertyChanged("Global_PDFDokument")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property Global_Period() As String
        Get
            Return Me._Global_Period
        End Get
        Set(value As String)
            Me._Global_Period = value
            Me.NotifyPropertyChanged("Global_Period")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property Global_Placeno() As String
        Get
            Return Me._Global_Placeno
        End Get
        Set(value As String)
            Me._Global_Placeno = value
            Me.NotifyPropertyChanged("Global_Placeno")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property Global_PopisNormativa() As String
        Get
            Return Me._Global_PopisNormativa
        End Get
        Set(value As String)
            Me._Global_PopisNormativa = value
            Me.NotifyPropertyChanged("Global_PopisNormativa")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property Global_Popuni() As String
        Get
            Return Me._Global_Popuni
        End Get
        Set(value As String)
            Me._Global_Popuni = value
            Me.NotifyPropertyChanged("Global_Popuni")
        End Set
    End Property
    ''' <summary>
    ''' Global_Porez, Global_PorezIznos, Global_PoreznaStopa, Global_PoreznaTarifa and
    ''' Global_NoviPorez each store separate text. A change to one refreshes only its own names and
    ''' its own colon variant.
    ''' </summary>
    Public Property Global_Porez() As String
        Get
            Return Me._Global_Porez
        End Get
        Set(value As String)
            Me._Global_Porez = value
            Me.NotifyPropertyChanged("Global_Porez")
            ' The colon variant is derived from _Global_Porez and has to be refreshed whenever the
            ' base changes.
            Me.NotifyPropertyChanged("Global_Porez_Dvotocka")
        End Set
    End Property
    Public Property Global_Porez_Dvotocka() As String
        Get
            ' For example, "Porez" gives "Porez :". The colon variant has no storage, so the empty
            ' setter cannot make it disagree with the base.
            Return Me._Global_Porez & " :"
        End Get
        Set(value As String)
        End Set
    End Property
    ''' <summary>
    ''' Base of Global_PorezIznos_Dvotocka. Both names are raised after the field is written.
    ''' </summary>
    Public Property Global_PorezIznos() As String
        Get
            Return Me._Global_PorezIznos
        End Get
        Set(value As String)
            Me._Global_PorezIznos = value
            Me.NotifyPropertyChanged("Global_PorezIznos")
            ' Keeps Global_PorezIznos_Dvotocka in step with its base field.
            Me.NotifyPropertyChanged("Global_PorezIznos_Dvotocka")
        End Set
    End Property
    Public Property Global_PorezIznos_Dvotocka() As String
        Get
            ' Joined on each read from _Global_PorezIznos. An assignment to this property is
            ' dropped by its empty setter.
            Return Me._Global_PorezIznos & " :"
        End Get
        Set(value As String)
        End Set
    End Property
    ''' <summary>
    ''' Base of Global_PoreznaStopa_Dvotocka. It is kept apart from Global_PromjenaPorezneStope,
    ''' which has its own field.
    ''' </summary>
    Public Property Global_PoreznaStopa() As String
        Get
            Return Me._Global_PoreznaStopa
        End Get
        Set(value As String)
            Me._Global_PoreznaStopa = value
            Me.NotifyPropertyChanged("Global_PoreznaStopa")
            ' Keeps Global_PoreznaStopa_Dvotocka in step with its base field.
            Me.NotifyPropertyChanged("Global_PoreznaStopa_Dvotocka")
        End Set
    End Property
    Public Property Global_PoreznaStopa_Dvotocka() As String
        Get
            ' For example, "Abc" gives "Abc :". To change this label, assign Global_PoreznaStopa.
            Return Me._Global_PoreznaStopa & " :"
        End Get
        Set(value As String)
        End Set
    End Property
    ''' <summary>
    ''' Plain label with no colon variant. It is separate from Global_PoreznaTarifaProdaja.
    ''' </summary>
    Public Property Global_PoreznaTarifa() As String
        Get
            Return Me._Global_PoreznaTarifa
        End Get
        Set(value As String)
            Me._Global_PoreznaTarifa = value
            Me.NotifyPropertyChanged("Global_PoreznaTarifa")
        End Set
    End Property
    ''' <summary>
    ''' Has no derived variant, so only this name is raised. Assigning Global_PoreznaTarifa does not
    ''' refresh it.
    ''' </summary>
    Public Property Global_PoreznaTarifaProdaja() As String
        Get
            Return Me._Global_PoreznaTarifaProdaja
        End Get
        Set(value As String)
            Me._Global_PoreznaTarifaProdaja = value
            Me.NotifyPropertyChanged("Global_PoreznaTarifaProdaja")
        End Set
    End Property
    ''' <summary>
    ''' Base of Global_Posta_Dvotocka. The field and both notifications are kept together in this
    ''' setter.
    ''' </summary>
    Public Property Global_Posta() As String
        Get
            Return Me._Global_Posta
        End Get
        Set(value As String)
            Me._Global_Posta = value
            Me.NotifyPropertyChanged("Global_Posta")
            ' Keeps Global_Posta_Dvotocka in step with its base field.
            Me.NotifyPropertyChanged("Global_Posta_Dvotocka")
        End Set
    End Property
    Public Property Global_Posta_Dvotocka() As String
        Get
            Return Me._Global_Posta & " :"
        End Get
        Set(value As String)
        End Set
    End Property
    ''' <summary>
    ''' Base of Global_Potrazuje_Dvotocka. Both names are raised in order, base first.
    ''' </summary>
    Public Property Global_Potrazuje() As String
        Get
            Return Me._Global_Potrazuje
        End Get
        Set(value As String)
            Me._Global_Potrazuje = value
            Me.NotifyPropertyChanged("Global_Potrazuje")
            ' Keeps Global_Potrazuje_Dvotocka in step with its base field.
            Me.NotifyPropertyChanged("Global_Potrazuje_Dvotocka")
        End Set
    End Property
    Public Property Global_Potrazuje_Dvotocka() As String
        Get
            Return Me._Global_Potrazuje & " :"
        End Get
        Set(value As String)
        End Set
    End Property
    ''' <summary>
    ''' The two link labels, for delivery note and invoice, each keep their own field. Assigning one
    ''' does not refresh the other.
    ''' </summary>
    Public Property Global_PoveznicaOtpremnica() As String
        Get
            Return Me._Global_PoveznicaOtpremnica
        End Get
        Set(value As String)
            Me._Global_PoveznicaOtpremnica = value
            Me.NotifyPropertyChanged("Global_PoveznicaOtpremnica")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property Global_PoveznicaRacun() As String
        Get
            Return Me._Global_PoveznicaRacun
        End Get
        Set(value As String)
            Me._Global_PoveznicaRacun = value
            Me.NotifyPropertyChanged("Global_PoveznicaRacun")
        End Set
    End Property
    ''' <summary>
    ''' Plain label, separate from the ProdajnaCijena and ProdajnaVrijednost families.
    ''' </summary>
    Public Property Global_Prodaja() As String
        Get
            Return Me._Global_Prodaja
        End Get
        Set(value As String)
            Me._Global_Prodaja = value
            Me.NotifyPropertyChanged("Global_Prodaja")
        End Set
    End Property
    ''' <summary>
    ''' This setter raises only Global_ProdajnaCijena. Global_ProdajnaCijenaVeliko reads the same
    ''' field, and its name is raised from its own setter, so a screen showing the upper-cased text
    ''' is refreshed by assigning that property as well.
    ''' </summary>
    Public Property Global_ProdajnaCijena() As String
        Get
            Return Me._Global_ProdajnaCijena
        End Get
        Set(value As String)
            Me._Global_ProdajnaCijena = value
            Me.NotifyPropertyChanged("Global_ProdajnaCijena")
        End Set
    End Property
    Public Property Global_ProdajnaCijenaVeliko() As String
        Get
            ' Upper-cases the same field that Global_ProdajnaCijena returns, using the current
            ' culture's casing rules, so letters such as č become Č. ToUpper on Nothing throws, so
            ' Global_ProdajnaCijena has to be assigned before anything reads this label.
            Return Me._Global_ProdajnaCijena.ToUpper
        End Get
        Set(value As String)
            ' Stores nothing. Assigning any value here only raises the change notification, so
            ' bindings re-read the upper-cased text.
            Me.NotifyPropertyChanged("Global_ProdajnaCijenaVeliko")
        End Set
    End Property
    ''' <summary>
    ''' One field feeds four labels: this one, its colon variant, Global_ProdajnaVrijednost and
    ''' Global_ProdajnaVrijednost_Dvotocka. This setter raises the first two names, and the
    ''' upper-cased pair raise their names from their own setters.
    ''' </summary>
    Public Property Global_ProdajnaVrijednostMalo() As String
        Get
            Return Me._Global_ProdajnaVrijednostMalo
        End Get
        Set(value As String)
            Me._Global_ProdajnaVrijednostMalo = value
            Me.NotifyPropertyChanged("Global_ProdajnaVrijednostMalo")
            ' Re-announces the colon variant built from _Global_ProdajnaVrijednostMalo.
            Me.NotifyPropertyChanged("Global_ProdajnaVrijednostMalo_Dvotocka")
        End Set
    End Property
    Public Property Global_ProdajnaVrijednostMalo_Dvotocka() As String
        Get
            ' For example, "Abc" gives "Abc :". The upper-cased variants further down read the
            ' same field.
            Return Me._Global_ProdajnaVrijednostMalo & " :"
        End Get
        Set(value As String)
        End Set
    End Property
    Public Property Global_ProdajnaVrijednost() As String
        Get
            ' This label has no field of its own. It is the upper-cased text of
            ' _Global_ProdajnaVrijednostMalo, so both labels always come from one stored string.
            ' It throws while that field is still Nothing.
            Return Me._Global_ProdajnaVrijednostMalo.ToUpper
        End Get
        Set(value As String)
            ' Stores nothing. The assigned value is discarded, and the only effect is the
            ' notification.
            Me.NotifyPropertyChanged("Global_ProdajnaVrijednost")
        End Set
    End Property
    Public Property Global_ProdajnaVrijednost_Dvotocka() As String
        Get
            ' Upper-cases before appending, so "Abc" gives "ABC :". Like the other upper-cased
            ' labels, it throws while _Global_ProdajnaVrijednostMalo is Nothing.
            Return Me._Global_ProdajnaVrijednostMalo.ToUpper & " :"
        End Get
        Set(value As String)
            ' Assigning any value, including Nothing, stores nothing and only raises this name.
            ' Bindings then recompute "ABC :" from _Global_ProdajnaVrijednostMalo, which throws if
            ' that field is still Nothing.
            Me.NotifyPropertyChanged("Global_ProdajnaVrijednost_Dvotocka")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property Global_ProdajniIznos() As String
        Get
            Return Me._Global_ProdajniIznos
        End Get
        Set(value As String)
            Me._Global_ProdajniIznos = value
            Me.NotifyPropertyChanged("Global_ProdajniIznos")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. It has its own field and is independent of the other tax labels.
    ''' </summary>
    Public Property Global_PromijeniPoreze() As String
        Get
            Return Me._Global_PromijeniPoreze
        End Get
        Set(value As String)
            Me._Global_PromijeniPoreze = value
            Me.NotifyPropertyChanged("Global_PromijeniPoreze")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. It has its own field and is separate from Global_PoreznaStopa.
    ''' </summary>
    Public Property Global_PromjenaPorezneStope() As String
        Get
            Return Me._Global_PromjenaPorezneStope
        End Get
        Set(value As String)
            Me._Global_PromjenaPorezneStope = value
            Me.NotifyPropertyChanged("Global_PromjenaPorezneStope")
        End Set
    End Property
    ''' <summary>
    ''' One stored field feeds three readable names. For a base of "Popust" they read "Popust",
    ''' "Popust :" and "Popust (%)".
    ''' </summary>
    Public Property Global_Popust() As String
        Get
            Return Me._Global_Popust
        End Get
        Set(value As String)
            Me._Global_Popust = value
            Me.NotifyPropertyChanged("Global_Popust")
            ' Each derived name is raised after the field already holds the new text, so a handler
            ' that reacts to any of the three reads the updated wording.
            Me.NotifyPropertyChanged("Global_Popust_Dvotocka")
            ' Global_PopustPosto also reads _Global_Popust, which makes it the third name that has
            ' to be announced when the discount label changes.
            Me.NotifyPropertyChanged("Global_PopustPosto")
        End Set
    End Property
    Public Property Global_Popust_Dvotocka() As String
        Get
            ' The empty setter below means this variant is changed only through Global_Popust.
            Return Me._Global_Popust & " :"
        End Get
        Set(value As String)
        End Set
    End Property
    Public Property Global_PopustPosto() As String
        Get
            ' Appends " (%)" to the same base as the colon variant. For example, "Popust" gives
            ' "Popust (%)". The setter ignores its value; assign Global_Popust instead.
            Return Me._Global_Popust & " (%)"
        End Get
        Set(value As String)
        End Set
    End Property
    ''' <summary>
    ''' Same three-name shape as Global_Popust, but with its own field. For a base of "Rabat" the
    ''' names read "Rabat", "Rabat :" and "Rabat (%)". It is separate from Global_OdobreniRabat.
    ''' </summary>
    Public Property Global_Rabat() As String
        Get
            Return Me._Global_Rabat
        End Get
        Set(value As String)
            Me._Global_Rabat = value
            Me.NotifyPropertyChanged("Global_Rabat")
            Me.NotifyPropertyChanged("Global_Rabat_Dvotocka")
            ' Global_RabatPosto is derived from _Global_Rabat as well, so it is announced
            ' alongside the colon variant.
            Me.NotifyPropertyChanged("Global_RabatPosto")
        End Set
    End Property
    Public Property Global_Rabat_Dvotocka() As String
        Get
            ' For example, "Rabat" gives "Rabat :". Any value assigned to this property is
            ' discarded.
            Return Me._Global_Rabat & " :"
        End Get
        Set(value As String)
        End Set
    End Property
    Public Property Global_RabatPosto() As String
        Get
            ' For example, "Rabat" gives "Rabat (%)". Nothing is stored by the setter.
            Return Me._Global_Rabat & " (%)"
        End Get
        Set(value As String)
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property Global_Razlika() As String
        Get
            Return Me._Global_Razlika
        End Get
        Set(value As String)
            Me._Global_Razlika = value
            Me.NotifyPropertyChanged("Global_Razlika")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property Global_Rijeseno() As String
        Get
            Return Me._Global_Rijeseno
        End Get
        Set(value As String)
            Me._Global_Rijeseno = value
            Me.NotifyPropertyChanged("Global_Rijeseno")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property Global_SaljiNaMail() As String
        Get
            Return Me._Global_SaljiNaMail
        End Get
        Set(value As String)
            Me._Global_SaljiNaMail = value
            Me.NotifyPropertyChanged("Global_SaljiNaMail")
        End Set
    End Property
    ''' <summary>
    ''' Base of the two derived labels below, both read from _Global_Sifra when they are fetched.
    ''' </summary>
    Public Property Global_Sifra() As String
        Get
            Return Me._Global_Sifra
        End Get
        Set(value As String)
            Me._Global_Sifra = value
            Me.NotifyPropertyChanged("Global_Sifra")
            Me.NotifyPropertyChanged("Global_Sifra_Dvotocka")
            ' Three labels share _Global_Sifra: the plain one, the colon variant and the asterisk
            ' variant. All three names must be raised here or the derived ones fall out of step.
            Me.NotifyPropertyChanged("Global_Sifra_Zvjezdica_Dvotocka")
        End Set
    End Property
    Public Property Global_Sifra_Dvotocka() As String
        Get
            ' For example, "Šifra" gives "Šifra :". The asterisk variant below uses the same base
            ' but puts " *" before the colon.
            Return Me._Global_Sifra & " :"
        End Get
        Set(value As String)
        End Set
    End Property
    Public Property Global_Sifra_Zvjezdica_Dvotocka() As String
        Get
            ' The asterisk sits before the colon, with a space on each side. For example, "Šifra"
            ' gives "Šifra * :".
            Return Me._Global_Sifra & " * :"
        End Get
        Set(value As String)
        End Set
    End Property
    ''' <summary>
    ''' Has its own field, separate from Global_Sifra despite the shared prefix. It has no variants
    ''' and raises only its own name.
    ''' </summary>
    Public Property Global_Sifrarnik() As String
        Get
            Return Me._Global_Sifrarnik
        End Get
        Set(value As String)
            Me._Global_Sifrarnik = value
            Me.NotifyPropertyChanged("Global_Sifrarnik")
        End Set
    End Property
    ''' <summary>
    ''' Base of Global_Sjediste_Dvotocka. Both names are raised together.
    ''' </summary>
    Public Property Global_Sjediste() As String
        Get
            Return Me._Global_Sjediste
        End Get
        Set(value As String)
            Me._Global_Sjediste = value
            Me.NotifyPropertyChanged("Global_Sjediste")
            ' Keeps Global_Sjediste_Dvotocka in step with its base field.
            Me.NotifyPropertyChanged("Global_Sjediste_Dvotocka")
        End Set
    End Property
    Public Property Global_Sjediste_Dvotocka() As String
        Get
            Return Me._Global_Sjediste & " :"
        End Get
        Set(value As String)
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property Global_Skladiste() As String
        Get
            Return Me._Global_Skladiste
        End Get
        Set(value As String)
            Me._Global_Skladiste = value
            Me.NotifyPropertyChanged("Global_Skladiste")
        End Set
    End Property
    ''' <summary>
    ''' The getter applies no casing and returns the field exactly as stored, unlike
    ''' Global_ProdajnaCijenaVeliko, which upper-cases.
    ''' </summary>
    Public Property Global_SpremiVeliko() As String
        Get
            Return Me._Global_SpremiVeliko
        End Get
        Set(value As String)
            Me._Global_SpremiVeliko = value
            Me.NotifyPropertyChanged("Global_SpremiVeliko")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property Global_Stanje() As String
        Get
            Return Me._Global_Stanje
        End Get
        Set(value As String)
            Me._Global_Stanje = value
            Me.NotifyPropertyChanged("Global_Stanje")
        End Set
    End Property
    ''' <summary>
    ''' Base of Global_Status_Dvotocka. Both names are raised after the field is written.
    ''' </summary>
    Public Property Global_Status() As String
        Get
            Return Me._Global_Status
        End Get
        Set(value As String)
            Me._Global_Status = value
            Me.NotifyPropertyChanged("Global_Status")
            ' Keeps Global_Status_Dvotocka in step with its base field.
            Me.NotifyPropertyChanged("Global_Status_Dvotocka")
        End Set
    End Property
    Public Property Global_Status_Dvotocka() As String
        Get
            Return Me._Global_Status & " :"
        End Get
        Set(value As String)
        End Set
    End Property
    ''' <summary>
    ''' Global_Sustav, Global_SustavMaloprodaja and Global_SustavVeleprodaja are three separate
    ''' fields. Setting one refreshes neither of the others.
    ''' </summary>
    Public Property Global_Sustav() As String
        Get
            Return Me._Global_Sustav
        End Get
        Set(value As String)
            Me._Global_Sustav = value
            Me.NotifyPropertyChanged("Global_Sustav")
        End Set
    End Property

    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property Global_SustavMaloprodaja() As String
        Get
            Return Me._Global_SustavMaloprodaja
        End Get
        Set(value As String)
            Me._Global_SustavMaloprodaja = value
            Me.NotifyPropertyChanged("Global_SustavMaloprodaja")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property Global_SustavVeleprodaja() As String
        Get
            Return Me._Global_SustavVeleprodaja
        End Get
        Set(value As String)
            Me._Global_SustavVeleprodaja = value
            Me.NotifyPropertyChanged("Global_SustavVeleprodaja")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property Global_SVE() As String
        Get
            Return Me._Global_SVE
        End Get
        Set(value As String)
            Me._Global_SVE = value
            Me.NotifyPropertyChanged("Global_SVE")
        End Set
    End Property
    ''' <summary>
    ''' Has its own field, apart from Global_tBtnUredi, so each of the two must be assigned for both
    ''' screens to show text.
    ''' </summary>
    Public Property Global_Uredi() As String
        Get
            Return Me._Global_Uredi
        End Get
        Set(value As String)
            Me._Global_Uredi = value
            Me.NotifyPropertyChanged("Global_Uredi")
        End Set
    End Property

    ''' <summary>
    ''' Has its own field and colon variant, separate from Global_Ukupno and its colon variant.
    ''' </summary>
    Public Property Global_Sveukupno() As String
        Get
            Return Me._Global_Sveukupno
        End Get
        Set(value As String)
            Me._Global_Sveukupno = value
            Me.NotifyPropertyChanged("Global_Sveukupno")
            ' Keeps Global_Sveukupno_Dvotocka in step with its base field.
            Me.NotifyPropertyChanged("Global_Sveukupno_Dvotocka")
        End Set
    End Property
    Public Property Global_Sveukupno_Dvotocka() As String
        Get
            Return Me._Global_Sveukupno & " :"
        End Get
        Set(value As String)
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property Global_SviZapisi() As String
        Get
            Return Me._Global_SviZapisi
        End Get
        Set(value As String)
            Me._Global_SviZapisi = value
            Me.NotifyPropertyChanged("Global_SviZapisi")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property Global_SWIFT() As String
        Get
            Return Me._Global_SWIFT
        End Get
        Set(value As String)
            Me._Global_SWIFT = value
            Me.NotifyPropertyChanged("Global_SWIFT")
        End Set
    End Property
    ''' <summary>
    ''' The three tBtn labels each keep their own field. None is derived from the plain Global_
    ''' labels with similar names.
    ''' </summary>
    Public Property Global_tBtnPredlozak() As String
        Get
            Return Me._Global_tBtnPredlozak
        End Get
        Set(value As String)
            Me._Global_tBtnPredlozak = value
            Me.NotifyPropertyChanged("Global_tBtnPredlozak")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property Global_tBtnStorno() As String
        Get
            Return Me._Global_tBtnStorno
        End Get
        Set(value As String)
            Me._Global_tBtnStorno = value
            Me.NotifyPropertyChanged("Global_tBtnStorno")
        End Set
    End Property
    ''' <summary>
    ''' Plain label, independent of Global_Uredi.
    ''' </summary>
    Public Property Global_tBtnUredi() As String
        Get
            Return Me._Global_tBtnUredi
        End Get
        Set(value As String)
            Me._Global_tBtnUredi = value
            Me.NotifyPropertyChanged("Global_tBtnUredi")
        End Set
    End Property
    ''' <summary>
    ''' Base of Global_Tecaj_Dvotocka. It is separate from GlobalIspis_InozemniTecaj, which has its
    ''' own field and notification.
    ''' </summary>
    Public Property Global_Tecaj() As String
        Get
            Return Me._Global_Tecaj
        End Get
        Set(value As String)
            Me._Global_Tecaj = value
            Me.NotifyPropertyChanged("Global_Tecaj")
            ' Keeps Global_Tecaj_Dvotocka in step with its base field.
            Me.NotifyPropertyChanged("Global_Tecaj_Dvotocka")
        End Set
    End Property
    Public Property Global_Tecaj_Dvotocka() As String
        Get
            Return Me._Global_Tecaj & " :"
        End Get
        Set(value As String)
        End Set
    End Property
    ''' <summary>
    ''' Base of Global_Telefon_Dvotocka. Both names are raised together.
    ''' </summary>
    Public Property Global_Telefon() As String
        Get
            Return Me._Global_Telefon
        End Get
        Set(value As String)
            Me._Global_Telefon = value
            Me.NotifyPropertyChanged("Global_Telefon")
            ' Keeps Global_Telefon_Dvotocka in step with its base field.
            Me.NotifyPropertyChanged("Global_Telefon_Dvotocka")
        End Set
    End Property
    Public Property Global_Telefon_Dvotocka() As String
        Get
            Return Me._Global_Telefon & " :"
        End Get
        Set(value As String)
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property Global_tLabRefresh() As String
        Get
            Return Me._Global_tLabRefresh
        End Get
        Set(value As String)
            Me._Global_tLabRefresh = value
            Me.NotifyPropertyChanged("Global_tLabRefresh")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property Global_tMnLike() As String
        Get
            Return Me._Global_tMnLike
        End Get
        Set(value As String)
            Me._Global_tMnLike = value
            Me.NotifyPropertyChanged("Global_tMnLike")
        End Set
    End Property
    ''' <summary>
    ''' The three search labels, Global_TrazeniPojam, Global_Trazi and Global_Trazilica, keep
    ''' separate fields and notify independently.
    ''' </summary>
    Public Property Global_TrazeniPojam() As String
        Get
            Return Me._Global_TrazeniPojam
        End Get
        Set(value As String)
            Me._Global_TrazeniPojam = value
            Me.NotifyPropertyChanged("Global_TrazeniPojam")
        End Set
    End Property
    Public Property Global_Trazi() As String
        Get
            Return Me._Global_Trazi
        End Get
        Set(value As String)
            Me._Global_Trazi = value
            Me.NotifyPropertyChanged("Global_Trazi")
        End Set
    End Property
    Public Property Global_Trazilica() As String
        Get
            Return Me._Global_Trazilica
        End Get
        Set(value As String)
            Me._Global_Trazilica = value
            Me.NotifyPropertyChanged("Global_Trazilica")
        End Set
    End Property

    ''' <summary>
    ''' Plain label with no colon variant. It is separate from Global_Porez and Global_NoviPorez.
    ''' </summary>
    Public Property Global_TrenutniPorez() As String
        Get
            Return Me._Global_TrenutniPorez
        End Get
        Set(value As String)
            Me._Global_TrenutniPorez = value
            Me.NotifyPropertyChanged("Global_TrenutniPorez")
        End Set
    End Property
    ''' <summary>
    ''' Base of Global_Ukupno_Dvotocka. It is independent of Global_Sveukupno.
    ''' </summary>
    Public Property Global_Ukupno() As String
        Get
            Return Me._Global_Ukupno
        End Get
        Set(value As String)
            Me._Global_Ukupno = value
            Me.NotifyPropertyChanged("Global_Ukupno")
            ' Keeps Global_Ukupno_Dvotocka in step with its base field.
            Me.NotifyPropertyChanged("Global_Ukupno_Dvotocka")
        End Set
    End Property
    Public Property Global_Ukupno_Dvotocka() As String
        Get
            Return Me._Global_Ukupno & " :"
        End Get
        Set(value As String)
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property Global_UlazniRacun() As String
        Get
            Return Me._Global_UlazniRacun
        End Get
        Set(value As String)
            Me._Global_UlazniRacun = value
            Me.NotifyPropertyChanged("Global_UlazniRacun")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property Global_Upute() As String
        Get
            Return Me._Global_Upute
        End Get
        Set(value As String)
            Me._Global_Upute = value
            Me.NotifyPropertyChanged("Global_Upute")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property Global_URedu() As String
        Get
            Return Me._Global_URedu
        End Get
        Set(value As String)
            Me._Global_URedu = value
            Me.NotifyPropertyChanged("Global_URedu")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property Global_Uvoz() As String
        Get
            Return Me._Global_Uvoz
        End Get
        Set(value As String)
            Me._Global_Uvoz = value
            Me.NotifyPropertyChanged("Global_Uvoz")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property Global_ValutaPlacanja() As String
        Get
            Return Me._Global_ValutaPlacanja
        End Get
        Set(value As String)
            Me._Global_ValutaPlacanja = value
            Me.NotifyPropertyChanged("Global_ValutaPlacanja")
        End Set
    End Property
    ''' <summary>
    ''' Plain label that holds whatever text is assigned. Only its own name is raised.
    ''' </summary>
    Public Property Global_Verzija() As String
        Get
            Return Me._Global_Verzija
        End Get
        Set(value As String)
            Me._Global_Verzija = value
            Me.NotifyPropertyChanged("Global_Verzija")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property Global_VrloHitno() As String
        Get
            Return Me._Global_VrloHitno
        End Get
        Set(value As String)
            Me._Global_VrloHitno = value
            Me.NotifyPropertyChanged("Global_VrloHitno")
        End Set
    End Property
    ''' <summary>
    ''' Base of Global_WebAdresa_Dvotocka. Both names are raised in order, base first.
    ''' </summary>
    Public Property Global_WebAdresa() As String
        Get
            Return Me._Global_WebAdresa
        End Get
        Set(value As String)
            Me._Global_WebAdresa = value
            Me.NotifyPropertyChanged("Global_WebAdresa")
            ' Keeps Global_WebAdresa_Dvotocka in step with its base field.
            Me.NotifyPropertyChanged("Global_WebAdresa_Dvotocka")
        End Set
    End Property
    Public Property Global_WebAdresa_Dvotocka() As String
        Get
            Return Me._Global_WebAdresa & " :"
        End Get
        Set(value As String)
        End Set
    End Property
    ''' <summary>
    ''' Plain label, separate from Global_PDFDokument.
    ''' </summary>
    Public Property Global_WordDokument() As String
        Get
            Return Me._Global_WordDokument
        End Get
        Set(value As String)
            Me._Global_WordDokument = value
            Me.NotifyPropertyChanged("Global_WordDokument")
        End Set
    End Property
    ''' <summary>
    ''' Global_Zatvori and Global_ZatvoriProzor keep separate fields and notify independently.
    ''' </summary>
    Public Property Global_Zatvori() As String
        Get
            Return Me._Global_Zatvori
        End Get
        Set(value As String)
            Me._Global_Zatvori = value
            Me.NotifyPropertyChanged("Global_Zatvori")
        End Set
    End Property
    Public Property Global_ZatvoriProzor() As String
        Get
            Return Me._Global_ZatvoriProzor
        End Get
        Set(value As String)
            Me._Global_ZatvoriProzor = value
            Me.NotifyPropertyChanged("Global_ZatvoriProzor")
        End Set
    End Property
    ''' <summary>
    ''' This setter raises only Global_ZiroRacun. Global_ZiroRacun_Dvotocka, which reads the same
    ''' field, is not announced from here.
    ''' </summary>
    Public Property Global_ZiroRacun() As String
        Get
            Return Me._Global_ZiroRacun
        End Get
        Set(value As String)
            Me._Global_ZiroRacun = value
            Me.NotifyPropertyChanged("Global_ZiroRacun")
        End Set
    End Property
    ''' <summary>
    ''' Unlike the other colon variants, this setter writes the shared field. Assigning "Abc" here
    ''' stores "Abc" as the base, and this getter then reads "Abc :".
    ''' </summary>
    Public Property Global_ZiroRacun_Dvotocka() As String
        Get
            Return Me._Global_ZiroRacun & " :"
        End Get
        Set(value As String)
            Me._Global_ZiroRacun = value
            ' This raises the base name, the same one Global_ZiroRacun's setter raises, rather
            ' than this property's own name.
            Me.NotifyPropertyChanged("Global_ZiroRacun")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property Global_GrupeArtikala() As String
        Get
            Return Me._Global_GrupeArtikala
        End Get
        Set(value As String)
            Me._Global_GrupeArtikala = value
            Me.NotifyPropertyChanged("Global_GrupeArtikala")
        End Set
    End Property


    ''' <summary>
    ''' Labels from here on carry the GlobalIspis_ prefix, and bindings refer to them by that full
    ''' name. They follow the same store-then-notify pattern as the Global_ labels.
    ''' </summary>
    Public Property GlobalIspis_InozemniPitajJezik() As String
        Get
            Return Me._GlobalIspis_InozemniPitajJezik
        End Get
        Set(value As String)
            Me._GlobalIspis_InozemniPitajJezik = value
            Me.NotifyPropertyChanged("GlobalIspis_InozemniPitajJezik")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property GlobalIspis_InozemniIznosSlovima() As String
        Get
            Return Me._GlobalIspis_InozemniIznosSlovima
        End Get
        Set(value As String)
            Me._GlobalIspis_InozemniIznosSlovima = value
            Me.NotifyPropertyChanged("GlobalIspis_InozemniIznosSlovima")
        End Set
    End Property

    ''' <summary>
    ''' Separate from Global_Tecaj. Setting one does not refresh the other.
    ''' </summary>
    Public Property GlobalIspis_InozemniTecaj() As String
        Get
            Return Me._GlobalIspis_InozemniTecaj
        End Get
        Set(value As String)
            Me._GlobalIspis_InozemniTecaj = value
            Me.NotifyPropertyChanged("GlobalIspis_InozemniTecaj")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property GlobalIspis_InozemnePonude() As String
        Get
            Return Me._GlobalIspis_InozemnePonude
        End Get
        Set(value As String)
            Me._GlobalIspis_InozemnePonude = value
            Me.NotifyPropertyChanged("GlobalIspis_InozemnePonude")
        End Set
    End Property

    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property GlobalIspis_InozemniRacuni() As String
        Get
            Return Me._GlobalIspis_InozemniRacuni
        End Get
        Set(value As String)
            Me._GlobalIspis_InozemniRacuni = value
            Me.NotifyPropertyChanged("GlobalIspis_InozemniRacuni")
        End Set
    End Property

    ''' <summary>
    ''' Plain label with no derived variants. Only its own name is announced.
    ''' </summary>
    Public Property GlobalIspis_DokumentMargine() As String
        Get
            Return Me._GlobalIspis_DokumentMargine
        End Get
        Set(value As String)
            Me._GlobalIspis_DokumentMargine = value
            Me.NotifyPropertyChanged("GlobalIspis_DokumentMargine")
        End Set
    End Property
    ''' <summary>
    ''' Separate field from GlobalIspis_DokumentMargine and GlobalIspis_DatumDokumenta, so it has no
    ''' derived variants.
    ''' </summary>
    Public Property GlobalIspis_Dokument() As String
        Get
            Return Me._GlobalIspis_Dokument
        End Get
        Set(value As String)
            Me._GlobalIspis_Dokument = value
            Me.NotifyPropertyChanged("GlobalIspis_Dokument")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property GlobalIspis_Boja() As String
        Get
            Return Me._GlobalIspis_Boja
        End Get
        Set(value As String)
            Me._GlobalIspis_Boja = value
            Me.NotifyPropertyChanged("GlobalIspis_Boja")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. It has its own field and is not derived from Global_Popust.
    ''' </summary>
    Public Property GlobalIspis_CijMinusPopust() As String
        Get
            Return Me._GlobalIspis_CijMinusPopust
        End Get
        Set(value As String)
            Me._GlobalIspis_CijMinusPopust = value
            Me.NotifyPropertyChanged("GlobalIspis_CijMinusPopust")
        End Set
    End Property
    ''' <summary>
    ''' This setter raises only GlobalIspis_DatumDokumenta. GlobalIspis_DatumDokumenta_Dvotocka
    ''' reads the same field and is not announced from here.
    ''' </summary>
    Public Property GlobalIspis_DatumDokumenta() As String
        Get
            Return Me._GlobalIspis_DatumDokumenta
        End Get
        Set(value As String)
            Me._GlobalIspis_DatumDokumenta = value
            Me.NotifyPropertyChanged("GlobalIspis_DatumDokumenta")
        End Set
    End Property
    Public Property GlobalIspis_DatumDokumenta_Dvotocka() As String
        Get
            ' Built the same way as the Global_ colon labels, from _GlobalIspis_DatumDokumenta,
            ' with a space before the colon. An unset base yields " :".
            Return Me._GlobalIspis_DatumDokumenta & " :"
        End Get
        Set(value As String)
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property GlobalIspis_DatumIsporukeRobeIUsluga() As String
        Get
            Return Me._GlobalIspis_DatumIsporukeRobeIUsluga
        End Get
        Set(value As String)
            Me._GlobalIspis_DatumIsporukeRobeIUsluga = value
            Me.NotifyPropertyChanged("GlobalIspis_DatumIsporukeRobeIUsluga")
        End Set
    End Property
    ''' <summary>
    ''' The two column variants also read _Global_Cijena and _Global_Kolicina, which this setter
    ''' does not touch. A change to either of those labels reaches the variants only if that label's
    ''' setter raises the variant names too.
    ''' </summary>
    Public Property GlobalIspis_DecimaleUKoloni() As String
        Get
            Return Me._GlobalIspis_DecimaleUKoloni
        End Get
        Set(value As String)
            Me._GlobalIspis_DecimaleUKoloni = value
            Me.NotifyPropertyChanged("GlobalIspis_DecimaleUKoloni")
            ' Both column variants embed this text, so each must be re-announced here. A variant
            ' left out of this list would keep showing the previous wording until something else
            ' refreshes it.
            Me.NotifyPropertyChanged("GlobalIspis_DecimaleUKoloni_Cijena")
            ' The order of these two calls does not affect the text, because each getter rebuilds
            ' its string from fields that are already updated.
            Me.NotifyPropertyChanged("GlobalIspis_DecimaleUKoloni_Kolicina")
        End Set
    End Property
    Public Property GlobalIspis_DecimaleUKoloni_Cijena() As String
        Get
            ' ControlChars.Quote is the double quote. The result is this label followed by the
            ' price label in quotes, with no separator added. For example, "Decimals in column "
            ' and "Price" give Decimals in column "Price", so any space must already be part of
            ' the base label.
            Return Me._GlobalIspis_DecimaleUKoloni & ControlChars.Quote & Me._Global_Cijena & ControlChars.Quote
        End Get
        Set(value As String)
        End Set
    End Property
    Public Property GlobalIspis_DecimaleUKoloni_Kolicina() As String
        Get
            ' Same shape as the price variant, using the quantity label. VB's & treats Nothing as
            ' an empty string, so an unset quantity label yields the base text followed by two
            ' bare quote characters rather than an error.
            Return Me._GlobalIspis_DecimaleUKoloni & ControlChars.Quote & Me._Global_Kolicina & ControlChars.Quote
        End Get
        Set(value As String)
        End Set
    End Property
    ''' <summary>
    ''' The position labels Desno, Dolje, Gore and the Desno* variants each keep their own field.
    ''' None is built from another.
    ''' </summary>
    Public Property GlobalIspis_Desno() As String
        Get
            Return Me._GlobalIspis_Desno
        End Get
        Set(value As String)
            Me._GlobalIspis_Desno = value
            Me.NotifyPropertyChanged("GlobalIspis_Desno")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property GlobalIspis_DesnoIspodPopisaArtikala() As String
        Get
            Return Me._GlobalIspis_DesnoIspodPopisaArtikala
        End Get
        Set(value As String)
            Me._GlobalIspis_DesnoIspodPopisaArtikala = value
            Me.NotifyPropertyChanged("GlobalIspis_DesnoIspodPopisaArtikala")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property GlobalIspis_DesnoIznadPopisaArtikala() As String
        Get
            Return Me._GlobalIspis_DesnoIznadPopisaArtikala
        End Get
        Set(value As String)
            Me._GlobalIspis_DesnoIznadPopisaArtikala = value
            Me.NotifyPropertyChanged("GlobalIspis_DesnoIznadPopisaArtikala")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property GlobalIspis_DesnoOdNaslova() As String
        Get
            Return Me._GlobalIspis_DesnoOdNaslova
        End Get
        Set(value As String)
            Me._GlobalIspis_DesnoOdNaslova = value
            Me.NotifyPropertyChanged("GlobalIspis_DesnoOdNaslova")
        End Set
    End Property
    ''' <summary>
    ''' Separate from the longer GlobalIspis_DodatniTekst label below. Each holds and announces its
    ''' own text.
    ''' </summary>
    Public Property GlobalIspis_DodatniTekst() As String
        Get
            Return Me._GlobalIspis_DodatniTekst
        End Get
        Set(value As String)
            Me._GlobalIspis_DodatniTekst = value
            Me.NotifyPropertyChanged("GlobalIspis_DodatniTekst")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. The long property name must match the notification literal character for
    ''' character.
    ''' </summary>
    Public Property GlobalIspis_DodatniTekstIspisDodatnogPodatkaIspodArtikla() As String
        Get
            Return Me._GlobalIspis_DodatniTekstIspisDodatnogPodatkaIspodArtikla
        End Get
        Set(value As String)
            Me._GlobalIspis_DodatniTekstIspisDodatnogPodatkaIspodArtikla = value
            Me.NotifyPropertyChanged("GlobalIspis_DodatniTekstIspisDodatnogPodatkaIspodArtikla")
        End Set
    End Property

    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property GlobalIspis_Dodatno() As String
        Get
            Return Me._GlobalIspis_Dodatno
        End Get
        Set(value As String)
            Me._GlobalIspis_Dodatno = value
            Me.NotifyPropertyChanged("GlobalIspis_Dodatno")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property GlobalIspis_Dolje() As String
        Get
            Return Me._GlobalIspis_Dolje
        End Get
        Set(value As String)
            Me._GlobalIspis_Dolje = value
            Me.NotifyPropertyChanged("GlobalIspis_Dolje")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property GlobalIspis_Gore() As String
        Get
            Return Me._GlobalIspis_Gore
        End Get
        Set(value As String)
            Me._GlobalIspis_Gore = value
            Me.NotifyPropertyChanged("GlobalIspis_Gore")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property GlobalIspis_IspisPodatakaOTvrtki() As String
        Get
            Return Me._GlobalIspis_IspisPodatakaOTvrtki
        End Get
        Set(value As String)
            Me._GlobalIspis_IspisPodatakaOTvrtki = value
            Me.NotifyPropertyChanged("GlobalIspis_IspisPodatakaOTvrtki")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property GlobalIspis_IspisR1() As String
        Get
            Return Me._GlobalIspis_IspisR1
        End Get
        Set(value As String)
            Me._GlobalIspis_IspisR1 = value
            Me.NotifyPropertyChanged("GlobalIspis_IspisR1")
        End Set
    End Property
    ''' <summary>
    ''' GlobalIspis_IspodDatuma and GlobalIspis_IspodDatumaDokumenta keep separate fields. Assigning
    ''' one leaves the other's bindings as they were.
    ''' </summary>
    Public Property GlobalIspis_IspodDatuma() As String
        Get
            Return Me._GlobalIspis_IspodDatuma
        End Get
        Set(value As String)
            Me._GlobalIspis_IspodDatuma = value
            Me.NotifyPropertyChanged("GlobalIspis_IspodDatuma")
        End Set
    End Property
    ''' <summary>
    ''' Plain label. Only its own name is raised.
    ''' </summary>
    Public Property GlobalIspis_IspodDatumaDokumenta() As String
        Get
            Return Me._GlobalIspis_IspodDatumaDokumenta
        End Get
        Set(value As String)
            Me._GlobalIspis_IspodDatumaDokumenta = value
            Me.NotifyPropertyChanged("GlobalIspis_IspodDatumaDokumenta")
        End Set
    End Property

End Class
