' Stand-in (stubs/) for the maker's update server, which cannot be had here. A small HTTP server on
' 127.0.0.1 that serves, for any page, a list of the zips in the folder it is given, one link per
' line in the form that Updaten.ausführen parses, and serves those zips. Start the program with
' http_proxy=http://127.0.0.1:PORT so that Mono sends the request for the update host here.
' Usage: mono Updateserver.exe <folder> [port, default 8631]
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module Updateserver

    Sub Main(ByVal Argumente As String())
        Dim Ordner As String = Path.GetFullPath(Argumente(0))
        Dim Port As Integer = If(Argumente.Length > 1, CInt(Argumente(1)), 8631)
        Dim Server As New TcpListener(IPAddress.Loopback, Port)
        Server.Start()
        Console.WriteLine("Updateserver: {0} auf 127.0.0.1:{1}", Ordner, Port)
        Do
            Using Verbindung As TcpClient = Server.AcceptTcpClient()
                Try
                    Beantworten(Verbindung.GetStream(), Ordner)
                Catch ex As IOException
                    Console.WriteLine(ex.Message)
                End Try
            End Using
        Loop
    End Sub

    Private Sub Beantworten(ByVal Strom As NetworkStream, ByVal Ordner As String)
        Dim Leser As New StreamReader(Strom, Encoding.ASCII)
        Dim Anfrage As String = Leser.ReadLine()
        If Anfrage Is Nothing Then Exit Sub
        Dim Host As String = "localhost"
        Dim Zeile As String = Leser.ReadLine()
        Do While Not String.IsNullOrEmpty(Zeile)
            If Zeile.StartsWith("Host:", StringComparison.OrdinalIgnoreCase) Then Host = Zeile.Substring(5).Trim()
            Zeile = Leser.ReadLine()
        Loop
        Console.WriteLine(Anfrage)

        ' The request target is absolute when it comes through a proxy setting, else a path.
        Dim Ziel As String = Anfrage.Split(" "c)(1)
        If Ziel.StartsWith("http://") Then Ziel = New Uri(Ziel).AbsolutePath
        Dim Datei As String = Path.Combine(Ordner, Path.GetFileName(Uri.UnescapeDataString(Ziel)))

        Dim Inhalt As Byte()
        Dim Typ As String
        If Ziel.EndsWith(".zip") AndAlso File.Exists(Datei) Then
            Inhalt = File.ReadAllBytes(Datei) : Typ = "application/zip"
        Else
            Dim Seite As New StringBuilder("<html><body>" & vbLf)
            For Each Zip As String In Directory.GetFiles(Ordner, "*.zip")
                Dim Name As String = Path.GetFileName(Zip)
                Seite.AppendFormat("<a href=""http://{0}/downloads/{1}"" onclick=""return true;"">{2}</a><br>" & vbLf,
                                   Host, Uri.EscapeDataString(Name).Replace("%2B", "+"), Path.GetFileNameWithoutExtension(Name))
            Next
            Seite.Append("</body></html>" & vbLf)
            Inhalt = Encoding.UTF8.GetBytes(Seite.ToString()) : Typ = "text/html; charset=utf-8"
        End If

        Dim Kopf As Byte() = Encoding.ASCII.GetBytes(String.Format("HTTP/1.1 200 OK" & vbCrLf & "Content-Type: {0}" & vbCrLf & "Content-Length: {1}" & vbCrLf & "Connection: close" & vbCrLf & vbCrLf, Typ, Inhalt.Length))
        Strom.Write(Kopf, 0, Kopf.Length)
        Strom.Write(Inhalt, 0, Inhalt.Length)
    End Sub
End Module
