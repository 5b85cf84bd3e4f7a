Module Variabili

    Public Ora_Segnale As DateTime = Now

    ' ******************************************************* Percorsi comuni
    Public Percorso_SFW As String

    Public Percorso_IMG As String

    Public Function Percorso_Software() As String

        Dim sStartupPath As String
        sStartupPath = Application.StartupPath
        ' Mid returns the last character, so the platform's separator is added only when missing and
        ' callers can append names directly.
        If Mid(sStartupPath, sStartupPath.Length) <> System.IO.Path.DirectorySeparatorChar Then sStartupPath += System.IO.Path.DirectorySeparatorChar
        Return sStartupPath

    End Function

    Public Function Percorso_Immagini() As String
        ' Definizione della diectory dove visualizzare le immagini del software
        ' Depends on the trailing separator of Percorso_Software, and also ends with one.
        Return Percorso_Software() & "Immagini" & System.IO.Path.DirectorySeparatorChar
    End Function
End Module
