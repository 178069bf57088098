Imports JalbeBex.Module1

Public Class DatiTests

    <Fact>
    Public Sub ApriMostraIlCampioneBloccato()
        ' FormConCampione opens Dati.bro in a fresh temporary folder, so each test starts from the
        ' same sample and the same Module1 settings.
        Using F = FormConCampione()
            Assert.True(F.TabControl1.Visible)
            Assert.Equal("Dati.bro", F.StatusBarPanel2.Text)
            Assert.Equal({"1200", "40", "30", "70", "1"}, {F.TextBox49.Text, F.TextBoxd.Text, F.TextBox1.Text, F.TextBox24.Text, F.TextBox7.Text})
            Assert.Equal({1, 1, 1, 2, 1, 1}, {F.TipoCoduloAnt, F.TipoConoImbocco, F.TipoGuidaAnt, F.TipoDentatura, F.TipoGuidaPos, F.TipoCoduloPos})
            Assert.Equal("Øint", F.Label32.Text)
            Assert.Equal({"Dato 11", "0.5"}, {F.Label94.Text, F.TextBox83.Text})
            ' Opening the data file also loads the settings that Form4 edits, so these values come
            ' from the sample.
            Assert.Equal({"E:\", "notepad.exe"}, {NomeDrivePCMCIA, NomeVisualEsterno})
            Assert.True(AbVisualInterno)
            Assert.Equal(Color.Green, F.Label10.ForeColor)
            Assert.Equal(Color.Green, F.Label59.ForeColor)
            ' After opening, the fields are read-only and Button1 is disabled until Modifica
            ' unlocks them.
            Assert.True(F.TextBox1.ReadOnly AndAlso F.TextBox87.ReadOnly)
            Assert.False(F.Button1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub SalvaConAltroNomeERiapre()
        Using F = FormConCampione(), R As New Risposte
            F.ButtonModify.PerformClick()
            Assert.False(F.TextBox1.ReadOnly)
            F.TextBox1.Text = "33"
            F.TabControl1.SelectedTab = F.Codulo_anteriore
            ' On the front tab Button1 raises TipoCoduloAnt from 1 to 2, which must come back
            ' after the file is reopened.
            F.Button1.PerformClick()
            R.NomeFile = "prova.bro"
            ' With NomeFile set, Risposte answers the save dialog with prova.bro; the save also
            ' locks the fields again.
            F.ButtonSave.PerformClick()
            Assert.True(File.Exists(PathFileDati & "prova.bro"))
            Assert.StartsWith("Dati aggiornati e salvati in", Assert.Single(R.Messaggi))
            Assert.True(F.TextBox1.ReadOnly)
            ' Clearing the field first proves that the 33 read back comes from the file and not
            ' from the form.
            F.TextBox1.Text = ""
            Apri(F, "prova.bro")
            Assert.Equal("33", F.TextBox1.Text)
            Assert.Equal(2, F.TipoCoduloAnt)
            Assert.Equal("prova.bro", F.StatusBarPanel2.Text)

            ' A cancelled save writes nothing.
            R.NomeFile = Nothing
            R.Messaggi.Clear()
            F.MenuSalv.PerformClick()
            Assert.Equal("Dati non salvati!", Assert.Single(R.Messaggi))
            ' Only Dati.bro and prova.bro are in Dati, so the cancelled dialog created no file.
            Assert.Equal(2, Directory.GetFiles(PathFileDati).Length)
        End Using
    End Sub

    <Fact>
    Public Sub EsciSoloConICampiBloccati()
        Using F = FormConCampione(), R As New Risposte
            F.MenuModi.PerformClick()
            ' With the fields unlocked, Esci is refused with a message and the window stays open.
            F.ButtonExit.PerformClick()
            Assert.StartsWith("Dati non salvati.", Assert.Single(R.Messaggi))
            Assert.True(F.Visible)
            F.ProteggiTextBox()
            ' Esci closes Form.ActiveForm, which the window manager sets once the form is active again.
            F.Activate()
            ' Polls for up to 100 rounds of 20 ms, about two seconds, for the form to become
            ' active.
            For Attese As Integer = 1 To 100
                Application.DoEvents()
                If Form.ActiveForm Is F Then Exit For
                Threading.Thread.Sleep(20)
            Next
            F.MenuEsci.PerformClick()
            Assert.True(F.IsDisposed OrElse Not F.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub IBottoniDelTipoGiranoInSuEFermanoAZero()
        Using F = FormConCampione()
            F.ButtonModify.PerformClick()
            F.TabControl1.SelectedTab = F.Codulo_anteriore
            F.TipoCoduloAnt = 5
            ' From 5, Button1 wraps TipoCoduloAnt back to 1.
            F.Button1.PerformClick()
            Assert.Equal(1, F.TipoCoduloAnt)
            Assert.Equal("A", F.Label3.Text)
            F.Button2.PerformClick()
            F.Button2.PerformClick()
            ' Pressing Button2 twice goes 1 to 0 and then stays at 0, shown as "*".
            Assert.Equal(0, F.TipoCoduloAnt)
            Assert.Equal("*", F.Label3.Text)
            F.TabControl1.SelectedTab = F.Dati_tecnologici
            ' A type at zero turns Label10 red on the technology tab and shows 0 in TextBox52.
            Assert.Equal(Color.Red, F.Label10.ForeColor)
            Assert.Equal("0", F.TextBox52.Text)
        End Using
    End Sub
End Class
