''' <summary>
''' Die in frmKoordinaten_auswahl gespeicherte Bildschirmposition des Eingabefeldes im TPN.
''' </summary>
Public Class Klasse_Mauskoordinaten
    Public Property X As Integer
    Public Property Y As Integer

    Public Sub New()
        X = My.Settings.Mauskoordinaten.X
        Y = My.Settings.Mauskoordinaten.Y
    End Sub
End Class
