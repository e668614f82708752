' Main settings form for the game tweaker. On load it finds the install folder from the registry
' or a folder prompt, detects the add-on by its uninstaller, seeds a config folder in Documents
' with a bundled config, asks once for a user name, reads the current install's config, and shows
' buttons only when the matching executables exist. The install path is kept in
' statlblTDSInstall.Text, and later handlers build their file paths from it. Menus and buttons
' write My.Settings directly and then call UpdateTBarVals. BoundSettings_PropertyChanged pushes
' each changed setting back into the controls bound to it.
Imports System.IO
Imports System.ComponentModel
Imports Microsoft.Win32
Imports T3GoldTweak.clsMulltiForms1
Imports T3GoldTweak.clsReadCurrentInstall

Partial Friend Class T3GTweak
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These buttons are declared WithEvents so that the Handles clauses on the color handlers
    ''' below can attach to their Click events.
    ''' </summary>
    Public WithEvents btnBtnColorDisabled As System.Windows.Forms.Button
    Public WithEvents btnBtnColorNormal As System.Windows.Forms.Button
    Public WithEvents btnBtnColorSelected As System.Windows.Forms.Button
    ''' <summary>
    ''' BoundSettings is the same object as My.Settings, declared WithEvents only so that its
    ''' PropertyChanged event reaches the handler below.
    ''' </summary>
    Private WithEvents BoundSettings As My.MySettings = My.Settings

    ''' <summary>
    ''' Mono's Windows Forms bindings do not follow INotifyPropertyChanged, so when code changes a
    ''' setting (ReadConfig, ImportConfig, Reset), the controls bound to it read it back here.
    ''' </summary>
    Private Sub BoundSettings_PropertyChanged(ByVal sender As Object, ByVal e As PropertyChangedEventArgs) Handles BoundSettings.PropertyChanged
        ' My.Settings lives for the whole application, so it can raise PropertyChanged after this
        ' form is disposed; the walk is skipped then so disposed controls are not touched.
        If IsDisposed Then Exit Sub
        ' An explicit stack walks the whole control tree, including controls nested in panels and
        ' tabs, without recursion. Visit order does not matter because each binding is re-read on
        ' its own.
        Dim pending As New Stack(Of Control)
        pending.Push(Me)
        While pending.Count > 0
            Dim bound As Control = pending.Pop()
            For Each setting As Binding In bound.DataBindings
                ' Only bindings whose BindingField matches the changed setting's name are re-read.
                ' ReadValue copies the current setting value from the data source into the
                ' control.
                If setting.BindingMemberInfo.BindingField = e.PropertyName Then setting.ReadValue()
            Next
            For Each child As Control In bound.Controls
                pending.Push(child)
            Next
        End While
    End Sub


    Private Sub T3GTweak_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' frmT3GoldTweak is assigned before any of the later calls in this handler run.
        frmT3GoldTweak = Me

        'Now Set Me.Opacity so it shows the beginning of the app properly
        If My.Settings.NoFading = False Then
            Me.Opacity = 10
            ' The fade-in runs on the UI thread. opac goes 10, 20 … 100, so Opacity goes 0.1 … 1.0
            ' in ten steps of 50 ms each, about half a second. Refresh repaints at each step
            ' because the loop does not return to the message loop.
            For opac = 10 To 100 Step 10
                Me.Opacity = opac / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
            Next
        Else
            Me.Opacity = 100
        End If

        'Check to see if Registry Entry exists for TDS, and if it does, then ...
        'Use it in that folder...
        Dim ionstormLM As String = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Ion Storm\Thief - Deadly Shadows", "ION_ROOT", Nothing)
        ' GetValue returns the supplied default, Nothing, when the key or the value is absent, and
        ' only then is the user asked to pick a folder. On Cancel the label keeps whatever text it
        ' already had, and all the file checks below use that text.
        If ionstormLM Is Nothing Then
            'No Registry Entry exists
            Dim res As DialogResult
            res = FolderBrowserDialog1.ShowDialog
            If res = System.Windows.Forms.DialogResult.OK Then
                statlblTDSInstall.Text = FolderBrowserDialog1.SelectedPath
            Else
                'no install of TDS present on this system
            End If
        Else
            'Registry Entry exists!
            statlblTDSInstall.Text = ionstormLM
        End If

        'Check to see if Minimalist 1.4.1 installed by Checking for Uninstall_Minimalist_Project_1-4-1.exe in TDS install folder
        Dim TDSLoc As String
        ' TDSLoc is taken from the label once, and every existence test below appends a subpath to
        ' it.
        TDSLoc = statlblTDSInstall.Text
        ' The add-on is detected only by its uninstaller sitting in the install folder. The result
        ' is stored in the MinimalistInstall setting and also decides whether the matching menu
        ' item is shown.
        Dim Minimalist As Boolean = My.Computer.FileSystem.FileExists(TDSLoc & "\Uninstall_Minimalist_Project_1-4-1.exe")
        If Minimalist = True Then
            statlblMinimalist.Text = "Minimalist is installed"
            My.Settings.MinimalistInstall = True
            UseMinimalistsDefaultToolStripMenuItem.Enabled = True
            UseMinimalistsDefaultToolStripMenuItem.Visible = True
        Else
            statlblMinimalist.Text = ""
            My.Settings.MinimalistInstall = False
            UseMinimalistsDefaultToolStripMenuItem.Enabled = False
            UseMinimalistsDefaultToolStripMenuItem.Visible = False
        End If

        'Check to see if T3GTweakConfig is in the user's documents folder and if not create it
        'Generate T3GTweakConfig folder location
        Dim ConfigFolder As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "T3GTweakConfig"
        ' The empty branch means the config folder is created only when it is missing; an existing
        ' folder is left as it is.
        If System.IO.Directory.Exists(ConfigFolder) Then
        Else
            My.Computer.FileSystem.CreateDirectory(ConfigFolder)
        End If
        ' Together with the write below, this makes sure the folder always holds the bundled
        ' config file, whatever else the user keeps there.
        Dim Exists As Boolean = My.Computer.FileSystem.FileExists(ConfigFolder & "\" & "Minimalist.t3c")
        'Until later on when HDD init and other reg edits are implemented in this program, there will be a
        'Minimalist config in the program. 
        Dim txtPath As String
        txtPath = ConfigFolder & "\" & "Minimalist.t3c"

        If Exists = True Then
            'continue 
        Else
            ' The bundled resource text is written only when the file is absent, so a file the
            ' user has edited survives restarts. False means overwrite rather than append.
            My.Computer.FileSystem.WriteAllText(txtPath, My.Resources.Minimalist, False)
        End If
        ' In VB, comparing a String to Nothing with = is also true for an empty string, so an
        ' empty name and an unset name both trigger the prompt.
        If My.Settings.UserName = Nothing Then
            'Bring up user def prompt if not done already
            If dlgUserName.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                ' After OK, the title is built from My.Settings.UserName as it stands once the
                ' dialog has closed. On Cancel the title keeps its designer text.
                dlgUserName.txtbxUserName.Text = My.Settings.UserName
                Me.Text = "Thief 3 Gold Tweaker - " & My.Settings.UserName & "'s Config"
            End If
        Else
            Me.Text = "Thief 3 Gold Tweaker - " & My.Settings.UserName & "'s Config"
        End If

        'Checks if T3Main exists and reads config of current install
        Dim T3MainExists As Boolean = My.Computer.FileSystem.FileExists(TDSLoc & "\System\T3Main.exe")
        ' ReadConfig runs only when the game executable is found, so a wrong or unchosen folder is
        ' never read as an install.
        If T3MainExists Then
            ReadConfig()
        End If
        ' The advanced button follows the saved ShowAdvanced setting. The menu handler further
        ' down changes both that setting and the button.
        If My.Settings.ShowAdvanced Then
            btnAdvancedTweaks.Visible = True
            btnAdvancedTweaks.Enabled = True
        Else
            btnAdvancedTweaks.Visible = False
            btnAdvancedTweaks.Enabled = False
        End If

        'Checks if T3Ed exists and shows or hides the editor tweaks
        Dim T3EdExists As Boolean = My.Computer.FileSystem.FileExists(TDSLoc & "\System\T3Ed.exe")
        ' The editor button and its menu item appear only if the editor executable exists in the
        ' install. The ShowAdvancedEditorTweaks menu item, however, sets the editor button from
        ' its check state with no file test.
        If T3EdExists Then
            btnEditorTweaks.Visible = True
            btnEditorTweaks.Enabled = True
            ShowT3EdTweaksToolStripMenuItem.Visible = True
            ShowT3EdTweaksToolStripMenuItem.Enabled = True
        Else
            btnEditorTweaks.Visible = False
            btnEditorTweaks.Enabled = False
            ShowT3EdTweaksToolStripMenuItem.Visible = False
            ShowT3EdTweaksToolStripMenuItem.Enabled = False
        End If
        ' UpdateTBarVals runs last, after ReadConfig, so the displayed values reflect whatever was
        ' just read.
        UpdateTBarVals()
    End Sub
    Private Sub DisableFadingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisableFadingToolStripMenuItem.Click
        ' NoFading simply mirrors the check mark. It is read by the exit handlers and by the next
        ' Load.
        If DisableFadingToolStripMenuItem.Checked = True Then
            My.Settings.NoFading = True
        Else
            My.Settings.NoFading = False
        End If
    End Sub
    Private Sub ShowAdvancedEditorTweaksToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowAdvancedEditorTweaksToolStripMenuItem.Click
        ' This one menu item controls both buttons together, and it stores only ShowAdvanced. At
        ' the next start, the editor button is again decided by the file test in Load.
        If ShowAdvancedEditorTweaksToolStripMenuItem.Checked = True Then
            btnAdvancedTweaks.Visible = True
            btnAdvancedTweaks.Enabled = True
            btnEditorTweaks.Visible = True
            btnEditorTweaks.Enabled = True
            My.Settings.ShowAdvanced = True
        Else
            btnAdvancedTweaks.Visible = False
            btnAdvancedTweaks.Enabled = False
            btnEditorTweaks.Visible = False
            btnEditorTweaks.Enabled = False
            My.Settings.ShowAdvanced = False
        End If
    End Sub
    Private Sub NewUserToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewUserToolStripMenuItem1.Click
        ' This is the same flow as the first-run prompt in Load, but it is offered whether or not
        ' a name is already set.
        If dlgUserName.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            dlgUserName.txtbxUserName.Text = My.Settings.UserName
            Me.Text = "Thief 3 Gold Tweaker - " & My.Settings.UserName & "'s Config"
        End If
    End Sub
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' The fade-out goes opac 90 down to 10, so Opacity runs 0.9 … 0.1 in nine steps of 50 ms
        ' before the form closes. btnExit_Click repeats this exactly, so change both together.
        If My.Settings.NoFading = False Then
            For opac = 90 To 10 Step -10
                Me.Opacity = opac / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
            Next
            Me.Close()
        Else
            Me.Close()
        End If
    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' This is identical to the menu Exit handler.
        If My.Settings.NoFading = False Then
            For opac = 90 To 10 Step -10
                Me.Opacity = opac / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
            Next
            Me.Close()
        Else
            Me.Close()
        End If
    End Sub
    Private Sub OpenProfileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenProfileToolStripMenuItem.Click
        ' This is the same Documents subfolder that Load creates, so the dialog opens where the
        ' bundled config was written.
        Dim ConfigFolder As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "T3GTweakConfig"
        With OpenFileDialog1
            .Title = "Please Select a Configuration File"
            .InitialDirectory = ConfigFolder
            .Filter = "T3G Tweaker Config(*.t3c)|*.t3c|All Files (*.*)|*.*"
            .RestoreDirectory = True
        End With
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Dim myStream As Stream
            ' OpenFile opens the chosen file read-only, and the stream is only tested for Nothing.
            ' The text is read again by name with ReadAllText, and the stream is closed after that
            ' read.
            myStream = OpenFileDialog1.OpenFile()
            ' UserConfig is set before the check, so ImportConfig below sees the newly chosen
            ' path. If the stream is Nothing, Reload discards all unsaved setting changes, this
            ' one included.
            My.Settings.UserConfig = OpenFileDialog1.FileName
            If (myStream IsNot Nothing) Then
                Dim CurrentConfig As String
                CurrentConfig = My.Computer.FileSystem.ReadAllText(OpenFileDialog1.FileName)
                myStream.Close()
                MessageBox.Show(OpenFileDialog1.FileName & " is now the current config")
                ' The import comes before UpdateTBarVals so that the displays show the imported
                ' values rather than the old ones.
                clsConfigImport.ImportConfig()
                UpdateTBarVals()
            Else
                myStream = Nothing
                My.Settings.Reload()
            End If
        End If
    End Sub
    Private Sub ChooseYouTDSInstallToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChooseYouTDSInstallToolStripMenuItem.Click
        Dim res As DialogResult
        res = FolderBrowserDialog1.ShowDialog
        If res = System.Windows.Forms.DialogResult.OK Then
            ' The label is updated first because later handlers, such as the ones that start the
            ' game or edit the ini, build their paths from it.
            statlblTDSInstall.Text = FolderBrowserDialog1.SelectedPath
            Dim TDSTargetdir As String = statlblTDSInstall.Text
            Dim StrRegKey As String = "HKEY_LOCAL_MACHINE\SOFTWARE\Ion Storm\Thief - Deadly Shadows"
            ' Writing the path to HKEY_LOCAL_MACHINE lets the next start find the folder without
            ' prompting. SetValue creates the key if it is absent, and writing to this hive needs
            ' write access to it; without that, the folder is still used until the program exits.
            Try
                My.Computer.Registry.SetValue(StrRegKey, "ION_ROOT", TDSTargetdir)
            Catch ex As Exception
                MsgBox("Your TDS install could not be saved for the next start.")
            End Try
            ' After switching installs, the config is re-read and the displays refreshed. The
            ' schema editor panes and the schema list are then cleared so that nothing from the
            ' previous install stays on screen.
            ReadConfig()
            UpdateTBarVals()
            MDISchemaEditor.rtxtbxSourceSchema.Clear()
            MDISchemaEditor.rtxtbxPreviewSchema.Clear()
            MDISchemaEditor.Refresh()
            frmCurrentInstallTemp.lstbxSchema.Items.Clear()
        End If
    End Sub
    Private Sub SaveProfileAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveProfileAsToolStripMenuItem.Click
        frmConfigPreview.ShowDialog()
    End Sub
    Private Sub AboutT3GTweakerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutT3GTweakerToolStripMenuItem.Click
        AboutBox1.ShowDialog()
    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.ttlg.com/forums/forumdisplay.php?f=138")
    End Sub
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("http://www.ttlg.com/forums/showthread.php?t=83801")
    End Sub
    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        System.Diagnostics.Process.Start("http://www.fansite.example/thief.html")
    End Sub
    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        System.Diagnostics.Process.Start("http://www.textures.example/textures/Thief-DS/index.shtml")
    End Sub
    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        System.Diagnostics.Process.Start("http://www.fileshack.com/file.x?fid=8417")
    End Sub
    Private Sub btnStartT3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartT3.Click
        ' The executable path is built from the install label, the same subpath that Load tests
        ' for.
        System.Diagnostics.Process.Start(statlblTDSInstall.Text & "\System\T3Main.exe")
    End Sub
    Public Sub btnTxtColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTxtColor.Click
        ' The dialog result is not checked. On Cancel, Color still holds the dialog's previous
        ' value, and that value is written to the setting. Each color button has its own dialog,
        ' so each one remembers its own last color.
        ColorDialog1.ShowDialog()
        My.Settings.HUDColor = ColorDialog1.Color
    End Sub
    Private Sub btnHUDColor2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHUDColor2.Click
        ColorDialog2.ShowDialog()
        My.Settings.HUDColor2 = ColorDialog2.Color
    End Sub
    Private Sub btnBtnColorNormal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBtnColorNormal.Click
        ColorDialog3.ShowDialog()
        My.Settings.ButtonColorNormal = ColorDialog3.Color
    End Sub
    Private Sub btnBtnColorSelected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBtnColorSelected.Click
        ColorDialog4.ShowDialog()
        My.Settings.ButtonColorSelected = ColorDialog4.Color
    End Sub
    Private Sub btnBtnColorPressed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBtnColorPressed.Click
        ColorDialog5.ShowDialog()
        My.Settings.ButtonColorPressed = ColorDialog5.Color
    End Sub
    Private Sub btnBtnColorDisabled_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBtnColorDisabled.Click
        ColorDialog6.ShowDialog()
        My.Settings.ButtonColorDisabled = ColorDialog6.Color
    End Sub
    Private Sub btnEditTDSIni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditTDSIni.Click
        Dim strRegLoc As String
        strRegLoc = statlblTDSInstall.Text & "\System\DEFAULT.INI"
        ' The ini editor opens if DEFAULT.INI exists under the install, or if OpenFileDialog1 has
        ' a file name from an earlier open. Because Or evaluates both sides, both conditions are
        ' checked every time.
        If System.IO.File.Exists(strRegLoc) Or OpenFileDialog1.FileName <> "" Then
            frmTDSIniEdit.ShowDialog()
        Else
            MsgBox("Go back and choose your TDS Install Folder or your Config!")
        End If
    End Sub
    Private Sub UseDefaultValuesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UseDefaultValuesToolStripMenuItem.Click
        ' The name is kept across Reset, because Reset also clears UserName.
        Dim KeptUserName As String = My.Settings.UserName
        ' The three answers take three paths. Yes resets the settings and puts back the name saved
        ' above. No resets everything, which also clears the name but leaves the window title as
        ' it was. Cancel changes nothing.
        Dim MBResult As DialogResult = MessageBox.Show("Keep user name?", "?", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
        If MBResult = DialogResult.Yes Then
            My.Settings.Reset()
            My.Settings.UserName = KeptUserName
            Me.Text = "Thief 3 Gold Tweaker - " & My.Settings.UserName & "'s Config"
            UpdateTBarVals()
        ElseIf MBResult = DialogResult.No Then
            My.Settings.Reset()
            UpdateTBarVals()
            'Sets default. values
        ElseIf MBResult = DialogResult.Cancel Then
        End If
        ' This runs after every answer, Cancel included, so "show all" is always selected when the
        ' handler ends.
        rbtnShowAllMovs.Checked = True
    End Sub
    Private Sub ReloadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReloadToolStripMenuItem.Click
        ' Reload throws away unsaved changes and returns to the last saved values; UpdateTBarVals
        ' then shows them.
        My.Settings.Reload()
        UpdateTBarVals()
    End Sub
    Private Sub btnCurrentConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCurrentConfig.Click
        frmConfigPreview.ShowDialog()
    End Sub
#Region "Trackbar Scroll Events"
    ''' <summary>
    ''' Every Scroll handler in this region follows one pattern: it reads the named setting and
    ''' copies it into the paired textbox. None of them writes a setting, so the textbox shows
    ''' whatever the setting holds when Scroll fires.
    ''' </summary>
    Private Sub tbarLoadScrTipSize_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarLoadScrTipSize.Scroll
        txtbxLoadTips.Text = My.Settings.LoadTipFontSize
    End Sub
    Private Sub tbarSubTitleSize_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarSubTitleSize.Scroll
        txtbxSubText.Text = My.Settings.SubTitleFontSize
    End Sub
    Private Sub tbarMouseLag_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarMouseLag.Scroll
        txtbxMouseSpeed.Text = My.Settings.MouseLagValue
    End Sub
    Private Sub tbarMouseSense_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarMouseSense.Scroll
        txtbxMouseSense.Text = My.Settings.MouseSensitivityValue
    End Sub
    Private Sub tbarLeanSpeed_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarLeanSpeed.Scroll
        txtbxLeanSpeed.Text = My.Settings.LeaningSpeed
    End Sub
    Private Sub tbarGemScale_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarGemScale.Scroll
        txtbxGemScale.Text = My.Settings.LightGemScale
    End Sub
    Private Sub tbarCompassScale_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarCompassScale.Scroll
        txtbxCompassScale.Text = My.Settings.CompassScale
    End Sub
    Private Sub tbarHealthScale_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarHealthScale.Scroll
        txtbxHealthScale.Text = My.Settings.HealthMeterScale
    End Sub
    Private Sub tbarItemDisplay_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarItemDisplay.Scroll
        txtbxItemScale.Text = My.Settings.ItemDisplayScale
    End Sub
    Private Sub tbarBJAnim_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarBJAnim.Scroll
        txtbxBJAnimSpeed.Text = My.Settings.BJAnimSpeed
    End Sub
    Private Sub tbarVisAcuEasy_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarVisAcuEasy.Scroll
        txtbxVisEasy.Text = My.Settings.VisAcuValueEasy
    End Sub
    Private Sub tbarAudAcuEasy_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarAudAcuEasy.Scroll
        txtbxAudEasy.Text = My.Settings.AudAcuValueEasy
    End Sub
    Private Sub tbarTactAcuEasy_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarTactAcuEasy.Scroll
        txtbxTactEasy.Text = My.Settings.TactAcuValueEasy
    End Sub
    Private Sub tbarHitPointsEasy_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarHitPointsEasy.Scroll
        txtbxHitEasy.Text = My.Settings.HitpointsMultValueEasy
    End Sub
    Private Sub tbarComSpeedEasy_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarComSpeedEasy.Scroll
        txtbxComEasy.Text = My.Settings.CombatSpeedMultValueEasy
    End Sub
    Private Sub tbarAI2PlayerEasy_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarAI2PlayerEasy.Scroll
        txtbxAIEasy.Text = My.Settings.AIPlayerDamageMultEasy
    End Sub
    Private Sub tbarVisAcuNormal_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarVisAcuNormal.Scroll
        txtbxVisNorm.Text = My.Settings.VisAcuValueNormal
    End Sub
    Private Sub tbarAudAcuNormal_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarAudAcuNormal.Scroll
        txtbxAudNorm.Text = My.Settings.AudAcuValueNormal
    End Sub
    Private Sub tbarTactAcuNormal_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarTactAcuNormal.Scroll
        txtbxTactNorm.Text = My.Settings.TactAcuValueNormal
    End Sub
    Private Sub tbarHitPointsNormal_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarHitPointsNormal.Scroll
        txtbxHitNorm.Text = My.Settings.HitpointsMultValueNormal
    End Sub
    Private Sub tbarComSpeedNormal_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarComSpeedNormal.Scroll
        txtbxComNorm.Text = My.Settings.CombatSpeedMultValueNormal
    End Sub
    Private Sub tbarAI2PlayerNormal_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarAI2PlayerNormal.Scroll
        txtbxAINorm.Text = My.Settings.AIPlayerDamageMultNormal
    End Sub
    Private Sub tbarVisAcuHard_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarVisAcuHard.Scroll
        txtbxVisHard.Text = My.Settings.VisAcuValueHard
    End Sub
    Private Sub tbarAudAcuHard_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarAudAcuHard.Scroll
        txtbxAudHard.Text = My.Settings.AudAcuValueHard
    End Sub
    Private Sub tbarTactAcuHard_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarTactAcuHard.Scroll
        txtbxTactHard.Text = My.Settings.TactAcuValueHard
    End Sub
    Private Sub tbarHitPointsHard_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarHitPointsHard.Scroll
        txtbxHitHard.Text = My.Settings.HitpointsMultValueHard
    End Sub
    Private Sub tbarComSpeedHard_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarComSpeedHard.Scroll
        txtbxComHard.Text = My.Settings.CombatSpeedMultValueHard
    End Sub
    Private Sub tbarAI2PlayerHard_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarAI2PlayerHard.Scroll
        txtbxAIHard.Text = My.Settings.AIPlayerDamageMultHard
    End Sub
    Private Sub tbarVisAcuExpert_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarVisAcuExpert.Scroll
        ' The setting read here is VisAcuHardExpert, unlike the Value-named settings the other
        ' handlers read.
        txtbxVisExp.Text = My.Settings.VisAcuHardExpert
    End Sub
    Private Sub tbarAudAcuExpert_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarAudAcuExpert.Scroll
        txtbxAudExp.Text = My.Settings.AudAcuValueExpert
    End Sub
#End Region
#Region "Background Worker Code"
    ''' <summary>
    ''' DoWork runs on a worker thread. It loops i = 0 to 100, stops early if CancellationPending is
    ''' set, and reports i as the percentage with the text "Item #i" as UserState. The 100 ms sleep
    ''' makes a full run last about ten seconds. ReportProgress throws InvalidOperationException
    ''' unless WorkerReportsProgress is True.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim progress As String
        For i As Integer = 0 To 100
            If BackgroundWorker1.CancellationPending Then Exit For
            progress = "Item #" & CStr(i)
            BackgroundWorker1.ReportProgress(i, progress)
            Threading.Thread.Sleep(100)
        Next
    End Sub

    ''' <summary>
    ''' ProgressChanged is raised on the UI thread, so any control updates for progress belong here
    ''' and not in DoWork. e.ProgressPercentage carries i, and e.UserState carries the "Item #"
    ''' string.
    ''' </summary>
    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
    End Sub
#End Region
End Class
