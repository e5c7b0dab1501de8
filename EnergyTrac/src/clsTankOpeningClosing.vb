''' <summary>
''' The tank opening and closing readings of the LP checks; the LP check list names the meter
''' interface types through it.
''' </summary>
Public Class clsTankOpeningClosing
    ''' <summary>
    ''' 2 is the LCR register, which prints the check list itself through
    ''' clsMeterInterface.ProcessMeterPrint.
    ''' </summary>
    Public Enum MeterTypes
        VeederRoot = 2
    End Enum
End Class
