<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_GensState
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Btn_92 As System.Windows.Forms.Button
    Friend WithEvents Btn_101 As System.Windows.Forms.Button
    Friend WithEvents Btn_91 As System.Windows.Forms.Button
    Friend WithEvents Pic_Output8 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Output9 As System.Windows.Forms.PictureBox
    Friend WithEvents LblC_810 As System.Windows.Forms.Label
    Friend WithEvents LblC_89 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents LblC_1203 As System.Windows.Forms.Label
    Friend WithEvents LblV_1205 As System.Windows.Forms.Label
    Friend WithEvents LblV_1204 As System.Windows.Forms.Label
    Friend WithEvents LblV_1201 As System.Windows.Forms.Label
    Friend WithEvents LblC_1202 As System.Windows.Forms.Label
    Friend WithEvents LblC_1205 As System.Windows.Forms.Label
    Friend WithEvents LblC_1204 As System.Windows.Forms.Label
    Friend WithEvents LblC_1201 As System.Windows.Forms.Label
    Friend WithEvents LblV_1202 As System.Windows.Forms.Label
    Friend WithEvents LblV_1203 As System.Windows.Forms.Label
    Friend WithEvents LblC_419 As System.Windows.Forms.Label
    Friend WithEvents LblC_418 As System.Windows.Forms.Label
    Friend WithEvents LblC_417 As System.Windows.Forms.Label
    Friend WithEvents LblC_416 As System.Windows.Forms.Label
    Friend WithEvents LblC_415 As System.Windows.Forms.Label
    Friend WithEvents LblC_414 As System.Windows.Forms.Label
    Friend WithEvents LblC_413 As System.Windows.Forms.Label
    Friend WithEvents LblC_412 As System.Windows.Forms.Label
    Friend WithEvents Pic_Input18 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input17 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input16 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input15 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input14 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input13 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input12 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input19 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Output11 As System.Windows.Forms.PictureBox
    Friend WithEvents LblC_812 As System.Windows.Forms.Label
    Friend WithEvents LblC_811 As System.Windows.Forms.Label
    Friend WithEvents Pic_Output12 As System.Windows.Forms.PictureBox
    Friend WithEvents LblV_25 As System.Windows.Forms.Label
    Friend WithEvents LblC_25 As System.Windows.Forms.Label
    Friend WithEvents LblV_26 As System.Windows.Forms.Label
    Friend WithEvents LblC_26 As System.Windows.Forms.Label
    Friend WithEvents LblV_27 As System.Windows.Forms.Label
    Friend WithEvents LblC_27 As System.Windows.Forms.Label
    Friend WithEvents LblC_23 As System.Windows.Forms.Label
    Friend WithEvents LblV_23 As System.Windows.Forms.Label
    Friend WithEvents LblC_28 As System.Windows.Forms.Label
    Friend WithEvents LblV_28 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents LblC_102 As System.Windows.Forms.Label
    Friend WithEvents LblC_101 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Pic_state1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_state2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_state3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_state4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_state5 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_state6 As System.Windows.Forms.PictureBox
    Friend WithEvents LblC_96 As System.Windows.Forms.Label
    Friend WithEvents LblC_95 As System.Windows.Forms.Label
    Friend WithEvents LblC_94 As System.Windows.Forms.Label
    Friend WithEvents LblC_91 As System.Windows.Forms.Label
    Friend WithEvents LblC_93 As System.Windows.Forms.Label
    Friend WithEvents LblC_92 As System.Windows.Forms.Label
    Friend WithEvents LblV_61 As System.Windows.Forms.Label
    Friend WithEvents LblC_1102 As System.Windows.Forms.Label
    Friend WithEvents LblC_1101 As System.Windows.Forms.Label
    Friend WithEvents LblV_1102 As System.Windows.Forms.Label
    Friend WithEvents LblV_1101 As System.Windows.Forms.Label
    Friend WithEvents LblC_72 As System.Windows.Forms.Label
    Friend WithEvents LblC_71 As System.Windows.Forms.Label
    Friend WithEvents LblV_72 As System.Windows.Forms.Label
    Friend WithEvents LblV_71 As System.Windows.Forms.Label
    Friend WithEvents LblC_52 As System.Windows.Forms.Label
    Friend WithEvents LblC_51 As System.Windows.Forms.Label
    Friend WithEvents LblV_52 As System.Windows.Forms.Label
    Friend WithEvents LblV_51 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Pic_Output1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Output2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Output3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Output4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Output5 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Output6 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Output7 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Output10 As System.Windows.Forms.PictureBox
    Friend WithEvents LblC_Oil As System.Windows.Forms.Label
    Friend WithEvents LblC_Start As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Pic_Input1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input3 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input5 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input6 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input7 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input8 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input9 As System.Windows.Forms.PictureBox
    Friend WithEvents Pic_Input10 As System.Windows.Forms.PictureBox
    Friend WithEvents LblC_411 As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents LblV_36 As System.Windows.Forms.Label
    Friend WithEvents LblV_35 As System.Windows.Forms.Label
    Friend WithEvents LblV_34 As System.Windows.Forms.Label
    Friend WithEvents LblV_32 As System.Windows.Forms.Label
    Friend WithEvents LblV_33 As System.Windows.Forms.Label
    Friend WithEvents LblV_37 As System.Windows.Forms.Label
    Friend WithEvents LblV_310 As System.Windows.Forms.Label
    Friend WithEvents LblV_31 As System.Windows.Forms.Label
    Friend WithEvents LblV_38 As System.Windows.Forms.Label
    Friend WithEvents LblV_39 As System.Windows.Forms.Label
    Friend WithEvents LblC_38 As System.Windows.Forms.Label
    Friend WithEvents LblC_31 As System.Windows.Forms.Label
    Friend WithEvents LblC_33 As System.Windows.Forms.Label
    Friend WithEvents LblC_37 As System.Windows.Forms.Label
    Friend WithEvents LblC_310 As System.Windows.Forms.Label
    Friend WithEvents LblC_32 As System.Windows.Forms.Label
    Friend WithEvents LblC_39 As System.Windows.Forms.Label
    Friend WithEvents LblC_34 As System.Windows.Forms.Label
    Friend WithEvents LblC_36 As System.Windows.Forms.Label
    Friend WithEvents LblC_35 As System.Windows.Forms.Label
    Friend WithEvents LblC_21 As System.Windows.Forms.Label
    Friend WithEvents LblV_21 As System.Windows.Forms.Label
    Friend WithEvents LblC_210 As System.Windows.Forms.Label
    Friend WithEvents LblV_210 As System.Windows.Forms.Label
    Friend WithEvents LblC_22 As System.Windows.Forms.Label
    Friend WithEvents LblV_24 As System.Windows.Forms.Label
    Friend WithEvents LblV_22 As System.Windows.Forms.Label
    Friend WithEvents LblC_15 As System.Windows.Forms.Label
    Friend WithEvents LblV_14 As System.Windows.Forms.Label
    Friend WithEvents LblV_13 As System.Windows.Forms.Label
    Friend WithEvents LblV_11 As System.Windows.Forms.Label
    Friend WithEvents LblC_12 As System.Windows.Forms.Label
    Friend WithEvents LblC_14 As System.Windows.Forms.Label
    Friend WithEvents LblC_13 As System.Windows.Forms.Label
    Friend WithEvents LblC_11 As System.Windows.Forms.Label
    Friend WithEvents LblV_12 As System.Windows.Forms.Label
    Friend WithEvents LblV_15 As System.Windows.Forms.Label
End Class
