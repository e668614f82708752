' Handles the tweak form's editor-related controls. Trackbar scrolls copy stored setting values
' into text boxes, and the Apply button confirms the install path read from the registry before
' applying the configuration. Menu items and buttons open modal editor dialogs or load a preset
' configuration. A menu toggle switches between the visual UI editor and the form's own UI
' checkboxes and trackbars, enabling one side while disabling the other.
Partial Friend Class T3GTweak
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the value held in My.Settings, not the trackbar's Value property, so the text box
    ''' reflects whatever the setting currently holds when the scroll event fires. The three
    ''' handlers below follow the same pattern.
    ''' </summary>
    Private Sub tbarTactAcuExpert_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarTactAcuExpert.Scroll
        txtbxTactExp.Text = My.Settings.TactAcuValueExpert
    End Sub

    Private Sub tbarHitPointsExpert_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarHitPointsExpert.Scroll
        txtbxHitExp.Text = My.Settings.HitpointsMultValueExpert
    End Sub

    Private Sub tbarComSpeedExpert_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarComSpeedExpert.Scroll
        txtbxComExp.Text = My.Settings.CombatSpeedMultValueExpert
    End Sub

    Private Sub tbarAI2PlayerExpert_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarAI2PlayerExpert.Scroll
        txtbxAIExp.Text = My.Settings.AIPlayerDamageMultExpert

    End Sub

    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click
        ' If the key or the ION_ROOT value is absent, GetValue returns Nothing, and the
        ' concatenation below shows an empty path in the prompt.
        Dim regvalue As String = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Ion Storm\Thief - Deadly Shadows", "ION_ROOT", Nothing)
        ' Configuration is applied only when the user presses OK. Cancel or closing the box leaves
        ' everything unchanged.
        If MessageBox.Show("Your current install is " & regvalue & ". Is This correct?", "Current TDS Install", MessageBoxButtons.OKCancel, MessageBoxIcon.None, MessageBoxDefaultButton.Button1) = DialogResult.OK Then
            clsApplyConfig.ApplyConfig()
        End If
    End Sub

    Private Sub btnEditorTweaks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditorTweaks.Click
        frmEditorTweaks.ShowDialog()

    End Sub

    Private Sub UseVisualUIEditordisablesCheckboxesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UseVisualUIEditordisablesCheckboxesToolStripMenuItem.Click

        ' The two branches must name the same controls so that toggling back restores exactly what
        ' was disabled. Checked hands UI edits to the visual editor by greying out the individual
        ' checkboxes and trackbars and enabling its menu entry. Unchecked does the reverse.
        If UseVisualUIEditordisablesCheckboxesToolStripMenuItem.Checked = True Then
            ShowUIEditorToolStripMenuItem.Enabled() = True

            cbxAlwaysShowHealth.Enabled = False
            cbxGameShowPause.Enabled = False
            cbxNo3DLogo.Enabled = False
            cbxNoArrow.Enabled = False
            cbxNoBackBtn.Enabled = False
            cbxNoBlueBGFog.Enabled = False
            cbxNoClamps.Enabled = False
            cbxNoItemGlow.Enabled = False
            cbxNoItemNames.Enabled = False
            cbxNoLightPopUp.Enabled = False
            cbxNoZoomOverlay.Enabled = False
            tbarCompassScale.Enabled = False
            tbarGemScale.Enabled = False
            tbarHealthScale.Enabled = False
            tbarLoadScrTipSize.Enabled = False
            tbarSubTitleSize.Enabled = False


        Else
            ShowUIEditorToolStripMenuItem.Enabled() = False

            cbxAlwaysShowHealth.Enabled = True
            cbxGameShowPause.Enabled = True
            cbxNo3DLogo.Enabled = True
            cbxNoArrow.Enabled = True
            cbxNoBackBtn.Enabled = True
            cbxNoBlueBGFog.Enabled = True
            cbxNoClamps.Enabled = True
            cbxNoItemGlow.Enabled = True
            cbxNoItemNames.Enabled = True
            cbxNoLightPopUp.Enabled = True
            cbxNoZoomOverlay.Enabled = True
            tbarCompassScale.Enabled = True
            tbarGemScale.Enabled = True
            tbarHealthScale.Enabled = True
            tbarLoadScrTipSize.Enabled = True
            tbarSubTitleSize.Enabled = True

        End If
    End Sub

    Private Sub ShowUIEditorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowUIEditorToolStripMenuItem.Click
        frmUIDesigner.ShowDialog()
    End Sub

    Private Sub GetFontsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetFontsToolStripMenuItem.Click
        frmCurrentInstallTemp.ShowDialog()
    End Sub

    Private Sub UseMinimalistsDefaultToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UseMinimalistsDefaultToolStripMenuItem.Click
        ' The preset path is stored in UserConfig before the import runs. The trackbars are
        ' refreshed only after the import, so they show the newly loaded values rather than the
        ' previous ones.
        My.Settings.UserConfig = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\T3GTweakConfig\Minimalist.t3c"
        clsConfigImport.ImportConfig()
        clsMulltiForms1.UpdateTBarVals()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' ShowDialog is modal, so the main form stays blocked until the schema editor closes.
        MDISchemaEditor.ShowDialog()
    End Sub

    Private Sub ShowT3EdTweaksToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowT3EdTweaksToolStripMenuItem.Click
        ' Opens the same editor-tweaks dialog as the editor tweaks button, giving the menu a
        ' second route to it.
        frmEditorTweaks.ShowDialog()
    End Sub

End Class
