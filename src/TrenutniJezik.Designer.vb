Partial Public Class TrenutniJezik
    Implements System.ComponentModel.INotifyPropertyChanged, IDisposable

#Region "frmGlavna.Designer"

    Public Property frmGlavna_mnUsluge As String
        Get
            Return Me._frmGlavna_mnUsluge
        End Get
        Set(value As String)
            Me._frmGlavna_mnUsluge = value
            Me.NotifyPropertyChanged("frmGlavna_mnUsluge")
        End Set
    End Property

    Public Property frmGlavna_tBtnArtikli As String
        Get
            Return Me._frmGlavna_tBtnArtikli
        End Get
        Set(value As String)
            Me._frmGlavna_tBtnArtikli = value
            Me.NotifyPropertyChanged("frmGlavna_tBtnArtikli")
        End Set
    End Property

    Public Property frmGlavna_tBtnDostavniceDobavljaca As String
        Get
            Return Me._frmGlavna_tBtnDostavniceDobavljaca
        End Get
        Set(value As String)
            Me._frmGlavna_tBtnDostavniceDobavljaca = value
            Me.NotifyPropertyChanged("frmGlavna_tBtnDostavniceDobavljaca")
        End Set
    End Property

    Public Property frmGlavna_tBtnFakture As String
        Get
            Return Me._frmGlavna_tBtnFakture
        End Get
        Set(value As String)
            Me._frmGlavna_tBtnFakture = value
            Me.NotifyPropertyChanged("frmGlavna_tBtnFakture")
        End Set
    End Property

    Public Property frmGlavna_tBtnGraf As String
        Get
            Return Me._frmGlavna_tBtnGraf
        End Get
        Set(value As String)
            Me._frmGlavna_tBtnGraf = value
            Me.NotifyPropertyChanged("frmGlavna_tBtnGraf")
        End Set
    End Property

    Public Property frmGlavna_tBtnIzvjestaji As String
        Get
            Return Me._frmGlavna_tBtnIzvjestaji
        End Get
        Set(value As String)
            Me._frmGlavna_tBtnIzvjestaji = value
            Me.NotifyPropertyChanged("frmGlavna_tBtnIzvjestaji")
        End Set
    End Property

    Public Property frmGlavna_tBtnNarudzbenice As String
        Get
            Return Me._frmGlavna_tBtnNarudzbenice
        End Get
        Set(value As String)
            Me._frmGlavna_tBtnNarudzbenice = value
            Me.NotifyPropertyChanged("frmGlavna_tBtnNarudzbenice")
        End Set
    End Property

    Public Property frmGlavna_tBtnNormativi As String
        Get
            Return Me._frmGlavna_tBtnNormativi
        End Get
        Set(value As String)
            Me._frmGlavna_tBtnNormativi = value
            Me.NotifyPropertyChanged("frmGlavna_tBtnNormativi")
        End Set
    End Property

    Public Property frmGlavna_tBtnOtpremnice As String
        Get
            Return Me._frmGlavna_tBtnOtpremnice
        End Get
        Set(value As String)
            Me._frmGlavna_tBtnOtpremnice = value
            Me.NotifyPropertyChanged("frmGlavna_tBtnOtpremnice")
        End Set
    End Property

    Public Property frmGlavna_tBtnPartneri As String
        Get
            Return Me._frmGlavna_tBtnPartneri
        End Get
        Set(value As String)
            Me._frmGlavna_tBtnPartneri = value
            Me.NotifyPropertyChanged("frmGlavna_tBtnPartneri")
        End Set
    End Property

    Public Property frmGlavna_tBtnPeriodicno As String
        Get
            Return Me._frmGlavna_tBtnPeriodicno
        End Get
        Set(value As String)
            Me._frmGlavna_tBtnPeriodicno = value
            Me.NotifyPropertyChanged("frmGlavna_tBtnPeriodicno")
        End Set
    End Property

    Public Property frmGlavna_tBtnPonude As String
        Get
            Return Me._frmGlavna_tBtnPonude
        End Get
        Set(value As String)
            Me._frmGlavna_tBtnPonude = value
            Me.NotifyPropertyChanged("frmGlavna_tBtnPonude")
        End Set
    End Property

    Public Property frmGlavna_tBtnPovratniceDobavljacu As String
        Get
            Return Me._frmGlavna_tBtnPovratniceDobavljacu
        End Get
        Set(value As String)
            Me._frmGlavna_tBtnPovratniceDobavljacu = value
            Me.NotifyPropertyChanged("frmGlavna_tBtnPovratniceDobavljacu")
        End Set
    End Property

    Public Property frmGlavna_tBtnPovratniceKupca As String
        Get
            Return Me._frmGlavna_tBtnPovratniceKupca
        End Get
        Set(value As String)
            Me._frmGlavna_tBtnPovratniceKupca = value
            Me.NotifyPropertyChanged("frmGlavna_tBtnPovratniceKupca")
        End Set
    End Property

    Public Property frmGlavna_tBtnUlazniRacuni As String
        Get
            Return Me._frmGlavna_tBtnUlazniRacuni
        End Get
        Set(value As String)
            Me._frmGlavna_tBtnUlazniRacuni = value
            Me.NotifyPropertyChanged("frmGlavna_tBtnUlazniRacuni")
        End Set
    End Property

    Public Property frmGlavna_tBtnUsluge As String
        Get
            Return Me._frmGlavna_tBtnUsluge
        End Get
        Set(value As String)
            Me._frmGlavna_tBtnUsluge = value
            Me.NotifyPropertyChanged("frmGlavna_tBtnUsluge")
        End Set
    End Property

    Public Property frmGlavna_tBtnZiroRacuni As String
        Get
            Return Me._frmGlavna_tBtnZiroRacuni
        End Get
        Set(value As String)
            Me._frmGlavna_tBtnZiroRacuni = value
            Me.NotifyPropertyChanged("frmGlavna_tBtnZiroRacuni")
        End Set
    End Property

    Public Property frmGlavna_MnOstaliPodatci As String
        Get
            Return Me._frmGlavna_MnOstaliPodatci
        End Get
        Set(value As String)
            Me._frmGlavna_MnOstaliPodatci = value
            Me.NotifyPropertyChanged("frmGlavna_MnOstaliPodatci")
        End Set
    End Property

    Public Property frmGlavna_tLayNABAVA As String
        Get
            Return Me._frmGlavna_tLayNABAVA
        End Get
        Set(value As String)
            Me._frmGlavna_tLayNABAVA = value
            Me.NotifyPropertyChanged("frmGlavna_tLayNABAVA")
        End Set
    End Property

    Public Property frmGlavna_tLayOSNOVNO As String
        Get
            Return Me._frmGlavna_tLayOSNOVNO
        End Get
        Set(value As String)
            Me._frmGlavna_tLayOSNOVNO = value
            Me.NotifyPropertyChanged("frmGlavna_tLayOSNOVNO")
        End Set
    End Property

    Public Property frmGlavna_tLayPRODAJA As String
        Get
            Return Me._frmGlavna_tLayPRODAJA
        End Get
        Set(value As String)
            Me._frmGlavna_tLayPRODAJA = value
            Me.NotifyPropertyChanged("frmGlavna_tLayPRODAJA")
        End Set
    End Property

    Public Property frmGlavna_ZabiljeskeStatusHitno As String
        Get
            Return Me._frmGlavna_ZabiljeskeStatusHitno
        End Get
        Set(value As String)
            Me._frmGlavna_ZabiljeskeStatusHitno = value
            Me.NotifyPropertyChanged("frmGlavna_ZabiljeskeStatusHitno")
        End Set
    End Property

    Public Property frmGlavna_ZabiljeskeStatusVrloHitno As String
        Get
            Return Me._frmGlavna_ZabiljeskeStatusVrloHitno
        End Get
        Set(value As String)
            Me._frmGlavna_ZabiljeskeStatusVrloHitno = value
            Me.NotifyPropertyChanged("frmGlavna_ZabiljeskeStatusVrloHitno")
        End Set
    End Property

