Namespace My

    Partial Friend Class MyApplication

        'Nach einem angenommenen Update (Updaten.UpdateAusführen) übernimmt der Updater neben dem
        'Programm die neuen Dateien, sobald dieser Prozess beendet ist. Er startet im aktuellen
        'Verzeichnis, in dem Settings.txt liegt.
        Private Sub MyApplication_Shutdown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shutdown
            If Not Updaten.Updateprozedur Then Exit Sub
            Process.Start(New ProcessStartInfo(IO.Path.Combine(My.Application.Info.DirectoryPath, "Updater.exe"), CStr(Process.GetCurrentProcess.Id)) With {.UseShellExecute = False})
        End Sub
    End Class
End Namespace
