''' <summary>
''' Reads the game install's INI and .sch text files and copies the values they hold into
''' My.Settings as flags, colors and percentages. ReadConfig takes the install folder from
''' T3GTweak's status label and opens five INI files in its System folder through clsIniFile. It
''' then works through a fixed sequence of keys, and some values pass through list boxes on
''' frmCurrentInstallTemp before they are parsed. The Minimalist check also shows or hides a menu
''' item on T3GTweak. Once the invariant culture has been swapped back out,
''' clsMulltiForms1.UpdateTBarVals is called last.
''' </summary>
Public Class clsReadCurrentInstall

    ''' <summary>
    ''' Each step writes its own My.Settings entry straight away. An exception therefore stops the
    ''' sequence part way: settings read before it are already overwritten, later ones keep their
    ''' old values, and the Finally block still runs.
    ''' </summary>
    Public Shared Function ReadConfig() As CallType()
        ' The game's files hold numbers with a decimal point, so they are read in the invariant
        ' culture whatever the regional settings; the user's culture is back for the window.
        Dim UserCulture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        ' The culture is given back in Finally, so a run that throws leaves the window's own.
        Try

        ' The install folder is whatever text the status label holds, and "\System\" is appended
        ' to it. The five clsIniFile objects below are all built on this one path.
        Dim T3SystemFolder As String = T3GTweak.statlblTDSInstall.Text & "\System\"
        Dim objIniFileDefault As New clsIniFile(T3SystemFolder & "DEFAULT.INI")
        Dim objIniFileT3PlayerAnims As New clsIniFile(T3SystemFolder & "T3PlayerAnims.ini")
        Dim objIniFileT3UI As New clsIniFile(T3SystemFolder & "T3UI.ini")
        Dim objIniFileT3UILights As New clsIniFile(T3SystemFolder & "T3UILights.ini")
        Dim objIniFileT3UISoup As New clsIniFile(T3SystemFolder & "T3UISoup.ini")
        Dim T3TDSFolder As String = T3GTweak.statlblTDSInstall.Text
        Dim FileExist As Boolean
        ' Minimalist counts as installed only if this uninstaller file exists in the install
        ' folder root. No INI value is consulted for this check.
        FileExist = My.Computer.FileSystem.FileExists(T3TDSFolder & "\Uninstall_Minimalist_Project_1-4-1.exe")
        ' Both branches set the label, the saved flag and the menu item together, so the three
        ' always agree after this step.
        If FileExist = True Then
            T3GTweak.statlblMinimalist.Text = "Minimalist is installed"
            My.Settings.MinimalistInstall = True

            T3GTweak.UseMinimalistsDefaultToolStripMenuItem.Enabled = True
            T3GTweak.UseMinimalistsDefaultToolStripMenuItem.Visible = True

        Else
            T3GTweak.statlblMinimalist.Text = ""
            My.Settings.MinimalistInstall = False

            T3GTweak.UseMinimalistsDefaultToolStripMenuItem.Enabled = False
            T3GTweak.UseMinimalistsDefaultToolStripMenuItem.Visible = False
        End If

        ' The value arrives as text and is converted to a Boolean on the next line.
        ' Convert.ToBoolean accepts only "True" or "False" in any letter case (surrounding spaces
        ' allowed). Any other string, including an empty one, throws a FormatException and ends
        ' the read.
        Dim ShowIntroMovies = objIniFileDefault.GetString("PCStartup", "ShowIntroMovies", "")
        '"d:\content\t3\VideoTextures\eidos-logo.bik;d:\content\t3\VideoTextures\ionstorm-logo.bik;d:\content\t3\VideoTextures\Copyright.bik;d:\content\t3\VideoTextures\nvidia.bik;d:\content\t3\VideoTextures\eax.bik"
        Dim ShowIntroMoviestb = Convert.ToBoolean(ShowIntroMovies)
        '-----Do Movies Play at Start?----

        If ShowIntroMovies IsNot Nothing Then
            ' The setting is stored inverted. For example, ShowIntroMovies=True gives NoOpeningMov
            ' = False.
            My.Settings.NoOpeningMov = Not ShowIntroMoviestb
        Else
            MsgBox("ShowIntroMovies under [PCStartup] in DEFAULT.INI not found")
        End If

        Dim ShortIntroMovies = objIniFileDefault.GetString("PCStartup", "ShortIntroMovies", "")

        ' IntroMovOnStart is False only when the value matches this five-file list exactly. Any
        ' difference in order, case or spacing, or a missing key read as "", sets it to True.
        If ShortIntroMovies = "d:\content\t3\VideoTextures\eidos-logo.bik;d:\content\t3\VideoTextures\ionstorm-logo.bik;d:\content\t3\VideoTextures\Copyright.bik;d:\content\t3\VideoTextures\nvidia.bik;d:\content\t3\VideoTextures\eax.bik" Then
            My.Settings.IntroMovOnStart = False
        Else
            My.Settings.IntroMovOnStart = True
        End If

        '-----Show the 3D Logo at The Start of a New Game?----
        Dim show3Dlogo = objIniFileT3UI.GetString("MainMenuTitleObject", "Active", "")
        ' The other "Active" keys below follow the same rule as this one: only the exact text
        ' "VISIBLE" clears the matching No... flag. Anything else, including an empty value, sets
        ' that flag to True.
        If show3Dlogo = "VISIBLE" Then

            My.Settings.No3DLogo = False
        Else
            My.Settings.No3DLogo = True
        End If

        Dim VersionNumTxt = objIniFileT3UI.GetString("VersionText", "Active", "")
        If VersionNumTxt = "VISIBLE" Then

            My.Settings.NoVersionNumber = False
        Else
            My.Settings.NoVersionNumber = True
        End If


        '-----Font On CrossHair Sizing-----

        Dim Papyrus14__tp = objIniFileDefault.GetString("FontMappings", "Papyrus14__tp", "")
        ' InStr returns 0 when there is no ";", which VB treats as False. A nonzero position cuts
        ' off the trailing INI comment. For example, "Papyrus_21,0.14,0.80 ; note" has ";" at
        ' position 22, so Left keeps 21 characters and Trim leaves "Papyrus_21,0.14,0.80".
        If InStr(Papyrus14__tp, ";") Then
            Papyrus14__tp = Trim(Left(Papyrus14__tp, InStr(Papyrus14__tp, ";") - 1))
        End If
        ' The mapping is a comma-separated list, and field 1 (the second field) is taken as the
        ' size.
        Dim array_font1() As String = Papyrus14__tp.Split(",")
        frmCurrentInstallTemp.lstbxViewFonts1.Items.Clear()
        frmCurrentInstallTemp.lstbxViewFonts1.Items.AddRange(array_font1)
        ' The size is read back out of the list box rather than from the array. A value with fewer
        ' than two fields makes Items.Item(1) throw.
        Dim FontSizeCrossHair = Convert.ToDecimal(frmCurrentInstallTemp.lstbxViewFonts1.Items.Item(1))
        ' The setting holds the size times 100. For example, 0.14 is stored as 14.
        My.Settings.LoadTipFontSize = FontSizeCrossHair * 100

        '-----Tip Loading SubTitle Font Sizing-----

        Dim Papyrus12__tp = objIniFileDefault.GetString("FontMappings", "Papyrus12__tp", "Papyrus_21," & Format((My.Settings.SubTitleFontSize / 100), "0.00") & ",0.80")
        If InStr(Papyrus12__tp, ";") Then
            Papyrus12__tp = Trim(Left(Papyrus12__tp, InStr(Papyrus12__tp, ";") - 1))
        End If
        Dim array_font2() As String = Papyrus12__tp.Split(",")
        frmCurrentInstallTemp.lstbxViewFonts2.Items.Clear()
        frmCurrentInstallTemp.lstbxViewFonts2.Items.AddRange(array_font2)
        Dim FontSizeSubTitle = Convert.ToDecimal(frmCurrentInstallTemp.lstbxViewFonts2.Items.Item(1))
        My.Settings.SubTitleFontSize = FontSizeSubTitle * 100

        Dim strTips As String
        ' ReadAllText throws if HelpText.sch is missing, which ends the read at this point.
        strTips = My.Computer.FileSystem.ReadAllText(T3TDSFolder & "\CONTENT\T3\Books\English\HelpText.sch")
        Dim b() As String
        ' Splitting on the double-quote character puts the text inside the first pair of quotes at
        ' index 1. For example, Tip "Hide in shadows" splits into "Tip ", "Hide in shadows", "".
        b = strTips.Split(Chr(34))
        frmCurrentInstallTemp.lstbxTips.Items.Clear()
        frmCurrentInstallTemp.lstbxTips.Items.AddRange(b)
        If strTips IsNot Nothing Then
            Try
                ' An empty first quoted string gets "Nothing" inserted at index 1. The test on the
                ' next line then treats it the same as a literal "Nothing".
                If frmCurrentInstallTemp.lstbxTips.Items.Item(1) = "" Then
                    frmCurrentInstallTemp.lstbxTips.Items.Insert(1, "Nothing")
                End If
                If frmCurrentInstallTemp.lstbxTips.Items.Item(1) = "Nothing" Then
                    ' Text with no double quote gives a single item, so Items.Item(1) throws. The
                    ' empty Catch below then leaves NoLoadTips at its previous value.
                    My.Settings.NoLoadTips = True
                Else
                    My.Settings.NoLoadTips = False
                End If

            Catch ex As Exception

            End Try

        Else
            My.Settings.NoLoadTips = True
        End If

        Dim strFlavorTxt As String
        ' Quotes.sch goes through the same split and "Nothing" test as HelpText.sch above, and
        ' sets NoFlavorText in the same way.
        strFlavorTxt = My.Computer.FileSystem.ReadAllText(T3TDSFolder & "\CONTENT\T3\Books\English\String_Tags\Quotes.sch")
        Dim x() As String
        x = strFlavorTxt.Split(Chr(34))
        frmCurrentInstallTemp.lstbxQuotes.Items.Clear()
        frmCurrentInstallTemp.lstbxQuotes.Items.AddRange(x)

        If strFlavorTxt IsNot Nothing Then
            Try
                ' Index 1 is the first quoted string. As with the tips, an empty one is replaced
                ' by "Nothing", and a file with no quotes leaves NoFlavorText as it was.
                If frmCurrentInstallTemp.lstbxQuotes.Items.Item(1) = "" Then
                    frmCurrentInstallTemp.lstbxQuotes.Items.Insert(1, "Nothing")
                End If
                If frmCurrentInstallTemp.lstbxQuotes.Items.Item(1) = "Nothing" Then
                    My.Settings.NoFlavorText = True
                Else
                    My.Settings.NoFlavorText = False
                End If

            Catch ex As Exception

            End Try

        Else
            My.Settings.NoFlavorText = True
        End If

        '-----Are pop Up lights Active?----
        Dim MenuSpotLight = objIniFileT3UILights.GetString("MetaGameLight_1", "Active", "")
        If MenuSpotLight = "VISIBLE" Then

            My.Settings.NoPopupLighting = False
        Else
            My.Settings.NoPopupLighting = True
        End If

        Dim BlueFogOffBG = objIniFileT3UISoup.GetString("SmokeySoup", "Active", "")
        If BlueFogOffBG = "VISIBLE" Then

            My.Settings.NoBlueBGFog = False
        Else
            My.Settings.NoBlueBGFog = True
        End If

        ' BlackScreen must be "True" or "False" for Convert.ToBoolean. Otherwise the read stops
        ' here.
        Dim BlackScreen = objIniFileT3UI.GetString("PauseWindow", "BlackScreen", "")

        Dim PauseMenuBG = Convert.ToBoolean(BlackScreen)
        ' A black pause screen means the game is not visible through the pause menu, so True here
        ' stores GameScreenThroughPause = False.
        If PauseMenuBG = True Then

            My.Settings.GameScreenThroughPause = False
        Else
            My.Settings.GameScreenThroughPause = True
        End If

        Dim ShowNavArrow = objIniFileT3UI.GetString("DefaultBouncingArrow", "Active", "")
        ' Any value other than "VISIBLE", or a missing key (""), sets NoBouncingArrow to True.
        If ShowNavArrow = "VISIBLE" Then

            My.Settings.NoBouncingArrow = False
        Else
            My.Settings.NoBouncingArrow = True
        End If

        '-----Mouse Lag-----
        Dim FleshMouseLag = objIniFileDefault.GetString("Flesh", "MouseLagThreshold", "")
        ' The threshold is stored as read, with no scaling by 100. Text that is not a number makes
        ' Convert.ToDecimal throw.
        Dim FleshMouseLagTB = Convert.ToDecimal(FleshMouseLag)
        My.Settings.MouseLagValue = FleshMouseLagTB

        '-----Look speed----
        Dim EnginePlayerInputMouseSens = objIniFileDefault.GetString("Engine.PlayerInput", "MouseSensitivity", "")
        ' Mouse sensitivity is also stored unscaled. It is parsed with "." as the decimal point
        ' whatever the user's regional settings.
        Dim EnginePlayerInputMouseSensTB = Convert.ToDecimal(EnginePlayerInputMouseSens)
        My.Settings.MouseSensitivityValue = EnginePlayerInputMouseSensTB

        Dim LeanLeftStartSpeed = objIniFileT3PlayerAnims.GetString("LeanLeftStart", "Speed", "")
        ' Only the LeanLeftStart speed is read, and it is stored times 100. For example, 1.5
        ' becomes 150.
        Dim LeanLeftStartSpeedTB = Convert.ToDecimal(LeanLeftStartSpeed) * 100
        My.Settings.LeaningSpeed = LeanLeftStartSpeedTB

        '-----Headbob-----
        Dim ForwardTranslate = objIniFileT3PlayerAnims.GetString("Forward1", "translate", "")
        ' CType from String to Boolean accepts "True"/"False" and also numeric text, where any
        ' nonzero number is True. The translate value is stored directly, so True gives NoHeadBob
        ' = True.
        Dim ForwardTranslateTB = CType(ForwardTranslate, Boolean)
        My.Settings.NoHeadBob = ForwardTranslateTB

        '-----Zoom Overlays-----
        Dim bZoomFilmInstalled As Boolean

        Dim MasterCameraOverlay_00 = objIniFileDefault.GetString("CameraOverlays", "CameraOverlay_0__t", "")

        ' The overlay counts as installed only when slot 0 names exactly "MechEyeOverlay".
        If MasterCameraOverlay_00 = "MechEyeOverlay" Then
            bZoomFilmInstalled = True
        Else
            bZoomFilmInstalled = False
        End If

        Dim MasterCamera = objIniFileDefault.GetString("CameraOverlays", "EnableCameraOverlays", "")
        ' EnableCameraOverlays must be "True" or "False", or Convert.ToBoolean throws.
        Dim MasterCameratb = Convert.ToBoolean(MasterCamera)

        ' Of the four combinations, only "installed and enabled" clears NoZoomOverlay. The other
        ' three all set it to True.
        If bZoomFilmInstalled = True And MasterCameratb = True Then
            My.Settings.NoZoomOverlay = False
        ElseIf bZoomFilmInstalled = True And MasterCameratb = False Then
            My.Settings.NoZoomOverlay = True
        ElseIf bZoomFilmInstalled = False And MasterCameratb = True Then
            My.Settings.NoZoomOverlay = True
        ElseIf bZoomFilmInstalled = False And MasterCameratb = False Then
            My.Settings.NoZoomOverlay = True
        End If

        ' This section reads the lower-case key "active". The clsIniFile lookup decides whether it
        ' matches "Active".
        Dim HealthMeter_o = objIniFileT3UI.GetString("HealthMeter", "active", "")
        If HealthMeter_o = "VISIBLE" Then

            My.Settings.NoHealthBar = False
        Else
            My.Settings.NoHealthBar = True
        End If


        ' The "VISIBLE" test is the same as for the other window keys, and this one sets NoClamps.
        Dim ItemHilightWindow_1 = objIniFileT3UI.GetString("ItemHilightWindow_1", "active", "")
        If ItemHilightWindow_1 = "VISIBLE" Then

            My.Settings.NoClamps = False
        Else
            My.Settings.NoClamps = True
        End If


        ' This test decides NoItemHUDGlow in the same way.
        Dim ItemBackgroundGlow = objIniFileT3UI.GetString("ItemBackgroundGlow", "active", "")
        If ItemBackgroundGlow = "VISIBLE" Then

            My.Settings.NoItemHUDGlow = False
        Else
            My.Settings.NoItemHUDGlow = True

        End If


        ' This test decides NoGears in the same way.
        Dim ItemBackgroundWindow = objIniFileT3UI.GetString("ItemBackgroundWindow", "active", "")
        If ItemBackgroundWindow = "VISIBLE" Then

            My.Settings.NoGears = False
        Else
            My.Settings.NoGears = True
        End If


        Dim strUITxt As String
        ' UI.sch is split on double quotes into lsbxUINothingTxt for other code to inspect. No
        ' setting is written from it in this method.
        strUITxt = My.Computer.FileSystem.ReadAllText(T3TDSFolder & "\CONTENT\T3\Books\English\String_Tags\UI.sch")
        Dim txtUI() As String
        txtUI = strUITxt.Split(Chr(34))
        frmCurrentInstallTemp.lsbxUINothingTxt.Items.Clear()
        frmCurrentInstallTemp.lsbxUINothingTxt.Items.AddRange(txtUI)


        Dim camString As String
        camString = My.Computer.FileSystem.ReadAllText(T3SystemFolder & "\T3Camera.ini")
        Dim istCam() As String
        ' T3Camera.ini is split on spaces (Chr 32), not on lines, so each space-separated token
        ' becomes its own list item.
        istCam = camString.Split(Chr(32))
        If Left(camString, 1) = ";" Then

            camString = ""
        End If

        ' The list is filled from the tokens split above.
        frmCurrentInstallTemp.lstbxCameraIni.Items.Clear()
        frmCurrentInstallTemp.lstbxCameraIni.Items.AddRange(istCam)


        Dim BackButton_00 = objIniFileT3UI.GetString("FullscreenBackButtonForBooksAndMaps", "Pos_Z", "")
        ' The back button counts as present only when Pos_Z is exactly "-550". Any other position,
        ' or a missing key, sets NoBackButton to True.
        If BackButton_00 = "-550" Then

            My.Settings.NoBackButton = False
        Else
            My.Settings.NoBackButton = True
        End If

