''' <summary>
''' The two public helpers of basConversioni: CreateSchemaFile and VerificaEsistenzaTabella.
''' </summary>
Public Class StrumentiTest
    Inherits ProvaSuDatabase

    <Fact>
    Public Sub CreateSchemaFile_DescriveIlFileDiTestoSeparatoDaPuntoEVirgola()
        ' The folder ends with a separator because schema.ini's path is built by plain
        ' concatenation below.
        Dim Cartella = Path.GetDirectoryName(NuovoDatabase()) & Path.DirectorySeparatorChar

        ' Three columns give Col1 to Col3, each typed Text.
        Assert.True(CreateSchemaFile(Cartella, "righe.txt", 3))

        Assert.Equal({"[righe.txt]", "ColNameHeader = False", "CharacterSet = ANSI", "Format = Delimited(;)", "MaxScanRows = 0",
                      "Col1=Col1  Text", "Col2=Col2  Text", "Col3=Col3  Text"}, File.ReadAllLines(Cartella & "schema.ini"))
    End Sub

    <Fact>
    Public Sub VerificaEsistenzaTabella_VedeLeTabellePresentiAncheVuoteENonQuelleMancanti()
        Dim Db = NuovoDatabase()
        ' Release gets a row but CODICE_SERVIZIO stays empty, so an empty table must still be
        ' found.
        Esegui(Db, "INSERT INTO Release (Major, Minor, Revision) VALUES ('001', '002', '000')")
        ' VerificaEsistenzaTabella works on the shared Base, so Base is opened here with the same
        ' string Main uses.
        Base.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Db & ";Mode=ReadWrite|Share Deny None;Persist Security Info=False;"
        Base.Open()
        Try
            Assert.True(VerificaEsistenzaTabella("Release"))
            Assert.True(VerificaEsistenzaTabella("CODICE_SERVIZIO"))
            Assert.False(VerificaEsistenzaTabella("Mancante"))
        Finally
            ' Base is closed even when an assertion fails, so later tests can open it again.
            Base.Close()
        End Try
    End Sub
End Class
