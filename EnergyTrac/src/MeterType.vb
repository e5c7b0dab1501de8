''' <summary>
''' The meter interface type (objConfiguration.MeterType) whose meter prints the tickets itself:
''' 2, the LCR register, which takes the printout through clsMeterInterface.ProcessMeterPrint.
''' </summary>
Public Enum MeterType
    Hobbs = 2
End Enum
