''' <summary>
''' The state that Main_Cycle, the pages and the serial line share.
''' </summary>
Module Define
    Public Enum Language
        简体中文
        English
    End Enum

    Public LanguageSoft As Language = Language.简体中文

    '整定参数：界面上的值、控制器里的值、缺省值
    Public IndataConfig() As UShort
    Public ModConfig() As UShort
    Public InitConfig() As UShort

    ''' <summary>
    ''' True: a shown page reloads its controls from IndataConfig; False: it saves them into it.
    ''' </summary>
    Public ReadValueFlag As Boolean

    Public WorkNum As Integer
    Public COM As New IO.Ports.SerialPort
    Public fr As Form

    Public _BaudRate As Integer = 9600
    Public BaudRate() As Integer = {2400, 4800, 9600, 19200, 38400, 57600, 115200}

    Public WithEvents ComTimer As New Timer With {.Interval = 100}

    '0 取消写入
    Public CancelFlag As Integer

    ''' <summary>
    ''' 0 no password given, 1 factory password, 2 user password.
    ''' </summary>
    Public OperatePower As Integer
    Public Const UserPassWord As String = "1234"
    Public Const FactoryPassWord As String = "8888"

    Public Structure Command
        Public RConfig As Boolean
        Public WConfig As Boolean
        Public RModeConfig As Boolean
        Public WriteClearFlash As Boolean
        Public WriteChars As Boolean
        Public WriteLangString As Boolean
        Public ReadUcode As Boolean
        Public ReadJZData As Boolean
        Public ReadEventLog As Boolean
        Public ClrEventLog As Boolean
        '写校正参数的起始地址，0 为不写
        Public WriteJZData As Integer
        '遥控命令，见 Addr_RemoteControl
        Public RemoteControl As Integer
        Public RData As Integer
    End Structure

    Public ComCmd As Command

    ''' <summary>
    ''' The controller's character table: StrWord holds the characters, StrWordUcode their codes as
    ''' four hex digits each; entries below ZK_Num_FixedHZ are the controller's own.
    ''' </summary>
    Public Structure ZiKu
        Public StrWord As String
        Public StrWordUcode As String
        Public ZK_Num_FixedHZ As Integer
        Public ZK_Num_CountHZ As Integer
        Public WStrWordUcodeFlag As Boolean
        Public WriteNewChinese As Boolean
        Public WriteZiKuFlag As Boolean
    End Structure

    Public ZK As ZiKu

    Public InData() As UShort
    Public BitData() As UShort
    Public RealTimeData() As UShort
    Public JZCSData() As UShort
    Public JZCSFlag As Boolean
    Public JZDataBuf() As UShort

    ''' <summary>
    ''' "h:mm:ss name" lines of the controller's event log, as ReadEventlogF last read them.
    ''' </summary>
    Public EventLog As New List(Of String)

    Public ModAddr As Byte = 1
    Public ContrName() As String = {"MGC100"}
    Public MonitorModName As String
    Public ModName As String

    Public RemoteControlFlag As Integer
    Public Com_Err As Boolean
    Public Com_Hold As Boolean

    Public Enum info_Text
        提示
        读取配置完成
        模块配置写入完成
        密码错误或无权操作
        读历史记录成功
        读历史记录失败
        清除历史记录成功
        清除历史记录失败
        串口打开失败
    End Enum

    Private ReadOnly Info_C() As String = {"提示", "读取配置完成", "模块配置写入完成", "密码错误或无权操作", "读历史记录成功",
        "读历史记录失败", "清除历史记录成功", "清除历史记录失败", "串口打开失败"}
    Private ReadOnly Info_E() As String = {"Information", "Configuration read", "Configuration written",
        "Wrong password or no permission", "Event log read", "Event log read failed", "Event log cleared",
        "Event log clear failed", "The serial port cannot be opened"}

    Public Function Info(ByVal Text As info_Text) As String
        If LanguageSoft = Language.简体中文 Then Return Info_C(Text)
        Return Info_E(Text)
    End Function

    Private Sub ComTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles ComTimer.Tick
        Call Main_Cycle()
    End Sub

End Module
