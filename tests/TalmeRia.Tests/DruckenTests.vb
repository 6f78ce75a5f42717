Imports System.Drawing.Printing
Imports System.Reflection

''' <summary>
''' Checks the printed page by where its ink ends, not by what it says.
''' </summary>
Public Class DruckenTests

    ''' <summary>
    ''' Prints the train through Drucken's own document into a preview page and returns the lowest
    ''' row that holds ink.
    ''' </summary>
    Private Function Unterste_Zeile_mit_Tinte(ByVal Zug As List(Of Fahrzeug)) As Integer
        Dim Ausdruck As New Drucken
        Dim Felder = GetType(Drucken)
        ' Drucken keeps the train in a private field, so reflection hands it the list to print.
        Felder.GetField("_Der_Zug", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(Ausdruck, Zug)
        Dim Dokument As PrintDocument = Felder.GetProperty("_Ausgabeformular", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Ausdruck)
        ' PreviewPrintController renders the pages to images instead of sending them to a printer.
        Dim Vorschau As New PreviewPrintController
        Dokument.PrintController = Vorschau
        Dokument.Print()
        Dim Seite As New Bitmap(Vorschau.GetPreviewPageInfo()(0).Image)
        ' Scans from the bottom row up, every second column, for a pixel that is dark (brightness
        ' below 0.5) and not transparent.
        For y = Seite.Height - 1 To 0 Step -1
            For x = 0 To Seite.Width - 1 Step 2
                If Seite.GetPixel(x, y).GetBrightness < 0.5 AndAlso Seite.GetPixel(x, y).A > 0 Then Return y
            Next
        Next
        ' A page without any such pixel gives 0.
        Return 0
    End Function

    <Fact>
    Public Sub Druckseite_zeichnet_eine_Zeile_je_Fahrzeug()
        Im_UI_Thread(
            Sub()
                Dim Fenster = Hauptfenster()
                Datenbank_einrichten(Fenster)
                Fenster.bnTfz_eingleisen.PerformClick()
                Dim Eins = Unterste_Zeile_mit_Tinte(Fenster.Der_Zug)
                Fenster.bnWagen_ankoppeln.PerformClick()
                Fenster.bnWagen_ankoppeln.PerformClick()
                Fenster.bnWagen_ankoppeln.PerformClick()
                Dim Vier = Unterste_Zeile_mit_Tinte(Fenster.Der_Zug)
                Dim Leer = Unterste_Zeile_mit_Tinte(New List(Of Fahrzeug))
                ' Even an empty train must print something, and each further vehicle must push the
                ' lowest ink further down.
                Assert.True(Leer > 0)
                Assert.True(Eins > Leer)
                Assert.True(Vier > Eins)
            End Sub)
    End Sub
End Class
