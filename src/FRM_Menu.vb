''' <summary>
''' A serial-port monitor: it reads text lines from a chosen COM port, logs them, picks out three
''' kinds of framed message by length and prefix, and draws the 12 or 9 switch positions each one
''' carries as images. Load sets the image path before Inizializza draws the empty layout, so
''' Percorso_IMG must be set before any call to Form_Codifica. Lines arrive on the port's thread in
''' SerialPort1_DataReceived and are passed through BeginInvoke to Controlla_Dato_Seriale on the UI
''' thread, which stamps Ora_Segnale and calls Form_Codifica. Timer_Segnale reads that stamp to
''' reset the signal status, and Timer_DataOra keeps a clock in the status bar.
''' </summary>
Public Class FRM_Menu

    Private Sub Timer_DataOra_Tick(sender As System.Object, e As System.EventArgs) Handles Timer_DataOra.Tick

        Dim Ora, Minuti, Secondi, GG, MM, AAAA As String

        ' Assigning the Integer parts to String variables converts them without padding, so 7
        ' becomes "7"; the checks below add the leading zero.
        Ora = Now.Hour
        Minuti = Now.Minute
        Secondi = Now.Second
        GG = Now.Day
        MM = Now.Month
        AAAA = Now.Year

        ' Only hour, minute, second, day and month are padded to two digits: hour 9 and minute 4
        ' give "09:04", while the year is shown as is.
        If Ora.Length < 2 Then Ora = "0" & Ora
        If Minuti.Length < 2 Then Minuti = "0" & Minuti
        If Secondi.Length < 2 Then Secondi = "0" & Secondi

        If GG.Length < 2 Then GG = "0" & GG
        If MM.Length < 2 Then MM = "0" & MM

        StatusBar_Ora.Text = GG & "/" & MM & "/" & AAAA & " - " & Ora & ":" & Minuti & ":" & Secondi

    End Sub

    Private Sub BT_PulisciLOG_Click(sender As System.Object, e As System.EventArgs) Handles BT_PulisciLOG.Click
        TXT_LOG.Text = ""
    End Sub

    Private Sub TXT_LOG_TextChanged(sender As System.Object, e As System.EventArgs) Handles TXT_LOG.TextChanged
        ' Once the log passes 32000 characters it is wiped entirely, not trimmed; the wipe raises
        ' TextChanged again, which stops at length 0.
        If TXT_LOG.Text.Length > 32000 Then TXT_LOG.Text = ""
    End Sub

    Private Sub FRM_Menu_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' These paths are set before Inizializza because it calls Form_Codifica, which loads
        ' images from Percorso_IMG.
        Percorso_SFW = Percorso_Software()
        Percorso_IMG = Percorso_Immagini()

        Inizializza()

    End Sub

    Private Sub Inizializza()

        Dim I As Integer

        CMB_COM.Items.Clear()

        ' Offers COM1 to COM255 whether or not each port exists; index 0 selects COM1.
        For I = 1 To 255
            CMB_COM.Items.Add("COM" & I)
        Next
        CMB_COM.SelectedIndex = 0

        CMB_Baud.Items.Clear()
        CMB_Baud.Items.Add("2400")
        CMB_Baud.Items.Add("4800")
        CMB_Baud.Items.Add("9600")
        CMB_Baud.Items.Add("19200")
        CMB_Baud.Items.Add("38400")
        CMB_Baud.Items.Add("57600")
        CMB_Baud.Items.Add("115200")
        ' Index 2 is "9600", the default speed.
        CMB_Baud.SelectedIndex = 2

        StatusBar_COM.Text = "Porta " & CMB_COM.Text & " Chiusa"

        ' Shows the Velleman layout with all twelve positions blank until a message arrives.
        Form_Codifica(1, "")

    End Sub

#Region "Comunicazione Seriale"

    ''' <summary>
    ''' Must match the signature of Controlla_Dato_Seriale, which it wraps for BeginInvoke.
    ''' </summary>
    Private Delegate Sub CambiaTesto(ByVal dato As String)

    Private Sub SerialPort1_DataReceived(ByVal sender As Object, ByVal e As System.EventArgs) Handles SerialPort1.DataReceived

        Dim Ser_Data As String = ""

        ' Any error inside the read loop jumps straight to L0 and ends this event.
        On Error GoTo L0

        ' ReadLine waits for SerialPort.NewLine and strips it. A timeout or a closed port jumps to
        ' L0, and that line is lost. One event may cover several lines, so every line already
        ' received is read.
        Do
            Ser_Data = SerialPort1.ReadLine

            ' DataReceived is raised on a secondary thread, so the controls are touched only on the
            ' UI thread, through BeginInvoke: it does not wait, so a Close on the UI thread never
            ' waits on this thread while this one waits on the UI.
            If Me.InvokeRequired Then TXT_LOG.BeginInvoke(New CambiaTesto(AddressOf Controlla_Dato_Seriale), Ser_Data)
        Loop While SerialPort1.BytesToRead > 0

