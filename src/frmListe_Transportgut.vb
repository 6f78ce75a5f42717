''' <summary>
''' Binds frmBrilania's Transportgut_Liste to a grid, clearing DataSource first so each load
''' rebinds.
''' </summary>
Public Class frmListe_Transportgut

    Private Sub frmListe_Transportgut_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dgvTransportgut.DataSource = Nothing
        dgvTransportgut.DataSource = frmBrilania.Transportgut_Liste
    End Sub
End Class
