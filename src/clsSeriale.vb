Imports System.IO.Ports

Namespace Global.Controlli

    ' The serial line that clsModbus talks through.
    Public Class clsSeriale

        Friend Port As SerialPort

        ' Opens the port; timeout is the read timeout in ms. A port this object still has open is closed first.
        Public Sub Serial_Open(ByVal com As String, ByVal baud As Integer, ByVal parity As Parity, ByVal dataBits As Integer, ByVal stopBits As StopBits, ByVal timeout As Integer, ByVal handshake As Handshake)
            Serial_Close()
            Port = New SerialPort(com, baud, parity, dataBits, stopBits)
            Port.Handshake = handshake
            Port.ReadTimeout = timeout
            Port.WriteTimeout = timeout
            Port.Open()
        End Sub

        Public Sub Serial_Close()
            If Port IsNot Nothing Then
                If Port.IsOpen Then Port.Close()
                Port.Dispose()
                Port = Nothing
            End If
        End Sub

        Public Function Serial_isOpen() As Boolean
            Return Port IsNot Nothing AndAlso Port.IsOpen
        End Function

        Public Function Get_Serial() As String()
            Return SerialPort.GetPortNames()
        End Function

    End Class

End Namespace
