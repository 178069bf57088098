Imports System.Reflection

''' <summary>
''' Answers the modal windows that a job opens. Its Windows Forms timer ticks inside their message
''' loop: a message box is noted and closed, a file dialog gets NomeFile (Nothing cancels it), and
''' any other form is handed to Rispondi. The message box and file dialog are Mono's own forms.
''' </summary>
Friend NotInheritable Class Risposte
    Implements IDisposable

    Private WithEvents Orologio As New Timer With {.Interval = 50, .Enabled = True}
    Friend ReadOnly Messaggi As New List(Of String)
    Friend NomeFile As String
    Friend Rispondi As Action(Of Form)

    Private Sub Orologio_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Orologio.Tick
        For Each F As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not F.Visible Then Continue For
            If F.GetType().Name = "MessageBoxForm" Then
                Messaggi.Add(CStr(F.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(F)))
                F.Close()
            ElseIf F.GetType().Name = "DialogForm" Then
                Dim Bottoni = Controlli(F).OfType(Of Button)()
                If NomeFile Is Nothing Then
                    Bottoni.First(Function(B) B.Text.Contains("Cancel")).PerformClick()
                Else
                    Controlli(F).OfType(Of ComboBox)().ElementAt(1).Text = NomeFile
                    Bottoni.First(Function(B) B.Text.Contains("Save") OrElse B.Text.Contains("Open")).PerformClick()
                End If
            ElseIf Rispondi IsNot Nothing AndAlso F.Modal Then
                Rispondi(F)
            End If
        Next
    End Sub

    Private Shared Function Controlli(ByVal C As Control) As IEnumerable(Of Control)
        Return C.Controls.Cast(Of Control)().SelectMany(Function(Figlio) {Figlio}.Concat(Controlli(Figlio)))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Orologio.Dispose()
    End Sub
End Class
