''' <summary>
''' Saves a coupled train to a file, assigns that file to a quick-start button and loads it back,
''' checking that load and braking position survive and the figures match. A second test presses an
''' unassigned button. frmBrilania.Dateipfad_Zugdatei is shared: it names the file to save, and it
''' is cleared before loading so that the button must supply the path.
''' </summary>
Public Class ZugdateiTests

    <Fact>
    Public Sub Zugdatei_behält_Ladung_und_Bremsstellung_und_Schnellstart_lädt_sie()
        Im_UI_Thread(
            Sub()
                Dim Fenster = Hauptfenster()
                'Wie beim ersten Start: kein gespeicherter Wert, SchnellstartNamen kommt aus der Vorgabe.
                TalmeRia.My.Settings.PropertyValues("SchnellstartNamen").SerializedValue = Nothing
                Datenbank_einrichten(Fenster)
                Fenster.bnTfz_eingleisen.PerformClick()
                Fenster.bnWagen_ankoppeln.PerformClick()
                Fenster.bnWagen_ankoppeln.PerformClick()
                ' The load is entered as text and must come back as the decimal 12.5.
                Fenster.txtLadung_F2.Text = "12.5"
                Klicken(Fenster.lbl_F3_Bremsgewicht_leer)
                ' The mass and braking figures before saving, compared after loading.
                Dim Vorher = {Fenster.lblGesamtMasse.Text, Fenster.lblBrilaNia.Text}

                frmBrilania.Dateipfad_Zugdatei = Temporäre_Datei(".xml")
                Speichern(Fenster.Der_Zug, False)
                Fenster.ToolStripMenuItem28.PerformClick() 'Zuordnen auf Button 2
                Dim Zugname = IO.Path.GetFileNameWithoutExtension(frmBrilania.Dateipfad_Zugdatei)
                Assert.Equal(Zugname, Fenster.bn2Schnellstart.Text)
                ' Reload reads the stored settings, so the assignment must have been saved; index
                ' 1 belongs to button 2.
                TalmeRia.My.Settings.Reload()
                Assert.Equal(frmBrilania.Dateipfad_Zugdatei, TalmeRia.My.Settings.SchnellstartNamen(1))

                Fenster.NeuToolStripMenuItem.PerformClick()
                Assert.Empty(Fenster.Der_Zug)
                frmBrilania.Dateipfad_Zugdatei = Nothing
                Fenster.bn2Schnellstart.PerformClick()
                ' Settings are reset before the asserts so the test leaves no assignment behind.
                TalmeRia.My.Settings.Reset()

                Assert.Equal({"V100", "Res", "Res"}, Fenster.Der_Zug.Select(Function(f) f.Name))
                Assert.Equal(12.5D, Fenster.Der_Zug(1).Beladungsgewicht)
                Assert.True(Fenster.Der_Zug(2).Bremsstellungleer)
                Assert.Equal("12.5", Fenster.txtLadung_F2.Text)
                Assert.Equal(Vorher, {Fenster.lblGesamtMasse.Text, Fenster.lblBrilaNia.Text})
                Assert.Equal(Zugname, Fenster.lblZugname.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Schnellstart_ohne_Zug_meldet_es_und_ändert_nichts()
        Im_UI_Thread(
            Sub()
                Dim Fenster = Hauptfenster()
                Datenbank_einrichten(Fenster)
                Fenster.bnWagen_ankoppeln.PerformClick()
                Assert.Equal("nicht belegt", Fenster.bn5Schnellstart.Text)
                ' The message text is only checked for being non-empty.
                Dim Meldung = Meldung_bei(Sub() Fenster.bn5Schnellstart.PerformClick())
                Assert.NotEqual("", Meldung)
                Assert.Single(Fenster.Der_Zug)
            End Sub)
    End Sub
End Class
