' The tests share the program's Base and its registry settings, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the tests: temporary databases made from the program's schema, and the registry
''' settings that the start-up reads, put back as they were when the test ends.
''' </summary>
Public MustInherit Class ProvaSuDatabase
    Implements IDisposable

    Private Const Assente As String = vbNullChar
    Private Shared ReadOnly Impostazioni As String()() = {
        New String() {"Intrastat2018", "Connessione"},
        New String() {"Intrastat2017", "Connessione"},
        New String() {"Intrastat2018", "Conversione2017"}}
    Private ReadOnly Salvate As New List(Of String)
    Private ReadOnly Cartella As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    ''' <summary>
    ''' Each test starts as a first start: the copy from the previous year not yet done, and no
    ''' previous year's database set.
    ''' </summary>
    Protected Sub New()
        For Each i In Impostazioni
            Salvate.Add(GetSetting(i(0), "Costanti", i(1), Assente))
        Next
        Directory.CreateDirectory(Cartella)
        SaveSetting("Intrastat2018", "Costanti", "Conversione2017", "No")
        SaveSetting("Intrastat2017", "Costanti", "Connessione", "")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For n = 0 To Impostazioni.Length - 1
            Dim i = Impostazioni(n)
            If Salvate(n) <> Assente Then
                SaveSetting(i(0), "Costanti", i(1), Salvate(n))
            ElseIf GetSetting(i(0), "Costanti", i(1), Assente) <> Assente Then
                DeleteSetting(i(0), "Costanti", i(1))
            End If
        Next
        Directory.Delete(Cartella, True)
    End Sub

    ''' <summary>Makes a new database file from the schema that ships with the program.</summary>
    Protected Function NuovoDatabase(Optional Nome As String = "Intrastat.mdb") As String
        Dim Db = Path.Combine(Cartella, Nome)
        Esegui(Db, File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Intrastat2018.sql")))
        Return Db
    End Function

    ''' <summary>Points the program's setting at Db and starts the program.</summary>
    Protected Sub Avvia(Db As String)
        SaveSetting("Intrastat2018", "Costanti", "Connessione", Db)
        Main()
    End Sub

    ''' <summary>Runs Sql on Db, with Valori bound to @p0, @p1 and so on.</summary>
    Protected Sub Esegui(Db As String, Sql As String, ParamArray Valori() As Object)
        Using Cn As New SqliteConnection("Data Source=" & Db), Cmd = Comando(Cn, Sql, Valori)
            Cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The first value that Sql reads from Db.</summary>
    Protected Function Valore(Db As String, Sql As String, ParamArray Valori() As Object) As Object
        Using Cn As New SqliteConnection("Data Source=" & Db), Cmd = Comando(Cn, Sql, Valori)
            Return Cmd.ExecuteScalar()
        End Using
    End Function

    Private Shared Function Comando(Cn As SqliteConnection, Sql As String, Valori() As Object) As SqliteCommand
        Cn.Open()
        Dim Cmd As New SqliteCommand(Sql, Cn)
        For n = 0 To Valori.Length - 1
            Cmd.Parameters.AddWithValue("@p" & n, Valori(n))
        Next
        Return Cmd
    End Function
End Class
