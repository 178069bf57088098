Partial Public Class Form3

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' One row for each variable that WriteFileVariabiliCnc writes, with its number and value.
        For Ix As Integer = 500 To 999
            DataGridView1.Rows.Add("#" & Ix, VarCN(Ix))
        Next Ix

    End Sub

    ''' <summary>
    ''' Stores the values back into VarCN. AbCalcVarCN False keeps them, for this form and the next
    ''' Genera, until a data file is opened again.
    ''' </summary>
    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        For Ix As Integer = 500 To 999
            VarCN(Ix) = DataGridView1.Rows(Ix - 500).Cells(1).Value
        Next Ix
        AbCalcVarCN = False
        Me.Close()
    End Sub

    Private Sub ButtonAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAnnulla.Click
        Me.Close()
    End Sub
End Class