#End Region

#Region "frmGraf.Designer"

    Public Property frmGraf_chkSortiranje As String
        Get
            Return Me._frmGraf_chkSortiranje
        End Get
        Set(value As String)
            Me._frmGraf_chkSortiranje = value
            Me.NotifyPropertyChanged("frmGraf_chkSortiranje")
        End Set
    End Property

    Public Property frmGraf_Label2 As String
        Get
            Return Me._frmGraf_Label2
        End Get
        Set(value As String)
            Me._frmGraf_Label2 = value
            Me.NotifyPropertyChanged("frmGraf_Label2")
        End Set
    End Property

    Public Property frmGraf_Label3 As String
        Get
            Return Me._frmGraf_Label3
        End Get
        Set(value As String)
            Me._frmGraf_Label3 = value
            Me.NotifyPropertyChanged("frmGraf_Label3")
        End Set
    End Property

    Public Property frmGraf_rbAz As String
        Get
            Return Me._frmGraf_rbAz
        End Get
        Set(value As String)
            Me._frmGraf_rbAz = value
            Me.NotifyPropertyChanged("frmGraf_rbAz")
        End Set
    End Property

    Public Property frmGraf_rbPaging1 As String
        Get
            Return Me._frmGraf_rbPaging1
        End Get
        Set(value As String)
            Me._frmGraf_rbPaging1 = value
            Me.NotifyPropertyChanged("frmGraf_rbPaging1")
        End Set
    End Property

    Public Property frmGraf_rbPaging2 As String
        Get
            Return Me._frmGraf_rbPaging2
        End Get
        Set(value As String)
            Me._frmGraf_rbPaging2 = value
            Me.NotifyPropertyChanged("frmGraf_rbPaging2")
        End Set
    End Property

    Public Property frmGraf_rbSvi As String
        Get
            Return Me._frmGraf_rbSvi
        End Get
        Set(value As String)
            Me._frmGraf_rbSvi = value
            Me.NotifyPropertyChanged("frmGraf_rbSvi")
        End Set
    End Property

    Public Property frmGraf_rbZa As String
        Get
            Return Me._frmGraf_rbZa
        End Get
        Set(value As String)
            Me._frmGraf_rbZa = value
            Me.NotifyPropertyChanged("frmGraf_rbZa")
        End Set
    End Property

    Public Property frmGraf_TabText As String
        Get
            Return Me._frmGraf_TabText
        End Get
        Set(value As String)
            Me._frmGraf_TabText = value
            Me.NotifyPropertyChanged("frmGraf_TabText")
        End Set
    End Property

    Public Property frmGraf_tskFrmDobavljaci As String
        Get
            Return Me._frmGraf_tskFrmDobavljaci
        End Get
        Set(value As String)
            Me._frmGraf_tskFrmDobavljaci = value
            Me.NotifyPropertyChanged("frmGraf_tskFrmDobavljaci")
        End Set
    End Property

    Public Property frmGraf_tskFrmNapredno As String
        Get
            Return Me._frmGraf_tskFrmNapredno
        End Get
        Set(value As String)
            Me._frmGraf_tskFrmNapredno = value
            Me.NotifyPropertyChanged("frmGraf_tskFrmNapredno")
        End Set
    End Property

    Public Property frmGraf_tvwArtikli As String
        Get
            Return Me._frmGraf_tvwArtikli
        End Get
        Set(value As String)
            Me._frmGraf_tvwArtikli = value
            Me.NotifyPropertyChanged("frmGraf_tvwArtikli")
        End Set
    End Property

    Public Property frmGraf_tvwDani As String
        Get
            Return Me._frmGraf_tvwDani
        End Get
        Set(value As String)
            Me._frmGraf_tvwDani = value
            Me.NotifyPropertyChanged("frmGraf_tvwDani")
        End Set
    End Property

    Public Property frmGraf_tvwDobavljaci As String
        Get
            Return Me._frmGraf_tvwDobavljaci
        End Get
        Set(value As String)
            Me._frmGraf_tvwDobavljaci = value
            Me.NotifyPropertyChanged("frmGraf_tvwDobavljaci")
        End Set
    End Property

    Public Property frmGraf_tvwIznos As String
        Get
            Return Me._frmGraf_tvwIznos
        End Get
        Set(value As String)
            Me._frmGraf_tvwIznos = value
            Me.NotifyPropertyChanged("frmGraf_tvwIznos")
        End Set
    End Property

    Public Property frmGraf_tvwKolicina As String
        Get
            Return Me._frmGraf_tvwKolicina
        End Get
        Set(value As String)
            Me._frmGraf_tvwKolicina = value
            Me.NotifyPropertyChanged("frmGraf_tvwKolicina")
        End Set
    End Property

    Public Property frmGraf_tvwKupci As String
        Get
            Return Me._frmGraf_tvwKupci
        End Get
        Set(value As String)
            Me._frmGraf_tvwKupci = value
            Me.NotifyPropertyChanged("frmGraf_tvwKupci")
        End Set
    End Property

    Public Property frmGraf_tvwNabava As String
        Get
            Return Me._frmGraf_tvwNabava
        End Get
        Set(value As String)
            Me._frmGraf_tvwNabava = value
            Me.NotifyPropertyChanged("frmGraf_tvwNabava")
        End Set
    End Property

    Public Property frmGraf_tvwOdnosNabavaProdaja As String
        Get
            Return Me._frmGraf_tvwOdnosNabavaProdaja
        End Get
        Set(value As String)
            Me._frmGraf_tvwOdnosNabavaProdaja = value
            Me.NotifyPropertyChanged("frmGraf_tvwOdnosNabavaProdaja")
        End Set
    End Property

    Public Property frmGraf_tvwPoArtiklima As String
        Get
            Return Me._frmGraf_tvwPoArtiklima
        End Get
        Set(value As String)
            Me._frmGraf_tvwPoArtiklima = value
            Me.NotifyPropertyChanged("frmGraf_tvwPoArtiklima")
        End Set
    End Property

    Public Property frmGraf_tvwPoDanima As String
        Get
            Return Me._frmGraf_tvwPoDanima
        End Get
        Set(value As String)
            Me._frmGraf_tvwPoDanima = value
            Me.NotifyPropertyChanged("frmGraf_tvwPoDanima")
        End Set
    End Property

    Public Property frmGraf_tvwPoDobavljacima As String
        Get
            Return Me._frmGraf_tvwPoDobavljacima
        End Get
        Set(value As String)
            Me._frmGraf_tvwPoDobavljacima = value
            Me.NotifyPropertyChanged("frmGraf_tvwPoDobavljacima")
        End Set
    End Property

    Public Property frmGraf_tvwProdaja As String
        Get
            Return Me._frmGraf_tvwProdaja
        End Get
        Set(value As String)
            Me._frmGraf_tvwProdaja = value
            Me.NotifyPropertyChanged("frmGraf_tvwProdaja")
        End Set
    End Property

    Public Property frmGraf_tvwUsluge As String
        Get
            Return Me._frmGraf_tvwUsluge
        End Get
        Set(value As String)
            Me._frmGraf_tvwUsluge = value
            Me.NotifyPropertyChanged("frmGraf_tvwUsluge")
        End Set
    End Property

