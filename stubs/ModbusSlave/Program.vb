' Stand-in for the four-channel analog input module: a Modbus RTU slave on standard input and
' output, put behind a serial port of this machine by socat (stubs/module.sh). It answers one
' address, given first on its command line, with functions 03, 06 and 16 on a table of holding
' registers that start from REGISTER=VALUE arguments (register 0 the module type 7 in the high
' byte, 1 its address with baud index 0, 34 firmware 800, unless given). A write to register 64 + n (65 to 96)
' lands in register n; other registers keep what was written. An unknown function gets an
' exception answer; a wrong address or a bad CRC gets no answer.
Imports System.Collections.Concurrent
Imports System.IO
Imports System.Threading

Module Program

    Private registers(255) As Integer
    Private address As Integer

    Sub Main(ByVal args() As String)
        address = CInt(args(0))
        registers(0) = &H701
        registers(1) = address
        registers(34) = 800
        For Each a As String In args.Skip(1)
            Dim parts() As String = a.Split("="c)
            registers(CInt(parts(0))) = CInt(parts(1)) And &HFFFF
        Next
        Dim input As Stream = Console.OpenStandardInput()
        Dim output As Stream = Console.OpenStandardOutput()
        Dim received As New BlockingCollection(Of Byte)
        Dim reader As New Thread(Sub()
                                     Dim buf(255) As Byte
                                     Dim n As Integer = input.Read(buf, 0, buf.Length)
                                     Do While n > 0
                                         For i As Integer = 0 To n - 1
                                             received.Add(buf(i))
                                         Next
                                         n = input.Read(buf, 0, buf.Length)
                                     Loop
                                     received.CompleteAdding()
                                 End Sub)
        reader.IsBackground = True
        reader.Start()
        ' A frame ends with a silence on the line.
        Dim frame As New List(Of Byte)
        Do Until received.IsCompleted
            Dim b As Byte
            If received.TryTake(b, 20) Then
                frame.Add(b)
            ElseIf frame.Count > 0 Then
                Dim reply() As Byte = Answer(frame.ToArray())
                If reply IsNot Nothing Then
                    output.Write(reply, 0, reply.Length)
                    output.Flush()
                End If
                frame.Clear()
            End If
        Loop
    End Sub

    Private Function Answer(ByVal f() As Byte) As Byte()
        If f.Length < 4 OrElse f(0) <> address OrElse Crc(f, f.Length - 2) <> f(f.Length - 2) + f(f.Length - 1) * 256 Then Return Nothing
        Dim fn As Integer = f(1)
        Dim reply As New List(Of Byte) From {CByte(address), CByte(fn)}
        If fn = 3 AndAlso f.Length = 8 Then
            Dim start As Integer = f(2) * 256 + f(3), count As Integer = f(4) * 256 + f(5)
            If start + count > registers.Length Then Return Finish(New List(Of Byte) From {CByte(address), CByte(fn Or &H80), 2})
            reply.Add(CByte(2 * count))
            For r As Integer = start To start + count - 1
                reply.Add(CByte(registers(r) \ 256))
                reply.Add(CByte(registers(r) And &HFF))
            Next
        ElseIf fn = 6 AndAlso f.Length = 8 Then
            Write(f(2) * 256 + f(3), f(4) * 256 + f(5))
            reply.AddRange(f.Skip(2).Take(4))
        ElseIf fn = 16 AndAlso f.Length = 9 + f(6) Then
            Dim start As Integer = f(2) * 256 + f(3), count As Integer = f(4) * 256 + f(5)
            For i As Integer = 0 To count - 1
                Write(start + i, f(7 + 2 * i) * 256 + f(8 + 2 * i))
            Next
            reply.AddRange(f.Skip(2).Take(4))
        Else
            reply = New List(Of Byte) From {CByte(address), CByte(fn Or &H80), 1}
        End If
        Return Finish(reply)
    End Function

    Private Sub Write(ByVal register As Integer, ByVal value As Integer)
        If register >= 65 AndAlso register <= 96 Then register -= 64
        registers(register) = value
    End Sub

    Private Function Finish(ByVal reply As List(Of Byte)) As Byte()
        Dim c As Integer = Crc(reply.ToArray(), reply.Count)
        reply.Add(CByte(c And &HFF))
        reply.Add(CByte(c \ 256))
        Return reply.ToArray()
    End Function

    Private Function Crc(ByVal data() As Byte, ByVal length As Integer) As Integer
        Dim c As Integer = &HFFFF
        For i As Integer = 0 To length - 1
            c = c Xor data(i)
            For b As Integer = 1 To 8
                If (c And 1) <> 0 Then c = (c >> 1) Xor &HA001 Else c >>= 1
            Next
        Next
        Return c
    End Function

End Module
