Option Strict On
Option Explicit On


Namespace My

    ''' <summary>
    ''' My.Settings: the tool's settings object, saved on exit by MySettings' auto-save handler.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.MigrationTool.My.MySettings
            Get
                Return Global.MigrationTool.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
