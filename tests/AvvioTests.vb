<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class AvvioTests

    <Fact>
    Public Sub LaPartenzaChiudeLoSplashEAttendeUnFileDati()
        Using F As New JalbeBex.Form1
            ' Before Show no FormGhost may be open; after Show, with no data file opened yet, the
            ' tabs stay hidden and every save, modify and generate command is disabled in both
            ' buttons and menu, while the status bar asks for a .bro file.
            Assert.Empty(Application.OpenForms.OfType(Of JalbeBex.FormGhost)())
            F.Show()
            Assert.False(F.TabControl1.Visible)
            Assert.False(F.ButtonSave.Enabled OrElse F.ButtonModify.Enabled OrElse F.ButtonGenera.Enabled)
            Assert.False(F.MenuSalv.Enabled OrElse F.MenuModi.Enabled OrElse F.MenuItem7.Enabled)
            Assert.Equal("Apri un file dati brocce (.bro)", F.StatusBarPanel1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub InfoSiChiudeColSuoBottoneEAiutoRisponde()
        Using F As New JalbeBex.Form1, R As New Risposte
            Dim Visto As Form = Nothing
            ' Risposte hands each modal form it finds to Rispondi, so keeping the form lets the
            ' test check that Info opened Form2 and that its Button1 closed it.
            R.Rispondi = Sub(Finestra)
                             Visto = Finestra
                             CType(Finestra, JalbeBex.Form2).Button1.PerformClick()
                         End Sub
            F.MenuInfo.PerformClick()
            Assert.IsType(Of JalbeBex.Form2)(Visto)
            Assert.True(Visto.IsDisposed OrElse Not Visto.Visible)
            F.MenuAiuto.PerformClick()
            ' Aiuto raises exactly one message box, which Risposte records and closes.
            Assert.StartsWith("Spiacente, funzione di help", Assert.Single(R.Messaggi))
        End Using
    End Sub
End Class
