''' <summary>
''' Checks saving, importing and opening config profiles through the main window, with Modal.Answer
''' answering each dialog and collecting the text of every window that opened. The preview test sets
''' a few settings, opens the preview, saves it through the save file dialog and compares the saved
''' file with the preview text. The open tests write an altered copy of the Minimalist resource into
''' the test folder and load it through the open file dialog. Each test then checks the shared
''' Settings and the main window's controls. Indexes into the seen list depend on the order in which
''' the windows opened.
''' </summary>
Public Class ProfileTests

    <Fact>
    Public Sub ProfilePreviewWritesTheSettingsIntoTheTemplate()
        Using app As New Started()
            ' Distinct values are set first so they can be traced into the preview: a scale of 150
            ' is written as LightGemScale=1.5, and the colour becomes the three HUDColor lines.
            Started.Settings.LightGemScale = 150
            Started.Settings.HUDColor = Color.FromArgb(10, 20, 30)
            Dim preview As String = Nothing
            Dim saved As String = System.IO.Path.Combine(app.Folder, "saved.t3c")
            ' Only two answers are given: the first reads the preview and clicks Save, and the
            ' second picks the file in the save dialog. The third window, the saved message, has
            ' no answer and is closed by Answer, so seen(2) holds its text.
            Dim seen = Modal.Answer(Sub() app.Window.btnCurrentConfig.PerformClick(),
                                    Sub(w)
                                        preview = Program.Forms.frmConfigPreview.rtxtbxConfigPreview.Text
                                        Program.Forms.frmConfigPreview.tsbtnSave.PerformClick()
                                    End Sub,
                                    Sub(w) Modal.ChooseFile(Program.Forms.frmConfigPreview.SaveFileDialog1, saved))
            Assert.Contains("Your config " & saved & " has been saved", seen(2))
            Assert.Equal(preview, System.IO.File.ReadAllText(saved))

            ' The position of each header is taken. A value of -1 means the header is missing, and
            ' sorted positions mean the headers appear in this order.
            Dim sections = {"[T3GoldConfig]", "[Menu tweaks]", "[HUD Colors]", "[GUI Tweaks]", "[GUI Adjustments]", "[Difficulty Adjustments]"}.Select(Function(s) preview.IndexOf(s)).ToList()
            Assert.DoesNotContain(-1, sections)
            Assert.Equal(sections.OrderBy(Function(i) i), sections)
            Assert.Contains("UserName=Tester" & vbCrLf, preview)
            Assert.Contains("LightGemScale=1.5" & vbCrLf, preview)
            Assert.Contains("HUDColorRed=10" & vbCrLf & "HUDColorGreen=20" & vbCrLf & "HUDColorBlue=30" & vbCrLf, preview)
            ' sections(4) is the start of [GUI Adjustments], so the scale line must come after
            ' that header.
            Assert.True(preview.IndexOf("LightGemScale=") > sections(4))
        End Using
    End Sub

    <Fact>
    Public Sub MinimalistsDefaultImportsWithoutWarning()
        Using app As New Started(minimalist:=True)
            Assert.True(app.Window.UseMinimalistsDefaultToolStripMenuItem.Enabled)
            ' No answers are given, so any window that opens is closed and its text ends up in
            ' warnings. An empty list means no window opened at all.
            Dim warnings = Modal.Answer(Sub() app.Window.UseMinimalistsDefaultToolStripMenuItem.PerformClick())

            Assert.Empty(warnings)
            Assert.Equal("Minimalist", Started.Settings.UserName)
            Assert.Equal("Thief 3 Gold Tweaker - Minimalist's Config", app.Window.Text)
            Assert.Equal(75D, Started.Settings.LightGemScale)
            Assert.Equal(75, app.Window.tbarGemScale.Value)
            Assert.Equal(75D, Decimal.Parse(app.Window.txtbxGemScale.Text))
            Assert.True(Started.Settings.NoOpeningMov)
            Assert.Equal(Color.FromArgb(42, 36, 82).ToArgb(), Started.Settings.ButtonColorDisabled.ToArgb())
            Assert.Equal(150D, Started.Settings.AIPlayerDamageMultExpert)
        End Using
    End Sub

    <Fact>
    Public Sub OpenProfileWarnsOfABadValueAndLoadsTheRest()
        Using app As New Started()
            Dim profile As String = System.IO.Path.Combine(app.Folder, "mine.t3c")
            ' NoHeadBob=maybe is not a valid value, and changing the scale from 0.75 to 1.3 makes
            ' a successful load visible as 130.
            System.IO.File.WriteAllText(profile, T3GoldTweak.My.Resources.Minimalist.Replace("NoHeadBob=True", "NoHeadBob=maybe").Replace("LightGemScale=0.75", "LightGemScale=1.3"))
            Dim seen = Modal.Answer(Sub() app.Window.OpenProfileToolStripMenuItem.PerformClick(),
                                    Sub(w) Modal.ChooseFile(app.Window.OpenFileDialog1, profile))
            ' seen(0) is the file dialog that was answered, seen(1) is the current-config message
            ' and seen(2) is the warning for the bad NoHeadBob value. The last two are closed
            ' unanswered.
            Assert.Equal(3, seen.Count)
            Assert.Contains(profile & " is now the current config", seen(1))
            Assert.Contains("Oops! NoHeadBob not found.", seen(2))
            ' The bad value leaves NoHeadBob False, while the keys that follow it still load.
            Assert.False(Started.Settings.NoHeadBob)
            Assert.Equal(profile, Started.Settings.UserConfig)
            Assert.Equal(130D, Started.Settings.LightGemScale)
            Assert.Equal(130D, Decimal.Parse(app.Window.txtbxGemScale.Text))
            Assert.True(app.Window.cbxNoItemNames.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub OpenProfileWithMinimalistInstalledImportsTheChosenFile()
        Using app As New Started(minimalist:=True)
            Dim profile As String = System.IO.Path.Combine(app.Folder, "chosen.t3c")
            ' UserName and the scale are changed so the result differs from the Minimalist
            ' defaults of the import test, Minimalist and 75.
            System.IO.File.WriteAllText(profile, T3GoldTweak.My.Resources.Minimalist.Replace("UserName=Minimalist", "UserName=Editor").Replace("LightGemScale=0.75", "LightGemScale=1.45"))
            Modal.Answer(Sub() app.Window.OpenProfileToolStripMenuItem.PerformClick(),
                         Sub(w) Modal.ChooseFile(app.Window.OpenFileDialog1, profile))
            ' With Minimalist installed, the chosen file must still be the one loaded, giving
            ' Editor and 145 rather than the defaults.
            Assert.Equal("Editor", Started.Settings.UserName)
            Assert.Equal(145D, Started.Settings.LightGemScale)
        End Using
    End Sub

End Class
