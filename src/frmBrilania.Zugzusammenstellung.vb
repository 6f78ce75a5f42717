Partial Public Class frmBrilania
    Inherits System.Windows.Forms.Form

    'Alle Fahrzeuge der geladenen Fahrzeugdatenbank
    Public Fahrzeugliste As New List(Of Fahrzeug)

    'Reihenfolge der Streckenklassen wie in frmDatenerfassung.cboStreckenklasse
    Private ReadOnly Streckenklassen() As String = {"A1", "B1", "B2", "C2", "C3", "CE", "CM2", "CM3", "CM4", "D4"}

    ''' <summary>
    ''' The lists and arrays must exist before Load runs, because Listen_füllen and the handlers use
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        Der_Zug = New List(Of Fahrzeug)
        Transportgut_Liste = New List(Of Transportgut)
        Beladung = New List(Of Transportgut)
        ' 50 entries, indices 0 to 49, one for each slot F1 to F50. Schnellstartpfad gets 6
        ' entries, one for each quick-start button.
        ReDim von_Hand_beladen(49)
        ReDim Schnellstartpfad(5)
    End Sub

    ''' <summary>
    ''' Ordner für Fahrzeugdatenbanken und Zugdateien: der Benutzerpfad aus den Einstellungen oder
    ''' "Trassenguide Daten" in den Eigenen Dokumenten.
    ''' </summary>
    Public ReadOnly Property Datenpfad As String
        Get
            ' A custom path from the settings wins. Otherwise the folder "Trassenguide Daten"
            ' inside the Personal folder is used.
            If My.Settings.Benutzerpfad <> "" Then Return My.Settings.Benutzerpfad
            Return IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "Trassenguide Daten")
        End Get
    End Property

    Private Sub frmBrilania_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must run first, because the quick-start loop and Zug_anzeigen below use the control
        ' lists it builds.
        Listen_füllen()

        ps_Reduktion = My.Settings.Ps_Reduktion
        Streckenneigung = My.Settings.Streckenneigung
        Daten_ins_TPN = My.Settings.Daten_ins_TPN_anzeigen
        bnTPN_übernahme.Visible = Daten_ins_TPN
        gbSchnellstart.Visible = My.Settings.Schnellstart
        Koordinaten = New Klasse_Mauskoordinaten
        tbBildgröße.Value = My.Settings.Zoom
        ' The track bar counts in tenths. Example: a value of 15 gives a factor of 1.5, so
        ' pictures are 150 by 75 pixels.
        Größenfaktor = tbBildgröße.Value / 10
        lblBildgröße.Text = Größenfaktor
        lblZugname.Text = ""
        ToolStripStatusLabel1.Text = ""

        ' A width of 0 means no size has been saved yet, and the designer's start position then
        ' stays in effect.
        If My.Settings.FensterposMerken AndAlso My.Settings.FensterGröße.Width > 0 Then
            StartPosition = FormStartPosition.Manual
            Location = My.Settings.FensterPos
            Size = My.Settings.FensterGröße
            If My.Settings.FensterMaximiert Then WindowState = FormWindowState.Maximized
        End If

        For i = 0 To Liste_Schnellstartbutton.Count - 1
            Schnellstartpfad(i) = My.Settings.SchnellstartNamen(i)
            Schnellstartbutton_beschriften(i)
        Next

        ' Loads the goods database automatically only when a file name has been saved in the
        ' settings.
        If My.Settings.Datenbank_Transportgut <> "" Then
            Dim Transportgut_Datei As New Transportgut_ladenspeichern
            Transportgut_Liste = Transportgut_Datei.Laden(My.Settings.Datenbank_Transportgut)
        End If

        ' Draws the empty train and sets the parameter labels to zero values.
        Zug_anzeigen()
        Zugdaten_berechnen()
    End Sub

    ''' <summary>
    ''' Sammelt die Steuerelemente der Plätze F1 bis F50 über die Ziffern ihrer Namen.
    ''' </summary>
    Private Sub Listen_füllen()
        Liste_Pictureboxen_Fahrzeugbilder = New List(Of PictureBox)
        Liste_Label_Fahrzeugnamen = New List(Of Label)
        Liste_Groupboxen_der_Beladungsoptionen = New List(Of GroupBox)
        Liste_Checkedlistboxen_der_Beladungsoptionen = New List(Of CheckedListBox)
        Liste_Textboxen_Beladungsgewicht = New List(Of TextBox)
        Liste_Groupbox_Bremse = New List(Of GroupBox)
        Liste_Label_Bremse_voll = New List(Of Label)
        Liste_Label_Bremse_leer = New List(Of Label)
        Liste_Schnellstartbutton = New List(Of Button)

        ' Each slot's controls are found by name anywhere on the form, and the first match is
        ' used. The list index is the slot number minus one, so every list lines up with Der_Zug.
        For i = 1 To 50
            Liste_Pictureboxen_Fahrzeugbilder.Add(Controls.Find("pbF" & i, True)(0))
            Liste_Label_Fahrzeugnamen.Add(Controls.Find("lblName_F" & i, True)(0))
            Liste_Groupboxen_der_Beladungsoptionen.Add(Controls.Find("gbLadung_F" & i, True)(0))
            Liste_Checkedlistboxen_der_Beladungsoptionen.Add(Controls.Find("clbF" & i, True)(0))
            Liste_Textboxen_Beladungsgewicht.Add(Controls.Find("txtLadung_F" & i, True)(0))
            Liste_Groupbox_Bremse.Add(Controls.Find("gbBremse_F" & i, True)(0))
            Liste_Label_Bremse_voll.Add(Controls.Find("lbl_F" & i & "_Bremsgewicht_voll", True)(0))
            Liste_Label_Bremse_leer.Add(Controls.Find("lbl_F" & i & "_Bremsgewicht_leer", True)(0))

            With Liste_Textboxen_Beladungsgewicht(i - 1)
                ' Fields without a menu of their own share cms_F1_Ladung.
                If .ContextMenuStrip Is Nothing Then .ContextMenuStrip = cms_F1_Ladung
                .ContextMenu = Nothing 'Monos eingebautes Textmenü ginge dem ContextMenuStrip vor.
                AddHandler .TextChanged, AddressOf txtLadung_TextChanged
            End With
            AddHandler Liste_Label_Bremse_voll(i - 1).Click, AddressOf Bremse_Click
            AddHandler Liste_Label_Bremse_leer(i - 1).Click, AddressOf Bremse_Click
        Next
        ' Each distinct menu gets the click handler only once. A shared menu would otherwise fire
        ' Ladung_Kontextmenü_Click once per field.
        For Each Menü In Liste_Textboxen_Beladungsgewicht.Select(Function(Feld) Feld.ContextMenuStrip).Distinct
            For Each Eintrag As ToolStripItem In Menü.Items
                If {"Voll", "Halbvoll", "Leer"}.Contains(Eintrag.Text) Then AddHandler Eintrag.Click, AddressOf Ladung_Kontextmenü_Click
            Next
        Next
        Liste_Schnellstartbutton.AddRange({bn1Schnellstart, bn2Schnellstart, bn3Schnellstart, bn4Schnellstart, bn5Schnellstart, bn6Schnellstart})
    End Sub

#Region "Zug zusammenstellen"

    Private Sub bnTfz_eingleisen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnTfz_eingleisen.Click
        If cboTfz.SelectedItem Is Nothing Then Exit Sub
        ' A copy, so the train's Zuglok flag, load and brake setting never change the database
        ' entry.
        Dim Lok As Fahrzeug = CType(cboTfz.SelectedItem, Fahrzeug).Kopie
        Lok.Zuglok = True
        ' With a Tfz already present, the new one replaces slot 0 and the train length stays the
        ' same. Otherwise the Tfz is inserted in front, subject to the 50-slot limit.
        If tfz_bereits_gewählt Then
            Der_Zug(0) = Lok
        Else
            If Der_Zug.Count >= 50 Then Exit Sub
            Der_Zug.Insert(0, Lok)
            tfz_bereits_gewählt = True
        End If
        Tfz = True
        Zug_geändert()
    End Sub

    Private Sub bnWagen_ankoppeln_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnWagen_ankoppeln.Click
        Fahrzeug_ankoppeln(cboWagen.SelectedItem)
    End Sub

    Private Sub bnBaumaschiene_ankoppeln_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnBaumaschiene_ankoppeln.Click
        Fahrzeug_ankoppeln(cboBaumaschienen.SelectedItem)
    End Sub

    Private Sub Fahrzeug_ankoppeln(ByVal Auswahl As Fahrzeug)
        If Auswahl Is Nothing OrElse Der_Zug.Count >= 50 Then Exit Sub
        ' Each coupling gets its own copy, so the same database vehicle can appear several times
        ' with different loads.
        Dim Neues_Fahrzeug As Fahrzeug = Auswahl.Kopie
        Neues_Fahrzeug.Zuglok = False
        Der_Zug.Add(Neues_Fahrzeug)
        Zug_geändert()
    End Sub

    Private Sub bnWagen_abkoppeln_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnWagen_abkoppeln.Click
        If Der_Zug.Count = 0 Then Exit Sub
        ' Uncoupling the Zuglok clears both flags, so the next Tfz is inserted again instead of
        ' overwriting slot 0.
        If Der_Zug(Der_Zug.Count - 1).Zuglok Then
            tfz_bereits_gewählt = False
            Tfz = False
        End If
        ' Resets the slot that is being freed, so a vehicle coupled there later starts without a
        ' manual load or listed goods.
        von_Hand_beladen(Der_Zug.Count - 1) = False
        Liste_Checkedlistboxen_der_Beladungsoptionen(Der_Zug.Count - 1).Items.Clear()
        Der_Zug.RemoveAt(Der_Zug.Count - 1)
        Zug_geändert()
    End Sub

    Private Sub Zug_neu(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNeuerzug.Click, NeuToolStripMenuItem.Click
        Der_Zug.Clear()
        tfz_bereits_gewählt = False
        Tfz = False
        Ladungsanzeige_zurücksetzen()
        Zug_geändert()
        lblZugname.Text = ""
    End Sub

    'Ein neuer oder geladener Zug beginnt ohne von Hand beladene Wagen und ohne angezeigte Güter.
    Private Sub Ladungsanzeige_zurücksetzen()
        ' ReDim creates a fresh array with all 50 entries False.
        ReDim von_Hand_beladen(49)
        For Each Liste In Liste_Checkedlistboxen_der_Beladungsoptionen
            Liste.Items.Clear()
        Next
    End Sub

    'Jede Änderung am Zug setzt Zug_gespeichert zurück.
    Private Sub Zug_geändert()
        ' Every change to the train passes through here: it marks the train as unsaved, redraws it
        ' and recalculates the train parameters.
        Zug_gespeichert = False
        Zug_anzeigen()
        Zugdaten_berechnen()
    End Sub

    ''' <summary>
    ''' Ein Klick auf das Bremsgewicht voll oder leer eines Platzes stellt die Bremse des Fahrzeugs um.
    ''' </summary>
    Private Sub Bremse_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' A click on the leer label sets Bremsstellungleer True, and a click on the voll label
        ' sets it False. The label's list index is the slot.
        Dim Leer As Boolean = Liste_Label_Bremse_leer.Contains(sender)
        Anzuzeigendes_Fahrzeug = If(Leer, Liste_Label_Bremse_leer.IndexOf(sender), Liste_Label_Bremse_voll.IndexOf(sender))
        If Anzuzeigendes_Fahrzeug >= Der_Zug.Count Then Exit Sub
        Der_Zug(Anzuzeigendes_Fahrzeug).Bremsstellungleer = Leer
        Zug_geändert()
    End Sub

    Private Sub tbBildgröße_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbBildgröße.Scroll
        Größenfaktor = tbBildgröße.Value / 10
        lblBildgröße.Text = Größenfaktor
        My.Settings.Zoom = tbBildgröße.Value
        Zug_anzeigen()
    End Sub

    ''' <summary>
    ''' Zeigt jedes Fahrzeug des Zuges auf seinem Platz F1 bis F50 nebeneinander an: Bild, Name,
    ''' Bremsgewichte und bei Wagen die Ladung. Freie Plätze werden ausgeblendet.
    ''' </summary>
    Private Sub Zug_anzeigen()
        ' AutoScrollPosition is negative once the panel is scrolled, so the layout starts at the
        ' content origin and not at the visible edge.
        Dim x As Integer = pnZuganzeige.AutoScrollPosition.X + 5
        Dim y As Integer = pnZuganzeige.AutoScrollPosition.Y + 5
        ' Example at factor 1: pictures are 100 by 50, and each slot moves 127 pixels to the
        ' right, which is the larger of 100 and 122 plus 5.
        Dim Bildbreite As Integer = CInt(100 * Größenfaktor)
        Dim Bildhöhe As Integer = CInt(50 * Größenfaktor)

        For i = 0 To Liste_Pictureboxen_Fahrzeugbilder.Count - 1
            Dim Belegt As Boolean = i < Der_Zug.Count
            Liste_Pictureboxen_Fahrzeugbilder(i).Visible = Belegt
            Liste_Label_Fahrzeugnamen(i).Visible = Belegt
            Liste_Groupbox_Bremse(i).Visible = Belegt
            Liste_Groupboxen_der_Beladungsoptionen(i).Visible = Belegt AndAlso Der_Zug(i).Art = "Wagen"
            If Not Belegt Then Continue For

            Dim fz As Fahrzeug = Der_Zug(i)
            With Liste_Pictureboxen_Fahrzeugbilder(i)
                .Image = fz.Bild
                .SetBounds(x, y, Bildbreite, Bildhöhe)
            End With
            With Liste_Label_Fahrzeugnamen(i)
                .Text = fz.Name
                .Location = New Point(x, y + Bildhöhe + 2)
            End With
            Liste_Groupbox_Bremse(i).Location = New Point(x, y + Bildhöhe + 18)
            ' Ignores the brake setting, so this label always shows the full-brake value, or the
            ' computed value for Tfz and Baumaschienen.
            Liste_Label_Bremse_voll(i).Text = Bremsgewicht_des_Fahrzeugs(fz, False)
            Liste_Label_Bremse_leer(i).Text = fz.BrLeer
            Liste_Label_Bremse_leer(i).Visible = fz.Art = "Wagen"
            ' Red marks the brake setting in use. For anything that is not a wagon, the voll value
            ' is always the active one.
            Liste_Label_Bremse_voll(i).ForeColor = If(fz.Bremsstellungleer And fz.Art = "Wagen", Color.Gray, Color.Red)
            Liste_Label_Bremse_leer(i).ForeColor = If(fz.Bremsstellungleer, Color.Red, Color.Gray)
            Liste_Groupboxen_der_Beladungsoptionen(i).SetBounds(x, y + Bildhöhe + 50, 122, 102)
            ' Writing only changed text avoids extra TextChanged calls and keeps the caret in a
            ' field the user is editing.
            If Liste_Textboxen_Beladungsgewicht(i).Text <> fz.Beladungsgewicht.ToString Then
                Liste_Textboxen_Beladungsgewicht(i).Text = fz.Beladungsgewicht.ToString
            End If
            x += Math.Max(Bildbreite, 122) + 5
        Next
    End Sub

