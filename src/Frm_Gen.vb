''' <summary>
''' Edits generator settings kept in the shared Define.IndataConfig store. ReadValue copies the
''' stored supply system, pole count, voltage and frequency thresholds and delays into the controls,
''' and WriteValue copies them back under the same keys. Load fills both lists before the first
''' read. Each time the form is shown, Define.ReadValueFlag picks the direction, and closing always
''' writes.
''' </summary>
Public Class Frm_Gen

    Private Sub Frm_Gen_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Saves the control values whatever Define.ReadValueFlag holds.
        WriteValue()
    End Sub
    Private Sub Frm_Gen_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        If Define.LanguageSoft = Define.Language.简体中文 Then
            ComboBox1.Items.AddRange(Parameter.ACSystem_C)
        Else
            ComboBox1.Items.AddRange(Parameter.ACSystem_E)
        End If

        ' Adds eight even pole counts, 2 through 16, as list items.
        For i = 2 To 16 Step 2
            ComboBox2.Items.Add(i)
        Next
        Linguister()
        ' Runs after both lists are filled, since setting SelectedIndex past the end of a list
        ' throws.
        ReadValue()
    End Sub

#Region "Function"

    ''' <summary>
    ''' One failing assignment, such as a supply system outside its list, jumps to the message
    ''' and leaves every later control unloaded.
    ''' </summary>
    Private Sub ReadValue()
        Try
            ComboBox1.SelectedIndex = Define.IndataConfig(Config_Module.交流制式)
            ' The pole count selects an entry only if it matches one of those values.
            ComboBox2.Text = Define.IndataConfig(Config_Module.发电机极数)
            EditConfig_1.CValue = Define.IndataConfig(Config_Module.发电过压阈值)
            EditConfig_2.CValue = Define.IndataConfig(Config_Module.发电欠压阈值)
            EditConfig_3.CValue = Define.IndataConfig(Config_Module.发电异常延时)
            EditConfig_4.CValue = Define.IndataConfig(Config_Module.发电过频阈值)
            EditConfig_5.CValue = Define.IndataConfig(Config_Module.发电过频延时)
            ' The under-frequency values go to controls 7 and 6; WriteValue keeps this mapping.
            EditConfig_7.CValue = Define.IndataConfig(Config_Module.发电欠频阈值)
            EditConfig_6.CValue = Define.IndataConfig(Config_Module.发电欠频延时)
        Catch ex As Exception
            MsgBox(Me.Text + " - ReadValue() Error!", vbInformation, "提示")
        End Try
    End Sub
    Private Sub WriteValue()
        Try
            ' Stores the list position rather than its text, so an index saved under one language
            ' is read back against the other language's list.
            Define.IndataConfig(Config_Module.交流制式) = ComboBox1.SelectedIndex
            Define.IndataConfig(Config_Module.发电机极数) = ComboBox2.Text
            Define.IndataConfig(Config_Module.发电过压阈值) = EditConfig_1.CValue
            Define.IndataConfig(Config_Module.发电欠压阈值) = EditConfig_2.CValue
            Define.IndataConfig(Config_Module.发电异常延时) = EditConfig_3.CValue
            Define.IndataConfig(Config_Module.发电过频阈值) = EditConfig_4.CValue
            Define.IndataConfig(Config_Module.发电过频延时) = EditConfig_5.CValue
            Define.IndataConfig(Config_Module.发电欠频阈值) = EditConfig_7.CValue
            Define.IndataConfig(Config_Module.发电欠频延时) = EditConfig_6.CValue
        Catch ex As Exception
            MsgBox(Me.Text + " - WriteValue() Error!", vbInformation, "提示")
        End Try
    End Sub
    Private Sub Linguister()
        If Define.LanguageSoft = Define.Language.简体中文 Then
        Else
        End If
    End Sub

#End Region

    Private Sub Frm_Gen_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.VisibleChanged
        ' Hiding the form does nothing; only becoming visible reads or writes.
        If Visible Then
            If Define.ReadValueFlag Then
                ReadValue()
            Else
                ' With the flag off, the values already in the controls are pushed into the store
                ' when the form is shown.
                WriteValue()
            End If
        End If
    End Sub

    Private Sub EditConfig_7_Load(ByVal sender As Object, ByVal e As EventArgs) Handles EditConfig_7.Load

    End Sub
End Class
