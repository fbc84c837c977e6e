Imports Controlli

''' <summary>
''' Runs a master against a Peer and counts the requests that reach the far end.
''' </summary>
Public Class clsModbusTest

    <Fact>
    Public Sub ABadReplyOrNoneIsTriedNRetryTimesAndGivesNothing()
        ' Byte 5 is the low CRC byte of the 7-byte reply, so flipping its lowest bit breaks only
        ' the check.
        Dim badCrc As Func(Of Byte(), Byte()) = Function(q) Framed(q(0), 3, 2, &H49, 0).Select(Function(b, k) If(k = 5, CByte(b Xor 1), b)).ToArray()
        For Each answer As Func(Of Byte(), Byte()) In {badCrc, AddressOf OtherAddress, Function(q) Nothing}
            Using p As New Peer(answer)
                ' Master sets nRetry to 2, so each failure is asked exactly twice.
                Assert.Empty(Master(3).Read_Holding_Registers(0, 1))
                Assert.Equal(2, p.Requests)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub AnExceptionReplyGivesNothingAtOnce()
        ' &H83 is function 3 with the Modbus exception bit set, carrying exception code 2.
        Using p As New Peer(Function(q) Framed(q(0), &H83, 2))
            Assert.Empty(Master(3).Read_Holding_Registers(0, 1))
            Assert.Equal(1, p.Requests)
        End Using
    End Sub

End Class
