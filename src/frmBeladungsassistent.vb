''' <summary>
''' This form collects goods by category into frmBrilania.Beladung, logs each entry and shows
''' per-category and overall weight in tonnes.
''' </summary>
Public Class frmBeladungsassistent
    Dim Anzahl As Integer = 1


    ''' <summary>
    ''' Closes without touching Was_zum_Beladen. Anything already added stays in
    ''' frmBrilania.Beladung, because every add handler writes there at once rather than on OK.
    ''' </summary>
    Private Sub bnAbbrechen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnAbbrechen.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' ShowDialog blocks until the goods database dialog is closed. The combo boxes are then
    ''' rebuilt from frmBrilania.Transportgut_Liste, so goods entered in that dialog can be picked
    ''' at once.
    ''' </summary>
    Private Sub bnDatenbank_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnDatenbank.Click
        Dim NeuesTransportgut As New frmDatenbank_Transportgut
        NeuesTransportgut.ShowDialog()
        comboboxen_füllen()
    End Sub
    Private Sub frmBeladungsassistent_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        comboboxen_füllen()
        ToolStripStatusLabel1.Text = ""
        ' The log text is kept on frmBrilania, so reopening the form shows the entries made
        ' earlier.
        txtBeladung.Text = frmBrilania.Beladungsanzeige
        ' Totals are recomputed from Beladung on opening, so the weight label and frmBrilania's
        ' weight fields match entries kept from an earlier opening.
        Call Gewicht_zusammen_rechnen()
    End Sub
    ''' <summary>
    ''' Builds six new lists from frmBrilania.Transportgut_Liste on every call and rebinds each
    ''' combo box, so repeated calls replace the choices rather than append to them. An entry is
    ''' sorted by an exact match of its Art against the six category strings, including the spelling
    ''' "Maschienen"; an entry whose Art matches none of them appears in no box.
    ''' </summary>
    Public Sub comboboxen_füllen()

        Dim Liste_Schienen As New List(Of Transportgut)
        Dim Liste_Schwellen As New List(Of Transportgut)
        Dim Liste_Großteile As New List(Of Transportgut)
        Dim Liste_Maschinen As New List(Of Transportgut)
        Dim Liste_Schotter As New List(Of Transportgut)
        Dim Liste_Schüttgut As New List(Of Transportgut)

        For i As Integer = 0 To frmBrilania.Transportgut_Liste.Count - 1
            With frmBrilania.Transportgut_Liste
                If .Item(i).Art = "Schienen" Then
                    Liste_Schienen.Add(.Item(i))
                End If
                If .Item(i).Art = "Schwellen" Then
                    Liste_Schwellen.Add(.Item(i))
                End If
                If .Item(i).Art = "Großteile" Then
                    Liste_Großteile.Add(.Item(i))
                End If
                If .Item(i).Art = "Maschienen" Then
                    Liste_Maschinen.Add(.Item(i))
                End If
                If .Item(i).Art = "Schotter" Then
                    Liste_Schotter.Add(.Item(i))
                End If
                If .Item(i).Art = "Schüttgut" Then
                    Liste_Schüttgut.Add(.Item(i))
                End If
            End With
        Next

        ' Assigning a new list as DataSource replaces the earlier binding, and the DisplayMember
        ' lines below make each box show the Name property of its items.
        cbGroßteile.DataSource = Liste_Großteile
        cbSchwellen.DataSource = Liste_Schwellen
        cbSchienen.DataSource = Liste_Schienen
        cboMaschienen.DataSource = Liste_Maschinen
        cbSchotter.DataSource = Liste_Schotter
        cbSchüttgut.DataSource = Liste_Schüttgut

        cbSchwellen.DisplayMember = "Name"
        cbSchienen.DisplayMember = "Name"
        cbGroßteile.DisplayMember = "Name"
        cboMaschienen.DisplayMember = "Name"
        cbSchotter.DisplayMember = "Name"
        cbSchüttgut.DisplayMember = "Name"
    End Sub
    ''' <summary>
    ''' Stückgut chooses the log format: piece goods are written as a count, bulk goods as tonnes.
    ''' For example, Anzahl 3 with Stückgut True gives "3 x &lt;Name&gt; geladen", while 2.5 with
    ''' False gives "2.5 to &lt;Name&gt; geladen", with the decimal separator following the current
    ''' culture.
    ''' </summary>
    Private Sub Textbox_schreiben(ByVal Anzahl As Decimal, ByVal Name As String, ByVal Stückgut As Boolean)
        If Stückgut = True Then
            txtBeladung.Text += String.Format("{0} x {1} geladen" & vbNewLine, Anzahl, Name)
        Else
            txtBeladung.Text += String.Format("{0} to {1} geladen" & vbNewLine, Anzahl, Name)
        End If
        ' The log is written back after every entry so frmBrilania always holds the current text.
        frmBrilania.Beladungsanzeige = txtBeladung.Text
    End Sub

    ''' <summary>
    ''' Recomputes all six category totals and the overall weight on frmBrilania from the whole of
    ''' Beladung. It must run after every change to Beladung to keep the label and those fields
    ''' current. Entries whose Art matches none of the six strings add to no total.
    ''' </summary>
    Private Sub Gewicht_zusammen_rechnen()
        With frmBrilania
            ' Zeroing first is what lets this run repeatedly; without it, each call would add the
            ' whole load on top of the previous totals.
            .Schienengew_in_to = 0
            .Schwellengew_in_to = 0
            .Großteilegew_in_to = 0
            .Maschienengew_in_to = 0
            .Schüttgut_gew_in_to = 0
            .Schotter_gew_in_to = 0

            For Each Transportgut As Transportgut In .Beladung
                If Transportgut.Art = "Schienen" Then
                    .Schienengew_in_to += Transportgut.Gewicht
                End If
                If Transportgut.Art = "Schwellen" Then
                    .Schwellengew_in_to += Transportgut.Gewicht
                End If
                If Transportgut.Art = "Großteile" Then
                    .Großteilegew_in_to += Transportgut.Gewicht
                End If
                If Transportgut.Art = "Maschienen" Then
                    .Maschienengew_in_to += Transportgut.Gewicht
                End If
                If Transportgut.Art = "Schüttgut" Then
                    .Schüttgut_gew_in_to += Transportgut.Gewicht
                End If
                If Transportgut.Art = "Schotter" Then
                    .Schotter_gew_in_to += Transportgut.Gewicht
                End If
            Next

            ' Example: two Schienen entries of Gewicht 30 and five Schotter entries of Gewicht 0.1
            ' give Schienengew_in_to 60, Schotter_gew_in_to 0.5 and a total of 60.5, shown as
            ' "60.5 to ".
            .Transportgutgewicht_in_to = .Schienengew_in_to + .Schwellengew_in_to + .Schüttgut_gew_in_to + .Großteilegew_in_to + .Maschienengew_in_to + _
                .Schotter_gew_in_to
            lblGesamtgewicht.Text = String.Format("{0} to ", .Transportgutgewicht_in_to)
        End With
    End Sub

    ''' <summary>
    ''' Piece goods are stored as one Beladung entry per unit. A counter value of 4 adds the
    ''' selected item four times, so the weight sum counts its Gewicht four times. A value of 0 adds
    ''' nothing, but the log line is still written.
    ''' </summary>
    Private Sub bn_Schienen_hinzufügen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bn_Schienen_hinzufügen.Click
        If cbSchienen.SelectedItem Is Nothing Then Exit Sub
        For i As Integer = 1 To nudSchienen.Value
            frmBrilania.Beladung.Add(cbSchienen.SelectedItem)
        Next
        ' cbSchienen.Text supplies the shown name of the selected item for the log line.
        Call Textbox_schreiben(nudSchienen.Value, cbSchienen.Text, True)
        Call Gewicht_zusammen_rechnen()
        ' Resetting to 1 readies the counter for the next entry.
        nudSchienen.Value = 1
    End Sub
    ''' <summary>
    ''' Pressing Enter (character 13) in the counter runs the same steps as the add button. Setting
    ''' Handled stops the control from processing the key any further.
    ''' </summary>
    Private Sub nudSchienen_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles nudSchienen.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            If cbSchienen.SelectedItem Is Nothing Then Exit Sub
            For i As Integer = 1 To nudSchienen.Value
                frmBrilania.Beladung.Add(cbSchienen.SelectedItem)
            Next
            Call Textbox_schreiben(nudSchienen.Value, cbSchienen.Text, True)
            Call Gewicht_zusammen_rechnen()
            nudSchienen.Value = 1
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the Schienen handler. Here the counter is reset before the totals are
    ''' recomputed, which gives the same result, since the totals read only Beladung.
    ''' </summary>
    Private Sub bnGroßteile_hinzufügen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnGroßteile_hinzufügen.Click
        If cbGroßteile.SelectedItem Is Nothing Then Exit Sub
        For i As Integer = 1 To nudGroßteile.Value
            frmBrilania.Beladung.Add(cbGroßteile.SelectedItem)
        Next
        Call Textbox_schreiben(nudGroßteile.Value, cbGroßteile.Text, True)
        nudGroßteile.Value = 1
        Call Gewicht_zusammen_rechnen()
    End Sub
    ''' <summary>
    ''' Enter in the counter repeats the steps of the add button.
    ''' </summary>
    Private Sub nudGroßteile_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles nudGroßteile.KeyPress
        If e.KeyChar = Chr(13) Then
            If cbGroßteile.SelectedItem Is Nothing Then Exit Sub
            For i As Integer = 1 To nudGroßteile.Value
                frmBrilania.Beladung.Add(cbGroßteile.SelectedItem)
            Next
            Call Textbox_schreiben(nudGroßteile.Value, cbGroßteile.Text, True)
            nudGroßteile.Value = 1
            Call Gewicht_zusammen_rechnen()
        End If
    End Sub

    ''' <summary>
    ''' Adds one Beladung entry per unit in the counter, logs the count, and then refreshes the
    ''' totals.
    ''' </summary>
    Private Sub bn_Schwellen_hinzufügen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bn_Schwellen_hinzufügen.Click
        If cbSchwellen.SelectedItem Is Nothing Then Exit Sub
        For i As Integer = 1 To nudSchwellen.Value
            frmBrilania.Beladung.Add(cbSchwellen.SelectedItem)
        Next
        Call Textbox_schreiben(nudSchwellen.Value, cbSchwellen.Text, True)
        nudSchwellen.Value = 1
        Call Gewicht_zusammen_rechnen()
    End Sub
    ''' <summary>
    ''' Enter in the counter repeats the steps of the add button.
    ''' </summary>
    Private Sub nudSchwellen_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles nudSchwellen.KeyPress
        If e.KeyChar = Chr(13) Then
            If cbSchwellen.SelectedItem Is Nothing Then Exit Sub
            For i As Integer = 1 To nudSchwellen.Value
                frmBrilania.Beladung.Add(cbSchwellen.SelectedItem)
            Next
            Call Textbox_schreiben(nudSchwellen.Value, cbSchwellen.Text, True)
            nudSchwellen.Value = 1
            Call Gewicht_zusammen_rechnen()
        End If
    End Sub

    ''' <summary>
    ''' Adds one Beladung entry per unit in the counter, logs the count, and then refreshes the
    ''' totals.
    ''' </summary>
    Private Sub bnMaschienen_hinzufügen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnMaschienen_hinzufügen.Click
        If cboMaschienen.SelectedItem Is Nothing Then Exit Sub
        For i As Integer = 1 To nudMaschienen.Value
            frmBrilania.Beladung.Add(cboMaschienen.SelectedItem)
        Next
        Call Textbox_schreiben(nudMaschienen.Value, cboMaschienen.Text, True)
        nudMaschienen.Value = 1
        Call Gewicht_zusammen_rechnen()
    End Sub
    ''' <summary>
    ''' Enter in the counter repeats the steps of the add button.
    ''' </summary>
    Private Sub nudMaschienen_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles nudMaschienen.KeyPress
        If e.KeyChar = Chr(13) Then
            If cboMaschienen.SelectedItem Is Nothing Then Exit Sub
            For i As Integer = 1 To nudMaschienen.Value
                frmBrilania.Beladung.Add(cboMaschienen.SelectedItem)
            Next
            Call Textbox_schreiben(nudMaschienen.Value, cboMaschienen.Text, True)
            nudMaschienen.Value = 1
            Call Gewicht_zusammen_rechnen()
        End If
    End Sub

    ''' <summary>
    ''' Bulk goods are entered as a tonnage. The value is multiplied by 10 and the selected item is
    ''' added that many times, one entry per 0.1 of the entered amount, so 2.5 adds 25 entries. The
    ''' log records the tonnage itself in the "to" format.
    ''' </summary>
    Private Sub bnSchüttgut_hinzufügen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnSchüttgut_hinzufügen.Click
        If cbSchüttgut.SelectedItem Is Nothing Then Exit Sub
        For i As Integer = 1 To nudSchüttgut.Value * 10
            frmBrilania.Beladung.Add(cbSchüttgut.SelectedItem)
        Next
        Call Textbox_schreiben(nudSchüttgut.Value, cbSchüttgut.Text, False)
        Call Gewicht_zusammen_rechnen()
        ' Resets to 0.1, the smallest amount that still adds an entry (0.1 × 10 = 1).
        nudSchüttgut.Value = 0.1D
    End Sub
    ''' <summary>
    ''' Enter in the counter repeats the tonnage-based add of the button, ten entries per unit
    ''' entered.
    ''' </summary>
    Private Sub nudSchüttgut_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles nudSchüttgut.KeyPress
        If e.KeyChar = Chr(13) Then
            If cbSchüttgut.SelectedItem Is Nothing Then Exit Sub
            For i As Integer = 1 To nudSchüttgut.Value * 10
                frmBrilania.Beladung.Add(cbSchüttgut.SelectedItem)
            Next
            Call Textbox_schreiben(nudSchüttgut.Value, cbSchüttgut.Text, False)
            Call Gewicht_zusammen_rechnen()
            nudSchüttgut.Value = 0.1D
        End If
    End Sub

    ''' <summary>
    ''' Same tenfold entry count as for Schüttgut: for example, 1.2 adds 12 Schotter entries and
    ''' logs "1.2 to".
    ''' </summary>
    Private Sub bnSchotter_hinzufügen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnSchotter_hinzufügen.Click
        If cbSchotter.SelectedItem Is Nothing Then Exit Sub
        For i As Integer = 1 To nudSchotter.Value * 10
            frmBrilania.Beladung.Add(cbSchotter.SelectedItem)
        Next
        Call Textbox_schreiben(nudSchotter.Value, cbSchotter.Text, False)
        Call Gewicht_zusammen_rechnen()
        nudSchotter.Value = 0.1D
    End Sub
    ''' <summary>
    ''' Enter in the counter repeats the steps of the add button and marks the key as handled.
    ''' </summary>
    Private Sub nudSchotter_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles nudSchotter.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            If cbSchotter.SelectedItem Is Nothing Then Exit Sub
            For i As Integer = 1 To nudSchotter.Value * 10
                frmBrilania.Beladung.Add(cbSchotter.SelectedItem)
            Next
            Call Textbox_schreiben(nudSchotter.Value, cbSchotter.Text, False)
            Call Gewicht_zusammen_rechnen()
            nudSchotter.Value = 0.1D
        End If
    End Sub

    ''' <summary>
    ''' Was_zum_Beladen becomes True only when the total computed by Gewicht_zusammen_rechnen is
    ''' above zero. It is set before frmBrilania.Anzeige_Beladungsoption is called.
    ''' </summary>
    Private Sub bnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnOk.Click
        If frmBrilania.Transportgutgewicht_in_to > 0 Then
            frmBrilania.Was_zum_Beladen = True
        Else
            frmBrilania.Was_zum_Beladen = False
        End If
        frmBrilania.Anzeige_Beladungsoption()
        Dim Bereits_Beladen As Boolean = False

        Me.Close()
    End Sub

    Private Sub bnNeu_Click(sender As System.Object, e As System.EventArgs) Handles bnNeu.Click
        ' Clearing goes through frmBrilania, which holds both the Beladung list and the log text.
        frmBrilania.Beladung_löschen()
        ToolStripStatusLabel1.Text = ""
        ' The display text is read back from frmBrilania after clearing, so the form shows
        ' whatever Beladung_löschen left there.
        txtBeladung.Text = frmBrilania.Beladungsanzeige
        ' Recomputing after the clear brings the totals and the weight label into line with
        ' whatever Beladung holds afterwards.
        Call Gewicht_zusammen_rechnen()
    End Sub
End Class
