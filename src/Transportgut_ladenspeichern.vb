' Reads and writes lists of Transportgut as XML .txml files, with the path chosen through file
' dialogs. Laden and Speichern each get a path from their dialog helper. After a file is picked,
' each helper asks whether it should load at startup and records the answer in the
' Datenbank_Transportgut setting. Load errors are swallowed and give an empty list.
Imports System.Xml.Serialization
Imports System.IO
Public Class Transportgut_ladenspeichern

    Public Function Laden(Optional ByVal DateiPfad As String = "Nichts")

        Dim LadePfad As String
        ' The "Nichts" default means the user picks the file in the open dialog; any other value
        ' is used as the path.
        If DateiPfad = "Nichts" Then
            LadePfad = ladepfad_festlegen()
        Else
            LadePfad = DateiPfad
        End If

        Dim Transportliste As New List(Of Transportgut)
        Dim Transportserializer As New XmlSerializer(GetType(List(Of Transportgut)))

        ' A cancelled dialog leaves LadePfad as Nothing, so the reader throws. That, a missing
        ' file or malformed XML is caught here, and the empty list created above is returned.
        Try
            Using TransportListeFile As New StreamReader(LadePfad)

                Transportliste = CType(Transportserializer.Deserialize(TransportListeFile), List(Of Transportgut))

            End Using
        Catch ex As SystemException

        End Try

        Return Transportliste

    End Function


    Public Function Speichern(ByVal Transportliste As List(Of Transportgut))
        Dim Speicherpfad As String = CStr(Speicherpfad_festlegen())
        ' A cancelled dialog writes nothing. The function returns Nothing in every case.
        If String.IsNullOrEmpty(Speicherpfad) Then Return Nothing

        Dim Transportserializer As New XmlSerializer(GetType(List(Of Transportgut)))

        Using TransportListeFile As New StreamWriter(Speicherpfad)
            Transportserializer.Serialize(TransportListeFile, Transportliste)
        End Using

        Return Nothing
    End Function

    Private Function ladepfad_festlegen()
        Dim LadeFenster As New OpenFileDialog()
        LadeFenster.Filter = "Transportgutdatensatz *.txml |*.txml"

        If LadeFenster.ShowDialog() = DialogResult.OK Then
            Abfrage_laden_beim_öffnen(LadeFenster.FileName)
            Return LadeFenster.FileName
        End If
        Return Nothing
    End Function

    Private Function Speicherpfad_festlegen()

        Dim Speicherort As New SaveFileDialog()

        Speicherort.Filter = "Transportdatensatz *.txml |*.txml"

        If Speicherort.ShowDialog() = DialogResult.OK Then
            Abfrage_laden_beim_öffnen(Speicherort.FileName)

            Return Speicherort.FileName

        End If
        Return Nothing
    End Function

    Private Sub Abfrage_laden_beim_öffnen(ByVal Transportgutpfad As String)

        ' The cast holds because DialogResult and MsgBoxResult share values for Yes, No and
        ' Cancel. No keeps the stored path; Cancel clears it.
        Dim antwort As MsgBoxResult = CType(MessageBox.Show("Diese Datenbank beim Starten des Programms automatisch laden ?", "Datenbank laden ?", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1, CType(0, MessageBoxOptions), True), MsgBoxResult)


        If antwort = MsgBoxResult.Yes Then
            My.Settings.Datenbank_Transportgut = Transportgutpfad

        ElseIf antwort = MsgBoxResult.No Then

        ElseIf antwort = MsgBoxResult.Cancel Then
            My.Settings.Datenbank_Transportgut = ""
        End If

    End Sub

End Class
