' Stand-in for the event thread that raises SerialPort.DataReceived on Windows, which Mono on
' Linux lacks: Mono has SerialPort's internal OnDataReceived but never calls it. This launcher
' runs autoscanner's own entry point in its process and, on a background thread, raises
' DataReceived (SerialData.Chars) on each open port of an open form that has bytes waiting, so
' the program's own handler reads them, as on Windows.
Imports System.IO.Ports
Imports System.Reflection
Imports System.Windows.Forms

Public Module Launcher

    <STAThread()>
    Sub Main(ByVal args() As String)
        ZdarzeniaPortu.Uruchom()
        GetType(autoscanner.Form1).Assembly.EntryPoint.Invoke(Nothing, New Object() {args})
    End Sub

End Module

Public Module ZdarzeniaPortu

    Private ReadOnly zglos As MethodInfo = GetType(SerialPort).GetMethod("OnDataReceived", BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, New Type() {GetType(SerialDataReceivedEventArgs)}, Nothing)
    Private ReadOnly znaki As Object = Activator.CreateInstance(GetType(SerialDataReceivedEventArgs), BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, New Object() {SerialData.Chars}, Nothing)
    Private watek As Threading.Thread

    ' Starts the background thread, once a process.
    Public Sub Uruchom()
        If watek IsNot Nothing Then Return
        watek = New Threading.Thread(AddressOf Czuwaj)
        watek.IsBackground = True
        watek.Start()
    End Sub

    Private Sub Czuwaj()
        Do
            Threading.Thread.Sleep(20)
            Try
                For Each okno As Form In Application.OpenForms.Cast(Of Form).ToArray()
                    For Each pole In okno.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
                        If Not GetType(SerialPort).IsAssignableFrom(pole.FieldType) Then Continue For
                        Dim port As SerialPort = pole.GetValue(okno)
                        If port IsNot Nothing AndAlso port.IsOpen AndAlso port.BytesToRead > 0 Then zglos.Invoke(port, New Object() {znaki})
                    Next
                Next
            Catch ex As Exception
                ' A form or port that closed meanwhile: the next round looks again.
            End Try
        Loop
    End Sub

End Module
