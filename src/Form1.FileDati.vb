Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Windows.Forms

Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    ' ######################################################################################
#Region " DISPLAY "
    ''' <summary>
    ''' Writes the form's state as a plain text file of 151 lines. It holds a ten-line header block
    ''' with a title, a rule line and "[...]" captions, then bare values in a fixed order.
    ''' ReadVariabili reads the same 151 lines back in the same order, so any field added, removed
    ''' or moved here must change at the same position there too. Only the file name comes from the
    ''' dialog, and the folder is always PathFileDati.
    ''' </summary>
    Public Sub WriteVariabili()
        SaveFileDialog1.InitialDirectory = PathFileDati
        ' Clearing the name first means a cancelled dialog leaves FileName empty, so an earlier
        ' choice is never taken as a new save.
        SaveFileDialog1.FileName = ""
        ' The DialogResult returned by ShowDialog is not used. Whether to save is decided only by
        ' FileName being non-empty after the dialog closes.
        SaveFileDialog1.ShowDialog()
        If SaveFileDialog1.FileName = "" Then
            ' Assigning NomeFileDati to itself leaves it unchanged, so a cancelled save keeps the
            ' previous name for a later ReadVariabili. Nothing is opened or written on this path.
            NomeFileDati = NomeFileDati
            MsgBox("Dati non salvati!", MsgBoxStyle.Exclamation)
        Else
            ' Keeps only the name after the last path separator, so the file is always written under
            ' PathFileDati whatever folder was picked in the dialog. For example,
            ' "C:\Altro\prova.dat" becomes "prova.dat". PathFileDati must end with a separator
            ' because it is joined directly.
            NomeFileDati = Microsoft.VisualBasic.Right(SaveFileDialog1.FileName, Len(SaveFileDialog1.FileName) - InStrRev(SaveFileDialog1.FileName, IO.Path.DirectorySeparatorChar))
            ' OpenMode.Output replaces any existing file of that name. File number 1 must not
            ' already be open elsewhere when this runs.
            FileOpen(1, PathFileDati + NomeFileDati, OpenMode.Output)
            ' ReadVariabili skips the first five lines, from this title through
            ' "[NomeDrivePCMCIA]", with five bare LineInput calls. Their text can change, but
            ' their count cannot.
            PrintLine(1, "FILE DATI JALBEBEX")
            PrintLine(1, "----------------------")
            PrintLine(1, "[NomeFileDati]")
            ' The name is stored here only as text. ReadVariabili skips this line and never sets
            ' NomeFileDati from the file.
            PrintLine(1, "JALBEBEX - [" & NomeFileDati & "]")
            PrintLine(1, "[NomeDrivePCMCIA]")
            ' Each header is followed by exactly one value line. ReadVariabili drops each header
            ' with a bare LineInput and takes the value from the next line.
            PrintLine(1, NomeDrivePCMCIA)
            PrintLine(1, "[AbVisualInterno]")
            PrintLine(1, AbVisualInterno)
            PrintLine(1, "[NomeVisualEsterno]")
            PrintLine(1, NomeVisualEsterno)
            ' From here on no headers are written. A reader can only find each value by its
            ' position, so inserting, removing or reordering lines changes the file format.
            PrintLine(1, TextBox49.Text)
            ' LineInput reads up to the next line break. A value containing a line break would
            ' therefore be read back as two lines and shift every later field by one.
            PrintLine(1, TextBox48.Text)
            PrintLine(1, TextBox47.Text)
            PrintLine(1, TextBox39.Text)
            PrintLine(1, TextBox31.Text)
            ' Each type code is written just before the values of its group. The code and its
            ' values must stay together and in this order.
            PrintLine(1, TipoCoduloAnt)
            ' The front shank group is TipoCoduloAnt followed by seven values: TextBoxd, then
            ' TextBox1 to TextBox6. The cone, front guide and rear guide groups also carry seven
            ' values each.
            PrintLine(1, TextBoxd.Text)
            PrintLine(1, TextBox1.Text)
            PrintLine(1, TextBox2.Text)
            PrintLine(1, TextBox3.Text)
            PrintLine(1, TextBox4.Text)
            PrintLine(1, TextBox5.Text)
            PrintLine(1, TextBox6.Text)
            ' No separator line comes between groups, so the reader can tell where one group ends
            ' only by counting lines.
            PrintLine(1, TipoConoImbocco)
            PrintLine(1, TextBox14.Text)
            PrintLine(1, TextBox13.Text)
            PrintLine(1, TextBox12.Text)
            PrintLine(1, TextBox11.Text)
            PrintLine(1, TextBox10.Text)
            PrintLine(1, TextBox9.Text)
            PrintLine(1, TextBox8.Text)
            PrintLine(1, TipoGuidaAnt)
            PrintLine(1, TextBox22.Text)
            PrintLine(1, TextBox21.Text)
            PrintLine(1, TextBox20.Text)
            PrintLine(1, TextBox19.Text)
            PrintLine(1, TextBox18.Text)
            PrintLine(1, TextBox17.Text)
            PrintLine(1, TextBox16.Text)
            ' The toothing group is the longest. After TipoDentatura come 22 values: TextBox30 to
            ' TextBox24, then TextBox62 to TextBox56, then eight more ending with TextBox68.
            PrintLine(1, TipoDentatura)
            PrintLine(1, TextBox30.Text)
            PrintLine(1, TextBox29.Text)
            PrintLine(1, TextBox28.Text)
            PrintLine(1, TextBox27.Text)
            PrintLine(1, TextBox26.Text)
            PrintLine(1, TextBox25.Text)
            PrintLine(1, TextBox24.Text)
            PrintLine(1, TextBox62.Text)
            PrintLine(1, TextBox61.Text)
            PrintLine(1, TextBox60.Text)
            PrintLine(1, TextBox59.Text)
            PrintLine(1, TextBox58.Text)
            PrintLine(1, TextBox57.Text)
            PrintLine(1, TextBox56.Text)
            PrintLine(1, TextBox15.Text)
            PrintLine(1, TextBox67.Text)
            PrintLine(1, TextBox66.Text)
            PrintLine(1, TextBox64.Text)
            PrintLine(1, TextBox63.Text)
            PrintLine(1, TextBox23.Text)
            PrintLine(1, TextBox65.Text)
            PrintLine(1, TextBox68.Text)
            PrintLine(1, TipoGuidaPos)
            PrintLine(1, TextBox38.Text)
            PrintLine(1, TextBox37.Text)
            PrintLine(1, TextBox36.Text)
            PrintLine(1, TextBox35.Text)
            PrintLine(1, TextBox34.Text)
            PrintLine(1, TextBox33.Text)
            PrintLine(1, TextBox32.Text)
            ' The rear shank group has eight values, TextBox46 to TextBox40 and then TextBox7,
            ' which closes the numeric part of the file.
            PrintLine(1, TipoCoduloPos)
            PrintLine(1, TextBox46.Text)
            PrintLine(1, TextBox45.Text)
            PrintLine(1, TextBox44.Text)
            PrintLine(1, TextBox43.Text)
            PrintLine(1, TextBox42.Text)
            PrintLine(1, TextBox41.Text)
            PrintLine(1, TextBox40.Text)
            PrintLine(1, TextBox7.Text)
            ' From here lines alternate between a label's text and the value beside it, so each
            ' value is saved with its caption. A pair must not be split.
            PrintLine(1, Label86.Text)
            ' These 36 label and value pairs fill the last 72 lines of the file.
            PrintLine(1, TextBox76.Text)
            PrintLine(1, Label85.Text)
            PrintLine(1, TextBox74.Text)
            PrintLine(1, Label87.Text)
            PrintLine(1, TextBox77.Text)
            PrintLine(1, Label88.Text)
            PrintLine(1, TextBox75.Text)
            PrintLine(1, Label89.Text)
            PrintLine(1, TextBox73.Text)
            PrintLine(1, Label83.Text)
            PrintLine(1, TextBox72.Text)
            PrintLine(1, Label82.Text)
            PrintLine(1, TextBox71.Text)
            PrintLine(1, Label81.Text)
            PrintLine(1, TextBox70.Text)
            PrintLine(1, Label80.Text)
            PrintLine(1, TextBox69.Text)
            PrintLine(1, Label95.Text)
            PrintLine(1, TextBox85.Text)
            PrintLine(1, Label94.Text)
            PrintLine(1, TextBox83.Text)
            PrintLine(1, Label96.Text)
            PrintLine(1, TextBox86.Text)
            PrintLine(1, Label97.Text)
            PrintLine(1, TextBox84.Text)
            PrintLine(1, Label98.Text)
            PrintLine(1, TextBox82.Text)
            PrintLine(1, Label93.Text)
            PrintLine(1, TextBox81.Text)
            PrintLine(1, Label92.Text)
            PrintLine(1, TextBox80.Text)
            PrintLine(1, Label91.Text)
            PrintLine(1, TextBox79.Text)
            PrintLine(1, Label90.Text)
            PrintLine(1, TextBox78.Text)
            PrintLine(1, Label113.Text)
            PrintLine(1, TextBox103.Text)
            PrintLine(1, Label112.Text)
            PrintLine(1, TextBox101.Text)
            PrintLine(1, Label114.Text)
            PrintLine(1, TextBox104.Text)
            PrintLine(1, Label115.Text)
            PrintLine(1, TextBox102.Text)
            PrintLine(1, Label116.Text)
            PrintLine(1, TextBox100.Text)
            PrintLine(1, Label111.Text)
            PrintLine(1, TextBox99.Text)
            PrintLine(1, Label110.Text)
            PrintLine(1, TextBox98.Text)
            PrintLine(1, Label109.Text)
            PrintLine(1, TextBox97.Text)
            PrintLine(1, Label108.Text)
            PrintLine(1, TextBox96.Text)
            PrintLine(1, Label104.Text)
            PrintLine(1, TextBox94.Text)
            PrintLine(1, Label103.Text)
            PrintLine(1, TextBox92.Text)
            PrintLine(1, Label105.Text)
            PrintLine(1, TextBox95.Text)
            PrintLine(1, Label106.Text)
            PrintLine(1, TextBox93.Text)
            PrintLine(1, Label107.Text)
            PrintLine(1, TextBox91.Text)
            PrintLine(1, Label102.Text)
            PrintLine(1, TextBox90.Text)
            PrintLine(1, Label101.Text)
            PrintLine(1, TextBox89.Text)
            PrintLine(1, Label100.Text)
            PrintLine(1, TextBox88.Text)
            PrintLine(1, Label99.Text)
            PrintLine(1, TextBox87.Text)

            ' FileClose flushes and releases file number 1, the same number ReadVariabili opens.
            ' The confirmation below appears only after the close has finished.
            FileClose(1)
            ' Reports the full path actually written, which may differ from the folder shown in
            ' the dialog.
            MsgBox("Dati aggiornati e salvati in " & PathFileDati + NomeFileDati, MsgBoxStyle.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Reads PathFileDati &amp; NomeFileDati back line by line in the order WriteVariabili writes it.
    ''' </summary>
    Public Sub ReadVariabili()
        ' The path is PathFileDati joined with the current NomeFileDati, and no dialog is shown. A
        ' missing file makes FileOpen throw before any field is changed.
        FileOpen(1, PathFileDati + NomeFileDati, OpenMode.Input)
        ' The title, the "[...]" headers and the "JALBEBEX - [name]" line are passed over.
        LineInput(1) : LineInput(1) : LineInput(1) : LineInput(1) : LineInput(1)
        ' Only these three header values are restored into variables. NomeFileDati keeps whatever
        ' value it had before the call.
        NomeDrivePCMCIA = LineInput(1)
        LineInput(1)
        AbVisualInterno = LineInput(1)
        LineInput(1)
        NomeVisualEsterno = LineInput(1)
        ' PrintLine wrote the type numbers with a space around them, which Val passes over.
        TextBox49.Text = LineInput(1)
        ' If the file is shorter than 151 lines, LineInput throws at end of file. Fields assigned
        ' before that point already hold the file's values, and the rest keep their old ones.
        TextBox48.Text = LineInput(1)
        TextBox47.Text = LineInput(1)
        TextBox39.Text = LineInput(1)
        TextBox31.Text = LineInput(1)
        ' Val turns the saved line back into a number. An empty or non-numeric line gives 0
        ' without raising an error.
        TipoCoduloAnt = Val(LineInput(1))
        TextBoxd.Text = LineInput(1)
        TextBox1.Text = LineInput(1)
        TextBox2.Text = LineInput(1)
        TextBox3.Text = LineInput(1)
        TextBox4.Text = LineInput(1)
        TextBox5.Text = LineInput(1)
        TextBox6.Text = LineInput(1)
        TipoConoImbocco = Val(LineInput(1))
        TextBox14.Text = LineInput(1)
        TextBox13.Text = LineInput(1)
        TextBox12.Text = LineInput(1)
        TextBox11.Text = LineInput(1)
        TextBox10.Text = LineInput(1)
        TextBox9.Text = LineInput(1)
        TextBox8.Text = LineInput(1)
        TipoGuidaAnt = Val(LineInput(1))
        TextBox22.Text = LineInput(1)
        TextBox21.Text = LineInput(1)
        TextBox20.Text = LineInput(1)
        TextBox19.Text = LineInput(1)
        TextBox18.Text = LineInput(1)
        TextBox17.Text = LineInput(1)
        TextBox16.Text = LineInput(1)
        TipoDentatura = Val(LineInput(1))
        TextBox30.Text = LineInput(1)
        TextBox29.Text = LineInput(1)
        TextBox28.Text = LineInput(1)
        TextBox27.Text = LineInput(1)
        TextBox26.Text = LineInput(1)
        TextBox25.Text = LineInput(1)
        TextBox24.Text = LineInput(1)
        TextBox62.Text = LineInput(1)
        TextBox61.Text = LineInput(1)
        TextBox60.Text = LineInput(1)
        TextBox59.Text = LineInput(1)
        TextBox58.Text = LineInput(1)
        TextBox57.Text = LineInput(1)
        TextBox56.Text = LineInput(1)
        TextBox15.Text = LineInput(1)
        TextBox67.Text = LineInput(1)
        TextBox66.Text = LineInput(1)
        TextBox64.Text = LineInput(1)
        TextBox63.Text = LineInput(1)
        TextBox23.Text = LineInput(1)
        TextBox65.Text = LineInput(1)
        TextBox68.Text = LineInput(1)
        TipoGuidaPos = Val(LineInput(1))
        TextBox38.Text = LineInput(1)
        TextBox37.Text = LineInput(1)
        TextBox36.Text = LineInput(1)
        TextBox35.Text = LineInput(1)
        TextBox34.Text = LineInput(1)
        TextBox33.Text = LineInput(1)
        TextBox32.Text = LineInput(1)
        TipoCoduloPos = Val(LineInput(1))
        TextBox46.Text = LineInput(1)
        TextBox45.Text = LineInput(1)
        TextBox44.Text = LineInput(1)
        TextBox43.Text = LineInput(1)
        TextBox42.Text = LineInput(1)
        TextBox41.Text = LineInput(1)
        TextBox40.Text = LineInput(1)
        TextBox7.Text = LineInput(1)
        ' Caption text is loaded from the file and overwrites whatever these labels show at the
        ' moment.
        Label86.Text = LineInput(1)
        TextBox76.Text = LineInput(1)
        Label85.Text = LineInput(1)
        TextBox74.Text = LineInput(1)
        Label87.Text = LineInput(1)
        TextBox77.Text = LineInput(1)
        Label88.Text = LineInput(1)
        TextBox75.Text = LineInput(1)
        Label89.Text = LineInput(1)
        TextBox73.Text = LineInput(1)
        Label83.Text = LineInput(1)
        TextBox72.Text = LineInput(1)
        Label82.Text = LineInput(1)
        TextBox71.Text = LineInput(1)
        Label81.Text = LineInput(1)
        TextBox70.Text = LineInput(1)
        Label80.Text = LineInput(1)
        TextBox69.Text = LineInput(1)
        Label95.Text = LineInput(1)
        TextBox85.Text = LineInput(1)
        Label94.Text = LineInput(1)
        TextBox83.Text = LineInput(1)
        Label96.Text = LineInput(1)
        TextBox86.Text = LineInput(1)
        Label97.Text = LineInput(1)
        TextBox84.Text = LineInput(1)
        Label98.Text = LineInput(1)
        TextBox82.Text = LineInput(1)
        Label93.Text = LineInput(1)
        TextBox81.Text = LineInput(1)
        Label92.Text = LineInput(1)
        TextBox80.Text = LineInput(1)
        Label91.Text = LineInput(1)
        TextBox79.Text = LineInput(1)
        Label90.Text = LineInput(1)
        TextBox78.Text = LineInput(1)
        Label113.Text = LineInput(1)
        TextBox103.Text = LineInput(1)
        Label112.Text = LineInput(1)
        TextBox101.Text = LineInput(1)
        Label114.Text = LineInput(1)
        TextBox104.Text = LineInput(1)
        Label115.Text = LineInput(1)
        TextBox102.Text = LineInput(1)
        Label116.Text = LineInput(1)
        TextBox100.Text = LineInput(1)
        Label111.Text = LineInput(1)
        TextBox99.Text = LineInput(1)
        Label110.Text = LineInput(1)
        TextBox98.Text = LineInput(1)
        Label109.Text = LineInput(1)
        TextBox97.Text = LineInput(1)
        Label108.Text = LineInput(1)
        TextBox96.Text = LineInput(1)
        Label104.Text = LineInput(1)
        TextBox94.Text = LineInput(1)
        Label103.Text = LineInput(1)
        TextBox92.Text = LineInput(1)
        Label105.Text = LineInput(1)
        TextBox95.Text = LineInput(1)
        Label106.Text = LineInput(1)
        TextBox93.Text = LineInput(1)
        Label107.Text = LineInput(1)
        TextBox91.Text = LineInput(1)
        Label102.Text = LineInput(1)
        TextBox90.Text = LineInput(1)
        Label101.Text = LineInput(1)
        TextBox89.Text = LineInput(1)
        Label100.Text = LineInput(1)
        TextBox88.Text = LineInput(1)
        Label99.Text = LineInput(1)
        TextBox87.Text = LineInput(1)

        ' Only variables and control text change here. No selection, drawing or DisplayVerifica
        ' call follows, so pictures and check colours match the loaded type codes only once those
        ' methods run.
        FileClose(1)
    End Sub
