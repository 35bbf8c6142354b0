Public Class laczenie

    Private Sub laczenie_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The machine's serial ports, listed anew each time the dialog opens. A port that is not
        ' listed can be typed in.
        ComboBox1.Items.Clear()
        ComboBox1.Items.AddRange(IO.Ports.SerialPort.GetPortNames())
    End Sub

End Class
