' Parses the text an OBD-II serial interface has sent back and shows each decoded value in a label
' on the form. On each timer tick the handler copies the console text into TextBox1, splits the
' shared receive buffer instrukcja into lines and tests each line against the echoed "AT Z" and
' "AT RV" commands and against mode 01 replies, which begin with "41" and the PID in hex. A
' recognised reply has its hex data bytes converted with that PID's scaling formula, and the
' result is written to its label. Every recognised line also clears instrukcja so the same reply
' is not decoded again on the next tick. After an "AT Z" reply, the shared flag tryb set to 1
' makes the handler ask once for the voltage by passing "AT RV" to wyslij.
Partial Public Class Form1

    ''' <summary>
    ''' Runs on each Timer1 tick and decodes whatever is in instrukcja at that moment. The lines
    ''' come from an array split at the start, so clearing instrukcja inside the loop does not stop
    ''' the remaining lines of this pass from being decoded.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Any exception from a short reply, a missing line after an echo or a non-hex byte goes to
        ' the empty Catch at the end. That silently abandons the lines left in this pass, and
        ' labels already written keep their new values.
        Try
            ' The console text is copied into TextBox1 before any parsing, so it is refreshed even
            ' when no reply is recognised.
            TextBox1.Text = konsola
            Dim wartosci() As String
            ' The split is on the carriage return; line feeds, which an interface with linefeeds on
            ' sends after it, are removed first, so replies with and without them parse alike.
            wartosci = instrukcja.Replace(vbLf, "").Split(vbCr)
            Dim i As Integer
            ' Each line goes through one ElseIf chain, so it updates at most one label, and the
            ' first pattern that IndexOf finds anywhere in the line wins. Lines that match no
            ' pattern, including empty ones left by the split, change nothing.
            For i = 0 To wartosci.Length - 1

                If wartosci(i).IndexOf("AT Z") > -1 Then
                    ' The firmware text is read three lines after the "AT Z" echo. If those lines
                    ' have not arrived yet, the index error reaches the outer Catch before
                    ' instrukcja is cleared, so the same buffer is parsed again on the next tick.
                    firmware.Text = wartosci(i + 3)
                    instrukcja = ""
                    ' With tryb set to 1, a voltage request is chained after the reset reply.
                    ' Setting tryb back to 0 makes that happen once, and the "AT RV" echo is
                    ' handled by the next branch on a later tick.
                    If tryb = 1 Then
                        wyslij("AT RV")
                        tryb = 0
                    End If
                ElseIf wartosci(i).IndexOf("AT RV") > -1 Then
                    ' The voltage text is taken from the line right after the echoed command.
                    voltage.Text = wartosci(i + 1)
                    instrukcja = ""

                ElseIf wartosci(i).IndexOf("41 04") > -1 Then
                    ' Substring(5) drops the first five characters, so data is read correctly only
                    ' when the line starts with the "41 xx" header. For one-byte PIDs, removing
                    ' spaces turns the rest into a single hex number. Engine load scales that byte
                    ' to percent: "41 04 80" leaves "80", which is 128, and 128 * 100 / 255 gives
                    ' about 50.2. The division yields a Double, so the label shows all its
                    ' decimals.
                    engineload.Text = CInt("&H" & wartosci(i).Substring(5).Replace(" ", "")) * 100 / 255
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 05") > -1 Then
                    ' Coolant temperature is the byte minus 40, so "41 05 7B" gives 123 - 40 = 83,
                    ' and 00 gives -40.
                    tempchl.Text = CInt("&H" & wartosci(i).Substring(5).Replace(" ", "")) - 40
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 06") > -1 Then
                    ' Fuel trim centres the byte on 128. "41 06 70" gives (112 - 128) * 100 / 128
                    ' = -12.5, 80 gives 0 and FF gives about 99.2, so the range is -100 to just
                    ' under +100.
                    pp1k.Text = ((CInt("&H" & wartosci(i).Substring(5).Replace(" ", "")) - 128) * 100) / 128
                    instrukcja = ""
                    Try
                        ' The colour is chosen from the text just written. Int rounds down, so any
                        ' negative trim, even -0.78, becomes a negative whole number and shows
                        ' red, while zero and positive trims show green. If the text cannot be
                        ' turned back into a number, the inner Catch keeps the previous colour and
                        ' the loop goes on.
                        If Int(pp1k.Text) < 0 Then
                            pp1k.ForeColor = Color.Red
                        Else
                            pp1k.ForeColor = Color.Green
                        End If
                    Catch ex As Exception

                    End Try
                ElseIf wartosci(i).IndexOf("41 07") > -1 Then
                    ' PID 07 uses the same formula and red/green rule as PID 06 and writes to
                    ' pp1d.
                    pp1d.Text = ((CInt("&H" & wartosci(i).Substring(5).Replace(" ", "")) - 128) * 100) / 128
                    instrukcja = ""
                    Try
                        If Int(pp1d.Text) < 0 Then
                            pp1d.ForeColor = Color.Red
                        Else
                            pp1d.ForeColor = Color.Green
                        End If
                    Catch ex As Exception

                    End Try

                ElseIf wartosci(i).IndexOf("41 08") > -1 Then
                    ' PIDs 08 and 09 repeat that formula and colour rule for pp2k and pp2d.
                    pp2k.Text = ((CInt("&H" & wartosci(i).Substring(5).Replace(" ", "")) - 128) * 100) / 128
                    instrukcja = ""
                    Try
                        If Int(pp2k.Text) < 0 Then
                            pp2k.ForeColor = Color.Red
                        Else
                            pp2k.ForeColor = Color.Green
                        End If
                    Catch ex As Exception

                    End Try

                ElseIf wartosci(i).IndexOf("41 09") > -1 Then
                    pp2d.Text = ((CInt("&H" & wartosci(i).Substring(5).Replace(" ", "")) - 128) * 100) / 128
                    instrukcja = ""
                    Try
                        If Int(pp2d.Text) < 0 Then
                            pp2d.ForeColor = Color.Red
                        Else
                            pp2d.ForeColor = Color.Green
                        End If
                    Catch ex As Exception

                    End Try

                ElseIf wartosci(i).IndexOf("41 0A") > -1 Then
                    ' Fuel pressure is three times the byte, so FF gives the maximum of 765.
                    cisnmie.Text = CInt("&H" & wartosci(i).Substring(5).Replace(" ", "")) * 3
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 0B") > -1 Then
                    ' Manifold pressure is the raw byte, 0 to 255, with no scaling.
                    cisnkolektor.Text = CInt("&H" & wartosci(i).Substring(5).Replace(" ", ""))
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 0C") > -1 Then
                    Dim rozwaz() As String
                    ' Two-byte PIDs split the data instead of joining it. "41 0C 1A F8" leaves "
                    ' 1A F8", and Trim and Split give {"1A", "F8"}. A reply with fewer than two
                    ' bytes raises an index error for the outer Catch.
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    ' Engine speed is the 16-bit value A * 256 + B in quarter steps: (26 * 256 +
                    ' 248) / 4 = 6904 / 4 = 1726.
                    rpm.Text = ((CInt("&H" & rozwaz(0)) * 256 + CInt("&H" & rozwaz(1))) / 4)
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 0D") > -1 Then
                    ' Vehicle speed is the raw byte, 0 to 255.
                    predkosc.Text = CInt("&H" & wartosci(i).Substring(5).Replace(" ", ""))
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 0E") > -1 Then
                    ' Timing advance is half the byte minus 64. The byte 90 is 144, and 144 / 2 -
                    ' 64 = 8, so 00 gives -64 and FF gives 63.5.
                    zaplon.Text = (CInt("&H" & wartosci(i).Substring(5).Replace(" ", "")) / 2) - 64
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 0F") > -1 Then
                    ' Intake air temperature uses the same minus-40 offset as coolant temperature.
                    temppow.Text = CInt("&H" & wartosci(i).Substring(5).Replace(" ", "")) - 40
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 10") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    ' Air flow is the 16-bit value divided by 100, so "41 10 01 F4" gives 500 /
                    ' 100 = 5.
                    predpow.Text = ((CInt("&H" & rozwaz(0)) * 256) + CInt("&H" & rozwaz(1))) / 100
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 11") > -1 Then
                    ' Throttle position uses the same byte-to-percent scaling as engine load.
                    pozprzep.Text = (CInt("&H" & wartosci(i).Substring(5).Replace(" ", "")) * 100) / 255
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 12") > -1 Then
                    ' The status is compared as text against the joined data bytes. Any value not
                    ' listed, including the same digits in lower case, leaves stanprzep showing
                    ' its previous text, though instrukcja is still cleared.
                    If wartosci(i).Substring(5).Replace(" ", "") = "A0" Then
                        stanprzep.Text = "Pod prąd konwertera katalitycznego"
                    ElseIf wartosci(i).Substring(5).Replace(" ", "") = "A1" Then
                        stanprzep.Text = "Z prądem konwertera katalitycznego"
                    ElseIf wartosci(i).Substring(5).Replace(" ", "") = "A2" Then
                        stanprzep.Text = "Z zewnątrz (z atmosfery) lub wyłączony"
                    ElseIf wartosci(i).Substring(5).Replace(" ", "") = "A3" Or wartosci(i).Substring(5).Replace(" ", "") = "A4" Or wartosci(i).Substring(5).Replace(" ", "") = "A5" Or wartosci(i).Substring(5).Replace(" ", "") = "A6" Or wartosci(i).Substring(5).Replace(" ", "") = "A7" Then
                        stanprzep.Text = "Zawsze zero"
                    End If
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 14") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    ' Each of these replies carries two bytes. A / 200 is the voltage, so 5A (90)
                    ' reads 0.45 and FF reads 1.275. B is a trim centred on 128 like PIDs 06 to
                    ' 09. If the second token is the exact text "FF", the fixed "Nieużywany" text
                    ' is shown instead of a number.
                    m1c1v.Text = CInt("&H" & rozwaz(0)) / 200
                    If rozwaz(1) <> "FF" Then
                        m1c1procenty.Text = (((CInt("&H" & rozwaz(1)) - 128) * 100) / 128)
                    Else
                        m1c1procenty.Text = "Nieużywany"
                    End If
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 15") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    ' PIDs 15, 16 and 17 repeat the PID 14 rule for the m1c2, m1c3 and m1c4 label
                    ' pairs.
                    m1c2v.Text = CInt("&H" & rozwaz(0)) / 200
                    If rozwaz(1) <> "FF" Then
                        m1c2procenty.Text = (((CInt("&H" & rozwaz(1)) - 128) * 100) / 128)
                    Else
                        m1c2procenty.Text = "Nieużywany"
                    End If
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 16") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    m1c3v.Text = CInt("&H" & rozwaz(0)) / 200
                    If rozwaz(1) <> "FF" Then
                        m1c3procenty.Text = (((CInt("&H" & rozwaz(1)) - 128) * 100) / 128)
                    Else
                        m1c3procenty.Text = "Nieużywany"
                    End If
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 17") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    m1c4v.Text = CInt("&H" & rozwaz(0)) / 200
                    If rozwaz(1) <> "FF" Then
                        m1c4procenty.Text = (((CInt("&H" & rozwaz(1)) - 128) * 100) / 128)
                    Else
                        m1c4procenty.Text = "Nieużywany"
                    End If
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 18") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    ' PIDs 18 to 1B fill the m2c1 to m2c4 label pairs in the same way.
                    m2c1v.Text = CInt("&H" & rozwaz(0)) / 200
                    If rozwaz(1) <> "FF" Then
                        m2c1procenty.Text = (((CInt("&H" & rozwaz(1)) - 128) * 100) / 128)
                    Else
                        m2c1procenty.Text = "Nieużywany"
                    End If
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 19") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    m2c2v.Text = CInt("&H" & rozwaz(0)) / 200
                    If rozwaz(1) <> "FF" Then
                        m2c2procenty.Text = (((CInt("&H" & rozwaz(1)) - 128) * 100) / 128)
                    Else
                        m2c2procenty.Text = "Nieużywany"
                    End If
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 1A") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    m2c3v.Text = CInt("&H" & rozwaz(0)) / 200
                    If rozwaz(1) <> "FF" Then
                        m2c3procenty.Text = (((CInt("&H" & rozwaz(1)) - 128) * 100) / 128)
                    Else
                        m2c3procenty.Text = "Nieużywany"
                    End If
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 1B") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    m2c4v.Text = CInt("&H" & rozwaz(0)) / 200
                    If rozwaz(1) <> "FF" Then
                        m2c4procenty.Text = (((CInt("&H" & rozwaz(1)) - 128) * 100) / 128)
                    Else
                        m2c4procenty.Text = "Nieużywany"
                    End If
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 1F") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    ' Run time is the plain 16-bit count, so "41 1F 01 2C" gives 1 * 256 + 44 =
                    ' 300.
                    czasodstart.Text = (CInt("&H" & rozwaz(0)) * 256) + CInt("&H" & rozwaz(1))
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 1C") > -1 Then
                    ' The standards code is looked up as text against 01 to 0D. Any other code
                    ' leaves standarts unchanged, while instrukcja is still cleared.
                    If wartosci(i).Substring(5).Replace(" ", "") = "01" Then
                        standarts.Text = "OBD-II stworzone przez CARB"
                    ElseIf wartosci(i).Substring(5).Replace(" ", "") = "02" Then
                        standarts.Text = "OBD stworzone przez EPA"
                    ElseIf wartosci(i).Substring(5).Replace(" ", "") = "03" Then
                        standarts.Text = "OBD i OBD-II"
                    ElseIf wartosci(i).Substring(5).Replace(" ", "") = "04" Then
                        standarts.Text = "OBD-II"
                    ElseIf wartosci(i).Substring(5).Replace(" ", "") = "05" Then
                        standarts.Text = "Nie spełnia wszystkich norm OBD"
                    ElseIf wartosci(i).Substring(5).Replace(" ", "") = "06" Then
                        standarts.Text = "EOBD (Europa)"
                    ElseIf wartosci(i).Substring(5).Replace(" ", "") = "07" Then
                        standarts.Text = "EOBD i OBD-II"
                    ElseIf wartosci(i).Substring(5).Replace(" ", "") = "08" Then
                        standarts.Text = "EOBD i OBD"
                    ElseIf wartosci(i).Substring(5).Replace(" ", "") = "09" Then
                        standarts.Text = "EOBD, OBD i OBD-II"
                    ElseIf wartosci(i).Substring(5).Replace(" ", "") = "0A" Then
                        standarts.Text = "JOBD (japonia)"
                    ElseIf wartosci(i).Substring(5).Replace(" ", "") = "0B" Then
                        standarts.Text = "JOBD i OBD-II"
                    ElseIf wartosci(i).Substring(5).Replace(" ", "") = "0C" Then
                        standarts.Text = "JOBD i EOBD"
                    ElseIf wartosci(i).Substring(5).Replace(" ", "") = "0D" Then
                        standarts.Text = "JOBD, EOBD i OBD-II"
                    End If
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 21") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    ' This distance is the plain 16-bit value with no scaling.
                    mildistans.Text = (CInt("&H" & rozwaz(0)) * 256) + CInt("&H" & rozwaz(1))
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 22") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    ' Rail pressure is the 16-bit value times 0.079, so 01 00 gives 256 * 0.079 =
                    ' 20.224.
                    kolproz.Text = ((CInt("&H" & rozwaz(0)) * 256) + CInt("&H" & rozwaz(1))) * 0.079
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 23") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    ' This pressure is the 16-bit value times 10, so 00 64 gives 1000.
                    bezposredniwtr.Text = ((CInt("&H" & rozwaz(0)) * 256) + CInt("&H" & rozwaz(1))) * 10
                    instrukcja = ""


                    'O2s1p1,2,3,4
                ElseIf wartosci(i).IndexOf("41 24") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    ' PIDs 24 to 2B carry four bytes. The first pair is scaled by 2 / 65535, so 80
                    ' 00 gives about 1.000015. The second pair is scaled by 8 / 65535, so FF FF
                    ' gives 8. A reply with only two bytes writes the first label, then fails on
                    ' rozwaz(2) and goes to the outer Catch.
                    o2s1prop1.Text = ((CInt("&H" & rozwaz(0)) * 256) + CInt("&H" & rozwaz(1))) * 2 / 65535
                    o2s1nap1.Text = ((CInt("&H" & rozwaz(2)) * 256) + CInt("&H" & rozwaz(3))) * 8 / 65535
                    instrukcja = ""


                ElseIf wartosci(i).IndexOf("41 25") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    ' Sensors 2 to 8 use the same formulas, each writing its own prop1 and nap1
                    ' labels.
                    o2s2prop1.Text = ((CInt("&H" & rozwaz(0)) * 256) + CInt("&H" & rozwaz(1))) * 2 / 65535
                    o2s2nap1.Text = ((CInt("&H" & rozwaz(2)) * 256) + CInt("&H" & rozwaz(3))) * 8 / 65535
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 26") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    o2s3prop1.Text = ((CInt("&H" & rozwaz(0)) * 256) + CInt("&H" & rozwaz(1))) * 2 / 65535
                    o2s3nap1.Text = ((CInt("&H" & rozwaz(2)) * 256) + CInt("&H" & rozwaz(3))) * 8 / 65535
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 27") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    o2s4prop1.Text = ((CInt("&H" & rozwaz(0)) * 256) + CInt("&H" & rozwaz(1))) * 2 / 65535
                    o2s4nap1.Text = ((CInt("&H" & rozwaz(2)) * 256) + CInt("&H" & rozwaz(3))) * 8 / 65535
                    instrukcja = ""
                    'O2s5p1,O2s6p1,O2s7p1,O2s8p1
                ElseIf wartosci(i).IndexOf("41 28") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    o2s5prop1.Text = ((CInt("&H" & rozwaz(0)) * 256) + CInt("&H" & rozwaz(1))) * 2 / 65535
                    o2s5nap1.Text = ((CInt("&H" & rozwaz(2)) * 256) + CInt("&H" & rozwaz(3))) * 8 / 65535
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 29") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    o2s6prop1.Text = ((CInt("&H" & rozwaz(0)) * 256) + CInt("&H" & rozwaz(1))) * 2 / 65535
                    o2s6nap1.Text = ((CInt("&H" & rozwaz(2)) * 256) + CInt("&H" & rozwaz(3))) * 8 / 65535
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 2A") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    o2s7prop1.Text = ((CInt("&H" & rozwaz(0)) * 256) + CInt("&H" & rozwaz(1))) * 2 / 65535
                    o2s7nap1.Text = ((CInt("&H" & rozwaz(2)) * 256) + CInt("&H" & rozwaz(3))) * 8 / 65535
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 2B") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    o2s8prop1.Text = ((CInt("&H" & rozwaz(0)) * 256) + CInt("&H" & rozwaz(1))) * 2 / 65535
                    o2s8nap1.Text = ((CInt("&H" & rozwaz(2)) * 256) + CInt("&H" & rozwaz(3))) * 8 / 65535
                    instrukcja = ""

                ElseIf wartosci(i).IndexOf("41 2C") > -1 Then
                    ' Commanded EGR, purge and fuel level (PIDs 2C, 2E and 2F) use the
                    ' byte-to-percent scaling.
                    commegr.Text = (100 * CInt("&H" & wartosci(i).Substring(5).Replace(" ", ""))) / 255
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 2D") > -1 Then
                    ' PID 2D centres the byte on 128 like the fuel trims, so 00 gives -100 and FF
                    ' gives about 99.2.
                    blegr.Text = ((CInt("&H" & wartosci(i).Substring(5).Replace(" ", "")) - 128) * 100) / 128
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 2E") > -1 Then
                    przedmuchiwanie.Text = (100 * CInt("&H" & wartosci(i).Substring(5).Replace(" ", ""))) / 255
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 2F") > -1 Then
                    ppaliwa.Text = (100 * CInt("&H" & wartosci(i).Substring(5).Replace(" ", ""))) / 255
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 30") > -1 Then
                    ' The warm-up count is the raw byte.
                    warmups.Text = CInt("&H" & wartosci(i).Substring(5).Replace(" ", ""))
                    instrukcja = ""

                ElseIf wartosci(i).IndexOf("41 1E") > -1 Then
                    ' The auxiliary input reply is shown as the raw byte value.
                    wejsciepomocnicze.Text = CInt("&H" & wartosci(i).Substring(5).Replace(" ", ""))
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 32") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    ' This pressure uses the same arithmetic as engine speed: the 16-bit value
                    ' divided by 4, so 01 90 gives 400 / 4 = 100.
                    svp.Text = ((CInt("&H" & rozwaz(0)) * 256 + CInt("&H" & rozwaz(1))) / 4)
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 33") > -1 Then
                    ' Barometric pressure is the raw byte.
                    barometric.Text = CInt("&H" & wartosci(i).Substring(5).Replace(" ", ""))
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 31") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    ' Distance since codes were cleared is the plain 16-bit value.
                    clsince.Text = (CInt("&H" & rozwaz(0)) * 256 + CInt("&H" & rozwaz(1)))
                    instrukcja = ""

                    'O2s1p2,O2s2p2, O2s3p2,O2s4p2
                ElseIf wartosci(i).IndexOf("41 34") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    ' PIDs 34 to 3B divide the first pair by 32768, so 80 00 gives exactly 1. The
                    ' second pair is divided by 256 and then 128 is subtracted, so 80 00 gives 0
                    ' and FF FF gives about 127.996.
                    o2s1prop2.Text = ((CInt("&H" & rozwaz(0)) * 256) + CInt("&H" & rozwaz(1))) / 32768
                    o2s1nat2.Text = ((CInt("&H" & rozwaz(2)) * 256) + CInt("&H" & rozwaz(3))) / 256 - 128
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 35") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    ' Sensors 2 to 8 repeat these formulas into their own prop2 and nat2 labels.
                    o2s2prop2.Text = ((CInt("&H" & rozwaz(0)) * 256) + CInt("&H" & rozwaz(1))) / 32768
                    o2s2nat2.Text = ((CInt("&H" & rozwaz(2)) * 256) + CInt("&H" & rozwaz(3))) / 256 - 128
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 36") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    o2s3prop2.Text = ((CInt("&H" & rozwaz(0)) * 256) + CInt("&H" & rozwaz(1))) / 32768
                    o2s3nat2.Text = ((CInt("&H" & rozwaz(2)) * 256) + CInt("&H" & rozwaz(3))) / 256 - 128
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 37") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    o2s4prop2.Text = ((CInt("&H" & rozwaz(0)) * 256) + CInt("&H" & rozwaz(1))) / 32768
                    o2s4nat2.Text = ((CInt("&H" & rozwaz(2)) * 256) + CInt("&H" & rozwaz(3))) / 256 - 128
                    instrukcja = ""

                    'O2s5p2,O2s6p2,O2s7p2, O2s8p2
                ElseIf wartosci(i).IndexOf("41 38") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    o2s5prop2.Text = ((CInt("&H" & rozwaz(0)) * 256) + CInt("&H" & rozwaz(1))) / 32768
                    o2s5nat2.Text = ((CInt("&H" & rozwaz(2)) * 256) + CInt("&H" & rozwaz(3))) / 256 - 128
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 39") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    o2s6prop2.Text = ((CInt("&H" & rozwaz(0)) * 256) + CInt("&H" & rozwaz(1))) / 32768
                    o2s6nat2.Text = ((CInt("&H" & rozwaz(2)) * 256) + CInt("&H" & rozwaz(3))) / 256 - 128
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 3A") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    o2s7prop2.Text = ((CInt("&H" & rozwaz(0)) * 256) + CInt("&H" & rozwaz(1))) / 32768
                    o2s7nat2.Text = ((CInt("&H" & rozwaz(2)) * 256) + CInt("&H" & rozwaz(3))) / 256 - 128
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 3B") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    o2s8prop2.Text = ((CInt("&H" & rozwaz(0)) * 256) + CInt("&H" & rozwaz(1))) / 32768
                    o2s8nat2.Text = ((CInt("&H" & rozwaz(2)) * 256) + CInt("&H" & rozwaz(3))) / 256 - 128
                    instrukcja = ""

                    'M1c1,2,3,4
                ElseIf wartosci(i).IndexOf("41 3C") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    ' Catalyst temperature is the 16-bit value in tenths minus 40. For example, 0F
                    ' A0 is 4000, and 4000 / 10 - 40 = 360.
                    tempm1c1.Text = ((CInt("&H" & rozwaz(0)) * 256) + CInt("&H" & rozwaz(1))) / 10 - 40
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 3D") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    ' The label order differs from the PID order: 3C goes to tempm1c1, 3D to
                    ' tempm2c1, 3E to tempm1c2 and 3F to tempm2c2.
                    tempm2c1.Text = ((CInt("&H" & rozwaz(0)) * 256) + CInt("&H" & rozwaz(1))) / 10 - 40
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 3E") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    tempm1c2.Text = ((CInt("&H" & rozwaz(0)) * 256) + CInt("&H" & rozwaz(1))) / 10 - 40
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 3F") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    tempm2c2.Text = ((CInt("&H" & rozwaz(0)) * 256) + CInt("&H" & rozwaz(1))) / 10 - 40
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 42") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    ' Module voltage is the 16-bit value in thousandths, so 30 D4 is 12500, which
                    ' gives 12.5.
                    nms.Text = ((CInt("&H" & rozwaz(0)) * 256) + CInt("&H" & rozwaz(1))) / 1000
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 43") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    ' Absolute load scales the 16-bit value by 100 / 255, so it can go well past
                    ' 100: FF FF gives 65535 * 100 / 255 = 25700.
                    awo.Text = (((CInt("&H" & rozwaz(0)) * 256) + CInt("&H" & rozwaz(1))) * 100) / 255
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 44") > -1 Then
                    Dim rozwaz() As String
                    rozwaz = wartosci(i).Substring(5).Trim.Split(" ")
                    ' This ratio uses the same 32768 divisor as the PID 34 to 3B ratios, so 80 00
                    ' gives 1.
                    pwp.Text = ((CInt("&H" & rozwaz(0)) * 256) + CInt("&H" & rozwaz(1))) / 32768
                    instrukcja = ""

                ElseIf wartosci(i).IndexOf("41 45") > -1 Then
                    ' Relative throttle, and PIDs 47 to 4B below, use the byte-to-percent scaling
                    ' of engine load, so 80 gives about 50.2.
                    rpp.Text = (CInt("&H" & wartosci(i).Substring(5).Replace(" ", "")) * 100) / 255
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 46") > -1 Then
                    ' Ambient temperature uses the same minus-40 offset as the other one-byte
                    ' temperatures.
                    tpz.Text = CInt("&H" & wartosci(i).Substring(5).Replace(" ", "")) - 40
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 47") > -1 Then
                    appb.Text = (CInt("&H" & wartosci(i).Substring(5).Replace(" ", "")) * 100) / 255
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 48") > -1 Then
                    appc.Text = (CInt("&H" & wartosci(i).Substring(5).Replace(" ", "")) * 100) / 255
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 49") > -1 Then
                    appd.Text = (CInt("&H" & wartosci(i).Substring(5).Replace(" ", "")) * 100) / 255
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 4A") > -1 Then
                    appe.Text = (CInt("&H" & wartosci(i).Substring(5).Replace(" ", "")) * 100) / 255
                    instrukcja = ""
                ElseIf wartosci(i).IndexOf("41 4B") > -1 Then
                    appf.Text = (CInt("&H" & wartosci(i).Substring(5).Replace(" ", "")) * 100) / 255
                    instrukcja = ""

                End If

            Next
        Catch ex As Exception

        End Try
    End Sub
End Class