#Region "T3UILights.ini"
        ' Each HUD light channel is text, and any trailing ";" comment is cut off before parsing.
        Dim Red_HUDColor = objIniFileT3UILights.GetString("HUDLight_1", "Color_R", "")
        Dim Grn_HUDColor = objIniFileT3UILights.GetString("HUDLight_1", "Color_G", "")
        Dim Blu_HUDColor = objIniFileT3UILights.GetString("HUDLight_1", "Color_B", "")

        If InStr(Red_HUDColor, ";") Then
            Red_HUDColor = Trim(Left(Red_HUDColor, InStr(Red_HUDColor, ";") - 1))
        End If

        If InStr(Grn_HUDColor, ";") Then
            Grn_HUDColor = Trim(Left(Grn_HUDColor, InStr(Grn_HUDColor, ";") - 1))
        End If

        If InStr(Blu_HUDColor, ";") Then
            Blu_HUDColor = Trim(Left(Blu_HUDColor, InStr(Blu_HUDColor, ";") - 1))
        End If

        Dim RedValue = Convert.ToDecimal(Red_HUDColor)
        Dim GrnValue = Convert.ToDecimal(Grn_HUDColor)
        Dim BluValue = Convert.ToDecimal(Blu_HUDColor)
        Dim HUDInkColor As Color
        ' Convert.ToInt32 rounds a decimal to the nearest integer, with halves going to the even
        ' neighbour. For example, 127.5 gives 128 and 126.5 gives 126. Color.FromArgb throws for
        ' any channel outside 0-255, and the alpha is always 255.
        HUDInkColor = Color.FromArgb(Convert.ToInt32(RedValue), Convert.ToInt32(GrnValue), Convert.ToInt32(BluValue))
        My.Settings.HUDColor = HUDInkColor

        ' The defaults are the channels of the stored HUDColor2, so a missing key keeps that
        ' channel's current value.
        Dim Red_HUDColor2 = objIniFileT3UILights.GetString("HUDLight_2", "Color_R", My.Settings.HUDColor2.R)
        Dim Grn_HUDColor2 = objIniFileT3UILights.GetString("HUDLight_2", "Color_G", My.Settings.HUDColor2.G)

        Dim Blu_HUDColor2 = objIniFileT3UILights.GetString("HUDLight_2", "Color_B", My.Settings.HUDColor2.B)

        If InStr(Red_HUDColor2, ";") Then
            Red_HUDColor2 = Trim(Left(Red_HUDColor2, InStr(Red_HUDColor2, ";") - 1))
        End If

        If InStr(Grn_HUDColor2, ";") Then
            Grn_HUDColor2 = Trim(Left(Grn_HUDColor2, InStr(Grn_HUDColor2, ";") - 1))
        End If

        If InStr(Blu_HUDColor2, ";") Then
            Blu_HUDColor2 = Trim(Left(Blu_HUDColor2, InStr(Blu_HUDColor2, ";") - 1))
        End If

        Dim RedValue2 = Convert.ToDecimal(Red_HUDColor2)
        Dim GrnValue2 = Convert.ToDecimal(Grn_HUDColor2)
        Dim BluValue2 = Convert.ToDecimal(Blu_HUDColor2)
        Dim HUDInkColor2 As Color
        ' The rounding and 0-255 rules are the same as for the first HUD light.
        HUDInkColor2 = Color.FromArgb(Convert.ToInt32(RedValue2), Convert.ToInt32(GrnValue2), Convert.ToInt32(BluValue2))
        My.Settings.HUDColor2 = HUDInkColor2