#End Region

#Region "frmImportExcel.Designer"

    Public Property frmImportExcel_Brisanje As String
        Get
            Return Me._frmImportExcel_Brisanje
        End Get
        Set(value As String)
            Me._frmImportExcel_Brisanje = value
            Me.NotifyPropertyChanged("frmImportExcel_Brisanje")
        End Set
    End Property

    Public Property frmImportExcel_BrisiPrazneKolone As String
        Get
            Return Me._frmImportExcel_BrisiPrazneKolone
        End Get
        Set(value As String)
            Me._frmImportExcel_BrisiPrazneKolone = value
            Me.NotifyPropertyChanged("frmImportExcel_BrisiPrazneKolone")
        End Set
    End Property

    Public Property frmImportExcel_BrisiPrazneRedove As String
        Get
            Return Me._frmImportExcel_BrisiPrazneRedove
        End Get
        Set(value As String)
            Me._frmImportExcel_BrisiPrazneRedove = value
            Me.NotifyPropertyChanged("frmImportExcel_BrisiPrazneRedove")
        End Set
    End Property

    Public Property frmImportExcel_GrupaArtikala As String
        Get
            Return Me._frmImportExcel_GrupaArtikala
        End Get
        Set(value As String)
            Me._frmImportExcel_GrupaArtikala = value
            Me.NotifyPropertyChanged("frmImportExcel_GrupaArtikala")
        End Set
    End Property

    Public Property frmImportExcel_GrupeArtikala As String
        Get
            Return Me._frmImportExcel_GrupeArtikala
        End Get
        Set(value As String)
            Me._frmImportExcel_GrupeArtikala = value
            Me.NotifyPropertyChanged("frmImportExcel_GrupeArtikala")
            Me.NotifyPropertyChanged("frmImportExcel_GrupeArtikala_Dvotocka")
        End Set
    End Property

    Public Property frmImportExcel_GrupeArtikala_Dvotocka As String
        Get
            Return Me._frmImportExcel_GrupeArtikala & " :"
        End Get
        Set(value As String)

        End Set
    End Property

    Public Property frmImportExcel_MjerneJednice As String
        Get
            Return Me._frmImportExcel_MjerneJednice
        End Get
        Set(value As String)
            Me._frmImportExcel_MjerneJednice = value
            Me.NotifyPropertyChanged("frmImportExcel_MjerneJednice")
        End Set
    End Property

    Public Property frmImportExcel_mnDefiniranje As String
        Get
            Return Me._frmImportExcel_mnDefiniranje
        End Get
        Set(value As String)
            Me._frmImportExcel_mnDefiniranje = value
            Me.NotifyPropertyChanged("frmImportExcel_mnDefiniranje")
        End Set
    End Property

    Public Property frmImportExcel_PorezneStope As String
        Get
            Return Me._frmImportExcel_PorezneStope
        End Get
        Set(value As String)
            Me._frmImportExcel_PorezneStope = value
            Me.NotifyPropertyChanged("frmImportExcel_PorezneStope")
        End Set
    End Property

    Public Property frmImportExcel_PromijeniOznaceneRedove As String
        Get
            Return Me._frmImportExcel_PromijeniOznaceneRedove
        End Get
        Set(value As String)
            Me._frmImportExcel_PromijeniOznaceneRedove = value
            Me.NotifyPropertyChanged("frmImportExcel_PromijeniOznaceneRedove")
        End Set
    End Property

    Public Property frmImportExcel_PromijeniSVERedove As String
        Get
            Return Me._frmImportExcel_PromijeniSVERedove
        End Get
        Set(value As String)
            Me._frmImportExcel_PromijeniSVERedove = value
            Me.NotifyPropertyChanged("frmImportExcel_PromijeniSVERedove")
        End Set
    End Property

    Public Property frmImportExcel_tMnBrisiKolone As String
        Get
            Return Me._frmImportExcel_tMnBrisiKolone
        End Get
        Set(value As String)
            Me._frmImportExcel_tMnBrisiKolone = value
            Me.NotifyPropertyChanged("frmImportExcel_tMnBrisiKolone")
        End Set
    End Property

    Public Property frmImportExcel_tMnBrisiRedove As String
        Get
            Return Me._frmImportExcel_tMnBrisiRedove
        End Get
        Set(value As String)
            Me._frmImportExcel_tMnBrisiRedove = value
            Me.NotifyPropertyChanged("frmImportExcel_tMnBrisiRedove")
        End Set
    End Property

    Public Property frmImportExcel_tMnBrisiSheet As String
        Get
            Return Me._frmImportExcel_tMnBrisiSheet
        End Get
        Set(value As String)
            Me._frmImportExcel_tMnBrisiSheet = value
            Me.NotifyPropertyChanged("frmImportExcel_tMnBrisiSheet")
        End Set
    End Property

    Public Property frmImportExcel_UputeZaUvozArtikala As String
        Get
            Return Me._frmImportExcel_UputeZaUvozArtikala
        End Get
        Set(value As String)
            Me._frmImportExcel_UputeZaUvozArtikala = value
            Me.NotifyPropertyChanged("frmImportExcel_UputeZaUvozArtikala")
        End Set
    End Property

    Public Property frmImportExcel_UVOZARTIKALA As String
        Get
            Return Me._frmImportExcel_UVOZARTIKALA
        End Get
        Set(value As String)
            Me._frmImportExcel_UVOZARTIKALA = value
            Me.NotifyPropertyChanged("frmImportExcel_UVOZARTIKALA")
        End Set
    End Property

    Public Property frmImportExcel_UvozNaSkladiste As String
        Get
            Return Me._frmImportExcel_UvozNaSkladiste
        End Get
        Set(value As String)
            Me._frmImportExcel_UvozNaSkladiste = value
            Me.NotifyPropertyChanged("frmImportExcel_UvozNaSkladiste")
        End Set
    End Property

