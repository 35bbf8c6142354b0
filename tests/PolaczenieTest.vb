''' <summary>
''' Tests the program from its start up to a serial connection. The first test runs the real entry
''' point on its own thread. It looks at the main window from a WinForms timer once the message loop
''' runs, then closes it. The other tests go through the laczenie dialog with Polacz from Pomoc. A
''' port that does not exist must bring up an error and leave Połącz usable. The ELM327 program on a
''' pty must yield firmware and voltage, and Rozłącz must close the port and stop Timer1.
''' </summary>
Public Class PolaczenieTest

    <Fact>
    Sub Start_otwiera_Form1_z_paskiem_i_zakladkami()
        ' Looked at from the program's own thread, once its message loop runs, then closed.
        Dim domyslne As Boolean, tytul As String = Nothing, pasek As String() = Nothing, zakladki As Integer
        Dim program As New Threading.Thread(Sub()
                                                ' A WinForms timer ticks only while a message loop
                                                ' runs, so the window is examined after startup. The
                                                ' handler stops the timer first so the checks run
                                                ' once.
                                                Dim zegar As New System.Windows.Forms.Timer With {.Interval = 50}
                                                AddHandler zegar.Tick, Sub()
                                                                           zegar.Stop()
                                                                           Dim okno = autoscanner.My.MyProject.Forms.Form1
                                                                           domyslne = okno.Visible AndAlso Application.OpenForms.Cast(Of Form).Contains(okno)
                                                                           tytul = okno.Text
                                                                           pasek = okno.ToolStrip1.Items.Cast(Of ToolStripItem).Select(Function(p) p.Text).ToArray()
                                                                           zakladki = okno.TabControl1.TabPages.Count
                                                                           ' Closing the main window ends the message loop, so
                                                                           ' Invoke returns and the thread ends. Join's
                                                                           ' 30-second limit fails the test if it does not.
                                                                           okno.Close()
                                                                       End Sub
                                                zegar.Start()
                                                GetType(autoscanner.Form1).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
                                            End Sub)
        program.Start()
        Assert.True(program.Join(30000), "the program did not end")
        ' The main window is My.Forms' default instance.
        Assert.True(domyslne)
        Assert.Equal("Autoscanner", tytul)
        Assert.Equal({"Połącz", "Rozłącz", "Wykres"}, pasek)
        Assert.Equal(8, zakladki)
    End Sub

    <Fact>
    Sub Polacz_port_ktorego_nie_ma_pokazuje_blad()
        NaWlasnymWatku(Sub(okno)
            ' A path that no port uses makes opening fail. Polacz returns the message box's text.
            Dim komunikat = Polacz(okno, "/dev/autoscanner-brak")
            Assert.Equal("/dev/autoscanner-brak", okno.SerialPort1.PortName)
            Assert.Contains("Nie można otworzyć portu", komunikat)
            Assert.True(okno.ToolStripButton1.Enabled)
            Assert.False(okno.ToolStripButton2.Enabled)
        End Sub)
    End Sub

    <Fact>
    Sub Polacz_pokazuje_firmware_i_napiecie_a_Rozlacz_zamyka_port()
        Polaczony(Sub(okno)
            Assert.True(okno.SerialPort1.IsOpen)
            Assert.False(okno.ToolStripButton1.Enabled)
            ' Both answers arrive through the port and DataReceived, so the test waits for the
            ' answer to the later command, AT RV.
            Assert.True(Czekaj(Function() okno.voltage.Text <> ""), "no voltage in: " & okno.TextBox1.Text)
            Assert.Equal("ELM327 v1.5", okno.firmware.Text)
            Assert.Equal("12.6V", okno.voltage.Text)
            Assert.True(Czekaj(Function() okno.TextBox1.Text.Contains("AT RV" & vbCr & "12.6V")))
            ' TextBox1 logs the exchange from its very first command.
            Assert.StartsWith("AT Z" & vbCr, okno.TextBox1.Text)
            okno.ToolStripButton2.PerformClick()
            Assert.False(okno.SerialPort1.IsOpen)
            Assert.True(okno.ToolStripButton1.Enabled)
            Assert.False(okno.ToolStripButton2.Enabled)
            ' Rozłącz also stops the parsing timer.
            Assert.False(okno.Timer1.Enabled)
        End Sub, "RV 12.6V")
    End Sub

End Class
