Imports System.Reflection
Imports System.Threading

' What the tests share: a thread of their own for the windows, and waiting while the windows'
' messages and timers run.
Module Pomoc

    ' Runs the test on a new thread, which has its own default instances of the forms, with the
    ' main window shown, and closes the forms it left open.
    Sub NaWlasnymWatku(ByVal test As Action(Of autoscanner.Form1))
        Dim blad As Exception = Nothing
        Dim watek As New Thread(Sub()
                                    Try
                                        autoscanner.My.MyProject.Forms.Form1.Show()
                                        test(autoscanner.My.MyProject.Forms.Form1)
                                    Catch ex As Exception
                                        blad = ex
                                    End Try
                                    For Each okno In Application.OpenForms.Cast(Of Form).ToArray()
                                        okno.Dispose()
                                    Next
                                    Application.DoEvents()
                                End Sub)
        watek.SetApartmentState(ApartmentState.STA)
        watek.Start()
        watek.Join()
        If blad IsNot Nothing Then Throw New Exception(blad.Message, blad)
    End Sub

    ' Runs the windows' messages and timers until the condition holds, at most some seconds.
    Function Czekaj(ByVal warunek As Func(Of Boolean), Optional ByVal sekundy As Double = 10) As Boolean
        Dim koniec = DateTime.Now.AddSeconds(sekundy)
        Do Until warunek()
            If DateTime.Now > koniec Then Return False
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        Return True
    End Function

    ' NaWlasnymWatku, connected through Połącz to the ELM327 stand-in answering from the car's
    ' state given.
    Sub Polaczony(ByVal test As Action(Of autoscanner.Form1), ByVal ParamArray samochod() As String)
        launcher.ZdarzeniaPortu.Uruchom()
        Using interfejs As New Interfejs(samochod)
            NaWlasnymWatku(Sub(okno)
                               Assert.Null(Polacz(okno, interfejs.Port))
                               test(okno)
                           End Sub)
        End Using
    End Sub

    ' Połącz with the port typed into the dialog. Returns the text of the message box, if one
    ' opened (read from Mono's MessageBoxForm), and closes it.
    Function Polacz(ByVal okno As autoscanner.Form1, ByVal port As String) As String
        Dim dialog = autoscanner.My.MyProject.Forms.laczenie
        AddHandler dialog.Shown, Sub()
                                     dialog.ComboBox1.Text = port
                                     dialog.Button1.PerformClick()
                                 End Sub
        Dim komunikat As String = Nothing
        Dim zegar As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler zegar.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.GetType().Name = "MessageBoxForm" Then
                                           komunikat = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)
                                           f.Close()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        zegar.Start()
        okno.ToolStripButton1.PerformClick()
        zegar.Dispose()
        Return komunikat
    End Function

End Module

' The ELM327 stand-in of stubs/ on a pty made by socat, answering from the car's state that the
' test gives, one line a value as in stubs/elm327/samochod.txt.
Class Interfejs
    Implements IDisposable

    Public ReadOnly Port As String
    Private ReadOnly katalog As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Private ReadOnly socat As Process

    Sub New(ByVal ParamArray samochod() As String)
        IO.Directory.CreateDirectory(katalog)
        Dim plik = IO.Path.Combine(katalog, "samochod.txt")
        IO.File.WriteAllLines(plik, samochod)
        Port = IO.Path.Combine(katalog, "port")
        Dim elm327 = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "elm327.exe")
        socat = Process.Start("socat", "PTY,link=" & Port & ",raw,echo=0 EXEC:""mono " & elm327 & " " & plik & """")
        Assert.True(Czekaj(Function() IO.File.Exists(Port)), "socat made no pty")
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        socat.Kill()
        socat.WaitForExit()
        IO.Directory.Delete(katalog, True)
    End Sub

End Class
