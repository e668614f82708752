' Builds an INI-style preview of editor settings from the user name setting and the
' frmEditorTweaks controls, then lets the user save it as a file. The Load handler fills the list
' box once, and the save handler writes those same items in order. Later changes to
' frmEditorTweaks therefore don't appear until the form loads again.
Imports System.IO

Public Class frmConfigPreviewEditor

    Private Sub frmConfigPreviewEditor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Clearing first means the list holds only the lines inserted below.
        lbxConfigPreviewEditor.Items.Clear()

        With lbxConfigPreviewEditor.Items
            ' Explicit ascending indexes fix the line order that save writes out, and empty
            ' strings become the blank lines between sections.
            .Insert(0, "[T3GoldEditorConfig]")
            .Insert(1, "UserName=" & My.Settings.UserName)
            .Insert(2, "")
            .Insert(3, "[Paths]")
            ' Checked is a Boolean, so concatenation writes the text True or False.
            .Insert(4, "SharedTextureFolderBoolean=" & frmEditorTweaks.chkbxShareTex.Checked)
            .Insert(5, "")
            .Insert(6, "[EditorEngine]")
            .Insert(7, "HideActors=" & frmEditorTweaks.chkbxHideActors.Checked)
            .Insert(8, "GodMode=" & frmEditorTweaks.chkbxGodMode.Checked)
            .Insert(9, "")
            .Insert(10, "[UserIni]")
            .Insert(11, "LoadBlockFiles=" & frmEditorTweaks.chkbxBlockFiles.Checked)
            .Insert(12, "WriteResourceBlockFiles=" & frmEditorTweaks.chkbxWriteResBlock.Checked)
            .Insert(13, "WriteBlockFiles=" & frmEditorTweaks.chkbxWriteBlock.Checked)
            ' Value is a Decimal, so a value of 4096 is written as DynamicVertexPool=4096.
            .Insert(14, "DynamicVertexPool=" & frmEditorTweaks.numDynVert.Value)
            .Insert(15, "StaticVertexPool=" & frmEditorTweaks.numStatVert.Value)
            .Insert(16, "StaticShadowVertexPool=" & frmEditorTweaks.numStatShadVert.Value)
        End With

    End Sub

    Private Sub tsbtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnSave.Click
        lbxConfigPreviewEditor.Refresh()
        With SaveFileDialog1
            .Filter = "T3G Tweaker Editor Config(*.ed.t3c)|*.ed.t3c|All Files (*.*)|*.*"
            .FilterIndex = 1
            .RestoreDirectory = True
            .CheckFileExists = False
            .Title = "Save Your Editor Config As..."
            .OverwritePrompt = True

            ' Only Cancel is tested, so any other dialog result goes on to write the file.
            If SaveFileDialog1.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
                ' Append is False, so an existing file is replaced after the dialog's overwrite
                ' prompt.
                Using sw As New StreamWriter(SaveFileDialog1.FileName, False)

                    For i As Integer = 0 To lbxConfigPreviewEditor.Items.Count - 1
                        sw.WriteLine(lbxConfigPreviewEditor.Items.Item(i))
                    Next
                End Using

                ' The message appears only after the Using block has closed the writer.
                MsgBox("Your editor config " & SaveFileDialog1.FileName & " has been saved")

            End If
        End With
    End Sub

    Private Sub tsbtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnExit.Click
        Me.Close()
    End Sub
End Class
