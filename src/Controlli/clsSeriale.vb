Imports System.IO.Ports

Namespace Global.Controlli

    ''' <summary>
    ''' One serial port at a time. A request that clsModbus sends on a closed port fails.
    ''' </summary>
    Public Class clsSeriale

        Private porta As SerialPort

        Public Sub Serial_Open(ByVal port As String, ByVal baud As Integer, ByVal parity As Parity, ByVal dataBits As Integer, ByVal stopBits As StopBits, ByVal timeout As Integer, ByVal handshake As Handshake)
            Serial_Close()
            porta = New SerialPort(port, baud, parity, dataBits, stopBits)
            porta.Handshake = handshake
            porta.ReadTimeout = timeout
            porta.WriteTimeout = timeout
            porta.Open()
        End Sub

        Public Function Serial_isOpen() As Boolean
            Return porta IsNot Nothing AndAlso porta.IsOpen
        End Function

        Public Sub Serial_Close()
            If Serial_isOpen() Then porta.Close()
        End Sub

        Public Function Get_Serial() As String()
            Return SerialPort.GetPortNames()
        End Function

        ''' <summary>
        ''' The port for a request.
        ''' </summary>
        Friend Function PortaAperta() As SerialPort
            Return porta
        End Function

    End Class

End Namespace
