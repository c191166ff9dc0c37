''' <summary>
''' The start of the program and its database upgrade (basPrincipale.Main, basConversioni.Conversioni).
''' </summary>
Public Class ConversioniTest
    Inherits ProvaSuDatabase

    ''' <summary>
    ''' Each name is a column of Anagrafiche. DatabasePrecedente builds its INSERT from this list,
    ''' and the copy test reads the list back one column at a time, so a column added here is filled
    ''' and checked in both places.
    ''' </summary>
    Private Shared ReadOnly CampiAnagrafiche As String() = {"CodiceAna", "RagioneSociale", "Nome", "CodiceFiscale",
        "PartitaIVASigla", "PartitaIVA", "Persona", "Comune", "Provincia", "Sesso", "ComuneNascita", "ProvinciaNascita",
        "DataNascita", "DelegatoRagioneSociale", "DelegatoPartitaIVASigla", "DelegatoPartitaIVA", "CodiceUA",
        "SezioneDoganale", "ProgressivoSede"}

    ''' <summary>The Release row as "Major|Minor|Revision".</summary>
    Private Function VersioneSalvata(Db As String) As Object
        ' With SQLite's || operator, a NULL in any of the three columns makes the whole result
        ' NULL. A saved 1.2.0 reads as "001|002|000" because the parts are stored as zero-padded
        ' text.
        Return Valore(Db, "SELECT Major || '|' || Minor || '|' || Revision FROM Release")
    End Function

    ''' <summary>The ANA_CLI_FOR rows as "CODICESTATO CODICEIVA DENOMINAZIONE", sorted and joined by "|".</summary>
    Private Function RigheAnaCliFor(Db As String) As Object
        ' The inner ORDER BY sorts the rows before they are joined. An empty ANA_CLI_FOR gives
        ' NULL rather than an empty string.
        Return Valore(Db, "SELECT GROUP_CONCAT(Riga, '|') FROM (SELECT CODICESTATO || ' ' || CODICEIVA || ' ' || DENOMINAZIONE AS Riga FROM ANA_CLI_FOR ORDER BY 1)")
    End Function

    <Fact>
    Public Sub Avvio_SuUnDatabaseNuovo_CaricaICodiciServizioESalvaLaVersione()
        Dim Db = NuovoDatabase()

        Avvia(Db)

        ' A new database has an empty CODICE_SERVIZIO, so all 728 rows come from the start-up
        ' load.
        Assert.Equal(728L, Valore(Db, "SELECT COUNT(*) FROM CODICE_SERVIZIO"))
        Assert.Equal("Servizi di supporto alla produzione vegetale", Valore(Db, "SELECT DESCRIZIONE FROM CODICE_SERVIZIO WHERE CODICE = @p0", "01611"))
        ' The version is written even when Release had no row at all.
        Assert.Equal("001|002|000", VersioneSalvata(Db))
    End Sub

    ''' <summary>
    ''' A second start must reuse the single Release row, not add another one.
    ''' </summary>
    <Fact>
    Public Sub Release_RestaUnaSolaRigaDopoDueAvvii()
        Dim Db = NuovoDatabase()

        Avvia(Db)
        Avvia(Db)

        Assert.Equal(1L, Valore(Db, "SELECT COUNT(*) FROM Release"))
    End Sub

    <Fact>
    Public Sub Versione_ConUnaParteNullaONonNumericaVale1_0_0_Mentre1_10_0SaltaLaRicarica()
        ' A version read as 1.0.0 reloads the codes and so drops the row put in here; 1.10.0 keeps it.
        For Each Versione In {New Object() {DBNull.Value, "2", "0", 728L},
                              New Object() {"1", "x", "0", 728L},
                              New Object() {"1", "10", "0", 1L}}
            ' Each case needs its own fresh schema, because the Release row and the extra code row
            ' differ per case.
            Dim Db = NuovoDatabase()
            ' DBNull.Value binds as SQL NULL, which gives the case whose major part is null.
            Esegui(Db, "INSERT INTO Release (Major, Minor, Revision) VALUES (@p0, @p1, @p2)", Versione(0), Versione(1), Versione(2))
            Esegui(Db, "INSERT INTO CODICE_SERVIZIO (CODICE, DESCRIZIONE) VALUES (@p0, @p1)", "ZZZZZ", "Vecchio")

            Avvia(Db)

            ' In the last case only ZZZZZ remains, count 1. The Minor part "10" is read as the
            ' number 10, which is above 2, so there is no reload. As text, "10" would sort before
            ' "2".
            Assert.Equal(Versione(3), Valore(Db, "SELECT COUNT(*) FROM CODICE_SERVIZIO"))
            ' In all three cases, the start-up saves 1.2.0, including the case that started at
            ' 1.10.0.
            Assert.Equal("001|002|000", VersioneSalvata(Db))
            ' NuovoDatabase reuses the same file name on every pass. Deleting the file lets the
            ' next case start from a new file.
            File.Delete(Db)
        Next
    End Sub

    <Fact>
    Public Sub Ricarica_SvuotaPrimaLaTabellaETagliaLeDescrizioniA255Caratteri()
        Dim Db = NuovoDatabase()
        ' Version 1.1.5 is older than 1.2.0, so the start-up reloads the codes.
        Esegui(Db, "INSERT INTO Release (Major, Minor, Revision) VALUES ('001', '001', '005')")
        ' The second row repeats the real code 01611 with a wrong description. The test later
        ' finds neither this row nor ZZZZZ, so the table is emptied before the load rather than
        ' merged with it.
        Esegui(Db, "INSERT INTO CODICE_SERVIZIO (CODICE, DESCRIZIONE) VALUES (@p0, @p1), (@p2, @p3)", "ZZZZZ", "Vecchio", "01611", "Doppione")

        Avvia(Db)

        Assert.Equal(0L, Valore(Db, "SELECT COUNT(*) FROM CODICE_SERVIZIO WHERE CODICE = @p0 OR DESCRIZIONE = @p1", "ZZZZZ", "Doppione"))
        Assert.Equal(728L, Valore(Db, "SELECT COUNT(*) FROM CODICE_SERVIZIO"))
        Dim Lunga = CStr(Valore(Db, "SELECT DESCRIZIONE FROM CODICE_SERVIZIO WHERE CODICE = @p0", "29329"))
        ' The stored description is cut at exactly 255 characters. The check on its start shows
        ' the cut keeps the beginning of the text.
        Assert.Equal(255, Lunga.Length)
        Assert.StartsWith("Servizi di assemblaggio di parti ed accessori n.c.a. di autoveicoli", Lunga)
    End Sub

    ''' <summary>A previous year's database with one full Anagrafiche row and the given ANA_CLI_FOR rows.</summary>
    Private Function DatabasePrecedente(ParamArray CliFor() As String) As String
        Dim Db = NuovoDatabase("Intrastat2017.mdb")
        ' DataNascita gets a real date. Every other column gets "v " plus its own name, so a value
        ' copied into the wrong column fails the comparison.
        Dim Valori = CampiAnagrafiche.Select(Function(c) If(c = "DataNascita", CObj(New DateTime(1970, 5, 31)), "v " & c)).ToArray()
        Esegui(Db, "INSERT INTO Anagrafiche (" & String.Join(", ", CampiAnagrafiche) & ") VALUES (" &
               String.Join(", ", CampiAnagrafiche.Select(Function(c, n) "@p" & n)) & ")", Valori)
        ' The arguments are read three at a time: state code, VAT code, name.
        For n = 0 To CliFor.Length - 1 Step 3
            Esegui(Db, "INSERT INTO ANA_CLI_FOR (CODICESTATO, CODICEIVA, DENOMINAZIONE) VALUES (@p0, @p1, @p2)", CliFor(n), CliFor(n + 1), CliFor(n + 2))
        Next
        Return Db
    End Function

    <Fact>
    Public Sub Conversione2017_CopiaAnagraficheEAnaCliForDalDatabaseDellAnnoPrima()
        Dim Precedente = DatabasePrecedente("IT", "01234567890", "Rossi", "DE", "123456789", "Müller")
        ' The start-up reads the previous year's database path from this setting.
        SaveSetting("Intrastat2017", "Costanti", "Connessione", Precedente)
        Dim Db = NuovoDatabase()

        Avvia(Db)

        For Each Campo In CampiAnagrafiche
            Assert.Equal(Valore(Precedente, "SELECT " & Campo & " FROM Anagrafiche"), Valore(Db, "SELECT " & Campo & " FROM Anagrafiche"))
        Next
        Assert.Equal(1L, Valore(Db, "SELECT COUNT(*) FROM Anagrafiche"))
        ' DE sorts before IT, so the two rows appear in that order.
        Assert.Equal("DE 123456789 Müller|IT 01234567890 Rossi", RigheAnaCliFor(Db))
        Assert.Equal("Si", GetSetting("Intrastat2018", "Costanti", "Conversione2017"))
    End Sub

    <Fact>
    Public Sub Conversione2017_SaltaLeCoppieGiaPresentiEConfrontaICodiciConApice()
        ' The repeated pair FR/O'1 and the pair IT/123, already in the new database, test
        ' duplicate skipping. The apostrophe in O'1 checks that the copy still matches such a
        ' code.
        Dim Precedente = DatabasePrecedente("IT", "123", "Vecchia", "FR", "O'1", "Prima", "FR", "O'1", "Seconda")
        SaveSetting("Intrastat2017", "Costanti", "Connessione", Precedente)
        Dim Db = NuovoDatabase()
        Esegui(Db, "INSERT INTO ANA_CLI_FOR (CODICESTATO, CODICEIVA, DENOMINAZIONE) VALUES (@p0, @p1, @p2)", "IT", "123", "Attuale")

        Avvia(Db)

        ' For IT 123 the row already present ("Attuale") is kept. For FR O'1 only the first row
        ' ("Prima") is copied.
        Assert.Equal("FR O'1 Prima|IT 123 Attuale", RigheAnaCliFor(Db))
    End Sub

    <Fact>
    Public Sub Conversione2017_NonCopiaNullaMaSegnaLaConversioneFatta()
        Dim Precedente = DatabasePrecedente("IT", "123", "Vecchia")
        ' Anagrafiche already holding a row, a blank path, a missing file, and the flag already set.
        For Each Caso In {New String() {"Anagrafiche", Precedente, "No"},
                          New String() {"", "   ", "No"},
                          New String() {"", Precedente & ".mancante", "No"},
                          New String() {"", Precedente, "Si"}}
            Dim Db = NuovoDatabase()
            ' Only the first case fills Anagrafiche, with a single row.
            If Caso(0) <> "" Then Esegui(Db, "INSERT INTO Anagrafiche (CodiceAna) VALUES (@p0)", "Attuale")
            SaveSetting("Intrastat2017", "Costanti", "Connessione", Caso(1))
            SaveSetting("Intrastat2018", "Costanti", "Conversione2017", Caso(2))

            Avvia(Db)

            Assert.Equal(If(Caso(0) <> "", 1L, 0L), Valore(Db, "SELECT COUNT(*) FROM Anagrafiche"))
            Assert.Equal(0L, Valore(Db, "SELECT COUNT(*) FROM ANA_CLI_FOR"))
            ' In every case the flag ends as "Si", even when nothing was copied.
            Assert.Equal("Si", GetSetting("Intrastat2018", "Costanti", "Conversione2017"))
            File.Delete(Db)
        Next
    End Sub
End Class
