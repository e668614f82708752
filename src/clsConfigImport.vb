''' <summary>
''' Reads a saved tweak profile from an INI file and copies each value into My.Settings, where the
''' rest of the program picks it up. The file path comes from My.Settings.UserConfig, a clsIniFile
''' is opened on it, and every key is fetched with GetString. Each value is then converted with
''' Convert.ToBoolean, Convert.ToDecimal or Color.FromArgb and assigned to its setting. Each key or
''' group of keys sits in its own Try block, so one bad value shows a message box and leaves that
''' setting as it was while the import moves on. Many numeric values are multiplied by 100 on the
''' way in, and colors are rebuilt from three separate channel keys.
''' </summary>
Public Class clsConfigImport
    ''' <summary>
    ''' Shared, so callers run it without an instance. The declared result is an array of CallType,
    ''' but the only Return gives Nothing, so callers read the imported values from My.Settings
    ''' afterward. The method changes My.Settings in memory and does not call My.Settings.Save.
    ''' </summary>
    Public Shared Function ImportConfig() As CallType()
        Dim INITOOL As clsIniFile
        Dim AppPath As String
        ' The path is the file its caller stored in My.Settings.UserConfig.
        AppPath = My.Settings.UserConfig
        ' Built outside both Try blocks, so any exception from the clsIniFile constructor reaches
        ' the caller instead of showing a message box. This one instance serves every GetString
        ' call below.
        INITOOL = New clsIniFile(AppPath)

        ' Outer handler. Each inner block catches Exception itself, so this catch only sees what
        ' escapes them, and afterward control still falls through to the Return at the end.
        Try

        Try


            Dim VarUserName As String 'imports user name from config
            ' The third argument is the default handed to GetString. Section and key names here
            ' and below must match the stored file exactly, because a key read under a different
            ' name gives no usable value and the conversion that follows lands in its catch.
            VarUserName = INITOOL.GetString("T3GoldConfig", "UserName", "")
            ' The string is stored as GetString gives it, with no trimming and no check for an
            ' empty name.
            My.Settings.UserName = VarUserName
            ' The title is built from the value just stored, so an empty UserName gives a title
            ' ending in " - 's Config". If the read above throws, neither UserName nor
            ' MainFormText changes, because both assignments come after it.
            My.Settings.MainFormText = "Thief 3 Gold Tweaker - " + My.Settings.UserName + "'s Config"
        Catch ex As Exception
            ' MsgBox is modal, so each failing block pauses the import until the user dismisses
            ' its box. A file missing many keys shows one box per failing block, one after
            ' another.
            MsgBox("Oops! UserName not found. Not my fault...")
        End Try

        Try
            ' Variables declared inside a Try are scoped to that block, so each block's locals are
            ' independent and nothing parsed in one block is visible in another.
            Dim StringParse4 As String 'imports menu movies tweak setting
            StringParse4 = INITOOL.GetString("Menu tweaks", "NoOpeningMov", "")
            ' Convert.ToBoolean accepts "True" or "False" in any letter case, with surrounding
            ' spaces allowed. Anything else, including an empty string, throws FormatException and
            ' leaves the setting unchanged, while a null string gives False without throwing.
            My.Settings.NoOpeningMov = Convert.ToBoolean(StringParse4)
        Catch ex As Exception
            MsgBox("Oops! NoOpeningMov not found. Not my fault...")
        End Try
        Try
            Dim StringParse5 As String
            StringParse5 = INITOOL.GetString("Menu tweaks", "IntroMovOnStart", "")
            ' Every flag key that follows uses this same pattern: one key, one Convert.ToBoolean,
            ' one setting, one message on failure.
            My.Settings.IntroMovOnStart = Convert.ToBoolean(StringParse5)
        Catch ex As Exception
            MsgBox("Oops! IntroMovOnStart not found. Not my fault...")
        End Try
        Try
            Dim StringParse6 As String 'imports 3D logo tweak setting
            StringParse6 = INITOOL.GetString("Menu tweaks", "No3DLogo", "")
            My.Settings.No3DLogo = Convert.ToBoolean(StringParse6)
        Catch ex As Exception
            MsgBox("Oops! No3DLogo not found. Not my fault...")
        End Try
        Try
            Dim StringParse18 As String 'imports version number tweak setting
            StringParse18 = INITOOL.GetString("Menu tweaks", "NoVersionNumber", "")
            My.Settings.NoVersionNumber = Convert.ToBoolean(StringParse18)
        Catch ex As Exception
            MsgBox("Oops! NoVersionNumber not found. Not my fault...")
        End Try
        Try
            Dim StringParse7 As String 'brings in loadtip text font size settings
            StringParse7 = INITOOL.GetString("Menu tweaks", "LoadTipFontSize", "")
            ' Convert.ToDecimal parses with the current culture's number format, and the product
            ' is what gets stored, so 1.25 in the file becomes 125 in the setting. The separator
            ' written in the file must match the reading machine's culture for the parse to
            ' succeed.
            My.Settings.LoadTipFontSize = Convert.ToDecimal(StringParse7) * 100
        Catch ex As Exception
            MsgBox("Oops! LoadTipFontSize not found. Not my fault...")
        End Try
        Try
            Dim StringParse8 As String 'brings in subtitle text font size settings
            StringParse8 = INITOOL.GetString("Menu tweaks", "SubTitleFontSize", "")
            ' Same times-100 scaling as the load tip size, so a file value of 0.9 is stored as 90.
            ' A value already written as 90 would come back as 9000.
            My.Settings.SubTitleFontSize = Convert.ToDecimal(StringParse8) * 100
        Catch ex As Exception
            MsgBox("Oops! SubTitleFontSize not found. Not my fault...")
        End Try
        Try
            Dim StringParse9 As String 'imports "no load tips" setting
            StringParse9 = INITOOL.GetString("Menu tweaks", "NoLoadTips", "")
            My.Settings.NoLoadTips = Convert.ToBoolean(StringParse9)
        Catch ex As Exception
            MsgBox("Oops! NoLoadTips not found. Not my fault...")
        End Try
        Try
            Dim StringParse10 As String 'imports "no flavor text" setting
            StringParse10 = INITOOL.GetString("Menu tweaks", "NoFlavorText", "")
            My.Settings.NoFlavorText = Convert.ToBoolean(StringParse10)
        Catch ex As Exception
            MsgBox("Oops! NoFlavorText not found. Not my fault...")
        End Try
        Try
            Dim StringParse11 As String 'brings in no popup lighting setting
            StringParse11 = INITOOL.GetString("Menu tweaks", "NoPopupLighting", "")
            My.Settings.NoPopupLighting = Convert.ToBoolean(StringParse11)
        Catch ex As Exception
            MsgBox("Oops! NoPopupLighting not found. Not my fault...")
        End Try
        Try
            Dim StringParse12 As String 'brings in no background fog setting
            StringParse12 = INITOOL.GetString("Menu tweaks", "NoBlueBGFog", "")
            My.Settings.NoBlueBGFog = Convert.ToBoolean(StringParse12)
        Catch ex As Exception
            MsgBox("Oops! NoBlueBGFog not found. Not my fault...")
        End Try
        Try
            Dim StringParse13 As String 'imports color values from config file
            Dim StringParse14 As Decimal
            Dim StringParse15 As Decimal
            Dim StringParse16 As Decimal
            Dim StringParse17 As String
            Dim StringParse18a As String
            ' All three channels are read and parsed before the Color is built, so a failure on
            ' any one of them leaves HUDColor at its old value rather than half-updated.
            StringParse18a = INITOOL.GetString("HUD Colors", "HUDColorRed", "")
            ' The variable numbers do not follow channel order. StringParse15 holds red,
            ' StringParse16 green and StringParse14 blue, which is the order the FromArgb call
            ' below passes them.
            StringParse15 = Convert.ToDecimal(StringParse18a)
            StringParse17 = INITOOL.GetString("HUD Colors", "HUDColorGreen", "")
            StringParse16 = Convert.ToDecimal(StringParse17)
            StringParse13 = INITOOL.GetString("HUD Colors", "HUDColorBlue", "")
            StringParse14 = Convert.ToDecimal(StringParse13)
            Dim SetHUDColor As Color 'injects color values back into settings memory
            ' Convert.ToInt32 on a Decimal rounds to the nearest integer, with halves going to the
            ' even neighbor, so 127.5 becomes 128 and 126.5 becomes 126. The three-argument
            ' FromArgb sets alpha to 255 and throws ArgumentException if any channel lies outside
            ' 0 to 255; for example, 255.6 rounds to 256 and is rejected.
            SetHUDColor = Color.FromArgb(Convert.ToInt32(StringParse15), Convert.ToInt32(StringParse16), Convert.ToInt32(StringParse14))
            My.Settings.HUDColor = SetHUDColor
        Catch ex As Exception
            MsgBox("Oops! HUDColor values found. Not my fault...")
        End Try
        Try
            Dim StringParse41 As String 'imports color values from config file
            Dim StringParse42 As Decimal
            Dim StringParse43 As Decimal
            Dim StringParse44 As Decimal
            Dim StringParse45 As String
            Dim StringParse46 As String
            ' Same three-channel pattern for the second HUD color. The result goes to the
            ' HUDColor2 setting, whose name differs from the HUD2Color keys it is read from.
            StringParse46 = INITOOL.GetString("HUD Colors", "HUD2ColorRed", "")
            StringParse43 = Convert.ToDecimal(StringParse46)
            StringParse45 = INITOOL.GetString("HUD Colors", "HUD2ColorGreen", "")
            StringParse44 = Convert.ToDecimal(StringParse45)
            StringParse41 = INITOOL.GetString("HUD Colors", "HUD2ColorBlue", "")
            StringParse42 = Convert.ToDecimal(StringParse41)
            Dim SetHUD2Color As Color 'injects color values back into settings memory
            ' Here StringParse43, StringParse44 and StringParse42 carry red, green and blue, in
            ' that order.
            SetHUD2Color = Color.FromArgb(Convert.ToInt32(StringParse43), Convert.ToInt32(StringParse44), Convert.ToInt32(StringParse42))
            My.Settings.HUDColor2 = SetHUD2Color
        Catch ex As Exception
            MsgBox("Oops! HUD2Color values found. Not my fault...")
        End Try
        Try
            Dim StringParse19 As String 'imports button color values from config file
            Dim StringParse20 As String
            Dim StringParse21 As String
            Dim StringParse22 As Decimal
            Dim StringParse23 As Decimal
            Dim StringParse24 As Decimal
            ' Button keys use _R, _G and _B suffixes rather than the Red, Green and Blue used by
            ' the HUD keys. The parsed channels StringParse22, StringParse23 and StringParse24 are
            ' already in red, green, blue order.
            StringParse19 = INITOOL.GetString("HUD Colors", "ButtonColorNormal_R", "")
            StringParse22 = Convert.ToDecimal(StringParse19)
            StringParse20 = INITOOL.GetString("HUD Colors", "ButtonColorNormal_G", "")
            StringParse23 = Convert.ToDecimal(StringParse20)
            StringParse21 = INITOOL.GetString("HUD Colors", "ButtonColorNormal_B", "")
            StringParse24 = Convert.ToDecimal(StringParse21)
            Dim SetButtonColorNormal As Color 'injects color values back into settings memory
            ' The same rounding and 0 to 255 range rule applies here and to the three button
            ' states below. A rejected color leaves the previous ButtonColorNormal in place.
            SetButtonColorNormal = Color.FromArgb(Convert.ToInt32(StringParse22), Convert.ToInt32(StringParse23), Convert.ToInt32(StringParse24))
            My.Settings.ButtonColorNormal = SetButtonColorNormal
        Catch ex As Exception
            MsgBox("Oops! ButtonColorNormal values found. Not my fault...")
        End Try
        Try
            Dim StringParse25 As String 'imports button color values from config file
            Dim StringParse26 As String
            Dim StringParse27 As String
            Dim StringParse28 As Decimal
            Dim StringParse29 As Decimal
            Dim StringParse30 As Decimal
            ' Selected-state channels follow the button layout: StringParse28, StringParse29 and
            ' StringParse30 hold red, green and blue.
            StringParse25 = INITOOL.GetString("HUD Colors", "ButtonColorSelected_R", "")
            StringParse28 = Convert.ToDecimal(StringParse25)
            StringParse26 = INITOOL.GetString("HUD Colors", "ButtonColorSelected_G", "")
            StringParse29 = Convert.ToDecimal(StringParse26)
            StringParse27 = INITOOL.GetString("HUD Colors", "ButtonColorSelected_B", "")
            StringParse30 = Convert.ToDecimal(StringParse27)
            Dim SetButtonColorSelected As Color 'injects color values back into settings memory
            SetButtonColorSelected = Color.FromArgb(Convert.ToInt32(StringParse28), Convert.ToInt32(StringParse29), Convert.ToInt32(StringParse30))
            My.Settings.ButtonColorSelected = SetButtonColorSelected
        Catch ex As Exception
            MsgBox("Oops! ButtonColorSelected values found. Not my fault...")
        End Try
        Try
            Dim StringParse31 As String 'imports button color values from config file
            Dim StringParse32 As String
            Dim StringParse33 As String
            Dim StringParse34 As Decimal
            Dim StringParse35 As Decimal
            Dim StringParse36 As Decimal
            ' Pressed-state channels are StringParse34, StringParse35 and StringParse36, again in
            ' red, green, blue order.
            StringParse31 = INITOOL.GetString("HUD Colors", "ButtonColorPressed_R", "")
            StringParse34 = Convert.ToDecimal(StringParse31)
            StringParse32 = INITOOL.GetString("HUD Colors", "ButtonColorPressed_G", "")
            StringParse35 = Convert.ToDecimal(StringParse32)
            StringParse33 = INITOOL.GetString("HUD Colors", "ButtonColorPressed_B", "")
            StringParse36 = Convert.ToDecimal(StringParse33)
            Dim SetButtonColorPressed As Color 'injects color values back into settings memory
            SetButtonColorPressed = Color.FromArgb(Convert.ToInt32(StringParse34), Convert.ToInt32(StringParse35), Convert.ToInt32(StringParse36))
            My.Settings.ButtonColorPressed = SetButtonColorPressed
        Catch ex As Exception
            MsgBox("Oops! ButtonColorPressed values found. Not my fault...")
        End Try
        Try
            Dim StringParse37 As String 'imports button color values from config file
            Dim StringParse38 As String
            Dim StringParse39 As String
            Dim StringParse40 As Decimal
            Dim StringParse47 As Decimal
            Dim StringParse48 As Decimal
            ' Disabled-state channels are StringParse40, StringParse47 and StringParse48, in red,
            ' green, blue order, even though their numbers are not consecutive.
            StringParse37 = INITOOL.GetString("HUD Colors", "ButtonColorDisabled_R", "")
            StringParse40 = Convert.ToDecimal(StringParse37)
            StringParse38 = INITOOL.GetString("HUD Colors", "ButtonColorDisabled_G", "")
            StringParse47 = Convert.ToDecimal(StringParse38)
            StringParse39 = INITOOL.GetString("HUD Colors", "ButtonColorDisabled_B", "")
            StringParse48 = Convert.ToDecimal(StringParse39)
            Dim SetButtonColorDisabled As Color 'injects color values back into settings memory
            SetButtonColorDisabled = Color.FromArgb(Convert.ToInt32(StringParse40), Convert.ToInt32(StringParse47), Convert.ToInt32(StringParse48))
            My.Settings.ButtonColorDisabled = SetButtonColorDisabled
        Catch ex As Exception
            MsgBox("Oops! ButtonColorDisabled values found. Not my fault...")
        End Try
        Try
            Dim StringParse1 As String
            ' This key and NoBouncingArrow are read from the Menu tweaks section even though they
            ' come after the color blocks. Each block names its own section, so the order of
            ' blocks here decides only the order of any failure messages.
            StringParse1 = INITOOL.GetString("Menu tweaks", "GameScreenThroughPause", "")
            My.Settings.GameScreenThroughPause = Convert.ToBoolean(StringParse1)
        Catch ex As Exception
            MsgBox("Oops! GameScreenThroughPause not found. Not my fault...")
        End Try
        Try
            Dim StringParse2 As String
            StringParse2 = INITOOL.GetString("Menu tweaks", "NoBouncingArrow", "")
            My.Settings.NoBouncingArrow = Convert.ToBoolean(StringParse2)
        Catch ex As Exception
            MsgBox("Oops! NoBouncingArrow not found. Not my fault...")
        End Try
        Try 'imports mouse lag and sensitivity
            Dim StringParse49 As String 'mouse lag
            Dim StringParse50 As Decimal
            ' Mouse lag and sensitivity get the parsed Decimal as is, without the times-100
            ' scaling used for the font sizes and scales. A file value of 0.5 is handed to the
            ' setting as 0.5.
            StringParse49 = INITOOL.GetString("GUI Tweaks", "MouseLagValue", "")
            StringParse50 = Convert.ToDecimal(StringParse49)
            My.Settings.MouseLagValue = StringParse50
        Catch ex As Exception
            MsgBox("Oops! MouseLagValue not found. Not my fault...")
        End Try
        Try
            Dim StringParse51 As String 'sensitivity
            Dim StringParse52 As Decimal
            StringParse51 = INITOOL.GetString("GUI Tweaks", "MouseSensitivityValue", "")
            StringParse52 = Convert.ToDecimal(StringParse51)
            My.Settings.MouseSensitivityValue = StringParse52
        Catch ex As Exception
            MsgBox("Oops! MouseSensitivityValue not found. Not my fault...")
        End Try
        Try
            Dim StringParse53 As String
            Dim StringParse54 As Decimal
            StringParse53 = INITOOL.GetString("GUI Tweaks", "LeaningSpeed", "")
            StringParse54 = Convert.ToDecimal(StringParse53)
            ' LeaningSpeed is scaled like the font sizes, so 0.75 in the file becomes 75.
            My.Settings.LeaningSpeed = StringParse54 * 100
        Catch ex As Exception
            MsgBox("Oops! LeaningSpeed not found. Not my fault...")
        End Try
        Try
            Dim StringParse55 As String
            StringParse55 = INITOOL.GetString("GUI Tweaks", "NoHeadBob", "")
            My.Settings.NoHeadBob = Convert.ToBoolean(StringParse55)
        Catch ex As Exception
            MsgBox("Oops! NoHeadBob not found. Not my fault...")
        End Try
        Try
            Dim StringParse56 As String
            StringParse56 = INITOOL.GetString("GUI Tweaks", "NoZoomOverlay", "")
            My.Settings.NoZoomOverlay = Convert.ToBoolean(StringParse56)
        Catch ex As Exception
            MsgBox("Oops! NoZoomOverlay not found. Not my fault...")
        End Try
        Try
            Dim StringParse57 As String
            StringParse57 = INITOOL.GetString("GUI Tweaks", "NoHealthBar", "")
            My.Settings.NoHealthBar = Convert.ToBoolean(StringParse57)
        Catch ex As Exception
            MsgBox("Oops! NoHealthBar not found. Not my fault...")
        End Try
        Try
            Dim StringParse58 As String
            ' The key name differs from the setting it fills, here NoClamps, so renaming either
            ' side must keep the pair in step. The same applies to NoItemGears and NoGears,
            ' NoItemNamesInHud and NoItemNames, No3rdPersonDeathCamera and No3rdDeathCam,
            ' NoLootPickupMessage and NoLootMessage, NoBackButtonInBooks and NoBackButton, and
            ' AlwaysShowHealthbar and AlwaysShowHealth.
            StringParse58 = INITOOL.GetString("GUI Tweaks", "NoClampsOnSelectionGears", "")
            My.Settings.NoClamps = Convert.ToBoolean(StringParse58)
        Catch ex As Exception
            MsgBox("Oops! NoClampsOnSelectionGears not found. Not my fault...")
        End Try
        Try
            Dim StringParse59 As String
            StringParse59 = INITOOL.GetString("GUI Tweaks", "NoItemGears", "")
            My.Settings.NoGears = Convert.ToBoolean(StringParse59)
        Catch ex As Exception
            MsgBox("Oops! NoGears not found. Not my fault...")
        End Try
        Try
            Dim StringParse60 As String
            StringParse60 = INITOOL.GetString("GUI Tweaks", "NoItemHUDGlow", "")
            My.Settings.NoItemHUDGlow = Convert.ToBoolean(StringParse60)
        Catch ex As Exception
            MsgBox("Oops! NoItemHUDGlow not found. Not my fault...")
        End Try
        Try
            Dim StringParse61 As String
            StringParse61 = INITOOL.GetString("GUI Tweaks", "NoNothingText", "")
            My.Settings.NoNothingText = Convert.ToBoolean(StringParse61)
        Catch ex As Exception
            MsgBox("Oops! NoNothingText not found. Not my fault...")
        End Try
        Try
            Dim StringParse62 As String
            StringParse62 = INITOOL.GetString("GUI Tweaks", "NoItemNamesInHud", "")
            My.Settings.NoItemNames = Convert.ToBoolean(StringParse62)
        Catch ex As Exception
            MsgBox("Oops! NoItemNamesInHud not found. Not my fault...")
        End Try
        Try
            Dim StringParse68 As String ' imports death cam tweak setting
            StringParse68 = INITOOL.GetString("GUI Tweaks", "No3rdPersonDeathCamera", "")
            My.Settings.No3rdDeathCam = Convert.ToBoolean(StringParse68)
        Catch ex As Exception
            MsgBox("Oops! No3rdPersonDeathCamera not found. Not my fault...")
        End Try
        Try
            Dim StringParse79 As String  ' loot message tweak
            StringParse79 = INITOOL.GetString("GUI Tweaks", "NoLootPickupMessage", "")
            My.Settings.NoLootMessage = Convert.ToBoolean(StringParse79)
        Catch ex As Exception
            MsgBox("Oops! NoLootPickupMessage not found. Not my fault...")
        End Try
        Try
            Dim StringParse80 As String ' no back button pls
            StringParse80 = INITOOL.GetString("GUI Tweaks", "NoBackButtonInBooks", "")
            My.Settings.NoBackButton = Convert.ToBoolean(StringParse80)
        Catch ex As Exception
            MsgBox("Oops! NoBackButtonInBooks not found. Not my fault...")
        End Try

        ' In the GUI Adjustments section, the three scale keys here and ItemDisplayScale and
        ' BJAnimSpeed below are multiplied by 100. AlwaysShowHealthbar, NoGamePauseWhileReading
        ' and NoLockPickWindow are read as flags.
        Try ' GUI Adjustments
            Dim StringParse63 As String
            Dim StringParse64 As Decimal
            StringParse63 = INITOOL.GetString("GUI Adjustments", "LightGemScale", "")
            StringParse64 = Convert.ToDecimal(StringParse63)
            ' For example, LightGemScale set to 1.5 in the file is stored as 150.
            My.Settings.LightGemScale = StringParse64 * 100
        Catch ex As Exception
            MsgBox("Oops! LightGemScale not found. Not my fault...")
        End Try
        Try
            Dim StringParse65 As String
            Dim StringParse66 As Decimal
            StringParse65 = INITOOL.GetString("GUI Adjustments", "CompassScale", "")
            StringParse66 = Convert.ToDecimal(StringParse65)
            My.Settings.CompassScale = StringParse66 * 100
        Catch ex As Exception
            MsgBox("Oops! CompassScale not found. Not my fault...")
        End Try
        Try
            Dim StringParse67 As String
            Dim StringParse69 As Decimal
            StringParse67 = INITOOL.GetString("GUI Adjustments", "HealthMeterScale", "")
            StringParse69 = Convert.ToDecimal(StringParse67)
            My.Settings.HealthMeterScale = StringParse69 * 100
        Catch ex As Exception
            MsgBox("Oops! HealthMeterScale not found. Not my fault...")
        End Try
        Try
            Dim StringParse70 As String
            StringParse70 = INITOOL.GetString("GUI Adjustments", "AlwaysShowHealthbar", "")
            My.Settings.AlwaysShowHealth = Convert.ToBoolean(StringParse70)
        Catch ex As Exception
            MsgBox("Oops! AlwaysShowHealthbar not found. Not my fault...")
        End Try
        Try
            Dim StringParse77 As String ' no game pause when reading/zoomed
            StringParse77 = INITOOL.GetString("GUI Adjustments", "NoGamePauseWhileReading", "")
            My.Settings.NoGamePauseWhileReading = Convert.ToBoolean(StringParse77)
        Catch ex As Exception
            MsgBox("Oops! NoGamePauseWhileReading not found. Not my fault...")
        End Try
        Try ' No lockpick window
            Dim StringParse78 As String
            StringParse78 = INITOOL.GetString("GUI Adjustments", "NoLockPickWindow", "")
            My.Settings.NoLockPickWindow = Convert.ToBoolean(StringParse78)
        Catch ex As Exception
            MsgBox("Oops! NoLockPickWindow not found. Not my fault...")
        End Try
        Try ' item display scale
            Dim StringParse81 As String
            Dim StringParse82 As Decimal
            StringParse81 = INITOOL.GetString("GUI Adjustments", "ItemDisplayScale", "")
            StringParse82 = Convert.ToDecimal(StringParse81)
            ' ItemDisplayScale follows the same rule, so 0.8 in the file becomes 80.
            My.Settings.ItemDisplayScale = StringParse82 * 100
        Catch ex As Exception
            MsgBox("Oops! ItemDisplayScale not found. Not my fault...")
        End Try
        Try ' BJ anim speed scale
            Dim StringParse83 As String
            Dim StringParse84 As Decimal
            StringParse83 = INITOOL.GetString("GUI Adjustments", "BJAnimSpeed", "")
            StringParse84 = Convert.ToDecimal(StringParse83)
            My.Settings.BJAnimSpeed = StringParse84 * 100
        Catch ex As Exception
            MsgBox("Oops! BJAnimSpeed not found. Not my fault...")
        End Try
        ' The four difficulty levels share one Try block and are assigned one after another, so a
        ' bad value stops the block part way. If VisAcuValueHard fails to parse, Easy and Normal
        ' are already updated while Hard and Expert keep their old values, and one message covers
        ' the whole group.
        Try ' visual acuity adjustments
            Dim VisAcuStringParsed0 As String
            Dim VisAcuDecParsed0 As Decimal
            VisAcuStringParsed0 = INITOOL.GetString("Difficulty Adjustments", "VisAcuValueEasy", "")
            VisAcuDecParsed0 = Convert.ToDecimal(VisAcuStringParsed0)
            My.Settings.VisAcuValueEasy = VisAcuDecParsed0 * 100
            Dim VisAcuStringParsed1 As String
            Dim VisAcuDecParsed1 As Decimal
            VisAcuStringParsed1 = INITOOL.GetString("Difficulty Adjustments", "VisAcuValueNormal", "")
            VisAcuDecParsed1 = Convert.ToDecimal(VisAcuStringParsed1)
            My.Settings.VisAcuValueNormal = VisAcuDecParsed1 * 100
            Dim VisAcuStringParsed2 As String
            Dim VisAcuDecParsed2 As Decimal
            VisAcuStringParsed2 = INITOOL.GetString("Difficulty Adjustments", "VisAcuValueHard", "")
            VisAcuDecParsed2 = Convert.ToDecimal(VisAcuStringParsed2)
            My.Settings.VisAcuValueHard = VisAcuDecParsed2 * 100
            Dim VisAcuStringParsed3 As String
            Dim VisAcuDecParsed3 As Decimal
            ' The fourth level's key is VisAcuHardExpert, and it fills the setting of the same
            ' name, unlike the ...ValueExpert names used by the auditory and tactile groups.
            VisAcuStringParsed3 = INITOOL.GetString("Difficulty Adjustments", "VisAcuHardExpert", "")
            VisAcuDecParsed3 = Convert.ToDecimal(VisAcuStringParsed3)
            My.Settings.VisAcuHardExpert = VisAcuDecParsed3 * 100
        Catch ex As Exception
            MsgBox("Oops! Visual Acuity Multiplier values not found. Not my fault...")
        End Try
        ' Auditory acuity uses the same four-level, one-block layout as visual acuity, each level
        ' scaled by 100. A failure part way through leaves the earlier levels updated and the
        ' later ones as they were.
        Try ' import auditory acuity adjustments
            Dim AudAcuStringParsed0 As String
            Dim AudAcuDecParsed0 As Decimal
            AudAcuStringParsed0 = INITOOL.GetString("Difficulty Adjustments", "AudAcuValueEasy", "")
            AudAcuDecParsed0 = Convert.ToDecimal(AudAcuStringParsed0)
            My.Settings.AudAcuValueEasy = AudAcuDecParsed0 * 100
            Dim AudAcuStringParsed1 As String
            Dim AudAcuDecParsed1 As Decimal
            AudAcuStringParsed1 = INITOOL.GetString("Difficulty Adjustments", "AudAcuValueNormal", "")
            AudAcuDecParsed1 = Convert.ToDecimal(AudAcuStringParsed1)
            My.Settings.AudAcuValueNormal = AudAcuDecParsed1 * 100
            Dim AudAcuStringParsed2 As String
            Dim AudAcuDecParsed2 As Decimal
            AudAcuStringParsed2 = INITOOL.GetString("Difficulty Adjustments", "AudAcuValueHard", "")
            AudAcuDecParsed2 = Convert.ToDecimal(AudAcuStringParsed2)
            My.Settings.AudAcuValueHard = AudAcuDecParsed2 * 100
            Dim AudAcuStringParsed3 As String
            Dim AudAcuDecParsed3 As Decimal
            AudAcuStringParsed3 = INITOOL.GetString("Difficulty Adjustments", "AudAcuValueExpert", "")
            AudAcuDecParsed3 = Convert.ToDecimal(AudAcuStringParsed3)
            My.Settings.AudAcuValueExpert = AudAcuDecParsed3 * 100
        Catch ex As Exception
            MsgBox("Oops! Auditory Acuity Multiplier values not found. Not my fault...")
        End Try
        ' Tactile acuity repeats the pattern: Easy, Normal, Hard and Expert are read in that order
        ' and each is stored times 100.
        Try 'import tactile acuity adjustments
            Dim TactAcuStringParsed0 As String
            Dim TactAcuDecParsed0 As Decimal
            TactAcuStringParsed0 = INITOOL.GetString("Difficulty Adjustments", "TactAcuValueEasy", "")
            TactAcuDecParsed0 = Convert.ToDecimal(TactAcuStringParsed0)
            My.Settings.TactAcuValueEasy = TactAcuDecParsed0 * 100
            Dim TactAcuStringParsed1 As String
            Dim TactAcuDecParsed1 As Decimal
            TactAcuStringParsed1 = INITOOL.GetString("Difficulty Adjustments", "TactAcuValueNormal", "")
            TactAcuDecParsed1 = Convert.ToDecimal(TactAcuStringParsed1)
            My.Settings.TactAcuValueNormal = TactAcuDecParsed1 * 100
            Dim TactAcuStringParsed2 As String
            Dim TactAcuDecParsed2 As Decimal
            TactAcuStringParsed2 = INITOOL.GetString("Difficulty Adjustments", "TactAcuValueHard", "")
            TactAcuDecParsed2 = Convert.ToDecimal(TactAcuStringParsed2)
            My.Settings.TactAcuValueHard = TactAcuDecParsed2 * 100
            Dim TactAcuStringParsed3 As String
            Dim TactAcuDecParsed3 As Decimal
            TactAcuStringParsed3 = INITOOL.GetString("Difficulty Adjustments", "TactAcuValueExpert", "")
            TactAcuDecParsed3 = Convert.ToDecimal(TactAcuStringParsed3)
            My.Settings.TactAcuValueExpert = TactAcuDecParsed3 * 100
        Catch ex As Exception
            MsgBox("Oops! Tactile Acuity Multiplier values not found. Not my fault...")
        End Try
        ' Hitpoint multipliers use their own key prefix, HitpointsMultValue, followed by the
        ' level. As before, the levels are stored times 100 and assigned in sequence inside one
        ' block.
        Try ' import hitpoints multiplier adjustments
            Dim HP_StringParse1 As String
            Dim HP_DecimalParse1 As Decimal
            HP_StringParse1 = INITOOL.GetString("Difficulty Adjustments", "HitpointsMultValueEasy", "")
            HP_DecimalParse1 = Convert.ToDecimal(HP_StringParse1)
            ' For example, HitpointsMultValueEasy set to 0.8 in the file is stored as 80, and 1 is
            ' stored as 100.
            My.Settings.HitpointsMultValueEasy = HP_DecimalParse1 * 100
            Dim HP_StringParse2 As String
            Dim HP_DecimalParse2 As Decimal
            HP_StringParse2 = INITOOL.GetString("Difficulty Adjustments", "HitpointsMultValueNormal", "")
            HP_DecimalParse2 = Convert.ToDecimal(HP_StringParse2)
            My.Settings.HitpointsMultValueNormal = HP_DecimalParse2 * 100
            Dim HP_StringParse3 As String
            Dim HP_DecimalParse3 As Decimal
            HP_StringParse3 = INITOOL.GetString("Difficulty Adjustments", "HitpointsMultValueHard", "")
            HP_DecimalParse3 = Convert.ToDecimal(HP_StringParse3)
            My.Settings.HitpointsMultValueHard = HP_DecimalParse3 * 100
            Dim HP_StringParse4 As String
            Dim HP_DecimalParse4 As Decimal
            HP_StringParse4 = INITOOL.GetString("Difficulty Adjustments", "HitpointsMultValueExpert", "")
            HP_DecimalParse4 = Convert.ToDecimal(HP_StringParse4)
            My.Settings.HitpointsMultValueExpert = HP_DecimalParse4 * 100
        Catch ex As Exception
            MsgBox("Oops! Hitpoints Multiplier values not found. Not my fault...")
        End Try
        ' Combat speed multipliers are read the same way. A value that fails to parse at Normal
        ' leaves Easy updated and Normal, Hard and Expert unchanged.
        Try ' import combat speed multiplier adjustments
            Dim CS_StringParse1 As String
            Dim CS_DecimalParse1 As Decimal
            CS_StringParse1 = INITOOL.GetString("Difficulty Adjustments", "CombatSpeedMultValueEasy", "")
            CS_DecimalParse1 = Convert.ToDecimal(CS_StringParse1)
            My.Settings.CombatSpeedMultValueEasy = CS_DecimalParse1 * 100
            Dim CS_StringParse2 As String
            Dim CS_DecimalParse2 As Decimal
            CS_StringParse2 = INITOOL.GetString("Difficulty Adjustments", "CombatSpeedMultValueNormal", "")
            CS_DecimalParse2 = Convert.ToDecimal(CS_StringParse2)
            My.Settings.CombatSpeedMultValueNormal = CS_DecimalParse2 * 100
            Dim CS_StringParse3 As String
            Dim CS_DecimalParse3 As Decimal
            CS_StringParse3 = INITOOL.GetString("Difficulty Adjustments", "CombatSpeedMultValueHard", "")
            CS_DecimalParse3 = Convert.ToDecimal(CS_StringParse3)
            My.Settings.CombatSpeedMultValueHard = CS_DecimalParse3 * 100
            Dim CS_StringParse4 As String
            Dim CS_DecimalParse4 As Decimal
            CS_StringParse4 = INITOOL.GetString("Difficulty Adjustments", "CombatSpeedMultValueExpert", "")
            CS_DecimalParse4 = Convert.ToDecimal(CS_StringParse4)
            My.Settings.CombatSpeedMultValueExpert = CS_DecimalParse4 * 100
        Catch ex As Exception
            MsgBox("Oops! Combat Speed Multiplier values not found. Not my fault...")
        End Try
        ' AI to player damage keys drop the "Value" part used by the other multiplier keys
        ' (AIPlayerDamageMultEasy and so on). Their setting names match the key names one for one.
        Try ' import AI to Player Damage multipliers.
            Dim AI2P_StringParse1 As String
            Dim AI2P_DecimalParse1 As Decimal
            AI2P_StringParse1 = INITOOL.GetString("Difficulty Adjustments", "AIPlayerDamageMultEasy", "")
            AI2P_DecimalParse1 = Convert.ToDecimal(AI2P_StringParse1)
            ' Stored times 100, so a damage multiplier of 2 in the file becomes 200.
            My.Settings.AIPlayerDamageMultEasy = AI2P_DecimalParse1 * 100
            Dim AI2P_StringParse2 As String
            Dim AI2P_DecimalParse2 As Decimal
            AI2P_StringParse2 = INITOOL.GetString("Difficulty Adjustments", "AIPlayerDamageMultNormal", "")
            AI2P_DecimalParse2 = Convert.ToDecimal(AI2P_StringParse2)
            My.Settings.AIPlayerDamageMultNormal = AI2P_DecimalParse2 * 100
            Dim AI2P_StringParse3 As String
            Dim AI2P_DecimalParse3 As Decimal
            AI2P_StringParse3 = INITOOL.GetString("Difficulty Adjustments", "AIPlayerDamageMultHard", "")
            AI2P_DecimalParse3 = Convert.ToDecimal(AI2P_StringParse3)
            My.Settings.AIPlayerDamageMultHard = AI2P_DecimalParse3 * 100
            Dim AI2P_StringParse4 As String
            Dim AI2P_DecimalParse4 As Decimal
            AI2P_StringParse4 = INITOOL.GetString("Difficulty Adjustments", "AIPlayerDamageMultExpert", "")
            AI2P_DecimalParse4 = Convert.ToDecimal(AI2P_StringParse4)
            My.Settings.AIPlayerDamageMultExpert = AI2P_DecimalParse4 * 100
        Catch ex As Exception
            MsgBox("Oops! AI to Player Damage Multiplier values not found. Not my fault...")
        End Try

        Catch ex As Exception
            ' Reached only by exceptions that escape the inner handlers. After this box is shown,
            ' the method still returns Nothing.
            MsgBox("Oops! One of your values is missing. Not my fault...")
        End Try
        ' Every run that gets past the clsIniFile constructor ends here with Nothing, however many
        ' values were imported; the results are the My.Settings values set above.
        Return Nothing

    End Function
End Class
