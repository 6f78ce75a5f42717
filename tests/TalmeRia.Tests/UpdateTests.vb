Imports System.IO.Compression

Public Class UpdateTests

    <Fact>
    Public Sub Zipping_entpackt_alle_Dateien_in_den_Zielordner()
        Dim Ordner = Temporäre_Datei("")
        IO.Directory.CreateDirectory(Ordner)
        Dim Archiv = IO.Path.Combine(Ordner, "AppUpdate.zip")
        Using Zip = ZipFile.Open(Archiv, ZipArchiveMode.Create)
            Using Schreiber As New IO.StreamWriter(Zip.CreateEntry("Trassenguide.exe").Open())
                Schreiber.Write("neu")
            End Using
            Zip.CreateEntry("Daten/Liste.txt").Open().Close()
        End Using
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
        Dim Aufruf = Function(p As Process) If(IO.File.Exists("/proc/" & p.Id & "/cmdline"), IO.File.ReadAllText("/proc/" & p.Id & "/cmdline"), "")
        Return Process.GetProcesses().Where(Function(p) Aufruf(p).Contains("Updater.exe") AndAlso Aufruf(p).Contains(CStr(Process.GetCurrentProcess.Id))).ToList
    End Function

    <Fact>
    Public Sub Beim_Beenden_startet_der_Updater_nur_nach_einem_Update()
        Dim Anwendung As New TalmeRia.My.MyApplication
        Dim Beenden = Sub() GetType(ApplicationServices.WindowsFormsApplicationBase).GetMethod("OnShutdown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Anwendung, Nothing)
        Beenden()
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
            Updater_Prozesse().Single.Kill()
        Finally
            Updaten.Updateprozedur = False
            Environment.CurrentDirectory = Bisher
        End Try
    End Sub
End Class
