' Stand-in (stubs/) for the outside library ZipUnzip that Updaten.vb uses: only the member the
' program calls, handed on to the framework's System.IO.Compression.
Imports System.IO
Imports System.IO.Compression

Namespace ZipUnzip
    Public Class Zipping
        ''' <summary>
        ''' Entpackt alle Einträge von zipFile in targetFolder; vorhandene Dateien werden überschrieben.
        ''' </summary>
        Public Sub entpacken(ByVal zipFile As String, ByVal targetFolder As String)
            Using Archiv As ZipArchive = Compression.ZipFile.OpenRead(zipFile)
                For Each Eintrag As ZipArchiveEntry In Archiv.Entries
                    Dim Ziel As String = Path.GetFullPath(Path.Combine(targetFolder, Eintrag.FullName))
                    If Eintrag.Name = "" Then
                        Directory.CreateDirectory(Ziel)
                    Else
                        Directory.CreateDirectory(Path.GetDirectoryName(Ziel))
                        Eintrag.ExtractToFile(Ziel, True)
                    End If
                Next
            End Using
        End Sub
    End Class
End Namespace
