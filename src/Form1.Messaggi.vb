' Checks the entered dimensions against each other and against values in VarCN, showing one
' message box for each failed check. ImpostaMessaggi runs every check without stopping. Each
' failure puts its text in MSG and calls VMsg, which shows MSG with an icon chosen by STY.
Option Strict Off
Option Explicit On
Partial Public Class Form1
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Passes the text from ImpostaMessaggi to VMsg, so it must be set before each VMsg call.
	''' </summary>
	Private MSG As Object
	Private STY As Object

    
    Public Sub ImpostaMessaggi()
        If VarCN(722) < 0 Then
            MSG = "Lunghezza grezzo minore della lunghezza totale richiesta"
            Call VMsg()
        End If
        ' Val reads only a leading number, so blank text in TextBox48 counts as 0 and fails this
        ' check for any positive sum.
        If VarCN(555) + VarCN(861) > Val(TextBox48.Text) Then
            MSG = "Misura richiesta del codulo anteriore maggiore del diametro grezzo"
            Call VMsg()
        End If
        If VarCN(655) + VarCN(861) > Val(TextBox48.Text) Then
            MSG = "Misura richiesta del codulo posteriore maggiore del diametro grezzo"
            Call VMsg()
        End If
        If Val(TextBox29.Text) + VarCN(863) > Val(TextBox48.Text) Then
            MSG = "Misura richiesta del diam. massimo denti maggiore del diametro grezzo"
            Call VMsg()
        End If
        ' Sums and quotients of decimal lengths are inexact in binary, so these four checks allow
        ' 0.000001: 3.1 + 2.2 is 5.300000000000001, and 22.2 / 7.4 is 2.9999999999999996.
        ' The last two are written with Not so that NaN still fails them.
        If System.Math.Abs(Val(TextBox24.Text) - (Val(TextBox26.Text) + Val(TextBox27.Text))) > 0.000001 Then
            MSG = "Misure introdotte lunghezza dentatura non corrette"
            Call VMsg()
        End If
        If System.Math.Abs(Val(TextBox56.Text) - (Val(TextBox15.Text) + Val(TextBox67.Text))) > 0.000001 Then
            MSG = "Misure introdotte lunghezza denti alternati non corrette"
            Call VMsg()
        End If
        ' Math.Round rounds halves to even. For example, 30 / 7.5 gives 4, so VarCN(740) must be
        ' 4.
        If Not System.Math.Abs(VarCN(740) - System.Math.Round(Val(TextBox26.Text) / Val(TextBox56.Text))) <= 0.000001 Then
            MSG = "Misure lunghezze dentatura alternata e/o passo alternato non corrette"
            Call VMsg()
        End If
        ' VarCN(760) must be one more than the rounded quotient: 40 / 8 rounds to 5, so it must be
        ' 6.
        If Not System.Math.Abs(VarCN(760) - 1 - System.Math.Round(Val(TextBox27.Text) / Val(TextBox57.Text))) <= 0.000001 Then
            MSG = "Misure lunghezze dentatura costante e/o passo costante non corrette"
            Call VMsg()
        End If
    End Sub
    
	Public Sub VMsg()
		Select Case STY
			Case 0
				MsgBox(MSG, MsgBoxStyle.Critical)
			Case 1
				MsgBox(MSG, MsgBoxStyle.Exclamation)
			Case 2
				MsgBox(MSG, MsgBoxStyle.Information)
			Case Else
				MsgBox(MSG)
		End Select
	End Sub
	
    
End Class
