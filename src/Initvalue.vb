''' <summary>
''' Builds the default configuration table: IndataConfig_Init recreates the shared Define.InitConfig
''' array, sized to Config_Module, and writes default values into selected slots by enum index.
''' </summary>
Module Initvalue

    ''' <summary>
    ''' Defaults shown before any controller read. Works copies them into both IndataConfig and
    ''' ModConfig. Members not set here (保留1, 保留6) stay 0.
    ''' </summary>
    Public Sub IndataConfig_Init()
        ' An upper bound of 总数 - 1 gives exactly one slot per Config_Module member, indices 0 to
        ' 32.
        ReDim Define.InitConfig(Enums.Config_Module.总数 - 1)

        ' ReDim without Preserve has just created a fresh zero-filled array, so every slot not
        ' assigned below, and any value left from an earlier call, ends up 0; repeated calls
        ' therefore always give the same defaults.
        Define.InitConfig(Enums.Config_Module.交流制式) = 0    '单相为0，三相为1
        Define.InitConfig(Enums.Config_Module.发电过压阈值) = 264
        Define.InitConfig(Enums.Config_Module.发电欠压阈值) = 196
        Define.InitConfig(Enums.Config_Module.发电异常延时) = 10
        Define.InitConfig(Enums.Config_Module.开机延时) = 2
        Define.InitConfig(Enums.Config_Module.停机延时) = 1
        Define.InitConfig(Enums.Config_Module.启动次数) = 3
        Define.InitConfig(Enums.Config_Module.预热时间) = 0
        ' Assigning 0 leaves the slot as ReDim already set it; the line records the default rather
        ' than changing it.
        Define.InitConfig(Enums.Config_Module.保留) = 0
        Define.InitConfig(Enums.Config_Module.起动时间) = 8
        Define.InitConfig(Enums.Config_Module.起动间隔时间) = 10
        Define.InitConfig(Enums.Config_Module.安全运行时间) = 5
        Define.InitConfig(Enums.Config_Module.开机怠速时间) = 0
        Define.InitConfig(Enums.Config_Module.高速暖机时间) = 10
        Define.InitConfig(Enums.Config_Module.高速散热时间) = 10
        Define.InitConfig(Enums.Config_Module.停机怠速时间) = 0
        Define.InitConfig(Enums.Config_Module.得电停机时间) = 20

        Define.InitConfig(Enums.Config_Module.机组停稳时间) = 0

        Define.InitConfig(Enums.Config_Module.发动机齿数) = 118
        Define.InitConfig(Enums.Config_Module.超速值) = 3500
        Define.InitConfig(Enums.Config_Module.超速延时值) = 2
        Define.InitConfig(Enums.Config_Module.发电欠频阈值) = 450
        Define.InitConfig(Enums.Config_Module.发电欠频延时) = 10
        Define.InitConfig(Enums.Config_Module.发电过频阈值) = 570
        Define.InitConfig(Enums.Config_Module.发电过频延时) = 2
        Define.InitConfig(Enums.Config_Module.发电机极数) = 2

        Define.InitConfig(Enums.Config_Module.起动成功条件) = 1
        Define.InitConfig(Enums.Config_Module.起动成功转速) = 840
        Define.InitConfig(Enums.Config_Module.起动成功频率) = 14

        Define.InitConfig(Enums.Config_Module.燃油输出选择) = 0

        ' Any slot not assigned in this routine keeps the zero it got from ReDim.
        Define.InitConfig(Enums.Config_Module.可编程输出口1设置) = 5
    End Sub

    '故障打印
    Public Sub GetPrintName()

    End Sub

End Module
