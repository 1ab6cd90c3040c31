Imports Mono.Data.Sqlite
Imports ZALVITIA

Public Class CPrincipaleTest
    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own random folder and its
    ''' own database file under it.
    ''' </summary>
    Private ReadOnly Cartella As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Private ReadOnly Database As String = IO.Path.Combine(Cartella, "data.mdb")

    Private Function Apri() As CPrincipale
        Dim nt As New CPrincipale
        nt.CN = New OleDb.OleDbConnection
        nt.CN.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Database
        nt.CN.Open()
        Return nt
    End Function

    ''' <summary>
    ''' Reads the log table straight from the SQLite file.
    ''' </summary>
    Friend Shared Function LeggiLog(file As String) As DataTable
        Dim righe As New DataTable
        ' Reads the file directly, not through CPrincipale, so the checks do not depend on the
        ' code under test.
        Using cn As New SqliteConnection("Data Source=" & file)
            Call New SqliteDataAdapter("SELECT * FROM Log", cn).Fill(righe)
        End Using
        Return righe
    End Function

    <Fact>
    Sub ControllaDataBaseCreaLaTabellaEPoiLaTiene()
        Dim nt = Apri()
        Dim errore As New CErrore
        ' Run twice around one insert: the second call must find the table and leave it as it is,
        ' which the count of 1 below proves.
        Assert.True(nt.ControllaDataBase(errore))
        Assert.True(nt.SalvaLog("prima", 1, 3, errore))
        Assert.True(nt.ControllaDataBase(errore))
        Assert.Equal(1, LeggiLog(Database).Rows.Count)
        ' Nothing fills CodiceErrore except a failure, so Nothing here means none of the three
        ' calls failed.
        Assert.Null(errore.CodiceErrore)
    End Sub

    <Fact>
    Sub SalvaLogAggiungeUnaRigaPerChiamata()
        Dim nt = Apri()
        Dim errore As New CErrore
        nt.ControllaDataBase(errore)
        Assert.True(nt.SalvaLog("uno", 1, 3, errore))
        Assert.True(nt.SalvaLog("due", 2, 4, errore))
        Dim righe = LeggiLog(Database)
        Assert.Equal(2, righe.Rows.Count)
        ' Tipo and IdProgramma are compared as text, so the check holds whatever integer type
        ' SQLite returns for a LONG column.
        Assert.Equal({"due", "2", "4"}, {righe.Rows(1)("Testo"), righe.Rows(1)("Tipo").ToString, righe.Rows(1)("IdProgramma").ToString})
        Assert.InRange(CDate(righe.Rows(0)("DataOra")), Now.AddMinutes(-1), Now)
    End Sub

    <Fact>
    Sub SalvaLogSenzaConnessioneApertaRiempieErrore()
        ' Open is never called, so ExecuteNonQuery throws and the error is caught and reported as
        ' E002.
        Dim nt As New CPrincipale With {.CN = New OleDb.OleDbConnection}
        Dim errore As New CErrore
        Assert.False(nt.SalvaLog("Apro il programma", 1, 3, errore))
        Assert.Equal("E002", errore.CodiceErrore)
        Assert.NotEmpty(errore.MessaggioErrore)
    End Sub

    <Fact>
    Sub InizializzaSvuotaTempELasciaCataloghi()
        Dim nt As New CPrincipale With {.PercorsoTemp = IO.Path.Combine(Cartella, "temp") & "\"}
        IO.Directory.CreateDirectory(IO.Path.Combine(Cartella, "temp"))
        IO.Directory.CreateDirectory(IO.Path.Combine(Cartella, "cataloghi"))
        IO.File.WriteAllText(IO.Path.Combine(Cartella, "temp", "vecchio.tmp"), "")
        IO.File.WriteAllText(IO.Path.Combine(Cartella, "cataloghi", "catalogo.pdf"), "")
        ' Only files directly inside PercorsoTemp are deleted; the cataloghi folder next to it
        ' must keep its file.
        nt.Inizializza()
        Assert.Empty(IO.Directory.GetFiles(IO.Path.Combine(Cartella, "temp")))
        Assert.True(IO.File.Exists(IO.Path.Combine(Cartella, "cataloghi", "catalogo.pdf")))
    End Sub
End Class
