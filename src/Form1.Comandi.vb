' Wires this form's menu items and buttons to a shared set of actions: picking a data file,
' unlocking and saving the fields, generating the CNC file, copying it to or from the card drive,
' and viewing it. Apri takes a file name and calls Inizializzazione, which enables the commands,
' reads the variables and redraws every section. Each section keeps an integer type counter,
' stepped by a pair of arrow buttons. Its Seleziona routine loads the matching picture from
' PathImage and relabels that section's fields. Genera refreshes the check flags through
' DisplayVerifica and writes the file only when all six pass.
Option Strict Off
Option Explicit On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Runs after a data file has been chosen in Apri. ReadVariabili comes before the six Seleziona
	''' calls, so those calls draw with the type values set at that point. DefinizioneDimensioni
	''' runs after them, so its status text replaces each section's "Inserire dati..." message.
	''' </summary>
	Sub Inizializzazione()

		' Makes the next opening of the CNC variable editor run ElaboraVarModule before Form3 is
		' shown. Nothing in these handlers sets it back to False.
		AbCalcVarCN = True
		
		' Showing the tab control matters to Esci, which closes without the unsaved-data check
		' while the tabs are still hidden.
		TabControl1.Show()
		
		ButtonSave.Enabled = True
		ButtonModify.Enabled = True
		ButtonGenera.Enabled = True
		
		MenuSalv.Enabled = True
		MenuModi.Enabled = True
		MenuItem7.Enabled = True
		MenuEditVarCN.Enabled = True
        MenuPCMCIA.Enabled = True
		MenuVisualizzatore.Enabled = True
		
		' Everything after this line works from the values read here, so it must stay ahead of the
		' redraw calls.
		ReadVariabili()
		
		SelezionaTipoCoduloAnteriore()
		SelezionaTipoConoImbocco()
		SelezionaTipoGuidaAnt()
		SelezionaTipoDentatura()
		SelezionaTipoGuidaPos()
		SelezionaTipoCoduloPosteriore()
		
		DefinizioneDimensioni()
		
		ProteggiTextBox()
		
		DisplayVerifica()
		StatusBar()
		
		' Set last, so it only becomes True once the whole chain above has run without raising.
		FileBroOpen = True
		
		
	End Sub

#Region "Azioni con Menu"

    Private Sub MenuInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuInfo.Click
        Info()
    End Sub

    Private Sub MenuAiuto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuAiuto.Click
        Help()
    End Sub

    Private Sub MenuEsci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuEsci.Click
        Esci()
    End Sub

    ''' <summary>
    ''' The Genera menu entry is MenuItem7; it follows the same path as ButtonGenera.
    ''' </summary>
    Private Sub MenuGene_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Genera()
    End Sub

    Private Sub MenuModi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuModi.Click
        SproteggiTextBox()
    End Sub

    ''' <summary>
    ''' Same order as ButtonSave: write the variables, lock the fields, then read the variables back
    ''' straight after the write.
    ''' </summary>
    Private Sub MenuSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuSalv.Click
        WriteVariabili()
        ProteggiTextBox()
        ReadVariabili()
    End Sub

    Private Sub MenuApri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuApri.Click
        Apri()
    End Sub

    Private Sub MenuEditVarCN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuEditVarCN.Click

        ' The edit dialog sees values processed by ElaboraVarModule whenever the flag is set.
        If AbCalcVarCN = True Then ElaboraVarModule()

        ' ShowDialog is modal, so this handler returns only after Form3 closes.
        Dim Form3 As New Form3
        Form3.ShowDialog()

    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        Dim Form4 As New Form4
        Form4.ShowDialog()
    End Sub

    ''' <summary>
    ''' Copies the generated CNC file from its working folder to the card drive under the same name.
    ''' </summary>
    Private Sub MenuCopiaSu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCopiaSu.Click
        On Error GoTo Errore
        ' The paths are plain concatenation, so PathFileCn and NomeDrivePCMCIA must end with a
        ' separator. For example, "A:\" joined with "pezzo.cn" gives "A:\pezzo.cn".
        FileCopy(PathFileCn & NomeFileCn, NomeDrivePCMCIA & NomeFileCn)
        MsgBox("Dati copiati da " & PathFileCn & NomeFileCn & " a " & NomeDrivePCMCIA & NomeFileCn & ".", MsgBoxStyle.Exclamation)
        Exit Sub
' Any failure of the copy lands here, whatever its cause. The message always asks for the card to
' be inserted.
Errore:
        MsgBox("Impossibile copiare il file " & PathFileCn + NomeFileCn & ". Inserire la PCMCIA Card nello slot impostato dell'unita' " & NomeDrivePCMCIA & " e ritentare l'operazione.", MsgBoxStyle.Critical)
      
    End Sub

    Private Sub MenuCopiaDa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCopiaDa.Click
        On Error GoTo Errore
        ' The reverse of MenuCopiaSu: the file comes back from the card into PathFileCn.
        FileCopy(NomeDrivePCMCIA & NomeFileCn, PathFileCn & NomeFileCn)
        MsgBox("Dati copiati da " & NomeDrivePCMCIA & NomeFileCn & " a " & PathFileCn & NomeFileCn & ".", MsgBoxStyle.Exclamation)
        Exit Sub
Errore:
        MsgBox("Impossibile copiare il file " & NomeDrivePCMCIA + NomeFileCn & ". Inserire la PCMCIA Card nello slot impostato dell'unita' " & NomeDrivePCMCIA & " e ritentare l'operazione.", MsgBoxStyle.Critical)

    End Sub

    ''' <summary>
    ''' AbVisualInterno chooses between the built-in viewer and an external program for the CNC
    ''' file.
    ''' </summary>
    Private Sub MenuVisualizzatore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuVisualizzatore.Click
        On Error GoTo Errore
        If AbVisualInterno = True Then
            Dim Form5 As New Form5
            ' Show is modeless, so the main form stays usable while Form5 is open.
            Form5.Show()
        Else
            ' The file path is wrapped in double quotes so a path with spaces reaches the viewer
            ' as one argument. With viewer "notepad.exe" the command becomes notepad.exe
            ' "C:\Cn\pezzo.cn". If the program cannot be started, Shell raises and control goes to
            ' Errore.
            Call Shell(NomeVisualEsterno + " " & """" & PathFileCn & NomeFileCn & """", AppWinStyle.MaximizedFocus)
        End If
        Exit Sub
Errore:
        MsgBox("Impossibile aprire il file " & PathFileCn + NomeFileCn & ". Verificare che l'impostazione del visualizzatore sia corretta. Provare a selezionare la casella [Utilizza visualizzatore interno] dalla scheda [Visualizzatore] del menu' [Opzioni]- [Impostazioni].", MsgBoxStyle.Critical)

    End Sub

#End Region

#Region "Azioni con Bottoni"

    ''' <summary>
    ''' The buttons repeat the menu actions and call the same routines.
    ''' </summary>
    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Esci()
    End Sub

    Private Sub ButtonGenera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonGenera.Click
        Genera()
    End Sub

    Private Sub ButtonModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonModify.Click
        SproteggiTextBox()
    End Sub

    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        WriteVariabili()  'scrivi
        ProteggiTextBox()
        ReadVariabili()  'leggi
    End Sub

    Private Sub ButtonApri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonApri.Click
        Apri()
    End Sub

