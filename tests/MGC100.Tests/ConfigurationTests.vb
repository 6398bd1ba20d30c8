''' <summary>
''' Start, connect, and reading, editing and writing the configuration with the characters that a
''' write carries.
''' </summary>
<Collection("Windows")>
Public Class ConfigurationTests
    Inherits StandIn

    <Fact>
    Public Sub StartShowsTheDefaultsOnEveryPage()
        OnUi(Sub()
                 Main.MenuGen.PerformClick()
                 Assert.Equal(264L, CType(fr, Frm_Gen).EditConfig_1.CValue)
                 Main.MenuTimers.PerformClick()
                 Assert.Equal(8L, CType(fr, Frm_Timers).EditConfig_3.CValue)
                 Main.MenuEngine.PerformClick()
                 Assert.Equal(118D, CType(fr, Frm_Engine).NumericUpDown1.Value)
             End Sub)
    End Sub

    <Fact>
    Public Sub ConnectReadsTheMonitorEveryCycle()
        OnUi(Sub()
                 Steps(2)
                 Assert.Equal(1 << JianKong0.系统在停机模式, CInt(BitData(JianKong.JianKong0)))
                 Assert.Equal(135, CInt(RealTimeData(Monitor.电池电压)))
             End Sub)
    End Sub

    <Fact>
    Public Sub APortThatCannotBeOpenedGivesOneMessageUntilConnectedAgain()
        OnUi(Sub()
                 Main.CmbPort.Text = "/tmp/mgc100-tests/none"
                 Main.BtnConnect.PerformClick()
                 ' Running step 1 three times on the unopenable port must still leave a single
                 ' message, so the open failure is reported once and not on every cycle.
                 Steps(1, 1, 1)
                 Assert.Single(Messages)
                 Assert.StartsWith(Info(info_Text.串口打开失败), Messages(0))
                 Main.CmbPort.Text = Port
                 Main.BtnConnect.PerformClick()
                 ' The reconnect and the following step 2 must add no message to the one already
                 ' there, which shows that a good connection clears the earlier error state.
                 Steps(1, 2)
                 Assert.Single(Messages)
                 Assert.False(Com_Err)
                 ' Steps set WorkNum to 1 before this last cycle, so 2 here means that cycle
                 ' advanced it by one.
                 Assert.Equal(2, WorkNum)
             End Sub)
    End Sub

    <Fact>
    Public Sub ReadShowsTheControllersValuesOnThePages()
        OnUi(Sub()
                 Main.MenuEngine.PerformClick()
                 ' The check boxes are set against what the controller reports, so the asserts
                 ' after the read prove that the read overwrote them.
                 CType(fr, Frm_Engine).CheckBox1.Checked = True
                 CType(fr, Frm_Engine).CheckBox2.Checked = False
                 Main.MenuRead.PerformClick()
                 Steps(3)
                 Assert.Equal({Info(info_Text.读取配置完成)}, Messages)
                 ' After the read the pages show 120, 270 and 10 instead of the defaults 118, 264
                 ' and 8, so each value can only have come from the controller.
                 Assert.Equal(120D, CType(fr, Frm_Engine).NumericUpDown1.Value)
                 ' The stand-in's start condition is 1, frequency only.
                 Assert.False(CType(fr, Frm_Engine).CheckBox1.Checked)
                 Assert.True(CType(fr, Frm_Engine).CheckBox2.Checked)
                 Main.MenuGen.PerformClick()
                 Assert.Equal(270L, CType(fr, Frm_Gen).EditConfig_1.CValue)
                 Main.MenuTimers.PerformClick()
                 Assert.Equal(10L, CType(fr, Frm_Timers).EditConfig_3.CValue)
             End Sub)
    End Sub

    ''' <summary>
    ''' Reads, edits a value on two pages as a user would, and writes with the user password.
    ''' </summary>
    Private Sub ReadEditAndWrite(ByVal Voltage As Integer, ByVal PassWord As String)
        ' Steps 3 and 13 run before any edit, so the edited pages start from the controller's
        ' values.
        Main.MenuRead.PerformClick()
        Steps(3, 13)
        Main.MenuGen.PerformClick()
        CType(fr, Frm_Gen).EditConfig_1.NumValue.Value = Voltage
        Main.MenuEngine.PerformClick()
        ' Integer division gives the second page its own value, for example 280 \ 2 = 140, which
        ' the write test looks for in 发动机齿数.
        CType(fr, Frm_Engine).NumericUpDown1.Value = Voltage \ 2
        ' Answer only arms a timer that waits for the password box to become visible, so it has to
        ' be armed before the click that shows the box.
        Answer(PassWord)
        Main.MenuWrite.PerformClick()
        Steps(4, 10, 11, 12, 4)
    End Sub

    <Fact>
    Public Sub WriteSendsTheEditedValuesAfterTheUserPassword()
        OnUi(Sub()
                 ReadEditAndWrite(280, UserPassWord)
                 ' With the user password OperatePower goes from the 0 set for each test to 2.
                 Assert.Equal(2, OperatePower)
                 Assert.Contains(Info(info_Text.模块配置写入完成), Messages)
                 Dim Config() As UShort = Registers(Addr_Module, Config_Module.总数)
                 Assert.Equal(280, CInt(Config(Config_Module.发电过压阈值)))
                 Assert.Equal(140, CInt(Config(Config_Module.发动机齿数)))
                 ' 起动时间 was not edited, so the write must leave it at the 10 that the read found.
                 Assert.Equal(10, CInt(Config(Config_Module.起动时间)))
             End Sub)
    End Sub

    <Fact>
    Public Sub AWrongPasswordWritesNothing()
        OnUi(Sub()
                 ReadEditAndWrite(280, "0000")
                 Assert.Equal(0, OperatePower)
                 ' With "0000" OperatePower stays 0 and WConfig is never set, so the register
                 ' keeps the 270 that was read.
                 Assert.False(ComCmd.WConfig)
                 Assert.Equal(270, CInt(Registers(Addr_Module + Config_Module.发电过压阈值, 1)(0)))
             End Sub)
    End Sub

    <Fact>
    Public Sub AFailedRegisterIsWrittenAgainOnRetry()
        OnUi(Sub()
                 ' The new values are put straight into IndataConfig rather than on the pages, so
                 ' only 发电过压阈值 and 发电欠压阈值 differ from what ReadModConfig reads.
                 IndataConfig(Config_Module.发电过压阈值) = 280
                 IndataConfig(Config_Module.发电欠压阈值) = 190
                 CancelFlag = 1
                 Assert.True(ReadModConfig(ModConfig, True))
                 ' Killing the controller makes the coming register write fail, which brings up
                 ' Frm_Rewrite.
                 StopController()
                 ' Frm_Rewrite is answered 重试 once the controller is back.
                 Dim Rewrite As Frm_Rewrite = Global.MGC100.My.MyProject.Forms.Frm_Rewrite
                 ' The handler is armed before WriteConfig because WriteConfig runs on this same
                 ' thread, so the retry can only happen from a timer tick while Frm_Rewrite is
                 ' shown.
                 WhenShown(Rewrite, Sub()
                                        StartController()
                                        Rewrite.BtnRetry.PerformClick()
                                    End Sub)
                 Assert.True(WriteConfig())
                 ' Both registers hold 280 and 190 after the retry, so the write went on after the
                 ' failed register instead of ending there.
                 Assert.Equal({280US, 190US}, Registers(Addr_Module + Config_Module.发电过压阈值, 2))
             End Sub)
    End Sub

    <Fact>
    Public Sub CancelStopsTheWrite()
        OnUi(Sub()
                 IndataConfig(Config_Module.发电过压阈值) = 280
                 CancelFlag = 1
                 Assert.True(ReadModConfig(ModConfig, True))
                 ' The cancel click comes before WriteConfig, which still returns True while the
                 ' register keeps its 270.
                 Main.BtnCancel.PerformClick()
                 Assert.True(WriteConfig())
                 Assert.Equal(270, CInt(Registers(Addr_Module + Config_Module.发电过压阈值, 1)(0)))
             End Sub)
    End Sub

    <Fact>
    Public Sub WriteAddsTheMissingCharactersOnceWithGlyphsTableAndTexts()
        OnUi(Sub()
                 ReadEditAndWrite(280, UserPassWord)
                 Dim Header() As UShort = Registers(20000, 4)
                 ' The table at 20004 already holds 95 entries, 32 to 126, since 126 - 32 + 1 =
                 ' 95, so index 95 is the first free slot.
                 Assert.Equal(95, CInt(Header(0)))
                 Assert.Equal(ZK.ZK_Num_CountHZ, CInt(Header(1)))
                 ' "系" is the first character of the new text that the table lacks, so it takes
                 ' slot 95.
                 Assert.Equal(AscW("系"c), CInt(Registers(20004 + 95, 1)(0)))
                 ' Each character's glyph takes 16 registers at Addr_FlashZK + 16 * index, and at
                 ' least one row of slot 95 must be nonzero.
                 Assert.Contains(Registers(Addr_FlashZK + 16 * 95, 16), Function(Row) Row <> 0)
                 ' The text is stored as indexes into ZK.StrWord and ends with &HFFFF: seven
                 ' characters plus the end mark, so eight registers are read.
                 Dim Expected = "系统在运行模式".Select(Function(C) CUShort(ZK.StrWord.IndexOf(C))).Concat({CUShort(&HFFFF)})
                 Assert.Equal(Expected, Registers(Addr_LangString, 8))

                 ' A second write finds every character and writes the register alone.
                 SetRegister(Addr_FlashZK + 16 * 95, 0)
                 Main.MenuGen.PerformClick()
                 CType(fr, Frm_Gen).EditConfig_1.NumValue.Value = 290
                 Main.MenuWrite.PerformClick()
                 Steps(4)
                 ' Step 4 alone writes the changed register, and WriteClearFlash stays False
                 ' because every character is already in the table.
                 Assert.False(ComCmd.WriteClearFlash)
                 Assert.Equal(0, CInt(Registers(Addr_FlashZK + 16 * 95, 1)(0)))
                 Assert.Equal(290, CInt(Registers(Addr_Module + Config_Module.发电过压阈值, 1)(0)))
             End Sub)
    End Sub

    <Fact>
    Public Sub NumberBoxShowsTheRegisterValueScaled()
        OnUi(Sub()
                 Main.MenuTimers.PerformClick()
                 Dim StartDelay As EditConfig_ = CType(fr, Frm_Timers).EditConfig_1
                 StartDelay.NumValue.Value = 12.5D
                 ' 12.5 in the box becomes 125 in both CValue and the track bar, a factor of 10
                 ' for this box.
                 Assert.Equal(125L, StartDelay.CValue)
                 Assert.Equal(125, StartDelay.TrackValue.Value)
             End Sub)
    End Sub

    <Fact>
    Public Sub LongReadsGoAsSeveralFramesAndFailuresGiveFalse()
        OnUi(Sub()
                 Dim Table() As UShort = Registers(20004, 200)
                 Assert.Equal(200, Table.Length)
                 ' Two hundred registers come back whole; entries 0 and 94 are 32 and 126, and
                 ' entry 199 is &HFFFF.
                 Assert.Equal({32, 126, &HFFFF}, {CInt(Table(0)), CInt(Table(94)), CInt(Table(199))})
                 ' Function code 4 gives False, and after COM.Close code 3 gives False as well, so
                 ' ReadWriteData reports these failures by its return value.
                 Assert.False(ReadWriteData(ModAddr, 4, 0, 1, 0))
                 COM.Close()
                 Assert.False(ReadWriteData(ModAddr, 3, 0, 1, 0))
             End Sub)
    End Sub

End Class
