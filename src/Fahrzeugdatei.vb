''' <summary>
''' Liest und schreibt Fahrzeuglisten als XML-Datei mit den Bildern der Fahrzeuge: True die
''' Fahrzeugdatenbank (frmBrilania.dateipfad_Datenbank), False die Zugdatei
''' (frmBrilania.Dateipfad_Zugdatei) mit Beladung und Bremsstellung.
''' </summary>
Public Module Fahrzeugdatei

    ''' <summary>
    ''' Reads one Fahrzeug per &lt;Fahrzeug&gt; element under the root. The Boolean selects the
    ''' frmBrilania path in the same way Speichern does, so a file is read back with the same flag
    ''' it was written with.
    ''' </summary>
    Public Function Laden(ByVal Datenbank As Boolean) As List(Of Fahrzeug)
        Dim Liste As New List(Of Fahrzeug)
        Dim Dokument As XDocument
        ' Eine Datei, die fehlt oder kein Fahrzeug-XML ist, ergibt eine leere Liste.
        Try
            Dokument = XDocument.Load(If(Datenbank, frmBrilania.dateipfad_Datenbank, frmBrilania.Dateipfad_Zugdatei))
        Catch ex As SystemException
            Return Liste
        End Try

        ' Only direct <Fahrzeug> children of the root are read, in file order. Other elements are
        ' ignored, and a root without such children gives an empty list.
        For Each Eintrag As XElement In Dokument.Root.<Fahrzeug>
            Dim fz As New Fahrzeug
            With fz
                .Name = Eintrag.<Name>.Value
                .Art = Eintrag.<Art>.Value
                ' Numbers and flags use the explicit XElement conversions, which read the
                ' XmlConvert text that Speichern writes. A value such as 12.5 therefore
                ' round-trips whatever decimal separator the current culture uses.
                .Masse = CDec(Eintrag.<Masse>(0))
                .MaxMasse = CDec(Eintrag.<MaxMasse>(0))
                .LüP = CDec(Eintrag.<LüP>(0))
                .Vmax = CInt(Eintrag.<Vmax>(0))
                .Achsen = CInt(Eintrag.<Achsen>(0))
                .Streckenklasse = Eintrag.<Streckenklasse>.Value
                .BrLeer = CDec(Eintrag.<BrLeer>(0))
                .BrVoll = CDec(Eintrag.<BrVoll>(0))
                .BrilaNia = CDec(Eintrag.<BrilaNia>(0))
                .Ps = CInt(Eintrag.<Ps>(0))
                .Kupplung = Eintrag.<Kupplung>.Value
                .Bildpfad = Eintrag.<Bildpfad>.Value
                .BZA = CBool(Eintrag.<BZA>(0))
                .Bremsstellungleer = CBool(Eintrag.<Bremsstellungleer>(0))
                .Beladungsgewicht = CDec(Eintrag.<Beladungsgewicht>(0))
                .Zuglok = CBool(Eintrag.<Zuglok>(0))
                ' Each <Ladung> inside <LadungsArt> becomes one entry, in file order. A missing
                ' <LadungsArt> gives an empty list, not Nothing.
                .LadungsArt = (From Ladung In Eintrag.<LadungsArt>.<Ladung> Select Ladung.Value).ToList
                ' An absent or empty <Bild> counts as no image data. The vehicle then gets a
                ' placeholder picture chosen by Art, and CSMdummy covers every Art other than
                ' "Tfz" and "Wagen".
                .Bilddaten_vorhanden = Eintrag.<Bild>.Value <> ""
                If .Bilddaten_vorhanden Then
                    ' The element text is the Base64 form of the PNG bytes produced by
                    ' Bild_als_Text.
                    .Bild = New Bitmap(New IO.MemoryStream(Convert.FromBase64String(Eintrag.<Bild>.Value)))
                ElseIf .Art = "Tfz" Then
                    .Bild = My.Resources.TFZdummy
                ElseIf .Art = "Wagen" Then
                    .Bild = My.Resources.Wagendummy
                Else
                    .Bild = My.Resources.CSMdummy
                End If
            End With
            Liste.Add(fz)
        Next
        Return Liste
    End Function

    ''' <summary>
    ''' Writes the whole list and replaces the file at the chosen path. Bilddaten_vorhanden is not
    ''' stored, because Laden derives it again. Bild is always written as text, so a placeholder
    ''' picture from Laden is saved as real image data and comes back with Bilddaten_vorhanden True.
    ''' </summary>
    Public Sub Speichern(ByVal Liste As List(Of Fahrzeug), ByVal Datenbank As Boolean)
        Dim Dokument = <?xml version="1.0" encoding="utf-8"?>
                       <Fahrzeuge>
                           <%= From fz In Liste Select
                               <Fahrzeug>
                                   <Name><%= fz.Name %></Name>
                                   <Art><%= fz.Art %></Art>
                                   <Masse><%= fz.Masse %></Masse>
                                   <MaxMasse><%= fz.MaxMasse %></MaxMasse>
                                   <LüP><%= fz.LüP %></LüP>
                                   <Vmax><%= fz.Vmax %></Vmax>
                                   <Achsen><%= fz.Achsen %></Achsen>
                                   <Streckenklasse><%= fz.Streckenklasse %></Streckenklasse>
                                   <BrLeer><%= fz.BrLeer %></BrLeer>
                                   <BrVoll><%= fz.BrVoll %></BrVoll>
                                   <BrilaNia><%= fz.BrilaNia %></BrilaNia>
                                   <Ps><%= fz.Ps %></Ps>
                                   <Kupplung><%= fz.Kupplung %></Kupplung>
                                   <Bildpfad><%= fz.Bildpfad %></Bildpfad>
                                   <BZA><%= fz.BZA %></BZA>
                                   <Bremsstellungleer><%= fz.Bremsstellungleer %></Bremsstellungleer>
                                   <Beladungsgewicht><%= fz.Beladungsgewicht %></Beladungsgewicht>
                                   <Zuglok><%= fz.Zuglok %></Zuglok>
                                   <LadungsArt>
                                       <%= From Ladung In If(fz.LadungsArt, New List(Of String)) Select <Ladung><%= Ladung %></Ladung> %>
                                   </LadungsArt>
                                   <Bild><%= Bild_als_Text(fz.Bild) %></Bild>
                               </Fahrzeug> %>
                       </Fahrzeuge>
        Dokument.Save(If(Datenbank, frmBrilania.dateipfad_Datenbank, frmBrilania.Dateipfad_Zugdatei))
    End Sub

    ''' <summary>
    ''' Encodes the picture as PNG in memory and returns the bytes as Base64. A missing picture
    ''' gives an empty string, which Laden treats as having no image data.
    ''' </summary>
    Private Function Bild_als_Text(ByVal Bild As Bitmap) As String
        If Bild Is Nothing Then Return ""
        Using Speicher As New IO.MemoryStream
            Bild.Save(Speicher, Imaging.ImageFormat.Png)
            Return Convert.ToBase64String(Speicher.ToArray)
        End Using
    End Function
End Module
