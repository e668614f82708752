<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTDSIniEdit
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabDafultIni = New System.Windows.Forms.TabPage
        Me.rtxtbxDefaultIni = New System.Windows.Forms.RichTextBox
        Me.TabT3CamIni = New System.Windows.Forms.TabPage
        Me.rtxtbxT3CamIni = New System.Windows.Forms.RichTextBox
        Me.TabT3HudIni = New System.Windows.Forms.TabPage
        Me.rtxtbxT3HudIni = New System.Windows.Forms.RichTextBox
        Me.TabT3ItemGridIni = New System.Windows.Forms.TabPage
        Me.rtxtbxT3ItemGridIni = New System.Windows.Forms.RichTextBox
        Me.TabT3PhysicsSoundIni = New System.Windows.Forms.TabPage
        Me.rtxtbxT3PhysicsSoundIni = New System.Windows.Forms.RichTextBox
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.rtxtbxT3PlayerAnimsIni = New System.Windows.Forms.RichTextBox
        Me.TabT3UIIni = New System.Windows.Forms.TabPage
        Me.rtxtbxT3UIIni = New System.Windows.Forms.RichTextBox
        Me.TabT3UILightsIni = New System.Windows.Forms.TabPage
        Me.rtxtbxT3UILightsIni = New System.Windows.Forms.RichTextBox
        Me.TabT3UISoupIni = New System.Windows.Forms.TabPage
        Me.rtxtbxT3UISoupIni = New System.Windows.Forms.RichTextBox
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Undo = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.FindToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FindNextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbtnEditSave = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbtnEditUndo = New System.Windows.Forms.ToolStripButton
        Me.tsbtnEditRedo = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbtnEditExit = New System.Windows.Forms.ToolStripButton
        Me.TabControl1.SuspendLayout()
        Me.TabDafultIni.SuspendLayout()
        Me.TabT3CamIni.SuspendLayout()
        Me.TabT3HudIni.SuspendLayout()
        Me.TabT3ItemGridIni.SuspendLayout()
        Me.TabT3PhysicsSoundIni.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabT3UIIni.SuspendLayout()
        Me.TabT3UILightsIni.SuspendLayout()
        Me.TabT3UISoupIni.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabDafultIni)
        Me.TabControl1.Controls.Add(Me.TabT3CamIni)
        Me.TabControl1.Controls.Add(Me.TabT3HudIni)
        Me.TabControl1.Controls.Add(Me.TabT3ItemGridIni)
        Me.TabControl1.Controls.Add(Me.TabT3PhysicsSoundIni)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabT3UIIni)
        Me.TabControl1.Controls.Add(Me.TabT3UILightsIni)
        Me.TabControl1.Controls.Add(Me.TabT3UISoupIni)
        Me.TabControl1.Location = New System.Drawing.Point(0, 55)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(717, 393)
        Me.TabControl1.TabIndex = 0
        '
        'TabDafultIni
        '
        Me.TabDafultIni.Controls.Add(Me.rtxtbxDefaultIni)
        Me.TabDafultIni.Location = New System.Drawing.Point(4, 22)
        Me.TabDafultIni.Name = "TabDafultIni"
        Me.TabDafultIni.Padding = New System.Windows.Forms.Padding(3)
        Me.TabDafultIni.Size = New System.Drawing.Size(709, 367)
        Me.TabDafultIni.TabIndex = 0
        Me.TabDafultIni.Text = "Default.ini"
        Me.TabDafultIni.UseVisualStyleBackColor = True
        '
        'rtxtbxDefaultIni
        '
        Me.rtxtbxDefaultIni.Location = New System.Drawing.Point(0, 0)
        Me.rtxtbxDefaultIni.Name = "rtxtbxDefaultIni"
        Me.rtxtbxDefaultIni.Size = New System.Drawing.Size(709, 367)
        Me.rtxtbxDefaultIni.TabIndex = 1
        Me.rtxtbxDefaultIni.Text = ""
        '
        'TabT3CamIni
        '
        Me.TabT3CamIni.Controls.Add(Me.rtxtbxT3CamIni)
        Me.TabT3CamIni.Location = New System.Drawing.Point(4, 22)
        Me.TabT3CamIni.Name = "TabT3CamIni"
        Me.TabT3CamIni.Padding = New System.Windows.Forms.Padding(3)
        Me.TabT3CamIni.Size = New System.Drawing.Size(709, 367)
        Me.TabT3CamIni.TabIndex = 1
        Me.TabT3CamIni.Text = "T3Camera.ini"
        Me.TabT3CamIni.UseVisualStyleBackColor = True
        '
        'rtxtbxT3CamIni
        '
        Me.rtxtbxT3CamIni.Location = New System.Drawing.Point(0, 0)
        Me.rtxtbxT3CamIni.Name = "rtxtbxT3CamIni"
        Me.rtxtbxT3CamIni.Size = New System.Drawing.Size(709, 367)
        Me.rtxtbxT3CamIni.TabIndex = 1
        Me.rtxtbxT3CamIni.Text = ""
        '
        'TabT3HudIni
        '
        Me.TabT3HudIni.Controls.Add(Me.rtxtbxT3HudIni)
        Me.TabT3HudIni.Location = New System.Drawing.Point(4, 22)
        Me.TabT3HudIni.Name = "TabT3HudIni"
        Me.TabT3HudIni.Padding = New System.Windows.Forms.Padding(3)
        Me.TabT3HudIni.Size = New System.Drawing.Size(709, 367)
        Me.TabT3HudIni.TabIndex = 2
        Me.TabT3HudIni.Text = "T3Hud.ini"
        Me.TabT3HudIni.UseVisualStyleBackColor = True
        '
        'rtxtbxT3HudIni
        '
        Me.rtxtbxT3HudIni.Location = New System.Drawing.Point(0, 0)
        Me.rtxtbxT3HudIni.Name = "rtxtbxT3HudIni"
        Me.rtxtbxT3HudIni.Size = New System.Drawing.Size(709, 367)
        Me.rtxtbxT3HudIni.TabIndex = 1
        Me.rtxtbxT3HudIni.Text = ""
        '
        'TabT3ItemGridIni
        '
        Me.TabT3ItemGridIni.Controls.Add(Me.rtxtbxT3ItemGridIni)
        Me.TabT3ItemGridIni.Location = New System.Drawing.Point(4, 22)
        Me.TabT3ItemGridIni.Name = "TabT3ItemGridIni"
        Me.TabT3ItemGridIni.Padding = New System.Windows.Forms.Padding(3)
        Me.TabT3ItemGridIni.Size = New System.Drawing.Size(709, 367)
        Me.TabT3ItemGridIni.TabIndex = 3
        Me.TabT3ItemGridIni.Text = "T3ItemGrid.ini"
        Me.TabT3ItemGridIni.UseVisualStyleBackColor = True
        '
        'rtxtbxT3ItemGridIni
        '
        Me.rtxtbxT3ItemGridIni.Location = New System.Drawing.Point(0, 0)
        Me.rtxtbxT3ItemGridIni.Name = "rtxtbxT3ItemGridIni"
        Me.rtxtbxT3ItemGridIni.Size = New System.Drawing.Size(709, 367)
        Me.rtxtbxT3ItemGridIni.TabIndex = 1
        Me.rtxtbxT3ItemGridIni.Text = ""
        '
        'TabT3PhysicsSoundIni
        '
        Me.TabT3PhysicsSoundIni.Controls.Add(Me.rtxtbxT3PhysicsSoundIni)
        Me.TabT3PhysicsSoundIni.Location = New System.Drawing.Point(4, 22)
        Me.TabT3PhysicsSoundIni.Name = "TabT3PhysicsSoundIni"
        Me.TabT3PhysicsSoundIni.Padding = New System.Windows.Forms.Padding(3)
        Me.TabT3PhysicsSoundIni.Size = New System.Drawing.Size(709, 367)
        Me.TabT3PhysicsSoundIni.TabIndex = 4
        Me.TabT3PhysicsSoundIni.Text = "T3PhysicsSound.ini"
        Me.TabT3PhysicsSoundIni.UseVisualStyleBackColor = True
        '
        'rtxtbxT3PhysicsSoundIni
        '
        Me.rtxtbxT3PhysicsSoundIni.Location = New System.Drawing.Point(0, 0)
        Me.rtxtbxT3PhysicsSoundIni.Name = "rtxtbxT3PhysicsSoundIni"
        Me.rtxtbxT3PhysicsSoundIni.Size = New System.Drawing.Size(709, 367)
        Me.rtxtbxT3PhysicsSoundIni.TabIndex = 1
        Me.rtxtbxT3PhysicsSoundIni.Text = ""
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.rtxtbxT3PlayerAnimsIni)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(709, 367)
        Me.TabPage1.TabIndex = 8
        Me.TabPage1.Text = "T3PlayerAnims"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'rtxtbxT3PlayerAnimsIni
        '
        Me.rtxtbxT3PlayerAnimsIni.Location = New System.Drawing.Point(0, 0)
        Me.rtxtbxT3PlayerAnimsIni.Name = "rtxtbxT3PlayerAnimsIni"
        Me.rtxtbxT3PlayerAnimsIni.Size = New System.Drawing.Size(709, 367)
        Me.rtxtbxT3PlayerAnimsIni.TabIndex = 2
        Me.rtxtbxT3PlayerAnimsIni.Text = ""
        '
        'TabT3UIIni
        '
        Me.TabT3UIIni.Controls.Add(Me.rtxtbxT3UIIni)
        Me.TabT3UIIni.Location = New System.Drawing.Point(4, 22)
        Me.TabT3UIIni.Name = "TabT3UIIni"
        Me.TabT3UIIni.Padding = New System.Windows.Forms.Padding(3)
        Me.TabT3UIIni.Size = New System.Drawing.Size(709, 367)
        Me.TabT3UIIni.TabIndex = 5
        Me.TabT3UIIni.Text = "T3UI.ini"
        Me.TabT3UIIni.UseVisualStyleBackColor = True
        '
        'rtxtbxT3UIIni
        '
        Me.rtxtbxT3UIIni.Location = New System.Drawing.Point(0, 0)
        Me.rtxtbxT3UIIni.Name = "rtxtbxT3UIIni"
        Me.rtxtbxT3UIIni.Size = New System.Drawing.Size(709, 367)
        Me.rtxtbxT3UIIni.TabIndex = 1
        Me.rtxtbxT3UIIni.Text = ""
        '
        'TabT3UILightsIni
        '
        Me.TabT3UILightsIni.Controls.Add(Me.rtxtbxT3UILightsIni)
        Me.TabT3UILightsIni.Location = New System.Drawing.Point(4, 22)
        Me.TabT3UILightsIni.Name = "TabT3UILightsIni"
        Me.TabT3UILightsIni.Padding = New System.Windows.Forms.Padding(3)
        Me.TabT3UILightsIni.Size = New System.Drawing.Size(709, 367)
        Me.TabT3UILightsIni.TabIndex = 6
        Me.TabT3UILightsIni.Text = "T3UILights.ini"
        Me.TabT3UILightsIni.UseVisualStyleBackColor = True
        '
        'rtxtbxT3UILightsIni
        '
        Me.rtxtbxT3UILightsIni.Location = New System.Drawing.Point(0, 0)
        Me.rtxtbxT3UILightsIni.Name = "rtxtbxT3UILightsIni"
        Me.rtxtbxT3UILightsIni.Size = New System.Drawing.Size(709, 367)
        Me.rtxtbxT3UILightsIni.TabIndex = 1
        Me.rtxtbxT3UILightsIni.Text = ""
        '
        'TabT3UISoupIni
        '
        Me.TabT3UISoupIni.Controls.Add(Me.rtxtbxT3UISoupIni)
        Me.TabT3UISoupIni.Location = New System.Drawing.Point(4, 22)
        Me.TabT3UISoupIni.Name = "TabT3UISoupIni"
        Me.TabT3UISoupIni.Padding = New System.Windows.Forms.Padding(3)
        Me.TabT3UISoupIni.Size = New System.Drawing.Size(709, 367)
        Me.TabT3UISoupIni.TabIndex = 7
        Me.TabT3UISoupIni.Text = "T3UISoup.ini"
        Me.TabT3UISoupIni.UseVisualStyleBackColor = True
        '
        'rtxtbxT3UISoupIni
        '
        Me.rtxtbxT3UISoupIni.Location = New System.Drawing.Point(0, 0)
        Me.rtxtbxT3UISoupIni.Name = "rtxtbxT3UISoupIni"
        Me.rtxtbxT3UISoupIni.Size = New System.Drawing.Size(709, 367)
        Me.rtxtbxT3UISoupIni.TabIndex = 0
        Me.rtxtbxT3UISoupIni.Text = ""
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Undo, Me.ToolStripMenuItem1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(111, 48)
        Me.ContextMenuStrip1.Text = "Edit"
        '
        'Undo
        '
        Me.Undo.Name = "Undo"
        Me.Undo.Size = New System.Drawing.Size(110, 22)
        Me.Undo.Text = "Undo"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(110, 22)
        Me.ToolStripMenuItem1.Text = "Redo"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(717, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.RedoToolStripMenuItem, Me.ToolStripSeparator3, Me.FindToolStripMenuItem, Me.FindNextToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.UndoToolStripMenuItem.Text = "Undo"
        '
        'RedoToolStripMenuItem
        '
        Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
        Me.RedoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.RedoToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.RedoToolStripMenuItem.Text = "Redo"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(159, 6)
        '
        'FindToolStripMenuItem
        '
        Me.FindToolStripMenuItem.Name = "FindToolStripMenuItem"
        Me.FindToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.FindToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.FindToolStripMenuItem.Text = "Find"
        '
        'FindNextToolStripMenuItem
        '
        Me.FindNextToolStripMenuItem.Name = "FindNextToolStripMenuItem"
        Me.FindNextToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.FindNextToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.FindNextToolStripMenuItem.Text = "Find Next..."
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbtnEditSave, Me.ToolStripSeparator2, Me.tsbtnEditUndo, Me.tsbtnEditRedo, Me.ToolStripSeparator1, Me.tsbtnEditExit})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(717, 25)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbtnEditSave
        '
        Me.tsbtnEditSave.Image = My.Resources.Resources.document_save_as16x16
        Me.tsbtnEditSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbtnEditSave.Name = "tsbtnEditSave"
        Me.tsbtnEditSave.Size = New System.Drawing.Size(51, 22)
        Me.tsbtnEditSave.Text = "Save"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'tsbtnEditUndo
        '
        Me.tsbtnEditUndo.Image = My.Resources.Resources.edit_undo16x16
        Me.tsbtnEditUndo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbtnEditUndo.Name = "tsbtnEditUndo"
        Me.tsbtnEditUndo.Size = New System.Drawing.Size(52, 22)
        Me.tsbtnEditUndo.Text = "Undo"
        Me.tsbtnEditUndo.ToolTipText = "Undo"
        '
        'tsbtnEditRedo
        '
        Me.tsbtnEditRedo.Image = My.Resources.Resources.edit_redo16x16
        Me.tsbtnEditRedo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbtnEditRedo.Name = "tsbtnEditRedo"
        Me.tsbtnEditRedo.Size = New System.Drawing.Size(52, 22)
        Me.tsbtnEditRedo.Text = "Redo"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tsbtnEditExit
        '
        Me.tsbtnEditExit.Image = My.Resources.Resources.system_log_out16x16
        Me.tsbtnEditExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbtnEditExit.Name = "tsbtnEditExit"
        Me.tsbtnEditExit.Padding = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.tsbtnEditExit.Size = New System.Drawing.Size(65, 22)
        Me.tsbtnEditExit.Text = "Exit"
        '
        'TDSIniEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(717, 473)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "TDSIniEdit"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TDS ini Editor"
        Me.TabControl1.ResumeLayout(False)
        Me.TabDafultIni.ResumeLayout(False)
        Me.TabT3CamIni.ResumeLayout(False)
        Me.TabT3HudIni.ResumeLayout(False)
        Me.TabT3ItemGridIni.ResumeLayout(False)
        Me.TabT3PhysicsSoundIni.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabT3UIIni.ResumeLayout(False)
        Me.TabT3UILightsIni.ResumeLayout(False)
        Me.TabT3UISoupIni.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabDafultIni As System.Windows.Forms.TabPage
    Friend WithEvents TabT3CamIni As System.Windows.Forms.TabPage
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbtnEditSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnEditExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbtnEditUndo As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbtnEditRedo As System.Windows.Forms.ToolStripButton
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Undo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabT3HudIni As System.Windows.Forms.TabPage
    Friend WithEvents TabT3ItemGridIni As System.Windows.Forms.TabPage
    Friend WithEvents TabT3PhysicsSoundIni As System.Windows.Forms.TabPage
    Friend WithEvents TabT3UIIni As System.Windows.Forms.TabPage
    Friend WithEvents TabT3UILightsIni As System.Windows.Forms.TabPage
    Friend WithEvents TabT3UISoupIni As System.Windows.Forms.TabPage
    Friend WithEvents rtxtbxT3ItemGridIni As System.Windows.Forms.RichTextBox
    Friend WithEvents rtxtbxT3PhysicsSoundIni As System.Windows.Forms.RichTextBox
    Friend WithEvents rtxtbxT3UIIni As System.Windows.Forms.RichTextBox
    Friend WithEvents rtxtbxT3UILightsIni As System.Windows.Forms.RichTextBox
    Friend WithEvents rtxtbxT3UISoupIni As System.Windows.Forms.RichTextBox
    Friend WithEvents rtxtbxDefaultIni As System.Windows.Forms.RichTextBox
    Friend WithEvents rtxtbxT3CamIni As System.Windows.Forms.RichTextBox
    Friend WithEvents rtxtbxT3HudIni As System.Windows.Forms.RichTextBox
    Friend WithEvents FindToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FindNextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents rtxtbxT3PlayerAnimsIni As System.Windows.Forms.RichTextBox
End Class
