Imports System.Xml.Linq
Public Class frmFahrzeugÜbersicht
    Dim datensatz As New DataSet
    Dim daten As New XDocument

    Private Sub frmFahrzeugÜbersicht_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Binds the grid straight to frmBrilania.Fahrzeugliste instead of FahrzeugBindingSource; the
        ' designer columns still match by DataPropertyName.
        dbFahrzeugTabelle.DataSource = Nothing
        dbFahrzeugTabelle.DataSource = frmBrilania.Fahrzeugliste
    End Sub

    Private Sub Schließen_Click(sender As Object, e As EventArgs) Handles Schließen.Click
        Me.Close()
    End Sub

    Private Sub cmd_nach_Art_Click(sender As Object, e As EventArgs) Handles cmd_nach_Art.Click
        dbFahrzeugTabelle.DataSource = (From fz In frmBrilania.Fahrzeugliste Order By fz.Art Select fz).ToList
    End Sub
End Class
