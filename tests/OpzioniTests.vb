Imports JalbeBex.Module1

Public Class OpzioniTests

    <Fact>
    Public Sub ImpostazioniSalvaConOKELasciaConAnnulla()
        Using F = FormConCampione(), R As New Risposte
            ' OK chooses which Form4 button answers; the handler changes all three fields in both
            ' cases.
            Dim OK As Boolean = True
            R.Rispondi = Sub(Finestra)
                             Dim Form4 = CType(Finestra, JalbeBex.Form4)
                             Assert.Equal("E:\", Form4.TextBoxPCMCIA.Text)
                             Form4.TextBoxPCMCIA.Text = "/media/card/"
                             Form4.CheckBoxVisualInterno.Checked = False
                             Form4.TextBoxVisualEsterno.Text = "less"
                             If OK Then Form4.ButtonOK.PerformClick() Else Form4.ButtonAnnulla.PerformClick()
                         End Sub
            F.MenuItem4.PerformClick()
            ' OK copies the three fields into the Module1 settings.
            Assert.Equal({"/media/card/", "less"}, {NomeDrivePCMCIA, NomeVisualEsterno})
            Assert.False(AbVisualInterno)
            ' Restoring the drive keeps the handler's "E:\" check true on the second opening,
            ' since Form4 loads the settings in force.
            NomeDrivePCMCIA = "E:\"
            OK = False
            F.MenuItem4.PerformClick()
            ' Annulla leaves every setting as it was, including the "less" stored by the earlier
            ' OK.
            Assert.Equal({"E:\", "less"}, {NomeDrivePCMCIA, NomeVisualEsterno})
        End Using
    End Sub

    <Fact>
    Public Sub CopiaSullaCardEIndietro()
        Using F = FormConCampione(), R As New Risposte
            F.ButtonGenera.PerformClick()
            ' A unique folder that does not exist yet, so the first copy must fail with a message.
            Dim Card As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar
            NomeDrivePCMCIA = Card
            F.MenuCopiaSu.PerformClick()
            Assert.StartsWith("Impossibile copiare il file", R.Messaggi.Last())
            Directory.CreateDirectory(Card)
            F.MenuCopiaSu.PerformClick()
            Assert.StartsWith("Dati copiati da " & PathFileCn, R.Messaggi.Last())
            ' The card receives the whole 504-line file.
            Assert.Equal(504, File.ReadAllLines(Card & "Macrovar.dat").Length)
            ' Copia da brings the file back from the card into Macro.
            F.MenuCopiaDa.PerformClick()
            Assert.StartsWith("Dati copiati da " & Card, R.Messaggi.Last())
            Assert.Equal(504, File.ReadAllLines(PathFileCn & "Macrovar.dat").Length)
        End Using
    End Sub

    <Fact>
    Public Sub IlVisualizzatoreMostraOPassaIlFile()
        Using F = FormConCampione(), R As New Risposte
            F.ButtonGenera.PerformClick()
            ' The sample has AbVisualInterno set, so the file is shown in Form5 inside the
            ' program.
            F.MenuVisualizzatore.PerformClick()
            Dim Form5 = Application.OpenForms.OfType(Of JalbeBex.Form5)().Single()
            Assert.StartsWith("%", Form5.RichTextBox1.Text)
            Assert.Contains("#500=210", Form5.RichTextBox1.Text)
            Form5.Close()

            Dim Copia As String = PathFileCn & "Copia"
            AbVisualInterno = False
            ' The test depends on the file path being added as the command's last argument, so cp
            ' -t copies Macrovar.dat into Copia; it then polls up to 50 times at 100 ms because
            ' the command runs as a separate process.
            NomeVisualEsterno = "cp -t " & Copia
            Directory.CreateDirectory(Copia)
            F.MenuVisualizzatore.PerformClick()
            For Attese As Integer = 1 To 50
                If File.Exists(Copia & "/Macrovar.dat") Then Exit For
                Threading.Thread.Sleep(100)
            Next
            Assert.True(File.Exists(Copia & "/Macrovar.dat"))

            ' A command that cannot be started produces exactly one error message.
            NomeVisualEsterno = "visualizzatore-che-non-esiste"
            R.Messaggi.Clear()
            F.MenuVisualizzatore.PerformClick()
            Assert.StartsWith("Impossibile aprire il file", Assert.Single(R.Messaggi))
        End Using
    End Sub
End Class
