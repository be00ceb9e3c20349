Partial Class Main
    Inherits MaterialSkin.Controls.MaterialForm

    'Windows 窗体设计器需要
    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.MaterialTabControl1 = New MaterialSkin.Controls.MaterialTabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.MaterialButton5 = New MaterialSkin.Controls.MaterialButton()
        Me.MuteBtn = New MaterialSkin.Controls.MaterialButton()
        Me.SCBtn = New MaterialSkin.Controls.MaterialButton()
        Me.VolPBtn = New MaterialSkin.Controls.MaterialButton()
        Me.VolMBtn = New MaterialSkin.Controls.MaterialButton()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.MulBtn = New MaterialSkin.Controls.MaterialButton()
        Me.LSBtn = New MaterialSkin.Controls.MaterialButton()
        Me.RecBtn = New MaterialSkin.Controls.MaterialButton()
        Me.PowerBtn = New MaterialSkin.Controls.MaterialButton()
        Me.FBBtn = New MaterialSkin.Controls.MaterialButton()
        Me.BackBtn = New MaterialSkin.Controls.MaterialButton()
        Me.HomeBtn = New MaterialSkin.Controls.MaterialButton()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.RebootBtn = New MaterialSkin.Controls.MaterialButton()
        Me.MaterialCard3 = New MaterialSkin.Controls.MaterialCard()
        Me.startuplabel = New System.Windows.Forms.Label()
        Me.densLabel = New System.Windows.Forms.Label()
        Me.resoLabel = New System.Windows.Forms.Label()
        Me.batLabel = New System.Windows.Forms.Label()
        Me.archLabel = New System.Windows.Forms.Label()
        Me.socLabel = New System.Windows.Forms.Label()
        Me.buildLabel = New System.Windows.Forms.Label()
        Me.sdkLabel = New System.Windows.Forms.Label()
        Me.androidLabel = New System.Windows.Forms.Label()
        Me.odmLabel = New System.Windows.Forms.Label()
        Me.modelLabel = New System.Windows.Forms.Label()
        Me.brandlabel = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.LogInfo = New MaterialSkin.Controls.MaterialButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ChooseAll = New MaterialSkin.Controls.MaterialSwitch()
        Me.bt = New MaterialSkin.Controls.MaterialCheckbox()
        Me.one = New MaterialSkin.Controls.MaterialCheckbox()
        Me.pay = New MaterialSkin.Controls.MaterialCheckbox()
        Me.ytb = New MaterialSkin.Controls.MaterialCheckbox()
        Me.dy = New MaterialSkin.Controls.MaterialCheckbox()
        Me.dri = New MaterialSkin.Controls.MaterialCheckbox()
        Me.duo = New MaterialSkin.Controls.MaterialCheckbox()
        Me.gb = New MaterialSkin.Controls.MaterialCheckbox()
        Me.chm = New MaterialSkin.Controls.MaterialCheckbox()
        Me.yy = New MaterialSkin.Controls.MaterialCheckbox()
        Me.map = New MaterialSkin.Controls.MaterialCheckbox()
        Me.xc = New MaterialSkin.Controls.MaterialCheckbox()
        Me.sousuo = New MaterialSkin.Controls.MaterialCheckbox()
        Me.gsf = New MaterialSkin.Controls.MaterialCheckbox()
        Me.bk = New MaterialSkin.Controls.MaterialCheckbox()
        Me.yx = New MaterialSkin.Controls.MaterialCheckbox()
        Me.gms = New MaterialSkin.Controls.MaterialCheckbox()
        Me.store = New MaterialSkin.Controls.MaterialCheckbox()
        Me.AutoFillPkg = New MaterialSkin.Controls.MaterialSwitch()
        Me.act = New MaterialSkin.Controls.MaterialTextBox2()
        Me.pkg2 = New MaterialSkin.Controls.MaterialTextBox2()
        Me.pkg = New MaterialSkin.Controls.MaterialTextBox2()
        Me.BanPkg = New MaterialSkin.Controls.MaterialButton()
        Me.SedFile = New MaterialSkin.Controls.MaterialButton()
        Me.InsPkg = New MaterialSkin.Controls.MaterialButton()
        Me.EnableAll = New MaterialSkin.Controls.MaterialButton()
        Me.DisableAll = New MaterialSkin.Controls.MaterialButton()
        Me.InfoApk = New MaterialSkin.Controls.MaterialButton()
        Me.FCApk = New MaterialSkin.Controls.MaterialButton()
        Me.ExtApk = New MaterialSkin.Controls.MaterialButton()
        Me.OpenApk = New MaterialSkin.Controls.MaterialButton()
        Me.WipeApk = New MaterialSkin.Controls.MaterialButton()
        Me.UniApk = New MaterialSkin.Controls.MaterialButton()
        Me.KeepDataApk = New MaterialSkin.Controls.MaterialButton()
        Me.EnablePkg = New MaterialSkin.Controls.MaterialButton()
        Me.MaterialButton1 = New MaterialSkin.Controls.MaterialButton()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.MaterialComboBox1 = New MaterialSkin.Controls.MaterialComboBox()
        Me.ResoNow = New System.Windows.Forms.Label()
        Me.DensNow = New System.Windows.Forms.Label()
        Me.ChangeDens = New MaterialSkin.Controls.MaterialButton()
        Me.RestoreDens = New MaterialSkin.Controls.MaterialButton()
        Me.ChangeReso = New MaterialSkin.Controls.MaterialButton()
        Me.RestoreReso = New MaterialSkin.Controls.MaterialButton()
        Me.DensType = New MaterialSkin.Controls.MaterialComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DensNum = New MaterialSkin.Controls.MaterialTextBox2()
        Me.ResoX = New MaterialSkin.Controls.MaterialTextBox2()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ResoY = New MaterialSkin.Controls.MaterialTextBox2()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.StaIconNum2 = New MaterialSkin.Controls.MaterialComboBox()
        Me.Killx = New MaterialSkin.Controls.MaterialButton()
        Me.MaterialButton3 = New MaterialSkin.Controls.MaterialButton()
        Me.IconMargin = New MaterialSkin.Controls.MaterialComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.HideStaIco = New MaterialSkin.Controls.MaterialButton()
        Me.MaterialCard2 = New MaterialSkin.Controls.MaterialCard()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CheckButtonZEN = New MaterialSkin.Controls.MaterialCheckbox()
        Me.CheckButtonBAT = New MaterialSkin.Controls.MaterialCheckbox()
        Me.CheckButtonMOBILE = New MaterialSkin.Controls.MaterialCheckbox()
        Me.CheckButtonLOC = New MaterialSkin.Controls.MaterialCheckbox()
        Me.nfc = New MaterialSkin.Controls.MaterialCheckbox()
        Me.CheckBox1 = New MaterialSkin.Controls.MaterialCheckbox()
        Me.CheckButtonWLAN = New MaterialSkin.Controls.MaterialCheckbox()
        Me.CheckButtonAIR = New MaterialSkin.Controls.MaterialCheckbox()
        Me.CheckButtonBT = New MaterialSkin.Controls.MaterialCheckbox()
        Me.CheckButtonear = New MaterialSkin.Controls.MaterialCheckbox()
        Me.CheckButtoncast = New MaterialSkin.Controls.MaterialCheckbox()
        Me.CheckButtonALARM = New MaterialSkin.Controls.MaterialCheckbox()
        Me.CheckButtontime = New MaterialSkin.Controls.MaterialCheckbox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.MaterialCard1 = New MaterialSkin.Controls.MaterialCard()
        Me.HideNavNotice = New System.Windows.Forms.Label()
        Me.ExPkg = New MaterialSkin.Controls.MaterialTextBox2()
        Me.ReBoth = New MaterialSkin.Controls.MaterialButton()
        Me.HideBoth = New MaterialSkin.Controls.MaterialButton()
        Me.HideNav = New MaterialSkin.Controls.MaterialButton()
        Me.HideSta = New MaterialSkin.Controls.MaterialButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.SetACCharge = New MaterialSkin.Controls.MaterialSwitch()
        Me.SetUSBCharge = New MaterialSkin.Controls.MaterialSwitch()
        Me.SampleBat = New MaterialSkin.Controls.MaterialComboBox()
        Me.MaterialCard9 = New MaterialSkin.Controls.MaterialCard()
        Me.MaterialDivider1 = New MaterialSkin.Controls.MaterialDivider()
        Me.batSta = New MaterialSkin.Controls.MaterialMultiLineTextBox()
        Me.timeSta = New MaterialSkin.Controls.MaterialMultiLineTextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.BatStaStart = New MaterialSkin.Controls.MaterialButton()
        Me.RestoreBat = New MaterialSkin.Controls.MaterialButton()
        Me.SetWirelessCharge = New MaterialSkin.Controls.MaterialSwitch()
        Me.SetNoCharge = New MaterialSkin.Controls.MaterialSwitch()
        Me.ChangeBatVol = New MaterialSkin.Controls.MaterialButton()
        Me.BatVol = New MaterialSkin.Controls.MaterialTextBox2()
        Me.ChangeBatPer = New MaterialSkin.Controls.MaterialButton()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.BatPer = New MaterialSkin.Controls.MaterialTextBox2()
        Me.MaterialCard4 = New MaterialSkin.Controls.MaterialCard()
        Me.MaterialDivider6 = New MaterialSkin.Controls.MaterialDivider()
        Me.BatSpec = New System.Windows.Forms.Label()
        Me.BatReadInfo = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.MaterialButton4 = New MaterialSkin.Controls.MaterialButton()
        Me.MaterialCard7 = New MaterialSkin.Controls.MaterialCard()
        Me.LockDuraNow = New System.Windows.Forms.Label()
        Me.AutoLockScreen = New MaterialSkin.Controls.MaterialButton()
        Me.LockScrDura = New MaterialSkin.Controls.MaterialTextBox2()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.ProgAnmiSlider = New MaterialSkin.Controls.MaterialSlider()
        Me.DuraAnmiSlider = New MaterialSkin.Controls.MaterialSlider()
        Me.WinAnmiSlider = New MaterialSkin.Controls.MaterialSlider()
        Me.MaterialCard6 = New MaterialSkin.Controls.MaterialCard()
        Me.AniSpeedP = New System.Windows.Forms.Label()
        Me.AniSpeedD = New System.Windows.Forms.Label()
        Me.AniSpeedW = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.SysFontSlider = New MaterialSkin.Controls.MaterialSlider()
        Me.MaterialCard5 = New MaterialSkin.Controls.MaterialCard()
        Me.FontSetInfo = New System.Windows.Forms.Label()
        Me.FontInfo = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.MaterialButton14 = New MaterialSkin.Controls.MaterialButton()
        Me.SAR = New MaterialSkin.Controls.MaterialButton()
        Me.Card10 = New MaterialSkin.Controls.MaterialCard()
        Me.AutoDelay = New MaterialSkin.Controls.MaterialSwitch()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.ScriptSimu = New MaterialSkin.Controls.MaterialButton()
        Me.SysSimu = New MaterialSkin.Controls.MaterialButton()
        Me.SoftSimu = New MaterialSkin.Controls.MaterialButton()
        Me.BtnSimu = New MaterialSkin.Controls.MaterialButton()
        Me.TouchSimu = New MaterialSkin.Controls.MaterialButton()
        Me.Card9 = New MaterialSkin.Controls.MaterialCard()
        Me.ReFS = New MaterialSkin.Controls.MaterialButton()
        Me.NewScript = New MaterialSkin.Controls.MaterialButton()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.FileBat = New Microsoft.VisualBasic.Compatibility.VB6.FileListBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.MaterialCard8 = New MaterialSkin.Controls.MaterialCard()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.BatScript = New System.Windows.Forms.TextBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.MaterialCard10 = New MaterialSkin.Controls.MaterialCard()
        Me.commandText = New MaterialSkin.Controls.MaterialTextBox2()
        Me.resultArea = New System.Windows.Forms.TextBox()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.PushToPcDel = New MaterialSkin.Controls.MaterialSwitch()
        Me.PushToPc = New MaterialSkin.Controls.MaterialSwitch()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.ClearOutput = New MaterialSkin.Controls.MaterialSwitch()
        Me.ClearInput = New MaterialSkin.Controls.MaterialSwitch()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.SaveDefPage = New MaterialSkin.Controls.MaterialButton()
        Me.DSPI = New MaterialSkin.Controls.MaterialComboBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.SavaPath = New MaterialSkin.Controls.MaterialButton()
        Me.RePathOnPhone = New MaterialSkin.Controls.MaterialTextBox2()
        Me.AllowDg = New MaterialSkin.Controls.MaterialSwitch()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.MaterialButton2 = New MaterialSkin.Controls.MaterialButton()
        Me.SwitchTheme = New MaterialSkin.Controls.MaterialButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.MaterialButton10 = New MaterialSkin.Controls.MaterialButton()
        Me.MaterialCard12 = New MaterialSkin.Controls.MaterialCard()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.MaterialButton9 = New MaterialSkin.Controls.MaterialButton()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.MaterialCard11 = New MaterialSkin.Controls.MaterialCard()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.MaterialButton8 = New MaterialSkin.Controls.MaterialButton()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.MaterialButton6 = New MaterialSkin.Controls.MaterialButton()
        Me.MaterialButton7 = New MaterialSkin.Controls.MaterialButton()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.TimerBat = New System.Windows.Forms.Timer(Me.components)
        Me.MaterialTabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.MaterialCard3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.MaterialCard2.SuspendLayout()
        Me.MaterialCard1.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.MaterialCard9.SuspendLayout()
        Me.MaterialCard4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.MaterialCard7.SuspendLayout()
        Me.MaterialCard6.SuspendLayout()
        Me.MaterialCard5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.Card10.SuspendLayout()
        Me.Card9.SuspendLayout()
        Me.MaterialCard8.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.MaterialCard10.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.MaterialCard12.SuspendLayout()
        Me.MaterialCard11.SuspendLayout()
        Me.SuspendLayout()
        '
        'MaterialTabControl1
        '
        Me.MaterialTabControl1.Controls.Add(Me.TabPage1)
        Me.MaterialTabControl1.Controls.Add(Me.TabPage2)
        Me.MaterialTabControl1.Controls.Add(Me.TabPage4)
        Me.MaterialTabControl1.Controls.Add(Me.TabPage3)
        Me.MaterialTabControl1.Controls.Add(Me.TabPage10)
        Me.MaterialTabControl1.Controls.Add(Me.TabPage5)
        Me.MaterialTabControl1.Controls.Add(Me.TabPage6)
        Me.MaterialTabControl1.Controls.Add(Me.TabPage7)
        Me.MaterialTabControl1.Controls.Add(Me.TabPage9)
        Me.MaterialTabControl1.Controls.Add(Me.TabPage8)
        Me.MaterialTabControl1.Depth = 0
        resources.ApplyResources(Me.MaterialTabControl1, "MaterialTabControl1")
        Me.MaterialTabControl1.ImageList = Me.ImageList2
        Me.MaterialTabControl1.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialTabControl1.Multiline = True
        Me.MaterialTabControl1.Name = "MaterialTabControl1"
        Me.MaterialTabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.MaterialButton5)
        Me.TabPage1.Controls.Add(Me.MuteBtn)
        Me.TabPage1.Controls.Add(Me.SCBtn)
        Me.TabPage1.Controls.Add(Me.VolPBtn)
        Me.TabPage1.Controls.Add(Me.VolMBtn)
        Me.TabPage1.Controls.Add(Me.Label30)
        Me.TabPage1.Controls.Add(Me.MulBtn)
        Me.TabPage1.Controls.Add(Me.LSBtn)
        Me.TabPage1.Controls.Add(Me.RecBtn)
        Me.TabPage1.Controls.Add(Me.PowerBtn)
        Me.TabPage1.Controls.Add(Me.FBBtn)
        Me.TabPage1.Controls.Add(Me.BackBtn)
        Me.TabPage1.Controls.Add(Me.HomeBtn)
        Me.TabPage1.Controls.Add(Me.Label29)
        Me.TabPage1.Controls.Add(Me.RebootBtn)
        Me.TabPage1.Controls.Add(Me.MaterialCard3)
        Me.TabPage1.Controls.Add(Me.Label3)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        '
        'MaterialButton5
        '
        resources.ApplyResources(Me.MaterialButton5, "MaterialButton5")
        Me.MaterialButton5.CharacterCasing = MaterialSkin.Controls.MaterialButton.CharacterCasingEnum.Normal
        Me.MaterialButton5.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.MaterialButton5.Depth = 0
        Me.MaterialButton5.HighEmphasis = True
        Me.MaterialButton5.Icon = My.Resources.Resources.restore
        Me.MaterialButton5.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialButton5.Name = "MaterialButton5"
        Me.MaterialButton5.NoAccentTextColor = System.Drawing.Color.Empty
        Me.MaterialButton5.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.MaterialButton5.UseAccentColor = False
        Me.MaterialButton5.UseVisualStyleBackColor = True
        '
        'MuteBtn
        '
        resources.ApplyResources(Me.MuteBtn, "MuteBtn")
        Me.MuteBtn.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.MuteBtn.Depth = 0
        Me.MuteBtn.HighEmphasis = True
        Me.MuteBtn.Icon = My.Resources.Resources.volume_off
        Me.MuteBtn.MouseState = MaterialSkin.MouseState.HOVER
        Me.MuteBtn.Name = "MuteBtn"
        Me.MuteBtn.NoAccentTextColor = System.Drawing.Color.Empty
        Me.MuteBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.MuteBtn.UseAccentColor = False
        Me.MuteBtn.UseVisualStyleBackColor = True
        '
        'SCBtn
        '
        resources.ApplyResources(Me.SCBtn, "SCBtn")
        Me.SCBtn.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.SCBtn.Depth = 0
        Me.SCBtn.HighEmphasis = True
        Me.SCBtn.Icon = My.Resources.Resources.cellphone_screenshot
        Me.SCBtn.MouseState = MaterialSkin.MouseState.HOVER
        Me.SCBtn.Name = "SCBtn"
        Me.SCBtn.NoAccentTextColor = System.Drawing.Color.Empty
        Me.SCBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.SCBtn.UseAccentColor = False
        Me.SCBtn.UseVisualStyleBackColor = True
        '
        'VolPBtn
        '
        resources.ApplyResources(Me.VolPBtn, "VolPBtn")
        Me.VolPBtn.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.VolPBtn.Depth = 0
        Me.VolPBtn.HighEmphasis = True
        Me.VolPBtn.Icon = My.Resources.Resources.volume_plus
        Me.VolPBtn.MouseState = MaterialSkin.MouseState.HOVER
        Me.VolPBtn.Name = "VolPBtn"
        Me.VolPBtn.NoAccentTextColor = System.Drawing.Color.Empty
        Me.VolPBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.VolPBtn.UseAccentColor = False
        Me.VolPBtn.UseVisualStyleBackColor = True
        '
        'VolMBtn
        '
        resources.ApplyResources(Me.VolMBtn, "VolMBtn")
        Me.VolMBtn.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.VolMBtn.Depth = 0
        Me.VolMBtn.HighEmphasis = True
        Me.VolMBtn.Icon = My.Resources.Resources.volume_minus
        Me.VolMBtn.MouseState = MaterialSkin.MouseState.HOVER
        Me.VolMBtn.Name = "VolMBtn"
        Me.VolMBtn.NoAccentTextColor = System.Drawing.Color.Empty
        Me.VolMBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.VolMBtn.UseAccentColor = False
        Me.VolMBtn.UseVisualStyleBackColor = True
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.Name = "Label30"
        '
        'MulBtn
        '
        resources.ApplyResources(Me.MulBtn, "MulBtn")
        Me.MulBtn.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.MulBtn.Depth = 0
        Me.MulBtn.HighEmphasis = True
        Me.MulBtn.Icon = My.Resources.Resources.crop_square
        Me.MulBtn.MouseState = MaterialSkin.MouseState.HOVER
        Me.MulBtn.Name = "MulBtn"
        Me.MulBtn.NoAccentTextColor = System.Drawing.Color.Empty
        Me.MulBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.MulBtn.UseAccentColor = False
        Me.MulBtn.UseVisualStyleBackColor = True
        '
        'LSBtn
        '
        resources.ApplyResources(Me.LSBtn, "LSBtn")
        Me.LSBtn.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.LSBtn.Depth = 0
        Me.LSBtn.HighEmphasis = True
        Me.LSBtn.Icon = My.Resources.Resources.lock_outline
        Me.LSBtn.MouseState = MaterialSkin.MouseState.HOVER
        Me.LSBtn.Name = "LSBtn"
        Me.LSBtn.NoAccentTextColor = System.Drawing.Color.Empty
        Me.LSBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.LSBtn.UseAccentColor = False
        Me.LSBtn.UseVisualStyleBackColor = True
        '
        'RecBtn
        '
        resources.ApplyResources(Me.RecBtn, "RecBtn")
        Me.RecBtn.CharacterCasing = MaterialSkin.Controls.MaterialButton.CharacterCasingEnum.Normal
        Me.RecBtn.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.RecBtn.Depth = 0
        Me.RecBtn.HighEmphasis = True
        Me.RecBtn.Icon = My.Resources.Resources.swap_vertical
        Me.RecBtn.MouseState = MaterialSkin.MouseState.HOVER
        Me.RecBtn.Name = "RecBtn"
        Me.RecBtn.NoAccentTextColor = System.Drawing.Color.Empty
        Me.RecBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.RecBtn.UseAccentColor = False
        Me.RecBtn.UseVisualStyleBackColor = True
        '
        'PowerBtn
        '
        resources.ApplyResources(Me.PowerBtn, "PowerBtn")
        Me.PowerBtn.CharacterCasing = MaterialSkin.Controls.MaterialButton.CharacterCasingEnum.Normal
        Me.PowerBtn.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.PowerBtn.Depth = 0
        Me.PowerBtn.HighEmphasis = True
        Me.PowerBtn.Icon = My.Resources.Resources.power
        Me.PowerBtn.MouseState = MaterialSkin.MouseState.HOVER
        Me.PowerBtn.Name = "PowerBtn"
        Me.PowerBtn.NoAccentTextColor = System.Drawing.Color.Empty
        Me.PowerBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.PowerBtn.UseAccentColor = False
        Me.PowerBtn.UseVisualStyleBackColor = True
        '
        'FBBtn
        '
        resources.ApplyResources(Me.FBBtn, "FBBtn")
        Me.FBBtn.CharacterCasing = MaterialSkin.Controls.MaterialButton.CharacterCasingEnum.Normal
        Me.FBBtn.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.FBBtn.Depth = 0
        Me.FBBtn.HighEmphasis = True
        Me.FBBtn.Icon = My.Resources.Resources.flash
        Me.FBBtn.MouseState = MaterialSkin.MouseState.HOVER
        Me.FBBtn.Name = "FBBtn"
        Me.FBBtn.NoAccentTextColor = System.Drawing.Color.Empty
        Me.FBBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.FBBtn.UseAccentColor = False
        Me.FBBtn.UseVisualStyleBackColor = True
        '
        'BackBtn
        '
        resources.ApplyResources(Me.BackBtn, "BackBtn")
        Me.BackBtn.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.BackBtn.Depth = 0
        Me.BackBtn.HighEmphasis = True
        Me.BackBtn.Icon = My.Resources.Resources.triangle_outline2
        Me.BackBtn.MouseState = MaterialSkin.MouseState.HOVER
        Me.BackBtn.Name = "BackBtn"
        Me.BackBtn.NoAccentTextColor = System.Drawing.Color.Empty
        Me.BackBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.BackBtn.UseAccentColor = False
        Me.BackBtn.UseVisualStyleBackColor = True
        '
        'HomeBtn
        '
        resources.ApplyResources(Me.HomeBtn, "HomeBtn")
        Me.HomeBtn.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.HomeBtn.Depth = 0
        Me.HomeBtn.HighEmphasis = True
        Me.HomeBtn.Icon = My.Resources.Resources.checkbox_blank_circle_outline
        Me.HomeBtn.MouseState = MaterialSkin.MouseState.HOVER
        Me.HomeBtn.Name = "HomeBtn"
        Me.HomeBtn.NoAccentTextColor = System.Drawing.Color.Empty
        Me.HomeBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.HomeBtn.UseAccentColor = False
        Me.HomeBtn.UseVisualStyleBackColor = True
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.Name = "Label29"
        '
        'RebootBtn
        '
        resources.ApplyResources(Me.RebootBtn, "RebootBtn")
        Me.RebootBtn.CharacterCasing = MaterialSkin.Controls.MaterialButton.CharacterCasingEnum.Normal
        Me.RebootBtn.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.RebootBtn.Depth = 0
        Me.RebootBtn.HighEmphasis = True
        Me.RebootBtn.Icon = My.Resources.Resources.restore
        Me.RebootBtn.MouseState = MaterialSkin.MouseState.HOVER
        Me.RebootBtn.Name = "RebootBtn"
        Me.RebootBtn.NoAccentTextColor = System.Drawing.Color.Empty
        Me.RebootBtn.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.RebootBtn.UseAccentColor = False
        Me.RebootBtn.UseVisualStyleBackColor = True
        '
        'MaterialCard3
        '
        Me.MaterialCard3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaterialCard3.Controls.Add(Me.startuplabel)
        Me.MaterialCard3.Controls.Add(Me.densLabel)
        Me.MaterialCard3.Controls.Add(Me.resoLabel)
        Me.MaterialCard3.Controls.Add(Me.batLabel)
        Me.MaterialCard3.Controls.Add(Me.archLabel)
        Me.MaterialCard3.Controls.Add(Me.socLabel)
        Me.MaterialCard3.Controls.Add(Me.buildLabel)
        Me.MaterialCard3.Controls.Add(Me.sdkLabel)
        Me.MaterialCard3.Controls.Add(Me.androidLabel)
        Me.MaterialCard3.Controls.Add(Me.odmLabel)
        Me.MaterialCard3.Controls.Add(Me.modelLabel)
        Me.MaterialCard3.Controls.Add(Me.brandlabel)
        Me.MaterialCard3.Depth = 0
        Me.MaterialCard3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.MaterialCard3, "MaterialCard3")
        Me.MaterialCard3.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCard3.Name = "MaterialCard3"
        '
        'startuplabel
        '
        resources.ApplyResources(Me.startuplabel, "startuplabel")
        Me.startuplabel.Name = "startuplabel"
        '
        'densLabel
        '
        resources.ApplyResources(Me.densLabel, "densLabel")
        Me.densLabel.Name = "densLabel"
        '
        'resoLabel
        '
        resources.ApplyResources(Me.resoLabel, "resoLabel")
        Me.resoLabel.Name = "resoLabel"
        '
        'batLabel
        '
        resources.ApplyResources(Me.batLabel, "batLabel")
        Me.batLabel.Name = "batLabel"
        '
        'archLabel
        '
        resources.ApplyResources(Me.archLabel, "archLabel")
        Me.archLabel.Name = "archLabel"
        '
        'socLabel
        '
        resources.ApplyResources(Me.socLabel, "socLabel")
        Me.socLabel.Name = "socLabel"
        '
        'buildLabel
        '
        resources.ApplyResources(Me.buildLabel, "buildLabel")
        Me.buildLabel.Name = "buildLabel"
        '
        'sdkLabel
        '
        resources.ApplyResources(Me.sdkLabel, "sdkLabel")
        Me.sdkLabel.Name = "sdkLabel"
        '
        'androidLabel
        '
        resources.ApplyResources(Me.androidLabel, "androidLabel")
        Me.androidLabel.Name = "androidLabel"
        '
        'odmLabel
        '
        resources.ApplyResources(Me.odmLabel, "odmLabel")
        Me.odmLabel.Name = "odmLabel"
        '
        'modelLabel
        '
        resources.ApplyResources(Me.modelLabel, "modelLabel")
        Me.modelLabel.Name = "modelLabel"
        '
        'brandlabel
        '
        resources.ApplyResources(Me.brandlabel, "brandlabel")
        Me.brandlabel.Name = "brandlabel"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.Controls.Add(Me.LogInfo)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.ChooseAll)
        Me.TabPage2.Controls.Add(Me.bt)
        Me.TabPage2.Controls.Add(Me.one)
        Me.TabPage2.Controls.Add(Me.pay)
        Me.TabPage2.Controls.Add(Me.ytb)
        Me.TabPage2.Controls.Add(Me.dy)
        Me.TabPage2.Controls.Add(Me.dri)
        Me.TabPage2.Controls.Add(Me.duo)
        Me.TabPage2.Controls.Add(Me.gb)
        Me.TabPage2.Controls.Add(Me.chm)
        Me.TabPage2.Controls.Add(Me.yy)
        Me.TabPage2.Controls.Add(Me.map)
        Me.TabPage2.Controls.Add(Me.xc)
        Me.TabPage2.Controls.Add(Me.sousuo)
        Me.TabPage2.Controls.Add(Me.gsf)
        Me.TabPage2.Controls.Add(Me.bk)
        Me.TabPage2.Controls.Add(Me.yx)
        Me.TabPage2.Controls.Add(Me.gms)
        Me.TabPage2.Controls.Add(Me.store)
        Me.TabPage2.Controls.Add(Me.AutoFillPkg)
        Me.TabPage2.Controls.Add(Me.act)
        Me.TabPage2.Controls.Add(Me.pkg2)
        Me.TabPage2.Controls.Add(Me.pkg)
        Me.TabPage2.Controls.Add(Me.BanPkg)
        Me.TabPage2.Controls.Add(Me.SedFile)
        Me.TabPage2.Controls.Add(Me.InsPkg)
        Me.TabPage2.Controls.Add(Me.EnableAll)
        Me.TabPage2.Controls.Add(Me.DisableAll)
        Me.TabPage2.Controls.Add(Me.InfoApk)
        Me.TabPage2.Controls.Add(Me.FCApk)
        Me.TabPage2.Controls.Add(Me.ExtApk)
        Me.TabPage2.Controls.Add(Me.OpenApk)
        Me.TabPage2.Controls.Add(Me.WipeApk)
        Me.TabPage2.Controls.Add(Me.UniApk)
        Me.TabPage2.Controls.Add(Me.KeepDataApk)
        Me.TabPage2.Controls.Add(Me.EnablePkg)
        Me.TabPage2.Controls.Add(Me.MaterialButton1)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        '
        'LogInfo
        '
        resources.ApplyResources(Me.LogInfo, "LogInfo")
        Me.LogInfo.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.LogInfo.Depth = 0
        Me.LogInfo.HighEmphasis = True
        Me.LogInfo.Icon = My.Resources.Resources.clipboard_text_outline
        Me.LogInfo.MouseState = MaterialSkin.MouseState.HOVER
        Me.LogInfo.Name = "LogInfo"
        Me.LogInfo.NoAccentTextColor = System.Drawing.Color.Empty
        Me.LogInfo.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.LogInfo.UseAccentColor = False
        Me.LogInfo.UseVisualStyleBackColor = True
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'ChooseAll
        '
        resources.ApplyResources(Me.ChooseAll, "ChooseAll")
        Me.ChooseAll.Depth = 0
        Me.ChooseAll.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.ChooseAll.MouseState = MaterialSkin.MouseState.HOVER
        Me.ChooseAll.Name = "ChooseAll"
        Me.ChooseAll.Ripple = True
        Me.ChooseAll.UseVisualStyleBackColor = True
        '
        'bt
        '
        resources.ApplyResources(Me.bt, "bt")
        Me.bt.Depth = 0
        Me.bt.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.bt.MouseState = MaterialSkin.MouseState.HOVER
        Me.bt.Name = "bt"
        Me.bt.ReadOnly = False
        Me.bt.Ripple = True
        Me.bt.UseVisualStyleBackColor = True
        '
        'one
        '
        resources.ApplyResources(Me.one, "one")
        Me.one.Depth = 0
        Me.one.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.one.MouseState = MaterialSkin.MouseState.HOVER
        Me.one.Name = "one"
        Me.one.ReadOnly = False
        Me.one.Ripple = True
        Me.one.UseVisualStyleBackColor = True
        '
        'pay
        '
        resources.ApplyResources(Me.pay, "pay")
        Me.pay.Depth = 0
        Me.pay.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.pay.MouseState = MaterialSkin.MouseState.HOVER
        Me.pay.Name = "pay"
        Me.pay.ReadOnly = False
        Me.pay.Ripple = True
        Me.pay.UseVisualStyleBackColor = True
        '
        'ytb
        '
        resources.ApplyResources(Me.ytb, "ytb")
        Me.ytb.Depth = 0
        Me.ytb.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.ytb.MouseState = MaterialSkin.MouseState.HOVER
        Me.ytb.Name = "ytb"
        Me.ytb.ReadOnly = False
        Me.ytb.Ripple = True
        Me.ytb.UseVisualStyleBackColor = True
        '
        'dy
        '
        resources.ApplyResources(Me.dy, "dy")
        Me.dy.Depth = 0
        Me.dy.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.dy.MouseState = MaterialSkin.MouseState.HOVER
        Me.dy.Name = "dy"
        Me.dy.ReadOnly = False
        Me.dy.Ripple = True
        Me.dy.UseVisualStyleBackColor = True
        '
        'dri
        '
        resources.ApplyResources(Me.dri, "dri")
        Me.dri.Depth = 0
        Me.dri.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.dri.MouseState = MaterialSkin.MouseState.HOVER
        Me.dri.Name = "dri"
        Me.dri.ReadOnly = False
        Me.dri.Ripple = True
        Me.dri.UseVisualStyleBackColor = True
        '
        'duo
        '
        resources.ApplyResources(Me.duo, "duo")
        Me.duo.Depth = 0
        Me.duo.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.duo.MouseState = MaterialSkin.MouseState.HOVER
        Me.duo.Name = "duo"
        Me.duo.ReadOnly = False
        Me.duo.Ripple = True
        Me.duo.UseVisualStyleBackColor = True
        '
        'gb
        '
        resources.ApplyResources(Me.gb, "gb")
        Me.gb.Depth = 0
        Me.gb.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.gb.MouseState = MaterialSkin.MouseState.HOVER
        Me.gb.Name = "gb"
        Me.gb.ReadOnly = False
        Me.gb.Ripple = True
        Me.gb.UseVisualStyleBackColor = True
        '
        'chm
        '
        resources.ApplyResources(Me.chm, "chm")
        Me.chm.Depth = 0
        Me.chm.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.chm.MouseState = MaterialSkin.MouseState.HOVER
        Me.chm.Name = "chm"
        Me.chm.ReadOnly = False
        Me.chm.Ripple = True
        Me.chm.UseVisualStyleBackColor = True
        '
        'yy
        '
        resources.ApplyResources(Me.yy, "yy")
        Me.yy.Depth = 0
        Me.yy.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.yy.MouseState = MaterialSkin.MouseState.HOVER
        Me.yy.Name = "yy"
        Me.yy.ReadOnly = False
        Me.yy.Ripple = True
        Me.yy.UseVisualStyleBackColor = True
        '
        'map
        '
        resources.ApplyResources(Me.map, "map")
        Me.map.Depth = 0
        Me.map.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.map.MouseState = MaterialSkin.MouseState.HOVER
        Me.map.Name = "map"
        Me.map.ReadOnly = False
        Me.map.Ripple = True
        Me.map.UseVisualStyleBackColor = True
        '
        'xc
        '
        resources.ApplyResources(Me.xc, "xc")
        Me.xc.Depth = 0
        Me.xc.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.xc.MouseState = MaterialSkin.MouseState.HOVER
        Me.xc.Name = "xc"
        Me.xc.ReadOnly = False
        Me.xc.Ripple = True
        Me.xc.UseVisualStyleBackColor = True
        '
        'sousuo
        '
        resources.ApplyResources(Me.sousuo, "sousuo")
        Me.sousuo.Depth = 0
        Me.sousuo.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.sousuo.MouseState = MaterialSkin.MouseState.HOVER
        Me.sousuo.Name = "sousuo"
        Me.sousuo.ReadOnly = False
        Me.sousuo.Ripple = True
        Me.sousuo.UseVisualStyleBackColor = True
        '
        'gsf
        '
        resources.ApplyResources(Me.gsf, "gsf")
        Me.gsf.Depth = 0
        Me.gsf.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.gsf.MouseState = MaterialSkin.MouseState.HOVER
        Me.gsf.Name = "gsf"
        Me.gsf.ReadOnly = False
        Me.gsf.Ripple = True
        Me.gsf.UseVisualStyleBackColor = True
        '
        'bk
        '
        resources.ApplyResources(Me.bk, "bk")
        Me.bk.Depth = 0
        Me.bk.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.bk.MouseState = MaterialSkin.MouseState.HOVER
        Me.bk.Name = "bk"
        Me.bk.ReadOnly = False
        Me.bk.Ripple = True
        Me.bk.UseVisualStyleBackColor = True
        '
        'yx
        '
        resources.ApplyResources(Me.yx, "yx")
        Me.yx.Depth = 0
        Me.yx.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.yx.MouseState = MaterialSkin.MouseState.HOVER
        Me.yx.Name = "yx"
        Me.yx.ReadOnly = False
        Me.yx.Ripple = True
        Me.yx.UseVisualStyleBackColor = True
        '
        'gms
        '
        resources.ApplyResources(Me.gms, "gms")
        Me.gms.Depth = 0
        Me.gms.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.gms.MouseState = MaterialSkin.MouseState.HOVER
        Me.gms.Name = "gms"
        Me.gms.ReadOnly = False
        Me.gms.Ripple = True
        Me.gms.UseVisualStyleBackColor = True
        '
        'store
        '
        resources.ApplyResources(Me.store, "store")
        Me.store.Depth = 0
        Me.store.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.store.MouseState = MaterialSkin.MouseState.HOVER
        Me.store.Name = "store"
        Me.store.ReadOnly = False
        Me.store.Ripple = True
        Me.store.UseVisualStyleBackColor = True
        '
        'AutoFillPkg
        '
        resources.ApplyResources(Me.AutoFillPkg, "AutoFillPkg")
        Me.AutoFillPkg.Depth = 0
        Me.AutoFillPkg.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.AutoFillPkg.MouseState = MaterialSkin.MouseState.HOVER
        Me.AutoFillPkg.Name = "AutoFillPkg"
        Me.AutoFillPkg.Ripple = True
        Me.AutoFillPkg.UseVisualStyleBackColor = True
        '
        'act
        '
        Me.act.AnimateReadOnly = False
        Me.act.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.act.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        resources.ApplyResources(Me.act, "act")
        Me.act.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.act.Depth = 0
        Me.act.HideSelection = True
        Me.act.LeadingIcon = Nothing
        Me.act.MaxLength = 32767
        Me.act.MouseState = MaterialSkin.MouseState.OUT
        Me.act.Name = "act"
        Me.act.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.act.ReadOnly = True
        Me.act.SelectedText = ""
        Me.act.SelectionLength = 0
        Me.act.SelectionStart = 0
        Me.act.ShortcutsEnabled = True
        Me.act.TabStop = False
        Me.act.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.act.TrailingIcon = Nothing
        Me.act.UseSystemPasswordChar = False
        '
        'pkg2
        '
        Me.pkg2.AnimateReadOnly = False
        Me.pkg2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.pkg2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        resources.ApplyResources(Me.pkg2, "pkg2")
        Me.pkg2.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.pkg2.Depth = 0
        Me.pkg2.HideSelection = True
        Me.pkg2.LeadingIcon = Nothing
        Me.pkg2.MaxLength = 32767
        Me.pkg2.MouseState = MaterialSkin.MouseState.OUT
        Me.pkg2.Name = "pkg2"
        Me.pkg2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.pkg2.ReadOnly = True
        Me.pkg2.SelectedText = ""
        Me.pkg2.SelectionLength = 0
        Me.pkg2.SelectionStart = 0
        Me.pkg2.ShortcutsEnabled = True
        Me.pkg2.TabStop = False
        Me.pkg2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.pkg2.TrailingIcon = Nothing
        Me.pkg2.UseSystemPasswordChar = False
        '
        'pkg
        '
        Me.pkg.AnimateReadOnly = False
        Me.pkg.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.pkg.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        resources.ApplyResources(Me.pkg, "pkg")
        Me.pkg.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.pkg.Depth = 0
        Me.pkg.HideSelection = True
        Me.pkg.LeadingIcon = Nothing
        Me.pkg.MaxLength = 32767
        Me.pkg.MouseState = MaterialSkin.MouseState.OUT
        Me.pkg.Name = "pkg"
        Me.pkg.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.pkg.ReadOnly = False
        Me.pkg.SelectedText = ""
        Me.pkg.SelectionLength = 0
        Me.pkg.SelectionStart = 0
        Me.pkg.ShortcutsEnabled = True
        Me.pkg.TabStop = False
        Me.pkg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.pkg.TrailingIcon = Nothing
        Me.pkg.UseSystemPasswordChar = False
        '
        'BanPkg
        '
        resources.ApplyResources(Me.BanPkg, "BanPkg")
        Me.BanPkg.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.BanPkg.Depth = 0
        Me.BanPkg.HighEmphasis = True
        Me.BanPkg.Icon = My.Resources.Resources.cancel
        Me.BanPkg.MouseState = MaterialSkin.MouseState.HOVER
        Me.BanPkg.Name = "BanPkg"
        Me.BanPkg.NoAccentTextColor = System.Drawing.Color.Empty
        Me.BanPkg.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.BanPkg.UseAccentColor = False
        Me.BanPkg.UseVisualStyleBackColor = True
        '
        'SedFile
        '
        resources.ApplyResources(Me.SedFile, "SedFile")
        Me.SedFile.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.SedFile.Depth = 0
        Me.SedFile.HighEmphasis = True
        Me.SedFile.Icon = My.Resources.Resources.folder_arrow_right_outline
        Me.SedFile.MouseState = MaterialSkin.MouseState.HOVER
        Me.SedFile.Name = "SedFile"
        Me.SedFile.NoAccentTextColor = System.Drawing.Color.Empty
        Me.SedFile.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.SedFile.UseAccentColor = False
        Me.SedFile.UseVisualStyleBackColor = True
        '
        'InsPkg
        '
        resources.ApplyResources(Me.InsPkg, "InsPkg")
        Me.InsPkg.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.InsPkg.Depth = 0
        Me.InsPkg.HighEmphasis = True
        Me.InsPkg.Icon = My.Resources.Resources.android
        Me.InsPkg.MouseState = MaterialSkin.MouseState.HOVER
        Me.InsPkg.Name = "InsPkg"
        Me.InsPkg.NoAccentTextColor = System.Drawing.Color.Empty
        Me.InsPkg.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.InsPkg.UseAccentColor = False
        Me.InsPkg.UseVisualStyleBackColor = True
        '
        'EnableAll
        '
        resources.ApplyResources(Me.EnableAll, "EnableAll")
        Me.EnableAll.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.EnableAll.Depth = 0
        Me.EnableAll.HighEmphasis = True
        Me.EnableAll.Icon = My.Resources.Resources.check
        Me.EnableAll.MouseState = MaterialSkin.MouseState.HOVER
        Me.EnableAll.Name = "EnableAll"
        Me.EnableAll.NoAccentTextColor = System.Drawing.Color.Empty
        Me.EnableAll.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.EnableAll.UseAccentColor = False
        Me.EnableAll.UseVisualStyleBackColor = True
        '
        'DisableAll
        '
        resources.ApplyResources(Me.DisableAll, "DisableAll")
        Me.DisableAll.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.DisableAll.Depth = 0
        Me.DisableAll.HighEmphasis = True
        Me.DisableAll.Icon = My.Resources.Resources.cancel
        Me.DisableAll.MouseState = MaterialSkin.MouseState.HOVER
        Me.DisableAll.Name = "DisableAll"
        Me.DisableAll.NoAccentTextColor = System.Drawing.Color.Empty
        Me.DisableAll.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.DisableAll.UseAccentColor = False
        Me.DisableAll.UseVisualStyleBackColor = True
        '
        'InfoApk
        '
        resources.ApplyResources(Me.InfoApk, "InfoApk")
        Me.InfoApk.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.InfoApk.Depth = 0
        Me.InfoApk.HighEmphasis = True
        Me.InfoApk.Icon = My.Resources.Resources.information_outline
        Me.InfoApk.MouseState = MaterialSkin.MouseState.HOVER
        Me.InfoApk.Name = "InfoApk"
        Me.InfoApk.NoAccentTextColor = System.Drawing.Color.Empty
        Me.InfoApk.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.InfoApk.UseAccentColor = False
        Me.InfoApk.UseVisualStyleBackColor = True
        '
        'FCApk
        '
        resources.ApplyResources(Me.FCApk, "FCApk")
        Me.FCApk.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.FCApk.Depth = 0
        Me.FCApk.HighEmphasis = True
        Me.FCApk.Icon = My.Resources.Resources.stop_circle_outline
        Me.FCApk.MouseState = MaterialSkin.MouseState.HOVER
        Me.FCApk.Name = "FCApk"
        Me.FCApk.NoAccentTextColor = System.Drawing.Color.Empty
        Me.FCApk.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.FCApk.UseAccentColor = False
        Me.FCApk.UseVisualStyleBackColor = True
        '
        'ExtApk
        '
        resources.ApplyResources(Me.ExtApk, "ExtApk")
        Me.ExtApk.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.ExtApk.Depth = 0
        Me.ExtApk.HighEmphasis = True
        Me.ExtApk.Icon = My.Resources.Resources.inbox_arrow_down
        Me.ExtApk.MouseState = MaterialSkin.MouseState.HOVER
        Me.ExtApk.Name = "ExtApk"
        Me.ExtApk.NoAccentTextColor = System.Drawing.Color.Empty
        Me.ExtApk.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.ExtApk.UseAccentColor = False
        Me.ExtApk.UseVisualStyleBackColor = True
        '
        'OpenApk
        '
        resources.ApplyResources(Me.OpenApk, "OpenApk")
        Me.OpenApk.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.OpenApk.Depth = 0
        Me.OpenApk.HighEmphasis = True
        Me.OpenApk.Icon = My.Resources.Resources.open_in_new
        Me.OpenApk.MouseState = MaterialSkin.MouseState.HOVER
        Me.OpenApk.Name = "OpenApk"
        Me.OpenApk.NoAccentTextColor = System.Drawing.Color.Empty
        Me.OpenApk.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.OpenApk.UseAccentColor = False
        Me.OpenApk.UseVisualStyleBackColor = True
        '
        'WipeApk
        '
        resources.ApplyResources(Me.WipeApk, "WipeApk")
        Me.WipeApk.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.WipeApk.Depth = 0
        Me.WipeApk.HighEmphasis = True
        Me.WipeApk.Icon = My.Resources.Resources.eraser
        Me.WipeApk.MouseState = MaterialSkin.MouseState.HOVER
        Me.WipeApk.Name = "WipeApk"
        Me.WipeApk.NoAccentTextColor = System.Drawing.Color.Empty
        Me.WipeApk.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.WipeApk.UseAccentColor = False
        Me.WipeApk.UseVisualStyleBackColor = True
        '
        'UniApk
        '
        resources.ApplyResources(Me.UniApk, "UniApk")
        Me.UniApk.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.UniApk.Depth = 0
        Me.UniApk.HighEmphasis = True
        Me.UniApk.Icon = My.Resources.Resources.trash_can_outline
        Me.UniApk.MouseState = MaterialSkin.MouseState.HOVER
        Me.UniApk.Name = "UniApk"
        Me.UniApk.NoAccentTextColor = System.Drawing.Color.Empty
        Me.UniApk.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.UniApk.UseAccentColor = False
        Me.UniApk.UseVisualStyleBackColor = True
        '
        'KeepDataApk
        '
        resources.ApplyResources(Me.KeepDataApk, "KeepDataApk")
        Me.KeepDataApk.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.KeepDataApk.Depth = 0
        Me.KeepDataApk.HighEmphasis = True
        Me.KeepDataApk.Icon = My.Resources.Resources.database_lock_outline
        Me.KeepDataApk.MouseState = MaterialSkin.MouseState.HOVER
        Me.KeepDataApk.Name = "KeepDataApk"
        Me.KeepDataApk.NoAccentTextColor = System.Drawing.Color.Empty
        Me.KeepDataApk.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.KeepDataApk.UseAccentColor = False
        Me.KeepDataApk.UseVisualStyleBackColor = True
        '
        'EnablePkg
        '
        resources.ApplyResources(Me.EnablePkg, "EnablePkg")
        Me.EnablePkg.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.EnablePkg.Depth = 0
        Me.EnablePkg.HighEmphasis = True
        Me.EnablePkg.Icon = My.Resources.Resources.check
        Me.EnablePkg.MouseState = MaterialSkin.MouseState.HOVER
        Me.EnablePkg.Name = "EnablePkg"
        Me.EnablePkg.NoAccentTextColor = System.Drawing.Color.Empty
        Me.EnablePkg.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.EnablePkg.UseAccentColor = False
        Me.EnablePkg.UseVisualStyleBackColor = True
        '
        'MaterialButton1
        '
        resources.ApplyResources(Me.MaterialButton1, "MaterialButton1")
        Me.MaterialButton1.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.MaterialButton1.Depth = 0
        Me.MaterialButton1.HighEmphasis = True
        Me.MaterialButton1.Icon = My.Resources.Resources.cancel
        Me.MaterialButton1.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialButton1.Name = "MaterialButton1"
        Me.MaterialButton1.NoAccentTextColor = System.Drawing.Color.Empty
        Me.MaterialButton1.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.MaterialButton1.UseAccentColor = False
        Me.MaterialButton1.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.White
        Me.TabPage4.Controls.Add(Me.MaterialComboBox1)
        Me.TabPage4.Controls.Add(Me.ResoNow)
        Me.TabPage4.Controls.Add(Me.DensNow)
        Me.TabPage4.Controls.Add(Me.ChangeDens)
        Me.TabPage4.Controls.Add(Me.RestoreDens)
        Me.TabPage4.Controls.Add(Me.ChangeReso)
        Me.TabPage4.Controls.Add(Me.RestoreReso)
        Me.TabPage4.Controls.Add(Me.DensType)
        Me.TabPage4.Controls.Add(Me.Label6)
        Me.TabPage4.Controls.Add(Me.DensNum)
        Me.TabPage4.Controls.Add(Me.ResoX)
        Me.TabPage4.Controls.Add(Me.Label5)
        Me.TabPage4.Controls.Add(Me.ResoY)
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.Name = "TabPage4"
        '
        'MaterialComboBox1
        '
        Me.MaterialComboBox1.AutoResize = False
        Me.MaterialComboBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaterialComboBox1.Depth = 0
        Me.MaterialComboBox1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.MaterialComboBox1.DropDownHeight = 174
        Me.MaterialComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MaterialComboBox1.DropDownWidth = 121
        resources.ApplyResources(Me.MaterialComboBox1, "MaterialComboBox1")
        Me.MaterialComboBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MaterialComboBox1.FormattingEnabled = True
        Me.MaterialComboBox1.Items.AddRange(New Object() {resources.GetString("MaterialComboBox1.Items"), resources.GetString("MaterialComboBox1.Items1")})
        Me.MaterialComboBox1.MouseState = MaterialSkin.MouseState.OUT
        Me.MaterialComboBox1.Name = "MaterialComboBox1"
        Me.MaterialComboBox1.StartIndex = 0
        '
        'ResoNow
        '
        resources.ApplyResources(Me.ResoNow, "ResoNow")
        Me.ResoNow.Name = "ResoNow"
        '
        'DensNow
        '
        resources.ApplyResources(Me.DensNow, "DensNow")
        Me.DensNow.Name = "DensNow"
        '
        'ChangeDens
        '
        resources.ApplyResources(Me.ChangeDens, "ChangeDens")
        Me.ChangeDens.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.ChangeDens.Depth = 0
        Me.ChangeDens.HighEmphasis = True
        Me.ChangeDens.Icon = My.Resources.Resources.check
        Me.ChangeDens.MouseState = MaterialSkin.MouseState.HOVER
        Me.ChangeDens.Name = "ChangeDens"
        Me.ChangeDens.NoAccentTextColor = System.Drawing.Color.Empty
        Me.ChangeDens.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.ChangeDens.UseAccentColor = False
        Me.ChangeDens.UseVisualStyleBackColor = True
        '
        'RestoreDens
        '
        resources.ApplyResources(Me.RestoreDens, "RestoreDens")
        Me.RestoreDens.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.RestoreDens.Depth = 0
        Me.RestoreDens.HighEmphasis = True
        Me.RestoreDens.Icon = My.Resources.Resources.restore
        Me.RestoreDens.MouseState = MaterialSkin.MouseState.HOVER
        Me.RestoreDens.Name = "RestoreDens"
        Me.RestoreDens.NoAccentTextColor = System.Drawing.Color.Empty
        Me.RestoreDens.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.RestoreDens.UseAccentColor = False
        Me.RestoreDens.UseVisualStyleBackColor = True
        '
        'ChangeReso
        '
        resources.ApplyResources(Me.ChangeReso, "ChangeReso")
        Me.ChangeReso.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.ChangeReso.Depth = 0
        Me.ChangeReso.HighEmphasis = True
        Me.ChangeReso.Icon = My.Resources.Resources.check
        Me.ChangeReso.MouseState = MaterialSkin.MouseState.HOVER
        Me.ChangeReso.Name = "ChangeReso"
        Me.ChangeReso.NoAccentTextColor = System.Drawing.Color.Empty
        Me.ChangeReso.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.ChangeReso.UseAccentColor = False
        Me.ChangeReso.UseVisualStyleBackColor = True
        '
        'RestoreReso
        '
        resources.ApplyResources(Me.RestoreReso, "RestoreReso")
        Me.RestoreReso.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.RestoreReso.Depth = 0
        Me.RestoreReso.HighEmphasis = True
        Me.RestoreReso.Icon = My.Resources.Resources.restore
        Me.RestoreReso.MouseState = MaterialSkin.MouseState.HOVER
        Me.RestoreReso.Name = "RestoreReso"
        Me.RestoreReso.NoAccentTextColor = System.Drawing.Color.Empty
        Me.RestoreReso.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.RestoreReso.UseAccentColor = False
        Me.RestoreReso.UseVisualStyleBackColor = True
        '
        'DensType
        '
        Me.DensType.AutoResize = False
        Me.DensType.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DensType.Depth = 0
        Me.DensType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.DensType.DropDownHeight = 174
        Me.DensType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DensType.DropDownWidth = 121
        resources.ApplyResources(Me.DensType, "DensType")
        Me.DensType.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DensType.FormattingEnabled = True
        Me.DensType.Items.AddRange(New Object() {resources.GetString("DensType.Items"), resources.GetString("DensType.Items1")})
        Me.DensType.MouseState = MaterialSkin.MouseState.OUT
        Me.DensType.Name = "DensType"
        Me.DensType.StartIndex = 0
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'DensNum
        '
        Me.DensNum.AnimateReadOnly = False
        Me.DensNum.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.DensNum.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        resources.ApplyResources(Me.DensNum, "DensNum")
        Me.DensNum.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.DensNum.Depth = 0
        Me.DensNum.HideSelection = True
        Me.DensNum.LeadingIcon = Nothing
        Me.DensNum.MaxLength = 32767
        Me.DensNum.MouseState = MaterialSkin.MouseState.OUT
        Me.DensNum.Name = "DensNum"
        Me.DensNum.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.DensNum.ReadOnly = False
        Me.DensNum.SelectedText = ""
        Me.DensNum.SelectionLength = 0
        Me.DensNum.SelectionStart = 0
        Me.DensNum.ShortcutsEnabled = True
        Me.DensNum.TabStop = False
        Me.DensNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.DensNum.TrailingIcon = Nothing
        Me.DensNum.UseSystemPasswordChar = False
        '
        'ResoX
        '
        Me.ResoX.AnimateReadOnly = False
        Me.ResoX.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.ResoX.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        resources.ApplyResources(Me.ResoX, "ResoX")
        Me.ResoX.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.ResoX.Depth = 0
        Me.ResoX.HideSelection = True
        Me.ResoX.LeadingIcon = Nothing
        Me.ResoX.MaxLength = 32767
        Me.ResoX.MouseState = MaterialSkin.MouseState.OUT
        Me.ResoX.Name = "ResoX"
        Me.ResoX.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ResoX.ReadOnly = False
        Me.ResoX.SelectedText = ""
        Me.ResoX.SelectionLength = 0
        Me.ResoX.SelectionStart = 0
        Me.ResoX.ShortcutsEnabled = True
        Me.ResoX.TabStop = False
        Me.ResoX.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.ResoX.TrailingIcon = Nothing
        Me.ResoX.UseSystemPasswordChar = False
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'ResoY
        '
        Me.ResoY.AnimateReadOnly = False
        Me.ResoY.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.ResoY.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        resources.ApplyResources(Me.ResoY, "ResoY")
        Me.ResoY.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.ResoY.Depth = 0
        Me.ResoY.HideSelection = True
        Me.ResoY.LeadingIcon = Nothing
        Me.ResoY.MaxLength = 32767
        Me.ResoY.MouseState = MaterialSkin.MouseState.OUT
        Me.ResoY.Name = "ResoY"
        Me.ResoY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ResoY.ReadOnly = False
        Me.ResoY.SelectedText = ""
        Me.ResoY.SelectionLength = 0
        Me.ResoY.SelectionStart = 0
        Me.ResoY.ShortcutsEnabled = True
        Me.ResoY.TabStop = False
        Me.ResoY.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.ResoY.TrailingIcon = Nothing
        Me.ResoY.UseSystemPasswordChar = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.Controls.Add(Me.StaIconNum2)
        Me.TabPage3.Controls.Add(Me.Killx)
        Me.TabPage3.Controls.Add(Me.MaterialButton3)
        Me.TabPage3.Controls.Add(Me.IconMargin)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Controls.Add(Me.HideStaIco)
        Me.TabPage3.Controls.Add(Me.MaterialCard2)
        Me.TabPage3.Controls.Add(Me.CheckButtonZEN)
        Me.TabPage3.Controls.Add(Me.CheckButtonBAT)
        Me.TabPage3.Controls.Add(Me.CheckButtonMOBILE)
        Me.TabPage3.Controls.Add(Me.CheckButtonLOC)
        Me.TabPage3.Controls.Add(Me.nfc)
        Me.TabPage3.Controls.Add(Me.CheckBox1)
        Me.TabPage3.Controls.Add(Me.CheckButtonWLAN)
        Me.TabPage3.Controls.Add(Me.CheckButtonAIR)
        Me.TabPage3.Controls.Add(Me.CheckButtonBT)
        Me.TabPage3.Controls.Add(Me.CheckButtonear)
        Me.TabPage3.Controls.Add(Me.CheckButtoncast)
        Me.TabPage3.Controls.Add(Me.CheckButtonALARM)
        Me.TabPage3.Controls.Add(Me.CheckButtontime)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.MaterialCard1)
        Me.TabPage3.Controls.Add(Me.ExPkg)
        Me.TabPage3.Controls.Add(Me.ReBoth)
        Me.TabPage3.Controls.Add(Me.HideBoth)
        Me.TabPage3.Controls.Add(Me.HideNav)
        Me.TabPage3.Controls.Add(Me.HideSta)
        Me.TabPage3.Controls.Add(Me.Label9)
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        '
        'StaIconNum2
        '
        Me.StaIconNum2.AutoResize = False
        Me.StaIconNum2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.StaIconNum2.Depth = 0
        Me.StaIconNum2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.StaIconNum2.DropDownHeight = 432
        Me.StaIconNum2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StaIconNum2.DropDownWidth = 121
        resources.ApplyResources(Me.StaIconNum2, "StaIconNum2")
        Me.StaIconNum2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.StaIconNum2.FormattingEnabled = True
        Me.StaIconNum2.Items.AddRange(New Object() {resources.GetString("StaIconNum2.Items"), resources.GetString("StaIconNum2.Items1"), resources.GetString("StaIconNum2.Items2"), resources.GetString("StaIconNum2.Items3"), resources.GetString("StaIconNum2.Items4"), resources.GetString("StaIconNum2.Items5"), resources.GetString("StaIconNum2.Items6"), resources.GetString("StaIconNum2.Items7"), resources.GetString("StaIconNum2.Items8")})
        Me.StaIconNum2.MouseState = MaterialSkin.MouseState.OUT
        Me.StaIconNum2.Name = "StaIconNum2"
        Me.StaIconNum2.StartIndex = 0
        '
        'Killx
        '
        resources.ApplyResources(Me.Killx, "Killx")
        Me.Killx.CharacterCasing = MaterialSkin.Controls.MaterialButton.CharacterCasingEnum.Normal
        Me.Killx.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.Killx.Depth = 0
        Me.Killx.HighEmphasis = True
        Me.Killx.Icon = My.Resources.Resources.wifi_strength_3_alert
        Me.Killx.MouseState = MaterialSkin.MouseState.HOVER
        Me.Killx.Name = "Killx"
        Me.Killx.NoAccentTextColor = System.Drawing.Color.Empty
        Me.Killx.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.Killx.UseAccentColor = False
        Me.Killx.UseVisualStyleBackColor = True
        '
        'MaterialButton3
        '
        resources.ApplyResources(Me.MaterialButton3, "MaterialButton3")
        Me.MaterialButton3.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.MaterialButton3.Depth = 0
        Me.MaterialButton3.HighEmphasis = True
        Me.MaterialButton3.Icon = My.Resources.Resources.eye_off_outline
        Me.MaterialButton3.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialButton3.Name = "MaterialButton3"
        Me.MaterialButton3.NoAccentTextColor = System.Drawing.Color.Empty
        Me.MaterialButton3.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.MaterialButton3.UseAccentColor = False
        Me.MaterialButton3.UseVisualStyleBackColor = True
        '
        'IconMargin
        '
        Me.IconMargin.AutoResize = False
        Me.IconMargin.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.IconMargin.Depth = 0
        Me.IconMargin.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.IconMargin.DropDownHeight = 432
        Me.IconMargin.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.IconMargin.DropDownWidth = 121
        resources.ApplyResources(Me.IconMargin, "IconMargin")
        Me.IconMargin.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.IconMargin.FormattingEnabled = True
        Me.IconMargin.Items.AddRange(New Object() {resources.GetString("IconMargin.Items"), resources.GetString("IconMargin.Items1"), resources.GetString("IconMargin.Items2"), resources.GetString("IconMargin.Items3"), resources.GetString("IconMargin.Items4"), resources.GetString("IconMargin.Items5"), resources.GetString("IconMargin.Items6"), resources.GetString("IconMargin.Items7")})
        Me.IconMargin.MouseState = MaterialSkin.MouseState.OUT
        Me.IconMargin.Name = "IconMargin"
        Me.IconMargin.StartIndex = 0
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'HideStaIco
        '
        resources.ApplyResources(Me.HideStaIco, "HideStaIco")
        Me.HideStaIco.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.HideStaIco.Depth = 0
        Me.HideStaIco.HighEmphasis = True
        Me.HideStaIco.Icon = My.Resources.Resources.eye_off_outline
        Me.HideStaIco.MouseState = MaterialSkin.MouseState.HOVER
        Me.HideStaIco.Name = "HideStaIco"
        Me.HideStaIco.NoAccentTextColor = System.Drawing.Color.Empty
        Me.HideStaIco.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.HideStaIco.UseAccentColor = False
        Me.HideStaIco.UseVisualStyleBackColor = True
        '
        'MaterialCard2
        '
        Me.MaterialCard2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaterialCard2.Controls.Add(Me.Label11)
        Me.MaterialCard2.Depth = 0
        Me.MaterialCard2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.MaterialCard2, "MaterialCard2")
        Me.MaterialCard2.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCard2.Name = "MaterialCard2"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'CheckButtonZEN
        '
        resources.ApplyResources(Me.CheckButtonZEN, "CheckButtonZEN")
        Me.CheckButtonZEN.Depth = 0
        Me.CheckButtonZEN.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.CheckButtonZEN.MouseState = MaterialSkin.MouseState.HOVER
        Me.CheckButtonZEN.Name = "CheckButtonZEN"
        Me.CheckButtonZEN.ReadOnly = False
        Me.CheckButtonZEN.Ripple = True
        Me.CheckButtonZEN.UseVisualStyleBackColor = True
        '
        'CheckButtonBAT
        '
        resources.ApplyResources(Me.CheckButtonBAT, "CheckButtonBAT")
        Me.CheckButtonBAT.Depth = 0
        Me.CheckButtonBAT.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.CheckButtonBAT.MouseState = MaterialSkin.MouseState.HOVER
        Me.CheckButtonBAT.Name = "CheckButtonBAT"
        Me.CheckButtonBAT.ReadOnly = False
        Me.CheckButtonBAT.Ripple = True
        Me.CheckButtonBAT.UseVisualStyleBackColor = True
        '
        'CheckButtonMOBILE
        '
        resources.ApplyResources(Me.CheckButtonMOBILE, "CheckButtonMOBILE")
        Me.CheckButtonMOBILE.Depth = 0
        Me.CheckButtonMOBILE.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.CheckButtonMOBILE.MouseState = MaterialSkin.MouseState.HOVER
        Me.CheckButtonMOBILE.Name = "CheckButtonMOBILE"
        Me.CheckButtonMOBILE.ReadOnly = False
        Me.CheckButtonMOBILE.Ripple = True
        Me.CheckButtonMOBILE.UseVisualStyleBackColor = True
        '
        'CheckButtonLOC
        '
        resources.ApplyResources(Me.CheckButtonLOC, "CheckButtonLOC")
        Me.CheckButtonLOC.Depth = 0
        Me.CheckButtonLOC.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.CheckButtonLOC.MouseState = MaterialSkin.MouseState.HOVER
        Me.CheckButtonLOC.Name = "CheckButtonLOC"
        Me.CheckButtonLOC.ReadOnly = False
        Me.CheckButtonLOC.Ripple = True
        Me.CheckButtonLOC.UseVisualStyleBackColor = True
        '
        'nfc
        '
        resources.ApplyResources(Me.nfc, "nfc")
        Me.nfc.Depth = 0
        Me.nfc.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.nfc.MouseState = MaterialSkin.MouseState.HOVER
        Me.nfc.Name = "nfc"
        Me.nfc.ReadOnly = False
        Me.nfc.Ripple = True
        Me.nfc.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.Depth = 0
        Me.CheckBox1.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.CheckBox1.MouseState = MaterialSkin.MouseState.HOVER
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.ReadOnly = False
        Me.CheckBox1.Ripple = True
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckButtonWLAN
        '
        resources.ApplyResources(Me.CheckButtonWLAN, "CheckButtonWLAN")
        Me.CheckButtonWLAN.Depth = 0
        Me.CheckButtonWLAN.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.CheckButtonWLAN.MouseState = MaterialSkin.MouseState.HOVER
        Me.CheckButtonWLAN.Name = "CheckButtonWLAN"
        Me.CheckButtonWLAN.ReadOnly = False
        Me.CheckButtonWLAN.Ripple = True
        Me.CheckButtonWLAN.UseVisualStyleBackColor = True
        '
        'CheckButtonAIR
        '
        resources.ApplyResources(Me.CheckButtonAIR, "CheckButtonAIR")
        Me.CheckButtonAIR.Depth = 0
        Me.CheckButtonAIR.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.CheckButtonAIR.MouseState = MaterialSkin.MouseState.HOVER
        Me.CheckButtonAIR.Name = "CheckButtonAIR"
        Me.CheckButtonAIR.ReadOnly = False
        Me.CheckButtonAIR.Ripple = True
        Me.CheckButtonAIR.UseVisualStyleBackColor = True
        '
        'CheckButtonBT
        '
        resources.ApplyResources(Me.CheckButtonBT, "CheckButtonBT")
        Me.CheckButtonBT.Depth = 0
        Me.CheckButtonBT.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.CheckButtonBT.MouseState = MaterialSkin.MouseState.HOVER
        Me.CheckButtonBT.Name = "CheckButtonBT"
        Me.CheckButtonBT.ReadOnly = False
        Me.CheckButtonBT.Ripple = True
        Me.CheckButtonBT.UseVisualStyleBackColor = True
        '
        'CheckButtonear
        '
        resources.ApplyResources(Me.CheckButtonear, "CheckButtonear")
        Me.CheckButtonear.Depth = 0
        Me.CheckButtonear.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.CheckButtonear.MouseState = MaterialSkin.MouseState.HOVER
        Me.CheckButtonear.Name = "CheckButtonear"
        Me.CheckButtonear.ReadOnly = False
        Me.CheckButtonear.Ripple = True
        Me.CheckButtonear.UseVisualStyleBackColor = True
        '
        'CheckButtoncast
        '
        resources.ApplyResources(Me.CheckButtoncast, "CheckButtoncast")
        Me.CheckButtoncast.Depth = 0
        Me.CheckButtoncast.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.CheckButtoncast.MouseState = MaterialSkin.MouseState.HOVER
        Me.CheckButtoncast.Name = "CheckButtoncast"
        Me.CheckButtoncast.ReadOnly = False
        Me.CheckButtoncast.Ripple = True
        Me.CheckButtoncast.UseVisualStyleBackColor = True
        '
        'CheckButtonALARM
        '
        resources.ApplyResources(Me.CheckButtonALARM, "CheckButtonALARM")
        Me.CheckButtonALARM.Depth = 0
        Me.CheckButtonALARM.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.CheckButtonALARM.MouseState = MaterialSkin.MouseState.HOVER
        Me.CheckButtonALARM.Name = "CheckButtonALARM"
        Me.CheckButtonALARM.ReadOnly = False
        Me.CheckButtonALARM.Ripple = True
        Me.CheckButtonALARM.UseVisualStyleBackColor = True
        '
        'CheckButtontime
        '
        resources.ApplyResources(Me.CheckButtontime, "CheckButtontime")
        Me.CheckButtontime.Depth = 0
        Me.CheckButtontime.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.CheckButtontime.MouseState = MaterialSkin.MouseState.HOVER
        Me.CheckButtontime.Name = "CheckButtontime"
        Me.CheckButtontime.ReadOnly = False
        Me.CheckButtontime.Ripple = True
        Me.CheckButtontime.UseVisualStyleBackColor = True
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'MaterialCard1
        '
        Me.MaterialCard1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaterialCard1.Controls.Add(Me.HideNavNotice)
        Me.MaterialCard1.Depth = 0
        Me.MaterialCard1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.MaterialCard1, "MaterialCard1")
        Me.MaterialCard1.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCard1.Name = "MaterialCard1"
        '
        'HideNavNotice
        '
        resources.ApplyResources(Me.HideNavNotice, "HideNavNotice")
        Me.HideNavNotice.Name = "HideNavNotice"
        '
        'ExPkg
        '
        Me.ExPkg.AnimateReadOnly = False
        Me.ExPkg.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.ExPkg.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        resources.ApplyResources(Me.ExPkg, "ExPkg")
        Me.ExPkg.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.ExPkg.Depth = 0
        Me.ExPkg.HideSelection = True
        Me.ExPkg.LeadingIcon = Nothing
        Me.ExPkg.MaxLength = 32767
        Me.ExPkg.MouseState = MaterialSkin.MouseState.OUT
        Me.ExPkg.Name = "ExPkg"
        Me.ExPkg.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.ExPkg.ReadOnly = False
        Me.ExPkg.SelectedText = ""
        Me.ExPkg.SelectionLength = 0
        Me.ExPkg.SelectionStart = 0
        Me.ExPkg.ShortcutsEnabled = True
        Me.ExPkg.TabStop = False
        Me.ExPkg.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.ExPkg.TrailingIcon = Nothing
        Me.ExPkg.UseSystemPasswordChar = False
        '
        'ReBoth
        '
        resources.ApplyResources(Me.ReBoth, "ReBoth")
        Me.ReBoth.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.ReBoth.Depth = 0
        Me.ReBoth.HighEmphasis = True
        Me.ReBoth.Icon = My.Resources.Resources.eye_outline
        Me.ReBoth.MouseState = MaterialSkin.MouseState.HOVER
        Me.ReBoth.Name = "ReBoth"
        Me.ReBoth.NoAccentTextColor = System.Drawing.Color.Empty
        Me.ReBoth.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.ReBoth.UseAccentColor = False
        Me.ReBoth.UseVisualStyleBackColor = True
        '
        'HideBoth
        '
        resources.ApplyResources(Me.HideBoth, "HideBoth")
        Me.HideBoth.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.HideBoth.Depth = 0
        Me.HideBoth.HighEmphasis = True
        Me.HideBoth.Icon = My.Resources.Resources.eye_off_outline
        Me.HideBoth.MouseState = MaterialSkin.MouseState.HOVER
        Me.HideBoth.Name = "HideBoth"
        Me.HideBoth.NoAccentTextColor = System.Drawing.Color.Empty
        Me.HideBoth.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.HideBoth.UseAccentColor = False
        Me.HideBoth.UseVisualStyleBackColor = True
        '
        'HideNav
        '
        resources.ApplyResources(Me.HideNav, "HideNav")
        Me.HideNav.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.HideNav.Depth = 0
        Me.HideNav.HighEmphasis = True
        Me.HideNav.Icon = My.Resources.Resources.eye_off_outline
        Me.HideNav.MouseState = MaterialSkin.MouseState.HOVER
        Me.HideNav.Name = "HideNav"
        Me.HideNav.NoAccentTextColor = System.Drawing.Color.Empty
        Me.HideNav.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.HideNav.UseAccentColor = False
        Me.HideNav.UseVisualStyleBackColor = True
        '
        'HideSta
        '
        resources.ApplyResources(Me.HideSta, "HideSta")
        Me.HideSta.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.HideSta.Depth = 0
        Me.HideSta.HighEmphasis = True
        Me.HideSta.Icon = My.Resources.Resources.eye_off_outline
        Me.HideSta.MouseState = MaterialSkin.MouseState.HOVER
        Me.HideSta.Name = "HideSta"
        Me.HideSta.NoAccentTextColor = System.Drawing.Color.Empty
        Me.HideSta.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.HideSta.UseAccentColor = False
        Me.HideSta.UseVisualStyleBackColor = True
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.White
        Me.TabPage10.Controls.Add(Me.SetACCharge)
        Me.TabPage10.Controls.Add(Me.SetUSBCharge)
        Me.TabPage10.Controls.Add(Me.SampleBat)
        Me.TabPage10.Controls.Add(Me.MaterialCard9)
        Me.TabPage10.Controls.Add(Me.Label36)
        Me.TabPage10.Controls.Add(Me.BatStaStart)
        Me.TabPage10.Controls.Add(Me.RestoreBat)
        Me.TabPage10.Controls.Add(Me.SetWirelessCharge)
        Me.TabPage10.Controls.Add(Me.SetNoCharge)
        Me.TabPage10.Controls.Add(Me.ChangeBatVol)
        Me.TabPage10.Controls.Add(Me.BatVol)
        Me.TabPage10.Controls.Add(Me.ChangeBatPer)
        Me.TabPage10.Controls.Add(Me.Label15)
        Me.TabPage10.Controls.Add(Me.BatPer)
        Me.TabPage10.Controls.Add(Me.MaterialCard4)
        Me.TabPage10.Controls.Add(Me.Label14)
        resources.ApplyResources(Me.TabPage10, "TabPage10")
        Me.TabPage10.Name = "TabPage10"
        '
        'SetACCharge
        '
        resources.ApplyResources(Me.SetACCharge, "SetACCharge")
        Me.SetACCharge.Depth = 0
        Me.SetACCharge.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.SetACCharge.MouseState = MaterialSkin.MouseState.HOVER
        Me.SetACCharge.Name = "SetACCharge"
        Me.SetACCharge.Ripple = True
        Me.SetACCharge.UseVisualStyleBackColor = True
        '
        'SetUSBCharge
        '
        resources.ApplyResources(Me.SetUSBCharge, "SetUSBCharge")
        Me.SetUSBCharge.Depth = 0
        Me.SetUSBCharge.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.SetUSBCharge.MouseState = MaterialSkin.MouseState.HOVER
        Me.SetUSBCharge.Name = "SetUSBCharge"
        Me.SetUSBCharge.Ripple = True
        Me.SetUSBCharge.UseVisualStyleBackColor = True
        '
        'SampleBat
        '
        Me.SampleBat.AutoResize = False
        Me.SampleBat.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SampleBat.Depth = 0
        Me.SampleBat.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.SampleBat.DropDownHeight = 260
        Me.SampleBat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SampleBat.DropDownWidth = 121
        resources.ApplyResources(Me.SampleBat, "SampleBat")
        Me.SampleBat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SampleBat.FormattingEnabled = True
        Me.SampleBat.Items.AddRange(New Object() {resources.GetString("SampleBat.Items"), resources.GetString("SampleBat.Items1"), resources.GetString("SampleBat.Items2"), resources.GetString("SampleBat.Items3"), resources.GetString("SampleBat.Items4")})
        Me.SampleBat.MouseState = MaterialSkin.MouseState.OUT
        Me.SampleBat.Name = "SampleBat"
        Me.SampleBat.StartIndex = 1
        '
        'MaterialCard9
        '
        Me.MaterialCard9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaterialCard9.Controls.Add(Me.MaterialDivider1)
        Me.MaterialCard9.Controls.Add(Me.batSta)
        Me.MaterialCard9.Controls.Add(Me.timeSta)
        Me.MaterialCard9.Depth = 0
        Me.MaterialCard9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.MaterialCard9, "MaterialCard9")
        Me.MaterialCard9.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCard9.Name = "MaterialCard9"
        '
        'MaterialDivider1
        '
        Me.MaterialDivider1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MaterialDivider1.Depth = 0
        resources.ApplyResources(Me.MaterialDivider1, "MaterialDivider1")
        Me.MaterialDivider1.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialDivider1.Name = "MaterialDivider1"
        '
        'batSta
        '
        Me.batSta.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.batSta.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.batSta.Depth = 0
        resources.ApplyResources(Me.batSta, "batSta")
        Me.batSta.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.batSta.MouseState = MaterialSkin.MouseState.HOVER
        Me.batSta.Name = "batSta"
        '
        'timeSta
        '
        Me.timeSta.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.timeSta.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.timeSta.Depth = 0
        resources.ApplyResources(Me.timeSta, "timeSta")
        Me.timeSta.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.timeSta.MouseState = MaterialSkin.MouseState.HOVER
        Me.timeSta.Name = "timeSta"
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.Name = "Label36"
        '
        'BatStaStart
        '
        resources.ApplyResources(Me.BatStaStart, "BatStaStart")
        Me.BatStaStart.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.BatStaStart.Depth = 0
        Me.BatStaStart.HighEmphasis = True
        Me.BatStaStart.Icon = My.Resources.Resources.play
        Me.BatStaStart.MouseState = MaterialSkin.MouseState.HOVER
        Me.BatStaStart.Name = "BatStaStart"
        Me.BatStaStart.NoAccentTextColor = System.Drawing.Color.Empty
        Me.BatStaStart.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.BatStaStart.UseAccentColor = False
        Me.BatStaStart.UseVisualStyleBackColor = True
        '
        'RestoreBat
        '
        resources.ApplyResources(Me.RestoreBat, "RestoreBat")
        Me.RestoreBat.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.RestoreBat.Depth = 0
        Me.RestoreBat.HighEmphasis = True
        Me.RestoreBat.Icon = My.Resources.Resources.restore
        Me.RestoreBat.MouseState = MaterialSkin.MouseState.HOVER
        Me.RestoreBat.Name = "RestoreBat"
        Me.RestoreBat.NoAccentTextColor = System.Drawing.Color.Empty
        Me.RestoreBat.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.RestoreBat.UseAccentColor = False
        Me.RestoreBat.UseVisualStyleBackColor = True
        '
        'SetWirelessCharge
        '
        resources.ApplyResources(Me.SetWirelessCharge, "SetWirelessCharge")
        Me.SetWirelessCharge.Depth = 0
        Me.SetWirelessCharge.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.SetWirelessCharge.MouseState = MaterialSkin.MouseState.HOVER
        Me.SetWirelessCharge.Name = "SetWirelessCharge"
        Me.SetWirelessCharge.Ripple = True
        Me.SetWirelessCharge.UseVisualStyleBackColor = True
        '
        'SetNoCharge
        '
        resources.ApplyResources(Me.SetNoCharge, "SetNoCharge")
        Me.SetNoCharge.Depth = 0
        Me.SetNoCharge.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.SetNoCharge.MouseState = MaterialSkin.MouseState.HOVER
        Me.SetNoCharge.Name = "SetNoCharge"
        Me.SetNoCharge.Ripple = True
        Me.SetNoCharge.UseVisualStyleBackColor = True
        '
        'ChangeBatVol
        '
        resources.ApplyResources(Me.ChangeBatVol, "ChangeBatVol")
        Me.ChangeBatVol.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.ChangeBatVol.Depth = 0
        Me.ChangeBatVol.HighEmphasis = True
        Me.ChangeBatVol.Icon = My.Resources.Resources.check
        Me.ChangeBatVol.MouseState = MaterialSkin.MouseState.HOVER
        Me.ChangeBatVol.Name = "ChangeBatVol"
        Me.ChangeBatVol.NoAccentTextColor = System.Drawing.Color.Empty
        Me.ChangeBatVol.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.ChangeBatVol.UseAccentColor = False
        Me.ChangeBatVol.UseVisualStyleBackColor = True
        '
        'BatVol
        '
        Me.BatVol.AnimateReadOnly = False
        Me.BatVol.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.BatVol.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        resources.ApplyResources(Me.BatVol, "BatVol")
        Me.BatVol.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.BatVol.Depth = 0
        Me.BatVol.HideSelection = True
        Me.BatVol.LeadingIcon = Nothing
        Me.BatVol.MaxLength = 32767
        Me.BatVol.MouseState = MaterialSkin.MouseState.OUT
        Me.BatVol.Name = "BatVol"
        Me.BatVol.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.BatVol.ReadOnly = False
        Me.BatVol.SelectedText = ""
        Me.BatVol.SelectionLength = 0
        Me.BatVol.SelectionStart = 0
        Me.BatVol.ShortcutsEnabled = True
        Me.BatVol.TabStop = False
        Me.BatVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.BatVol.TrailingIcon = Nothing
        Me.BatVol.UseSystemPasswordChar = False
        '
        'ChangeBatPer
        '
        resources.ApplyResources(Me.ChangeBatPer, "ChangeBatPer")
        Me.ChangeBatPer.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.ChangeBatPer.Depth = 0
        Me.ChangeBatPer.HighEmphasis = True
        Me.ChangeBatPer.Icon = My.Resources.Resources.check
        Me.ChangeBatPer.MouseState = MaterialSkin.MouseState.HOVER
        Me.ChangeBatPer.Name = "ChangeBatPer"
        Me.ChangeBatPer.NoAccentTextColor = System.Drawing.Color.Empty
        Me.ChangeBatPer.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.ChangeBatPer.UseAccentColor = False
        Me.ChangeBatPer.UseVisualStyleBackColor = True
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'BatPer
        '
        Me.BatPer.AnimateReadOnly = False
        Me.BatPer.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.BatPer.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        resources.ApplyResources(Me.BatPer, "BatPer")
        Me.BatPer.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.BatPer.Depth = 0
        Me.BatPer.HideSelection = True
        Me.BatPer.LeadingIcon = Nothing
        Me.BatPer.MaxLength = 32767
        Me.BatPer.MouseState = MaterialSkin.MouseState.OUT
        Me.BatPer.Name = "BatPer"
        Me.BatPer.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.BatPer.ReadOnly = False
        Me.BatPer.SelectedText = ""
        Me.BatPer.SelectionLength = 0
        Me.BatPer.SelectionStart = 0
        Me.BatPer.ShortcutsEnabled = True
        Me.BatPer.TabStop = False
        Me.BatPer.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.BatPer.TrailingIcon = Nothing
        Me.BatPer.UseSystemPasswordChar = False
        '
        'MaterialCard4
        '
        Me.MaterialCard4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaterialCard4.Controls.Add(Me.MaterialDivider6)
        Me.MaterialCard4.Controls.Add(Me.BatSpec)
        Me.MaterialCard4.Controls.Add(Me.BatReadInfo)
        Me.MaterialCard4.Depth = 0
        Me.MaterialCard4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.MaterialCard4, "MaterialCard4")
        Me.MaterialCard4.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCard4.Name = "MaterialCard4"
        '
        'MaterialDivider6
        '
        Me.MaterialDivider6.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MaterialDivider6.Depth = 0
        resources.ApplyResources(Me.MaterialDivider6, "MaterialDivider6")
        Me.MaterialDivider6.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialDivider6.Name = "MaterialDivider6"
        '
        'BatSpec
        '
        resources.ApplyResources(Me.BatSpec, "BatSpec")
        Me.BatSpec.Name = "BatSpec"
        '
        'BatReadInfo
        '
        resources.ApplyResources(Me.BatReadInfo, "BatReadInfo")
        Me.BatReadInfo.Name = "BatReadInfo"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.White
        Me.TabPage5.Controls.Add(Me.MaterialButton4)
        Me.TabPage5.Controls.Add(Me.MaterialCard7)
        Me.TabPage5.Controls.Add(Me.AutoLockScreen)
        Me.TabPage5.Controls.Add(Me.LockScrDura)
        Me.TabPage5.Controls.Add(Me.Label28)
        Me.TabPage5.Controls.Add(Me.Label17)
        Me.TabPage5.Controls.Add(Me.Label18)
        Me.TabPage5.Controls.Add(Me.Label19)
        Me.TabPage5.Controls.Add(Me.Label20)
        Me.TabPage5.Controls.Add(Me.Label21)
        Me.TabPage5.Controls.Add(Me.Label22)
        Me.TabPage5.Controls.Add(Me.Label23)
        Me.TabPage5.Controls.Add(Me.Label25)
        Me.TabPage5.Controls.Add(Me.Label26)
        Me.TabPage5.Controls.Add(Me.Label27)
        Me.TabPage5.Controls.Add(Me.ProgAnmiSlider)
        Me.TabPage5.Controls.Add(Me.DuraAnmiSlider)
        Me.TabPage5.Controls.Add(Me.WinAnmiSlider)
        Me.TabPage5.Controls.Add(Me.MaterialCard6)
        Me.TabPage5.Controls.Add(Me.Label24)
        Me.TabPage5.Controls.Add(Me.SysFontSlider)
        Me.TabPage5.Controls.Add(Me.MaterialCard5)
        Me.TabPage5.Controls.Add(Me.Label16)
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.Name = "TabPage5"
        '
        'MaterialButton4
        '
        resources.ApplyResources(Me.MaterialButton4, "MaterialButton4")
        Me.MaterialButton4.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.MaterialButton4.Depth = 0
        Me.MaterialButton4.HighEmphasis = True
        Me.MaterialButton4.Icon = My.Resources.Resources.check
        Me.MaterialButton4.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialButton4.Name = "MaterialButton4"
        Me.MaterialButton4.NoAccentTextColor = System.Drawing.Color.Empty
        Me.MaterialButton4.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.MaterialButton4.UseAccentColor = False
        Me.MaterialButton4.UseVisualStyleBackColor = True
        '
        'MaterialCard7
        '
        Me.MaterialCard7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaterialCard7.Controls.Add(Me.LockDuraNow)
        Me.MaterialCard7.Depth = 0
        Me.MaterialCard7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.MaterialCard7, "MaterialCard7")
        Me.MaterialCard7.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCard7.Name = "MaterialCard7"
        '
        'LockDuraNow
        '
        resources.ApplyResources(Me.LockDuraNow, "LockDuraNow")
        Me.LockDuraNow.Name = "LockDuraNow"
        '
        'AutoLockScreen
        '
        resources.ApplyResources(Me.AutoLockScreen, "AutoLockScreen")
        Me.AutoLockScreen.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.AutoLockScreen.Depth = 0
        Me.AutoLockScreen.HighEmphasis = True
        Me.AutoLockScreen.Icon = My.Resources.Resources.check
        Me.AutoLockScreen.MouseState = MaterialSkin.MouseState.HOVER
        Me.AutoLockScreen.Name = "AutoLockScreen"
        Me.AutoLockScreen.NoAccentTextColor = System.Drawing.Color.Empty
        Me.AutoLockScreen.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.AutoLockScreen.UseAccentColor = False
        Me.AutoLockScreen.UseVisualStyleBackColor = True
        '
        'LockScrDura
        '
        Me.LockScrDura.AnimateReadOnly = False
        Me.LockScrDura.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.LockScrDura.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        resources.ApplyResources(Me.LockScrDura, "LockScrDura")
        Me.LockScrDura.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.LockScrDura.Depth = 0
        Me.LockScrDura.HideSelection = True
        Me.LockScrDura.LeadingIcon = Nothing
        Me.LockScrDura.MaxLength = 32767
        Me.LockScrDura.MouseState = MaterialSkin.MouseState.OUT
        Me.LockScrDura.Name = "LockScrDura"
        Me.LockScrDura.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.LockScrDura.ReadOnly = False
        Me.LockScrDura.SelectedText = ""
        Me.LockScrDura.SelectionLength = 0
        Me.LockScrDura.SelectionStart = 0
        Me.LockScrDura.ShortcutsEnabled = True
        Me.LockScrDura.TabStop = False
        Me.LockScrDura.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.LockScrDura.TrailingIcon = Nothing
        Me.LockScrDura.UseSystemPasswordChar = False
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.Name = "Label28"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Name = "Label25"
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Name = "Label26"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.Name = "Label27"
        '
        'ProgAnmiSlider
        '
        Me.ProgAnmiSlider.Depth = 0
        Me.ProgAnmiSlider.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.ProgAnmiSlider, "ProgAnmiSlider")
        Me.ProgAnmiSlider.MouseState = MaterialSkin.MouseState.HOVER
        Me.ProgAnmiSlider.Name = "ProgAnmiSlider"
        Me.ProgAnmiSlider.ShowValue = False
        Me.ProgAnmiSlider.Value = 75
        '
        'DuraAnmiSlider
        '
        Me.DuraAnmiSlider.Depth = 0
        Me.DuraAnmiSlider.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.DuraAnmiSlider, "DuraAnmiSlider")
        Me.DuraAnmiSlider.MouseState = MaterialSkin.MouseState.HOVER
        Me.DuraAnmiSlider.Name = "DuraAnmiSlider"
        Me.DuraAnmiSlider.ShowValue = False
        Me.DuraAnmiSlider.Value = 100
        '
        'WinAnmiSlider
        '
        Me.WinAnmiSlider.Depth = 0
        Me.WinAnmiSlider.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.WinAnmiSlider, "WinAnmiSlider")
        Me.WinAnmiSlider.MouseState = MaterialSkin.MouseState.HOVER
        Me.WinAnmiSlider.Name = "WinAnmiSlider"
        Me.WinAnmiSlider.ShowValue = False
        Me.WinAnmiSlider.Value = 100
        '
        'MaterialCard6
        '
        Me.MaterialCard6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaterialCard6.Controls.Add(Me.AniSpeedP)
        Me.MaterialCard6.Controls.Add(Me.AniSpeedD)
        Me.MaterialCard6.Controls.Add(Me.AniSpeedW)
        Me.MaterialCard6.Depth = 0
        Me.MaterialCard6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.MaterialCard6, "MaterialCard6")
        Me.MaterialCard6.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCard6.Name = "MaterialCard6"
        '
        'AniSpeedP
        '
        resources.ApplyResources(Me.AniSpeedP, "AniSpeedP")
        Me.AniSpeedP.Name = "AniSpeedP"
        '
        'AniSpeedD
        '
        resources.ApplyResources(Me.AniSpeedD, "AniSpeedD")
        Me.AniSpeedD.Name = "AniSpeedD"
        '
        'AniSpeedW
        '
        resources.ApplyResources(Me.AniSpeedW, "AniSpeedW")
        Me.AniSpeedW.Name = "AniSpeedW"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        '
        'SysFontSlider
        '
        Me.SysFontSlider.Depth = 0
        Me.SysFontSlider.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.SysFontSlider, "SysFontSlider")
        Me.SysFontSlider.MouseState = MaterialSkin.MouseState.HOVER
        Me.SysFontSlider.Name = "SysFontSlider"
        Me.SysFontSlider.ShowValue = False
        Me.SysFontSlider.Value = 75
        '
        'MaterialCard5
        '
        Me.MaterialCard5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaterialCard5.Controls.Add(Me.FontSetInfo)
        Me.MaterialCard5.Controls.Add(Me.FontInfo)
        Me.MaterialCard5.Depth = 0
        Me.MaterialCard5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.MaterialCard5, "MaterialCard5")
        Me.MaterialCard5.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCard5.Name = "MaterialCard5"
        '
        'FontSetInfo
        '
        resources.ApplyResources(Me.FontSetInfo, "FontSetInfo")
        Me.FontSetInfo.Name = "FontSetInfo"
        '
        'FontInfo
        '
        resources.ApplyResources(Me.FontInfo, "FontInfo")
        Me.FontInfo.Name = "FontInfo"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.White
        Me.TabPage6.Controls.Add(Me.MaterialButton14)
        Me.TabPage6.Controls.Add(Me.SAR)
        Me.TabPage6.Controls.Add(Me.Card10)
        Me.TabPage6.Controls.Add(Me.Card9)
        Me.TabPage6.Controls.Add(Me.Label31)
        Me.TabPage6.Controls.Add(Me.MaterialCard8)
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.Name = "TabPage6"
        '
        'MaterialButton14
        '
        resources.ApplyResources(Me.MaterialButton14, "MaterialButton14")
        Me.MaterialButton14.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.MaterialButton14.Depth = 0
        Me.MaterialButton14.HighEmphasis = True
        Me.MaterialButton14.Icon = My.Resources.Resources.check
        Me.MaterialButton14.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialButton14.Name = "MaterialButton14"
        Me.MaterialButton14.NoAccentTextColor = System.Drawing.Color.Empty
        Me.MaterialButton14.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.MaterialButton14.UseAccentColor = False
        Me.MaterialButton14.UseVisualStyleBackColor = True
        '
        'SAR
        '
        resources.ApplyResources(Me.SAR, "SAR")
        Me.SAR.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.SAR.Depth = 0
        Me.SAR.HighEmphasis = True
        Me.SAR.Icon = My.Resources.Resources.play
        Me.SAR.MouseState = MaterialSkin.MouseState.HOVER
        Me.SAR.Name = "SAR"
        Me.SAR.NoAccentTextColor = System.Drawing.Color.Empty
        Me.SAR.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.SAR.UseAccentColor = False
        Me.SAR.UseVisualStyleBackColor = True
        '
        'Card10
        '
        Me.Card10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Card10.Controls.Add(Me.AutoDelay)
        Me.Card10.Controls.Add(Me.Label34)
        Me.Card10.Controls.Add(Me.Label35)
        Me.Card10.Controls.Add(Me.ScriptSimu)
        Me.Card10.Controls.Add(Me.SysSimu)
        Me.Card10.Controls.Add(Me.SoftSimu)
        Me.Card10.Controls.Add(Me.BtnSimu)
        Me.Card10.Controls.Add(Me.TouchSimu)
        Me.Card10.Depth = 0
        Me.Card10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.Card10, "Card10")
        Me.Card10.MouseState = MaterialSkin.MouseState.HOVER
        Me.Card10.Name = "Card10"
        '
        'AutoDelay
        '
        resources.ApplyResources(Me.AutoDelay, "AutoDelay")
        Me.AutoDelay.Depth = 0
        Me.AutoDelay.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.AutoDelay.MouseState = MaterialSkin.MouseState.HOVER
        Me.AutoDelay.Name = "AutoDelay"
        Me.AutoDelay.Ripple = True
        Me.AutoDelay.UseVisualStyleBackColor = True
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.Name = "Label34"
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.Name = "Label35"
        '
        'ScriptSimu
        '
        resources.ApplyResources(Me.ScriptSimu, "ScriptSimu")
        Me.ScriptSimu.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.ScriptSimu.Depth = 0
        Me.ScriptSimu.HighEmphasis = True
        Me.ScriptSimu.Icon = My.Resources.Resources.script_text_outline
        Me.ScriptSimu.MouseState = MaterialSkin.MouseState.HOVER
        Me.ScriptSimu.Name = "ScriptSimu"
        Me.ScriptSimu.NoAccentTextColor = System.Drawing.Color.Empty
        Me.ScriptSimu.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.ScriptSimu.UseAccentColor = False
        Me.ScriptSimu.UseVisualStyleBackColor = True
        '
        'SysSimu
        '
        resources.ApplyResources(Me.SysSimu, "SysSimu")
        Me.SysSimu.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.SysSimu.Depth = 0
        Me.SysSimu.HighEmphasis = True
        Me.SysSimu.Icon = My.Resources.Resources.cog
        Me.SysSimu.MouseState = MaterialSkin.MouseState.HOVER
        Me.SysSimu.Name = "SysSimu"
        Me.SysSimu.NoAccentTextColor = System.Drawing.Color.Empty
        Me.SysSimu.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.SysSimu.UseAccentColor = False
        Me.SysSimu.UseVisualStyleBackColor = True
        '
        'SoftSimu
        '
        resources.ApplyResources(Me.SoftSimu, "SoftSimu")
        Me.SoftSimu.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.SoftSimu.Depth = 0
        Me.SoftSimu.HighEmphasis = True
        Me.SoftSimu.Icon = My.Resources.Resources.package_variant
        Me.SoftSimu.MouseState = MaterialSkin.MouseState.HOVER
        Me.SoftSimu.Name = "SoftSimu"
        Me.SoftSimu.NoAccentTextColor = System.Drawing.Color.Empty
        Me.SoftSimu.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.SoftSimu.UseAccentColor = False
        Me.SoftSimu.UseVisualStyleBackColor = True
        '
        'BtnSimu
        '
        resources.ApplyResources(Me.BtnSimu, "BtnSimu")
        Me.BtnSimu.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.BtnSimu.Depth = 0
        Me.BtnSimu.HighEmphasis = True
        Me.BtnSimu.Icon = My.Resources.Resources.keyboard_variant
        Me.BtnSimu.MouseState = MaterialSkin.MouseState.HOVER
        Me.BtnSimu.Name = "BtnSimu"
        Me.BtnSimu.NoAccentTextColor = System.Drawing.Color.Empty
        Me.BtnSimu.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.BtnSimu.UseAccentColor = False
        Me.BtnSimu.UseVisualStyleBackColor = True
        '
        'TouchSimu
        '
        resources.ApplyResources(Me.TouchSimu, "TouchSimu")
        Me.TouchSimu.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.TouchSimu.Depth = 0
        Me.TouchSimu.HighEmphasis = True
        Me.TouchSimu.Icon = My.Resources.Resources.gesture_tap_button
        Me.TouchSimu.MouseState = MaterialSkin.MouseState.HOVER
        Me.TouchSimu.Name = "TouchSimu"
        Me.TouchSimu.NoAccentTextColor = System.Drawing.Color.Empty
        Me.TouchSimu.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.TouchSimu.UseAccentColor = False
        Me.TouchSimu.UseVisualStyleBackColor = True
        '
        'Card9
        '
        Me.Card9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Card9.Controls.Add(Me.ReFS)
        Me.Card9.Controls.Add(Me.NewScript)
        Me.Card9.Controls.Add(Me.Label33)
        Me.Card9.Controls.Add(Me.FileBat)
        Me.Card9.Depth = 0
        Me.Card9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.Card9, "Card9")
        Me.Card9.MouseState = MaterialSkin.MouseState.HOVER
        Me.Card9.Name = "Card9"
        '
        'ReFS
        '
        resources.ApplyResources(Me.ReFS, "ReFS")
        Me.ReFS.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.ReFS.Depth = 0
        Me.ReFS.HighEmphasis = True
        Me.ReFS.Icon = My.Resources.Resources.restore
        Me.ReFS.MouseState = MaterialSkin.MouseState.HOVER
        Me.ReFS.Name = "ReFS"
        Me.ReFS.NoAccentTextColor = System.Drawing.Color.Empty
        Me.ReFS.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.ReFS.UseAccentColor = False
        Me.ReFS.UseVisualStyleBackColor = True
        '
        'NewScript
        '
        resources.ApplyResources(Me.NewScript, "NewScript")
        Me.NewScript.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.NewScript.Depth = 0
        Me.NewScript.HighEmphasis = True
        Me.NewScript.Icon = My.Resources.Resources.check
        Me.NewScript.MouseState = MaterialSkin.MouseState.HOVER
        Me.NewScript.Name = "NewScript"
        Me.NewScript.NoAccentTextColor = System.Drawing.Color.Empty
        Me.NewScript.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.NewScript.UseAccentColor = False
        Me.NewScript.UseVisualStyleBackColor = True
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.Name = "Label33"
        '
        'FileBat
        '
        resources.ApplyResources(Me.FileBat, "FileBat")
        Me.FileBat.FormattingEnabled = True
        Me.FileBat.Name = "FileBat"
        Me.FileBat.Pattern = "*.*"
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Name = "Label31"
        '
        'MaterialCard8
        '
        Me.MaterialCard8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaterialCard8.Controls.Add(Me.Label32)
        Me.MaterialCard8.Controls.Add(Me.BatScript)
        Me.MaterialCard8.Depth = 0
        Me.MaterialCard8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.MaterialCard8, "MaterialCard8")
        Me.MaterialCard8.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCard8.Name = "MaterialCard8"
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.Name = "Label32"
        '
        'BatScript
        '
        resources.ApplyResources(Me.BatScript, "BatScript")
        Me.BatScript.Name = "BatScript"
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.White
        Me.TabPage7.Controls.Add(Me.MaterialCard10)
        resources.ApplyResources(Me.TabPage7, "TabPage7")
        Me.TabPage7.Name = "TabPage7"
        '
        'MaterialCard10
        '
        Me.MaterialCard10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaterialCard10.Controls.Add(Me.commandText)
        Me.MaterialCard10.Controls.Add(Me.resultArea)
        Me.MaterialCard10.Depth = 0
        Me.MaterialCard10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.MaterialCard10, "MaterialCard10")
        Me.MaterialCard10.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCard10.Name = "MaterialCard10"
        '
        'commandText
        '
        Me.commandText.AnimateReadOnly = False
        Me.commandText.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.commandText.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        resources.ApplyResources(Me.commandText, "commandText")
        Me.commandText.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.commandText.Depth = 0
        Me.commandText.HideSelection = True
        Me.commandText.LeadingIcon = Nothing
        Me.commandText.LeaveOnEnterKey = True
        Me.commandText.MaxLength = 32767
        Me.commandText.MouseState = MaterialSkin.MouseState.OUT
        Me.commandText.Name = "commandText"
        Me.commandText.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.commandText.ReadOnly = False
        Me.commandText.SelectedText = ""
        Me.commandText.SelectionLength = 0
        Me.commandText.SelectionStart = 0
        Me.commandText.ShortcutsEnabled = True
        Me.commandText.TabStop = False
        Me.commandText.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.commandText.TrailingIcon = Nothing
        Me.commandText.UseSystemPasswordChar = False
        Me.commandText.UseTallSize = False
        '
        'resultArea
        '
        Me.resultArea.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.resultArea.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me.resultArea, "resultArea")
        Me.resultArea.ForeColor = System.Drawing.Color.Lime
        Me.resultArea.Name = "resultArea"
        Me.resultArea.ReadOnly = True
        Me.resultArea.TabStop = False
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.White
        Me.TabPage9.Controls.Add(Me.PushToPcDel)
        Me.TabPage9.Controls.Add(Me.PushToPc)
        Me.TabPage9.Controls.Add(Me.Label46)
        Me.TabPage9.Controls.Add(Me.ClearOutput)
        Me.TabPage9.Controls.Add(Me.ClearInput)
        Me.TabPage9.Controls.Add(Me.Label39)
        Me.TabPage9.Controls.Add(Me.SaveDefPage)
        Me.TabPage9.Controls.Add(Me.DSPI)
        Me.TabPage9.Controls.Add(Me.Label38)
        Me.TabPage9.Controls.Add(Me.SavaPath)
        Me.TabPage9.Controls.Add(Me.RePathOnPhone)
        Me.TabPage9.Controls.Add(Me.AllowDg)
        Me.TabPage9.Controls.Add(Me.Label37)
        Me.TabPage9.Controls.Add(Me.MaterialButton2)
        Me.TabPage9.Controls.Add(Me.SwitchTheme)
        Me.TabPage9.Controls.Add(Me.Label13)
        resources.ApplyResources(Me.TabPage9, "TabPage9")
        Me.TabPage9.Name = "TabPage9"
        '
        'PushToPcDel
        '
        resources.ApplyResources(Me.PushToPcDel, "PushToPcDel")
        Me.PushToPcDel.Depth = 0
        Me.PushToPcDel.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.PushToPcDel.MouseState = MaterialSkin.MouseState.HOVER
        Me.PushToPcDel.Name = "PushToPcDel"
        Me.PushToPcDel.Ripple = True
        Me.PushToPcDel.UseVisualStyleBackColor = True
        '
        'PushToPc
        '
        resources.ApplyResources(Me.PushToPc, "PushToPc")
        Me.PushToPc.Depth = 0
        Me.PushToPc.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.PushToPc.MouseState = MaterialSkin.MouseState.HOVER
        Me.PushToPc.Name = "PushToPc"
        Me.PushToPc.Ripple = True
        Me.PushToPc.UseVisualStyleBackColor = True
        '
        'Label46
        '
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.Name = "Label46"
        '
        'ClearOutput
        '
        resources.ApplyResources(Me.ClearOutput, "ClearOutput")
        Me.ClearOutput.Depth = 0
        Me.ClearOutput.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.ClearOutput.MouseState = MaterialSkin.MouseState.HOVER
        Me.ClearOutput.Name = "ClearOutput"
        Me.ClearOutput.Ripple = True
        Me.ClearOutput.UseVisualStyleBackColor = True
        '
        'ClearInput
        '
        resources.ApplyResources(Me.ClearInput, "ClearInput")
        Me.ClearInput.Depth = 0
        Me.ClearInput.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.ClearInput.MouseState = MaterialSkin.MouseState.HOVER
        Me.ClearInput.Name = "ClearInput"
        Me.ClearInput.Ripple = True
        Me.ClearInput.UseVisualStyleBackColor = True
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.Name = "Label39"
        '
        'SaveDefPage
        '
        resources.ApplyResources(Me.SaveDefPage, "SaveDefPage")
        Me.SaveDefPage.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.SaveDefPage.Depth = 0
        Me.SaveDefPage.HighEmphasis = True
        Me.SaveDefPage.Icon = My.Resources.Resources.check
        Me.SaveDefPage.MouseState = MaterialSkin.MouseState.HOVER
        Me.SaveDefPage.Name = "SaveDefPage"
        Me.SaveDefPage.NoAccentTextColor = System.Drawing.Color.Empty
        Me.SaveDefPage.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.SaveDefPage.UseAccentColor = False
        Me.SaveDefPage.UseVisualStyleBackColor = True
        '
        'DSPI
        '
        Me.DSPI.AutoResize = False
        Me.DSPI.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DSPI.Depth = 0
        Me.DSPI.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.DSPI.DropDownHeight = 118
        Me.DSPI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DSPI.DropDownWidth = 121
        resources.ApplyResources(Me.DSPI, "DSPI")
        Me.DSPI.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DSPI.FormattingEnabled = True
        Me.DSPI.Items.AddRange(New Object() {resources.GetString("DSPI.Items"), resources.GetString("DSPI.Items1"), resources.GetString("DSPI.Items2"), resources.GetString("DSPI.Items3"), resources.GetString("DSPI.Items4"), resources.GetString("DSPI.Items5"), resources.GetString("DSPI.Items6"), resources.GetString("DSPI.Items7")})
        Me.DSPI.MouseState = MaterialSkin.MouseState.OUT
        Me.DSPI.Name = "DSPI"
        Me.DSPI.StartIndex = 6
        Me.DSPI.UseTallSize = False
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.Name = "Label38"
        '
        'SavaPath
        '
        resources.ApplyResources(Me.SavaPath, "SavaPath")
        Me.SavaPath.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.SavaPath.Depth = 0
        Me.SavaPath.HighEmphasis = True
        Me.SavaPath.Icon = My.Resources.Resources.check
        Me.SavaPath.MouseState = MaterialSkin.MouseState.HOVER
        Me.SavaPath.Name = "SavaPath"
        Me.SavaPath.NoAccentTextColor = System.Drawing.Color.Empty
        Me.SavaPath.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.SavaPath.UseAccentColor = False
        Me.SavaPath.UseVisualStyleBackColor = True
        '
        'RePathOnPhone
        '
        Me.RePathOnPhone.AnimateReadOnly = False
        Me.RePathOnPhone.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.RePathOnPhone.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        resources.ApplyResources(Me.RePathOnPhone, "RePathOnPhone")
        Me.RePathOnPhone.CharacterCasing = System.Windows.Forms.CharacterCasing.Normal
        Me.RePathOnPhone.Depth = 0
        Me.RePathOnPhone.HideSelection = True
        Me.RePathOnPhone.LeadingIcon = Nothing
        Me.RePathOnPhone.MaxLength = 32767
        Me.RePathOnPhone.MouseState = MaterialSkin.MouseState.OUT
        Me.RePathOnPhone.Name = "RePathOnPhone"
        Me.RePathOnPhone.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.RePathOnPhone.ReadOnly = False
        Me.RePathOnPhone.SelectedText = ""
        Me.RePathOnPhone.SelectionLength = 0
        Me.RePathOnPhone.SelectionStart = 0
        Me.RePathOnPhone.ShortcutsEnabled = True
        Me.RePathOnPhone.TabStop = False
        Me.RePathOnPhone.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.RePathOnPhone.TrailingIcon = Nothing
        Me.RePathOnPhone.UseSystemPasswordChar = False
        '
        'AllowDg
        '
        resources.ApplyResources(Me.AllowDg, "AllowDg")
        Me.AllowDg.Depth = 0
        Me.AllowDg.MouseLocation = New System.Drawing.Point(-1, -1)
        Me.AllowDg.MouseState = MaterialSkin.MouseState.HOVER
        Me.AllowDg.Name = "AllowDg"
        Me.AllowDg.Ripple = True
        Me.AllowDg.UseVisualStyleBackColor = True
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.Name = "Label37"
        '
        'MaterialButton2
        '
        resources.ApplyResources(Me.MaterialButton2, "MaterialButton2")
        Me.MaterialButton2.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.MaterialButton2.Depth = 0
        Me.MaterialButton2.HighEmphasis = True
        Me.MaterialButton2.Icon = My.Resources.Resources.swap_horizontal
        Me.MaterialButton2.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialButton2.Name = "MaterialButton2"
        Me.MaterialButton2.NoAccentTextColor = System.Drawing.Color.Empty
        Me.MaterialButton2.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.MaterialButton2.UseAccentColor = False
        Me.MaterialButton2.UseVisualStyleBackColor = True
        '
        'SwitchTheme
        '
        resources.ApplyResources(Me.SwitchTheme, "SwitchTheme")
        Me.SwitchTheme.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.SwitchTheme.Depth = 0
        Me.SwitchTheme.HighEmphasis = True
        Me.SwitchTheme.Icon = My.Resources.Resources.swap_horizontal
        Me.SwitchTheme.MouseState = MaterialSkin.MouseState.HOVER
        Me.SwitchTheme.Name = "SwitchTheme"
        Me.SwitchTheme.NoAccentTextColor = System.Drawing.Color.Empty
        Me.SwitchTheme.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.SwitchTheme.UseAccentColor = False
        Me.SwitchTheme.UseVisualStyleBackColor = True
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.White
        Me.TabPage8.Controls.Add(Me.MaterialButton10)
        Me.TabPage8.Controls.Add(Me.MaterialCard12)
        Me.TabPage8.Controls.Add(Me.Label51)
        Me.TabPage8.Controls.Add(Me.MaterialButton9)
        Me.TabPage8.Controls.Add(Me.Label50)
        Me.TabPage8.Controls.Add(Me.Label48)
        Me.TabPage8.Controls.Add(Me.Label47)
        Me.TabPage8.Controls.Add(Me.MaterialCard11)
        Me.TabPage8.Controls.Add(Me.Label42)
        Me.TabPage8.Controls.Add(Me.MaterialButton8)
        Me.TabPage8.Controls.Add(Me.Label41)
        Me.TabPage8.Controls.Add(Me.Label40)
        Me.TabPage8.Controls.Add(Me.MaterialButton6)
        Me.TabPage8.Controls.Add(Me.MaterialButton7)
        resources.ApplyResources(Me.TabPage8, "TabPage8")
        Me.TabPage8.Name = "TabPage8"
        '
        'MaterialButton10
        '
        resources.ApplyResources(Me.MaterialButton10, "MaterialButton10")
        Me.MaterialButton10.CharacterCasing = MaterialSkin.Controls.MaterialButton.CharacterCasingEnum.Normal
        Me.MaterialButton10.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.MaterialButton10.Depth = 0
        Me.MaterialButton10.HighEmphasis = True
        Me.MaterialButton10.Icon = My.Resources.Resources.coolapk21
        Me.MaterialButton10.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialButton10.Name = "MaterialButton10"
        Me.MaterialButton10.NoAccentTextColor = System.Drawing.Color.Empty
        Me.MaterialButton10.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.MaterialButton10.UseAccentColor = False
        Me.MaterialButton10.UseVisualStyleBackColor = True
        '
        'MaterialCard12
        '
        Me.MaterialCard12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaterialCard12.Controls.Add(Me.Label56)
        Me.MaterialCard12.Depth = 0
        Me.MaterialCard12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.MaterialCard12, "MaterialCard12")
        Me.MaterialCard12.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCard12.Name = "MaterialCard12"
        '
        'Label56
        '
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Name = "Label56"
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.Label51, "Label51")
        Me.Label51.Name = "Label51"
        '
        'MaterialButton9
        '
        resources.ApplyResources(Me.MaterialButton9, "MaterialButton9")
        Me.MaterialButton9.CharacterCasing = MaterialSkin.Controls.MaterialButton.CharacterCasingEnum.Normal
        Me.MaterialButton9.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.MaterialButton9.Depth = 0
        Me.MaterialButton9.HighEmphasis = True
        Me.MaterialButton9.Icon = My.Resources.Resources.qqchat
        Me.MaterialButton9.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialButton9.Name = "MaterialButton9"
        Me.MaterialButton9.NoAccentTextColor = System.Drawing.Color.Empty
        Me.MaterialButton9.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.MaterialButton9.UseAccentColor = False
        Me.MaterialButton9.UseVisualStyleBackColor = True
        '
        'Label50
        '
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.Name = "Label50"
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.Name = "Label48"
        '
        'Label47
        '
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.Name = "Label47"
        '
        'MaterialCard11
        '
        Me.MaterialCard11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.MaterialCard11.Controls.Add(Me.Label49)
        Me.MaterialCard11.Controls.Add(Me.Label45)
        Me.MaterialCard11.Controls.Add(Me.Label44)
        Me.MaterialCard11.Controls.Add(Me.Label43)
        Me.MaterialCard11.Depth = 0
        Me.MaterialCard11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        resources.ApplyResources(Me.MaterialCard11, "MaterialCard11")
        Me.MaterialCard11.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialCard11.Name = "MaterialCard11"
        '
        'Label49
        '
        resources.ApplyResources(Me.Label49, "Label49")
        Me.Label49.Name = "Label49"
        '
        'Label45
        '
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.Name = "Label45"
        '
        'Label44
        '
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.Name = "Label44"
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.Name = "Label43"
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.Name = "Label42"
        '
        'MaterialButton8
        '
        resources.ApplyResources(Me.MaterialButton8, "MaterialButton8")
        Me.MaterialButton8.CharacterCasing = MaterialSkin.Controls.MaterialButton.CharacterCasingEnum.Normal
        Me.MaterialButton8.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.MaterialButton8.Depth = 0
        Me.MaterialButton8.HighEmphasis = True
        Me.MaterialButton8.Icon = My.Resources.Resources.web
        Me.MaterialButton8.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialButton8.Name = "MaterialButton8"
        Me.MaterialButton8.NoAccentTextColor = System.Drawing.Color.Empty
        Me.MaterialButton8.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.MaterialButton8.UseAccentColor = False
        Me.MaterialButton8.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.Name = "Label41"
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.WhiteSmoke
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.Name = "Label40"
        '
        'MaterialButton6
        '
        resources.ApplyResources(Me.MaterialButton6, "MaterialButton6")
        Me.MaterialButton6.CharacterCasing = MaterialSkin.Controls.MaterialButton.CharacterCasingEnum.Normal
        Me.MaterialButton6.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.MaterialButton6.Depth = 0
        Me.MaterialButton6.HighEmphasis = True
        Me.MaterialButton6.Icon = My.Resources.Resources.tv_UpPhoto__auto_scale__Level0__32x32_
        Me.MaterialButton6.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialButton6.Name = "MaterialButton6"
        Me.MaterialButton6.NoAccentTextColor = System.Drawing.Color.Empty
        Me.MaterialButton6.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.MaterialButton6.UseAccentColor = False
        Me.MaterialButton6.UseVisualStyleBackColor = True
        '
        'MaterialButton7
        '
        resources.ApplyResources(Me.MaterialButton7, "MaterialButton7")
        Me.MaterialButton7.CharacterCasing = MaterialSkin.Controls.MaterialButton.CharacterCasingEnum.Normal
        Me.MaterialButton7.Density = MaterialSkin.Controls.MaterialButton.MaterialButtonDensity.Default
        Me.MaterialButton7.Depth = 0
        Me.MaterialButton7.HighEmphasis = True
        Me.MaterialButton7.Icon = My.Resources.Resources.coolapk21
        Me.MaterialButton7.MouseState = MaterialSkin.MouseState.HOVER
        Me.MaterialButton7.Name = "MaterialButton7"
        Me.MaterialButton7.NoAccentTextColor = System.Drawing.Color.Empty
        Me.MaterialButton7.Type = MaterialSkin.Controls.MaterialButton.MaterialButtonType.Contained
        Me.MaterialButton7.UseAccentColor = False
        Me.MaterialButton7.UseVisualStyleBackColor = True
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "cellphone-screenshot.png")
        Me.ImageList2.Images.SetKeyName(1, "home-outline.png")
        Me.ImageList2.Images.SetKeyName(2, "apps.png")
        Me.ImageList2.Images.SetKeyName(3, "cog-box.png")
        Me.ImageList2.Images.SetKeyName(4, "cogs.png")
        Me.ImageList2.Images.SetKeyName(5, "clock-fast.png")
        Me.ImageList2.Images.SetKeyName(6, "information-outline.png")
        Me.ImageList2.Images.SetKeyName(7, "package-variant-closed.png")
        Me.ImageList2.Images.SetKeyName(8, "format-list-checkbox.png")
        Me.ImageList2.Images.SetKeyName(9, "hexagon-slice-6.png")
        Me.ImageList2.Images.SetKeyName(10, "cellphone.png")
        Me.ImageList2.Images.SetKeyName(11, "overscan.png")
        Me.ImageList2.Images.SetKeyName(12, "hammer-wrench.png")
        Me.ImageList2.Images.SetKeyName(13, "battery-70.png")
        Me.ImageList2.Images.SetKeyName(14, "cog-box.png")
        Me.ImageList2.Images.SetKeyName(15, "console.png")
        '
        'TimerBat
        '
        Me.TimerBat.Interval = 1000
        '
        'Main
        '
        Me.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.MaterialTabControl1)
        Me.DrawerAutoHide = False
        Me.DrawerHighlightWithAccent = False
        Me.DrawerIndicatorWidth = 3
        Me.DrawerIsOpen = True
        Me.DrawerShowIconsWhenHidden = True
        Me.DrawerTabControl = Me.MaterialTabControl1
        Me.DrawerWidth = 155
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.FormStyle = MaterialSkin.Controls.MaterialForm.FormStyles.ActionBar_48
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.Sizable = False
        Me.MaterialTabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.MaterialCard3.ResumeLayout(False)
        Me.MaterialCard3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.MaterialCard2.ResumeLayout(False)
        Me.MaterialCard1.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.MaterialCard9.ResumeLayout(False)
        Me.MaterialCard4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.MaterialCard7.ResumeLayout(False)
        Me.MaterialCard6.ResumeLayout(False)
        Me.MaterialCard6.PerformLayout()
        Me.MaterialCard5.ResumeLayout(False)
        Me.MaterialCard5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.Card10.ResumeLayout(False)
        Me.Card10.PerformLayout()
        Me.Card9.ResumeLayout(False)
        Me.MaterialCard8.ResumeLayout(False)
        Me.MaterialCard8.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.MaterialCard10.ResumeLayout(False)
        Me.MaterialCard10.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.MaterialCard12.ResumeLayout(False)
        Me.MaterialCard11.ResumeLayout(False)
        Me.MaterialCard11.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
