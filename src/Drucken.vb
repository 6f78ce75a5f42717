Public Class Drucken
    ''' <summary>
    ''' PrintPage of this document is handled by Druckevent (WithEvents plus Handles). Both the
    ''' preview dialog and Print raise that event, so the same drawing code produces the preview and
    ''' the printed pages.
    ''' </summary>
    Private WithEvents _Ausgabeformular As New Printing.PrintDocument
    Private _Druckvorschau As New PrintPreviewDialog
    ''' <summary>
    ''' Vehicle list that Druckevent reads while the page events run. The Starten_mit_* methods set
    ''' it before the preview or the print starts.
    ''' </summary>
    Private _Der_Zug As List(Of Fahrzeug)
    Private _Druckerauswahl As New PrintDialog
    ''' <summary>
    ''' Index of the vehicle being drawn. It is kept across PrintPage calls so a continuation page
    ''' resumes where the previous page stopped. -1 means no run is in progress, so the first
    ''' increment in Druckevent gives index 0.
    ''' </summary>
    Private _Fahrzeugzähler As Integer = -1
    Sub New()
        ' Margins are in hundredths of an inch. They shape e.MarginBounds, which Druckevent uses
        ' for every coordinate it draws.
        With _Ausgabeformular.DefaultPageSettings.Margins
            .Bottom = 10
            .Top = 50
            .Left = 50
            .Right = 50
        End With
    End Sub
    Public Sub Starten()


    End Sub
    ''' <summary>
    ''' Stores the train first, because the preview dialog raises PrintPage while building its
    ''' pages. Print then runs the page events a second time for the printer, which is why
    ''' Druckevent must end each run with the counter back at -1.
    ''' </summary>
    Public Sub Starten_mit_Vorschau(ByVal Zug As List(Of Fahrzeug))
        _Der_Zug = Zug

        With _Druckvorschau
            .Document = _Ausgabeformular
            .SetBounds(100, 100, 750, 750)

            If .ShowDialog = DialogResult.OK Then
                _Ausgabeformular.Print()
                .Close()
            End If

        End With
    End Sub
    ''' <summary>
    ''' Only the printer name is copied from the selection dialog. Other settings chosen there are
    ''' not taken over by _Ausgabeformular.
    ''' </summary>
    Public Sub Starten_mit_Druckerauswahl(ByVal Zug As List(Of Fahrzeug))
        _Der_Zug = Zug

        With _Druckerauswahl
            If .ShowDialog = DialogResult.OK Then
                _Ausgabeformular.PrinterSettings.PrinterName = .PrinterSettings.PrinterName

                With _Druckvorschau
                    .Document = _Ausgabeformular
                    .SetBounds(100, 100, 750, 750)

                    If .ShowDialog = DialogResult.OK Then
                        _Ausgabeformular.Print()
                        .Close()
                    End If

                End With
            End If
        End With

    End Sub


    ''' <summary>
    ''' Draws one page: the headline, the train figures read from the labels on frmBrilania, and the
    ''' vehicle table. When the page is full it sets HasMorePages and leaves, so the event is raised
    ''' again and the next page continues from _Fahrzeugzähler.
    ''' </summary>
    Private Sub Druckevent(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles _Ausgabeformular.PrintPage

        ' The fonts and pens are created per page and disposed when the Using block ends.
        Using Überschrift_Schriftart As New Font("Arial", 24, FontStyle.Bold),
            Normalschrift As New Font("Arial", 12, FontStyle.Regular),
            Parameterschrift As New Font("Arial", 12, FontStyle.Underline),
            Tabellenfont_klein As New Font("Arial", 9, FontStyle.Regular),
            Stift_Kraftschluss As New Pen(Color.Black, 5),
            Stift As New Pen(Color.Black, 2)

        ' Layout constants in the same units as MarginBounds. Zeilenhöhe is the height of one grid
        ' row. The other three are x offsets from the left margin where parameter labels and
        ' values end.
        Dim Zeilenhöhe As Integer = 30
        Dim Startzeile_Parameter As Integer = 130
        Dim Spalte_2_Auswertung As Integer = 300
        Dim Spalte_3_Auswertung As Integer = 500


        Using Grafik As Graphics = e.Graphics
        With Grafik 'Statt jedes Mal "e.Graphics" zu schreiben. geht auch ganz fix mit "With" und "End With"

            '###################################################################################################################
            '########################################### Anzahl der Zeilen ermitteln ###########################################
            '###################################################################################################################

            'Maximale Anzahl an Zeilen mit Zeilenhöhe ermitteln (Bruttoseite - Überschrift) / Zeilenhöhe
            Dim AnzahlZeilenMax As Integer = (e.MarginBounds.Height - .MeasureString("Ausgabe Zugzusammenstellung", Überschrift_Schriftart).Height) / Zeilenhöhe

            'So viele Listenelemente anlegen, wie Zeilen vorhanden sind
            Dim Ausgabezeile(AnzahlZeilenMax) ' From obere_Grenze To untere_Grenze für n Elemente
            ' Row ii starts at ii*30 plus the headline height plus 20, rounded to an integer. With
            ' a headline height of 37, row 2 lies at 60+37+20 = 117. These y values do not add
            ' MarginBounds.Top.
            For ii = 0 To Ausgabezeile.Length - 1 Step 1
                Dim KorrekterWert_vor_Rundung As Single = ii * Zeilenhöhe
                Dim obere_Grenze As Integer = KorrekterWert_vor_Rundung + .MeasureString("Ausgabe Zugzusammenstellung", Überschrift_Schriftart).Height + 20
                Ausgabezeile(ii) = obere_Grenze
            Next

            '###################################################################################################################
            '################################################# Headline Ausgeben #################################################
            '###################################################################################################################

            Dim Überschrift, Normaltext As String
            Dim x, y As Single

            'Überschrift
            Überschrift = "Ausgabe Zugzusammenstellung"
            ' Centres the headline within the margin width. The \ operator yields a whole number
            ' before the left margin is added back on the next line.
            x = (e.MarginBounds.Width - .MeasureString(Überschrift, Überschrift_Schriftart).Width) \ 2
            y = e.MarginBounds.Top
            .DrawString(Überschrift, Überschrift_Schriftart, Brushes.Blue, x + e.MarginBounds.Left, y)
            'Erstellt am & Zugname Datum

            'Y Wert ist 2te Zeile unter Überschrift
            y = Ausgabezeile(2)
            'X Wert ist Standartmäßig linker Rand
            x = e.MarginBounds.Left
            ' Date.Now is formatted with the current culture's default date and time format.
            Normaltext = String.Format("Erstellt am: {0}", Date.Now)
            .DrawString(Normaltext, Normalschrift, Brushes.Black, x, y)

            ' All train values come from labels on frmBrilania, not from _Der_Zug. The text is
            ' right-aligned by subtracting its measured width from the right margin.
            Normaltext = String.Format("Name des Zuges: {0}", frmBrilania.lblZugname.Text)
            x = e.MarginBounds.Right - .MeasureString(Normaltext, Normalschrift).Width
            .DrawString(Normaltext, Normalschrift, Brushes.Black, x, y)

            'Trennstrich 
            'Linie unter Erstellt am & Name des Zuges: Datum
            x = e.MarginBounds.Left
            y = Ausgabezeile(3)
            .DrawLine(Stift_Kraftschluss, x, y, e.MarginBounds.Right, y)

            'Zugsparamter Ausgabe

            Normaltext = "Zugparameter:"
            x = e.MarginBounds.Left
            .DrawString(Normaltext, Normalschrift, Brushes.Blue, x, y)


            ' Labels are right-aligned so they end at Left+130. Values end at Left+300, second
            ' labels at Left+500, and second values at the right margin. Together these make two
            ' label/value pairs per row.
            x = e.MarginBounds.Left + Startzeile_Parameter - .MeasureString("Gesamtlänge:", Normalschrift).Width
            y = Ausgabezeile(4)
            Normaltext = "Gesamtlänge:"
            .DrawString(Normaltext, Normalschrift, Brushes.Black, x, y)


            ' The width is measured with Normalschrift while the text is drawn with the underlined
            ' Parameterschrift of the same size.
            x = e.MarginBounds.Left + Spalte_2_Auswertung - .MeasureString(frmBrilania.lblGesamtlänge.Text, Normalschrift).Width
            y = Ausgabezeile(4)
            Normaltext = frmBrilania.lblGesamtlänge.Text
            .DrawString(Normaltext, Parameterschrift, Brushes.Black, x, y)

            x = e.MarginBounds.Left + Spalte_3_Auswertung - .MeasureString("Wagenzuglänge: ", Normalschrift).Width
            Normaltext = "Wagenzuglänge: "
            .DrawString(Normaltext, Normalschrift, Brushes.Black, x, y)

            x = e.MarginBounds.Right - .MeasureString(frmBrilania.lblLänge_ohne_Tfz.Text, Normalschrift).Width
            Normaltext = frmBrilania.lblLänge_ohne_Tfz.Text
            .DrawString(Normaltext, Parameterschrift, Brushes.Black, x, y)


            x = e.MarginBounds.Left + Startzeile_Parameter - .MeasureString("Masse", Normalschrift).Width
            y = Ausgabezeile(5)
            Normaltext = "Masse:"
            .DrawString(Normaltext, Normalschrift, Brushes.Black, x, y)

            x = e.MarginBounds.Left + Spalte_2_Auswertung - .MeasureString(frmBrilania.lblGesamtMasse.Text, Normalschrift).Width
            y = Ausgabezeile(5)
            Normaltext = frmBrilania.lblGesamtMasse.Text
            .DrawString(Normaltext, Parameterschrift, Brushes.Black, x, y)

            x = e.MarginBounds.Left + Spalte_3_Auswertung - .MeasureString("Wagenzuglast:", Normalschrift).Width
            Normaltext = "Wagenzuglast:"
            .DrawString(Normaltext, Normalschrift, Brushes.Black, x, y)

            x = e.MarginBounds.Right - .MeasureString(frmBrilania.lblAnhängelast.Text, Normalschrift).Width

            Normaltext = frmBrilania.lblAnhängelast.Text
            .DrawString(Normaltext, Parameterschrift, Brushes.Black, x, y)

            x = e.MarginBounds.Left + Startzeile_Parameter - .MeasureString("Achsenanzahl:", Normalschrift).Width
            y = Ausgabezeile(6)
            Normaltext = "Achsenanzahl:"
            .DrawString(Normaltext, Normalschrift, Brushes.Black, x, y)

            x = e.MarginBounds.Left + Spalte_2_Auswertung - .MeasureString(frmBrilania.lblGesamtAchsen.Text, Normalschrift).Width
            y = Ausgabezeile(6)
            Normaltext = frmBrilania.lblGesamtAchsen.Text
            .DrawString(Normaltext, Parameterschrift, Brushes.Black, x, y)

            x = e.MarginBounds.Left + Spalte_3_Auswertung - .MeasureString("Achsen Wagenzug:", Normalschrift).Width
            Normaltext = "Achsen Wagenzug:"
            .DrawString(Normaltext, Normalschrift, Brushes.Black, x, y)

            x = e.MarginBounds.Right - .MeasureString(frmBrilania.lblAchsen_ohne_Tfz.Text, Normalschrift).Width
            Normaltext = frmBrilania.lblAchsen_ohne_Tfz.Text
            .DrawString(Normaltext, Parameterschrift, Brushes.Black, x, y)


            x = e.MarginBounds.Left + Startzeile_Parameter - .MeasureString("Vmax:", Normalschrift).Width
            y = Ausgabezeile(7)
            Normaltext = "Vmax:"
            .DrawString(Normaltext, Normalschrift, Brushes.Black, x, y)

            x = e.MarginBounds.Left + Spalte_2_Auswertung - .MeasureString(frmBrilania.lblV_max.Text, Normalschrift).Width
            y = Ausgabezeile(7)
            Normaltext = frmBrilania.lblV_max.Text
            .DrawString(Normaltext, Parameterschrift, Brushes.Black, x, y)

            x = e.MarginBounds.Left + Spalte_3_Auswertung - .MeasureString("max Streckenklasse:", Normalschrift).Width
            Normaltext = "max Streckenklasse:"
            .DrawString(Normaltext, Normalschrift, Brushes.Black, x, y)

            x = e.MarginBounds.Right - .MeasureString(frmBrilania.lblStreckenklasse.Text, Normalschrift).Width
            Normaltext = frmBrilania.lblStreckenklasse.Text
            .DrawString(Normaltext, Parameterschrift, Brushes.Black, x, y)

            'Ausgabe Brilania in rot:
            Normaltext = String.Format("Bremshundertstel: {0}", frmBrilania.lblBrilaNia.Text)
            ' Centred: half the margin width minus half the text width, starting from the left
            ' margin.
            x = e.MarginBounds.Left + e.MarginBounds.Width / 2 - .MeasureString(Normaltext, Normalschrift).Width / 2
            y = Ausgabezeile(8)
            .DrawString(Normaltext, Normalschrift, Brushes.Red, x, y)

            ' A thick line under row 9, then thin lines at rows 10 and 12 that frame the column
            ' headings written into row 11.
            .DrawLine(Stift_Kraftschluss, e.MarginBounds.Left, Ausgabezeile(9), e.MarginBounds.Right, Ausgabezeile(9))
            .DrawLine(Stift, e.MarginBounds.Left, Ausgabezeile(10), e.MarginBounds.Right, Ausgabezeile(10))
            .DrawLine(Stift, e.MarginBounds.Left, Ausgabezeile(12), e.MarginBounds.Right, Ausgabezeile(12))
            ' Column boundaries as offsets from the left margin. The sixth column runs from
            ' Left+600 to the right margin.
            Dim Spaltenposition(4) As Single
            Spaltenposition(0) = 85
            Spaltenposition(1) = 300
            Spaltenposition(2) = 400
            Spaltenposition(3) = 500
            Spaltenposition(4) = 600

            'Spaltenüberschriften


            Normaltext = "lfd.Nr"
            ' Centre of the first column: Left+85 minus 85/2 gives Left+42.5, minus half the text
            ' width.
            .DrawString(Normaltext, Normalschrift, Brushes.Black, (e.MarginBounds.Left + Spaltenposition(0)) - ((e.MarginBounds.Left + Spaltenposition(0)) - e.MarginBounds.Left) / 2 - .MeasureString(Normaltext, Normalschrift).Width / 2, Ausgabezeile(11))

            Normaltext = "Fahrzeug"
            ' Each heading is centred between two boundaries. For Fahrzeug that is
            ' Left+300-(300-85)/2 = Left+192.5.
            .DrawString(Normaltext, Normalschrift, Brushes.Black, (e.MarginBounds.Left + Spaltenposition(1)) - (Spaltenposition(1) - Spaltenposition(0)) / 2 - .MeasureString(Normaltext, Normalschrift).Width / 2, Ausgabezeile(11))

            Normaltext = "Fz Name"
            .DrawString(Normaltext, Normalschrift, Brushes.Black, (e.MarginBounds.Left + Spaltenposition(2)) - (Spaltenposition(2) - Spaltenposition(1)) / 2 - .MeasureString(Normaltext, Normalschrift).Width / 2, Ausgabezeile(11))

            Normaltext = "Art"
            .DrawString(Normaltext, Normalschrift, Brushes.Black, (e.MarginBounds.Left + Spaltenposition(3)) - (Spaltenposition(3) - Spaltenposition(2)) / 2 - .MeasureString(Normaltext, Normalschrift).Width / 2, Ausgabezeile(11))

            Normaltext = "Ladung"
            .DrawString(Normaltext, Normalschrift, Brushes.Black, (e.MarginBounds.Left + Spaltenposition(4)) - (Spaltenposition(4) - Spaltenposition(3)) / 2 - .MeasureString(Normaltext, Normalschrift).Width / 2, Ausgabezeile(11))

            Normaltext = "Br.Stellung"
            ' (Left+Right) minus ((Right+Left)-600)/2 equals (Left+Right)/2+300, the midpoint
            ' between Left+600 and Right. With Left 50 and Right 800 this gives 725.
            .DrawString(Normaltext, Normalschrift, Brushes.Black, (e.MarginBounds.Left + e.MarginBounds.Right) - ((e.MarginBounds.Right + e.MarginBounds.Left) - Spaltenposition(4)) / 2 - .MeasureString(Normaltext, Normalschrift).Width / 2, Ausgabezeile(11))

            'Wenn Nicht ausgedruckt werden kann, ausgabezeilen Var um Zeilenemenge nach oben verschoben, sodass die Verbleibenden Felder immer noch ausgedruckt werden.
            Dim Ausgabezeilen_Verschiebung As Integer = 10
            Dim FahrzeugausgabeAuswahl As Integer = 12

            Dim Prozess_Fahrzeugzähler_Augesucht As String
            Dim Prozess_Fahrzeugzähler As Integer = 0
            ' Room for 50 vehicles with 5 loading texts each. Row i belongs to the vehicle with
            ' the same index in _Der_Zug. The array is filled again on every page.
            Dim AusgabeStringbeladungen(49, 4) As String
            ' Checked-list box i is taken as the loading of vehicle i. The array has room for 50
            ' vehicles with 5 checked entries each; further checked entries are not taken. Only
            ' the first four entries of each vehicle are printed.
            For i = 0 To frmBrilania.Liste_Checkedlistboxen_der_Beladungsoptionen.Count - 1

                ' Math.Min caps the inner loop at five checked entries. A box with none checked
                ' leaves its row of the array as Nothing, so nothing is drawn for that vehicle's
                ' loading.
                For ii = 0 To Math.Min(frmBrilania.Liste_Checkedlistboxen_der_Beladungsoptionen(i).CheckedItems.Count, 5) - 1


                    If frmBrilania.Liste_Checkedlistboxen_der_Beladungsoptionen(i).CheckedItems.Count = 0 Then
                        Exit For
                    Else
                        AusgabeStringbeladungen(i, ii) = CStr(frmBrilania.Liste_Checkedlistboxen_der_Beladungsoptionen(i).CheckedItems(ii))
                    End If

                Next

            Next

            ' i only bounds the number of passes. The vehicle index is always the shared
            ' _Fahrzeugzähler, so on a continuation page the counter starts higher and runs past
            ' the end of the list.
            For i = 0 To _Der_Zug.Count - 1

                '_Fahrzeugzähler muss in Jedem Loop einen Wert mehr haben
                _Fahrzeugzähler = _Fahrzeugzähler + 1

                'Wenn Fahrzeugzähler größer als Anzahl der Fahrzeuge, -1 setzen und ausstieg aus sub
                If (_Der_Zug.Count - 1) < _Fahrzeugzähler Then
                    _Fahrzeugzähler = -1
                    Exit Sub
                End If

                'Wenn ausgabe der letzten Zeile aufgerufen wird er neue Seite öffnen
                'Unter Grenze = Anzahl der Elemente in Ausgabezeilen
                If Ausgabezeile.Count - 1 < Ausgabezeilen_Verschiebung + 6 Then
                    ' Undoes the increment made above, so the vehicle that did not fit is the
                    ' first one drawn on the next page.
                    _Fahrzeugzähler = _Fahrzeugzähler - 1
                    ' The next page is drawn from the top again, with its own headline, parameter
                    ' block and column headings. Vehicles start at row 12 once more because the
                    ' local variables are reinitialised.
                    e.HasMorePages = True
                    Exit Sub
                End If

                Ausgabezeilen_Verschiebung = Ausgabezeilen_Verschiebung + 2
                FahrzeugausgabeAuswahl = FahrzeugausgabeAuswahl + 2

                'Wenn die bremsstellung leer ist, dann als ausgabe LEER
                If _Der_Zug(_Fahrzeugzähler).Bremsstellungleer = True Then
                    ' Last column, centred the same way as the Br.Stellung heading, in the lower
                    ' of the vehicle's two rows.
                    .DrawString("LEER", Normalschrift, Brushes.Black, (e.MarginBounds.Left + e.MarginBounds.Right) - ((e.MarginBounds.Right + e.MarginBounds.Left) - Spaltenposition(4)) / 2 - .MeasureString("LEER", Normalschrift).Width / 2, Ausgabezeile(Ausgabezeilen_Verschiebung + 1))
                Else
                    .DrawString("Voll", Normalschrift, Brushes.Black, (e.MarginBounds.Left + e.MarginBounds.Right) - ((e.MarginBounds.Right + e.MarginBounds.Left) - Spaltenposition(4)) / 2 - .MeasureString("Voll", Normalschrift).Width / 2, Ausgabezeile(Ausgabezeilen_Verschiebung + 1))
                End If


                'ausgabe der Beladung

                Prozess_Fahrzeugzähler_Augesucht = AusgabeStringbeladungen(_Fahrzeugzähler, 0)
                .DrawString(Prozess_Fahrzeugzähler_Augesucht, Tabellenfont_klein, Brushes.Black, (e.MarginBounds.Left + Spaltenposition(4)) - (Spaltenposition(4) - Spaltenposition(3)) / 2 - .MeasureString(AusgabeStringbeladungen(_Fahrzeugzähler, 0), Tabellenfont_klein).Width / 2, Ausgabezeile(Ausgabezeilen_Verschiebung) + 20)

                Prozess_Fahrzeugzähler_Augesucht = AusgabeStringbeladungen(_Fahrzeugzähler, 1)
                .DrawString(Prozess_Fahrzeugzähler_Augesucht, Tabellenfont_klein, Brushes.Black, (e.MarginBounds.Left + Spaltenposition(4)) - (Spaltenposition(4) - Spaltenposition(3)) / 2 - .MeasureString(AusgabeStringbeladungen(_Fahrzeugzähler, 1), Tabellenfont_klein).Width / 2, Ausgabezeile(Ausgabezeilen_Verschiebung) + 30)

                Prozess_Fahrzeugzähler_Augesucht = AusgabeStringbeladungen(_Fahrzeugzähler, 2)
                .DrawString(Prozess_Fahrzeugzähler_Augesucht, Tabellenfont_klein, Brushes.Black, (e.MarginBounds.Left + Spaltenposition(4)) - (Spaltenposition(4) - Spaltenposition(3)) / 2 - .MeasureString(AusgabeStringbeladungen(_Fahrzeugzähler, 2), Tabellenfont_klein).Width / 2, Ausgabezeile(Ausgabezeilen_Verschiebung) + 40)

                Prozess_Fahrzeugzähler_Augesucht = AusgabeStringbeladungen(_Fahrzeugzähler, 3)
                .DrawString(Prozess_Fahrzeugzähler_Augesucht, Tabellenfont_klein, Brushes.Black, (e.MarginBounds.Left + Spaltenposition(4)) - (Spaltenposition(4) - Spaltenposition(3)) / 2 - .MeasureString(AusgabeStringbeladungen(_Fahrzeugzähler, 3), Tabellenfont_klein).Width / 2, Ausgabezeile(Ausgabezeilen_Verschiebung) + 50)


                ' The loading weight with the suffix " to" goes at the top of the Ladung column,
                ' one unit below the row start, above the small loading texts.
                .DrawString(_Der_Zug(_Fahrzeugzähler).Beladungsgewicht & " to", Normalschrift, Brushes.Black, (e.MarginBounds.Left + Spaltenposition(4)) - (Spaltenposition(4) - Spaltenposition(3)) / 2 - .MeasureString(_Der_Zug(_Fahrzeugzähler).Beladungsgewicht & " to", Normalschrift).Width / 2, Ausgabezeile(Ausgabezeilen_Verschiebung) + 1)


                ' An Art of six or more characters is cut to its first four characters plus a
                ' period. A six-character value prints as five characters, and a shorter value
                ' prints unchanged.
                If Len(_Der_Zug(_Fahrzeugzähler).Art) >= 6 Then
                    .DrawString(Left(_Der_Zug(_Fahrzeugzähler).Art, 4) & ".", Normalschrift, Brushes.Black, (e.MarginBounds.Left + Spaltenposition(3)) - (Spaltenposition(3) - Spaltenposition(2)) / 2 - .MeasureString(Left(_Der_Zug(_Fahrzeugzähler).Art, 4) & ".", Normalschrift).Width / 2, Ausgabezeile(Ausgabezeilen_Verschiebung + 1))

                Else

                    .DrawString(_Der_Zug(_Fahrzeugzähler).Art, Normalschrift, Brushes.Black, (e.MarginBounds.Left + Spaltenposition(3)) - (Spaltenposition(3) - Spaltenposition(2)) / 2 - .MeasureString(_Der_Zug(_Fahrzeugzähler).Art, Normalschrift).Width / 2, Ausgabezeile(Ausgabezeilen_Verschiebung + 1))
                End If

                .DrawString(_Der_Zug(_Fahrzeugzähler).Name, Normalschrift, Brushes.Black, (e.MarginBounds.Left + Spaltenposition(2)) - (Spaltenposition(2) - Spaltenposition(1)) / 2 - .MeasureString(_Der_Zug(_Fahrzeugzähler).Name, Normalschrift).Width / 2, Ausgabezeile(Ausgabezeilen_Verschiebung + 1))


                ' The test uses the width of the vehicle's Bild, but the image drawn comes from
                ' the picture box with the same index. At a quarter of its size an image wider
                ' than 4*215 = 860 is clamped to the 215-wide column, while its height stays at a
                ' quarter. For example, a width of 1000 gives 250, which exceeds 215.
                If (Spaltenposition(1) - Spaltenposition(0)) < _Der_Zug(_Fahrzeugzähler).Bild.Width / 4 Then

                    .DrawImage(frmBrilania.Liste_Pictureboxen_Fahrzeugbilder(_Fahrzeugzähler).Image, e.MarginBounds.Left + Spaltenposition(0) + 2, Ausgabezeile(Ausgabezeilen_Verschiebung) + 1, Spaltenposition(1) - Spaltenposition(0), CType(frmBrilania.Liste_Pictureboxen_Fahrzeugbilder(_Fahrzeugzähler).Image.Height / 4, Int16))


                Else
                    .DrawImage(frmBrilania.Liste_Pictureboxen_Fahrzeugbilder(_Fahrzeugzähler).Image, e.MarginBounds.Left + Spaltenposition(0) + 2, Ausgabezeile(Ausgabezeilen_Verschiebung) + 1, CType(frmBrilania.Liste_Pictureboxen_Fahrzeugbilder(_Fahrzeugzähler).Image.Width / 4, Int16), CType(frmBrilania.Liste_Pictureboxen_Fahrzeugbilder(_Fahrzeugzähler).Image.Height / 4, Int16))
                End If


                ' A vehicle flagged Zuglok shows "Tfz". Any other vehicle shows its position
                ' counted from 1 over the whole list, locomotives included, so index 2 prints "3".
                If _Der_Zug(_Fahrzeugzähler).Zuglok Then
                    .DrawString("Tfz", Normalschrift, Brushes.Black, (e.MarginBounds.Left + Spaltenposition(0)) - ((e.MarginBounds.Left + Spaltenposition(0)) - e.MarginBounds.Left) / 2 - .MeasureString("Tfz", Normalschrift).Width / 2, Ausgabezeile(Ausgabezeilen_Verschiebung + 1))
                Else
                    Prozess_Fahrzeugzähler = _Fahrzeugzähler + 1
                    .DrawString(Prozess_Fahrzeugzähler.ToString, Normalschrift, Brushes.Black, (e.MarginBounds.Left + Spaltenposition(0)) - ((e.MarginBounds.Left + Spaltenposition(0)) - e.MarginBounds.Left) / 2 - .MeasureString(Prozess_Fahrzeugzähler.ToString, Normalschrift).Width / 2, Ausgabezeile(Ausgabezeilen_Verschiebung + 1))

                End If
                ' The bottom border sits two rows below the vehicle's top. The outer verticals run
                ' from row 10 down to it, so each vehicle lengthens the frame drawn for the
                ' earlier ones on the same page.
                .DrawLine(Stift, e.MarginBounds.Left, Ausgabezeile(FahrzeugausgabeAuswahl), e.MarginBounds.Right, Ausgabezeile(FahrzeugausgabeAuswahl))
                .DrawLine(Stift, e.MarginBounds.Left, Ausgabezeile(10), e.MarginBounds.Left, Ausgabezeile(FahrzeugausgabeAuswahl))
                .DrawLine(Stift, e.MarginBounds.Right, Ausgabezeile(10), e.MarginBounds.Right, Ausgabezeile(FahrzeugausgabeAuswahl))


                ' Draws the five inner column separators at the Spaltenposition offsets, over the
                ' same height as the outer frame.
                For iii = 0 To 4 '5 Spalten
                    .DrawLine(Stift, e.MarginBounds.Left + Spaltenposition(iii), Ausgabezeile(10), e.MarginBounds.Left + Spaltenposition(iii), Ausgabezeile(FahrzeugausgabeAuswahl))
                Next

            Next

            ' Reached when every pass of the loop ran without an early exit. This happens on a
            ' page that fit all remaining vehicles when the counter started at -1. The reset
            ' prepares the next run, such as Print after the preview.
            _Fahrzeugzähler = -1 'Fahrzeugzähler wieder auf -1 zurücksetzten
        End With
        End Using
        End Using

    End Sub

End Class
