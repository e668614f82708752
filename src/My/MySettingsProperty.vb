' Exposes the application's settings object as a read-only My.Settings property.
Option Strict On
Option Explicit On


Namespace My

    ''' <summary>
    ''' HideModuleName lets callers write My.Settings without naming this module.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleName()> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.T3GoldTweak.My.MySettings
            Get
                ' Creates nothing here; returns whatever MySettings.Default holds.
                Return Global.T3GoldTweak.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