#End Region

#Region "frmIspisKartica.Designer"

    Public Property frmIspisKartica_Metoda As String
        Get
            Return Me._frmIspisKartica_Metoda
        End Get
        Set(value As String)
            Me._frmIspisKartica_Metoda = value
            Me.NotifyPropertyChanged("frmIspisKartica_Metoda")
        End Set
    End Property

    Public Property frmIspisKartica_SvakaKarticaNaSvojList As String
        Get
            Return Me._frmIspisKartica_SvakaKarticaNaSvojList
        End Get
        Set(value As String)
            Me._frmIspisKartica_SvakaKarticaNaSvojList = value
            Me.NotifyPropertyChanged("frmIspisKartica_SvakaKarticaNaSvojList")
        End Set
    End Property

    Public Property frmIspisKartica_SveKarticeZajedno As String
        Get
            Return Me._frmIspisKartica_SveKarticeZajedno
        End Get
        Set(value As String)
            Me._frmIspisKartica_SveKarticeZajedno = value
            Me.NotifyPropertyChanged("frmIspisKartica_SveKarticeZajedno")
        End Set
    End Property

#End Region

#Region "frmIspisKnjiga.Designer"

    Public Property frmIspisKnjiga_OdabirParametara As String
        Get
            Return Me._frmIspisKnjiga_OdabirParametara
        End Get
        Set(value As String)
            Me._frmIspisKnjiga_OdabirParametara = value
            Me.NotifyPropertyChanged("frmIspisKnjiga_OdabirParametara")
        End Set
    End Property

    Public Property frmIspisKnjigaPartneri_SamoNepodmireni As String
        Get
            Return Me._frmIspisKnjigaPartneri_SamoNepodmireni
        End Get
        Set(value As String)
            Me._frmIspisKnjigaPartneri_SamoNepodmireni = value
            Me.NotifyPropertyChanged("frmIspisKnjigaPartneri_SamoNepodmireni")
        End Set
    End Property

    Public Property frmIspisKnjigaPartneri_SamoPodmireni As String
        Get
            Return Me._frmIspisKnjigaPartneri_SamoPodmireni
        End Get
        Set(value As String)
            Me._frmIspisKnjigaPartneri_SamoPodmireni = value
            Me.NotifyPropertyChanged("frmIspisKnjigaPartneri_SamoPodmireni")
        End Set
    End Property

    Public Property frmIspisKnjigaPartneri_SviRacuni As String
        Get
            Return Me._frmIspisKnjigaPartneri_SviRacuni
        End Get
        Set(value As String)
            Me._frmIspisKnjigaPartneri_SviRacuni = value
            Me.NotifyPropertyChanged("frmIspisKnjigaPartneri_SviRacuni")
        End Set
    End Property

