''' <summary>
''' Monitor, calibration, event log, remote control and language.
''' </summary>
<Collection("Windows")>
Public Class ControllerTests
    Inherits StandIn

    ''' <summary>
    ''' Status word with only the stopped bit set; the tests add alarm or input bits to it with Or.
    ''' </summary>
    Private Const Stopped As Integer = 1 << JianKong0.系统在停机模式

    <Fact>
    Public Sub MonitorPageShowsTheControllersState()
        ' SetRegister runs on the test thread and talks to the controller process directly, before
        ' the program's windows are touched.
        SetRegister(Addr_JianKong, Stopped Or 1 << JianKong0.紧急停机输入 Or 1 << JianKong0.紧急停机报警)
        SetRegister(Addr_JianKong + 1, 1 << JianKong1.燃油继电器输出)
        OnUi(Sub()
                 Main.MenuWatch.PerformClick()
                 Steps(2)
                 ' Steps(2) reads the monitor, and the pump gives the page's own timers time to
                 ' fill its labels and pictures.
                 Pump(1200)
                 Dim Page As frmWatch = fr
                 Assert.Equal({"MGC100", "103", "系统在停机模式"}, {Page.Label75.Text, Page.Label66.Text, Page.lbl_Status_Gen.Text})
                 Assert.Equal({"紧急停机报警"}, Page.ListBox2.Items.Cast(Of String)())
                 Assert.Equal("紧急停机输入", Page.Label60.Text)
                 ' Each picture box keeps an image in its Tag, so Same means the box still shows
                 ' that image and NotSame means the page changed it.
                 Assert.NotSame(Page.PictureBox32.Tag, Page.PictureBox32.Image)
                 Assert.Same(Page.PictureBox33.Tag, Page.PictureBox33.Image)
                 Assert.NotSame(Page.PictureBox40.Tag, Page.PictureBox40.Image)
                 Assert.Same(Page.PictureBox39.Tag, Page.PictureBox39.Image)
             End Sub)
    End Sub

    <Fact>
    Public Sub RemoteCommandsReachTheController()
        SetRegister(Addr_JianKong, Stopped Or 1 << JianKong0.欠速停机)
        OnUi(Sub()
                 Main.MenuWatch.PerformClick()
                 Dim Page As frmWatch = fr
                 Page.Button19.PerformClick()
                 Steps(9)
                 Dim State() As UShort = Registers(Addr_JianKong, 3)
                 ' After Button19 and step 9, the run-mode bit is set while 欠速停机 stays set, and
                 ' the third register holds 230.
                 Assert.Equal(1 << JianKong0.系统在运行模式 Or 1 << JianKong0.欠速停机, CInt(State(0)))
                 Assert.Equal(230, CInt(State(2)))
                 Page.Button21.PerformClick()
                 Steps(9)
                 ' After Button21 and another step 9 only the run-mode bit is left, so 欠速停机 has
                 ' been cleared.
                 Assert.Equal(1 << JianKong0.系统在运行模式, CInt(Registers(Addr_JianKong, 1)(0)))
             End Sub)
    End Sub

    Private Function ReadCalibration() As Frm_JZ
        Main.MenuJZ.PerformClick()
        Dim Page As Frm_JZ = fr
        Page.BtnRead.PerformClick()
        Steps(5)
        ' The pump lets the grid fill before its first cell is checked.
        Pump(600)
        Assert.False(ComCmd.ReadJZData)
        ' The grid holds UShort values, which is why the edit below also writes 990US.
        Assert.Equal(1000US, Page.DataGridView1.Rows(0).Cells(1).Value)
        Page.DataGridView1.Rows(2).Cells(1).Value = 990US
        Page.BtnWrite.PerformClick()
        Return Page
    End Function

    <Fact>
    Public Sub CalibrationWritesTheChangedCoefficientWithTheFactoryPassword()
        OnUi(Sub()
                 ReadCalibration()
                 Answer(FactoryPassWord)
                 Steps(6)
                 Dim Values() As UShort = Registers(Addr_CompanyJZ, CompanyJZ.总数)
                 ' Only the third coefficient changes, giving 1000, 1000, 990 and 1000, so the
                 ' write sends the grid row by row from Addr_CompanyJZ.
                 Assert.Equal({1000, 1000, 990, 1000}, Values.Take(4).Select(Function(V) CInt(V)))
             End Sub)
    End Sub

    <Fact>
    Public Sub CalibrationRefusesTheUserPassword()
        OnUi(Sub()
                 ReadCalibration()
                 Answer(UserPassWord)
                 Steps(6)
                 ' The user password gives one message, and register Addr_CompanyJZ + 2 keeps
                 ' 1000.
                 Assert.Equal({Info(info_Text.密码错误或无权操作)}, Messages)
                 Assert.Equal(1000, CInt(Registers(Addr_CompanyJZ + 2, 1)(0)))
             End Sub)
    End Sub

    Private Sub RaiseAlarm(ByVal Alarm As JianKong0, ByVal Seconds As Integer)
        ' The seconds are set first and the alarm bit is then set and cleared again, so each call
        ' leaves one log entry with those seconds while the status returns to Stopped.
        SetRegister(Addr_Monitor + Monitor.累计运行秒, Seconds)
        SetRegister(Addr_JianKong, Stopped Or 1 << Alarm)
        SetRegister(Addr_JianKong, Stopped)
    End Sub

    Private Function ReadEventLog() As String()
        Main.MenuEventLog.PerformClick()
        Dim Page As Frm_EventLog = fr
        Page.BtnRead.PerformClick()
        Steps(7)
        Pump(600)
        Return Page.ListBox1.Items.Cast(Of String)().ToArray()
    End Function

    <Fact>
    Public Sub EventLogListsTheAlarmsWithTheirRunTimes()
        SetRegister(Addr_Monitor + Monitor.累计运行小时, 1)
        SetRegister(Addr_Monitor + Monitor.累计运行分, 2)
        RaiseAlarm(JianKong0.紧急停机报警, 3)
        RaiseAlarm(JianKong0.起动失败报警, 9)
        OnUi(Sub()
                 ' Hours 1, minutes 2 and seconds 3 give "1:02:03", with minutes and seconds
                 ' written as two digits.
                 Assert.Equal({"1:02:03 紧急停机报警", "1:02:09 起动失败报警"}, ReadEventLog())
                 Assert.Equal({Info(info_Text.读历史记录成功)}, Messages)
             End Sub)
    End Sub

    <Fact>
    Public Sub EventLogClearsAfterThePassword()
        RaiseAlarm(JianKong0.低油压报警停机, 5)
        OnUi(Sub()
                 Assert.Single(ReadEventLog())
                 CType(fr, Frm_EventLog).BtnClear.PerformClick()
                 Answer(UserPassWord)
                 ' Step 8 carries out the clear, and a second read then finds no entries.
                 Steps(8)
                 Assert.Equal(Info(info_Text.清除历史记录成功), Messages.Last())
                 Assert.Empty(ReadEventLog())
             End Sub)
    End Sub

    <Fact>
    Public Sub EventLogReadFailsWithTheControllerStopped()
        ' With the controller killed before the read, only the read-failure message appears;
        ' Dispose checks HasExited, so the controller is not killed twice.
        StopController()
        OnUi(Sub()
                 ReadEventLog()
                 Assert.Equal({Info(info_Text.读历史记录失败)}, Messages)
             End Sub)
    End Sub

    <Fact>
    Public Sub LanguageSwitchesTheWindowThePagesAndTheMessages()
        OnUi(Sub()
                 Main.MenuGen.PerformClick()
                 Main.MenuEnglish.PerformClick()
                 Assert.Equal("Pages", Main.MenuPages.Text)
                 ' Switching language also changes the page that is already open, so ComboBox1
                 ' shows the new text without being opened again.
                 Assert.Equal("Three phase", CType(fr, Frm_Gen).ComboBox1.Items(1))
                 Assert.Equal("Configuration read", Info(info_Text.读取配置完成))
                 Main.MenuChinese.PerformClick()
                 Assert.Equal("页面", Main.MenuPages.Text)
                 Assert.Equal("三相", CType(fr, Frm_Gen).ComboBox1.Items(1))
                 Assert.Equal("读取配置完成", Info(info_Text.读取配置完成))
             End Sub)
    End Sub

End Class
