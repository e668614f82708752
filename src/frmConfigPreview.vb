''' <summary>
''' Builds a preview of the tweak configuration and lets the user save it. On load, the embedded
''' default config is copied to a temporary file. Each tweak setting from My.Settings is then
''' written into that file through clsIniFile, under a section name and a key. The resulting text is
''' shown in the rich text box, and the temporary file is deleted. The save button writes whatever
''' text the box holds to a file the user picks, so saving relies on the load having filled the box
''' first.
''' </summary>
Public Class frmConfigPreview
    ''' <summary>
    ''' Default folder for the save dialog, under the user's Documents folder; it is built once when
    ''' the form is created, and nothing here creates the folder if it is missing.
    ''' </summary>
    Dim T3GConfigDir As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\T3GTweakConfig"
    Private Sub frmConfigPreview_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' GetTempFileName creates a new empty file with a unique name, so the default text can be
        ' written there before the editor is pointed at that path.
        Dim Path As String = My.Computer.FileSystem.GetTempFileName()
        ' Append is False, so the default resource replaces the empty file's content;
        ' Encoding.Default is the system ANSI code page, the same encoding the save button uses
        ' later.
        My.Computer.FileSystem.WriteAllText(Path, My.Resources.DefaultConfig, False, System.Text.Encoding.Default)

        ' The editor is given only the temp path, so every write below changes this copy and never
        ' the embedded resource.
        Dim IniFileEditor As New clsIniFile(Path)
        '''''''''''''''''''''''''''''''''''''''
        '' Write The Desired tweaks          ##
        '' info to the preview config file
        '''''''''''''''''''''''''''''''''''''''

        'Leave this statment out if you dont want to save a centain tweak state note to the config
        IniFileEditor.WriteString("T3GoldConfig", "UserName", My.Settings.UserName)

        IniFileEditor.WriteString("Menu tweaks", "NoOpeningMov", My.Settings.NoOpeningMov)
        IniFileEditor.WriteString("Menu tweaks", "IntroMovOnStart", My.Settings.IntroMovOnStart)
        IniFileEditor.WriteString("Menu tweaks", "No3DLogo", My.Settings.No3DLogo)
        IniFileEditor.WriteString("Menu tweaks", "NoVersionNumber", My.Settings.NoVersionNumber)
        ' Font sizes, speeds and scales are divided by 100, which in Visual Basic gives a Double:
        ' if the stored value is 125, the file gets 1.25, and 100 gives 1.
        IniFileEditor.WriteString("Menu tweaks", "LoadTipFontSize", My.Settings.LoadTipFontSize / 100)
        IniFileEditor.WriteString("Menu tweaks", "SubTitleFontSize", My.Settings.SubTitleFontSize / 100)
        IniFileEditor.WriteString("Menu tweaks", "NoLoadTips", My.Settings.NoLoadTips)
        IniFileEditor.WriteString("Menu tweaks", "NoFlavorText", My.Settings.NoFlavorText)
        IniFileEditor.WriteString("Menu tweaks", "NoPopupLighting", My.Settings.NoPopupLighting)
        IniFileEditor.WriteString("Menu tweaks", "NoBlueBGFog", My.Settings.NoBlueBGFog)
        IniFileEditor.WriteString("Menu tweaks", "GameScreenThroughPause", My.Settings.GameScreenThroughPause)
        IniFileEditor.WriteString("Menu tweaks", "NoBouncingArrow", My.Settings.NoBouncingArrow)

        ' Each colour is split into its R, G and B bytes, each 0 to 255, under three separate
        ' keys; a colour of (255, 128, 0) writes 255, 128 and 0.
        IniFileEditor.WriteString("HUD Colors", "HUDColorRed", My.Settings.HUDColor.R)
        IniFileEditor.WriteString("HUD Colors", "HUDColorGreen", My.Settings.HUDColor.G)
        IniFileEditor.WriteString("HUD Colors", "HUDColorBlue", My.Settings.HUDColor.B)

        IniFileEditor.WriteString("HUD Colors", "HUD2ColorRed", My.Settings.HUDColor2.R)
        IniFileEditor.WriteString("HUD Colors", "HUD2ColorGreen", My.Settings.HUDColor2.G)
        IniFileEditor.WriteString("HUD Colors", "HUD2ColorBlue", My.Settings.HUDColor2.B)
        IniFileEditor.WriteString("HUD Colors", "ButtonColorNormal_R", My.Settings.ButtonColorNormal.R)
        IniFileEditor.WriteString("HUD Colors", "ButtonColorNormal_G", My.Settings.ButtonColorNormal.G)
        IniFileEditor.WriteString("HUD Colors", "ButtonColorNormal_B", My.Settings.ButtonColorNormal.B)

        IniFileEditor.WriteString("HUD Colors", "ButtonColorSelected_R", My.Settings.ButtonColorSelected.R)
        IniFileEditor.WriteString("HUD Colors", "ButtonColorSelected_G", My.Settings.ButtonColorSelected.G)
        IniFileEditor.WriteString("HUD Colors", "ButtonColorSelected_B", My.Settings.ButtonColorSelected.B)

        IniFileEditor.WriteString("HUD Colors", "ButtonColorPressed_R", My.Settings.ButtonColorPressed.R)
        IniFileEditor.WriteString("HUD Colors", "ButtonColorPressed_G", My.Settings.ButtonColorPressed.G)
        IniFileEditor.WriteString("HUD Colors", "ButtonColorPressed_B", My.Settings.ButtonColorPressed.B)

        IniFileEditor.WriteString("HUD Colors", "ButtonColorDisabled_R", My.Settings.ButtonColorDisabled.R)
        IniFileEditor.WriteString("HUD Colors", "ButtonColorDisabled_G", My.Settings.ButtonColorDisabled.G)
        IniFileEditor.WriteString("HUD Colors", "ButtonColorDisabled_B", My.Settings.ButtonColorDisabled.B)

        ' Mouse lag and sensitivity are written unscaled, unlike the leaning speed on the next
        ' line, which is divided by 100 like the other percentages.
        IniFileEditor.WriteString("GUI Tweaks", "MouseLagValue", My.Settings.MouseLagValue)
        IniFileEditor.WriteString("GUI Tweaks", "MouseSensitivityValue", My.Settings.MouseSensitivityValue)
        IniFileEditor.WriteString("GUI Tweaks", "LeaningSpeed", My.Settings.LeaningSpeed / 100)
        IniFileEditor.WriteString("GUI Tweaks", "NoHeadBob", My.Settings.NoHeadBob)
        IniFileEditor.WriteString("GUI Tweaks", "NoZoomOverlay", My.Settings.NoZoomOverlay)
        IniFileEditor.WriteString("GUI Tweaks", "NoHealthBar", My.Settings.NoHealthBar)
        ' Some keys differ from the setting they read, such as NoClampsOnSelectionGears from
        ' NoClamps, so searching for one name will not find the other.
        IniFileEditor.WriteString("GUI Tweaks", "NoClampsOnSelectionGears", My.Settings.NoClamps)
        IniFileEditor.WriteString("GUI Tweaks", "NoItemHUDGlow", My.Settings.NoItemHUDGlow)

        IniFileEditor.WriteString("GUI Tweaks", "NoItemGears", My.Settings.NoGears)
        IniFileEditor.WriteString("GUI Tweaks", "NoNothingText", My.Settings.NoNothingText)
        IniFileEditor.WriteString("GUI Tweaks", "NoItemNamesInHud", My.Settings.NoItemNames)
        IniFileEditor.WriteString("GUI Tweaks", "No3rdPersonDeathCamera", My.Settings.No3rdDeathCam)
        IniFileEditor.WriteString("GUI Tweaks", "NoLootPickupMessage", My.Settings.NoLootMessage)
        IniFileEditor.WriteString("GUI Tweaks", "NoBackButtonInBooks", My.Settings.NoBackButton)


        ' Scale values follow the same rule of dividing by 100, so a LightGemScale of 50 is
        ' written as 0.5.
        IniFileEditor.WriteString("GUI Adjustments", "LightGemScale", My.Settings.LightGemScale / 100)
        IniFileEditor.WriteString("GUI Adjustments", "CompassScale", My.Settings.CompassScale / 100)
        IniFileEditor.WriteString("GUI Adjustments", "HealthMeterScale", My.Settings.HealthMeterScale / 100)
        IniFileEditor.WriteString("GUI Adjustments", "AlwaysShowHealthbar", My.Settings.AlwaysShowHealth)
        IniFileEditor.WriteString("GUI Adjustments", "NoGamePauseWhileReading", My.Settings.NoGamePauseWhileReading)
        IniFileEditor.WriteString("GUI Adjustments", "NoLockPickWindow", My.Settings.NoLockPickWindow)
        IniFileEditor.WriteString("GUI Adjustments", "ItemDisplayScale", My.Settings.ItemDisplayScale / 100)
        IniFileEditor.WriteString("GUI Adjustments", "BJAnimSpeed", My.Settings.BJAnimSpeed / 100)

        '--------------------------------------------------------
        'Write Difficulty settings
        '--------------------------------------------------------

        IniFileEditor.WriteString("Difficulty Adjustments", "VisAcuValueEasy", My.Settings.VisAcuValueEasy / 100)
        ' Each acuity and multiplier comes in four levels, written one key per level and each
        ' divided by 100; a HitpointsMultValueHard of 150 would be written as 1.5.
        IniFileEditor.WriteString("Difficulty Adjustments", "VisAcuValueNormal", My.Settings.VisAcuValueNormal / 100)
        IniFileEditor.WriteString("Difficulty Adjustments", "VisAcuValueHard", My.Settings.VisAcuValueHard / 100)
        IniFileEditor.WriteString("Difficulty Adjustments", "VisAcuHardExpert", My.Settings.VisAcuHardExpert / 100)

        IniFileEditor.WriteString("Difficulty Adjustments", "AudAcuValueEasy", My.Settings.AudAcuValueEasy / 100)
        IniFileEditor.WriteString("Difficulty Adjustments", "AudAcuValueNormal", My.Settings.AudAcuValueNormal / 100)
        IniFileEditor.WriteString("Difficulty Adjustments", "AudAcuValueHard", My.Settings.AudAcuValueHard / 100)
        IniFileEditor.WriteString("Difficulty Adjustments", "AudAcuValueExpert", My.Settings.AudAcuValueExpert / 100)

        IniFileEditor.WriteString("Difficulty Adjustments", "TactAcuValueEasy", My.Settings.TactAcuValueEasy / 100)
        IniFileEditor.WriteString("Difficulty Adjustments", "TactAcuValueNormal", My.Settings.TactAcuValueNormal / 100)
        IniFileEditor.WriteString("Difficulty Adjustments", "TactAcuValueHard", My.Settings.TactAcuValueHard / 100)
        IniFileEditor.WriteString("Difficulty Adjustments", "TactAcuValueExpert", My.Settings.TactAcuValueExpert / 100)

        IniFileEditor.WriteString("Difficulty Adjustments", "HitpointsMultValueEasy", My.Settings.HitpointsMultValueEasy / 100)
        IniFileEditor.WriteString("Difficulty Adjustments", "HitpointsMultValueNormal", My.Settings.HitpointsMultValueNormal / 100)
        IniFileEditor.WriteString("Difficulty Adjustments", "HitpointsMultValueHard", My.Settings.HitpointsMultValueHard / 100)
        IniFileEditor.WriteString("Difficulty Adjustments", "HitpointsMultValueExpert", My.Settings.HitpointsMultValueExpert / 100)

        IniFileEditor.WriteString("Difficulty Adjustments", "CombatSpeedMultValueEasy", My.Settings.CombatSpeedMultValueEasy / 100)
        IniFileEditor.WriteString("Difficulty Adjustments", "CombatSpeedMultValueNormal", My.Settings.CombatSpeedMultValueNormal / 100)
        IniFileEditor.WriteString("Difficulty Adjustments", "CombatSpeedMultValueHard", My.Settings.CombatSpeedMultValueHard / 100)
        IniFileEditor.WriteString("Difficulty Adjustments", "CombatSpeedMultValueExpert", My.Settings.CombatSpeedMultValueExpert / 100)

        IniFileEditor.WriteString("Difficulty Adjustments", "AIPlayerDamageMultEasy", My.Settings.AIPlayerDamageMultEasy / 100)
        IniFileEditor.WriteString("Difficulty Adjustments", "AIPlayerDamageMultNormal", My.Settings.AIPlayerDamageMultNormal / 100)
        IniFileEditor.WriteString("Difficulty Adjustments", "AIPlayerDamageMultHard", My.Settings.AIPlayerDamageMultHard / 100)
        IniFileEditor.WriteString("Difficulty Adjustments", "AIPlayerDamageMultExpert", My.Settings.AIPlayerDamageMultExpert / 100)

        ' Reading the file back after all the writes shows the combined result; this must come
        ' before the delete below, since until then the file is the only copy of the edited text.
        rtxtbxConfigPreview.Text = My.Computer.FileSystem.ReadAllText(Path)
        ' The box now holds the text, so the temp copy is removed.
        My.Computer.FileSystem.DeleteFile(Path)


    End Sub

    ''' <summary>
    ''' Saves the text currently in the preview box rather than rebuilding it from the settings, so
    ''' the file matches exactly what the box holds.
    ''' </summary>
    Private Sub tsbtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnSave.Click

        Dim SaveConfig As String
        SaveConfig = rtxtbxConfigPreview.Text
        Me.rtxtbxConfigPreview.Refresh()

        With SaveFileDialog1
            .Filter = "T3G Tweaker Config(*.t3c)|*.t3c|All Files (*.*)|*.*"
            ' FilterIndex is 1-based, so 1 selects the first filter in the list, the .t3c one.
            .FilterIndex = 1
            .InitialDirectory = T3GConfigDir
            ' CheckFileExists is off so a new file name can be typed in; OverwritePrompt asks the
            ' user before an existing file is replaced.
            .CheckFileExists = False
            .Title = "Save Your Config As..."
            .OverwritePrompt = True
        End With

        ' Any result other than Cancel is treated as a chosen file name; when the user cancels,
        ' nothing is written and no message appears.
        If SaveFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            ' Append is False, so an existing file is replaced in full, written in the same ANSI
            ' encoding the preview was built with.
            My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, rtxtbxConfigPreview.Text, False, System.Text.Encoding.Default)
            MsgBox("Your config " & SaveFileDialog1.FileName & " has been saved")
        End If

    End Sub

    ''' <summary>
    ''' Closes the form without saving; preview text that was never saved is not kept anywhere,
    ''' because the temp file was already deleted on load.
    ''' </summary>
    Private Sub tsbtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnExit.Click
        Me.Close()
    End Sub
End Class
