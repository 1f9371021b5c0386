Imports System.Reflection

Public Class StartTests
    ''' <summary>
    ''' The program's own start: My.Application makes FrmMain the main form, and its Load fills the
    ''' tree of the saved model (FPC915 when none is saved).
    ''' </summary>
    <Fact>
    Public Sub StartOpensFrmMainWithTheDefaultModelsTree()
        ' 保存过的设置不算: 从头启动
        NorleNix.My.MySettings.Default.Reset()
        Dim app As New NorleNix.My.MyApplication
        Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic
        GetType(NorleNix.My.MyApplication).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim main As FrmMain = GetType(NorleNix.My.MyApplication).GetProperty("MainForm", flags).GetValue(app)
        main.Show()
        Assert.Equal("FPC915", ContrConfig.Name)
        Assert.Equal(3, main.TreeView1.Nodes.Count)
        Assert.Equal("Frm_GensState", CType(main.TreeView1.Nodes(1).Tag, NodeTagInfo).frmName)
        Assert.True(main.TreeView1.Nodes(0).Nodes.Count > 0)
        main.TmrMain.Stop()
        main.Hide()
    End Sub
End Class
