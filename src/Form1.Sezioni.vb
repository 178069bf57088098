' Switches three input panels on the form between component types and locks or unlocks the form's
' input fields. Each panel method loads a diagram bitmap from Module1.PathImage into the panel's
' picture box and sets every caption label of that panel; "*" marks a slot the chosen type does
' not use. SelezionaTipoGuidaPos and SelezionaTipoCoduloPos read the current TipoGuidaPos or
' TipoCoduloPos value, call the matching panel method, then echo the value into its textbox and
' set the status-bar prompt. The Dentatura methods are called directly and each rewrites both of
' their panels. ProteggiTextBox and SproteggiTextBox flip the same controls between locked and
' editable.
Option Strict Off
Option Explicit On
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Metodo che sceglie il tipo dentatura"
    ''' <summary>
    ''' Resets both Dentatura panels to the placeholder state. PictureBox4 and PictureBox8 get the
    ''' "Seleziona oggetto" bitmap, and all 7 labels of the first panel and all 15 of the second are
    ''' set to "*". DentaturaTipo3 repeats the second-panel reset word for word, so a label added to
    ''' that panel must be added in both places.
    ''' </summary>
    Sub DentaturaNonSelezionato()
        '----------------------------------------------------------
        PictureBox4.Image = Image.FromFile(Module1.PathImage + "Seleziona oggetto.bmp")
        ' Label34 down to Label28 are slots 1 to 7 of the first panel, in the order DentaturaTipo1
        ' and DentaturaTipo2 number them.
        Label34.Text = "*" : Label33.Text = "*" : Label32.Text = "*"
        Label31.Text = "*" : Label30.Text = "*" : Label29.Text = "*"
        Label28.Text = "*"
        '----------------------------------------------------------
        PictureBox8.Image = Image.FromFile(Module1.PathImage + "Seleziona oggetto.bmp")
        ' These fifteen run in slot order 1 to 15 as numbered in DentaturaTipo1: Label73 to
        ' Label67 are slots 1 to 7, then Label65, Label78, Label77, Label75, Label74, Label66,
        ' Label76 and Label79, so label numbers do not follow slot order.
        Label73.Text = "*" : Label72.Text = "*" : Label71.Text = "*"
        Label70.Text = "*" : Label69.Text = "*" : Label68.Text = "*"
        Label67.Text = "*" : Label65.Text = "*" : Label78.Text = "*"
        Label77.Text = "*" : Label75.Text = "*" : Label74.Text = "*"
        Label66.Text = "*" : Label76.Text = "*" : Label79.Text = "*"
        '----------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Fills slots 1, 2 and 7 of the first panel and slots 1, 2, 6 and 11 of the second, with "*"
    ''' everywhere else. Every label of both panels is written, so switching from type 2 to type 1
    ''' clears what type 2 put in slots 3 to 5 of the first panel and in slots 3 to 5, 7 to 10 and
    ''' 12 of the second.
    ''' </summary>
    Sub DentaturaTipo1()
        '----------------------------------------------------------
        PictureBox4.Image = Image.FromFile(Module1.PathImage + "Dentatura cost.bmp")
        Label34.Text = "Ø1°D" ' lab. 1
        Label33.Text = "Ømax" ' lab. 2
        Label32.Text = "*"    ' lab. 3
        Label31.Text = "*"    ' lab. 4
        Label30.Text = "*"    ' lab. 5
        Label29.Text = "*"    ' lab. 6
        ' Slot 7 shows L.tot.den in all three types, while slot 6 (Label29) stays "*" in every one
        ' of them.
        Label28.Text = "L.tot.den" ' lab. 7
        '----------------------------------------------------------
        PictureBox8.Image = Image.FromFile(Module1.PathImage + "Passo dentatura cost.bmp")
        Label73.Text = "P"      ' lab. 1
        Label72.Text = "L"      ' lab. 2 !!
        Label71.Text = "*"      ' lab. 3
        Label70.Text = "*"      ' lab. 4
        Label69.Text = "*"      ' lab. 5
        Label68.Text = "P.cost." ' lab. 6
        Label67.Text = "*"      ' lab. 7
        Label65.Text = "*"      ' lab. 8
        '
        Label78.Text = "*"      ' lab. 9
        Label77.Text = "*"      ' lab. 10
        ' Slot 11 is the only second-panel slot past 6 that type 1 uses.
        Label75.Text = "Inc.cst." ' lab. 11
        Label74.Text = "*"      ' lab. 12
        Label66.Text = "*"      ' lab. 13
        Label76.Text = "*"      ' lab. 14
        Label79.Text = "*"      ' lab. 15
        '----------------------------------------------------------
    End Sub
    ''' <summary>
    ''' The fullest layout: first panel slots 1 to 5 and 7, second panel slots 1 to 12. Slots 13 to
    ''' 15 (Label66, Label76, Label79) stay "*" under every Dentatura method here.
    ''' </summary>
    Sub DentaturaTipo2()
        '----------------------------------------------------------
        PictureBox4.Image = Image.FromFile(Module1.PathImage + "Dentatura alter.bmp")
        Label34.Text = "Ø1°D" ' lab. 1
        Label33.Text = "Ømax" ' lab. 2
        Label32.Text = "Øint" ' lab. 3
        Label31.Text = "L.p.c" ' lab. 4
        Label30.Text = "L.p.a" ' lab. 5
        Label29.Text = "*"    ' lab. 6
        Label28.Text = "L.tot.den" ' lab. 7
        '----------------------------------------------------------
        PictureBox8.Image = Image.FromFile(Module1.PathImage + "Passo dentatura alter.bmp")
        Label73.Text = "P"      ' lab. 1
        Label72.Text = "L"      ' lab. 2 !!
        Label71.Text = "P1"      ' lab. 3
        Label70.Text = "P2"      ' lab. 4
        Label69.Text = "QI"      ' lab. 5
        Label68.Text = "P.cost." ' lab. 6
        Label67.Text = "P.alte." ' lab. 7
        Label65.Text = "P.int." ' lab. 8
        '
        Label78.Text = "P.est." ' lab. 9
        Label77.Text = "alfa"   ' lab. 10
        Label75.Text = "Inc.cst." ' lab. 11
        Label74.Text = "Inc.alte." ' lab. 12
        Label66.Text = "*"      ' lab. 13
        Label76.Text = "*"      ' lab. 14
        Label79.Text = "*"      ' lab. 15
        '----------------------------------------------------------
    End Sub
    ''' <summary>
    ''' Labels the first panel like type 2 but with L.t.c and L.t.p in slots 4 and 5. It resets the
    ''' second panel exactly as DentaturaNonSelezionato does, so under type 3 that panel shows the
    ''' placeholder bitmap and no captions.
    ''' </summary>
    Sub DentaturaTipo3()
        '----------------------------------------------------------
        PictureBox4.Image = Image.FromFile(Module1.PathImage + "Dentatura elico.bmp")
        ' Without slot comments here, Label34 to Label28 are still slots 1 to 7 as in the other
        ' types.
        Label34.Text = "Ø1°D"
        Label33.Text = "Ømax"
        Label32.Text = "Øint"
        Label31.Text = "L.t.c"
        Label30.Text = "L.t.p"
        Label29.Text = "*"
        Label28.Text = "L.tot.den"
        '----------------------------------------------------------
        PictureBox8.Image = Image.FromFile(Module1.PathImage + "Seleziona oggetto.bmp")
        Label73.Text = "*" : Label72.Text = "*" : Label71.Text = "*"
        Label70.Text = "*" : Label69.Text = "*" : Label68.Text = "*"
        Label67.Text = "*" : Label65.Text = "*" : Label78.Text = "*"
        Label77.Text = "*" : Label75.Text = "*" : Label74.Text = "*"
        Label66.Text = "*" : Label76.Text = "*" : Label79.Text = "*"
        '----------------------------------------------------------
    End Sub
#End Region

#Region " Metodo che sceglie il tipo guida posteriore"
    ''' <summary>
    ''' Dispatches with separate If blocks; because 0 and 1 exclude each other, at most one panel
    ''' method runs. Any other value, for example 2, runs neither, so PictureBox5 and its labels
    ''' keep what the previous call showed, yet the textbox and status bar are still updated.
    ''' </summary>
    Sub SelezionaTipoGuidaPos()
        If TipoGuidaPos = 0 Then
            GuidaPosNonSelezionato()
        End If
        If TipoGuidaPos = 1 Then
            GuidaPosTipo1()
        End If
        ' Under Option Strict Off the type value is converted to text implicitly, so choosing type
        ' 1 leaves "1" in TextBoxTipoGuidaPos. It is written only after the panel method returns,
        ' so a failed bitmap load leaves the textbox and status bar unchanged.
        TextBoxTipoGuidaPos.Text = TipoGuidaPos
        '
        StatusBarPanel1.Text = "Inserire dati guida posteriore"
    End Sub