L0:

    End Sub

    ''' <summary>
    ''' Runs on the UI thread, once per received line. Every line is logged; only a 15-character
    ''' line starting "&lt;03" or an 18-character line starting "&lt;01" or "&lt;02" also updates
    ''' the status, stamps Ora_Segnale and redraws the switches. Any other line is only logged. On
    ''' Error Resume Next skips a failing statement and carries on with the next.
    ''' </summary>
    Private Sub Controlla_Dato_Seriale(ByVal dato As String)

        On Error Resume Next
        Dim Cod As String

        TXT_LOG.AppendText(dato & vbCrLf)

        Select Case dato.Length

            Case Is = 15
                Select Case Mid(dato, 1, 3)
                    Case Is = "<03"
                        StatusBar_Segnale.Text = "Segnale RF ricevuto..."
                        Ora_Segnale = Now
                        ' In a 15-character line, characters 1 to 3 are the prefix, character 4 is
                        ' skipped, 5 to 13 are the nine symbols passed on, and 14 to 15 are not
                        ' used.
                        Cod = Mid(dato, 5, 9)
                        Form_Codifica(3, Cod)
                End Select

            Case Is = 18
                Select Case Mid(dato, 1, 3)
                    Case Is = "<01"
                        StatusBar_Segnale.Text = "Segnale RF ricevuto..."
                        Ora_Segnale = Now
                        ' In an 18-character line, characters 5 to 16 are the twelve positions;
                        ' character 4 and the last two are not used.
                        Cod = Mid(dato, 5, 12)
                        Form_Codifica(1, Cod)

                    Case Is = "<02"
                        StatusBar_Segnale.Text = "Segnale RF ricevuto..."
                        Ora_Segnale = Now
                        Cod = Mid(dato, 5, 12)
                        Form_Codifica(2, Cod)
                End Select

        End Select

    End Sub

    Private Sub BT_ApriCOM_Click(sender As System.Object, e As System.EventArgs) Handles BT_ApriCOM.Click
        Apri_COM()
    End Sub

    Private Sub Apri_COM()

        ' If Open fails (busy or absent port), the error is skipped and Aggiorna_Form_COM then
        ' reports the port as closed.
        On Error Resume Next

        ' The button caption is the state flag: "Connetti" means closed. Aggiorna_Form_COM always
        ' resets it from IsOpen, so a failed Open leaves it at "Connetti".
        If BT_ApriCOM.Text = "Connetti" Then

            SerialPort1.PortName = CMB_COM.Text
            ' BaudRate is an Integer; the combo text such as "9600" is converted implicitly.
            SerialPort1.BaudRate = CMB_Baud.Text
            SerialPort1.DataBits = 8
            SerialPort1.StopBits = System.IO.Ports.StopBits.One
            SerialPort1.Handshake = System.IO.Ports.Handshake.None
            SerialPort1.Parity = System.IO.Ports.Parity.None

            SerialPort1.Open()
            Aggiorna_Form_COM()

        Else

            SerialPort1.Close()
            Aggiorna_Form_COM()

        End If

    End Sub

    Private Sub Aggiorna_Form_COM()

        On Error Resume Next

        ' The caption and status follow the real IsOpen state, not the action just requested.
        If SerialPort1.IsOpen = True Then
            BT_ApriCOM.Text = "Disconnetti"
            StatusBar_COM.Text = "Porta " & CMB_COM.Text & " Aperta (" & CMB_Baud.Text & "/8/N/1)"
            TXT_LOG.AppendText("___________Connessione Avvenuta COM___________" & vbCrLf)
        Else
            BT_ApriCOM.Text = "Connetti"
            StatusBar_COM.Text = "Porta COM Chiusa"
            TXT_LOG.AppendText("____________Connessione Chiusa COM____________" & vbCrLf)
        End If

    End Sub