#End Region
    ' ######################################################################################
#Region " DISPLAY - Verifica Codifica "
    ''' <summary>
    ''' Copies the six type codes into the check boxes. Each group's label turns green and its flag
    ''' is set True only when the code reads as a positive number.
    ''' </summary>
    Public Sub DisplayVerifica()
        ' Check boxes and type boxes are not paired in numeric order. TextBox50 gets the front
        ' guide, 51 the cone, 52 the front shank, 53 the rear shank, 54 the rear guide and 55 the
        ' toothing.
        TextBox50.Text = TextBoxTipoGuidaAnt.Text
        TextBox51.Text = TextBoxTipoConoImb.Text
        TextBox52.Text = TextBoxTipoCoduloAnt.Text
        TextBox53.Text = TextBoxTipoCoduloPos.Text
        TextBox54.Text = TextBoxTipoGuidaPos.Text
        TextBox55.Text = TextBoxTipoDentatura.Text
        ' Val reads only the leading number. "12abc" gives 12 and is green, while "", "abc", "0"
        ' and "-3" give 0 or less and are red. The same pattern holds for the five checks below.
        If Val(TextBoxTipoCoduloAnt.Text) > 0 Then
            Label10.ForeColor = Color.Green
            ' The flag is set in the same branch as the colour, so the flag and the label always
            ' agree.
            CodAnt = True
        Else
            Label10.ForeColor = Color.Red
            CodAnt = False
        End If
        ' These checks read the TextBoxTipo boxes, not the Tipo variables. SelezionaTipoGuidaPos
        ' and SelezionaTipoCoduloPosteriore copy their variables into such boxes, so a code loaded
        ' by ReadVariabili is judged only after the matching selection method has run.
        If Val(TextBoxTipoConoImb.Text) > 0 Then
            Label51.ForeColor = Color.Green
            ConImb = True
        Else
            Label51.ForeColor = Color.Red
            ConImb = False
        End If
        If Val(TextBoxTipoGuidaAnt.Text) > 0 Then
            Label52.ForeColor = Color.Green
            GuiAnt = True
        Else
            Label52.ForeColor = Color.Red
            GuiAnt = False
        End If
        If Val(TextBoxTipoDentatura.Text) > 0 Then
            Label58.ForeColor = Color.Green
            Den = True
        Else
            Label58.ForeColor = Color.Red
            Den = False
        End If
        ' The rear guide check colours Label60, while the rear shank check below colours Label59.
        If Val(TextBoxTipoGuidaPos.Text) > 0 Then
            Label60.ForeColor = Color.Green
            GuiPos = True
        Else
            Label60.ForeColor = Color.Red
            GuiPos = False
        End If
        ' Every call sets all six labels and all six flags in one branch or the other. The result
        ' therefore depends only on the current box text and never on an earlier call.
        If Val(TextBoxTipoCoduloPos.Text) > 0 Then
            Label59.ForeColor = Color.Green
            CodPos = True
        Else
            Label59.ForeColor = Color.Red
            CodPos = False
        End If
    End Sub
#End Region

End Class
