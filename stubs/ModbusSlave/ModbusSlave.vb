' Stand-in for the cooling controller, a device that is not here: a plain Modbus RTU slave with
' address 1 and one store of 16-bit registers, talking over its standard input and output (socat
' joins them to the pseudo-terminal that the program opens). Function 04 reads registers, function
' 16 writes them; a frame with a wrong CRC or another address gets no answer. What the registers
' mean is the program's business; only the clock at 50h (high word) and 51h runs on by itself
' from the value last written. Start values: arguments REG=VALUE, register in hex, value decimal.
Module ModbusSlave
    ReadOnly Regs(&HFFFF) As Integer
    Dim ClockSetAt As Date

    Sub Main(args As String())
        For Each a As String In args
            Dim p() As String = a.Split("="c)
            Regs(Convert.ToInt32(p(0), 16)) = CInt(p(1)) And &HFFFF
        Next
        ClockSetAt = Now
        Dim input As IO.Stream = Console.OpenStandardInput()
        Dim output As IO.Stream = Console.OpenStandardOutput()
        Dim frame As New List(Of Byte), last As Date = Date.MinValue
        Dim buf(255) As Byte
        Do
            Dim n As Integer = input.Read(buf, 0, buf.Length)
            If n <= 0 Then Exit Do
            ' RTU frames are parted by silence: a byte after a pause starts a new frame.
            If (Now - last).TotalMilliseconds > 100 Then frame.Clear()
            last = Now
            frame.AddRange(buf.Take(n))
            Dim length As Integer = FrameLength(frame)
            If length > 0 AndAlso frame.Count >= length Then
                Dim reply() As Byte = Answer(frame.Take(length).ToArray())
                frame.Clear()
                If reply IsNot Nothing Then
                    output.Write(reply, 0, reply.Length)
                    output.Flush()
                End If
            End If
        Loop
    End Sub

    ' Length of the request frame, 0 while too little of it has come to tell.
    Function FrameLength(f As List(Of Byte)) As Integer
        If f.Count < 2 Then Return 0
        If f(1) = 4 Then Return 8
        If f(1) <> 16 Then Return f.Count
        If f.Count < 7 Then Return 0
        Return 9 + f(6)
    End Function

    Function Answer(f() As Byte) As Byte()
        Dim n As Integer = f.Length
        If n < 8 OrElse f(0) <> 1 OrElse Crc(f, n - 2) <> (f(n - 2) Or (CInt(f(n - 1)) << 8)) Then Return Nothing
        Dim start As Integer = (CInt(f(2)) << 8) Or f(3)
        Dim count As Integer = (CInt(f(4)) << 8) Or f(5)
        Dim reply As New List(Of Byte) From {f(0), f(1)}
        If f(1) = 4 Then
            reply.Add(CByte((2 * count) And &HFF))
            For r As Integer = start To start + count - 1
                Dim v As Integer = Value(r)
                reply.Add(CByte(v >> 8))
                reply.Add(CByte(v And &HFF))
            Next
        ElseIf f(1) = 16 AndAlso n = 9 + 2 * count Then
            Dim clock As Long = Value(&H50) * 65536L + Value(&H51)
            For i As Integer = 0 To count - 1
                Regs(start + i) = (CInt(f(7 + 2 * i)) << 8) Or f(8 + 2 * i)
            Next
            If start <= &H51 AndAlso start + count > &H50 Then
                If start > &H50 Then Regs(&H50) = CInt(clock >> 16)
                If start + count <= &H51 Then Regs(&H51) = CInt(clock And &HFFFF)
                ClockSetAt = Now
            End If
            reply.AddRange({f(2), f(3), f(4), f(5)})
        Else
            Return Nothing
        End If
        Dim c As Integer = Crc(reply.ToArray(), reply.Count)
        reply.Add(CByte(c And &HFF))
        reply.Add(CByte(c >> 8))
        Return reply.ToArray()
    End Function

    Function Value(r As Integer) As Integer
        If r <> &H50 AndAlso r <> &H51 Then Return Regs(r)
        Dim t As Long = (Regs(&H50) * 65536L + Regs(&H51) + CLng(Math.Floor((Now - ClockSetAt).TotalSeconds))) And &HFFFFFFFFL
        Return If(r = &H50, CInt(t >> 16), CInt(t And &HFFFF))
    End Function

    ' CRC-16/Modbus: start FFFF, reflected polynomial A001.
    Function Crc(b() As Byte, length As Integer) As Integer
        Dim c As Integer = &HFFFF
        For i As Integer = 0 To length - 1
            c = c Xor b(i)
            For k As Integer = 1 To 8
                c = If((c And 1) <> 0, (c >> 1) Xor &HA001, c >> 1)
            Next
        Next
        Return c
    End Function
End Module
