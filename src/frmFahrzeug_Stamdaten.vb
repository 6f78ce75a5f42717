''' <summary>
''' Form that serves as the hub for vehicle master data. It lets the user pick an XML file to load
''' into frmBrilania.Fahrzeugliste, save that list under a chosen name, and open other forms to
''' create, change or delete vehicles. The open and save dialogs store the chosen file in
''' frmBrilania.dateipfad_Datenbank before Laden or Speichern is called. When the form closes with a
''' non-empty list, the three combo boxes on frmBrilania are rebound by vehicle kind and its status
''' line shows the counts.
''' </summary>
Public Class frmFahrzeug_Stamdaten

    'Zur Steuerung welche Daten gerade bearbeitet werden und zum Löschen wenn gewünscht
    Public löschen As Boolean = False

    Private Sub bnSchließen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnSchließen.Click


        With frmBrilania
            ' The counts are read from the combo boxes as they are bound now. After Close,
            ' FormClosed rebinds them and rewrites this text if the list has entries.
            .ToolStripStatusLabel1.Text = String.Format("Name der geladenen Datenbank: {0} mit {1} Tfz, {2} Baumaschienen und {3} Wagen.", _
                            System.IO.Path.GetFileName(frmBrilania.dateipfad_Datenbank), .cboTfz.Items.Count, .cboBaumaschienen.Items.Count, .cboWagen.Items.Count)
        End With
        Me.Close()
    End Sub

    Private Sub bnEinlesen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnEinlesen.Click
        ' Cancelling leaves the list and the stored path unchanged. On OK, einlesePfadangeben has
        ' already stored the new path.
        If einlesePfadangeben() <> Windows.Forms.DialogResult.OK Then Exit Sub
        ' The result of Laden replaces the whole shared list. The combo boxes only see it once
        ' this form closes.
        frmBrilania.Fahrzeugliste = Laden(True)
        MsgBox(String.Format("Es wurden {0} Fahrzeuge eingelesen", frmBrilania.Fahrzeugliste.Count))
    End Sub

    Private Sub bnListeanzeigen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnListeanzeigen.Click
        Dim AnzeigeBrilania As New frmFahrzeugÜbersicht
        AnzeigeBrilania.Show()
    End Sub

    ''' <summary>
    ''' The dialog starts in frmBrilania.Datenpfad and shows only .xml files. The path is recorded
    ''' only on OK, and the result is returned so the caller can stop.
    ''' </summary>
    Function einlesePfadangeben() As DialogResult

        Dim ergebnis As DialogResult

        Dim einlesepfad As New OpenFileDialog
        einlesepfad.InitialDirectory = frmBrilania.Datenpfad
        einlesepfad.Filter = "XML-Datensatz (*.xml)|*.xml"
        ergebnis = einlesepfad.ShowDialog
        If ergebnis = Windows.Forms.DialogResult.OK Then
            ToolStripStatusLabel1.Text = einlesepfad.FileName
            frmBrilania.dateipfad_Datenbank = einlesepfad.FileName
        End If
        Return ergebnis
    End Function


    Function SpeicherPfadangeben() As DialogResult
        Dim ergebnis As DialogResult


        Dim einlesepfad As New SaveFileDialog
        einlesepfad.InitialDirectory = frmBrilania.Datenpfad
        ' Only the file name of the current path is pre-filled, so "C:\a\db.xml" offers "db.xml"
        ' in the Datenpfad folder.
        einlesepfad.FileName = System.IO.Path.GetFileName(frmBrilania.dateipfad_Datenbank)
        einlesepfad.Filter = "XML-Datensatz (*.xml)|*.xml"
        ergebnis = einlesepfad.ShowDialog
        If ergebnis = Windows.Forms.DialogResult.OK Then
            frmBrilania.dateipfad_Datenbank = einlesepfad.FileName
            ToolStripStatusLabel1.Text = einlesepfad.FileName
        End If
        Return ergebnis
    End Function

    Private Sub bnFahrzeugErstellen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnFahrzeugErstellen.Click
        Dim Einleseform As New frmDatenerfassung
        Einleseform.Show()
    End Sub

    Private Sub bnDatenSpeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnDatenSpeichern.Click
        If SpeicherPfadangeben() <> Windows.Forms.DialogResult.OK Then Exit Sub
        Try
            ' Only SystemException and derived errors are caught, and the user sees only a generic
            ' message.
            Speichern(frmBrilania.Fahrzeugliste, True)
        Catch erzeugerst As SystemException

            MsgBox("Allgemeiner Fehler beim Speichern aufgetreten")
            Exit Sub
        End Try
    End Sub

    Private Sub frmFahrzeug_Stamdaten_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' With an empty list, the combo boxes and status text on frmBrilania keep their previous
        ' state.
        If frmBrilania.Fahrzeugliste.Count = 0 Then
            Exit Sub
        End If

        Cboboxenfuellen()
        With frmBrilania
            .ToolStripStatusLabel1.Text = String.Format("Name der geladenen Datenbank: {0} mit {1} Tfz, {2} Baumaschienen und {3} Wagen.", _
                            System.IO.Path.GetFileName(frmBrilania.dateipfad_Datenbank), .cboTfz.Items.Count, .cboBaumaschienen.Items.Count, .cboWagen.Items.Count)
        End With
    End Sub

    Sub Cboboxenfuellen()
        Dim Wagenliste, Tfzliste, BMliste As List(Of Fahrzeug)
        ' Vehicles are split by exact Art values. Any vehicle whose Art is not "Tfz",
        ' "Baumaschiene" or "Wagen" appears in no box.
        Tfzliste = (From Fahrzeug In frmBrilania.Fahrzeugliste Where Fahrzeug.Art = "Tfz" Select Fahrzeug).ToList
        BMliste = (From B In frmBrilania.Fahrzeugliste Where B.Art = "Baumaschiene" Select B).ToList
        frmBrilania.cboTfz.DataSource = Tfzliste
        ' Each entry shows the Name property of its Fahrzeug.
        frmBrilania.cboTfz.DisplayMember = "Name"
        frmBrilania.cboBaumaschienen.DataSource = BMliste
        frmBrilania.cboBaumaschienen.DisplayMember = "Name"
        Wagenliste = (From Fahrzeug In frmBrilania.Fahrzeugliste Where Fahrzeug.Art = "Wagen" Select Fahrzeug).ToList
        frmBrilania.cboWagen.DataSource = Wagenliste
        frmBrilania.cboWagen.DisplayMember = "Name"
    End Sub

    Private Sub frmFahrzeug_Stamdaten_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ToolStripStatusLabel1.Text = frmBrilania.dateipfad_Datenbank
    End Sub

    Private Sub bnÄndern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnÄndern.Click
        Dim Fahrzeugauswahl As New dlgFahrzeug_auswählen
        Fahrzeugauswahl.Show()
    End Sub

    Private Sub bnFahrzeug_löschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnFahrzeug_löschen.Click
        ' Nothing in this form sets löschen back to False once it is set.
        löschen = True
        Dim Fahrzeugauswahl As New dlgFahrzeug_auswählen
        ' The flag is set before Show, so the dialog already has it when it loads.
        Fahrzeugauswahl.Fahrzeug_löschen = True
        Fahrzeugauswahl.Show()
    End Sub


End Class
