' Replies as the interface sends them, put where the DataReceived handler leaves them
' (instrukcja), and parsed by Form1's own Timer1.
Public Class ParserTest

    ''' <summary>
    ''' Stores a whole reply, echo included, in instrukcja, where the DataReceived handler would
    ''' leave it. Two CRs follow it, as the interface sends them before the prompt. Form1's Timer1
    ''' then runs until it has parsed the reply and emptied instrukcja, which must happen within
    ''' Czekaj's default of ten seconds. Stopping the timer afterwards lets the next call start from
    ''' the same state.
    ''' </summary>
    Private Sub Odbierz(ByVal okno As autoscanner.Form1, ByVal odpowiedz As String)
        okno.instrukcja = odpowiedz & vbCr & vbCr
        okno.Timer1.Enabled = True
        Assert.True(Czekaj(Function() okno.instrukcja = ""), "not parsed: " & odpowiedz)
        okno.Timer1.Enabled = False
    End Sub

    <Fact>
    Sub Temperatura_powietrza_trafia_do_swojego_pola()
        NaWlasnymWatku(Sub(okno)
            ' 0E carries 0x8C = 140, and 140 / 2 − 64 = 6 must reach zaplon. 0F carries 0x46 = 70,
            ' and 70 − 40 = 30 must reach temppow. Neither PID may overwrite the other's field.
            Odbierz(okno, "01 0E" & vbCr & "41 0E 8C ")
            Odbierz(okno, "01 0F" & vbCr & "41 0F 46 ")
            Assert.Equal(30, CDbl(okno.temppow.Text))
            Assert.Equal(6, CDbl(okno.zaplon.Text))
        End Sub)
    End Sub

    <Fact>
    Sub Wartosci_dwubajtowe_skalowane_w_calosci()
        NaWlasnymWatku(Sub(okno)
            Odbierz(okno, "01 22" & vbCr & "41 22 01 00 ")
            ' PID 22 takes (256·A + B) · 0.079. With A = 1 and B = 0 this is 256 · 0.079 = 20.224,
            ' so the two bytes are joined before scaling.
            Assert.Equal(20.224, CDbl(okno.kolproz.Text), 6)
            Odbierz(okno, "01 23" & vbCr & "41 23 01 00 ")
            ' (256·1 + 0) · 10 = 2560.
            Assert.Equal(2560, CDbl(okno.bezposredniwtr.Text))
            Odbierz(okno, "01 24" & vbCr & "41 24 80 00 80 00 ")
            ' Both pairs are 0x8000 = 32768. The ratio is 2 / 65536 · 32768 = 1 and the voltage is
            ' 8 / 65536 · 32768 = 4.
            Assert.Equal(1, CDbl(okno.o2s1prop1.Text), 3)
            Assert.Equal(4, CDbl(okno.o2s1nap1.Text), 3)
            Odbierz(okno, "01 34" & vbCr & "41 34 80 00 81 00 ")
            ' The ratio is again 1. The current is 0x8100 / 256 − 128 = 129 − 128 = 1.
            Assert.Equal(1, CDbl(okno.o2s1prop2.Text))
            Assert.Equal(1, CDbl(okno.o2s1nat2.Text))
            Odbierz(okno, "01 3C" & vbCr & "41 3C 10 00 ")
            ' 0x1000 = 4096, and 4096 / 10 − 40 = 369.6.
            Assert.Equal(369.6, CDbl(okno.tempm1c1.Text), 6)
        End Sub)
    End Sub

    <Fact>
    Sub Jeden_bajt()
        NaWlasnymWatku(Sub(okno)
            Odbierz(okno, "01 0D" & vbCr & "41 0D 32 ")
            ' 0x32 = 50.
            Assert.Equal("50", okno.predkosc.Text)
        End Sub)
    End Sub

    <Fact>
    Sub Odpowiedz_z_CR_LF()
        NaWlasnymWatku(Sub(okno)
            ' Lines ending in CR LF must parse the same as lines ending in CR alone.
            Odbierz(okno, "01 0D" & vbCrLf & "41 0D 32 " & vbCrLf)
            Assert.Equal("50", okno.predkosc.Text)
        End Sub)
    End Sub

    <Fact>
    Sub Dwa_bajty()
        NaWlasnymWatku(Sub(okno)
            Odbierz(okno, "01 0C" & vbCr & "41 0C 1A F8 ")
            ' (256 · 0x1A + 0xF8) / 4 = (6656 + 248) / 4 = 1726.
            Assert.Equal("1726", okno.rpm.Text)
        End Sub)
    End Sub

    <Fact>
    Sub Standard_OBD_z_tekstem_a_nieznana_wartosc_go_zostawia()
        NaWlasnymWatku(Sub(okno)
            Odbierz(okno, "01 1C" & vbCr & "41 1C 06 ")
            ' The code 06 has a text of its own. The code 0E gets none, so the field keeps the
            ' previous text.
            Assert.Equal("EOBD (Europa)", okno.standarts.Text)
            Odbierz(okno, "01 1C" & vbCr & "41 1C 0E ")
            Assert.Equal("EOBD (Europa)", okno.standarts.Text)
        End Sub)
    End Sub

    <Fact>
    Sub Czujnik_tlenu_FF_nieuzywany()
        NaWlasnymWatku(Sub(okno)
            ' A = 0xB4 = 180, and 180 / 200 = 0.9 V. B = FF marks the sensor as unused.
            Odbierz(okno, "01 14" & vbCr & "41 14 B4 FF ")
            Assert.Equal(0.9, CDbl(okno.m1c1v.Text), 6)
            Assert.Equal("Nieużywany", okno.m1c1procenty.Text)
            Odbierz(okno, "01 14" & vbCr & "41 14 B4 C0 ")
            ' B = 0xC0 = 192, and 100 / 128 · 192 − 100 = 50.
            Assert.Equal(50, CDbl(okno.m1c1procenty.Text))
        End Sub)
    End Sub

    <Fact>
    Sub Korekta_paliwa_ponizej_zera_na_czerwono()
        NaWlasnymWatku(Sub(okno)
            ' The value is 100 / 128 · A − 100. For 0x80 = 128 this is 0, shown green. For 0x7F =
            ' 127 it is −0.78125, shown red.
            Odbierz(okno, "01 06" & vbCr & "41 06 80 ")
            Assert.Equal(0, CDbl(okno.pp1k.Text))
            Assert.Equal(Color.Green, okno.pp1k.ForeColor)
            Odbierz(okno, "01 06" & vbCr & "41 06 7F ")
            Assert.Equal(-0.78125, CDbl(okno.pp1k.Text))
            Assert.Equal(Color.Red, okno.pp1k.ForeColor)
        End Sub)
    End Sub

    <Fact>
    Sub Firmware_czeka_na_cala_odpowiedz_potem_napiecie()
        NaWlasnymWatku(Sub(okno)
            ' The echo and its CRs alone are not a complete answer to AT Z. After 0.3 s of timer
            ' ticks the parser has neither set the firmware nor consumed instrukcja. Only once the
            ' version line is appended is the whole reply parsed.
            okno.instrukcja = "AT Z" & vbCr & vbCr
            okno.Timer1.Enabled = True
            Czekaj(Function() False, 0.3)
            Assert.Equal("", okno.firmware.Text)
            Assert.Equal("AT Z" & vbCr & vbCr, okno.instrukcja)
            okno.instrukcja &= vbCr & "ELM327 v1.5"
            Odbierz(okno, okno.instrukcja)
            Assert.Equal("ELM327 v1.5", okno.firmware.Text)
            Odbierz(okno, "AT RV" & vbCr & "12.6V")
            Assert.Equal("12.6V", okno.voltage.Text)
        End Sub)
    End Sub

End Class