#End Region

#Region "Zugdaten berechnen"

    ''' <summary>
    ''' Bremsgewicht eines Fahrzeugs: Wagen in Stellung leer mit BrLeer, sonst BrVoll; Tfz und
    ''' Baumaschienen ohne Bremsgewicht voll aus ihren Bremshundertsteln und ihrer Masse.
    ''' </summary>
    Private Function Bremsgewicht_des_Fahrzeugs(ByVal fz As Fahrzeug, ByVal Stellung_beachten As Boolean) As Decimal
        ' Stellung_beachten False returns the full-brake value even for a wagon set to leer, which
        ' is what the voll label needs.
        If fz.Art = "Wagen" Then
            If Stellung_beachten AndAlso fz.Bremsstellungleer Then Return fz.BrLeer
            Return fz.BrVoll
        End If
        If fz.BrVoll > 0 Then Return fz.BrVoll
        ' Example: a Tfz with Masse 80 t, BrilaNia 120 and no BrVoll gives 80 × 120 / 100 = 96 t.
        Return fz.Masse * fz.BrilaNia / 100
    End Function

    ''' <summary>
    ''' Berechnet aus Der_Zug Länge, Masse, Achsen, Bremshundertstel, Höchstgeschwindigkeit und
    ''' Streckenklasse und schreibt sie in die Zugparameter.
    ''' </summary>
    Public Sub Zugdaten_berechnen()
        ' All totals start from zero because the method runs after every change. An empty train
        ' leaves every value at zero and the Streckenklasse empty.
        GesamtLänge = 0
        GesamtLänge_ohne_Tfz = 0
        GesamtGewicht = 0
        GesamtLeergewicht = 0
        GesamtGewicht_ohne_Tfz = 0
        GesamtBremsgewicht = 0
        GesamtAchsen = 0
        GesamtAchsen_ohne_Tfz = 0
        Gesamtkraft = 0
        V_max = 0
        Streckenklasse = ""
        lblBZA.Visible = False

        For Each fz As Fahrzeug In Der_Zug
            GesamtLänge += fz.LüP
            GesamtLeergewicht += fz.Masse
            GesamtGewicht += fz.Masse + fz.Beladungsgewicht
            GesamtAchsen += fz.Achsen
            GesamtBremsgewicht += Bremsgewicht_des_Fahrzeugs(fz, True)
            If fz.Zuglok Then
                'Leistung in kW, um die Ps_Reduktion in Prozent gemindert
                Gesamtkraft += fz.Ps * 0.7355D * (100 - ps_Reduktion) / 100
            Else
                GesamtLänge_ohne_Tfz += fz.LüP
                GesamtGewicht_ohne_Tfz += fz.Masse + fz.Beladungsgewicht
                GesamtAchsen_ohne_Tfz += fz.Achsen
            End If
            ' The lowest Vmax in the train wins. The first vehicle always sets the value, because
            ' V_max starts at 0.
            If V_max = 0 OrElse fz.Vmax < V_max Then V_max = fz.Vmax
            ' Takes the class that comes latest in Streckenklassen. Example: B2 (index 2) followed
            ' by C3 (index 4) gives C3. An unknown class has index -1, the same as the empty
            ' starting value, so it is never selected.
            If Array.IndexOf(Streckenklassen, fz.Streckenklasse) > Array.IndexOf(Streckenklassen, Streckenklasse) Then
                Streckenklasse = fz.Streckenklasse
            End If
            If fz.BZA Then lblBZA.Visible = True
        Next

        ' Example: a braking weight of 300 t on a train of 400 t gives 75. An empty train would
        ' divide by zero, so it gets 0 instead.
        If GesamtGewicht > 0 Then
            Bremshundertstel = GesamtBremsgewicht / GesamtGewicht * 100
        Else
            Bremshundertstel = 0
        End If
        ' Rounded down, so 75.9 is shown as 75.
        GesamtBrilaNia = Math.Floor(Bremshundertstel)

        'Hangabtriebskraft in kN auf der Streckenneigung (Promille); die Leistung begrenzt v = P / F.
        Dim Hangabtrieb As Decimal = GesamtGewicht * 9.81D * Streckenneigung / 1000
        ' Only the power of Zuglok vehicles counts. Without a Zuglok, or on a slope of 0, the
        ' vehicles' own Vmax stays in effect.
        If Gesamtkraft > 0 AndAlso Hangabtrieb > 0 Then
            ' Example: 400 t at 10 ‰ gives 39.24 kN. With 1000 PS reduced by 20 %, the power is
            ' 588.4 kW, and 588.4 / 39.24 × 3.6 ≈ 53.98, which is rounded down to 53 km/h.
            V_max = Math.Min(V_max, CInt(Math.Floor(Gesamtkraft / Hangabtrieb * 3.6D)))
        End If

        lblGesamtlänge.Text = String.Format("{0} m", GesamtLänge)
        lblLänge_ohne_Tfz.Text = String.Format("{0} m", GesamtLänge_ohne_Tfz)
        lblGesamtMasse.Text = String.Format("{0} t", GesamtGewicht)
        lblAnhängelast.Text = String.Format("{0} t", GesamtGewicht_ohne_Tfz)
        lblGesamtAchsen.Text = GesamtAchsen
        lblAchsen_ohne_Tfz.Text = GesamtAchsen_ohne_Tfz
        lblBrilaNia.Text = GesamtBrilaNia
        lblV_max.Text = String.Format("{0} km/h", V_max)
        lblStreckenklasse.Text = Streckenklasse
    End Sub

#End Region

End Class
