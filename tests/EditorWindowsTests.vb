Imports System.IO

''' <summary>
''' Runs each editor window modally on a new install copy from Started, answers its dialogs through
''' Modal.Answer, then checks the files on disk, the settings and the dialog texts they leave
''' behind.
''' </summary>
Public Class EditorWindowsTests

    ''' <summary>
    ''' The INI editor fills nine boxes, and undo and redo act on both edited boxes. Save writes
    ''' only files whose box is still marked modified, so DEFAULT.INI, which is reset to unmodified
    ''' before saving, must keep its old write time.
    ''' </summary>
    <Fact>
    Public Sub IniEditorLoadsTheNineFilesSavesOnlyChangedOnesAndUndoesEveryBox()
        Using app As New Started()
            Dim ui As String = Install.PathOf(app.Folder, "System\T3UI.ini")
            Dim defaultIni As String = Install.PathOf(app.Folder, "System\DEFAULT.INI")
            ' Pinning DEFAULT.INI's write time to a fixed past date lets the last assertion tell
            ' whether save rewrote it, because a rewrite would stamp the current time.
            File.SetLastWriteTimeUtc(defaultIni, New DateTime(2020, 1, 1))
            Dim loaded As String() = Nothing
            ' The editor is shown modally, so the click does not return until it closes; the
            ' lambda does its work while the window is open.
            Modal.Answer(Sub() app.Window.btnEditTDSIni.PerformClick(),
                         Sub(d)
                             Dim f = Program.Forms.frmTDSIniEdit
                             ' The array order fixes the indexes checked after the window closes:
                             ' loaded(0) is DEFAULT.INI's text and loaded(8) is the T3UISoup
                             ' file's.
                             Dim boxes = {f.rtxtbxDefaultIni, f.rtxtbxT3CamIni, f.rtxtbxT3HudIni, f.rtxtbxT3ItemGridIni, f.rtxtbxT3PhysicsSoundIni, f.rtxtbxT3PlayerAnimsIni, f.rtxtbxT3UIIni, f.rtxtbxT3UILightsIni, f.rtxtbxT3UISoupIni}
                             loaded = boxes.Select(Function(b) b.Text).ToArray()
                             For Each box In {f.rtxtbxDefaultIni, f.rtxtbxT3UIIni}
                                 ' Replacing an empty selection at position 0 inserts the marker
                                 ' at the very start, which is what the StartsWith checks after
                                 ' redo and on the saved file rely on.
                                 box.SelectionStart = 0
                                 box.SelectedText = "; edited" & vbLf
                             Next
                             ' A single undo click removes the marker from both boxes, so undo
                             ' reaches every edited box and not only the one with focus.
                             f.tsbtnEditUndo.PerformClick()
                             Assert.DoesNotContain("; edited", f.rtxtbxDefaultIni.Text)
                             Assert.DoesNotContain("; edited", f.rtxtbxT3UIIni.Text)
                             f.tsbtnEditRedo.PerformClick()
                             Assert.StartsWith("; edited", f.rtxtbxDefaultIni.Text)
                             Assert.StartsWith("; edited", f.rtxtbxT3UIIni.Text)
                             ' Clearing Modified after the redo makes save skip DEFAULT.INI even
                             ' though its text changed, while T3UI.ini stays modified and is
                             ' written.
                             f.rtxtbxDefaultIni.Modified = False
                             f.tsbtnEditSave.PerformClick()
                         End Sub)
            ' Every loaded text starts with the same header comment the install copy carries,
            ' which shows that all nine files were read.
            Assert.All(loaded, Sub(text) Assert.StartsWith("; Stand-in", text))
            Assert.Contains("[PCStartup]", loaded(0))
            Assert.Contains("[SmokeySoup]", loaded(8))
            Assert.StartsWith("; edited", File.ReadAllText(ui))
            ' The unchanged write time proves that save did not touch the file whose box was
            ' marked unmodified.
            Assert.Equal(New DateTime(2020, 1, 1), File.GetLastWriteTimeUtc(defaultIni))
        End Using
    End Sub

    ''' <summary>
    ''' With one INI missing, a warning comes first and the editor still opens with the files that
    ''' exist; without DEFAULT.INI, only a message asking for the install folder or config appears.
    ''' </summary>
    <Fact>
    Public Sub IniEditorLoadsEveryFileThatIsThereAndWithoutAnInstallWarns()
        Using app As New Started()
            ' Deleting T3Camera.ini leaves exactly one of the nine files missing.
            File.Delete(Install.PathOf(app.Folder, "System\T3Camera.ini"))
            Dim soup As String = Nothing
            ' The first handler clicks OK on the warning and the second runs inside the editor, so
            ' seen collects the texts of both windows in the order they opened.
            Dim seen = Modal.Answer(Sub() app.Window.btnEditTDSIni.PerformClick(),
                                    Sub(d) Modal.Click(d, "OK"),
                                    Sub(d) soup = Program.Forms.frmTDSIniEdit.rtxtbxT3UISoupIni.Text)
            Assert.Contains("One of your files is missing", seen(0))
            ' Two windows only: the warning and then the editor.
            Assert.Equal(2, seen.Count)
            Assert.Contains("[SmokeySoup]", soup)
            File.Delete(Install.PathOf(app.Folder, "System\DEFAULT.INI"))
            ' Single() fails unless exactly one window opens, so once DEFAULT.INI is gone the
            ' message appears and no editor follows it.
            Assert.Contains("Go back and choose your TDS Install Folder or your Config!", Modal.Answer(Sub() app.Window.btnEditTDSIni.PerformClick()).Single())
        End Using
    End Sub

    ''' <summary>
    ''' Opens a book file, checks the preview and its font sizes, saves, then edits again and
    ''' closes, confirming the save prompt.
    ''' </summary>
    <Fact>
    Public Sub BookEditorOpensPreviewsInTheChosenFontSavesAndClosesWithAPrompt()
        Using app As New Started()
            Dim book As String = Install.PathOf(app.Folder, "CONTENT\T3\Books\English\HelpText.sch")
            Dim e As MDISchemaEditor = Program.Forms.MDISchemaEditor
            Dim preview As String = Nothing
            ' The handlers answer, in order, the editor window, its open-file dialog and the save
            ' prompt on close, so seen(2) is the prompt's text.
            Dim seen = Modal.Answer(Sub() app.Window.Button1.PerformClick(),
                                    Sub(d)
                                        e.OpenToolStripMenuItem.PerformClick()
                                        ' Dropping carriage returns lets the later search bounded
                                        ' by vbLf match whatever line breaks the box uses.
                                        preview = e.rtxtbxPreviewSchema.Text.Replace(vbCr, "")
                                        e.tscmbxGetFonts.SelectedIndex = 2
                                        ' The expected size divides 81 by a per-font factor and
                                        ' rounds to whole points: for index 2, 81 / 1.6875 = 48.
                                        Assert.Equal(CSng(CInt(81 / 1.6875)), e.rtxtbxPreviewSchema.Font.SizeInPoints)
                                        e.tscmbxGetFonts.SelectedIndex = 0
                                        ' For index 0, 81 / 2.222222 ≈ 36.45, which CInt rounds to
                                        ' 36.
                                        Assert.Equal(CSng(CInt(81 / 2.222222)), e.rtxtbxPreviewSchema.Font.SizeInPoints)
                                        e.rtxtbxSourceSchema.Text = e.rtxtbxSourceSchema.Text.Replace("Keep to the dark", "Stay in the dark")
                                        ' Save writes straight back to the opened book without
                                        ' asking for a file, since no handler answers a save
                                        ' dialog at this point.
                                        e.SaveToolStripButton.PerformClick()
                                        Assert.Contains("Stay in the dark", File.ReadAllText(book))
                                        e.rtxtbxSourceSchema.Text = e.rtxtbxSourceSchema.Text.Replace("Stay in the dark", "Hide in the dark")
                                        ' Marking the box modified makes close show the save
                                        ' prompt; OK saves, so the "Hide" text reaches the book.
                                        e.rtxtbxSourceSchema.Modified = True
                                        e.CloseToolStripMenuItem.PerformClick()
                                    End Sub,
                                    Sub(d) Modal.ChooseFile(e.OpenFileDialog1, book),
                                    Sub(d) Modal.Click(d, "OK"))
            Assert.Contains("Your file has been modified, save changes?", seen(2))
            Assert.Contains(vbLf & "Keep to the dark and the guards will pass you by." & vbLf, preview)
            ' The preview shows the book's text without its TextEntry markup.
            Assert.DoesNotContain("TextEntry", preview)
            Assert.Contains("Hide in the dark", File.ReadAllText(book))
            ' Close empties both the source and the preview boxes.
            Assert.Equal("", e.rtxtbxSourceSchema.Text)
            Assert.Equal("", e.rtxtbxPreviewSchema.Text)
        End Using
    End Sub

    <Fact>
    Public Sub BookEditorSavesANewTextWhereTheUserChoosesAndSavesAsAnOpenedBook()
        Using app As New Started()
            Dim book As String = Install.PathOf(app.Folder, "CONTENT\T3\Books\English\HelpText.sch")
            Dim saved As String = Path.Combine(app.Folder, "saved.sch")
            Dim closed As String = Path.Combine(app.Folder, "closed.sch")
            Dim copy As String = Path.Combine(app.Folder, "copy.sch")
            Dim e As MDISchemaEditor = Program.Forms.MDISchemaEditor
            ' Five dialogs are answered in order: the file for the new text, the close prompt, a
            ' second file chosen on close, the book to open and the Save As target.
            Modal.Answer(Sub() app.Window.Button1.PerformClick(),
                         Sub(d)
                             e.rtxtbxSourceSchema.Text = "TextEntry ""New"""
                             e.rtxtbxSourceSchema.Modified = True
                             e.SaveToolStripButton.PerformClick()
                             e.CloseToolStripMenuItem.PerformClick()
                             e.OpenToolStripMenuItem.PerformClick()
                             e.SaveAsToolStripMenuItem.PerformClick()
                         End Sub,
                         Sub(d) Modal.ChooseFile(e.SaveFileDialog1, saved),
                         Sub(d) Modal.Click(d, "OK"),
                         Sub(d) Modal.ChooseFile(e.SaveFileDialog1, closed),
                         Sub(d) Modal.ChooseFile(e.OpenFileDialog1, book),
                         Sub(d) Modal.ChooseFile(e.SaveFileDialog1, copy))
            ' Save on an unsaved new text asks where to write it.
            Assert.Equal("TextEntry ""New""", File.ReadAllText(saved))
            ' Closing still prompts after that save, and OK asks for a file again and writes the
            ' same text there.
            Assert.Equal("TextEntry ""New""", File.ReadAllText(closed))
            ' Save As on an opened book writes its contents unchanged to the chosen file.
            Assert.Equal(File.ReadAllText(book), File.ReadAllText(copy))
        End Using
    End Sub

    <Fact>
    Public Sub EditorTweaksReadApplyRevertAndStartTheEditor()
        Using app As New Started()
            Dim system As String = Install.PathOf(app.Folder, "System")
            ' The paths are built with backslashes, as the program builds them; clsIniFile accepts
            ' that form.
            Dim defaultIni As New clsIniFile(app.Folder & "\System\DEFAULT.INI")
            Dim userIni As New clsIniFile(app.Folder & "\user.ini")
            defaultIni.WriteString("Paths", "DynamicTextures__x", "elsewhere")
            ' Seeding DynamicTextures__x with an unrelated value lets the test see that it ends up
            ' as the Textures path below.
            defaultIni.WriteString("Paths", "DynamicTextures__e", "..\content\T3\PCTextures\DynamicallyLoaded")
            ' PATH is kept so that it can be restored once the editor has been started.
            Dim oldPath As String = Environment.GetEnvironmentVariable("PATH")
            Dim read As Object() = Nothing
            Dim seen = Modal.Answer(Sub() app.Window.btnEditorTweaks.PerformClick(),
                                    Sub(d)
                                        Dim f = Program.Forms.frmEditorTweaks
                                        ' The values as read from the install before any change;
                                        ' the numeric boxes give Decimal, hence 8000000D and 5D in
                                        ' the expected array.
                                        read = {f.chkbxHideActors.Checked, f.chkbxGodMode.Checked, f.numStatVert.Value, f.numAutoSaveIndex.Value, f.lstbxPackages.Items.Count, f.chkbxShareTex.Checked}
                                        f.chkbxHideActors.Checked = False
                                        f.chkbxGodMode.Checked = True
                                        f.numDynVert.Value = 6000000
                                        ' Apply writes the changed boxes into DEFAULT.INI and
                                        ' user.ini; the assertions find them still there after the
                                        ' revert click.
                                        f.btnApply.PerformClick()
                                        f.RevertToDefaultsToolStripMenuItem.PerformClick()
                                        ' Mono finds a bare file name on PATH, and runs the child in the working
                                        ' directory it maps from "System\", trailing backslash kept: mkdir makes it.
                                        Process.Start("mkdir", """" & system & "\\""").WaitForExit()
                                        ' Putting the install's System folder first on PATH makes
                                        ' the start button run that copy's t3.exe.
                                        Environment.SetEnvironmentVariable("PATH", system & Path.PathSeparator & oldPath)
                                        Try
                                            f.btnStartT3.PerformClick()
                                        Finally
                                            ' Restoring PATH in Finally keeps the change out of
                                            ' later tests even if the click throws.
                                            Environment.SetEnvironmentVariable("PATH", oldPath)
                                        End Try
                                    End Sub)
            ' Read values: HideActors on, GodMode off, static pool 8000000, autosave index 5, two
            ' packages listed, shared textures off.
            Assert.Equal(New Object() {True, False, 8000000D, 5D, 2, False}, read)
            ' seen(0) is the editor window itself and seen(1) the message after Apply.
            Assert.Contains("Your configuration has been applied", seen(1))
            Assert.Equal("False", defaultIni.GetString("Editor.EditorEngine", "HideActorsDuringPan", ""))
            Assert.Equal("True", defaultIni.GetString("Editor.EditorEngine", "GodMode", ""))
            Assert.Equal("6000000", userIni.GetString("PCVertexPools", "DynamicVertexPool", ""))
            ' After both clicks the path key holds the Textures path instead of the seeded value.
            Assert.Equal("..\content\T3\Textures\DynamicallyLoaded", defaultIni.GetString("Paths", "DynamicTextures__x", ""))
            Assert.Equal("T3MainOptVersion.exe AutoPlay", File.ReadAllText(Path.Combine(system, "xbreboot.bat")))
            ' The started executable records its command line in launch.log; "-editor" shows that
            ' the editor, not the game, was run.
            Assert.Equal("t3.exe -editor", Install.LaunchLog(app.Folder))
        End Using
    End Sub

    <Fact>
    Public Sub EditorConfigPreviewSavesItsLines()
        Using app As New Started()
            Dim saved As String = Path.Combine(app.Folder, "saved.ed.t3c")
            Dim lines As List(Of String) = Nothing
            ' The handlers run inside the tweaks window, then inside the preview it opens modally,
            ' then in the preview's save dialog.
            Modal.Answer(Sub() app.Window.btnEditorTweaks.PerformClick(),
                         Sub(d) Program.Forms.frmEditorTweaks.btnCurrentConfig.PerformClick(),
                         Sub(d)
                             lines = Program.Forms.frmConfigPreviewEditor.lbxConfigPreviewEditor.Items.Cast(Of String)().ToList()
                             Program.Forms.frmConfigPreviewEditor.tsbtnSave.PerformClick()
                         End Sub,
                         Sub(d) Modal.ChooseFile(Program.Forms.frmConfigPreviewEditor.SaveFileDialog1, saved))
            ' Sections are separated by empty lines; UserName comes from Started and the other
            ' values from the install as read.
            Assert.Equal({"[T3GoldEditorConfig]", "UserName=Tester", "", "[Paths]", "SharedTextureFolderBoolean=False", "", "[EditorEngine]", "HideActors=True", "GodMode=False", "",
                          "[UserIni]", "LoadBlockFiles=False", "WriteResourceBlockFiles=False", "WriteBlockFiles=False", "DynamicVertexPool=4000000", "StaticVertexPool=8000000", "StaticShadowVertexPool=2000000"}, lines)
            ' The saved file holds the listed lines, one per line, in the same order.
            Assert.Equal(lines, File.ReadAllLines(saved))
        End Using
    End Sub

    <Fact>
    Public Sub EditorConfigPreviewListsTheStaticPoolFromItsOwnBox()
        Using app As New Started()
            Dim lines As List(Of String) = Nothing
            Modal.Answer(Sub() app.Window.btnEditorTweaks.PerformClick(),
                         Sub(w)
                             Program.Forms.frmEditorTweaks.numStatVert.Value = 9000000
                             Program.Forms.frmEditorTweaks.numStatShadVert.Value = 3000000
                             ' The preview is built from the values in the boxes at that moment,
                             ' not from what the install holds.
                             Program.Forms.frmEditorTweaks.PreviewAndSaveEditorConfigToolStripMenuItem.PerformClick()
                         End Sub,
                         Sub(w) lines = Program.Forms.frmConfigPreviewEditor.lbxConfigPreviewEditor.Items.Cast(Of String)().ToList())
            ' Each pool is taken from its own box: 9000000 from numStatVert and 3000000 from
            ' numStatShadVert.
            Assert.Contains("StaticVertexPool=9000000", lines)
            Assert.Contains("StaticShadowVertexPool=3000000", lines)
        End Using
    End Sub

    <Fact>
    Public Sub OpenT3EdConfigImportsTheChosenFile()
        Using app As New Started()
            Dim chosen As String = Path.Combine(app.Folder, "chosen.ed.t3c")
            ' Changing UserName and LightGemScale in the bundled config makes the import visible
            ' in the settings.
            File.WriteAllText(chosen, T3GoldTweak.My.Resources.Minimalist.Replace("UserName=Minimalist", "UserName=Editor").Replace("LightGemScale=0.75", "LightGemScale=1.4"))
            Dim seen = Modal.Answer(Sub() app.Window.btnEditorTweaks.PerformClick(),
                                    Sub(w) Program.Forms.frmEditorTweaks.OpenT3EdConfigToolStripMenuItem.PerformClick(),
                                    Sub(w) Modal.ChooseFile(Program.Forms.frmEditorTweaks.OpenFileDialog1, chosen))
            ' Three windows: the tweaks editor, the open-file dialog and the confirmation naming
            ' the chosen file.
            Assert.Equal(3, seen.Count)
            Assert.Contains(chosen & " is now the current config", seen(2))
            Assert.Equal("Editor", Started.Settings.UserName)
            ' A LightGemScale of 1.4 in the file becomes 140 in the settings, that is the file
            ' value times 100.
            Assert.Equal(140D, Started.Settings.LightGemScale)
            ' The main window's box shows the imported value too, updated while the editor was
            ' still open.
            Assert.Equal(140D, Decimal.Parse(app.Window.txtbxGemScale.Text))
        End Using
    End Sub

End Class