#End Region

#Region "frmJezici.Designer"

    Public Property frmJezici_BrisiJezik As String
        Get
            Return Me._frmJezici_BrisiJezik
        End Get
        Set(value As String)
            Me._frmJezici_BrisiJezik = value
            Me.NotifyPropertyChanged("frmJezici_BrisiJezik")
        End Set
    End Property

    Public Property frmJezici_chkOsnovni As String
        Get
            Return Me._frmJezici_chkOsnovni
        End Get
        Set(value As String)
            Me._frmJezici_chkOsnovni = value
            Me.NotifyPropertyChanged("frmJezici_chkOsnovni")
        End Set
    End Property

    Public Property frmJezici_GoogleNazivJezika As String
        Get
            Return Me._frmJezici_GoogleNazivJezika
        End Get
        Set(value As String)
            Me._frmJezici_GoogleNazivJezika = value
            Me.NotifyPropertyChanged("frmJezici_GoogleNazivJezika")
        End Set
    End Property

    Public Property frmJezici_KolonaOpisOpcije As String
        Get
            Return Me._frmJezici_KolonaOpisOpcije
        End Get
        Set(value As String)
            Me._frmJezici_KolonaOpisOpcije = value
            Me.NotifyPropertyChanged("frmJezici_KolonaOpisOpcije")
        End Set
    End Property

    Public Property frmJezici_KolonaTekst As String
        Get
            Return Me._frmJezici_KolonaTekst
        End Get
        Set(value As String)
            Me._frmJezici_KolonaTekst = value
            Me.NotifyPropertyChanged("frmJezici_KolonaTekst")
        End Set
    End Property

    Public Property frmJezici_Label1 As String
        Get
            Return Me._frmJezici_Label1
        End Get
        Set(value As String)
            Me._frmJezici_Label1 = value
            Me.NotifyPropertyChanged("frmJezici_Label1")
        End Set
    End Property

    Public Property frmJezici_lnkDodaj As String
        Get
            Return Me._frmJezici_lnkDodaj
        End Get
        Set(value As String)
            Me._frmJezici_lnkDodaj = value
            Me.NotifyPropertyChanged("frmJezici_lnkDodaj")
        End Set
    End Property

    Public Property frmJezici_lnkPromijenaPonisti As String
        Get
            Return Me._frmJezici_lnkPromijenaPonisti
        End Get
        Set(value As String)
            Me._frmJezici_lnkPromijenaPonisti = value
            Me.NotifyPropertyChanged("frmJezici_lnkPromijenaPonisti")
        End Set
    End Property

    Public Property frmJezici_lnkUrediJezik As String
        Get
            Return Me._frmJezici_lnkUrediJezik
        End Get
        Set(value As String)
            Me._frmJezici_lnkUrediJezik = value
            Me.NotifyPropertyChanged("frmJezici_lnkUrediJezik")
        End Set
    End Property

    Public Property frmJezici_NazivJezika As String
        Get
            Return Me._frmJezici_NazivJezika
        End Get
        Set(value As String)
            Me._frmJezici_NazivJezika = value
            Me.NotifyPropertyChanged("frmJezici_NazivJezika")
        End Set
    End Property

    Public Property frmJezici_PrevodGoogle As String
        Get
            Return Me._frmJezici_PrevodGoogle
        End Get
        Set(value As String)
            Me._frmJezici_PrevodGoogle = value
            Me.NotifyPropertyChanged("frmJezici_PrevodGoogle")
        End Set
    End Property

