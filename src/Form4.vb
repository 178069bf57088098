Partial Public Class Form4

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The dialog opens on the settings in force.
        TextBoxPCMCIA.Text = NomeDrivePCMCIA
        CheckBoxVisualInterno.Checked = AbVisualInterno
        TextBoxVisualEsterno.Text = NomeVisualEsterno

    End Sub

    ''' <summary>
    ''' OK stores the settings in Module1; the next Salva writes them into the data file.
    ''' </summary>
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        NomeDrivePCMCIA = TextBoxPCMCIA.Text
        AbVisualInterno = CheckBoxVisualInterno.Checked
        NomeVisualEsterno = TextBoxVisualEsterno.Text
        Me.Close()
    End Sub

    Private Sub ButtonAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAnnulla.Click
        Me.Close()
    End Sub
End Class
