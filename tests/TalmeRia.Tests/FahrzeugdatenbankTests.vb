''' <summary>
''' Tests for the vehicle database: saving it to a file and reading it back, reading bad or missing
''' files, and the forms that enter, list, sort and delete vehicles. Each test runs on fresh forms
''' through Im_UI_Thread, and most start from the three vehicles of Datenbank_einrichten: V100
''' (Tfz), Res (Wagen) and Stopfer (Baumaschiene). File tests point the shared
''' frmBrilania.dateipfad_Datenbank at a new temporary file, so no test reads another's data.
''' Message boxes and dialogs that would block are answered or closed through Meldung_bei.
''' </summary>
Public Class FahrzeugdatenbankTests

    <Fact>
    Public Sub Speichern_und_Laden_behalten_jedes_Feld_und_Bild()
        Im_UI_Thread(
            Sub()
                ' A tiny image with one coloured pixel, so the round trip can be checked pixel for
                ' pixel.
                Dim Bild As New Bitmap(8, 4)
                Bild.SetPixel(3, 2, Color.FromArgb(255, 200, 10, 20))
                Dim Lok = Neues_Fahrzeug("V100", "Tfz", 80.5D, 60)
                With Lok
                    ' Each field gets a distinct value, so a field that is lost or saved into the
                    ' wrong place shows in the comparison below.
                    .MaxMasse = 1 : .LüP = 14.2D : .Vmax = 100 : .Achsen = 4 : .Streckenklasse = "CM2" : .BrLeer = 3
                    .BrilaNia = 75 : .Ps = 1100 : .Kupplung = "andere" : .Bild = Bild : .BZA = True
                End With
                Dim Wagen = Neues_Fahrzeug("Res", "Wagen", 25, 40, 20)
                ' The wagon has no image, while the machine keeps the blank 40 x 20 one from
                ' Neues_Fahrzeug.
                Wagen.Bild = Nothing
                Wagen.LadungsArt.AddRange({"Schienen", "Schwellen"})
                Dim Maschine = Neues_Fahrzeug("Stopfer", "Baumaschiene")

                frmBrilania.dateipfad_Datenbank = Temporäre_Datei(".xml")
                Speichern(New List(Of Fahrzeug) From {Lok, Wagen, Maschine}, True)
                Dim Gelesen = Laden(True)

                Assert.Equal({"V100", "Res", "Stopfer"}, Gelesen.Select(Function(f) f.Name))
                With Gelesen(0)
                    ' Decimals are formatted with the invariant culture, so 80.5 and 14.2 compare
                    ' the same on any machine; BrVoll 60 comes from the fourth argument of
                    ' Neues_Fahrzeug.
                    Assert.Equal({"Tfz", "80.5", "1", "14.2", "100", "4", "CM2", "3", "60", "75", "1100", "andere", "True"},
                                 {.Art, .Masse.ToString(Globalization.CultureInfo.InvariantCulture), .MaxMasse.ToString, .LüP.ToString(Globalization.CultureInfo.InvariantCulture), .Vmax.ToString, .Achsen.ToString,
                                  .Streckenklasse, .BrLeer.ToString, .BrVoll.ToString, .BrilaNia.ToString, .Ps.ToString, .Kupplung, .BZA.ToString})
                    Assert.True(.Bilddaten_vorhanden)
                    Assert.Equal(Color.FromArgb(255, 200, 10, 20), .Bild.GetPixel(3, 2))
                End With
                Assert.Equal({"Schienen", "Schwellen"}, Gelesen(1).LadungsArt)
                ' A vehicle saved without an image must read back with Bilddaten_vorhanden False,
                ' yet with a Bild that is not Nothing.
                Assert.False(Gelesen(1).Bilddaten_vorhanden)
                Assert.NotNull(Gelesen(1).Bild)
                Assert.Equal("Baumaschiene", Gelesen(2).Art)
            End Sub)
    End Sub

    <Fact>
    Public Sub Eine_unlesbare_Datei_ergibt_eine_leere_Liste()
        Im_UI_Thread(
            Sub()
                frmBrilania.dateipfad_Datenbank = Temporäre_Datei(".xml")
                ' Text that is not XML must give an empty list rather than an exception.
                IO.File.WriteAllText(frmBrilania.dateipfad_Datenbank, "kein XML")
                Assert.Empty(Laden(True))
                ' A fresh temporary name is never written, so this case covers a missing file.
                frmBrilania.dateipfad_Datenbank = Temporäre_Datei(".xml")
                Assert.Empty(Laden(True))
            End Sub)
    End Sub

    <Fact>
    Public Sub Datenerfassung_verweigert_doppelte_Namen_und_fügt_neue_an()
        Im_UI_Thread(
            Sub()
                Dim Fenster = Hauptfenster()
                Datenbank_einrichten(Fenster)
                Fenster.NeuToolStripMenuItem1.PerformClick() 'Fahrzeug > neu
                Dim Erfassung = Application.OpenForms.OfType(Of frmDatenerfassung).Single
                ' Res already exists, so the entry must be refused with a message and the list
                ' must stay at three.
                Erfassung.txtName.Text = "Res"
                Erfassung.cboGattung.SelectedItem = "Wagen"
                Dim Meldung = Meldung_bei(Sub() Erfassung.btnDaten_einfügen.PerformClick())
                Assert.Contains("Name schon vohanden", Meldung)
                Assert.Equal(3, Fenster.Fahrzeugliste.Count)

                Erfassung.txtName.Text = "Rungenwagen"
                Erfassung.cboGattung.SelectedItem = "Wagen"
                Erfassung.txtMasse.Text = "22"
                ' A new name is appended as the fourth vehicle, and it must have an image even
                ' though none was chosen.
                Erfassung.btnDaten_einfügen.PerformClick()
                Assert.Equal(4, Fenster.Fahrzeugliste.Count)
                With Fenster.Fahrzeugliste(3)
                    Assert.Equal("Rungenwagen", .Name)
                    Assert.Equal(22D, .Masse)
                    Assert.NotNull(.Bild)
                End With
                ' Closing the entry form must refill the wagon combo, now with the new vehicle.
                Erfassung.Close()
                Assert.Equal({"Res", "Rungenwagen"}, Fenster.cboWagen.Items.Cast(Of Fahrzeug).Select(Function(f) f.Name))
            End Sub)
    End Sub

    <Fact>
    Public Sub Schließen_der_Stammdaten_füllt_die_Combos_nach_Art()
        Im_UI_Thread(
            Sub()
                Dim Fenster = Hauptfenster()
                ' The two wagons are not next to each other, so the combos must be filled by Art,
                ' not by position.
                Fenster.Fahrzeugliste = New List(Of Fahrzeug) From {
                    Neues_Fahrzeug("W1", "Wagen"), Neues_Fahrzeug("L1", "Tfz"), Neues_Fahrzeug("B1", "Baumaschiene"),
                    Neues_Fahrzeug("W2", "Wagen")}
                Dim Stammdaten As New frmFahrzeug_Stamdaten
                Stammdaten.Show()
                ' Closing the form is what fills the main window's combos and status line.
                Stammdaten.Close()

                Assert.Equal({"L1"}, Fenster.cboTfz.Items.Cast(Of Fahrzeug).Select(Function(f) f.Name))
                Assert.Equal({"B1"}, Fenster.cboBaumaschienen.Items.Cast(Of Fahrzeug).Select(Function(f) f.Name))
                Assert.Equal({"W1", "W2"}, Fenster.cboWagen.Items.Cast(Of Fahrzeug).Select(Function(f) f.Name))
                Assert.Contains("1 Tfz, 1 Baumaschienen und 2 Wagen", Fenster.ToolStripStatusLabel1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Übersicht_sortiert_nach_Art()
        Im_UI_Thread(
            Sub()
                Dim Fenster = Hauptfenster()
                Fenster.Fahrzeugliste = New List(Of Fahrzeug) From {
                    Neues_Fahrzeug("W1", "Wagen"), Neues_Fahrzeug("L1", "Tfz"), Neues_Fahrzeug("B1", "Baumaschiene")}
                Dim Übersicht As New frmFahrzeugÜbersicht
                Übersicht.Show()
                Übersicht.cmd_nach_Art.PerformClick()
                ' The grid must show the vehicles sorted by Art alphabetically, while
                ' Fahrzeugliste itself keeps its own order, with W1 first.
                Dim Angezeigt = CType(Übersicht.dbFahrzeugTabelle.DataSource, IEnumerable(Of Fahrzeug)).Select(Function(f) f.Art)
                Assert.Equal({"Baumaschiene", "Tfz", "Wagen"}, Angezeigt)
                Assert.Equal("W1", Fenster.Fahrzeugliste(0).Name)
            End Sub)
    End Sub

    <Fact>
    Public Sub Auswahldialog_löscht_das_gewählte_Fahrzeug_nach_Ja()
        Im_UI_Thread(
            Sub()
                Dim Fenster = Hauptfenster()
                Datenbank_einrichten(Fenster)
                Fenster.LöschenToolStripMenuItem.PerformClick() 'Fahrzeug > löschen
                Dim Auswahl = Application.OpenForms.OfType(Of dlgFahrzeug_auswählen).Single
                ' Index 1 is Res, the only wagon, and "Yes" answers the confirmation, so
                ' afterwards no wagon is left.
                Auswahl.lbFahrzeuge.SelectedIndex = 1
                Meldung_bei(Sub() Auswahl.OK_Button.PerformClick(), "Yes")
                Assert.Equal({"V100", "Stopfer"}, Fenster.Fahrzeugliste.Select(Function(f) f.Name))
                Assert.Empty(Fenster.cboWagen.Items)
                Assert.Contains("1 Tfz, 1 Baumaschienen und 0 Wagen", Fenster.ToolStripStatusLabel1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Abgebrochene_Dateiauswahl_speichert_und_lädt_nichts()
        Im_UI_Thread(
            Sub()
                Dim Fenster = Hauptfenster()
                Datenbank_einrichten(Fenster)
                frmBrilania.dateipfad_Datenbank = Temporäre_Datei(".xml")
                ' The file holds a known text, so any write to it would show.
                IO.File.WriteAllText(frmBrilania.dateipfad_Datenbank, "bisher")
                Dim Stammdaten As New frmFahrzeug_Stamdaten
                Stammdaten.Show()
                'Meldung_bei closes the file dialog as Abbrechen does.
                Meldung_bei(Sub() Stammdaten.bnDatenSpeichern.PerformClick())
                Meldung_bei(Sub() Fenster.SpeichernToolStripMenuItem1.PerformClick()) 'Datei > Fahrzeuge > Speichern
                ' Both cancelled saves, from the form and from the menu, must leave the file as it
                ' was.
                Assert.Equal("bisher", IO.File.ReadAllText(frmBrilania.dateipfad_Datenbank))
                Meldung_bei(Sub() Stammdaten.bnEinlesen.PerformClick())
                ' A cancelled read must keep the three vehicles already loaded.
                Assert.Equal(3, Fenster.Fahrzeugliste.Count)
            End Sub)
    End Sub
End Class
