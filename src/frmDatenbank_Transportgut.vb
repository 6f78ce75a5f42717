''' <summary>
''' Collects a cargo item's name, kind and four numeric measurements, checks them, and appends a new
''' Transportgut to the shared list on frmBrilania. Name and kind are checked first and stop the add
''' when empty. The four number boxes go through one helper, both when each box is left and when Add
''' is clicked, and that helper marks bad entries on a single shared ErrorProvider. Closing the form
''' makes frmBeladungsassistent refill its combo boxes.
''' </summary>
Public Class frmDatenbank_Transportgut
    Dim Fehler As New ErrorProvider

    Private Sub bnHinzufügen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnHinzufügen.Click
        If txtName.Text = "" Then 'kontrolle
            Fehler.SetError(txtName, "Bitte Namen angeben")
            txtName.Focus()
            Return
        End If

        ' The name mark is cleared only after the name passes, so an earlier error disappears on
        ' the next valid attempt.
        Fehler.SetError(txtName, "")

        If cbArt.Text = "" Then 'kontrolle
            Fehler.SetError(cbArt, "Bitte eine Art Auswählen")
            cbArt.Focus()
            Return
        End If

        Fehler.SetError(cbArt, "")

        'Kontrolle der Fehler
        Fehler_überprüfung(txtBreite)
        Fehler_überprüfung(txtHöhe)
        Fehler_überprüfung(txtGewicht)
        Fehler_überprüfung(txtLänge)

        ' The helper only marks errors and returns nothing, so all four boxes are tested again
        ' here. All four are marked before any non-number stops the add.
        If Not (IsNumeric(txtBreite.Text) AndAlso IsNumeric(txtHöhe.Text) AndAlso IsNumeric(txtGewicht.Text) AndAlso IsNumeric(txtLänge.Text)) Then
            Return
        End If

        'Element hinzufügen

        Dim Element As New Transportgut
        Element.Breite = txtBreite.Text
        Element.Gewicht = txtGewicht.Text
        Element.Höhe = txtHöhe.Text
        Element.Name = txtName.Text
        Element.Art = cbArt.Text
        Element.Länge = txtLänge.Text

        frmBrilania.Transportgut_Liste.Add(Element)
        ' Count is read after Add, so the label already includes the new item.
        ToolStripStatusLabel1.Text = String.Format("Datenbank enthält {0} Objekte", frmBrilania.Transportgut_Liste.Count)

    End Sub

    Private Sub frmDatenbank_Transportgut_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ToolStripStatusLabel1.Text = ""

        Fehler.BlinkStyle = ErrorBlinkStyle.AlwaysBlink
    End Sub
    Private Sub frmDatenbank_Transportgut_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        frmBeladungsassistent.comboboxen_füllen()
    End Sub

    
    Private Sub bnListe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnListe.Click
        Using Liste As New frmListe_Transportgut
            Liste.ShowDialog()
        End Using
    End Sub

    Private Sub bnAbbrechen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnAbbrechen.Click
        Me.Close()
    End Sub

    Private Sub Fehler_überprüfung(ByVal Steuerelement As TextBox)
        ' An empty box becomes 0, so a blank measurement counts as zero rather than an error. For
        ' example, a blank Gewicht becomes "0" and passes IsNumeric.
        If Steuerelement.Text = "" Then Steuerelement.Text = 0

        If IsNumeric(Steuerelement.Text) Then
            Fehler.SetError(Steuerelement, "")
        Else
            Fehler.SetError(Steuerelement, " Bitte eine Zahl eingeben")
            Steuerelement.Focus()
            Steuerelement.SelectAll()
        End If
    End Sub

    Private Sub txtHöhe_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHöhe.Leave, txtBreite.Leave, txtLänge.Leave, txtGewicht.Leave
        ' Sender goes in as a TextBox, since this handler is wired only to the four measurement
        ' boxes.
        Fehler_überprüfung(sender)
    End Sub

    Private Sub cbArt_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbArt.SelectedIndexChanged

    End Sub

End Class
