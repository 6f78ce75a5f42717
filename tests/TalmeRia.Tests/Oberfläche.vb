Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test body on its own STA thread, so each test gets fresh default instances of the
''' program's forms (My.Forms keeps one set per thread), and closes the forms afterwards.
''' </summary>
Friend Module Oberfläche

    Friend ReadOnly Property Formulare As TalmeRia.My.MyProject.MyForms
        Get
            Return TalmeRia.My.MyProject.Forms
        End Get
    End Property

    Friend Sub Im_UI_Thread(ByVal Aktion As Action)
        Dim Fehler As ExceptionDispatchInfo = Nothing
        Dim Ablauf As New Thread(Sub()
                                     Try
                                         Aktion()
                                     Catch ex As Exception
                                         Fehler = ExceptionDispatchInfo.Capture(ex)
                                     Finally
                                         For Each Formular As Form In Application.OpenForms.Cast(Of Form).ToList
                                             Formular.Dispose()
                                         Next
                                     End Try
                                 End Sub)
        Ablauf.SetApartmentState(ApartmentState.STA)
        Ablauf.IsBackground = True
        Ablauf.Start()
        'A body caught in a modal loop (a menu or dialog nobody closes) fails instead of hanging the run.
        If Not Ablauf.Join(TimeSpan.FromSeconds(30)) Then Throw New TimeoutException("The test's window thread did not return.")
        If Fehler IsNot Nothing Then Fehler.Throw()
    End Sub

    ''' <summary>
    ''' The main window, shown so that its Load handler has run.
    ''' </summary>
    Friend Function Hauptfenster() As frmBrilania
        Dim Fenster As frmBrilania = Formulare.frmBrilania
        Fenster.Show()
        Application.DoEvents()
        Return Fenster
    End Function

    ''' <summary>
    ''' Runs an action that opens a modal message box, closes that box when it shows, and returns
    ''' the texts it displayed ("" when none opened).
    ''' </summary>
    Friend Function Meldung_bei(ByVal Aktion As Action, Optional ByVal Knopf As String = "") As String
        Dim Gelesen As String = ""
        Dim Uhr As New Windows.Forms.Timer With {.Interval = 200}
        AddHandler Uhr.Tick, Sub()
                                 For Each Formular As Form In Application.OpenForms.Cast(Of Form).ToList
                                     If Formular.Modal Then
                                         Gelesen = String.Join(" ", Formular.Controls.Cast(Of Control).Select(Function(c) c.Text)) & " " & Formular.Text
                                         Dim Gewählt = Formular.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text.Replace("&", "") = Knopf)
                                         If Gewählt IsNot Nothing Then Gewählt.PerformClick() Else Formular.Close()
                                     End If
                                 Next
                             End Sub
        Uhr.Start()
        Aktion()
        Uhr.Stop()
        Return Gelesen
    End Function
End Module

''' <summary>
''' Vehicles and helpers that several tests share.
''' </summary>
Friend Module Testdaten

    Friend Function Neues_Fahrzeug(ByVal Name As String, ByVal Art As String, Optional ByVal Masse As Decimal = 20,
                                   Optional ByVal BrVoll As Decimal = 0, Optional ByVal BrLeer As Decimal = 0) As Fahrzeug
        Return New Fahrzeug With {.Name = Name, .Art = Art, .Masse = Masse, .BrVoll = BrVoll, .BrLeer = BrLeer,
                                  .LadungsArt = New List(Of String), .Streckenklasse = "A1", .Kupplung = "DB", .Vmax = 100, .Bild = New Bitmap(40, 20)}
    End Function

    ''' <summary>
    ''' A database of one Tfz, one Wagen and one Baumaschiene, in the main window's combo boxes.
    ''' </summary>
    Friend Sub Datenbank_einrichten(ByVal Fenster As frmBrilania)
        Dim Lok = Neues_Fahrzeug("V100", "Tfz", 80, 60)
        With Lok : .LüP = 14 : .Achsen = 4 : .Ps = 1000 : .Vmax = 100 : .Streckenklasse = "C2" : End With
        Dim Wagen = Neues_Fahrzeug("Res", "Wagen", 25, 40, 20)
        With Wagen : .LüP = 20 : .Achsen = 4 : .MaxMasse = 50 : .Vmax = 120 : .Streckenklasse = "D4" : .LadungsArt.Add("Schienen") : End With
        Dim Maschine = Neues_Fahrzeug("Stopfer", "Baumaschiene", 60, 0)
        With Maschine : .LüP = 30 : .Achsen = 4 : .BrilaNia = 50 : .Vmax = 80 : .Streckenklasse = "B1" : .BZA = True : End With
        Fenster.Fahrzeugliste = New List(Of Fahrzeug) From {Lok, Wagen, Maschine}
        Formulare.frmFahrzeug_Stamdaten.Cboboxenfuellen()
    End Sub

    ''' <summary>
    ''' Raises a control's Click as a mouse click on it does.
    ''' </summary>
    Friend Sub Klicken(ByVal Steuerelement As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Steuerelement, {EventArgs.Empty})
    End Sub

    Friend Function Temporäre_Datei(ByVal Endung As String) As String
        Return IO.Path.Combine(IO.Path.GetTempPath, Guid.NewGuid.ToString & Endung)
    End Function
End Module
