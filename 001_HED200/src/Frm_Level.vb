''' <summary>
''' The coolant temperature sensor page: the sensor page with SensorIndex 2, whose entries follow
''' those of programmable sensors 1 and 2 in block 1300.
''' </summary>
Public Class Frm_Level
    Inherits Frm_Sensor_6_10
End Class