#End Region

#Region "Dichiarazione di Funzioni e Sub interne"

    ''' <summary>
    ''' Closing is allowed when no file has been loaded (tabs hidden) or when TextBox1 is read-only.
    ''' That read-only state is the only thing that counts as saved here.
    ''' </summary>
    Sub Esci()
        If TabControl1.Visible = False OrElse (TextBox1.ReadOnly = True) Then
            ' ActiveForm is whichever form is active at the moment. A click on this form's button
            ' or menu makes that Form1.
            ActiveForm.Close()
        Else
            MsgBox("Dati non salvati. Premere 'SALVA' e poi 'ESCI'.", MsgBoxStyle.Critical)
        End If

    End Sub

    Sub Info()
        Dim Form2 As New Form2
        Form2.ShowDialog()
    End Sub

    Sub Help()
        MsgBox("Spiacente, funzione di help attualmente non supportata. Vedi 'Info'", MsgBoxStyle.Information)

    End Sub

    ''' <summary>
    ''' Each of the six section flags must differ from False. A single failing section stops the
    ''' whole write and shows one message.
    ''' </summary>
    Sub Genera()

        ' The flags follow the types as they are now, also when no tab change has refreshed them.
        DisplayVerifica()
        If CodAnt <> False AndAlso ConImb <> False AndAlso GuiAnt <> False AndAlso Den <> False AndAlso GuiPos <> False AndAlso CodPos <> False Then
            WriteFileVariabiliCnc()
        Else
            MsgBox("Dati introdotti non corretti. Creazione file " & NomeFileCn & " interrotta.", MsgBoxStyle.Critical)
        End If

    End Sub

    Sub Apri()
        ' The file name is cleared before the dialog opens. A cancelled dialog then leaves it
        ' empty, and the branch below can tell that nothing was picked.
        OpenFileDialog1.InitialDirectory = PathFileDati
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.ShowDialog()

        If OpenFileDialog1.FileName = "" Then
            ' Cancel keeps the current name and skips Inizializzazione, so the loaded data is left
            ' untouched.
            NomeFileDati = NomeFileDati
        Else
            ' Only the part after the last directory separator ("\" on Windows) is kept. For
            ' "C:\Dati\pezzo.bro" (length 17, last "\" at 8), Right takes 9 chars and gives
            ' "pezzo.bro". With no separator, InStrRev gives 0 and the whole name is kept.
            NomeFileDati = Microsoft.VisualBasic.Right(OpenFileDialog1.FileName, Len(OpenFileDialog1.FileName) - InStrRev(OpenFileDialog1.FileName, IO.Path.DirectorySeparatorChar))
            ' Only the bare name is stored; the folder chosen in the dialog is not kept anywhere
            ' in this code.
            Inizializzazione()
        End If

    End Sub

    ''' <summary>
    ''' Refreshes the date and time panels on every tick; how often that happens depends on the
    ''' timer's interval.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        StatusBarPanel4.Text = Date.Now.ToLongDateString()
        StatusBarPanel5.Text = Date.Now.ToLongTimeString()
    End Sub

    Sub StatusBar()
        ' The panel shows only the file name, with no folder, as Apri stores it.
        StatusBarPanel2.Text = NomeFileDati
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Switching tabs re-evaluates the flags, so the check display follows the latest type
        ' choices.
        DisplayVerifica()
    End Sub

#End Region

#Region "Procedure Di Gestione e Controllo del Programma"

#Region "Dati Tecnologici"

#Region "Codulo Anteriore"

    ''' <summary>
    ''' Forward step wraps from 5 to 1, never to 0. For example, 5 + 1 = 6 becomes 1, so "not
    ''' selected" (0) is reached only by stepping back from 1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TipoCoduloAnt = TipoCoduloAnt + 1
        If TipoCoduloAnt > 5 Then TipoCoduloAnt = 1
        SelezionaTipoCoduloAnteriore()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Backward step stops at 0: 1 − 1 = 0, and 0 − 1 = −1 is clamped back to 0.
        TipoCoduloAnt = TipoCoduloAnt - 1
        If TipoCoduloAnt < 0 Then TipoCoduloAnt = 0
        SelezionaTipoCoduloAnteriore()
    End Sub

    ''' <summary>
    ''' Each section's third button just returns to the Dati_tecnologici tab.
    ''' </summary>
    Private Sub ButtonDTCA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDTCA.Click
        TabControl1.SelectedTab = Dati_tecnologici
    End Sub

    ''' <summary>
    ''' Values outside 0 to 5 match no branch and leave the picture and labels as they were. The
    ''' text box still shows the number.
    ''' </summary>
    Sub SelezionaTipoCoduloAnteriore()
        If TipoCoduloAnt = 0 Then CoduloAnterioreNonSelezionato()
        If TipoCoduloAnt = 1 Then CoduloAnterioreTipo1()
        If TipoCoduloAnt = 2 Then CoduloAnterioreTipo2()
        If TipoCoduloAnt = 3 Then CoduloAnterioreTipo3()
        If TipoCoduloAnt = 4 Then CoduloAnterioreTipo4()
        If TipoCoduloAnt = 5 Then CoduloAnterioreTipo5()
        ' With Option Strict Off the integer is converted to text implicitly.
        TextBoxTipoCoduloAnt.Text = TipoCoduloAnt
        StatusBarPanel1.Text = "Inserire dati codulo anteriore"

    End Sub

    Sub CoduloAnterioreNonSelezionato()
        ' Image.FromFile raises if the bitmap is missing under PathImage, and PathImage needs its
        ' trailing separator for the concatenation.
        PictureBox1.Image = Image.FromFile(PathImage + "Seleziona oggetto.bmp")
        ' An asterisk marks a field that this type does not use.
        Label2.Text = "*"
        Label3.Text = "*"
        Label4.Text = "*"
        Label5.Text = "*"
        Label6.Text = "*"
        Label7.Text = "*"
        Label8.Text = "*"

    End Sub

    Sub CoduloAnterioreTipo1()
        PictureBox1.Image = Image.FromFile(PathImage + "Codulo ant Drummond Tab2010.bmp")
        Label2.Text = "'d'"
        Label3.Text = "A"
        Label4.Text = "E"
        Label5.Text = "B"
        Label6.Text = "C"
        Label7.Text = "alfa"
        Label8.Text = "Lunghe. codulo"

    End Sub

    Sub CoduloAnterioreTipo2()
        PictureBox1.Image = Image.FromFile(PathImage + "Codulo ant Drummond Marchello.bmp")
        Label2.Text = "'d'"
        Label3.Text = "a"
        Label4.Text = "g"
        Label5.Text = "l"
        Label6.Text = "s"
        Label7.Text = "alfa"
        Label8.Text = "Lunghe. codulo"

    End Sub

    Sub CoduloAnterioreTipo3()
        PictureBox1.Image = Image.FromFile(PathImage + "Codulo ant Din1417.bmp")
        Label2.Text = "'d1'"
        Label3.Text = "d2"
        Label4.Text = "L6"
        Label5.Text = "L4"
        Label6.Text = "L5"
        Label7.Text = "alfa"
        Label8.Text = "Lunghe. codulo"

    End Sub

    Sub CoduloAnterioreTipo4()
        PictureBox1.Image = Image.FromFile(PathImage + "Codulo ant Din1415.bmp")
        Label2.Text = "'d'"
        Label3.Text = "d1"
        Label4.Text = "L6"
        Label5.Text = "L4"
        Label6.Text = "L5"
        Label7.Text = "alfa"
        Label8.Text = "Lunghe. codulo"

    End Sub

    Sub CoduloAnterioreTipo5()
        PictureBox1.Image = Image.FromFile(PathImage + "Codulo ant cilindrico.bmp")
        Label2.Text = "'D'"
        Label3.Text = "E"
        Label4.Text = "3"
        ' The cylindrical type uses only three dimension labels, so the two after them are marked
        ' unused.
        Label5.Text = "*"
        Label6.Text = "*"
        Label7.Text = "alfa"
        Label8.Text = "Lunghe. codulo"

    End Sub

#End Region

#Region "Cono d'Imbocco"

    ''' <summary>
    ''' Only 0 to 2 have a drawing routine, matching the range the arrow buttons allow.
    ''' </summary>
    Sub SelezionaTipoConoImbocco()
        If TipoConoImbocco = 0 Then ConoImboccoNonSelezionato()
        If TipoConoImbocco = 1 Then ConoImboccoTipo1()
        If TipoConoImbocco = 2 Then ConoImboccoTipo2()
        TextBoxTipoConoImb.Text = TipoConoImbocco
        StatusBarPanel1.Text = "Inserire dati cono d'imbocco"

    End Sub

    Sub ConoImboccoNonSelezionato()
        PictureBox2.Image = Image.FromFile(PathImage + "Seleziona oggetto.bmp")
        Label18.Text = "*"
        Label17.Text = "*"
        Label16.Text = "*"
        Label15.Text = "*"
        Label14.Text = "*"
        Label13.Text = "*"
        Label12.Text = "*"

    End Sub

    Sub ConoImboccoTipo1()
        PictureBox2.Image = Image.FromFile(PathImage + "Cono ImboccoA.bmp")
        Label18.Text = "L1"
        Label17.Text = "*"
        Label16.Text = "*"
        Label15.Text = "*"
        Label14.Text = "*"
        Label13.Text = "alfa"
        Label12.Text = "Lunghe. cono"

    End Sub

    Sub ConoImboccoTipo2()
        PictureBox2.Image = Image.FromFile(PathImage + "Cono ImboccoB.bmp")
        Label18.Text = "*"
        Label17.Text = "*"
        Label16.Text = "*"
        Label15.Text = "*"
        ' Type 2 uses only the length field; all other labels stay marked unused.
        Label14.Text = "*"
        Label13.Text = "*"
        Label12.Text = "Lunghe. cono"

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Stepping down stops at 0, as for the other sections.
        TipoConoImbocco = TipoConoImbocco - 1
        If TipoConoImbocco < 0 Then TipoConoImbocco = 0
        SelezionaTipoConoImbocco()

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        TipoConoImbocco = TipoConoImbocco + 1
        ' Stepping up wraps from 2 to 1, so 0 is reached only by stepping down.
        If TipoConoImbocco > 2 Then TipoConoImbocco = 1
        SelezionaTipoConoImbocco()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        TabControl1.SelectedTab = Dati_tecnologici
    End Sub

