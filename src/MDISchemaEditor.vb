''' <summary>
''' Edits a schema text file in one rich text box and shows a split, spaced preview of it in a
''' second. Opening a file and selecting a tab both split the source text on the Separate markers.
''' Each fills the list box on frmCurrentInstallTemp with the pieces, then rebuilds the preview from
''' that list, so after either step both hold the same pieces. FileName records the opened file and
''' decides whether the Save button writes directly or falls back to Save As. The preview font is
''' one of four fonts sized from the LoadTipFontSize setting and picked by the toolstrip combo box.
''' </summary>
Public Class MDISchemaEditor
    Dim FileName As String
    ''' <summary>
    ''' Sizes are the setting divided and rounded by CInt, which rounds halves to even; a setting of
    ''' 20 gives 20 / 2.222222 ≈ 9.0, so 9 points.
    ''' </summary>
    Dim PapyrusFontScale As Integer = CInt(My.Settings.LoadTipFontSize / 2.222222)
    ''' <summary>
    ''' With the same setting of 20, 20 / 1.6875 ≈ 11.85, which CInt rounds to 12 points.
    ''' </summary>
    Dim OldThiefFontScale As Integer = CInt(My.Settings.LoadTipFontSize / 1.6875)
    ''' <summary>
    ''' The fonts are built once per form instance, so a changed font size setting only shows in a
    ''' newly created editor.
    ''' </summary>
    Dim TDSPapyrusFont As New Font("Parchment MF", PapyrusFontScale, FontStyle.Bold, GraphicsUnit.Point)
    Dim TDSGoblinFont As New Font("Carleton", PapyrusFontScale, FontStyle.Bold, GraphicsUnit.Point)
    Dim NHOldThiefFont As New Font("Carleton", OldThiefFontScale, FontStyle.Bold, GraphicsUnit.Point)
    Dim NHOldThiefScriptFont As New Font("Steve Regular", OldThiefFontScale, FontStyle.Bold, GraphicsUnit.Point)
    ''' <summary>
    ''' Any occurrence of these strings ends a piece and is dropped, including a lone double quote
    ''' and the literal two characters backslash and n. With RemoveEmptyEntries, TextEntry "Hi"\n
    ''' yields just a single space and Hi.
    ''' </summary>
    Dim Separate() As String = {"VERSION 2.0", "TextEntry", """", "\n", "<p>"}

    ''' <summary>
    ''' Setting SelectedIndex to a new value raises SelectedIndexChanged, which applies the matching
    ''' preview font.
    ''' </summary>
    Private Sub MDISchemaEditor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If My.Settings.MinimalistInstall = True Then
            tscmbxGetFonts.SelectedIndex = 2
        Else
            tscmbxGetFonts.SelectedIndex = 0
        End If
    End Sub

    Private Sub OpenFile(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click, OpenToolStripButton.Click
        ' The dialog starts in a folder under the install path shown in T3GTweak's status label.
        OpenFileDialog1.InitialDirectory = T3GTweak.statlblTDSInstall.Text + "\Content\T3\Books\English"
        OpenFileDialog1.Filter = "Text Files (*.sch)|*.sch|All Files (*.*)|*.*"
        If OpenFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            FileName = OpenFileDialog1.FileName
            ' Reading and both save paths use Encoding.Default, so the file is read and written in
            ' the same encoding.
            rtxtbxSourceSchema.Text = My.Computer.FileSystem.ReadAllText(FileName, System.Text.Encoding.Default)
            statlblCurrentFile.Text = "Current File: " + FileName
        End If

        ' These steps run even when the dialog is cancelled, rebuilding the list and preview from
        ' whatever the source box already holds.
        frmCurrentInstallTemp.lstbxSchema.Items.Clear()
        Me.rtxtbxPreviewSchema.Clear()
        Dim ListContents() As String = rtxtbxSourceSchema.Text.Split(Separate, StringSplitOptions.RemoveEmptyEntries)
        frmCurrentInstallTemp.lstbxSchema.Items.AddRange(ListContents)
        For Each line As Object In frmCurrentInstallTemp.lstbxSchema.Items
            rtxtbxPreviewSchema.AppendText(line.ToString + vbNewLine + vbNewLine)
        Next

    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        SaveFileDialog1.InitialDirectory = T3GTweak.statlblTDSInstall.Text + "\Content\T3\Books\English"
        SaveFileDialog1.Filter = "Text Files (*.sch)|*.sch|All Files (*.*)|*.*"
        If SaveFileDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' This local shadows the FileName field; Me.FileName below still refers to the opened
            ' file.
            Dim Filename As String = SaveFileDialog1.FileName
            ' Save As writes when the text has changed since loading or the chosen file is not the
            ' opened one; otherwise the chosen file already holds this text.
            If rtxtbxSourceSchema.Modified Or Filename <> Me.FileName Then
                ' A failed write is caught and reported in a message box, so the text stays in the
                ' editor and no exception leaves the handler.
                Try
                    My.Computer.FileSystem.WriteAllText(Filename, rtxtbxSourceSchema.Text, False, System.Text.Encoding.Default)
                Catch ex As Exception
                    MsgBox("Argh! Sneaksie thief stole my save!")
                End Try
            End If
        End If
    End Sub

    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        rtxtbxSourceSchema.Clear()
        rtxtbxPreviewSchema.Clear()
        Me.Close()
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        rtxtbxSourceSchema.Cut()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        rtxtbxSourceSchema.Copy()
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        rtxtbxSourceSchema.Paste()
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        rtxtbxSourceSchema.SelectAll()
    End Sub

    Private Sub SaveToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click
        ' This writes to the path last picked in the open dialog, not to any Save As target. With
        ' no file opened, it asks for a file as Save As does.
        If FileName Is Nothing Then
            SaveAsToolStripMenuItem_Click(sender, e)
        Else
            My.Computer.FileSystem.WriteAllText(OpenFileDialog1.FileName, rtxtbxSourceSchema.Text, False, System.Text.Encoding.Default)
        End If
    End Sub

    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click
        If rtxtbxSourceSchema.CanUndo Then rtxtbxSourceSchema.Undo()
    End Sub

    Private Sub RedoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem.Click
        If rtxtbxSourceSchema.CanRedo Then rtxtbxSourceSchema.Redo()
    End Sub

    Private Sub tsbtnUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnUndo.Click
        If rtxtbxSourceSchema.CanUndo Then rtxtbxSourceSchema.Undo()
    End Sub

    Private Sub tsbtnRedo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnRedo.Click
        If rtxtbxSourceSchema.CanRedo Then rtxtbxSourceSchema.Redo()
    End Sub

    Private Sub tsbtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnExit.Click
        rtxtbxSourceSchema.Clear()
        rtxtbxPreviewSchema.Clear()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Indexes 0 to 3 map to the four fonts in field order; any other index, including -1, leaves
    ''' the font unchanged.
    ''' </summary>
    Private Sub ToolStripComboBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tscmbxGetFonts.SelectedIndexChanged
        If tscmbxGetFonts.SelectedIndex = 0 Then
            rtxtbxPreviewSchema.Font = TDSPapyrusFont
        End If
        If tscmbxGetFonts.SelectedIndex = 1 Then
            rtxtbxPreviewSchema.Font = TDSGoblinFont
        End If
        If tscmbxGetFonts.SelectedIndex = 2 Then
            rtxtbxPreviewSchema.Font = NHOldThiefFont
        End If
        If tscmbxGetFonts.SelectedIndex = 3 Then
            rtxtbxPreviewSchema.Font = NHOldThiefScriptFont
        End If
    End Sub

    Private Sub tsbtnApplyFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnApplyFont.Click

    End Sub

    Private Sub ShowTempToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowTempToolStripMenuItem.Click
        frmCurrentInstallTemp.ShowDialog()
    End Sub

    ''' <summary>
    ''' Rebuilds the list and preview each time a tab is selected, so the preview follows edits made
    ''' in the source box.
    ''' </summary>
    Private Sub TabControl1_Selected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles TabControl1.Selected
        frmCurrentInstallTemp.lstbxSchema.Items.Clear()
        Me.rtxtbxPreviewSchema.Clear()
        Dim ListContents() As String = rtxtbxSourceSchema.Text.Split(Separate, StringSplitOptions.RemoveEmptyEntries)
        frmCurrentInstallTemp.lstbxSchema.Items.AddRange(ListContents)

        For Each line As Object In frmCurrentInstallTemp.lstbxSchema.Items
            rtxtbxPreviewSchema.AppendText(line.ToString + vbNewLine + vbNewLine)
            ' This sets the font once per piece and overrides the combo box choice; with no pieces
            ' the font is left as it was.
            If My.Settings.MinimalistInstall = True Then
                rtxtbxPreviewSchema.Font = NHOldThiefFont
            Else
                rtxtbxPreviewSchema.Font = TDSPapyrusFont
            End If
        Next
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        If rtxtbxSourceSchema.Modified = True Then
            ' OK saves as the Save button does. Cancel skips the save, but both boxes are still
            ' cleared.
            If MsgBox("Your file has been modified, save changes?", MsgBoxStyle.OkCancel, "Save Changes?") = MsgBoxResult.Ok Then
                ' With no file opened this goes through Save As; if that dialog is cancelled
                ' nothing is written, yet the boxes below are still cleared.
                SaveToolStripButton_Click(sender, e)
            End If
            rtxtbxSourceSchema.Clear()
            rtxtbxPreviewSchema.Clear()
        Else
            rtxtbxSourceSchema.Clear()
            rtxtbxPreviewSchema.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Also runs after the exit handlers, which have already cleared both boxes before closing.
    ''' </summary>
    Private Sub MDISchemaEditor_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        rtxtbxSourceSchema.Clear()
        rtxtbxPreviewSchema.Clear()
    End Sub
End Class
