' Declares the main window's controls as WithEvents fields, so event handlers elsewhere in the
' class can attach to them with Handles clauses, and holds the Shared Main entry point. Main can
' redirect four shared folder paths from the JALBEBEX environment variable: the program root and
' its Macro, Dati and Immagini subfolders. It does this before it creates and runs Form1, so the
' form sees the chosen paths from the moment it is built. Each path Main assigns ends with a
' directory separator, so a file name can be appended directly.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Labels and a group box; being WithEvents, any of them can be the target of a Handles clause.
    ''' </summary>
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' STAThread puts the UI thread in a single-threaded apartment, which Windows Forms needs for
    ''' COM-based features such as the open and save file dialogs declared below.
    ''' </summary>
    <STAThread()> Public Shared Sub Main()
        ' JALBEBEX, when set, names the program folder that holds Macro, Dati and Immagini.
        Dim Cartella As String = Environ("JALBEBEX")
        ' When the variable is unset or empty, this block is skipped and the four paths keep the
        ' values they already hold. A value of only spaces passes this test, and GetFullPath then
        ' throws before any window opens.
        If Cartella <> "" Then
            ' GetFullPath resolves a relative value against the current directory. TrimEnd then
            ' strips trailing separators so that exactly one is appended. For example, "C:\Prog\\"
            ' becomes "C:\Prog\", and "prog" with current directory C:\work becomes
            ' "C:\work\prog\".
            PathMain = IO.Path.GetFullPath(Cartella).TrimEnd(IO.Path.DirectorySeparatorChar) & IO.Path.DirectorySeparatorChar
            ' The subfolder paths are built from PathMain by concatenation, so they stay
            ' consistent with the root and also end in a separator.
            PathFileCn = PathMain & "Macro" & IO.Path.DirectorySeparatorChar
            PathFileDati = PathMain & "Dati" & IO.Path.DirectorySeparatorChar
            PathImage = PathMain & "Immagini" & IO.Path.DirectorySeparatorChar
        End If
        ' Application.Run shows the form and blocks until it closes, so Main returns only when the
        ' program ends.
        Application.Run(New Form1)
    End Sub

    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    ''' <summary>
    ''' Tab pages of the form's tab control, in the order they are declared here.
    ''' </summary>
    Friend WithEvents Dati_tecnologici As System.Windows.Forms.TabPage
    Friend WithEvents Codulo_anteriore As System.Windows.Forms.TabPage
    Friend WithEvents Cono_imbocco As System.Windows.Forms.TabPage
    Friend WithEvents Guida_anteriore As System.Windows.Forms.TabPage
    Friend WithEvents Dentatura As System.Windows.Forms.TabPage
    Friend WithEvents Guida_posteriore As System.Windows.Forms.TabPage
    Friend WithEvents Codulo_posteriore As System.Windows.Forms.TabPage
    Friend WithEvents Dimensioni As System.Windows.Forms.TabPage
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Passo_dentatura As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Menu items; their Click handlers bind through WithEvents.
    ''' </summary>
    Friend WithEvents MenuCopiaDa As System.Windows.Forms.MenuItem
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents MenuCopiaSu As System.Windows.Forms.MenuItem
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonApri As System.Windows.Forms.Button
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents MenuApri As System.Windows.Forms.MenuItem
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    ''' <summary>
    ''' Save dialog used from the UI thread; it relies on the STAThread apartment set on Main.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Open dialog, with the same single-threaded apartment requirement as the save dialog.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Panel of the form's status bar.
    ''' </summary>
    Friend WithEvents StatusBarPanel5 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handler can touch these controls
    ''' directly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    ''' <summary>
    ''' Another status bar panel, declared apart from StatusBarPanel5.
    ''' </summary>
    Friend WithEvents StatusBarPanel4 As System.Windows.Forms.StatusBarPanel
#End Region


End Class
