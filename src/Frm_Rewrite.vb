''' <summary>
''' Asked by WriteConfig when a register could not be written: 重试 answers OK, 取消 Cancel.
''' </summary>
Public Class Frm_Rewrite
End Class
