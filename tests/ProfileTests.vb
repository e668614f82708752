Imports System.IO

Public Class ProfileTests

    Private ReadOnly Settings As T3GoldTweak.My.MySettings = T3GoldTweak.My.MySettings.Default

    <Fact>
    Public Sub ProfilePreviewWritesTheSettingsIntoTheTemplate()
        Settings.Reset()
        Settings.UserName = "Tester"
        Settings.LightGemScale = 150
        Settings.HUDColor = Color.FromArgb(10, 20, 30)
        Dim preview As String = Nothing
        Modal.Answer(Sub() Program.Forms.frmConfigPreview.ShowDialog(), Sub(w) preview = Program.Forms.frmConfigPreview.rtxtbxConfigPreview.Text)

        Dim sections = {"[T3GoldConfig]", "[Menu tweaks]", "[HUD Colors]", "[GUI Tweaks]", "[GUI Adjustments]", "[Difficulty Adjustments]"}.Select(Function(s) preview.IndexOf(s)).ToList()
        Assert.DoesNotContain(-1, sections)
        Assert.Equal(sections.OrderBy(Function(i) i), sections)
        Assert.Contains("LightGemScale=1.5" & vbCrLf, preview)
        Assert.Contains("HUDColorRed=10" & vbCrLf & "HUDColorGreen=20" & vbCrLf & "HUDColorBlue=30" & vbCrLf, preview)
        Assert.True(preview.IndexOf("LightGemScale=") > sections(4))
    End Sub

    <Fact>
    Public Sub MinimalistsDefaultImportsWithoutWarning()
        Settings.Reset()
        Settings.MinimalistInstall = True
        Dim folder As String = Path.Combine(FileIO.SpecialDirectories.MyDocuments, "T3GTweakConfig")
        Directory.CreateDirectory(folder)
        File.WriteAllText(Path.Combine(folder, "Minimalist.t3c"), T3GoldTweak.My.Resources.Minimalist)

        Dim warnings = Modal.Answer(Sub() clsConfigImport.ImportConfig())

        Assert.Empty(warnings)
        Assert.Equal("Minimalist", Settings.UserName)
        Assert.Equal(75D, Settings.LightGemScale)
        Assert.True(Settings.NoOpeningMov)
        Assert.Equal(Color.FromArgb(42, 36, 82).ToArgb(), Settings.ButtonColorDisabled.ToArgb())
        Assert.Equal(150D, Settings.AIPlayerDamageMultExpert)
    End Sub

End Class
