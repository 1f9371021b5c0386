''' <summary>
''' Partial with the designer file; InitializeComponent there sets every control's range and
''' default. The values are entries 0-9 of group 5 (市电设置).
''' </summary>
Public Class Frm_Mains_Option
    Dim ReadFailed As Boolean    'the last ReadValue stopped partway: WriteValue stores nothing

    ''' <summary>
    ''' Each toggle of Enabled, on or off, moves the values one way; the shared ReadWriteFlag picks
    ''' the direction: true loads group 5 into the controls, false stores the controls back into it.
    ''' </summary>
    Private Sub Frm_Mains_Option_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If ReadWriteFlag Then
            ReadValue()
        Else
            WriteValue()
        End If
    End Sub

    Private Sub Frm_Mains_Option_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing stores whatever the controls show, so edits made since the last toggle are kept
        ' unless the last read failed.
        WriteValue()
    End Sub

    Private Sub Frm_Mains_Option_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The items must be in place before ReadValue, because setting SelectedIndex past the item
        ' count throws, which would mark the read as failed.
        ComboBox1.Items.AddRange(ContrConfig.RXml.GetParaArr("市电供电系统"))
        ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            ' Cleared first, so a read that completes makes writing possible again after an
            ' earlier failure.
            ReadFailed = False
            With ContrConfig.RWConfigList(BigConfig.市电设置)
                ' The stored number is the item index itself: a stored 2 selects the third entry.
                ComboBox1.SelectedIndex = .ConfigList(0).IndataValue
                EditConfig_1.CValue = .ConfigList(1).IndataValue
                EditConfig_2.CValue = .ConfigList(2).IndataValue
                EditConfig_3.CValue = .ConfigList(3).IndataValue
                EditConfig_4.CValue = .ConfigList(4).IndataValue
                ' Any nonzero value reads as checked, and WriteValue stores it back as 1, so a
                ' stored 5 returns as 1.
                CheckBox2.Checked = .ConfigList(5).IndataValue <> 0
                CheckBox3.Checked = .ConfigList(6).IndataValue <> 0
                ' If this changes the box, CheckedChanged sets Panel3.Enabled to match the loaded
                ' value.
                CheckBox1.Checked = .ConfigList(7).IndataValue <> 0
                EditConfig_5.CValue = .ConfigList(8).IndataValue
                EditConfig_6.CValue = .ConfigList(9).IndataValue
            End With
        Catch ex As Exception
            ReadFailed = True
            ReadWriteFlag = False    'the read ends here: the box disabling the page must not read again
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub WriteValue()
        If ReadFailed Then Exit Sub
        Try
            With ContrConfig.RWConfigList(BigConfig.市电设置)
                .ConfigList(0).IndataValue = ComboBox1.SelectedIndex
                .ConfigList(1).IndataValue = EditConfig_1.CValue
                .ConfigList(2).IndataValue = EditConfig_2.CValue
                .ConfigList(3).IndataValue = EditConfig_3.CValue
                .ConfigList(4).IndataValue = EditConfig_4.CValue
                ' The 1/0 here mirrors the nonzero test in ReadValue for entries 5 to 7.
                .ConfigList(5).IndataValue = IIf(CheckBox2.Checked, 1, 0)
                .ConfigList(6).IndataValue = IIf(CheckBox3.Checked, 1, 0)
                .ConfigList(7).IndataValue = IIf(CheckBox1.Checked, 1, 0)
                .ConfigList(8).IndataValue = EditConfig_5.CValue
                .ConfigList(9).IndataValue = EditConfig_6.CValue
            End With
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' 电压互感器: primary and secondary voltages only with the transformer on.
        Panel3.Enabled = CheckBox1.Checked
    End Sub
End Class
