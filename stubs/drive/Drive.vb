' Stand-in for the drive (the frequency converter) that TordaRio talks to; no drive exists here.
' It opens the far end of the virtual serial line and answers each telegram from a parameter
' memory, filled at start from drive.dat and changed by every write. It has no motion and no
' other behaviour. Each change of control word or setpoint, and each write, goes to stdout.
Module Drive

    ReadOnly Memory As New Dictionary(Of String, Integer)

    Sub Main(ByVal args() As String)
        Dim dataFile As String = If(args.Length > 1, args(1), IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "drive.dat"))
        For Each line As String In IO.File.ReadAllLines(dataFile)
            Dim fields() As String = line.Split("#"c)(0).Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
            If fields.Length = 3 Then Memory(fields(0) & "/" & fields(1)) = CInt(fields(2))
        Next
        Dim port As New SerialPort(args(0), 38400, Parity.Even, 8, StopBits.One)
        port.Open()
        Console.WriteLine("drive: listening on " & args(0))
        Dim telegram As New List(Of Byte)
        Dim lastControl As String = ""
        Do
            telegram.Add(CByte(port.ReadByte()))
            If telegram(0) <> &H2 Then telegram.Clear() : Continue Do
            If telegram.Count < 2 OrElse telegram.Count < telegram(1) + 2 Then Continue Do
            Dim request() As Byte = telegram.ToArray()
            telegram.Clear()
            Dim check As Byte = 0
            For i As Integer = 0 To request.Length - 2
                check = check Xor request(i)
            Next
            If check <> request(request.Length - 1) Then Console.WriteLine("drive: checksum wrong, ignored") : Continue Do
            Dim reply() As Byte = Answer(request)
            Dim control As String = String.Format("control word {0:X2}{1:X2} setpoint {2}", request(request.Length - 5), request(request.Length - 4),
                                                  BitConverter.ToInt16(New Byte() {request(request.Length - 2), request(request.Length - 3)}, 0))
            If control <> lastControl Then Console.WriteLine("drive: " & control) : lastControl = control
            port.Write(reply, 0, reply.Length)
        Loop
    End Sub

    ' Bytes 7.. hold the value, high byte first; the kind is the high nibble of byte 3.
    Function Answer(ByVal request() As Byte) As Byte()
        Dim reply() As Byte = CType(request.Clone(), Byte())
        Dim key As String = ((request(3) And &HF) * 256 + request(4)) & "/" & (request(5) * 256 + request(6))
        Select Case request(3) >> 4
            Case 3
                Memory(key) = (CInt(request(7)) << 24) Or (CInt(request(8)) << 16) Or (CInt(request(9)) << 8) Or request(10)
                Console.WriteLine("drive: write " & key & " = " & Memory(key))
            Case 2
                Memory(key) = CShort((CInt(request(7)) << 8 Or request(8)) - If(request(7) >= &H80, 65536, 0))
                Console.WriteLine("drive: write " & key & " = " & Memory(key))
        End Select
        Dim value As Integer = 0
        Memory.TryGetValue(key, value)
        Dim valueBytes() As Byte = BitConverter.GetBytes(value)
        If request.Length = 16 Then
            reply(7) = valueBytes(3) : reply(8) = valueBytes(2) : reply(9) = valueBytes(1) : reply(10) = valueBytes(0)
        Else
            reply(7) = valueBytes(1) : reply(8) = valueBytes(0)
        End If
        reply(reply.Length - 1) = 0
        For i As Integer = 0 To reply.Length - 2
            reply(reply.Length - 1) = reply(reply.Length - 1) Xor reply(i)
        Next
        Return reply
    End Function

End Module
