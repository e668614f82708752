<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditorTweaks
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
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.btnCurrentConfig = New System.Windows.Forms.Button
        Me.btnStartT3 = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnApply = New System.Windows.Forms.Button
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RevertToDefaultsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.chkbxShareTex = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.chkbxGodMode = New System.Windows.Forms.CheckBox
        Me.chkbxHideActors = New System.Windows.Forms.CheckBox
        Me.lstbxPackages = New System.Windows.Forms.ListBox
        Me.btnXReboot = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.numStatShadVert = New System.Windows.Forms.NumericUpDown
        Me.numStatVert = New System.Windows.Forms.NumericUpDown
        Me.numDynVert = New System.Windows.Forms.NumericUpDown
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.chkbxBlockFiles = New System.Windows.Forms.CheckBox
        Me.OpenT3EdConfigToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PreviewAndSaveEditorConfigToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.chkbxWriteResBlock = New System.Windows.Forms.CheckBox
        Me.chkbxWriteBlock = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddPackageToDEFAULTINIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.numAutoSaveIndex = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.numStatShadVert, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numStatVert, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDynVert, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.numAutoSaveIndex, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 431)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(632, 22)
        Me.StatusStrip1.TabIndex = 0
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'btnCurrentConfig
        '
        Me.btnCurrentConfig.Location = New System.Drawing.Point(122, 394)
        Me.btnCurrentConfig.Name = "btnCurrentConfig"
        Me.btnCurrentConfig.Size = New System.Drawing.Size(152, 34)
        Me.btnCurrentConfig.TabIndex = 11
        Me.btnCurrentConfig.Text = "Preview and Save Config"
        Me.btnCurrentConfig.UseVisualStyleBackColor = True
        '
        'btnStartT3
        '
        Me.btnStartT3.Location = New System.Drawing.Point(8, 394)
        Me.btnStartT3.Name = "btnStartT3"
        Me.btnStartT3.Size = New System.Drawing.Size(108, 34)
        Me.btnStartT3.TabIndex = 10
        Me.btnStartT3.Text = "Start T3Ed"
        Me.btnStartT3.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(512, 394)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(108, 34)
        Me.btnExit.TabIndex = 9
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnApply
        '
        Me.btnApply.Location = New System.Drawing.Point(398, 394)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(108, 34)
        Me.btnApply.TabIndex = 8
        Me.btnApply.Text = "Apply Changes"
        Me.btnApply.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(632, 24)
        Me.MenuStrip1.TabIndex = 13
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenT3EdConfigToolStripMenuItem, Me.PreviewAndSaveEditorConfigToolStripMenuItem, Me.ToolStripSeparator1, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RevertToDefaultsToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'RevertToDefaultsToolStripMenuItem
        '
        Me.RevertToDefaultsToolStripMenuItem.Name = "RevertToDefaultsToolStripMenuItem"
        Me.RevertToDefaultsToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.RevertToDefaultsToolStripMenuItem.Text = "Revert to Defaults"
        '
        'chkbxShareTex
        '
        Me.chkbxShareTex.AutoSize = True
        Me.chkbxShareTex.Location = New System.Drawing.Point(15, 19)
        Me.chkbxShareTex.Name = "chkbxShareTex"
        Me.chkbxShareTex.Size = New System.Drawing.Size(249, 17)
        Me.chkbxShareTex.TabIndex = 14
        Me.chkbxShareTex.Text = "Shared texture folder (we only need one folder!)"
        Me.chkbxShareTex.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkbxShareTex)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 37)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(296, 55)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "TEXTURES"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.numAutoSaveIndex)
        Me.GroupBox2.Controls.Add(Me.chkbxGodMode)
        Me.GroupBox2.Controls.Add(Me.chkbxHideActors)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 98)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(296, 157)
        Me.GroupBox2.TabIndex = 16
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "EDITOR ENGINE"
        '
        'chkbxGodMode
        '
        Me.chkbxGodMode.AutoSize = True
        Me.chkbxGodMode.Location = New System.Drawing.Point(15, 39)
        Me.chkbxGodMode.Name = "chkbxGodMode"
        Me.chkbxGodMode.Size = New System.Drawing.Size(76, 17)
        Me.chkbxGodMode.TabIndex = 14
        Me.chkbxGodMode.Text = "God Mode"
        Me.chkbxGodMode.UseVisualStyleBackColor = True
        '
        'chkbxHideActors
        '
        Me.chkbxHideActors.AutoSize = True
        Me.chkbxHideActors.Location = New System.Drawing.Point(15, 19)
        Me.chkbxHideActors.Name = "chkbxHideActors"
        Me.chkbxHideActors.Size = New System.Drawing.Size(133, 17)
        Me.chkbxHideActors.TabIndex = 14
        Me.chkbxHideActors.Text = "Hide actors during pan"
        Me.chkbxHideActors.UseVisualStyleBackColor = True
        '
        'lstbxPackages
        '
        Me.lstbxPackages.FormattingEnabled = True
        Me.lstbxPackages.Location = New System.Drawing.Point(8, 291)
        Me.lstbxPackages.Name = "lstbxPackages"
        Me.lstbxPackages.Size = New System.Drawing.Size(296, 95)
        Me.lstbxPackages.TabIndex = 15
        '
        'btnXReboot
        '
        Me.btnXReboot.Location = New System.Drawing.Point(15, 19)
        Me.btnXReboot.Name = "btnXReboot"
        Me.btnXReboot.Size = New System.Drawing.Size(108, 34)
        Me.btnXReboot.TabIndex = 17
        Me.btnXReboot.Text = "Add xbreboot.bat"
        Me.btnXReboot.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(129, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 13)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Run Level with Sound"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnXReboot)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Location = New System.Drawing.Point(324, 320)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(296, 68)
        Me.GroupBox3.TabIndex = 16
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "OTHER"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.chkbxWriteBlock)
        Me.GroupBox4.Controls.Add(Me.chkbxWriteResBlock)
        Me.GroupBox4.Controls.Add(Me.numStatShadVert)
        Me.GroupBox4.Controls.Add(Me.numStatVert)
        Me.GroupBox4.Controls.Add(Me.numDynVert)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.chkbxBlockFiles)
        Me.GroupBox4.Location = New System.Drawing.Point(324, 37)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(296, 277)
        Me.GroupBox4.TabIndex = 17
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "USER.INI"
        '
        'numStatShadVert
        '
        Me.numStatShadVert.Increment = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.numStatShadVert.Location = New System.Drawing.Point(15, 244)
        Me.numStatShadVert.Maximum = New Decimal(New Integer() {16000000, 0, 0, 0})
        Me.numStatShadVert.Minimum = New Decimal(New Integer() {500000, 0, 0, 0})
        Me.numStatShadVert.Name = "numStatShadVert"
        Me.numStatShadVert.Size = New System.Drawing.Size(120, 20)
        Me.numStatShadVert.TabIndex = 34
        Me.numStatShadVert.ThousandsSeparator = True
        Me.numStatShadVert.Value = New Decimal(New Integer() {5242880, 0, 0, 0})
        '
        'numStatVert
        '
        Me.numStatVert.Increment = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.numStatVert.Location = New System.Drawing.Point(15, 192)
        Me.numStatVert.Maximum = New Decimal(New Integer() {16000000, 0, 0, 0})
        Me.numStatVert.Minimum = New Decimal(New Integer() {500000, 0, 0, 0})
        Me.numStatVert.Name = "numStatVert"
        Me.numStatVert.Size = New System.Drawing.Size(120, 20)
        Me.numStatVert.TabIndex = 33
        Me.numStatVert.ThousandsSeparator = True
        Me.numStatVert.Value = New Decimal(New Integer() {3145728, 0, 0, 0})
        '
        'numDynVert
        '
        Me.numDynVert.Increment = New Decimal(New Integer() {50000, 0, 0, 0})
        Me.numDynVert.Location = New System.Drawing.Point(15, 135)
        Me.numDynVert.Maximum = New Decimal(New Integer() {16000000, 0, 0, 0})
        Me.numDynVert.Minimum = New Decimal(New Integer() {500000, 0, 0, 0})
        Me.numDynVert.Name = "numDynVert"
        Me.numDynVert.Size = New System.Drawing.Size(120, 20)
        Me.numDynVert.TabIndex = 32
        Me.numDynVert.ThousandsSeparator = True
        Me.numDynVert.Value = New Decimal(New Integer() {6291456, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(9, 87)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(83, 13)
        Me.Label9.TabIndex = 31
        Me.Label9.Text = "PC Vertex Pools"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 222)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(133, 13)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Static Shadow Vertex Pool"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 166)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 13)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Static Vertex Pool"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 110)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(105, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Dynamic Vertex Pool"
        '
        'chkbxBlockFiles
        '
        Me.chkbxBlockFiles.AutoSize = True
        Me.chkbxBlockFiles.Location = New System.Drawing.Point(15, 19)
        Me.chkbxBlockFiles.Name = "chkbxBlockFiles"
        Me.chkbxBlockFiles.Size = New System.Drawing.Size(167, 17)
        Me.chkbxBlockFiles.TabIndex = 15
        Me.chkbxBlockFiles.Text = "Load from resource block files"
        Me.chkbxBlockFiles.UseVisualStyleBackColor = True
        '
        'OpenT3EdConfigToolStripMenuItem
        '
        Me.OpenT3EdConfigToolStripMenuItem.Image = My.Resources.Resources.document_open16x16
        Me.OpenT3EdConfigToolStripMenuItem.Name = "OpenT3EdConfigToolStripMenuItem"
        Me.OpenT3EdConfigToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.OpenT3EdConfigToolStripMenuItem.Text = "Open T3Ed Config"
        '
        'PreviewAndSaveEditorConfigToolStripMenuItem
        '
        Me.PreviewAndSaveEditorConfigToolStripMenuItem.Image = My.Resources.Resources.document_save_as16x16
        Me.PreviewAndSaveEditorConfigToolStripMenuItem.Name = "PreviewAndSaveEditorConfigToolStripMenuItem"
        Me.PreviewAndSaveEditorConfigToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.PreviewAndSaveEditorConfigToolStripMenuItem.Text = "Preview and Save Editor Config"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(233, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = My.Resources.Resources.system_log_out16x16
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'chkbxWriteResBlock
        '
        Me.chkbxWriteResBlock.AutoSize = True
        Me.chkbxWriteResBlock.Location = New System.Drawing.Point(15, 38)
        Me.chkbxWriteResBlock.Name = "chkbxWriteResBlock"
        Me.chkbxWriteResBlock.Size = New System.Drawing.Size(145, 17)
        Me.chkbxWriteResBlock.TabIndex = 35
        Me.chkbxWriteResBlock.Text = "Write resource block files"
        Me.chkbxWriteResBlock.UseVisualStyleBackColor = True
        '
        'chkbxWriteBlock
        '
        Me.chkbxWriteBlock.AutoSize = True
        Me.chkbxWriteBlock.Location = New System.Drawing.Point(15, 58)
        Me.chkbxWriteBlock.Name = "chkbxWriteBlock"
        Me.chkbxWriteBlock.Size = New System.Drawing.Size(101, 17)
        Me.chkbxWriteBlock.TabIndex = 36
        Me.chkbxWriteBlock.Text = "Write block files"
        Me.chkbxWriteBlock.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 272)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(101, 13)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Available Packages"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddPackageToDEFAULTINIToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(227, 26)
        '
        'AddPackageToDEFAULTINIToolStripMenuItem
        '
        Me.AddPackageToDEFAULTINIToolStripMenuItem.Name = "AddPackageToDEFAULTINIToolStripMenuItem"
        Me.AddPackageToDEFAULTINIToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.AddPackageToDEFAULTINIToolStripMenuItem.Text = "Add Package to DEFAULT.INI"
        '
        'numAutoSaveIndex
        '
        Me.numAutoSaveIndex.Location = New System.Drawing.Point(13, 125)
        Me.numAutoSaveIndex.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.numAutoSaveIndex.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numAutoSaveIndex.Name = "numAutoSaveIndex"
        Me.numAutoSaveIndex.Size = New System.Drawing.Size(120, 20)
        Me.numAutoSaveIndex.TabIndex = 37
        Me.numAutoSaveIndex.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 13)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "Autosave Index"
        '
        'frmEditorTweaks
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(632, 453)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.lstbxPackages)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnCurrentConfig)
        Me.Controls.Add(Me.btnStartT3)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnApply)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "frmEditorTweaks"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "T3Ed Settings"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.numStatShadVert, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numStatVert, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDynVert, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.numAutoSaveIndex, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents btnCurrentConfig As System.Windows.Forms.Button
    Friend WithEvents btnStartT3 As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents RevertToDefaultsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents chkbxShareTex As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkbxHideActors As System.Windows.Forms.CheckBox
    Friend WithEvents btnXReboot As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lstbxPackages As System.Windows.Forms.ListBox
    Friend WithEvents chkbxGodMode As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents chkbxBlockFiles As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents numStatShadVert As System.Windows.Forms.NumericUpDown
    Friend WithEvents numStatVert As System.Windows.Forms.NumericUpDown
    Friend WithEvents numDynVert As System.Windows.Forms.NumericUpDown
    Friend WithEvents OpenT3EdConfigToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PreviewAndSaveEditorConfigToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents chkbxWriteBlock As System.Windows.Forms.CheckBox
    Friend WithEvents chkbxWriteResBlock As System.Windows.Forms.CheckBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AddPackageToDEFAULTINIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents numAutoSaveIndex As System.Windows.Forms.NumericUpDown
End Class
