''' <summary>
''' Drives the main window through its buttons, labels and settings, and checks the train list and
''' the figures shown for it. Most tests start from Zug_koppeln: a Tfz, one wagon twice and a
''' Baumaschiene, so indexes 0 to 3 and labels F1 to F4 stand for them in that order. Tests that set
''' Streckenneigung or ps_Reduktion directly call Zugdaten_berechnen before reading labels.
''' </summary>
Public Class ZugTests

    ''' <summary>
    ''' Tfz, the same wagon twice and a Baumaschiene, coupled through the main window's buttons.
    ''' </summary>
    Private Function Zug_koppeln() As frmBrilania
        ' The database is set up before any click; without it ankoppeln adds nothing, as the
        ' full-train test shows.
        Dim Fenster = Hauptfenster()
        Datenbank_einrichten(Fenster)
        Fenster.bnTfz_eingleisen.PerformClick()
        Fenster.bnWagen_ankoppeln.PerformClick()
        Fenster.bnWagen_ankoppeln.PerformClick()
        Fenster.bnBaumaschiene_ankoppeln.PerformClick()
        Return Fenster
    End Function

    <Fact>
    Public Sub Ankoppeln_zeigt_die_Fahrzeuge_in_ihren_Plätzen()
        Im_UI_Thread(
            Sub()
                Dim Fenster = Zug_koppeln()
                Assert.Equal({"V100", "Res", "Res", "Stopfer"}, Fenster.Der_Zug.Select(Function(f) f.Name))
                Assert.True(Fenster.Der_Zug(0).Zuglok)
                ' Two clicks for the same wagon add two distinct objects, and neither is the list
                ' entry it came from, so per-vehicle changes stay with one place.
                Assert.NotSame(Fenster.Der_Zug(1), Fenster.Der_Zug(2))
                Assert.NotSame(Fenster.Fahrzeugliste(1), Fenster.Der_Zug(1))
                ' Labels are numbered from 1, so F3 shows index 2; with four vehicles F4 is shown
                ' and F5 is not.
                Assert.Equal("Res", Fenster.lblName_F3.Text)
                Assert.True(Fenster.lblName_F4.Visible)
                Assert.False(Fenster.lblName_F5.Visible)
                Assert.Equal("40", Fenster.lbl_F2_Bremsgewicht_voll.Text)
                Assert.Equal("20", Fenster.lbl_F2_Bremsgewicht_leer.Text)
                ' The load box is shown for the wagon in place 2 and hidden for the Tfz in place
                ' 1.
                Assert.True(Fenster.gbLadung_F2.Visible)
                Assert.False(Fenster.gbLadung_F1.Visible)

                'Ein zweites Tfz ersetzt die Zuglok an der Spitze.
                Fenster.bnTfz_eingleisen.PerformClick()
                Assert.Equal(4, Fenster.Der_Zug.Count)

                ' Uncoupling drops one vehicle and hides the label of the place it freed.
                Fenster.bnWagen_abkoppeln.PerformClick()
                Assert.Equal(3, Fenster.Der_Zug.Count)
                Assert.False(Fenster.lblName_F4.Visible)
                Fenster.btnNeuerzug.PerformClick()
                Assert.Empty(Fenster.Der_Zug)
                Assert.Equal("0 m", Fenster.lblGesamtlänge.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Zugdaten_summieren_und_Bremshundertstel_folgen_der_Bremsstellung()
        Im_UI_Thread(
            Sub()
                Dim Fenster = Zug_koppeln()
                Fenster.Streckenneigung = 0
                Fenster.Zugdaten_berechnen()
                '14 + 20 + 20 + 30 m; 80 + 25 + 25 + 60 t; Bremsgewicht 60 + 40 + 40 + 30 (60 t mit 50 %)
                Assert.Equal("84 m", Fenster.lblGesamtlänge.Text)
                ' Without the 14 m Tfz the length is 84 - 14 = 70 m; likewise 190 - 80 = 110 t,
                ' and 16 - 12 = 4 axles belong to the Tfz.
                Assert.Equal("70 m", Fenster.lblLänge_ohne_Tfz.Text)
                Assert.Equal("190 t", Fenster.lblGesamtMasse.Text)
                Assert.Equal("110 t", Fenster.lblAnhängelast.Text)
                Assert.Equal("16", Fenster.lblGesamtAchsen.Text)
                Assert.Equal("12", Fenster.lblAchsen_ohne_Tfz.Text)
                Assert.Equal("89", Fenster.lblBrilaNia.Text) '170 / 190 = 89.47 %
                Assert.Equal("80 km/h", Fenster.lblV_max.Text)
                Assert.Equal("D4", Fenster.lblStreckenklasse.Text)
                Assert.True(Fenster.lblBZA.Visible)

                ' Clicking the empty braking label of place 3 switches only Der_Zug(2) to empty:
                ' 170 - 40 + 20 = 150, and 150 / 190 is shown as 78.
                Klicken(Fenster.lbl_F3_Bremsgewicht_leer)
                Assert.True(Fenster.Der_Zug(2).Bremsstellungleer)
                Assert.False(Fenster.Der_Zug(1).Bremsstellungleer)
                Assert.Equal("78", Fenster.lblBrilaNia.Text) '150 / 190 = 78.9 %
                Klicken(Fenster.lbl_F3_Bremsgewicht_voll)
                Assert.Equal("89", Fenster.lblBrilaNia.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Neigung_und_Leistungsminderung_begrenzen_Vmax()
        Im_UI_Thread(
            Sub()
                Dim Fenster = Zug_koppeln()
                'Hangabtrieb 190 t * 9.81 * 10 / 1000 = 18.64 kN; 1000 PS = 735.5 kW -> 142 km/h, über 80
                Fenster.Streckenneigung = 10
                Fenster.ps_Reduktion = 0
                Fenster.Zugdaten_berechnen()
                Assert.Equal("80 km/h", Fenster.lblV_max.Text)
                '30 Promille: 55.92 kN -> 47 km/h; 50 % weniger Leistung -> 23 km/h
                Fenster.Streckenneigung = 30
                Fenster.Zugdaten_berechnen()
                Assert.Equal("47 km/h", Fenster.lblV_max.Text)
                ' 367.75 kW / 55.92 kN = 6.58 m/s = 23.7 km/h, shown as 23: the speed is cut to
                ' whole km/h, just as 89.47 % shows as 89.
                Fenster.ps_Reduktion = 50
                Fenster.Zugdaten_berechnen()
                Assert.Equal("23 km/h", Fenster.lblV_max.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Einstellung_ändert_die_Neigung_und_rechnet_neu()
        Im_UI_Thread(
            Sub()
                Dim Fenster = Zug_koppeln()
                Formulare.frmEinstellung.Show()
                ' Closing the settings form applies the new slope and recalculates, giving the
                ' same 47 km/h as 30 per mille in the test above.
                Formulare.frmEinstellung.nud_Streckenneigung.Value = 30
                Formulare.frmEinstellung.nud_Ps_Reduktion.Value = 0
                Formulare.frmEinstellung.Close()
                Assert.Equal("47 km/h", Fenster.lblV_max.Text)
                TalmeRia.My.Settings.Reset()
            End Sub)
    End Sub

    <Fact>
    Public Sub Leerer_Zug_ergibt_Nullwerte()
        Im_UI_Thread(
            Sub()
                Dim Fenster = Hauptfenster()
                ' With no vehicles the figures are zero and no line class is given.
                Fenster.Zugdaten_berechnen()
                Assert.Equal("0 t", Fenster.lblGesamtMasse.Text)
                Assert.Equal("0", Fenster.lblBrilaNia.Text)
                Assert.Equal("", Fenster.lblStreckenklasse.Text)
                Assert.False(Fenster.lblBZA.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub Ein_voller_Zug_und_leere_Auswahl_ändern_nichts()
        Im_UI_Thread(
            Sub()
                Dim Fenster = Hauptfenster()
                ' Before the database is set up, ankoppeln adds nothing.
                Fenster.bnWagen_ankoppeln.PerformClick()
                Assert.Empty(Fenster.Der_Zug)
                Datenbank_einrichten(Fenster)
                ' 51 clicks against a cap of 50: the extra click is ignored, and place 50 is the
                ' last one shown.
                For i = 1 To 51
                    Fenster.bnWagen_ankoppeln.PerformClick()
                Next
                Assert.Equal(50, Fenster.Der_Zug.Count)
                Assert.True(Fenster.pbF50.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub Zoom_vergrößert_die_Bilder()
        Im_UI_Thread(
            Sub()
                Dim Fenster = Zug_koppeln()
                Fenster.tbBildgröße.Value = 15
                ' Setting Value from code does not raise Scroll, so the protected OnScroll is
                ' invoked so that whatever handles Scroll runs.
                GetType(TrackBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Fenster.tbBildgröße, {EventArgs.Empty})
                ' Zoom 15 gives pictures of 150 by 75 pixels and is stored in the Zoom setting.
                Assert.Equal(New Size(150, 75), Fenster.pbF1.Size)
                Assert.Equal(15, TalmeRia.My.Settings.Zoom)
                TalmeRia.My.Settings.Reset()
            End Sub)
    End Sub
End Class
