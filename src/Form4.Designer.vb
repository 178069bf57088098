Partial Public Class Form4
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPagePCMCIA As System.Windows.Forms.TabPage
    Friend WithEvents TabPageVisualizzatore As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxPCMCIA As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxVisualInterno As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxVisualEsterno As System.Windows.Forms.TextBox
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonAnnulla As System.Windows.Forms.Button
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPagePCMCIA = New System.Windows.Forms.TabPage()
        Me.TabPageVisualizzatore = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBoxPCMCIA = New System.Windows.Forms.TextBox()
        Me.CheckBoxVisualInterno = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxVisualEsterno = New System.Windows.Forms.TextBox()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.ButtonAnnulla = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPagePCMCIA, Me.TabPageVisualizzatore})
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Size = New System.Drawing.Size(384, 128)
        '
        'TabPagePCMCIA
        '
        Me.TabPagePCMCIA.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.TextBoxPCMCIA})
        Me.TabPagePCMCIA.Text = "PCMCIA"
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Size = New System.Drawing.Size(360, 20)
        Me.Label1.Text = "Unita' o cartella della PCMCIA Card (con il separatore finale)"
        Me.TextBoxPCMCIA.Location = New System.Drawing.Point(8, 40)
        Me.TextBoxPCMCIA.Size = New System.Drawing.Size(360, 20)
        '
        'TabPageVisualizzatore
        '
        Me.TabPageVisualizzatore.Controls.AddRange(New System.Windows.Forms.Control() {Me.CheckBoxVisualInterno, Me.Label2, Me.TextBoxVisualEsterno})
        Me.TabPageVisualizzatore.Text = "Visualizzatore"
        Me.CheckBoxVisualInterno.Location = New System.Drawing.Point(8, 12)
        Me.CheckBoxVisualInterno.Size = New System.Drawing.Size(360, 20)
        Me.CheckBoxVisualInterno.Text = "Utilizza visualizzatore interno"
        Me.Label2.Location = New System.Drawing.Point(8, 40)
        Me.Label2.Size = New System.Drawing.Size(360, 20)
        Me.Label2.Text = "Comando del visualizzatore esterno"
        Me.TextBoxVisualEsterno.Location = New System.Drawing.Point(8, 60)
        Me.TextBoxVisualEsterno.Size = New System.Drawing.Size(360, 20)
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(236, 144)
        Me.ButtonOK.Text = "OK"
        '
        'ButtonAnnulla
        '
        Me.ButtonAnnulla.Location = New System.Drawing.Point(317, 144)
        Me.ButtonAnnulla.Text = "Annulla"
        '
        'Form4
        '
        Me.AcceptButton = Me.ButtonOK
        Me.CancelButton = Me.ButtonAnnulla
        Me.ClientSize = New System.Drawing.Size(400, 176)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabControl1, Me.ButtonOK, Me.ButtonAnnulla})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "Form4"
        Me.Text = "Impostazioni"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
