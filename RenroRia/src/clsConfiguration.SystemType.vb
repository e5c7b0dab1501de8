''' <summary>
''' The kinds of system the setting system_type names; the setup screen offers LT and TS.
''' </summary>
Public Enum eSytemType
    LT
    TS
End Enum

Partial Public Class clsConfiguration
    ' Setting dm_eDocs, read with the other document-management settings.
    Private strDmeDocs As String
End Class
