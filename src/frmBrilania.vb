' Declares the controls and the form-wide state of a Windows Forms window as a designer-generated
' Partial class that inherits Form. The numbered controls come in sets: picture boxes pbFnn, and
' loading group boxes gbLadung_Fnn, each with a checked list box clbFnn, a label and a text box
' txtLadung_Fnn. These sit beside a main menu and six quick-start buttons, each with its own
' context menu. Apart from the two Shared paths, the constants and the Win32 imports, every field
' is per instance, so the class's methods share one set of running totals, per-vehicle arrays and
' control lists. Lists and arrays declared here without New or bounds start as Nothing and must be
' created before their first use.
Imports System.Runtime.InteropServices
Imports System.Windows.Forms


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmBrilania
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Designer-managed container for components that are not child controls.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets this class attach handlers with Handles clauses, and assigning a different
    ''' box to one of these fields moves those handlers to the new box. Across this list the pbF
    ''' numbers run 11 to 18 and 25 to 50.
    ''' </summary>
    Friend WithEvents pbF18 As System.Windows.Forms.PictureBox
    Friend WithEvents pbF31 As System.Windows.Forms.PictureBox
    Friend WithEvents pbF30 As System.Windows.Forms.PictureBox
    Friend WithEvents pbF29 As System.Windows.Forms.PictureBox
    Friend WithEvents pbF28 As System.Windows.Forms.PictureBox
    Friend WithEvents pbF27 As System.Windows.Forms.PictureBox
    Friend WithEvents pbF26 As System.Windows.Forms.PictureBox
    Friend WithEvents pbF25 As System.Windows.Forms.PictureBox
    Friend WithEvents pbF17 As System.Windows.Forms.PictureBox
    Friend WithEvents pbF16 As System.Windows.Forms.PictureBox
    Friend WithEvents pbF15 As System.Windows.Forms.PictureBox
    Friend WithEvents pbF14 As System.Windows.Forms.PictureBox
    Friend WithEvents pbF13 As System.Windows.Forms.PictureBox
    Friend WithEvents pbF12 As System.Windows.Forms.PictureBox
    Friend WithEvents pbF11 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' These eight boxes keep designer default names, so code must use these names, not a pbF
    ''' number, to reach them.
    ''' </summary>
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents pbF33 As System.Windows.Forms.PictureBox
    Friend WithEvents pbF40 As System.Windows.Forms.PictureBox
    Friend WithEvents pbF39 As System.Windows.Forms.PictureBox
    Friend WithEvents pbF38 As System.Windows.Forms.PictureBox
    Friend WithEvents pbF37 As System.Windows.Forms.PictureBox
    Friend WithEvents pbF36 As System.Windows.Forms.PictureBox
    Friend WithEvents pbF35 As System.Windows.Forms.PictureBox
    Friend WithEvents pbF34 As System.Windows.Forms.PictureBox
    Friend WithEvents pbF32 As System.Windows.Forms.PictureBox
    Friend WithEvents pbF50 As System.Windows.Forms.PictureBox
    Friend WithEvents pbF49 As System.Windows.Forms.PictureBox
    Friend WithEvents pbF41 As System.Windows.Forms.PictureBox
    Friend WithEvents pbF48 As System.Windows.Forms.PictureBox
    Friend WithEvents pbF47 As System.Windows.Forms.PictureBox
    Friend WithEvents pbF46 As System.Windows.Forms.PictureBox
    Friend WithEvents pbF45 As System.Windows.Forms.PictureBox
    Friend WithEvents pbF44 As System.Windows.Forms.PictureBox
    Friend WithEvents pbF43 As System.Windows.Forms.PictureBox
    Friend WithEvents pbF42 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each loading set is declared from F20 down to F11, and its label counts the other way:
    ''' Label37 belongs to F20 and Label28 to F11.
    ''' </summary>
    Friend WithEvents gbLadung_F20 As System.Windows.Forms.GroupBox
    Friend WithEvents clbF20 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents txtLadung_F20 As System.Windows.Forms.TextBox
    Friend WithEvents gbLadung_F19 As System.Windows.Forms.GroupBox
    Friend WithEvents clbF19 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtLadung_F19 As System.Windows.Forms.TextBox
    Friend WithEvents gbLadung_F18 As System.Windows.Forms.GroupBox
    Friend WithEvents clbF18 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtLadung_F18 As System.Windows.Forms.TextBox
    Friend WithEvents gbLadung_F17 As System.Windows.Forms.GroupBox
    Friend WithEvents clbF17 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtLadung_F17 As System.Windows.Forms.TextBox
    Friend WithEvents gbLadung_F16 As System.Windows.Forms.GroupBox
    Friend WithEvents clbF16 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtLadung_F16 As System.Windows.Forms.TextBox
    Friend WithEvents gbLadung_F15 As System.Windows.Forms.GroupBox
    Friend WithEvents clbF15 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtLadung_F15 As System.Windows.Forms.TextBox
    Friend WithEvents gbLadung_F14 As System.Windows.Forms.GroupBox
    Friend WithEvents clbF14 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txtLadung_F14 As System.Windows.Forms.TextBox
    Friend WithEvents gbLadung_F13 As System.Windows.Forms.GroupBox
    Friend WithEvents clbF13 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtLadung_F13 As System.Windows.Forms.TextBox
    Friend WithEvents gbLadung_F12 As System.Windows.Forms.GroupBox
    Friend WithEvents clbF12 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtLadung_F12 As System.Windows.Forms.TextBox
    Friend WithEvents gbLadung_F11 As System.Windows.Forms.GroupBox
    Friend WithEvents clbF11 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtLadung_F11 As System.Windows.Forms.TextBox
    Friend WithEvents gbLadung_F30 As System.Windows.Forms.GroupBox
    Friend WithEvents clbF30 As System.Windows.Forms.CheckedListBox
    Friend WithEvents txtLadung_F49 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The sets F47 down to F41 follow the same pattern, with Label84 down to Label78.
    ''' </summary>
    Friend WithEvents gbLadung_F47 As System.Windows.Forms.GroupBox
    Friend WithEvents clbF47 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents txtLadung_F47 As System.Windows.Forms.TextBox
    Friend WithEvents gbLadung_F46 As System.Windows.Forms.GroupBox
    Friend WithEvents clbF46 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents txtLadung_F46 As System.Windows.Forms.TextBox
    Friend WithEvents gbLadung_F45 As System.Windows.Forms.GroupBox
    Friend WithEvents clbF45 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents txtLadung_F45 As System.Windows.Forms.TextBox
    Friend WithEvents gbLadung_F44 As System.Windows.Forms.GroupBox
    Friend WithEvents clbF44 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents txtLadung_F44 As System.Windows.Forms.TextBox
    Friend WithEvents gbLadung_F43 As System.Windows.Forms.GroupBox
    Friend WithEvents clbF43 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents txtLadung_F43 As System.Windows.Forms.TextBox
    Friend WithEvents gbLadung_F42 As System.Windows.Forms.GroupBox
    Friend WithEvents clbF42 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents txtLadung_F42 As System.Windows.Forms.TextBox
    Friend WithEvents gbLadung_F41 As System.Windows.Forms.GroupBox
    Friend WithEvents clbF41 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents txtLadung_F41 As System.Windows.Forms.TextBox
    Friend WithEvents tsmWgnr As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' The order in which the menu items below are declared says nothing about where each one sits
    ''' in the menu tree.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FahrzeugeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LadenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpeichernToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeladungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LadenToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpeichernToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZugToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NeuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LadenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpeichernToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FahrzeugToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BearbeitenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LöschenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListeAnzeigenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EinstellungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DruckenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZugToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NeuToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeAufrufenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeladungToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NeuToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BearbeitenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Quick-start buttons bn1 to bn5; bn6 and its context menu are declared further down beside
    ''' gbSchnellstart.
    ''' </summary>
    Friend WithEvents bn5Schnellstart As System.Windows.Forms.Button
    Friend WithEvents bn4Schnellstart As System.Windows.Forms.Button
    Friend WithEvents bn3Schnellstart As System.Windows.Forms.Button
    Friend WithEvents bn2Schnellstart As System.Windows.Forms.Button
    Friend WithEvents bn1Schnellstart As System.Windows.Forms.Button
    ''' <summary>
    ''' Each quick-start button has its own strip with one item: cms1 holds Zuordnen, and cms2 to
    ''' cms6 hold ToolStripMenuItem28 to ToolStripMenuItem32. The lower-case spelling in cms4 and
    ''' cms5 makes no difference to VB, since identifiers are case-insensitive.
    ''' </summary>
    Friend WithEvents cms1Schnellstartbutton As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Zuordnen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms2Schnellstartbutton As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem28 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms3Schnellstartbutton As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem29 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms4schnellstartbutton As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms5schnellstartbutton As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem31 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents gbSchnellstart As System.Windows.Forms.GroupBox
    Friend WithEvents bn6Schnellstart As System.Windows.Forms.Button
    Friend WithEvents cms6Schnellstartbutton As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem32 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnNeuerzug As System.Windows.Forms.Button
    Friend WithEvents NachUpdatesSuchenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    '''Definitionen
    ' Variablen möglichst immer unbenannt (dim), damit, sie nur innerhalb ihrer Sub's verfügbar sind.
    ' Nur Übergreifende Variablen ausserhalb hier dimmen.
    Public Shared dateipfad_Datenbank As String
    ''' <summary>
    ''' Shared, like dateipfad_Datenbank, so one value exists for the whole program and outlives any
    ''' single instance of the form. Other code can read it as frmBrilania.Dateipfad_Zugdatei
    ''' without holding a form reference.
    ''' </summary>
    Public Shared Dateipfad_Zugdatei As String
    ''' <summary>
    ''' An array declared without bounds, so it is Nothing until assigned or ReDim'd, and indexing
    ''' it before then throws NullReferenceException.
    ''' </summary>
    Public Schnellstartpfad() As String
    ''' <summary>
    ''' A Nothing value makes If Tfz Then take the same branch as False, so the uninitialised state
    ''' can only be told apart through HasValue or Is Nothing.
    ''' </summary>
    Public Tfz As Nullable(Of Boolean) 'uninitialisert = Nothing, True = Tfz ist aktuell eingleisent, False = Kein Tfz eingleisst ist aktuell
    Public warten_fertig As Boolean
    Public Daten_ins_TPN As Boolean
    ''' <summary>
    ''' Dim at class level makes this field Private, like the fields declared with Private below.
    ''' </summary>
    Dim Anzuzeigendes_Fahrzeug As Integer
    Dim Zuglänge As Integer
    'Liste für Transportgut anlegen. Bei Änderungen in Listenfenstern werden damit alle Informationen übergeben.
    Public Transportgut_Liste As List(Of Transportgut)

    ''' <summary>
    ''' Decimal keeps sums of vehicle values exact in base ten, so 22.5 plus 18.3 gives exactly
    ''' 40.8, with no binary rounding drift as more vehicles are added.
    ''' </summary>
    Private GesamtGewicht As Decimal 'Gesamtgewicht des Zuges (Leer+Beladung)
    Private GesamtLeergewicht As Decimal
    Private GesamtBremsgewicht As Decimal
    Private GesamtGewicht_ohne_Tfz As Decimal
    Private GesamtLänge As Decimal 'Gesammtlänge des Zuges
    Private GesamtLänge_ohne_Tfz As Decimal
    Private GesamtAchsen As Integer 'Gesamtanzahl der Achsen im Zug
    ''' <summary>
    ''' Declared with no As clause, so its type is Object. Arithmetic on it is late-bound, and an
    ''' Integer stored in it is boxed, unlike GesamtAchsen above.
    ''' </summary>
    Private GesamtAchsen_ohne_Tfz
    ''' <summary>
    ''' Integer, so a Decimal assigned here is rounded half to even: 85.5 becomes 86, and 84.5
    ''' becomes 84.
    ''' </summary>
    Private GesamtBrilaNia As Integer 'Summe der Bremshundertstel
    Private tfz_bereits_gewählt As Boolean
    Private Zähler As Integer 'Dient Schleifenabbruch
    ''' <summary>
    ''' Gewicht, Länge, Bremsgewicht and Achsen are unsized arrays that are Nothing until allocated
    ''' by ReDim or assignment.
    ''' </summary>
    Private Gewicht() As Decimal 'Gewicht des Anzuhängenden Fahrzeuges
    Private Länge() As Decimal 'Länge des Fahrzeuges
    Private Bremsgewicht() As Decimal 'Bremsegewicht des Fahrzeuges
    Private Achsen() As Integer 'Anzahl der Achsen des Anzuhängenden Fahrzeuges
    Private Tfzlänge As Decimal
    Private TfzGewicht As Decimal
    Private Tfzachsen As Integer
    Private Fahrzeug As String
    Private wagenladung As Decimal
    Private Gesamtkraft As Decimal
    ''' <summary>
    ''' Decimal, unlike the Integer total GesamtBrilaNia, so a value carried from here into that
    ''' total loses its fraction by the rounding described there.
    ''' </summary>
    Private Bremshundertstel As Decimal
    Private V_max As Integer
    Private Streckenklasse As String

    Public Streckenneigung As Integer 'Neigungsbedingte Geschwindigkeitsreduzierung
    Private Größenfaktor As Decimal
    ''' <summary>
    ''' Single, unlike the Decimal totals. 22.5 / 4 = 5.625 is stored exactly, but 20 / 3 keeps only
    ''' about seven significant digits, and mixing this field with a Decimal needs an explicit
    ''' conversion.
    ''' </summary>
    Private Gewicht_pro_Achse As Single
    Private Gewicht_pro_Meter As Single
    Private Zug_gespeichert As Boolean 'Zug_gespeichert wird zurückgesetzt wenn eine Änderung stattfindet.
    Private Strip As Integer
    ''' <summary>
    ''' Declared without New, so calling Add on it throws NullReferenceException until a List(Of
    ''' Fahrzeug) has been created and assigned.
    ''' </summary>
    Public Der_Zug As List(Of Fahrzeug) 'Liste für alle Fahrzeuge die an den Zug drangehangen werden
    ''' <summary>
    ''' These Liste_ fields can hold the numbered per-slot controls declared above, so a slot can be
    ''' reached by an index instead of by field name. Like Der_Zug, each one is Nothing until a list
    ''' is created.
    ''' </summary>
    Public Liste_Checkedlistboxen_der_Beladungsoptionen As List(Of CheckedListBox)
    Private Liste_Groupboxen_der_Beladungsoptionen As List(Of GroupBox)
    Private Liste_Textboxen_Beladungsgewicht As List(Of TextBox)
    Public Liste_Pictureboxen_Fahrzeugbilder As List(Of PictureBox)
    Private Liste_Label_Fahrzeugnamen As List(Of Label)

    'Neue Gruppenboxen für bremsbare Fahrzeuge:
    Private Liste_Groupbox_Bremse As List(Of GroupBox)
    ''' <summary>
    ''' The full and empty brake labels are kept in separate lists, so a label for one vehicle sits
    ''' at the same position in both lists only if they are filled in the same order.
    ''' </summary>
    Private Liste_Label_Bremse_voll As List(Of Label)
    Private Liste_Label_Bremse_leer As List(Of Label)
    'Schnellstart
    Private Liste_Schnellstartbutton As List(Of Button)

    Public Koordinaten As Klasse_Mauskoordinaten

    ' Fahrzeuge von Hand beladen
    ' Definiert was von Hand beladen wurde und was von der Liste gewählt wurde
    ' true : manuel
    ' false: list
    Public von_Hand_beladen() As Boolean

    'Für Einbeziehung von Steigung in die Berechnung
    Public ps_Reduktion


    ' Lademöglichkeit Wagen (Maximaler Wert)
    ' Kontextbeladung
    Private kontexbeladung() As Boolean

    'Löschen/Raus Schalter für die Beladungsanimation
    Private raus As Boolean
    ''' <summary>
    ''' Both switches start False until set.
    ''' </summary>
    Private löschen As Boolean

    'Konstanten damit div32 VB DLL zum Mauscursor funktioniert
    Public Const MOUSEEVENTF_LEFTDOWN As Integer = &H2
    ''' <summary>
    ''' Win32 mouse_event flag bits come as a DOWN bit and an UP bit for each button. A left click
    ''' is a call with &amp;H2 followed by a call with &amp;H4, or a single call with &amp;H2 Or
    ''' &amp;H4 = &amp;H6.
    ''' </summary>
    Public Const MOUSEEVENTF_LEFTUP As Integer = &H4
    Public Const MOUSEEVENTF_MIDDLEDOWN As Integer = &H20
    Public Const MOUSEEVENTF_MIDDLEUP As Integer = &H40
    Public Const MOUSEEVENTF_RIGHTDOWN As Integer = &H8
    Public Const MOUSEEVENTF_RIGHTUP As Integer = &H10
    ''' <summary>
    ''' Takes screen coordinates, not client coordinates of this form, so a point inside a control
    ''' has to go through PointToScreen first.
    ''' </summary>
    <DllImport("User32.dll", EntryPoint:="SetCursorPos", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Public Shared Function SetCursorPos(ByVal X As Integer, ByVal Y As Integer) As Long
    End Function


    ''' <summary>
    ''' ByRef lets the call fill the caller's Point in place. Its two Integer fields match the
    ''' layout of the Win32 POINT structure, and the values come back in screen coordinates.
    ''' </summary>
    <DllImport("User32.dll", EntryPoint:="GetCursorPos", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Public Shared Function GetCursorPos(ByRef lpPoint As Point) As Long
    End Function


    ''' <summary>
    ''' Without a move flag in dwFlags, the event acts at the cursor's current position and dx and
    ''' dy are ignored. To click at a chosen spot, call SetCursorPos first and then send the button
    ''' bits; dwExtraInfo can be IntPtr.Zero.
    ''' </summary>
    <DllImport("user32", EntryPoint:="mouse_event", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Sub mouse_event(ByVal dwFlags As Integer, ByVal dx As Integer, ByVal dy As Integer, ByVal cButtons As Integer, ByVal dwExtraInfo As IntPtr)
    End Sub



    'Transportgut benötigt Variablen die auch in anderen Bereichen verwendet weerden müssen und deshalb hier vorab definiert werden:
    Private Schüttgutwagen_anzahl As Decimal 'EInheit: Stück
    ''' <summary>
    ''' These counts are Decimal even though their unit is pieces, so a value such as 2.5 stays
    ''' fractional until it is converted, and conversion to Integer rounds half to even.
    ''' </summary>
    Private Schienenwagen_anzahl As Decimal 'EInheit: Stück
    Private Schwellenwagen_anzahl As Decimal 'EInheit: Stück
    Private Großteilewagen_anzahl As Decimal 'EInheit: Stück
    Private Maschienenwagen_anzahl As Decimal 'EInheit: Stück
    Private Schotterwagen_anzahl As Decimal 'EInheit: Stück

    ''' <summary>
    ''' Same element type as Transportgut_Liste, and just as that list is, it stays Nothing until a
    ''' List is created.
    ''' </summary>
    Public Beladung As List(Of Transportgut)
    Public Beladungsanzeige As String
    Private hinzufügen As Boolean

    ''' <summary>
    ''' These per-kind weights are Public Decimal fields that start at 0, so other forms can read
    ''' and overwrite them directly.
    ''' </summary>
    Public Transportgutgewicht_in_to As Decimal
    Public Schwellengew_in_to As Decimal
    Public Großteilegew_in_to As Decimal
    Public Schienengew_in_to As Decimal
    Public Schüttgut_gew_in_to As Decimal
    Public Schotter_gew_in_to As Decimal
    Public Maschienengew_in_to As Decimal

    'Gesamtgewicht_Transportgut_in_to = Wagen_mit_Maschienen_beladen * Ladung_Gewicht_pro_Wagen_Maschienen ...
    Private Gesamtgewicht_Transportgut_in_to As Decimal()
    ''' <summary>
    ''' Following the formula above, an entry of 3 in Wagen_mit_Maschienen_beladen and 25.5 here
    ''' gives 76.5 for the matching entry of Gesamtgewicht_Transportgut_in_to.
    ''' </summary>
    Private Ladung_Gewicht_pro_Wagen_Maschienen As Decimal
    Private Ladung_Gewicht_pro_Wagen_Schienen As Decimal
    Private Ladung_Gewicht_pro_Wagen_Schwellen As Decimal
    Private Ladung_Gewicht_pro_Wagen_Großteile As Decimal
    Private Ladung_Gewicht_pro_Wagen_Schüttgut As Decimal
    Private Ladung_Gewicht_pro_Wagen_Schotter As Decimal

    ''' <summary>
    ''' Unsized Decimal arrays that are Nothing until allocated, so the product in the formula above
    ''' can only be formed after this array and Gesamtgewicht_Transportgut_in_to both exist.
    ''' </summary>
    Private Wagen_mit_Maschienen_beladen As Decimal()
    Private Wagen_mit_Schienen_beladen As Decimal()
    Private Wagen_mit_Schwellen_beladen As Decimal()
    Private Wagen_mit_Schüttgut_beladen As Decimal()
    Private Wagen_mit_Großteile_beladen As Decimal()
    Private Wagen_mit_Schotter_beladen As Decimal()

    ''' <summary>
    ''' A separate List(Of Fahrzeug) from Der_Zug, and also Nothing until a list is assigned.
    ''' </summary>
    Private liste_Wagenarten As List(Of Fahrzeug)
    Private Anzeige_String As String

    ''' <summary>
    ''' An Integer like Anzuzeigendes_Fahrzeug that holds 0 until it is first assigned.
    ''' </summary>
    Private TempFahrzeug As Integer

End Class
