''' <summary>
''' Pushes the tweaker's saved options from My.Settings into a game installation whose root folder
''' is read from the statlblTDSInstall label on the T3GTweak form. Key-by-key edits go through
''' clsIniFile objects over DEFAULT.INI, T3PlayerAnims.ini, T3UI.ini, T3UILights.ini and
''' T3UISoup.ini. HelpText.sch, Quotes.sch, UI.sch, Inventory.sch and T3Camera.ini are instead
''' replaced whole by text held in My.Resources, each after a one-time .bak copy. Each toggle writes
''' a value in both of its branches, so switching an option back off puts the stock value back on
''' the next run. After the writes, trackbar values are refreshed through clsMulltiForms1 and a
''' message box confirms.
''' </summary>
Public Class clsApplyConfig

    ''' <summary>
    ''' Takes no arguments: every input comes from My.Settings or the form label, and every output
    ''' is a file write. The label must therefore already hold the install path before this is
    ''' called. Steps run strictly top to bottom. If any step throws, writes already made stay on
    ''' disk, the rest are skipped, and the trackbar refresh and message box at the end do not run.
    ''' </summary>
    Public Shared Function ApplyConfig() As CallType()
        ' The game's files hold numbers with a decimal point, so they are written in the invariant
        ' culture whatever the regional settings; the user's culture is back for the window.
        Dim UserCulture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        ' The culture is given back in Finally, so a run that throws leaves the window's own.
        Try

        ' The System folder holds the .ini files edited below. The trailing backslash lets file
        ' names be appended directly, so a label reading <install> gives
        ' <install>\System\DEFAULT.INI.
        Dim T3SystemFolder As String
        T3SystemFolder = My.Forms.T3GTweak.statlblTDSInstall.Text & "\System\"


        Dim HelpTextPath As String
        Dim QuotesPath As String
        Dim UIPath As String
        Dim InventoryPath As String


        ' Same label text but without the System suffix. The .sch paths below start from here and
        ' supply their own leading backslash.
        Dim T3TDSFolder As String
        T3TDSFolder = My.Forms.T3GTweak.statlblTDSInstall.Text

        ' Each clsIniFile wraps one file and is used here only through WriteString(section, key,
        ' value). These files are therefore edited key by key, and any key not named in this
        ' method keeps whatever value it already had.
        Dim inidefault As New clsIniFile(T3SystemFolder & "DEFAULT.INI")
        ' T3Camera.ini is kept as a bare path rather than a clsIniFile because, further down, it
        ' is backed up and overwritten whole from a resource instead of being edited by key.
        Dim iniT3Camera As String = T3SystemFolder & "T3Camera.ini"
        Dim T3PlayerAnimsINI As New clsIniFile(T3SystemFolder & "T3PlayerAnims.ini")
        Dim T3UIINI As New clsIniFile(T3SystemFolder & "T3UI.ini")
        Dim T3UILightsINI As New clsIniFile(T3SystemFolder & "T3UILights.ini")
        Dim T3UISoupINI As New clsIniFile(T3SystemFolder & "T3UISoup.ini")

        ' The four .sch files under Books\English are never edited by key. Each one is copied to a
        ' .bak once and then replaced whole by resource text later in this method.
        HelpTextPath = T3TDSFolder & "\CONTENT\T3\Books\English\HelpText.sch"

        QuotesPath = T3TDSFolder & "\CONTENT\T3\Books\English\String_Tags\Quotes.sch"

        UIPath = T3TDSFolder & "\CONTENT\T3\Books\English\String_Tags\UI.sch"

        InventoryPath = T3TDSFolder & "\CONTENT\T3\Books\English\String_Tags\Inventory.sch"

        'if statement for no Intro Movies
        If My.Settings.NoOpeningMov Then

            ' Both branches of this toggle, like the others, write a value. The files are edited
            ' in place and nothing else resets them, so the else branch is what restores the stock
            ' value after an option is switched off.
            inidefault.WriteString("PCStartup", "ShowIntroMovies", "False")

        Else


            inidefault.WriteString("PCStartup", "ShowIntroMovies", "True")

        End If

        'if statement for Intro Movie On Start
        If My.Settings.IntroMovOnStart Then

            ' The single trailer path goes to both ShortIntroMovies and its __t twin, so the two
            ' keys always agree. The paths are fixed strings and do not follow the install folder
            ' read from the label.
            inidefault.WriteString("PCStartup", "ShortIntroMovies", "d:\content\t3\VideoTextures\ThiefTrailerNoESRB.bik")
            inidefault.WriteString("PCStartup", "ShortIntroMovies__t", "d:\content\t3\VideoTextures\ThiefTrailerNoESRB.bik")

        Else

            ' The off branch restores a semicolon-separated list of five .bik files, written
            ' identically to both keys.
            inidefault.WriteString("PCStartup", "ShortIntroMovies", "d:\content\t3\VideoTextures\eidos-logo.bik;d:\content\t3\VideoTextures\ionstorm-logo.bik;d:\content\t3\VideoTextures\Copyright.bik;d:\content\t3\VideoTextures\nvidia.bik;d:\content\t3\VideoTextures\eax.bik")
            inidefault.WriteString("PCStartup", "ShortIntroMovies__t", "d:\content\t3\VideoTextures\eidos-logo.bik;d:\content\t3\VideoTextures\ionstorm-logo.bik;d:\content\t3\VideoTextures\Copyright.bik;d:\content\t3\VideoTextures\nvidia.bik;d:\content\t3\VideoTextures\eax.bik")

        End If

        'if loop for 3D logo

        If My.Settings.No3DLogo Then

            ' Hiding uses two means at once: Active set to NOT, and all three scale axes set to 0.
            ' The else branch writes VISIBLE and 1 to the same keys, so a later run undoes both
            ' parts together.
            T3UIINI.WriteString("MainMenuTitleObject", "Active", "NOT")
            T3UIINI.WriteString("MainMenuDeadlyShadowsTitle", "Active", "NOT")
            T3UIINI.WriteString("MainMenuTitleObject", "Scale_X", "0")
            T3UIINI.WriteString("MainMenuTitleObject", "Scale_Y", "0")
            T3UIINI.WriteString("MainMenuTitleObject", "Scale_Z", "0")

        Else

            T3UIINI.WriteString("MainMenuTitleObject", "Active", "VISIBLE")
            T3UIINI.WriteString("MainMenuDeadlyShadowsTitle", "Active", "VISIBLE")
            T3UIINI.WriteString("MainMenuTitleObject", "Scale_X", "1")
            T3UIINI.WriteString("MainMenuTitleObject", "Scale_Y", "1")
            T3UIINI.WriteString("MainMenuTitleObject", "Scale_Z", "1")

        End If

        'if loop for version number
        If My.Settings.NoVersionNumber Then

            ' Only the Active key is toggled for the version text; unlike the title objects, it
            ' gets no scale keys.
            T3UIINI.WriteString("VersionText", "Active", "NOT")

        Else

            T3UIINI.WriteString("VersionText", "Active", "VISIBLE")

        End If

        'if statement for tip font sizes, and taking into account minimalism here
        If Not My.Settings.MinimalistInstall Then

            ' The setting is a percentage. In Visual Basic, / is floating-point division, so a
            ' LoadTipFontSize of 85 becomes 0.85, Format gives "0.85", and the stored value is
            ' Papyrus_21,0.85,0.80. Because the invariant culture is in force, the decimal mark is
            ' a point.
            inidefault.WriteString("FontMappings", "Papyrus14__tp", "Papyrus_21," & Format((My.Settings.LoadTipFontSize / 100), "0.00") & ",0.80")
            inidefault.WriteString("FontMappings", "Papyrus14__p", "Papyrus_21," & Format((My.Settings.LoadTipFontSize / 100), "0.00") & ",0.80")

        Else

            ' The minimalist branch maps to oldthief_font and writes Papyrus14__tp plus
            ' oldthief_font21__tp, not Papyrus14__p. Whatever Papyrus14__p held from an earlier
            ' run is therefore left as it was.
            inidefault.WriteString("FontMappings", "Papyrus14__tp", "oldthief_font," & Format((My.Settings.LoadTipFontSize / 100), "0.00") & ",0.80")
            inidefault.WriteString("FontMappings", "oldthief_font21__tp", "oldthief_font," & Format((My.Settings.LoadTipFontSize / 100), "0.00") & ",0.80")

        End If

        'if statement for book font sizes, and taking into account minimalism here
        If Not My.Settings.MinimalistInstall Then

            ' Same scheme for the book and subtitle fonts, driven by SubTitleFontSize: a value of
            ' 120 gives Papyrus_21,1.20,0.80.
            inidefault.WriteString("FontMappings", "Papyrus12__tp", "Papyrus_21," & Format((My.Settings.SubTitleFontSize / 100), "0.00") & ",0.80")
            inidefault.WriteString("FontMappings", "Papyrus12__p", "Papyrus_21," & Format((My.Settings.SubTitleFontSize / 100), "0.00") & ",0.80")

        Else

            ' In the minimalist branch, Papyrus12__tp is paired with oldthief_font23__tp, and
            ' Papyrus12__p is not touched.
            inidefault.WriteString("FontMappings", "Papyrus12__tp", "oldthief_font," & Format((My.Settings.SubTitleFontSize / 100), "0.00") & ",0.80")
            inidefault.WriteString("FontMappings", "oldthief_font23__tp", "oldthief_font," & Format((My.Settings.SubTitleFontSize / 100), "0.00") & ",0.80")

        End If

        'if statement for Removing Looting Tips, and make backup or always off if file is already there
        If My.Computer.FileSystem.FileExists(HelpTextPath & ".bak") Then

        Else

            ' This copy runs only when no .bak exists yet, so the first backup keeps the file as
            ' it was before this tool ever replaced it, and later runs never overwrite it. The
            ' copy has to come before the WriteAllText below, or the backup would hold the tool's
            ' own text. If HelpText.sch itself is missing, CopyFile throws and nothing after this
            ' point is written.
            My.Computer.FileSystem.CopyFile(HelpTextPath, HelpTextPath & ".bak", True)

        End If

        If My.Settings.NoLoadTips Then

            ' WriteAllText with append set to False replaces the whole file. On the .NET
            ' Framework, Encoding.Default is the system's ANSI code page, so the resource text is
            ' written in that encoding rather than UTF-8.
            My.Computer.FileSystem.WriteAllText(HelpTextPath, My.Resources.HelpTextNew, False, System.Text.Encoding.Default)

        Else

            My.Computer.FileSystem.WriteAllText(HelpTextPath, My.Resources.HelpText, False, System.Text.Encoding.Default)

        End If

        'if statement for Random Loading Tips

        If My.Computer.FileSystem.FileExists(QuotesPath & ".bak") Then

        Else

            ' Same back-up-once rule as HelpText.sch: an existing Quotes.sch.bak is never
            ' replaced.
            My.Computer.FileSystem.CopyFile(QuotesPath, QuotesPath & ".bak", True)

        End If

        ' NoFlavorText is tested first, so it wins over MinimalistInstall. MinimalistInstall only
        ' chooses between the two full quote sets when flavour text is kept.
        If My.Settings.NoFlavorText Then


            My.Computer.FileSystem.WriteAllText(QuotesPath, My.Resources.QuotesNew, False, System.Text.Encoding.Default)

        Else

            If Not My.Settings.MinimalistInstall Then

                My.Computer.FileSystem.WriteAllText(QuotesPath, My.Resources.Quotes, False, System.Text.Encoding.Default)

            Else

                My.Computer.FileSystem.WriteAllText(QuotesPath, My.Resources.QuotesMinimalist, False, System.Text.Encoding.Default)

            End If

        End If

        'if statement for lights popping on when engaging shop and map etc.
        If My.Settings.NoPopupLighting Then

            ' Only Active is toggled here. The colour keys of these same two lights are written
            ' further down from HUDColor, whichever way this choice goes.
            T3UILightsINI.WriteString("MetaGameLight_1", "Active", "NOT")
            T3UILightsINI.WriteString("MetaGameLight_2", "Active", "NOT")


        Else

            T3UILightsINI.WriteString("MetaGameLight_1", "Active", "VISIBLE")
            T3UILightsINI.WriteString("MetaGameLight_2", "Active", "VISIBLE")


        End If

        'if statement to disable bluebg fog
        If My.Settings.NoBlueBGFog Then

            ' The fog is switched through the Active key of the SmokeySoup section in
            ' T3UISoup.ini, the only key this method writes to that file.
            T3UISoupINI.WriteString("SmokeySoup", "Active", "NOT")

        Else

            T3UISoupINI.WriteString("SmokeySoup", "Active", "VISIBLE")

        End If

        'if statement for Pausing with out black screen
        If My.Settings.GameScreenThroughPause Then

            ' The key is BlackScreen, so its value is the inverse of the setting: the option being
            ' on writes FALSE.
            T3UIINI.WriteString("PauseWindow", "BlackScreen", "FALSE")


        Else

            T3UIINI.WriteString("PauseWindow", "BlackScreen", "TRUE")


        End If

        'if statement for bouncing arrow
        If My.Settings.NoBouncingArrow Then

            ' Same two-part hiding as the 3D logo: Active set to NOT, plus zero on all three scale
            ' axes, with VISIBLE and 1 restored in the else branch.
            T3UIINI.WriteString("DefaultBouncingArrow", "Active", "NOT")
            T3UIINI.WriteString("DefaultBouncingArrow", "Scale_X", "0")
            T3UIINI.WriteString("DefaultBouncingArrow", "Scale_Y", "0")
            T3UIINI.WriteString("DefaultBouncingArrow", "Scale_Z", "0")

        Else

            T3UIINI.WriteString("DefaultBouncingArrow", "Active", "VISIBLE")
            T3UIINI.WriteString("DefaultBouncingArrow", "Scale_X", "1")
            T3UIINI.WriteString("DefaultBouncingArrow", "Scale_Y", "1")
            T3UIINI.WriteString("DefaultBouncingArrow", "Scale_Z", "1")

        End If
        'statements for Mouse Lag and Mouse Sensitivty
        inidefault.WriteString("Flesh", "MouseLagThreshold", My.Settings.MouseLagValue)

        ' Unlike the percentages elsewhere, these two values are passed through without Format. If
        ' either setting is not a string, its conversion to text happens under the invariant
        ' culture set above.
        inidefault.WriteString("Engine.PlayerInput", "MouseSensitivity", My.Settings.MouseSensitivityValue)

        'statements for leaning speed 
        T3PlayerAnimsINI.WriteString("LeanLeftStart", "Speed", Format((My.Settings.LeaningSpeed / 100), "0.00"))
        ' Together with LeanLeftStart above, all twelve lean animations, standing and crouching,
        ' share one speed from LeaningSpeed. A value of 100 gives "1.00" and 150 gives "1.50".
        T3PlayerAnimsINI.WriteString("LeanLeftMid", "Speed", Format((My.Settings.LeaningSpeed / 100), "0.00"))
        T3PlayerAnimsINI.WriteString("LeanLeftEnd", "Speed", Format((My.Settings.LeaningSpeed / 100), "0.00"))
        T3PlayerAnimsINI.WriteString("LeanRightStart", "Speed", Format((My.Settings.LeaningSpeed / 100), "0.00"))
        T3PlayerAnimsINI.WriteString("LeanRightMid", "Speed", Format((My.Settings.LeaningSpeed / 100), "0.00"))
        T3PlayerAnimsINI.WriteString("LeanRightEnd", "Speed", Format((My.Settings.LeaningSpeed / 100), "0.00"))
        T3PlayerAnimsINI.WriteString("LeanLeftStartCrouching", "Speed", Format((My.Settings.LeaningSpeed / 100), "0.00"))
        T3PlayerAnimsINI.WriteString("LeanLeftMidCrouching", "Speed", Format((My.Settings.LeaningSpeed / 100), "0.00"))
        T3PlayerAnimsINI.WriteString("LeanLeftEndCrouching", "Speed", Format((My.Settings.LeaningSpeed / 100), "0.00"))
        T3PlayerAnimsINI.WriteString("LeanRightStartCrouching", "Speed", Format((My.Settings.LeaningSpeed / 100), "0.00"))
        T3PlayerAnimsINI.WriteString("LeanRightMidCrouching", "Speed", Format((My.Settings.LeaningSpeed / 100), "0.00"))
        T3PlayerAnimsINI.WriteString("LeanRightEndCrouching", "Speed", Format((My.Settings.LeaningSpeed / 100), "0.00"))

        If My.Settings.NoHeadBob Then

            ' The setting maps directly to the key: NoHeadBob on writes translate=true to all six
            ' Forward animations, and off writes false.
            T3PlayerAnimsINI.WriteString("Forward1", "translate", "true")
            T3PlayerAnimsINI.WriteString("Forward2", "translate", "true")
            T3PlayerAnimsINI.WriteString("Forward3", "translate", "true")
            T3PlayerAnimsINI.WriteString("Forward4", "translate", "true")
            T3PlayerAnimsINI.WriteString("Forward5", "translate", "true")
            T3PlayerAnimsINI.WriteString("Forward6", "translate", "true")

        Else

            T3PlayerAnimsINI.WriteString("Forward1", "translate", "false")
            T3PlayerAnimsINI.WriteString("Forward2", "translate", "false")
            T3PlayerAnimsINI.WriteString("Forward3", "translate", "false")
            T3PlayerAnimsINI.WriteString("Forward4", "translate", "false")
            T3PlayerAnimsINI.WriteString("Forward5", "translate", "false")
            T3PlayerAnimsINI.WriteString("Forward6", "translate", "false")

        End If

        'if loop for Zoom over lay

        If My.Settings.NoZoomOverlay Then

            ' Both branches keep EnableCameraOverlays at True. Only the first overlay slot
            ' changes: it becomes 0 when the zoom overlay is removed and MechEyeOverlay when it is
            ' kept.
            inidefault.WriteString("CameraOverlays", "EnableCameraOverlays", "True")
            inidefault.WriteString("CameraOverlays", "CameraOverlay_0__t", "0")

        Else

            inidefault.WriteString("CameraOverlays", "EnableCameraOverlays", "True")
            inidefault.WriteString("CameraOverlays", "CameraOverlay_0__t", "MechEyeOverlay")

        End If

        'if loop for never showing health bar
        If My.Settings.NoHealthBar Then

            ' These sections are written with a lowercase active key, as they stand, while other
            ' sections use Active.
            T3UIINI.WriteString("HealthMeter", "active", "NOT")


        Else


            T3UIINI.WriteString("HealthMeter", "active", "VISIBLE")

        End If

        'if loop for No Clamps
        If My.Settings.NoClamps Then

            ' All four item and weapon highlight windows are switched together, so they are either
            ' all shown or all hidden.
            T3UIINI.WriteString("ItemHilightWindow_1", "active", "NOT")
            T3UIINI.WriteString("ItemHilightWindow_2", "active", "NOT")
            T3UIINI.WriteString("WeaponHilightWindow_1", "active", "NOT")
            T3UIINI.WriteString("WeaponHilightWindow_2", "active", "NOT")


        Else


            T3UIINI.WriteString("ItemHilightWindow_1", "active", "VISIBLE")
            T3UIINI.WriteString("ItemHilightWindow_2", "active", "VISIBLE")
            T3UIINI.WriteString("WeaponHilightWindow_1", "active", "VISIBLE")
            T3UIINI.WriteString("WeaponHilightWindow_2", "active", "VISIBLE")

        End If


        'if statment to disable item hud glow
        If My.Settings.NoItemHUDGlow Then

            ' The glow is hidden by both Active and zero scale. The ten cycle windows, five for
            ' items and five for weapons, are only set to NOT. The else branch restores all
            ' fourteen keys.
            T3UIINI.WriteString("ItemBackgroundGlow", "active", "NOT")
            T3UIINI.WriteString("ItemBackgroundGlow", "Scale_X", "0")
            T3UIINI.WriteString("ItemBackgroundGlow", "Scale_Y", "0")
            T3UIINI.WriteString("ItemBackgroundGlow", "Scale_Z", "0")
            T3UIINI.WriteString("NextNextItemWindow", "active", "NOT")
            T3UIINI.WriteString("NextItemWindow", "active", "NOT")
            T3UIINI.WriteString("CurrentItemWindow", "active", "NOT")
            T3UIINI.WriteString("PreviousItemWindow", "active", "NOT")
            T3UIINI.WriteString("PrevPrevItemWindow", "active", "NOT")
            T3UIINI.WriteString("PrevPrevWeaponWindow", "active", "NOT")
            T3UIINI.WriteString("PreviousWeaponWindow", "active", "NOT")
            T3UIINI.WriteString("CurrentWeaponWindow", "active", "NOT")
            T3UIINI.WriteString("NextWeaponWindow", "active", "NOT")
            T3UIINI.WriteString("NextNextWeaponWindow", "active", "NOT")


        Else

            T3UIINI.WriteString("ItemBackgroundGlow", "active", "VISIBLE")
            T3UIINI.WriteString("ItemBackgroundGlow", "Scale_X", "1")
            T3UIINI.WriteString("ItemBackgroundGlow", "Scale_Y", "1")
            T3UIINI.WriteString("ItemBackgroundGlow", "Scale_Z", "1")
            T3UIINI.WriteString("NextNextItemWindow", "active", "VISIBLE")
            T3UIINI.WriteString("NextItemWindow", "active", "VISIBLE")
            T3UIINI.WriteString("CurrentItemWindow", "active", "VISIBLE")
            T3UIINI.WriteString("PreviousItemWindow", "active", "VISIBLE")
            T3UIINI.WriteString("PrevPrevItemWindow", "active", "VISIBLE")
            T3UIINI.WriteString("PrevPrevWeaponWindow", "active", "VISIBLE")
            T3UIINI.WriteString("PreviousWeaponWindow", "active", "VISIBLE")
            T3UIINI.WriteString("CurrentWeaponWindow", "active", "VISIBLE")
            T3UIINI.WriteString("NextWeaponWindow", "active", "VISIBLE")
            T3UIINI.WriteString("NextNextWeaponWindow", "active", "VISIBLE")

        End If

        'is statment to disable gears
        If My.Settings.NoGears Then

            ' The gears window uses the same two-part hiding as the glow, with both Active and its
            ' three scale axes written in each branch.
            T3UIINI.WriteString("ItemBackgroundWindow", "active", "NOT")
            T3UIINI.WriteString("ItemBackgroundWindow", "Scale_X", "0")
            T3UIINI.WriteString("ItemBackgroundWindow", "Scale_Y", "0")
            T3UIINI.WriteString("ItemBackgroundWindow", "Scale_Z", "0")


        Else

            T3UIINI.WriteString("ItemBackgroundWindow", "active", "VISIBLE")
            T3UIINI.WriteString("ItemBackgroundWindow", "Scale_X", "1")
            T3UIINI.WriteString("ItemBackgroundWindow", "Scale_Y", "1")
            T3UIINI.WriteString("ItemBackgroundWindow", "Scale_Z", "1")

        End If


        'if statement for no Nothing feature in UI.sch
        If My.Computer.FileSystem.FileExists(UIPath & ".bak") Then

        Else

            ' Same back-up-once rule as the other .sch files, taken before any of the four writes
            ' below.
            My.Computer.FileSystem.CopyFile(UIPath, UIPath & ".bak", True)

        End If

        ' These four Ifs cover every pairing of NoNothingText and NoLootMessage, so exactly one
        ' resource is written. Not binds tighter than And, so this test reads (Not A) And (Not B).
        ' For example, NoNothingText True with NoLootMessage False matches only the second test
        ' and writes UINoNothing.
        If Not My.Settings.NoNothingText And Not My.Settings.NoLootMessage Then

            My.Computer.FileSystem.WriteAllText(UIPath, My.Resources.UI, False, System.Text.Encoding.Default)

        End If

        If My.Settings.NoNothingText And Not My.Settings.NoLootMessage Then

            My.Computer.FileSystem.WriteAllText(UIPath, My.Resources.UINoNothing, False, System.Text.Encoding.Default)

        End If

        If Not My.Settings.NoNothingText And My.Settings.NoLootMessage Then

            My.Computer.FileSystem.WriteAllText(UIPath, My.Resources.UINoLoot, False, System.Text.Encoding.Default)

        End If

        If My.Settings.NoNothingText And My.Settings.NoLootMessage Then

            My.Computer.FileSystem.WriteAllText(UIPath, My.Resources.UINoNothingLoot, False, System.Text.Encoding.Default)

        End If


        ' Inventory.sch follows the same back-up-once rule before being replaced.
        If My.Computer.FileSystem.FileExists(InventoryPath & ".bak") Then

        Else

            My.Computer.FileSystem.CopyFile(InventoryPath, InventoryPath & ".bak", True)

        End If

        'if loop for No Names Under items
        If My.Settings.NoItemNames Then

            ' NoItemNames wins over MinimalistInstall, as with the quotes. MinimalistInstall only
            ' chooses between the two full inventory texts.
            My.Computer.FileSystem.WriteAllText(InventoryPath, My.Resources.InventoryNoItemsWeaponNames, False, System.Text.Encoding.Default)

        Else

            If Not My.Settings.MinimalistInstall Then

                My.Computer.FileSystem.WriteAllText(InventoryPath, My.Resources.Inventory, False, System.Text.Encoding.Default)

            Else

                My.Computer.FileSystem.WriteAllText(InventoryPath, My.Resources.InventoryMinimalist, False, System.Text.Encoding.Default)

            End If

        End If
        'if statement for deat camera

        If My.Computer.FileSystem.FileExists(iniT3Camera & ".bak") Then

        Else

            ' T3Camera.ini sits in the System folder, but it follows the same back-up-once and
            ' replace-whole rule as the .sch files rather than being edited by key.
            My.Computer.FileSystem.CopyFile(iniT3Camera, iniT3Camera & ".bak", True)

        End If

        If My.Settings.No3rdDeathCam Then

            ' No3rdDeathCam wins over MinimalistInstall; Minimalist only picks between the two
            ' full camera files.
            My.Computer.FileSystem.WriteAllText(iniT3Camera, My.Resources.T3CameraNew, False, System.Text.Encoding.Default)

        Else

            If Not My.Settings.MinimalistInstall Then

                My.Computer.FileSystem.WriteAllText(iniT3Camera, My.Resources.T3Camera, False, System.Text.Encoding.Default)

            Else

                My.Computer.FileSystem.WriteAllText(iniT3Camera, My.Resources.T3CameraMinimalist, False, System.Text.Encoding.Default)

            End If


        End If

        'if statemtn to disable back button
        If My.Settings.NoBackButton Then

            ' With the option on, the button's label points at a different string tag and its
            ' Pos_Z moves from -550 to -600. The else branch restores T_ButtonBack and -550.
            T3UIINI.WriteString("FullscreenBackButtonForBooksAndMaps", "ButtonText", "<string=T_LoadSaveScreenSaveGameIsCorruptedTitle>")
            T3UIINI.WriteString("FullscreenBackButtonForBooksAndMaps", "Pos_Z", "-600")

        Else

            T3UIINI.WriteString("FullscreenBackButtonForBooksAndMaps", "ButtonText", "<string=T_ButtonBack>")
            T3UIINI.WriteString("FullscreenBackButtonForBooksAndMaps", "Pos_Z", "-550")


        End If

        '**********************************************Start HUD Color Change******************************************
        'HUD Color
        'First Set of Lights
        T3UILightsINI.WriteString("HUDLight_1", "Color_R", My.Settings.HUDColor.R)
        ' Together with the Color_R line above, each light takes the three channels of HUDColor as
        ' separate Color_R, Color_G and Color_B keys. HUDLight_1, MetaGameLight_1, MetaGameLight_2
        ' and MapLight all share this first colour.
        T3UILightsINI.WriteString("HUDLight_1", "Color_G", My.Settings.HUDColor.G)
        T3UILightsINI.WriteString("HUDLight_1", "Color_B", My.Settings.HUDColor.B)
        T3UILightsINI.WriteString("MetaGameLight_1", "Color_R", My.Settings.HUDColor.R)
        T3UILightsINI.WriteString("MetaGameLight_1", "Color_G", My.Settings.HUDColor.G)
        T3UILightsINI.WriteString("MetaGameLight_1", "Color_B", My.Settings.HUDColor.B)
        T3UILightsINI.WriteString("MetaGameLight_2", "Color_R", My.Settings.HUDColor.R)
        T3UILightsINI.WriteString("MetaGameLight_2", "Color_G", My.Settings.HUDColor.G)
        T3UILightsINI.WriteString("MetaGameLight_2", "Color_B", My.Settings.HUDColor.B)
        T3UILightsINI.WriteString("MapLight", "Color_R", My.Settings.HUDColor.R)
        T3UILightsINI.WriteString("MapLight", "Color_G", My.Settings.HUDColor.G)
        T3UILightsINI.WriteString("MapLight", "Color_B", My.Settings.HUDColor.B)

        'Second Set of Lights, also lockpick
        T3UILightsINI.WriteString("HUDLight_2", "Color_R", My.Settings.HUDColor2.R)
        ' The second colour, HUDColor2, is split into channels the same way. It is shared by
        ' HUDLight_2, MetaGameLight_3, MetaGameLight_4 and LockpickLight1.
        T3UILightsINI.WriteString("HUDLight_2", "Color_G", My.Settings.HUDColor2.G)
        T3UILightsINI.WriteString("HUDLight_2", "Color_B", My.Settings.HUDColor2.B)
        T3UILightsINI.WriteString("MetaGameLight_3", "Color_R", My.Settings.HUDColor2.R)
        T3UILightsINI.WriteString("MetaGameLight_3", "Color_G", My.Settings.HUDColor2.G)
        T3UILightsINI.WriteString("MetaGameLight_3", "Color_B", My.Settings.HUDColor2.B)
        T3UILightsINI.WriteString("MetaGameLight_4", "Color_R", My.Settings.HUDColor2.R)
        T3UILightsINI.WriteString("MetaGameLight_4", "Color_G", My.Settings.HUDColor2.G)
        T3UILightsINI.WriteString("MetaGameLight_4", "Color_B", My.Settings.HUDColor2.B)
        T3UILightsINI.WriteString("LockpickLight1", "Color_R", My.Settings.HUDColor2.R)
        T3UILightsINI.WriteString("LockpickLight1", "Color_G", My.Settings.HUDColor2.G)
        T3UILightsINI.WriteString("LockpickLight1", "Color_B", My.Settings.HUDColor2.B)

        'Normal ButtonColor
        inidefault.WriteString("WindowManager", "ButtonFontColor_NormalR", My.Settings.ButtonColorNormal.R)
        ' Button font colours go to DEFAULT.INI rather than T3UILights.ini. There is one colour
        ' setting per button state (normal, selected, pressed, disabled), and each channel is
        ' stored under the state name with an R, G or B suffix.
        inidefault.WriteString("WindowManager", "ButtonFontColor_NormalG", My.Settings.ButtonColorNormal.G)
        inidefault.WriteString("WindowManager", "ButtonFontColor_NormalB", My.Settings.ButtonColorNormal.B)

        'Selected ButtonColor
        inidefault.WriteString("WindowManager", "ButtonFontColor_SelectedR", My.Settings.ButtonColorSelected.R)
        inidefault.WriteString("WindowManager", "ButtonFontColor_SelectedG", My.Settings.ButtonColorSelected.G)
        inidefault.WriteString("WindowManager", "ButtonFontColor_SelectedB", My.Settings.ButtonColorSelected.B)

        'Pressed ButtonColor
        inidefault.WriteString("WindowManager", "ButtonFontColor_PressedR", My.Settings.ButtonColorPressed.R)
        inidefault.WriteString("WindowManager", "ButtonFontColor_PressedG", My.Settings.ButtonColorPressed.G)
        inidefault.WriteString("WindowManager", "ButtonFontColor_PressedB", My.Settings.ButtonColorPressed.B)

        'Disabled ButtonColor
        inidefault.WriteString("WindowManager", "ButtonFontColor_DisabledR", My.Settings.ButtonColorDisabled.R)
        inidefault.WriteString("WindowManager", "ButtonFontColor_DisabledG", My.Settings.ButtonColorDisabled.G)
        inidefault.WriteString("WindowManager", "ButtonFontColor_DisabledB", My.Settings.ButtonColorDisabled.B)




        '**********************************************End HUD Color Change******************************************


        'Write data to T3UI.ini
        T3UIINI.WriteString("LightGem", "Scale_X", Format((My.Settings.LightGemScale / 100), "0.00"))

        ' LightGemScale is applied equally to all three axes, so the gem keeps its proportions; 75
        ' gives "0.75" on each axis.
        T3UIINI.WriteString("LightGem", "Scale_Y", Format((My.Settings.LightGemScale / 100), "0.00"))

        T3UIINI.WriteString("LightGem", "Scale_Z", Format((My.Settings.LightGemScale / 100), "0.00"))

        ' The compass uses the same percentage-to-factor rule on all three axes; 100 leaves it at
        ' "1.00".
        T3UIINI.WriteString("CompassWindow", "Scale_X", Format((My.Settings.CompassScale / 100), "0.00"))

        T3UIINI.WriteString("CompassWindow", "Scale_Y", Format((My.Settings.CompassScale / 100), "0.00"))

        T3UIINI.WriteString("CompassWindow", "Scale_Z", Format((My.Settings.CompassScale / 100), "0.00"))

        T3UIINI.WriteString("HealthMeter", "Scale_X", Format((My.Settings.HealthMeterScale / 100), "0.00"))

        T3UIINI.WriteString("HealthMeter", "Scale_Y", Format((My.Settings.HealthMeterScale / 100), "0.00"))

        T3UIINI.WriteString("HealthMeter", "Scale_Z", Format((My.Settings.HealthMeterScale / 100), "0.00"))

        ' The health meter's scale above and its ClearPos_Y here are both set on every run.
        ' ClearPos_Y is -15 when AlwaysShowHealth is on and 100 otherwise.
        If My.Settings.AlwaysShowHealth Then

            T3UIINI.WriteString("HealthMeter", "ClearPos_Y", "-15")

        Else

            T3UIINI.WriteString("HealthMeter", "ClearPos_Y", "100")

        End If

        'if statement for book and map page pauses game
        If My.Settings.NoGamePauseWhileReading Then

            ' Turning off the pause also turns off mouse-click listening for the map and book
            ' windows. Both keys are written together in each branch, so they always match.
            T3UIINI.WriteString("InvMapWindow", "PauseGame", "FALSE")
            T3UIINI.WriteString("ReadBookWindow", "PauseGame", "FALSE")
            T3UIINI.WriteString("InvMapWindow", "ListenForMouseClicks", "FALSE")
            T3UIINI.WriteString("ReadBookWindow", "ListenForMouseClicks", "FALSE")


        Else

            T3UIINI.WriteString("InvMapWindow", "PauseGame", "TRUE")
            T3UIINI.WriteString("ReadBookWindow", "PauseGame", "TRUE")
            T3UIINI.WriteString("InvMapWindow", "ListenForMouseClicks", "TRUE")
            T3UIINI.WriteString("ReadBookWindow", "ListenForMouseClicks", "TRUE")


        End If

        'if statement for if lockpick is off
        If My.Settings.NoLockPickWindow Then

            ' With the lockpick HUD off, all eight lockpick windows get 0 on every axis; Format(0,
            ' "0.00") yields "0.00".
            T3UIINI.WriteString("LockPickHUDWindow", "Scale_X", Format(0, "0.00"))
            T3UIINI.WriteString("LockPickHUDWindow", "Scale_Y", Format(0, "0.00"))
            T3UIINI.WriteString("LockPickHUDWindow", "Scale_Z", Format(0, "0.00"))

            T3UIINI.WriteString("LockPickHUDToolWindowStage", "Scale_X", Format(0, "0.00"))
            T3UIINI.WriteString("LockPickHUDToolWindowStage", "Scale_Y", Format(0, "0.00"))
            T3UIINI.WriteString("LockPickHUDToolWindowStage", "Scale_Z", Format(0, "0.00"))
            T3UIINI.WriteString("LockPickHUDToolWindowPick", "Scale_X", Format(0, "0.00"))
            T3UIINI.WriteString("LockPickHUDToolWindowPick", "Scale_Y", Format(0, "0.00"))
            T3UIINI.WriteString("LockPickHUDToolWindowPick", "Scale_Z", Format(0, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow1", "Scale_X", Format(0, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow1", "Scale_Y", Format(0, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow1", "Scale_Z", Format(0, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow2", "Scale_X", Format(0, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow2", "Scale_Y", Format(0, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow2", "Scale_Z", Format(0, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow3", "Scale_X", Format(0, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow3", "Scale_Y", Format(0, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow3", "Scale_Z", Format(0, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow4", "Scale_X", Format(0, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow4", "Scale_Y", Format(0, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow4", "Scale_Z", Format(0, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow5", "Scale_X", Format(0, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow5", "Scale_Y", Format(0, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow5", "Scale_Z", Format(0, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow6", "Scale_X", Format(0, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow6", "Scale_Y", Format(0, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow6", "Scale_Z", Format(0, "0.00"))


        Else

            ' With it on, fixed scales are restored. The main window gets 1 and the two tool
            ' windows 5. The six stage windows step down by 0.15: 1.00, 0.85, 0.70, 0.55, 0.40,
            ' 0.25. Format pads 0.7 to "0.70".
            T3UIINI.WriteString("LockPickHUDWindow", "Scale_X", Format(1, "0.00"))
            T3UIINI.WriteString("LockPickHUDWindow", "Scale_Y", Format(1, "0.00"))
            T3UIINI.WriteString("LockPickHUDWindow", "Scale_Z", Format(1, "0.00"))

            T3UIINI.WriteString("LockPickHUDToolWindowStage", "Scale_X", Format(5, "0.00"))
            T3UIINI.WriteString("LockPickHUDToolWindowStage", "Scale_Y", Format(5, "0.00"))
            T3UIINI.WriteString("LockPickHUDToolWindowStage", "Scale_Z", Format(5, "0.00"))
            T3UIINI.WriteString("LockPickHUDToolWindowPick", "Scale_X", Format(5, "0.00"))
            T3UIINI.WriteString("LockPickHUDToolWindowPick", "Scale_Y", Format(5, "0.00"))
            T3UIINI.WriteString("LockPickHUDToolWindowPick", "Scale_Z", Format(5, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow1", "Scale_X", Format(1, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow1", "Scale_Y", Format(1, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow1", "Scale_Z", Format(1, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow2", "Scale_X", Format(0.85, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow2", "Scale_Y", Format(0.85, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow2", "Scale_Z", Format(0.85, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow3", "Scale_X", Format(0.7, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow3", "Scale_Y", Format(0.7, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow3", "Scale_Z", Format(0.7, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow4", "Scale_X", Format(0.55, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow4", "Scale_Y", Format(0.55, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow4", "Scale_Z", Format(0.55, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow5", "Scale_X", Format(0.4, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow5", "Scale_Y", Format(0.4, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow5", "Scale_Z", Format(0.4, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow6", "Scale_X", Format(0.25, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow6", "Scale_Y", Format(0.25, "0.00"))
            T3UIINI.WriteString("LockPickHUDStageWindow6", "Scale_Z", Format(0.25, "0.00"))

        End If

        'Scale Item Cycle UI
        T3UIINI.WriteString("ItemCycleWindow", "Scale_X", Format((My.Settings.ItemDisplayScale / 100), "0.00"))

        ' ItemDisplayScale drives both the item cycle window here and the weapon cycle window
        ' below, so the two always share one size.
        T3UIINI.WriteString("ItemCycleWindow", "Scale_Y", Format((My.Settings.ItemDisplayScale / 100), "0.00"))

        T3UIINI.WriteString("ItemCycleWindow", "Scale_Z", Format((My.Settings.ItemDisplayScale / 100), "0.00"))

        'Scale Weapon Cycle UI
        T3UIINI.WriteString("WeaponCycleWindow", "Scale_X", Format((My.Settings.ItemDisplayScale / 100), "0.00"))

        T3UIINI.WriteString("WeaponCycleWindow", "Scale_Y", Format((My.Settings.ItemDisplayScale / 100), "0.00"))

        T3UIINI.WriteString("WeaponCycleWindow", "Scale_Z", Format((My.Settings.ItemDisplayScale / 100), "0.00"))

        'BJ
        T3PlayerAnimsINI.WriteString("BlackjackStrikeS", "Speed", Format((My.Settings.BJAnimSpeed / 100), "0.00"))
        ' Together with BlackjackStrikeS above, all nine blackjack animations, including the _3P
        ' and crouching ones, share one speed from BJAnimSpeed. For example, 120 gives "1.20".
        T3PlayerAnimsINI.WriteString("BlackjackStrikeM", "Speed", Format((My.Settings.BJAnimSpeed / 100), "0.00"))
        T3PlayerAnimsINI.WriteString("BlackjackStrikeF", "Speed", Format((My.Settings.BJAnimSpeed / 100), "0.00"))
        T3PlayerAnimsINI.WriteString("BlackjackStrikeI", "Speed", Format((My.Settings.BJAnimSpeed / 100), "0.00"))
        T3PlayerAnimsINI.WriteString("BlackjackStrikeFull_3P", "Speed", Format((My.Settings.BJAnimSpeed / 100), "0.00"))
        T3PlayerAnimsINI.WriteString("BlackjackMelee", "Speed", Format((My.Settings.BJAnimSpeed / 100), "0.00"))
        T3PlayerAnimsINI.WriteString("BlackjackMeleeFull_3P", "Speed", Format((My.Settings.BJAnimSpeed / 100), "0.00"))
        T3PlayerAnimsINI.WriteString("BlackjackMeleeCrouching", "Speed", Format((My.Settings.BJAnimSpeed / 100), "0.00"))
        T3PlayerAnimsINI.WriteString("BlackjackMeleeCrouchingFull_3P", "Speed", Format((My.Settings.BJAnimSpeed / 100), "0.00"))


        'Easy Difficulty
        inidefault.WriteString("Difficulty", "Difficulty_AIVisual_Mult_Easy", Format((My.Settings.VisAcuValueEasy / 100), "0.00"))
        ' Each of the four difficulties gets six AI multipliers, all taken as percentages: 100
        ' writes "1.00" and 250 writes "2.50". Keys differ only in their _Easy, _Normal, _Hard or
        ' _Expert suffix.
        inidefault.WriteString("Difficulty", "Difficulty_AIAudio_Mult_Easy", Format((My.Settings.AudAcuValueEasy / 100), "0.00"))
        inidefault.WriteString("Difficulty", "Difficulty_AITactile_Mult_Easy", Format((My.Settings.TactAcuValueEasy / 100), "0.00"))
        inidefault.WriteString("Difficulty", "Difficulty_AIHitPoints_Mult_Easy", Format((My.Settings.HitpointsMultValueEasy / 100), "0.00"))
        inidefault.WriteString("Difficulty", "Difficulty_AICombatSpeed_Mult_Easy", Format((My.Settings.CombatSpeedMultValueEasy / 100), "0.00"))
        inidefault.WriteString("Difficulty", "Difficulty_AIToPlayerDamage_Mult_Easy", Format((My.Settings.AIPlayerDamageMultEasy / 100), "0.00"))

        'Normal Difficulty
        inidefault.WriteString("Difficulty", "Difficulty_AIVisual_Mult_Normal", Format((My.Settings.VisAcuValueNormal / 100), "0.00"))
        inidefault.WriteString("Difficulty", "Difficulty_AIAudio_Mult_Normal", Format((My.Settings.AudAcuValueNormal / 100), "0.00"))
        inidefault.WriteString("Difficulty", "Difficulty_AITactile_Mult_Normal", Format((My.Settings.TactAcuValueNormal / 100), "0.00"))
        inidefault.WriteString("Difficulty", "Difficulty_AIHitPoints_Mult_Normal", Format((My.Settings.HitpointsMultValueNormal / 100), "0.00"))
        inidefault.WriteString("Difficulty", "Difficulty_AICombatSpeed_Mult_Normal", Format((My.Settings.CombatSpeedMultValueNormal / 100), "0.00"))
        inidefault.WriteString("Difficulty", "Difficulty_AIToPlayerDamage_Mult_Normal", Format((My.Settings.AIPlayerDamageMultNormal / 100), "0.00"))

        'Hard Difficulty
        inidefault.WriteString("Difficulty", "Difficulty_AIVisual_Mult_Hard", Format((My.Settings.VisAcuValueHard / 100), "0.00"))
        inidefault.WriteString("Difficulty", "Difficulty_AIAudio_Mult_Hard", Format((My.Settings.AudAcuValueHard / 100), "0.00"))
        inidefault.WriteString("Difficulty", "Difficulty_AITactile_Mult_Hard", Format((My.Settings.TactAcuValueHard / 100), "0.00"))
        inidefault.WriteString("Difficulty", "Difficulty_AIHitPoints_Mult_Hard", Format((My.Settings.HitpointsMultValueHard / 100), "0.00"))
        inidefault.WriteString("Difficulty", "Difficulty_AICombatSpeed_Mult_Hard", Format((My.Settings.CombatSpeedMultValueHard / 100), "0.00"))
        inidefault.WriteString("Difficulty", "Difficulty_AIToPlayerDamage_Mult_Hard", Format((My.Settings.AIPlayerDamageMultHard / 100), "0.00"))


        'Expert Difficulty
        inidefault.WriteString("Difficulty", "Difficulty_AIVisual_Mult_Expert", Format((My.Settings.VisAcuHardExpert / 100), "0.00"))
        ' The Expert visual multiplier above reads VisAcuHardExpert; the other five Expert values
        ' read the settings ending in Expert.
        inidefault.WriteString("Difficulty", "Difficulty_AIAudio_Mult_Expert", Format((My.Settings.AudAcuValueExpert / 100), "0.00"))
        inidefault.WriteString("Difficulty", "Difficulty_AITactile_Mult_Expert", Format((My.Settings.TactAcuValueExpert / 100), "0.00"))
        inidefault.WriteString("Difficulty", "Difficulty_AIHitPoints_Mult_Expert", Format((My.Settings.HitpointsMultValueExpert / 100), "0.00"))
        inidefault.WriteString("Difficulty", "Difficulty_AICombatSpeed_Mult_Expert", Format((My.Settings.CombatSpeedMultValueExpert / 100), "0.00"))
        inidefault.WriteString("Difficulty", "Difficulty_AIToPlayerDamage_Mult_Expert", Format((My.Settings.AIPlayerDamageMultExpert / 100), "0.00"))


        Finally
            ' This runs whether the writes succeed or throw. The thread's culture is therefore
            ' back to the user's before any exception reaches the caller, and before the trackbar
            ' refresh and message box below run.
            Threading.Thread.CurrentThread.CurrentCulture = UserCulture
        End Try
        'Updates the trackbar values
        clsMulltiForms1.UpdateTBarVals()


        ' Reached only when every write succeeded, because an exception leaves the method once the
        ' Finally block has run. The message appears even when no setting has changed since the
        ' last run.
        MsgBox("Your configuration has been applied")

    End Function
End Class
