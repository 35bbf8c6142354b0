' Opens, closes and writes to a serial connection, and gathers the text it receives into the
' shared strings konsola and instrukcja. The connect button takes the port name from the laczenie
' dialog, sets up SerialPort1 as 38400 baud with 8 data bits, no parity and one stop bit, then
' opens it. On success it swaps which toolbar buttons are enabled, starts Timer1, sends "AT Z" and
' sets tryb to 1. From then on, DataReceived fills both buffers, and disconnecting closes the port
' and stops the timer.
Partial Public Class Form1

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        If laczenie.ShowDialog() = DialogResult.OK Then
            komunikaty_laczenie.Show()
            Try
                komunikaty_laczenie.Location = laczenie.Location
                komunikaty_laczenie.Label1.Text = "Trwa łączenie z portem"
                SerialPort1.Parity = IO.Ports.Parity.None
                SerialPort1.StopBits = IO.Ports.StopBits.One
                SerialPort1.DataBits = 8
                SerialPort1.BaudRate = 38400
                SerialPort1.ReadTimeout = 200
                ' Open throws if this name is empty or invalid, and the Catch then skips the
                ' button, timer and tryb changes.
                SerialPort1.PortName = laczenie.ComboBox1.Text
                SerialPort1.Open()
                ToolStripButton2.Enabled = True
                ToolStripButton1.Enabled = False
                Timer1.Enabled = True
                komunikaty_laczenie.Label1.Text = "Połączono z portem"
                komunikaty_laczenie.Label1.Text = "Trwa określanie firmware interfejsu"
                komunikaty_laczenie.Dispose()
                SerialPort1.Encoding = System.Text.Encoding.ASCII
                ' WriteLine adds the port's NewLine after the explicit carriage return, so the
                ' line ends in CR followed by that terminator.
                SerialPort1.WriteLine("AT Z" & vbCr)
                tryb = 1
            Catch ex As Exception
                MsgBox("Nie można otworzyć portu! Prawdopodobnie:" & vbCrLf & "1. Podany port nie istnieje" & vbCrLf & "2. Nie podłączyłeś urządzenia OBD-II." & vbCrLf & "3. Połączyłeś się z urządzeniem z innego portu" & vbCrLf & "Dokładny opis błędu: " & ex.Message, MsgBoxStyle.Critical)
                komunikaty_laczenie.Dispose()
            End Try
        End If
    End Sub

    Private Sub SerialPort1_DataReceived(ByVal sender As System.Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        If e.EventType = IO.Ports.SerialData.Chars Then
            ' Chunks arrive split at arbitrary points, and every ">" is removed before the text is
            ' added to both buffers.
            Dim tekst As String = SerialPort1.ReadExisting.Replace(">", "")
            konsola = konsola + tekst
            instrukcja = instrukcja + tekst
        ElseIf e.EventType = IO.Ports.SerialData.Eof Then
            konsola = konsola + vbNewLine
            instrukcja = instrukcja + vbNewLine
        End If
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Try

            ' If Close throws, the buttons and timer keep their connected state.
            SerialPort1.Close()
            ToolStripButton2.Enabled = False
            ToolStripButton1.Enabled = True
            Timer1.Enabled = False
        Catch ex As Exception
            MsgBox("Wystąpił nieoczekiwany błąd podczas rozłączania urządzenia", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        wykres.Show()
    End Sub

    Sub wyslij(ByVal tresc As Object)
        Try
            ' Any write error, such as writing to a closed port, is swallowed, so the call
            ' silently sends nothing.
            SerialPort1.WriteLine(tresc & vbCr)
        Catch ex As Exception

        End Try

    End Sub

End Class
