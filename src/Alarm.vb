''' <summary>
''' One alarm of the controller: alarm i is bit i Mod 16 of monitoring word i \ 16 (Controller.SetAlarmBit).
''' AlarmType is the kind the monitor pages sort it into.
''' </summary>
Public Class Alarm
    Public AlarmName As String
    Public AlarmType As Byte
    Public State As Boolean
End Class
