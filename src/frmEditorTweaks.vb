' Edits editor and engine settings kept in two INI files under the install folder shown on
' T3GTweak's status label: DEFAULT.INI in the System folder and user.ini at the top level. The
' settings are read into fields while the form is being constructed. Load copies those values into
' check boxes and numeric boxes, and Apply writes the controls back. The values read at
' construction are therefore what Load shows and what Apply reuses for the shared texture paths.
' Load also makes sure xbreboot.bat exists and lists .t3u packages, and other handlers launch the
' game, run the batch file or import a saved config.
Imports System.Collections.ObjectModel

Public Class frmEditorTweaks
    ''' <summary>
    ''' Fields initialise in declaration order when the form is created, so the install path must
    ''' already be on T3GTweak's status label by then, and every later path derives from it.
    ''' </summary>
    Dim TDSDir As String = T3GTweak.statlblTDSInstall.Text
    Dim SysDir As String = T3GTweak.statlblTDSInstall.Text & "\System\"
    Dim DefaultIniVals As New clsIniFile(SysDir & "DEFAULT.INI")
    Dim UserIniVals As New clsIniFile(TDSDir & "\user.ini")
    Dim GetUserBlockLoad As String = UserIniVals.GetString("BlockLoading", "LoadFromResourceBlockFiles", "")
    Dim GetUserDynPCVertexPools As String = UserIniVals.GetString("PCVertexPools", "DynamicVertexPool", "")
    Dim GetUserStatPCVertexPools As String = UserIniVals.GetString("PCVertexPools", "StaticVertexPool", "")
    Dim GetUserStatShadPCVertexPools As String = UserIniVals.GetString("PCVertexPools", "StaticShadowVertexPool", "")
    ''' <summary>
    ''' The PC ("__p") texture paths are read once here, and Apply copies these stored values into
    ''' the Xbox and "e" keys when sharing is on, so changes made to DEFAULT.INI after the form
    ''' opened are not picked up.
    ''' </summary>
    Dim GetPCTexFolder As String = DefaultIniVals.GetString("Paths", "DynamicTextures__p", "")
    Dim GetXBoxTexFolder As String = DefaultIniVals.GetString("Paths", "DynamicTextures__x", "")
    Dim GetETexFolder As String = DefaultIniVals.GetString("Paths", "DynamicTextures__e", "")
    Dim GetPCTexFolderNotBlock As String = DefaultIniVals.GetString("ResPathsWhenNotBlockLoading", "Textures__p", "")
    Dim GetPCTexFolderBlock As String = DefaultIniVals.GetString("ResPathsWhenBlockLoading", "Textures__p", "")
    ''' <summary>
    ''' Full paths of the top-level .t3u files in the System folder, gathered at construction and
    ''' shown in the package list by Load.
    ''' </summary>
    Dim GetEditorPkgs As ReadOnlyCollection(Of String) = My.Computer.FileSystem.GetFiles(SysDir, FileIO.SearchOption.SearchTopLevelOnly, "*.t3u")
    Dim GetHideActorsDuringPanStr As String = DefaultIniVals.GetString("Editor.EditorEngine", "HideActorsDuringPan", "")
    ''' <summary>
    ''' Convert.ToBoolean accepts only "True" or "False" (any case, surrounding spaces ignored) and
    ''' throws FormatException for anything else, including an empty string, so each boolean key
    ''' read here must hold one of those words for the form to be created.
    ''' </summary>
    Dim GetHideActorsDuringPanBool As Boolean = Convert.ToBoolean(GetHideActorsDuringPanStr)
    Dim GetGodModeStr As String = DefaultIniVals.GetString("Editor.EditorEngine", "GodMode", "")
    Dim GetGodModeBool As Boolean = Convert.ToBoolean(GetGodModeStr)
    Dim GetLoadBlockFilesStr As String = UserIniVals.GetString("BlockLoading", "LoadFromResourceBlockFiles", "")
    Dim GetLoadBlockFilesBool As Boolean = Convert.ToBoolean(GetLoadBlockFilesStr)
    Dim GetWriteResourceBlockFilesStr As String = UserIniVals.GetString("BlockLoading", "WriteResourceBlockFiles", "")
    Dim GetWriteResourceBlockFilesBool As Boolean = Convert.ToBoolean(GetWriteResourceBlockFilesStr)
    Dim GetWriteBlockFilesStr As String = UserIniVals.GetString("BlockLoading", "WriteBlockFiles", "")
    Dim GetWriteBlockFilesBool As Boolean = Convert.ToBoolean(GetWriteBlockFilesStr)

    Dim GetDynVertPoolStr As String = UserIniVals.GetString("PCVertexPools", "DynamicVertexPool", "")
    Dim GetStatVertPoolStr As String = UserIniVals.GetString("PCVertexPools", "StaticVertexPool", "")
    Dim GetStatShadVertPoolStr As String = UserIniVals.GetString("PCVertexPools", "StaticShadowVertexPool", "")
    ''' <summary>
    ''' Convert.ToInt32 throws on empty or non-numeric text, so each vertex pool key in user.ini
    ''' must hold a whole number; for example "8192" gives 8192.
    ''' </summary>
    Dim GetDynVertPoolInt As Integer = Convert.ToInt32(GetDynVertPoolStr)
    Dim GetStatVertPoolInt As Integer = Convert.ToInt32(GetStatVertPoolStr)
    Dim GetStatShadVertPoolInt As Integer = Convert.ToInt32(GetStatShadVertPoolStr)

    Dim GetAutoSaveIndexStr As String = DefaultIniVals.GetString("Editor.EditorEngine", "AutoSaveIndex", "")
    ''' <summary>
    ''' AutoSaveIndex comes from DEFAULT.INI rather than user.ini, and Apply writes it back there.
    ''' </summary>
    Dim GetAutoSaveIndexInt As Integer = Convert.ToInt32(GetAutoSaveIndexStr)

    Private Sub frmEditorTweaks_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Example: with the __p and __x paths both "A", the first test checks the box, and then an
        ' __e path of "B" makes the second test clear it.
        If GetXBoxTexFolder = GetPCTexFolder Then
            chkbxShareTex.Checked = True
        Else
            chkbxShareTex.Checked = False
        End If
        ' The box stays checked only when the "e" folder is shared as well as the Xbox one.
        If GetETexFolder = GetPCTexFolder And chkbxShareTex.Checked Then
            chkbxShareTex.Checked = True
        Else
            chkbxShareTex.Checked = False
        End If

        ' Each check box mirrors one parsed boolean field: the editor engine flags came from
        ' DEFAULT.INI and the block loading flags from user.ini.
        If GetHideActorsDuringPanBool = True Then
            chkbxHideActors.Checked = True
        Else
            chkbxHideActors.Checked = False
        End If

        If GetGodModeBool = True Then
            chkbxGodMode.Checked = True
        Else
            chkbxGodMode.Checked = False
        End If
        If GetLoadBlockFilesBool = True Then
            chkbxBlockFiles.Checked = True
        Else
            chkbxBlockFiles.Checked = False
        End If
        If GetWriteResourceBlockFilesBool = True Then
            chkbxWriteResBlock.Checked = True
        Else
            chkbxWriteResBlock.Checked = False
        End If
        If GetWriteBlockFilesBool = True Then
            chkbxWriteBlock.Checked = True
        Else
            chkbxWriteBlock.Checked = False
        End If

        ' Assigning a NumericUpDown value outside its Minimum to Maximum range throws
        ' ArgumentOutOfRangeException, so INI values beyond the designer limits stop Load here.
        numDynVert.Value = GetDynVertPoolInt
        numStatVert.Value = GetStatVertPoolInt
        numStatShadVert.Value = GetStatShadVertPoolInt

        numAutoSaveIndex.Value = GetAutoSaveIndexInt

        ' When the batch file is missing, it is created with the line T3MainOptVersion.exe
        ' AutoPlay (False means overwrite, not append) and the button keeps its designer caption.
        ' Only on a later load, once the file exists, does the caption change.
        Dim Chk4AutoplayBat As Boolean = My.Computer.FileSystem.FileExists(SysDir & "xbreboot.bat")
        If Chk4AutoplayBat = True Then
            btnXReboot.Text = "Run Autoplay.unr"
        Else
            My.Computer.FileSystem.WriteAllText(SysDir & "xbreboot.bat", "T3MainOptVersion.exe AutoPlay", False)
        End If

        ' Items are the full paths returned by GetFiles, not bare file names.
        For Each pkg As String In GetEditorPkgs
            lstbxPackages.Items.Add(pkg)
        Next
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Refresh repaints the form before Close, and the menu Exit item uses the same pair.
        Refresh() : Me.Close()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Refresh() : Me.Close()
    End Sub

    Private Sub RevertToDefaultsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RevertToDefaultsToolStripMenuItem.Click
        ' Writes the same fixed Xbox and "e" texture paths as Apply's unchecked branch, but leaves
        ' the PC keys, the other settings and the check box state untouched.
        DefaultIniVals.WriteString("Paths", "DynamicTextures__x", "..\content\T3\Textures\DynamicallyLoaded")
        DefaultIniVals.WriteString("ResPathsWhenNotBlockLoading", "Textures__x", "dds|Textures*")
        DefaultIniVals.WriteString("ResPathsWhenBlockLoading", "Textures__x", "dds|Textures\DynamicallyLoaded*")

        DefaultIniVals.WriteString("Paths", "DynamicTextures__e", "..\content\T3\Textures\DynamicallyLoaded")
        DefaultIniVals.WriteString("ResPathsWhenNotBlockLoading", "Textures__e", "dds|Textures*")
        DefaultIniVals.WriteString("ResPathsWhenBlockLoading", "Textures__e", "dds|Textures\DynamicallyLoaded*")
    End Sub

    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click
        ' When sharing is on, the Xbox and "e" keys take the PC values read at construction.
        ' Because the paths then compare equal, Load checks the box the next time the form is
        ' built.
        If chkbxShareTex.Checked Then
            DefaultIniVals.WriteString("Paths", "DynamicTextures__x", GetPCTexFolder)
            DefaultIniVals.WriteString("Paths", "DynamicTextures__e", GetPCTexFolder)

            DefaultIniVals.WriteString("ResPathsWhenNotBlockLoading", "Textures__x", GetPCTexFolderNotBlock)
            DefaultIniVals.WriteString("ResPathsWhenBlockLoading", "Textures__x", GetPCTexFolderBlock)

            DefaultIniVals.WriteString("ResPathsWhenNotBlockLoading", "Textures__e", GetPCTexFolderNotBlock)
            DefaultIniVals.WriteString("ResPathsWhenBlockLoading", "Textures__e", GetPCTexFolderBlock)
        Else
            ' Otherwise the keys are set to fixed separate paths, the same strings
            ' RevertToDefaults writes.
            DefaultIniVals.WriteString("Paths", "DynamicTextures__x", "..\content\T3\Textures\DynamicallyLoaded")
            DefaultIniVals.WriteString("ResPathsWhenNotBlockLoading", "Textures__x", "dds|Textures*")
            DefaultIniVals.WriteString("ResPathsWhenBlockLoading", "Textures__x", "dds|Textures\DynamicallyLoaded*")

            DefaultIniVals.WriteString("Paths", "DynamicTextures__e", "..\content\T3\Textures\DynamicallyLoaded")
            DefaultIniVals.WriteString("ResPathsWhenNotBlockLoading", "Textures__e", "dds|Textures*")
            DefaultIniVals.WriteString("ResPathsWhenBlockLoading", "Textures__e", "dds|Textures\DynamicallyLoaded*")
        End If

        ' Booleans are written as the words "True" and "False", the only forms the field
        ' initialisers can parse back.
        If chkbxHideActors.Checked = True Then
            DefaultIniVals.WriteString("Editor.EditorEngine", "HideActorsDuringPan", "True")
        Else
            DefaultIniVals.WriteString("Editor.EditorEngine", "HideActorsDuringPan", "False")
        End If

        If chkbxGodMode.Checked = True Then
            DefaultIniVals.WriteString("Editor.EditorEngine", "GodMode", "True")
        Else
            DefaultIniVals.WriteString("Editor.EditorEngine", "GodMode", "False")
        End If

        ' These three block loading flags go to user.ini, matching where they were read from.
        If chkbxBlockFiles.Checked = True Then
            UserIniVals.WriteString("BlockLoading", "LoadFromResourceBlockFiles", "True")
        Else
            UserIniVals.WriteString("BlockLoading", "LoadFromResourceBlockFiles", "False")
        End If

        If chkbxWriteResBlock.Checked = True Then
            UserIniVals.WriteString("BlockLoading", "WriteResourceBlockFiles", "True")
        Else
            UserIniVals.WriteString("BlockLoading", "WriteResourceBlockFiles", "False")
        End If

        If chkbxWriteBlock.Checked = True Then
            UserIniVals.WriteString("BlockLoading", "WriteBlockFiles", "True")
        Else
            UserIniVals.WriteString("BlockLoading", "WriteBlockFiles", "False")
        End If

        ' Format with "0" renders the Decimal control value as a whole number with no separators;
        ' for example 4096 becomes "4096", which Convert.ToInt32 can read back on the next
        ' construction.
        UserIniVals.WriteString("PCVertexPools", "DynamicVertexPool", Format(numDynVert.Value, "0"))
        UserIniVals.WriteString("PCVertexPools", "StaticVertexPool", Format(numStatVert.Value, "0"))
        UserIniVals.WriteString("PCVertexPools", "StaticShadowVertexPool", Format(numStatShadVert.Value, "0"))

        DefaultIniVals.WriteString("Editor.EditorEngine", "AutoSaveIndex", Format(numAutoSaveIndex.Value, "0"))

        MsgBox("Your configuration has been applied")
    End Sub

    Private Sub btnStartT3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartT3.Click
        Dim DllProc As New ProcessStartInfo
        ' The existence check is on T3Ed.exe, but the process started is t3.exe with the -editor
        ' argument, launched with SysDir as its working directory.
        Dim ChkT3Edexe As Boolean = My.Computer.FileSystem.FileExists(SysDir & "T3Ed.exe")
        If ChkT3Edexe = True Then
            DllProc.WorkingDirectory = SysDir
            DllProc.FileName = "t3.exe"
            DllProc.Arguments = "-editor"
            Process.Start(DllProc)
        Else
            MsgBox("Editor not found")
            Exit Sub
        End If
    End Sub


    Private Sub btnXReboot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnXReboot.Click
        ' Runs xbreboot.bat from the System folder. Load creates that file when it is absent, so
        ' it exists once the form has loaded unless it is removed afterwards.
        Dim DllProc As New ProcessStartInfo
        With DllProc
            .WorkingDirectory = SysDir
            .FileName = "xbreboot.bat"
            Process.Start(DllProc)
        End With
    End Sub

    Private Sub OpenT3EdConfigToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenT3EdConfigToolStripMenuItem.Click
        ' The dialog opens in a T3GTweakConfig folder under My Documents, and RestoreDirectory
        ' puts the process's current directory back after the dialog closes.
        Dim defaultPath As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\T3GTweakConfig"
        Dim strmConfig As IO.Stream
        Dim strConfig As String
        With OpenFileDialog1
            .Title = "Please Select an Editor Configuration File"
            .InitialDirectory = defaultPath
            .Filter = "T3G Ed Tweaker Config(*.ed.t3c)|*.ed.t3c|All Files (*.*)|*.*"
            .RestoreDirectory = True
        End With

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The chosen path is stored in My.Settings.UserConfig before the stream is checked.
            ' ImportConfig and then UpdateTBarVals run only after the file text is read and the
            ' stream is closed.
            strmConfig = OpenFileDialog1.OpenFile
            My.Settings.UserConfig = OpenFileDialog1.FileName
            If Not (strmConfig Is Nothing) Then
                strConfig = My.Computer.FileSystem.ReadAllText(OpenFileDialog1.FileName)
                strmConfig.Close()
                MessageBox.Show(OpenFileDialog1.FileName & " is now the current config")
                clsConfigImport.ImportConfig()
                clsMulltiForms1.UpdateTBarVals()
            Else
                strmConfig = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' Both the button and the preview menu item open the same preview form modally.
    ''' </summary>
    Private Sub btnCurrentConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCurrentConfig.Click, PreviewAndSaveEditorConfigToolStripMenuItem.Click
        frmConfigPreviewEditor.ShowDialog()
    End Sub

    Private Sub AddPackageToDEFAULTINIToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddPackageToDEFAULTINIToolStripMenuItem.Click

    End Sub
End Class
