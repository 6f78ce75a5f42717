''' <summary>
''' Checks that the TPN button follows its setting: it is shown when the setting is on at creation,
''' and hidden after the settings form closes with the box cleared.
''' </summary>
Public Class TPNTests

    <Fact>
    Public Sub TPN_Button_folgt_der_Einstellung()
        Im_UI_Thread(
            Sub()
                TalmeRia.My.Settings.Daten_ins_TPN_anzeigen = True
                Dim Fenster = Hauptfenster()
                Assert.True(Fenster.bnTPN_übernahme.Visible)

                Formulare.frmEinstellung.Show()
                Formulare.frmEinstellung.cbDaten_ins_TPN.Checked = False
                Formulare.frmEinstellung.Close()
                ' Settings are reset before the asserts, so only the window's own field and button
                ' are checked.
                TalmeRia.My.Settings.Reset()
                Assert.False(Fenster.Daten_ins_TPN)
                Assert.False(Fenster.bnTPN_übernahme.Visible)
            End Sub)
    End Sub
End Class
