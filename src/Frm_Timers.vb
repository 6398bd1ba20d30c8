''' <summary>
''' Edits twelve timing entries of the shared IndataConfig table through the EditConfig_1 to
''' EditConfig_12 controls. Load fills the controls, closing copies them back, and each time the
''' form becomes visible ReadValueFlag picks which of the two copies runs. ReadValue and WriteValue
''' use the same control-to-key pairing, so a value survives a round trip unchanged.
''' </summary>
Public Class Frm_Timers

#Region "自定义事件"
    Private Sub Frm_Timers_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing writes the values back to the shared table.
        WriteValue()
    End Sub

    ''' <summary>
    ''' Linguister runs before ReadValue, so control texts are set before the values are filled in.
    ''' </summary>
    Private Sub Frm_Timers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If LanguageSoft <> Language.简体中文 Then
        End If
        '设置窗体与控件的相应文本信息
        Linguister()
        ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            ' On an error, earlier entries stay loaded and later ones keep their old values.
            EditConfig_1.CValue = IndataConfig(Config_Module.开机延时)
            EditConfig_2.CValue = IndataConfig(Config_Module.预热时间)
            EditConfig_3.CValue = IndataConfig(Config_Module.起动时间)
            EditConfig_4.CValue = IndataConfig(Config_Module.起动间隔时间)
            EditConfig_5.CValue = IndataConfig(Config_Module.安全运行时间)
            EditConfig_6.CValue = IndataConfig(Config_Module.开机怠速时间)
            EditConfig_7.CValue = IndataConfig(Config_Module.高速暖机时间)

            EditConfig_8.CValue = IndataConfig(Config_Module.停机延时)
            EditConfig_9.CValue = IndataConfig(Config_Module.高速散热时间)
            EditConfig_10.CValue = IndataConfig(Config_Module.停机怠速时间)
            EditConfig_11.CValue = IndataConfig(Config_Module.得电停机时间)
            EditConfig_12.CValue = IndataConfig(Config_Module.机组停稳时间)

        Catch ex As Exception
            MsgBox(Me.Text & " - " & "ReadValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of ReadValue: keep both pairings in step, or a value shown in one control is saved
    ''' under another key. An exception stops the copy partway, leaving earlier keys updated and
    ''' later ones untouched.
    ''' </summary>
    Private Sub WriteValue()
        Try
            IndataConfig(Config_Module.开机延时) = EditConfig_1.CValue
            IndataConfig(Config_Module.预热时间) = EditConfig_2.CValue
            IndataConfig(Config_Module.起动时间) = EditConfig_3.CValue
            IndataConfig(Config_Module.起动间隔时间) = EditConfig_4.CValue
            IndataConfig(Config_Module.安全运行时间) = EditConfig_5.CValue
            IndataConfig(Config_Module.开机怠速时间) = EditConfig_6.CValue
            IndataConfig(Config_Module.高速暖机时间) = EditConfig_7.CValue

            IndataConfig(Config_Module.停机延时) = EditConfig_8.CValue
            IndataConfig(Config_Module.高速散热时间) = EditConfig_9.CValue
            IndataConfig(Config_Module.停机怠速时间) = EditConfig_10.CValue
            IndataConfig(Config_Module.得电停机时间) = EditConfig_11.CValue
            IndataConfig(Config_Module.机组停稳时间) = EditConfig_12.CValue

        Catch ex As Exception
            ' The error is only shown; callers such as the close handler carry on as if the write
            ' succeeded.
            MsgBox(Me.Text & " - " & "WriteValue() Error!", MsgBoxStyle.Information, "提示")
        End Try
    End Sub

    Private Sub Linguister()
        If LanguageSoft <> Language.简体中文 Then
        End If
    End Sub

    Private Sub Frm_Timers_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then

        Else
            ' On becoming visible, ReadValueFlag sets the direction: when set, the controls reload
            ' from IndataConfig; when clear, the shown values overwrite it. Hiding does nothing.
            If ReadValueFlag Then
                ' Load has already called ReadValue before the first display, so with the flag set
                ' the first showing reads the table twice; with it clear, the first showing writes
                ' back the values just read.
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub


#End Region


End Class
