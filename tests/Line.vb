Imports System.IO.Ports
Imports System.Threading
Imports Controlli

' The tests' serial line, /dev/ttyUSB7: the board's stand-in from stubs/board.sh, or a far end that a
' test drives itself.
Module Line

    Public Const Port As String = "/dev/ttyUSB7"

    ' Runs stubs/board.sh: "start 7 <address> <firmware> <input>", or "stop 7".
    Public Sub Board(ByVal args As String)
        Dim p As Process = Run("bash", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs/board.sh") & " " & args)
        p.WaitForExit()
        Assert.Equal(0, p.ExitCode)
    End Sub

    Private Function Run(ByVal file As String, ByVal args As String) As Process
        Return Process.Start(New ProcessStartInfo(file, args) With {.UseShellExecute = False})
    End Function

    ' Pumps the wizard's events until the condition holds.
    Public Sub WaitFor(ByVal condition As Func(Of Boolean), ByVal seconds As Integer)
        Dim clock As Stopwatch = Stopwatch.StartNew()
        Do Until condition() OrElse clock.Elapsed.TotalSeconds > seconds
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        Assert.True(condition())
    End Sub

    ' A master of the project's own on the line, for the board at this address.
    Public Function Master(ByVal address As Integer) As clsModbus
        Dim s As New clsSeriale
        s.Serial_Open(Port, 2400, Parity.None, 8, StopBits.One, 100, Handshake.None)
        Dim m As New clsModbus With {.Address = address, .nRetry = 2, .Timeout = 300}
        m.Modbus_setSerial(s)
        Return m
    End Function

    ' A frame with its CRC.
    Public Function Framed(ByVal ParamArray b() As Byte) As Byte()
        Dim c As Integer = clsModbus.CRC16(b, b.Length)
        Return b.Concat({CByte(c And &HFF), CByte(c >> 8)}).ToArray()
    End Function

    ' The far end of the line, which answers each request of 8 bytes with answer(request), or not at
    ' all for Nothing.
    Public Class Peer
        Implements IDisposable

        Public Requests As Integer
        Private ReadOnly socat As Process
        Private ReadOnly far As SerialPort
        Private ReadOnly reader As Thread
        Private done As Boolean

        Public Sub New(ByVal answer As Func(Of Byte(), Byte()))
            socat = Run("socat", "PTY,link=" & Port & ",raw,echo=0 PTY,link=/tmp/EasyZ204.far,raw,echo=0")
            Do Until File.Exists(Port) AndAlso File.Exists("/tmp/EasyZ204.far")
                Thread.Sleep(20)
            Loop
            far = New SerialPort("/tmp/EasyZ204.far") With {.ReadTimeout = 50}
            far.Open()
            reader = New Thread(Sub()
                                    Dim q(7) As Byte
                                    Dim n As Integer = 0
                                    Do Until done
                                        Try
                                            n += far.Read(q, n, 8 - n)
                                        Catch ex As TimeoutException
                                            Continue Do
                                        End Try
                                        If n < 8 Then Continue Do
                                        n = 0
                                        Interlocked.Increment(Requests)
                                        Dim r() As Byte = answer(q)
                                        If r IsNot Nothing Then far.Write(r, 0, r.Length)
                                    Loop
                                End Sub)
            reader.Start()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            done = True
            reader.Join()
            far.Close()
            Run("kill", socat.Id.ToString()).WaitForExit()
            socat.WaitForExit()
        End Sub

    End Class

    ' A far end: a reply from the next address to the one asked.
    Public Function OtherAddress(ByVal q() As Byte) As Byte()
        Return Framed(CByte(q(0) + 1), 3, 2, &H49, 0)
    End Function

End Module
