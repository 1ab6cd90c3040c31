''' <summary>
''' Startup entry point that prepares the program's folders, opens the shared database connection,
''' fills the shared CPrincipale instance with program settings, and then runs the main form. FM, NT
''' and Errore are global state used across the program. NT's paths and connection must be set
''' before ControllaDataBase and Inizializza are called.
''' </summary>
Module MMain
    Public FM As FMain
    Public NT As New CPrincipale
    Public Errore As New CErrore
    ''' <summary>
    ''' True only if a debugger was attached when the module was initialised.
    ''' </summary>
    Public DebugMode As Boolean = Debugger.IsAttached

    Sub Main()
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)

        DevExpress.UserSkins.BonusSkins.Register()
        DevExpress.Skins.SkinManager.EnableFormSkins()
        DevExpress.Skins.SkinManager.EnableMdiFormSkins()

        Dim infoFile As New System.IO.FileInfo(Reflection.Assembly.GetExecutingAssembly.Location)
        NT.PercorsoProgramma = infoFile.DirectoryName & "\"
        NT.PercorsoTemp = infoFile.DirectoryName & "\temp"
        NT.PercorsoTempUpdate = infoFile.DirectoryName & "\tempupdate"
        NT.PercorsoCataloghi = infoFile.DirectoryName & "\cataloghi"
        ' Takes the text before the first backslash, e.g. "C:\App\" gives "C:".
        NT.VolumeProgramma = Split(NT.PercorsoProgramma, "\")(0)

        NT.ColoreFasciaSplash = Color.FromArgb(237, 28, 36) 'colore rosso

        If Not System.IO.Directory.Exists(NT.PercorsoTemp) Then
            System.IO.Directory.CreateDirectory(NT.PercorsoTemp)
        End If

        ' The trailing backslash is added only after the existence check, so later code can append
        ' file names directly.
        NT.PercorsoTemp = NT.PercorsoTemp & "\"

        If Not System.IO.Directory.Exists(NT.PercorsoTempUpdate) Then
            System.IO.Directory.CreateDirectory(NT.PercorsoTempUpdate)
        End If

        NT.PercorsoTempUpdate = NT.PercorsoTempUpdate & "\"

        If Not System.IO.Directory.Exists(NT.PercorsoCataloghi) Then
            System.IO.Directory.CreateDirectory(NT.PercorsoCataloghi)
        End If
        NT.PercorsoCataloghi = NT.PercorsoCataloghi & "\"


        NT.CN = New OleDb.OleDbConnection
        NT.CN.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & NT.PercorsoProgramma & "Data\data.mdb;Persist Security Info=False;Jet OLEDB:Database Password=DB_PASSWORD"
        NT.CN.Open()

        ' If the database check fails, the message held in Errore is shown and Main returns before
        ' any form is created, ending the program.
        If Not NT.ControllaDataBase(Errore) Then
            MsgBox(Errore.MessaggioErrore, vbCritical, "ZALVITIA")
            Exit Sub
        End If

        NT.NomeProgramma = "ZALVITIA"
        NT.IdProgramma = 3
        NT.TitoloProgramma = "ZALVITIA Catalogo Prodotti"

        NT.SitoDitta = "www.ditta.example"
        NT.LinkDitta = "http://www.ditta.example"
        NT.MailDitta = "info@ditta.example"
        NT.TelefonoDitta = "+39 000 0000000"

        NT.LinkScaricoProgramma = "www.ditta.example/pdfapp"

        ' Runs after the name, id and contact fields are filled.
        NT.Inizializza()

        ' Only logging and the form's run are guarded; failures in folder creation or opening the
        ' connection escape Main.
        Try
            NT.SalvaLog("Apro il programma", 1, NT.IdProgramma, Errore)

            FM = New FMain
            FM.Text = NT.TitoloProgramma
            Application.Run(FM)

        Catch ex As Exception
            ' Any exception escaping the form's message loop is recorded with code E999.
            Errore.CodiceErrore = "E999"
            Errore.MessaggioErrore = ex.Message
            MsgBox(ex.Message, vbCritical, NT.NomeProgramma)
        End Try

    End Sub


End Module
