''' <summary>
''' Holds program-wide shared state: a default skin name, one configuration instance, and toolbar
''' button font settings.
''' </summary>
Module Startup
#Region "GLOBALS"

    Public _gstrSkin As String = "Dashboard Blue" 'default skin
    Public objConfiguration As New RenroRia.clsConfiguration

    Public ToolBarButtonFontName As String = "Tahoma"
    Public ToolBarButtonFontSize As Single = 8.25

#End Region

End Module
