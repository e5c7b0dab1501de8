''' <summary>
''' The meter interface types of the system setting mtr_if_typ (objConfiguration.MeterType):
''' 0=None 1=SmartLink 2=LCR 3=eCount 4=8000.
''' </summary>
Public Enum MeterTypes
    None = 0
    SmartLink = 1
    LCR = 2
    Ecount = 3
    M8000 = 4
End Enum
