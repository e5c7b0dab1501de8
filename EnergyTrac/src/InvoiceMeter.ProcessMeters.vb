' Runs the delivery workflow for whichever meter type Startup.objConfiguration.MeterType selects,
' with each type's own sequence of setup and delivery-data calls.
Imports System.Data.SqlClient
Imports System.IO.Ports


Partial Public Class InvoiceMeter
    Inherits _Base

#Region " Windows Form Designer generated code "

#End Region

#Region "Process Meters"

    Public Sub ProcessMeters(ByVal comPort As Object)
        Try
            ' Ecount steps run in order on the passed port: initial values, then the preset, then
            ' the delivery read.
            If Startup.objConfiguration.MeterType = MeterTypes.Ecount Then
                setEcountInitialValues(comPort)
                SetpresetEcount(comPort)
                GetEcountDeliveryData(comPort)
            End If

            If Startup.objConfiguration.MeterType = MeterTypes.LCR Then
                GetDeliveryDataLcr()
            End If
            If Startup.objConfiguration.MeterType = MeterTypes.SmartLink Then
                SetIntialValuesSmartLink()
                ' SmartLink reads through the form's MSComm1 port, not the comPort argument.
                GetDeliveryDataSmartLink(MSComm1)
            End If
            If Startup.objConfiguration.MeterType = MeterTypes.M8000 Then
                cls8000.setIntialValues(comPort, Me)
                cls8000.GetDeliveryData(comPort, Me)
            End If
        Catch ex As Exception
            ' Exceptions from any branch are logged and swallowed, so the caller gets no sign of
            ' failure.
            WriteLog("Error Message:" + ex.Message + "Error Description :" + ex.StackTrace _
                     + " Line No: " + FindLineNumber(ex))
        End Try


    End Sub


#End Region

End Class
