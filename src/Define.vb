' Holds the program's shared state as public module members: the serial port and its status flags,
' the controller model codes, the font and language flash addresses, the command flags, the
' event-log address ranges and the buffers for live and calibration data. A Module's members are
' shared, so any form reads and writes these fields directly, and each value is whatever the last
' caller set. Field initializers run once, when the module is first used; at that point
' ProgressBar is bound to the default FrmMain instance's bar. The shared form fr sends its
' MouseEnter to a handler that collapses FrmMain's side panel.
Imports System.IO.Ports
Imports System.Runtime.InteropServices
Module Define
#Region "变量定义"
    Public NewCtrl As Boolean = False
    ''' <summary>
    ''' Declared WithEvents so that the Handles clause on fr_MouseEnter can attach; assigning a new
    ''' Form to fr moves that handler to the new form.
    ''' </summary>
    Public WithEvents fr As New Form
    ''' <summary>
    ''' This is read only once, in the module initializer, so it keeps pointing at the bar of
    ''' whichever FrmMain instance existed then.
    ''' </summary>
    Public ProgressBar As ToolStripProgressBar = FrmMain.ToolStripProgressBar1
#Region "比较属于曲线要使用到的 ut区分不同曲线"
    Public Structure Curve
        Dim Points() As Point
    End Structure
#End Region
#Region "软件默认公英制"
    ''' <summary>
    ''' The enum is Byte-backed and its values follow declaration order: kPa=0, MPa=1, Bar=2.
    ''' </summary>
    Public Enum Pressure_Unit As Byte
        kPa
        MPa
        Bar
    End Enum
    Public PressureUnit As Pressure_Unit = Pressure_Unit.kPa
#End Region
#Region "通讯"
    ''' <summary>
    ''' One SerialPort instance is shared by every caller, so port name, baud rate and open state
    ''' are global.
    ''' </summary>
    Public COM As New SerialPort
    Public ComData_Err As Boolean = True
    Public CancelFlag As Boolean = False
#End Region
#Region "遥控口令(写入控制器密码被改变时 配置标题名称)"
    ''' <summary>
    ''' _Config_string and _Monitor_string have the same 36 string fields: 10 sensors, 12 switch
    ''' inputs, one maintenance alarm, 5 maintenance labels and 8 AIN8 sensors. Because they are
    ''' structures, assigning one variable to another of the same type copies every field.
    ''' </summary>
    Public Structure _Config_string
        Public 传感器1字符串 As String
        Public 传感器2字符串 As String
        Public 传感器3字符串 As String
        Public 传感器4字符串 As String
        Public 传感器5字符串 As String
        Public 传感器6字符串 As String
        Public 传感器7字符串 As String
        Public 传感器8字符串 As String
        Public 传感器9字符串 As String
        Public 传感器10字符串 As String
        Public 开关量输入口1显示字符串 As String
        Public 开关量输入口2显示字符串 As String
        Public 开关量输入口3显示字符串 As String
        Public 开关量输入口4显示字符串 As String
        Public 开关量输入口5显示字符串 As String
        Public 开关量输入口6显示字符串 As String
        Public 开关量输入口7显示字符串 As String
        Public 开关量输入口8显示字符串 As String
        Public 开关量输入口9显示字符串 As String
        Public 开关量输入口10显示字符串 As String
        Public 开关量输入口11显示字符串 As String
        Public 开关量输入口12显示字符串 As String
        Public 维护报警显示字符串 As String
        Public 维护1标签 As String
        Public 维护2标签 As String
        Public 维护3标签 As String
        Public 维护4标签 As String
        Public 维护5标签 As String
        Public AIN8传感器1字符串 As String
        Public AIN8传感器2字符串 As String
        Public AIN8传感器3字符串 As String
        Public AIN8传感器4字符串 As String
        Public AIN8传感器5字符串 As String
        Public AIN8传感器6字符串 As String
        Public AIN8传感器7字符串 As String
        Public AIN8传感器8字符串 As String
    End Structure
    Public Config_string As _Config_string
    Public Structure _Monitor_string
        Public 传感器1字符串 As String
        Public 传感器2字符串 As String
        Public 传感器3字符串 As String
        Public 传感器4字符串 As String
        Public 传感器5字符串 As String
        Public 传感器6字符串 As String
        Public 传感器7字符串 As String
        Public 传感器8字符串 As String
        Public 传感器9字符串 As String
        Public 传感器10字符串 As String
        Public 开关量输入口1显示字符串 As String
        Public 开关量输入口2显示字符串 As String
        Public 开关量输入口3显示字符串 As String
        Public 开关量输入口4显示字符串 As String
        Public 开关量输入口5显示字符串 As String
        Public 开关量输入口6显示字符串 As String
        Public 开关量输入口7显示字符串 As String
        Public 开关量输入口8显示字符串 As String
        Public 开关量输入口9显示字符串 As String
        Public 开关量输入口10显示字符串 As String
        Public 开关量输入口11显示字符串 As String
        Public 开关量输入口12显示字符串 As String
        Public 维护报警显示字符串 As String
        Public 维护1标签 As String
        Public 维护2标签 As String
        Public 维护3标签 As String
        Public 维护4标签 As String
        Public 维护5标签 As String
        Public AIN8传感器1字符串 As String
        Public AIN8传感器2字符串 As String
        Public AIN8传感器3字符串 As String
        Public AIN8传感器4字符串 As String
        Public AIN8传感器5字符串 As String
        Public AIN8传感器6字符串 As String
        Public AIN8传感器7字符串 As String
        Public AIN8传感器8字符串 As String
    End Structure
    Public Monitor_string As _Monitor_string
