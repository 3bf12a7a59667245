Imports System.Threading
Imports System.IO.Ports
Imports System.Math
Imports ClassSerialCommInterface
Imports ClassChipInterface

Partial Friend Class FormCDMA1X_FTM18
    Inherits Form

#Region " *Form Fields2* "

    '// RTC Get Alarm Status

    '// RTC Disable Alarm

    '// RTC Set/Get Adjust Time

    '// GPIO Change/Set switch state

    '// Battery Charger Configure wall pulse charger

    '// Battery Charger Configure wall pulse Vbatt detect

    '// Battery Charger Configure wall charger transistor limits

    '// Battery Charger Configure trickle charger

    '// Battery Charger Configure coin cell charger

    '// Battery Charger Configure BATT_ALARM
    '// Battery Charger Configure USB transistor limits
    '// Battery Charger Configure PWR_CONTROL_LIMIT


    '// Battery Charger Configure Amux Monitor

#End Region

End Class
