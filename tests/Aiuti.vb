' Helpers of the tests: they wait while pumping the window's messages, as the program's own loop
' does, and tell which of the Immagini files a switch shows.
Friend Module Aiuti

    Private ReadOnly Nomi As String() = {"Vuoto", "ON", "OFF", "Piu", "Zero", "Meno"}

    Friend Function Attendi(Condizione As Func(Of Boolean), Optional Secondi As Double = 5) As Boolean
        Dim Fine As DateTime = Now.AddSeconds(Secondi)
        Do Until Condizione()
            If Now > Fine Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return True
    End Function

    ' Each file is one flat colour, so the centre pixel tells them apart.
    Private Function Colore(Immagine As Image) As Color
        Return CType(Immagine, Bitmap).GetPixel(Immagine.Width \ 2, Immagine.Height \ 2)
    End Function

    Friend Function Mostrati(Menu As FRM_Menu) As String
        Dim Colori = Nomi.Select(Function(N) Colore(Image.FromFile(Percorso_Immagini() & N & ".jpg"))).ToList()
        Dim Dip As PictureBox() = {Menu.DIP1, Menu.DIP2, Menu.DIP3, Menu.DIP4, Menu.DIP5, Menu.DIP6, Menu.DIP7, Menu.DIP8, Menu.DIP9, Menu.DIP10, Menu.DIP11, Menu.DIP12}
        Return String.Join(" ", Dip.Select(Function(D) Nomi(Colori.IndexOf(Colore(D.Image)))))
    End Function

    Friend Function Apri_Menu() As FRM_Menu
        Dim Menu As New FRM_Menu
        Menu.Show()
        Return Menu
    End Function

End Module