#End Region
#Region "通讯默认为usb"
    ''' <summary>
    ''' The values are USB=0, Com=1 and TCP_IP=2.
    ''' </summary>
    Public Enum ComType As Byte
        USB
        Com
        TCP_IP
    End Enum
#End Region
#Region "控制器型号定义"
    ''' <summary>
    ''' Most model names are paired with a UShort code, for example FPC915A gives 10915 and
    ''' FPC615_S05 gives 61505. FPC915B has no numeric code, and nothing here sets Cname.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)> _
    Public Structure ControllType
        Public Const FPC915 As String = "FPC915"
        Public Const FPC915_UShort As UShort = 915
        Public Const FPC915A As String = "FPC915A"
        Public Const FPC915A_UShort As UShort = 10915
        Public Const FPC915B As String = "FPC915B"
        Public Const FPC615 As String = "FPC615"
        Public Const FPC615_UShort As UShort = 615
        Public Const FPC615_S05 As String = "FPC615_S05"
        Public Const FPC615_S05_UShort As UShort = 61505
        Private Cname As String
    End Structure
#End Region
#Region "通信转换码定义"
    Public YzCode As Byte
    ''' <summary>
    ''' The Byte field takes ComType values through conversion and starts as USB (0).
    ''' </summary>
    Public ComStyle As Byte = ComType.USB

#End Region
#Region " CRC码定义"
    Public CRCL As Byte
    Public CRCH As Byte
#End Region
#Region "配置显示语言"
    ''' <summary>
    ''' Every member except Reserve is Shared or Const, so the members are used as ZK.Name statics
    ''' and an instance only carries Reserve.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)> _
    Public Structure ZK
        Public Shared ByteNum As String = ""

        Public Shared WStrWordUcodeFlag As Boolean
        Public Shared OtherStrAsc As String
        Public Shared OtherStrAscUcode As String
        '字库部分
        Public Shared WriteZiKuFlag As Boolean = True
        Public Shared WriteChinese As Boolean
        Public Shared WriteOther As Boolean
        Public Shared WritingLang As Boolean
        Public Shared WritingZK As Boolean
        Public Shared LanguagePath As String
        Public Shared LanguageNameStr As String
        Public Shared MenuString As String
        Public Shared StrWord As String
        Public Shared StrWordUcode As String
        Public Shared OtherStrWordUcode As String
        Public Shared OtherStrWord As String
        Public Shared LabelStrWord As String
        Public Shared LabelStrWordUcode As String
        Public Shared ZK_Num_HZ As Integer
        Public Shared ZK_Num_OHZ As Integer
        Public Shared ZK_Num_OASC As Integer
        Public Shared ZK_Num_Label As Integer

        Dim Reserve As Integer
        ''' <summary>
        ''' 存储在控制器汉字字库中的地址
        ''' </summary>
        ''' <remarks></remarks>
        Public Const Chinese_Addr As ULong = &H803C000UL
        Public Const Other_Addr As ULong = &H8049000UL
        Public Const MainotherString_Addr As ULong = &H8038000UL
        ''' <summary>
        ''' 汉字UCode存储地址
        ''' </summary>
        ''' <remarks></remarks>
        Public Const ChineseUcode_Addr As ULong = &H4E20
    End Structure
#End Region

