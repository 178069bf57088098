Module Module1
    ''' <summary>
    ''' Holds 1001 untyped entries, indexes 0 through 1000.
    ''' </summary>
    Public VarCN(1000)
    Public PathMain = "C:\Programmi\IxtaTo\JalbeBex\"
    ''' <summary>
    ''' Folder paths end with a backslash because file names are appended directly, as in PathFileCn
    ''' &amp; NomeFileCn.
    ''' </summary>
    Public PathFileCn = "C:\Programmi\IxtaTo\JalbeBex\Macro\"
    Public PathFileDati = "C:\Programmi\IxtaTo\JalbeBex\Dati\"
    Public PathImage = "C:\Programmi\IxtaTo\JalbeBex\Immagini\"
    Public NomeFileCn = "Macrovar.dat"
    Public NomeFileDati = "Dati.bro"
    Public AbCalcVarCN As Boolean   'Patch per il calcolo delle variabili piena piccola
    '-----------------------------------------------
    Public NomeDrivePCMCIA As String
    Public AbVisualInterno As Boolean   'visualizzatore interno o esterno True = interno
    Public NomeVisualEsterno As String
    Public FileBroOpen As Boolean   'da usare per verificare se al momento biesegue un Broject apro altro .bro
End Module
