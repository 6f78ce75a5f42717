''' <summary>
''' A Windows Forms dialog that adds vehicles to the shared list frmBrilania.Fahrzeugliste or edits
''' one entry in it. In add mode, btnDaten_einfügen_Click rejects a name already in the list, fills
''' blank number fields with 0, picks a dummy picture if none was chosen, appends a new Fahrzeug and
''' clears the fields so the next vehicle can be entered. Edit mode starts when a caller passes a
''' vehicle to Bearbeitungsmodus, which loads its values into the controls and sets Bearbeiten. The
''' same button then writes the controls back into the list entry with that name and closes the
''' form. The picture travels through the field Bild: it is set by the file dialog, by
''' Bearbeitungsmodus or by a dummy resource, and it is copied into the vehicle on save.
''' </summary>
Public Class frmDatenerfassung
    Public temp_Dateipfad
    Public Bild As Bitmap
    Private Bild_ausgewählt As Boolean
    Public Bearbeiten As Boolean = False
    Private Kupplung As String
    '' Das Formular zur Dateneingabe kann neuen Wagen eine Ladungsart zuweisen und das Laden von entsprechendn Wagenbildern übernimmt dieses Formular
    Private Sub frmDatenerfassung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '' Beim laden Sperrt das Programm Die Felder für Bremshundertprozent
        lblBrilaNia.Enabled = False
        ' The brake-percentage field stays locked until cboGattung selects a locomotive or
        ' construction machine.
        txtBrilaNia.Enabled = False
    End Sub
    Private Sub cboGattung_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboGattung.SelectedIndexChanged
        'Diese Funktion überprüft die eingabe bei Leere Wagen und verändert sie entsprechend
        If cboGattung.SelectedItem = "Tfz" Or cboGattung.SelectedItem = "Baumaschiene" Then
            lblBrilaNia.Enabled = True
            txtBrilaNia.Enabled = True
            txtLeer.Enabled = False
            lblleer.Enabled = False
            txtZugkraft.Enabled = True
        Else
            lblBrilaNia.Enabled = False
            txtBrilaNia.Enabled = False
            txtLeer.Enabled = True
            lblleer.Enabled = True
            txtZugkraft.Enabled = False
        End If
    End Sub

    Private Sub btnDaten_einfügen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDaten_einfügen.Click

        'Prüft ob name noch vorhanden ist
        For Each fz As Fahrzeug In frmBrilania.Fahrzeugliste
            ' In edit mode the name is expected to match its own entry, so the duplicate check
            ' runs only when adding.
            If fz.Name = txtName.Text And Bearbeiten = False Then
                MessageBox.Show("Fahrzeugname bereits vergeben bitte einen Anderen Namen auswählen", "Name schon vohanden", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtName.SelectAll()
                txtName.Focus()
                Exit Sub
            End If
        Next

        If Bearbeiten = True Then
            ' Verändert einen Eintrag in der Liste
            Bearbeiten = False
            ' Der einzige menschliche Eindgriff in den Fahrzeugliste  Datensatz
            For Each fz In frmBrilania.Fahrzeugliste
                ' txtName is locked in edit mode, so it still holds the original name and is the
                ' key for the entry. If two entries share that name, each one is overwritten and a
                ' message is shown for each.
                If txtName.Text = fz.Name Then
                    Dim Ladungsliste = New List(Of String)
                    Dim Ladung As String
                    For Each Ladung In clbLadung.CheckedItems
                        Ladungsliste.Add(Ladung)
                    Next
                    With fz
                        .Masse = txtMasse.Text
                        .Art = cboGattung.Text
                        .LüP = txtLüP.Text
                        .Vmax = txtVmax.Text
                        .Achsen = txtAchsen.Text
                        .Streckenklasse = cboStreckenklasse.Text
                        .BrLeer = txtLeer.Text ' Bremshundertprozent verarbeitung Bremsgewischte
                        .BrVoll = txtvoll.Text ' Verarbeitung Bremsgewischte
                        .BrilaNia = txtBrilaNia.Text ' Berechnung Bremshundertprozent
                        .Ps = txtZugkraft.Text
                        .MaxMasse = txtmaxMasse.Text
                        .BZA = cbBZA.Checked

                        ' The coupling is stored as text: "DB" for the standard radio button and
                        ' "andere" for anything else.
                        If rbDBStandart.Checked = True Then
                            Kupplung = "DB"
                        Else
                            Kupplung = "andere"
                        End If
                        .Kupplung = Kupplung
                        .Bild = Bild
                        .LadungsArt = Ladungsliste
                    End With
                    MsgBox(String.Format("Fahrzeug: {0} wurde bearbeitet!" & vbNewLine & " Änderunen müßen noch gespeichert werden !", fz.Name))
                End If

            Next
            Close()
        Else
            ' Erstellt ein neuen Eintrag in der Liste
            If Not Bild_ausgewählt = True Then
                If cboGattung.Text = "Tfz" Then
                    Bild = My.Resources.TFZdummy
                Else : If cboGattung.Text = "Wagen" Then
                        Bild = My.Resources.Wagendummy
                    Else
                        Bild = My.Resources.CSMdummy
                    End If
                End If
            End If
            ' This must run before the fields are read below, so that blank number boxes go into
            ' the new vehicle as "0" and not as empty text.
            Leere_Felder_mit_nullen_fuellen()

            If rbDBStandart.Checked = True Then
                Kupplung = "DB"
            Else
                Kupplung = "andere"
            End If

            ' The cargo list holds the checked items' text in the order they appear in clbLadung.
            ' Bearbeitungsmodus later maps these strings back to fixed positions.
            Dim Ladungsliste = New List(Of String)
            Dim Ladung As String
            For Each Ladung In clbLadung.CheckedItems
                Ladungsliste.Add(Ladung)
            Next

            With frmBrilania.Fahrzeugliste
                Dim fz2 As New Fahrzeug
                fz2.Name = txtName.Text
                fz2.Masse = txtMasse.Text
                fz2.Art = cboGattung.Text
                fz2.LüP = txtLüP.Text
                fz2.Vmax = txtVmax.Text
                fz2.Achsen = txtAchsen.Text
                fz2.Streckenklasse = cboStreckenklasse.Text
                fz2.BrLeer = txtLeer.Text ' Bremshundertprozent verarbeitung Bremsgewischte
                fz2.BrVoll = txtvoll.Text ' Verarbeitung Bremsgewischte
                fz2.BrilaNia = txtBrilaNia.Text ' Berechnung Bremshundertprozent
                fz2.Ps = txtZugkraft.Text
                fz2.MaxMasse = txtmaxMasse.Text
                fz2.Kupplung = Kupplung
                fz2.Bild = Bild
                fz2.LadungsArt = Ladungsliste
                fz2.BZA = cbBZA.Checked
                .Add(fz2)
            End With
            ' The form stays open after adding, ready for the next vehicle.
            Textfelder_leeren()
        End If
    End Sub
    ''' <summary>
    ''' Resets the text boxes and combo boxes and selects the DB coupling. Bild, Bild_ausgewählt,
    ''' the cargo checks and cbBZA are not touched here.
    ''' </summary>
    Private Sub Textfelder_leeren()
        txtName.Text = Nothing
        txtMasse.Text = Nothing
        cboGattung.SelectedItem = Nothing
        txtLüP.Text = Nothing
        txtVmax.Text = Nothing
        txtAchsen.Text = Nothing
        cboStreckenklasse.SelectedItem = Nothing
        txtLeer.Text = Nothing
        txtvoll.Text = Nothing
        txtBrilaNia.Text = Nothing
        txtZugkraft.Text = Nothing
        txtmaxMasse.Text = Nothing
        rbDBStandart.Checked = True

    End Sub

    ''' <summary>
    ''' Only number fields are covered, not the name or the combo boxes. Assigning the integer 0 to
    ''' Text stores the string "0".
    ''' </summary>
    Private Sub Leere_Felder_mit_nullen_fuellen()

        If txtBrilaNia.Text = "" Then
            txtBrilaNia.Text = 0
        End If

        If txtMasse.Text = "" Then
            txtMasse.Text = 0
        End If

        If txtLüP.Text = "" Then
            txtLüP.Text = 0
        End If
        If txtVmax.Text = "" Then
            txtVmax.Text = 0
        End If

        If txtAchsen.Text = "" Then
            txtAchsen.Text = 0
        End If

        If txtLeer.Text = "" Then
            txtLeer.Text = 0
        End If

        If txtvoll.Text = "" Then
            txtvoll.Text = 0
        End If
        If txtZugkraft.Text = "" Then
            txtZugkraft.Text = 0
        End If
        If txtmaxMasse.Text = "" Then
            txtmaxMasse.Text = 0
        End If
    End Sub

    Private Sub clbLadung_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles clbLadung.Enter

    End Sub

    Private Sub btnPic_suche_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPic_suche.Click
        '' Der Tastendruck erzeugt ein neuen Dialog und lässt den Anwender nach Bildern suchen
        Dim OpenFileDlog As New OpenFileDialog()
        Dim Bilduebernahme As DialogResult
        OpenFileDlog.InitialDirectory = "c:\"
        ' Each filter is a description/pattern pair separated by "|". This offers two choices,
        ' *.jpg and *.bmp.
        OpenFileDlog.Filter = "JPG-Bilder (.jpg/.jpeg)|*.jpg|BMP-Bilder (.bmp)|*.bmp"
        Bilduebernahme = OpenFileDlog.ShowDialog() 'Öffnet den Datei-Dialog
        ' Cancelling the dialog or returning an empty file name leaves Bild and the preview
        ' unchanged.
        If Bilduebernahme = System.Windows.Forms.DialogResult.OK And Not OpenFileDlog.FileName = "" Then
            ' A copy is kept, so the chosen file is closed again at once.
            Using Quelle As New Bitmap(OpenFileDlog.FileName)
                Bild = New Bitmap(Quelle)
            End Using
            pbVorschau.Image = Bild
            ' The flag stops the add branch from replacing the chosen picture with a dummy.
            Bild_ausgewählt = True
        End If

    End Sub
    Private Sub bnÄndern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frmtemp = New dlgFahrzeug_auswählen
        frmtemp.Show()
    End Sub
    '' With <- sorgt dafür das immer der selbe Eintrag in der Liste bearbeitet wird
    Public Sub Bearbeitungsmodus(ByVal Fahrzeug As Fahrzeug)
        ' Called from outside with the vehicle to edit. It relabels the buttons and sets
        ' Bearbeiten, so the next click on btnDaten_einfügen updates that vehicle instead of
        ' adding one.
        btnDaten_einfügen.Text = "Daten ändern und Schließen"
        bnAbbrechen.Text = "Abbrechen"
        ' The save step finds the entry by this name, so changing it would update no entry.
        txtName.Enabled = False ' Fahrzeugname soll nicht verändert werden

        Bearbeiten = True
        Leere_Felder_mit_nullen_fuellen()

        cboGattung.Text = Fahrzeug.Art
        txtName.Text = Fahrzeug.Name
        txtMasse.Text = Fahrzeug.Masse
        txtZugkraft.Text = Fahrzeug.Ps
        txtmaxMasse.Text = Fahrzeug.MaxMasse
        txtLüP.Text = Fahrzeug.LüP
        txtVmax.Text = Fahrzeug.Vmax
        txtBrilaNia.Text = Fahrzeug.BrilaNia
        txtAchsen.Text = Fahrzeug.Achsen
        cboStreckenklasse.Text = Fahrzeug.Streckenklasse
        txtvoll.Text = Fahrzeug.BrVoll
        txtLeer.Text = Fahrzeug.BrLeer
        cbBZA.Checked = Fahrzeug.BZA

        ' A vehicle without picture data gets the dummy for its kind, and the user is asked to
        ' save so the dummy is stored. For any other Art, Bild keeps whatever value it already
        ' had.
        If Fahrzeug.Bilddaten_vorhanden = False Then
            Select Case Fahrzeug.Art
                Case "Wagen"
                    MsgBox("Es wird für den Betrieb ein benötigter Dummy geladen!" & vbNewLine & "Bitte Änderung speichern")
                    pbVorschau.Image = My.Resources.Wagendummy
                    Bild = My.Resources.Wagendummy
                Case "Tfz"
                    MsgBox("Es wird für den Betrieb ein benötigter Dummy geladen!" & vbNewLine & "Bitte Änderung speichern")
                    pbVorschau.Image = My.Resources.TFZdummy
                    Bild = My.Resources.TFZdummy
                Case "Baumaschiene"
                    MsgBox("Es wird für den Betrieb ein benötigter Dummy geladen!" & vbNewLine & "Bitte Änderung speichern")
                    pbVorschau.Image = My.Resources.CSMdummy
                    Bild = My.Resources.CSMdummy
            End Select

        Else
            Bild = Fahrzeug.Bild
            pbVorschau.Image = Bild
        End If

        ' Any coupling text other than "DB" selects rbAndere.
        If Fahrzeug.Kupplung = "DB" Then
            rbDBStandart.Checked = True
        Else
            rbAndere.Checked = True
        End If

        ' Each known cargo name checks a fixed position in clbLadung, so this relies on the
        ' designer's item order. For example, "Schotter" checks index 3. Unknown names are
        ' skipped, and no box is cleared here.
        For i = 0 To Fahrzeug.LadungsArt.Count - 1
            Dim Ladung As String = Fahrzeug.LadungsArt(i)
            Select Case Ladung
                Case "Großteile"
                    clbLadung.SetItemChecked(0, True)
                Case "Schwellen"
                    clbLadung.SetItemChecked(1, True)
                Case "Schienen"
                    clbLadung.SetItemChecked(2, True)
                Case "Schotter"
                    clbLadung.SetItemChecked(3, True)
                Case "Schüttgut"
                    clbLadung.SetItemChecked(4, True)
                Case "Maschienen"
                    clbLadung.SetItemChecked(5, True)
            End Select
        Next
    End Sub

    Private Sub bnAbbrechen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnAbbrechen.Click
        ' Closing without saving leaves Fahrzeugliste untouched in both modes, because entries are
        ' changed only by btnDaten_einfügen_Click.
        Close()
    End Sub
End Class
