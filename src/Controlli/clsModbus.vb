Imports System.IO.Ports
Imports System.Threading

Namespace Global.Controlli

    ''' <summary>
    ''' Modbus RTU master over a clsSeriale: functions 03, 06 and 16 with CRC-16/Modbus. A request
    ''' is tried nRetry times, each waiting up to Timeout ms; no answer, a bad CRC or an exception
    ''' answer is a failure, returned as an empty array.
    ''' </summary>
    Public Class clsModbus

        Private seriale As clsSeriale

        Public Address As Integer = 1
        Public nRetry As Integer = 1
        Public Timeout As Integer = 300

        Public Sub Modbus_setSerial(ByVal s As clsSeriale)
            seriale = s
        End Sub

        ''' <summary>
        ''' Function 03: the values of count registers from start, or an empty array.
        ''' </summary>
        Public Function Read_Holding_Registers(ByVal start As Integer, ByVal count As Integer) As Integer()
            Dim risposta() As Byte = Transazione(New Byte() {Address, 3, start \ 256, start And &HFF, count \ 256, count And &HFF}, 5 + 2 * count)
            Dim valori(Math.Max(risposta.Length - 5, 0) \ 2 - 1) As Integer
            For i As Integer = 0 To valori.Length - 1
                valori(i) = risposta(3 + 2 * i) * 256 + risposta(4 + 2 * i)
            Next
            Return valori
        End Function

        ''' <summary>
        ''' Function 06: the answer frame, or an empty array.
        ''' </summary>
        Public Function Write_Single_Register(ByVal register As Integer, ByVal value As Integer) As Byte()
            Return Transazione(New Byte() {Address, 6, register \ 256, register And &HFF, (value \ 256) And &HFF, value And &HFF}, 8)
        End Function

        ''' <summary>
        ''' Function 16: the first count of values from start; the answer frame, or an empty array.
        ''' </summary>
        Public Function Write_Multiple_Register(ByVal start As Integer, ByVal count As Integer, ByVal values() As Integer) As Byte()
            Dim richiesta As New List(Of Byte) From {Address, 16, start \ 256, start And &HFF, count \ 256, count And &HFF, 2 * count}
            For i As Integer = 0 To count - 1
                richiesta.Add((values(i) \ 256) And &HFF)
                richiesta.Add(values(i) And &HFF)
            Next
            Return Transazione(richiesta.ToArray(), 8)
        End Function

        Private Function Transazione(ByVal pdu() As Byte, ByVal attesi As Integer) As Byte()
            Dim crc As Integer = CRC16(pdu, pdu.Length)
            Dim richiesta(pdu.Length + 1) As Byte
            pdu.CopyTo(richiesta, 0)
            richiesta(pdu.Length) = crc And &HFF
            richiesta(pdu.Length + 1) = crc \ 256
            For tentativo As Integer = 1 To nRetry
                Try
                    Dim porta As SerialPort = seriale.PortaAperta()
                    porta.DiscardInBuffer()
                    porta.Write(richiesta, 0, richiesta.Length)
                    Dim risposta As New List(Of Byte)
                    Dim orologio As Stopwatch = Stopwatch.StartNew()
                    ' An exception answer is complete at five bytes.
                    Do While risposta.Count < attesi AndAlso Not (risposta.Count >= 5 AndAlso (risposta(1) And &H80) <> 0) _
                          AndAlso orologio.ElapsedMilliseconds < Timeout
                        If porta.BytesToRead > 0 Then
                            Dim buf(porta.BytesToRead - 1) As Byte
                            Dim n As Integer = porta.Read(buf, 0, buf.Length)
                            risposta.AddRange(buf.Take(n))
                        Else
                            Thread.Sleep(5)
                        End If
                    Loop
                    If risposta.Count = attesi AndAlso risposta(0) = richiesta(0) AndAlso risposta(1) = richiesta(1) _
                       AndAlso CRC16(risposta.ToArray(), attesi - 2) = risposta(attesi - 2) + risposta(attesi - 1) * 256 Then
                        Return risposta.ToArray()
                    End If
                Catch ex As Exception
                End Try
            Next
            Return New Byte() {}
        End Function

        Private Shared Function CRC16(ByVal dati() As Byte, ByVal lunghezza As Integer) As Integer
            Dim crc As Integer = &HFFFF
            For i As Integer = 0 To lunghezza - 1
                crc = crc Xor dati(i)
                For b As Integer = 1 To 8
                    If (crc And 1) <> 0 Then crc = (crc >> 1) Xor &HA001 Else crc >>= 1
                Next
            Next
            Return crc
        End Function

    End Class

End Namespace
