''' <summary>
''' Ein Transportgut der Datenbank; Maße in m, Gewicht in t.
''' </summary>
Public Class Transportgut
    Public Property Name As String
    Public Property Art As String
    Public Property Breite As Decimal
    Public Property Höhe As Decimal
    Public Property Länge As Decimal
    Public Property Gewicht As Decimal
End Class
