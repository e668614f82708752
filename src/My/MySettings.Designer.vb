Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserConfig() As String
            Get
                Return CType(Me("UserConfig"),String)
            End Get
            Set
                Me("UserConfig") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserName() As String
            Get
                Return CType(Me("UserName"),String)
            End Get
            Set
                Me("UserName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Thief 3 Gold Tweaker")>  _
        Public Property MainFormText() As String
            Get
                Return CType(Me("MainFormText"),String)
            End Get
            Set
                Me("MainFormText") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NoOpeningMov() As Boolean
            Get
                Return CType(Me("NoOpeningMov"),Boolean)
            End Get
            Set
                Me("NoOpeningMov") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property IntroMovOnStart() As Boolean
            Get
                Return CType(Me("IntroMovOnStart"),Boolean)
            End Get
            Set
                Me("IntroMovOnStart") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property No3DLogo() As Boolean
            Get
                Return CType(Me("No3DLogo"),Boolean)
            End Get
            Set
                Me("No3DLogo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NoVersionNumber() As Boolean
            Get
                Return CType(Me("NoVersionNumber"),Boolean)
            End Get
            Set
                Me("NoVersionNumber") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("81")>  _
        Public Property LoadTipFontSize() As Decimal
            Get
                Return CType(Me("LoadTipFontSize"),Decimal)
            End Get
            Set
                Me("LoadTipFontSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("61")>  _
        Public Property SubTitleFontSize() As Decimal
            Get
                Return CType(Me("SubTitleFontSize"),Decimal)
            End Get
            Set
                Me("SubTitleFontSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NoLoadTips() As Boolean
            Get
                Return CType(Me("NoLoadTips"),Boolean)
            End Get
            Set
                Me("NoLoadTips") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NoFlavorText() As Boolean
            Get
                Return CType(Me("NoFlavorText"),Boolean)
            End Get
            Set
                Me("NoFlavorText") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NoPopupLighting() As Boolean
            Get
                Return CType(Me("NoPopupLighting"),Boolean)
            End Get
            Set
                Me("NoPopupLighting") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NoBlueBGFog() As Boolean
            Get
                Return CType(Me("NoBlueBGFog"),Boolean)
            End Get
            Set
                Me("NoBlueBGFog") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property GameScreenThroughPause() As Boolean
            Get
                Return CType(Me("GameScreenThroughPause"),Boolean)
            End Get
            Set
                Me("GameScreenThroughPause") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NoBouncingArrow() As Boolean
            Get
                Return CType(Me("NoBouncingArrow"),Boolean)
            End Get
            Set
                Me("NoBouncingArrow") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("75")>  _
        Public Property MouseLagValue() As Decimal
            Get
                Return CType(Me("MouseLagValue"),Decimal)
            End Get
            Set
                Me("MouseLagValue") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("50")>  _
        Public Property MouseSensitivityValue() As Decimal
            Get
                Return CType(Me("MouseSensitivityValue"),Decimal)
            End Get
            Set
                Me("MouseSensitivityValue") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property LeaningSpeed() As Decimal
            Get
                Return CType(Me("LeaningSpeed"),Decimal)
            End Get
            Set
                Me("LeaningSpeed") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NoHeadBob() As Boolean
            Get
                Return CType(Me("NoHeadBob"),Boolean)
            End Get
            Set
                Me("NoHeadBob") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NoZoomOverlay() As Boolean
            Get
                Return CType(Me("NoZoomOverlay"),Boolean)
            End Get
            Set
                Me("NoZoomOverlay") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NoHealthBar() As Boolean
            Get
                Return CType(Me("NoHealthBar"),Boolean)
            End Get
            Set
                Me("NoHealthBar") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NoClamps() As Boolean
            Get
                Return CType(Me("NoClamps"),Boolean)
            End Get
            Set
                Me("NoClamps") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NoItemHUDGlow() As Boolean
            Get
                Return CType(Me("NoItemHUDGlow"),Boolean)
            End Get
            Set
                Me("NoItemHUDGlow") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NoNothingText() As Boolean
            Get
                Return CType(Me("NoNothingText"),Boolean)
            End Get
            Set
                Me("NoNothingText") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NoItemNames() As Boolean
            Get
                Return CType(Me("NoItemNames"),Boolean)
            End Get
            Set
                Me("NoItemNames") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property No3rdDeathCam() As Boolean
            Get
                Return CType(Me("No3rdDeathCam"),Boolean)
            End Get
            Set
                Me("No3rdDeathCam") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NoLootMessage() As Boolean
            Get
                Return CType(Me("NoLootMessage"),Boolean)
            End Get
            Set
                Me("NoLootMessage") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NoBackButton() As Boolean
            Get
                Return CType(Me("NoBackButton"),Boolean)
            End Get
            Set
                Me("NoBackButton") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("250, 225, 175")>  _
        Public Property HUDColor() As Global.System.Drawing.Color
            Get
                Return CType(Me("HUDColor"),Global.System.Drawing.Color)
            End Get
            Set
                Me("HUDColor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property LightGemScale() As Decimal
            Get
                Return CType(Me("LightGemScale"),Decimal)
            End Get
            Set
                Me("LightGemScale") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property CompassScale() As Decimal
            Get
                Return CType(Me("CompassScale"),Decimal)
            End Get
            Set
                Me("CompassScale") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property HealthMeterScale() As Decimal
            Get
                Return CType(Me("HealthMeterScale"),Decimal)
            End Get
            Set
                Me("HealthMeterScale") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AlwaysShowHealth() As Boolean
            Get
                Return CType(Me("AlwaysShowHealth"),Boolean)
            End Get
            Set
                Me("AlwaysShowHealth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NoGamePauseWhileReading() As Boolean
            Get
                Return CType(Me("NoGamePauseWhileReading"),Boolean)
            End Get
            Set
                Me("NoGamePauseWhileReading") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NoLockPickWindow() As Boolean
            Get
                Return CType(Me("NoLockPickWindow"),Boolean)
            End Get
            Set
                Me("NoLockPickWindow") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property BJAnimSpeed() As Decimal
            Get
                Return CType(Me("BJAnimSpeed"),Decimal)
            End Get
            Set
                Me("BJAnimSpeed") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("90")>  _
        Public Property VisAcuValueEasy() As Decimal
            Get
                Return CType(Me("VisAcuValueEasy"),Decimal)
            End Get
            Set
                Me("VisAcuValueEasy") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("80")>  _
        Public Property AudAcuValueEasy() As Decimal
            Get
                Return CType(Me("AudAcuValueEasy"),Decimal)
            End Get
            Set
                Me("AudAcuValueEasy") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property TactAcuValueEasy() As Decimal
            Get
                Return CType(Me("TactAcuValueEasy"),Decimal)
            End Get
            Set
                Me("TactAcuValueEasy") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("75")>  _
        Public Property HitpointsMultValueEasy() As Decimal
            Get
                Return CType(Me("HitpointsMultValueEasy"),Decimal)
            End Get
            Set
                Me("HitpointsMultValueEasy") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property CombatSpeedMultValueEasy() As Decimal
            Get
                Return CType(Me("CombatSpeedMultValueEasy"),Decimal)
            End Get
            Set
                Me("CombatSpeedMultValueEasy") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("50")>  _
        Public Property AIPlayerDamageMultEasy() As Decimal
            Get
                Return CType(Me("AIPlayerDamageMultEasy"),Decimal)
            End Get
            Set
                Me("AIPlayerDamageMultEasy") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property VisAcuValueNormal() As Decimal
            Get
                Return CType(Me("VisAcuValueNormal"),Decimal)
            End Get
            Set
                Me("VisAcuValueNormal") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property AudAcuValueNormal() As Decimal
            Get
                Return CType(Me("AudAcuValueNormal"),Decimal)
            End Get
            Set
                Me("AudAcuValueNormal") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property TactAcuValueNormal() As Decimal
            Get
                Return CType(Me("TactAcuValueNormal"),Decimal)
            End Get
            Set
                Me("TactAcuValueNormal") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property HitpointsMultValueNormal() As Decimal
            Get
                Return CType(Me("HitpointsMultValueNormal"),Decimal)
            End Get
            Set
                Me("HitpointsMultValueNormal") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property CombatSpeedMultValueNormal() As Decimal
            Get
                Return CType(Me("CombatSpeedMultValueNormal"),Decimal)
            End Get
            Set
                Me("CombatSpeedMultValueNormal") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property AIPlayerDamageMultNormal() As Decimal
            Get
                Return CType(Me("AIPlayerDamageMultNormal"),Decimal)
            End Get
            Set
                Me("AIPlayerDamageMultNormal") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("115")>  _
        Public Property VisAcuValueHard() As Decimal
            Get
                Return CType(Me("VisAcuValueHard"),Decimal)
            End Get
            Set
                Me("VisAcuValueHard") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("103")>  _
        Public Property AudAcuValueHard() As Decimal
            Get
                Return CType(Me("AudAcuValueHard"),Decimal)
            End Get
            Set
                Me("AudAcuValueHard") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property TactAcuValueHard() As Decimal
            Get
                Return CType(Me("TactAcuValueHard"),Decimal)
            End Get
            Set
                Me("TactAcuValueHard") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("120")>  _
        Public Property HitpointsMultValueHard() As Decimal
            Get
                Return CType(Me("HitpointsMultValueHard"),Decimal)
            End Get
            Set
                Me("HitpointsMultValueHard") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("110")>  _
        Public Property CombatSpeedMultValueHard() As Decimal
            Get
                Return CType(Me("CombatSpeedMultValueHard"),Decimal)
            End Get
            Set
                Me("CombatSpeedMultValueHard") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("125")>  _
        Public Property AIPlayerDamageMultHard() As Decimal
            Get
                Return CType(Me("AIPlayerDamageMultHard"),Decimal)
            End Get
            Set
                Me("AIPlayerDamageMultHard") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("120")>  _
        Public Property VisAcuHardExpert() As Decimal
            Get
                Return CType(Me("VisAcuHardExpert"),Decimal)
            End Get
            Set
                Me("VisAcuHardExpert") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("113")>  _
        Public Property AudAcuValueExpert() As Decimal
            Get
                Return CType(Me("AudAcuValueExpert"),Decimal)
            End Get
            Set
                Me("AudAcuValueExpert") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property TactAcuValueExpert() As Decimal
            Get
                Return CType(Me("TactAcuValueExpert"),Decimal)
            End Get
            Set
                Me("TactAcuValueExpert") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("130")>  _
        Public Property HitpointsMultValueExpert() As Decimal
            Get
                Return CType(Me("HitpointsMultValueExpert"),Decimal)
            End Get
            Set
                Me("HitpointsMultValueExpert") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("120")>  _
        Public Property CombatSpeedMultValueExpert() As Decimal
            Get
                Return CType(Me("CombatSpeedMultValueExpert"),Decimal)
            End Get
            Set
                Me("CombatSpeedMultValueExpert") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("150")>  _
        Public Property AIPlayerDamageMultExpert() As Decimal
            Get
                Return CType(Me("AIPlayerDamageMultExpert"),Decimal)
            End Get
            Set
                Me("AIPlayerDamageMultExpert") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NoFading() As Boolean
            Get
                Return CType(Me("NoFading"),Boolean)
            End Get
            Set
                Me("NoFading") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ShowAdvanced() As Boolean
            Get
                Return CType(Me("ShowAdvanced"),Boolean)
            End Get
            Set
                Me("ShowAdvanced") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("75, 25, 255")>  _
        Public Property HUDColor2() As Global.System.Drawing.Color
            Get
                Return CType(Me("HUDColor2"),Global.System.Drawing.Color)
            End Get
            Set
                Me("HUDColor2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UseVisualUIEditor() As Boolean
            Get
                Return CType(Me("UseVisualUIEditor"),Boolean)
            End Get
            Set
                Me("UseVisualUIEditor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NoGears() As Boolean
            Get
                Return CType(Me("NoGears"),Boolean)
            End Get
            Set
                Me("NoGears") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("97, 87, 173")>  _
        Public Property ButtonColorNormal() As Global.System.Drawing.Color
            Get
                Return CType(Me("ButtonColorNormal"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ButtonColorNormal") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("122, 112, 188")>  _
        Public Property ButtonColorSelected() As Global.System.Drawing.Color
            Get
                Return CType(Me("ButtonColorSelected"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ButtonColorSelected") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("106, 87, 255")>  _
        Public Property ButtonColorPressed() As Global.System.Drawing.Color
            Get
                Return CType(Me("ButtonColorPressed"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ButtonColorPressed") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("42, 36, 82")>  _
        Public Property ButtonColorDisabled() As Global.System.Drawing.Color
            Get
                Return CType(Me("ButtonColorDisabled"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ButtonColorDisabled") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property MinimalistInstall() As Boolean
            Get
                Return CType(Me("MinimalistInstall"),Boolean)
            End Get
            Set
                Me("MinimalistInstall") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property HealthMeterScaleY() As Decimal
            Get
                Return CType(Me("HealthMeterScaleY"),Decimal)
            End Get
            Set
                Me("HealthMeterScaleY") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property HealthMeterScaleZ() As Decimal
            Get
                Return CType(Me("HealthMeterScaleZ"),Decimal)
            End Get
            Set
                Me("HealthMeterScaleZ") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property ItemDisplayScale() As Decimal
            Get
                Return CType(Me("ItemDisplayScale"),Decimal)
            End Get
            Set
                Me("ItemDisplayScale") = value
            End Set
        End Property
    End Class
End Namespace
