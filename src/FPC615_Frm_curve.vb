''' <summary>
''' Frm_curve for FPC615_Frm_Sensor_OilTemp, whose entries are sensor 2's block of group 9.
''' </summary>
Public Class FPC615_Frm_curve
    Inherits Frm_curve
    Protected Overrides Sub InitEntries()
        FirstX = Mod_ComProtocol.Config_Sensor.传感器2曲线X1
    End Sub
End Class
