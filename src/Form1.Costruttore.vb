' Sets up the main window's starting state and its cleanup. The constructor calls
' InitializeComponent first, because every later step uses controls it builds. It then keeps the
' form hidden, waits on a modal FormGhost dialog, and puts the window into a "no file open" state.
' In that state the tab control is hidden, editing and saving commands are disabled, the status
' bar asks for a .bro file, and FileBroOpen is False. Nothing in this file enables those commands
' again, so code that opens a file must do it. Dispose releases the Components container along
' with the form.
Imports System
Imports System.Data.OleDb
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' These controls are declared WithEvents, so methods with Handles clauses on them get their
    ''' events. Each field stays Nothing until something assigns it.
    ''' </summary>
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents StatusBarPanel3 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents MenuInfo As System.Windows.Forms.MenuItem
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    Friend WithEvents MenuAiuto As System.Windows.Forms.MenuItem
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents MenuEsci As System.Windows.Forms.MenuItem
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents MenuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents MenuOpzi As System.Windows.Forms.MenuItem
    Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents MenuFile As System.Windows.Forms.MenuItem
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents MenuItem20 As System.Windows.Forms.MenuItem
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox94 As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents TextBox96 As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents TextBox97 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox98 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox99 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' MainMenu1 holds menu items such as the MenuItem fields declared here. The constructor
    ''' disables several of them by name.
    ''' </summary>
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Builds the form and leaves it idle until a data file is opened. Every statement after
    ''' InitializeComponent dereferences a control, so moving any of them above that call would
    ''' throw a NullReferenceException.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Sets Visible to False, so the form stays hidden while the modal dialog below runs.
        Hide()
        Dim FormGhost As New FormGhost
        ' ShowDialog blocks the constructor until FormGhost closes. None of the setup below runs,
        ' and the form is not returned to its caller, until then.
        FormGhost.ShowDialog()
        ' Hides the whole tab control, so none of its pages can be seen or edited before a file is
        ' open.
        TabControl1.Hide()
        ' The save, modify and generate buttons are disabled, because with no file loaded they
        ' have nothing to act on.
        ButtonSave.Enabled = False
        ButtonModify.Enabled = False
        ButtonGenera.Enabled = False
        ' These menu items are turned off for the same reason as the buttons above, so no menu can
        ' reach those features early.
        MenuSalv.Enabled = False
        MenuModi.Enabled = False
        MenuItem7.Enabled = False
        MenuEditVarCN.Enabled = False
        MenuPCMCIA.Enabled = False
        MenuVisualizzatore.Enabled = False
        ' Tells the user the next step is to open a .bro data file, which matches the disabled
        ' controls.
        StatusBarPanel1.Text = "Apri un file dati brocce (.bro)"
        ' FileBroOpen is False together with the disabled controls above. Code that opens a file
        ' needs to change both, or they will disagree.
        FileBroOpen = False

    End Sub   'New

    'Form esegue l'eliminazione delle risorse chiamando dispose
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components is disposed only on an explicit Dispose, with disposing True, and not on the
        ' finalizer path. The Nothing check skips forms that never created a components container.
        If disposing Then
            If Not (Components Is Nothing) Then
                Components.Dispose()
            End If
        End If
        ' The base Dispose runs whatever the value of disposing, so the form's own handle and
        ' resources are always released.
        MyBase.Dispose(disposing)

    End Sub


End Class
