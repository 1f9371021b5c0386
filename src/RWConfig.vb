''' <summary>
''' One configuration entry: one register of its group.
''' </summary>
Public Class ConfigItem
    Public Name As String
    ''' <summary>
    ''' The configuration being edited, saved to file and written to the controller.
    ''' </summary>
    Public IndataValue As UShort
    ''' <summary>
    ''' The value last read from the connected controller.
    ''' </summary>
    Public ModValue As UShort
    Public InitValue As UShort
End Class

''' <summary>
''' One configuration group: Count registers from Addr, one entry each. The definition (Addr, RW,
''' Count, the Config_ enum that names the entries, and E elements with Name and Init) comes from
''' the Group element of the model's data files.
''' </summary>
Public Class RWConfig
    Public Name As String
    Public Addr As UShort
    Public IfRWValue As Boolean
    Public ConfigList As New List(Of ConfigItem)

    Public Sub New(ByVal con As Controller, ByVal groupName As String)
        Name = groupName
        Dim g As System.Xml.XmlElement = con.RXml.GetGroup(groupName)
        Addr = Val(g.GetAttribute("Addr"))
        IfRWValue = g.GetAttribute("RW") <> "0"
        ' 未命名的参数取枚举名, 否则取组名加序号
        Dim names As Type = Nothing
        If g.HasAttribute("Enum") Then names = GetType(Mod_ComProtocol).GetNestedType(g.GetAttribute("Enum"))
        Dim i As Integer
        For i = 0 To Val(g.GetAttribute("Count")) - 1
            Dim cf As New ConfigItem
            If names IsNot Nothing AndAlso [Enum].IsDefined(names, i) Then
                cf.Name = [Enum].GetName(names, i)
            Else
                cf.Name = Name & i
            End If
            ConfigList.Add(cf)
        Next
        ' R: N entries from I named Name1..NameN (custom texts)
        For Each r As System.Xml.XmlElement In g.SelectNodes("R")
            For i = 1 To Val(r.GetAttribute("N"))
                ConfigList(Val(r.GetAttribute("I")) + i - 1).Name = r.GetAttribute("Name") & i
            Next
        Next
        For Each e As System.Xml.XmlElement In g.SelectNodes("E")
            With ConfigList(Val(e.GetAttribute("I")))
                If e.HasAttribute("Name") Then .Name = e.GetAttribute("Name")
                .InitValue = Val(e.GetAttribute("Init"))
            End With
        Next
        InitValue()
    End Sub

    ''' <summary>
    ''' Reads the group's registers into IndataValue.
    ''' </summary>
    Public Function ReadConfig() As Boolean
        If Not Common.ReadWriteData(Define.SysSetting.ModAddr, 3, Addr, ConfigList.Count) Then Return False
        For i As Integer = 0 To ConfigList.Count - 1
            ConfigList(i).IndataValue = Define.InData(i)
        Next
        Return True
    End Function

    ''' <summary>
    ''' Reads the group's registers into ModValue.
    ''' </summary>
    Public Function ReadModValue() As Boolean
        If Not Common.ReadWriteData(Define.SysSetting.ModAddr, 3, Addr, ConfigList.Count) Then Return False
        For i As Integer = 0 To ConfigList.Count - 1
            ConfigList(i).ModValue = Define.InData(i)
        Next
        Return True
    End Function

    ''' <summary>
    ''' Writes every IndataValue with function 6 (the value goes in the count field), moving the
    ''' progress bar from barStart through barSpan. Stops with False on a failed write or when
    ''' CancelFlag is set.
    ''' </summary>
    Public Function WriteConfig(ByVal barStart As Integer, ByVal barSpan As Integer) As Boolean
        For i As Integer = 0 To ConfigList.Count - 1
            If Define.CancelFlag Then Return False
            If Not Common.ReadWriteData(Define.SysSetting.ModAddr, 6, Addr + i, ConfigList(i).IndataValue) Then Return False
            Define.ProgressBar.Value = barStart + barSpan * (i + 1) \ ConfigList.Count
        Next
        Return True
    End Function

    Public Sub InitValue()
        For Each cf In ConfigList
            cf.IndataValue = cf.InitValue
        Next
    End Sub
End Class