#End Region

#Region "Form di Codifica del Segnale"

    ''' <summary>
    ''' Draws one message as switch images. ID 1 and 2 show twelve on/off positions with a single
    ''' "ON" legend. ID 3 shows nine three-state positions (+, 0, -) with all three legends and
    ''' blanks positions 10 to 12. An empty Cod blanks the positions instead, and any other ID
    ''' changes nothing. Each image is reloaded from a file under Percorso_IMG on every call.
    ''' </summary>
    Private Sub Form_Codifica(ByVal ID_Codifica As Integer, ByVal Cod As String)

        Dim I As Integer
        Dim Dip As PictureBox
        Dim Ch As String

        Select Case ID_Codifica

            Case Is = 1 ' Velleman

                LBL_Codifica.Text = "VELLEMAN"

                LBL_Piu.Visible = True
                LBL_Zero.Visible = False
                LBL_Meno.Visible = False
                LBL_Piu.Text = "ON"

                LBL_1.Visible = True
                LBL_2.Visible = True
                LBL_3.Visible = True
                LBL_4.Visible = True
                LBL_5.Visible = True
                LBL_6.Visible = True
                LBL_7.Visible = True
                LBL_8.Visible = True
                LBL_9.Visible = True
                LBL_10.Visible = True
                LBL_11.Visible = True
                LBL_12.Visible = True

                If Cod.Length = 0 Then
                    DIP1.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                    DIP2.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                    DIP3.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                    DIP4.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                    DIP5.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                    DIP6.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                    DIP7.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                    DIP8.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                    DIP9.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                    DIP10.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                    DIP11.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                    DIP12.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                Else
                    For I = 1 To 12
                        Select Case I
                            Case Is = 1 : Dip = DIP1
                            Case Is = 2 : Dip = DIP2
                            Case Is = 3 : Dip = DIP3
                            Case Is = 4 : Dip = DIP4
                            Case Is = 5 : Dip = DIP5
                            Case Is = 6 : Dip = DIP6
                            Case Is = 7 : Dip = DIP7
                            Case Is = 8 : Dip = DIP8
                            Case Is = 9 : Dip = DIP9
                            Case Is = 10 : Dip = DIP10
                            Case Is = 11 : Dip = DIP11
                            Case Is = 12 : Dip = DIP12
                        End Select
                        ' Only "1" gives ON; any other character gives OFF, and Mid returns ""
                        ' past the end of Cod, so "101" shows ON, OFF, ON and OFF for positions 4
                        ' to 12.
                        If Mid(Cod, I, 1) = "1" Then Dip.Image = Image.FromFile(Percorso_IMG & "ON.jpg") Else Dip.Image = Image.FromFile(Percorso_IMG & "OFF.jpg")
                    Next
                End If

            Case Is = 2 'MM53200/HT12

                LBL_Codifica.Text = "MM53200/HT12"

                LBL_Piu.Visible = True
                LBL_Zero.Visible = False
                LBL_Meno.Visible = False
                LBL_Piu.Text = "ON"

                LBL_1.Visible = True
                LBL_2.Visible = True
                LBL_3.Visible = True
                LBL_4.Visible = True
                LBL_5.Visible = True
                LBL_6.Visible = True
                LBL_7.Visible = True
                LBL_8.Visible = True
                LBL_9.Visible = True
                LBL_10.Visible = True
                LBL_11.Visible = True
                LBL_12.Visible = True

                If Cod.Length = 0 Then
                    DIP1.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                    DIP2.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                    DIP3.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                    DIP4.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                    DIP5.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                    DIP6.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                    DIP7.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                    DIP8.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                    DIP9.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                    DIP10.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                    DIP11.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                    DIP12.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                Else
                    For I = 1 To 12
                        Select Case I
                            Case Is = 1 : Dip = DIP1
                            Case Is = 2 : Dip = DIP2
                            Case Is = 3 : Dip = DIP3
                            Case Is = 4 : Dip = DIP4
                            Case Is = 5 : Dip = DIP5
                            Case Is = 6 : Dip = DIP6
                            Case Is = 7 : Dip = DIP7
                            Case Is = 8 : Dip = DIP8
                            Case Is = 9 : Dip = DIP9
                            Case Is = 10 : Dip = DIP10
                            Case Is = 11 : Dip = DIP11
                            Case Is = 12 : Dip = DIP12
                        End Select
                        ' Same rule as the Velleman case: "1" is ON and anything else, including a
                        ' missing character, is OFF.
                        If Mid(Cod, I, 1) = "1" Then Dip.Image = Image.FromFile(Percorso_IMG & "ON.jpg") Else Dip.Image = Image.FromFile(Percorso_IMG & "OFF.jpg")
                    Next
                End If

            Case Is = 3 'Motorola

                LBL_Codifica.Text = "MOTOROLA"

                LBL_Piu.Visible = True
                LBL_Zero.Visible = True
                LBL_Meno.Visible = True

                LBL_Piu.Text = "+"
                LBL_Zero.Text = "0"
                LBL_Meno.Text = "-"

                LBL_1.Visible = True
                LBL_2.Visible = True
                LBL_3.Visible = True
                LBL_4.Visible = True
                LBL_5.Visible = True
                LBL_6.Visible = True
                LBL_7.Visible = True
                LBL_8.Visible = True
                LBL_9.Visible = True
                LBL_10.Visible = True
                LBL_11.Visible = True
                LBL_12.Visible = True

                ' Only the nine Motorola positions are cleared here; positions 10 to 12 are
                ' blanked after the If for both branches.
                If Cod.Length = 0 Then
                    DIP1.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                    DIP2.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                    DIP3.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                    DIP4.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                    DIP5.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                    DIP6.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                    DIP7.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                    DIP8.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                    DIP9.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                Else
                    For I = 1 To 9
                        Select Case I
                            Case Is = 1 : Dip = DIP1
                            Case Is = 2 : Dip = DIP2
                            Case Is = 3 : Dip = DIP3
                            Case Is = 4 : Dip = DIP4
                            Case Is = 5 : Dip = DIP5
                            Case Is = 6 : Dip = DIP6
                            Case Is = 7 : Dip = DIP7
                            Case Is = 8 : Dip = DIP8
                            Case Is = 9 : Dip = DIP9
                        End Select
                        ' A character other than "+", "0" or "-" matches no branch, so that
                        ' position keeps the image it already had.
                        Ch = Mid(Cod, I, 1)
                        If Ch = "+" Then
                            Dip.Image = Image.FromFile(Percorso_IMG & "Piu.jpg")
                        ElseIf Ch = "0" Then
                            Dip.Image = Image.FromFile(Percorso_IMG & "Zero.jpg")
                        ElseIf Ch = "-" Then
                            Dip.Image = Image.FromFile(Percorso_IMG & "Meno.jpg")
                        End If
                    Next
                End If

                ' Positions 10 to 12 are always blank in this layout, including when switching
                ' from a twelve-position layout.
                DIP10.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                DIP11.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")
                DIP12.Image = Image.FromFile(Percorso_IMG & "Vuoto.jpg")

        End Select

    End Sub

#End Region

    Private Sub Timer_Segnale_Tick(sender As System.Object, e As System.EventArgs) Handles Timer_Segnale.Tick

        ' DateDiff with DateInterval.Second counts second boundaries crossed, not elapsed time: a
        ' message stamped at 10:00:00.9 already gives 1 at 10:00:01.0. So "Nessun Segnale" can
        ' appear almost at once after a message, and at most about a second plus one timer
        ' interval later.
        If DateDiff(DateInterval.Second, Ora_Segnale, Now) >= 1 Then StatusBar_Segnale.Text = "Nessun Segnale"

    End Sub

End Class
