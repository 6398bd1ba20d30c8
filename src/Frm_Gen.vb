Public Class Frm_Gen

    Private Sub Frm_Gen_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub
    ''' <summary>
    ''' The lists must be filled before ReadValue, which selects by index and by text.
    ''' </summary>
    Private Sub Frm_Gen_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        If Define.LanguageSoft = Define.Language.简体中文 Then
            ComboBox1.Items.AddRange(Parameter.ACSystem_C)
        Else
            ComboBox1.Items.AddRange(Parameter.ACSystem_E)
        End If

        Dim i As Integer = 2
        ' Adds the eight even pole counts 2, 4, ... 16.
        For i = 2 To 16 Step 2
            ComboBox2.Items.Add(i)
        Next
        Linguister()
        ReadValue()
    End Sub

#Region "Function"

    ''' <summary>
    ''' One failing assignment, such as slot 0 outside the supply-system list, jumps to the message
    ''' and leaves every later control unloaded.
    ''' </summary>
    Private Sub ReadValue()
        Try
            ComboBox1.SelectedIndex = Define.IndataConfig(0)
            ' Slot 26 selects an entry only if it matches one of those values.
            ComboBox2.Text = Define.IndataConfig(26)
            EditConfig_1.CValue = Define.IndataConfig(1)
            EditConfig_2.CValue = Define.IndataConfig(2)
            EditConfig_3.CValue = Define.IndataConfig(3)
            EditConfig_4.CValue = Define.IndataConfig(24)
            EditConfig_5.CValue = Define.IndataConfig(25)
            ' Slots 22 and 23 go to controls 7 and 6; WriteValue keeps this mapping.
            EditConfig_7.CValue = Define.IndataConfig(22)
            EditConfig_6.CValue = Define.IndataConfig(23)
        Catch ex As Exception
            MsgBox(Me.Text + " - ReadValue() Error!", vbInformation, "提示")
        End Try
    End Sub
    Private Sub WriteValue()
        Try
            Define.IndataConfig(0) = ComboBox1.SelectedIndex
            Define.IndataConfig(26) = ComboBox2.Text
            Define.IndataConfig(1) = EditConfig_1.CValue
            Define.IndataConfig(2) = EditConfig_2.CValue
            Define.IndataConfig(3) = EditConfig_3.CValue
            Define.IndataConfig(24) = EditConfig_4.CValue
            Define.IndataConfig(25) = EditConfig_5.CValue
            Define.IndataConfig(22) = EditConfig_7.CValue
            Define.IndataConfig(23) = EditConfig_6.CValue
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
        ' On showing, the shared flag decides between reloading and saving.
        If Visible Then
            If Define.ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    Private Sub EditConfig_7_Load(ByVal sender As Object, ByVal e As EventArgs) Handles EditConfig_7.Load

    End Sub
End Class
