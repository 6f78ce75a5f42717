''' <summary>
''' Lists every vehicle of the shared frmBrilania.Fahrzeugliste by its Name and acts on the one
''' picked with OK or a double-click, both of which run Gewähltes_Fahrzeug and then close the
''' dialog. The public Fahrzeug_löschen flag selects the action. When it is True, the chosen vehicle
''' is removed from the shared list after a Yes confirmation. Otherwise a new frmDatenerfassung
''' opens in edit mode for that vehicle. The flag must be set before the user confirms a choice.
''' </summary>
Public Class dlgFahrzeug_auswählen
    Public Fahrzeug_löschen As Boolean = False 'wenn True dann wird das Fahrzeug gelöscht

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' OK is set before the action runs, so the dialog also returns OK when a deletion is
        ' declined.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        'das ausgewählte Fahrzeug in Form anzeigen
        Gewähltes_Fahrzeug()
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()

    End Sub

    Private Sub dlgFahrzeug_auswählen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lbFahrzeuge.DataSource = frmBrilania.Fahrzeugliste   'alle Fahrzeuge in Listbox eintragen
        lbFahrzeuge.DisplayMember = "Name"              'ListboxFahrzeuge betrachten, Name anzeigen

    End Sub

    ''' <summary>
    ''' Does the same as OK but never sets DialogResult.
    ''' </summary>
    Private Sub lbFahrzeuge_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbFahrzeuge.MouseDoubleClick
        'das ausgewählte Fahrzeug in Form anzeigen
        Gewähltes_Fahrzeug()
        Me.Close()
    End Sub

    Private Sub Gewähltes_Fahrzeug()
        Dim frmDE As New frmDatenerfassung
        If Fahrzeug_löschen Then
            'Fahrzeug löschen
            For i = 0 To frmBrilania.Fahrzeugliste.Count - 1
                ' Only a Yes leaves the method, so after a No the search goes on through the later
                ' entries.
                If frmBrilania.Fahrzeugliste(i).Equals(lbFahrzeuge.SelectedItem) Then
                    Dim dr As DialogResult
                    dr = MessageBox.Show(String.Format("Fahrzeug:{0} löschen?", frmBrilania.Fahrzeugliste.Item(i).Name), "Fahrzeuglöschen?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2, 0)
                    If dr = System.Windows.Forms.DialogResult.Yes Then
                        'löschen
                        frmBrilania.Fahrzeugliste.RemoveAt(i)
                        ' Resets the flag so that a later choice edits instead of deleting.
                        Fahrzeug_löschen = False
                        Exit Sub
                    End If
                End If
            Next i
        Else
            'das ausgewählte Fahrzeug in Form anzeigen
            frmDE.Show()      'öffnen
            frmDE.Bearbeitungsmodus(CType(lbFahrzeuge.SelectedItem, Fahrzeug))   'starten für Bearbeitungsmodus
            frmDE.Bearbeiten = True               'aktivieren
            Me.Close()
        End If
    End Sub
End Class
