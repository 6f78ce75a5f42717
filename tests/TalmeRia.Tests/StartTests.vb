''' <summary>
''' Starts the real application object on the UI thread and checks that it brings up the main window
''' with a splash screen. A timer polls the open forms while Run blocks, keeps the first visible
''' main window and closes it, and the assertions then read the state that window had.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub Anwendung_startet_mit_Splashscreen_und_Hauptfenster()
        Im_UI_Thread(
            Sub()
                Dim Anwendung As New TalmeRia.My.MyApplication
                Dim Gesehen As frmBrilania = Nothing
                Dim Uhr As New Windows.Forms.Timer With {.Interval = 100}
                ' Every 100 ms the timer scans OpenForms while Run blocks; it keeps the first
                ' visible frmBrilania, stops itself and closes that form.
                AddHandler Uhr.Tick, Sub()
                                         For Each Formular As Form In Anwendung.OpenForms
                                             If TypeOf Formular Is frmBrilania AndAlso Formular.Visible Then
                                                 Gesehen = Formular
                                                 Uhr.Stop()
                                                 Formular.Close()
                                                 Exit For
                                             End If
                                         Next
                                     End Sub
                Uhr.Start()
                Anwendung.Run(New String() {})

                Assert.NotNull(Gesehen)
                ' The splash screen is made by invoking the protected OnCreateSplashScreen through
                ' reflection, after Run has returned.
                GetType(ApplicationServices.WindowsFormsApplicationBase).GetMethod("OnCreateSplashScreen", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Anwendung, Nothing)
                Assert.IsType(Of SplashScreen1)(Anwendung.SplashScreen)
                Assert.Equal("Trassenguide", Gesehen.Text)
                Assert.Equal(50, Gesehen.Liste_Pictureboxen_Fahrzeugbilder.Count)
                Assert.Empty(Gesehen.Der_Zug)
            End Sub)
    End Sub
End Class
