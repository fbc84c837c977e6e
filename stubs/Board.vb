' Stand-in for the signal-converter board, a device that is not rebuilt here: a Modbus RTU slave on
' standard input and output, which board.sh joins to the far end of /dev/ttyUSB<n>.
' Arguments: the board's address, its firmware number and its live input value.
' Registers: 0 the board's mark, Asc("I") in the high byte; 1 the firmware number; 2 to 11 the
' configuration, kept as written, where 5 starts with the board's address in its high byte; 46 and
' 47 the live input as an IEEE single, high word first; 49 the command register.
' Functions 03, 16 and 06; it answers its own address only, and no frame whose CRC is wrong. A pause
' of more than 20 ms between bytes starts a new frame.
Module Board

    Private ReadOnly registers(49) As Integer

    Sub Main(ByVal args() As String)
        Dim address As Integer = CInt(args(0))
        registers(0) = Asc("I") * 256
        registers(1) = CInt(args(1))
        registers(5) = address * 256
        Dim live As Integer = BitConverter.ToInt32(BitConverter.GetBytes(Single.Parse(args(2), Globalization.CultureInfo.InvariantCulture)), 0)
        registers(46) = (live >> 16) And &HFFFF
        registers(47) = live And &HFFFF

        Dim input As IO.Stream = Console.OpenStandardInput()
        Dim output As IO.Stream = Console.OpenStandardOutput()
        Dim frame As New List(Of Byte)
        Dim buf(255) As Byte
        Dim pause As Stopwatch = Stopwatch.StartNew()
        Do
            Dim n As Integer = input.Read(buf, 0, buf.Length)
            If n = 0 Then Return
            If pause.ElapsedMilliseconds > 20 Then frame.Clear()
            pause.Restart()
            For k As Integer = 0 To n - 1
                frame.Add(buf(k))
            Next
            Do While frame.Count >= 8
                Dim size As Integer = 8
                If frame(1) = 16 Then size = 9 + frame(6)
                If frame.Count < size Then Exit Do
                Dim request() As Byte = frame.GetRange(0, size).ToArray()
                frame.RemoveRange(0, size)
                If request(0) <> address OrElse Crc(request, size - 2) <> request(size - 2) + 256 * request(size - 1) Then Continue Do
                Dim reply() As Byte = Answer(request)
                Dim c As Integer = Crc(reply, reply.Length)
                output.Write(reply, 0, reply.Length)
                output.Write(New Byte() {CByte(c And &HFF), CByte(c >> 8)}, 0, 2)
                output.Flush()
            Loop
        Loop
    End Sub

    ' The reply to a request of this address, without its CRC.
    Private Function Answer(ByVal q() As Byte) As Byte()
        Dim first As Integer = q(2) * 256 + q(3)
        Dim count As Integer = q(4) * 256 + q(5)
        Select Case q(1)
            Case 3
                If count < 1 OrElse first + count > registers.Length Then Return {q(0), CByte(q(1) Or &H80), 2}
                Dim r As New List(Of Byte) From {q(0), 3, CByte(2 * count)}
                For k As Integer = first To first + count - 1
                    r.Add(CByte(registers(k) >> 8))
                    r.Add(CByte(registers(k) And &HFF))
                Next
                Return r.ToArray()
            Case 6
                If first >= registers.Length Then Return {q(0), CByte(q(1) Or &H80), 2}
                registers(first) = count
                Return q.Take(6).ToArray()
            Case 16
                If count < 1 OrElse first + count > registers.Length Then Return {q(0), CByte(q(1) Or &H80), 2}
                For k As Integer = 0 To count - 1
                    registers(first + k) = q(7 + 2 * k) * 256 + q(8 + 2 * k)
                Next
                Return q.Take(6).ToArray()
            Case Else
                Return {q(0), CByte(q(1) Or &H80), 1}
        End Select
    End Function

    Private Function Crc(ByVal b() As Byte, ByVal count As Integer) As Integer
        Dim c As Integer = &HFFFF
        For k As Integer = 0 To count - 1
            c = c Xor b(k)
            For n As Integer = 1 To 8
                c = If((c And 1) <> 0, (c >> 1) Xor &HA001, c >> 1)
            Next
        Next
        Return c
    End Function

End Module
