''' <summary>
''' Checks a web page for a newer build of the application, downloads and unpacks it into a temp
''' folder under the user's documents, and compares its file version with the running one. ausführen
''' drives the whole flow: it scrapes the page for a zip link, clears the temp folder, downloads
''' through the shared WebClient, extracts, reads the version of the extracted exe and asks the
''' user. If the user agrees, UpdateAusführen writes the current settings to Settings.txt, sets
''' Updateprozedur and exits the application. Updatepfad is shared by both steps and is also written
''' into that file.
''' </summary>
Public Module Updaten

    ''' <summary>
    ''' Set to True only in UpdateAusführen, just before the application exits.
    ''' </summary>
    Public Updateprozedur As Boolean
    Private Version As Version
    Private Updatepfad As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "Trassenguide Daten\Temp")
    Private WithEvents wb As New Net.WebClient
    ''' <summary>
    ''' Set only by the DownloadFileCompleted handler.
    ''' </summary>
    Private download_fertig As Boolean


    Public Sub ausführen()

        Dim request As Net.HttpWebRequest = Net.HttpWebRequest.Create("http://updates.example/projekte/software-entwicklung/updates/")
        Dim response As Net.HttpWebResponse
        Try
            ' On a network error the message is shown and the routine ends before the temp folder
            ' is touched.
            response = request.GetResponse()
        Catch ex As Net.WebException
            MsgBox(ex.Message)
            Exit Sub
        End Try
        Dim ZipURL As String = ""

        Using stream As IO.Stream = response.GetResponseStream()
            Using sr As New IO.StreamReader(stream)
                While Not sr.EndOfStream
                    Dim zeile As String = sr.ReadLine()
                    ' Every line holding this marker is parsed, so the last matching line on the
                    ' page decides ZipURL.
                    If InStr(zeile, "/Trassenguide+V") <> 0 Then
                        Dim Endposition As Integer
                        Dim Startposition As Integer = InStr(zeile, "=")
                        Endposition = InStr(zeile, " onclick")
                        ' InStr is 1-based and Substring 0-based, which skips the "=" and the
                        ' opening quote and drops the closing quote and space. For the line a
                        ' href="u" onclick, Startposition is 7 and Endposition is 11, so
                        ' Substring(8, 1) gives "u".
                        If Endposition > 0 Then ZipURL = zeile.Substring(Startposition + 1, Endposition - Startposition - 3)
                    End If
                End While
            End Using
        End Using

        ' Only files are deleted, not subfolders, and this happens even when no link was found.
        If IO.Directory.Exists(Updatepfad) Then
            For Each Datei In IO.Directory.GetFiles(Updatepfad)
                IO.File.Delete(Datei)
            Next
        End If
        ' Without a link the routine ends silently after the folder has been cleared.
        If ZipURL = "" Then Exit Sub
        Dim zip_uri As New Uri(ZipURL)
        IO.Directory.CreateDirectory(Updatepfad)
        Try
            ' DownloadFile blocks until the file is written. WebException derives from
            ' SystemException, so download failures land in this handler.
            wb.DownloadFile(zip_uri, IO.Path.Combine(Updatepfad, "AppUpdate.zip"))
        Catch ex As SystemException
            If ex.InnerException IsNot Nothing Then
                MsgBox(ex.InnerException.ToString)
            Else
                MsgBox(ex.ToString)
            End If
            Exit Sub
        End Try

        Dim zippen As New ZipUnzip.Zipping
        ' Extracts into the same folder, then removes the archive so only its contents remain.
        zippen.entpacken(IO.Path.Combine(Updatepfad, "AppUpdate.zip"), Updatepfad)
        If IO.File.Exists(IO.Path.Combine(Updatepfad, "AppUpdate.zip")) Then IO.File.Delete(IO.Path.Combine(Updatepfad, "AppUpdate.zip"))

        Dim exepunkt As String = IO.Path.Combine(Updatepfad, "Trassenguide.exe")
        ' If the archive had no Trassenguide.exe at its top level, the routine ends without a
        ' message.
        If Not IO.File.Exists(exepunkt) Then Exit Sub
        Dim versions As FileVersionInfo = FileVersionInfo.GetVersionInfo(exepunkt)
        Dim result As Boolean
        result = New Version(versions.FileMajorPart, versions.FileMinorPart, versions.FileBuildPart) > New Version(My.Application.Info.Version.Major, My.Application.Info.Version.Minor, My.Application.Info.Version.Build)

        If result = True Then
            If MessageBox.Show("Update verfügbar! " & vbCrLf & "Wollen sie ein Update auf die Neuste Version durchführen?" & vbCrLf & "momentane Version : " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build & vbCrLf & "neuste Version           : " & versions.FileMajorPart & "." & versions.FileMinorPart & "." & versions.FileBuildPart, "Neue Version verfügbar", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then UpdateAusführen()
        Else
            MessageBox.Show("Anwendung ist auf den Neusten Stand ! Version : " & versions.FileMajorPart & "." & versions.FileMinorPart & "." & versions.FileBuildPart, "kein Update Verfügbar", MessageBoxButtons.OK)
        End If

    End Sub


    Private Sub Download(ByVal Sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs) Handles wb.DownloadProgressChanged
    End Sub
    Private Sub DownloadFertig(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles wb.DownloadFileCompleted
        download_fertig = True
    End Sub

    Private Sub UpdateAusführen()
        ' This is a relative path, so the file lands in the current working directory and any
        ' existing file is overwritten.
        Using writer As New IO.StreamWriter("Settings.txt")
            writer.WriteLine("APPPfad = " & My.Application.Info.DirectoryPath)
            writer.WriteLine("Updatepfad = " & Updatepfad)
            writer.WriteLine("Benutzerpfad = " & My.Settings.Benutzerpfad)
            writer.WriteLine("Daten_ins_TPN_anzeigen = " & My.Settings.Daten_ins_TPN_anzeigen)
            writer.WriteLine("Datenbank_Transportgut = " & My.Settings.Datenbank_Transportgut)
            writer.WriteLine("FensterGrößeX = " & My.Settings.FensterGröße.Width)
            writer.WriteLine("FensterGrößeY = " & My.Settings.FensterGröße.Height)
            writer.WriteLine("FensterMaximiert = " & My.Settings.FensterMaximiert)
            writer.WriteLine("FensterPosX = " & My.Settings.FensterPos.X)
            writer.WriteLine("FensterPosY = " & My.Settings.FensterPos.Y)
            writer.WriteLine("FensterposMerken = " & My.Settings.FensterposMerken)
            writer.WriteLine("MauskoordinatenX = " & My.Settings.Mauskoordinaten.X)
            writer.WriteLine("MauskoordinatenY = " & My.Settings.Mauskoordinaten.Y)
            writer.WriteLine("Ps_Reduktion = " & My.Settings.Ps_Reduktion)
            writer.WriteLine("Schnellstart = " & My.Settings.Schnellstart)

            ' The entries are numbered from 1 in the file, while the collection index starts at 0.
            For i As Integer = 0 To My.Settings.SchnellstartNamen.Count - 1
                writer.WriteLine("SchnellstartNamen " & i + 1 & " = " & My.Settings.SchnellstartNamen(i))
            Next

            writer.WriteLine("Streckenneigung = " & My.Settings.Streckenneigung)
            writer.WriteLine("Zoom = " & My.Settings.Zoom)
        End Using
        ' The flag is set before Application.Exit, so it already reads True while the application
        ' shuts down.
        Updateprozedur = True
        Application.Exit()
    End Sub
End Module
