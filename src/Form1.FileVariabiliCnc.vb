' Writes a CNC program file, optionally recomputing the variables first, as lines "#n=value" for
' indices 500 to 999 between "%" lines, closed by a #3006 line and M30.
Option Strict Off
Option Explicit On
Partial Public Class Form1
	Inherits System.Windows.Forms.Form

    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel

	Public Sub WriteFileVariabiliCnc()
    Dim Ix As Object

        If AbCalcVarCN = True Then
            Call ElaboraVarModule()
        End If
        Call ImpostaMessaggi()

        FileOpen(1, PathFileCn + NomeFileCn, OpenMode.Output)

        PrintLine(1, "%")

        For Ix = 500 To 999
            ' Empty entries are stored back into VarCN as "#0", so index 500 left blank prints
            ' "#500=#0".
            If Len(VarCN(Ix)) = 0 Then
                VarCN(Ix) = "#0"
            End If
            PrintLine(1, "#" & Ix & "=" & VarCN(Ix))
        Next Ix
        PrintLine(1, "#3006=1 (VALORI AGGIORNATI)")
        PrintLine(1, "M30")
        PrintLine(1, "%")

        ' Closing before the status and message box flushes file number 1 so it can be reused.
        FileClose(1)
        StatusBarPanel1.Text = "File " & NomeFileCn & " generato"

        MsgBox("Dati generati in " & PathFileCn & NomeFileCn, MsgBoxStyle.Exclamation)

    End Sub


End Class
