Imports System.IO
Imports System.Reflection

Public Class MainWindowTests

    ''' <summary>
    ''' Setting Value does not raise Scroll, so the protected OnScroll is invoked by reflection to
    ''' run the form's Scroll handlers as a user drag would.
    ''' </summary>
    Private Shared Sub Scroll(ByVal bar As TrackBar, ByVal value As Integer)
        bar.Value = value
        GetType(TrackBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(bar, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub StartShowsTheInstallsValuesTheEditorButtonAndTheUserName()
        Dim profile As String = Path.Combine(FileIO.SpecialDirectories.MyDocuments, "T3GTweakConfig", "Minimalist.t3c")
        ' Deleting the profile first lets the test check that starting writes it again from the
        ' Minimalist resource.
        If File.Exists(profile) Then File.Delete(profile)
        ' Scale_X 1.25 in T3UI.ini should show as 125 on the bar and in its box, the INI value
        ' times 100.
        Using app As New Started(prepare:=Sub(f) Install.Edit(f, "System\T3UI.ini", "[LightGem]" & vbCrLf & "Scale_X=1.00", "[LightGem]" & vbCrLf & "Scale_X=1.25"))
            ' Starting opens no dialog at all.
            Assert.Empty(app.StartWindows)
            Assert.Equal(app.Folder, app.Window.statlblTDSInstall.Text)
            Assert.Equal(125, app.Window.tbarGemScale.Value)
            Assert.Equal(125D, Decimal.Parse(app.Window.txtbxGemScale.Text))
            Assert.True(app.Window.btnEditorTweaks.Visible)
            Assert.False(app.Window.btnAdvancedTweaks.Visible)
            Assert.Equal("Thief 3 Gold Tweaker - Tester's Config", app.Window.Text)
            Assert.Equal(T3GoldTweak.My.Resources.Minimalist, File.ReadAllText(profile))
        End Using
    End Sub

    <Fact>
    Public Sub ASavedUserNameIsReadBackAtTheNextStartAndByReload()
        ' Saving and reloading before the window starts makes the user name come from the stored
        ' settings.
        Using app As New Started(prepare:=Sub(f)
                                              Started.Settings.Save()
                                              Started.Settings.Reload()
                                          End Sub)
            Assert.Empty(app.StartWindows)
            Assert.Equal("Thief 3 Gold Tweaker - Tester's Config", app.Window.Text)
            app.Window.ReloadToolStripMenuItem.PerformClick()
            Assert.Equal("Tester", Started.Settings.UserName)
        End Using
    End Sub

    <Fact>
    Public Sub TweakControlsChangeTheirSettingsAndABarsBoxFollowsIt()
        Using app As New Started()
            ' Ticking a box or choosing a radio button updates its setting right away, without
            ' Apply.
            app.Window.cbxNo3DLogo.Checked = True
            Assert.True(Started.Settings.No3DLogo)
            app.Window.rbtnNoMovs.Checked = True
            Assert.True(Started.Settings.NoOpeningMov)
            app.Window.TabControl1.SelectedTab = app.Window.TabPage4
            Scroll(app.Window.tbarCompassScale, 140)
            Assert.Equal(140D, Started.Settings.CompassScale)
            ' The box beside the bar shows the setting the scroll changed.
            Assert.Equal(140D, Decimal.Parse(app.Window.txtbxCompassScale.Text))
        End Using
    End Sub

    <Fact>
    Public Sub ApplyWritesAChangedTweakIntoTheInstall()
        Using app As New Started()
            app.Window.cbxNoVersNum.Checked = True
            ' The first dialog names the install folder; OK applies, and the second dialog
            ' confirms it.
            Dim seen = Modal.Answer(Sub() app.Window.btnApply.PerformClick(), Sub(w) Modal.Click(w, "OK"))
            Assert.Contains(app.Folder, seen(0))
            Assert.Contains("Your configuration has been applied", seen(1))
            ' Ticking cbxNoVersNum writes Active=NOT into the VersionText section.
            Assert.Equal("NOT", New clsIniFile(app.Folder & "\System\T3UI.ini").GetString("VersionText", "Active", ""))
            ' Apply leaves a .bak copy of HelpText.sch beside it.
            Assert.True(File.Exists(Install.PathOf(app.Folder, "CONTENT\T3\Books\English\HelpText.sch.bak")))
        End Using
    End Sub

    <Fact>
    Public Sub UseDefaultValuesAnsweredNoResetsAChangedValueAndYesKeepsEvenAnEmptyName()
        Using app As New Started()
            Scroll(app.Window.tbarLoadScrTipSize, 150)
            Assert.Equal(150D, Started.Settings.LoadTipFontSize)
            ' Answering No resets every value to its default: 150 back to 81, with the bar, the
            ' box and the empty user name following.
            Modal.Answer(Sub() app.Window.UseDefaultValuesToolStripMenuItem.PerformClick(), Sub(w) Modal.Click(w, "No"))
            Assert.Equal(81D, Started.Settings.LoadTipFontSize)
            Assert.Equal(81, app.Window.tbarLoadScrTipSize.Value)
            Assert.Equal(81D, Decimal.Parse(app.Window.txtbxLoadTips.Text))
            Assert.True(String.IsNullOrEmpty(Started.Settings.UserName))
            ' Answering Yes keeps the empty name, so the title reads "'s Config" with nothing
            ' before it.
            Modal.Answer(Sub() app.Window.UseDefaultValuesToolStripMenuItem.PerformClick(), Sub(w) Modal.Click(w, "Yes"))
            Assert.Equal("", Started.Settings.UserName)
            Assert.Equal("Thief 3 Gold Tweaker - 's Config", app.Window.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PreferencesSaveFadingAndTheVisualEditorModeLocksTheInterfaceBoxes()
        Using app As New Started()
            app.Window.DisableFadingToolStripMenuItem.PerformClick()
            ' Started sets NoFading to True, so one click turns it off.
            Assert.False(Started.Settings.NoFading)
            Assert.False(app.Window.ShowUIEditorToolStripMenuItem.Enabled)
            app.Window.UseVisualUIEditordisablesCheckboxesToolStripMenuItem.PerformClick()
            Assert.True(app.Window.ShowUIEditorToolStripMenuItem.Enabled)
            Assert.False(app.Window.cbxNo3DLogo.Enabled)
            Assert.False(app.Window.tbarGemScale.Enabled)
            ' cbxNoHeadBob is not one of the interface controls the visual editor mode locks.
            Assert.True(app.Window.cbxNoHeadBob.Enabled)
            app.Window.UseVisualUIEditordisablesCheckboxesToolStripMenuItem.PerformClick()
            Assert.False(app.Window.ShowUIEditorToolStripMenuItem.Enabled)
            Assert.True(app.Window.cbxNo3DLogo.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub AboutBoxShowsTheProgramsTitleAndVersion()
        Using app As New Started()
            Dim seen = Modal.Answer(Sub() app.Window.AboutT3GTweakerToolStripMenuItem.PerformClick())
            ' The About box is the only window opened, and its caption carries the title and the
            ' assembly version.
            Assert.Single(seen)
            Assert.Contains("T3GoldTweak", seen(0))
            Assert.Contains("Version " & GetType(T3GTweak).Assembly.GetName().Version.ToString(), seen(0))
        End Using
    End Sub

    <Fact>
    Public Sub ExpertAIBoxShowsTheExpertValue()
        Using app As New Started()
            Started.Settings.AIPlayerDamageMultExpert = 170
            ' UpdateTBarVals copies the expert setting into its box: 170 shows as 170.
            clsMulltiForms1.UpdateTBarVals()
            Assert.Equal(170D, Decimal.Parse(app.Window.txtbxAIExp.Text))
        End Using
    End Sub

    <Fact>
    Public Sub StartAndApplyUseTheGamesDecimalPointWhateverTheRegionalSettings()
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        ' German settings use a comma as the decimal separator, while the game files need a dot.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            Using app As New Started()
                Assert.Equal(81D, Started.Settings.LoadTipFontSize)
                Modal.Answer(Sub() clsApplyConfig.ApplyConfig())
                ' Font size 81 is written as 0.81 with a dot.
                Assert.Equal("Papyrus_21,0.81,0.80", New clsIniFile(app.Folder & "\System\DEFAULT.INI").GetString("FontMappings", "Papyrus14__tp", ""))
                Assert.Equal("1.00", New clsIniFile(app.Folder & "\System\T3UI.ini").GetString("LightGem", "Scale_X", ""))
                Assert.Equal("de-DE", Threading.Thread.CurrentThread.CurrentCulture.Name)
                Dim helpText As String = Install.PathOf(app.Folder, "CONTENT\T3\Books\English\HelpText.sch")
                File.Delete(helpText)
                File.Delete(helpText & ".bak")
                ' With HelpText.sch and its backup both gone, reading and applying throw, and the
                ' culture checks after each show it is back to de-DE.
                Assert.ThrowsAny(Of Exception)(Sub() clsReadCurrentInstall.ReadConfig())
                Assert.Equal("de-DE", Threading.Thread.CurrentThread.CurrentCulture.Name)
                Assert.ThrowsAny(Of Exception)(Sub() Modal.Answer(Sub() clsApplyConfig.ApplyConfig()))
                Assert.Equal("de-DE", Threading.Thread.CurrentThread.CurrentCulture.Name)
            End Using
        Finally
            ' Restoring the test thread's culture keeps German formatting out of later tests.
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub ApplyKeepsTheFirstBackupAndWritesTheMinimalistFiles()
        ' minimalist:=True adds the Minimalist uninstaller file to the install copy before the
        ' window starts.
        Using app As New Started(minimalist:=True)
            Dim quotes As String = Install.PathOf(app.Folder, "CONTENT\T3\Books\English\String_Tags\Quotes.sch")
            Dim original As String = File.ReadAllText(quotes)
            Modal.Answer(Sub() clsApplyConfig.ApplyConfig())
            Started.Settings.NoFlavorText = True
            Modal.Answer(Sub() clsApplyConfig.ApplyConfig())
            ' The second apply leaves the first backup as it was, so the .bak still holds the
            ' file's text from before any apply.
            Assert.Equal(original, File.ReadAllText(quotes & ".bak"))
            Assert.Equal(T3GoldTweak.My.Resources.QuotesNew, File.ReadAllText(quotes))
            Dim fonts As New clsIniFile(app.Folder & "\System\DEFAULT.INI")
            ' With the Minimalist uninstaller present, Papyrus14__tp maps to oldthief_font while
            ' Papyrus14__p keeps Papyrus_21.
            Assert.Equal("oldthief_font,0.81,0.80", fonts.GetString("FontMappings", "Papyrus14__tp", ""))
            Assert.Equal("Papyrus_21,0.81,0.80", fonts.GetString("FontMappings", "Papyrus14__p", ""))
            Assert.Equal(T3GoldTweak.My.Resources.InventoryMinimalist, File.ReadAllText(Install.PathOf(app.Folder, "CONTENT\T3\Books\English\String_Tags\Inventory.sch")))
        End Using
    End Sub

End Class
