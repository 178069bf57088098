Partial Public Class Form5

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any load failure jumps to label 10 to report it.
        On Error GoTo 10
        RichTextBox1.LoadFile(PathFileCn & NomeFileCn, RichTextBoxStreamType.PlainText)
        MsgBox("Dati letti da " & PathFileCn & NomeFileCn & ".", MsgBoxStyle.Information)
        ' Skip the failure message after a successful read.
        GoTo 20

10:
        MsgBox("Impossibile leggere il file " & PathFileCn + NomeFileCn & ".", MsgBoxStyle.Critical)
20:
    End Sub
End Class
