''' <summary>
''' Reads the data file of a model and language, Data\&lt;XmlName&gt;.xml beside the program, and the
''' shared files it names with Include elements (the language's lists, menus, alarms and page
''' texts; the model's tree and alarm kinds; the groups). Every lookup searches the file, then the
''' included files in order.
''' </summary>
Public Class ReadXml
    Private _XmlName As String
    Dim Roots As New List(Of System.Xml.XmlElement)
    ''' <summary>
    ''' Lang attribute of the model file: the attribute that holds a tree node's text (C or E).
    ''' </summary>
    Dim Lang As String

    Public Property XmlName() As String
        Get
            Return _XmlName
        End Get
        Set(ByVal value As String)
            _XmlName = value
            Roots.Clear()
            Roots.Add(Load(value & ".xml"))
            Lang = Roots(0).GetAttribute("Lang")
            For Each inc As System.Xml.XmlNode In Roots(0).SelectNodes("Include")
                Roots.Add(Load(inc.InnerText))
            Next
        End Set
    End Property

    Private Function Load(ByVal FileName As String) As System.Xml.XmlElement
        Dim doc As New System.Xml.XmlDocument
        doc.Load(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(ReadXml).Assembly.Location), "Data", FileName))
        Return doc.DocumentElement
    End Function

    Private Function Find(ByVal xpath As String) As System.Xml.XmlElement
        For Each r In Roots
            Dim n As System.Xml.XmlElement = r.SelectSingleNode(xpath)
            If n IsNot Nothing Then Return n
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Texts of the List element with this name; empty when there is none.
    ''' </summary>
    Public Function GetParaArr(ByVal name As String) As String()
        Dim arr As New List(Of String)
        Dim n As System.Xml.XmlElement = Find("List[@Name='" & name & "']")
        If n IsNot Nothing Then
            For Each i As System.Xml.XmlNode In n.SelectNodes("I")
                arr.Add(i.InnerText)
            Next
        End If
        Return arr.ToArray
    End Function

    ''' <summary>
    ''' Count alarms in index order. Unnamed ones take Default with the index; the kinds come
    ''' from the T ranges (From, To, Type) of the element name &amp; "Type".
    ''' </summary>
    Public Function GetAlarms(ByVal name As String) As List(Of Alarm)
        Dim list As New List(Of Alarm)
        Dim n As System.Xml.XmlElement = Find(name)
        If n Is Nothing Then Return list
        Dim i As Integer
        For i = 0 To Val(n.GetAttribute("Count")) - 1
            Dim a As New Alarm
            a.AlarmName = String.Format(n.GetAttribute("Default"), i)
            list.Add(a)
        Next
        For Each a As System.Xml.XmlElement In n.SelectNodes("A")
            list(Val(a.GetAttribute("I"))).AlarmName = a.InnerText
        Next
        n = Find(name & "Type")
        If n IsNot Nothing Then
            For Each t As System.Xml.XmlElement In n.SelectNodes("T")
                For i = Val(t.GetAttribute("From")) To Val(t.GetAttribute("To"))
                    list(i).AlarmType = Val(t.GetAttribute("Type"))
                Next
            Next
        End If
        Return list
    End Function

    ''' <summary>
    ''' Control name -> text of a page (Form element); empty when the file has none for it.
    ''' </summary>
    Public Function GetDictionary(ByVal formName As String) As Dictionary(Of String, String)
        Dim dic As New Dictionary(Of String, String)
        Dim n As System.Xml.XmlElement = Find("Form[@Name='" & formName & "']")
        If n IsNot Nothing Then
            For Each i As System.Xml.XmlElement In n.SelectNodes("I")
                dic(i.GetAttribute("Name")) = i.InnerText
            Next
        End If
        Return dic
    End Function

    ''' <summary>
    ''' Sets the texts of the main window's menu, toolbar, status bar and controls by item name (Menu
    ''' element). An item with a List attribute is a combo box that gets that list's texts.
    ''' </summary>
    Public Sub InitMenu(ByVal MenuS As MenuStrip, ByVal ToolS As ToolStrip)
        Dim n As System.Xml.XmlElement = Find("Menu")
        If n Is Nothing Then Exit Sub
        Dim frm As Form = MenuS.FindForm
        For Each i As System.Xml.XmlElement In n.SelectNodes("I")
            Dim key As String = i.GetAttribute("Name")
            Dim found As New List(Of ToolStripItem)
            For Each c As Control In frm.Controls
                If TypeOf c Is ToolStrip Then FindItems(CType(c, ToolStrip).Items, key, found)
            Next
            ' 只找主窗体自己的控件, 不进页面
            For Each c As Control In frm.Controls.Find(key, False)
                c.Text = i.InnerText
            Next
            For Each t In found
                If i.HasAttribute("List") Then
                    ' 已有的项只改文字, 以免清空时改变选中的停止位
                    Dim cb As ToolStripComboBox = t
                    Dim arr() As String = GetParaArr(i.GetAttribute("List"))
                    If cb.Items.Count = 0 Then
                        cb.Items.AddRange(arr)
                    Else
                        For k As Integer = 0 To arr.Length - 1
                            cb.Items(k) = arr(k)
                        Next
                    End If
                Else
                    t.Text = i.InnerText
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Items of this name among the items and their drop-down items.
    ''' </summary>
    Private Sub FindItems(ByVal items As ToolStripItemCollection, ByVal key As String, ByVal found As List(Of ToolStripItem))
        For Each t As ToolStripItem In items
            If t.Name = key Then found.Add(t)
            If TypeOf t Is ToolStripDropDownItem Then FindItems(CType(t, ToolStripDropDownItem).DropDownItems, key, found)
        Next
    End Sub

    ''' <summary>
    ''' Fills the page tree from the Tree element: N elements with the text in the language's
    ''' attribute, Form (the page's class) and Info.
    ''' </summary>
    Public Sub InitTreeView(ByVal TV As TreeView)
        TV.Nodes.Clear()
        Dim n As System.Xml.XmlElement = Find("Tree")
        If n IsNot Nothing Then AddNodes(TV.Nodes, n)
    End Sub

    Private Sub AddNodes(ByVal Nodes As TreeNodeCollection, ByVal x As System.Xml.XmlElement)
        For Each c As System.Xml.XmlElement In x.SelectNodes("N")
            Dim tag As Define.NodeTagInfo
            tag.configName = c.GetAttribute(Lang)
            tag.frmName = c.GetAttribute("Form")
            tag.frmInfo = c.GetAttribute("Info")
            Dim node As TreeNode = Nodes.Add(tag.configName)
            node.Tag = tag
            AddNodes(node.Nodes, c)
        Next
    End Sub

    ''' <summary>
    ''' The Group element of a configuration group (RWConfig.New).
    ''' </summary>
    Friend Function GetGroup(ByVal name As String) As System.Xml.XmlElement
        Return Find("Group[@Name='" & name & "']")
    End Function
End Class
