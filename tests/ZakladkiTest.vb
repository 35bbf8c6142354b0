Imports System.Reflection
Imports System.Text.RegularExpressions

Public Class ZakladkiTest

    <Fact>
    Sub Start_zakladki_odpytuje_jej_PIDy_po_kolei_a_stop_przestaje()
        Polaczony(Sub(okno)
            ' Each tab's start button, stop button, timer and PID list, in the same pairs as
            ' Form1's handlers.
            Dim zakladki = {
                Tuple.Create(okno.Button3, okno.Button4, okno.Timer3, "0D 1F 1C 21 1E"),
                Tuple.Create(okno.Button1, okno.Button2, okno.Timer2, "04 05 06 07 08 09 0A 0B 0C 0E"),
                Tuple.Create(okno.Button5, okno.Button6, okno.Timer4, "0F 10 11 12 14 15 16 17 18 19 1A 1B"),
                Tuple.Create(okno.Button8, okno.Button7, okno.Timer5, "22 23 24 25 26 27 28 29 2A 2B"),
                Tuple.Create(okno.Button12, okno.Button11, okno.Timer7, "34 35 36 37 38 39 3A 3B 3C 3D 3E 3F"),
                Tuple.Create(okno.Button10, okno.Button9, okno.Timer6, "2C 2D 2E 2F 30 31 32 33"),
                Tuple.Create(okno.Button14, okno.Button13, okno.Timer8, "42 43 44 45 46 47 48 49 4A 4B")}
            For Each z In zakladki
                Dim start = z.Item1, koniec = z.Item2, zegar = z.Item3
                ' The tab's PIDs in turn, then the first again.
                Dim oczekiwane = z.Item4 & " " & z.Item4.Substring(0, 2)
                ' The buttons' Parent is their tab page, which selects that tab.
                okno.TabControl1.SelectedTab = start.Parent
                ' At 20 ms a full cycle plus the repeat stays short: thirteen ticks for the
                ' longest list.
                zegar.Interval = 20
                ' The replies to the previous tab reach the console log first.
                Czekaj(Function() False, 0.5)
                ' Only log text written after this point is searched, so requests from earlier
                ' tabs are not counted.
                Dim przed = okno.TextBox1.Text.Length
                ' Matches the echoed requests: "01 XX" after a line start or CR and followed by
                ' CR. Replies begin with 41 and never match.
                Dim wyslane = Function() String.Join(" ", Regex.Matches(okno.TextBox1.Text.Substring(przed), "(?<=^|\r)01 ([0-9A-F]{2})(?=\r)").Cast(Of Match).Select(Function(m) m.Groups(1).Value))
                start.PerformClick()
                Assert.True(zegar.Enabled)
                Assert.False(start.Enabled)
                Assert.True(koniec.Enabled)
                ' Compares the lengths of the joined strings. For the first tab the expected text
                ' is 17 characters, so the wait lasts at least six requests.
                Assert.True(Czekaj(Function() wyslane().Length >= oczekiwane.Length), "sent: " & wyslane())
                koniec.PerformClick()
                ' StartsWith rather than Equal, because more requests may be sent before the stop
                ' click.
                Assert.StartsWith(oczekiwane, wyslane())
                Assert.False(zegar.Enabled)
                Assert.True(start.Enabled)
                Assert.False(koniec.Enabled)
            Next
            ' Rozłącz closes the port before NaWlasnymWatku disposes the window.
            okno.ToolStripButton2.PerformClick()
        End Sub)
    End Sub

    <Fact>
    Sub Wykres_rysuje_obroty_i_predkosc_z_okna_glownego()
        NaWlasnymWatku(Sub(okno)
            ' The fields are set directly, with no connection.
            okno.rpm.Text = "7000"
            okno.predkosc.Text = "100"
            okno.ToolStripButton3.PerformClick()
            Dim wykres = autoscanner.My.MyProject.Forms.wykres
            Assert.True(wykres.Visible)
            wykres.B.SelectedIndex = 1
            ' zmienne1 and zmienne2 are private fields of wykres and are read by reflection. Their
            ' first elements should be 7000 / 70 = 100 and 100 · 0.92 = 92.
            Dim zmienne1 As Integer() = GetType(autoscanner.wykres).GetField("zmienne1", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(wykres)
            Dim zmienne2 As Integer() = GetType(autoscanner.wykres).GetField("zmienne2", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(wykres)
            ' 70 rpm and 1 / 0.92 km/h a pixel above the baseline.
            Assert.True(Czekaj(Function() zmienne1(0) = 100 AndAlso zmienne2(0) = 92))
            wykres.Button1.PerformClick()
            ' Each click of Button1 switches TransparencyKey between black and empty.
            Assert.Equal(Color.Black, wykres.TransparencyKey)
            wykres.Button1.PerformClick()
            Assert.Equal(Color.Empty, wykres.TransparencyKey)
        End Sub)
    End Sub

End Class