#End Region

#Region " Metodi che gestiscono la guida posteriore"
    ''' <summary>
    ''' Placeholder state for PictureBox5's panel: the "Seleziona oggetto" bitmap and "*" in all
    ''' seven labels, Label42 to Label36.
    ''' </summary>
    Sub GuidaPosNonSelezionato()
        PictureBox5.Image = Image.FromFile(Module1.PathImage + "Seleziona oggetto.bmp")
        Label42.Text = "*"
        Label41.Text = "*"
        Label40.Text = "*"
        Label39.Text = "*"
        Label38.Text = "*"
        Label37.Text = "*"
        Label36.Text = "*"
    End Sub
    ''' <summary>
    ''' Type 1 uses four of the seven slots, Label42, Label38, Label37 and Label36; Label41 to
    ''' Label39 stay "*".
    ''' </summary>
    Sub GuidaPosTipo1()
        ' Image.FromFile raises an exception when the file does not exist, which stops the method
        ' before any label changes. The path is joined by plain concatenation, so PathImage must
        ' already end with a directory separator.
        PictureBox5.Image = Image.FromFile(Module1.PathImage + "Guida posteriore.bmp")
        Label42.Text = "Øbass"
        Label41.Text = "*"
        Label40.Text = "*"
        Label39.Text = "*"
        Label38.Text = "L.bass"
        Label37.Text = "beta"
        Label36.Text = "L.guida"
    End Sub
