''' <summary>
''' Register map for the device. The constants are base addresses, and in most enums the member
''' values are offsets from one base, with 总数 giving the block length. Step 2 of Main_Cycle reads
''' JianKong.总数 (2) registers from Addr_JianKong and Monitor.总数 (14) from Addr_Monitor.
''' ReadModConfig reads Config_Module.总数 (33) from Addr_Module.
''' </summary>
Module Enums
    Public Const Addr_JianKong As UInteger = 0

    ''' <summary>
    ''' Starts right after the two JianKong registers, so the 14 Monitor registers span addresses 2
    ''' to 15.
    ''' </summary>
    Public Const Addr_Monitor As UInteger = 2

    Public Const Addr_Module As UInteger = 1100

    ''' <summary>
    ''' 1133 is Addr_Module + Config_Module.总数 (1100 + 33), so this block starts right after
    ''' configuration register 1132.
    ''' </summary>
    Public Const Addr_CompanyJZ As UInteger = 1133

    '遥控命令：1 开机，2 停机，3 报警复位，4 手动，5 自动
    Public Const Addr_RemoteControl As UInteger = 1150

    '历史记录：条数，之后每条 4 个寄存器；写 0 清除
    Public Const Addr_EventLog As UInteger = 2000

    '显示文字：每个字为字库表中的序号，每条以 &HFFFF 结束
    Public Const Addr_LangString As UInteger = 26000

    '写 1 擦除字库表与字模
    Public Const Addr_ClrFlash As UInteger = 29999

    '字模：每字 16 个寄存器
    Public Const Addr_FlashZK As UInteger = 30000

    '整定参数的地址分配
    Public Enum BigConfig
        Config_Module '起始地址1100
        总数
    End Enum

    '[1100-1132]
    Public Enum Config_Module
        交流制式        '1100
        发电过压阈值
        发电欠压阈值
        发电异常延时
        开机延时
        停机延时
        启动次数
        预热时间
        保留
        起动时间
        起动间隔时间
        安全运行时间
        开机怠速时间
        高速暖机时间
        高速散热时间
        停机怠速时间
        得电停机时间
        机组停稳时间
        发动机齿数
        超速值
        保留1
        超速延时值
        发电欠频阈值
        发电欠频延时
        发电过频阈值
        发电过频延时
        发电机极数
        起动成功条件
        起动成功转速
        起动成功频率
        燃油输出选择
        可编程输出口1设置
        保留6                       '芯片ID
        总数
    End Enum

    'Ram区 监控开始地址 0
    Public Enum JianKong
        JianKong0
        JianKong1
        总数
    End Enum

    'Enum 要写成这个样子
    Public Enum JianKong0
        系统在运行模式
        系统在停机模式
        紧急停机输入
        远程输入
        油压输入
        水温输入
        保留1
        保留2
        紧急停机报警
        发电超速报警停机
        发电过压报警停机
        发电欠压报警停机
        起动失败报警
        高水温报警停机
        低油压报警停机
        欠速停机
        总数
    End Enum

    ''' <summary>
    ''' JianKong0 and this enum each list 16 entries before 总数, as many as a 16-bit register has
    ''' bits.
    ''' </summary>
    Public Enum JianKong1
        起动继电器输出
        燃油继电器输出
        可编程输出口1状态
        预热输出
        保留
        公共报警
        怠速输出
        得电停机输出
        保留1
        保留2
        保留3
        保留4
        保留5
        保留6
        保留7
        保留8
        总数
    End Enum


    ''' <summary>
    ''' Member order is the offset from Addr_Monitor.
    ''' </summary>
    Public Enum Monitor
        发电Ua
        发电Ub
        发电Uc
        发电Uab
        发电Ubc
        发电Uca
        发电频率
        电池电压
        发动机转速
        累计运行小时
        累计运行分
        累计运行秒
        控制器软件版本
        控制器硬件版本
        总数
    End Enum

    ''' <summary>
    ''' These are offsets from Addr_CompanyJZ; step 5 copies all 10 registers into JZCSData, which
    ''' Works sizes to 总数.
    ''' </summary>
    Public Enum CompanyJZ
        Ua电压调整系数                  '1133
        Ub电压调整系数                  '1134
        Uc电压调整系数                  '1135
        Uab电压调整系数                 '1136
        Ubc电压调整系数                 '1137
        Uca电压调整系数                 '1138
        电池电压调整系数                '1139
        累计运行小时                    '1140
        累计运行分                      '1141
        累计运行秒                      '1142
        总数
    End Enum

End Module
