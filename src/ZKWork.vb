''' <summary>
''' The controller's display texts and its character table (steps 10 to 13).
''' </summary>
Module ZKWork

    ''' <summary>
    ''' The texts the controller displays: the JianKong0 and JianKong1 member names that are not
    ''' 保留…, in member order.
    ''' </summary>
    Public Function DisplayTexts() As List(Of String)
        Dim Texts As New List(Of String)
        For i = 0 To JianKong0.总数 - 1
            Texts.Add(CType(i, JianKong0).ToString())
        Next
        For i = 0 To JianKong1.总数 - 1
            Texts.Add(CType(i, JianKong1).ToString())
        Next
        Texts.RemoveAll(Function(Text) Text.StartsWith("保留"))
        Return Texts
    End Function

    '读配置之后读控制器的字库
    Public Sub Config_string_Conversion_B()
        ComCmd.ReadUcode = True
    End Sub

    ''' <summary>
    ''' Adds each character of the display texts that the table lacks; when any was added, asks
    ''' steps 10 to 12 to write glyphs, table and texts.
    ''' </summary>
    Public Sub Config_string_Conversion_A()
        For Each Line In DisplayTexts()
            For Each C As Char In Line
                If InStr(ZK.StrWord, C) = 0 Then
                    ZK.StrWord &= C
                    ZK.StrWordUcode &= Mid$(Hex$(AscW(C) + &H10000), 2, 4)
                    ZK.ZK_Num_CountHZ += 1
                    ZK.WriteNewChinese = True
                End If
            Next
        Next
        If ZK.WriteNewChinese Then ComCmd.WriteLangString = True
    End Sub

    Public Sub ClrFlashZK()
        Call ReadWriteData(0, 6, Addr_ClrFlash, 1, 0)
    End Sub

    ''' <summary>
    ''' The glyph of each added entry: 16 rows of 16 dots, bit 15 leftmost, from Addr_FlashZK + 16i.
    ''' </summary>
    Public Sub WriteFlashZK()
        For i = ZK.ZK_Num_FixedHZ To ZK.ZK_Num_CountHZ - 1
            Using Glyph As New Bitmap(16, 16), G As Graphics = Graphics.FromImage(Glyph), F As New Font("宋体", 15, GraphicsUnit.Pixel)
                G.Clear(Color.White)
                G.DrawString(Mid$(ZK.StrWord, i + 1, 1), F, Brushes.Black, 0, -3)
                For Row = 0 To 15
                    Dim Dots As Integer = 0
                    For Col = 0 To 15
                        If Glyph.GetPixel(Col, Row).GetBrightness() < 0.5 Then Dots = Dots Or (&H8000 >> Col)
                    Next
                    If Not ReadWriteData(0, 6, Addr_FlashZK + 16 * i + Row, Dots, 0) Then Exit Sub
                Next
            End Using
        Next
    End Sub

    '字库表：表头（固定字数，总字数，0，0）在 20000，字码从 20004 起
    Public Sub WriteUcode()
        Dim Header() As Integer = {ZK.ZK_Num_FixedHZ, ZK.ZK_Num_CountHZ, 0, 0}
        For i = 0 To 3
            If Not ReadWriteData(0, 6, 20000 + i, Header(i), 0) Then Exit Sub
        Next
        For i = 0 To ZK.ZK_Num_CountHZ - 1
            If Not ReadWriteData(0, 6, 20004 + i, CInt("&h" & Mid$(ZK.StrWordUcode, 4 * i + 1, 4)), 0) Then Exit Sub
        Next
    End Sub

    ''' <summary>
    ''' Each display text as its characters' table indexes, ended by &amp;HFFFF, from Addr_LangString.
    ''' </summary>
    Public Sub WriteFlashString()
        Dim Reg As Integer = Addr_LangString
        For Each Line In DisplayTexts()
            For Each C As Char In Line & ChrW(&HFFFF)
                Dim Index As Integer = If(C = ChrW(&HFFFF), &HFFFF, InStr(ZK.StrWord, C) - 1)
                If Not ReadWriteData(0, 6, Reg, Index, 0) Then Exit Sub
                Reg += 1
            Next
        Next
    End Sub

End Module
