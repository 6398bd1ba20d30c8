''' <summary>
''' The main window: the page menu, the serial port, and the page shown (fr) in PanelPage.
''' </summary>
Public Class FrmMain

    ''' <summary>
    ''' The handlers are hooked before Works runs, so any message, progress or page-refresh events
    ''' raised from then on reach this window.
    ''' </summary>
    Private Sub FrmMain_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        AddHandler Ev_MsgboxShow, AddressOf UI_MsgboxShow
        AddHandler Ev_ProgressBarShow, AddressOf UI_ProgressBarShow
        AddHandler Ev_Set_fr_From, AddressOf UI_Set_fr_From
        _Button = BtnCancel
        Main_Work._Label2 = Label2
        Call Works()

        ' The port list is taken once at load, so a port that appears later is not offered.
        CmbPort.Items.AddRange(IO.Ports.SerialPort.GetPortNames())
        For Each Speed In BaudRate
            CmbBaud.Items.Add(Speed)
        Next
        ' Preselects the port's current rate, which is one of the BaudRate entries.
        CmbBaud.SelectedItem = COM.BaudRate

        ' Each menu item's Tag holds its page type, which MenuPage_Click passes to ShowPage.
        MenuGen.Tag = GetType(Frm_Gen)
        MenuTimers.Tag = GetType(Frm_Timers)
        MenuEngine.Tag = GetType(Frm_Engine)
        MenuWatch.Tag = GetType(frmWatch)
        MenuJZ.Tag = GetType(Frm_JZ)
        MenuEventLog.Tag = GetType(Frm_EventLog)
        ShowPage(GetType(Frm_Gen))
    End Sub

    ''' <summary>
    ''' Closes the page shown (its FormClosed saves its values) and shows a new one of PageType.
    ''' </summary>
    Private Sub ShowPage(ByVal PageType As Type)
        If fr IsNot Nothing Then fr.Close()
        fr = Activator.CreateInstance(PageType)
        ' A form must not be top-level to be added to a panel's controls.
        fr.TopLevel = False
        fr.FormBorderStyle = FormBorderStyle.None
        PanelPage.Controls.Add(fr)
        fr.Show()
    End Sub

    Private Sub MenuPage_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuGen.Click, MenuTimers.Click, MenuEngine.Click, MenuWatch.Click, MenuJZ.Click, MenuEventLog.Click
        ShowPage(sender.Tag)
    End Sub

    Private Sub BtnConnect_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnConnect.Click
        ' Opening the port is left to the polling cycle, which ComTimer drives every 100 ms.
        COM.Close()
        COM.PortName = CmbPort.Text
        COM.BaudRate = CmbBaud.SelectedItem
        Com_Err = False
        ComTimer.Enabled = True
    End Sub

    Private Sub MenuRead_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuRead.Click
        ComCmd.RConfig = True
    End Sub

    Private Sub MenuWrite_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuWrite.Click
        ' Makes the shown page save its controls into IndataConfig before the write is queued, so
        ' the write uses what is on screen.
        ReadValueFlag = False
        Call UI_Set_fr_From()
        ComCmd.WConfig = True
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnCancel.Click
        ' 0 is the cancel value for a write in progress.
        CancelFlag = 0
    End Sub

    Private Sub MenuLanguage_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuChinese.Click, MenuEnglish.Click
        LanguageSoft = If(sender Is MenuChinese, Language.简体中文, Language.English)
        LanguageHelper.SetLanguage(If(sender Is MenuChinese, "zh-CN", "en"), Me)
        ' Reopens the same page type so it is rebuilt with the new language's texts.
        ShowPage(fr.GetType())
    End Sub

End Class
