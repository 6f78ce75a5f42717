''' <summary>
''' Records a screen point. The form stays on top, and pressing F1 reads the current mouse cursor
''' position through the Windows GetCursorPos call and stores it in the saved application settings.
''' The form also declares mouse button flags and calls for moving the cursor and simulating clicks.
''' Its close button restores the main and settings windows to normal size, then disposes the
''' picker.
''' </summary>
Public Class frmKoordinaten_auswahl

    ' Deklaration einer API-Funktion
    Public Const MOUSEEVENTF_LEFTDOWN As Integer = &H2 ' Linke Maustaste gedrückt
    Public Const MOUSEEVENTF_LEFTUP As Integer = &H4 ' Linke Maustaste losgelassen
    Public Const MOUSEEVENTF_MIDDLEDOWN As Integer = &H20 ' Mittlere Maustaste gedrückt
    Public Const MOUSEEVENTF_MIDDLEUP As Integer = &H40 ' Mittlere Maustaste losgelassen
    Public Const MOUSEEVENTF_RIGHTDOWN As Integer = &H8 ' Rechte Maustaste gedrückt
    Public Const MOUSEEVENTF_RIGHTUP As Integer = &H10 ' Rechte Maustaste losgelassen
    Public Declare Auto Function SetCursorPos Lib "User32.dll" (ByVal X As Integer, ByVal Y As Integer) As Long
    Public Declare Auto Function GetCursorPos Lib "User32.dll" (ByRef lpPoint As Point) As Long
    Public Declare Sub mouse_event Lib "user32" (ByVal dwFlags As Long, ByVal dx As Long, ByVal dy As Long, ByVal cButtons As Long, ByVal dwExtraInfo As Long)

    Private Sub frmKoordinaten_auswahl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' TopMost keeps this window above the others while the mouse is moved to the target point.
        Me.TopMost = True
        txtBeschreibung.Focus()


        lblKoordinaten.Text = ""

    End Sub

    Private Sub bnSchließen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnSchließen.Click
        ' Both forms are reached through their default instances.
        frmBrilania.WindowState = FormWindowState.Normal
        frmEinstellung.WindowState = FormWindowState.Normal
        Me.Dispose()
    End Sub

    Private Sub frmKoordinaten_auswahl_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyData = Keys.F1 Then

            With My.Settings
                ' Passing a settings property ByRef makes VB copy it to a temporary, let
                ' GetCursorPos fill in the screen coordinates, and then assign the result back, so
                ' Save persists the new point.
                GetCursorPos(.Mauskoordinaten)
                My.Settings.Save()
                MsgBox("OK!")
            End With

        End If
    End Sub
End Class
