' Stand-in for the SerialPort.DataReceived event, compiled into the program only when it is not
' built on Windows: Mono's SerialPort never raises it. Started at the form's Load, this thread
' watches SerialPort1 and, while it is open and has bytes to read, calls SerialPort1_DataReceived
' from a secondary thread, as the real event does.
Partial Class FRM_Menu

    Private Sub Avvia_Lettura_Seriale(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim Lettura As New System.Threading.Thread(AddressOf Lettura_Seriale)
        Lettura.IsBackground = True
        Lettura.Start()
    End Sub

    Private Sub Lettura_Seriale()
        Do Until Me.IsDisposed
            Try
                If SerialPort1.IsOpen AndAlso SerialPort1.BytesToRead > 0 Then
                    SerialPort1_DataReceived(SerialPort1, System.EventArgs.Empty)
                Else
                    System.Threading.Thread.Sleep(20)
                End If
            Catch
                ' A port closed under this thread only ends this round.
                System.Threading.Thread.Sleep(20)
            End Try
        Loop
    End Sub

End Class
