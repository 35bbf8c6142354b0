' Stand-in for an ELM327 OBD-II interface and the car behind it, for runs and tests without the
' device. socat hands it a pty: it speaks the ELM327 text protocol on standard input and output,
' echoes each command, ends each line with CR (linefeeds off, so the LF it receives is ignored)
' and closes each answer with the prompt ">".
' The car's state comes from the text file named on the command line, one value a line:
' "RV" and the battery voltage, or a mode 01 PID and its data bytes in hex ("0C 1A F8").
Module Program

    Sub Main(ByVal args() As String)
        Dim samochod As New Dictionary(Of String, String)
        For Each wiersz In IO.File.ReadAllLines(args(0))
            Dim czesci = wiersz.Trim().Split(New Char() {" "c}, 2)
            If czesci.Length = 2 AndAlso Not wiersz.StartsWith("#") Then samochod(czesci(0).ToUpper()) = czesci(1).Trim()
        Next
        Dim wejscie = Console.OpenStandardInput()
        Dim wyjscie = Console.OpenStandardOutput()
        Dim polecenie As String = ""
        Do
            Dim znak = wejscie.ReadByte()
            If znak < 0 Then Exit Do
            If znak = 10 Then Continue Do
            If znak <> 13 Then
                polecenie &= ChrW(znak)
                Continue Do
            End If
            Dim tekst = Text.Encoding.ASCII.GetBytes(polecenie & vbCr & Odpowiedz(polecenie, samochod) & vbCr & vbCr & ">")
            wyjscie.Write(tekst, 0, tekst.Length)
            wyjscie.Flush()
            polecenie = ""
        Loop
    End Sub

    ' The answer to one command, without the echo and the prompt.
    Function Odpowiedz(ByVal polecenie As String, ByVal samochod As Dictionary(Of String, String)) As String
        Dim bez_spacji = polecenie.Replace(" ", "").ToUpper()
        If bez_spacji = "ATZ" Then Return vbCr & vbCr & "ELM327 v1.5"
        If bez_spacji = "ATRV" Then Return If(samochod.ContainsKey("RV"), samochod("RV"), "?")
        If bez_spacji.Length <> 4 OrElse Not bez_spacji.StartsWith("01") Then Return "?"
        Dim pid = bez_spacji.Substring(2)
        If Not samochod.ContainsKey(pid) Then Return "NO DATA"
        Dim dane = "41 " & pid & " "
        For Each bajt In samochod(pid).Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            dane &= bajt.ToUpper() & " "
        Next
        Return dane
    End Function

End Module
