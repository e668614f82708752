Imports System.IO

Public Class EditorTweaksTests

    <Fact>
    Public Sub EditorConfigPreviewListsTheStaticPoolFromItsOwnBox()
        Using app As New Started()
            Dim lines As List(Of String) = Nothing
            Modal.Answer(Sub() app.Window.btnEditorTweaks.PerformClick(),
                         Sub(w)
                             Program.Forms.frmEditorTweaks.numStatVert.Value = 9000000
                             Program.Forms.frmEditorTweaks.numStatShadVert.Value = 3000000
                             Program.Forms.frmEditorTweaks.PreviewAndSaveEditorConfigToolStripMenuItem.PerformClick()
                         End Sub,
                         Sub(w) lines = Program.Forms.frmConfigPreviewEditor.lbxConfigPreviewEditor.Items.Cast(Of String)().ToList())
            Assert.Contains("StaticVertexPool=9000000", lines)
            Assert.Contains("StaticShadowVertexPool=3000000", lines)
        End Using
    End Sub

    <Fact>
    Public Sub OpenT3EdConfigImportsTheChosenFile()
        Using app As New Started()
            Dim chosen As String = Path.Combine(app.Folder, "chosen.ed.t3c")
            File.WriteAllText(chosen, T3GoldTweak.My.Resources.Minimalist.Replace("UserName=Minimalist", "UserName=Editor").Replace("LightGemScale=0.75", "LightGemScale=1.4"))
            Dim seen = Modal.Answer(Sub() app.Window.btnEditorTweaks.PerformClick(),
                                    Sub(w) Program.Forms.frmEditorTweaks.OpenT3EdConfigToolStripMenuItem.PerformClick(),
                                    Sub(w) Modal.ChooseFile(Program.Forms.frmEditorTweaks.OpenFileDialog1, chosen))
            Assert.Equal(3, seen.Count)
            Assert.Contains(chosen & " is now the current config", seen(2))
            Assert.Equal("Editor", Started.Settings.UserName)
            Assert.Equal(140D, Started.Settings.LightGemScale)
            Assert.Equal(140D, Decimal.Parse(app.Window.txtbxGemScale.Text))
        End Using
    End Sub

End Class