#End Region

#Region " Metodo che sceglie il tipo codulo posteriore"
    ''' <summary>
    ''' Same dispatch pattern as SelezionaTipoGuidaPos, for values 0 to 3. A value outside that
    ''' range leaves PictureBox6 and its labels from the previous selection, while the textbox and
    ''' status bar still change.
    ''' </summary>
    Sub SelezionaTipoCoduloPosteriore()
        If TipoCoduloPos = 0 Then
            CoduloPosterioreNonSelezionato()
        End If
        If TipoCoduloPos = 1 Then
            CoduloPosterioreTipo1()
        End If
        If TipoCoduloPos = 2 Then
            CoduloPosterioreTipo2()
        End If
        If TipoCoduloPos = 3 Then
            CoduloPosterioreTipo3()
        End If
        ' Set only after the panel method returns, so an exception from Image.FromFile leaves the
        ' textbox and the status-bar prompt at their old values.
        TextBoxTipoCoduloPos.Text = TipoCoduloPos
        '
        StatusBarPanel1.Text = "Inserire dati codulo posteriore"
    End Sub
#End Region

#Region " Metodi che gestiscono il codulo posteriore"
    ''' <summary>
    ''' This panel has eight labels: Label50 to Label44 plus Label64, all reset to "*".
    ''' </summary>
    Sub CoduloPosterioreNonSelezionato()
        PictureBox6.Image = Image.FromFile(Module1.PathImage + "Seleziona oggetto.bmp")
        Label50.Text = "*"
        Label49.Text = "*"
        Label48.Text = "*"
        Label47.Text = "*"
        Label46.Text = "*"
        Label45.Text = "*"
        Label44.Text = "*"
        Label64.Text = "*"
    End Sub
    ''' <summary>
    ''' Every codulo type gives Label45, Label44 and Label64 the same captions, alfa, Lungh. and R.
    ''' Only the bitmap and the first five labels vary by type.
    ''' </summary>
    Sub CoduloPosterioreTipo1()
        PictureBox6.Image = Image.FromFile(Module1.PathImage + "Codulo pos Din1415.bmp")
        ' The single quotes around d are part of the displayed caption, as with 'd1' and 'D0' in
        ' the other types.
        Label50.Text = "'d'" : Label49.Text = "d1"
        Label48.Text = "m" : Label47.Text = "m2" : Label46.Text = "m1"
        Label45.Text = "alfa" : Label44.Text = "Lungh." : Label64.Text = "R"
    End Sub
    Sub CoduloPosterioreTipo2()
        PictureBox6.Image = Image.FromFile(Module1.PathImage + "Codulo pos Din1417.bmp")
        Label50.Text = "'d1'" : Label49.Text = "d2"
        Label48.Text = "L9" : Label47.Text = "L8" : Label46.Text = "L10"
        Label45.Text = "alfa" : Label44.Text = "Lungh." : Label64.Text = "R"
    End Sub
    ''' <summary>
    ''' Type 3 leaves Label49, Label47 and Label46 at "*", and Label48 shows the literal text 5.
    ''' </summary>
    Sub CoduloPosterioreTipo3()
        PictureBox6.Image = Image.FromFile(Module1.PathImage + "Codulo pos cilindrico.bmp")
        Label50.Text = "'D0'" : Label49.Text = "*"
        Label48.Text = "5" : Label47.Text = "*" : Label46.Text = "*"
        Label45.Text = "alfa" : Label44.Text = "Lungh." : Label64.Text = "R"
    End Sub
#End Region

#Region " Metodi che gestiscono i textbox chiusi"
    ''' <summary>
    ''' Locks nine blocks of input fields, separated by the dashed rules. It sets ReadOnly on each
    ''' text box, which keeps its text visible and selectable but blocks typing, and disables the
    ''' buttons listed with the block. SproteggiTextBox names exactly the same controls in the same
    ''' order. A control added to only one of the two lists would stay locked, or stay editable, for
    ''' good.
    ''' </summary>
    Sub ProteggiTextBox()
        '----------------------------------
        TextBox49.ReadOnly = True
        TextBox48.ReadOnly = True
        TextBox47.ReadOnly = True
        TextBox39.ReadOnly = True
        TextBox31.ReadOnly = True
        TextBoxd.ReadOnly = True
        '
        TextBox1.ReadOnly = True
        TextBox2.ReadOnly = True
        TextBox3.ReadOnly = True
        TextBox4.ReadOnly = True
        TextBox5.ReadOnly = True
        TextBox6.ReadOnly = True
        '
        Button1.Enabled = False
        Button2.Enabled = False
        '----------------------------------
        TextBox14.ReadOnly = True
        TextBox13.ReadOnly = True
        TextBox12.ReadOnly = True
        TextBox11.ReadOnly = True
        TextBox10.ReadOnly = True
        TextBox9.ReadOnly = True
        TextBox8.ReadOnly = True
        '
        Button4.Enabled = False
        Button5.Enabled = False
        '----------------------------------
        TextBox22.ReadOnly = True
        TextBox21.ReadOnly = True
        TextBox20.ReadOnly = True
        TextBox19.ReadOnly = True
        TextBox18.ReadOnly = True
        TextBox17.ReadOnly = True
        TextBox16.ReadOnly = True
        '
        Button7.Enabled = False
        Button8.Enabled = False
        '----------------------------------
        TextBox30.ReadOnly = True
        TextBox29.ReadOnly = True
        TextBox28.ReadOnly = True
        TextBox27.ReadOnly = True
        TextBox26.ReadOnly = True
        TextBox25.ReadOnly = True
        TextBox24.ReadOnly = True
        '
        Button10.Enabled = False
        Button11.Enabled = False
        '----------------------------------
        TextBox62.ReadOnly = True
        TextBox61.ReadOnly = True
        TextBox60.ReadOnly = True
        TextBox59.ReadOnly = True
        TextBox58.ReadOnly = True
        TextBox57.ReadOnly = True
        TextBox56.ReadOnly = True
        '
        TextBox15.ReadOnly = True
        TextBox67.ReadOnly = True
        TextBox66.ReadOnly = True
        TextBox64.ReadOnly = True
        TextBox63.ReadOnly = True
        TextBox23.ReadOnly = True
        TextBox65.ReadOnly = True
        TextBox68.ReadOnly = True
        '----------------------------------
        TextBox38.ReadOnly = True
        TextBox37.ReadOnly = True
        TextBox36.ReadOnly = True
        TextBox35.ReadOnly = True
        TextBox34.ReadOnly = True
        TextBox33.ReadOnly = True
        TextBox32.ReadOnly = True
        '
        Button13.Enabled = False
        Button14.Enabled = False
        '----------------------------------
        TextBox46.ReadOnly = True
        TextBox45.ReadOnly = True
        TextBox44.ReadOnly = True
        TextBox43.ReadOnly = True
        TextBox42.ReadOnly = True
        TextBox41.ReadOnly = True
        TextBox40.ReadOnly = True
        ' TextBox7 is likewise grouped with TextBox46 to TextBox40 in both methods.
        TextBox7.ReadOnly = True
        '
        Button16.Enabled = False
        Button17.Enabled = False
        '----------------------------------
        TextBox76.ReadOnly = True
        TextBox74.ReadOnly = True
        TextBox77.ReadOnly = True
        TextBox75.ReadOnly = True
        TextBox73.ReadOnly = True
        TextBox72.ReadOnly = True
        TextBox71.ReadOnly = True
        TextBox70.ReadOnly = True
        TextBox69.ReadOnly = True
        '
        TextBox85.ReadOnly = True
        TextBox83.ReadOnly = True
        TextBox86.ReadOnly = True
        TextBox84.ReadOnly = True
        TextBox82.ReadOnly = True
        TextBox81.ReadOnly = True
        TextBox80.ReadOnly = True
        TextBox79.ReadOnly = True
        TextBox78.ReadOnly = True
        '----------------------------------
        TextBox103.ReadOnly = True
        TextBox101.ReadOnly = True
        TextBox104.ReadOnly = True
        TextBox102.ReadOnly = True
        TextBox100.ReadOnly = True
        TextBox99.ReadOnly = True
        TextBox98.ReadOnly = True
        TextBox97.ReadOnly = True
        TextBox96.ReadOnly = True
        '
        TextBox94.ReadOnly = True
        TextBox92.ReadOnly = True
        TextBox95.ReadOnly = True
        TextBox93.ReadOnly = True
        TextBox91.ReadOnly = True
        TextBox90.ReadOnly = True
        TextBox89.ReadOnly = True
        TextBox88.ReadOnly = True
        TextBox87.ReadOnly = True
        '----------------------------------
    End Sub
    ''' <summary>
    ''' The reverse of ProteggiTextBox: the same fields become editable and the same buttons are
    ''' enabled again, until the next save locks them.
    ''' </summary>
    Sub SproteggiTextBox()
        '----------------------------------
        TextBox49.ReadOnly = False : TextBox48.ReadOnly = False : TextBox47.ReadOnly = False : TextBox39.ReadOnly = False
        ' The same twelve text boxes as the first ProteggiTextBox block, packed several per line.
        ' Each assignment is independent, so their order has no effect.
        TextBox31.ReadOnly = False : TextBoxd.ReadOnly = False : TextBox1.ReadOnly = False : TextBox2.ReadOnly = False
        TextBox3.ReadOnly = False : TextBox4.ReadOnly = False : TextBox5.ReadOnly = False : TextBox6.ReadOnly = False
        Button1.Enabled = True : Button2.Enabled = True
        '----------------------------------
        TextBox14.ReadOnly = False : TextBox13.ReadOnly = False : TextBox12.ReadOnly = False : TextBox11.ReadOnly = False
        TextBox10.ReadOnly = False : TextBox9.ReadOnly = False : TextBox8.ReadOnly = False
        Button4.Enabled = True : Button5.Enabled = True
        '----------------------------------
        TextBox22.ReadOnly = False : TextBox21.ReadOnly = False : TextBox20.ReadOnly = False : TextBox19.ReadOnly = False
        TextBox18.ReadOnly = False : TextBox17.ReadOnly = False : TextBox16.ReadOnly = False
        Button7.Enabled = True : Button8.Enabled = True
        '----------------------------------
        TextBox30.ReadOnly = False : TextBox29.ReadOnly = False : TextBox28.ReadOnly = False : TextBox27.ReadOnly = False
        TextBox26.ReadOnly = False : TextBox25.ReadOnly = False : TextBox24.ReadOnly = False
        Button10.Enabled = True : Button11.Enabled = True
        '----------------------------------
        TextBox62.ReadOnly = False : TextBox61.ReadOnly = False : TextBox60.ReadOnly = False : TextBox59.ReadOnly = False
        ' TextBox15 sits in this block here too, matching its place in ProteggiTextBox.
        TextBox58.ReadOnly = False : TextBox57.ReadOnly = False : TextBox56.ReadOnly = False : TextBox15.ReadOnly = False
        TextBox67.ReadOnly = False : TextBox66.ReadOnly = False : TextBox64.ReadOnly = False : TextBox63.ReadOnly = False
        TextBox23.ReadOnly = False : TextBox65.ReadOnly = False : TextBox68.ReadOnly = False
        '----------------------------------
        TextBox38.ReadOnly = False : TextBox37.ReadOnly = False : TextBox36.ReadOnly = False : TextBox35.ReadOnly = False
        TextBox34.ReadOnly = False : TextBox33.ReadOnly = False : TextBox32.ReadOnly = False
        Button13.Enabled = True : Button14.Enabled = True
        '----------------------------------
        TextBox46.ReadOnly = False : TextBox45.ReadOnly = False : TextBox44.ReadOnly = False : TextBox43.ReadOnly = False
        ' TextBox7 is re-enabled with this block, as it was locked with it.
        TextBox42.ReadOnly = False : TextBox41.ReadOnly = False : TextBox40.ReadOnly = False : TextBox7.ReadOnly = False
        Button16.Enabled = True : Button17.Enabled = True
        '----------------------------------
        TextBox76.ReadOnly = False : TextBox74.ReadOnly = False : TextBox77.ReadOnly = False : TextBox75.ReadOnly = False
        TextBox73.ReadOnly = False : TextBox72.ReadOnly = False : TextBox71.ReadOnly = False : TextBox70.ReadOnly = False
        TextBox69.ReadOnly = False : TextBox85.ReadOnly = False : TextBox83.ReadOnly = False : TextBox86.ReadOnly = False
        TextBox84.ReadOnly = False : TextBox82.ReadOnly = False : TextBox81.ReadOnly = False : TextBox80.ReadOnly = False
        TextBox79.ReadOnly = False : TextBox78.ReadOnly = False
        '----------------------------------
        TextBox103.ReadOnly = False : TextBox101.ReadOnly = False : TextBox104.ReadOnly = False : TextBox102.ReadOnly = False
        TextBox100.ReadOnly = False : TextBox99.ReadOnly = False : TextBox98.ReadOnly = False : TextBox97.ReadOnly = False
        TextBox96.ReadOnly = False : TextBox94.ReadOnly = False : TextBox92.ReadOnly = False : TextBox95.ReadOnly = False
        TextBox93.ReadOnly = False : TextBox91.ReadOnly = False : TextBox90.ReadOnly = False : TextBox89.ReadOnly = False
        TextBox88.ReadOnly = False : TextBox87.ReadOnly = False
        '----------------------------------
    End Sub
#End Region
End Class
