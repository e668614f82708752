<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCurrentInstallTemp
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
        Me.lstbxViewFonts1 = New System.Windows.Forms.ListBox
        Me.lstbxViewFonts2 = New System.Windows.Forms.ListBox
        Me.lsbxUINothingTxt = New System.Windows.Forms.ListBox
        Me.lstbxQuotes = New System.Windows.Forms.ListBox
        Me.lstbxTips = New System.Windows.Forms.ListBox
        Me.lstbxCameraIni = New System.Windows.Forms.ListBox
        Me.lstbxSchema = New System.Windows.Forms.ListBox
        Me.SuspendLayout()
        '
        'lstbxViewFonts1
        '
        Me.lstbxViewFonts1.FormattingEnabled = True
        Me.lstbxViewFonts1.Location = New System.Drawing.Point(6, 8)
        Me.lstbxViewFonts1.Name = "lstbxViewFonts1"
        Me.lstbxViewFonts1.Size = New System.Drawing.Size(178, 95)
        Me.lstbxViewFonts1.TabIndex = 0
        '
        'lstbxViewFonts2
        '
        Me.lstbxViewFonts2.FormattingEnabled = True
        Me.lstbxViewFonts2.Location = New System.Drawing.Point(6, 109)
        Me.lstbxViewFonts2.Name = "lstbxViewFonts2"
        Me.lstbxViewFonts2.Size = New System.Drawing.Size(178, 95)
        Me.lstbxViewFonts2.TabIndex = 1
        '
        'lsbxUINothingTxt
        '
        Me.lsbxUINothingTxt.FormattingEnabled = True
        Me.lsbxUINothingTxt.HorizontalScrollbar = True
        Me.lsbxUINothingTxt.Location = New System.Drawing.Point(451, 8)
        Me.lsbxUINothingTxt.Name = "lsbxUINothingTxt"
        Me.lsbxUINothingTxt.ScrollAlwaysVisible = True
        Me.lsbxUINothingTxt.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lsbxUINothingTxt.Size = New System.Drawing.Size(178, 95)
        Me.lsbxUINothingTxt.TabIndex = 2
        '
        'lstbxQuotes
        '
        Me.lstbxQuotes.FormattingEnabled = True
        Me.lstbxQuotes.HorizontalScrollbar = True
        Me.lstbxQuotes.Location = New System.Drawing.Point(190, 109)
        Me.lstbxQuotes.Name = "lstbxQuotes"
        Me.lstbxQuotes.ScrollAlwaysVisible = True
        Me.lstbxQuotes.Size = New System.Drawing.Size(255, 95)
        Me.lstbxQuotes.TabIndex = 3
        '
        'lstbxTips
        '
        Me.lstbxTips.FormattingEnabled = True
        Me.lstbxTips.HorizontalScrollbar = True
        Me.lstbxTips.Location = New System.Drawing.Point(190, 8)
        Me.lstbxTips.Name = "lstbxTips"
        Me.lstbxTips.ScrollAlwaysVisible = True
        Me.lstbxTips.Size = New System.Drawing.Size(255, 95)
        Me.lstbxTips.TabIndex = 4
        '
        'lstbxCameraIni
        '
        Me.lstbxCameraIni.FormattingEnabled = True
        Me.lstbxCameraIni.HorizontalScrollbar = True
        Me.lstbxCameraIni.Location = New System.Drawing.Point(451, 109)
        Me.lstbxCameraIni.Name = "lstbxCameraIni"
        Me.lstbxCameraIni.ScrollAlwaysVisible = True
        Me.lstbxCameraIni.Size = New System.Drawing.Size(178, 95)
        Me.lstbxCameraIni.TabIndex = 5
        '
        'lstbxSchema
        '
        Me.lstbxSchema.FormattingEnabled = True
        Me.lstbxSchema.HorizontalScrollbar = True
        Me.lstbxSchema.Location = New System.Drawing.Point(6, 210)
        Me.lstbxSchema.Name = "lstbxSchema"
        Me.lstbxSchema.ScrollAlwaysVisible = True
        Me.lstbxSchema.Size = New System.Drawing.Size(623, 238)
        Me.lstbxSchema.TabIndex = 6
        '
        'frmCurrentInstallTemp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(632, 453)
        Me.Controls.Add(Me.lstbxSchema)
        Me.Controls.Add(Me.lstbxCameraIni)
        Me.Controls.Add(Me.lstbxTips)
        Me.Controls.Add(Me.lstbxQuotes)
        Me.Controls.Add(Me.lsbxUINothingTxt)
        Me.Controls.Add(Me.lstbxViewFonts2)
        Me.Controls.Add(Me.lstbxViewFonts1)
        Me.Name = "frmCurrentInstallTemp"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmCurrentInstallTemp"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lstbxViewFonts1 As System.Windows.Forms.ListBox
    Friend WithEvents lstbxViewFonts2 As System.Windows.Forms.ListBox
    Friend WithEvents lsbxUINothingTxt As System.Windows.Forms.ListBox
    Friend WithEvents lstbxQuotes As System.Windows.Forms.ListBox
    Friend WithEvents lstbxTips As System.Windows.Forms.ListBox
    Friend WithEvents lstbxCameraIni As System.Windows.Forms.ListBox
    Friend WithEvents lstbxSchema As System.Windows.Forms.ListBox
End Class
