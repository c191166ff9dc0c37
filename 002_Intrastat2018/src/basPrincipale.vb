''' <summary>
''' Start of the program: the connection to its database, Sub Main, which opens it and runs the
''' start-up upgrade, and the error report that the upgrade's handlers call.
''' </summary>
Module basPrincipale
    ''' <summary>
    ''' The program's database, opened by Main for the whole run.
    ''' </summary>
    Public Base As New ADODB.Connection

    ''' <summary>
    ''' Reads the database path from the program's own registry settings, in the same way as
    ''' ConvertiDaIntrastat2017 reads the previous year's, opens Base on it with the Jet provider,
    ''' runs the start-up upgrade and closes Base.
    ''' </summary>
    Public Sub Main()
        Dim Connessione As String

        Connessione = GetSetting("Intrastat2018", "Costanti", "Connessione", System.IO.Path.Combine(My.Application.Info.DirectoryPath, "Intrastat2018.mdb"))
        Base.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Connessione & ";Mode=ReadWrite|Share Deny None;Persist Security Info=False;"
        Base.Open()

        Conversioni()

        Base.Close()
    End Sub

    ''' <summary>
    ''' Shows the error number, its description and the procedure where it was raised, and asks
    ''' whether to go on. Answers "N" when the user stops and "S" when the user goes on.
    ''' </summary>
    Public Function GestioneERRORE(ByVal Numero As Integer, ByVal Descrizione As String, ByVal Procedura As String, ByVal Flag As Boolean) As String
        If MsgBox("Errore " & Numero & ": " & Descrizione & vbCrLf & "Procedura:" & Procedura & vbCrLf & vbCrLf & "Continuare?", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, "Intrastat2018") = MsgBoxResult.No Then
            GestioneERRORE = "N"
        Else
            GestioneERRORE = "S"
        End If
    End Function
End Module
