Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents ButtonDTCA As System.Windows.Forms.Button
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents ButtonGenera As System.Windows.Forms.Button
    Friend WithEvents ButtonModify As System.Windows.Forms.Button
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents MenuEditVarCN As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuModi As System.Windows.Forms.MenuItem
    Friend WithEvents MenuPCMCIA As System.Windows.Forms.MenuItem
    Friend WithEvents MenuSalv As System.Windows.Forms.MenuItem
    Friend WithEvents MenuVisualizzatore As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxd As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTipoCoduloAnt As System.Windows.Forms.TextBox

    ' The type number of each section: the up/down buttons step it, the Seleziona methods read it.
    Friend TipoCoduloAnt, TipoConoImbocco, TipoGuidaAnt, TipoDentatura, TipoGuidaPos, TipoCoduloPos As Integer
    ' Set by DisplayVerifica, True while the section's type is above 0; Genera reads them.
    Friend CodAnt, ConImb, GuiAnt, Den, GuiPos, CodPos As Boolean

    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxTipoConoImb As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTipoGuidaAnt As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTipoDentatura As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTipoGuidaPos As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTipoCoduloPos As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MainMenu1 = New MainMenu(Me.components)
        Me.Timer1 = New Timer(Me.components)
        Me.OpenFileDialog1 = New OpenFileDialog()
        Me.SaveFileDialog1 = New SaveFileDialog()
        Me.StatusBar1 = New StatusBar()
        Me.StatusBarPanel1 = New StatusBarPanel()
        Me.StatusBarPanel2 = New StatusBarPanel()
        Me.StatusBarPanel3 = New StatusBarPanel()
        Me.StatusBarPanel4 = New StatusBarPanel()
        Me.StatusBarPanel5 = New StatusBarPanel()
        Me.TabControl1 = New TabControl()
        Me.MenuFile = New MenuItem()
        Me.MenuApri = New MenuItem()
        Me.MenuItem1 = New MenuItem()
        Me.MenuSalv = New MenuItem()
        Me.MenuModi = New MenuItem()
        Me.MenuItem2 = New MenuItem()
        Me.MenuItem7 = New MenuItem()
        Me.MenuItem3 = New MenuItem()
        Me.MenuEsci = New MenuItem()
        Me.MenuOpzi = New MenuItem()
        Me.MenuItem4 = New MenuItem()
        Me.MenuItem6 = New MenuItem()
        Me.MenuEditVarCN = New MenuItem()
        Me.MenuVisualizzatore = New MenuItem()
        Me.MenuItem8 = New MenuItem()
        Me.MenuPCMCIA = New MenuItem()
        Me.MenuCopiaSu = New MenuItem()
        Me.MenuItem20 = New MenuItem()
        Me.MenuCopiaDa = New MenuItem()
        Me.MenuHelp = New MenuItem()
        Me.MenuAiuto = New MenuItem()
        Me.MenuItem9 = New MenuItem()
        Me.MenuInfo = New MenuItem()
        Me.ButtonApri = New Button()
        Me.ButtonSave = New Button()
        Me.ButtonModify = New Button()
        Me.ButtonGenera = New Button()
        Me.ButtonExit = New Button()
        Me.Dati_tecnologici = New TabPage()
        Me.Codulo_anteriore = New TabPage()
        Me.Cono_imbocco = New TabPage()
        Me.Guida_anteriore = New TabPage()
        Me.Dentatura = New TabPage()
        Me.Passo_dentatura = New TabPage()
        Me.Guida_posteriore = New TabPage()
        Me.Codulo_posteriore = New TabPage()
        Me.Dimensioni = New TabPage()
        Me.Label2 = New Label()
        Me.TextBoxd = New TextBox()
        Me.Label3 = New Label()
        Me.TextBox1 = New TextBox()
        Me.Label4 = New Label()
        Me.TextBox2 = New TextBox()
        Me.Label5 = New Label()
        Me.TextBox3 = New TextBox()
        Me.Label6 = New Label()
        Me.TextBox4 = New TextBox()
        Me.Label7 = New Label()
        Me.TextBox5 = New TextBox()
        Me.Label8 = New Label()
        Me.TextBox6 = New TextBox()
        Me.PictureBox1 = New PictureBox()
        Me.Button2 = New Button()
        Me.Button1 = New Button()
        Me.ButtonDTCA = New Button()
        Me.TextBoxTipoCoduloAnt = New TextBox()
        Me.Label18 = New Label()
        Me.TextBox14 = New TextBox()
        Me.Label17 = New Label()
        Me.TextBox13 = New TextBox()
        Me.Label16 = New Label()
        Me.TextBox12 = New TextBox()
        Me.Label15 = New Label()
        Me.TextBox11 = New TextBox()
        Me.Label14 = New Label()
        Me.TextBox10 = New TextBox()
        Me.Label13 = New Label()
        Me.TextBox9 = New TextBox()
        Me.Label12 = New Label()
        Me.TextBox8 = New TextBox()
        Me.PictureBox2 = New PictureBox()
        Me.Button4 = New Button()
        Me.Button5 = New Button()
        Me.Button3 = New Button()
        Me.TextBoxTipoConoImb = New TextBox()
        Me.Label20 = New Label()
        Me.TextBox16 = New TextBox()
        Me.Label21 = New Label()
        Me.TextBox17 = New TextBox()
        Me.Label22 = New Label()
        Me.TextBox18 = New TextBox()
        Me.Label23 = New Label()
        Me.TextBox19 = New TextBox()
        Me.Label24 = New Label()
        Me.TextBox20 = New TextBox()
        Me.Label25 = New Label()
        Me.TextBox21 = New TextBox()
        Me.Label26 = New Label()
        Me.TextBox22 = New TextBox()
        Me.PictureBox3 = New PictureBox()
        Me.Button7 = New Button()
        Me.Button8 = New Button()
        Me.Button6 = New Button()
        Me.TextBoxTipoGuidaAnt = New TextBox()
        Me.GroupBox3 = New GroupBox()
        Me.Label27 = New Label()
        Me.Label34 = New Label()
        Me.TextBox30 = New TextBox()
        Me.Label33 = New Label()
        Me.TextBox29 = New TextBox()
        Me.Label32 = New Label()
        Me.TextBox28 = New TextBox()
        Me.Label31 = New Label()
        Me.TextBox27 = New TextBox()
        Me.Label30 = New Label()
        Me.TextBox26 = New TextBox()
        Me.Label29 = New Label()
        Me.TextBox25 = New TextBox()
        Me.Label28 = New Label()
        Me.TextBox24 = New TextBox()
        Me.PictureBox4 = New PictureBox()
        Me.Button10 = New Button()
        Me.Button11 = New Button()
        Me.Button9 = New Button()
        Me.TextBoxTipoDentatura = New TextBox()
        Me.GroupBox8 = New GroupBox()
        Me.Label63 = New Label()
        Me.Label73 = New Label()
        Me.TextBox62 = New TextBox()
        Me.Label72 = New Label()
        Me.TextBox61 = New TextBox()
        Me.Label71 = New Label()
        Me.TextBox60 = New TextBox()
        Me.Label70 = New Label()
        Me.TextBox59 = New TextBox()
        Me.Label69 = New Label()
        Me.TextBox58 = New TextBox()
        Me.Label68 = New Label()
        Me.TextBox57 = New TextBox()
        Me.Label67 = New Label()
        Me.TextBox56 = New TextBox()
        Me.Label65 = New Label()
        Me.TextBox15 = New TextBox()
        Me.Label78 = New Label()
        Me.TextBox67 = New TextBox()
        Me.Label77 = New Label()
        Me.TextBox66 = New TextBox()
        Me.Label75 = New Label()
        Me.TextBox64 = New TextBox()
        Me.Label74 = New Label()
        Me.TextBox63 = New TextBox()
        Me.Label66 = New Label()
        Me.TextBox23 = New TextBox()
        Me.Label76 = New Label()
        Me.TextBox65 = New TextBox()
        Me.Label79 = New Label()
        Me.TextBox68 = New TextBox()
        Me.PictureBox8 = New PictureBox()
        Me.GroupBox4 = New GroupBox()
        Me.Label35 = New Label()
        Me.Label42 = New Label()
        Me.TextBox38 = New TextBox()
        Me.Label41 = New Label()
        Me.TextBox37 = New TextBox()
        Me.Label40 = New Label()
        Me.TextBox36 = New TextBox()
        Me.Label39 = New Label()
        Me.TextBox35 = New TextBox()
        Me.Label38 = New Label()
        Me.TextBox34 = New TextBox()
        Me.Label37 = New Label()
        Me.TextBox33 = New TextBox()
        Me.Label36 = New Label()
        Me.TextBox32 = New TextBox()
        Me.PictureBox5 = New PictureBox()
        Me.Button13 = New Button()
        Me.Button14 = New Button()
        Me.Button12 = New Button()
        Me.TextBoxTipoGuidaPos = New TextBox()
        Me.GroupBox5 = New GroupBox()
        Me.Label43 = New Label()
        Me.Label50 = New Label()
        Me.TextBox46 = New TextBox()
        Me.Label49 = New Label()
        Me.TextBox45 = New TextBox()
        Me.Label48 = New Label()
        Me.TextBox44 = New TextBox()
        Me.Label47 = New Label()
        Me.TextBox43 = New TextBox()
        Me.Label46 = New Label()
        Me.TextBox42 = New TextBox()
        Me.Label45 = New Label()
        Me.TextBox41 = New TextBox()
        Me.Label44 = New Label()
        Me.TextBox40 = New TextBox()
        Me.Label64 = New Label()
        Me.TextBox7 = New TextBox()
        Me.PictureBox6 = New PictureBox()
        Me.Button16 = New Button()
        Me.Button17 = New Button()
        Me.Button15 = New Button()
        Me.TextBoxTipoCoduloPos = New TextBox()
        Me.GroupBox6 = New GroupBox()
        Me.Label61 = New Label()
        Me.Label57 = New Label()
        Me.TextBox49 = New TextBox()
        Me.Label56 = New Label()
        Me.TextBox48 = New TextBox()
        Me.Label55 = New Label()
        Me.TextBox47 = New TextBox()
        Me.Label54 = New Label()
        Me.TextBox39 = New TextBox()
        Me.Label53 = New Label()
        Me.TextBox31 = New TextBox()
        Me.PictureBox7 = New PictureBox()
        Me.Label84 = New Label()
        Me.Label86 = New Label()
        Me.TextBox76 = New TextBox()
        Me.Label85 = New Label()
        Me.TextBox74 = New TextBox()
        Me.Label87 = New Label()
        Me.TextBox77 = New TextBox()
        Me.Label88 = New Label()
        Me.TextBox75 = New TextBox()
        Me.Label89 = New Label()
        Me.TextBox73 = New TextBox()
        Me.Label83 = New Label()
        Me.TextBox72 = New TextBox()
        Me.Label82 = New Label()
        Me.TextBox71 = New TextBox()
        Me.Label81 = New Label()
        Me.TextBox70 = New TextBox()
        Me.Label80 = New Label()
        Me.TextBox69 = New TextBox()
        Me.Label95 = New Label()
        Me.TextBox85 = New TextBox()
        Me.Label94 = New Label()
        Me.TextBox83 = New TextBox()
        Me.Label96 = New Label()
        Me.TextBox86 = New TextBox()
        Me.Label97 = New Label()
        Me.TextBox84 = New TextBox()
        Me.Label98 = New Label()
        Me.TextBox82 = New TextBox()
        Me.Label93 = New Label()
        Me.TextBox81 = New TextBox()
        Me.Label92 = New Label()
        Me.TextBox80 = New TextBox()
        Me.Label91 = New Label()
        Me.TextBox79 = New TextBox()
        Me.Label90 = New Label()
        Me.TextBox78 = New TextBox()
        Me.Label113 = New Label()
        Me.TextBox103 = New TextBox()
        Me.Label112 = New Label()
        Me.TextBox101 = New TextBox()
        Me.Label114 = New Label()
        Me.TextBox104 = New TextBox()
        Me.Label115 = New Label()
        Me.TextBox102 = New TextBox()
        Me.Label116 = New Label()
        Me.TextBox100 = New TextBox()
        Me.Label111 = New Label()
        Me.TextBox99 = New TextBox()
        Me.Label110 = New Label()
        Me.TextBox98 = New TextBox()
        Me.Label109 = New Label()
        Me.TextBox97 = New TextBox()
        Me.Label108 = New Label()
        Me.TextBox96 = New TextBox()
        Me.Label104 = New Label()
        Me.TextBox94 = New TextBox()
        Me.Label103 = New Label()
        Me.TextBox92 = New TextBox()
        Me.Label105 = New Label()
        Me.TextBox95 = New TextBox()
        Me.Label106 = New Label()
        Me.TextBox93 = New TextBox()
        Me.Label107 = New Label()
        Me.TextBox91 = New TextBox()
        Me.Label102 = New Label()
        Me.TextBox90 = New TextBox()
        Me.Label101 = New Label()
        Me.TextBox89 = New TextBox()
        Me.Label100 = New Label()
        Me.TextBox88 = New TextBox()
        Me.Label99 = New Label()
        Me.TextBox87 = New TextBox()
        Me.GroupBox7 = New GroupBox()
        Me.Label62 = New Label()
        Me.Label10 = New Label()
        Me.TextBox52 = New TextBox()
        Me.Label51 = New Label()
        Me.TextBox51 = New TextBox()
        Me.Label52 = New Label()
        Me.TextBox50 = New TextBox()
        Me.Label58 = New Label()
        Me.TextBox55 = New TextBox()
        Me.Label60 = New Label()
        Me.TextBox54 = New TextBox()
        Me.Label59 = New Label()
        Me.TextBox53 = New TextBox()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New MenuItem() {Me.MenuFile, Me.MenuOpzi, Me.MenuHelp})
        Me.MenuFile.MenuItems.AddRange(New MenuItem() {Me.MenuApri, Me.MenuItem1, Me.MenuSalv, Me.MenuModi, Me.MenuItem2, Me.MenuItem7, Me.MenuItem3, Me.MenuEsci})
        Me.MenuOpzi.MenuItems.AddRange(New MenuItem() {Me.MenuItem4, Me.MenuItem6, Me.MenuEditVarCN, Me.MenuVisualizzatore, Me.MenuItem8, Me.MenuPCMCIA})
        Me.MenuPCMCIA.MenuItems.AddRange(New MenuItem() {Me.MenuCopiaSu, Me.MenuItem20, Me.MenuCopiaDa})
        Me.MenuHelp.MenuItems.AddRange(New MenuItem() {Me.MenuAiuto, Me.MenuItem9, Me.MenuInfo})
        Me.MenuFile.Text = "&File"
        Me.MenuOpzi.Text = "&Opzioni"
        Me.MenuHelp.Text = "&?"
        Me.MenuApri.Text = "&Apri..."
        Me.MenuItem1.Text = "-"
        Me.MenuSalv.Text = "&Salva..."
        Me.MenuModi.Text = "&Modifica"
        Me.MenuItem2.Text = "-"
        Me.MenuItem7.Text = "&Genera Macrovar.dat"
        Me.MenuItem3.Text = "-"
        Me.MenuEsci.Text = "&Esci"
        Me.MenuItem4.Text = "&Impostazioni..."
        Me.MenuItem6.Text = "-"
        Me.MenuEditVarCN.Text = "&Variabili CN..."
        Me.MenuVisualizzatore.Text = "V&isualizzatore file CN"
        Me.MenuItem8.Text = "-"
        Me.MenuPCMCIA.Text = "&PCMCIA Card"
        Me.MenuCopiaSu.Text = "Copia &su PCMCIA"
        Me.MenuItem20.Text = "-"
        Me.MenuCopiaDa.Text = "Copia &da PCMCIA"
        Me.MenuAiuto.Text = "&Aiuto"
        Me.MenuItem9.Text = "-"
        Me.MenuInfo.Text = "&Info"
        '
        'OpenFileDialog1 e SaveFileDialog1
        '
        Me.OpenFileDialog1.Filter = "File dati brocce (*.bro)|*.bro|Tutti i file (*.*)|*.*"
        Me.SaveFileDialog1.Filter = Me.OpenFileDialog1.Filter
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'StatusBar1
        '
        Me.StatusBar1.Panels.AddRange(New StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2, Me.StatusBarPanel3, Me.StatusBarPanel4, Me.StatusBarPanel5})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBarPanel1.AutoSize = StatusBarPanelAutoSize.Spring
        Me.StatusBarPanel4.AutoSize = StatusBarPanelAutoSize.Contents
        Me.StatusBarPanel5.AutoSize = StatusBarPanelAutoSize.Contents
        '
        'Bottoni
        '
        Me.ButtonApri.Location = New Point(8, 8)
        Me.ButtonApri.Text = "Apri"
        Me.ButtonSave.Location = New Point(96, 8)
        Me.ButtonSave.Text = "Salva"
        Me.ButtonModify.Location = New Point(184, 8)
        Me.ButtonModify.Text = "Modifica"
        Me.ButtonGenera.Location = New Point(272, 8)
        Me.ButtonGenera.Text = "Genera"
        Me.ButtonExit.Location = New Point(360, 8)
        Me.ButtonExit.Text = "Esci"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.AddRange(New Control() {Me.Dati_tecnologici, Me.Codulo_anteriore, Me.Cono_imbocco, Me.Guida_anteriore, Me.Dentatura, Me.Passo_dentatura, Me.Guida_posteriore, Me.Codulo_posteriore, Me.Dimensioni})
        Me.TabControl1.Location = New Point(8, 40)
        Me.TabControl1.Size = New Size(944, 470)
        Me.Dati_tecnologici.Text = "Dati tecnologici"
        Me.Codulo_anteriore.Text = "Codulo anteriore"
        Me.Cono_imbocco.Text = "Cono d'imbocco"
        Me.Guida_anteriore.Text = "Guida anteriore"
        Me.Dentatura.Text = "Dentatura"
        Me.Passo_dentatura.Text = "Passo dentatura"
        Me.Guida_posteriore.Text = "Guida posteriore"
        Me.Codulo_posteriore.Text = "Codulo posteriore"
        Me.Dimensioni.Text = "Dimensioni"
        '
        'Codulo_anteriore
        '
        Me.Codulo_anteriore.Controls.AddRange(New Control() {Me.Label2, Me.TextBoxd, Me.Label3, Me.TextBox1, Me.Label4, Me.TextBox2, Me.Label5, Me.TextBox3, Me.Label6, Me.TextBox4, Me.Label7, Me.TextBox5, Me.Label8, Me.TextBox6, Me.PictureBox1, Me.Button2, Me.TextBoxTipoCoduloAnt, Me.Button1, Me.ButtonDTCA})
        Me.Label2.Location = New Point(8, 24)
        Me.TextBoxd.Location = New Point(112, 24)
        Me.Label3.Location = New Point(8, 52)
        Me.TextBox1.Location = New Point(112, 52)
        Me.Label4.Location = New Point(8, 80)
        Me.TextBox2.Location = New Point(112, 80)
        Me.Label5.Location = New Point(8, 108)
        Me.TextBox3.Location = New Point(112, 108)
        Me.Label6.Location = New Point(8, 136)
        Me.TextBox4.Location = New Point(112, 136)
        Me.Label7.Location = New Point(8, 164)
        Me.TextBox5.Location = New Point(112, 164)
        Me.Label8.Location = New Point(8, 192)
        Me.TextBox6.Location = New Point(112, 192)
        Me.PictureBox1.Location = New Point(240, 24)
        Me.PictureBox1.Size = New Size(600, 400)
        Me.PictureBox1.BorderStyle = BorderStyle.FixedSingle
        Me.PictureBox1.SizeMode = PictureBoxSizeMode.Zoom
        Me.Button2.Location = New Point(112, 260)
        Me.Button2.Size = New Size(30, 23)
        Me.Button2.Text = "-"
        Me.TextBoxTipoCoduloAnt.Location = New Point(146, 261)
        Me.TextBoxTipoCoduloAnt.Size = New Size(40, 20)
        Me.TextBoxTipoCoduloAnt.ReadOnly = True
        Me.Button1.Location = New Point(190, 260)
        Me.Button1.Size = New Size(30, 23)
        Me.Button1.Text = "+"
        Me.ButtonDTCA.Location = New Point(8, 296)
        Me.ButtonDTCA.Size = New Size(150, 23)
        Me.ButtonDTCA.Text = "Dati tecnologici"
        '
        'Cono_imbocco
        '
        Me.Cono_imbocco.Controls.AddRange(New Control() {Me.Label18, Me.TextBox14, Me.Label17, Me.TextBox13, Me.Label16, Me.TextBox12, Me.Label15, Me.TextBox11, Me.Label14, Me.TextBox10, Me.Label13, Me.TextBox9, Me.Label12, Me.TextBox8, Me.PictureBox2, Me.Button4, Me.TextBoxTipoConoImb, Me.Button5, Me.Button3})
        Me.Label18.Location = New Point(8, 24)
        Me.TextBox14.Location = New Point(112, 24)
        Me.Label17.Location = New Point(8, 52)
        Me.TextBox13.Location = New Point(112, 52)
        Me.Label16.Location = New Point(8, 80)
        Me.TextBox12.Location = New Point(112, 80)
        Me.Label15.Location = New Point(8, 108)
        Me.TextBox11.Location = New Point(112, 108)
        Me.Label14.Location = New Point(8, 136)
        Me.TextBox10.Location = New Point(112, 136)
        Me.Label13.Location = New Point(8, 164)
        Me.TextBox9.Location = New Point(112, 164)
        Me.Label12.Location = New Point(8, 192)
        Me.TextBox8.Location = New Point(112, 192)
        Me.PictureBox2.Location = New Point(240, 24)
        Me.PictureBox2.Size = New Size(600, 400)
        Me.PictureBox2.BorderStyle = BorderStyle.FixedSingle
        Me.PictureBox2.SizeMode = PictureBoxSizeMode.Zoom
        Me.Button4.Location = New Point(112, 260)
        Me.Button4.Size = New Size(30, 23)
        Me.Button4.Text = "-"
        Me.TextBoxTipoConoImb.Location = New Point(146, 261)
        Me.TextBoxTipoConoImb.Size = New Size(40, 20)
        Me.TextBoxTipoConoImb.ReadOnly = True
        Me.Button5.Location = New Point(190, 260)
        Me.Button5.Size = New Size(30, 23)
        Me.Button5.Text = "+"
        Me.Button3.Location = New Point(8, 296)
        Me.Button3.Size = New Size(150, 23)
        Me.Button3.Text = "Dati tecnologici"
        '
        'Guida_anteriore
        '
        Me.Guida_anteriore.Controls.AddRange(New Control() {Me.Label20, Me.TextBox16, Me.Label21, Me.TextBox17, Me.Label22, Me.TextBox18, Me.Label23, Me.TextBox19, Me.Label24, Me.TextBox20, Me.Label25, Me.TextBox21, Me.Label26, Me.TextBox22, Me.PictureBox3, Me.Button7, Me.TextBoxTipoGuidaAnt, Me.Button8, Me.Button6})
        Me.Label20.Location = New Point(8, 24)
        Me.TextBox16.Location = New Point(112, 24)
        Me.Label21.Location = New Point(8, 52)
        Me.TextBox17.Location = New Point(112, 52)
        Me.Label22.Location = New Point(8, 80)
        Me.TextBox18.Location = New Point(112, 80)
        Me.Label23.Location = New Point(8, 108)
        Me.TextBox19.Location = New Point(112, 108)
        Me.Label24.Location = New Point(8, 136)
        Me.TextBox20.Location = New Point(112, 136)
        Me.Label25.Location = New Point(8, 164)
        Me.TextBox21.Location = New Point(112, 164)
        Me.Label26.Location = New Point(8, 192)
        Me.TextBox22.Location = New Point(112, 192)
        Me.PictureBox3.Location = New Point(240, 24)
        Me.PictureBox3.Size = New Size(600, 400)
        Me.PictureBox3.BorderStyle = BorderStyle.FixedSingle
        Me.PictureBox3.SizeMode = PictureBoxSizeMode.Zoom
        Me.Button7.Location = New Point(112, 260)
        Me.Button7.Size = New Size(30, 23)
        Me.Button7.Text = "-"
        Me.TextBoxTipoGuidaAnt.Location = New Point(146, 261)
        Me.TextBoxTipoGuidaAnt.Size = New Size(40, 20)
        Me.TextBoxTipoGuidaAnt.ReadOnly = True
        Me.Button8.Location = New Point(190, 260)
        Me.Button8.Size = New Size(30, 23)
        Me.Button8.Text = "+"
        Me.Button6.Location = New Point(8, 296)
        Me.Button6.Size = New Size(150, 23)
        Me.Button6.Text = "Dati tecnologici"
        '
        'Dentatura
        '
        Me.Dentatura.Controls.AddRange(New Control() {Me.GroupBox3})
        Me.GroupBox3.Controls.AddRange(New Control() {Me.Label27, Me.Label34, Me.TextBox30, Me.Label33, Me.TextBox29, Me.Label32, Me.TextBox28, Me.Label31, Me.TextBox27, Me.Label30, Me.TextBox26, Me.Label29, Me.TextBox25, Me.Label28, Me.TextBox24, Me.PictureBox4, Me.Button10, Me.TextBoxTipoDentatura, Me.Button11, Me.Button9})
        Me.GroupBox3.Location = New Point(4, 4)
        Me.GroupBox3.Size = New Size(928, 436)
        Me.GroupBox3.Text = "Dentatura"
        Me.Label34.Location = New Point(8, 24)
        Me.TextBox30.Location = New Point(112, 24)
        Me.Label33.Location = New Point(8, 52)
        Me.TextBox29.Location = New Point(112, 52)
        Me.Label32.Location = New Point(8, 80)
        Me.TextBox28.Location = New Point(112, 80)
        Me.Label31.Location = New Point(8, 108)
        Me.TextBox27.Location = New Point(112, 108)
        Me.Label30.Location = New Point(8, 136)
        Me.TextBox26.Location = New Point(112, 136)
        Me.Label29.Location = New Point(8, 164)
        Me.TextBox25.Location = New Point(112, 164)
        Me.Label28.Location = New Point(8, 192)
        Me.TextBox24.Location = New Point(112, 192)
        Me.PictureBox4.Location = New Point(240, 24)
        Me.PictureBox4.Size = New Size(600, 400)
        Me.PictureBox4.BorderStyle = BorderStyle.FixedSingle
        Me.PictureBox4.SizeMode = PictureBoxSizeMode.Zoom
        Me.Label27.Location = New Point(8, 263)
        Me.Label27.Text = "Tipo"
        Me.Button10.Location = New Point(112, 260)
        Me.Button10.Size = New Size(30, 23)
        Me.Button10.Text = "-"
        Me.TextBoxTipoDentatura.Location = New Point(146, 261)
        Me.TextBoxTipoDentatura.Size = New Size(40, 20)
        Me.TextBoxTipoDentatura.ReadOnly = True
        Me.Button11.Location = New Point(190, 260)
        Me.Button11.Size = New Size(30, 23)
        Me.Button11.Text = "+"
        Me.Button9.Location = New Point(8, 296)
        Me.Button9.Size = New Size(150, 23)
        Me.Button9.Text = "Dati tecnologici"
        '
        'Passo_dentatura
        '
        Me.Passo_dentatura.Controls.AddRange(New Control() {Me.GroupBox8})
        Me.GroupBox8.Controls.AddRange(New Control() {Me.Label63, Me.Label73, Me.TextBox62, Me.Label72, Me.TextBox61, Me.Label71, Me.TextBox60, Me.Label70, Me.TextBox59, Me.Label69, Me.TextBox58, Me.Label68, Me.TextBox57, Me.Label67, Me.TextBox56, Me.Label65, Me.TextBox15, Me.Label78, Me.TextBox67, Me.Label77, Me.TextBox66, Me.Label75, Me.TextBox64, Me.Label74, Me.TextBox63, Me.Label66, Me.TextBox23, Me.Label76, Me.TextBox65, Me.Label79, Me.TextBox68, Me.PictureBox8})
        Me.GroupBox8.Location = New Point(4, 4)
        Me.GroupBox8.Size = New Size(928, 436)
        Me.GroupBox8.Text = "Passo dentatura"
        Me.Label73.Location = New Point(8, 24)
        Me.TextBox62.Location = New Point(112, 24)
        Me.Label72.Location = New Point(8, 49)
        Me.TextBox61.Location = New Point(112, 49)
        Me.Label71.Location = New Point(8, 74)
        Me.TextBox60.Location = New Point(112, 74)
        Me.Label70.Location = New Point(8, 99)
        Me.TextBox59.Location = New Point(112, 99)
        Me.Label69.Location = New Point(8, 124)
        Me.TextBox58.Location = New Point(112, 124)
        Me.Label68.Location = New Point(8, 149)
        Me.TextBox57.Location = New Point(112, 149)
        Me.Label67.Location = New Point(8, 174)
        Me.TextBox56.Location = New Point(112, 174)
        Me.Label65.Location = New Point(8, 199)
        Me.TextBox15.Location = New Point(112, 199)
        Me.Label78.Location = New Point(8, 224)
        Me.TextBox67.Location = New Point(112, 224)
        Me.Label77.Location = New Point(8, 249)
        Me.TextBox66.Location = New Point(112, 249)
        Me.Label75.Location = New Point(8, 274)
        Me.TextBox64.Location = New Point(112, 274)
        Me.Label74.Location = New Point(8, 299)
        Me.TextBox63.Location = New Point(112, 299)
        Me.Label66.Location = New Point(8, 324)
        Me.TextBox23.Location = New Point(112, 324)
        Me.Label76.Location = New Point(8, 349)
        Me.TextBox65.Location = New Point(112, 349)
        Me.Label79.Location = New Point(8, 374)
        Me.TextBox68.Location = New Point(112, 374)
        Me.PictureBox8.Location = New Point(240, 24)
        Me.PictureBox8.Size = New Size(600, 400)
        Me.PictureBox8.BorderStyle = BorderStyle.FixedSingle
        Me.PictureBox8.SizeMode = PictureBoxSizeMode.Zoom
        Me.Label63.Location = New Point(8, 399)
        Me.Label63.Text = "Passi e incrementi"
        '
        'Guida_posteriore
        '
        Me.Guida_posteriore.Controls.AddRange(New Control() {Me.GroupBox4})
        Me.GroupBox4.Controls.AddRange(New Control() {Me.Label35, Me.Label42, Me.TextBox38, Me.Label41, Me.TextBox37, Me.Label40, Me.TextBox36, Me.Label39, Me.TextBox35, Me.Label38, Me.TextBox34, Me.Label37, Me.TextBox33, Me.Label36, Me.TextBox32, Me.PictureBox5, Me.Button13, Me.TextBoxTipoGuidaPos, Me.Button14, Me.Button12})
        Me.GroupBox4.Location = New Point(4, 4)
        Me.GroupBox4.Size = New Size(928, 436)
        Me.GroupBox4.Text = "Guida posteriore"
        Me.Label42.Location = New Point(8, 24)
        Me.TextBox38.Location = New Point(112, 24)
        Me.Label41.Location = New Point(8, 52)
        Me.TextBox37.Location = New Point(112, 52)
        Me.Label40.Location = New Point(8, 80)
        Me.TextBox36.Location = New Point(112, 80)
        Me.Label39.Location = New Point(8, 108)
        Me.TextBox35.Location = New Point(112, 108)
        Me.Label38.Location = New Point(8, 136)
        Me.TextBox34.Location = New Point(112, 136)
        Me.Label37.Location = New Point(8, 164)
        Me.TextBox33.Location = New Point(112, 164)
        Me.Label36.Location = New Point(8, 192)
        Me.TextBox32.Location = New Point(112, 192)
        Me.PictureBox5.Location = New Point(240, 24)
        Me.PictureBox5.Size = New Size(600, 400)
        Me.PictureBox5.BorderStyle = BorderStyle.FixedSingle
        Me.PictureBox5.SizeMode = PictureBoxSizeMode.Zoom
        Me.Label35.Location = New Point(8, 263)
        Me.Label35.Text = "Tipo"
        Me.Button13.Location = New Point(112, 260)
        Me.Button13.Size = New Size(30, 23)
        Me.Button13.Text = "-"
        Me.TextBoxTipoGuidaPos.Location = New Point(146, 261)
        Me.TextBoxTipoGuidaPos.Size = New Size(40, 20)
        Me.TextBoxTipoGuidaPos.ReadOnly = True
        Me.Button14.Location = New Point(190, 260)
        Me.Button14.Size = New Size(30, 23)
        Me.Button14.Text = "+"
        Me.Button12.Location = New Point(8, 296)
        Me.Button12.Size = New Size(150, 23)
        Me.Button12.Text = "Dati tecnologici"
        '
        'Codulo_posteriore
        '
        Me.Codulo_posteriore.Controls.AddRange(New Control() {Me.GroupBox5})
        Me.GroupBox5.Controls.AddRange(New Control() {Me.Label43, Me.Label50, Me.TextBox46, Me.Label49, Me.TextBox45, Me.Label48, Me.TextBox44, Me.Label47, Me.TextBox43, Me.Label46, Me.TextBox42, Me.Label45, Me.TextBox41, Me.Label44, Me.TextBox40, Me.Label64, Me.TextBox7, Me.PictureBox6, Me.Button16, Me.TextBoxTipoCoduloPos, Me.Button17, Me.Button15})
        Me.GroupBox5.Location = New Point(4, 4)
        Me.GroupBox5.Size = New Size(928, 436)
        Me.GroupBox5.Text = "Codulo posteriore"
        Me.Label50.Location = New Point(8, 24)
        Me.TextBox46.Location = New Point(112, 24)
        Me.Label49.Location = New Point(8, 52)
        Me.TextBox45.Location = New Point(112, 52)
        Me.Label48.Location = New Point(8, 80)
        Me.TextBox44.Location = New Point(112, 80)
        Me.Label47.Location = New Point(8, 108)
        Me.TextBox43.Location = New Point(112, 108)
        Me.Label46.Location = New Point(8, 136)
        Me.TextBox42.Location = New Point(112, 136)
        Me.Label45.Location = New Point(8, 164)
        Me.TextBox41.Location = New Point(112, 164)
        Me.Label44.Location = New Point(8, 192)
        Me.TextBox40.Location = New Point(112, 192)
        Me.Label64.Location = New Point(8, 220)
        Me.TextBox7.Location = New Point(112, 220)
        Me.PictureBox6.Location = New Point(240, 24)
        Me.PictureBox6.Size = New Size(600, 400)
        Me.PictureBox6.BorderStyle = BorderStyle.FixedSingle
        Me.PictureBox6.SizeMode = PictureBoxSizeMode.Zoom
        Me.Label43.Location = New Point(8, 263)
        Me.Label43.Text = "Tipo"
        Me.Button16.Location = New Point(112, 260)
        Me.Button16.Size = New Size(30, 23)
        Me.Button16.Text = "-"
        Me.TextBoxTipoCoduloPos.Location = New Point(146, 261)
        Me.TextBoxTipoCoduloPos.Size = New Size(40, 20)
        Me.TextBoxTipoCoduloPos.ReadOnly = True
        Me.Button17.Location = New Point(190, 260)
        Me.Button17.Size = New Size(30, 23)
        Me.Button17.Text = "+"
        Me.Button15.Location = New Point(8, 296)
        Me.Button15.Size = New Size(150, 23)
        Me.Button15.Text = "Dati tecnologici"
        '
        'Dimensioni
        '
        Me.Dimensioni.Controls.AddRange(New Control() {Me.GroupBox6})
        Me.GroupBox6.Controls.AddRange(New Control() {Me.Label61, Me.Label57, Me.TextBox49, Me.Label56, Me.TextBox48, Me.Label55, Me.TextBox47, Me.Label54, Me.TextBox39, Me.Label53, Me.TextBox31, Me.PictureBox7})
        Me.GroupBox6.Location = New Point(4, 4)
        Me.GroupBox6.Size = New Size(928, 436)
        Me.GroupBox6.Text = "Dimensioni grezzo"
        Me.Label57.Location = New Point(8, 24)
        Me.TextBox49.Location = New Point(112, 24)
        Me.Label56.Location = New Point(8, 52)
        Me.TextBox48.Location = New Point(112, 52)
        Me.Label55.Location = New Point(8, 80)
        Me.TextBox47.Location = New Point(112, 80)
        Me.Label54.Location = New Point(8, 108)
        Me.TextBox39.Location = New Point(112, 108)
        Me.Label53.Location = New Point(8, 136)
        Me.TextBox31.Location = New Point(112, 136)
        Me.PictureBox7.Location = New Point(240, 24)
        Me.PictureBox7.Size = New Size(600, 400)
        Me.PictureBox7.BorderStyle = BorderStyle.FixedSingle
        Me.PictureBox7.SizeMode = PictureBoxSizeMode.Zoom
        Me.Label61.Location = New Point(8, 164)
        Me.Label61.Text = "Grezzo"
        '
        'Dati_tecnologici
        '
        Me.Dati_tecnologici.Controls.AddRange(New Control() {Me.Label84, Me.Label86, Me.TextBox76, Me.Label85, Me.TextBox74, Me.Label87, Me.TextBox77, Me.Label88, Me.TextBox75, Me.Label89, Me.TextBox73, Me.Label83, Me.TextBox72, Me.Label82, Me.TextBox71, Me.Label81, Me.TextBox70, Me.Label80, Me.TextBox69, Me.Label95, Me.TextBox85, Me.Label94, Me.TextBox83, Me.Label96, Me.TextBox86, Me.Label97, Me.TextBox84, Me.Label98, Me.TextBox82, Me.Label93, Me.TextBox81, Me.Label92, Me.TextBox80, Me.Label91, Me.TextBox79, Me.Label90, Me.TextBox78, Me.Label113, Me.TextBox103, Me.Label112, Me.TextBox101, Me.Label114, Me.TextBox104, Me.Label115, Me.TextBox102, Me.Label116, Me.TextBox100, Me.Label111, Me.TextBox99, Me.Label110, Me.TextBox98, Me.Label109, Me.TextBox97, Me.Label108, Me.TextBox96, Me.Label104, Me.TextBox94, Me.Label103, Me.TextBox92, Me.Label105, Me.TextBox95, Me.Label106, Me.TextBox93, Me.Label107, Me.TextBox91, Me.Label102, Me.TextBox90, Me.Label101, Me.TextBox89, Me.Label100, Me.TextBox88, Me.Label99, Me.TextBox87, Me.GroupBox7})
        Me.Label84.Location = New Point(8, 8)
        Me.Label84.Text = "Dati tecnologici"
        Me.Label86.Location = New Point(8, 36)
        Me.Label86.Text = "Dato 1"
        Me.TextBox76.Location = New Point(112, 36)
        Me.Label85.Location = New Point(8, 62)
        Me.Label85.Text = "Dato 2"
        Me.TextBox74.Location = New Point(112, 62)
        Me.Label87.Location = New Point(8, 88)
        Me.Label87.Text = "Dato 3"
        Me.TextBox77.Location = New Point(112, 88)
        Me.Label88.Location = New Point(8, 114)
        Me.Label88.Text = "Dato 4"
        Me.TextBox75.Location = New Point(112, 114)
        Me.Label89.Location = New Point(8, 140)
        Me.Label89.Text = "Dato 5"
        Me.TextBox73.Location = New Point(112, 140)
        Me.Label83.Location = New Point(8, 166)
        Me.Label83.Text = "Dato 6"
        Me.TextBox72.Location = New Point(112, 166)
        Me.Label82.Location = New Point(8, 192)
        Me.Label82.Text = "Dato 7"
        Me.TextBox71.Location = New Point(112, 192)
        Me.Label81.Location = New Point(8, 218)
        Me.Label81.Text = "Dato 8"
        Me.TextBox70.Location = New Point(112, 218)
        Me.Label80.Location = New Point(8, 244)
        Me.Label80.Text = "Dato 9"
        Me.TextBox69.Location = New Point(112, 244)
        Me.Label95.Location = New Point(8, 270)
        Me.Label95.Text = "Dato 10"
        Me.TextBox85.Location = New Point(112, 270)
        Me.Label94.Location = New Point(8, 296)
        Me.Label94.Text = "Dato 11"
        Me.TextBox83.Location = New Point(112, 296)
        Me.Label96.Location = New Point(8, 322)
        Me.Label96.Text = "Dato 12"
        Me.TextBox86.Location = New Point(112, 322)
        Me.Label97.Location = New Point(224, 36)
        Me.Label97.Text = "Dato 13"
        Me.TextBox84.Location = New Point(328, 36)
        Me.Label98.Location = New Point(224, 62)
        Me.Label98.Text = "Dato 14"
        Me.TextBox82.Location = New Point(328, 62)
        Me.Label93.Location = New Point(224, 88)
        Me.Label93.Text = "Dato 15"
        Me.TextBox81.Location = New Point(328, 88)
        Me.Label92.Location = New Point(224, 114)
        Me.Label92.Text = "Dato 16"
        Me.TextBox80.Location = New Point(328, 114)
        Me.Label91.Location = New Point(224, 140)
        Me.Label91.Text = "Dato 17"
        Me.TextBox79.Location = New Point(328, 140)
        Me.Label90.Location = New Point(224, 166)
        Me.Label90.Text = "Dato 18"
        Me.TextBox78.Location = New Point(328, 166)
        Me.Label113.Location = New Point(224, 192)
        Me.Label113.Text = "Dato 19"
        Me.TextBox103.Location = New Point(328, 192)
        Me.Label112.Location = New Point(224, 218)
        Me.Label112.Text = "Dato 20"
        Me.TextBox101.Location = New Point(328, 218)
        Me.Label114.Location = New Point(224, 244)
        Me.Label114.Text = "Dato 21"
        Me.TextBox104.Location = New Point(328, 244)
        Me.Label115.Location = New Point(224, 270)
        Me.Label115.Text = "Dato 22"
        Me.TextBox102.Location = New Point(328, 270)
        Me.Label116.Location = New Point(224, 296)
        Me.Label116.Text = "Dato 23"
        Me.TextBox100.Location = New Point(328, 296)
        Me.Label111.Location = New Point(224, 322)
        Me.Label111.Text = "Dato 24"
        Me.TextBox99.Location = New Point(328, 322)
        Me.Label110.Location = New Point(440, 36)
        Me.Label110.Text = "Dato 25"
        Me.TextBox98.Location = New Point(544, 36)
        Me.Label109.Location = New Point(440, 62)
        Me.Label109.Text = "Dato 26"
        Me.TextBox97.Location = New Point(544, 62)
        Me.Label108.Location = New Point(440, 88)
        Me.Label108.Text = "Dato 27"
        Me.TextBox96.Location = New Point(544, 88)
        Me.Label104.Location = New Point(440, 114)
        Me.Label104.Text = "Dato 28"
        Me.TextBox94.Location = New Point(544, 114)
        Me.Label103.Location = New Point(440, 140)
        Me.Label103.Text = "Dato 29"
        Me.TextBox92.Location = New Point(544, 140)
        Me.Label105.Location = New Point(440, 166)
        Me.Label105.Text = "Dato 30"
        Me.TextBox95.Location = New Point(544, 166)
        Me.Label106.Location = New Point(440, 192)
        Me.Label106.Text = "Dato 31"
        Me.TextBox93.Location = New Point(544, 192)
        Me.Label107.Location = New Point(440, 218)
        Me.Label107.Text = "Dato 32"
        Me.TextBox91.Location = New Point(544, 218)
        Me.Label102.Location = New Point(440, 244)
        Me.Label102.Text = "Dato 33"
        Me.TextBox90.Location = New Point(544, 244)
        Me.Label101.Location = New Point(440, 270)
        Me.Label101.Text = "Dato 34"
        Me.TextBox89.Location = New Point(544, 270)
        Me.Label100.Location = New Point(440, 296)
        Me.Label100.Text = "Dato 35"
        Me.TextBox88.Location = New Point(544, 296)
        Me.Label99.Location = New Point(440, 322)
        Me.Label99.Text = "Dato 36"
        Me.TextBox87.Location = New Point(544, 322)
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.AddRange(New Control() {Me.Label62, Me.Label10, Me.TextBox52, Me.Label51, Me.TextBox51, Me.Label52, Me.TextBox50, Me.Label58, Me.TextBox55, Me.Label60, Me.TextBox54, Me.Label59, Me.TextBox53})
        Me.GroupBox7.Location = New Point(656, 36)
        Me.GroupBox7.Size = New Size(270, 230)
        Me.GroupBox7.Text = "Verifica codifica"
        Me.Label62.Location = New Point(8, 20)
        Me.Label62.Size = New Size(250, 23)
        Me.Label62.Text = "Tipo scelto per ogni sezione"
        Me.Label10.Location = New Point(8, 48)
        Me.Label10.Text = "Codulo anteriore"
        Me.TextBox52.Location = New Point(112, 48)
        Me.TextBox52.Size = New Size(40, 20)
        Me.TextBox52.ReadOnly = True
        Me.Label51.Location = New Point(8, 76)
        Me.Label51.Text = "Cono d'imbocco"
        Me.TextBox51.Location = New Point(112, 76)
        Me.TextBox51.Size = New Size(40, 20)
        Me.TextBox51.ReadOnly = True
        Me.Label52.Location = New Point(8, 104)
        Me.Label52.Text = "Guida anteriore"
        Me.TextBox50.Location = New Point(112, 104)
        Me.TextBox50.Size = New Size(40, 20)
        Me.TextBox50.ReadOnly = True
        Me.Label58.Location = New Point(8, 132)
        Me.Label58.Text = "Dentatura"
        Me.TextBox55.Location = New Point(112, 132)
        Me.TextBox55.Size = New Size(40, 20)
        Me.TextBox55.ReadOnly = True
        Me.Label60.Location = New Point(8, 160)
        Me.Label60.Text = "Guida posteriore"
        Me.TextBox54.Location = New Point(112, 160)
        Me.TextBox54.Size = New Size(40, 20)
        Me.TextBox54.ReadOnly = True
        Me.Label59.Location = New Point(8, 188)
        Me.Label59.Text = "Codulo posteriore"
        Me.TextBox53.Location = New Point(112, 188)
        Me.TextBox53.Size = New Size(40, 20)
        Me.TextBox53.ReadOnly = True
        '
        'Form1
        '
        Me.ClientSize = New Size(960, 536)
        Me.Controls.AddRange(New Control() {Me.ButtonApri, Me.ButtonSave, Me.ButtonModify, Me.ButtonGenera, Me.ButtonExit, Me.TabControl1, Me.StatusBar1})
        Me.Menu = Me.MainMenu1
        Me.Text = "JalbeBex"
        Me.ResumeLayout(False)
    End Sub

End Class
