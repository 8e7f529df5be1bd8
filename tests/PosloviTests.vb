' One test a job of ../shared/JOBS.md, through TrenutniJezik as the host program creates it.
Public Class PosloviTests

    ''' <summary>
    ''' The folder holds only the schema, so the Hrvatski row with GID 17 and its 38 words must come
    ''' from the TrenutniJezik constructor; its BrojRacuna is the built-in text that UcitajDefault
    ''' and PropertyDajDefaultValue also give.
    ''' </summary>
    <Fact>
    Sub Open_SeedsTheDefaultLanguageIntoAFileWithoutOne()
        Dim mapa = NovaBaza()
        Using jezik As New TrenutniJezik(mapa)
            Assert.Equal(1L, CLng(Izvrsi(mapa, "SELECT COUNT(*) FROM Jezici WHERE Naziv = 'Hrvatski' AND Osnovni = 1 AND GID = 17 AND Veznik = 'i'")))
            Assert.Equal(38L, CLng(Izvrsi(mapa, "SELECT COUNT(*) FROM Rijeci WHERE IDJezik = (SELECT ID FROM Jezici) AND Vrsta = 0")))
            Assert.Equal("RAČUN br. ", Izvrsi(mapa, "SELECT Vrijednost FROM Rijeci WHERE Sta = 'BrojRacuna'"))
        End Using
    End Sub

    <Fact>
    Sub List_RefreshJezikaReloadsTheLanguageTable()
        ' Deutsch is inserted after construction, so only RefreshJezika can raise the count to 3.
        ' DodajJezik sets GID to id * 10, hence the 30 in the expected ItemArray, which follows
        ' the reader's column order.
        Dim mapa = DvaJezika()
        Using jezik As New TrenutniJezik(mapa)
            DodajJezik(mapa, 3, "Deutsch", 0, "und")
            jezik.RefreshJezika()
            Assert.Equal(3, jezik.TablaJezici.Rows.Count)
            Assert.Equal(New Object() {3, "Deutsch", 0, 30, "und"}, jezik.TablaJezici.Rows(2).ItemArray)
        End Using
    End Sub

    <Fact>
    Sub DefaultLanguage_IdAndNameOfTheRowWithOsnovni1()
        ' ID 7 is the only row with Osnovni = 1 and comes after ID 4, so the first row in the
        ' table would not pass.
        Dim mapa = NovaBaza()
        DodajJezik(mapa, 4, "English", 0, "and")
        DodajJezik(mapa, 7, "Hrvatski", 1, "i")
        DodajRijec(mapa, 7, "Rbr", "Rbr.")
        Using jezik As New TrenutniJezik(mapa)
            Assert.Equal(7, jezik.DajIDJezikOsnovni())
            Assert.Equal("Hrvatski", jezik.DajNazivJezikOsnovni())
        End Using
    End Sub

    <Fact>
    Sub Load_UcitajJezikSetsIdVeznikWordsAndNumberGroups()
        ' Stotina and MilijardaM are the first and last group words that DvaJezika inserts into
        ' IznosiGrupe for language 2.
        Using jezik As New TrenutniJezik(DvaJezika())
            jezik.UcitajJezik(2)
            Assert.Equal(2, jezik.IDJezik)
            Assert.Equal("and", jezik.Veznik)
            Assert.Equal("INVOICE no. ", jezik.BrojRacuna)
            Assert.Equal("TOTAL :", jezik.DokumentUkupno)
            Assert.Equal("hundred", jezik.Stotina)
            Assert.Equal("billions", jezik.MilijardaM)
        End Using
    End Sub

    <Fact>
    Sub LoadDefault_UcitajOsnovniLoadsTheHighestDefaultId()
        Dim mapa = DvaJezika()
        ' Both rows are marked default before construction; ID 2 is then cleared, so the first
        ' UcitajOsnovni can only pick ID 1.
        Izvrsi(mapa, "UPDATE Jezici SET Osnovni = 1")
        Using jezik As New TrenutniJezik(mapa)
            Izvrsi(mapa, "UPDATE Jezici SET Osnovni = 0 WHERE ID = 2")
            jezik.UcitajJezik(1)
            jezik.UcitajOsnovni()
            Assert.Equal(1, jezik.IDJezik)
            Assert.Equal("RAČUN broj ", jezik.BrojRacuna)
            ' With both rows marked again, the test expects the higher ID, 2, to be loaded.
            Izvrsi(mapa, "UPDATE Jezici SET Osnovni = 1")
            jezik.UcitajOsnovni()
            Assert.Equal(2, jezik.IDJezik)
            Assert.Equal("INVOICE no. ", jezik.BrojRacuna)
        End Using
    End Sub

    <Fact>
    Sub Reset_UcitajDefaultPutsTheBuiltInCroatianTextsBack()
        Using jezik As New TrenutniJezik(DvaJezika())
            ' English is loaded first so that each asserted value differs from the built-in text,
            ' which proves UcitajDefault overwrote it; Veznik goes from "and" back to "i".
            jezik.UcitajJezik(2)
            jezik.UcitajDefault()
            Assert.Equal("RAČUN br. ", jezik.BrojRacuna)
            Assert.Equal("UKUPNO ZA PLATITI :", jezik.DokumentUkupno)
            Assert.Equal("i", jezik.Veznik)
            Assert.Equal("sto", jezik.Stotina)
            Assert.Equal("stotine", jezik.StotinaM)
            Assert.Equal("milijarde", jezik.MilijardaM)
        End Using
    End Sub

    <Fact>
    Sub DefaultValue_BuiltInTextByNameAndEmptyForAnUnknownName()
        Using jezik As New TrenutniJezik(NovaBaza())
            Assert.Equal("RAČUN br. ", jezik.PropertyDajDefaultValue("BrojRacuna"))
            Assert.Equal("IZNOS :", jezik.PropertyDajDefaultValue("IznosIznos"))
            ' "Nepoznato" matches no Case, so the initial String.Empty is returned.
            Assert.Equal("", jezik.PropertyDajDefaultValue("Nepoznato"))
        End Using
    End Sub

    <Fact>
    Sub NumberWords_DajStringBrojReadsTheColumnOfStaForTheActiveLanguage()
        Using jezik As New TrenutniJezik(DvaJezika())
            jezik.UcitajJezik(2)
            ' Both words come from the number 5 row of IznosiBroj; the second argument picks the
            ' column, 3 for the plain word and 2 for the thousand form.
            Assert.Equal("five", jezik.DajStringBroj(5, 3))
            Assert.Equal("five thousand", jezik.DajStringBroj(5, 2))
        End Using
    End Sub

    <Fact>
    Sub Binding_SetterRaisesItsOwnAndItsDerivedNames()
        Using jezik As New TrenutniJezik(NovaBaza())
            Dim imena As New List(Of String)
            AddHandler jezik.PropertyChanged, Sub(s, e) imena.Add(e.PropertyName)
            jezik.Global_ProdajnaVrijednostMalo = "Vrijednost"
            ' The order is checked as well: the property's own name first, then its derived
            ' Dvotocka name.
            Assert.Equal({"Global_ProdajnaVrijednostMalo", "Global_ProdajnaVrijednostMalo_Dvotocka"}, imena)
            Assert.Equal("Vrijednost :", jezik.Global_ProdajnaVrijednostMalo_Dvotocka)
            ' The uppercase caption reads the same field even though its own name was not raised.
            Assert.Equal("VRIJEDNOST :", jezik.Global_ProdajnaVrijednost_Dvotocka)
        End Using
    End Sub

    <Fact>
    Sub Close_DisposeReleasesTheFile()
        Dim mapa = NovaBaza()
        Dim jezik As New TrenutniJezik(mapa)
        jezik.DajStringBroj(1, 3)
        Assert.Equal(1, OtvorenoPuta(mapa))
        jezik.Dispose()
        ' The second Dispose must not throw, and the file must still be fully released afterwards.
        jezik.Dispose()
        Assert.Equal(0, OtvorenoPuta(mapa))
    End Sub

    ' How many of this process's file descriptors point at the folder's Jezici.sqlite.
    Private Shared Function OtvorenoPuta(mapa As String) As Integer
        ' Objects waiting for finalization may still hold descriptors, so they are finalized
        ' before counting.
        GC.Collect()
        GC.WaitForPendingFinalizers()
        Dim datoteka = Path.Combine(mapa, "Jezici.sqlite")
        Dim cilj(4095) As Byte
        Return Directory.GetFiles("/proc/self/fd").Count(
            Function(fd)
                ' readlink does not add a terminating NUL and returns -1 on failure, so only a
                ' positive length is decoded and compared.
                Dim duljina = CInt(readlink(fd, cilj, New IntPtr(cilj.Length)))
                Return duljina > 0 AndAlso Text.Encoding.UTF8.GetString(cilj, 0, duljina) = datoteka
            End Function)
    End Function

    ''' <summary>
    ''' readlink resolves each /proc/self/fd link to its target path, which works only on Linux.
    ''' </summary>
    <Runtime.InteropServices.DllImport("libc")>
    Private Shared Function readlink(path As String, buf As Byte(), size As IntPtr) As IntPtr
    End Function

End Class
