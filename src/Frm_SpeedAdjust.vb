''' <summary>
''' Edits one block of controller settings, ContrConfig.RWConfigList(BigConfig.调速设置), through two
''' combo boxes, seven EditConfig controls and a check box, each tied to a fixed item index.
''' ReadValue fills the controls on load, and on any Enabled change while ReadWriteFlag is True.
''' WriteValue stores them back on close or when the flag is False, unless the last read failed.
''' Timer1 shows the matching monitored items, and each numbered button sends one edited value
''' straight to its item's controller address.
''' </summary>
Public Class Frm_SpeedAdjust
    Dim ReadFailed As Boolean    'the last ReadValue stopped partway: WriteValue stores nothing
    ''' <summary>
    ''' Enabled changes both ways, and only the shared ReadWriteFlag decides whether the controls
    ''' are refreshed or saved.
    ''' </summary>
    Private Sub Frm_SpeedAdjust_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.EnabledChanged
        If (ReadWriteFlag = True) Then
            Call ReadValue()
        Else
            Call WriteValue()
        End If
    End Sub

    ''' <summary>
    ''' Values are saved before ReadGOVModconfig is cleared, so the flag is still True during the
    ''' last write-back.
    ''' </summary>
    Private Sub Frm_SpeedAdjust_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Call WriteValue()
        ReadGOVModconfig = False
    End Sub

    ''' <summary>
    ''' The lists are filled first because ReadValue sets SelectedIndex, which throws if the index
    ''' is past the last item; the timer starts only after the first read.
    ''' </summary>
    Private Sub Frm_SpeedAdjust_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.Items.AddRange(ParaSet.StrList.AdjustSpeedInterface)
        ComboBox2.Items.AddRange(ParaSet.StrList.AdjustSpeedTarget)
        Call ReadValue()
        ReadGOVModconfig = True
        Timer1.Enabled = True
    End Sub

    Private Sub ReadValue()
        Try
            ' Cleared first so one good read lets WriteValue store again.
            ReadFailed = False
            ' The item indices here are shared with WriteValue, Timer1_Tick and the buttons, so a
            ' change to one mapping must be made in all four places.
            ComboBox1.SelectedIndex = ContrConfig.RWConfigList(BigConfig.调速设置).ConfigList(3).IndataValue
            ComboBox2.SelectedIndex = ContrConfig.RWConfigList(BigConfig.调速设置).ConfigList(5).IndataValue
            EditConfig_3.CValue = ContrConfig.RWConfigList(BigConfig.调速设置).ConfigList(25).IndataValue
            EditConfig_4.CValue = ContrConfig.RWConfigList(BigConfig.调速设置).ConfigList(23).IndataValue
            EditConfig_5.CValue = ContrConfig.RWConfigList(BigConfig.调速设置).ConfigList(24).IndataValue
            EditConfig_6.CValue = ContrConfig.RWConfigList(BigConfig.调速设置).ConfigList(22).IndataValue
            EditConfig_14.CValue = ContrConfig.RWConfigList(BigConfig.调速设置).ConfigList(20).IndataValue
            EditConfig_15.CValue = ContrConfig.RWConfigList(BigConfig.调速设置).ConfigList(21).IndataValue
            EditConfig_16.CValue = ContrConfig.RWConfigList(BigConfig.调速设置).ConfigList(19).IndataValue
            ' Only a stored 1 checks the box; any other value leaves it clear, and a later
            ' WriteValue then stores 0.
            CheckBox4.Checked = ContrConfig.RWConfigList(BigConfig.调速设置).ConfigList(2).IndataValue = 1

        Catch ex As Exception
            ' Controls before the failing line hold new values and the rest hold old ones, so
            ' saving them would mix the two.
            ReadFailed = True
            ReadWriteFlag = False    'the read ends here: the box disabling the page must not read again
            MsgBox(ex.Message + Chr(13) + "Error:" + Me.Name + ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub WriteValue()
        If ReadFailed Then Exit Sub
        Try
            ContrConfig.RWConfigList(BigConfig.调速设置).ConfigList(3).IndataValue = ComboBox1.SelectedIndex
            ContrConfig.RWConfigList(BigConfig.调速设置).ConfigList(5).IndataValue = ComboBox2.SelectedIndex
            ContrConfig.RWConfigList(BigConfig.调速设置).ConfigList(25).IndataValue = EditConfig_3.CValue
            ContrConfig.RWConfigList(BigConfig.调速设置).ConfigList(23).IndataValue = EditConfig_4.CValue
            ContrConfig.RWConfigList(BigConfig.调速设置).ConfigList(24).IndataValue = EditConfig_5.CValue
            ContrConfig.RWConfigList(BigConfig.调速设置).ConfigList(22).IndataValue = EditConfig_6.CValue
            ContrConfig.RWConfigList(BigConfig.调速设置).ConfigList(20).IndataValue = EditConfig_14.CValue
            ContrConfig.RWConfigList(BigConfig.调速设置).ConfigList(21).IndataValue = EditConfig_15.CValue
            ContrConfig.RWConfigList(BigConfig.调速设置).ConfigList(19).IndataValue = EditConfig_16.CValue
            ' Stores 1 or 0, the encoding ReadValue tests for.
            ContrConfig.RWConfigList(BigConfig.调速设置).ConfigList(2).IndataValue = IIf(CheckBox4.Checked, 1, 0)

        Catch ex As Exception
            ' Items written before the failing line keep their new values.
            MsgBox(ex.Message + Chr(13) + "Error:" + Me.Name + ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Scaling per item: raw 1234 at item 25 shows "12.34", raw 250 at item 24 shows "2.50s", raw
    ''' 875 at item 22 shows "87.5%"; items 20 and 21 show unscaled.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If (ComData_Err Or Com_Err) Then           '通讯失败
            Lbl_3.Text = "- - -"
            Lbl_4.Text = "- - -"
            Lbl_5.Text = "- - -"
            Lbl_6.Text = "- - -"

            Lbl_14.Text = "- - -"
            Lbl_15.Text = "- - -"
            Lbl_16.Text = "- - -"

            Exit Sub
        End If

        ' Reads ContrMonitor, not ContrConfig, so labels can differ from unsaved values in the
        ' edit controls.
        Dim Cfg As RWConfig = ContrMonitor.RWConfigList(BigConfig.调速设置) '模拟量数据

        Lbl_3.Text = Format(Cfg.ConfigList(25).ModValue / 100, "0.00")
        Lbl_4.Text = Cfg.ConfigList(23).ModValue & "%"
        Lbl_5.Text = Format(Cfg.ConfigList(24).ModValue / 100, "0.00") & "s"
        Lbl_6.Text = Format(Cfg.ConfigList(22).ModValue / 10, "0.0") & "%"

        Lbl_14.Text = Cfg.ConfigList(20).ModValue
        Lbl_15.Text = Cfg.ConfigList(21).ModValue
        Lbl_16.Text = Format(Cfg.ConfigList(19).ModValue / 10, "0.0") & "%"

        Cfg = Nothing
    End Sub

    ''' <summary>
    ''' A one-element buffer gets the word before WriteJZData is set to the block's Addr plus item
    ''' 25, the item EditConfig_3 is read from; ContrConfig itself is left unchanged.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        JZDataBuf = New UInt16(0) {}
        JZDataBuf(0) = EditConfig_3.CValue
        ComCmd.WriteJZData = ContrConfig.RWConfigList(BigConfig.调速设置).Addr + 25
    End Sub

    ''' <summary>
    ''' Same single-word write, EditConfig_4 to item 23.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        JZDataBuf = New UInt16(0) {}
        JZDataBuf(0) = EditConfig_4.CValue
        ComCmd.WriteJZData = ContrConfig.RWConfigList(BigConfig.调速设置).Addr + 23
    End Sub

    ''' <summary>
    ''' Same single-word write, EditConfig_5 to item 24.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        JZDataBuf = New UInt16(0) {}
        JZDataBuf(0) = EditConfig_5.CValue
        ComCmd.WriteJZData = ContrConfig.RWConfigList(BigConfig.调速设置).Addr + 24
    End Sub

    ''' <summary>
    ''' Same single-word write, EditConfig_6 to item 22.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        JZDataBuf = New UInt16(0) {}
        JZDataBuf(0) = EditConfig_6.CValue
        ComCmd.WriteJZData = ContrConfig.RWConfigList(BigConfig.调速设置).Addr + 22
    End Sub

    ''' <summary>
    ''' Same single-word write, EditConfig_14 to item 20.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        JZDataBuf = New UInt16(0) {}
        JZDataBuf(0) = EditConfig_14.CValue
        ComCmd.WriteJZData = ContrConfig.RWConfigList(BigConfig.调速设置).Addr + 20
    End Sub

    ''' <summary>
    ''' Same single-word write, EditConfig_15 to item 21.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        JZDataBuf = New UInt16(0) {}
        JZDataBuf(0) = EditConfig_15.CValue
        ComCmd.WriteJZData = ContrConfig.RWConfigList(BigConfig.调速设置).Addr + 21
    End Sub

    ''' <summary>
    ''' Same single-word write, EditConfig_16 to item 19.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        JZDataBuf = New UInt16(0) {}
        JZDataBuf(0) = EditConfig_16.CValue
        ComCmd.WriteJZData = ContrConfig.RWConfigList(BigConfig.调速设置).Addr + 19
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged

    End Sub
End Class
