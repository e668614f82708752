' Loads three DDS textures from the install folder when the form is created, shows them in picture
' boxes on load, and closes from a toolbar button.
Imports DevIL

Public Class frmUIDesigner
    ''' <summary>
    ''' This is read when the form is constructed, so the label must already hold the install path
    ''' by then.
    ''' </summary>
    Private TDSDir As String = T3GTweak.statlblTDSInstall.Text
    ''' <summary>
    ''' These loads finish during construction, before UIDesigner_Load assigns them.
    ''' </summary>
    Private LoadingScreenPic As Bitmap = DevIL.DevIL.LoadBitmap(TDSDir & "\CONTENT\T3\PCTextures\DynamicallyLoaded\Loading1.dds")
    Private TitlePic As Bitmap = DevIL.DevIL.LoadBitmap(TDSDir & "\CONTENT\T3\PCTextures\DynamicallyLoaded\LOADSCREEN-logo.dds")
    Private LoadText As Bitmap = DevIL.DevIL.LoadBitmap(TDSDir & "\CONTENT\T3\PCTextures\DynamicallyLoaded\loading-english.dds")

    Private Sub UIDesigner_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pctbxLoading.Image = LoadingScreenPic
        pctbxTitle.Image = TitlePic
        pctbxLoadingText.Image = LoadText
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Me.Close()
    End Sub
End Class
