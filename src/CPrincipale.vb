''' <summary>
''' The program's settings and its database: the connection, the check of its tables and the log.
''' </summary>
Public Class CPrincipale
    Public PercorsoProgramma As String
    Public PercorsoTemp As String
    Public PercorsoTempUpdate As String
    Public PercorsoCataloghi As String
    Public VolumeProgramma As String
    Public ColoreFasciaSplash As Color
    Public CN As OleDb.OleDbConnection
    Public NomeProgramma As String
    Public IdProgramma As Integer
    Public TitoloProgramma As String
    Public SitoDitta As String
    Public LinkDitta As String
    Public MailDitta As String
    Public TelefonoDitta As String
    Public LinkScaricoProgramma As String

    ''' <summary>
    ''' Creates the log table when the opened database lacks it; False, with Errore filled, on a database error.
    ''' </summary>
    Public Function ControllaDataBase(Errore As CErrore) As Boolean
        Try
            If CN.GetSchema("Tables", New String() {Nothing, Nothing, "Log", Nothing}).Rows.Count = 0 Then
                Dim cmd As New OleDb.OleDbCommand("CREATE TABLE Log (DataOra DATETIME, Testo TEXT(255), Tipo LONG, IdProgramma LONG)", CN)
                cmd.ExecuteNonQuery()
            End If
            Return True
        Catch ex As Exception
            Errore.CodiceErrore = "E001"
            Errore.MessaggioErrore = ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Appends a row to the log table; False, with Errore filled, on a database error.
    ''' </summary>
    Public Function SalvaLog(Testo As String, Tipo As Integer, IdProgramma As Integer, Errore As CErrore) As Boolean
        Try
            Dim cmd As New OleDb.OleDbCommand("INSERT INTO Log (DataOra, Testo, Tipo, IdProgramma) VALUES (?, ?, ?, ?)", CN)
            cmd.Parameters.AddWithValue("DataOra", Now)
            cmd.Parameters.AddWithValue("Testo", Testo)
            cmd.Parameters.AddWithValue("Tipo", Tipo)
            cmd.Parameters.AddWithValue("IdProgramma", IdProgramma)
            cmd.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            Errore.CodiceErrore = "E002"
            Errore.MessaggioErrore = ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Prepares the run: the files that an earlier run left in the temp folder are deleted.
    ''' </summary>
    Public Sub Inizializza()
        For Each file As String In IO.Directory.GetFiles(PercorsoTemp)
            IO.File.Delete(file)
        Next
    End Sub
End Class
