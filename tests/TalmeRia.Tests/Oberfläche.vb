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
        Ablauf.Start()
        Ablauf.Join()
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
    Friend Function Meldung_bei(ByVal Aktion As Action) As String
        Dim Gelesen As String = ""
        Dim Uhr As New Windows.Forms.Timer With {.Interval = 200}
        AddHandler Uhr.Tick, Sub()
                                 For Each Formular As Form In Application.OpenForms.Cast(Of Form).ToList
                                     If Formular.Modal Then
                                         Gelesen = String.Join(" ", Formular.Controls.Cast(Of Control).Select(Function(c) c.Text)) & " " & Formular.Text
                                         Formular.Close()
                                     End If
                                 Next
                             End Sub
        Uhr.Start()
        Aktion()
        Uhr.Stop()
        Return Gelesen
    End Function
End Module
