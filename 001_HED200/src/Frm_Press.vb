''' <summary>
''' The oil pressure sensor page: the sensor page with SensorIndex 3, whose entries follow those of
''' the coolant sensor in block 1300.
''' </summary>
Public Class Frm_Press
    Inherits Frm_Sensor_6_10
End Class