#End Region

#Region "Font Ink Color"
        'Button Normal
        Dim Red_ButtonColorNormal = objIniFileDefault.GetString("WindowManager", "ButtonFontColor_NormalR", "")
        Dim Grn_ButtonColorNormal = objIniFileDefault.GetString("WindowManager", "ButtonFontColor_NormalG", "")
        Dim Blu_ButtonColorNormal = objIniFileDefault.GetString("WindowManager", "ButtonFontColor_NormalB", "")
        Dim RedValueNormal = Convert.ToDecimal(Red_ButtonColorNormal)
        Dim GrnValueNormal = Convert.ToDecimal(Grn_ButtonColorNormal)
        Dim BluValueNormal = Convert.ToDecimal(Blu_ButtonColorNormal)
        Dim ButtonNormalInkColor As Color
        ' The normal, selected, pressed and disabled blocks each build an opaque Color from R, G
        ' and B in the same way.
        ButtonNormalInkColor = Color.FromArgb(Convert.ToInt32(RedValueNormal), Convert.ToInt32(GrnValueNormal), Convert.ToInt32(BluValueNormal))
        My.Settings.ButtonColorNormal = ButtonNormalInkColor

        'Button Selected
        Dim Red_ButtonColorSelected = objIniFileDefault.GetString("WindowManager", "ButtonFontColor_SelectedR", "")
        Dim Grn_ButtonColorSelected = objIniFileDefault.GetString("WindowManager", "ButtonFontColor_SelectedG", "")
        Dim Blu_ButtonColorSelected = objIniFileDefault.GetString("WindowManager", "ButtonFontColor_SelectedB", "")
        Dim RedValueSelected = Convert.ToDecimal(Red_ButtonColorSelected)
        Dim GrnValueSelected = Convert.ToDecimal(Grn_ButtonColorSelected)
        Dim BluValueSelected = Convert.ToDecimal(Blu_ButtonColorSelected)
        Dim ButtonSelectedInkColor As Color
        ' The selected button colour is built the same way.
        ButtonSelectedInkColor = Color.FromArgb(Convert.ToInt32(RedValueSelected), Convert.ToInt32(GrnValueSelected), Convert.ToInt32(BluValueSelected))
        My.Settings.ButtonColorSelected = ButtonSelectedInkColor

        'Button Pressed
        Dim Red_ButtonColorPressed = objIniFileDefault.GetString("WindowManager", "ButtonFontColor_PressedR", "")
        Dim Grn_ButtonColorPressed = objIniFileDefault.GetString("WindowManager", "ButtonFontColor_PressedG", "")
        Dim Blu_ButtonColorPressed = objIniFileDefault.GetString("WindowManager", "ButtonFontColor_PressedB", "")
        Dim RedValuePressed = Convert.ToDecimal(Red_ButtonColorPressed)
        Dim GrnValuePressed = Convert.ToDecimal(Grn_ButtonColorPressed)
        Dim BluValuePressed = Convert.ToDecimal(Blu_ButtonColorPressed)
        Dim ButtonPressedInkColor As Color
        ' The pressed button colour is built the same way.
        ButtonPressedInkColor = Color.FromArgb(Convert.ToInt32(RedValuePressed), Convert.ToInt32(GrnValuePressed), Convert.ToInt32(BluValuePressed))
        My.Settings.ButtonColorPressed = ButtonPressedInkColor

        'Button Disabled
        Dim Red_ButtonColorDisabled = objIniFileDefault.GetString("WindowManager", "ButtonFontColor_DisabledR", "")
        Dim Grn_ButtonColorDisabled = objIniFileDefault.GetString("WindowManager", "ButtonFontColor_DisabledG", "")
        Dim Blu_ButtonColorDisabled = objIniFileDefault.GetString("WindowManager", "ButtonFontColor_DisabledB", "")
        Dim RedValueDisabled = Convert.ToDecimal(Red_ButtonColorDisabled)
        Dim GrnValueDisabled = Convert.ToDecimal(Grn_ButtonColorDisabled)
        Dim BluValueDisabled = Convert.ToDecimal(Blu_ButtonColorDisabled)
        Dim ButtonDisabledInkColor As Color
        ' The disabled button colour is the last one built this way.
        ButtonDisabledInkColor = Color.FromArgb(Convert.ToInt32(RedValueDisabled), Convert.ToInt32(GrnValueDisabled), Convert.ToInt32(BluValueDisabled))
        My.Settings.ButtonColorDisabled = ButtonDisabledInkColor

