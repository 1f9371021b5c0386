''' <summary>
''' Mirrors bits 0 to 9 of entry 44 in the 发动机设置 configuration group as ten check boxes. Load builds
''' the check-box array, then reads. When Enabled changes and FrmMain.newControl is False,
''' ReadWriteFlag selects reading or writing; closing writes. Errors show in a message box.
''' </summary>
Public Class Frm_ECUDisPlay
    Dim sucessIndex As Byte

    Private Sub Frm_ECUDisPlay_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If FrmMain.newControl = False Then
            If (ReadWriteFlag = True) Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_ECUDisPlay_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        WriteValue()
    End Sub

    Dim checkBoxs1() As CheckBox

    Private Sub Frm_ECUDisPlay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Array position is the bit number, so CheckBox1 is bit 0 and CheckBox10 is bit 9;
        ' ReadValue and WriteValue need this set first.
        checkBoxs1 = {CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5, CheckBox6, CheckBox7, CheckBox8, CheckBox9, CheckBox10}
        ReadValue()
    End Sub

    Private Sub ReadValue()
        Dim sourceValue1 As UShort
        Dim ii As UShort

        Try
            With ContrConfig.RWConfigList(BigConfig.发动机设置)
                sourceValue1 = .ConfigList(44).IndataValue

                For ii = 0 To checkBoxs1.Length - 1
                    ' Example: a stored 5 (binary 101) checks only CheckBox1 and CheckBox3.
                    checkBoxs1(ii).Checked = ((sourceValue1 >> ii) And &H1) = 1
                Next
            End With

        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub WriteValue()
        Dim _value1 As UShort
        Dim ii As UShort

        Try
            With ContrConfig.RWConfigList(BigConfig.发动机设置)
                ' Starting from zero means any bits above bit 9 are dropped on write.
                _value1 = 0
                For ii = 0 To checkBoxs1.Length - 1
                    If True = checkBoxs1(ii).Checked Then
                        ' Adding 2^ii sets bit ii; CheckBox1 and CheckBox3 checked give 1 + 4 = 5.
                        _value1 = _value1 + Math.Pow(2, ii)
                    End If
                Next

                .ConfigList(44).IndataValue = _value1
            End With
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".WriteValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