#End Region

#Region "Guida Anteriore"

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        TipoGuidaAnt = TipoGuidaAnt - 1
        If TipoGuidaAnt < 0 Then TipoGuidaAnt = 0
        SelezionaTipoGuidaAnt()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        TipoGuidaAnt = TipoGuidaAnt + 1
        ' Wraps 2 to 1, keeping the front guide in 0 to 2.
        If TipoGuidaAnt > 2 Then TipoGuidaAnt = 1
        SelezionaTipoGuidaAnt()

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        TabControl1.SelectedTab = Dati_tecnologici
    End Sub

    ''' <summary>
    ''' Both selectable guide types use only Label20; the remaining six labels are marked unused.
    ''' </summary>
    Sub SelezionaTipoGuidaAnt()
        If TipoGuidaAnt = 0 Then GuidaAntNonSelezionato()
        If TipoGuidaAnt = 1 Then GuidaAntTipo1()
        If TipoGuidaAnt = 2 Then GuidaAntTipo2()
        TextBoxTipoGuidaAnt.Text = TipoGuidaAnt
        StatusBarPanel1.Text = "Inserire dati guida anteriore"

    End Sub

    Sub GuidaAntNonSelezionato()
        PictureBox3.Image = Image.FromFile(PathImage + "Seleziona oggetto.bmp")
        Label20.Text = "*"
        Label21.Text = "*"
        Label22.Text = "*"
        Label23.Text = "*"
        Label24.Text = "*"
        Label25.Text = "*"
        Label26.Text = "*"
    End Sub

    Sub GuidaAntTipo1()
        PictureBox3.Image = Image.FromFile(PathImage + "Guida ant 1dente.bmp")
        Label20.Text = "Lunghe.guida"
        Label21.Text = "*"
        Label22.Text = "*"
        Label23.Text = "*"
        Label24.Text = "*"
        Label25.Text = "*"
        Label26.Text = "*"
    End Sub

    Sub GuidaAntTipo2()
        PictureBox3.Image = Image.FromFile(PathImage + "Guida ant max.bmp")
        Label20.Text = "Lunghe.guida"
        Label21.Text = "*"
        Label22.Text = "*"
        Label23.Text = "*"
        Label24.Text = "*"
        Label25.Text = "*"
        Label26.Text = "*"
    End Sub

#End Region

#Region "Dentatura"

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        TipoDentatura = TipoDentatura - 1
        If TipoDentatura < 0 Then TipoDentatura = 0
        SelezionaTipoDentatura()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        TipoDentatura = TipoDentatura + 1
        ' Wraps 3 to 1, so the toothing type stays in 0 to 3.
        If TipoDentatura > 3 Then TipoDentatura = 1
        SelezionaTipoDentatura()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        TabControl1.SelectedTab = Dati_tecnologici
    End Sub

    Sub SelezionaTipoDentatura()
        If TipoDentatura = 0 Then DentaturaNonSelezionato()
        If TipoDentatura = 1 Then DentaturaTipo1()
        If TipoDentatura = 2 Then DentaturaTipo2()
        If TipoDentatura = 3 Then DentaturaTipo3()
        TextBoxTipoDentatura.Text = TipoDentatura
        StatusBarPanel1.Text = "Inserire dati dentatura"

    End Sub

#End Region

#Region "Guida Posteriore"

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        TipoGuidaPos = TipoGuidaPos - 1
        If TipoGuidaPos < 0 Then TipoGuidaPos = 0
        SelezionaTipoGuidaPos()
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        TipoGuidaPos = TipoGuidaPos + 1
        ' This one clamps instead of wrapping: 1 + 1 = 2 is set back to 1, so only 0 and 1 can be
        ' reached.
        If TipoGuidaPos > 1 Then TipoGuidaPos = 1
        SelezionaTipoGuidaPos()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        TabControl1.SelectedTab = Dati_tecnologici
    End Sub

#End Region

#Region "Codulo Posteriore"

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        TipoCoduloPos = TipoCoduloPos - 1
        If TipoCoduloPos < 0 Then TipoCoduloPos = 0
        SelezionaTipoCoduloPosteriore()
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        TipoCoduloPos = TipoCoduloPos + 1
        ' Wraps 3 to 1, the same pattern as the front sections.
        If TipoCoduloPos > 3 Then TipoCoduloPos = 1
        SelezionaTipoCoduloPosteriore()
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        TabControl1.SelectedTab = Dati_tecnologici
    End Sub

#End Region

#Region "Dimensioni"


    ''' <summary>
    ''' The dimensions section has no type counter: its picture and labels are fixed and are set
    ''' once per file load.
    ''' </summary>
    Sub DefinizioneDimensioni()
        'definisci la grafica...
        PictureBox7.Image = Image.FromFile(PathImage + "Dimensioni grezzo.bmp")
        Label57.Text = "Lung"
        Label56.Text = "Diam"
        Label55.Text = "*"
        Label54.Text = "*"
        Label53.Text = "*"

        ' This text is the last status message written during Inizializzazione.
        StatusBarPanel1.Text = "Sistema pronto (by Max)"

    End Sub

#End Region

#End Region

#End Region

End Class
