Module Parameter
    '供电系统，顺序同 Initvalue：0 单相，1 三相
    Public ACSystem_C() As String = {"单相", "三相"}
    Public ACSystem_E() As String = {"Single phase", "Three phase"}
End Module
