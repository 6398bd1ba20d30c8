''' <summary>
''' The password box: the user password sets OperatePower 2, the factory password 1; a wrong one
''' says so and leaves OperatePower as it was.
''' </summary>
Public Class InPW

    Private Sub BtnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnOK.Click
        Select Case TextBox1.Text
            Case FactoryPassWord
                OperatePower = 1
            Case UserPassWord
                OperatePower = 2
            Case Else
                Label1.Text = Info(info_Text.密码错误或无权操作)
                TextBox1.Clear()
                Exit Sub
        End Select
        TextBox1.Clear()
        DialogResult = DialogResult.OK
    End Sub

End Class