#Region "通信命令 在此只列出部分"
    ''' <summary>
    ''' Inside a Structure, Dim fields are Public, so every member is reachable through ComCmd.
    ''' RemoteControl and RData are Byte and WriteJZData is UInteger, so those hold values and are
    ''' not just on/off flags.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)> _
    Public Structure Cmd
        Dim RConfig As Boolean
        Dim WConfig As Boolean
        Dim RemoteControl As Byte
        Dim RData As Byte
        Dim RModeConfig As Boolean
        Dim RLCDDisPlay As Boolean
        Dim ClrEventLog As Boolean
        Dim ReadEventLog As Boolean
        Dim ReadJZData As Boolean
        Public WriteJZData As UInteger
        Public ReadSensorType As Boolean
        Public WriteClearFlash As Boolean
        Public WriteChars As Boolean
        Public WriteLangString As Boolean
        Public ReadUcode As Boolean
        Public ClrPressEventLog As Boolean
        Public ReadPressEventLog As Boolean
        Public WritePicture As Boolean
    End Structure
    Public ReadWriteFlag As Boolean
    Public ComCmd As Cmd
    Public Tmr_Rxd_Flag As Boolean
    Public Com_Hold As Boolean
    Public Com_Err As Boolean
    ''' <summary>
    ''' These arrays stay Nothing until something allocates them, and indexing them before that
    ''' throws NullReferenceException.
    ''' </summary>
    Public RealTimeData() As UInt16
    Public RealAIN8TimeData() As UInt16
    Public BitData() As UInt16
#End Region

    Public OperatePower As Byte

#Region "系统参数"
    Public Structure _SysSetting
        Public ModName As String
        Public ModAddr As Byte
        Public ComName As String
        Public EngineerPw As String
        Public UserPw As String
        Public UserLimit As Byte
        Public Language As Byte
        Public StartUpdate As Boolean
        Public StopBit As Byte
    End Structure
    Public SysSetting As _SysSetting
#End Region
#Region "NodeTag信息"
    Public Structure NodeTagInfo
        Public frmName As String
        Public frmInfo As String
        Public configName As String
    End Structure
    Public NodeTag As NodeTagInfo
#End Region
    ''' <summary>
    ''' These are two separate Controller references, one for configuration and one for monitoring,
    ''' and each is Nothing until assigned.
    ''' </summary>
    Public ContrConfig As Controller
    Public ContrMonitor As Controller
    Public KeyName As String
#Region " 曲线窗体curve"
    Public Curve_Type As Byte
    Public WorkNum As Byte
    Public Curve_Caption As String
    Public Curve_CommBox As ComboBox
    Public DisCurve As Curve
    ''' <summary>
    ''' The field starts at 1, not 0.
    ''' </summary>
    Public RemoteContorlFlag As Byte = 1              '远程控制标记
    Public ReadGOVModconfig As Boolean = False        '读取调速器模式配置
    Public Click_OnLineUpdate As Boolean = False     '是否点击在线更新
    Public Structure _EventRecord
        Public EventType As String
        Public EventItem As String
        Public EventDate As String
        Public EventTime As String
    End Structure
    Public Structure _PressEventRecord
        Public EventData As String
        Public EventTime As String
    End Structure
    Public EventRecord() As _EventRecord
    Public PressEventRecord() As _PressEventRecord
    Public FirstConnect As Boolean
    ''' <summary>
    ''' The general event log starts at &amp;H2710 (10000) with 398 records, and the pressure event
    ''' log starts at &amp;H3A98 (15000) with 2016 records, 5000 address units later.
    ''' </summary>
    Public Const EventAddr As UInteger = &H2710
    Public Const EventCount As UShort = 398
    Public Const PressEventAddr As UInteger = &H3A98
    Public Const PressEventCount As UShort = 2016
    ''' <summary>
    ''' No base type is given, so the enum is Integer, running from 温度曲线=0 to 油温传感器=7; every value
    ''' fits the Byte field Curve_Type.
    ''' </summary>
    Public Enum CurveType
        温度曲线
        油压曲线
        液位曲线
        MPa曲线
        流量曲线_出水压力
        水压曲线
        流量曲线_常规
        油温传感器
    End Enum
#End Region
#Region "曲线参数"
    Public JZSJData() As UInt16
    Public JZDataBuf() As UInt16
#End Region
    Public InData() As UShort
#End Region
#Region "语言设置"
    ''' <summary>
    ''' The values are 简体中文=0, 英文=1, 繁体中文=2 and 其它=3, matching the Byte stored in
    ''' SysSetting.Language.
    ''' </summary>
    Public Enum LanguageType As Byte
        简体中文
        英文
        繁体中文
        其它
    End Enum
    ''' <summary>
    ''' This handler runs whenever the pointer enters fr, because of the Handles clause on the
    ''' WithEvents field.
    ''' </summary>
    Public Sub fr_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles fr.MouseEnter
        With FrmMain
            ' Not binds tighter than And, so the condition is (Not SplitState) And Visible, and
            ' both sides are evaluated. For example, SplitState=False with Panel1 visible hides
            ' the panel, while SplitState=True leaves it unchanged.
            If Not .SplitState And .Panel1.Visible Then .Panel1.Visible = False
        End With
    End Sub
#End Region
End Module
