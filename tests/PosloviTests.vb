' One test a job of ../shared/JOBS.md, through TrenutniJezik as the host program creates it.
Public Class PosloviTests

    <Fact>
    Sub Open_SeedsHrvatskiIntoAnEmptyFile()
        Dim mapa = NovaBaza()
        Using jezik As New TrenutniJezik(mapa)
            Assert.Equal("Hrvatski", Izvrsi(mapa, "SELECT Naziv FROM Jezici WHERE Osnovni = 1 AND GID = 17 AND Veznik = 'i'"))
            Assert.Equal("RAČUN br. ", Izvrsi(mapa, "SELECT Vrijednost FROM Rijeci WHERE Sta = 'BrojRacuna'"))
        End Using
    End Sub

End Class
