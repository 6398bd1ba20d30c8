''' <summary>
''' Stand-in for the generator-set controller (not part of MGC100): a Modbus RTU slave on the serial
''' port named by its argument. It keeps the holding registers of the register map, answers
''' functions 3 and 6 at address 1 and 0, and acts: remote 开机/停机 set the run/stop bits, voltages,
''' frequency and speed, 报警复位 clears the alarm bits, writing 1 to 29999 erases the character
''' table and glyphs, run time counts up while running, and each alarm bit that becomes set is
''' logged with the run time. A line "set REGISTER VALUE" on standard input sets a register and is
''' answered "ok"; the end of standard input stops it.
''' </summary>
Module Controller
    Private ReadOnly Regs(65535) As UShort
    Private ReadOnly Lock As New Object
    Private Port As IO.Ports.SerialPort

    ' Where the monitor block, the configuration and the other areas start.
    Private Const Monitor As Integer = 2, RunHours As Integer = Monitor + 9, Config As Integer = 1100
    Private Const Remote As Integer = 1150, Events As Integer = 2000, Table As Integer = 20000, EraseCommand As Integer = 29999

    ' The configuration it starts with: the program's defaults, but for 1101, 1109 and 1118.
    Private ReadOnly StartConfig() As UShort = {0, 270, 196, 10, 2, 1, 3, 0, 0, 10, 10, 5, 0, 10, 10, 0, 20, 0, 120, 3500, 0, 2, 450, 10, 570, 2, 2, 1, 840, 14, 0, 5, 0,
                                                 1000, 1000, 1000, 1000, 1000, 1000, 1000, 0, 0, 0}

    Sub Main(ByVal Args() As String)
        EraseTable()
        ' Its own characters: printable ASCII, 95 entries, fixed count = total count.
        Regs(Table) = 95
        Regs(Table + 1) = 95
        Regs(Table + 2) = 0
        Regs(Table + 3) = 0
        For i = 0 To 94
            Regs(Table + 4 + i) = 32 + i
        Next
        StartConfig.CopyTo(Regs, Config)
        Regs(0) = 2                     '停机
        Regs(Monitor + 7) = 135         '电池 13.5 V
        Regs(Monitor + 12) = 103        '软件版本
        Regs(Monitor + 13) = 2          '硬件版本

        Port = New IO.Ports.SerialPort(Args(0), 9600) With {.ReadTimeout = 20}
        Port.Open()
        Dim Serial As New Threading.Thread(AddressOf Serve) With {.IsBackground = True}
        Serial.Start()
        Dim Clock As New Threading.Timer(AddressOf CountRunTime, Nothing, 1000, 1000)
        Console.WriteLine("ready")

        Do
            Dim Line As String = Console.ReadLine()
            If Line Is Nothing Then Exit Do
            Dim Parts() As String = Line.Split(" "c)
            If Parts.Length = 3 AndAlso Parts(0) = "set" Then
                SyncLock Lock
                    Store(CInt(Parts(1)), CInt(Parts(2)))
                End SyncLock
                Console.WriteLine("ok")
            End If
        Loop
    End Sub

    Private Sub EraseTable()
        For Reg = Table To Regs.Length - 1
            If Reg <> EraseCommand Then Regs(Reg) = &HFFFF
        Next
    End Sub

    ''' <summary>
    ''' Sets a register and does what the controller does when that register is written.
    ''' </summary>
    Private Sub Store(ByVal Reg As Integer, ByVal Value As Integer)
        Dim Before As Integer = Regs(0)
        Regs(Reg) = Value
        Select Case Reg
            Case 0
                ' Alarm bits are 8 to 15; each that becomes set is logged with the run time.
                For Bit = 8 To 15
                    If (Value >> Bit And 1) = 1 And (Before >> Bit And 1) = 0 Then
                        Dim Record As Integer = Events + 1 + 4 * Regs(Events)
                        Regs(Record) = Bit
                        Array.Copy(Regs, RunHours, Regs, Record + 1, 3)
                        Regs(Events) += 1
                    End If
                Next
            Case Remote
                Select Case Value
                    Case 1
                        Regs(0) = (Regs(0) Or 1) And Not 2
                        SetReadings(230, 400, 500, 1500)
                    Case 2
                        Regs(0) = (Regs(0) Or 2) And Not 1
                        SetReadings(0, 0, 0, 0)
                    Case 3
                        Regs(0) = Regs(0) And &HFF
                End Select
            Case EraseCommand
                If Value = 1 Then EraseTable()
        End Select
    End Sub

    Private Sub SetReadings(ByVal Phase As Integer, ByVal Line As Integer, ByVal Frequency As Integer, ByVal Speed As Integer)
        For i = 0 To 2
            Regs(Monitor + i) = Phase
            Regs(Monitor + 3 + i) = Line
        Next
        Regs(Monitor + 6) = Frequency
        Regs(Monitor + 8) = Speed
    End Sub

    Private Sub CountRunTime(ByVal State As Object)
        SyncLock Lock
            If (Regs(0) And 1) = 0 Then Return
            Regs(RunHours + 2) += 1
            If Regs(RunHours + 2) = 60 Then Regs(RunHours + 2) = 0 : Regs(RunHours + 1) += 1
            If Regs(RunHours + 1) = 60 Then Regs(RunHours + 1) = 0 : Regs(RunHours) += 1
        End SyncLock
    End Sub

    ''' <summary>
    ''' Takes 8-byte requests; a pause of one read timeout starts a new frame.
    ''' </summary>
    Private Sub Serve()
        Dim Frame(7) As Byte
        Dim Count As Integer = 0
        Do
            Try
                Count += Port.Read(Frame, Count, 8 - Count)
            Catch ex As TimeoutException
                Count = 0
                Continue Do
            End Try
            If Count < 8 Then Continue Do
            Count = 0
            If Crc(Frame, 8) <> 0 Or Frame(0) > 1 Then Continue Do

            Dim Reg As Integer = Frame(2) * 256 + Frame(3)
            Dim Value As Integer = Frame(4) * 256 + Frame(5)
            Dim Reply As New List(Of Byte) From {Frame(0), Frame(1)}
            SyncLock Lock
                If Frame(1) = 3 And Value >= 1 And Value <= 125 And Reg + Value <= Regs.Length Then
                    Reply.Add(2 * Value)
                    For i = Reg To Reg + Value - 1
                        Reply.Add(Regs(i) >> 8)
                        Reply.Add(Regs(i) And &HFF)
                    Next
                ElseIf Frame(1) = 6 Then
                    Store(Reg, Value)
                    Reply.AddRange({Frame(2), Frame(3), Frame(4), Frame(5)})
                Else
                    ' Exception reply: illegal function (1) or illegal data address (2).
                    Reply(1) = Frame(1) Or &H80
                    Reply.Add(If(Frame(1) = 3, 2, 1))
                End If
            End SyncLock
            Dim Check As Integer = Crc(Reply.ToArray(), Reply.Count)
            Reply.Add(Check And &HFF)
            Reply.Add(Check >> 8)
            Port.Write(Reply.ToArray(), 0, Reply.Count)
        Loop
    End Sub

    Private Function Crc(ByVal Data() As Byte, ByVal Length As Integer) As Integer
        Dim Value As Integer = &HFFFF
        For Each B In Data.Take(Length)
            Value = Value Xor B
            For Shift = 0 To 7
                Dim Low As Integer = Value And 1
                Value >>= 1
                If Low = 1 Then Value = Value Xor &HA001
            Next
        Next
        Return Value
    End Function

End Module
