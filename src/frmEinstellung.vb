''' <summary>
''' Edits persistent user settings by filling the controls from My.Settings on load and writing them
''' back and saving them when the form closes. On closing, the same values are also copied into the
''' main form frmBrilania. A button opens the coordinate picker.
''' </summary>
Public Class frmEinstellung

    Private Sub bnKoordinaten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnKoordinaten.Click
        ' Each click creates a new non-modal picker, so several can be open at the same time.
        Dim Koordinaten As New frmKoordinaten_auswahl

        Koordinaten.Show()
    End Sub

    Private Sub frmEinstellung_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Settings.Streckenneigung = nud_Streckenneigung.Value
        My.Settings.Ps_Reduktion = nud_Ps_Reduktion.Value
        My.Settings.Daten_ins_TPN_anzeigen = cbDaten_ins_TPN.Checked
        My.Settings.Schnellstart = cbSchnellstart.Checked
        My.Settings.FensterposMerken = cbFensterposMerken.Checked
        My.Settings.Save()

        ' The main form's default instance gets the same values, so its fields and button
        ' visibility match the settings just saved.
        frmBrilania.ps_Reduktion = nud_Ps_Reduktion.Value
        frmBrilania.Streckenneigung = nud_Streckenneigung.Value
        frmBrilania.Daten_ins_TPN = cbDaten_ins_TPN.Checked
        frmBrilania.gbSchnellstart.Visible = cbSchnellstart.Checked
        frmBrilania.bnTPN_übernahme.Visible = cbDaten_ins_TPN.Checked
        ' Train data is recomputed with the new reduction and gradient only when Der_Zug has
        ' entries, and an empty list skips the call.
        If frmBrilania.Der_Zug.Count > 0 Then
            frmBrilania.Zugdaten_berechnen()
        End If

    End Sub

    Private Sub frmEinstellung_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        nud_Ps_Reduktion.Value = My.Settings.Ps_Reduktion
        nud_Streckenneigung.Value = My.Settings.Streckenneigung
        cbDaten_ins_TPN.Checked = My.Settings.Daten_ins_TPN_anzeigen
        cbSchnellstart.Checked = My.Settings.Schnellstart
        cbFensterposMerken.Checked = My.Settings.FensterposMerken
    End Sub

    Private Sub bnSchließen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnSchließen.Click
        ' Closing raises FormClosed, which does the saving, so this button and the window's close
        ' box both keep the edits.
        Me.Close()
    End Sub
End Class
