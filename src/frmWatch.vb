''' <summary>
''' 监视: the controller's live state as step 2 reads it, and the remote commands.
''' </summary>
Public Class frmWatch
    ''' <summary>
    ''' Input i shows bit 紧急停机输入 + i of the JianKong0 word.
    ''' </summary>
    Private Inputs() As PictureBox
    ''' <summary>
    ''' Output i shows bit i of the JianKong1 word.
    ''' </summary>
    Private Outputs() As PictureBox
    Private ReadOnly LedOn As Image = My.Resources.LED亮

    Private Sub frmWatch_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Pictures and the labels beside them, from the bottom of each group up.
        Inputs = {PictureBox32, PictureBox33, PictureBox34, PictureBox35, PictureBox36, PictureBox37}
        Outputs = {PictureBox39, PictureBox40, PictureBox41, PictureBox42, PictureBox43, PictureBox44, PictureBox45, PictureBox46}
        Dim InputLabels() As Label = {Label60, Label61, Label62, Label63, Label64, Label65}
        Dim OutputLabels() As Label = {Label67, Label68, Label69, Label70, Label71, Label72, Label73, Label74}
        For i = 0 To Inputs.Length - 1
            InputLabels(i).Text = CType(i + JianKong0.紧急停机输入, JianKong0).ToString()
            ' The designed image is kept as the off picture that Timer1_Tick restores.
            Inputs(i).Tag = Inputs(i).Image
        Next
        For i = 0 To Outputs.Length - 1
            OutputLabels(i).Text = CType(i, JianKong1).ToString()
            Outputs(i).Tag = Outputs(i).Image
        Next
        Timer1.Start()
    End Sub

    Private Sub frmWatch_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.VisibleChanged
        ' Refreshes only while the page is visible.
        Timer1.Enabled = Visible
    End Sub

    Private Function IsSet(ByVal Word As JianKong, ByVal Bit As Integer) As Boolean
        ' For example, a word of &H21 with Bit 5 gives (1 And 1) = 1, so true.
        Return (BitData(Word) >> Bit And 1) = 1
    End Function

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        ' Takes the array once, so all labels in this tick come from the same reading.
        Dim R() As UShort = RealTimeData
        Label75.Text = MonitorModName
        Label66.Text = R(Monitor.控制器软件版本)
        Label58.Text = R(Monitor.控制器硬件版本)
        Label21.Text = String.Format("{0}:{1:00}:{2:00}", R(Monitor.累计运行小时), R(Monitor.累计运行分), R(Monitor.累计运行秒))

        lbl_Status_Gen.Text = If(IsSet(JianKong.JianKong0, JianKong0.系统在运行模式), JianKong0.系统在运行模式, JianKong0.系统在停机模式).ToString()
        lbl_Status_S1.Text = String.Format("Ua/Ub/Uc: {0}/{1}/{2} V", R(Monitor.发电Ua), R(Monitor.发电Ub), R(Monitor.发电Uc))
        lbl_Status_S2.Text = String.Format("Uab/Ubc/Uca: {0}/{1}/{2} V", R(Monitor.发电Uab), R(Monitor.发电Ubc), R(Monitor.发电Uca))
        ' Frequency and battery are held in tenths: 500 shows as 50.0 Hz and 135 as 13.5 V.
        lbl_Status_ATS.Text = String.Format("{0:0.0} Hz  {1:0.0} V  {2} rpm", R(Monitor.发电频率) / 10, R(Monitor.电池电压) / 10, R(Monitor.发动机转速))

        ListBox2.Items.Clear()
        ' Lists the name of each alarm bit that is set, from 紧急停机报警 to 欠速停机.
        For Bit = JianKong0.紧急停机报警 To JianKong0.欠速停机
            If IsSet(JianKong.JianKong0, Bit) Then ListBox2.Items.Add(CType(Bit, JianKong0).ToString())
        Next

        For i = 0 To Inputs.Length - 1
            Inputs(i).Image = If(IsSet(JianKong.JianKong0, i + JianKong0.紧急停机输入), LedOn, Inputs(i).Tag)
        Next
        For i = 0 To Outputs.Length - 1
            Outputs(i).Image = If(IsSet(JianKong.JianKong1, i), LedOn, Outputs(i).Tag)
        Next
    End Sub

    '开机 1，停机 2，报警复位 3，手动 4，自动 5
    Private Sub Remote_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button19.Click, Button20.Click, Button21.Click, Button11.Click, Button12.Click
        ' The button's position in this array plus one gives the command. For example, Button21 is
        ' index 2, which gives 3 (报警复位).
        ComCmd.RemoteControl = Array.IndexOf({Button19, Button20, Button21, Button11, Button12}, sender) + 1
    End Sub

End Class
