''' <summary>
''' Lets the user view and edit nine configuration files from the System folder under the install
''' path shown on the T3GTweak form, with one rich text box per file. Load reads each file into its
''' box. The save button writes back only the boxes whose Modified flag is set, each to the same
''' file name it was read from, so the box-to-file pairing in both handlers must stay matched. The
''' undo and redo menu items and toolbar buttons run identical code over all nine boxes. Opening and
''' both exit paths fade the window unless the NoFading setting is on.
''' </summary>
Public Class frmTDSIniEdit
    Private Sub TDSIniEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If My.Settings.NoFading = False Then
            Me.Opacity = 10
            For I = 10 To 100 Step 10
                Me.Opacity = I / 100
                ' Refresh forces a repaint at each step, because the loop holds the message loop
                ' and no paint would otherwise happen until Load returns.
                Me.Refresh()
                Threading.Thread.Sleep(50)
            Next
        Else
            Opacity = 100
        End If

        ' The folder is rebuilt from the status label's current text on each load and save. If
        ' that label reads D:\Game, the first file becomes D:\Game\System\DEFAULT.INI, and a label
        ' changed between load and save sends the save to the new folder.
        Dim strTDSLocation As String = T3GTweak.statlblTDSInstall.Text & "\System\"
        'IGNORE ERRORS for CTD
        ' Each file loads in its own Try, as each saves in its own, so a missing or unreadable file
        ' leaves only its own tab empty and the other files still load.
        Dim FileMissing As Boolean = False
        Try
            ' ReadAllText replaces the box contents wholesale, and a failed read leaves that box
            ' unchanged.
            rtxtbxDefaultIni.Text = My.Computer.FileSystem.ReadAllText(strTDSLocation & "DEFAULT.INI")
        Catch ex As Exception
            FileMissing = True
        End Try
        Try
            rtxtbxT3CamIni.Text = My.Computer.FileSystem.ReadAllText(strTDSLocation & "T3Camera.ini")
        Catch ex As Exception
            FileMissing = True
        End Try
        Try
            rtxtbxT3HudIni.Text = My.Computer.FileSystem.ReadAllText(strTDSLocation & "T3Hud.ini")
        Catch ex As Exception
            FileMissing = True
        End Try
        Try
            rtxtbxT3ItemGridIni.Text = My.Computer.FileSystem.ReadAllText(strTDSLocation & "T3ItemGrid.ini")
        Catch ex As Exception
            FileMissing = True
        End Try
        Try
            rtxtbxT3PhysicsSoundIni.Text = My.Computer.FileSystem.ReadAllText(strTDSLocation & "T3PhysicsSound.ini")
        Catch ex As Exception
            FileMissing = True
        End Try
        Try
            rtxtbxT3PlayerAnimsIni.Text = My.Computer.FileSystem.ReadAllText(strTDSLocation & "T3PlayerAnims.ini")
        Catch ex As Exception
            FileMissing = True
        End Try
        Try
            rtxtbxT3UIIni.Text = My.Computer.FileSystem.ReadAllText(strTDSLocation & "T3UI.ini")
        Catch ex As Exception
            FileMissing = True
        End Try
        Try
            rtxtbxT3UILightsIni.Text = My.Computer.FileSystem.ReadAllText(strTDSLocation & "T3UILights.ini")
        Catch ex As Exception
            FileMissing = True
        End Try
        Try
            rtxtbxT3UISoupIni.Text = My.Computer.FileSystem.ReadAllText(strTDSLocation & "T3UISoup.ini")
        Catch ex As Exception
            FileMissing = True
        End Try
        ' Any read failure shows this same message once, whichever file caused it.
        If FileMissing Then MsgBox("Oops! One of your files is missing. Not my fault...")
    End Sub

    ''' <summary>
    ''' Writes back only boxes whose Modified flag is true, so untouched files are not rewritten.
    ''' Each box is checked and saved on its own, so one failure neither stops the rest nor undoes
    ''' files already written. Each failure shows its own message box, so up to nine can appear in
    ''' one click.
    ''' </summary>
    Private Sub tsbtnEditSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnEditSave.Click
        'Temp variable
        Dim strTDSLocation As String = T3GTweak.statlblTDSInstall.Text & "\System\"

        If rtxtbxDefaultIni.Modified = True Then
            Try
                ' PlainText writes the box's text without rich-text formatting, the same form in
                ' which ReadAllText loaded it.
                rtxtbxDefaultIni.SaveFile(strTDSLocation & "DEFAULT.INI", RichTextBoxStreamType.PlainText)
            Catch ex As Exception
                ' Any exception from the write lands here, such as a missing folder or a locked
                ' file, and the edited text stays in the box.
                MsgBox("Argh! Sneaksie thief stole my save!")
            End Try
        End If

        If rtxtbxT3CamIni.Modified = True Then
            Try
                rtxtbxT3CamIni.SaveFile(strTDSLocation & "T3Camera.ini", RichTextBoxStreamType.PlainText)
            Catch ex As Exception
                MsgBox("Argh! Sneaksie thief stole my save!")
            End Try
        End If

        If rtxtbxT3HudIni.Modified = True Then
            Try
                rtxtbxT3HudIni.SaveFile(strTDSLocation & "T3Hud.ini", RichTextBoxStreamType.PlainText)
            Catch ex As Exception
                MsgBox("Argh! Sneaksie thief stole my save!")
            End Try
        End If

        If rtxtbxT3ItemGridIni.Modified = True Then
            Try
                rtxtbxT3ItemGridIni.SaveFile(strTDSLocation & "T3ItemGrid.ini", RichTextBoxStreamType.PlainText)
            Catch ex As Exception
                MsgBox("Argh! Sneaksie thief stole my save!")
            End Try
        End If

        If rtxtbxT3PhysicsSoundIni.Modified = True Then
            Try
                rtxtbxT3PhysicsSoundIni.SaveFile(strTDSLocation & "T3PhysicsSound.ini", RichTextBoxStreamType.PlainText)
            Catch ex As Exception
                MsgBox("Argh! Sneaksie thief stole my save!")
            End Try
        End If

        If rtxtbxT3PlayerAnimsIni.Modified = True Then
            Try
                rtxtbxT3PlayerAnimsIni.SaveFile(strTDSLocation & "T3PlayerAnims.ini", RichTextBoxStreamType.PlainText)
            Catch ex As Exception
                MsgBox("Argh! Sneaksie thief stole my save!")
            End Try
        End If
        
        ' Same per-file pattern for the remaining files; each file name must match the one Load
        ' uses for the same box.
        If rtxtbxT3UIIni.Modified = True Then
            Try
                rtxtbxT3UIIni.SaveFile(strTDSLocation & "T3UI.ini", RichTextBoxStreamType.PlainText)
            Catch ex As Exception
                MsgBox("Argh! Sneaksie thief stole my save!")
            End Try
        End If
        If rtxtbxT3UILightsIni.Modified = True Then
            Try
                rtxtbxT3UILightsIni.SaveFile(strTDSLocation & "T3UILights.ini", RichTextBoxStreamType.PlainText)
            Catch ex As Exception
                MsgBox("Argh! Sneaksie thief stole my save!")
            End Try
        End If
        If rtxtbxT3UISoupIni.Modified = True Then
            Try
                rtxtbxT3UISoupIni.SaveFile(strTDSLocation & "T3UISoup.ini", RichTextBoxStreamType.PlainText)
            Catch ex As Exception
                MsgBox("Argh! Sneaksie thief stole my save!")
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Undo is applied to every box that can undo, not only the one on screen, so one click may
    ''' step back edits in several files at once. tsbtnEditUndo_Click runs the same sequence.
    ''' </summary>
    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click
        If rtxtbxDefaultIni.CanUndo = True Then
            rtxtbxDefaultIni.Undo()
        End If
        If rtxtbxT3CamIni.CanUndo = True Then
            rtxtbxT3CamIni.Undo()
        End If
        If rtxtbxT3HudIni.CanUndo = True Then
            rtxtbxT3HudIni.Undo()
        End If
        If rtxtbxT3ItemGridIni.CanUndo = True Then
            rtxtbxT3ItemGridIni.Undo()
        End If
        If rtxtbxT3PhysicsSoundIni.CanUndo = True Then
            rtxtbxT3PhysicsSoundIni.Undo()
        End If
        If rtxtbxT3PlayerAnimsIni.CanUndo = True Then
            rtxtbxT3PlayerAnimsIni.Undo()
        End If
        If rtxtbxT3UIIni.CanUndo = True Then
            rtxtbxT3UIIni.Undo()
        End If
        If rtxtbxT3UILightsIni.CanUndo = True Then
            rtxtbxT3UILightsIni.Undo()
        End If
        If rtxtbxT3UISoupIni.CanUndo = True Then
            rtxtbxT3UISoupIni.Undo()
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the undo handler: each box with a redo step available redoes it. tsbtnEditRedo_Click
    ''' repeats this code, so a change to one should be copied to the other.
    ''' </summary>
    Private Sub RedoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem.Click
        If rtxtbxDefaultIni.CanRedo = True Then
            rtxtbxDefaultIni.Redo()
        End If
        If rtxtbxT3CamIni.CanRedo = True Then
            rtxtbxT3CamIni.Redo()
        End If
        If rtxtbxT3HudIni.CanRedo = True Then
            rtxtbxT3HudIni.Redo()
        End If
        If rtxtbxT3ItemGridIni.CanRedo = True Then
            rtxtbxT3ItemGridIni.Redo()
        End If
        If rtxtbxT3PhysicsSoundIni.CanRedo = True Then
            rtxtbxT3PhysicsSoundIni.Redo()
        End If
        If rtxtbxT3PlayerAnimsIni.CanRedo = True Then
            rtxtbxT3PlayerAnimsIni.Redo()
        End If
        If rtxtbxT3UIIni.CanRedo = True Then
            rtxtbxT3UIIni.Redo()
        End If
        If rtxtbxT3UILightsIni.CanRedo = True Then
            rtxtbxT3UILightsIni.Redo()
        End If
        If rtxtbxT3UISoupIni.CanRedo = True Then
            rtxtbxT3UISoupIni.Redo()
        End If
    End Sub

    ''' <summary>
    ''' Toolbar twin of the Undo menu item; keep the two lists of boxes identical.
    ''' </summary>
    Private Sub tsbtnEditUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnEditUndo.Click
        If rtxtbxDefaultIni.CanUndo = True Then
            rtxtbxDefaultIni.Undo()
        End If
        If rtxtbxT3CamIni.CanUndo = True Then
            rtxtbxT3CamIni.Undo()
        End If
        If rtxtbxT3HudIni.CanUndo = True Then
            rtxtbxT3HudIni.Undo()
        End If
        If rtxtbxT3ItemGridIni.CanUndo = True Then
            rtxtbxT3ItemGridIni.Undo()
        End If
        If rtxtbxT3PhysicsSoundIni.CanUndo = True Then
            rtxtbxT3PhysicsSoundIni.Undo()
        End If
        If rtxtbxT3PlayerAnimsIni.CanUndo = True Then
            rtxtbxT3PlayerAnimsIni.Undo()
        End If
        If rtxtbxT3UIIni.CanUndo = True Then
            rtxtbxT3UIIni.Undo()
        End If
        If rtxtbxT3UILightsIni.CanUndo = True Then
            rtxtbxT3UILightsIni.Undo()
        End If
        If rtxtbxT3UISoupIni.CanUndo = True Then
            rtxtbxT3UISoupIni.Undo()
        End If
    End Sub

    ''' <summary>
    ''' Toolbar twin of the Redo menu item; keep the two lists of boxes identical.
    ''' </summary>
    Private Sub tsbtnEditRedo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnEditRedo.Click
        If rtxtbxDefaultIni.CanRedo = True Then
            rtxtbxDefaultIni.Redo()
        End If
        If rtxtbxT3CamIni.CanRedo = True Then
            rtxtbxT3CamIni.Redo()
        End If
        If rtxtbxT3HudIni.CanRedo = True Then
            rtxtbxT3HudIni.Redo()
        End If
        If rtxtbxT3ItemGridIni.CanRedo = True Then
            rtxtbxT3ItemGridIni.Redo()
        End If
        If rtxtbxT3PhysicsSoundIni.CanRedo = True Then
            rtxtbxT3PhysicsSoundIni.Redo()
        End If
        If rtxtbxT3PlayerAnimsIni.CanRedo = True Then
            rtxtbxT3PlayerAnimsIni.Redo()
        End If
        If rtxtbxT3UIIni.CanRedo = True Then
            rtxtbxT3UIIni.Redo()
        End If
        If rtxtbxT3UILightsIni.CanRedo = True Then
            rtxtbxT3UILightsIni.Redo()
        End If
        If rtxtbxT3UISoupIni.CanRedo = True Then
            rtxtbxT3UISoupIni.Redo()
        End If
    End Sub

    ''' <summary>
    ''' The fade-out goes from 0.9 down to 0.1 in nine 50 ms steps, about 450 ms, before closing.
    ''' With NoFading on, the form closes at once.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        'just checking here if the fade was set to the same as the main form
        If My.Settings.NoFading = False Then
            For I = 90 To 10 Step -10
                Me.Opacity = I / 100
                Me.Refresh()
                Threading.Thread.Sleep(50)
            Next
            Me.Close()
        Else
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Same closing sequence as the Exit menu item; both must be kept alike if the fade changes.
    ''' </summary>
    Private Sub tsbtnEditExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbtnEditExit.Click
        If My.Settings.NoFading = False Then
            For I = 90 To 10 Step -10
                Me.Opacity = I / 100
                Me.Refresh()
                Threading.Thread.Sleep(50)
            Next
            Me.Close()
        Else
            Me.Close()
        End If
    End Sub
End Class
