''' <summary>
''' Keeps a set of editor controls in step with two blocks of ContrConfig.RWConfigList: ten indexed
''' items of BigConfig.延时设置 and item 44 of BigConfig.发动机设置. ReadValue copies each stored IndataValue
''' into a control's CValue when the form loads, or when Enabled changes while ReadWriteFlag is
''' true. WriteValue copies the controls back when the form closes, or when Enabled changes while
''' the flag is false. Enabled changes move no data while FrmMain.newControl is true.
''' </summary>
Public Class FPC615_Frm_StateDelay
    Private Sub Frm_StateDelay_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Not (FrmMain.newControl) Then
            If ReadWriteFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_StateDelay_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyClass.FormClosed
        WriteValue()
    End Sub


    Private Sub Frm_StateDelay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyClass.Load
        ReadValue()
    End Sub

    Private Sub ReadValue()

        Try
            ' Control numbers differ from list indices: EditConfig_8 maps to item 1, EditConfig_9
            ' to item 8, and EditConfig_11 to _13 to items 10 to 12. WriteValue uses the same
            ' pairs, so a read followed by a write returns each value to its own slot.
            With ContrConfig.RWConfigList(BigConfig.延时设置)
                EditConfig_1.CValue = .ConfigList(0).IndataValue
                EditConfig_3.CValue = .ConfigList(3).IndataValue
                EditConfig_4.CValue = .ConfigList(4).IndataValue
                EditConfig_5.CValue = .ConfigList(5).IndataValue
                EditConfig_7.CValue = .ConfigList(7).IndataValue
                EditConfig_8.CValue = .ConfigList(1).IndataValue
                EditConfig_9.CValue = .ConfigList(8).IndataValue
                EditConfig_11.CValue = .ConfigList(10).IndataValue
                EditConfig_12.CValue = .ConfigList(11).IndataValue
                EditConfig_13.CValue = .ConfigList(12).IndataValue
            End With
            ' EditConfig_2 is the only control bound to the 发动机设置 block.
            EditConfig_2.CValue = ContrConfig.RWConfigList(BigConfig.发动机设置).ConfigList(44).IndataValue
        Catch ex As Exception
            ' If any step fails, for example an index past the end of a list, a critical message
            ' names this form, and controls already filled keep their new values.
            MsgBox(ex.Message + vbCr + "Error:" + Me.Name + ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' There is no Try here, unlike ReadValue, so an exception reaches the event handler that
    ''' called this method.
    ''' </summary>
    Private Sub WriteValue()
        With ContrConfig.RWConfigList(BigConfig.延时设置)
            .ConfigList(0).IndataValue = EditConfig_1.CValue
            .ConfigList(3).IndataValue = EditConfig_3.CValue
            .ConfigList(4).IndataValue = EditConfig_4.CValue
            .ConfigList(5).IndataValue = EditConfig_5.CValue
            .ConfigList(7).IndataValue = EditConfig_7.CValue
            .ConfigList(1).IndataValue = EditConfig_8.CValue
            .ConfigList(8).IndataValue = EditConfig_9.CValue
            .ConfigList(10).IndataValue = EditConfig_11.CValue
            .ConfigList(11).IndataValue = EditConfig_12.CValue
            .ConfigList(12).IndataValue = EditConfig_13.CValue
        End With
        ContrConfig.RWConfigList(BigConfig.发动机设置).ConfigList(44).IndataValue = EditConfig_2.CValue
    End Sub


End Class
