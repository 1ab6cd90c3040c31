Public Class MMainTest
    <Fact>
    Sub MainApreLaFinestraECreaCartelleELog()
        Dim cartella As String = IO.Path.GetDirectoryName(GetType(ZALVITIA.MMain).Assembly.Location)
        Dim database As String = IO.Path.Combine(cartella, "Data", "data.mdb")
        If IO.File.Exists(database) Then IO.File.Delete(database)
        Dim titolo As String = Nothing
        AddHandler Application.Idle,
            Sub()
                If ZALVITIA.MMain.FM IsNot Nothing AndAlso ZALVITIA.MMain.FM.Visible Then
                    titolo = ZALVITIA.MMain.FM.Text
                    ZALVITIA.MMain.FM.Close()
                End If
            End Sub

        ZALVITIA.MMain.Main()

        Assert.Equal("ZALVITIA Catalogo Prodotti", titolo)
        For Each nome In {"temp", "tempupdate", "cataloghi"}
            Assert.True(IO.Directory.Exists(IO.Path.Combine(cartella, nome)), nome)
        Next
        Dim righe = CPrincipaleTest.LeggiLog(database)
        Assert.Equal(1, righe.Rows.Count)
        Assert.Equal("Apro il programma", righe.Rows(0)("Testo"))
    End Sub

    <Fact>
    Sub MainNonApreLaFinestraSeIlDataBaseNonVa()
        Dim cartella As String = IO.Path.GetDirectoryName(GetType(ZALVITIA.MMain).Assembly.Location)
        Dim database As String = IO.Path.Combine(cartella, "Data", "data.mdb")
        If IO.File.Exists(database) Then IO.File.Delete(database)
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(database))
        ' A view named Log: the check finds no table and can't create one.
        Using cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & database)
            cn.Open()
            Call New Mono.Data.Sqlite.SqliteCommand("CREATE VIEW Log AS SELECT 1 AS Testo", cn).ExecuteNonQuery()
        End Using
        Dim finestre As New List(Of String)
        Dim chiudi As EventHandler =
            Sub()
                For Each finestra As Form In Application.OpenForms.Cast(Of Form).ToList
                    finestre.Add(finestra.GetType.Name)
                    finestra.Close()
                Next
            End Sub
        AddHandler Application.Idle, chiudi

        ZALVITIA.MMain.Main()

        RemoveHandler Application.Idle, chiudi
        IO.File.Delete(database)
        Assert.Equal("E001", ZALVITIA.MMain.Errore.CodiceErrore)
        Assert.NotEmpty(finestre)
        Assert.DoesNotContain("FMain", finestre)
    End Sub
End Class
