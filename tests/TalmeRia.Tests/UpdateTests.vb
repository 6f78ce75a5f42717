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
End Class
