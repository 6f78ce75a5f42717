''' <summary>
''' Ein Fahrzeug der Datenbank (Tfz, Wagen oder Baumaschiene) und, als Kopie, ein Fahrzeug im Zug
''' mit eigener Beladung und Bremsstellung.
''' </summary>
Public Class Fahrzeug
    Public Property Name As String
    Public Property Art As String 'Tfz, Wagen oder Baumaschiene
    Public Property Masse As Decimal 'Leergewicht in t
    Public Property MaxMasse As Decimal 'maximale Beladung in t
    Public Property LüP As Decimal 'Länge über Puffer in m
    Public Property Vmax As Integer 'km/h
    Public Property Achsen As Integer
    Public Property Streckenklasse As String
    Public Property BrLeer As Decimal 'Bremsgewicht in Stellung leer (t)
    Public Property BrVoll As Decimal 'Bremsgewicht in Stellung voll (t)
    Public Property BrilaNia As Decimal 'Bremshundertstel von Tfz und Baumaschienen
    Public Property Ps As Integer
    Public Property Kupplung As String
    Public Property Bild As Bitmap
    Public Property Bildpfad As String
    Public Property LadungsArt As New List(Of String)
    Public Property BZA As Boolean
    Public Property Bilddaten_vorhanden As Boolean
    Public Property Bremsstellungleer As Boolean
    Public Property Beladungsgewicht As Decimal
    Public Property Zuglok As Boolean

    ''' <summary>
    ''' Der Zug hält eigene Kopien, damit dasselbe Datenbankfahrzeug mehrmals mit eigener Beladung
    ''' und Bremsstellung angekoppelt werden kann.
    ''' </summary>
    Public Function Kopie() As Fahrzeug
        Return CType(MemberwiseClone(), Fahrzeug)
    End Function
End Class
