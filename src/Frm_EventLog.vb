''' <summary>
''' 历史记录: the controller's event log, read by step 7 and cleared by step 8.
''' </summary>
Public Class Frm_EventLog

    Private Sub BtnRead_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnRead.Click
        ComCmd.ReadEventLog = True
        Timer1.Start()
    End Sub

    '步骤 7 读完后清除 ReadEventLog
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        If ComCmd.ReadEventLog Then Exit Sub
        Timer1.Stop()
        ListBox1.Items.Clear()
        ListBox1.Items.AddRange(EventLog.ToArray())
    End Sub

    Private Sub BtnClear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnClear.Click
        ComCmd.ClrEventLog = True
    End Sub

End Class