#End Region


        Dim LightGemeter = objIniFileT3UI.GetString("LightGem", "Scale_X", "")
        If InStr(LightGemeter, ";") Then
            LightGemeter = Trim(Left(LightGemeter, InStr(LightGemeter, ";") - 1))
        End If
        ' Only the X scale is read, and it is stored times 100. For example, 0.75 becomes 75.
        Dim LightGemeterTB = Convert.ToDecimal(LightGemeter) * 100
        My.Settings.LightGemScale = LightGemeterTB

        '-----Compass Scale-----
        Dim CompassScale = objIniFileT3UI.GetString("CompassWindow", "Scale_X", Format((My.Settings.CompassScale / 100), "0.00"))
        If InStr(CompassScale, ";") Then
            CompassScale = Trim(Left(CompassScale, InStr(CompassScale, ";") - 1))
        End If
        Dim CompassScaleTB = Convert.ToDecimal(CompassScale) * 100
        My.Settings.CompassScale = CompassScaleTB

        '-----HealthMeter Scale-----
        Dim HealthMeterScale_X = objIniFileT3UI.GetString("HealthMeter", "Scale_X", "")
        Dim HealthMeterScale_Y = objIniFileT3UI.GetString("HealthMeter", "Scale_Y", "")
        Dim HealthMeterScale_Z = objIniFileT3UI.GetString("HealthMeter", "Scale_Z", "")
        ' All three axes are parsed, so a bad Y or Z value still throws, but only X is stored.
        Dim HealthMeterScale_XTB = Convert.ToDecimal(HealthMeterScale_X) * 100
        Dim HealthMeterScale_YTB = Convert.ToDecimal(HealthMeterScale_Y) * 100
        Dim HealthMeterScale_ZTB = Convert.ToDecimal(HealthMeterScale_Z) * 100
        My.Settings.HealthMeterScale = HealthMeterScale_XTB

        Dim ClearPos_Y = objIniFileT3UI.GetString("HealthMeter", "ClearPos_Y", "")
        If InStr(ClearPos_Y, ";") Then
            ClearPos_Y = Trim(Left(ClearPos_Y, InStr(ClearPos_Y, ";") - 1))
        End If

        Dim ClearPos_YTB = Convert.ToDecimal(ClearPos_Y)
        ' A ClearPos_Y below 100 means the health meter is always shown. For example, 50 sets
        ' AlwaysShowHealth, while 100 or more clears it.
        If ClearPos_YTB < 100 Then
            My.Settings.AlwaysShowHealth = True
        Else
            My.Settings.AlwaysShowHealth = False

        End If

        '-----Pause while Reading-----Object
        Dim PauseGame = objIniFileT3UI.GetString("InvMapWindow", "PauseGame", "")
        If InStr(PauseGame, ";") Then
            PauseGame = Trim(Left(PauseGame, InStr(PauseGame, ";") - 1))
        End If
        ' After the comment is stripped, PauseGame must be "True" or "False". False stores
        ' NoGamePauseWhileReading = True.
        Dim PauseGametb = Convert.ToBoolean(PauseGame)

        If PauseGametb = False Then
            My.Settings.NoGamePauseWhileReading = True
        Else

            My.Settings.NoGamePauseWhileReading = False
        End If


        '-----Lockpicking through difficulty setting-----

        Dim LockPickScale = objIniFileT3UI.GetString("LockPickHUDWindow", "Scale_X", "")
        Dim LockPickScaletb = Convert.ToDecimal(LockPickScale)
        ' A lock-pick window scale of exactly 0 counts as having no window. Any other number,
        ' including a negative one, counts as having one.
        If LockPickScaletb = 0 Then
            My.Settings.NoLockPickWindow = True
        Else
            My.Settings.NoLockPickWindow = False
        End If

        ' A missing key returns the stored scale, and a present one is stored times 100. For
        ' example, 1.10 becomes 110.
        Dim ItemDisplayScale = objIniFileT3UI.GetString("ItemCycleWindow", "Scale_X", Format((My.Settings.ItemDisplayScale / 100), "0.00"))
        If InStr(ItemDisplayScale, ";") Then
            ItemDisplayScale = Trim(Left(ItemDisplayScale, InStr(ItemDisplayScale, ";") - 1))
        End If
        Dim ItemDisplayScaleTB = Convert.ToDecimal(ItemDisplayScale) * 100
        My.Settings.ItemDisplayScale = ItemDisplayScaleTB

        '-----Keeper Blackjack Minigame Speed-----
        Dim BlackjackStrikeSSpeed = objIniFileT3PlayerAnims.GetString("BlackjackStrikeS", "Speed", "")
        ' Only the BlackjackStrikeS speed is read, and it is stored times 100.
        Dim BlackjackStrikeSSpeedTB = Convert.ToDecimal(BlackjackStrikeSSpeed) * 100
        My.Settings.BJAnimSpeed = BlackjackStrikeSSpeedTB

        '-----Difficulty-----

        Dim EasyVisIq_0 = objIniFileDefault.GetString("Difficulty", "Difficulty_AIVisual_Mult_Easy", Format((My.Settings.VisAcuValueEasy / 100), "0.00"))
        Dim EasyAudIq_0 = objIniFileDefault.GetString("Difficulty", "Difficulty_AIAudio_Mult_Easy", Format((My.Settings.AudAcuValueEasy / 100), "0.00"))
        Dim EasyTactIq_0 = objIniFileDefault.GetString("Difficulty", "Difficulty_AITactile_Mult_Easy", Format((My.Settings.TactAcuValueEasy / 100), "0.00"))
        Dim EasyHPpl = objIniFileDefault.GetString("Difficulty", "Difficulty_AIHitPoints_Mult_Easy", Format((My.Settings.HitpointsMultValueEasy / 100), "0.00"))
        Dim EasyCombatSpeed = objIniFileDefault.GetString("Difficulty", "Difficulty_AICombatSpeed_Mult_Easy", Format((My.Settings.CombatSpeedMultValueEasy / 100), "0.00"))
        Dim EasyDamageScale = objIniFileDefault.GetString("Difficulty", "Difficulty_AIToPlayerDamage_Mult_Easy", Format((My.Settings.AIPlayerDamageMultEasy / 100), "0.00"))

        Dim EasyVisIq = Convert.ToDecimal(EasyVisIq_0) * 100
        Dim EasyAudIq = Convert.ToDecimal(EasyAudIq_0) * 100
        Dim EasyTactIq = Convert.ToDecimal(EasyTactIq_0) * 100
        Dim EasyHP = Convert.ToDecimal(EasyHPpl) * 100
        Dim EasyCBTSpd = Convert.ToDecimal(EasyCombatSpeed) * 100
        Dim EasyDMG = Convert.ToDecimal(EasyDamageScale) * 100

        My.Settings.VisAcuValueEasy = EasyVisIq
        My.Settings.AudAcuValueEasy = EasyAudIq
        My.Settings.TactAcuValueEasy = EasyTactIq
        My.Settings.HitpointsMultValueEasy = EasyHP
        My.Settings.CombatSpeedMultValueEasy = EasyCBTSpd
        My.Settings.AIPlayerDamageMultEasy = EasyDMG


        ' The Normal multipliers follow the same default-and-scale rule as Easy.
        Dim NormalVisIq_0 = objIniFileDefault.GetString("Difficulty", "Difficulty_AIVisual_Mult_Normal", Format((My.Settings.VisAcuValueNormal / 100), "0.00"))
        Dim NormalAudIq_0 = objIniFileDefault.GetString("Difficulty", "Difficulty_AIAudio_Mult_Normal", Format((My.Settings.AudAcuValueNormal / 100), "0.00"))
        Dim NormalTactIq_0 = objIniFileDefault.GetString("Difficulty", "Difficulty_AITactile_Mult_Normal", Format((My.Settings.TactAcuValueNormal / 100), "0.00"))
        Dim NormalHPpl = objIniFileDefault.GetString("Difficulty", "Difficulty_AIHitPoints_Mult_Normal", Format((My.Settings.HitpointsMultValueNormal / 100), "0.00"))
        Dim NormalCombatSpeed = objIniFileDefault.GetString("Difficulty", "Difficulty_AICombatSpeed_Mult_Normal", Format((My.Settings.CombatSpeedMultValueNormal / 100), "0.00"))
        Dim NormalDamageScale = objIniFileDefault.GetString("Difficulty", "Difficulty_AIToPlayerDamage_Mult_Normal", Format((My.Settings.AIPlayerDamageMultNormal / 100), "0.00"))

        Dim NormalVisIq = Convert.ToDecimal(NormalVisIq_0) * 100
        Dim NormalAudIq = Convert.ToDecimal(NormalAudIq_0) * 100
        Dim NormalTactIq = Convert.ToDecimal(NormalTactIq_0) * 100
        Dim NormalHP = Convert.ToDecimal(NormalHPpl) * 100
        Dim NormalCBTSpd = Convert.ToDecimal(NormalCombatSpeed) * 100
        Dim NormalDMG = Convert.ToDecimal(NormalDamageScale) * 100
        My.Settings.VisAcuValueNormal = NormalVisIq
        My.Settings.AudAcuValueNormal = NormalAudIq
        My.Settings.TactAcuValueNormal = NormalTactIq
        My.Settings.HitpointsMultValueNormal = NormalHP
        My.Settings.CombatSpeedMultValueNormal = NormalCBTSpd
        My.Settings.AIPlayerDamageMultNormal = NormalDMG


        ' The Hard multipliers follow the same rule.
        Dim HardVisIq_0 = objIniFileDefault.GetString("Difficulty", "Difficulty_AIVisual_Mult_Hard", Format((My.Settings.VisAcuValueHard / 100), "0.00"))
        Dim HardAudIq_0 = objIniFileDefault.GetString("Difficulty", "Difficulty_AIAudio_Mult_Hard", Format((My.Settings.AudAcuValueHard / 100), "0.00"))
        Dim HardTactIq_0 = objIniFileDefault.GetString("Difficulty", "Difficulty_AITactile_Mult_Hard", Format((My.Settings.TactAcuValueHard / 100), "0.00"))
        Dim HardHPpl = objIniFileDefault.GetString("Difficulty", "Difficulty_AIHitPoints_Mult_Hard", Format((My.Settings.HitpointsMultValueHard / 100), "0.00"))
        Dim HardCombatSpeed = objIniFileDefault.GetString("Difficulty", "Difficulty_AICombatSpeed_Mult_Hard", Format((My.Settings.CombatSpeedMultValueHard / 100), "0.00"))
        Dim HardDamageScale = objIniFileDefault.GetString("Difficulty", "Difficulty_AIToPlayerDamage_Mult_Hard", Format((My.Settings.AIPlayerDamageMultHard / 100), "0.00"))
        Dim HardVisIq = Convert.ToDecimal(HardVisIq_0) * 100
        Dim HardAudIq = Convert.ToDecimal(HardAudIq_0) * 100
        Dim HardTactIq = Convert.ToDecimal(HardTactIq_0) * 100
        Dim HardHP = Convert.ToDecimal(HardHPpl) * 100
        Dim HardCBTSpd = Convert.ToDecimal(HardCombatSpeed) * 100
        Dim HardDMG = Convert.ToDecimal(HardDamageScale) * 100
        My.Settings.VisAcuValueHard = HardVisIq
        My.Settings.AudAcuValueHard = HardAudIq
        My.Settings.TactAcuValueHard = HardTactIq
        My.Settings.HitpointsMultValueHard = HardHP
        My.Settings.CombatSpeedMultValueHard = HardCBTSpd
        My.Settings.AIPlayerDamageMultHard = HardDMG

        ' The Expert visual multiplier reads and writes the setting VisAcuHardExpert. The other
        ' five Expert keys use their ...Expert settings.
        Dim ExpertVisIq_0 = objIniFileDefault.GetString("Difficulty", "Difficulty_AIVisual_Mult_Expert", Format((My.Settings.VisAcuHardExpert / 100), "0.00"))
        Dim ExpertAudIq_0 = objIniFileDefault.GetString("Difficulty", "Difficulty_AIAudio_Mult_Expert", Format((My.Settings.AudAcuValueExpert / 100), "0.00"))
        Dim ExpertTactIq_0 = objIniFileDefault.GetString("Difficulty", "Difficulty_AITactile_Mult_Expert", Format((My.Settings.TactAcuValueExpert / 100), "0.00"))
        Dim ExpertHPpl = objIniFileDefault.GetString("Difficulty", "Difficulty_AIHitPoints_Mult_Expert", Format((My.Settings.HitpointsMultValueExpert / 100), "0.00"))
        Dim ExpertCombatSpeed = objIniFileDefault.GetString("Difficulty", "Difficulty_AICombatSpeed_Mult_Expert", Format((My.Settings.CombatSpeedMultValueExpert / 100), "0.00"))
        Dim ExpertDamageScale = objIniFileDefault.GetString("Difficulty", "Difficulty_AIToPlayerDamage_Mult_Expert", Format((My.Settings.AIPlayerDamageMultExpert / 100), "0.00"))
        Dim ExpertVisIq = Convert.ToDecimal(ExpertVisIq_0) * 100
        Dim ExpertAudIq = Convert.ToDecimal(ExpertAudIq_0) * 100
        Dim ExpertTactIq = Convert.ToDecimal(ExpertTactIq_0) * 100
        Dim ExpertHP = Convert.ToDecimal(ExpertHPpl) * 100
        Dim ExpertCBTSpd = Convert.ToDecimal(ExpertCombatSpeed) * 100
        Dim ExpertDMG = Convert.ToDecimal(ExpertDamageScale) * 100
        My.Settings.VisAcuHardExpert = ExpertVisIq
        My.Settings.AudAcuValueExpert = ExpertAudIq
        My.Settings.TactAcuValueExpert = ExpertTactIq
        My.Settings.HitpointsMultValueExpert = ExpertHP
        My.Settings.CombatSpeedMultValueExpert = ExpertCBTSpd
        My.Settings.AIPlayerDamageMultExpert = ExpertDMG

        Finally
            ' The user's culture is restored here whether or not a step above threw.
            Threading.Thread.CurrentThread.CurrentCulture = UserCulture
        End Try
        ' This call sits after the Try block, so it runs only when no exception escaped, and it
        ' runs under the user's culture.
        clsMulltiForms1.UpdateTBarVals()

    End Function

End Class
