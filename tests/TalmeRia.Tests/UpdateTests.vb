Imports System.IO.Compression

Public Class UpdateTests

    <Fact>
    Public Sub Zipping_entpackt_alle_Dateien_in_den_Zielordner()
        ' The temporary name is used as a folder, shared by the archive and the files it unpacks.
        Dim Ordner = Temporäre_Datei("")
        IO.Directory.CreateDirectory(Ordner)
        Dim Archiv = IO.Path.Combine(Ordner, "AppUpdate.zip")
        Using Zip = ZipFile.Open(Archiv, ZipArchiveMode.Create)
            Using Schreiber As New IO.StreamWriter(Zip.CreateEntry("Trassenguide.exe").Open())
                Schreiber.Write("neu")
            End Using
            ' An empty entry under a subfolder checks that entpacken creates the folder Daten.
            Zip.CreateEntry("Daten/Liste.txt").Open().Close()
        End Using
        ' A file with the same name and old content must be overwritten by the archive's entry.
        IO.File.WriteAllText(IO.Path.Combine(Ordner, "Trassenguide.exe"), "alt")

        Dim zippen As New ZipUnzip.Zipping
        zippen.entpacken(Archiv, Ordner)

        Assert.Equal("neu", IO.File.ReadAllText(IO.Path.Combine(Ordner, "Trassenguide.exe")))
        Assert.True(IO.File.Exists(IO.Path.Combine(Ordner, "Daten", "Liste.txt")))
    End Sub

    ''' <summary>
    ''' The running processes whose command line names Updater.exe and this process's id.
    ''' </summary>
    Private Function Updater_Prozesse() As List(Of Process)
        ' Reads the Linux procfs command line; a process without that file counts as the empty
        ' string and never matches.
        Dim Aufruf = Function(p As Process) If(IO.File.Exists("/proc/" & p.Id & "/cmdline"), IO.File.ReadAllText("/proc/" & p.Id & "/cmdline"), "")
        Return Process.GetProcesses().Where(Function(p) Aufruf(p).Contains("Updater.exe") AndAlso Aufruf(p).Contains(CStr(Process.GetCurrentProcess.Id))).ToList
    End Function

    <Fact>
    Public Sub Beim_Beenden_startet_der_Updater_nur_nach_einem_Update()
        Dim Anwendung As New TalmeRia.My.MyApplication
        ' Calls the protected OnShutdown through reflection, so the shutdown path runs without
        ' starting the application.
        Dim Beenden = Sub() GetType(ApplicationServices.WindowsFormsApplicationBase).GetMethod("OnShutdown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Anwendung, Nothing)
        Beenden()
        ' With Updateprozedur not set, shutdown must start no process that names this one.
        Assert.Empty(Updater_Prozesse())

        'Settings.txt in the current directory, as UpdateAusführen writes it: the updater waits there for this process.
        Dim Bisher = Environment.CurrentDirectory
        Environment.CurrentDirectory = IO.Directory.CreateDirectory(Temporäre_Datei("")).FullName
        IO.File.WriteAllText("Settings.txt", "APPPfad = " & Environment.CurrentDirectory & vbLf & "Updatepfad = " & Environment.CurrentDirectory & vbLf)
        Updaten.Updateprozedur = True
        Try
            Beenden()
            'Until the new process has its own command line, /proc shows this process's.
            Assert.True(Threading.SpinWait.SpinUntil(Function() Updater_Prozesse().Count = 1, 10000))
            ' Single fails if more than one process matches; the updater is killed so it does not
            ' outlive the test.
            Updater_Prozesse().Single.Kill()
        Finally
            ' Restores the shared flag and folder even when the wait fails, so later tests see the
            ' earlier state.
            Updaten.Updateprozedur = False
            Environment.CurrentDirectory = Bisher
        End Try
    End Sub

    ''' <summary>
    ''' Answers, through the default proxy, every request for the update host with Seite and a
    ''' request for a zip with Zip, or with 404 when Zip is Nothing.
    ''' </summary>
    Private Function Updateserver(ByVal Seite As String, ByVal Zip As Byte()) As Net.HttpListener
        ' Binding port 0 lets the system pick a free port, which is then released for the
        ' HttpListener.
        Dim Frei As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        Frei.Start()
        Dim Port = CType(Frei.LocalEndpoint, Net.IPEndPoint).Port
        Frei.Stop()
        Dim Server As New Net.HttpListener
        ' The wildcard host accepts any Host header, so a request for the update host, sent
        ' through the proxy, is served here.
        Server.Prefixes.Add("http://*:" & Port & "/")
        Server.Start()
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("127.0.0.1", Port)
        Threading.Tasks.Task.Run(Sub()
                                     Do While Server.IsListening
                                         Dim Anfrage = Server.GetContext()
                                         ' A path ending in .zip gets the archive bytes and
                                         ' anything else gets the page; Seite is Nothing only in
                                         ' the case where the server is stopped before any
                                         ' request.
                                         Dim Inhalt = If(Anfrage.Request.Url.AbsolutePath.EndsWith(".zip"), Zip, Text.Encoding.UTF8.GetBytes(Seite))
                                         If Inhalt Is Nothing Then Anfrage.Response.StatusCode = 404 Else Anfrage.Response.OutputStream.Write(Inhalt, 0, Inhalt.Length)
                                         Anfrage.Response.Close()
                                     Loop
                                 End Sub)
        Return Server
    End Function

    <Fact>
    Public Sub Updatesuche_ohne_Link_Download_oder_Programm_bricht_ab()
        ' The link points at a zip, so the download request takes the zip branch of the server.
        Dim Link = "<a href=""http://updates.example/downloads/Trassenguide+V1.9.0.zip"" onclick=""return true;"">neu</a>"
        Dim Ohne_Programm As New IO.MemoryStream
        Using Zip As New ZipArchive(Ohne_Programm, ZipArchiveMode.Create, True)
            Zip.CreateEntry("Liesmich.txt").Open().Close()
        End Using
        'Only an unreachable host (no page) and a failed download (404) show their error; none goes on to the version check.
        Dim Fälle = {Tuple.Create(CType(Nothing, String), CType(Nothing, Byte()), True),
                     Tuple.Create("<html></html>", CType(Nothing, Byte()), False),
                     Tuple.Create(Link, CType(Nothing, Byte()), True),
                     Tuple.Create(Link, Ohne_Programm.ToArray, False)}
        For Each Fall In Fälle
            Using Server = Updateserver(Fall.Item1, Fall.Item2)
                ' A stopped listener leaves the proxy with no answer, so the host is unreachable.
                If Fall.Item1 Is Nothing Then Server.Stop()
                Dim Meldung = ""
                Im_UI_Thread(Sub() Meldung = Meldung_bei(AddressOf Updaten.ausführen))
                ' Item3 says whether a message must appear: True needs a non-empty text, False an
                ' empty one.
                Assert.Equal(Fall.Item3, Meldung <> "")
            End Using
        Next
    End Sub
End Class
