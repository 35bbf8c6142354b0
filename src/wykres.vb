' Keeps a rolling history of values read from text fields on Form1 and plots them as line graphs
' over a dashed grid. On each timer tick the chosen values are scaled to pixel heights and pushed
' into one of two 41-slot buffers. Refresh then runs the Paint handler, which redraws the grid,
' the axis labels and both lines at a horizontal offset read from ComboBox1. Combo A turns the
' first series on. Combo B picks nothing, speed or temperature for the second, and the tick and
' paint handlers must read the same choices for labels to match lines.
Imports System.Math

Public Class wykres
    ''' <summary>
    ''' Holds 41 scaled RPM values at indices 0 to 40. Each value is the height above the bottom of
    ''' the 234-pixel plot, so slots never written stay 0 and plot along the bottom edge.
    ''' </summary>
    Dim zmienne1(40) As Integer
    Dim zmienne2(40) As Integer
    ''' <summary>
    ''' Counts the filled slots in zmienne1, from 0 up to 41. Once it reaches 41 the buffer scrolls
    ''' instead of filling, so writes never go past index 40.
    ''' </summary>
    Dim wskaznik As Integer
    ''' <summary>
    ''' Fill counter for zmienne2. Speed and temperature both advance it, so after B changes the
    ''' buffer still holds the earlier kind of samples until they scroll out.
    ''' </summary>
    Dim wskaznik1 As Integer

    Dim rpm As Integer
    Dim predkosc As Integer


    ''' <summary>
    ''' A and B are checked independently, so one tick can record both series before the single
    ''' repaint at the end.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        If A.SelectedIndex = 0 Then
            Try
                ' If the text is not numeric, the conversion throws and the empty Catch drops this
                ' sample, leaving both the buffer and the counter unchanged.
                rpm = Int(Form1.rpm.Text)

                ' When the buffer is full, every value moves one slot left, discarding the oldest
                ' at index 0, and the new value goes into index 40.
                If wskaznik = 41 Then
                    For i As Integer = 1 To 40 Step 1
                        zmienne1(i - 1) = zmienne1(i)
                    Next
                    ' Dividing by 70 maps RPM to pixels: 3500 gives 50, which plots at y 184. The
                    ' top of the plot, 234, corresponds to 16380 RPM, the 16.3 label.
                    zmienne1(40) = Int(rpm / 70)
                Else
                    zmienne1(wskaznik) = Int(rpm / 70)
                    wskaznik += 1
                End If

            Catch ex As Exception

            End Try
        End If

        ' Index 0 records nothing for the second series.
        If B.SelectedIndex = 0 Then
            
        ElseIf B.SelectedIndex = 1 Then
            Try
                predkosc = Int(Form1.predkosc.Text)
                If wskaznik1 = 41 Then
                    For i As Integer = 1 To 40 Step 1
                        zmienne2(i - 1) = zmienne2(i)
                    Next
                    ' Speed is scaled at 0.92 pixels per unit: 100 gives 92, which plots at y 142.
                    ' The top label 255 is about 234 / 0.92.
                    zmienne2(40) = Int(predkosc * 0.92)
                Else
                    zmienne2(wskaznik1) = Int(predkosc * 0.92)
                    wskaznik1 += 1
                End If

            Catch ex As Exception

            End Try
        ElseIf B.SelectedIndex = 2 Then
            Try
                Dim temperatura As Integer
                temperatura = Int(Form1.tempchl.Text)
                If wskaznik1 = 41 Then
                    For i As Integer = 1 To 40 Step 1
                        zmienne2(i - 1) = zmienne2(i)
                    Next
                    ' The +40 keeps readings down to -44 non-negative. For example, 90 gives
                    ' Int(81.45) + 40 = 121, which plots at y 113. The top label +215 is about
                    ' (234 - 40) / 0.905.
                    zmienne2(40) = Int(temperatura * 0.905) + 40
                Else
                    zmienne2(wskaznik1) = Int(temperatura * 0.905) + 40
                    wskaznik1 += 1
                End If
            Catch ex As Exception

            End Try
        End If

        ' Refresh repaints immediately, so the Paint handler shows the sample just stored.
        Me.Refresh()
    End Sub


    ''' <summary>
    ''' Redraws everything on each paint: the grid first, then labels and lines, so later strokes
    ''' land on top of the dashed grid.
    ''' </summary>
    Private Sub wykres_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Dim o As System.Drawing.Graphics = Me.CreateGraphics


        Dim pioro As New Pen(Color.FromArgb(255, 0, 0, 120), 1)
        pioro.DashPattern = New Single() {3, 3, 3, 3}

        ' ComboBox1.Text must hold an integer; it is the horizontal offset added to every
        ' coordinate. The grid therefore runs from offset - 15 to offset + 305, and a non-integer
        ' entry makes CInt throw here.
        o.DrawLine(pioro, CInt(ComboBox1.Text) - 45 + 30, 0, CInt(ComboBox1.Text) - 45 + 350, 0)
        o.DrawLine(pioro, CInt(ComboBox1.Text) - 45 + 30, 23, CInt(ComboBox1.Text) - 45 + 350, 23)
        o.DrawLine(pioro, CInt(ComboBox1.Text) - 45 + 30, 46, CInt(ComboBox1.Text) - 45 + 350, 46)
        o.DrawLine(pioro, CInt(ComboBox1.Text) - 45 + 30, 69, CInt(ComboBox1.Text) - 45 + 350, 69)
        o.DrawLine(pioro, CInt(ComboBox1.Text) - 45 + 30, 92, CInt(ComboBox1.Text) - 45 + 350, 92)
        o.DrawLine(pioro, CInt(ComboBox1.Text) - 45 + 30, 115, CInt(ComboBox1.Text) - 45 + 350, 115)
        o.DrawLine(pioro, CInt(ComboBox1.Text) - 45 + 30, 138, CInt(ComboBox1.Text) - 45 + 350, 138)
        o.DrawLine(pioro, CInt(ComboBox1.Text) - 45 + 30, 161, CInt(ComboBox1.Text) - 45 + 350, 161)
        o.DrawLine(pioro, CInt(ComboBox1.Text) - 45 + 30, 184, CInt(ComboBox1.Text) - 45 + 350, 184)
        o.DrawLine(pioro, CInt(ComboBox1.Text) - 45 + 30, 207, CInt(ComboBox1.Text) - 45 + 350, 207)
        o.DrawLine(pioro, CInt(ComboBox1.Text) - 45 + 30, 230, CInt(ComboBox1.Text) - 45 + 350, 230)
        ' Horizontal lines sit every 23 px from 0 to 230, plus one at 235, just below the lowest
        ' plotted y of 234.
        o.DrawLine(pioro, CInt(ComboBox1.Text) - 45 + 30, 235, CInt(ComboBox1.Text) - 45 + 350, 235)

        ' Vertical lines are 30 px apart, with the last one at 350 closing the frame 20 px after
        ' 330.
        o.DrawLine(pioro, CInt(ComboBox1.Text) - 45 + 30, 0, CInt(ComboBox1.Text) - 45 + 30, 235)
        o.DrawLine(pioro, CInt(ComboBox1.Text) - 45 + 60, 0, CInt(ComboBox1.Text) - 45 + 60, 235)
        o.DrawLine(pioro, CInt(ComboBox1.Text) - 45 + 90, 0, CInt(ComboBox1.Text) - 45 + 90, 235)
        o.DrawLine(pioro, CInt(ComboBox1.Text) - 45 + 120, 0, CInt(ComboBox1.Text) - 45 + 120, 235)
        o.DrawLine(pioro, CInt(ComboBox1.Text) - 45 + 150, 0, CInt(ComboBox1.Text) - 45 + 150, 235)
        o.DrawLine(pioro, CInt(ComboBox1.Text) - 45 + 180, 0, CInt(ComboBox1.Text) - 45 + 180, 235)
        o.DrawLine(pioro, CInt(ComboBox1.Text) - 45 + 210, 0, CInt(ComboBox1.Text) - 45 + 210, 235)
        o.DrawLine(pioro, CInt(ComboBox1.Text) - 45 + 240, 0, CInt(ComboBox1.Text) - 45 + 240, 235)
        o.DrawLine(pioro, CInt(ComboBox1.Text) - 45 + 270, 0, CInt(ComboBox1.Text) - 45 + 270, 235)
        o.DrawLine(pioro, CInt(ComboBox1.Text) - 45 + 300, 0, CInt(ComboBox1.Text) - 45 + 300, 235)
        o.DrawLine(pioro, CInt(ComboBox1.Text) - 45 + 330, 0, CInt(ComboBox1.Text) - 45 + 330, 235)
        o.DrawLine(pioro, CInt(ComboBox1.Text) - 45 + 350, 0, CInt(ComboBox1.Text) - 45 + 350, 235)
        Dim pedzel As New SolidBrush(Color.Red)
        If A.SelectedIndex = 0 Then
            ' The left labels are in thousands of RPM, stepping 1.6 per 23 px (23 * 70 = 1610).
            ' They are drawn only while A records the RPM series.
            o.DrawString("16.3", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45, -3)
            o.DrawString("14.7", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45, 18)
            o.DrawString("13.1", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45, 41)
            o.DrawString("11.5", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45, 64)
            o.DrawString("9.9", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45, 87)
            o.DrawString("8.3", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45, 110)
            o.DrawString("6.7", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45, 133)
            o.DrawString("5.1", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45, 156)
            o.DrawString("3.5", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45, 179)
            o.DrawString("1.9", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45, 202)
            o.DrawString("0.3", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45, 225)
            o.DrawString("0", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45, 235)
        End If

        Dim poprzedni As Integer

        Dim kreska As New Pen(pedzel.Color)
        ' Each pass draws the segment from the previous reading to reading i. The line is drawn
        ' whatever A says; when A is not 0 the buffer simply stops changing. y is 234 minus the
        ' value, and Abs keeps it non-negative for values above 234, so 250 plots at 16, the same
        ' as 218.
        For i As Integer = 0 To zmienne1.Length - 1 Step 1
            Try
                ' At i = 0, index -1 throws, so the Catch uses the reading itself and the first
                ' segment is flat.
                poprzedni = Abs(zmienne1(i - 1) - 234)
            Catch bb As Exception
                poprzedni = Abs(zmienne1(i) - 234)
            End Try
            ' The RPM line must be drawn while pedzel is still red; the B branch below recolours the
            ' same brush green. Each reading is 7.5 px wide, so 41 readings span x from offset -
            ' 7.5 to offset + 300.
            o.DrawLine(kreska, CSng(CInt(ComboBox1.Text) + ((i - 1) * 7.5)), poprzedni, CSng(CInt(ComboBox1.Text) + ((i) * 7.5)), Abs(zmienne1(i) - 234))
        Next
        kreska.Dispose()


        ' The right-hand labels are in the units of the selected second series. They are placed at
        ' offset + 305 and recolour the shared brush.
        If B.SelectedIndex = 0 Then

        ElseIf B.SelectedIndex = 1 Then
            pedzel.Color = Color.Lime
            o.DrawString("255", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45 + 350, -3)
            o.DrawString("230", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45 + 350, 18)
            o.DrawString("205", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45 + 350, 41)
            o.DrawString("180", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45 + 350, 64)
            o.DrawString("155", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45 + 350, 87)
            o.DrawString("130", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45 + 350, 110)
            o.DrawString("105", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45 + 350, 133)
            o.DrawString("80", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45 + 350, 156)
            o.DrawString("55", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45 + 350, 179)
            o.DrawString("30", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45 + 350, 202)
            o.DrawString("5", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45 + 350, 225)
            o.DrawString("0", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45 + 350, 235)

        ElseIf B.SelectedIndex = 2 Then
            pedzel.Color = Color.Lime
            o.DrawString("+215", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45 + 350, -3)
            o.DrawString("+189", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45 + 350, 18)
            o.DrawString("+164", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45 + 350, 41)
            o.DrawString("+139", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45 + 350, 64)
            o.DrawString("+113", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45 + 350, 87)
            o.DrawString("+88", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45 + 350, 110)
            o.DrawString("+62", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45 + 350, 133)
            o.DrawString("+37", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45 + 350, 156)
            o.DrawString("+12", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45 + 350, 179)
            o.DrawString("-14", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45 + 350, 202)
            o.DrawString("-40", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45 + 350, 225)
            o.DrawString("-45", New Font("arial", 10, FontStyle.Regular, GraphicsUnit.Pixel), pedzel, CInt(ComboBox1.Text) - 45 + 350, 235)
        End If

        Dim poprzedni2 As Integer


        ' With B at 0 no second line is drawn, and the brush stays red until it is disposed.
        If B.SelectedIndex = 0 Then

        Else
            ' A new pen replaces the disposed one and takes the brush's current green.
            kreska = New Pen(pedzel.Color)
            For i As Integer = 0 To zmienne2.Length - 1 Step 1
                Try
                    poprzedni2 = Abs(zmienne2(i - 1) - 234)
                Catch bb As Exception
                    poprzedni2 = Abs(zmienne2(i) - 234)
                End Try
                ' pedzel is green here whenever B selects a series, so the second line matches its
                ' labels.
                o.DrawLine(kreska, CSng(CInt(ComboBox1.Text) + ((i - 1) * 7.5)), poprzedni2, CSng(CInt(ComboBox1.Text) + ((i) * 7.5)), Abs(zmienne2(i) - 234))
            Next
            kreska.Dispose()
        End If

        pedzel.Dispose()
        pioro.Dispose()
        o.Dispose()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The button's FlatStyle doubles as the toggle state: Flat means transparency is on.
        If Button1.FlatStyle = Windows.Forms.FlatStyle.Flat Then
            Me.TransparencyKey = Color.Empty
            Button1.FlatStyle = Windows.Forms.FlatStyle.Standard
        Else
            ' Every black pixel of the form becomes see-through, and mouse clicks on those areas
            ' pass to whatever lies behind the form.
            Me.TransparencyKey = Color.Black
            Button1.FlatStyle = Windows.Forms.FlatStyle.Flat
        End If
    End Sub

    Private Sub wykres_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starting at 0 means the first ticks record RPM and no second series, which matches the
        ' labels Paint draws.
        A.SelectedIndex = 0
        B.SelectedIndex = 0
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, False)
    End Sub

End Class