#End Region

#Region "frmMail.Designer"

    Public Property frmMail_btnSaljiPoruku As String
        Get
            Return Me._frmMail_btnSaljiPoruku
        End Get
        Set(value As String)
            Me._frmMail_btnSaljiPoruku = value
            Me.NotifyPropertyChanged("frmMail_btnSaljiPoruku")
        End Set
    End Property

    Public Property frmMail_KolonaMailAdresa As String
        Get
            Return Me._frmMail_KolonaMailAdresa
        End Get
        Set(value As String)
            Me._frmMail_KolonaMailAdresa = value
            Me.NotifyPropertyChanged("frmMail_KolonaMailAdresa")
        End Set
    End Property

    Public Property frmMail_KolonaNaslov As String
        Get
            Return Me._frmMail_KolonaNaslov
        End Get
        Set(value As String)
            Me._frmMail_KolonaNaslov = value
            Me.NotifyPropertyChanged("frmMail_KolonaNaslov")
        End Set
    End Property

    Public Property frmMail_KolonaNaziv As String
        Get
            Return Me._frmMail_KolonaNaziv
        End Get
        Set(value As String)
            Me._frmMail_KolonaNaziv = value
            Me.NotifyPropertyChanged("frmMail_KolonaNaziv")
        End Set
    End Property

    Public Property frmMail_KolonaPoruka As String
        Get
            Return Me._frmMail_KolonaPoruka
        End Get
        Set(value As String)
            Me._frmMail_KolonaPoruka = value
            Me.NotifyPropertyChanged("frmMail_KolonaPoruka")
        End Set
    End Property

    Public Property frmMail_Kopija As String
        Get
            Return Me._frmMail_Kopija
        End Get
        Set(value As String)
            Me._frmMail_Kopija = value
            Me.NotifyPropertyChanged("frmMail_Kopija")
        End Set
    End Property

    Public Property frmMail_Makni As String
        Get
            Return Me._frmMail_Makni
        End Get
        Set(value As String)
            Me._frmMail_Makni = value
            Me.NotifyPropertyChanged("frmMail_Makni")
        End Set
    End Property

    Public Property frmMail_NaslovPoruke As String
        Get
            Return Me._frmMail_NaslovPoruke
        End Get
        Set(value As String)
            Me._frmMail_NaslovPoruke = value
            Me.NotifyPropertyChanged("frmMail_NaslovPoruke")
        End Set
    End Property

    Public Property frmMail_NevidljivaKopija As String
        Get
            Return Me._frmMail_NevidljivaKopija
        End Get
        Set(value As String)
            Me._frmMail_NevidljivaKopija = value
            Me.NotifyPropertyChanged("frmMail_NevidljivaKopija")
        End Set
    End Property

    Public Property frmMail_Primatelj As String
        Get
            Return Me._frmMail_Primatelj
        End Get
        Set(value As String)
            Me._frmMail_Primatelj = value
            Me.NotifyPropertyChanged("frmMail_Primatelj")
        End Set
    End Property

    Public Property frmMail_Privitak As String
        Get
            Return Me._frmMail_Privitak
        End Get
        Set(value As String)
            Me._frmMail_Privitak = value
            Me.NotifyPropertyChanged("frmMail_Privitak")
        End Set
    End Property

    Public Property frmMail_SAKRIJ As String
        Get
            Return Me._frmMail_SAKRIJ
        End Get
        Set(value As String)
            Me._frmMail_SAKRIJ = value
            Me.NotifyPropertyChanged("frmMail_SAKRIJ")
        End Set
    End Property

    Public Property frmMail_TekstPoruke As String
        Get
            Return Me._frmMail_TekstPoruke
        End Get
        Set(value As String)
            Me._frmMail_TekstPoruke = value
            Me.NotifyPropertyChanged("frmMail_TekstPoruke")
        End Set
    End Property

    Public Property frmMail_Trazi As String
        Get
            Return Me._frmMail_Trazi
        End Get
        Set(value As String)
            Me._frmMail_Trazi = value
            Me.NotifyPropertyChanged("frmMail_Trazi")
        End Set
    End Property

    Public Property frmMail_Uzmi As String
        Get
            Return Me._frmMail_Uzmi
        End Get
        Set(value As String)
            Me._frmMail_Uzmi = value
            Me.NotifyPropertyChanged("frmMail_Uzmi")
        End Set
    End Property

    Public Property frmMail_WindowText As String
        Get
            Return Me._frmMail_WindowText
        End Get
        Set(value As String)
            Me._frmMail_WindowText = value
            Me.NotifyPropertyChanged("frmMail_WindowText")
        End Set
    End Property

