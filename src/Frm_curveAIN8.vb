''' <summary>
''' Frm_curve for Frm_SensorAIN8: channel frmInfo 1-8, entries of group 17.
''' </summary>
Public Class Frm_curveAIN8
    Inherits Frm_curve
    Protected Overrides Sub InitEntries()
        Group = BigConfig.AIN8设置
        FirstX = [Enum].Parse(GetType(Mod_ComProtocol.Config_SensorAIN8), "传感器" & Val(CType(fr.Tag, NodeTagInfo).frmInfo) & "曲线X1")
    End Sub
End Class
