''' <summary>
''' Tests for loading goods onto the train, each run through Im_UI_Thread on a fresh set of forms.
''' Most start from Zug_mit_zwei_Wagen, a Tfz plus two wagons that take only Schienen up to 50 t.
''' The train is then loaded in one of three ways: by the Beladungsassistent, by typing into a
''' wagon's load box, or by the box's context menu; or it is cleared again. Assertions read each
''' vehicle's Beladungsgewicht in Der_Zug, the load boxes, the checked goods lists and the mass
''' labels, so any change in how loads are spread or shown surfaces here. The last test covers
''' reading and extending the goods database.
''' </summary>
Public Class BeladungTests

    Private Function Gut(ByVal Name As String, ByVal Art As String, ByVal Gewicht As Decimal) As Transportgut
        ' Only Name, Art and Gewicht are set; every other field keeps its default.
        Return New Transportgut With {.Name = Name, .Art = Art, .Gewicht = Gewicht}
    End Function

    ''' <summary>
    ''' Tfz and two wagons for rails (MaxMasse 50 t) from the test database.
    ''' </summary>
    Private Function Zug_mit_zwei_Wagen() As frmBrilania
        Dim Fenster = Hauptfenster()
        Datenbank_einrichten(Fenster)
        ' Vehicle order is position order: Der_Zug(0) is the Tfz, and Der_Zug(1) and Der_Zug(2)
        ' are the wagons, which the window shows in the fields F2 and F3.
        Fenster.bnTfz_eingleisen.PerformClick()
        Fenster.bnWagen_ankoppeln.PerformClick()
        Fenster.bnWagen_ankoppeln.PerformClick()
        Return Fenster
    End Function

    <Fact>
    Public Sub Assistent_verteilt_die_Güter_auf_passende_Wagen_bis_MaxMasse()
        Im_UI_Thread(
            Sub()
                Dim Fenster = Zug_mit_zwei_Wagen()
                ' Two 30 t rails cannot share one 50 t wagon, so each must take its own. The 5 t
                ' Schwellen fit no wagon, because Res in Datenbank_einrichten lists only Schienen
                ' in LadungsArt.
                Fenster.Beladung.AddRange({Gut("S49", "Schienen", 30), Gut("S54", "Schienen", 30), Gut("B70", "Schwellen", 5)})
                Dim Assistent = Formulare.frmBeladungsassistent
                Assistent.Show()
                Assistent.bnOk.PerformClick()

                Assert.True(Fenster.Was_zum_Beladen)
                Assert.Equal(30D, Fenster.Der_Zug(1).Beladungsgewicht)
                Assert.Equal(30D, Fenster.Der_Zug(2).Beladungsgewicht)
                Assert.Equal(0D, Fenster.Der_Zug(0).Beladungsgewicht)
                Assert.Equal("30", Fenster.txtLadung_F2.Text)
                Assert.Equal({"S49"}, Fenster.clbF2.CheckedItems.Cast(Of String))
                Assert.Equal({"S54"}, Fenster.clbF3.CheckedItems.Cast(Of String))
                ' B70 is the good left over, and the status line must name it.
                Assert.Contains("B70", Fenster.ToolStripStatusLabel1.Text)
                Assert.Equal("190 t", Fenster.lblGesamtMasse.Text) '80 + 2 * 25 + 60
                ' With the data of Datenbank_einrichten, 140 equals the Tfz's BrVoll of 60 plus 40
                ' for each wagon; 140 / 190 = 0.7368, which the label must show as 73.
                Assert.Equal("73", Fenster.lblBrilaNia.Text) '140 / 190

                'Ein zweites "Beladen" verteilt dieselbe Beladung von neuem.
                Fenster.Anzeige_Beladungsoption()
                ' Still 30 and not 60, so a repeated run must replace the wagons' loads instead of
                ' adding to them.
                Assert.Equal(30D, Fenster.Der_Zug(1).Beladungsgewicht)
            End Sub)
    End Sub

    <Fact>
    Public Sub Ohne_Gewicht_wird_nichts_beladen()
        Im_UI_Thread(
            Sub()
                Dim Fenster = Zug_mit_zwei_Wagen()
                ' A good of zero weight must leave Was_zum_Beladen False and every wagon empty
                ' after OK.
                Fenster.Beladung.Add(Gut("leer", "Schienen", 0))
                Dim Assistent = Formulare.frmBeladungsassistent
                Assistent.Show()
                Assistent.bnOk.PerformClick()
                Assert.False(Fenster.Was_zum_Beladen)
                Assert.Equal(0D, Fenster.Der_Zug(1).Beladungsgewicht)
            End Sub)
    End Sub

    <Fact>
    Public Sub Eine_Güterart_ohne_Güter_fügt_nichts_hinzu()
        Im_UI_Thread(
            Sub()
                Dim Fenster = Hauptfenster()
                ' Only one good exists, of kind Schwellen, so adding Schienen or Schotter below
                ' must find nothing to add.
                Fenster.Transportgut_Liste = New List(Of Transportgut) From {Gut("B70", "Schwellen", 5)}
                Dim Assistent = Formulare.frmBeladungsassistent
                Assistent.Show()
                Assistent.bn_Schienen_hinzufügen.PerformClick()
                ' OnKeyPress is protected, so reflection raises KeyPress with Enter (character 13)
                ' on the Schotter box, as typing Enter there does.
                GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Assistent.nudSchotter, {New KeyPressEventArgs(Chr(13))})
                Assert.Empty(Fenster.Beladung)
                Assistent.bn_Schwellen_hinzufügen.PerformClick()
                ' The one 5 t B70 must appear as "5 to ", trailing space included.
                Assert.Equal("5 to ", Assistent.lblGesamtgewicht.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Getippte_Ladung_wird_geprüft()
        Im_UI_Thread(
            Sub()
                Dim Fenster = Zug_mit_zwei_Wagen()
                ' The box is checked as its text changes, and text that is no number must get an
                ' error.
                Fenster.txtLadung_F2.Text = "abc"
                Assert.NotEqual("", Fenster.ErrorProvider1.GetError(Fenster.txtLadung_F2))
                ' 51 exceeds the wagon's MaxMasse of 50, so it must be refused and the wagon stay
                ' at 0.
                Fenster.txtLadung_F2.Text = "51"
                Assert.NotEqual("", Fenster.ErrorProvider1.GetError(Fenster.txtLadung_F2))
                Assert.Equal(0D, Fenster.Der_Zug(1).Beladungsgewicht)
                Fenster.txtLadung_F2.Text = "40"
                Assert.Equal("", Fenster.ErrorProvider1.GetError(Fenster.txtLadung_F2))
                Assert.Equal(40D, Fenster.Der_Zug(1).Beladungsgewicht)
                ' 80 + 25 + 25 + 40 = 170 t.
                Assert.Equal("170 t", Fenster.lblGesamtMasse.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' Sends the load box the message of a right button released over it, so that the box opens
    ''' its context menu as a right click does.
    ''' </summary>
    Private Sub Kontextmenü_öffnen(ByVal Feld As TextBox)
        ' 0x205 is the Win32 WM_RBUTTONUP message.
        Const WM_RBUTTONUP As Integer = &H205
        ' Presses Esc 300 ms later, so that a context menu holding the thread in its own loop
        ' closes and the WndProc call below returns; the tests then click the menu items directly.
        Dim Uhr As New Windows.Forms.Timer With {.Interval = 300}
        AddHandler Uhr.Tick, Sub()
                                 Uhr.Stop()
                                 SendKeys.SendWait("{ESC}")
                             End Sub
        Uhr.Start()
        ' lParam packs the point with x in the low and y in the high 16 bits: 5 + (5 << 16) =
        ' 327685 is the client point (5, 5).
        Dim Nachricht = Message.Create(Feld.Handle, WM_RBUTTONUP, IntPtr.Zero, New IntPtr(5 + (5 << 16)))
        ' WndProc is protected, so it is reached by reflection.
        GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Feld, {Nachricht})
    End Sub

    <Fact>
    Public Sub Kontextmenü_setzt_Voll_Halbvoll_und_Leer()
        Im_UI_Thread(
            Sub()
                Dim Fenster = Zug_mit_zwei_Wagen()
                ' Eight more wagons make ten, at places 2 to 11, so that txtLadung_F11 belongs to
                ' Der_Zug(10).
                For i = 1 To 8
                    Fenster.bnWagen_ankoppeln.PerformClick()
                Next
                Kontextmenü_öffnen(Fenster.txtLadung_F3)
                ' Item 1 sets half of the 50 t MaxMasse, 25; item 0 below fills to 50 and item 2
                ' empties to 0.
                Fenster.cms_F3_Ladung.Items(1).PerformClick()
                Assert.Equal(25D, Fenster.Der_Zug(2).Beladungsgewicht)
                Kontextmenü_öffnen(Fenster.txtLadung_F2)
                Fenster.cms_F2_Ladung.Items(0).PerformClick()
                Assert.Equal(50D, Fenster.Der_Zug(1).Beladungsgewicht)
                Kontextmenü_öffnen(Fenster.txtLadung_F3)
                Fenster.cms_F3_Ladung.Items(2).PerformClick()
                Assert.Equal(0D, Fenster.Der_Zug(2).Beladungsgewicht)

                'Ab Platz 11 teilen sich die Felder cms_F1_Ladung; dessen erster Eintrag nennt den Wagen.
                Kontextmenü_öffnen(Fenster.txtLadung_F11)
                Assert.Equal("Wagen 11: Res", Fenster.tsmWgnr.Text)
                Fenster.VollToolStripMenuItem.PerformClick()
                ' The shared menu must act on the wagon it was opened for, place 11, and update
                ' that wagon's box too.
                Assert.Equal(50D, Fenster.Der_Zug(10).Beladungsgewicht)
                Assert.Equal("50", Fenster.txtLadung_F11.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Beladung_löschen_und_Zug_entladen_setzen_alles_auf_null()
        Im_UI_Thread(
            Sub()
                Dim Fenster = Zug_mit_zwei_Wagen()
                Fenster.Beladung.Add(Gut("S49", "Schienen", 30))
                ' Fakes a finished loading, so that Beladung_löschen has goods, a display text,
                ' filled lists and a typed load on F3 to clear.
                Fenster.Beladungsanzeige = "1 x S49 geladen"
                Fenster.Was_zum_Beladen = True
                Fenster.Anzeige_Beladungsoption()
                Fenster.txtLadung_F3.Text = "10"

                Fenster.Beladung_löschen()
                Assert.Empty(Fenster.Beladung)
                Assert.Equal("", Fenster.Beladungsanzeige)
                Assert.All(Fenster.Der_Zug, Sub(f) Assert.Equal(0D, f.Beladungsgewicht))
                Assert.Empty(Fenster.clbF2.Items)
                ' Only the empty masses remain: 80 + 25 + 25 = 130 t.
                Assert.Equal("130 t", Fenster.lblGesamtMasse.Text)

                Fenster.txtLadung_F2.Text = "10"
                ' bnEntladen must also clear a load typed after the reset.
                Fenster.bnEntladen.PerformClick()
                Assert.Equal(0D, Fenster.Der_Zug(1).Beladungsgewicht)
            End Sub)
    End Sub

    <Fact>
    Public Sub Transportgutdatenbank_wird_beim_Start_gelesen_und_geprüft_erfasst()
        Im_UI_Thread(
            Sub()
                ' Writes a goods database with XmlSerializer and points the setting at it before
                ' the main window loads, so that the window's start reads this file.
                Dim Datei = Temporäre_Datei(".txml")
                Using Schreiber As New IO.StreamWriter(Datei)
                    Dim Serializer As New Xml.Serialization.XmlSerializer(GetType(List(Of Transportgut)))
                    Serializer.Serialize(Schreiber, New List(Of Transportgut) From {Gut("S49", "Schienen", 1.2D), Gut("Kies", "Schotter", 0.1D)})
                End Using
                TalmeRia.My.Settings.Datenbank_Transportgut = Datei
                Dim Fenster = Hauptfenster()
                ' Reset right after the window has loaded, so the temporary path is used only for
                ' this start.
                TalmeRia.My.Settings.Reset()
                Assert.Equal({"S49", "Kies"}, Fenster.Transportgut_Liste.Select(Function(t) t.Name))
                Assert.Equal(1.2D, Fenster.Transportgut_Liste(0).Gewicht)

                ' The assistant is opened first, so that closing the entry form below can be seen
                ' refreshing its Schwellen list.
                Formulare.frmBeladungsassistent.Show()
                Dim Erfassung As New frmDatenbank_Transportgut
                Erfassung.Show()
                Erfassung.cbArt.Text = "Schwellen"
                ' Name and weight are still empty, so nothing may be added.
                Erfassung.bnHinzufügen.PerformClick()
                Assert.Equal(2, Fenster.Transportgut_Liste.Count)
                Erfassung.txtName.Text = "B70"
                ' A weight that is no number must be refused as well.
                Erfassung.txtGewicht.Text = "schwer"
                Erfassung.bnHinzufügen.PerformClick()
                Assert.Equal(2, Fenster.Transportgut_Liste.Count)
                Erfassung.txtGewicht.Text = "0.3"
                Erfassung.bnHinzufügen.PerformClick()
                Assert.Equal("B70", Fenster.Transportgut_Liste(2).Name)
                Erfassung.Close()
                ' Only B70 is of kind Schwellen, since S49 is Schienen and Kies is Schotter, so
                ' the list must hold it alone.
                Assert.Equal({"B70"}, Formulare.frmBeladungsassistent.cbSchwellen.Items.Cast(Of Transportgut).Select(Function(t) t.Name))
            End Sub)
    End Sub
End Class
