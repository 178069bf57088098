Imports JalbeBex.Module1

Public Class GeneraTests

    ''' <summary>
    ''' PathFileCn points at the test folder's Macro directory, set by Cartella.
    ''' </summary>
    Private Shared Function Macrovar() As String()
        Return File.ReadAllLines(PathFileCn & "Macrovar.dat")
    End Function

    <Fact>
    Public Sub GeneraScriveLeVariabiliDelCampione()
        Using F = FormConCampione(), R As New Risposte
            ' TextBox84 feeds #529, and through it #629.
            F.TextBox84.Text = "4"
            F.ButtonGenera.PerformClick()
            Dim Righe = Macrovar()
            ' 504 lines: the opening %, one line each for #500 to #999, then #3006, M30 and the
            ' closing %; index k holds #(499+k), so index 29 is #528 and 129 is #628.
            Assert.Equal(504, Righe.Length)
            ' #628 mirrors #528, which is always 0; #629 mirrors #529.
            Assert.Equal({"#528=0", "#529=4"}, {Righe(29), Righe(30)})
            Assert.Equal({"#628=0", "#629=4"}, {Righe(129), Righe(130)})
            Assert.Equal({"%", "#500=210", "#501=0", "#502=392"}, Righe.Take(4))
            ' Some variables are written as #0, as #999 is at the end.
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
            ' Button13 on the rear guide tab lowers TipoGuidaPos from 1 to 0, and a zero type
            ' makes Genera stop with a message and write no file.
            F.Button13.PerformClick()
            F.ButtonGenera.PerformClick()
            Assert.StartsWith("Dati introdotti non corretti.", Assert.Single(R.Messaggi))
            Assert.False(File.Exists(PathFileCn & "Macrovar.dat"))

            ' Button14 brings the type back to 1; TextBox24 at 99 no longer matches the other
            ' lengths, so a warning appears but MenuItem7 still generates the file.
            F.Button14.PerformClick()
            F.TextBox24.Text = "99"
            R.Messaggi.Clear()
            F.MenuItem7.PerformClick()
            Assert.Equal({"Misure introdotte lunghezza dentatura non corrette", "Dati generati in " & PathFileCn & "Macrovar.dat"}, R.Messaggi)
            Assert.True(File.Exists(PathFileCn & "Macrovar.dat"))

            ' Decimal lengths that add up and pitches that divide them whole raise no message.
            F.TextBox26.Text = "37.1" : F.TextBox27.Text = "49.2" : F.TextBox24.Text = "86.3"
            F.TextBox56.Text = "5.3" : F.TextBox15.Text = "3.1" : F.TextBox67.Text = "2.2"
            F.TextBox57.Text = "8.2"
            R.Messaggi.Clear()
            F.ButtonGenera.PerformClick()
            Assert.Equal({"Dati generati in " & PathFileCn & "Macrovar.dat"}, R.Messaggi)
        End Using
    End Sub

    <Fact>
    Public Sub SoloUnaModificaConfermataInForm3ArrivaAlFile()
        Using F = FormConCampione(), R As New Risposte
            ' Conferma decides whether Form3 is closed with OK or Annulla; row 12 holds #512
            ' because the rows start at #500.
            Dim Conferma As Boolean = True
            R.Rispondi = Sub(Finestra)
                             Dim Form3 = CType(Finestra, JalbeBex.Form3)
                             Assert.Equal("#512", Form3.DataGridView1.Rows(12).Cells(0).Value)
                             Form3.DataGridView1.Rows(12).Cells(1).Value = If(Conferma, "123", "456")
                             If Conferma Then Form3.ButtonOK.PerformClick() Else Form3.ButtonAnnulla.PerformClick()
                         End Sub
            F.MenuEditVarCN.PerformClick()
            Conferma = False
            ' The second edit is cancelled, so 456 must not reach the file: #512 keeps 123 and the
            ' untouched #500 keeps the sample value.
            F.MenuEditVarCN.PerformClick()
            F.ButtonGenera.PerformClick()
            Assert.Contains("#512=123", Macrovar())
            Assert.Contains("#500=210", Macrovar())
        End Using
    End Sub
End Class
