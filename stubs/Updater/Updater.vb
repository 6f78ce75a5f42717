' Stand-in (stubs/) for the maker's updater, the separate program that Trassenguide starts when it
' closes after an update was accepted (Updaten.UpdateAusführen, MyApplication_Shutdown). It reads
' APPPfad and Updatepfad from Settings.txt in its working directory, waits until the Trassenguide
' process whose id it is given has ended, and copies the files of Updatepfad into APPPfad.
' Usage: mono Updater.exe <process id of Trassenguide>
Imports System.IO

Module Updater

    Sub Main(ByVal Argumente As String())
        Dim Einstellungen As New Dictionary(Of String, String)
        For Each Zeile As String In File.ReadAllLines("Settings.txt")
            Dim Teile As String() = Zeile.Split(New String() {" = "}, 2, StringSplitOptions.None)
            If Teile.Length = 2 Then Einstellungen(Teile(0)) = Teile(1)
        Next
        Try
            'Mono's WaitForExit returns at once for a process that is not its own child.
            Dim Trassenguide As Process = Process.GetProcessById(CInt(Argumente(0)))
            Do Until Trassenguide.HasExited
                Threading.Thread.Sleep(200)
            Loop
        Catch ex As ArgumentException
            'Trassenguide has already ended.
        End Try
        For Each Datei As String In Directory.GetFiles(Einstellungen("Updatepfad"))
            File.Copy(Datei, Path.Combine(Einstellungen("APPPfad"), Path.GetFileName(Datei)), True)
        Next
    End Sub
End Module
