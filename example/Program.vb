' Does the host program's part: Jezici.Primjer FOLDER [ID] [NUMBER]
Module Program

    Sub Main(args As String())
        ' The path is made absolute against the current directory before it reaches the
        ' constructor. With no arguments, args(0) throws before anything is printed.
        Dim jezik As New TrenutniJezik(IO.Path.GetFullPath(args(0)))

        For Each red As DataRow In jezik.TablaJezici.Rows
            ' Each row is read by column name. The table must have ID, Naziv and Osnovni columns,
            ' or the DataRow indexer throws.
            Console.WriteLine("{0}  {1}  Osnovni {2}", red("ID"), red("Naziv"), red("Osnovni"))
        Next
        Console.WriteLine("Osnovni jezik: {0} {1}", jezik.DajIDJezikOsnovni(), jezik.DajNazivJezikOsnovni())

        If args.Length > 1 Then jezik.UcitajJezik(CInt(args(1)))
        Console.WriteLine("IDJezik: {0}, Veznik: {1}", jezik.IDJezik, jezik.Veznik)
        Console.WriteLine("BrojRacuna: {0}", jezik.BrojRacuna)
        Console.WriteLine("DokumentUkupno: {0}", jezik.DokumentUkupno)
        Console.WriteLine("Stranica: {0}", jezik.Stranica)
        Console.WriteLine("Stotina: {0}", jezik.Stotina)
        Console.WriteLine("Tisuca: {0}", jezik.Tisuca)

        If args.Length > 2 Then
            ' This goes through every sta value DajStringBroj accepts, from Jedinicno (3) down to
            ' Milijarda (0), for one number.
            For Each sta In {3, 2, 1, 0}
                Console.WriteLine("DajStringBroj({0}, {1}): {2}", args(2), sta, jezik.DajStringBroj(CInt(args(2)), sta))
            Next
        End If

        jezik.Dispose()
    End Sub

End Module
