Imports System.IO.Ports

Namespace Global.Controlli

    ' Modbus RTU master over a clsSeriale: functions 03, 16 and 06.
    ' Each call gives the reply's values, or an empty array for no reply, a bad reply or an exception reply.
    Public Class clsModbus

        Private mCom As clsSeriale
        Public nRetry As Integer = 3
        ' the wait for a reply, in ms
        Public Timeout As Integer = 300
        Public Address As Integer = 1

        Public Sub Modbus_setSerial(ByVal com As clsSeriale)
            mCom = com
        End Sub

        ' Gives the count registers from first on.
        Public Function Read_Holding_Registers(ByVal first As Integer, ByVal count As Integer) As Integer()
            Dim r() As Byte = Transact(New Byte() {3, Hi(first), Lo(first), Hi(count), Lo(count)}, 5 + 2 * count)
            If r.Length = 0 OrElse r(2) <> 2 * count Then Return New Integer() {}
            Dim v(count - 1) As Integer
            For k As Integer = 0 To count - 1
                v(k) = r(3 + 2 * k) * 256 + r(4 + 2 * k)
            Next
            Return v
        End Function

        ' Writes values(0 .. count-1) from register first on; gives {first, count} as the board echoes them.
        Public Function Write_Multiple_Register(ByVal first As Integer, ByVal count As Integer, ByVal values() As Integer) As Integer()
            Dim f As New List(Of Byte) From {16, Hi(first), Lo(first), Hi(count), Lo(count), CByte(2 * count)}
            For k As Integer = 0 To count - 1
                f.Add(Hi(values(k)))
                f.Add(Lo(values(k)))
            Next
            Return Echo(Transact(f.ToArray(), 8), first, count)
        End Function

        ' Writes one register; gives {register, value} as the board echoes them.
        Public Function Write_Single_Register(ByVal register As Integer, ByVal value As Integer) As Integer()
            Return Echo(Transact(New Byte() {6, Hi(register), Lo(register), Hi(value), Lo(value)}, 8), register, value)
        End Function

        Private Function Echo(ByVal r() As Byte, ByVal a As Integer, ByVal b As Integer) As Integer()
            If r.Length = 0 Then Return New Integer() {}
            Dim v() As Integer = {r(2) * 256 + r(3), r(4) * 256 + r(5)}
            If v(0) <> (a And &HFFFF) OrElse v(1) <> (b And &HFFFF) Then Return New Integer() {}
            Return v
        End Function

        Private Shared Function Hi(ByVal v As Integer) As Byte
            Return CByte((v >> 8) And &HFF)
        End Function

        Private Shared Function Lo(ByVal v As Integer) As Byte
            Return CByte(v And &HFF)
        End Function

        Friend Shared Function CRC16(ByVal b() As Byte, ByVal count As Integer) As Integer
            Dim crc As Integer = &HFFFF
            For k As Integer = 0 To count - 1
                crc = crc Xor b(k)
                For n As Integer = 1 To 8
                    If (crc And 1) <> 0 Then crc = (crc >> 1) Xor &HA001 Else crc = crc >> 1
                Next
            Next
            Return crc
        End Function

        ' Sends address + pdu + CRC and waits for a reply of size bytes, trying nRetry times.
        ' Gives the whole checked reply, or an empty array.
        Private Function Transact(ByVal pdu() As Byte, ByVal size As Integer) As Byte()
            Dim req(pdu.Length + 2) As Byte
            req(0) = CByte(Address)
            pdu.CopyTo(req, 1)
            Dim crc As Integer = CRC16(req, pdu.Length + 1)
            req(pdu.Length + 1) = Lo(crc)
            req(pdu.Length + 2) = Hi(crc)
            Dim p As SerialPort = mCom.Port
            For t As Integer = 1 To Math.Max(1, nRetry)
                p.DiscardInBuffer()
                p.Write(req, 0, req.Length)
                Dim r() As Byte = Receive(p, pdu(0), size)
                If r Is Nothing Then Continue For
                If (r(1) And &H80) <> 0 Then Return New Byte() {} ' exception reply
                Return r
            Next
            Return New Byte() {}
        End Function

        ' One reply from this address to function f, checked for length and CRC; Nothing where none came in time.
        Private Function Receive(ByVal p As SerialPort, ByVal f As Byte, ByVal size As Integer) As Byte()
            Dim buf(size - 1) As Byte
            Dim n As Integer = 0
            Dim clock As Stopwatch = Stopwatch.StartNew()
            Do While n < size
                Dim left As Integer = Timeout - CInt(clock.ElapsedMilliseconds)
                If left <= 0 Then Return Nothing
                p.ReadTimeout = left
                Try
                    n += p.Read(buf, n, size - n)
                Catch ex As TimeoutException
                    Return Nothing
                End Try
                If n >= 2 AndAlso buf(1) = (f Or &H80) Then size = 5
                If n >= 1 AndAlso buf(0) <> Address Then Return Nothing
                If n >= 2 AndAlso buf(1) <> f AndAlso buf(1) <> (f Or &H80) Then Return Nothing
            Loop
            Dim crc As Integer = CRC16(buf, size - 2)
            If buf(size - 2) <> Lo(crc) OrElse buf(size - 1) <> Hi(crc) Then Return Nothing
            ReDim Preserve buf(size - 1)
            Return buf
        End Function

    End Class

End Namespace
