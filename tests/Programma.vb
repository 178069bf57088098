Imports JalbeBex.Module1

''' <summary>
''' A program folder for one test, as JALBEBEX gives the program: Dati with a copy of the sample,
''' an empty Macro and the build's Immagini.
''' </summary>
Friend Module Programma

    Friend Function Cartella() As String
        Dim Sep As Char = Path.DirectorySeparatorChar
        Dim Base As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd(Sep) & Sep
        Dim Dir As String = Path.Combine(Path.GetTempPath(), "JalbeBex" & Guid.NewGuid().ToString("N")) & Sep
        Directory.CreateDirectory(Dir & "Dati")
        Directory.CreateDirectory(Dir & "Macro")
        File.Copy(Base & "Dati" & Sep & "Dati.bro", Dir & "Dati" & Sep & "Dati.bro")
        PathFileDati = Dir & "Dati" & Sep
        PathFileCn = Dir & "Macro" & Sep
        PathImage = Base & "Immagini" & Sep
        Return Dir
    End Function

    ''' <summary>Opens a file of the folder's Dati the way File > Apri does, answering its dialog.</summary>
    Friend Function Apri(ByVal F As JalbeBex.Form1, ByVal Nome As String) As List(Of String)
        Using R As New Risposte With {.NomeFile = PathFileDati & Nome}
            F.MenuApri.PerformClick()
            Return R.Messaggi
        End Using
    End Function

    ''' <summary>A started and shown main window with the sample opened in a new folder.</summary>
    Friend Function FormConCampione() As JalbeBex.Form1
        Cartella()
        Dim F As New JalbeBex.Form1
        F.Show()
        Apri(F, "Dati.bro")
        Return F
    End Function
End Module
