''' <summary>
''' Checks that clsReadCurrentInstall.ReadConfig turns the install's ini files into Settings and
''' main-window values. Each test edits files in the test's install folder with Install.Edit, calls
''' ReadConfig again and compares the result with what was read at start. The last test writes
''' settings with clsApplyConfig.ApplyConfig, overwrites them in memory with the opposite values and
''' reads them back. Only what ApplyConfig wrote to the install can therefore make its assertion
''' pass.
''' </summary>
Public Class ReadConfigTests

    <Fact>
    Public Sub ReadConfigGivesWhatTheInstallsValuesMean()
        Using app As New Started()
            Dim s = Started.Settings
            Assert.False(s.NoVersionNumber)
            Assert.Equal(81D, s.LoadTipFontSize)
            Assert.False(s.MinimalistInstall)

            Install.Edit(app.Folder, "System\T3UI.ini", "[VersionText]" & vbCrLf & "Active=VISIBLE", "[VersionText]" & vbCrLf & "Active=NOT")
            ' The second field becomes LoadTipFontSize times 100, so 0.81 gives 81 and 1.20 gives
            ' 120. The trailing "; bigger" comment must not break the parse.
            Install.Edit(app.Folder, "System\DEFAULT.INI", "Papyrus14__tp=Papyrus_21,0.81,0.80", "Papyrus14__tp=Papyrus_21,1.20,0.80 ; bigger")
            Install.Edit(app.Folder, "System\T3UILights.ini", "[HUDLight_1]" & vbCrLf & "Color_R=250" & vbCrLf & "Color_G=225" & vbCrLf & "Color_B=175", "[HUDLight_1]" & vbCrLf & "Color_R=10" & vbCrLf & "Color_G=20" & vbCrLf & "Color_B=30")
            ' 2.10 is expected as 210 in both the setting and txtbxAIHard.
            Install.Edit(app.Folder, "System\DEFAULT.INI", "Difficulty_AIToPlayerDamage_Mult_Hard=1.25", "Difficulty_AIToPlayerDamage_Mult_Hard=2.10")
            ' An empty file with this name is enough for ReadConfig to report Minimalist as
            ' installed.
            System.IO.File.WriteAllText(Install.PathOf(app.Folder, "Uninstall_Minimalist_Project_1-4-1.exe"), "")

            clsReadCurrentInstall.ReadConfig()

            Assert.True(s.NoVersionNumber)
            Assert.False(s.No3DLogo)
            Assert.Equal(120D, s.LoadTipFontSize)
            Assert.Equal(Color.FromArgb(10, 20, 30).ToArgb(), s.HUDColor.ToArgb())
            Assert.Equal(210D, s.AIPlayerDamageMultHard)
            Assert.Equal(210D, Decimal.Parse(app.Window.txtbxAIHard.Text))
            Assert.True(s.MinimalistInstall)
            Assert.Equal("Minimalist is installed", app.Window.statlblMinimalist.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ReadConfigThrowsWhenAKeyItParsesIsMissing()
        Using app As New Started()
            ' Removing the Papyrus line entirely, rather than changing its value, is what makes
            ' ReadConfig throw.
            Install.Edit(app.Folder, "System\DEFAULT.INI", "Papyrus14__tp=Papyrus_21,0.81,0.80", "")
            Assert.ThrowsAny(Of Exception)(Sub() clsReadCurrentInstall.ReadConfig())
        End Using
    End Sub

    <Fact>
    Public Sub ApplyThenReadConfigGivesBackTheMovieAndArrowChoices()
        Using app As New Started()
            Dim s = Started.Settings
            ' The two movie choices are radio buttons on the main window, so at most one is set.
            Dim rounds = {({True, False, True}), ({False, True, False})}
            ' Round 0 applies True, False, True and round 1 applies the opposite, so each flag is
            ' checked both set and cleared.
            For round As Integer = 0 To 1
                Dim chosen = rounds(round)
                Dim other = rounds(1 - round)
                s.NoOpeningMov = chosen(0) : s.IntroMovOnStart = chosen(1) : s.NoBouncingArrow = chosen(2)
                ' Modal.Answer closes any window ApplyConfig opens, so the test cannot block on
                ' it.
                Modal.Answer(Sub() clsApplyConfig.ApplyConfig())
                s.NoOpeningMov = other(0) : s.IntroMovOnStart = other(1) : s.NoBouncingArrow = other(2)

                clsReadCurrentInstall.ReadConfig()

                Assert.Equal(chosen, {s.NoOpeningMov, s.IntroMovOnStart, s.NoBouncingArrow})
            Next
        End Using
    End Sub

End Class
