' The rules, branches and error paths the jobs rest on.
Public Class PraviloTests

    <Fact>
    Sub Seed_FileWithADefaultIsNotSeededAndItsWordsAreLoaded()
        Dim mapa = DvaJezika()
        Using jezik As New TrenutniJezik(mapa)
            ' The counts are read right after construction, so a file that already has a default
            ' language keeps exactly its two languages and three words and gets no seeded rows
            ' added.
            Assert.Equal(2L, CLng(Izvrsi(mapa, "SELECT COUNT(*) FROM Jezici")))
            Assert.Equal(3L, CLng(Izvrsi(mapa, "SELECT COUNT(*) FROM Rijeci")))
            Assert.Equal(1, jezik.IDJezik)
            Assert.Equal("RAČUN broj ", jezik.BrojRacuna)
        End Using
    End Sub

    <Fact>
    Sub OlderLayout_SeedsWithoutGidAndVeznikAndListsThreeColumns()
        Dim mapa = NovaBaza()
        ' Dropping GID and Veznik makes the older table layout; construction still seeds all 35
        ' words into it.
        Izvrsi(mapa, "ALTER TABLE Jezici DROP COLUMN GID; ALTER TABLE Jezici DROP COLUMN Veznik")
        Using jezik As New TrenutniJezik(mapa)
            Assert.Equal(35L, CLng(Izvrsi(mapa, "SELECT COUNT(*) FROM Rijeci")))
            jezik.RefreshJezika()
            ' The refreshed row still has five entries, and the two columns the file lacks come
            ' back as DBNull.
            Assert.Equal(New Object() {1, "Hrvatski", 1, DBNull.Value, DBNull.Value}, jezik.TablaJezici.Rows(0).ItemArray)
        End Using
    End Sub

    <Fact>
    Sub UcitajJezik_FallsBackToTheDefaultUsesCroatianNumberWordsAndTakesVeznikFromTheList()
        Dim mapa = DvaJezika()
        Using jezik As New TrenutniJezik(mapa)
            ' Language 3 has no words, so loading it falls back to the default, ID 1, and its
            ' text.
            DodajJezik(mapa, 3, "Bez rijeci", 0, "y")
            jezik.UcitajJezik(3)
            Assert.Equal(1, jezik.IDJezik)
            Assert.Equal("RAČUN broj ", jezik.BrojRacuna)

            DodajJezik(mapa, 4, "Deutsch", 0, "und")
            DodajRijec(mapa, 4, "BrojRacuna", "RECHNUNG Nr. ")
            ' Language 2 is loaded first so that switching to 4 afterwards has to replace values
            ' that are already loaded.
            jezik.UcitajJezik(2)
            jezik.UcitajJezik(4)
            Assert.Equal("RECHNUNG Nr. ", jezik.BrojRacuna)
            ' Only BrojRacuna has a German word, while the number words stay Croatian.
            Assert.Equal("sto", jezik.Stotina)
            Assert.Equal("milijuna", jezik.MilijunM)
            ' Veznik still reads "i" because it is taken from the cached language list, which was
            ' filled before language 4 was added; after RefreshJezika it becomes "und".
            Assert.Equal("i", jezik.Veznik)
            jezik.RefreshJezika()
            jezik.UcitajJezik(4)
            Assert.Equal("und", jezik.Veznik)
        End Using
    End Sub

    <Fact>
    Sub DajStringBroj_EmptyForNoRowAnEmptyCellOrAnUnknownSta()
        Using jezik As New TrenutniJezik(DvaJezika())
            ' Each call covers one empty case: a number with no row, a cell with nothing in it, or
            ' a sta value that is not handled.
            Assert.Equal("", jezik.DajStringBroj(5, 3))
            jezik.UcitajJezik(2)
            Assert.Equal("", jezik.DajStringBroj(6, 3))
            Assert.Equal("", jezik.DajStringBroj(5, 1))
            Assert.Equal("", jezik.DajStringBroj(5, 0))
            Assert.Equal("", jezik.DajStringBroj(5, 4))
        End Using
    End Sub

    <Fact>
    Sub DefaultLanguage_MinusOneAndEmptyWithoutADefaultRow()
        Dim mapa = NovaBaza()
        DodajJezik(mapa, 1, "English", 0, "and")
        Using jezik As New TrenutniJezik(mapa)
            ' Without a default row, the ID lookup returns -1 and the name lookup returns an empty
            ' string.
            Assert.Equal(-1, jezik.DajIDJezikOsnovni())
            Assert.Equal("", jezik.DajNazivJezikOsnovni())
        End Using
    End Sub

    <Fact>
    Sub Open_FolderWithoutTheFileEndsInTheMessageBoxAndKeepsTheBuiltInTexts()
        Dim naslovi As New List(Of String)
        Dim jezik As TrenutniJezik
        ' The constructor blocks in a modal message box. Ticks still fire on the same thread while
        ' that box runs its message loop, so the handler records each open form's title and closes
        ' it.
        Using sat As New System.Windows.Forms.Timer With {.Interval = 200}
            AddHandler sat.Tick,
                Sub()
                    For Each prozor In System.Windows.Forms.Application.OpenForms.Cast(Of System.Windows.Forms.Form).ToList()
                        naslovi.Add(prozor.Text)
                        prozor.Close()
                    Next
                End Sub
            sat.Start()
            jezik = New TrenutniJezik(NovaMapa())
        End Using
        Assert.Contains("Greška", naslovi)
        ' No table was loaded, so the built-in texts apply, which differ from the seeded "RAČUN
        ' broj ".
        Assert.Equal(0, jezik.TablaJezici.Rows.Count)
        Assert.Equal("RAČUN br. ", jezik.BrojRacuna)
        Assert.Equal("sto", jezik.Stotina)
        ' jezik was declared outside a Using block, so it has to be disposed here.
        jezik.Dispose()
    End Sub

    <Fact>
    Sub MendedSlips_NotificationsUnderOwnNamesAndColonCaptions()
        Using jezik As New TrenutniJezik(NovaBaza())
            Dim imena As New List(Of String)
            AddHandler jezik.PropertyChanged, Sub(s, e) imena.Add(e.PropertyName)
            jezik.frmUnosNarudzbenice_VrijediDana = "Vrijedi dana"
            jezik.Global_ProdajnaVrijednost_Dvotocka = ""
            ' Setting a plain caption also raises the event for its colon variant, and setting a
            ' colon caption to an empty string still raises its own event.
            Assert.Equal({"frmUnosNarudzbenice_VrijediDana", "frmUnosNarudzbenice_VrijediDana_Dvotocka", "Global_ProdajnaVrijednost_Dvotocka"}, imena)
            ' The colon captions end in a space followed by a colon.
            Assert.Equal("Komentar :", jezik.Global_Komentar_Dvotocka)
            Assert.Equal("Nabava iznos :", jezik.Global_NabavaIznos_Dvotocka)
            Assert.Equal("Žiro račun :", jezik.Global_ZiroRacun_Dvotocka)
        End Using
    End Sub

End Class
