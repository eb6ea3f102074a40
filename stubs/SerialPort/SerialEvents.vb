' Stands in for the DataReceived event of System.IO.Ports.SerialPort, which Mono 6.8 never
' raises (nothing in its System.dll calls SerialPort.OnDataReceived). On Mono, Attach starts a
' background thread that raises the port's own event whenever bytes wait to be read, one call
' at a time, so the program's DataReceived handlers run as they do on Windows. Elsewhere it
' does nothing.
Imports System.IO.Ports
Imports System.Reflection
Imports System.Threading

Public Module SerialEvents
    Public Sub Attach(port As SerialPort)
        If Type.GetType("Mono.Runtime") Is Nothing Then Return
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        Dim raise = GetType(SerialPort).GetMethod("OnDataReceived", flags, Nothing, {GetType(SerialDataReceivedEventArgs)}, Nothing)
        Dim args = Activator.CreateInstance(GetType(SerialDataReceivedEventArgs), flags, Nothing, {SerialData.Chars}, Nothing)
        Dim poll As New Thread(Sub()
                                   Do
                                       Try
                                           If port.IsOpen AndAlso port.BytesToRead > 0 Then
                                               raise.Invoke(port, {args})
                                           Else
                                               Thread.Sleep(50)
                                           End If
                                       Catch
                                           Thread.Sleep(50)
                                       End Try
                                   Loop
                               End Sub) With {.IsBackground = True}
        poll.Start()
    End Sub
End Module
