''' <summary>
''' Runs the program's real MMain.Main end to end: an Application.Idle handler waits until the main
''' window is visible, records its title and closes it, so the test can go on to its checks. The
''' test expects the temp, tempupdate and cataloghi folders beside the assembly and exactly one log
''' row, "Apro il programma"; the database is deleted first so that this count starts from zero.
''' </summary>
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
End Class
