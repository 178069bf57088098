Imports JalbeBex.Module1

Public Class GeneraTests

    Private Shared Function Macrovar() As String()
        Return File.ReadAllLines(PathFileCn & "Macrovar.dat")
    End Function

    <Fact>
    Public Sub GeneraScriveLeVariabiliDelCampione()
        Using F = FormConCampione(), R As New Risposte
            F.ButtonGenera.PerformClick()
            Dim Righe = Macrovar()
            Assert.Equal(504, Righe.Length)
            Assert.Equal({"%", "#500=210", "#501=0", "#502=392"}, Righe.Take(4))
            Assert.Contains("#567=#0", Righe)
            Assert.Contains("#740=5", Righe)
            Assert.Equal({"#999=#0", "#3006=1 (VALORI AGGIORNATI)", "M30", "%"}, Righe.Skip(500))
            Assert.Equal("Dati generati in " & PathFileCn & "Macrovar.dat", Assert.Single(R.Messaggi))
            Assert.Equal("File Macrovar.dat generato", F.StatusBarPanel1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub UnTipoAZeroFermaGeneraEMisureIncoerentiAvvisano()
        Using F = FormConCampione(), R As New Risposte
            F.ButtonModify.PerformClick()
            F.TabControl1.SelectedTab = F.Guida_posteriore
            F.Button13.PerformClick()
            F.ButtonGenera.PerformClick()
            Assert.StartsWith("Dati introdotti non corretti.", Assert.Single(R.Messaggi))
            Assert.False(File.Exists(PathFileCn & "Macrovar.dat"))

            F.Button14.PerformClick()
            F.TextBox24.Text = "99"
            R.Messaggi.Clear()
            F.MenuItem7.PerformClick()
            Assert.Equal({"Misure introdotte lunghezza dentatura non corrette", "Dati generati in " & PathFileCn & "Macrovar.dat"}, R.Messaggi)
            Assert.True(File.Exists(PathFileCn & "Macrovar.dat"))
        End Using
    End Sub

    <Fact>
    Public Sub SoloUnaModificaConfermataInForm3ArrivaAlFile()
        Using F = FormConCampione(), R As New Risposte
            Dim Conferma As Boolean = True
            R.Rispondi = Sub(Finestra)
                             Dim Form3 = CType(Finestra, JalbeBex.Form3)
                             Assert.Equal("#512", Form3.DataGridView1.Rows(12).Cells(0).Value)
                             Form3.DataGridView1.Rows(12).Cells(1).Value = If(Conferma, "123", "456")
                             If Conferma Then Form3.ButtonOK.PerformClick() Else Form3.ButtonAnnulla.PerformClick()
                         End Sub
            F.MenuEditVarCN.PerformClick()
            Conferma = False
            F.MenuEditVarCN.PerformClick()
            F.ButtonGenera.PerformClick()
            Assert.Contains("#512=123", Macrovar())
            Assert.Contains("#500=210", Macrovar())
        End Using
    End Sub
End Class
