''' <summary>
''' Drives serial communication as a stepped cycle. Each Main_Cycle call stops ComTimer, advances
''' the shared WorkNum by one, runs that step and re-enables the timer in Finally. Step 2 polls
''' status and live values on every pass, while the later steps act only when their ComCmd flags are
''' set. Results land in module arrays that Works sizes and seeds, so Works must run first. Most
''' failed transfers set WorkNum to 0, so the next call runs step 1 again, which clears several
''' pending commands and reopens the port.
''' </summary>
Module Main_Work
    Public ProBarCurrentValue As Integer
    Public _Button As Button
    Public _Label2 As Label

    '这个下面的语句是最多循环一次
    Public Sub Main_Cycle()
        Try
            '让定时器停止
            ComTimer.Enabled = False
            '检测是否存在相互访问的情况
            WorkNum += 1
            ' A pending calibration write jumps the cycle to step 6 from any step after 1. For
            ' example, WorkNum 2 becomes 3, then 6, skipping steps 3 to 5 on that pass. Step 1 is
            ' exempt because it clears WriteJZData itself.
            If ComCmd.WriteJZData > 0 And WorkNum > 1 Then
                WorkNum = 6
            End If

            Select Case WorkNum
                Case 1
                    ' Drops commands queued before a reconnect and requests RModeConfig;
                    ' ReadJZData, ReadEventLog, ClrEventLog, WriteLangString and ReadUcode keep
                    ' their values.
                    ComCmd.RConfig = False
                    ComCmd.WConfig = False
                    ComCmd.WriteClearFlash = False
                    ComCmd.WriteChars = False
                    ComCmd.RModeConfig = True
                    ComCmd.WriteJZData = 0
                    ComCmd.RemoteControl = 0
                    ComCmd.RData = 0

                    RaiseEvent Ev_ProgressBarShow(-1)
                    Call UI_Set_Exitbutton(False)

                    ' With Com_Err set, the port is left alone and WorkNum returns to 0, so every
                    ' call repeats step 1 until Com_Err is cleared elsewhere.
                    If Not Com_Err Then
                        If Not OpenCom() Then
                            WorkNum = 0
                            Exit Sub
                        End If
                    Else
                        WorkNum = 0
                    End If

                Case 2  '第二种是读取监视数据
                    MonitorModName = ContrName(0)
                    ' Each read's values are taken from InData, so they are copied into BitData
                    ' and RealTimeData before the next ReadWriteData call.
                    If Not ReadWriteData(ModAddr, 3, Addr_JianKong, JianKong.总数, 0) Then
                        WorkNum = 0
                        Exit Sub
                    End If
                    '将数据读到BitData中
                    InData.CopyTo(BitData, 0)

                    If Not ReadWriteData(ModAddr, 3, Addr_Monitor, Monitor.总数, 0) Then
                        WorkNum = 0
                        Exit Sub
                    End If
                    InData.CopyTo(RealTimeData, 0)      '读取数据，

                    '将条件起动次数与起动成功条件读出来
                    Call ReadMonitorConfig(ModConfig)
                Case 3
                    If Not ComCmd.RConfig Then Exit Sub
                    ComCmd.RConfig = False

                    If ReadModConfig(IndataConfig, False) Then
                        ' Both buffers now hold the device's values, the baseline WriteConfig
                        ' compares against.
                        IndataConfig.CopyTo(ModConfig, 0)
                        Call Config_string_Conversion_B()
                        ModName = MonitorModName
                        Call UI_SetLabelText(_Label2, ModName)
                        RaiseEvent Ev_ProgressBarShow(100)
                        Threading.Thread.Sleep(450)
                        ReadValueFlag = True
                        RaiseEvent Ev_Set_fr_From()
                        RaiseEvent Ev_ProgressBarShow(-1)
                        RaiseEvent Ev_MsgboxShow(Info(info_Text.读取配置完成))
                    Else
                        WorkNum = 0
                    End If
                Case 4
                    If Not ComCmd.WConfig Then Exit Sub
                    '不管有的换密码还是不换密码，我需要的一定是输入密码
                    '在写入配置之前，要看汉字库是否有修改，看看UCode
                    CancelFlag = 1

                    ' WriteConfig's per-register check needs CancelFlag 1. OperatePower 0 or 3
                    ' opens the password dialog; the write goes ahead only if OperatePower is then
                    ' 1, 2, 4 or 5, and otherwise WConfig is just cleared.
                    If OperatePower = 0 Or OperatePower = 3 Then
                        InPW.TopMost = True
                        InPW.ShowDialog()
                    End If

                    If OperatePower = 1 Or OperatePower = 2 Or OperatePower = 4 Or OperatePower = 5 Then
                        ZK.WriteNewChinese = False
                        Call Config_string_Conversion_A()
                        '这里就得到了一个新的汉字库来写
                        If ZK.WriteNewChinese Then
                            ' WConfig stays set, so once steps 10 and 11 have rewritten the font
                            ' flash, the next pass enters step 4 again and redoes the conversion.
                            ComCmd.WriteClearFlash = True
                            Exit Sub
                        Else
                            ' Re-reads the device into ModConfig right before writing, so
                            ' WriteConfig writes only registers where the edited IndataConfig
                            ' differs from what the device holds now.
                            If Not ReadModConfig(ModConfig, True) Then
                                WorkNum = 0
                                Exit Sub
                            End If

                            If WriteConfig() Then
                                RaiseEvent Ev_MsgboxShow(Info(info_Text.模块配置写入完成))
                            End If
                        End If
                    End If
                    ComCmd.WConfig = False
                Case 5
                    ' ReadJZData is not cleared here, so the block is read again on every pass
                    ' while it stays set; JZCSFlag marks fresh data in JZCSData.
                    If Not ComCmd.ReadJZData Then Exit Sub
                    If Not ReadWriteData(ModAddr, 3, Addr_CompanyJZ, CompanyJZ.总数, 0) Then
                        WorkNum = 0
                        Exit Sub
                    End If

                    For i = 0 To CompanyJZ.总数 - 1
                        JZCSData(i) = InData(i)
                    Next
                    JZCSFlag = True
                Case 6  '写校正参数
                    If ComCmd.WriteJZData = 0 Then Exit Sub
                    '如果不要输入密码再去写
                    If OperatePower = 0 Or OperatePower = 2 Then
                        InPW.TopMost = True
                        InPW.ShowDialog()
                    End If

                    ' The rights differ from step 4: here 0 or 2 prompt, and 1, 3, 4 or 5 may
                    ' write.
                    If OperatePower = 1 Or OperatePower = 3 Or OperatePower = 4 Or OperatePower = 5 Then
                        For i = 0 To UBound(JZDataBuf)
                            ' Entry i goes to the low 16 bits of WriteJZData plus i, and &HFFFF
                            ' entries are skipped. WriteJZData 1133 with JZDataBuf {500, &HFFFF,
                            ' 510} writes 500 to 1133 and 510 to 1135.
                            If JZDataBuf(i) <> &HFFFF Then
                                If Not ReadWriteData(0, 6, (ComCmd.WriteJZData And &HFFFF) + i, JZDataBuf(i), 0) Then
                                    WorkNum = 0
                                    ' Clearing WriteJZData on failure drops the remaining values
                                    ' instead of retrying them next pass.
                                    ComCmd.WriteJZData = 0
                                    Exit Sub
                                End If
                            End If
                        Next
                    Else
                        RaiseEvent Ev_MsgboxShow(Info(info_Text.密码错误或无权操作))
                    End If
                    ComCmd.WriteJZData = 0
                Case 7
                    If Not ComCmd.ReadEventLog Then Exit Sub
                    If ReadEventlogF() Then
                        ComCmd.ReadEventLog = False
                        RaiseEvent Ev_ProgressBarShow(-1)
                        RaiseEvent Ev_MsgboxShow(Info(info_Text.读历史记录成功))
                    Else
                        ComCmd.ReadEventLog = False
                        RaiseEvent Ev_ProgressBarShow(-1)
                        RaiseEvent Ev_MsgboxShow(Info(info_Text.读历史记录失败))
                    End If
                Case 8
                    If Not ComCmd.ClrEventLog Then Exit Sub
                    '清除历史记录需要输入一个密码
                    If OperatePower = 0 Then
                        InPW.TopMost = True
                        InPW.ShowDialog()
                    End If

                    If OperatePower = 1 Or OperatePower = 2 Or OperatePower = 3 Or OperatePower = 4 Or OperatePower = 5 Then
                        If Not ClearEvent() Then
                            RaiseEvent Ev_MsgboxShow(Info(info_Text.清除历史记录失败))
                        Else
                            RaiseEvent Ev_MsgboxShow(Info(info_Text.清除历史记录成功))
                        End If
                    End If
                    ComCmd.ClrEventLog = False
                Case 9
                    If ComCmd.RemoteControl = 0 Then Exit Sub
                    ' Sends the command code from ComCmd.RemoteControl as is, then clears it so
                    ' each command goes out once.
                    Call ReadWriteData(0, 6, Addr_RemoteControl, ComCmd.RemoteControl, 0)
                    RemoteControlFlag = 1
                    ComCmd.RemoteControl = 0
                Case 10
                    If Not ComCmd.WriteClearFlash Then Exit Sub
                    Call ClrFlashZK()
                    ComCmd.WriteClearFlash = False
                    ' Setting WriteChars hands over to step 11, which runs on the next call of the
                    ' same pass.
                    ComCmd.WriteChars = True
                Case 11
                    If Not ComCmd.WriteChars Then Exit Sub
                    Call WriteFlashZK()
                    Call WriteUcode()
                    ComCmd.WriteChars = False
                    ZK.WriteZiKuFlag = False
                Case 12
                    ' Waits while WriteClearFlash or WriteChars is pending, so strings are written
                    ' only after steps 10 and 11 have finished with the font flash.
                    If ComCmd.WriteClearFlash Then Exit Sub
                    If ComCmd.WriteChars Then Exit Sub
                    If Not ComCmd.WriteLangString Then Exit Sub
                    Call WriteFlashString()
                    ComCmd.WriteLangString = False
                    Call SetProgressBarValue(-1)
                Case 13
                    If Not ComCmd.ReadUcode Then Exit Sub
                    ComCmd.ReadUcode = False

                    If Not ReadWriteData(ModAddr, 3, 20000, 4, 0) Then
                        WorkNum = 0
                        Exit Sub
                    End If

                    ' A first register above &H3E8 (1000) only sets WStrWordUcodeFlag. Otherwise
                    ' it is the fixed count and the second register the total, raised to at least
                    ' the fixed count, and that many registers are read from 20004, right after
                    ' the four read from 20000.
                    If InData(0) > &H3E8 Then
                        ZK.WStrWordUcodeFlag = True
                    Else
                        ZK.ZK_Num_FixedHZ = InData(0)
                        ZK.ZK_Num_CountHZ = InData(1)
                        If ZK.ZK_Num_CountHZ < ZK.ZK_Num_FixedHZ Then ZK.ZK_Num_CountHZ = ZK.ZK_Num_FixedHZ
                        If Not ReadWriteData(ModAddr, 3, 20004, ZK.ZK_Num_CountHZ, 0) Then
                            WorkNum = 0
                            Exit Sub
                        End If

                        Dim s_Str_HZZK_tmp$
                        ZK.StrWord = ""
                        ZK.StrWordUcode = ""
                        For i = 0 To ZK.ZK_Num_CountHZ - 1
                            ' Adding &H10000 makes Hex$ give five digits and Mid$ keeps the last
                            ' four, so leading zeros survive. For example, &H41 gives "10041",
                            ' then "0041" for StrWordUcode, and ChrW(&H41) adds "A" to StrWord.
                            s_Str_HZZK_tmp = Mid$(Hex$(InData(i) + &H10000), 2, 4)
                            ZK.StrWordUcode += s_Str_HZZK_tmp
                            ZK.StrWord += ChrW(CInt("&h" & s_Str_HZZK_tmp))
                        Next
                    End If
                    ComCmd.ReadUcode = False
                Case Else
                    ' After step 13, WorkNum reaches 14 and is reset to 1, so the next call
                    ' resumes at step 2; step 1 runs again only after a reset to 0.
                    WorkNum = 1
            End Select
        Finally
            '定时器开始工作
            ComTimer.Enabled = True
        End Try
    End Sub

    Public Sub Works()
        ' ReDim takes the upper bound, so each array gets exactly 总数 elements, and BitData gets 3.
        ReDim IndataConfig(Enums.Config_Module.总数 - 1)
        ReDim ModConfig(Enums.Config_Module.总数 - 1)
        ReDim BitData(2)
        ReDim RealTimeData(Enums.Monitor.总数 - 1)
        ReDim JZCSData(Enums.CompanyJZ.总数 - 1)

        Call IndataConfig_Init()
        ' Seeding both configuration buffers from InitConfig makes them equal until one of them is
        ' changed.
        InitConfig.CopyTo(IndataConfig, 0)
        InitConfig.CopyTo(ModConfig, 0)

        ' A _BaudRate not found in BaudRate falls back to 9600.
        If Array.IndexOf(BaudRate, _BaudRate) = -1 Then
            COM.BaudRate = 9600
        Else
            COM.BaudRate = _BaudRate
        End If
        COM.DataBits = 8
        COM.StopBits = IO.Ports.StopBits.One
    End Sub

    Public Event Ev_MsgboxShow As De_MsgboxShow

    '主界面函数
    Public Sub UI_MsgboxShow(ByVal str$)
        MsgBox(str, vbOKOnly + vbInformation, Info(info_Text.提示))
    End Sub

    Public Event Ev_ProgressBarShow As De_ProgressBarShow

    '进度条
    Public Sub UI_ProgressBarShow(ByVal value As Integer)
        ' A negative value zeroes and hides the bar, and ProBarCurrentValue still records it, so
        ' -1 there means hidden.
        If value < 0 Then
            FrmMain.StateToolStripProgressBar.Value = 0
            FrmMain.StateToolStripProgressBar.Visible = False
        Else
            FrmMain.StateToolStripProgressBar.Visible = True
            FrmMain.StateToolStripProgressBar.Value = value
        End If
        ProBarCurrentValue = value
    End Sub

    '设置同款UI 进度条
    Sub SetProgressBarValue(ByVal value As Integer)
        RaiseEvent Ev_ProgressBarShow(value)
    End Sub

    Public Event Ev_Set_fr_From As De_Set_fr_From

    '显示界面 迭代更新
    Public Sub UI_Set_fr_From()
        fr.Visible = False
        fr.Visible = True
    End Sub

    Public Sub Set_Button(ByVal isShow As Boolean)
        If isShow Then
            _Button.Visible = True
        Else
            _Button.Visible = False
        End If
    End Sub

    Public Sub UI_Set_Exitbutton(ByVal isShow As Boolean)
        ' Invoke runs Set_Button on the thread that owns _Button and waits for it, so callers on
        ' other threads can use this.
        If _Button.InvokeRequired Then
            _Button.Invoke(New De_Set_Button(AddressOf Set_Button), isShow)
        Else
            Call Set_Button(isShow)
        End If
    End Sub

    Public Sub UI_SetLabelText(ByVal Lb As Label, ByVal str$)
        If Lb.InvokeRequired Then
            ' Re-invokes itself through the delegate; on the owning thread InvokeRequired is False
            ' and the text is set directly.
            Lb.Invoke(New De_SetLabelText(AddressOf UI_SetLabelText), Lb, str)
        Else
            Lb.Text = str
        End If
    End Sub

    '读整定参数
    Public Function ReadModConfig(ByRef Data1() As UShort, Optional ByVal WriteConfigNow As Boolean = False) As Boolean
        ' Progress is split by purpose: 5 at the start, then 40 when a write follows, leaving 40
        ' to 100 to WriteConfig, or 98 for a plain read. A failure hides the bar and the exit
        ' button.
        RaiseEvent Ev_ProgressBarShow(5)

        '如果读之前要立即写就把退出键隐藏
        If WriteConfigNow Then Call UI_Set_Exitbutton(True)

        If ReadWriteData(ModAddr, 3, Addr_Module, Config_Module.总数, 0) Then
            If WriteConfigNow Then
                RaiseEvent Ev_ProgressBarShow(40)
            Else
                RaiseEvent Ev_ProgressBarShow(98)
            End If
            InData.CopyTo(Data1, 0)
        Else
            RaiseEvent Ev_ProgressBarShow(-1)
            Call UI_Set_Exitbutton(False)
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' (Re)opens COM. When it can't be opened, one message is shown and Com_Err is set, so that
    ''' step 1 waits until the user connects again.
    ''' </summary>
    Public Function OpenCom() As Boolean
        Try
            ' Closing first lets an already open port be reopened instead of Open throwing.
            If COM.IsOpen Then COM.Close()
            COM.Open()
            Return True
        Catch ex As Exception
            Com_Err = True
            RaiseEvent Ev_MsgboxShow(Info(info_Text.串口打开失败) & ": " & COM.PortName)
            Return False
        End Try
    End Function

    Public Function ReadMonitorConfig(ByRef Data1() As UShort) As Boolean
        ' Reads the two registers one at a time at 1106 and 1127 (Addr_Module plus offsets 6 and
        ' 27) and stores each at its own index in Data1. The first failed read returns False, with
        ' earlier values already stored.
        For Each Item As Config_Module In {Config_Module.启动次数, Config_Module.起动成功条件}
            If Not ReadWriteData(ModAddr, 3, Addr_Module + Item, 1, 0) Then Return False
            Data1(Item) = InData(0)
        Next
        Return True
    End Function

    Public Function WriteConfig() As Boolean
        Dim cnt As UShort
        Dim AddrVal As UShort

        '在通讯保持状态中，就不能改读取的数据
        If Com_Hold Then
            Exit Function
        End If

        Do
            '开始写入数据
            For cnt = 0 To IndataConfig.GetLongLength(0) - 1
                AddrVal = Addr_Module + cnt
                If ModConfig(cnt) <> IndataConfig(cnt) And CancelFlag = 1 Then
                    If Not ReadWriteData(0, 6, AddrVal, IndataConfig(cnt), 0) Then
                        Frm_Rewrite.TopMost = True
                        Frm_Rewrite.ShowDialog()
                        If Frm_Rewrite.DialogResult = Windows.Forms.DialogResult.OK Then
                            ' OK retries the same register: cnt drops by one and Next raises it
                            ' back, so a failure at 5 reruns 5. Because cnt is a UShort, at 0
                            ' Continue Do restarts from the first register instead of decrementing
                            ' below zero.
                            If cnt > 0 Then
                                cnt -= 1
                            Else
                                Continue Do
                            End If
                        Else
                            RaiseEvent Ev_ProgressBarShow(-1)
                            Call UI_Set_Exitbutton(False)
                            Return False
                        End If
                    Else
                        If CancelFlag = 0 Then
                            RaiseEvent Ev_ProgressBarShow(-1)
                            Call UI_Set_Exitbutton(False)
                            FrmMain.BtnCancel.Visible = False
                        End If
                    End If
                End If
                ' Maps cnt onto 40 to 100. With the 33 registers Works allocates, cnt 0 gives 40,
                ' cnt 16 gives 70 and cnt 32 gives 100.
                RaiseEvent Ev_ProgressBarShow(40 + cnt * 60 / (IndataConfig.GetLongLength(0) - 1))
            Next

            Exit Do
        Loop
        RaiseEvent Ev_ProgressBarShow(-1)
        Call UI_Set_Exitbutton(False)
        Return True
    End Function

    Public Delegate Sub De_MsgboxShow(ByVal str As String)
    Public Delegate Sub De_ProgressBarShow(ByVal value As Integer)
    Public Delegate Sub De_SetLabelText(ByVal Lb As Label, ByVal str As String)
    Public Delegate Sub De_Set_Button(ByVal isShow As Boolean)
    Public Delegate Sub De_Set_fr_From()
End Module
