''' <summary>
''' Holds shared lookup text for the program: a structure of string arrays, each a list of labels
''' for one kind of setting, and an enum of message keys. Because this is a Module, StrList and
''' info_Text can be reached from anywhere without qualification.
''' </summary>
Module ParaSet
    ''' <summary>
    ''' Fields declared with Dim inside a Structure are Public. Copying StrList into a local copies
    ''' the array references, so element changes made through the copy are seen through StrList too.
    ''' </summary>
    Structure _ItemList
        ''' <summary>
        ''' Every array here is declared without bounds, so it stays Nothing until code assigns it.
        ''' This array shares its name with the info_Text enum below.
        ''' </summary>
        Dim info_Text() As String
        Dim EngineType() As String
        Dim ActionType() As String
        Dim TemperatureType() As String
        Dim TemperatureTypeWithVolt() As String
        Dim PressureType() As String
        Dim PercentageType() As String
        Dim MPaType() As String
        Dim FlowType() As String
        Dim SensorAction() As String
        Dim SensorType() As String
        Dim SensorOtherType() As String
        Dim Input() As String
        Dim InputAV() As String
        Dim InputRanage() As String
        Dim Output() As String
        Dim OutputAV() As String
        Dim OutputStopOutPut() As String
        Dim OutputAndAV() As String
        Dim PowerMode() As String
        Dim LanguageMode() As String
        Dim LoadMode() As String
        Dim CycleMode() As String
        Dim WeekList() As String
        Dim DayHourMin() As String
        Dim AdjustSpeedInterface() As String
        Dim EventMark() As String
        Dim GensState() As String
        Dim RemoteStartState() As String
        Dim EnableStr() As String
        Dim StartCondition() As String
        Dim DeadlineAction() As String
        Dim ClockType() As String
        Dim UnitDisplay() As String
        Dim AdjustSpeedTarget() As String
        Dim UloadIdleRunEnable() As String
        Dim TempUnit() As String
        Dim PressUnit() As String
        Dim StopBit() As String
        Dim ECUSourse() As String
        Dim SensorTypeAIN8() As String
        Dim SharkTypeAIN8() As String
        Dim TemperatureTypeAIN8() As String
        Dim PressureTypeAIN8() As String
        Dim PercentageTypeAIN8() As String
    End Structure

    ''' <summary>
    ''' This is the single module-wide instance. A field that was never assigned raises
    ''' NullReferenceException when it is first indexed.
    ''' </summary>
    Public StrList As _ItemList


    ''' <summary>
    ''' Members take consecutive values from 0 in declaration order, and blank lines do not change
    ''' the numbering. The last member, 总数, is 74, which equals the number of members before it.
    ''' Inserting a member mid-list shifts every later value.
    ''' </summary>
    Public Enum info_Text
        通讯失败 = 0
        读取数据失败
        写入数据失败
        文件类型错误
        打开文件时出错
        提示
        警告
        错误

        读取配置完成
        模块配置写入完成
        未连接
        已连接
        清除历史记录提示
        字符不存在_请选用其它字符
        误差太大_不能写入
        警告报警
        停机报警
        跳闸报警
        关于
        同样的设置已经存在输入口
        确认将配置写入模块_非专业人员请勿操作
        清除历史记录失败
        清除历史记录成功

        读取配置数据错误
        初始化配置文件不存在_请与厂家联系
        修改
        的默认配置后再重新起动
        初始化错误
        保存

        文件保存成功
        文件不存在
        缺少字库文件_请与厂家联系
        保存历史记录成功
        没有要保存的内容

        新建

        密码输入不一致
        密码错误或无权操作
        跳闸不停机
        字库不正确_请与厂家联系
        确定要取消
        读历史记录成功
        读历史记录失败
        开停机事件
        停机报警事件
        跳闸停机报警
        网络检测失败
        跳闸不停机报警

        输入显示内容
        输入站点信息
        退出
        输入传感器名称
        是否打开此应用程序
        打印完毕
        打印发生错误
        用户自定标签中存在以下新的字符_您可以通过USB连接后写入_或者您选择其它字符代替
        输入维护报警显示字符串
        输出口备注显示字符串

        请选择正确的控制器型号
        仅当端口通过USB连接时可用
        该控制器软件尚未上传_请通知厂商
        您的版本号有误_请通知厂商
        当前版本
        最新版本
        您确定要更新吗
        公共故障怠速报警
        公共散热停机报警

        当前模块与连接模块的型号不符
        故障怠速报警
        散热停机报警
        文件错误请与厂家联系
        该型号控制器的测试软件尚未上传
        网络连接超时

        输入维护标签
        通讯已连接是否读取配置
        总数
    End Enum

End Module