#End Region

#Region "frmNarudzbenice.Designer"

    Public Property frmNarudzbenice_btnSpremi As String
        Get
            Return Me._frmNarudzbenice_btnSpremi
        End Get
        Set(value As String)
            Me._frmNarudzbenice_btnSpremi = value
            Me.NotifyPropertyChanged("frmNarudzbenice_btnSpremi")
        End Set
    End Property

    Public Property frmNarudzbenice_tMnNova As String
        Get
            Return Me._frmNarudzbenice_tMnNova
        End Get
        Set(value As String)
            Me._frmNarudzbenice_tMnNova = value
            Me.NotifyPropertyChanged("frmNarudzbenice_tMnNova")
        End Set
    End Property

    Public Property frmNarudzbenice_tMnNovaIno As String
        Get
            Return Me._frmNarudzbenice_tMnNovaIno
        End Get
        Set(value As String)
            Me._frmNarudzbenice_tMnNovaIno = value
            Me.NotifyPropertyChanged("frmNarudzbenice_tMnNovaIno")
        End Set
    End Property

    Public Property frmNarudzbenice_tMnNovaInoLike As String
        Get
            Return Me._frmNarudzbenice_tMnNovaInoLike
        End Get
        Set(value As String)
            Me._frmNarudzbenice_tMnNovaInoLike = value
            Me.NotifyPropertyChanged("frmNarudzbenice_tMnNovaInoLike")
        End Set
    End Property

    Public Property frmNarudzbenice_tMnNovaLike As String
        Get
            Return Me._frmNarudzbenice_tMnNovaLike
        End Get
        Set(value As String)
            Me._frmNarudzbenice_tMnNovaLike = value
            Me.NotifyPropertyChanged("frmNarudzbenice_tMnNovaLike")
        End Set
    End Property

    Public Property frmNarudzbenice_tMnPrenosDostavnica As String
        Get
            Return Me._frmNarudzbenice_tMnPrenosDostavnica
        End Get
        Set(value As String)
            Me._frmNarudzbenice_tMnPrenosDostavnica = value
            Me.NotifyPropertyChanged("frmNarudzbenice_tMnPrenosDostavnica")
        End Set
    End Property

#End Region

#Region "frmNormativi.Designer"

    Public Property frmNormativi_dokNormativ As String
        Get
            Return Me._frmNormativi_dokNormativ
        End Get
        Set(value As String)
            Me._frmNormativi_dokNormativ = value
            Me.NotifyPropertyChanged("frmNormativi_dokNormativ")
        End Set
    End Property

    Public Property frmNormativi_TabText As String
        Get
            Return Me._frmNormativi_TabText
        End Get
        Set(value As String)
            Me._frmNormativi_TabText = value
            Me.NotifyPropertyChanged("frmNormativi_TabText")
        End Set
    End Property

    Public Property frmNormativi_tBtnNoviNormativ As String
        Get
            Return Me._frmNormativi_tBtnNoviNormativ
        End Get
        Set(value As String)
            Me._frmNormativi_tBtnNoviNormativ = value
            Me.NotifyPropertyChanged("frmNormativi_tBtnNoviNormativ")
        End Set
    End Property

