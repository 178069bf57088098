Partial Public Class Form3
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
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ColumnVariabile As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnValore As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonAnnulla As System.Windows.Forms.Button
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ColumnVariabile = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnValore = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.ButtonAnnulla = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnVariabile, Me.ColumnValore})
        Me.DataGridView1.Location = New System.Drawing.Point(8, 8)
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(304, 400)
        '
        'ColumnVariabile
        '
        Me.ColumnVariabile.HeaderText = "Variabile"
        Me.ColumnVariabile.ReadOnly = True
        '
        'ColumnValore
        '
        Me.ColumnValore.HeaderText = "Valore"
        Me.ColumnValore.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(156, 416)
        Me.ButtonOK.Text = "Conferma"
        '
        'ButtonAnnulla
        '
        Me.ButtonAnnulla.Location = New System.Drawing.Point(237, 416)
        Me.ButtonAnnulla.Text = "Annulla"
        '
        'Form3
        '
        Me.CancelButton = Me.ButtonAnnulla
        Me.ClientSize = New System.Drawing.Size(320, 448)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.DataGridView1, Me.ButtonOK, Me.ButtonAnnulla})
        Me.Name = "Form3"
        Me.Text = "Variabili CN"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
