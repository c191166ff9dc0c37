Imports System.IO


''' <summary>
''' Start-up database upgrade. Conversioni reads the stored version, copies data from the previous
''' year's database once, reloads the service codes when the database is older than 1.2.0, and then
''' stores the running version. CreateSchemaFile and VerificaEsistenzaTabella are helpers used by
''' the import side and do not depend on the version.
''' </summary>
Module basConversioni
    ''' <summary>
    ''' Running application version in the same nine-digit layout as VersioneDatabase.
    ''' </summary>
    Dim VersioneCheConverte As String
    ''' <summary>
    ''' Version read from the Release table as nine digits, "MMMmmmRRR". It stays at "001000000"
    ''' when the table gives no usable version.
    ''' </summary>
    Dim VersioneDatabase As String
    Dim Fase As String = ""

    ''' <summary>
    ''' Runs the upgrade steps in a fixed order. First it reads the stored version, because the
    ''' service-code reload depends on it. The version is written last, so that it reflects a run
    ''' that reached the end. The copy from the previous year is not tied to the version; it runs on
    ''' every call and guards itself with a registry flag.
    ''' </summary>
    Public Function Conversioni() As Boolean
        ' One recordset is used for both the read and the write of the Release row. It must be
        ' closed between the two uses, because opening a recordset that is already open raises an
        ' error.
        Dim r As New ADODB.Recordset
        ' This handler covers the whole function, including errors raised inside
        ' ConvertiDaIntrastat2017, because that Sub sets no handler of its own.
        ' ConvertiCodiciServizi has its own handler, so its errors are dealt with there and never
        ' reach this one. Keep the two styles in mind before adding a handler to one of the Subs:
        ' doing so changes where execution resumes after a failure.
        On Error GoTo ERR_CONVERSIONI

        VersioneCheConverte = Format(My.Application.Info.Version.Major, "000") & Format(My.Application.Info.Version.Minor, "000") & Format(My.Application.Info.Version.Revision, "000")
        ' This default is used when the Release table has no row, or when any of the three fields
        ' is Null or not numeric. The database is then treated as version 1.0.0. That is below
        ' "001002000", so the service-code table is reloaded. A damaged or empty version row
        ' therefore always causes a full reload of CODICE_SERVIZIO.
        VersioneDatabase = "001000000"

        ' Only the first row of Release is read. If the table held several rows, the others would
        ' be ignored both here and when the version is written back.
        r.Open("SELECT * FROM Release", Base, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)
        ' EOF right after Open means the query returned no rows. Otherwise the recordset sits on
        ' the first row, and the checks below read that row only.
        If Not r.EOF Then
            ' All three parts must be present and numeric. If any one fails, none of them is used
            ' and the default stays. For example, Major = 1 and Minor = Null gives "001000000",
            ' not "001" followed by partial values.
            If Not IsDBNull(r.Fields("Major").Value) Then
                ' IsNumeric accepts both a number and numeric text, so a stored "002" passes and
                ' CInt turns it into 2. A numeric value beyond the Integer range would still pass
                ' here, and CInt would then raise an overflow that goes to ERR_CONVERSIONI.
                If IsNumeric(r.Fields("Major").Value) Then
                    ' The nesting works as a short-circuit. Each test runs only after the one
                    ' before it passed, so a Null Major is never handed to IsNumeric, and Minor is
                    ' not looked at until Major is known to be usable.
                    If Not IsDBNull(r.Fields("Minor").Value) Then
                        If IsNumeric(r.Fields("Minor").Value) Then
                            ' Revision is checked the same way. Only when all six tests pass does
                            ' the assignment below replace the default.
                            If Not IsDBNull(r.Fields("Revision").Value) Then
                                If IsNumeric(r.Fields("Revision").Value) Then
                                    ' Each part is padded to exactly three digits, so comparing
                                    ' the strings gives the same order as comparing the numbers.
                                    ' For example, 1.10.0 gives "001010000", which sorts after
                                    ' "001002000" for 1.2.0. The padding only holds while every
                                    ' part stays between 0 and 999. A part of 1000 or more gives
                                    ' four digits, and the string order no longer follows the
                                    ' numeric order.
                                    VersioneDatabase = Format(CInt(r.Fields("Major").Value), "000") & Format(CInt(r.Fields("Minor").Value), "000") & Format(CInt(r.Fields("Revision").Value), "000")
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ' Closed here so the same object can be opened again at the end of the function.
        r.Close()

        ' Called on every start. Whether it copies anything is decided inside, by the registry
        ' flag and by whether Anagrafiche is empty.
        ConvertiDaIntrastat2017()

        ' This is a plain string comparison, which works because both sides are nine digits of the
        ' same fixed-width layout. For example, a stored "001001005" (1.1.5) is below "001002000",
        ' so the reload runs, while "001002000" itself is not below it and the reload is skipped.
        ' Once any run stores a version of 1.2.0 or later, this reload never happens again on that
        ' database.
        If VersioneDatabase < "001002000" Then
            ' Reloads the whole CODICE_SERVIZIO table from the list built in code; see
            ' ConvertiCodiciServizi.
            ConvertiCodiciServizi()
        End If

        ' This line is reached even after errors earlier in the function, as long as each one was
        ' resumed. The function therefore returns False only when GestioneERRORE answers "N" to an
        ' error raised before this line. An error raised after this line, while the version is
        ' being written, still returns True if the answer is "N", because the value has already
        ' been set.
        Conversioni = True

' Control reaches this label by falling through from the assignment above. The handler below never
' jumps back to it.
Saltaconversioni:

        ' On the fall-through path the function value was set to True just above, so the write
        ' step runs. An "N" from GestioneERRORE leaves through End Function and never passes here.
        If Conversioni Then

            ' The same single Release row is reused. A row is added only when the table is empty,
            ' so repeated runs never create a second row.
            r.Open("SELECT * FROM Release", Base, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)
            ' When a row exists, the recordset is already positioned on it after Open, so the
            ' assignments below overwrite that row in place.
            If r.EOF Then
                r.AddNew()
            End If
            ' Written as three-digit text. The read side accepts either text or a number, because
            ' it goes through IsNumeric and CInt.
            r.Fields("Major").Value = Format(My.Application.Info.Version.Major, "000")
            ' As a round trip, an assembly version 1.2.x.0 writes "001", "002" and "000". On the
            ' next start the read step sees three numeric texts and rebuilds "001002000". That is
            ' not below "001002000", so the service codes are not reloaded again.
            r.Fields("Minor").Value = Format(My.Application.Info.Version.Minor, "000")
            r.Fields("Revision").Value = Format(My.Application.Info.Version.Revision, "000")
            ' Update sends the buffered values to the database: as an insert on the AddNew path,
            ' or as a change to the first row otherwise. If it fails and the error is resumed,
            ' execution continues with the Close below.
            r.Update()
            ' The recordset is not used after this point, so it is released before the function
            ' returns.
            r.Close()
        End If

        ' Keeps the normal path from falling into the error handler below.
        Exit Function

' Err.Number and Err.Description still describe the failing statement here, because nothing
' between the error and this call resets Err.
ERR_CONVERSIONI:
        ' Only the answer "N" from GestioneERRORE ends the function at this point. Any other
        ' answer runs Resume Next, which continues with the statement after the one that failed.
        ' An error raised inside ConvertiDaIntrastat2017, which has no handler of its own, also
        ' lands here. Resume Next then continues in this function, after the call, and not inside
        ' that Sub. After a resumed error, the remaining steps still run, and the new version is
        ' still written at the end. A step that was skipped this way is not attempted again on the
        ' next start.
        If GestioneERRORE(Err.Number, Err.Description, " Conversioni", False) <> "N" Then
            ' Resume Next also leaves the handler active. A later error in the same call therefore
            ' comes back here, and GestioneERRORE is asked again.
            Resume Next
        End If
    End Function

    ''' <summary>
    ''' Copies the company records (Anagrafiche) and the client/supplier records (ANA_CLI_FOR) once,
    ''' from the previous year's database into Base. The path of the old database is taken from the
    ''' previous product's registry settings. Errors here are not handled locally; they are passed
    ''' to the handler in Conversioni, which resumes after the call.
    ''' </summary>
    Private Sub ConvertiDaIntrastat2017()
        ' Holds the previous database's file path read from the registry. It stays empty unless
        ' Anagrafiche in Base is empty.
        Dim Connessione As String = ""
        ' Receives the full OLE DB connection string. It is built only once the file is known to
        ' exist.
        Dim s As String = ""
        ' Connects to the previous year's file. It is opened only after File.Exists succeeds, and
        ' it is closed in the Finally block.
        Dim R2017 As New ADODB.Connection
        ' Does two jobs on Base: its EOF tells whether Anagrafiche is empty, and the same open
        ' recordset then receives every copied company row.
        Dim RecAnag As New ADODB.Recordset
        ' Reads the previous database, first Anagrafiche and then ANA_CLI_FOR, and is closed
        ' between the two.
        Dim RecAnag2017 As New ADODB.Recordset
        ' Opened again for every source client/supplier row, with a filter built from that row,
        ' and closed at the end of each pass.
        Dim RecCliFor As New ADODB.Recordset


        ' Holds the flag text read from the registry.
        Dim sMsg As String

        ' The copy from the previous year's database is controlled by a per-user registry flag,
        ' and not by the database version. It therefore runs independently of the version check in
        ' Conversioni. Only the exact value "No" triggers the copy. The default "No" is returned
        ' when the key has never been written, and any other stored text, such as "no" or "Si", is
        ' taken as already done.
        sMsg = GetSetting("Intrastat2018", "Costanti", "Conversione2017", "No")
        ' Any value other than "No" skips the whole body, including the save at the end. Once "Si"
        ' is stored, this Sub does nothing on later starts for this Windows user.
        If sMsg = "No" Then
            ' A dynamic cursor with optimistic locking is used because this recordset is written
            ' to with AddNew and Update, not only read. Before the inserts, only its EOF state is
            ' looked at.
            RecAnag.Open("SELECT * FROM Anagrafiche", Base, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)
            ' The company records are copied only into an empty Anagrafiche. The copy loop below
            ' adds every source row without looking for matches, so this emptiness check is the
            ' only thing that prevents duplicates. If even one record already exists, nothing is
            ' copied, and the client/supplier step below is skipped as well.
            If RecAnag.EOF Then
                ' The path of the previous year's database file is read from that product's own
                ' registry settings. It comes back empty when that product was never set up for
                ' this Windows user.
                Connessione = GetSetting("Intrastat2017", "Costanti", "Connessione", "")
                ' A blank path or one made only of spaces skips the copy, but the flag below is
                ' still saved.
                If Trim(Connessione) <> "" Then
                    ' If the file is not found, nothing is copied, and the flag is still saved, so
                    ' the copy is not attempted again.
                    If File.Exists(Connessione) Then
                        ' The old database is opened with the Jet 4.0 provider in read-write mode,
                        ' sharing it with other users. It is only read here, so another program
                        ' may keep it open at the same time.
                        s = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Connessione & ";Mode=ReadWrite|Share Deny None;Persist Security Info=False;Jet OLEDB:Database Password=<DATABASE_PASSWORD>;"
                        ' CursorLocation is set on the connection before any recordset is opened
                        ' on it. The recordsets opened on R2017 below therefore take the
                        ' server-side location from it.
                        With R2017
                            .ConnectionString = s
                            ' A server-side cursor, so the forward-only reads below fetch rows as
                            ' they go instead of loading the whole table first.
                            .CursorLocation = ADODB.CursorLocationEnum.adUseServer
                            ' Open with no arguments uses the ConnectionString set above. This
                            ' line is outside the Try. If it fails, the error goes straight to
                            ' ERR_CONVERSIONI, and resuming continues after the call in
                            ' Conversioni. RecAnag.Close and SaveSetting below are then skipped,
                            ' the flag stays "No", and the whole check runs again on the next
                            ' start.
                            .Open()
                        End With
                        ' The Try starts only after the connection is open, so the Close in
                        ' Finally always acts on an open connection. An error inside the Try still
                        ' travels on to Conversioni's handler after Finally has run.
                        Try
                            ' Forward-only and read-only, because each source row is read once and
                            ' never changed.
                            RecAnag2017.Open("SELECT * FROM Anagrafiche", R2017, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)
                            ' A source table with no rows ends this loop at once. Nothing is added
                            ' to Anagrafiche, and the client/supplier step still runs.
                            Do While Not RecAnag2017.EOF
                                ' AddNew starts an empty row in RecAnag's buffer. Nothing reaches
                                ' the table until the Update below.
                                RecAnag.AddNew()
                                ' Every field is copied by name, and Null values are copied as Null.
                                ' Both databases must have all of these columns. A column missing from
                                ' either side raises an error, and that error goes to the handler in
                                ' Conversioni.
                                RecAnag.Fields("CodiceAna").Value = RecAnag2017.Fields("CodiceAna").Value
                                ' These assignments only fill the buffered row, so their order
                                ' does not matter. An error on any one of them leaves the Sub
                                ' before Update, and that row is not saved.
                                RecAnag.Fields("RagioneSociale").Value = RecAnag2017.Fields("RagioneSociale").Value
                                RecAnag.Fields("Nome").Value = RecAnag2017.Fields("Nome").Value
                                RecAnag.Fields("CodiceFiscale").Value = RecAnag2017.Fields("CodiceFiscale").Value
                                RecAnag.Fields("PartitaIVASigla").Value = RecAnag2017.Fields("PartitaIVASigla").Value
                                RecAnag.Fields("PartitaIVA").Value = RecAnag2017.Fields("PartitaIVA").Value
                                RecAnag.Fields("Persona").Value = RecAnag2017.Fields("Persona").Value
                                RecAnag.Fields("Comune").Value = RecAnag2017.Fields("Comune").Value
                                RecAnag.Fields("Provincia").Value = RecAnag2017.Fields("Provincia").Value
                                RecAnag.Fields("Sesso").Value = RecAnag2017.Fields("Sesso").Value
                                RecAnag.Fields("ComuneNascita").Value = RecAnag2017.Fields("ComuneNascita").Value
                                RecAnag.Fields("ProvinciaNascita").Value = RecAnag2017.Fields("ProvinciaNascita").Value
                                RecAnag.Fields("DataNascita").Value = RecAnag2017.Fields("DataNascita").Value
                                RecAnag.Fields("DelegatoRagioneSociale").Value = RecAnag2017.Fields("DelegatoRagioneSociale").Value
                                RecAnag.Fields("DelegatoPartitaIVASigla").Value = RecAnag2017.Fields("DelegatoPartitaIVASigla").Value
                                RecAnag.Fields("DelegatoPartitaIVA").Value = RecAnag2017.Fields("DelegatoPartitaIVA").Value
                                RecAnag.Fields("CodiceUA").Value = RecAnag2017.Fields("CodiceUA").Value
                                RecAnag.Fields("SezioneDoganale").Value = RecAnag2017.Fields("SezioneDoganale").Value
                                ' Target columns that are not assigned here get whatever the table
                                ' gives a new row, which is its default or Null.
                                RecAnag.Fields("ProgressivoSede").Value = RecAnag2017.Fields("ProgressivoSede").Value

                                ' Each row is saved as soon as it is built. A failure partway through
                                ' leaves the rows already copied in Base. On the next start
                                ' Anagrafiche is no longer empty, so the copy is not completed.
                                RecAnag.Update()

                                ' MoveNext is what moves the loop forward. Without it, EOF never
                                ' turns True and the same source row is added again and again.
                                RecAnag2017.MoveNext()
                            Loop
                            ' Closed before the same object is opened on ANA_CLI_FOR.
                            RecAnag2017.Close()

                            ' The client/supplier table is read only when the company copy above ran,
                            ' that is, only into a database whose Anagrafiche was empty.
                            RecAnag2017.Open("SELECT * FROM ANA_CLI_FOR", R2017, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)
                            ' Same pattern as the company loop. A source table with no rows goes
                            ' straight on to Finally.
                            Do While Not RecAnag2017.EOF
                                ' Each row from the previous year is looked up in the current
                                ' ANA_CLI_FOR by the pair CODICESTATO and CODICEIVA. A single quote
                                ' inside a value is doubled so that it stays inside the SQL literal.
                                ' For example, a code of O'1 becomes 'O''1'. A Null code becomes an
                                ' empty string in the filter, so it matches only rows that hold '' and
                                ' never a row holding Null.
                                RecCliFor.Open("SELECT * FROM ANA_CLI_FOR WHERE CODICESTATO='" & Replace(RecAnag2017.Fields("CODICESTATO").Value.ToString(), "'", "''") & "' AND CODICEIVA='" & Replace(RecAnag2017.Fields("CODICEIVA").Value.ToString(), "'", "''") & "'", Base, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)
                                ' A row is added only when no row with the same state code and VAT
                                ' code exists yet. This also drops repeated pairs inside the previous
                                ' year's table, because the first copy has already been inserted when
                                ' the second is looked up. The exception is a pair with a Null value,
                                ' which never matches the Null row already inserted, so those rows are
                                ' added again each time.
                                If RecCliFor.EOF Then
                                    ' AddNew is called on the filtered recordset, so the new row
                                    ' still goes into ANA_CLI_FOR in Base even though the filter
                                    ' matched nothing.
                                    RecCliFor.AddNew()
                                    ' The raw field value is stored, not the escaped text built
                                    ' for the filter. A code such as O'1 is therefore saved with a
                                    ' single quote.
                                    RecCliFor.Fields("CODICESTATO").Value = RecAnag2017.Fields("CODICESTATO").Value
                                    ' Copied the same way, so a Null stays Null, and that is why
                                    ' later lookups for such a pair do not match it.
                                    RecCliFor.Fields("CODICEIVA").Value = RecAnag2017.Fields("CODICEIVA").Value
                                    ' DENOMINAZIONE is written only for new rows. When the pair
                                    ' already exists, the current name is kept, even if the previous
                                    ' year's table holds a different one.
                                    RecCliFor.Fields("DENOMINAZIONE").Value = RecAnag2017.Fields("DENOMINAZIONE").Value

                                    ' The row exists in the table only after Update, and Update
                                    ' must run before the Close below.
                                    RecCliFor.Update()
                                End If
                                ' Closed on every pass, so that the next pass can open it with a new
                                ' filter.
                                RecCliFor.Close()

                                ' Advances the outer loop. RecCliFor has already been closed for
                                ' this pass.
                                RecAnag2017.MoveNext()
                            Loop
                        Finally
                            ' The connection to the old database is released on every path, so an
                            ' error while copying does not leave it open.
                            R2017.Close()
                        End Try
                    End If
                End If
            End If
            ' RecAnag is opened whenever the flag is "No", so it is closed on every path that
            ' reaches this line.
            RecAnag.Close()
            ' The flag is saved on every path that reaches this line. That includes the case where
            ' nothing was copied because the current Anagrafiche already had rows, the registry
            ' path was blank, or the file was missing. The check is therefore done once only. A
            ' database that appears later at the old path is not picked up. GetSetting and
            ' SaveSetting work on the current Windows user's registry settings, so another user on
            ' the same machine sees "No" and runs the check again. For that user, the non-empty
            ' Anagrafiche then skips the copy.
            SaveSetting("Intrastat2018", "Costanti", "Conversione2017", "Si")

        End If

    End Sub
    ''' <summary>
    ''' Replaces the contents of CODICE_SERVIZIO with the service codes and descriptions listed
    ''' below, in list order. Conversioni calls it only when the stored version is below 1.2.0.
    ''' </summary>
    Private Sub ConvertiCodiciServizi()
        ' Used first as the fill position and then as the loop counter for the inserts. After the
        ' fill it holds the number of entries, 728.
        Dim UltimoElemento As Integer

        ' These are parallel arrays: Codici(i) and Descrizione(i) always form one row.
        Dim Codici() As String
        Dim Descrizione() As String

        ' The handler is set before the DELETE, so the delete, the reconnect, the fill and every
        ' insert are all covered by it.
        On Error GoTo ERR_ConvertiCodiciServizio

        ' The whole table is emptied first, so the list below fully replaces it, and rows that are
        ' not in the list do not survive. If the delete fails and the error is resumed, the
        ' inserts still run on top of the old rows.
        Base.Execute("DELETE * FROM CODICE_SERVIZIO")
        ' Base is closed and opened again with its existing settings between the delete and the
        ' inserts. Closing an ADO connection also closes every recordset still open on it. So no
        ' caller may hold an open recordset on Base when this Sub runs, or that recordset stops
        ' working.
        Base.Close()
        ' Open with no arguments reuses the ConnectionString that the Connection object keeps
        ' after Close, so the same database is opened again.
        Base.Open()

        ' Both arrays have indices 0 to 1000, which is 1001 slots. The list below fills 728 of
        ' them, indices 0 to 727. More than 1001 entries would raise a subscript error, and the
        ' handler's Resume Next would skip those extra entries one by one instead of stopping.
        ReDim Codici(1000)
        ' ReDim without Preserve creates new arrays whose elements are Nothing, and the loop below
        ' replaces each one with "". In VB a Nothing string also compares equal to "", so the
        ' insert test would skip untouched slots either way.
        ReDim Descrizione(1000)

        ' Every slot starts as an empty string. The insert loop treats an empty code as an unused
        ' slot, so the slots after the last entry are skipped without needing a separate count.
        For UltimoElemento = 0 To 1000
            ' When this loop ends, the counter holds 1001, one past the upper bound. That is why
            ' it is set back to 0 before the fill.
            Codici(UltimoElemento) = ""
            Descrizione(UltimoElemento) = ""
        Next

        ' Each entry sets the code, then the description, and then moves the index forward. A code
        ' and its description must stay at the same index, because the insert loop pairs them only
        ' by position. The codes are kept as five-character strings, so leading zeros survive:
        ' "01611" is stored as "01611" and not as 1611.
        UltimoElemento = 0
        ' The first entry shows why codes are strings: the leading zero of "01611" is part of the
        ' code.
        Codici(UltimoElemento) = "01611"
        Descrizione(UltimoElemento) = "Servizi di supporto alla produzione vegetale"
        ' After the first entry the index is 1, so the second entry goes into slot 1. Each
        ' increment line moves the index to the next free slot.
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "01621"
        Descrizione(UltimoElemento) = "Servizi di supporto alla produzione animale"
        ' Adding an entry means adding all three lines: code, description and increment. If the
        ' increment is left out, the next entry overwrites this slot. If the code is left out, the
        ' insert loop skips the description.
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "01631"
        Descrizione(UltimoElemento) = "Servizi successivi alla raccolta"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "01641"
        Descrizione(UltimoElemento) = "Servizi di lavorazione di sementi a fini di moltiplicazione"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "01701"
        Descrizione(UltimoElemento) = "Caccia e cattura di animali e servizi associati"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "02102"
        Descrizione(UltimoElemento) = "Servizi vivaistici per piante forestali"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "02401"
        Descrizione(UltimoElemento) = "Servizi di supporto per la silvicoltura"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "03007"
        ' The apostrophe in this and in other descriptions needs no doubling. These values reach
        ' the table through recordset fields, not through SQL text, unlike the filter built in
        ' ConvertiDaIntrastat2017.
        Descrizione(UltimoElemento) = "Servizi di supporto per la pesca e l'acquacoltura"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "09101"
        Descrizione(UltimoElemento) = "Servizi di supporto per l'estrazione di petrolio e di gas naturale"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "09901"
        Descrizione(UltimoElemento) = "Servizi di supporto per l'estrazione di altri minerali e prodotti di cava"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "10119"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di carni trasformate e conservate"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "10129"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di carni di pollame trasformate e conservate"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "10139"
        Descrizione(UltimoElemento) = "Cottura ed altri servizi connessi alla preparazione di prodotti a base di carne, attività in subfornitura nell'ambito della produzione di prodotti a base di carne (anche di volatili)"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "10209"
        Descrizione(UltimoElemento) = "Affumicatura ed altri servizi di conservazione e preparazione per la fabbricazione di prodotti a base di pesce, Attività in subfornitura nell'ambito della produzione di carni di pesce, crostacei e molluschi trasformate e conservate"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "10319"
        Descrizione(UltimoElemento) = "Cottura ed altri servizi connessi alla preparazione di patate e prodotti a base di patate, attività in subfornitura nell'ambito della produzione di patate trasformate e conservate"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "10329"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione dei succhi di frutta e di ortaggi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "10399"
        Descrizione(UltimoElemento) = "Cottura ed altri servizi connessi alla preparazione di conserve di frutta e di ortaggi. attività in subfornitura nell'ambito della produzione di altre preparazioni e conserve di frutta e di ortaggi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "10419"
        ' The trailing space in this description is stored as written; nothing trims it.
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione degli oli e dei grassi "
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "10429"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione della margarina e dei grassi commestibili simili"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "10519"
        ' The trailing space in this description is stored as written; nothing trims it.
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione dei prodotti lattierocaseari "
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "10529"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione dei gelati"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "10619"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione dei prodotti della macinazione"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "10629"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di amidi e fecole"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "10719"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione del pane fresco o congelato e dei prodotti di pasticceria"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "10729"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione delle fette biscottate e dei biscotti prodotti di pasticceria conservati"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "10739"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di paste alimentari, cuscus e prodotti farinacei simili"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "10819"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione dello zucchero"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "10829"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione del cacao, del cioccolato e delle confetterie"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "10839"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione del caffè e del tè"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "10849"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione dei condimenti"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "10859"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di pasti preparati"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "10869"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di preparazioni alimentari omogeneizzate e alimenti dietetici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "10899"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di altri prodotti alimentari n.c.a."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "10919"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di preparazioni per l'alimentazione del bestiame di allevamento"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "10929"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di alimenti per animali domestici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "11019"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione delle bevande alcoliche distillate"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "11029"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di vini di uve"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "11039"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di sidro e di altri vini a base di frutta"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "11049"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di altre bevande fermentate non distillate"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "11059"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione della birra"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "11069"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione del malto"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "11079"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione delle acque minerali e bibite analcoliche"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "12009"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione dei prodotti a base di tabacco"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "13109"
        Descrizione(UltimoElemento) = "Sfilacciati, servizi di preparazione di fibre tessili naturali, attività in subfornitura nell'ambito della produzione dei filati, anche dei filati cucirini"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "13209"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione dei tessuti"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "13301"
        Descrizione(UltimoElemento) = "Servizi di finissaggio dei tessili"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "13919"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione delle stoffe a maglia"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "13929"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di manufatti tessili confezionati, esclusi gli articoli di vestiario"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "13939"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione dei tappeti e di altri rivestimenti del suolo di materie tessili"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "13949"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di corde, funi, spago e reti"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "13959"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di tessuti non tessuti e articoli in tali materie, esclusi gli articoli di vestiario"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "13969"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione dei tessuti per uso tecnico e industriale"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "13999"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della fabbricazione di altri prodotti dell'industria tessile n.c.a."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "14119"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione degli indumenti di cuoio"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "14129"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione degli indumenti da lavoro"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "14139"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di indumenti esterni"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "14149"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di biancheria intima"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "14199"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di altri articoli di abbigliamento ed accessori"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "14209"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di articoli in pelliccia"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "14319"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di articoli di calzetteria, a maglia"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "14399"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di altri articoli di maglieria"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "15119"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione del cuoio conciato o ulteriormente lavorato, pellicce apprettate e tinte"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "15129"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di oggetti di selleria e finimenti, articoli da viaggio, borse e simili"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "15209"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione delle calzature"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "16109"
        Descrizione(UltimoElemento) = "Servizi di essiccazione, di impregnazione o di trattamento chimico del legno, attività in subfornitura nell'ambito della produzione di legno segato e piallato"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "16219"
        Descrizione(UltimoElemento) = "Servizi di finitura di pannelli, attività in subfornitura nell'ambito della produzione di fogli da impiallacciatura e di pannelli di legno"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "16229"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della fabbricazione di pavimenti a parquet assemblati"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "16239"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della fabbricazione di altri prodotti di carpenteria e di falegnameria per l'edilizia"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "16249"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di imballaggi in legno"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "16299"
        Descrizione(UltimoElemento) = "Legno e sughero, esclusi i mobili, servizi legati alla fabbricazione di articoli in paglia e materiali da intreccio, attività in subfornitura nell'ambito della produzione di altri prodotti in legno e di articoli in sughero, paglia e materiali da intreccio"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "17119"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione delle paste di legno"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "17129"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione della carta e del cartone"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "17219"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di carta e cartone ondulati e imballaggi di carta e cartone"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "17229"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della fabbricazione di prodotti di carta e cartone per uso domestico e igienico-sanitario"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "17239"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della fabbricazione di prodotti cartotecnici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "17249"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione della carta da parati"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "17299"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di altri articoli di carta e di cartone"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "18111"
        Descrizione(UltimoElemento) = "Servizi di stampa di giornali"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "18121"
        Descrizione(UltimoElemento) = "Altri servizi di stampa"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "18131"
        Descrizione(UltimoElemento) = "Servizi preliminari alla stampa"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "18133"
        Descrizione(UltimoElemento) = "Servizi ausiliari connessi alla stampa"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "18141"
        Descrizione(UltimoElemento) = "Rilegatura e servizi connessi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "18201"
        Descrizione(UltimoElemento) = "Servizi di riproduzione di supporti audio registrati"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "18202"
        Descrizione(UltimoElemento) = "Servizi di riproduzione di supporti video registrati"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "18203"
        Descrizione(UltimoElemento) = "Servizi di riproduzione di software"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "19109"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della fabbricazione dei prodotti di cokeria"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "19209"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della fabbricazione dei prodotti petroliferi raffinati"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "20119"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione dei gas industriali"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "20129"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di coloranti e pigmenti"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "20139"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di altri prodotti chimici di base inorganici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "20149"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di altri prodotti chimici di base organici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "20159"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di concimi e composti azotati"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "20169"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di materie plastiche in forme primarie"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "20179"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di gomme sintetiche in forme primarie"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "20209"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di pesticidi e di altri prodotti chimici per l'agricoltura"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "20309"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di pitture, vernici e smalti, inchiostri da stampa e mastici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "20419"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di saponi e detergenti, prodotti per la pulizia e la lucidatura"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "20429"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di profumi e di prodotti per toletta"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "20519"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di esplosivi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "20529"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di colle"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "20539"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di oli essenziali"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "20599"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di altri prodotti chimici n.c.a."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "20609"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di fibre sintetiche e artificiali"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "21109"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di prodotti farmaceutici di base"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "21209"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di medicinali e preparati farmaceutici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "22119"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione dei copertoni e delle camere d'aria di gomma, rigenerazione e ricostruzione di pneumatici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "22199"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della fabbricazione dei prodotti in gomma"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "22219"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di lastre, fogli, tubi e profilati in materie plastiche"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "22229"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di imballaggi in materie plastiche"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "22239"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di articoli in plastica per l'edilizia"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "22299"
        Descrizione(UltimoElemento) = "Servizi di fabbricazione di altri articoli in materie plastiche, attività in subfornitura nell'ambito della fabbricazione di altri articoli in materie plastiche"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "23119"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione del vetro piano"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "23129"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione del vetro piano lavorato e trasformato"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "23139"
        Descrizione(UltimoElemento) = "Servizi di finitura di vetro cavo, attività in subfornitura nell'ambito della produzione del vetro cavo"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "23149"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione delle fibre di vetro"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "23199"
        Descrizione(UltimoElemento) = "Servizi di finitura di altro vetro, comprese le vetrerie per uso tecnico, attività in subfornitura nell'ambito della produzione di altro vetro lavorato, comprese le vetrerie per uso tecnico"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "23209"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della fabbricazione dei prodotti refrattari"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "23319"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione delle piastrelle e lastre in ceramica per pavimenti e rivestimenti"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "23329"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di mattoni, tegole ed altri prodotti per l'edilizia, in terracotta"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "23419"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della fabbricazione dei prodotti in ceramica per usi domestici e ornamentali"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "23429"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione dei sanitari in ceramica"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "23439"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di isolatori e pezzi isolanti in ceramica"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "23449"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della fabbricazione di altri prodotti ceramici per uso tecnico e industriale"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "23499"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della fabbricazione di altri prodotti ceramici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "23519"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione del cemento"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "23529"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di calce e gesso"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "23619"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della fabbricazione dei prodotti in calcestruzzo per l'edilizia"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "23629"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della fabbricazione dei prodotti in gesso per l'edilizia"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "23639"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione del calcestruzzo pronto per l'uso"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "23649"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione della malta"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "23659"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della fabbricazione dei prodotti in fibrocemento"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "23699"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della fabbricazione di altri prodotti in calcestruzzo, gesso o cemento"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "23709"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione delle pietre tagliate, modellate e finite"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "23919"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della fabbricazione dei prodotti abrasivi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "23999"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della fabbricazione di altri prodotti in minerali non metalliferi n.c.a."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "24109"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di ferro, ghisa e acciaio di prima trasformazione e ferroleghe"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "24209"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di tubi e profilati cavi in acciaio e relative guarnizioni"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "24319"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione delle barre trafilate a freddo"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "24329"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione dei nastri laminati a freddo"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "24339"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione dei prodotti ottenuti a freddo o piegati"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "24349"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione dei fili trafilati a freddo"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "24419"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione dei metalli preziosi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "24429"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione dell'alluminio"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "24439"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di piombo, zinco e stagno"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "24449"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione del rame"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "24459"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di altri metalli non ferrosi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "24469"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di combustibili nucleari trattati"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "24511"
        Descrizione(UltimoElemento) = "Servizi di fusione di ghisa"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "24519"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della fusione di ferro"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "24521"
        Descrizione(UltimoElemento) = "Servizi di fusione di acciaio"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "24531"
        Descrizione(UltimoElemento) = "Servizi di fusione di metalli leggeri"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "24541"
        Descrizione(UltimoElemento) = "Servizi di fusione di altri metalli non ferrosi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "25119"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della fabbricazione di strutture metalliche e parti di strutture"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "25129"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di porte e finestre di metallo"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "25219"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di radiatori e caldaie per il riscaldamento centrale"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "25299"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di cisterne, serbatoi e recipienti di metallo"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "25309"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di generatori di vapore (escluse le caldaie per il riscaldamento centrale)."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "25409"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di armi e munizioni"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "25501"
        Descrizione(UltimoElemento) = "Servizi di fucinatura, imbutitura, stampaggio e profilatura dei metalli"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "25611"
        Descrizione(UltimoElemento) = "Servizi di rivestimento dei metalli"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "25612"
        Descrizione(UltimoElemento) = "Altri servizi di trattamento dei metalli"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "25621"
        Descrizione(UltimoElemento) = "Servizi di tornitura di parti metalliche"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "25622"
        Descrizione(UltimoElemento) = "Altri servizi di lavorazione meccanica"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "25719"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione degli articoli di coltelleria e posateria"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "25729"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di serrature e cerniere"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "25739"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione degli utensili"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "25919"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione dei bidoni in acciaio e contenitori analoghi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "25929"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione degli imballaggi in metallo leggero"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "25939"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione dei prodotti fabbricati con fili metallici, catene e molle"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "25949"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di dispositivi di fissaggio e viterie"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "25999"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della fabbricazione di altri prodotti in metallo n.c.a."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "26119"
        Descrizione(UltimoElemento) = "Servizi connessi con la fabbricazione di circuiti integrati elettronici, attività in subfornitura nell'ambito della produzione dei componenti elettronici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "26129"
        Descrizione(UltimoElemento) = "Servizi connessi con la stampa di circuiti, attività in subfornitura nell'ambito della produzione delle schede elettroniche"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "26209"
        Descrizione(UltimoElemento) = "Servizi di fabbricazione di elaboratori elettronici e unità periferiche, attività in subfornitura nell'ambito della produzione di elaboratori elettronici e unità periferiche"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "26309"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di apparecchiature per le comunicazioni"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "26409"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della fabbricazione dei prodotti elettronici di consumo"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "26519"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di apparecchi di misurazione, prova e navigazione"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "26529"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione dell'orologeria"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "26609"
        Descrizione(UltimoElemento) = "Servizi di fabbricazione di strumenti per la medicina, attività in subfornitura nell'ambito della produzione di apparecchi elettromedicali, di apparecchi per irradiazione e per elettroterapia"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "26709"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di strumenti ottici e di attrezzature fotografiche"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "26809"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di supporti magnetici e ottici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "27119"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di motori, generatori e trasformatori elettrici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "27129"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione delle apparecchiature per la distribuzione e il controllo dell'elettricità"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "27209"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di batterie ed accumulatori"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "27319"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione dei cavi di fibre ottiche"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "27329"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di altri fili e cavi elettrici ed elettronici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "27339"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di spine, prese e connettori"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "27409"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di apparecchi elettrici per l'illuminazione"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "27519"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione degli elettrodomestici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "27529"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione degli apparecchi non elettrici per uso domestico"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "27909"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di altri apparecchi elettrici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "28119"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di motori e turbine, esclusi i motori per autoveicoli, per motocicli e per l'aviazione"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "28129"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di macchinari ad energia idraulica"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "28139"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di altre pompe e compressori"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "28149"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di altre rubinetterie e valvole"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "28159"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di cuscinetti, ingranaggi e organi di trasmissione"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "28219"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione dei forni e bruciatori"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "28229"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di macchine ed apparecchi di sollevamento e di movimentazione"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "28239"
        Descrizione(UltimoElemento) = "Servizi di fabbricazione di macchine per ufficio e macchine contabili, attività in subfornitura nell'ambito della produzione di macchine e attrezzature per ufficio (esclusi elaboratori elettronici e unità periferiche)."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "28249"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di utensili elettrici portatili"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "28259"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di attrezzature, di uso non domestico, per la refrigerazione e la ventilazione"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "28299"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di altre macchine di impiego generale n.c.a."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "28309"
        Descrizione(UltimoElemento) = "Parti di macchinari e attrezzature agricole, attività in subfornitura nell'ambito della produzione di macchine per l'agricoltura e la silvicoltura"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "28419"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione delle macchine per la formatura dei metalli"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "28499"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di altre macchine utensili"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "28919"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione delle macchine per la metallurgia"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "28929"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione delle macchine da miniera, cava e cantiere"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "28939"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di macchine per la lavorazione dei prodotti alimentari, delle bevande e del tabacco"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "28949"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di macchine per le industrie tessili, dell'abbigliamento e del cuoio"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "28959"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione delle macchine per l'industria della carta e del cartone"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "28969"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di macchine per la lavorazione di materie plastiche e gomma"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "28999"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di altre macchine per impieghi speciali n.c.a."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "29109"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione degli autoveicoli"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "29204"
        Descrizione(UltimoElemento) = "Servizi di rimessa in efficienza, assemblaggio, allestimento e carrozzeria per autoveicoli"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "29205"
        Descrizione(UltimoElemento) = "Servizi di allestimento per roulotte e mobilhome"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "29209"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di carrozzerie per autoveicoli, rimorchi e semirimorchi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "29319"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di attrezzature elettriche ed elettroniche per autoveicoli"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "29329"
        ' This is one of the longest descriptions. At insert time anything past the 255th
        ' character is dropped, so the end of a text this long may not be stored.
        Descrizione(UltimoElemento) = "Servizi di assemblaggio di parti ed accessori n.c.a. di autoveicoli, servizi di assemblaggio di insiemi completi di costruzione per autoveicoli all'interno del processo di fabbricazione, attività in subfornitura nell'ambito della produzione di altre parti ed accessori per autoveicoli"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "30119"
        Descrizione(UltimoElemento) = "Servizi di trasformazione, rimessa in efficienza e allestimento di navi e di piattaforme e congegni galleggianti, attività in subfornitura nell'ambito della produzione di navi e congegni galleggianti"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "30129"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione delle imbarcazioni da diporto e sportive"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "30209"
        Descrizione(UltimoElemento) = "Servizi di rimessa in efficienza e allestimento («completamento») di locomotive e materiale rotabile ferrotranviario, attività in subfornitura nell'ambito della produzione di locomotive e materiale rotabile ferrotranviario"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "30306"
        Descrizione(UltimoElemento) = "Servizi di revisione e di trasformazione di aeromobili e relativi motori"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "30309"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di aeromobili, veicoli spaziali e relativi dispositivi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "30409"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di veicoli militari da combattimento"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "30919"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione dei motocicli"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "30929"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di biciclette e di veicoli per invalidi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "30999"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di altri mezzi di trasporto n.c.a."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "31009"
        Descrizione(UltimoElemento) = "Servizi di imbottitura di sedie e sedili, attività in subfornitura nell'ambito della produzione di mobili per sedersi e loro parti e parti di mobili"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "31019"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione dei mobili per uffici e negozi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "31029"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione dei mobili per cucina"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "31039"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione dei materassi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "31099"
        Descrizione(UltimoElemento) = "Servizi di finitura di mobili nuovi, attività in subfornitura nell'ambito della produzione di altri mobili"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "32119"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di monete"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "32129"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di gioielli e articoli di oreficeria"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "32139"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di articoli di bigiotteria"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "32209"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di strumenti musicali"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "32309"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di articoli sportivi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "32409"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di giochi e giocattoli"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "32509"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di strumenti ed apparecchi utilizzati in medicina, chirurgia e ortopedia"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "32919"
        ' The trailing space in this description is stored as written; nothing trims it.
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di scope e spazzole "
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "32996"
        Descrizione(UltimoElemento) = "Servizi di tassidermia"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "32999"
        Descrizione(UltimoElemento) = "Attività in subfornitura nell'ambito della produzione di altri prodotti n.c.a."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "33111"
        Descrizione(UltimoElemento) = "Servizi di riparazione e manutenzione di prodotti in metallo"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "33121"
        Descrizione(UltimoElemento) = "Servizi di riparazione e manutenzione di macchine di impiego generale"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "33122"
        Descrizione(UltimoElemento) = "Servizi di riparazione e manutenzione di macchine per impieghi speciali"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "33131"
        Descrizione(UltimoElemento) = "Servizi di riparazione e manutenzione di apparecchi elettronici ed ottici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "33141"
        Descrizione(UltimoElemento) = "Servizi di riparazione e manutenzione di apparecchi elettrici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "33151"
        Descrizione(UltimoElemento) = "Servizi di riparazione e manutenzione di navi e imbarcazioni"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "33161"
        Descrizione(UltimoElemento) = "Servizi di riparazione e manutenzione di aeromobili e veicoli spaziali"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "33171"
        Descrizione(UltimoElemento) = "Servizi di riparazione e manutenzione di altri mezzi di trasporto"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "33191"
        Descrizione(UltimoElemento) = "Servizi di riparazione di altri apparecchi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "33201"
        Descrizione(UltimoElemento) = "Servizi di installazione di prodotti in metallo, esclusi macchine e apparecchi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "33202"
        Descrizione(UltimoElemento) = "Servizi di installazione di macchine di impiego generale"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "33203"
        Descrizione(UltimoElemento) = "Servizi di installazione di macchine per impieghi speciali"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "33204"
        Descrizione(UltimoElemento) = "Servizi di installazione di apparecchi elettronici ed ottici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "33205"
        Descrizione(UltimoElemento) = "Servizi di installazione di apparecchi elettrici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "33206"
        Descrizione(UltimoElemento) = "Servizi di installazione di apparecchiature per il controllo dei processi industriali"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "33207"
        Descrizione(UltimoElemento) = "Servizi di installazione di altri prodotti n.c.a."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "35111"
        Descrizione(UltimoElemento) = "Energia elettrica"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "35121"
        Descrizione(UltimoElemento) = "Servizi di trasporto di energia elettrica"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "35131"
        Descrizione(UltimoElemento) = "Servizi di distribuzione di energia elettrica"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "35141"
        Descrizione(UltimoElemento) = "Servizi di vendita di energia elettrica"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "35211"
        Descrizione(UltimoElemento) = "Gas di carbon fossile, gas d'acqua, gas di gasogeno e gas simili, esclusi i gas di petrolio"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "35221"
        Descrizione(UltimoElemento) = "Servizi di distribuzione di combustibili gassosi mediante condutture"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "35231"
        Descrizione(UltimoElemento) = "Servizi di vendita di gas mediante condutture"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "35301"
        Descrizione(UltimoElemento) = "Vapore e acqua calda, servizi di distribuzione di vapore e di acqua calda"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "35302"
        Descrizione(UltimoElemento) = "Ghiaccio, servizi di fornitura di aria e acqua refrigerate"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "36001"
        Descrizione(UltimoElemento) = "Acqua naturale"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "36002"
        Descrizione(UltimoElemento) = "Servizi di trattamento e distribuzione dell'acqua tramite rete"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "36003"
        Descrizione(UltimoElemento) = "Servizi di vendita dell'acqua tramite rete"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "37001"
        Descrizione(UltimoElemento) = "Servizi di smaltimento delle acque di scarico"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "37002"
        Descrizione(UltimoElemento) = "Fanghi di depurazione"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "38111"
        Descrizione(UltimoElemento) = "Servizi di raccolta di rifiuti non pericolosi riciclabili"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "38112"
        Descrizione(UltimoElemento) = "Servizi di raccolta di rifiuti non pericolosi non riciclabili"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "38113"
        Descrizione(UltimoElemento) = "Rifiuti raccolti non riciclabili, non pericolosi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "38114"
        Descrizione(UltimoElemento) = "Carcasse destinate a demolizione"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "38115"
        Descrizione(UltimoElemento) = "Altri rifiuti raccolti riciclabili, non pericolosi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "38116"
        Descrizione(UltimoElemento) = "Servizi di trasporto di rifiuti non pericolosi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "38121"
        Descrizione(UltimoElemento) = "Servizi di raccolta di rifiuti pericolosi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "38122"
        Descrizione(UltimoElemento) = "Rifiuti pericolosi, raccolti"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "38123"
        Descrizione(UltimoElemento) = "Servizi di trasporto di rifiuti pericolosi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "38211"
        Descrizione(UltimoElemento) = "Servizi di trattamento dei rifiuti non pericolosi destinati allo smaltimento finale"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "38212"
        Descrizione(UltimoElemento) = "Servizi di smaltimento di rifiuti non pericolosi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "38213"
        Descrizione(UltimoElemento) = "Residui di solventi organici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "38214"
        Descrizione(UltimoElemento) = "Ceneri e residui di incenerimento dei rifiuti"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "38221"
        Descrizione(UltimoElemento) = "Servizi di trattamento delle scorie nucleari e di altri residui pericolosi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "38222"
        Descrizione(UltimoElemento) = "Servizi di smaltimento delle scorie nucleari e di altri residui pericolosi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "38311"
        Descrizione(UltimoElemento) = "Servizi di demolizione di carcasse"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "38321"
        Descrizione(UltimoElemento) = "Servizi di recupero dei materiali selezionati"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "38322"
        Descrizione(UltimoElemento) = "Materie prime secondarie metalliche"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "38323"
        Descrizione(UltimoElemento) = "Materie prime secondarie non metalliche"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "39001"
        Descrizione(UltimoElemento) = "Servizi di decontaminazione e di risanamento"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "39002"
        Descrizione(UltimoElemento) = "Altri servizi di decontaminazione e servizi specializzati di controllo dell'inquinamento"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "41001"
        Descrizione(UltimoElemento) = "Edilizia abitativa"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "41002"
        Descrizione(UltimoElemento) = "Fabbricati non residenziali"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "41003"
        Descrizione(UltimoElemento) = "Lavori di costruzione di fabbricati residenziali (nuovi lavori, aggiunte, modifiche e lavori di restauro)."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "41004"
        Descrizione(UltimoElemento) = "Lavori di costruzione di fabbricati non residenziali (nuovi lavori, aggiunte, modifiche e lavori di restauro)."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "42111"
        Descrizione(UltimoElemento) = "Autostrade, strade, strade urbane, altri passaggi per veicoli e pedoni e piste di campi di aviazione"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "42112"
        Descrizione(UltimoElemento) = "Lavori di costruzione di autostrade, strade, strade urbane, altri passaggi per veicoli e pedoni e piste di campi di aviazione"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "42121"
        Descrizione(UltimoElemento) = "Linee ferroviarie e metropolitane"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "42122"
        Descrizione(UltimoElemento) = "Lavori di costruzione di linee ferroviarie e metropolitane"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "42131"
        Descrizione(UltimoElemento) = "Ponti e gallerie"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "42132"
        Descrizione(UltimoElemento) = "Lavori di costruzione di ponti e gallerie"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "42211"
        Descrizione(UltimoElemento) = "Infrastrutture per il trasporto di fluidi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "42212"
        Descrizione(UltimoElemento) = "Lavori di costruzione di infrastrutture per il trasporto di fluidi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "42221"
        Descrizione(UltimoElemento) = "Infrastrutture per l'energia elettrica e le telecomunicazioni"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "42222"
        Descrizione(UltimoElemento) = "Lavori di costruzione di infrastrutture per l'energia elettrica e le telecomunicazioni"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "42911"
        Descrizione(UltimoElemento) = "Strutture costiere e portuali, dighe, chiuse ed altre strutture idromeccaniche"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "42912"
        Descrizione(UltimoElemento) = "Lavori di costruzione di strutture costiere e portuali, dighe, chiuse ed altre strutture idromeccaniche"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "42991"
        Descrizione(UltimoElemento) = "Altre opere di genio civile"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "42992"
        Descrizione(UltimoElemento) = "Lavori di costruzione per altre opere di genio civile"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "43111"
        Descrizione(UltimoElemento) = "Lavori di demolizione"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "43121"
        Descrizione(UltimoElemento) = "Lavori di preparazione dei siti e cantieri"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "43131"
        Descrizione(UltimoElemento) = "Lavori di trivellazione e perforazione"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "43211"
        Descrizione(UltimoElemento) = "Lavori di installazione di impianti elettrici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "43221"
        Descrizione(UltimoElemento) = "Lavori di installazione di impianti idraulici e fognature, di impianti di riscaldamento, ventilazione e condizionamento dell'aria"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "43222"
        Descrizione(UltimoElemento) = "Lavori di installazione di raccordi per il gas"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "43291"
        Descrizione(UltimoElemento) = "Altri lavori di installazione"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "43311"
        Descrizione(UltimoElemento) = "Lavori di intonacatura"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "43321"
        Descrizione(UltimoElemento) = "Posa in opera di infissi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "43331"
        Descrizione(UltimoElemento) = "Posa in opera di piastrelle"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "43332"
        Descrizione(UltimoElemento) = "Posa in opera di altri rivestimenti per pavimenti e muri, e di carta da parati"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "43341"
        Descrizione(UltimoElemento) = "Lavori di tinteggiatura"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "43342"
        Descrizione(UltimoElemento) = "Posa in opera di vetrate"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "43391"
        Descrizione(UltimoElemento) = "Altri lavori di completamento e di finitura degli edifici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "43911"
        Descrizione(UltimoElemento) = "Posa in opera di coperture"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "43991"
        Descrizione(UltimoElemento) = "Lavori di impermeabilizzazione"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "43992"
        Descrizione(UltimoElemento) = "Lavori di ponteggio"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "43993"
        Descrizione(UltimoElemento) = "Lavori di palificazione e costipazione del terreno, lavori di fondazione"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "43994"
        Descrizione(UltimoElemento) = "Opere in calcestruzzo"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "43995"
        Descrizione(UltimoElemento) = "Lavori di installazione di elementi in acciaio"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "43996"
        Descrizione(UltimoElemento) = "Lavori in muratura e posa in opera di mattoni"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "43997"
        Descrizione(UltimoElemento) = "Lavori di montaggio e installazione di opere prefabbricate"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "43999"
        Descrizione(UltimoElemento) = "Opere specializzate n.c.a."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "45111"
        Descrizione(UltimoElemento) = "Servizi di vendita di automobili e di autoveicoli leggeri"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "45112"
        Descrizione(UltimoElemento) = "Servizi di vendita al dettaglio in esercizi specializzati di automobili e di autoveicoli leggeri"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "45113"
        Descrizione(UltimoElemento) = "Altri servizi di vendita al dettaglio di automobili e di autoveicoli leggeri"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "45114"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso per conto terzi di automobili e di autoveicoli leggeri"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "45191"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di altri autoveicoli"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "45192"
        Descrizione(UltimoElemento) = "Servizi di vendita al dettaglio in esercizi specializzati di altri autoveicoli"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "45193"
        Descrizione(UltimoElemento) = "Altri servizi di vendita al dettaglio di altri autoveicoli"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "45194"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso per conto terzi di altri autoveicoli"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "45201"
        Descrizione(UltimoElemento) = "Servizi di manutenzione e riparazione di automobili e di autoveicoli leggeri"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "45202"
        Descrizione(UltimoElemento) = "Servizi di manutenzione e riparazione di altri autoveicoli"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "45203"
        Descrizione(UltimoElemento) = "Servizi di lavaggio e lucidatura di autoveicoli e servizi analoghi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "45311"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di parti e accessori di autoveicoli"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "45312"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso per conto terzi di parti e accessori di autoveicoli"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "45321"
        Descrizione(UltimoElemento) = "Servizi di vendita al dettaglio in esercizi specializzati di parti e accessori di autoveicoli"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "45322"
        Descrizione(UltimoElemento) = "Altri servizi di vendita al dettaglio di parti e accessori di autoveicoli"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "45401"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di motocicli, accessori e pezzi di ricambio"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "45402"
        Descrizione(UltimoElemento) = "Servizi di vendita al dettaglio in esercizi specializzati di motocicli, accessori e pezzi di ricambio"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "45403"
        Descrizione(UltimoElemento) = "Altri servizi di vendita al dettaglio di motocicli, accessori e pezzi di ricambio"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "45404"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso per conto terzi di motocicli, accessori e pezzi di ricambio"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "45405"
        Descrizione(UltimoElemento) = "Servizi di manutenzione e riparazione di motocicli"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46111"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso per conto terzi di materie prime agricole, di animali vivi, di materie prime tessili e di semilavorati"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46121"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso per conto terzi di combustibili, minerali, metalli e prodotti chimici per l'industria"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46131"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso per conto terzi di legname e materiali da costruzione"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46141"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso per conto terzi di macchinari, impianti industriali, navi e aeromobili"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46151"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso per conto terzi di mobili, articoli per la casa e ferramenta"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46161"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso per conto terzi di prodotti tessili, di abbigliamento, di articoli in pelliccia, di calzature e di articoli in cuoio"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46171"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso per conto terzi di prodotti alimentari, bevande e tabacco"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46181"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso per conto terzi di altri prodotti particolari"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46191"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso per conto terzi di vari prodotti senza prevalenza di alcuno"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46211"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di cereali, sementi e alimenti per il bestiame (mangimi)."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46212"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di tabacco grezzo"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46221"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di fiori e piante"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46231"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di animali vivi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46241"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di pelli, anche per pellicceria, e cuoio"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46311"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di ortofrutticoli"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46321"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di carne e di prodotti di salumeria"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46331"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di prodotti lattiero-caseari, uova, oli e grassi commestibili"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46341"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di bevande"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46351"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di prodotti del tabacco"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46361"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di zucchero, cioccolato e dolciumi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46371"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di caffè, tè, cacao e spezie"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46381"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di pesci, crostacei e molluschi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46382"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di altri prodotti alimentari"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46391"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso non specializzato di prodotti alimentari, bevande e tabacco"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46411"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di prodotti tessili"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46421"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di capi di abbigliamento e di calzature"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46431"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di elettrodomestici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46441"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di articoli di porcellana e di vetro e di prodotti per la pulizia"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46451"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di profumi e cosmetici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46461"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di prodotti farmaceutici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46471"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di mobili, tappeti e articoli per l'illuminazione"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46481"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di orologi e di articoli di gioielleria"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46491"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di posateria e articoli in metallo per la casa, oggetti in vimini, oggetti in sughero e altri articoli di uso domestico n.c.a."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46492"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di libri, riviste e prodotti cartotecnici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46493"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di altri beni di consumo"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46511"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di elaboratori elettronici, apparecchiature informatiche periferiche e software"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46521"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di apparecchiature e componenti elettronici e per telecomunicazioni"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46611"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di macchinari, attrezzature e accessori agricoli"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46621"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di macchine utensili"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46631"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di macchine per l'estrazione, le costruzioni e il genio civile"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46641"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di macchine per l'industria tessile, di macchine per cucire e per maglieria"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46651"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di attrezzature e mobili per ufficio"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46661"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di altre macchine e attrezzature per ufficio"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46691"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di altre macchine e attrezzature"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46711"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di combustibili solidi, liquidi, gassosi e di prodotti derivati"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46721"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di metalli e di minerali metalliferi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46731"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di legname, di materiali da costruzione e di apparecchi igienico-sanitari"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46741"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di ferramenta, di apparecchi e accessori per impianti idraulici e di riscaldamento"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46751"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di prodotti chimici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46761"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di altri prodotti intermedi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46771"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso di rottami e cascami"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "46901"
        Descrizione(UltimoElemento) = "Servizi di vendita all'ingrosso non specializzato"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "47001"
        Descrizione(UltimoElemento) = "Servizi di vendita al dettaglio di frutta, ortaggi, carne, pesce, prodotti di panetteria, prodotti lattiero-caseari e uova"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "47002"
        Descrizione(UltimoElemento) = "Servizi di vendita al dettaglio di altri prodotti alimentari, bevande e tabacco"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "47003"
        Descrizione(UltimoElemento) = "Servizi di vendita al dettaglio di apparecchiature di informazione e comunicazione"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "47004"
        Descrizione(UltimoElemento) = "Servizi di vendita al dettaglio di materiali da costruzione e ferramenta"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "47005"
        Descrizione(UltimoElemento) = "Servizi di vendita al dettaglio di articoli per la casa"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "47006"
        Descrizione(UltimoElemento) = "Servizi di vendita al dettaglio di articoli culturali e ricreativi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "47007"
        Descrizione(UltimoElemento) = "Servizi di vendita al dettaglio di articoli di abbigliamento, prodotti farmaceutici e articoli medicali, oggetti di igiene o da toletta, fiori, piante, animali domestici e alimenti per animali domestici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "47008"
        Descrizione(UltimoElemento) = "Servizi di vendita al dettaglio di carburante per autotrazione e di altri prodotti (esclusi quelli di seconda mano) n.c.a."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "47009"
        Descrizione(UltimoElemento) = "Servizi di vendita al dettaglio di articoli di seconda mano"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "49101"
        Descrizione(UltimoElemento) = "Servizi di trasporto ferroviario interurbano di passeggeri"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "49201"
        Descrizione(UltimoElemento) = "Servizi di trasporto ferroviario di merci"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "49311"
        Descrizione(UltimoElemento) = "Servizi di trasporto ferroviario urbano e suburbano di passeggeri"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "49312"
        Descrizione(UltimoElemento) = "Altri servizi di trasporto terrestre urbano e suburbano di passeggeri"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "49321"
        Descrizione(UltimoElemento) = "Servizi operativi di taxi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "49391"
        Descrizione(UltimoElemento) = "Servizi di trasporto terrestre interurbano e speciale, regolare, di passeggeri"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "49392"
        Descrizione(UltimoElemento) = "Servizi di trasporto di passeggeri mediante funicolari, funivie e sciovie"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "49393"
        Descrizione(UltimoElemento) = "Servizi di trasporto terrestre, non regolare, di passeggeri"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "49411"
        Descrizione(UltimoElemento) = "Servizi di trasporto di merci su strada"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "49412"
        Descrizione(UltimoElemento) = "Servizi di noleggio di furgoni con autista"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "49421"
        Descrizione(UltimoElemento) = "Servizi di trasloco"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "49501"
        Descrizione(UltimoElemento) = "Servizi di trasporto mediante condotte"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "50101"
        Descrizione(UltimoElemento) = "Servizi di trasporto marittimo e di cabotaggio di passeggeri"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "50102"
        Descrizione(UltimoElemento) = "Servizi di noleggio di imbarcazioni per il trasporto marittimo e di cabotaggio di passeggeri, con operatore"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "50201"
        Descrizione(UltimoElemento) = "Servizi di trasporto marittimo e di cabotaggio di merci"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "50202"
        Descrizione(UltimoElemento) = "Servizi di noleggio di imbarcazioni per il trasporto marittimo e di cabotaggio di merci, con operatore, servizi di rimorchio e spinta"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "50301"
        Descrizione(UltimoElemento) = "Servizi di trasporto di passeggeri per vie d'acqua interne"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "50302"
        Descrizione(UltimoElemento) = "Servizi di noleggio di imbarcazioni per il trasporto di passeggeri, per vie d'acqua interne, con operatore"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "50401"
        Descrizione(UltimoElemento) = "Servizi di trasporto di merci per vie d'acqua interne"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "50402"
        Descrizione(UltimoElemento) = "Servizi di noleggio di imbarcazioni per il trasporto di merci, per vie d'acqua interne, con operatore, servizi di rimorchio e spinta"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "51101"
        Descrizione(UltimoElemento) = "Servizi di trasporto aereo di passeggeri"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "51102"
        Descrizione(UltimoElemento) = "Servizi di noleggio di mezzi di trasporto aereo di passeggeri, con operatore"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "51211"
        Descrizione(UltimoElemento) = "Servizi di trasporto aereo di merci"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "51212"
        Descrizione(UltimoElemento) = "Servizi di noleggio di mezzi di trasporto aereo di merci, con operatore"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "51221"
        Descrizione(UltimoElemento) = "Servizi di trasporto spaziale"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "52101"
        Descrizione(UltimoElemento) = "Servizi di deposito e magazzinaggio"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "52211"
        Descrizione(UltimoElemento) = "Servizi connessi al trasporto ferroviario"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "52212"
        Descrizione(UltimoElemento) = "Servizi connessi al trasporto su strada"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "52213"
        Descrizione(UltimoElemento) = "Servizi connessi ai trasporti tramite condutture"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "52221"
        Descrizione(UltimoElemento) = "Servizi connessi al trasporto marittimo e per vie d'acqua"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "52231"
        Descrizione(UltimoElemento) = "Servizi aeroportuali (escluse le operazioni di carico e scarico), servizi di controllo del traffico aereo e altri servizi connessi al trasporto aereo"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "52232"
        Descrizione(UltimoElemento) = "Servizi connessi al trasporto spaziale"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "52241"
        Descrizione(UltimoElemento) = "Servizi di movimentazione merci"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "52291"
        Descrizione(UltimoElemento) = "Servizi delle agenzie di trasporto di merci"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "52292"
        Descrizione(UltimoElemento) = "Altri servizi di supporto per i trasporti n.c.a."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "53101"
        Descrizione(UltimoElemento) = "Servizi postali con obbligo di servizio universale"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "53201"
        Descrizione(UltimoElemento) = "Altri servizi postali e di corriere"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "55101"
        Descrizione(UltimoElemento) = "Servizi di alloggio in camere o unità abitative per turisti, con servizio domestico giornaliero (esclusa la multiproprietà)."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "55201"
        Descrizione(UltimoElemento) = "Servizi di alloggio per vacanze e altri servizi di alloggio per brevi soggiorni"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "55301"
        Descrizione(UltimoElemento) = "Servizi per aree di campeggio e di parcheggio per veicoli ricreativi e per roulotte"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "55901"
        Descrizione(UltimoElemento) = "Altri servizi di alloggio"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "56101"
        Descrizione(UltimoElemento) = "Servizi di ristorazione e fornitura di pasti a domicilio"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "56211"
        Descrizione(UltimoElemento) = "Servizi di catering per manifestazioni"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "56291"
        Descrizione(UltimoElemento) = "Servizi contrattuali di ristorazione collettiva"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "56292"
        Descrizione(UltimoElemento) = "Servizi di mense"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "56301"
        Descrizione(UltimoElemento) = "Servizi di vendita di bevande"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "58111"
        Descrizione(UltimoElemento) = "Libri"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "58112"
        Descrizione(UltimoElemento) = "Pubblicazioni su dischi, nastri o altri supporti materiali"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "58113"
        Descrizione(UltimoElemento) = "Pubblicazioni on line"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "58114"
        Descrizione(UltimoElemento) = "Spazi pubblicitari in libri"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "58115"
        Descrizione(UltimoElemento) = "Edizione di libri per conto terzi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "58116"
        Descrizione(UltimoElemento) = "Servizi di concessione di licenze per pubblicazioni"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "58121"
        Descrizione(UltimoElemento) = "Guide telefoniche e indirizzari elettronici stampati o su supporto mediatico"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "58122"
        Descrizione(UltimoElemento) = "Guide telefoniche e indirizzari elettronici on line"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "58123"
        Descrizione(UltimoElemento) = "Servizi di concessione di licenze per l'utilizzo di guide telefoniche e indirizzari elettronici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "58131"
        Descrizione(UltimoElemento) = "Giornali su carta"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "58132"
        Descrizione(UltimoElemento) = "Giornali on line"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "58133"
        Descrizione(UltimoElemento) = "Spazi pubblicitari in giornali"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "58141"
        Descrizione(UltimoElemento) = "Giornali e pubblicazioni periodiche su carta"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "58142"
        Descrizione(UltimoElemento) = "Giornali e pubblicazioni periodiche on line"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "58143"
        Descrizione(UltimoElemento) = "Spazi pubblicitari in giornali e pubblicazioni periodiche"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "58144"
        Descrizione(UltimoElemento) = "Servizi di concessione di licenze per giornali e pubblicazioni periodiche"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "58191"
        Descrizione(UltimoElemento) = "Altri servizi editoriali di materiale stampato"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "58192"
        Descrizione(UltimoElemento) = "Altri contenuti on line"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "58193"
        Descrizione(UltimoElemento) = "Servizi di concessione di licenze per altri stampati"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "58211"
        Descrizione(UltimoElemento) = "Giochi per computer pronti per l'uso"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "58212"
        Descrizione(UltimoElemento) = "Download di giochi per computer"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "58213"
        Descrizione(UltimoElemento) = "Giochi on line"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "58214"
        Descrizione(UltimoElemento) = "Servizi di concessione di licenze per l'utilizzo di giochi per computer"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "58291"
        Descrizione(UltimoElemento) = "Software per sistemi pronti per l'uso"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "58292"
        Descrizione(UltimoElemento) = "Software applicativo, pronto per l'uso"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "58293"
        Descrizione(UltimoElemento) = "Download di software"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "58294"
        Descrizione(UltimoElemento) = "Software on line"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "58295"
        Descrizione(UltimoElemento) = "Servizi di concessione di licenze per l'utilizzo di software"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "59111"
        Descrizione(UltimoElemento) = "Servizi di produzione di pellicole cinematografiche, di video e di programmi televisivi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "59112"
        Descrizione(UltimoElemento) = "Pellicole cinematografiche, video e programmi televisivi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "59113"
        Descrizione(UltimoElemento) = "Vendita di spazi pubblicitari in prodotti cinematografici, video e televisivi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "59121"
        Descrizione(UltimoElemento) = "Servizi di postproduzione di pellicole cinematografiche, di video e di programmi televisivi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "59131"
        Descrizione(UltimoElemento) = "Servizi di concessione di licenze e di distribuzione di pellicole cinematografiche, di video e di programmi televisivi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "59141"
        Descrizione(UltimoElemento) = "Servizi di proiezione cinematografica"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "59201"
        Descrizione(UltimoElemento) = "Servizi di registrazione sonora e di registrazioni dal vivo, originali di registrazioni sonore"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "59202"
        Descrizione(UltimoElemento) = "Servizi di produzione di programmi radiofonici, originali di programmi radiofonici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "59203"
        Descrizione(UltimoElemento) = "Servizi di edizioni musicali"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "59204"
        Descrizione(UltimoElemento) = "Servizi di concessione di licenze per l'utilizzo di originali acustici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "60101"
        Descrizione(UltimoElemento) = "Servizi di radiodiffusione, originali di emissioni radiofoniche"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "60102"
        Descrizione(UltimoElemento) = "Programmi di canali radio"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "60103"
        Descrizione(UltimoElemento) = "Spazi pubblicitari in radio"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "60201"
        Descrizione(UltimoElemento) = "Servizi di diffusione di programmi televisivi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "60202"
        Descrizione(UltimoElemento) = "Originali di programmi televisivi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "60203"
        Descrizione(UltimoElemento) = "Programmi di canali televisivi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "60204"
        Descrizione(UltimoElemento) = "Spazi pubblicitari in TV"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "61101"
        Descrizione(UltimoElemento) = "Servizi di trasmissione di dati e messaggi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "61102"
        Descrizione(UltimoElemento) = "Servizi di vettori (carrier) per telecomunicazioni cablate"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "61103"
        Descrizione(UltimoElemento) = "Servizi di trasmissione dati tramite reti di telecomunicazioni cablate"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "61104"
        Descrizione(UltimoElemento) = "Servizi di telecomunicazioni tramite Internet via cavo"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "61105"
        Descrizione(UltimoElemento) = "Servizi di distribuzione di programmi a domicilio tramite infrastruttura cablata"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "61201"
        Descrizione(UltimoElemento) = "Servizi di telecomunicazioni mobili e servizi di reti private per sistemi di telecomunicazioni wireless"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "61202"
        Descrizione(UltimoElemento) = "Servizi di carrier per telecomunicazioni wireless"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "61203"
        Descrizione(UltimoElemento) = "Servizi di trasmissione dati tramite reti di telecomunicazioni wireless"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "61204"
        Descrizione(UltimoElemento) = "Servizi di telecomunicazione tramite Internet via cavo"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "61205"
        Descrizione(UltimoElemento) = "Servizi di distribuzione di programmi a domicilio tramite reti wireless"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "61301"
        Descrizione(UltimoElemento) = "Servizi di telecomunicazioni via satellite, esclusa la distribuzione di programmi a domicilio via satellite"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "61302"
        Descrizione(UltimoElemento) = "Diffusione di programmi a domicilio via satellite"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "61901"
        Descrizione(UltimoElemento) = "Altri servizi di telecomunicazione"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "62011"
        Descrizione(UltimoElemento) = "Servizi di progettazione e sviluppo di Ti"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "62012"
        Descrizione(UltimoElemento) = "Originali di software"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "62021"
        Descrizione(UltimoElemento) = "Servizi di consulenza per installazione di elaboratori elettronici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "62022"
        Descrizione(UltimoElemento) = "Servizi di consulenza in materia di programmi e di sistemi informatici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "62023"
        Descrizione(UltimoElemento) = "Servizi di assistenza tecnica informatica"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "62031"
        Descrizione(UltimoElemento) = "Servizi di gestione di attrezzature informatiche"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "62091"
        Descrizione(UltimoElemento) = "Servizi di installazione di elaboratori elettronici e unità periferiche"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "62092"
        Descrizione(UltimoElemento) = "Altri servizi connessi alle tecnologie dell'informazione n.c.a. e all'informatica"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "63111"
        Descrizione(UltimoElemento) = "Elaborazione dell'informazione, servizi applicativi di hosting e altri servizi per la fornitura di infrastrutture Ti"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "63112"
        Descrizione(UltimoElemento) = "Contenuti audio e video trasmessi in streaming"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "63113"
        Descrizione(UltimoElemento) = "Spazi pubblicitari in Internet"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "63121"
        Descrizione(UltimoElemento) = "Contenuto di portali web"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "63911"
        Descrizione(UltimoElemento) = "Servizi delle agenzie di stampa"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "63991"
        Descrizione(UltimoElemento) = "Servizi d'informazione n.c.a."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "63992"
        Descrizione(UltimoElemento) = "Compilazioni originali di fatti o informazioni"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "64111"
        Descrizione(UltimoElemento) = "Servizi delle Banche centrali"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "64191"
        Descrizione(UltimoElemento) = "Servizi di deposito"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "64192"
        Descrizione(UltimoElemento) = "Servizi di concessione di credito da parte di istituti monetari"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "64193"
        Descrizione(UltimoElemento) = "Altri servizi di intermediazione monetaria n.c.a."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "64201"
        Descrizione(UltimoElemento) = "Servizi di società holding"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "64301"
        Descrizione(UltimoElemento) = "Servizi connessi ai fondi e ad entità finanziarie simili"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "64911"
        Descrizione(UltimoElemento) = "Servizi di leasing finanziario"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "64921"
        Descrizione(UltimoElemento) = "Altri servizi di credito, diversi da quelli offerti da istituti monetari"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "64991"
        Descrizione(UltimoElemento) = "Altri servizi finanziari (escluse le assicurazioni e i fondi pensione), n.c.a."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "65111"
        Descrizione(UltimoElemento) = "Servizi di assicurazione sulla vita"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "65121"
        Descrizione(UltimoElemento) = "Servizi di assicurazione contro la malattia e l'infortunio"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "65122"
        Descrizione(UltimoElemento) = "Servizi di assicurazione auto"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "65123"
        Descrizione(UltimoElemento) = "Servizi di assicurazione per il trasporto marittimo, aereo e altro"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "65124"
        Descrizione(UltimoElemento) = "Servizi di assicurazione contro l'incendio e altri danni ai beni"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "65125"
        Descrizione(UltimoElemento) = "Servizi di assicurazione contro responsabilità generali"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "65126"
        Descrizione(UltimoElemento) = "Servizi di assicurazione di credito e di cauzione"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "65127"
        Descrizione(UltimoElemento) = "Servizi di assicurazione per viaggi e assistenza, spese legali e perdite finanziarie varie"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "65129"
        Descrizione(UltimoElemento) = "Altri servizi di assicurazione diversa da quella sulla vita"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "65201"
        Descrizione(UltimoElemento) = "Servizi di riassicurazione sulla vita, contro la malattia e l'infortunio"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "65202"
        Descrizione(UltimoElemento) = "Servizi di riassicurazione per il trasporto e contro danni ai beni"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "65203"
        Descrizione(UltimoElemento) = "Servizi di riassicurazione contro responsabilità generali, riassicurazione di credito e cauzione"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "65204"
        Descrizione(UltimoElemento) = "Servizi di riassicurazione per spese legali e perdite finanziarie varie"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "65205"
        Descrizione(UltimoElemento) = "Servizi di riassicurazione connessi ai servizi di fondi pensione"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "65206"
        Descrizione(UltimoElemento) = "Altri servizi di riassicurazione diversa da quella sulla vita"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "65301"
        Descrizione(UltimoElemento) = "Servizi di fondi pensione"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "66111"
        Descrizione(UltimoElemento) = "Servizi connessi all'amministrazione dei mercati finanziari"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "66121"
        Descrizione(UltimoElemento) = "Servizi di intermediazione di contratti relativi a titoli e merci"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "66191"
        Descrizione(UltimoElemento) = "Servizi di esecuzione e compensazione delle operazioni su titoli"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "66192"
        Descrizione(UltimoElemento) = "Servizi ausiliari collegati alle banche di investimento"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "66193"
        Descrizione(UltimoElemento) = "Servizi di amministrazione fiduciaria e custodia"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "66199"
        Descrizione(UltimoElemento) = "Altri servizi ausiliari di intermediazione finanziaria escluse le assicurazioni e i fondi pensione, n.c.a."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "66211"
        Descrizione(UltimoElemento) = "Servizi di valutazione dei rischi e dei danni"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "66221"
        Descrizione(UltimoElemento) = "Servizi di agenti e mediatori (broker) di assicurazioni"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "66291"
        Descrizione(UltimoElemento) = "Altri servizi ausiliari delle assicurazioni e dei fondi pensione"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "66301"
        Descrizione(UltimoElemento) = "Servizi di gestione di fondi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "68101"
        Descrizione(UltimoElemento) = "Servizi di compravendita di beni immobili effettuata su beni propri"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "68201"
        Descrizione(UltimoElemento) = "Affitto e gestione di beni immobili propri o in locazione"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "68311"
        Descrizione(UltimoElemento) = "Servizi immobiliari per conto terzi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "68321"
        Descrizione(UltimoElemento) = "Servizi di amministrazione e gestione di beni immobili per conto terzi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "69101"
        Descrizione(UltimoElemento) = "Servizi degli studi legali e notarili"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "69201"
        Descrizione(UltimoElemento) = "Servizi di revisione finanziaria"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "69202"
        Descrizione(UltimoElemento) = "Servizi di contabilità"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "69203"
        Descrizione(UltimoElemento) = "Servizi di consulenza in materia fiscale"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "69204"
        Descrizione(UltimoElemento) = "Servizi in materia di insolvenza e di amministrazione controllata"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "70101"
        Descrizione(UltimoElemento) = "Servizi di sedi sociali"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "70211"
        Descrizione(UltimoElemento) = "Servizi di relazioni pubbliche e comunicazione"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "70221"
        Descrizione(UltimoElemento) = "Servizi di consulenza commerciale e di gestione"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "70222"
        Descrizione(UltimoElemento) = "Altri servizi di gestione di progetti, esclusi i servizi di gestione di progetti nel campo delle costruzioni"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "70223"
        Descrizione(UltimoElemento) = "Altri servizi di consulenza commerciale"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "70224"
        Descrizione(UltimoElemento) = "Marchi di fabbrica e franchising"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "71111"
        Descrizione(UltimoElemento) = "Piani e progetti per fini architettonici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "71112"
        Descrizione(UltimoElemento) = "Servizi in materia di architettura per edifici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "71113"
        Descrizione(UltimoElemento) = "Servizi di urbanistica e di pianificazione del territorio"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "71114"
        Descrizione(UltimoElemento) = "Servizi di architettura del paesaggio e servizi di consulenza in materia di architettura"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "71121"
        Descrizione(UltimoElemento) = "Servizi in materia di ingegneria"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "71122"
        Descrizione(UltimoElemento) = "Servizi di gestione di progetti connessi a costruzioni"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "71123"
        Descrizione(UltimoElemento) = "Servizi di prospezione geologica, geofisica e servizi di prospezione correlati e servizi di consulenza"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "71201"
        Descrizione(UltimoElemento) = "Servizi di prova e analisi tecniche"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "72111"
        Descrizione(UltimoElemento) = "Servizi di ricerca e sviluppo sperimentale in materia di salute, ambiente, agricoltura e altre biotecnologie"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "72112"
        Descrizione(UltimoElemento) = "Progetti originali di ricerca e sviluppo nel campo delle biotecnologie"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "72191"
        Descrizione(UltimoElemento) = "Servizi di ricerca e sviluppo sperimentale nel campo delle altre scienze naturali"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "72192"
        Descrizione(UltimoElemento) = "Servizi di ricerca e sviluppo sperimentale nel campo dell'ingegneria e della tecnologia, escluse le biotecnologie"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "72193"
        Descrizione(UltimoElemento) = "Servizi di ricerca e sviluppo sperimentale nel campo delle scienze mediche"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "72194"
        Descrizione(UltimoElemento) = "Servizi di ricerca e sviluppo sperimentale nel campo dell'agronomia"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "72195"
        Descrizione(UltimoElemento) = "Progetti originali di ricerca e sviluppo nell'ambito delle scienze naturali e dell'ingegneria, escluse le biotecnologie"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "72201"
        Descrizione(UltimoElemento) = "Servizi di ricerca e sviluppo sperimentale nel campo delle scienze sociali"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "72202"
        Descrizione(UltimoElemento) = "Servizi di ricerca e sviluppo sperimentale nel campo delle scienze umanistiche"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "72203"
        Descrizione(UltimoElemento) = "Progetti originali di ricerca e sviluppo nel campo delle scienze sociali e umanistiche"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "73111"
        Descrizione(UltimoElemento) = "Servizi forniti da agenzie pubblicitarie"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "73121"
        Descrizione(UltimoElemento) = "Vendita di spazi pubblicitari per conto terzi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "73122"
        Descrizione(UltimoElemento) = "Rivendita di spazi pubblicitari per conto terzi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "73201"
        Descrizione(UltimoElemento) = "Servizi di studi di mercato e servizi simili"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "73202"
        Descrizione(UltimoElemento) = "Servizi di sondaggi di opinione"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "74101"
        Descrizione(UltimoElemento) = "Servizi interni, industriali e di altro tipo di design specializzato"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "74102"
        Descrizione(UltimoElemento) = "Originali di modelli"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "74201"
        Descrizione(UltimoElemento) = "Lastre fotografiche e pellicole, diverse da quelle cinematografiche, impressionate"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "74202"
        Descrizione(UltimoElemento) = "Servizi inerenti alla fotografia, specializzati"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "74203"
        Descrizione(UltimoElemento) = "Altri servizi fotografici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "74301"
        Descrizione(UltimoElemento) = "Servizi di traduzione e interpretariato"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "74901"
        Descrizione(UltimoElemento) = "Servizi di assistenza e consulenza professionale e tecnica n.c.a."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "74902"
        Descrizione(UltimoElemento) = "Altri servizi professionali, tecnici e commerciali n.c.a."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "75001"
        Descrizione(UltimoElemento) = "Servizi veterinari"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "77111"
        Descrizione(UltimoElemento) = "Servizi di locazione e leasing di automobili e di autoveicoli leggeri"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "77121"
        Descrizione(UltimoElemento) = "Servizi di noleggio e di locazione di furgoni, autocarri"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "77211"
        Descrizione(UltimoElemento) = "Servizi di locazione e leasing di articoli sportivi e per il tempo libero"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "77221"
        Descrizione(UltimoElemento) = "Servizi di noleggio di videocassette e dischi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "77291"
        Descrizione(UltimoElemento) = "Servizi di locazione e leasing di altri beni per uso personale e domestico"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "77311"
        Descrizione(UltimoElemento) = "Servizi di locazione e leasing di macchine e attrezzature agricole"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "77321"
        Descrizione(UltimoElemento) = "Servizi di locazione e leasing di macchinari e attrezzature per lavori edili e di genio civile"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "77331"
        Descrizione(UltimoElemento) = "Servizi di locazione e leasing di macchinari e attrezzature per ufficio (inclusi elaboratori elettronici)."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "77341"
        Descrizione(UltimoElemento) = "Servizi di locazione e leasing di mezzi di trasporto marittimo e fluviale"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "77351"
        Descrizione(UltimoElemento) = "Servizi di locazione e leasing di mezzi di trasporto aereo"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "77391"
        Descrizione(UltimoElemento) = "Servizi di locazione e leasing di altri macchinari, attrezzature e beni materiali n.c.a."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "77401"
        Descrizione(UltimoElemento) = "Servizi di concessione di licenze per l'utilizzo di prodotti della proprietà intellettuale e prodotti simili, escluse le opere soggette a diritto d'autore"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "78101"
        Descrizione(UltimoElemento) = "Servizi forniti da uffici e agenzie di collocamento"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "78201"
        Descrizione(UltimoElemento) = "Servizi forniti da agenzie di lavoro interinale"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "78301"
        Descrizione(UltimoElemento) = "Altri servizi di messa a disposizione di risorse umane"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "79111"
        Descrizione(UltimoElemento) = "Servizi delle agenzie di viaggio per prenotazioni sui mezzi di trasporto"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "79112"
        Descrizione(UltimoElemento) = "Servizi delle agenzie di viaggio per prenotazioni di alloggi, crociere e viaggi tutto compreso"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "79121"
        Descrizione(UltimoElemento) = "Servizi degli operatori turistici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "79901"
        Descrizione(UltimoElemento) = "Servizi di promozione e di informazione turistica"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "79902"
        Descrizione(UltimoElemento) = "Servizi delle guide turistiche"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "79903"
        Descrizione(UltimoElemento) = "Altri servizi di prenotazione n.c.a."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "80101"
        Descrizione(UltimoElemento) = "Servizi di vigilanza privati"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "80201"
        Descrizione(UltimoElemento) = "Servizi connessi ai sistemi di vigilanza"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "80301"
        Descrizione(UltimoElemento) = "Servizi di investigazione"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "81101"
        Descrizione(UltimoElemento) = "Servizi di supporto connessi a edifici multipli"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "81211"
        Descrizione(UltimoElemento) = "Servizi di pulizia generale di edifici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "81221"
        Descrizione(UltimoElemento) = "Servizi di pulizia e disinfestazione"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "81291"
        Descrizione(UltimoElemento) = "Altri servizi di pulizia"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "81301"
        Descrizione(UltimoElemento) = "Servizi paesaggistici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "82111"
        Descrizione(UltimoElemento) = "Servizi amministrativi d'ufficio combinati"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "82191"
        Descrizione(UltimoElemento) = "Fotocopiatura, preparazione di documenti ed altri servizi di sostegno specializzato per funzioni d'ufficio"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "82201"
        Descrizione(UltimoElemento) = "Servizi dei call center"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "82301"
        Descrizione(UltimoElemento) = "Servizi di organizzazione di convegni e fiere"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "82911"
        Descrizione(UltimoElemento) = "Servizi delle agenzie di informazione commerciale e di riscossione crediti"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "82921"
        Descrizione(UltimoElemento) = "Servizi di imballaggio, confezionamento"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "82991"
        Descrizione(UltimoElemento) = "Altri servizi di sostegno alle imprese n.c.a."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "84111"
        Descrizione(UltimoElemento) = "Servizi generali della pubblica amministrazione"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "84112"
        Descrizione(UltimoElemento) = "Servizi di supporto alla pubblica amministrazione"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "84121"
        Descrizione(UltimoElemento) = "Servizi amministrativi per la regolamentazione dei servizi preposti alla sanità e all'istruzione, dei servizi culturali e di altri servizi sociali, esclusa la previdenza sociale"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "84131"
        Descrizione(UltimoElemento) = "Servizi amministrativi intesi a contribuire ad una gestione più efficiente delle imprese"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "84211"
        Descrizione(UltimoElemento) = "Servizi connessi agli affari esteri"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "84221"
        Descrizione(UltimoElemento) = "Servizi di difesa nazionale"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "84231"
        Descrizione(UltimoElemento) = "Servizi di giustizia ed attività giudiziarie"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "84241"
        Descrizione(UltimoElemento) = "Servizi di ordine pubblico e sicurezza nazionale"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "84251"
        Descrizione(UltimoElemento) = "Servizi dei vigili del fuoco"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "84301"
        Descrizione(UltimoElemento) = "Servizi di assicurazione sociale obbligatoria"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "85101"
        Descrizione(UltimoElemento) = "Servizi di istruzione prescolastica"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "85201"
        Descrizione(UltimoElemento) = "Servizi di istruzione primaria"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "85311"
        Descrizione(UltimoElemento) = "Servizi di istruzione secondaria di formazione generale"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "85321"
        Descrizione(UltimoElemento) = "Servizi di istruzione secondaria di formazione tecnica e professionale"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "85411"
        Descrizione(UltimoElemento) = "Servizi di istruzione post secondaria non universitaria"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "85421"
        Descrizione(UltimoElemento) = "Servizi di istruzione superiore di livello universitario"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "85511"
        Descrizione(UltimoElemento) = "Servizi di educazione sportiva e attività ricreative"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "85521"
        Descrizione(UltimoElemento) = "Servizi di educazione culturale"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "85531"
        Descrizione(UltimoElemento) = "Servizi di autoscuole, scuole di pilotaggio e nautiche"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "85591"
        Descrizione(UltimoElemento) = "Altri servizi di istruzione n.c.a."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "85601"
        Descrizione(UltimoElemento) = "Servizi di sostegno educativo"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "86101"
        Descrizione(UltimoElemento) = "Servizi ospedalieri"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "86211"
        Descrizione(UltimoElemento) = "Servizi degli ambulatori di medicina generale"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "86221"
        Descrizione(UltimoElemento) = "Servizi degli ambulatori di medicina specialistica"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "86231"
        Descrizione(UltimoElemento) = "Servizi degli studi odontoiatrici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "86901"
        Descrizione(UltimoElemento) = "Altri servizi sanitari"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "87101"
        Descrizione(UltimoElemento) = "Servizi di assistenza infermieristica residenziale"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "87201"
        Descrizione(UltimoElemento) = "Servizi di assistenza residenziale per persone affette da malattie mentali, disturbi psichici e tossicomanie"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "87301"
        Descrizione(UltimoElemento) = "Servizi di assistenza residenziale per persone anziane e disabili"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "87901"
        Descrizione(UltimoElemento) = "Altri servizi di assistenza residenziale"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "88101"
        Descrizione(UltimoElemento) = "Servizi di assistenza sociale non residenziale per persone anziane e disabili"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "88911"
        Descrizione(UltimoElemento) = "Servizi di asili nido e centri d'infanzia"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "88991"
        Descrizione(UltimoElemento) = "Altri servizi di assistenza sociale non residenziale n.c.a."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "90011"
        Descrizione(UltimoElemento) = "Servizi di artisti dello spettacolo"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "90021"
        Descrizione(UltimoElemento) = "Servizi di supporto connessi alle arti dello spettacolo"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "90031"
        Descrizione(UltimoElemento) = "Creazioni artistiche"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "90041"
        Descrizione(UltimoElemento) = "Servizi di gestione di sale di spettacolo e servizi connessi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "91011"
        Descrizione(UltimoElemento) = "Servizi di biblioteche e archivi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "91021"
        Descrizione(UltimoElemento) = "Servizi di funzionamento dei musei"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "91022"
        Descrizione(UltimoElemento) = "Collezioni dei musei"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "91031"
        Descrizione(UltimoElemento) = "Servizi di gestione di luoghi e monumenti storici e simili attrazioni turistiche"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "91041"
        Descrizione(UltimoElemento) = "Servizi degli orti botanici, dei giardini zoologici e delle riserve naturali"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "92001"
        Descrizione(UltimoElemento) = "Servizi riguardanti il gioco"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "92002"
        Descrizione(UltimoElemento) = "Servizi riguardanti le scommesse"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "93111"
        Descrizione(UltimoElemento) = "Servizi di gestione di stadi ed altri impianti sportivi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "93121"
        Descrizione(UltimoElemento) = "Servizi forniti da club sportivi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "93131"
        Descrizione(UltimoElemento) = "Servizi di palestre e centri fitness"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "93191"
        Descrizione(UltimoElemento) = "Altri servizi sportivi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "93211"
        Descrizione(UltimoElemento) = "Servizi dei parchi di divertimento e parchi di attrazione tematici"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "93291"
        Descrizione(UltimoElemento) = "Altri servizi ricreativi n.c.a."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "93292"
        Descrizione(UltimoElemento) = "Altri servizi di intrattenimento e di spettacolo n.c.a."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "94111"
        Descrizione(UltimoElemento) = "Servizi forniti da organizzazioni associative di imprese e di datori di lavoro"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "94121"
        Descrizione(UltimoElemento) = "Servizi forniti da associazioni professionali"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "94201"
        Descrizione(UltimoElemento) = "Servizi forniti da associazioni sindacali"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "94911"
        Descrizione(UltimoElemento) = "Servizi forniti da organizzazioni religiose"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "94921"
        Descrizione(UltimoElemento) = "Servizi forniti da organizzazioni politiche"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "94991"
        Descrizione(UltimoElemento) = "Servizi (esclusi i servizi che concedono sussidi) forniti da altre organizzazioni associative n.c.a."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "94992"
        Descrizione(UltimoElemento) = "Servizi di sostegno finanziario da parte di organizzazioni associative"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "95111"
        Descrizione(UltimoElemento) = "Servizi di riparazione di elaboratori elettronici e di unità periferiche"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "95121"
        Descrizione(UltimoElemento) = "Servizi di riparazione di apparecchiature per le comunicazioni"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "95211"
        Descrizione(UltimoElemento) = "Servizi di riparazione di prodotti elettronici di consumo"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "95221"
        Descrizione(UltimoElemento) = "Servizi di riparazione di elettrodomestici e di attrezzature per la casa e per il giardino"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "95231"
        Descrizione(UltimoElemento) = "Servizi di riparazione di calzature e di articoli in cuoio"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "95241"
        Descrizione(UltimoElemento) = "Servizi di riparazione di mobili e di oggetti di arredamento"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "95251"
        Descrizione(UltimoElemento) = "Servizi di riparazione di orologi e di gioielli"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "95291"
        Descrizione(UltimoElemento) = "Servizi di riparazione di altri beni di uso personale e domestico"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "96011"
        Descrizione(UltimoElemento) = "Servizi di lavanderia e pulitura (a secco) di articoli tessili e pellicce"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "96021"
        Descrizione(UltimoElemento) = "Servizi dei saloni di parrucchiere e degli istituti di bellezza"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "96022"
        Descrizione(UltimoElemento) = "Capelli umani, non lavorati"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "96031"
        Descrizione(UltimoElemento) = "Servizi di pompe funebri e servizi connessi"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "96041"
        Descrizione(UltimoElemento) = "Servizi dei centri e stabilimenti per il benessere fisico"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "96091"
        Descrizione(UltimoElemento) = "Altri servizi personali n.c.a."
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "97001"
        Descrizione(UltimoElemento) = "Servizi di datore di lavoro per personale domestico svolti da famiglie e convivenze"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "98101"
        Descrizione(UltimoElemento) = "Produzione di beni per uso proprio da parte di famiglie e convivenze"
        UltimoElemento = UltimoElemento + 1
        Codici(UltimoElemento) = "98201"
        Descrizione(UltimoElemento) = "Produzione di servizi per uso proprio da parte di famiglie e convivenze"
        UltimoElemento = UltimoElemento + 1
        ' This last code goes into slot 727. The 273 slots from 728 to 1000 stay empty.
        Codici(UltimoElemento) = "99001"
        Descrizione(UltimoElemento) = "Servizi forniti da organizzazioni ed organismi extraterritoriali"
        ' The final increment leaves the index at 728, one past the last filled slot. The For loop
        ' below reassigns it starting from 0, so this value is never read as a count.
        UltimoElemento = UltimoElemento + 1



        ' New creates the recordset when this line runs. It is used only for the inserts below.
        Dim r As New ADODB.Recordset
        ' A keyset cursor with optimistic locking accepts AddNew and Update. The select itself
        ' returns no rows, because the table was emptied above.
        r.Open("SELECT * FROM CODICE_SERVIZIO", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)
        ' All 1001 slots are scanned, not just the 728 that were filled. Rows are inserted in
        ' array order.
        For UltimoElemento = 0 To 1000
            ' Only the code decides whether a slot is inserted. A slot with a code but an empty
            ' description still becomes a row with an empty description. A description without a
            ' code is never inserted. Nothing here checks for a repeated code; whether a second
            ' row with the same code is refused depends on the table's own index.
            If Codici(UltimoElemento) <> "" Then
                ' Each filled slot becomes one new row. Its values are saved by the Update a few
                ' lines down.
                r.AddNew()
                ' No Left cut is applied to the code, so a code longer than the column allows
                ' raises an error instead of being shortened.
                r.Fields("CODICE").Value = Codici(UltimoElemento)
                ' Only the first 255 characters of a description are stored, the most a Jet Text
                ' column can hold. Longer texts are cut instead of failing the insert.
                r.Fields("DESCRIZIONE").Value = Left(Descrizione(UltimoElemento), 255)
                ' Update runs once per row, not once at the end, so rows before a failing one are
                ' already committed.
                r.Update()
            End If
        Next
        ' Closed before leaving, because on the normal path nothing else refers to it.
        r.Close()

        ' Keeps the normal path from running the handler below.
        Exit Sub
ERR_ConvertiCodiciServizio:
        ' The same rule as in Conversioni applies: any answer except "N" resumes at the statement
        ' after the failing one. A single bad row therefore does not stop the rows after it. An
        ' answer of "N" leaves the Sub with the table partly filled. This handler takes errors
        ' raised here, so they never reach the handler in Conversioni.
        If GestioneERRORE(Err.Number, Err.Description, " ConvertiCodiciServizio", False) <> "N" Then
            ' When the failing statement is inside the insert loop, resuming continues with the
            ' statement after it in that loop, so the loop moves on to the next slot.
            Resume Next
        End If

    End Sub
    ''' <summary>
    ''' Writes a schema.ini that describes sFileName as a text file with iNCampi text columns, split
    ''' on semicolons and with no header row. The columns are named Col1 to ColN, so a query on that
    ''' file must refer to them by those names.
    ''' </summary>
    Public Function CreateSchemaFile(sPath As String, sFileName As String, iNCampi As Integer) As Boolean
        ' i counts from 0, while the column numbers written are i + 1. The first column is
        ' therefore Col1, and the last is Col followed by the value of iNCampi.
        Dim i As Integer

        ' schema.ini is the file the Jet/ACE text driver looks for, in the same folder as the text
        ' file it reads. sPath is joined to the name without a separator, so it must already end
        ' with one. For example, "C:\Dati\" gives "C:\Dati\schema.ini". This StreamWriter
        ' constructor overwrites an existing file, so a schema.ini holding sections for other
        ' files loses them.
        Using objWriter As New System.IO.StreamWriter(sPath & "schema.ini")
            ' The section name must match the name of the text file being read exactly, or the
            ' driver ignores this section.
            objWriter.WriteLine("[" & sFileName & "]")
            ' The first line of the file is read as data and not as column names. That is why the
            ' columns are named generically below.
            objWriter.WriteLine("ColNameHeader = False")
            ' The text is read with the system ANSI code page. A file saved as UTF-8 would show
            ' accented letters wrongly.
            objWriter.WriteLine("CharacterSet = ANSI")
            ' Fields are split on semicolons; commas inside a field are kept as ordinary
            ' characters.
            objWriter.WriteLine("Format = Delimited(;)")
            ' Every column is declared as Text below, so the driver does not guess column types
            ' from the data. Codes with leading zeros, such as "01611", stay as text and do not
            ' become numbers.
            objWriter.WriteLine("MaxScanRows = 0")

            ' Each pass writes one line. The file holds the five header lines plus one line per
            ' column; with iNCampi = 3 that is eight lines.
            For i = 0 To iNCampi - 1
                ' Format with an empty pattern gives the plain number. With iNCampi = 3 the lines
                ' are "Col1=Col1  Text", "Col2=Col2  Text" and "Col3=Col3  Text". An iNCampi of 0
                ' or less writes no column lines at all.
                objWriter.WriteLine("Col" & Format(i + 1, "") & "=Col" & Format(i + 1, "") & "  Text")

            Next
            ' This function has no error handler. It either returns True or lets the exception
            ' from the writer, such as a missing folder or a denied path, reach the caller. It
            ' never returns False.
            CreateSchemaFile = True
            ' The end of the Using block disposes the writer again. Closing and then disposing a
            ' StreamWriter are both allowed, so the explicit Close only makes the flush happen
            ' before True is returned.
            objWriter.Close()
        End Using

    End Function
    ''' <summary>
    ''' Checks whether a table or query can be read from Base. Any failure to open counts as "not
    ''' present": a missing table, a misspelled name, a name that needs brackets, or a closed
    ''' connection. An empty table still counts as present, because opening a query that returns no
    ''' rows does not fail.
    ''' </summary>
    Public Function VerificaEsistenzaTabella(ByVal NOME As String) As Boolean
        ' A new recordset is created on each call, so nothing from an earlier check carries over.
        Dim Rs As New ADODB.Recordset

        ' Starts as True, so only an error in the Try below changes the result.
        VerificaEsistenzaTabella = True
        ' TOP 1 keeps the probe small, because at most one row is fetched. ADO errors reach .NET
        ' as exceptions, and the Catch below takes them whatever their type.
        Try
            ' The name goes into the SQL exactly as given. A name with spaces or a reserved word
            ' must be passed in brackets by the caller, for example "[Mia Tabella]", or the open
            ' fails and the table is reported as missing.
            Rs.Open("SELECT TOP 1 * FROM " & NOME, Base, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)
            ' Closed as soon as the open succeeds, so no cursor stays open on Base.
            Rs.Close()

        Catch ex As Exception
            ' The exception itself is discarded; only the True/False result reaches the caller.
            VerificaEsistenzaTabella = False

        End Try
        ' The reference is dropped; an open that succeeded was closed above.
        Rs = Nothing

    End Function


End Module
