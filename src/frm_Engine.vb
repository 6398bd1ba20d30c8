''' <summary>
''' Moves engine settings between the shared IndataConfig array and this form's controls: ReadValue
''' fills the controls and WriteValue stores them back. Load sets captions for the current language
''' and then reads. Each time the form becomes visible, ReadValueFlag picks a read or a write, and
''' closing always writes. The two start-condition check boxes encode the value 0, 1 or 2, and their
''' handlers keep at least one of them checked.
''' </summary>
Public Class Frm_Engine

    Private Sub Frm_Engine_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        WriteValue()
    End Sub

    Private Sub ReadValue()
        ' If any step throws, such as a stored value outside a NumericUpDown's Minimum or Maximum,
        ' the assignments after it are skipped and only a message naming the form is shown.
        Try
            NumericUpDown1.Value = IndataConfig(Config_Module.发动机齿数)

            NumericUpDown2.Value = IndataConfig(Config_Module.启动次数)

            ' CheckBox3 is checked only when 燃油输出选择 is 0. WriteValue inverts this, so checked
            ' stores 0 and unchecked stores 1.
            CheckBox3.Checked = IIf(IndataConfig(Config_Module.燃油输出选择) <> 0, False, True)

            ' Code 0 checks only CheckBox1, 1 checks only CheckBox2, and 2 checks both. Any other
            ' code leaves the boxes as they were. Setting Checked here raises the CheckedChanged
            ' handlers, which also enable the matching edit controls.
            Select Case IndataConfig(Config_Module.起动成功条件)
                Case 0
                    CheckBox1.Checked = True
                    CheckBox2.Checked = False
                Case 1
                    CheckBox2.Checked = True
                    CheckBox1.Checked = False
                Case 2
                    CheckBox1.Checked = True
                    CheckBox2.Checked = True
            End Select

            EditConfig_1.CValue = IndataConfig(Config_Module.起动成功转速)

            EditConfig_2.CValue = IndataConfig(Config_Module.起动成功频率)

            EditConfig_3.CValue = IndataConfig(Config_Module.超速值)

            EditConfig_4.CValue = IndataConfig(Config_Module.超速延时值)

        Catch ex As Exception
            MsgBox(Text & " - ReadValue() Error!", MsgBoxStyle.Information, "提示")
        End Try

    End Sub

    Private Sub WriteValue()
        Try

            IndataConfig(Config_Module.发动机齿数) = NumericUpDown1.Value

            IndataConfig(Config_Module.启动次数) = NumericUpDown2.Value

            IndataConfig(Config_Module.燃油输出选择) = IIf(CheckBox3.Checked, 0, 1)

            ' With neither box checked, the start condition keeps its old value.
            If CheckBox1.Checked = True And CheckBox2.Checked = False Then
                IndataConfig(Config_Module.起动成功条件) = 0
            ElseIf CheckBox1.Checked = False And CheckBox2.Checked = True Then
                IndataConfig(Config_Module.起动成功条件) = 1
            ElseIf CheckBox1.Checked = True And CheckBox2.Checked = True Then
                IndataConfig(Config_Module.起动成功条件) = 2
            End If

            IndataConfig(Config_Module.起动成功转速) = EditConfig_1.CValue

            IndataConfig(Config_Module.起动成功频率) = EditConfig_2.CValue

            IndataConfig(Config_Module.超速值) = EditConfig_3.CValue

            IndataConfig(Config_Module.超速延时值) = EditConfig_4.CValue

        Catch ex As Exception
            MsgBox(Text & " - WriteValue() Error!", MsgBoxStyle.Information, "提示")
        End Try

    End Sub

    ''' <summary>
    ''' Only these two captions depend on LanguageSoft.
    ''' </summary>
    Private Sub Linguister()

        If LanguageSoft = Language.简体中文 Then
            GroupBox1.Text = "发动机选项"
            Label2.Text = "发动机齿数"
        Else
            GroupBox1.Text = "Engine Option"
            Label2.Text = "Flywheel Teeth"
        End If

    End Sub

    Private Sub Frm_Engine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Linguister()
        Call ReadValue()
    End Sub

    Private Sub Frm_Engine_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        ' Nothing happens when the form is hidden. When it is shown, ReadValueFlag True reloads
        ' from IndataConfig; otherwise the current control values are pushed into it.
        If Me.Visible = True Then
            If ReadValueFlag = True Then
                Call ReadValue()
            Else
                Call WriteValue()
            End If
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Unchecking the last checked box re-checks it at once. This means WriteValue never meets
        ' the both-unchecked case it ignores. The re-check raises this handler again, which then
        ' only updates Enabled.
        If CheckBox1.Checked = False And CheckBox2.Checked = False Then
            CheckBox1.Checked = True
        End If
        ' EditConfig_1 is editable only while CheckBox1 is checked, which matches start-condition
        ' codes 0 and 2.
        EditConfig_1.Enabled = CheckBox1.Checked
    End Sub


    Private Sub CheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox1.Checked = False And CheckBox2.Checked = False Then
            CheckBox2.Checked = True
        End If
        ' EditConfig_2 follows CheckBox2 in the same way, which matches codes 1 and 2.
        EditConfig_2.Enabled = CheckBox2.Checked
    End Sub

End Class