#End Region

#Region "frmOdabirZiro.Designer"

    Public Property frmOdabirZiro_Label1 As String
        Get
            Return Me._frmOdabirZiro_Label1
        End Get
        Set(value As String)
            Me._frmOdabirZiro_Label1 = value
            Me.NotifyPropertyChanged("frmOdabirZiro_Label1")
            Me.NotifyPropertyChanged("frmOdabirZiro_Label1_Dvotocka")
        End Set
    End Property

    Public Property frmOdabirZiro_Label1_Dvotocka As String
        Get
            Return Me._frmOdabirZiro_Label1 & " :"
        End Get
        Set(value As String)

        End Set
    End Property

#End Region

#Region "frmOpomene.Designer"

    Public Property frmOpomene_Label2 As String
        Get
            Return Me._frmOpomene_Label2
        End Get
        Set(value As String)
            Me._frmOpomene_Label2 = value
            Me.NotifyPropertyChanged("frmOpomene_Label2")
        End Set
    End Property

    Public Property frmOpomene_Label1 As String
        Get
            Return Me._frmOpomene_Label1
        End Get
        Set(value As String)
            Me._frmOpomene_Label1 = value
            Me.NotifyPropertyChanged("frmOpomene_Label1")
        End Set
    End Property

    Public Property frmOpomene_Label3 As String
        Get
            Return Me._frmOpomene_Label3
        End Get
        Set(value As String)
            Me._frmOpomene_Label3 = value
            Me.NotifyPropertyChanged("frmOpomene_Label3")
        End Set
    End Property

    Public Property frmOpomene_Label5 As String
        Get
            Return Me._frmOpomene_Label5
        End Get
        Set(value As String)
            Me._frmOpomene_Label5 = value
            Me.NotifyPropertyChanged("frmOpomene_Label5")
        End Set
    End Property

    Public Property frmOpomene_Lable4 As String
        Get
            Return Me._frmOpomene_Lable4
        End Get
        Set(value As String)
            Me._frmOpomene_Lable4 = value
            Me.NotifyPropertyChanged("frmOpomene_Lable4")
        End Set
    End Property

    Public Property frmOpomene_Salji As String
        Get
            Return Me._frmOpomene_Salji
        End Get
        Set(value As String)
            Me._frmOpomene_Salji = value
            Me.NotifyPropertyChanged("frmOpomene_Salji")
        End Set
    End Property

#End Region

#Region "frmOstalo.Designer"

    Public Property frmOstalo_Grupe As String
        Get
            Return Me._frmOstalo_Grupe
        End Get
        Set(value As String)
            Me._frmOstalo_Grupe = value
            Me.NotifyPropertyChanged("frmOstalo_Grupe")
        End Set
    End Property

    Public Property frmOstalo_Mjere As String
        Get
            Return Me._frmOstalo_Mjere
        End Get
        Set(value As String)
            Me._frmOstalo_Mjere = value
            Me.NotifyPropertyChanged("frmOstalo_Mjere")
        End Set
    End Property

    Public Property frmOstalo_NaciniPlacanja As String
        Get
            Return Me._frmOstalo_NaciniPlacanja
        End Get
        Set(value As String)
            Me._frmOstalo_NaciniPlacanja = value
            Me.NotifyPropertyChanged("frmOstalo_NaciniPlacanja")
        End Set
    End Property

    Public Property frmOstalo_NazivGrupeArtikala As String
        Get
            Return Me._frmOstalo_NazivGrupeArtikala
        End Get
        Set(value As String)
            Me._frmOstalo_NazivGrupeArtikala = value
            Me.NotifyPropertyChanged("frmOstalo_NazivGrupeArtikala")
        End Set
    End Property

    Public Property frmOstalo_NazivMjerneJedinice As String
        Get
            Return Me._frmOstalo_NazivMjerneJedinice
        End Get
        Set(value As String)
            Me._frmOstalo_NazivMjerneJedinice = value
            Me.NotifyPropertyChanged("frmOstalo_NazivMjerneJedinice")
        End Set
    End Property

    Public Property frmOstalo_NazivPoreza As String
        Get
            Return Me._frmOstalo_NazivPoreza
        End Get
        Set(value As String)
            Me._frmOstalo_NazivPoreza = value
            Me.NotifyPropertyChanged("frmOstalo_NazivPoreza")
            Me.NotifyPropertyChanged("frmOstalo_NazivPoreza_Dvotocka")
        End Set
    End Property

    Public Property frmOstalo_NazivPoreza_Dvotocka As String
        Get
            Return Me._frmOstalo_NazivPoreza & " :"
        End Get
        Set(value As String)

        End Set
    End Property

    Public Property frmOstalo_NazivSkladista As String
        Get
            Return Me._frmOstalo_NazivSkladista
        End Get
        Set(value As String)
            Me._frmOstalo_NazivSkladista = value
            Me.NotifyPropertyChanged("frmOstalo_NazivSkladista")
        End Set
    End Property

#End Region

End Class
