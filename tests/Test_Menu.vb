''' <summary>
''' Tests of the main window as shown at start and closed. Esegui_Programma runs the program's own
''' My.Application start, waits on Application.Idle until a visible FRM_Menu exists, runs the given
''' action on it once, closes it, and reports whether the program then raised Shutdown. The other
''' tests build the window with Apri_Menu and poll its controls with Attendi.
''' </summary>
Public Class Test_Menu

    ' Runs the program's own start, My.Application, hands its window to Azione once it is shown,
    ' then closes it; True when the program then ended.
    Private Function Esegui_Programma(Azione As Action(Of FRM_Menu)) As Boolean
        Dim Programma As New Decoder_RF.My.MyApplication
        Dim Chiuso, Fatto As Boolean
        Dim Al_Riposo As EventHandler =
            Sub(s, e)
                Dim Menu = Application.OpenForms.OfType(Of FRM_Menu)().FirstOrDefault()
                ' Idle fires many times, so Fatto keeps the action to one run, and a window not
                ' yet visible is skipped.
                If Fatto OrElse Menu Is Nothing OrElse Not Menu.Visible Then Return
                Fatto = True
                Azione(Menu)
                Menu.Close()
            End Sub
        AddHandler Programma.Shutdown, Sub(s, e) Chiuso = True
        AddHandler Application.Idle, Al_Riposo
        Programma.Run(New String() {})
        ' Application.Idle is shared by the whole process, so the handler is removed or it would
        ' fire during later tests.
        RemoveHandler Application.Idle, Al_Riposo
        ' True only if the action ran and Shutdown fired.
        Return Fatto AndAlso Chiuso
    End Function

    <Fact>
    Public Sub Avvio_elenca_le_porte_e_mostra_VELLEMAN_vuoto()
        Dim Menu As FRM_Menu = Nothing
        Dim Porte As String = "", Switch As String = ""
        Esegui_Programma(Sub(M)
                             Menu = M
                             Porte = String.Join(",", M.CMB_COM.Items.Cast(Of String)())
                             Switch = Mostrati(M)
                         End Sub)
        ' The expected list is COM1 through COM255 in order, 255 entries.
        Assert.Equal(String.Join(",", Enumerable.Range(1, 255).Select(Function(I) "COM" & I)), Porte)
        Assert.Equal("COM1", Menu.CMB_COM.Text)
        Assert.Equal("2400,4800,9600,19200,38400,57600,115200", String.Join(",", Menu.CMB_Baud.Items.Cast(Of String)()))
        Assert.Equal("9600", Menu.CMB_Baud.Text)
        Assert.Equal("Porta COM1 Chiusa", Menu.StatusBar_COM.Text)
        Assert.Equal("VELLEMAN", Menu.LBL_Codifica.Text)
        ' The expected text is "Vuoto" twelve times, one per switch.
        Assert.Equal(String.Join(" ", Enumerable.Repeat("Vuoto", 12)), Switch)
    End Sub

    <Fact>
    Public Sub Orologio_scrive_data_e_ora()
        Using Menu = Apri_Menu()
            Assert.True(Attendi(Function() Menu.StatusBar_Ora.Text <> "Data/Ora"))
            Assert.Matches("^\d{2}/\d{2}/\d{4} - \d{2}:\d{2}:\d{2}$", Menu.StatusBar_Ora.Text)
            Dim Letta = DateTime.ParseExact(Menu.StatusBar_Ora.Text, "dd/MM/yyyy - HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
            ' For example, text read one second ago passes, and three seconds ago fails.
            Assert.InRange(Letta, Now.AddSeconds(-2), Now)
        End Using
    End Sub

    <Fact>
    Public Sub Log_si_svuota_col_pulsante_e_oltre_32000_caratteri()
        Using Menu = Apri_Menu()
            Menu.TXT_LOG.AppendText("riga" & vbCrLf)
            Menu.BT_PulisciLOG.PerformClick()
            Assert.Equal("", Menu.TXT_LOG.Text)
            Menu.TXT_LOG.AppendText(New String("x"c, 32000))
            Assert.Equal(32000, Menu.TXT_LOG.TextLength)
            Menu.TXT_LOG.AppendText("x")
            ' 32000 characters stay, and one more empties the log.
            Assert.Equal("", Menu.TXT_LOG.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Chiudere_la_finestra_termina_il_programma()
        Assert.True(Esegui_Programma(Sub(M) Assert.Equal("Decoder RF", M.Text)))
    End Sub

End Class
