''' <summary>
''' Copies stored user settings into the text boxes of the T3GTweak form. General interface and
''' control values come first, then four blocks of values for each difficulty. The class also holds
''' shared references to several forms and an installation path. Because the form is reached through
''' My.Forms, touching it creates the default instance if none exists yet.
''' </summary>
Public Class clsMulltiForms1
    ''' <summary>
    ''' Nothing is assigned to the return value, so callers get Nothing; the method matters only for
    ''' its effect on the form. Each setting becomes text by implicit conversion, so numbers appear
    ''' in the current culture's format.
    ''' </summary>
    Public Shared Function UpdateTBarVals() As Microsoft.VisualBasic.CallType()

        My.Forms.T3GTweak.txtbxLoadTips.Text = My.Settings.LoadTipFontSize
        My.Forms.T3GTweak.txtbxSubText.Text = My.Settings.SubTitleFontSize
        My.Forms.T3GTweak.txtbxMouseSpeed.Text = My.Settings.MouseLagValue
        My.Forms.T3GTweak.txtbxMouseSense.Text = My.Settings.MouseSensitivityValue
        My.Forms.T3GTweak.txtbxLeanSpeed.Text = My.Settings.LeaningSpeed
        My.Forms.T3GTweak.txtbxGemScale.Text = My.Settings.LightGemScale
        My.Forms.T3GTweak.txtbxCompassScale.Text = My.Settings.CompassScale
        My.Forms.T3GTweak.txtbxHealthScale.Text = My.Settings.HealthMeterScale
        My.Forms.T3GTweak.txtbxItemScale.Text = My.Settings.ItemDisplayScale
        My.Forms.T3GTweak.txtbxBJAnimSpeed.Text = My.Settings.BJAnimSpeed


        ' Each difficulty block fills six boxes in the same order: visual, audio, tactile,
        ' hitpoints, combat speed and AI damage. The suffix of each box names its level.
        My.Forms.T3GTweak.txtbxVisEasy.Text = My.Settings.VisAcuValueEasy
        My.Forms.T3GTweak.txtbxAudEasy.Text = My.Settings.AudAcuValueEasy
        My.Forms.T3GTweak.txtbxTactEasy.Text = My.Settings.TactAcuValueEasy
        My.Forms.T3GTweak.txtbxHitEasy.Text = My.Settings.HitpointsMultValueEasy
        My.Forms.T3GTweak.txtbxComEasy.Text = My.Settings.CombatSpeedMultValueEasy
        My.Forms.T3GTweak.txtbxAIEasy.Text = My.Settings.AIPlayerDamageMultEasy


        My.Forms.T3GTweak.txtbxVisNorm.Text = My.Settings.VisAcuValueNormal
        My.Forms.T3GTweak.txtbxAudNorm.Text = My.Settings.AudAcuValueNormal
        My.Forms.T3GTweak.txtbxTactNorm.Text = My.Settings.TactAcuValueNormal
        My.Forms.T3GTweak.txtbxHitNorm.Text = My.Settings.HitpointsMultValueNormal
        My.Forms.T3GTweak.txtbxComNorm.Text = My.Settings.CombatSpeedMultValueNormal
        My.Forms.T3GTweak.txtbxAINorm.Text = My.Settings.AIPlayerDamageMultNormal

        My.Forms.T3GTweak.txtbxVisHard.Text = My.Settings.VisAcuValueHard
        My.Forms.T3GTweak.txtbxAudHard.Text = My.Settings.AudAcuValueHard
        My.Forms.T3GTweak.txtbxTactHard.Text = My.Settings.TactAcuValueHard
        My.Forms.T3GTweak.txtbxHitHard.Text = My.Settings.HitpointsMultValueHard
        My.Forms.T3GTweak.txtbxComHard.Text = My.Settings.CombatSpeedMultValueHard
        My.Forms.T3GTweak.txtbxAIHard.Text = My.Settings.AIPlayerDamageMultHard

        My.Forms.T3GTweak.txtbxVisExp.Text = My.Settings.VisAcuHardExpert
        My.Forms.T3GTweak.txtbxAudExp.Text = My.Settings.AudAcuValueExpert
        My.Forms.T3GTweak.txtbxTactExp.Text = My.Settings.TactAcuValueExpert
        My.Forms.T3GTweak.txtbxHitExp.Text = My.Settings.HitpointsMultValueExpert
        My.Forms.T3GTweak.txtbxComExp.Text = My.Settings.CombatSpeedMultValueExpert
        My.Forms.T3GTweak.txtbxAIExp.Text = My.Settings.AIPlayerDamageMultExpert
    End Function

    ''' <summary>
    ''' These shared fields hold one value for the whole program. Nothing in this class assigns
    ''' them, so they stay Nothing until a caller sets them.
    ''' </summary>
    Public Shared frmT3GoldTweak As Form
    Public Shared frmTDSIniEdit As Form
    Public Shared frmConfigView As Form
    Public Shared frmConfigImport As Form
    Public Shared TDSInstallation As String
    
End Class
