<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Friend Partial Class T3GTweak
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents Open As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents Save As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents SaveAs As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents Exit_Renamed As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents File As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents About As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents Help As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
	Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
	Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
	Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
	Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
	Friend WithEvents btnApply As System.Windows.Forms.Button
	Friend WithEvents btnExit As System.Windows.Forms.Button
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
	Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
	Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
	Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
	Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
	Friend WithEvents ChooseYourTDSDirectoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents cbxNoArrow As System.Windows.Forms.CheckBox
    Friend WithEvents cbxGameShowPause As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents cbxNoZoomOverlay As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents cbxNoClamps As System.Windows.Forms.CheckBox
    Friend WithEvents cbxNoHeadBob As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxNoBackBtn As System.Windows.Forms.CheckBox
    Friend WithEvents cbxNoLootMessage As System.Windows.Forms.CheckBox
    Friend WithEvents cbxNo3rdDeath As System.Windows.Forms.CheckBox
    Friend WithEvents cbxNoItemNames As System.Windows.Forms.CheckBox
    Friend WithEvents cbxNoNothing As System.Windows.Forms.CheckBox
    Friend WithEvents cbxNoItemGlow As System.Windows.Forms.CheckBox
    Friend WithEvents tbarLeanSpeed As System.Windows.Forms.TrackBar
    Friend WithEvents tbarMouseSense As System.Windows.Forms.TrackBar
    Friend WithEvents tbarMouseLag As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents tbarGemScale As System.Windows.Forms.TrackBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents tbarItemDisplay As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents btnStartT3 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblLeanSpeed As System.Windows.Forms.Label
    Friend WithEvents lblMouseSense As System.Windows.Forms.Label
    Friend WithEvents lblMouseLag As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblGemScale As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents lblItemDisplay As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenProfileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveProfileAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChooseYouTDSInstallToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutT3GTweakerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents progbarT3GT As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents EventLog1 As System.Diagnostics.EventLog
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents statlblTDSInstall As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents btnEditTDSIni As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents UseDefaultValuesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReloadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cbxNoVersNum As System.Windows.Forms.CheckBox
    Friend WithEvents cbxNo3DLogo As System.Windows.Forms.CheckBox
    Friend WithEvents tbarLoadScrTipSize As System.Windows.Forms.TrackBar
    Friend WithEvents tbarSubTitleSize As System.Windows.Forms.TrackBar
    Friend WithEvents cbxNoFlavorTxt As System.Windows.Forms.CheckBox
    Friend WithEvents cbxNoLoadTips As System.Windows.Forms.CheckBox
    Friend WithEvents cbxNoBlueBGFog As System.Windows.Forms.CheckBox
    Friend WithEvents cbxNoLightPopUp As System.Windows.Forms.CheckBox
    Friend WithEvents btnCurrentConfig As System.Windows.Forms.Button
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents lblTactAcu As System.Windows.Forms.Label
    Friend WithEvents lblAudAcu As System.Windows.Forms.Label
    Friend WithEvents lblVisAcu As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tbarAI2PlayerEasy As System.Windows.Forms.TrackBar
    Friend WithEvents tbarComSpeedEasy As System.Windows.Forms.TrackBar
    Friend WithEvents tbarHitPointsEasy As System.Windows.Forms.TrackBar
    Friend WithEvents tbarTactAcuEasy As System.Windows.Forms.TrackBar
    Friend WithEvents tbarAudAcuEasy As System.Windows.Forms.TrackBar
    Friend WithEvents tbarVisAcuEasy As System.Windows.Forms.TrackBar
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents tbarAI2PlayerNormal As System.Windows.Forms.TrackBar
    Friend WithEvents tbarComSpeedNormal As System.Windows.Forms.TrackBar
    Friend WithEvents tbarHitPointsNormal As System.Windows.Forms.TrackBar
    Friend WithEvents tbarTactAcuNormal As System.Windows.Forms.TrackBar
    Friend WithEvents tbarAudAcuNormal As System.Windows.Forms.TrackBar
    Friend WithEvents tbarVisAcuNormal As System.Windows.Forms.TrackBar
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents tbarAI2PlayerHard As System.Windows.Forms.TrackBar
    Friend WithEvents tbarComSpeedHard As System.Windows.Forms.TrackBar
    Friend WithEvents tbarHitPointsHard As System.Windows.Forms.TrackBar
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents tbarAI2PlayerExpert As System.Windows.Forms.TrackBar
    Friend WithEvents tbarComSpeedExpert As System.Windows.Forms.TrackBar
    Friend WithEvents tbarHitPointsExpert As System.Windows.Forms.TrackBar
    Friend WithEvents tbarTactAcuExpert As System.Windows.Forms.TrackBar
    Friend WithEvents tbarAudAcuExpert As System.Windows.Forms.TrackBar
    Friend WithEvents tbarVisAcuExpert As System.Windows.Forms.TrackBar
    Friend WithEvents lblSubtitle As System.Windows.Forms.Label
    Friend WithEvents lblLoadScreen As System.Windows.Forms.Label
    Friend WithEvents txtbxSubText As System.Windows.Forms.TextBox
    Friend WithEvents txtbxLoadTips As System.Windows.Forms.TextBox
    Friend WithEvents txtbxLeanSpeed As System.Windows.Forms.TextBox
    Friend WithEvents txtbxMouseSense As System.Windows.Forms.TextBox
    Friend WithEvents txtbxMouseSpeed As System.Windows.Forms.TextBox
    Friend WithEvents txtbxGemScale As System.Windows.Forms.TextBox
    Friend WithEvents txtbxTactEasy As System.Windows.Forms.TextBox
    Friend WithEvents txtbxAudEasy As System.Windows.Forms.TextBox
    Friend WithEvents txtbxVisEasy As System.Windows.Forms.TextBox
    Friend WithEvents txtbxAIEasy As System.Windows.Forms.TextBox
    Friend WithEvents txtbxComEasy As System.Windows.Forms.TextBox
    Friend WithEvents txtbxHitEasy As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtbxAINorm As System.Windows.Forms.TextBox
    Friend WithEvents txtbxComNorm As System.Windows.Forms.TextBox
    Friend WithEvents txtbxHitNorm As System.Windows.Forms.TextBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents txtbxTactNorm As System.Windows.Forms.TextBox
    Friend WithEvents txtbxVisNorm As System.Windows.Forms.TextBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents txtbxAIHard As System.Windows.Forms.TextBox
    Friend WithEvents txtbxComHard As System.Windows.Forms.TextBox
    Friend WithEvents txtbxHitHard As System.Windows.Forms.TextBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents txtbxTactHard As System.Windows.Forms.TextBox
    Friend WithEvents txtbxAudHard As System.Windows.Forms.TextBox
    Friend WithEvents txtbxVisHard As System.Windows.Forms.TextBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents tbarTactAcuHard As System.Windows.Forms.TrackBar
    Friend WithEvents tbarAudAcuHard As System.Windows.Forms.TrackBar
    Friend WithEvents tbarVisAcuHard As System.Windows.Forms.TrackBar
    Friend WithEvents txtbxAIExp As System.Windows.Forms.TextBox
    Friend WithEvents txtbxComExp As System.Windows.Forms.TextBox
    Friend WithEvents txtbxHitExp As System.Windows.Forms.TextBox
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents txtbxTactExp As System.Windows.Forms.TextBox
    Friend WithEvents txtbxAudExp As System.Windows.Forms.TextBox
    Friend WithEvents txtbxVisExp As System.Windows.Forms.TextBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar3 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar4 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar5 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar6 As System.Windows.Forms.TrackBar
    Friend WithEvents txtbxAudNorm As System.Windows.Forms.TextBox
    Friend WithEvents txtbxItemScale As System.Windows.Forms.TextBox
    Friend WithEvents PreferencesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DisableFadingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnAdvancedTweaks As System.Windows.Forms.Button
    Friend WithEvents btnEditorTweaks As System.Windows.Forms.Button
    Friend WithEvents ShowAdvancedEditorTweaksToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UseVisualUIEditordisablesCheckboxesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowUIEditorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents ColorDialog2 As System.Windows.Forms.ColorDialog
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents NewUserToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents rbtnNoMovs As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnPlotMovOnly As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnShowAllMovs As System.Windows.Forms.RadioButton
    Friend WithEvents txtbxBJAnimSpeed As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents lblBJAnim As System.Windows.Forms.Label
    Friend WithEvents tbarBJAnim As System.Windows.Forms.TrackBar
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
	Friend WithEvents cbxNoGamePauseWhileReading As System.Windows.Forms.CheckBox
	Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents txtbxHealthScale As System.Windows.Forms.TextBox
    Friend WithEvents txtbxCompassScale As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents tbarHealthScale As System.Windows.Forms.TrackBar
    Friend WithEvents tbarCompassScale As System.Windows.Forms.TrackBar
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents cbxAlwaysShowHealth As System.Windows.Forms.CheckBox
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents ColorDialog3 As System.Windows.Forms.ColorDialog
    Friend WithEvents ColorDialog4 As System.Windows.Forms.ColorDialog
    Friend WithEvents ColorDialog5 As System.Windows.Forms.ColorDialog
    Friend WithEvents ColorDialog6 As System.Windows.Forms.ColorDialog
    Friend WithEvents statlblMinimalist As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents UseMinimalistsDefaultToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GetFontsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowT3EdTweaksToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents btnTxtColor As System.Windows.Forms.Button
    Public WithEvents btnHUDColor2 As System.Windows.Forms.Button
    Public WithEvents btnBtnColorPressed As System.Windows.Forms.Button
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenProfileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveProfileAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ChooseYouTDSInstallToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewUserToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.UseDefaultValuesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReloadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UseMinimalistsDefaultToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PreferencesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DisableFadingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowAdvancedEditorTweaksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UseVisualUIEditordisablesCheckboxesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowUIEditorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GetFontsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowT3EdTweaksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutT3GTweakerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.statlblTDSInstall = New System.Windows.Forms.ToolStripStatusLabel
        Me.statlblMinimalist = New System.Windows.Forms.ToolStripStatusLabel
        Me.cbxNo3DLogo = New System.Windows.Forms.CheckBox
        Me.cbxNoVersNum = New System.Windows.Forms.CheckBox
        Me.cbxNoLoadTips = New System.Windows.Forms.CheckBox
        Me.cbxNoFlavorTxt = New System.Windows.Forms.CheckBox
        Me.cbxNoLightPopUp = New System.Windows.Forms.CheckBox
        Me.cbxNoBlueBGFog = New System.Windows.Forms.CheckBox
        Me.cbxGameShowPause = New System.Windows.Forms.CheckBox
        Me.cbxNoArrow = New System.Windows.Forms.CheckBox
        Me.rbtnNoMovs = New System.Windows.Forms.RadioButton
        Me.rbtnPlotMovOnly = New System.Windows.Forms.RadioButton
        Me.rbtnShowAllMovs = New System.Windows.Forms.RadioButton
        Me.lblLoadScreen = New System.Windows.Forms.Label
        Me.tbarLoadScrTipSize = New System.Windows.Forms.TrackBar
        Me.txtbxLoadTips = New System.Windows.Forms.TextBox
        Me.lblSubtitle = New System.Windows.Forms.Label
        Me.tbarSubTitleSize = New System.Windows.Forms.TrackBar
        Me.txtbxSubText = New System.Windows.Forms.TextBox
        Me.btnTxtColor = New System.Windows.Forms.Button
        Me.btnHUDColor2 = New System.Windows.Forms.Button
        Me.btnBtnColorNormal = New System.Windows.Forms.Button
        Me.btnBtnColorSelected = New System.Windows.Forms.Button
        Me.btnBtnColorPressed = New System.Windows.Forms.Button
        Me.btnBtnColorDisabled = New System.Windows.Forms.Button
        Me.cbxNoHeadBob = New System.Windows.Forms.CheckBox
        Me.cbxNoZoomOverlay = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.cbxNoClamps = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.cbxNoItemGlow = New System.Windows.Forms.CheckBox
        Me.cbxNoNothing = New System.Windows.Forms.CheckBox
        Me.cbxNoItemNames = New System.Windows.Forms.CheckBox
        Me.cbxNo3rdDeath = New System.Windows.Forms.CheckBox
        Me.cbxNoLootMessage = New System.Windows.Forms.CheckBox
        Me.cbxNoBackBtn = New System.Windows.Forms.CheckBox
        Me.lblMouseLag = New System.Windows.Forms.Label
        Me.tbarMouseLag = New System.Windows.Forms.TrackBar
        Me.txtbxMouseSpeed = New System.Windows.Forms.TextBox
        Me.lblMouseSense = New System.Windows.Forms.Label
        Me.tbarMouseSense = New System.Windows.Forms.TrackBar
        Me.txtbxMouseSense = New System.Windows.Forms.TextBox
        Me.lblLeanSpeed = New System.Windows.Forms.Label
        Me.tbarLeanSpeed = New System.Windows.Forms.TrackBar
        Me.txtbxLeanSpeed = New System.Windows.Forms.TextBox
        Me.lblGemScale = New System.Windows.Forms.Label
        Me.tbarGemScale = New System.Windows.Forms.TrackBar
        Me.txtbxGemScale = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.tbarCompassScale = New System.Windows.Forms.TrackBar
        Me.txtbxCompassScale = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.tbarHealthScale = New System.Windows.Forms.TrackBar
        Me.txtbxHealthScale = New System.Windows.Forms.TextBox
        Me.lblItemDisplay = New System.Windows.Forms.Label
        Me.tbarItemDisplay = New System.Windows.Forms.TrackBar
        Me.txtbxItemScale = New System.Windows.Forms.TextBox
        Me.lblBJAnim = New System.Windows.Forms.Label
        Me.tbarBJAnim = New System.Windows.Forms.TrackBar
        Me.txtbxBJAnimSpeed = New System.Windows.Forms.TextBox
        Me.cbxAlwaysShowHealth = New System.Windows.Forms.CheckBox
        Me.cbxNoGamePauseWhileReading = New System.Windows.Forms.CheckBox
        Me.CheckBox25 = New System.Windows.Forms.CheckBox
        Me.lblVisAcu = New System.Windows.Forms.Label
        Me.tbarVisAcuEasy = New System.Windows.Forms.TrackBar
        Me.txtbxVisEasy = New System.Windows.Forms.TextBox
        Me.lblAudAcu = New System.Windows.Forms.Label
        Me.tbarAudAcuEasy = New System.Windows.Forms.TrackBar
        Me.txtbxAudEasy = New System.Windows.Forms.TextBox
        Me.lblTactAcu = New System.Windows.Forms.Label
        Me.tbarTactAcuEasy = New System.Windows.Forms.TrackBar
        Me.txtbxTactEasy = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.tbarHitPointsEasy = New System.Windows.Forms.TrackBar
        Me.txtbxHitEasy = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.tbarComSpeedEasy = New System.Windows.Forms.TrackBar
        Me.txtbxComEasy = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.tbarAI2PlayerEasy = New System.Windows.Forms.TrackBar
        Me.txtbxAIEasy = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.tbarVisAcuNormal = New System.Windows.Forms.TrackBar
        Me.txtbxVisNorm = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.tbarAudAcuNormal = New System.Windows.Forms.TrackBar
        Me.txtbxAudNorm = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.tbarTactAcuNormal = New System.Windows.Forms.TrackBar
        Me.txtbxTactNorm = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.tbarHitPointsNormal = New System.Windows.Forms.TrackBar
        Me.txtbxHitNorm = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.tbarComSpeedNormal = New System.Windows.Forms.TrackBar
        Me.txtbxComNorm = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.tbarAI2PlayerNormal = New System.Windows.Forms.TrackBar
        Me.txtbxAINorm = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.tbarVisAcuHard = New System.Windows.Forms.TrackBar
        Me.txtbxVisHard = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.tbarAudAcuHard = New System.Windows.Forms.TrackBar
        Me.txtbxAudHard = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.tbarTactAcuHard = New System.Windows.Forms.TrackBar
        Me.txtbxTactHard = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.tbarHitPointsHard = New System.Windows.Forms.TrackBar
        Me.txtbxHitHard = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.tbarComSpeedHard = New System.Windows.Forms.TrackBar
        Me.txtbxComHard = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.tbarAI2PlayerHard = New System.Windows.Forms.TrackBar
        Me.txtbxAIHard = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.tbarVisAcuExpert = New System.Windows.Forms.TrackBar
        Me.txtbxVisExp = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.tbarAudAcuExpert = New System.Windows.Forms.TrackBar
        Me.txtbxAudExp = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.tbarTactAcuExpert = New System.Windows.Forms.TrackBar
        Me.txtbxTactExp = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.tbarHitPointsExpert = New System.Windows.Forms.TrackBar
        Me.txtbxHitExp = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.tbarComSpeedExpert = New System.Windows.Forms.TrackBar
        Me.txtbxComExp = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.tbarAI2PlayerExpert = New System.Windows.Forms.TrackBar
        Me.txtbxAIExp = New System.Windows.Forms.TextBox
        Me.btnApply = New System.Windows.Forms.Button
        Me.btnCurrentConfig = New System.Windows.Forms.Button
        Me.btnEditTDSIni = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.btnEditorTweaks = New System.Windows.Forms.Button
        Me.btnAdvancedTweaks = New System.Windows.Forms.Button
        Me.btnStartT3 = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.ColorDialog2 = New System.Windows.Forms.ColorDialog
        Me.ColorDialog3 = New System.Windows.Forms.ColorDialog
        Me.ColorDialog4 = New System.Windows.Forms.ColorDialog
        Me.ColorDialog5 = New System.Windows.Forms.ColorDialog
        Me.ColorDialog6 = New System.Windows.Forms.ColorDialog
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.MainMenu1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.tbarLoadScrTipSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbarSubTitleSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbarMouseLag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbarMouseSense, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbarLeanSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbarGemScale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbarCompassScale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbarHealthScale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbarItemDisplay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbarBJAnim, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbarVisAcuEasy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbarAudAcuEasy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbarTactAcuEasy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbarHitPointsEasy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbarComSpeedEasy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbarAI2PlayerEasy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbarVisAcuNormal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbarAudAcuNormal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbarTactAcuNormal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbarHitPointsNormal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbarComSpeedNormal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbarAI2PlayerNormal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbarVisAcuHard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbarAudAcuHard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbarTactAcuHard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbarHitPointsHard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbarComSpeedHard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbarAI2PlayerHard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbarVisAcuExpert, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbarAudAcuExpert, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbarTactAcuExpert, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbarHitPointsExpert, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbarComSpeedExpert, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbarAI2PlayerExpert, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem1, Me.PreferencesToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(640, 24)
        Me.MainMenu1.TabIndex = 1
        Me.MainMenu1.Text = "MainMenu1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenProfileToolStripMenuItem, Me.SaveProfileAsToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'OpenProfileToolStripMenuItem
        '
        Me.OpenProfileToolStripMenuItem.Name = "OpenProfileToolStripMenuItem"
        Me.OpenProfileToolStripMenuItem.Text = "&Open Profile..."
        '
        'SaveProfileAsToolStripMenuItem
        '
        Me.SaveProfileAsToolStripMenuItem.Name = "SaveProfileAsToolStripMenuItem"
        Me.SaveProfileAsToolStripMenuItem.Text = "&Save Profile As..."
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'EditToolStripMenuItem1
        '
        Me.EditToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChooseYouTDSInstallToolStripMenuItem, Me.NewUserToolStripMenuItem1, Me.UseDefaultValuesToolStripMenuItem, Me.ReloadToolStripMenuItem, Me.UseMinimalistsDefaultToolStripMenuItem})
        Me.EditToolStripMenuItem1.Name = "EditToolStripMenuItem1"
        Me.EditToolStripMenuItem1.Text = "&Edit"
        '
        'ChooseYouTDSInstallToolStripMenuItem
        '
        Me.ChooseYouTDSInstallToolStripMenuItem.Name = "ChooseYouTDSInstallToolStripMenuItem"
        Me.ChooseYouTDSInstallToolStripMenuItem.Text = "Choose your TDS install..."
        '
        'NewUserToolStripMenuItem1
        '
        Me.NewUserToolStripMenuItem1.Name = "NewUserToolStripMenuItem1"
        Me.NewUserToolStripMenuItem1.Text = "New User..."
        '
        'UseDefaultValuesToolStripMenuItem
        '
        Me.UseDefaultValuesToolStripMenuItem.Name = "UseDefaultValuesToolStripMenuItem"
        Me.UseDefaultValuesToolStripMenuItem.Text = "Use Default Values"
        '
        'ReloadToolStripMenuItem
        '
        Me.ReloadToolStripMenuItem.Name = "ReloadToolStripMenuItem"
        Me.ReloadToolStripMenuItem.Text = "Reload"
        '
        'UseMinimalistsDefaultToolStripMenuItem
        '
        Me.UseMinimalistsDefaultToolStripMenuItem.Name = "UseMinimalistsDefaultToolStripMenuItem"
        Me.UseMinimalistsDefaultToolStripMenuItem.Text = "Use Minimalist's Default"
        '
        'PreferencesToolStripMenuItem
        '
        Me.PreferencesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DisableFadingToolStripMenuItem, Me.ShowAdvancedEditorTweaksToolStripMenuItem, Me.UseVisualUIEditordisablesCheckboxesToolStripMenuItem, Me.ShowUIEditorToolStripMenuItem, Me.GetFontsToolStripMenuItem, Me.ShowT3EdTweaksToolStripMenuItem})
        Me.PreferencesToolStripMenuItem.Name = "PreferencesToolStripMenuItem"
        Me.PreferencesToolStripMenuItem.Text = "&Preferences"
        '
        'DisableFadingToolStripMenuItem
        '
        Me.DisableFadingToolStripMenuItem.CheckOnClick = True
        Me.DisableFadingToolStripMenuItem.Checked = My.MySettings.Default.NoFading
        Me.DisableFadingToolStripMenuItem.Name = "DisableFadingToolStripMenuItem"
        Me.DisableFadingToolStripMenuItem.Text = "Disable Fading"
        '
        'ShowAdvancedEditorTweaksToolStripMenuItem
        '
        Me.ShowAdvancedEditorTweaksToolStripMenuItem.CheckOnClick = True
        Me.ShowAdvancedEditorTweaksToolStripMenuItem.Checked = My.MySettings.Default.ShowAdvanced
        Me.ShowAdvancedEditorTweaksToolStripMenuItem.Name = "ShowAdvancedEditorTweaksToolStripMenuItem"
        Me.ShowAdvancedEditorTweaksToolStripMenuItem.Text = "Show Advanced and Editor Tweaks"
        '
        'UseVisualUIEditordisablesCheckboxesToolStripMenuItem
        '
        Me.UseVisualUIEditordisablesCheckboxesToolStripMenuItem.CheckOnClick = True
        Me.UseVisualUIEditordisablesCheckboxesToolStripMenuItem.Name = "UseVisualUIEditordisablesCheckboxesToolStripMenuItem"
        Me.UseVisualUIEditordisablesCheckboxesToolStripMenuItem.Text = "Use Visual UI Editor (disables check boxes)"
        '
        'ShowUIEditorToolStripMenuItem
        '
        Me.ShowUIEditorToolStripMenuItem.Enabled = False
        Me.ShowUIEditorToolStripMenuItem.Name = "ShowUIEditorToolStripMenuItem"
        Me.ShowUIEditorToolStripMenuItem.Text = "Show UI Editor"
        '
        'GetFontsToolStripMenuItem
        '
        Me.GetFontsToolStripMenuItem.Name = "GetFontsToolStripMenuItem"
        Me.GetFontsToolStripMenuItem.Text = "Get Fonts"
        '
        'ShowT3EdTweaksToolStripMenuItem
        '
        Me.ShowT3EdTweaksToolStripMenuItem.Name = "ShowT3EdTweaksToolStripMenuItem"
        Me.ShowT3EdTweaksToolStripMenuItem.Text = "Show T3Ed Tweaks"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutT3GTweakerToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutT3GTweakerToolStripMenuItem
        '
        Me.AboutT3GTweakerToolStripMenuItem.Name = "AboutT3GTweakerToolStripMenuItem"
        Me.AboutT3GTweakerToolStripMenuItem.Text = "&About T3G Tweaker"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.statlblTDSInstall, Me.statlblMinimalist})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 498)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(640, 22)
        Me.StatusStrip1.TabIndex = 2
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'statlblTDSInstall
        '
        Me.statlblTDSInstall.Name = "statlblTDSInstall"
        '
        'statlblMinimalist
        '
        Me.statlblMinimalist.Name = "statlblMinimalist"
        '
        'cbxNo3DLogo
        '
        Me.cbxNo3DLogo.AutoSize = True
        Me.cbxNo3DLogo.Checked = My.MySettings.Default.No3DLogo
        Me.cbxNo3DLogo.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "No3DLogo", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cbxNo3DLogo.Location = New System.Drawing.Point(15, 12)
        Me.cbxNo3DLogo.Name = "cbxNo3DLogo"
        Me.cbxNo3DLogo.TabIndex = 3
        Me.cbxNo3DLogo.Text = "No 3D logo"
        Me.cbxNo3DLogo.UseVisualStyleBackColor = True
        '
        'cbxNoVersNum
        '
        Me.cbxNoVersNum.AutoSize = True
        Me.cbxNoVersNum.Checked = My.MySettings.Default.NoVersionNumber
        Me.cbxNoVersNum.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "NoVersionNumber", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cbxNoVersNum.Location = New System.Drawing.Point(15, 36)
        Me.cbxNoVersNum.Name = "cbxNoVersNum"
        Me.cbxNoVersNum.TabIndex = 4
        Me.cbxNoVersNum.Text = "No version number"
        Me.cbxNoVersNum.UseVisualStyleBackColor = True
        '
        'cbxNoLoadTips
        '
        Me.cbxNoLoadTips.AutoSize = True
        Me.cbxNoLoadTips.Checked = My.MySettings.Default.NoLoadTips
        Me.cbxNoLoadTips.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "NoLoadTips", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cbxNoLoadTips.Location = New System.Drawing.Point(15, 60)
        Me.cbxNoLoadTips.Name = "cbxNoLoadTips"
        Me.cbxNoLoadTips.TabIndex = 5
        Me.cbxNoLoadTips.Text = "No loading tips"
        Me.cbxNoLoadTips.UseVisualStyleBackColor = True
        '
        'cbxNoFlavorTxt
        '
        Me.cbxNoFlavorTxt.AutoSize = True
        Me.cbxNoFlavorTxt.Checked = My.MySettings.Default.NoFlavorText
        Me.cbxNoFlavorTxt.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "NoFlavorText", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cbxNoFlavorTxt.Location = New System.Drawing.Point(15, 84)
        Me.cbxNoFlavorTxt.Name = "cbxNoFlavorTxt"
        Me.cbxNoFlavorTxt.TabIndex = 6
        Me.cbxNoFlavorTxt.Text = "No flavour text"
        Me.cbxNoFlavorTxt.UseVisualStyleBackColor = True
        '
        'cbxNoLightPopUp
        '
        Me.cbxNoLightPopUp.AutoSize = True
        Me.cbxNoLightPopUp.Checked = My.MySettings.Default.NoPopupLighting
        Me.cbxNoLightPopUp.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "NoPopupLighting", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cbxNoLightPopUp.Location = New System.Drawing.Point(15, 108)
        Me.cbxNoLightPopUp.Name = "cbxNoLightPopUp"
        Me.cbxNoLightPopUp.TabIndex = 7
        Me.cbxNoLightPopUp.Text = "No pop-up lighting"
        Me.cbxNoLightPopUp.UseVisualStyleBackColor = True
        '
        'cbxNoBlueBGFog
        '
        Me.cbxNoBlueBGFog.AutoSize = True
        Me.cbxNoBlueBGFog.Checked = My.MySettings.Default.NoBlueBGFog
        Me.cbxNoBlueBGFog.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "NoBlueBGFog", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cbxNoBlueBGFog.Location = New System.Drawing.Point(15, 132)
        Me.cbxNoBlueBGFog.Name = "cbxNoBlueBGFog"
        Me.cbxNoBlueBGFog.TabIndex = 8
        Me.cbxNoBlueBGFog.Text = "No blue background fog"
        Me.cbxNoBlueBGFog.UseVisualStyleBackColor = True
        '
        'cbxGameShowPause
        '
        Me.cbxGameShowPause.AutoSize = True
        Me.cbxGameShowPause.Checked = My.MySettings.Default.GameScreenThroughPause
        Me.cbxGameShowPause.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "GameScreenThroughPause", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cbxGameShowPause.Location = New System.Drawing.Point(15, 156)
        Me.cbxGameShowPause.Name = "cbxGameShowPause"
        Me.cbxGameShowPause.TabIndex = 9
        Me.cbxGameShowPause.Text = "Game shows through pause"
        Me.cbxGameShowPause.UseVisualStyleBackColor = True
        '
        'cbxNoArrow
        '
        Me.cbxNoArrow.AutoSize = True
        Me.cbxNoArrow.Checked = My.MySettings.Default.NoBouncingArrow
        Me.cbxNoArrow.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "NoBouncingArrow", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cbxNoArrow.Location = New System.Drawing.Point(15, 180)
        Me.cbxNoArrow.Name = "cbxNoArrow"
        Me.cbxNoArrow.TabIndex = 10
        Me.cbxNoArrow.Text = "No bouncing arrow"
        Me.cbxNoArrow.UseVisualStyleBackColor = True
        '
        'rbtnNoMovs
        '
        Me.rbtnNoMovs.AutoSize = True
        Me.rbtnNoMovs.Checked = My.MySettings.Default.NoOpeningMov
        Me.rbtnNoMovs.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "NoOpeningMov", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.rbtnNoMovs.Location = New System.Drawing.Point(300, 12)
        Me.rbtnNoMovs.Name = "rbtnNoMovs"
        Me.rbtnNoMovs.TabIndex = 11
        Me.rbtnNoMovs.Text = "No opening movies"
        Me.rbtnNoMovs.UseVisualStyleBackColor = True
        '
        'rbtnPlotMovOnly
        '
        Me.rbtnPlotMovOnly.AutoSize = True
        Me.rbtnPlotMovOnly.Checked = My.MySettings.Default.IntroMovOnStart
        Me.rbtnPlotMovOnly.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "IntroMovOnStart", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.rbtnPlotMovOnly.Location = New System.Drawing.Point(300, 36)
        Me.rbtnPlotMovOnly.Name = "rbtnPlotMovOnly"
        Me.rbtnPlotMovOnly.TabIndex = 12
        Me.rbtnPlotMovOnly.Text = "Intro movie on start only"
        Me.rbtnPlotMovOnly.UseVisualStyleBackColor = True
        '
        'rbtnShowAllMovs
        '
        Me.rbtnShowAllMovs.AutoSize = True
        Me.rbtnShowAllMovs.Checked = Not (My.MySettings.Default.NoOpeningMov Or My.MySettings.Default.IntroMovOnStart)
        Me.rbtnShowAllMovs.Location = New System.Drawing.Point(300, 60)
        Me.rbtnShowAllMovs.Name = "rbtnShowAllMovs"
        Me.rbtnShowAllMovs.TabIndex = 13
        Me.rbtnShowAllMovs.Text = "Show all movies"
        Me.rbtnShowAllMovs.UseVisualStyleBackColor = True
        '
        'lblLoadScreen
        '
        Me.lblLoadScreen.AutoSize = True
        Me.lblLoadScreen.Location = New System.Drawing.Point(300, 95)
        Me.lblLoadScreen.Name = "lblLoadScreen"
        Me.lblLoadScreen.TabIndex = 14
        Me.lblLoadScreen.Text = "Loading tip font size"
        '
        'tbarLoadScrTipSize
        '
        Me.tbarLoadScrTipSize.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "LoadTipFontSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbarLoadScrTipSize.LargeChange = 10
        Me.tbarLoadScrTipSize.Location = New System.Drawing.Point(300, 111)
        Me.tbarLoadScrTipSize.Maximum = 300
        Me.tbarLoadScrTipSize.Name = "tbarLoadScrTipSize"
        Me.tbarLoadScrTipSize.Size = New System.Drawing.Size(200, 45)
        Me.tbarLoadScrTipSize.TabIndex = 15
        Me.tbarLoadScrTipSize.TickFrequency = 25
        Me.tbarLoadScrTipSize.Value = CInt(My.MySettings.Default.LoadTipFontSize)
        '
        'txtbxLoadTips
        '
        Me.txtbxLoadTips.Location = New System.Drawing.Point(506, 113)
        Me.txtbxLoadTips.Name = "txtbxLoadTips"
        Me.txtbxLoadTips.ReadOnly = True
        Me.txtbxLoadTips.Size = New System.Drawing.Size(50, 20)
        Me.txtbxLoadTips.TabIndex = 16
        '
        'lblSubtitle
        '
        Me.lblSubtitle.AutoSize = True
        Me.lblSubtitle.Location = New System.Drawing.Point(300, 165)
        Me.lblSubtitle.Name = "lblSubtitle"
        Me.lblSubtitle.TabIndex = 17
        Me.lblSubtitle.Text = "Subtitle font size"
        '
        'tbarSubTitleSize
        '
        Me.tbarSubTitleSize.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "SubTitleFontSize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbarSubTitleSize.LargeChange = 10
        Me.tbarSubTitleSize.Location = New System.Drawing.Point(300, 181)
        Me.tbarSubTitleSize.Maximum = 300
        Me.tbarSubTitleSize.Name = "tbarSubTitleSize"
        Me.tbarSubTitleSize.Size = New System.Drawing.Size(200, 45)
        Me.tbarSubTitleSize.TabIndex = 18
        Me.tbarSubTitleSize.TickFrequency = 25
        Me.tbarSubTitleSize.Value = CInt(My.MySettings.Default.SubTitleFontSize)
        '
        'txtbxSubText
        '
        Me.txtbxSubText.Location = New System.Drawing.Point(506, 183)
        Me.txtbxSubText.Name = "txtbxSubText"
        Me.txtbxSubText.ReadOnly = True
        Me.txtbxSubText.Size = New System.Drawing.Size(50, 20)
        Me.txtbxSubText.TabIndex = 19
        '
        'btnTxtColor
        '
        Me.btnTxtColor.Location = New System.Drawing.Point(15, 15)
        Me.btnTxtColor.Name = "btnTxtColor"
        Me.btnTxtColor.Size = New System.Drawing.Size(150, 25)
        Me.btnTxtColor.TabIndex = 20
        Me.btnTxtColor.Text = "HUD Color..."
        Me.btnTxtColor.UseVisualStyleBackColor = True
        '
        'btnHUDColor2
        '
        Me.btnHUDColor2.Location = New System.Drawing.Point(175, 15)
        Me.btnHUDColor2.Name = "btnHUDColor2"
        Me.btnHUDColor2.Size = New System.Drawing.Size(150, 25)
        Me.btnHUDColor2.TabIndex = 21
        Me.btnHUDColor2.Text = "HUD Color 2..."
        Me.btnHUDColor2.UseVisualStyleBackColor = True
        '
        'btnBtnColorNormal
        '
        Me.btnBtnColorNormal.Location = New System.Drawing.Point(15, 50)
        Me.btnBtnColorNormal.Name = "btnBtnColorNormal"
        Me.btnBtnColorNormal.Size = New System.Drawing.Size(150, 25)
        Me.btnBtnColorNormal.TabIndex = 22
        Me.btnBtnColorNormal.Text = "Button Normal..."
        Me.btnBtnColorNormal.UseVisualStyleBackColor = True
        '
        'btnBtnColorSelected
        '
        Me.btnBtnColorSelected.Location = New System.Drawing.Point(175, 50)
        Me.btnBtnColorSelected.Name = "btnBtnColorSelected"
        Me.btnBtnColorSelected.Size = New System.Drawing.Size(150, 25)
        Me.btnBtnColorSelected.TabIndex = 23
        Me.btnBtnColorSelected.Text = "Button Selected..."
        Me.btnBtnColorSelected.UseVisualStyleBackColor = True
        '
        'btnBtnColorPressed
        '
        Me.btnBtnColorPressed.Location = New System.Drawing.Point(15, 85)
        Me.btnBtnColorPressed.Name = "btnBtnColorPressed"
        Me.btnBtnColorPressed.Size = New System.Drawing.Size(150, 25)
        Me.btnBtnColorPressed.TabIndex = 24
        Me.btnBtnColorPressed.Text = "Button Pressed..."
        Me.btnBtnColorPressed.UseVisualStyleBackColor = True
        '
        'btnBtnColorDisabled
        '
        Me.btnBtnColorDisabled.Location = New System.Drawing.Point(175, 85)
        Me.btnBtnColorDisabled.Name = "btnBtnColorDisabled"
        Me.btnBtnColorDisabled.Size = New System.Drawing.Size(150, 25)
        Me.btnBtnColorDisabled.TabIndex = 25
        Me.btnBtnColorDisabled.Text = "Button Disabled..."
        Me.btnBtnColorDisabled.UseVisualStyleBackColor = True
        '
        'cbxNoHeadBob
        '
        Me.cbxNoHeadBob.AutoSize = True
        Me.cbxNoHeadBob.Checked = My.MySettings.Default.NoHeadBob
        Me.cbxNoHeadBob.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "NoHeadBob", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cbxNoHeadBob.Location = New System.Drawing.Point(15, 12)
        Me.cbxNoHeadBob.Name = "cbxNoHeadBob"
        Me.cbxNoHeadBob.TabIndex = 26
        Me.cbxNoHeadBob.Text = "No head bob"
        Me.cbxNoHeadBob.UseVisualStyleBackColor = True
        '
        'cbxNoZoomOverlay
        '
        Me.cbxNoZoomOverlay.AutoSize = True
        Me.cbxNoZoomOverlay.Checked = My.MySettings.Default.NoZoomOverlay
        Me.cbxNoZoomOverlay.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "NoZoomOverlay", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cbxNoZoomOverlay.Location = New System.Drawing.Point(15, 36)
        Me.cbxNoZoomOverlay.Name = "cbxNoZoomOverlay"
        Me.cbxNoZoomOverlay.TabIndex = 27
        Me.cbxNoZoomOverlay.Text = "No zoom overlay"
        Me.cbxNoZoomOverlay.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Checked = My.MySettings.Default.NoHealthBar
        Me.CheckBox5.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "NoHealthBar", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox5.Location = New System.Drawing.Point(15, 60)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.TabIndex = 28
        Me.CheckBox5.Text = "No health bar"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'cbxNoClamps
        '
        Me.cbxNoClamps.AutoSize = True
        Me.cbxNoClamps.Checked = My.MySettings.Default.NoClamps
        Me.cbxNoClamps.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "NoClamps", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cbxNoClamps.Location = New System.Drawing.Point(15, 84)
        Me.cbxNoClamps.Name = "cbxNoClamps"
        Me.cbxNoClamps.TabIndex = 29
        Me.cbxNoClamps.Text = "No clamps on selection"
        Me.cbxNoClamps.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Checked = My.MySettings.Default.NoGears
        Me.CheckBox6.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "NoGears", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox6.Location = New System.Drawing.Point(15, 108)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.TabIndex = 30
        Me.CheckBox6.Text = "No item gears"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'cbxNoItemGlow
        '
        Me.cbxNoItemGlow.AutoSize = True
        Me.cbxNoItemGlow.Checked = My.MySettings.Default.NoItemHUDGlow
        Me.cbxNoItemGlow.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "NoItemHUDGlow", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cbxNoItemGlow.Location = New System.Drawing.Point(15, 132)
        Me.cbxNoItemGlow.Name = "cbxNoItemGlow"
        Me.cbxNoItemGlow.TabIndex = 31
        Me.cbxNoItemGlow.Text = "No item HUD glow"
        Me.cbxNoItemGlow.UseVisualStyleBackColor = True
        '
        'cbxNoNothing
        '
        Me.cbxNoNothing.AutoSize = True
        Me.cbxNoNothing.Checked = My.MySettings.Default.NoNothingText
        Me.cbxNoNothing.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "NoNothingText", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cbxNoNothing.Location = New System.Drawing.Point(15, 156)
        Me.cbxNoNothing.Name = "cbxNoNothing"
        Me.cbxNoNothing.TabIndex = 32
        Me.cbxNoNothing.Text = "No ""Nothing"" text"
        Me.cbxNoNothing.UseVisualStyleBackColor = True
        '
        'cbxNoItemNames
        '
        Me.cbxNoItemNames.AutoSize = True
        Me.cbxNoItemNames.Checked = My.MySettings.Default.NoItemNames
        Me.cbxNoItemNames.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "NoItemNames", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cbxNoItemNames.Location = New System.Drawing.Point(15, 180)
        Me.cbxNoItemNames.Name = "cbxNoItemNames"
        Me.cbxNoItemNames.TabIndex = 33
        Me.cbxNoItemNames.Text = "No item names in HUD"
        Me.cbxNoItemNames.UseVisualStyleBackColor = True
        '
        'cbxNo3rdDeath
        '
        Me.cbxNo3rdDeath.AutoSize = True
        Me.cbxNo3rdDeath.Checked = My.MySettings.Default.No3rdDeathCam
        Me.cbxNo3rdDeath.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "No3rdDeathCam", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cbxNo3rdDeath.Location = New System.Drawing.Point(15, 204)
        Me.cbxNo3rdDeath.Name = "cbxNo3rdDeath"
        Me.cbxNo3rdDeath.TabIndex = 34
        Me.cbxNo3rdDeath.Text = "No third-person death camera"
        Me.cbxNo3rdDeath.UseVisualStyleBackColor = True
        '
        'cbxNoLootMessage
        '
        Me.cbxNoLootMessage.AutoSize = True
        Me.cbxNoLootMessage.Checked = My.MySettings.Default.NoLootMessage
        Me.cbxNoLootMessage.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "NoLootMessage", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cbxNoLootMessage.Location = New System.Drawing.Point(15, 228)
        Me.cbxNoLootMessage.Name = "cbxNoLootMessage"
        Me.cbxNoLootMessage.TabIndex = 35
        Me.cbxNoLootMessage.Text = "No loot pickup message"
        Me.cbxNoLootMessage.UseVisualStyleBackColor = True
        '
        'cbxNoBackBtn
        '
        Me.cbxNoBackBtn.AutoSize = True
        Me.cbxNoBackBtn.Checked = My.MySettings.Default.NoBackButton
        Me.cbxNoBackBtn.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "NoBackButton", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cbxNoBackBtn.Location = New System.Drawing.Point(15, 252)
        Me.cbxNoBackBtn.Name = "cbxNoBackBtn"
        Me.cbxNoBackBtn.TabIndex = 36
        Me.cbxNoBackBtn.Text = "No back button in books"
        Me.cbxNoBackBtn.UseVisualStyleBackColor = True
        '
        'lblMouseLag
        '
        Me.lblMouseLag.AutoSize = True
        Me.lblMouseLag.Location = New System.Drawing.Point(300, 12)
        Me.lblMouseLag.Name = "lblMouseLag"
        Me.lblMouseLag.TabIndex = 37
        Me.lblMouseLag.Text = "Mouse lag"
        '
        'tbarMouseLag
        '
        Me.tbarMouseLag.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "MouseLagValue", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbarMouseLag.LargeChange = 10
        Me.tbarMouseLag.Location = New System.Drawing.Point(300, 28)
        Me.tbarMouseLag.Maximum = 300
        Me.tbarMouseLag.Name = "tbarMouseLag"
        Me.tbarMouseLag.Size = New System.Drawing.Size(200, 45)
        Me.tbarMouseLag.TabIndex = 38
        Me.tbarMouseLag.TickFrequency = 25
        Me.tbarMouseLag.Value = CInt(My.MySettings.Default.MouseLagValue)
        '
        'txtbxMouseSpeed
        '
        Me.txtbxMouseSpeed.Location = New System.Drawing.Point(506, 30)
        Me.txtbxMouseSpeed.Name = "txtbxMouseSpeed"
        Me.txtbxMouseSpeed.ReadOnly = True
        Me.txtbxMouseSpeed.Size = New System.Drawing.Size(50, 20)
        Me.txtbxMouseSpeed.TabIndex = 39
        '
        'lblMouseSense
        '
        Me.lblMouseSense.AutoSize = True
        Me.lblMouseSense.Location = New System.Drawing.Point(300, 82)
        Me.lblMouseSense.Name = "lblMouseSense"
        Me.lblMouseSense.TabIndex = 40
        Me.lblMouseSense.Text = "Mouse sensitivity"
        '
        'tbarMouseSense
        '
        Me.tbarMouseSense.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "MouseSensitivityValue", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbarMouseSense.LargeChange = 10
        Me.tbarMouseSense.Location = New System.Drawing.Point(300, 98)
        Me.tbarMouseSense.Maximum = 300
        Me.tbarMouseSense.Name = "tbarMouseSense"
        Me.tbarMouseSense.Size = New System.Drawing.Size(200, 45)
        Me.tbarMouseSense.TabIndex = 41
        Me.tbarMouseSense.TickFrequency = 25
        Me.tbarMouseSense.Value = CInt(My.MySettings.Default.MouseSensitivityValue)
        '
        'txtbxMouseSense
        '
        Me.txtbxMouseSense.Location = New System.Drawing.Point(506, 100)
        Me.txtbxMouseSense.Name = "txtbxMouseSense"
        Me.txtbxMouseSense.ReadOnly = True
        Me.txtbxMouseSense.Size = New System.Drawing.Size(50, 20)
        Me.txtbxMouseSense.TabIndex = 42
        '
        'lblLeanSpeed
        '
        Me.lblLeanSpeed.AutoSize = True
        Me.lblLeanSpeed.Location = New System.Drawing.Point(300, 152)
        Me.lblLeanSpeed.Name = "lblLeanSpeed"
        Me.lblLeanSpeed.TabIndex = 43
        Me.lblLeanSpeed.Text = "Leaning speed"
        '
        'tbarLeanSpeed
        '
        Me.tbarLeanSpeed.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "LeaningSpeed", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbarLeanSpeed.LargeChange = 10
        Me.tbarLeanSpeed.Location = New System.Drawing.Point(300, 168)
        Me.tbarLeanSpeed.Maximum = 300
        Me.tbarLeanSpeed.Name = "tbarLeanSpeed"
        Me.tbarLeanSpeed.Size = New System.Drawing.Size(200, 45)
        Me.tbarLeanSpeed.TabIndex = 44
        Me.tbarLeanSpeed.TickFrequency = 25
        Me.tbarLeanSpeed.Value = CInt(My.MySettings.Default.LeaningSpeed)
        '
        'txtbxLeanSpeed
        '
        Me.txtbxLeanSpeed.Location = New System.Drawing.Point(506, 170)
        Me.txtbxLeanSpeed.Name = "txtbxLeanSpeed"
        Me.txtbxLeanSpeed.ReadOnly = True
        Me.txtbxLeanSpeed.Size = New System.Drawing.Size(50, 20)
        Me.txtbxLeanSpeed.TabIndex = 45
        '
        'lblGemScale
        '
        Me.lblGemScale.AutoSize = True
        Me.lblGemScale.Location = New System.Drawing.Point(15, 12)
        Me.lblGemScale.Name = "lblGemScale"
        Me.lblGemScale.TabIndex = 46
        Me.lblGemScale.Text = "Light gem scale"
        '
        'tbarGemScale
        '
        Me.tbarGemScale.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "LightGemScale", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbarGemScale.LargeChange = 10
        Me.tbarGemScale.Location = New System.Drawing.Point(15, 28)
        Me.tbarGemScale.Maximum = 300
        Me.tbarGemScale.Name = "tbarGemScale"
        Me.tbarGemScale.Size = New System.Drawing.Size(200, 45)
        Me.tbarGemScale.TabIndex = 47
        Me.tbarGemScale.TickFrequency = 25
        Me.tbarGemScale.Value = CInt(My.MySettings.Default.LightGemScale)
        '
        'txtbxGemScale
        '
        Me.txtbxGemScale.Location = New System.Drawing.Point(221, 30)
        Me.txtbxGemScale.Name = "txtbxGemScale"
        Me.txtbxGemScale.ReadOnly = True
        Me.txtbxGemScale.Size = New System.Drawing.Size(50, 20)
        Me.txtbxGemScale.TabIndex = 48
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(15, 82)
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 49
        Me.Label20.Text = "Compass scale"
        '
        'tbarCompassScale
        '
        Me.tbarCompassScale.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "CompassScale", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbarCompassScale.LargeChange = 10
        Me.tbarCompassScale.Location = New System.Drawing.Point(15, 98)
        Me.tbarCompassScale.Maximum = 300
        Me.tbarCompassScale.Name = "tbarCompassScale"
        Me.tbarCompassScale.Size = New System.Drawing.Size(200, 45)
        Me.tbarCompassScale.TabIndex = 50
        Me.tbarCompassScale.TickFrequency = 25
        Me.tbarCompassScale.Value = CInt(My.MySettings.Default.CompassScale)
        '
        'txtbxCompassScale
        '
        Me.txtbxCompassScale.Location = New System.Drawing.Point(221, 100)
        Me.txtbxCompassScale.Name = "txtbxCompassScale"
        Me.txtbxCompassScale.ReadOnly = True
        Me.txtbxCompassScale.Size = New System.Drawing.Size(50, 20)
        Me.txtbxCompassScale.TabIndex = 51
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(15, 152)
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 52
        Me.Label21.Text = "Health meter scale"
        '
        'tbarHealthScale
        '
        Me.tbarHealthScale.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "HealthMeterScale", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbarHealthScale.LargeChange = 10
        Me.tbarHealthScale.Location = New System.Drawing.Point(15, 168)
        Me.tbarHealthScale.Maximum = 300
        Me.tbarHealthScale.Name = "tbarHealthScale"
        Me.tbarHealthScale.Size = New System.Drawing.Size(200, 45)
        Me.tbarHealthScale.TabIndex = 53
        Me.tbarHealthScale.TickFrequency = 25
        Me.tbarHealthScale.Value = CInt(My.MySettings.Default.HealthMeterScale)
        '
        'txtbxHealthScale
        '
        Me.txtbxHealthScale.Location = New System.Drawing.Point(221, 170)
        Me.txtbxHealthScale.Name = "txtbxHealthScale"
        Me.txtbxHealthScale.ReadOnly = True
        Me.txtbxHealthScale.Size = New System.Drawing.Size(50, 20)
        Me.txtbxHealthScale.TabIndex = 54
        '
        'lblItemDisplay
        '
        Me.lblItemDisplay.AutoSize = True
        Me.lblItemDisplay.Location = New System.Drawing.Point(300, 12)
        Me.lblItemDisplay.Name = "lblItemDisplay"
        Me.lblItemDisplay.TabIndex = 55
        Me.lblItemDisplay.Text = "Item display scale"
        '
        'tbarItemDisplay
        '
        Me.tbarItemDisplay.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "ItemDisplayScale", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbarItemDisplay.LargeChange = 10
        Me.tbarItemDisplay.Location = New System.Drawing.Point(300, 28)
        Me.tbarItemDisplay.Maximum = 300
        Me.tbarItemDisplay.Name = "tbarItemDisplay"
        Me.tbarItemDisplay.Size = New System.Drawing.Size(200, 45)
        Me.tbarItemDisplay.TabIndex = 56
        Me.tbarItemDisplay.TickFrequency = 25
        Me.tbarItemDisplay.Value = CInt(My.MySettings.Default.ItemDisplayScale)
        '
        'txtbxItemScale
        '
        Me.txtbxItemScale.Location = New System.Drawing.Point(506, 30)
        Me.txtbxItemScale.Name = "txtbxItemScale"
        Me.txtbxItemScale.ReadOnly = True
        Me.txtbxItemScale.Size = New System.Drawing.Size(50, 20)
        Me.txtbxItemScale.TabIndex = 57
        '
        'lblBJAnim
        '
        Me.lblBJAnim.AutoSize = True
        Me.lblBJAnim.Location = New System.Drawing.Point(300, 82)
        Me.lblBJAnim.Name = "lblBJAnim"
        Me.lblBJAnim.TabIndex = 58
        Me.lblBJAnim.Text = "Blackjack animation speed"
        '
        'tbarBJAnim
        '
        Me.tbarBJAnim.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "BJAnimSpeed", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbarBJAnim.LargeChange = 10
        Me.tbarBJAnim.Location = New System.Drawing.Point(300, 98)
        Me.tbarBJAnim.Maximum = 300
        Me.tbarBJAnim.Name = "tbarBJAnim"
        Me.tbarBJAnim.Size = New System.Drawing.Size(200, 45)
        Me.tbarBJAnim.TabIndex = 59
        Me.tbarBJAnim.TickFrequency = 25
        Me.tbarBJAnim.Value = CInt(My.MySettings.Default.BJAnimSpeed)
        '
        'txtbxBJAnimSpeed
        '
        Me.txtbxBJAnimSpeed.Location = New System.Drawing.Point(506, 100)
        Me.txtbxBJAnimSpeed.Name = "txtbxBJAnimSpeed"
        Me.txtbxBJAnimSpeed.ReadOnly = True
        Me.txtbxBJAnimSpeed.Size = New System.Drawing.Size(50, 20)
        Me.txtbxBJAnimSpeed.TabIndex = 60
        '
        'cbxAlwaysShowHealth
        '
        Me.cbxAlwaysShowHealth.AutoSize = True
        Me.cbxAlwaysShowHealth.Checked = My.MySettings.Default.AlwaysShowHealth
        Me.cbxAlwaysShowHealth.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AlwaysShowHealth", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cbxAlwaysShowHealth.Location = New System.Drawing.Point(300, 160)
        Me.cbxAlwaysShowHealth.Name = "cbxAlwaysShowHealth"
        Me.cbxAlwaysShowHealth.TabIndex = 61
        Me.cbxAlwaysShowHealth.Text = "Always show health bar"
        Me.cbxAlwaysShowHealth.UseVisualStyleBackColor = True
        '
        'cbxNoGamePauseWhileReading
        '
        Me.cbxNoGamePauseWhileReading.AutoSize = True
        Me.cbxNoGamePauseWhileReading.Checked = My.MySettings.Default.NoGamePauseWhileReading
        Me.cbxNoGamePauseWhileReading.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "NoGamePauseWhileReading", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.cbxNoGamePauseWhileReading.Location = New System.Drawing.Point(300, 184)
        Me.cbxNoGamePauseWhileReading.Name = "cbxNoGamePauseWhileReading"
        Me.cbxNoGamePauseWhileReading.TabIndex = 62
        Me.cbxNoGamePauseWhileReading.Text = "No game pause while reading"
        Me.cbxNoGamePauseWhileReading.UseVisualStyleBackColor = True
        '
        'CheckBox25
        '
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Checked = My.MySettings.Default.NoLockPickWindow
        Me.CheckBox25.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "NoLockPickWindow", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox25.Location = New System.Drawing.Point(300, 208)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.TabIndex = 63
        Me.CheckBox25.Text = "No lock pick window"
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'lblVisAcu
        '
        Me.lblVisAcu.AutoSize = True
        Me.lblVisAcu.Location = New System.Drawing.Point(15, 8)
        Me.lblVisAcu.Name = "lblVisAcu"
        Me.lblVisAcu.TabIndex = 64
        Me.lblVisAcu.Text = "AI visual acuity (%)"
        '
        'tbarVisAcuEasy
        '
        Me.tbarVisAcuEasy.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "VisAcuValueEasy", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbarVisAcuEasy.LargeChange = 10
        Me.tbarVisAcuEasy.Location = New System.Drawing.Point(15, 24)
        Me.tbarVisAcuEasy.Maximum = 300
        Me.tbarVisAcuEasy.Name = "tbarVisAcuEasy"
        Me.tbarVisAcuEasy.Size = New System.Drawing.Size(200, 45)
        Me.tbarVisAcuEasy.TabIndex = 65
        Me.tbarVisAcuEasy.TickFrequency = 25
        Me.tbarVisAcuEasy.Value = CInt(My.MySettings.Default.VisAcuValueEasy)
        '
        'txtbxVisEasy
        '
        Me.txtbxVisEasy.Location = New System.Drawing.Point(221, 26)
        Me.txtbxVisEasy.Name = "txtbxVisEasy"
        Me.txtbxVisEasy.ReadOnly = True
        Me.txtbxVisEasy.Size = New System.Drawing.Size(50, 20)
        Me.txtbxVisEasy.TabIndex = 66
        '
        'lblAudAcu
        '
        Me.lblAudAcu.AutoSize = True
        Me.lblAudAcu.Location = New System.Drawing.Point(15, 76)
        Me.lblAudAcu.Name = "lblAudAcu"
        Me.lblAudAcu.TabIndex = 67
        Me.lblAudAcu.Text = "AI audio acuity (%)"
        '
        'tbarAudAcuEasy
        '
        Me.tbarAudAcuEasy.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AudAcuValueEasy", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbarAudAcuEasy.LargeChange = 10
        Me.tbarAudAcuEasy.Location = New System.Drawing.Point(15, 92)
        Me.tbarAudAcuEasy.Maximum = 300
        Me.tbarAudAcuEasy.Name = "tbarAudAcuEasy"
        Me.tbarAudAcuEasy.Size = New System.Drawing.Size(200, 45)
        Me.tbarAudAcuEasy.TabIndex = 68
        Me.tbarAudAcuEasy.TickFrequency = 25
        Me.tbarAudAcuEasy.Value = CInt(My.MySettings.Default.AudAcuValueEasy)
        '
        'txtbxAudEasy
        '
        Me.txtbxAudEasy.Location = New System.Drawing.Point(221, 94)
        Me.txtbxAudEasy.Name = "txtbxAudEasy"
        Me.txtbxAudEasy.ReadOnly = True
        Me.txtbxAudEasy.Size = New System.Drawing.Size(50, 20)
        Me.txtbxAudEasy.TabIndex = 69
        '
        'lblTactAcu
        '
        Me.lblTactAcu.AutoSize = True
        Me.lblTactAcu.Location = New System.Drawing.Point(15, 144)
        Me.lblTactAcu.Name = "lblTactAcu"
        Me.lblTactAcu.TabIndex = 70
        Me.lblTactAcu.Text = "AI tactile acuity (%)"
        '
        'tbarTactAcuEasy
        '
        Me.tbarTactAcuEasy.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "TactAcuValueEasy", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbarTactAcuEasy.LargeChange = 10
        Me.tbarTactAcuEasy.Location = New System.Drawing.Point(15, 160)
        Me.tbarTactAcuEasy.Maximum = 300
        Me.tbarTactAcuEasy.Name = "tbarTactAcuEasy"
        Me.tbarTactAcuEasy.Size = New System.Drawing.Size(200, 45)
        Me.tbarTactAcuEasy.TabIndex = 71
        Me.tbarTactAcuEasy.TickFrequency = 25
        Me.tbarTactAcuEasy.Value = CInt(My.MySettings.Default.TactAcuValueEasy)
        '
        'txtbxTactEasy
        '
        Me.txtbxTactEasy.Location = New System.Drawing.Point(221, 162)
        Me.txtbxTactEasy.Name = "txtbxTactEasy"
        Me.txtbxTactEasy.ReadOnly = True
        Me.txtbxTactEasy.Size = New System.Drawing.Size(50, 20)
        Me.txtbxTactEasy.TabIndex = 72
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(300, 8)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 73
        Me.Label17.Text = "AI hitpoints (%)"
        '
        'tbarHitPointsEasy
        '
        Me.tbarHitPointsEasy.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "HitpointsMultValueEasy", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbarHitPointsEasy.LargeChange = 10
        Me.tbarHitPointsEasy.Location = New System.Drawing.Point(300, 24)
        Me.tbarHitPointsEasy.Maximum = 300
        Me.tbarHitPointsEasy.Name = "tbarHitPointsEasy"
        Me.tbarHitPointsEasy.Size = New System.Drawing.Size(200, 45)
        Me.tbarHitPointsEasy.TabIndex = 74
        Me.tbarHitPointsEasy.TickFrequency = 25
        Me.tbarHitPointsEasy.Value = CInt(My.MySettings.Default.HitpointsMultValueEasy)
        '
        'txtbxHitEasy
        '
        Me.txtbxHitEasy.Location = New System.Drawing.Point(506, 26)
        Me.txtbxHitEasy.Name = "txtbxHitEasy"
        Me.txtbxHitEasy.ReadOnly = True
        Me.txtbxHitEasy.Size = New System.Drawing.Size(50, 20)
        Me.txtbxHitEasy.TabIndex = 75
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(300, 76)
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 76
        Me.Label18.Text = "AI combat speed (%)"
        '
        'tbarComSpeedEasy
        '
        Me.tbarComSpeedEasy.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "CombatSpeedMultValueEasy", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbarComSpeedEasy.LargeChange = 10
        Me.tbarComSpeedEasy.Location = New System.Drawing.Point(300, 92)
        Me.tbarComSpeedEasy.Maximum = 300
        Me.tbarComSpeedEasy.Name = "tbarComSpeedEasy"
        Me.tbarComSpeedEasy.Size = New System.Drawing.Size(200, 45)
        Me.tbarComSpeedEasy.TabIndex = 77
        Me.tbarComSpeedEasy.TickFrequency = 25
        Me.tbarComSpeedEasy.Value = CInt(My.MySettings.Default.CombatSpeedMultValueEasy)
        '
        'txtbxComEasy
        '
        Me.txtbxComEasy.Location = New System.Drawing.Point(506, 94)
        Me.txtbxComEasy.Name = "txtbxComEasy"
        Me.txtbxComEasy.ReadOnly = True
        Me.txtbxComEasy.Size = New System.Drawing.Size(50, 20)
        Me.txtbxComEasy.TabIndex = 78
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(300, 144)
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 79
        Me.Label19.Text = "AI damage to player (%)"
        '
        'tbarAI2PlayerEasy
        '
        Me.tbarAI2PlayerEasy.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AIPlayerDamageMultEasy", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbarAI2PlayerEasy.LargeChange = 10
        Me.tbarAI2PlayerEasy.Location = New System.Drawing.Point(300, 160)
        Me.tbarAI2PlayerEasy.Maximum = 300
        Me.tbarAI2PlayerEasy.Name = "tbarAI2PlayerEasy"
        Me.tbarAI2PlayerEasy.Size = New System.Drawing.Size(200, 45)
        Me.tbarAI2PlayerEasy.TabIndex = 80
        Me.tbarAI2PlayerEasy.TickFrequency = 25
        Me.tbarAI2PlayerEasy.Value = CInt(My.MySettings.Default.AIPlayerDamageMultEasy)
        '
        'txtbxAIEasy
        '
        Me.txtbxAIEasy.Location = New System.Drawing.Point(506, 162)
        Me.txtbxAIEasy.Name = "txtbxAIEasy"
        Me.txtbxAIEasy.ReadOnly = True
        Me.txtbxAIEasy.Size = New System.Drawing.Size(50, 20)
        Me.txtbxAIEasy.TabIndex = 81
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(15, 8)
        Me.Label28.Name = "Label28"
        Me.Label28.TabIndex = 82
        Me.Label28.Text = "AI visual acuity (%)"
        '
        'tbarVisAcuNormal
        '
        Me.tbarVisAcuNormal.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "VisAcuValueNormal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbarVisAcuNormal.LargeChange = 10
        Me.tbarVisAcuNormal.Location = New System.Drawing.Point(15, 24)
        Me.tbarVisAcuNormal.Maximum = 300
        Me.tbarVisAcuNormal.Name = "tbarVisAcuNormal"
        Me.tbarVisAcuNormal.Size = New System.Drawing.Size(200, 45)
        Me.tbarVisAcuNormal.TabIndex = 83
        Me.tbarVisAcuNormal.TickFrequency = 25
        Me.tbarVisAcuNormal.Value = CInt(My.MySettings.Default.VisAcuValueNormal)
        '
        'txtbxVisNorm
        '
        Me.txtbxVisNorm.Location = New System.Drawing.Point(221, 26)
        Me.txtbxVisNorm.Name = "txtbxVisNorm"
        Me.txtbxVisNorm.ReadOnly = True
        Me.txtbxVisNorm.Size = New System.Drawing.Size(50, 20)
        Me.txtbxVisNorm.TabIndex = 84
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(15, 76)
        Me.Label29.Name = "Label29"
        Me.Label29.TabIndex = 85
        Me.Label29.Text = "AI audio acuity (%)"
        '
        'tbarAudAcuNormal
        '
        Me.tbarAudAcuNormal.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AudAcuValueNormal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbarAudAcuNormal.LargeChange = 10
        Me.tbarAudAcuNormal.Location = New System.Drawing.Point(15, 92)
        Me.tbarAudAcuNormal.Maximum = 300
        Me.tbarAudAcuNormal.Name = "tbarAudAcuNormal"
        Me.tbarAudAcuNormal.Size = New System.Drawing.Size(200, 45)
        Me.tbarAudAcuNormal.TabIndex = 86
        Me.tbarAudAcuNormal.TickFrequency = 25
        Me.tbarAudAcuNormal.Value = CInt(My.MySettings.Default.AudAcuValueNormal)
        '
        'txtbxAudNorm
        '
        Me.txtbxAudNorm.Location = New System.Drawing.Point(221, 94)
        Me.txtbxAudNorm.Name = "txtbxAudNorm"
        Me.txtbxAudNorm.ReadOnly = True
        Me.txtbxAudNorm.Size = New System.Drawing.Size(50, 20)
        Me.txtbxAudNorm.TabIndex = 87
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(15, 144)
        Me.Label30.Name = "Label30"
        Me.Label30.TabIndex = 88
        Me.Label30.Text = "AI tactile acuity (%)"
        '
        'tbarTactAcuNormal
        '
        Me.tbarTactAcuNormal.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "TactAcuValueNormal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbarTactAcuNormal.LargeChange = 10
        Me.tbarTactAcuNormal.Location = New System.Drawing.Point(15, 160)
        Me.tbarTactAcuNormal.Maximum = 300
        Me.tbarTactAcuNormal.Name = "tbarTactAcuNormal"
        Me.tbarTactAcuNormal.Size = New System.Drawing.Size(200, 45)
        Me.tbarTactAcuNormal.TabIndex = 89
        Me.tbarTactAcuNormal.TickFrequency = 25
        Me.tbarTactAcuNormal.Value = CInt(My.MySettings.Default.TactAcuValueNormal)
        '
        'txtbxTactNorm
        '
        Me.txtbxTactNorm.Location = New System.Drawing.Point(221, 162)
        Me.txtbxTactNorm.Name = "txtbxTactNorm"
        Me.txtbxTactNorm.ReadOnly = True
        Me.txtbxTactNorm.Size = New System.Drawing.Size(50, 20)
        Me.txtbxTactNorm.TabIndex = 90
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(300, 8)
        Me.Label34.Name = "Label34"
        Me.Label34.TabIndex = 91
        Me.Label34.Text = "AI hitpoints (%)"
        '
        'tbarHitPointsNormal
        '
        Me.tbarHitPointsNormal.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "HitpointsMultValueNormal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbarHitPointsNormal.LargeChange = 10
        Me.tbarHitPointsNormal.Location = New System.Drawing.Point(300, 24)
        Me.tbarHitPointsNormal.Maximum = 300
        Me.tbarHitPointsNormal.Name = "tbarHitPointsNormal"
        Me.tbarHitPointsNormal.Size = New System.Drawing.Size(200, 45)
        Me.tbarHitPointsNormal.TabIndex = 92
        Me.tbarHitPointsNormal.TickFrequency = 25
        Me.tbarHitPointsNormal.Value = CInt(My.MySettings.Default.HitpointsMultValueNormal)
        '
        'txtbxHitNorm
        '
        Me.txtbxHitNorm.Location = New System.Drawing.Point(506, 26)
        Me.txtbxHitNorm.Name = "txtbxHitNorm"
        Me.txtbxHitNorm.ReadOnly = True
        Me.txtbxHitNorm.Size = New System.Drawing.Size(50, 20)
        Me.txtbxHitNorm.TabIndex = 93
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(300, 76)
        Me.Label35.Name = "Label35"
        Me.Label35.TabIndex = 94
        Me.Label35.Text = "AI combat speed (%)"
        '
        'tbarComSpeedNormal
        '
        Me.tbarComSpeedNormal.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "CombatSpeedMultValueNormal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbarComSpeedNormal.LargeChange = 10
        Me.tbarComSpeedNormal.Location = New System.Drawing.Point(300, 92)
        Me.tbarComSpeedNormal.Maximum = 300
        Me.tbarComSpeedNormal.Name = "tbarComSpeedNormal"
        Me.tbarComSpeedNormal.Size = New System.Drawing.Size(200, 45)
        Me.tbarComSpeedNormal.TabIndex = 95
        Me.tbarComSpeedNormal.TickFrequency = 25
        Me.tbarComSpeedNormal.Value = CInt(My.MySettings.Default.CombatSpeedMultValueNormal)
        '
        'txtbxComNorm
        '
        Me.txtbxComNorm.Location = New System.Drawing.Point(506, 94)
        Me.txtbxComNorm.Name = "txtbxComNorm"
        Me.txtbxComNorm.ReadOnly = True
        Me.txtbxComNorm.Size = New System.Drawing.Size(50, 20)
        Me.txtbxComNorm.TabIndex = 96
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(300, 144)
        Me.Label36.Name = "Label36"
        Me.Label36.TabIndex = 97
        Me.Label36.Text = "AI damage to player (%)"
        '
        'tbarAI2PlayerNormal
        '
        Me.tbarAI2PlayerNormal.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AIPlayerDamageMultNormal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbarAI2PlayerNormal.LargeChange = 10
        Me.tbarAI2PlayerNormal.Location = New System.Drawing.Point(300, 160)
        Me.tbarAI2PlayerNormal.Maximum = 300
        Me.tbarAI2PlayerNormal.Name = "tbarAI2PlayerNormal"
        Me.tbarAI2PlayerNormal.Size = New System.Drawing.Size(200, 45)
        Me.tbarAI2PlayerNormal.TabIndex = 98
        Me.tbarAI2PlayerNormal.TickFrequency = 25
        Me.tbarAI2PlayerNormal.Value = CInt(My.MySettings.Default.AIPlayerDamageMultNormal)
        '
        'txtbxAINorm
        '
        Me.txtbxAINorm.Location = New System.Drawing.Point(506, 162)
        Me.txtbxAINorm.Name = "txtbxAINorm"
        Me.txtbxAINorm.ReadOnly = True
        Me.txtbxAINorm.Size = New System.Drawing.Size(50, 20)
        Me.txtbxAINorm.TabIndex = 99
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(15, 8)
        Me.Label44.Name = "Label44"
        Me.Label44.TabIndex = 100
        Me.Label44.Text = "AI visual acuity (%)"
        '
        'tbarVisAcuHard
        '
        Me.tbarVisAcuHard.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "VisAcuValueHard", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbarVisAcuHard.LargeChange = 10
        Me.tbarVisAcuHard.Location = New System.Drawing.Point(15, 24)
        Me.tbarVisAcuHard.Maximum = 300
        Me.tbarVisAcuHard.Name = "tbarVisAcuHard"
        Me.tbarVisAcuHard.Size = New System.Drawing.Size(200, 45)
        Me.tbarVisAcuHard.TabIndex = 101
        Me.tbarVisAcuHard.TickFrequency = 25
        Me.tbarVisAcuHard.Value = CInt(My.MySettings.Default.VisAcuValueHard)
        '
        'txtbxVisHard
        '
        Me.txtbxVisHard.Location = New System.Drawing.Point(221, 26)
        Me.txtbxVisHard.Name = "txtbxVisHard"
        Me.txtbxVisHard.ReadOnly = True
        Me.txtbxVisHard.Size = New System.Drawing.Size(50, 20)
        Me.txtbxVisHard.TabIndex = 102
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(15, 76)
        Me.Label45.Name = "Label45"
        Me.Label45.TabIndex = 103
        Me.Label45.Text = "AI audio acuity (%)"
        '
        'tbarAudAcuHard
        '
        Me.tbarAudAcuHard.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AudAcuValueHard", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbarAudAcuHard.LargeChange = 10
        Me.tbarAudAcuHard.Location = New System.Drawing.Point(15, 92)
        Me.tbarAudAcuHard.Maximum = 300
        Me.tbarAudAcuHard.Name = "tbarAudAcuHard"
        Me.tbarAudAcuHard.Size = New System.Drawing.Size(200, 45)
        Me.tbarAudAcuHard.TabIndex = 104
        Me.tbarAudAcuHard.TickFrequency = 25
        Me.tbarAudAcuHard.Value = CInt(My.MySettings.Default.AudAcuValueHard)
        '
        'txtbxAudHard
        '
        Me.txtbxAudHard.Location = New System.Drawing.Point(221, 94)
        Me.txtbxAudHard.Name = "txtbxAudHard"
        Me.txtbxAudHard.ReadOnly = True
        Me.txtbxAudHard.Size = New System.Drawing.Size(50, 20)
        Me.txtbxAudHard.TabIndex = 105
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(15, 144)
        Me.Label46.Name = "Label46"
        Me.Label46.TabIndex = 106
        Me.Label46.Text = "AI tactile acuity (%)"
        '
        'tbarTactAcuHard
        '
        Me.tbarTactAcuHard.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "TactAcuValueHard", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbarTactAcuHard.LargeChange = 10
        Me.tbarTactAcuHard.Location = New System.Drawing.Point(15, 160)
        Me.tbarTactAcuHard.Maximum = 300
        Me.tbarTactAcuHard.Name = "tbarTactAcuHard"
        Me.tbarTactAcuHard.Size = New System.Drawing.Size(200, 45)
        Me.tbarTactAcuHard.TabIndex = 107
        Me.tbarTactAcuHard.TickFrequency = 25
        Me.tbarTactAcuHard.Value = CInt(My.MySettings.Default.TactAcuValueHard)
        '
        'txtbxTactHard
        '
        Me.txtbxTactHard.Location = New System.Drawing.Point(221, 162)
        Me.txtbxTactHard.Name = "txtbxTactHard"
        Me.txtbxTactHard.ReadOnly = True
        Me.txtbxTactHard.Size = New System.Drawing.Size(50, 20)
        Me.txtbxTactHard.TabIndex = 108
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(300, 8)
        Me.Label47.Name = "Label47"
        Me.Label47.TabIndex = 109
        Me.Label47.Text = "AI hitpoints (%)"
        '
        'tbarHitPointsHard
        '
        Me.tbarHitPointsHard.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "HitpointsMultValueHard", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbarHitPointsHard.LargeChange = 10
        Me.tbarHitPointsHard.Location = New System.Drawing.Point(300, 24)
        Me.tbarHitPointsHard.Maximum = 300
        Me.tbarHitPointsHard.Name = "tbarHitPointsHard"
        Me.tbarHitPointsHard.Size = New System.Drawing.Size(200, 45)
        Me.tbarHitPointsHard.TabIndex = 110
        Me.tbarHitPointsHard.TickFrequency = 25
        Me.tbarHitPointsHard.Value = CInt(My.MySettings.Default.HitpointsMultValueHard)
        '
        'txtbxHitHard
        '
        Me.txtbxHitHard.Location = New System.Drawing.Point(506, 26)
        Me.txtbxHitHard.Name = "txtbxHitHard"
        Me.txtbxHitHard.ReadOnly = True
        Me.txtbxHitHard.Size = New System.Drawing.Size(50, 20)
        Me.txtbxHitHard.TabIndex = 111
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(300, 76)
        Me.Label48.Name = "Label48"
        Me.Label48.TabIndex = 112
        Me.Label48.Text = "AI combat speed (%)"
        '
        'tbarComSpeedHard
        '
        Me.tbarComSpeedHard.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "CombatSpeedMultValueHard", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbarComSpeedHard.LargeChange = 10
        Me.tbarComSpeedHard.Location = New System.Drawing.Point(300, 92)
        Me.tbarComSpeedHard.Maximum = 300
        Me.tbarComSpeedHard.Name = "tbarComSpeedHard"
        Me.tbarComSpeedHard.Size = New System.Drawing.Size(200, 45)
        Me.tbarComSpeedHard.TabIndex = 113
        Me.tbarComSpeedHard.TickFrequency = 25
        Me.tbarComSpeedHard.Value = CInt(My.MySettings.Default.CombatSpeedMultValueHard)
        '
        'txtbxComHard
        '
        Me.txtbxComHard.Location = New System.Drawing.Point(506, 94)
        Me.txtbxComHard.Name = "txtbxComHard"
        Me.txtbxComHard.ReadOnly = True
        Me.txtbxComHard.Size = New System.Drawing.Size(50, 20)
        Me.txtbxComHard.TabIndex = 114
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(300, 144)
        Me.Label49.Name = "Label49"
        Me.Label49.TabIndex = 115
        Me.Label49.Text = "AI damage to player (%)"
        '
        'tbarAI2PlayerHard
        '
        Me.tbarAI2PlayerHard.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AIPlayerDamageMultHard", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbarAI2PlayerHard.LargeChange = 10
        Me.tbarAI2PlayerHard.Location = New System.Drawing.Point(300, 160)
        Me.tbarAI2PlayerHard.Maximum = 300
        Me.tbarAI2PlayerHard.Name = "tbarAI2PlayerHard"
        Me.tbarAI2PlayerHard.Size = New System.Drawing.Size(200, 45)
        Me.tbarAI2PlayerHard.TabIndex = 116
        Me.tbarAI2PlayerHard.TickFrequency = 25
        Me.tbarAI2PlayerHard.Value = CInt(My.MySettings.Default.AIPlayerDamageMultHard)
        '
        'txtbxAIHard
        '
        Me.txtbxAIHard.Location = New System.Drawing.Point(506, 162)
        Me.txtbxAIHard.Name = "txtbxAIHard"
        Me.txtbxAIHard.ReadOnly = True
        Me.txtbxAIHard.Size = New System.Drawing.Size(50, 20)
        Me.txtbxAIHard.TabIndex = 117
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(15, 8)
        Me.Label50.Name = "Label50"
        Me.Label50.TabIndex = 118
        Me.Label50.Text = "AI visual acuity (%)"
        '
        'tbarVisAcuExpert
        '
        Me.tbarVisAcuExpert.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "VisAcuHardExpert", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbarVisAcuExpert.LargeChange = 10
        Me.tbarVisAcuExpert.Location = New System.Drawing.Point(15, 24)
        Me.tbarVisAcuExpert.Maximum = 300
        Me.tbarVisAcuExpert.Name = "tbarVisAcuExpert"
        Me.tbarVisAcuExpert.Size = New System.Drawing.Size(200, 45)
        Me.tbarVisAcuExpert.TabIndex = 119
        Me.tbarVisAcuExpert.TickFrequency = 25
        Me.tbarVisAcuExpert.Value = CInt(My.MySettings.Default.VisAcuHardExpert)
        '
        'txtbxVisExp
        '
        Me.txtbxVisExp.Location = New System.Drawing.Point(221, 26)
        Me.txtbxVisExp.Name = "txtbxVisExp"
        Me.txtbxVisExp.ReadOnly = True
        Me.txtbxVisExp.Size = New System.Drawing.Size(50, 20)
        Me.txtbxVisExp.TabIndex = 120
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(15, 76)
        Me.Label51.Name = "Label51"
        Me.Label51.TabIndex = 121
        Me.Label51.Text = "AI audio acuity (%)"
        '
        'tbarAudAcuExpert
        '
        Me.tbarAudAcuExpert.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AudAcuValueExpert", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbarAudAcuExpert.LargeChange = 10
        Me.tbarAudAcuExpert.Location = New System.Drawing.Point(15, 92)
        Me.tbarAudAcuExpert.Maximum = 300
        Me.tbarAudAcuExpert.Name = "tbarAudAcuExpert"
        Me.tbarAudAcuExpert.Size = New System.Drawing.Size(200, 45)
        Me.tbarAudAcuExpert.TabIndex = 122
        Me.tbarAudAcuExpert.TickFrequency = 25
        Me.tbarAudAcuExpert.Value = CInt(My.MySettings.Default.AudAcuValueExpert)
        '
        'txtbxAudExp
        '
        Me.txtbxAudExp.Location = New System.Drawing.Point(221, 94)
        Me.txtbxAudExp.Name = "txtbxAudExp"
        Me.txtbxAudExp.ReadOnly = True
        Me.txtbxAudExp.Size = New System.Drawing.Size(50, 20)
        Me.txtbxAudExp.TabIndex = 123
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(15, 144)
        Me.Label52.Name = "Label52"
        Me.Label52.TabIndex = 124
        Me.Label52.Text = "AI tactile acuity (%)"
        '
        'tbarTactAcuExpert
        '
        Me.tbarTactAcuExpert.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "TactAcuValueExpert", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbarTactAcuExpert.LargeChange = 10
        Me.tbarTactAcuExpert.Location = New System.Drawing.Point(15, 160)
        Me.tbarTactAcuExpert.Maximum = 300
        Me.tbarTactAcuExpert.Name = "tbarTactAcuExpert"
        Me.tbarTactAcuExpert.Size = New System.Drawing.Size(200, 45)
        Me.tbarTactAcuExpert.TabIndex = 125
        Me.tbarTactAcuExpert.TickFrequency = 25
        Me.tbarTactAcuExpert.Value = CInt(My.MySettings.Default.TactAcuValueExpert)
        '
        'txtbxTactExp
        '
        Me.txtbxTactExp.Location = New System.Drawing.Point(221, 162)
        Me.txtbxTactExp.Name = "txtbxTactExp"
        Me.txtbxTactExp.ReadOnly = True
        Me.txtbxTactExp.Size = New System.Drawing.Size(50, 20)
        Me.txtbxTactExp.TabIndex = 126
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(300, 8)
        Me.Label56.Name = "Label56"
        Me.Label56.TabIndex = 127
        Me.Label56.Text = "AI hitpoints (%)"
        '
        'tbarHitPointsExpert
        '
        Me.tbarHitPointsExpert.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "HitpointsMultValueExpert", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbarHitPointsExpert.LargeChange = 10
        Me.tbarHitPointsExpert.Location = New System.Drawing.Point(300, 24)
        Me.tbarHitPointsExpert.Maximum = 300
        Me.tbarHitPointsExpert.Name = "tbarHitPointsExpert"
        Me.tbarHitPointsExpert.Size = New System.Drawing.Size(200, 45)
        Me.tbarHitPointsExpert.TabIndex = 128
        Me.tbarHitPointsExpert.TickFrequency = 25
        Me.tbarHitPointsExpert.Value = CInt(My.MySettings.Default.HitpointsMultValueExpert)
        '
        'txtbxHitExp
        '
        Me.txtbxHitExp.Location = New System.Drawing.Point(506, 26)
        Me.txtbxHitExp.Name = "txtbxHitExp"
        Me.txtbxHitExp.ReadOnly = True
        Me.txtbxHitExp.Size = New System.Drawing.Size(50, 20)
        Me.txtbxHitExp.TabIndex = 129
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(300, 76)
        Me.Label57.Name = "Label57"
        Me.Label57.TabIndex = 130
        Me.Label57.Text = "AI combat speed (%)"
        '
        'tbarComSpeedExpert
        '
        Me.tbarComSpeedExpert.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "CombatSpeedMultValueExpert", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbarComSpeedExpert.LargeChange = 10
        Me.tbarComSpeedExpert.Location = New System.Drawing.Point(300, 92)
        Me.tbarComSpeedExpert.Maximum = 300
        Me.tbarComSpeedExpert.Name = "tbarComSpeedExpert"
        Me.tbarComSpeedExpert.Size = New System.Drawing.Size(200, 45)
        Me.tbarComSpeedExpert.TabIndex = 131
        Me.tbarComSpeedExpert.TickFrequency = 25
        Me.tbarComSpeedExpert.Value = CInt(My.MySettings.Default.CombatSpeedMultValueExpert)
        '
        'txtbxComExp
        '
        Me.txtbxComExp.Location = New System.Drawing.Point(506, 94)
        Me.txtbxComExp.Name = "txtbxComExp"
        Me.txtbxComExp.ReadOnly = True
        Me.txtbxComExp.Size = New System.Drawing.Size(50, 20)
        Me.txtbxComExp.TabIndex = 132
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(300, 144)
        Me.Label58.Name = "Label58"
        Me.Label58.TabIndex = 133
        Me.Label58.Text = "AI damage to player (%)"
        '
        'tbarAI2PlayerExpert
        '
        Me.tbarAI2PlayerExpert.DataBindings.Add(New System.Windows.Forms.Binding("Value", My.MySettings.Default, "AIPlayerDamageMultExpert", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.tbarAI2PlayerExpert.LargeChange = 10
        Me.tbarAI2PlayerExpert.Location = New System.Drawing.Point(300, 160)
        Me.tbarAI2PlayerExpert.Maximum = 300
        Me.tbarAI2PlayerExpert.Name = "tbarAI2PlayerExpert"
        Me.tbarAI2PlayerExpert.Size = New System.Drawing.Size(200, 45)
        Me.tbarAI2PlayerExpert.TabIndex = 134
        Me.tbarAI2PlayerExpert.TickFrequency = 25
        Me.tbarAI2PlayerExpert.Value = CInt(My.MySettings.Default.AIPlayerDamageMultExpert)
        '
        'txtbxAIExp
        '
        Me.txtbxAIExp.Location = New System.Drawing.Point(506, 162)
        Me.txtbxAIExp.Name = "txtbxAIExp"
        Me.txtbxAIExp.ReadOnly = True
        Me.txtbxAIExp.Size = New System.Drawing.Size(50, 20)
        Me.txtbxAIExp.TabIndex = 135
        '
        'btnApply
        '
        Me.btnApply.Location = New System.Drawing.Point(12, 398)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(150, 25)
        Me.btnApply.TabIndex = 136
        Me.btnApply.Text = "Apply Changes"
        Me.btnApply.UseVisualStyleBackColor = True
        '
        'btnCurrentConfig
        '
        Me.btnCurrentConfig.Location = New System.Drawing.Point(167, 398)
        Me.btnCurrentConfig.Name = "btnCurrentConfig"
        Me.btnCurrentConfig.Size = New System.Drawing.Size(150, 25)
        Me.btnCurrentConfig.TabIndex = 137
        Me.btnCurrentConfig.Text = "Preview and Save Profile"
        Me.btnCurrentConfig.UseVisualStyleBackColor = True
        '
        'btnEditTDSIni
        '
        Me.btnEditTDSIni.Location = New System.Drawing.Point(322, 398)
        Me.btnEditTDSIni.Name = "btnEditTDSIni"
        Me.btnEditTDSIni.Size = New System.Drawing.Size(150, 25)
        Me.btnEditTDSIni.TabIndex = 138
        Me.btnEditTDSIni.Text = "Edit TDS ini"
        Me.btnEditTDSIni.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(477, 398)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(150, 25)
        Me.Button1.TabIndex = 139
        Me.Button1.Text = "Edit Books"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnEditorTweaks
        '
        Me.btnEditorTweaks.Location = New System.Drawing.Point(12, 429)
        Me.btnEditorTweaks.Name = "btnEditorTweaks"
        Me.btnEditorTweaks.Size = New System.Drawing.Size(150, 25)
        Me.btnEditorTweaks.TabIndex = 140
        Me.btnEditorTweaks.Text = "Editor Tweaks"
        Me.btnEditorTweaks.UseVisualStyleBackColor = True
        '
        'btnAdvancedTweaks
        '
        Me.btnAdvancedTweaks.Location = New System.Drawing.Point(167, 429)
        Me.btnAdvancedTweaks.Name = "btnAdvancedTweaks"
        Me.btnAdvancedTweaks.Size = New System.Drawing.Size(150, 25)
        Me.btnAdvancedTweaks.TabIndex = 141
        Me.btnAdvancedTweaks.Text = "Advanced Tweaks"
        Me.btnAdvancedTweaks.UseVisualStyleBackColor = True
        '
        'btnStartT3
        '
        Me.btnStartT3.Location = New System.Drawing.Point(322, 429)
        Me.btnStartT3.Name = "btnStartT3"
        Me.btnStartT3.Size = New System.Drawing.Size(150, 25)
        Me.btnStartT3.TabIndex = 142
        Me.btnStartT3.Text = "Start T3"
        Me.btnStartT3.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(477, 429)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(150, 25)
        Me.btnExit.TabIndex = 143
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 466)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabIndex = 144
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Forum"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(137, 466)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.TabIndex = 145
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Tweaker Thread"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(262, 466)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.TabIndex = 146
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Fan Site"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Location = New System.Drawing.Point(387, 466)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.TabIndex = 147
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Textures"
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Location = New System.Drawing.Point(512, 466)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.TabIndex = 148
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "Download"
        '
        'ColorDialog1
        '
        Me.ColorDialog1.Color = My.MySettings.Default.HUDColor
        '
        'ColorDialog2
        '
        Me.ColorDialog2.Color = My.MySettings.Default.HUDColor2
        '
        'ColorDialog3
        '
        Me.ColorDialog3.Color = My.MySettings.Default.ButtonColorNormal
        '
        'ColorDialog4
        '
        Me.ColorDialog4.Color = My.MySettings.Default.ButtonColorSelected
        '
        'ColorDialog5
        '
        Me.ColorDialog5.Color = My.MySettings.Default.ButtonColorPressed
        '
        'ColorDialog6
        '
        Me.ColorDialog6.Color = My.MySettings.Default.ButtonColorDisabled
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Location = New System.Drawing.Point(12, 30)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(616, 360)
        Me.TabControl1.TabIndex = 149
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.cbxNo3DLogo)
        Me.TabPage1.Controls.Add(Me.cbxNoVersNum)
        Me.TabPage1.Controls.Add(Me.cbxNoLoadTips)
        Me.TabPage1.Controls.Add(Me.cbxNoFlavorTxt)
        Me.TabPage1.Controls.Add(Me.cbxNoLightPopUp)
        Me.TabPage1.Controls.Add(Me.cbxNoBlueBGFog)
        Me.TabPage1.Controls.Add(Me.cbxGameShowPause)
        Me.TabPage1.Controls.Add(Me.cbxNoArrow)
        Me.TabPage1.Controls.Add(Me.rbtnNoMovs)
        Me.TabPage1.Controls.Add(Me.rbtnPlotMovOnly)
        Me.TabPage1.Controls.Add(Me.rbtnShowAllMovs)
        Me.TabPage1.Controls.Add(Me.lblLoadScreen)
        Me.TabPage1.Controls.Add(Me.tbarLoadScrTipSize)
        Me.TabPage1.Controls.Add(Me.txtbxLoadTips)
        Me.TabPage1.Controls.Add(Me.lblSubtitle)
        Me.TabPage1.Controls.Add(Me.tbarSubTitleSize)
        Me.TabPage1.Controls.Add(Me.txtbxSubText)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(608, 334)
        Me.TabPage1.TabIndex = 150
        Me.TabPage1.Text = "Menu Tweaks"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.btnTxtColor)
        Me.TabPage2.Controls.Add(Me.btnHUDColor2)
        Me.TabPage2.Controls.Add(Me.btnBtnColorNormal)
        Me.TabPage2.Controls.Add(Me.btnBtnColorSelected)
        Me.TabPage2.Controls.Add(Me.btnBtnColorPressed)
        Me.TabPage2.Controls.Add(Me.btnBtnColorDisabled)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(608, 334)
        Me.TabPage2.TabIndex = 151
        Me.TabPage2.Text = "HUD Colors"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.cbxNoHeadBob)
        Me.TabPage3.Controls.Add(Me.cbxNoZoomOverlay)
        Me.TabPage3.Controls.Add(Me.CheckBox5)
        Me.TabPage3.Controls.Add(Me.cbxNoClamps)
        Me.TabPage3.Controls.Add(Me.CheckBox6)
        Me.TabPage3.Controls.Add(Me.cbxNoItemGlow)
        Me.TabPage3.Controls.Add(Me.cbxNoNothing)
        Me.TabPage3.Controls.Add(Me.cbxNoItemNames)
        Me.TabPage3.Controls.Add(Me.cbxNo3rdDeath)
        Me.TabPage3.Controls.Add(Me.cbxNoLootMessage)
        Me.TabPage3.Controls.Add(Me.cbxNoBackBtn)
        Me.TabPage3.Controls.Add(Me.lblMouseLag)
        Me.TabPage3.Controls.Add(Me.tbarMouseLag)
        Me.TabPage3.Controls.Add(Me.txtbxMouseSpeed)
        Me.TabPage3.Controls.Add(Me.lblMouseSense)
        Me.TabPage3.Controls.Add(Me.tbarMouseSense)
        Me.TabPage3.Controls.Add(Me.txtbxMouseSense)
        Me.TabPage3.Controls.Add(Me.lblLeanSpeed)
        Me.TabPage3.Controls.Add(Me.tbarLeanSpeed)
        Me.TabPage3.Controls.Add(Me.txtbxLeanSpeed)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(608, 334)
        Me.TabPage3.TabIndex = 152
        Me.TabPage3.Text = "GUI Tweaks"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.lblGemScale)
        Me.TabPage4.Controls.Add(Me.tbarGemScale)
        Me.TabPage4.Controls.Add(Me.txtbxGemScale)
        Me.TabPage4.Controls.Add(Me.Label20)
        Me.TabPage4.Controls.Add(Me.tbarCompassScale)
        Me.TabPage4.Controls.Add(Me.txtbxCompassScale)
        Me.TabPage4.Controls.Add(Me.Label21)
        Me.TabPage4.Controls.Add(Me.tbarHealthScale)
        Me.TabPage4.Controls.Add(Me.txtbxHealthScale)
        Me.TabPage4.Controls.Add(Me.lblItemDisplay)
        Me.TabPage4.Controls.Add(Me.tbarItemDisplay)
        Me.TabPage4.Controls.Add(Me.txtbxItemScale)
        Me.TabPage4.Controls.Add(Me.lblBJAnim)
        Me.TabPage4.Controls.Add(Me.tbarBJAnim)
        Me.TabPage4.Controls.Add(Me.txtbxBJAnimSpeed)
        Me.TabPage4.Controls.Add(Me.cbxAlwaysShowHealth)
        Me.TabPage4.Controls.Add(Me.cbxNoGamePauseWhileReading)
        Me.TabPage4.Controls.Add(Me.CheckBox25)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(608, 334)
        Me.TabPage4.TabIndex = 153
        Me.TabPage4.Text = "GUI Adjustments"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.TabControl2)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(608, 334)
        Me.TabPage5.TabIndex = 154
        Me.TabPage5.Text = "Difficulty"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Location = New System.Drawing.Point(3, 3)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(602, 328)
        Me.TabControl2.TabIndex = 155
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.lblVisAcu)
        Me.TabPage6.Controls.Add(Me.tbarVisAcuEasy)
        Me.TabPage6.Controls.Add(Me.txtbxVisEasy)
        Me.TabPage6.Controls.Add(Me.lblAudAcu)
        Me.TabPage6.Controls.Add(Me.tbarAudAcuEasy)
        Me.TabPage6.Controls.Add(Me.txtbxAudEasy)
        Me.TabPage6.Controls.Add(Me.lblTactAcu)
        Me.TabPage6.Controls.Add(Me.tbarTactAcuEasy)
        Me.TabPage6.Controls.Add(Me.txtbxTactEasy)
        Me.TabPage6.Controls.Add(Me.Label17)
        Me.TabPage6.Controls.Add(Me.tbarHitPointsEasy)
        Me.TabPage6.Controls.Add(Me.txtbxHitEasy)
        Me.TabPage6.Controls.Add(Me.Label18)
        Me.TabPage6.Controls.Add(Me.tbarComSpeedEasy)
        Me.TabPage6.Controls.Add(Me.txtbxComEasy)
        Me.TabPage6.Controls.Add(Me.Label19)
        Me.TabPage6.Controls.Add(Me.tbarAI2PlayerEasy)
        Me.TabPage6.Controls.Add(Me.txtbxAIEasy)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(594, 302)
        Me.TabPage6.TabIndex = 156
        Me.TabPage6.Text = "Easy"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Label28)
        Me.TabPage7.Controls.Add(Me.tbarVisAcuNormal)
        Me.TabPage7.Controls.Add(Me.txtbxVisNorm)
        Me.TabPage7.Controls.Add(Me.Label29)
        Me.TabPage7.Controls.Add(Me.tbarAudAcuNormal)
        Me.TabPage7.Controls.Add(Me.txtbxAudNorm)
        Me.TabPage7.Controls.Add(Me.Label30)
        Me.TabPage7.Controls.Add(Me.tbarTactAcuNormal)
        Me.TabPage7.Controls.Add(Me.txtbxTactNorm)
        Me.TabPage7.Controls.Add(Me.Label34)
        Me.TabPage7.Controls.Add(Me.tbarHitPointsNormal)
        Me.TabPage7.Controls.Add(Me.txtbxHitNorm)
        Me.TabPage7.Controls.Add(Me.Label35)
        Me.TabPage7.Controls.Add(Me.tbarComSpeedNormal)
        Me.TabPage7.Controls.Add(Me.txtbxComNorm)
        Me.TabPage7.Controls.Add(Me.Label36)
        Me.TabPage7.Controls.Add(Me.tbarAI2PlayerNormal)
        Me.TabPage7.Controls.Add(Me.txtbxAINorm)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(594, 302)
        Me.TabPage7.TabIndex = 157
        Me.TabPage7.Text = "Normal"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Label44)
        Me.TabPage8.Controls.Add(Me.tbarVisAcuHard)
        Me.TabPage8.Controls.Add(Me.txtbxVisHard)
        Me.TabPage8.Controls.Add(Me.Label45)
        Me.TabPage8.Controls.Add(Me.tbarAudAcuHard)
        Me.TabPage8.Controls.Add(Me.txtbxAudHard)
        Me.TabPage8.Controls.Add(Me.Label46)
        Me.TabPage8.Controls.Add(Me.tbarTactAcuHard)
        Me.TabPage8.Controls.Add(Me.txtbxTactHard)
        Me.TabPage8.Controls.Add(Me.Label47)
        Me.TabPage8.Controls.Add(Me.tbarHitPointsHard)
        Me.TabPage8.Controls.Add(Me.txtbxHitHard)
        Me.TabPage8.Controls.Add(Me.Label48)
        Me.TabPage8.Controls.Add(Me.tbarComSpeedHard)
        Me.TabPage8.Controls.Add(Me.txtbxComHard)
        Me.TabPage8.Controls.Add(Me.Label49)
        Me.TabPage8.Controls.Add(Me.tbarAI2PlayerHard)
        Me.TabPage8.Controls.Add(Me.txtbxAIHard)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(594, 302)
        Me.TabPage8.TabIndex = 158
        Me.TabPage8.Text = "Hard"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.Label50)
        Me.TabPage9.Controls.Add(Me.tbarVisAcuExpert)
        Me.TabPage9.Controls.Add(Me.txtbxVisExp)
        Me.TabPage9.Controls.Add(Me.Label51)
        Me.TabPage9.Controls.Add(Me.tbarAudAcuExpert)
        Me.TabPage9.Controls.Add(Me.txtbxAudExp)
        Me.TabPage9.Controls.Add(Me.Label52)
        Me.TabPage9.Controls.Add(Me.tbarTactAcuExpert)
        Me.TabPage9.Controls.Add(Me.txtbxTactExp)
        Me.TabPage9.Controls.Add(Me.Label56)
        Me.TabPage9.Controls.Add(Me.tbarHitPointsExpert)
        Me.TabPage9.Controls.Add(Me.txtbxHitExp)
        Me.TabPage9.Controls.Add(Me.Label57)
        Me.TabPage9.Controls.Add(Me.tbarComSpeedExpert)
        Me.TabPage9.Controls.Add(Me.txtbxComExp)
        Me.TabPage9.Controls.Add(Me.Label58)
        Me.TabPage9.Controls.Add(Me.tbarAI2PlayerExpert)
        Me.TabPage9.Controls.Add(Me.txtbxAIExp)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(594, 302)
        Me.TabPage9.TabIndex = 159
        Me.TabPage9.Text = "Expert"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'T3GTweak
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 520)
        Me.Controls.Add(Me.btnApply)
        Me.Controls.Add(Me.btnCurrentConfig)
        Me.Controls.Add(Me.btnEditTDSIni)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnEditorTweaks)
        Me.Controls.Add(Me.btnAdvancedTweaks)
        Me.Controls.Add(Me.btnStartT3)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.LinkLabel4)
        Me.Controls.Add(Me.LinkLabel5)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MainMenu1)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "MainFormText", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MainMenu1
        Me.MaximizeBox = False
        Me.Name = "T3GTweak"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = My.MySettings.Default.MainFormText
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        CType(Me.tbarLoadScrTipSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbarSubTitleSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbarMouseLag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbarMouseSense, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbarLeanSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbarGemScale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbarCompassScale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbarHealthScale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbarItemDisplay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbarBJAnim, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbarVisAcuEasy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbarAudAcuEasy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbarTactAcuEasy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbarHitPointsEasy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbarComSpeedEasy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbarAI2PlayerEasy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbarVisAcuNormal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbarAudAcuNormal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbarTactAcuNormal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbarHitPointsNormal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbarComSpeedNormal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbarAI2PlayerNormal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbarVisAcuHard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbarAudAcuHard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbarTactAcuHard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbarHitPointsHard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbarComSpeedHard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbarAI2PlayerHard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbarVisAcuExpert, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbarAudAcuExpert, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbarTactAcuExpert, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbarHitPointsExpert, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbarComSpeedExpert, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbarAI2PlayerExpert, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
