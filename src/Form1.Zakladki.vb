Partial Public Class Form1

    ''' <summary>
    ''' Each data tab has a start and a stop button and a polling timer. Start runs the timer and
    ''' leaves only stop enabled; stop halts it and leaves only start enabled.
    ''' </summary>
    Private Sub przelacz(ByVal zegar As Timer, ByVal start As Button, ByVal koniec As Button, ByVal wlacz As Boolean)
        ' The timer and the stop button always take the same state, and the start button the
        ' opposite one. A running tab therefore offers only stop, and a halted tab offers only
        ' start. Each Click handler passes True only when the sender is that tab's start button.
        zegar.Enabled = wlacz
        start.Enabled = Not wlacz
        koniec.Enabled = wlacz
    End Sub

    ''' <summary>
    ''' Each tick asks for the next of the tab's mode 01 PIDs, kept in the tab's own counter, and
    ''' goes back to the first after the last. Timer1 parses the replies.
    ''' </summary>
    Private Sub odpytaj(ByRef licznik As Integer, ByVal pidy() As String)
        ' The PID list is a new array on every tick, so the position is kept only in the ByRef
        ' counter. That counter is a Form1 field, one per tab, which survives between ticks. The
        ' PID at the current position is sent before the counter moves on.
        wyslij("01 " & pidy(licznik))
        ' Mod wraps the position. With five PIDs, counter 4 sends "1E" and becomes (4 + 1) Mod 5 =
        ' 0, so the next tick sends "0D" again. Neither przelacz nor the Click handlers reset the
        ' counter, so a stopped tab resumes where it left off.
        licznik = (licznik + 1) Mod pidy.Length
    End Sub

    Private Sub Button3_Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click, Button4.Click
        ' One handler serves both buttons. Clicking Button3 gives True and starts Timer3; clicking
        ' Button4 gives False and stops it.
        przelacz(Timer3, Button3, Button4, sender Is Button3)
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' The order of this list is the order the PIDs are sent in. ZakladkiTest checks these same
        ' strings for every tab, so a change here must be matched there.
        odpytaj(tim3tryb, New String() {"0D", "1F", "1C", "21", "1E"})
    End Sub

    Private Sub Button1_Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click
        przelacz(Timer2, Button1, Button2, sender Is Button1)
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        odpytaj(tim2tryb, New String() {"04", "05", "06", "07", "08", "09", "0A", "0B", "0C", "0E"})
    End Sub

    Private Sub Button5_Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click, Button6.Click
        przelacz(Timer4, Button5, Button6, sender Is Button5)
    End Sub

    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        ' Twelve PIDs, with 13 left out. A tab asks only for the PIDs in its own list.
        odpytaj(tim4tryb, New String() {"0F", "10", "11", "12", "14", "15", "16", "17", "18", "19", "1A", "1B"})
    End Sub

    Private Sub Button8_Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click, Button7.Click
        ' In this pair and the ones below, the higher-numbered button starts and the lower one
        ' stops, the reverse of the pairs above.
        przelacz(Timer5, Button8, Button7, sender Is Button8)
    End Sub

    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        odpytaj(tim5tryb, New String() {"22", "23", "24", "25", "26", "27", "28", "29", "2A", "2B"})
    End Sub

    Private Sub Button12_Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click, Button11.Click
        ' Timer7 serves the PIDs 34–3F, while Timer6 serves 2C–33, so the timer numbers do not
        ' follow PID order.
        przelacz(Timer7, Button12, Button11, sender Is Button12)
    End Sub

    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick
        odpytaj(tim7tryb, New String() {"34", "35", "36", "37", "38", "39", "3A", "3B", "3C", "3D", "3E", "3F"})
    End Sub

    Private Sub Button10_Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click, Button9.Click
        przelacz(Timer6, Button10, Button9, sender Is Button10)
    End Sub

    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        odpytaj(tim6tryb, New String() {"2C", "2D", "2E", "2F", "30", "31", "32", "33"})
    End Sub

    Private Sub Button14_Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click, Button13.Click
        przelacz(Timer8, Button14, Button13, sender Is Button14)
    End Sub

    Private Sub Timer8_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer8.Tick
        odpytaj(tim8tryb, New String() {"42", "43", "44", "45", "46", "47", "48", "49", "4A", "4B"})
    End Sub

End Class
