' Through the port as the program joins it: the RF receiver stand-in makes a real pseudo-terminal,
' linked here as COM1, "Connetti" opens it, and each line is written to the receiver's input.
Public Class Test_Seriale
    Implements IDisposable

    Private ReadOnly Ricevitore As Process
    Private ReadOnly Menu As FRM_Menu

    Public Sub New()
        Ricevitore = Process.Start(New ProcessStartInfo("bash", "ricevitore.sh COM1") With {.UseShellExecute = False, .RedirectStandardInput = True})
        Assert.True(Attendi(Function() IO.File.Exists("COM1")))
        Menu = Apri_Menu()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Menu.Dispose()
        Ricevitore.StandardInput.Close()
        Ricevitore.WaitForExit()
    End Sub

    ' Sends a line and waits until the program has logged it.
    Private Sub Invia(Riga As String)
        Dim Inizio As Integer = Menu.TXT_LOG.TextLength
        Ricevitore.StandardInput.WriteLine(Riga)
        Ricevitore.StandardInput.Flush()
        Assert.True(Attendi(Function() Menu.TXT_LOG.Text.IndexOf(Riga, Inizio) >= 0), Riga)
    End Sub

    <Fact>
    Public Sub Connetti_apre_la_porta_scelta_e_la_richiude()
        Menu.CMB_Baud.SelectedIndex = 6
        Menu.BT_ApriCOM.PerformClick()
        Assert.True(Menu.SerialPort1.IsOpen)
        Assert.Equal("Disconnetti", Menu.BT_ApriCOM.Text)
        Assert.Equal("Porta COM1 Aperta (115200/8/N/1)", Menu.StatusBar_COM.Text)
        Assert.Equal(115200, Menu.SerialPort1.BaudRate)
        Assert.Contains("Connessione Avvenuta", Menu.TXT_LOG.Text)

        Menu.BT_ApriCOM.PerformClick()
        Assert.False(Menu.SerialPort1.IsOpen)
        Assert.Equal("Connetti", Menu.BT_ApriCOM.Text)
        Assert.Equal("Porta COM Chiusa", Menu.StatusBar_COM.Text)
        Assert.Contains("Connessione Chiusa", Menu.TXT_LOG.Text)

        ' COM2 does not exist here: Open fails and the window says so.
        Menu.CMB_COM.SelectedIndex = 1
        Menu.TXT_LOG.Text = ""
        Menu.BT_ApriCOM.PerformClick()
        Assert.Equal("Connetti", Menu.BT_ApriCOM.Text)
        Assert.Equal("Porta COM Chiusa", Menu.StatusBar_COM.Text)
        Assert.Contains("Connessione Chiusa", Menu.TXT_LOG.Text)
    End Sub

    <Fact>
    Public Sub Decodifica_VELLEMAN_e_MM53200_e_solo_registra_le_altre_righe()
        Menu.BT_ApriCOM.PerformClick()
        Invia("<01:101100111000>")
        Assert.Equal("VELLEMAN", Menu.LBL_Codifica.Text)
        Assert.Equal("ON OFF ON ON OFF OFF ON ON ON OFF OFF OFF", Mostrati(Menu))

        Invia("<02:00001111000x>")
        Assert.Equal("MM53200/HT12", Menu.LBL_Codifica.Text)
        Assert.Equal("OFF OFF OFF OFF ON ON ON ON OFF OFF OFF OFF", Mostrati(Menu))

        ' Another prefix, another length: logged, nothing drawn.
        Invia("<04:111111111111>")
        Invia("<01:11111111111>")
        Invia("ciao")
        Assert.Equal("MM53200/HT12", Menu.LBL_Codifica.Text)
        Assert.Equal("OFF OFF OFF OFF ON ON ON ON OFF OFF OFF OFF", Mostrati(Menu))

        ' Two frames while the window is busy, then "Disconnetti": the reading thread has read both
        ' without waiting for the window, and both are still drawn in order.
        Ricevitore.StandardInput.Write("<01:111111111111>" & vbLf & "<01:000000000001>" & vbLf)
        Ricevitore.StandardInput.Flush()
        Threading.Thread.Sleep(1000)
        Assert.Equal(0, Menu.SerialPort1.BytesToRead)
        Menu.BT_ApriCOM.PerformClick()
        Assert.True(Attendi(Function() Menu.TXT_LOG.Text.Contains("<01:000000000001>")))
        Assert.Equal("OFF OFF OFF OFF OFF OFF OFF OFF OFF OFF OFF ON", Mostrati(Menu))
    End Sub

    <Fact>
    Public Sub Decodifica_MOTOROLA()
        Menu.BT_ApriCOM.PerformClick()
        Invia("<01:111111111111>")
        Invia("<03:+0-+0-+0->")
        Assert.Equal("MOTOROLA", Menu.LBL_Codifica.Text)
        Assert.Equal("Piu Zero Meno Piu Zero Meno Piu Zero Meno Vuoto Vuoto Vuoto", Mostrati(Menu))
        Assert.True(Menu.LBL_Piu.Visible And Menu.LBL_Zero.Visible And Menu.LBL_Meno.Visible)
        Assert.Equal("+0-", Menu.LBL_Piu.Text & Menu.LBL_Zero.Text & Menu.LBL_Meno.Text)

        ' A character other than +, 0 or - keeps the picture that switch had.
        Invia("<03:-x+-x+-x+>")
        Assert.Equal("Meno Zero Piu Meno Zero Piu Meno Zero Piu Vuoto Vuoto Vuoto", Mostrati(Menu))
    End Sub

    <Fact>
    Public Sub Nessun_Segnale_circa_un_secondo_dopo_la_trama()
        Menu.BT_ApriCOM.PerformClick()
        Invia("<03:+0-+0-+0->")
        Assert.Equal("Segnale RF ricevuto...", Menu.StatusBar_Segnale.Text)
        Dim Ricevuta As DateTime = Now
        Assert.True(Attendi(Function() Menu.StatusBar_Segnale.Text = "Nessun Segnale"))
        Assert.InRange((Now - Ricevuta).TotalSeconds, 0.8, 2.5)
    End Sub

End Class
