Imports System.IO

Public Class OtherWindowsTests

    <Fact>
    Public Sub ColourButtonsStoreTheirDialogsColours()
        Using app As New Started()
            Dim w = app.Window
            w.TabControl1.SelectedTab = w.TabPage2
            ' Each button is paired with the colour dialog it should open. The pairs follow the
            ' same order as the stored settings at the end, so swapping two pairs makes the final
            ' assertion fail.
            Dim pairs = {Tuple.Create(w.btnTxtColor, w.ColorDialog1), Tuple.Create(w.btnHUDColor2, w.ColorDialog2), Tuple.Create(w.btnBtnColorNormal, w.ColorDialog3),
                         Tuple.Create(w.btnBtnColorSelected, w.ColorDialog4), Tuple.Create(w.btnBtnColorPressed, w.ColorDialog5), Tuple.Create(w.btnBtnColorDisabled, w.ColorDialog6)}
            For i As Integer = 0 To pairs.Length - 1
                ' Every round uses a distinct colour (i = 2 gives 12, 22, 32), so a button that
                ' stores another dialog's colour is caught.
                Dim chosen As Color = Color.FromArgb(10 + i, 20 + i, 30 + i)
                Dim dialog As ColorDialog = pairs(i).Item2
                ' The answer ignores the window it is handed and sets Color on the dialog
                ' component itself, and Answer then closes the window. The lambda runs before the
                ' loop moves on, so the captured i still refers to this round.
                Modal.Answer(Sub() pairs(i).Item1.PerformClick(), Sub(d) dialog.Color = chosen)
            Next
            Dim s = Started.Settings
            Dim stored = {s.HUDColor, s.HUDColor2, s.ButtonColorNormal, s.ButtonColorSelected, s.ButtonColorPressed, s.ButtonColorDisabled}
            ' The expected colours are rebuilt with the same formula as chosen and compared by
            ' ToArgb, so only channel values matter and not how each Color was made.
            Assert.Equal(Enumerable.Range(0, 6).Select(Function(i) Color.FromArgb(10 + i, 20 + i, 30 + i).ToArgb()), stored.Select(Function(c) c.ToArgb()))
        End Using
    End Sub

    <Fact>
    Public Sub ChooseInstallStoresItReadsItAndEmptiesTheBookEditor()
        Using app As New Started()
            Dim other As String = Install.Copy()
            ' The chosen folder's LightGem scale is changed from 1.00 to 1.60, so reading that
            ' folder shows up as 160.
            Install.Edit(other, "System\T3UI.ini", "[LightGem]" & vbCrLf & "Scale_X=1.00", "[LightGem]" & vbCrLf & "Scale_X=1.60")
            ' The schema text and the schema list are filled first, so the empty checks at the end
            ' prove that choosing an install clears them.
            Program.Forms.MDISchemaEditor.rtxtbxSourceSchema.Text = "TextEntry ""old"""
            Program.Forms.frmCurrentInstallTemp.lstbxSchema.Items.Add("old")
            Modal.Answer(Sub() app.Window.ChooseYouTDSInstallToolStripMenuItem.PerformClick(),
                         Sub(d)
                             ' The path is set on the FolderBrowserDialog component before OK is
                             ' clicked on its window, so the menu item's handler receives this
                             ' folder.
                             app.Window.FolderBrowserDialog1.SelectedPath = other
                             Modal.Click(d, "OK")
                         End Sub)
            Assert.Equal(other, Microsoft.Win32.Registry.GetValue(Install.RegistryKey, "ION_ROOT", Nothing))
            Assert.Equal(other, app.Window.statlblTDSInstall.Text)
            ' The ini value 1.60 is expected as 160 in both the setting and the trackbar.
            Assert.Equal(160D, Started.Settings.LightGemScale)
            Assert.Equal(160, app.Window.tbarGemScale.Value)
            Assert.Equal("", Program.Forms.MDISchemaEditor.rtxtbxSourceSchema.Text)
            Assert.Empty(Program.Forms.frmCurrentInstallTemp.lstbxSchema.Items)
        End Using
    End Sub

    <Fact>
    Public Sub UIEditorShowsTheInstallsLoadingScreenTextures()
        Using app As New Started()
            app.Window.UseVisualUIEditordisablesCheckboxesToolStripMenuItem.PerformClick()
            Dim images As Image() = Nothing
            ' The three images are read inside the answer, while the designer is still open,
            ' because Answer closes it afterwards.
            Modal.Answer(Sub() app.Window.ShowUIEditorToolStripMenuItem.PerformClick(),
                         Sub(d) images = {Program.Forms.frmUIDesigner.pctbxLoading.Image, Program.Forms.frmUIDesigner.pctbxTitle.Image, Program.Forms.frmUIDesigner.pctbxLoadingText.Image})
            ' Each of the three pictures must exist and be 4 by 4, so an image that is Nothing
            ' fails the test.
            Assert.All(images, Sub(i) Assert.Equal(New Size(4, 4), i.Size))
        End Using
    End Sub

    <Fact>
    Public Sub GetFontsShowsWhatReadConfigSplitOut()
        Using app As New Started()
            Dim fonts As String() = Nothing
            Dim tips As String() = Nothing
            ' Both lists are copied while the form is open, because Answer closes it afterwards.
            Modal.Answer(Sub() app.Window.GetFontsToolStripMenuItem.PerformClick(),
                         Sub(d)
                             fonts = Program.Forms.frmCurrentInstallTemp.lstbxViewFonts1.Items.Cast(Of String)().ToArray()
                             tips = Program.Forms.frmCurrentInstallTemp.lstbxTips.Items.Cast(Of String)().ToArray()
                         End Sub)
            ' The line Papyrus14__tp=Papyrus_21,0.81,0.80 in DEFAULT.INI is expected to be split
            ' at its commas into three items.
            Assert.Equal({"Papyrus_21", "0.81", "0.80"}, fonts)
            Assert.Equal("Keep to the dark and the guards will pass you by.", tips(1))
        End Using
    End Sub

    <Fact>
    Public Sub StartT3RunsTheGameAndExitClosesTheWindow()
        Using app As New Started()
            app.Window.btnStartT3.PerformClick()
            Assert.Equal("T3Main.exe", Install.LaunchLog(app.Folder))
            ' The window object stays reachable through app after Exit, so IsDisposed shows that
            ' Exit closed it.
            app.Window.btnExit.PerformClick()
            Assert.True(app.Window.IsDisposed)
        End Using
    End Sub

End Class
