''' <summary>
''' Modbus RTU over COM, and the controller's event log.
''' </summary>
Module Comm
    Private Const TimeOutMs As Integer = 500

    ''' <summary>
    ''' Function 3 reads Value registers from Reg into InData (more than 125 go as several frames);
    ''' function 6 writes Value to Reg and expects its echo. Every caller passes 0 as Reserved.
    ''' False on a timeout, a bad CRC, an exception reply or a closed port.
    ''' </summary>
    Public Function ReadWriteData(ByVal Addr As Byte, ByVal Func As Byte, ByVal Reg As Integer, ByVal Value As Integer, ByVal Reserved As Integer) As Boolean
        If Func = 3 And Value > 125 Then
            Dim All(Value - 1) As UShort
            For i = 0 To Value - 1 Step 125
                If Not ReadWriteData(Addr, 3, Reg + i, Math.Min(125, Value - i), Reserved) Then Return False
                InData.CopyTo(All, i)
            Next
            InData = All
            Return True
        End If

        Dim Frame() As Byte = {Addr, Func, Reg >> 8, Reg And &HFF, Value >> 8, Value And &HFF, 0, 0}
        Dim Crc As UShort = Crc16(Frame, 6)
        Frame(6) = Crc And &HFF
        Frame(7) = Crc >> 8
        Dim Reply(If(Func = 3, 4 + 2 * Value, 7)) As Byte

        Dim n As Integer = 0
        Try
            COM.DiscardInBuffer()
            COM.Write(Frame, 0, Frame.Length)
            Dim Watch As Stopwatch = Stopwatch.StartNew()
            ' An exception reply (function + &H80) ends the wait early.
            Do While n < Reply.Length And Watch.ElapsedMilliseconds < TimeOutMs And Not (n >= 2 AndAlso Reply(1) <> Func)
                If COM.BytesToRead > 0 Then
                    n += COM.Read(Reply, n, Math.Min(COM.BytesToRead, Reply.Length - n))
                Else
                    Application.DoEvents()
                    Threading.Thread.Sleep(1)
                End If
            Loop
        Catch ex As Exception
            Return False
        End Try

        If n = Reply.Length AndAlso Reply(0) = Addr AndAlso Reply(1) = Func AndAlso Crc16(Reply, n) = 0 Then
            If Func = 6 Then Return Reply.SequenceEqual(Frame)
            ReDim InData(Value - 1)
            For i = 0 To Value - 1
                InData(i) = CUShort(Reply(3 + 2 * i)) << 8 Or Reply(4 + 2 * i)
            Next
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' CRC-16/Modbus of the first Count bytes; over a whole frame with its CRC it gives 0.
    ''' </summary>
    Public Function Crc16(ByVal Data() As Byte, ByVal Count As Integer) As UShort
        Dim Crc As Integer = &HFFFF
        For i = 0 To Count - 1
            Crc = Crc Xor Data(i)
            For Bit = 1 To 8
                Crc = If((Crc And 1) <> 0, (Crc >> 1) Xor &HA001, Crc >> 1)
            Next
        Next
        Return Crc
    End Function

    ''' <summary>
    ''' Reads the event count at Addr_EventLog and its records (JianKong0 member, hours, minutes,
    ''' seconds) into EventLog as "h:mm:ss name" lines.
    ''' </summary>
    Public Function ReadEventlogF() As Boolean
        EventLog.Clear()
        If Not ReadWriteData(ModAddr, 3, Addr_EventLog, 1, 0) Then Return False
        Dim Count As Integer = InData(0)
        If Count = 0 Then Return True
        If Not ReadWriteData(ModAddr, 3, Addr_EventLog + 1, 4 * Count, 0) Then Return False
        For k = 0 To Count - 1
            EventLog.Add(String.Format("{0}:{1:00}:{2:00} {3}", InData(4 * k + 1), InData(4 * k + 2), InData(4 * k + 3),
                                       CType(InData(4 * k), JianKong0).ToString()))
        Next
        Return True
    End Function

    Public Function ClearEvent() As Boolean
        Return ReadWriteData(0, 6, Addr_EventLog, 0, 0)
    End Function

End Module
