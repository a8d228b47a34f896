Partial Class Form_Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.WebBrowser_Help = New System.Windows.Forms.WebBrowser
        Me.TabCtrlMain = New System.Windows.Forms.TabControl
        Me.Tab_General = New System.Windows.Forms.TabPage
        Me.Button_HelpConfigVersion = New System.Windows.Forms.Button
        Me.Label_General_Version = New System.Windows.Forms.Label
        Me.Button_General_Version = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button_HelpConfigAutoStart = New System.Windows.Forms.Button
        Me.Label_ConfigAutoStart = New System.Windows.Forms.Label
        Me.CheckBox_ConfigAutoStart = New System.Windows.Forms.CheckBox
        Me.Label_Configurator = New System.Windows.Forms.Label
        Me.Tab_Display = New System.Windows.Forms.TabPage
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label_BacklightTimeOff = New System.Windows.Forms.Label
        Me.NumericUpDown_BackLightTimeOff = New System.Windows.Forms.NumericUpDown
        Me.Label_AutoBackLight = New System.Windows.Forms.Label
        Me.CheckBox_AutoBackLight = New System.Windows.Forms.CheckBox
        Me.Button_HelpAutoBacklight = New System.Windows.Forms.Button
        Me.Label_BackLight = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Button_DisplayOrientation = New System.Windows.Forms.Button
        Me.Button_HelpDisplayOrientation = New System.Windows.Forms.Button
        Me.Label_DisplayOrientation = New System.Windows.Forms.Label
        Me.Button_DisplayCalibration = New System.Windows.Forms.Button
        Me.Button_HelpDisplayCalibration = New System.Windows.Forms.Button
        Me.Label_DisplayCalibration = New System.Windows.Forms.Label
        Me.Label_Display = New System.Windows.Forms.Label
        Me.Tab_Keyboard = New System.Windows.Forms.TabPage
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.RadioButton_KeyboardChinese2 = New System.Windows.Forms.RadioButton
        Me.RadioButton_KeyboardChinese1 = New System.Windows.Forms.RadioButton
        Me.RadioButton_KeyboardSmall = New System.Windows.Forms.RadioButton
        Me.RadioButton_KeyboardLarge = New System.Windows.Forms.RadioButton
        Me.Button_HelpKeyboard = New System.Windows.Forms.Button
        Me.Label_Keyboard = New System.Windows.Forms.Label
        Me.Tab_Network = New System.Windows.Forms.TabPage
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.TextBox_LAN2_DNS2_1 = New System.Windows.Forms.TextBox
        Me.TextBox_LAN2_DNS1_1 = New System.Windows.Forms.TextBox
        Me.TextBox_LAN2_Gw1 = New System.Windows.Forms.TextBox
        Me.TextBox_LAN2_Msk1 = New System.Windows.Forms.TextBox
        Me.TextBox_LAN2_IP1 = New System.Windows.Forms.TextBox
        Me.Label_LAN2_DNS2 = New System.Windows.Forms.Label
        Me.Label_LAN2_DNS1 = New System.Windows.Forms.Label
        Me.Label_LAN2_Gateway = New System.Windows.Forms.Label
        Me.Button_HelpLAN2_DHCP = New System.Windows.Forms.Button
        Me.RadioButton_LAN2_FixIP = New System.Windows.Forms.RadioButton
        Me.RadioButton_LAN2_DHCP = New System.Windows.Forms.RadioButton
        Me.TextBox_LAN2_DNS2_4 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBox_LAN2_DNS2_3 = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.TextBox_LAN2_DNS2_2 = New System.Windows.Forms.TextBox
        Me.Button_HelpLAN2_DNS2 = New System.Windows.Forms.Button
        Me.TextBox_LAN2_DNS1_4 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.TextBox_LAN2_DNS1_3 = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.TextBox_LAN2_DNS1_2 = New System.Windows.Forms.TextBox
        Me.Button_HelpLAN2_DNS1 = New System.Windows.Forms.Button
        Me.TextBox_LAN2_Gw4 = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.TextBox_LAN2_Gw3 = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.TextBox_LAN2_Gw2 = New System.Windows.Forms.TextBox
        Me.Button_HelpLAN2_Gateway = New System.Windows.Forms.Button
        Me.TextBox_LAN2_Msk4 = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.TextBox_LAN2_Msk3 = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.TextBox_LAN2_Msk2 = New System.Windows.Forms.TextBox
        Me.Button_HelpLAN2_SubNet = New System.Windows.Forms.Button
        Me.Label_LAN2_SubNet = New System.Windows.Forms.Label
        Me.TextBox_LAN2_IP4 = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.TextBox_LAN2_IP3 = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.TextBox_LAN2_IP2 = New System.Windows.Forms.TextBox
        Me.Label_LAN2_IP = New System.Windows.Forms.Label
        Me.Button_HelpLAN2_IP = New System.Windows.Forms.Button
        Me.Label_LAN2 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.TextBox_LAN1_DNS2_1 = New System.Windows.Forms.TextBox
        Me.TextBox_LAN1_DNS1_1 = New System.Windows.Forms.TextBox
        Me.TextBox_LAN1_Gw1 = New System.Windows.Forms.TextBox
        Me.TextBox_LAN1_Msk1 = New System.Windows.Forms.TextBox
        Me.TextBox_LAN1_IP1 = New System.Windows.Forms.TextBox
        Me.Label_LAN1_DNS2 = New System.Windows.Forms.Label
        Me.Label_LAN1_DNS1 = New System.Windows.Forms.Label
        Me.Label_LAN1_Gateway = New System.Windows.Forms.Label
        Me.Button_HelpLAN1_DHCP = New System.Windows.Forms.Button
        Me.RadioButton_LAN1_FixIP = New System.Windows.Forms.RadioButton
        Me.RadioButton_LAN1_DHCP = New System.Windows.Forms.RadioButton
        Me.TextBox_LAN1_DNS2_4 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TextBox_LAN1_DNS2_3 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBox_LAN1_DNS2_2 = New System.Windows.Forms.TextBox
        Me.Button_HelpLAN1_DNS2 = New System.Windows.Forms.Button
        Me.TextBox_LAN1_DNS1_4 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox_LAN1_DNS1_3 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextBox_LAN1_DNS1_2 = New System.Windows.Forms.TextBox
        Me.Button_HelpLAN1_DNS1 = New System.Windows.Forms.Button
        Me.TextBox_LAN1_Gw4 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox_LAN1_Gw3 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBox_LAN1_Gw2 = New System.Windows.Forms.TextBox
        Me.Button_HelpLAN1_Gateway = New System.Windows.Forms.Button
        Me.TextBox_LAN1_Msk4 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox_LAN1_Msk3 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox_LAN1_Msk2 = New System.Windows.Forms.TextBox
        Me.Button_HelpLAN1_SubNet = New System.Windows.Forms.Button
        Me.Label_LAN1_SubNet = New System.Windows.Forms.Label
        Me.TextBox_LAN1_IP4 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox_LAN1_IP3 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox_LAN1_IP2 = New System.Windows.Forms.TextBox
        Me.Label_LAN1_IP = New System.Windows.Forms.Label
        Me.Button_HelpLAN1_IP = New System.Windows.Forms.Button
        Me.Label_LAN1 = New System.Windows.Forms.Label
        Me.Tab_WebVisu = New System.Windows.Forms.TabPage
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.CheckBox_WebVisuDelay = New System.Windows.Forms.CheckBox
        Me.Button_HelpWebVisuDelay = New System.Windows.Forms.Button
        Me.Label_WebVisuDelay = New System.Windows.Forms.Label
        Me.NumericUpDown_WebVisuDelay = New System.Windows.Forms.NumericUpDown
        Me.Button_HelpBrowser = New System.Windows.Forms.Button
        Me.RadioButton_WebVisuIE = New System.Windows.Forms.RadioButton
        Me.RadioButton_WebVisuAppletViewer = New System.Windows.Forms.RadioButton
        Me.RadioButton_WebVisuMicroBrowser = New System.Windows.Forms.RadioButton
        Me.Label_WebVisuViewer = New System.Windows.Forms.Label
        Me.Button_HelpWebVisuStartPage = New System.Windows.Forms.Button
        Me.TextBox_WebVisuStartPage = New System.Windows.Forms.TextBox
        Me.Label_WebVisuStartPage = New System.Windows.Forms.Label
        Me.Button_HelpWebVisuAutoStart = New System.Windows.Forms.Button
        Me.Label_WebVisuAutoStart = New System.Windows.Forms.Label
        Me.CheckBox_WebVisuAutoStart = New System.Windows.Forms.CheckBox
        Me.Label_WebVisu = New System.Windows.Forms.Label
        Me.Tab_MicroBrowser = New System.Windows.Forms.TabPage
        Me.Button_HelpMBTaskbar = New System.Windows.Forms.Button
        Me.Button_HelpMBWarning = New System.Windows.Forms.Button
        Me.CheckBox_MB_TaskBarOnTop = New System.Windows.Forms.CheckBox
        Me.Button_HelpMBTaskbarAutoHide = New System.Windows.Forms.Button
        Me.Button_HelpMBLoadMess = New System.Windows.Forms.Button
        Me.CheckBox_MB_TaskBarAutoHide = New System.Windows.Forms.CheckBox
        Me.Button_MB_WarningButton = New System.Windows.Forms.Button
        Me.Button_MB_LoadingMessage = New System.Windows.Forms.Button
        Me.Button_HelpMBCache = New System.Windows.Forms.Button
        Me.NumericUpDown_MB_ImageCache = New System.Windows.Forms.NumericUpDown
        Me.Label_MB_ImageCache = New System.Windows.Forms.Label
        Me.Button_HelpMBWinSIP = New System.Windows.Forms.Button
        Me.Button_HelpMBNoURL = New System.Windows.Forms.Button
        Me.CheckBox_MB_UseSIP = New System.Windows.Forms.CheckBox
        Me.CheckBox_MB_PromptURL = New System.Windows.Forms.CheckBox
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Button_HelpMBFullscreen1 = New System.Windows.Forms.Button
        Me.Button_HelpMBFullscreen2 = New System.Windows.Forms.Button
        Me.Button_HelpMBFullscreen3 = New System.Windows.Forms.Button
        Me.Button_HelpMBFullscreen4 = New System.Windows.Forms.Button
        Me.RadioButton_MB_Kiosk4 = New System.Windows.Forms.RadioButton
        Me.Label_MB_Kiosk3b = New System.Windows.Forms.Label
        Me.RadioButton_MB_Kiosk3 = New System.Windows.Forms.RadioButton
        Me.RadioButton_MB_Kiosk2 = New System.Windows.Forms.RadioButton
        Me.RadioButton_MB_Kiosk1 = New System.Windows.Forms.RadioButton
        Me.RadioButton_MB_Kiosk0 = New System.Windows.Forms.RadioButton
        Me.Button_HelpMBNormal = New System.Windows.Forms.Button
        Me.Label_MB_DisplayMode = New System.Windows.Forms.Label
        Me.Tab_AppletViewer = New System.Windows.Forms.TabPage
        Me.Button_AV_HelpTaskbar = New System.Windows.Forms.Button
        Me.Button_AV_HelpWinSIP = New System.Windows.Forms.Button
        Me.CheckBox_AV_TaskBarOnTop = New System.Windows.Forms.CheckBox
        Me.Button_AV_HelpTaskBarAutoHide = New System.Windows.Forms.Button
        Me.CheckBox_AV_UseSIP = New System.Windows.Forms.CheckBox
        Me.CheckBox_AV_TaskBarAutoHide = New System.Windows.Forms.CheckBox
        Me.CheckBox_AV_AntiAliasing = New System.Windows.Forms.CheckBox
        Me.Button_AV_HelpAntiAliasing = New System.Windows.Forms.Button
        Me.NumericUpDown_AV_AntiAliasing = New System.Windows.Forms.NumericUpDown
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Button_AV_HelpKiosk1 = New System.Windows.Forms.Button
        Me.RadioButton_AV_Kiosk1 = New System.Windows.Forms.RadioButton
        Me.RadioButton_AV_Kiosk0 = New System.Windows.Forms.RadioButton
        Me.Button_AV_HelpKiosk0 = New System.Windows.Forms.Button
        Me.Label_AV_DisplayMode = New System.Windows.Forms.Label
        Me.Tab_IE = New System.Windows.Forms.TabPage
        Me.Button_IE_HelpTaskBar = New System.Windows.Forms.Button
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Button_IE_HelpKiosk1 = New System.Windows.Forms.Button
        Me.RadioButton_IE_Kiosk1 = New System.Windows.Forms.RadioButton
        Me.RadioButton_IE_Kiosk0 = New System.Windows.Forms.RadioButton
        Me.Button_IE_HelpKiosk0 = New System.Windows.Forms.Button
        Me.Label_IE_DisplayMode = New System.Windows.Forms.Label
        Me.CheckBox_IE_TaskBarOnTop = New System.Windows.Forms.CheckBox
        Me.Button_IE_HelpTaskBarAutoHide = New System.Windows.Forms.Button
        Me.CheckBox_IE_TaskBarAutoHide = New System.Windows.Forms.CheckBox
        Me.Tab_WebConnect = New System.Windows.Forms.TabPage
        Me.Button_HelpWebConnectAutoStart = New System.Windows.Forms.Button
        Me.Label_WebConnectAutoStart = New System.Windows.Forms.Label
        Me.CheckBox_WebConnectAutoStart = New System.Windows.Forms.CheckBox
        Me.Tab_SEnergy = New System.Windows.Forms.TabPage
        Me.Panel_SEnergy = New System.Windows.Forms.Panel
        Me.Button_HelpSEnergy = New System.Windows.Forms.Button
        Me.Label_SEnergyAutoStart = New System.Windows.Forms.Label
        Me.CheckBox_SEnergyAutoStart = New System.Windows.Forms.CheckBox
        Me.Label_SEnergy = New System.Windows.Forms.Label
        Me.Panel_SEnergyWebVisu = New System.Windows.Forms.Panel
        Me.Button_HelpSEnergyWebVisuLocal = New System.Windows.Forms.Button
        Me.Label_SEnergyWebVisuLocal = New System.Windows.Forms.Label
        Me.CheckBox_SEnergyWebVisuLocal = New System.Windows.Forms.CheckBox
        Me.Button_HelpSEnergyWebVisuStart = New System.Windows.Forms.Button
        Me.Label_SEnergyWebVisuAutostart = New System.Windows.Forms.Label
        Me.CheckBox_SEnergyWebVisuAutoStart = New System.Windows.Forms.CheckBox
        Me.Label_SEnergyWebVisu = New System.Windows.Forms.Label
        Me.Panel_SEnergyRuntime = New System.Windows.Forms.Panel
        Me.Button_HelpSEnergyStatusSQL = New System.Windows.Forms.Button
        Me.RadioButton_SEnergyStat4 = New System.Windows.Forms.RadioButton
        Me.Button_SEnergyConfigFile = New System.Windows.Forms.Button
        Me.TextBox_SEnergyConfigFile = New System.Windows.Forms.TextBox
        Me.Button_HelpSEnergyFile = New System.Windows.Forms.Button
        Me.Label_SEnergyConfigFile = New System.Windows.Forms.Label
        Me.Button_HelpSEnergyStatus = New System.Windows.Forms.Button
        Me.Button_HelpSEnergyStatusOff = New System.Windows.Forms.Button
        Me.RadioButton_SEnergyStat3 = New System.Windows.Forms.RadioButton
        Me.Label_SEnergyStatus = New System.Windows.Forms.Label
        Me.Button_HelpSEnergyStatusVerbose = New System.Windows.Forms.Button
        Me.Button_HelpSEnergyStatusError = New System.Windows.Forms.Button
        Me.RadioButton_SEnergyStat2 = New System.Windows.Forms.RadioButton
        Me.RadioButton_SEnergyStat1 = New System.Windows.Forms.RadioButton
        Me.RadioButton_SEnergyStat0 = New System.Windows.Forms.RadioButton
        Me.Button_HelpSEnergyStatusNormal = New System.Windows.Forms.Button
        Me.Tab_VNC = New System.Windows.Forms.TabPage
        Me.Button_HelpVNCStart = New System.Windows.Forms.Button
        Me.Button_VNCStart = New System.Windows.Forms.Button
        Me.Panel_VNC = New System.Windows.Forms.Panel
        Me.Button_HelpVNCPWFull = New System.Windows.Forms.Button
        Me.TextBox_VNCPWFull = New System.Windows.Forms.TextBox
        Me.Label_VNCPWFull = New System.Windows.Forms.Label
        Me.Button_HelpVNCPWRead = New System.Windows.Forms.Button
        Me.TextBox_VNCPWRead = New System.Windows.Forms.TextBox
        Me.Label_VNCPWRead = New System.Windows.Forms.Label
        Me.Label_VNCPortWeb = New System.Windows.Forms.Label
        Me.NumericUpDown_VNCPortWeb = New System.Windows.Forms.NumericUpDown
        Me.Button_HelpVNCPortWeb = New System.Windows.Forms.Button
        Me.Label_VNCPortClient = New System.Windows.Forms.Label
        Me.NumericUpDown_VNCPortClient = New System.Windows.Forms.NumericUpDown
        Me.Button_HelpVNCClientPort = New System.Windows.Forms.Button
        Me.Button_HelpVNCAutoStart = New System.Windows.Forms.Button
        Me.Label_VNCAutoStart = New System.Windows.Forms.Label
        Me.CheckBox_VNCAutoStart = New System.Windows.Forms.CheckBox
        Me.Button_Cancel = New System.Windows.Forms.Button
        Me.Button_Exit = New System.Windows.Forms.Button
        Me.Button_Apply = New System.Windows.Forms.Button
        Me.PictureBox_Lang1 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Lang2 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Lang3 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Lang4 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Lang5 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Lang6 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Lang7 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Lang8 = New System.Windows.Forms.PictureBox
        Me.PictureBox_Lang9 = New System.Windows.Forms.PictureBox
        Me.Label_SelectedLanguage = New System.Windows.Forms.Label
        Me.Button_Help = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label20 = New System.Windows.Forms.Label
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.OpenFileDialogSEConfig = New System.Windows.Forms.OpenFileDialog
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label22 = New System.Windows.Forms.Label
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.Button9 = New System.Windows.Forms.Button
        Me.Label23 = New System.Windows.Forms.Label
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TabCtrlMain.SuspendLayout()
        Me.Tab_General.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Tab_Display.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Tab_Keyboard.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Tab_Network.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Tab_WebVisu.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Tab_MicroBrowser.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Tab_AppletViewer.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Tab_IE.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Tab_WebConnect.SuspendLayout()
        Me.Tab_SEnergy.SuspendLayout()
        Me.Panel_SEnergy.SuspendLayout()
        Me.Panel_SEnergyWebVisu.SuspendLayout()
        Me.Panel_SEnergyRuntime.SuspendLayout()
        Me.Tab_VNC.SuspendLayout()
        Me.Panel_VNC.SuspendLayout()
        Me.SuspendLayout()
        '
        'WebBrowser_Help
        '
        Me.WebBrowser_Help.Location = New System.Drawing.Point(323, 29)
        Me.WebBrowser_Help.Name = "WebBrowser_Help"
        Me.WebBrowser_Help.Size = New System.Drawing.Size(315, 397)
        '
        'TabCtrlMain
        '
        Me.TabCtrlMain.Controls.Add(Me.Tab_General)
        Me.TabCtrlMain.Controls.Add(Me.Tab_Display)
        Me.TabCtrlMain.Controls.Add(Me.Tab_Keyboard)
        Me.TabCtrlMain.Controls.Add(Me.Tab_Network)
        Me.TabCtrlMain.Controls.Add(Me.Tab_WebVisu)
        Me.TabCtrlMain.Controls.Add(Me.Tab_MicroBrowser)
        Me.TabCtrlMain.Controls.Add(Me.Tab_AppletViewer)
        Me.TabCtrlMain.Controls.Add(Me.Tab_IE)
        Me.TabCtrlMain.Controls.Add(Me.Tab_WebConnect)
        Me.TabCtrlMain.Controls.Add(Me.Tab_SEnergy)
        Me.TabCtrlMain.Controls.Add(Me.Tab_VNC)
        Me.TabCtrlMain.Location = New System.Drawing.Point(3, 29)
        Me.TabCtrlMain.Name = "TabCtrlMain"
        Me.TabCtrlMain.SelectedIndex = 0
        Me.TabCtrlMain.Size = New System.Drawing.Size(320, 397)
        Me.TabCtrlMain.TabIndex = 2
        '
        'Tab_General
        '
        Me.Tab_General.Controls.Add(Me.Button_HelpConfigVersion)
        Me.Tab_General.Controls.Add(Me.Label_General_Version)
        Me.Tab_General.Controls.Add(Me.Button_General_Version)
        Me.Tab_General.Controls.Add(Me.Panel1)
        Me.Tab_General.Location = New System.Drawing.Point(4, 25)
        Me.Tab_General.Name = "Tab_General"
        Me.Tab_General.Size = New System.Drawing.Size(312, 368)
        Me.Tab_General.Text = "Allgemein"
        '
        'Button_HelpConfigVersion
        '
        Me.Button_HelpConfigVersion.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpConfigVersion.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpConfigVersion.Location = New System.Drawing.Point(289, 92)
        Me.Button_HelpConfigVersion.Name = "Button_HelpConfigVersion"
        Me.Button_HelpConfigVersion.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpConfigVersion.TabIndex = 15
        Me.Button_HelpConfigVersion.Text = "?"
        '
        'Label_General_Version
        '
        Me.Label_General_Version.Location = New System.Drawing.Point(6, 92)
        Me.Label_General_Version.Name = "Label_General_Version"
        Me.Label_General_Version.Size = New System.Drawing.Size(175, 40)
        Me.Label_General_Version.Text = "Versionsinformation"
        '
        'Button_General_Version
        '
        Me.Button_General_Version.Location = New System.Drawing.Point(187, 92)
        Me.Button_General_Version.Name = "Button_General_Version"
        Me.Button_General_Version.Size = New System.Drawing.Size(100, 20)
        Me.Button_General_Version.TabIndex = 5
        Me.Button_General_Version.Text = "Öffnen"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.Controls.Add(Me.Button_HelpConfigAutoStart)
        Me.Panel1.Controls.Add(Me.Label_ConfigAutoStart)
        Me.Panel1.Controls.Add(Me.CheckBox_ConfigAutoStart)
        Me.Panel1.Controls.Add(Me.Label_Configurator)
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(307, 83)
        '
        'Button_HelpConfigAutoStart
        '
        Me.Button_HelpConfigAutoStart.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpConfigAutoStart.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpConfigAutoStart.Location = New System.Drawing.Point(286, 25)
        Me.Button_HelpConfigAutoStart.Name = "Button_HelpConfigAutoStart"
        Me.Button_HelpConfigAutoStart.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpConfigAutoStart.TabIndex = 12
        Me.Button_HelpConfigAutoStart.Text = "?"
        '
        'Label_ConfigAutoStart
        '
        Me.Label_ConfigAutoStart.Location = New System.Drawing.Point(29, 25)
        Me.Label_ConfigAutoStart.Name = "Label_ConfigAutoStart"
        Me.Label_ConfigAutoStart.Size = New System.Drawing.Size(255, 54)
        Me.Label_ConfigAutoStart.Text = "Lanverex PCD Web-Panel Konfigurator mit Windows starten"
        '
        'CheckBox_ConfigAutoStart
        '
        Me.CheckBox_ConfigAutoStart.Checked = True
        Me.CheckBox_ConfigAutoStart.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_ConfigAutoStart.Location = New System.Drawing.Point(3, 25)
        Me.CheckBox_ConfigAutoStart.Name = "CheckBox_ConfigAutoStart"
        Me.CheckBox_ConfigAutoStart.Size = New System.Drawing.Size(20, 25)
        Me.CheckBox_ConfigAutoStart.TabIndex = 1
        '
        'Label_Configurator
        '
        Me.Label_Configurator.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Configurator.Location = New System.Drawing.Point(0, 0)
        Me.Label_Configurator.Name = "Label_Configurator"
        Me.Label_Configurator.Size = New System.Drawing.Size(306, 20)
        Me.Label_Configurator.Text = "Lanverex PCD Web-Panel Konfigurator"
        '
        'Tab_Display
        '
        Me.Tab_Display.Controls.Add(Me.Panel7)
        Me.Tab_Display.Controls.Add(Me.Panel2)
        Me.Tab_Display.Location = New System.Drawing.Point(4, 25)
        Me.Tab_Display.Name = "Tab_Display"
        Me.Tab_Display.Size = New System.Drawing.Size(312, 368)
        Me.Tab_Display.Text = "Display"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel7.Controls.Add(Me.Label_BacklightTimeOff)
        Me.Panel7.Controls.Add(Me.NumericUpDown_BackLightTimeOff)
        Me.Panel7.Controls.Add(Me.Label_AutoBackLight)
        Me.Panel7.Controls.Add(Me.CheckBox_AutoBackLight)
        Me.Panel7.Controls.Add(Me.Button_HelpAutoBacklight)
        Me.Panel7.Controls.Add(Me.Label_BackLight)
        Me.Panel7.Location = New System.Drawing.Point(3, 152)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(307, 122)
        '
        'Label_BacklightTimeOff
        '
        Me.Label_BacklightTimeOff.Enabled = False
        Me.Label_BacklightTimeOff.Location = New System.Drawing.Point(3, 71)
        Me.Label_BacklightTimeOff.Name = "Label_BacklightTimeOff"
        Me.Label_BacklightTimeOff.Size = New System.Drawing.Size(223, 42)
        Me.Label_BacklightTimeOff.Text = "Minuten bis zur Dunkelschaltung"
        '
        'NumericUpDown_BackLightTimeOff
        '
        Me.NumericUpDown_BackLightTimeOff.Enabled = False
        Me.NumericUpDown_BackLightTimeOff.Location = New System.Drawing.Point(233, 71)
        Me.NumericUpDown_BackLightTimeOff.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_BackLightTimeOff.Name = "NumericUpDown_BackLightTimeOff"
        Me.NumericUpDown_BackLightTimeOff.Size = New System.Drawing.Size(51, 24)
        Me.NumericUpDown_BackLightTimeOff.TabIndex = 25
        Me.NumericUpDown_BackLightTimeOff.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label_AutoBackLight
        '
        Me.Label_AutoBackLight.Location = New System.Drawing.Point(28, 25)
        Me.Label_AutoBackLight.Name = "Label_AutoBackLight"
        Me.Label_AutoBackLight.Size = New System.Drawing.Size(255, 43)
        Me.Label_AutoBackLight.Text = "Display-Beleuchtung automatisch dunkel schalten"
        '
        'CheckBox_AutoBackLight
        '
        Me.CheckBox_AutoBackLight.Location = New System.Drawing.Point(2, 25)
        Me.CheckBox_AutoBackLight.Name = "CheckBox_AutoBackLight"
        Me.CheckBox_AutoBackLight.Size = New System.Drawing.Size(20, 25)
        Me.CheckBox_AutoBackLight.TabIndex = 23
        '
        'Button_HelpAutoBacklight
        '
        Me.Button_HelpAutoBacklight.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpAutoBacklight.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpAutoBacklight.Location = New System.Drawing.Point(286, 25)
        Me.Button_HelpAutoBacklight.Name = "Button_HelpAutoBacklight"
        Me.Button_HelpAutoBacklight.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpAutoBacklight.TabIndex = 12
        Me.Button_HelpAutoBacklight.Text = "?"
        '
        'Label_BackLight
        '
        Me.Label_BackLight.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_BackLight.Location = New System.Drawing.Point(0, 0)
        Me.Label_BackLight.Name = "Label_BackLight"
        Me.Label_BackLight.Size = New System.Drawing.Size(306, 20)
        Me.Label_BackLight.Text = "Display-Beleuchtung"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel2.Controls.Add(Me.Button_DisplayOrientation)
        Me.Panel2.Controls.Add(Me.Button_HelpDisplayOrientation)
        Me.Panel2.Controls.Add(Me.Label_DisplayOrientation)
        Me.Panel2.Controls.Add(Me.Button_DisplayCalibration)
        Me.Panel2.Controls.Add(Me.Button_HelpDisplayCalibration)
        Me.Panel2.Controls.Add(Me.Label_DisplayCalibration)
        Me.Panel2.Controls.Add(Me.Label_Display)
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(307, 146)
        '
        'Button_DisplayOrientation
        '
        Me.Button_DisplayOrientation.Location = New System.Drawing.Point(2, 90)
        Me.Button_DisplayOrientation.Name = "Button_DisplayOrientation"
        Me.Button_DisplayOrientation.Size = New System.Drawing.Size(92, 20)
        Me.Button_DisplayOrientation.TabIndex = 18
        Me.Button_DisplayOrientation.Text = "Drehen"
        '
        'Button_HelpDisplayOrientation
        '
        Me.Button_HelpDisplayOrientation.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpDisplayOrientation.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpDisplayOrientation.Location = New System.Drawing.Point(285, 90)
        Me.Button_HelpDisplayOrientation.Name = "Button_HelpDisplayOrientation"
        Me.Button_HelpDisplayOrientation.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpDisplayOrientation.TabIndex = 17
        Me.Button_HelpDisplayOrientation.Text = "?"
        '
        'Label_DisplayOrientation
        '
        Me.Label_DisplayOrientation.Location = New System.Drawing.Point(100, 90)
        Me.Label_DisplayOrientation.Name = "Label_DisplayOrientation"
        Me.Label_DisplayOrientation.Size = New System.Drawing.Size(183, 54)
        Me.Label_DisplayOrientation.Text = "Display-Darstellung in 90°-Schritten drehen"
        '
        'Button_DisplayCalibration
        '
        Me.Button_DisplayCalibration.Location = New System.Drawing.Point(3, 25)
        Me.Button_DisplayCalibration.Name = "Button_DisplayCalibration"
        Me.Button_DisplayCalibration.Size = New System.Drawing.Size(92, 20)
        Me.Button_DisplayCalibration.TabIndex = 15
        Me.Button_DisplayCalibration.Text = "Kalibrieren"
        '
        'Button_HelpDisplayCalibration
        '
        Me.Button_HelpDisplayCalibration.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpDisplayCalibration.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpDisplayCalibration.Location = New System.Drawing.Point(286, 25)
        Me.Button_HelpDisplayCalibration.Name = "Button_HelpDisplayCalibration"
        Me.Button_HelpDisplayCalibration.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpDisplayCalibration.TabIndex = 12
        Me.Button_HelpDisplayCalibration.Text = "?"
        '
        'Label_DisplayCalibration
        '
        Me.Label_DisplayCalibration.Location = New System.Drawing.Point(101, 25)
        Me.Label_DisplayCalibration.Name = "Label_DisplayCalibration"
        Me.Label_DisplayCalibration.Size = New System.Drawing.Size(183, 54)
        Me.Label_DisplayCalibration.Text = "Touch-Screen des Displays kalibrieren"
        '
        'Label_Display
        '
        Me.Label_Display.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Display.Location = New System.Drawing.Point(0, 0)
        Me.Label_Display.Name = "Label_Display"
        Me.Label_Display.Size = New System.Drawing.Size(306, 20)
        Me.Label_Display.Text = "Display"
        '
        'Tab_Keyboard
        '
        Me.Tab_Keyboard.Controls.Add(Me.Panel3)
        Me.Tab_Keyboard.Location = New System.Drawing.Point(4, 25)
        Me.Tab_Keyboard.Name = "Tab_Keyboard"
        Me.Tab_Keyboard.Size = New System.Drawing.Size(312, 368)
        Me.Tab_Keyboard.Text = "Tastatur"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel3.Controls.Add(Me.RadioButton_KeyboardChinese2)
        Me.Panel3.Controls.Add(Me.RadioButton_KeyboardChinese1)
        Me.Panel3.Controls.Add(Me.RadioButton_KeyboardSmall)
        Me.Panel3.Controls.Add(Me.RadioButton_KeyboardLarge)
        Me.Panel3.Controls.Add(Me.Button_HelpKeyboard)
        Me.Panel3.Controls.Add(Me.Label_Keyboard)
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(307, 120)
        '
        'RadioButton_KeyboardChinese2
        '
        Me.RadioButton_KeyboardChinese2.Location = New System.Drawing.Point(3, 100)
        Me.RadioButton_KeyboardChinese2.Name = "RadioButton_KeyboardChinese2"
        Me.RadioButton_KeyboardChinese2.Size = New System.Drawing.Size(301, 20)
        Me.RadioButton_KeyboardChinese2.TabIndex = 26
        Me.RadioButton_KeyboardChinese2.TabStop = False
        Me.RadioButton_KeyboardChinese2.Text = "Chinesisch: Phonetisch"
        '
        'RadioButton_KeyboardChinese1
        '
        Me.RadioButton_KeyboardChinese1.Location = New System.Drawing.Point(4, 75)
        Me.RadioButton_KeyboardChinese1.Name = "RadioButton_KeyboardChinese1"
        Me.RadioButton_KeyboardChinese1.Size = New System.Drawing.Size(300, 20)
        Me.RadioButton_KeyboardChinese1.TabIndex = 25
        Me.RadioButton_KeyboardChinese1.TabStop = False
        Me.RadioButton_KeyboardChinese1.Text = "Chinesisch: ChaJei"
        '
        'RadioButton_KeyboardSmall
        '
        Me.RadioButton_KeyboardSmall.Checked = True
        Me.RadioButton_KeyboardSmall.Location = New System.Drawing.Point(4, 50)
        Me.RadioButton_KeyboardSmall.Name = "RadioButton_KeyboardSmall"
        Me.RadioButton_KeyboardSmall.Size = New System.Drawing.Size(272, 20)
        Me.RadioButton_KeyboardSmall.TabIndex = 23
        Me.RadioButton_KeyboardSmall.TabStop = False
        Me.RadioButton_KeyboardSmall.Text = "Kleine Bildschirmtastatur"
        '
        'RadioButton_KeyboardLarge
        '
        Me.RadioButton_KeyboardLarge.Location = New System.Drawing.Point(4, 25)
        Me.RadioButton_KeyboardLarge.Name = "RadioButton_KeyboardLarge"
        Me.RadioButton_KeyboardLarge.Size = New System.Drawing.Size(272, 20)
        Me.RadioButton_KeyboardLarge.TabIndex = 22
        Me.RadioButton_KeyboardLarge.TabStop = False
        Me.RadioButton_KeyboardLarge.Text = "Grosse Bildschirmtastatur"
        '
        'Button_HelpKeyboard
        '
        Me.Button_HelpKeyboard.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpKeyboard.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpKeyboard.Location = New System.Drawing.Point(286, 25)
        Me.Button_HelpKeyboard.Name = "Button_HelpKeyboard"
        Me.Button_HelpKeyboard.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpKeyboard.TabIndex = 12
        Me.Button_HelpKeyboard.Text = "?"
        '
        'Label_Keyboard
        '
        Me.Label_Keyboard.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Keyboard.Location = New System.Drawing.Point(0, 0)
        Me.Label_Keyboard.Name = "Label_Keyboard"
        Me.Label_Keyboard.Size = New System.Drawing.Size(306, 20)
        Me.Label_Keyboard.Text = "Bildschirmtastatur"
        '
        'Tab_Network
        '
        Me.Tab_Network.Controls.Add(Me.Panel5)
        Me.Tab_Network.Controls.Add(Me.Panel4)
        Me.Tab_Network.Location = New System.Drawing.Point(4, 25)
        Me.Tab_Network.Name = "Tab_Network"
        Me.Tab_Network.Size = New System.Drawing.Size(312, 368)
        Me.Tab_Network.Text = "Netzwerk"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel5.Controls.Add(Me.TextBox_LAN2_DNS2_1)
        Me.Panel5.Controls.Add(Me.TextBox_LAN2_DNS1_1)
        Me.Panel5.Controls.Add(Me.TextBox_LAN2_Gw1)
        Me.Panel5.Controls.Add(Me.TextBox_LAN2_Msk1)
        Me.Panel5.Controls.Add(Me.TextBox_LAN2_IP1)
        Me.Panel5.Controls.Add(Me.Label_LAN2_DNS2)
        Me.Panel5.Controls.Add(Me.Label_LAN2_DNS1)
        Me.Panel5.Controls.Add(Me.Label_LAN2_Gateway)
        Me.Panel5.Controls.Add(Me.Button_HelpLAN2_DHCP)
        Me.Panel5.Controls.Add(Me.RadioButton_LAN2_FixIP)
        Me.Panel5.Controls.Add(Me.RadioButton_LAN2_DHCP)
        Me.Panel5.Controls.Add(Me.TextBox_LAN2_DNS2_4)
        Me.Panel5.Controls.Add(Me.Label25)
        Me.Panel5.Controls.Add(Me.TextBox_LAN2_DNS2_3)
        Me.Panel5.Controls.Add(Me.Label26)
        Me.Panel5.Controls.Add(Me.Label27)
        Me.Panel5.Controls.Add(Me.TextBox_LAN2_DNS2_2)
        Me.Panel5.Controls.Add(Me.Button_HelpLAN2_DNS2)
        Me.Panel5.Controls.Add(Me.TextBox_LAN2_DNS1_4)
        Me.Panel5.Controls.Add(Me.Label28)
        Me.Panel5.Controls.Add(Me.TextBox_LAN2_DNS1_3)
        Me.Panel5.Controls.Add(Me.Label29)
        Me.Panel5.Controls.Add(Me.Label30)
        Me.Panel5.Controls.Add(Me.TextBox_LAN2_DNS1_2)
        Me.Panel5.Controls.Add(Me.Button_HelpLAN2_DNS1)
        Me.Panel5.Controls.Add(Me.TextBox_LAN2_Gw4)
        Me.Panel5.Controls.Add(Me.Label31)
        Me.Panel5.Controls.Add(Me.TextBox_LAN2_Gw3)
        Me.Panel5.Controls.Add(Me.Label32)
        Me.Panel5.Controls.Add(Me.Label33)
        Me.Panel5.Controls.Add(Me.TextBox_LAN2_Gw2)
        Me.Panel5.Controls.Add(Me.Button_HelpLAN2_Gateway)
        Me.Panel5.Controls.Add(Me.TextBox_LAN2_Msk4)
        Me.Panel5.Controls.Add(Me.Label34)
        Me.Panel5.Controls.Add(Me.TextBox_LAN2_Msk3)
        Me.Panel5.Controls.Add(Me.Label35)
        Me.Panel5.Controls.Add(Me.Label36)
        Me.Panel5.Controls.Add(Me.TextBox_LAN2_Msk2)
        Me.Panel5.Controls.Add(Me.Button_HelpLAN2_SubNet)
        Me.Panel5.Controls.Add(Me.Label_LAN2_SubNet)
        Me.Panel5.Controls.Add(Me.TextBox_LAN2_IP4)
        Me.Panel5.Controls.Add(Me.Label38)
        Me.Panel5.Controls.Add(Me.TextBox_LAN2_IP3)
        Me.Panel5.Controls.Add(Me.Label39)
        Me.Panel5.Controls.Add(Me.Label40)
        Me.Panel5.Controls.Add(Me.TextBox_LAN2_IP2)
        Me.Panel5.Controls.Add(Me.Label_LAN2_IP)
        Me.Panel5.Controls.Add(Me.Button_HelpLAN2_IP)
        Me.Panel5.Controls.Add(Me.Label_LAN2)
        Me.Panel5.Location = New System.Drawing.Point(3, 186)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(307, 180)
        '
        'TextBox_LAN2_DNS2_1
        '
        Me.TextBox_LAN2_DNS2_1.Enabled = False
        Me.TextBox_LAN2_DNS2_1.Location = New System.Drawing.Point(124, 155)
        Me.TextBox_LAN2_DNS2_1.Name = "TextBox_LAN2_DNS2_1"
        Me.TextBox_LAN2_DNS2_1.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN2_DNS2_1.TabIndex = 19
        Me.TextBox_LAN2_DNS2_1.Text = "0"
        '
        'TextBox_LAN2_DNS1_1
        '
        Me.TextBox_LAN2_DNS1_1.Enabled = False
        Me.TextBox_LAN2_DNS1_1.Location = New System.Drawing.Point(124, 126)
        Me.TextBox_LAN2_DNS1_1.Name = "TextBox_LAN2_DNS1_1"
        Me.TextBox_LAN2_DNS1_1.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN2_DNS1_1.TabIndex = 15
        Me.TextBox_LAN2_DNS1_1.Text = "0"
        '
        'TextBox_LAN2_Gw1
        '
        Me.TextBox_LAN2_Gw1.Enabled = False
        Me.TextBox_LAN2_Gw1.Location = New System.Drawing.Point(124, 97)
        Me.TextBox_LAN2_Gw1.Name = "TextBox_LAN2_Gw1"
        Me.TextBox_LAN2_Gw1.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN2_Gw1.TabIndex = 11
        Me.TextBox_LAN2_Gw1.Text = "0"
        '
        'TextBox_LAN2_Msk1
        '
        Me.TextBox_LAN2_Msk1.Enabled = False
        Me.TextBox_LAN2_Msk1.Location = New System.Drawing.Point(124, 68)
        Me.TextBox_LAN2_Msk1.Name = "TextBox_LAN2_Msk1"
        Me.TextBox_LAN2_Msk1.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN2_Msk1.TabIndex = 7
        Me.TextBox_LAN2_Msk1.Text = "0"
        '
        'TextBox_LAN2_IP1
        '
        Me.TextBox_LAN2_IP1.Enabled = False
        Me.TextBox_LAN2_IP1.Location = New System.Drawing.Point(124, 39)
        Me.TextBox_LAN2_IP1.Name = "TextBox_LAN2_IP1"
        Me.TextBox_LAN2_IP1.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN2_IP1.TabIndex = 3
        Me.TextBox_LAN2_IP1.Text = "0"
        '
        'Label_LAN2_DNS2
        '
        Me.Label_LAN2_DNS2.Enabled = False
        Me.Label_LAN2_DNS2.Location = New System.Drawing.Point(3, 158)
        Me.Label_LAN2_DNS2.Name = "Label_LAN2_DNS2"
        Me.Label_LAN2_DNS2.Size = New System.Drawing.Size(128, 20)
        Me.Label_LAN2_DNS2.Text = "DNS-Server 2"
        '
        'Label_LAN2_DNS1
        '
        Me.Label_LAN2_DNS1.Enabled = False
        Me.Label_LAN2_DNS1.Location = New System.Drawing.Point(3, 129)
        Me.Label_LAN2_DNS1.Name = "Label_LAN2_DNS1"
        Me.Label_LAN2_DNS1.Size = New System.Drawing.Size(128, 20)
        Me.Label_LAN2_DNS1.Text = "DNS-Server 1"
        '
        'Label_LAN2_Gateway
        '
        Me.Label_LAN2_Gateway.Enabled = False
        Me.Label_LAN2_Gateway.Location = New System.Drawing.Point(3, 100)
        Me.Label_LAN2_Gateway.Name = "Label_LAN2_Gateway"
        Me.Label_LAN2_Gateway.Size = New System.Drawing.Size(128, 20)
        Me.Label_LAN2_Gateway.Text = "Standard-Gateway"
        '
        'Button_HelpLAN2_DHCP
        '
        Me.Button_HelpLAN2_DHCP.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpLAN2_DHCP.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpLAN2_DHCP.Location = New System.Drawing.Point(286, 17)
        Me.Button_HelpLAN2_DHCP.Name = "Button_HelpLAN2_DHCP"
        Me.Button_HelpLAN2_DHCP.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpLAN2_DHCP.TabIndex = 23
        Me.Button_HelpLAN2_DHCP.Text = "?"
        '
        'RadioButton_LAN2_FixIP
        '
        Me.RadioButton_LAN2_FixIP.Location = New System.Drawing.Point(124, 17)
        Me.RadioButton_LAN2_FixIP.Name = "RadioButton_LAN2_FixIP"
        Me.RadioButton_LAN2_FixIP.Size = New System.Drawing.Size(151, 20)
        Me.RadioButton_LAN2_FixIP.TabIndex = 2
        Me.RadioButton_LAN2_FixIP.TabStop = False
        Me.RadioButton_LAN2_FixIP.Text = "Fixe IP-Adresse"
        '
        'RadioButton_LAN2_DHCP
        '
        Me.RadioButton_LAN2_DHCP.Checked = True
        Me.RadioButton_LAN2_DHCP.Location = New System.Drawing.Point(3, 17)
        Me.RadioButton_LAN2_DHCP.Name = "RadioButton_LAN2_DHCP"
        Me.RadioButton_LAN2_DHCP.Size = New System.Drawing.Size(100, 20)
        Me.RadioButton_LAN2_DHCP.TabIndex = 1
        Me.RadioButton_LAN2_DHCP.TabStop = False
        Me.RadioButton_LAN2_DHCP.Text = "DHCP"
        '
        'TextBox_LAN2_DNS2_4
        '
        Me.TextBox_LAN2_DNS2_4.Enabled = False
        Me.TextBox_LAN2_DNS2_4.Location = New System.Drawing.Point(244, 155)
        Me.TextBox_LAN2_DNS2_4.Name = "TextBox_LAN2_DNS2_4"
        Me.TextBox_LAN2_DNS2_4.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN2_DNS2_4.TabIndex = 22
        Me.TextBox_LAN2_DNS2_4.Text = "0"
        '
        'Label25
        '
        Me.Label25.Enabled = False
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label25.Location = New System.Drawing.Point(234, 157)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(10, 20)
        Me.Label25.Text = "."
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox_LAN2_DNS2_3
        '
        Me.TextBox_LAN2_DNS2_3.Enabled = False
        Me.TextBox_LAN2_DNS2_3.Location = New System.Drawing.Point(204, 155)
        Me.TextBox_LAN2_DNS2_3.Name = "TextBox_LAN2_DNS2_3"
        Me.TextBox_LAN2_DNS2_3.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN2_DNS2_3.TabIndex = 21
        Me.TextBox_LAN2_DNS2_3.Text = "0"
        '
        'Label26
        '
        Me.Label26.Enabled = False
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label26.Location = New System.Drawing.Point(194, 157)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(10, 20)
        Me.Label26.Text = "."
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label27
        '
        Me.Label27.Enabled = False
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label27.Location = New System.Drawing.Point(154, 157)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(10, 20)
        Me.Label27.Text = "."
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox_LAN2_DNS2_2
        '
        Me.TextBox_LAN2_DNS2_2.Enabled = False
        Me.TextBox_LAN2_DNS2_2.Location = New System.Drawing.Point(164, 155)
        Me.TextBox_LAN2_DNS2_2.Name = "TextBox_LAN2_DNS2_2"
        Me.TextBox_LAN2_DNS2_2.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN2_DNS2_2.TabIndex = 20
        Me.TextBox_LAN2_DNS2_2.Text = "0"
        '
        'Button_HelpLAN2_DNS2
        '
        Me.Button_HelpLAN2_DNS2.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpLAN2_DNS2.Enabled = False
        Me.Button_HelpLAN2_DNS2.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpLAN2_DNS2.Location = New System.Drawing.Point(286, 155)
        Me.Button_HelpLAN2_DNS2.Name = "Button_HelpLAN2_DNS2"
        Me.Button_HelpLAN2_DNS2.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpLAN2_DNS2.TabIndex = 64
        Me.Button_HelpLAN2_DNS2.Text = "?"
        '
        'TextBox_LAN2_DNS1_4
        '
        Me.TextBox_LAN2_DNS1_4.Enabled = False
        Me.TextBox_LAN2_DNS1_4.Location = New System.Drawing.Point(244, 126)
        Me.TextBox_LAN2_DNS1_4.Name = "TextBox_LAN2_DNS1_4"
        Me.TextBox_LAN2_DNS1_4.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN2_DNS1_4.TabIndex = 18
        Me.TextBox_LAN2_DNS1_4.Text = "0"
        '
        'Label28
        '
        Me.Label28.Enabled = False
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label28.Location = New System.Drawing.Point(234, 128)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(10, 20)
        Me.Label28.Text = "."
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox_LAN2_DNS1_3
        '
        Me.TextBox_LAN2_DNS1_3.Enabled = False
        Me.TextBox_LAN2_DNS1_3.Location = New System.Drawing.Point(204, 126)
        Me.TextBox_LAN2_DNS1_3.Name = "TextBox_LAN2_DNS1_3"
        Me.TextBox_LAN2_DNS1_3.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN2_DNS1_3.TabIndex = 17
        Me.TextBox_LAN2_DNS1_3.Text = "0"
        '
        'Label29
        '
        Me.Label29.Enabled = False
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label29.Location = New System.Drawing.Point(194, 128)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(10, 20)
        Me.Label29.Text = "."
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label30
        '
        Me.Label30.Enabled = False
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label30.Location = New System.Drawing.Point(154, 128)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(10, 20)
        Me.Label30.Text = "."
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox_LAN2_DNS1_2
        '
        Me.TextBox_LAN2_DNS1_2.Enabled = False
        Me.TextBox_LAN2_DNS1_2.Location = New System.Drawing.Point(164, 126)
        Me.TextBox_LAN2_DNS1_2.Name = "TextBox_LAN2_DNS1_2"
        Me.TextBox_LAN2_DNS1_2.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN2_DNS1_2.TabIndex = 16
        Me.TextBox_LAN2_DNS1_2.Text = "0"
        '
        'Button_HelpLAN2_DNS1
        '
        Me.Button_HelpLAN2_DNS1.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpLAN2_DNS1.Enabled = False
        Me.Button_HelpLAN2_DNS1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpLAN2_DNS1.Location = New System.Drawing.Point(286, 126)
        Me.Button_HelpLAN2_DNS1.Name = "Button_HelpLAN2_DNS1"
        Me.Button_HelpLAN2_DNS1.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpLAN2_DNS1.TabIndex = 53
        Me.Button_HelpLAN2_DNS1.Text = "?"
        '
        'TextBox_LAN2_Gw4
        '
        Me.TextBox_LAN2_Gw4.Enabled = False
        Me.TextBox_LAN2_Gw4.Location = New System.Drawing.Point(244, 97)
        Me.TextBox_LAN2_Gw4.Name = "TextBox_LAN2_Gw4"
        Me.TextBox_LAN2_Gw4.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN2_Gw4.TabIndex = 14
        Me.TextBox_LAN2_Gw4.Text = "0"
        '
        'Label31
        '
        Me.Label31.Enabled = False
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label31.Location = New System.Drawing.Point(234, 99)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(10, 20)
        Me.Label31.Text = "."
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox_LAN2_Gw3
        '
        Me.TextBox_LAN2_Gw3.Enabled = False
        Me.TextBox_LAN2_Gw3.Location = New System.Drawing.Point(204, 97)
        Me.TextBox_LAN2_Gw3.Name = "TextBox_LAN2_Gw3"
        Me.TextBox_LAN2_Gw3.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN2_Gw3.TabIndex = 13
        Me.TextBox_LAN2_Gw3.Text = "0"
        '
        'Label32
        '
        Me.Label32.Enabled = False
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label32.Location = New System.Drawing.Point(194, 99)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(10, 20)
        Me.Label32.Text = "."
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label33
        '
        Me.Label33.Enabled = False
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label33.Location = New System.Drawing.Point(154, 99)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(10, 20)
        Me.Label33.Text = "."
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox_LAN2_Gw2
        '
        Me.TextBox_LAN2_Gw2.Enabled = False
        Me.TextBox_LAN2_Gw2.Location = New System.Drawing.Point(164, 97)
        Me.TextBox_LAN2_Gw2.Name = "TextBox_LAN2_Gw2"
        Me.TextBox_LAN2_Gw2.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN2_Gw2.TabIndex = 12
        Me.TextBox_LAN2_Gw2.Text = "0"
        '
        'Button_HelpLAN2_Gateway
        '
        Me.Button_HelpLAN2_Gateway.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpLAN2_Gateway.Enabled = False
        Me.Button_HelpLAN2_Gateway.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpLAN2_Gateway.Location = New System.Drawing.Point(286, 97)
        Me.Button_HelpLAN2_Gateway.Name = "Button_HelpLAN2_Gateway"
        Me.Button_HelpLAN2_Gateway.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpLAN2_Gateway.TabIndex = 42
        Me.Button_HelpLAN2_Gateway.Text = "?"
        '
        'TextBox_LAN2_Msk4
        '
        Me.TextBox_LAN2_Msk4.Enabled = False
        Me.TextBox_LAN2_Msk4.Location = New System.Drawing.Point(244, 68)
        Me.TextBox_LAN2_Msk4.Name = "TextBox_LAN2_Msk4"
        Me.TextBox_LAN2_Msk4.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN2_Msk4.TabIndex = 10
        Me.TextBox_LAN2_Msk4.Text = "0"
        '
        'Label34
        '
        Me.Label34.Enabled = False
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label34.Location = New System.Drawing.Point(234, 70)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(10, 20)
        Me.Label34.Text = "."
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox_LAN2_Msk3
        '
        Me.TextBox_LAN2_Msk3.Enabled = False
        Me.TextBox_LAN2_Msk3.Location = New System.Drawing.Point(204, 68)
        Me.TextBox_LAN2_Msk3.Name = "TextBox_LAN2_Msk3"
        Me.TextBox_LAN2_Msk3.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN2_Msk3.TabIndex = 9
        Me.TextBox_LAN2_Msk3.Text = "0"
        '
        'Label35
        '
        Me.Label35.Enabled = False
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label35.Location = New System.Drawing.Point(194, 70)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(10, 20)
        Me.Label35.Text = "."
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label36
        '
        Me.Label36.Enabled = False
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label36.Location = New System.Drawing.Point(154, 70)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(10, 20)
        Me.Label36.Text = "."
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox_LAN2_Msk2
        '
        Me.TextBox_LAN2_Msk2.Enabled = False
        Me.TextBox_LAN2_Msk2.Location = New System.Drawing.Point(164, 68)
        Me.TextBox_LAN2_Msk2.Name = "TextBox_LAN2_Msk2"
        Me.TextBox_LAN2_Msk2.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN2_Msk2.TabIndex = 8
        Me.TextBox_LAN2_Msk2.Text = "0"
        '
        'Button_HelpLAN2_SubNet
        '
        Me.Button_HelpLAN2_SubNet.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpLAN2_SubNet.Enabled = False
        Me.Button_HelpLAN2_SubNet.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpLAN2_SubNet.Location = New System.Drawing.Point(286, 68)
        Me.Button_HelpLAN2_SubNet.Name = "Button_HelpLAN2_SubNet"
        Me.Button_HelpLAN2_SubNet.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpLAN2_SubNet.TabIndex = 31
        Me.Button_HelpLAN2_SubNet.Text = "?"
        '
        'Label_LAN2_SubNet
        '
        Me.Label_LAN2_SubNet.Enabled = False
        Me.Label_LAN2_SubNet.Location = New System.Drawing.Point(3, 71)
        Me.Label_LAN2_SubNet.Name = "Label_LAN2_SubNet"
        Me.Label_LAN2_SubNet.Size = New System.Drawing.Size(128, 20)
        Me.Label_LAN2_SubNet.Text = "Subnet-Maske"
        '
        'TextBox_LAN2_IP4
        '
        Me.TextBox_LAN2_IP4.Enabled = False
        Me.TextBox_LAN2_IP4.Location = New System.Drawing.Point(244, 39)
        Me.TextBox_LAN2_IP4.Name = "TextBox_LAN2_IP4"
        Me.TextBox_LAN2_IP4.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN2_IP4.TabIndex = 6
        Me.TextBox_LAN2_IP4.Text = "0"
        '
        'Label38
        '
        Me.Label38.Enabled = False
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label38.Location = New System.Drawing.Point(234, 41)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(10, 20)
        Me.Label38.Text = "."
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox_LAN2_IP3
        '
        Me.TextBox_LAN2_IP3.Enabled = False
        Me.TextBox_LAN2_IP3.Location = New System.Drawing.Point(204, 39)
        Me.TextBox_LAN2_IP3.Name = "TextBox_LAN2_IP3"
        Me.TextBox_LAN2_IP3.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN2_IP3.TabIndex = 5
        Me.TextBox_LAN2_IP3.Text = "0"
        '
        'Label39
        '
        Me.Label39.Enabled = False
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label39.Location = New System.Drawing.Point(194, 41)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(10, 20)
        Me.Label39.Text = "."
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label40
        '
        Me.Label40.Enabled = False
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label40.Location = New System.Drawing.Point(154, 41)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(10, 20)
        Me.Label40.Text = "."
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox_LAN2_IP2
        '
        Me.TextBox_LAN2_IP2.Enabled = False
        Me.TextBox_LAN2_IP2.Location = New System.Drawing.Point(164, 39)
        Me.TextBox_LAN2_IP2.Name = "TextBox_LAN2_IP2"
        Me.TextBox_LAN2_IP2.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN2_IP2.TabIndex = 4
        Me.TextBox_LAN2_IP2.Text = "0"
        '
        'Label_LAN2_IP
        '
        Me.Label_LAN2_IP.Enabled = False
        Me.Label_LAN2_IP.Location = New System.Drawing.Point(3, 42)
        Me.Label_LAN2_IP.Name = "Label_LAN2_IP"
        Me.Label_LAN2_IP.Size = New System.Drawing.Size(128, 20)
        Me.Label_LAN2_IP.Text = "IP-Adresse"
        '
        'Button_HelpLAN2_IP
        '
        Me.Button_HelpLAN2_IP.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpLAN2_IP.Enabled = False
        Me.Button_HelpLAN2_IP.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpLAN2_IP.Location = New System.Drawing.Point(286, 39)
        Me.Button_HelpLAN2_IP.Name = "Button_HelpLAN2_IP"
        Me.Button_HelpLAN2_IP.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpLAN2_IP.TabIndex = 12
        Me.Button_HelpLAN2_IP.Text = "?"
        '
        'Label_LAN2
        '
        Me.Label_LAN2.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_LAN2.Location = New System.Drawing.Point(0, 0)
        Me.Label_LAN2.Name = "Label_LAN2"
        Me.Label_LAN2.Size = New System.Drawing.Size(306, 20)
        Me.Label_LAN2.Text = "2. Ethermet-Schnittstelle LAN2"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel4.Controls.Add(Me.TextBox_LAN1_DNS2_1)
        Me.Panel4.Controls.Add(Me.TextBox_LAN1_DNS1_1)
        Me.Panel4.Controls.Add(Me.TextBox_LAN1_Gw1)
        Me.Panel4.Controls.Add(Me.TextBox_LAN1_Msk1)
        Me.Panel4.Controls.Add(Me.TextBox_LAN1_IP1)
        Me.Panel4.Controls.Add(Me.Label_LAN1_DNS2)
        Me.Panel4.Controls.Add(Me.Label_LAN1_DNS1)
        Me.Panel4.Controls.Add(Me.Label_LAN1_Gateway)
        Me.Panel4.Controls.Add(Me.Button_HelpLAN1_DHCP)
        Me.Panel4.Controls.Add(Me.RadioButton_LAN1_FixIP)
        Me.Panel4.Controls.Add(Me.RadioButton_LAN1_DHCP)
        Me.Panel4.Controls.Add(Me.TextBox_LAN1_DNS2_4)
        Me.Panel4.Controls.Add(Me.Label16)
        Me.Panel4.Controls.Add(Me.TextBox_LAN1_DNS2_3)
        Me.Panel4.Controls.Add(Me.Label17)
        Me.Panel4.Controls.Add(Me.Label18)
        Me.Panel4.Controls.Add(Me.TextBox_LAN1_DNS2_2)
        Me.Panel4.Controls.Add(Me.Button_HelpLAN1_DNS2)
        Me.Panel4.Controls.Add(Me.TextBox_LAN1_DNS1_4)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Controls.Add(Me.TextBox_LAN1_DNS1_3)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.TextBox_LAN1_DNS1_2)
        Me.Panel4.Controls.Add(Me.Button_HelpLAN1_DNS1)
        Me.Panel4.Controls.Add(Me.TextBox_LAN1_Gw4)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.TextBox_LAN1_Gw3)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.TextBox_LAN1_Gw2)
        Me.Panel4.Controls.Add(Me.Button_HelpLAN1_Gateway)
        Me.Panel4.Controls.Add(Me.TextBox_LAN1_Msk4)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.TextBox_LAN1_Msk3)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.TextBox_LAN1_Msk2)
        Me.Panel4.Controls.Add(Me.Button_HelpLAN1_SubNet)
        Me.Panel4.Controls.Add(Me.Label_LAN1_SubNet)
        Me.Panel4.Controls.Add(Me.TextBox_LAN1_IP4)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.TextBox_LAN1_IP3)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.TextBox_LAN1_IP2)
        Me.Panel4.Controls.Add(Me.Label_LAN1_IP)
        Me.Panel4.Controls.Add(Me.Button_HelpLAN1_IP)
        Me.Panel4.Controls.Add(Me.Label_LAN1)
        Me.Panel4.Location = New System.Drawing.Point(3, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(307, 180)
        '
        'TextBox_LAN1_DNS2_1
        '
        Me.TextBox_LAN1_DNS2_1.Enabled = False
        Me.TextBox_LAN1_DNS2_1.Location = New System.Drawing.Point(124, 155)
        Me.TextBox_LAN1_DNS2_1.Name = "TextBox_LAN1_DNS2_1"
        Me.TextBox_LAN1_DNS2_1.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN1_DNS2_1.TabIndex = 19
        Me.TextBox_LAN1_DNS2_1.Text = "0"
        '
        'TextBox_LAN1_DNS1_1
        '
        Me.TextBox_LAN1_DNS1_1.Enabled = False
        Me.TextBox_LAN1_DNS1_1.Location = New System.Drawing.Point(124, 126)
        Me.TextBox_LAN1_DNS1_1.Name = "TextBox_LAN1_DNS1_1"
        Me.TextBox_LAN1_DNS1_1.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN1_DNS1_1.TabIndex = 15
        Me.TextBox_LAN1_DNS1_1.Text = "0"
        '
        'TextBox_LAN1_Gw1
        '
        Me.TextBox_LAN1_Gw1.Enabled = False
        Me.TextBox_LAN1_Gw1.Location = New System.Drawing.Point(124, 97)
        Me.TextBox_LAN1_Gw1.Name = "TextBox_LAN1_Gw1"
        Me.TextBox_LAN1_Gw1.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN1_Gw1.TabIndex = 11
        Me.TextBox_LAN1_Gw1.Text = "0"
        '
        'TextBox_LAN1_Msk1
        '
        Me.TextBox_LAN1_Msk1.Enabled = False
        Me.TextBox_LAN1_Msk1.Location = New System.Drawing.Point(124, 68)
        Me.TextBox_LAN1_Msk1.Name = "TextBox_LAN1_Msk1"
        Me.TextBox_LAN1_Msk1.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN1_Msk1.TabIndex = 7
        Me.TextBox_LAN1_Msk1.Text = "0"
        '
        'TextBox_LAN1_IP1
        '
        Me.TextBox_LAN1_IP1.Enabled = False
        Me.TextBox_LAN1_IP1.Location = New System.Drawing.Point(124, 39)
        Me.TextBox_LAN1_IP1.Name = "TextBox_LAN1_IP1"
        Me.TextBox_LAN1_IP1.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN1_IP1.TabIndex = 3
        Me.TextBox_LAN1_IP1.Text = "0"
        '
        'Label_LAN1_DNS2
        '
        Me.Label_LAN1_DNS2.Enabled = False
        Me.Label_LAN1_DNS2.Location = New System.Drawing.Point(3, 158)
        Me.Label_LAN1_DNS2.Name = "Label_LAN1_DNS2"
        Me.Label_LAN1_DNS2.Size = New System.Drawing.Size(128, 20)
        Me.Label_LAN1_DNS2.Text = "DNS-Server 2"
        '
        'Label_LAN1_DNS1
        '
        Me.Label_LAN1_DNS1.Enabled = False
        Me.Label_LAN1_DNS1.Location = New System.Drawing.Point(3, 129)
        Me.Label_LAN1_DNS1.Name = "Label_LAN1_DNS1"
        Me.Label_LAN1_DNS1.Size = New System.Drawing.Size(128, 20)
        Me.Label_LAN1_DNS1.Text = "DNS-Server 1"
        '
        'Label_LAN1_Gateway
        '
        Me.Label_LAN1_Gateway.Enabled = False
        Me.Label_LAN1_Gateway.Location = New System.Drawing.Point(3, 100)
        Me.Label_LAN1_Gateway.Name = "Label_LAN1_Gateway"
        Me.Label_LAN1_Gateway.Size = New System.Drawing.Size(128, 20)
        Me.Label_LAN1_Gateway.Text = "Standard-Gateway"
        '
        'Button_HelpLAN1_DHCP
        '
        Me.Button_HelpLAN1_DHCP.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpLAN1_DHCP.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpLAN1_DHCP.Location = New System.Drawing.Point(286, 17)
        Me.Button_HelpLAN1_DHCP.Name = "Button_HelpLAN1_DHCP"
        Me.Button_HelpLAN1_DHCP.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpLAN1_DHCP.TabIndex = 23
        Me.Button_HelpLAN1_DHCP.Text = "?"
        '
        'RadioButton_LAN1_FixIP
        '
        Me.RadioButton_LAN1_FixIP.Location = New System.Drawing.Point(124, 17)
        Me.RadioButton_LAN1_FixIP.Name = "RadioButton_LAN1_FixIP"
        Me.RadioButton_LAN1_FixIP.Size = New System.Drawing.Size(151, 20)
        Me.RadioButton_LAN1_FixIP.TabIndex = 2
        Me.RadioButton_LAN1_FixIP.TabStop = False
        Me.RadioButton_LAN1_FixIP.Text = "Fixe IP-Adresse"
        '
        'RadioButton_LAN1_DHCP
        '
        Me.RadioButton_LAN1_DHCP.Checked = True
        Me.RadioButton_LAN1_DHCP.Location = New System.Drawing.Point(3, 17)
        Me.RadioButton_LAN1_DHCP.Name = "RadioButton_LAN1_DHCP"
        Me.RadioButton_LAN1_DHCP.Size = New System.Drawing.Size(100, 20)
        Me.RadioButton_LAN1_DHCP.TabIndex = 1
        Me.RadioButton_LAN1_DHCP.TabStop = False
        Me.RadioButton_LAN1_DHCP.Text = "DHCP"
        '
        'TextBox_LAN1_DNS2_4
        '
        Me.TextBox_LAN1_DNS2_4.Enabled = False
        Me.TextBox_LAN1_DNS2_4.Location = New System.Drawing.Point(244, 155)
        Me.TextBox_LAN1_DNS2_4.Name = "TextBox_LAN1_DNS2_4"
        Me.TextBox_LAN1_DNS2_4.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN1_DNS2_4.TabIndex = 22
        Me.TextBox_LAN1_DNS2_4.Text = "0"
        '
        'Label16
        '
        Me.Label16.Enabled = False
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label16.Location = New System.Drawing.Point(234, 157)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(10, 20)
        Me.Label16.Text = "."
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox_LAN1_DNS2_3
        '
        Me.TextBox_LAN1_DNS2_3.Enabled = False
        Me.TextBox_LAN1_DNS2_3.Location = New System.Drawing.Point(204, 155)
        Me.TextBox_LAN1_DNS2_3.Name = "TextBox_LAN1_DNS2_3"
        Me.TextBox_LAN1_DNS2_3.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN1_DNS2_3.TabIndex = 21
        Me.TextBox_LAN1_DNS2_3.Text = "0"
        '
        'Label17
        '
        Me.Label17.Enabled = False
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label17.Location = New System.Drawing.Point(194, 157)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(10, 20)
        Me.Label17.Text = "."
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label18
        '
        Me.Label18.Enabled = False
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label18.Location = New System.Drawing.Point(154, 157)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(10, 20)
        Me.Label18.Text = "."
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox_LAN1_DNS2_2
        '
        Me.TextBox_LAN1_DNS2_2.Enabled = False
        Me.TextBox_LAN1_DNS2_2.Location = New System.Drawing.Point(164, 155)
        Me.TextBox_LAN1_DNS2_2.Name = "TextBox_LAN1_DNS2_2"
        Me.TextBox_LAN1_DNS2_2.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN1_DNS2_2.TabIndex = 20
        Me.TextBox_LAN1_DNS2_2.Text = "0"
        '
        'Button_HelpLAN1_DNS2
        '
        Me.Button_HelpLAN1_DNS2.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpLAN1_DNS2.Enabled = False
        Me.Button_HelpLAN1_DNS2.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpLAN1_DNS2.Location = New System.Drawing.Point(286, 155)
        Me.Button_HelpLAN1_DNS2.Name = "Button_HelpLAN1_DNS2"
        Me.Button_HelpLAN1_DNS2.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpLAN1_DNS2.TabIndex = 64
        Me.Button_HelpLAN1_DNS2.Text = "?"
        '
        'TextBox_LAN1_DNS1_4
        '
        Me.TextBox_LAN1_DNS1_4.Enabled = False
        Me.TextBox_LAN1_DNS1_4.Location = New System.Drawing.Point(244, 126)
        Me.TextBox_LAN1_DNS1_4.Name = "TextBox_LAN1_DNS1_4"
        Me.TextBox_LAN1_DNS1_4.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN1_DNS1_4.TabIndex = 18
        Me.TextBox_LAN1_DNS1_4.Text = "0"
        '
        'Label13
        '
        Me.Label13.Enabled = False
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.Location = New System.Drawing.Point(234, 128)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(10, 20)
        Me.Label13.Text = "."
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox_LAN1_DNS1_3
        '
        Me.TextBox_LAN1_DNS1_3.Enabled = False
        Me.TextBox_LAN1_DNS1_3.Location = New System.Drawing.Point(204, 126)
        Me.TextBox_LAN1_DNS1_3.Name = "TextBox_LAN1_DNS1_3"
        Me.TextBox_LAN1_DNS1_3.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN1_DNS1_3.TabIndex = 17
        Me.TextBox_LAN1_DNS1_3.Text = "0"
        '
        'Label14
        '
        Me.Label14.Enabled = False
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(194, 128)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(10, 20)
        Me.Label14.Text = "."
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label15
        '
        Me.Label15.Enabled = False
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.Location = New System.Drawing.Point(154, 128)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(10, 20)
        Me.Label15.Text = "."
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox_LAN1_DNS1_2
        '
        Me.TextBox_LAN1_DNS1_2.Enabled = False
        Me.TextBox_LAN1_DNS1_2.Location = New System.Drawing.Point(164, 126)
        Me.TextBox_LAN1_DNS1_2.Name = "TextBox_LAN1_DNS1_2"
        Me.TextBox_LAN1_DNS1_2.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN1_DNS1_2.TabIndex = 16
        Me.TextBox_LAN1_DNS1_2.Text = "0"
        '
        'Button_HelpLAN1_DNS1
        '
        Me.Button_HelpLAN1_DNS1.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpLAN1_DNS1.Enabled = False
        Me.Button_HelpLAN1_DNS1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpLAN1_DNS1.Location = New System.Drawing.Point(286, 126)
        Me.Button_HelpLAN1_DNS1.Name = "Button_HelpLAN1_DNS1"
        Me.Button_HelpLAN1_DNS1.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpLAN1_DNS1.TabIndex = 53
        Me.Button_HelpLAN1_DNS1.Text = "?"
        '
        'TextBox_LAN1_Gw4
        '
        Me.TextBox_LAN1_Gw4.Enabled = False
        Me.TextBox_LAN1_Gw4.Location = New System.Drawing.Point(244, 97)
        Me.TextBox_LAN1_Gw4.Name = "TextBox_LAN1_Gw4"
        Me.TextBox_LAN1_Gw4.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN1_Gw4.TabIndex = 14
        Me.TextBox_LAN1_Gw4.Text = "0"
        '
        'Label10
        '
        Me.Label10.Enabled = False
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(234, 99)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(10, 20)
        Me.Label10.Text = "."
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox_LAN1_Gw3
        '
        Me.TextBox_LAN1_Gw3.Enabled = False
        Me.TextBox_LAN1_Gw3.Location = New System.Drawing.Point(204, 97)
        Me.TextBox_LAN1_Gw3.Name = "TextBox_LAN1_Gw3"
        Me.TextBox_LAN1_Gw3.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN1_Gw3.TabIndex = 13
        Me.TextBox_LAN1_Gw3.Text = "0"
        '
        'Label11
        '
        Me.Label11.Enabled = False
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.Location = New System.Drawing.Point(194, 99)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(10, 20)
        Me.Label11.Text = "."
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label12
        '
        Me.Label12.Enabled = False
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.Location = New System.Drawing.Point(154, 99)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(10, 20)
        Me.Label12.Text = "."
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox_LAN1_Gw2
        '
        Me.TextBox_LAN1_Gw2.Enabled = False
        Me.TextBox_LAN1_Gw2.Location = New System.Drawing.Point(164, 97)
        Me.TextBox_LAN1_Gw2.Name = "TextBox_LAN1_Gw2"
        Me.TextBox_LAN1_Gw2.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN1_Gw2.TabIndex = 12
        Me.TextBox_LAN1_Gw2.Text = "0"
        '
        'Button_HelpLAN1_Gateway
        '
        Me.Button_HelpLAN1_Gateway.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpLAN1_Gateway.Enabled = False
        Me.Button_HelpLAN1_Gateway.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpLAN1_Gateway.Location = New System.Drawing.Point(286, 97)
        Me.Button_HelpLAN1_Gateway.Name = "Button_HelpLAN1_Gateway"
        Me.Button_HelpLAN1_Gateway.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpLAN1_Gateway.TabIndex = 42
        Me.Button_HelpLAN1_Gateway.Text = "?"
        '
        'TextBox_LAN1_Msk4
        '
        Me.TextBox_LAN1_Msk4.Enabled = False
        Me.TextBox_LAN1_Msk4.Location = New System.Drawing.Point(244, 68)
        Me.TextBox_LAN1_Msk4.Name = "TextBox_LAN1_Msk4"
        Me.TextBox_LAN1_Msk4.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN1_Msk4.TabIndex = 10
        Me.TextBox_LAN1_Msk4.Text = "0"
        '
        'Label7
        '
        Me.Label7.Enabled = False
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(234, 70)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(10, 20)
        Me.Label7.Text = "."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox_LAN1_Msk3
        '
        Me.TextBox_LAN1_Msk3.Enabled = False
        Me.TextBox_LAN1_Msk3.Location = New System.Drawing.Point(204, 68)
        Me.TextBox_LAN1_Msk3.Name = "TextBox_LAN1_Msk3"
        Me.TextBox_LAN1_Msk3.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN1_Msk3.TabIndex = 9
        Me.TextBox_LAN1_Msk3.Text = "0"
        '
        'Label8
        '
        Me.Label8.Enabled = False
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(194, 70)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(10, 20)
        Me.Label8.Text = "."
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.Enabled = False
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(154, 70)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(10, 20)
        Me.Label9.Text = "."
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox_LAN1_Msk2
        '
        Me.TextBox_LAN1_Msk2.Enabled = False
        Me.TextBox_LAN1_Msk2.Location = New System.Drawing.Point(164, 68)
        Me.TextBox_LAN1_Msk2.Name = "TextBox_LAN1_Msk2"
        Me.TextBox_LAN1_Msk2.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN1_Msk2.TabIndex = 8
        Me.TextBox_LAN1_Msk2.Text = "0"
        '
        'Button_HelpLAN1_SubNet
        '
        Me.Button_HelpLAN1_SubNet.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpLAN1_SubNet.Enabled = False
        Me.Button_HelpLAN1_SubNet.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpLAN1_SubNet.Location = New System.Drawing.Point(286, 68)
        Me.Button_HelpLAN1_SubNet.Name = "Button_HelpLAN1_SubNet"
        Me.Button_HelpLAN1_SubNet.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpLAN1_SubNet.TabIndex = 31
        Me.Button_HelpLAN1_SubNet.Text = "?"
        '
        'Label_LAN1_SubNet
        '
        Me.Label_LAN1_SubNet.Enabled = False
        Me.Label_LAN1_SubNet.Location = New System.Drawing.Point(3, 71)
        Me.Label_LAN1_SubNet.Name = "Label_LAN1_SubNet"
        Me.Label_LAN1_SubNet.Size = New System.Drawing.Size(128, 20)
        Me.Label_LAN1_SubNet.Text = "Subnet-Maske"
        '
        'TextBox_LAN1_IP4
        '
        Me.TextBox_LAN1_IP4.Enabled = False
        Me.TextBox_LAN1_IP4.Location = New System.Drawing.Point(244, 39)
        Me.TextBox_LAN1_IP4.Name = "TextBox_LAN1_IP4"
        Me.TextBox_LAN1_IP4.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN1_IP4.TabIndex = 6
        Me.TextBox_LAN1_IP4.Text = "0"
        '
        'Label5
        '
        Me.Label5.Enabled = False
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(234, 41)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(10, 20)
        Me.Label5.Text = "."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox_LAN1_IP3
        '
        Me.TextBox_LAN1_IP3.Enabled = False
        Me.TextBox_LAN1_IP3.Location = New System.Drawing.Point(204, 39)
        Me.TextBox_LAN1_IP3.Name = "TextBox_LAN1_IP3"
        Me.TextBox_LAN1_IP3.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN1_IP3.TabIndex = 5
        Me.TextBox_LAN1_IP3.Text = "0"
        '
        'Label4
        '
        Me.Label4.Enabled = False
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(194, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(10, 20)
        Me.Label4.Text = "."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.Enabled = False
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(154, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(10, 20)
        Me.Label3.Text = "."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBox_LAN1_IP2
        '
        Me.TextBox_LAN1_IP2.Enabled = False
        Me.TextBox_LAN1_IP2.Location = New System.Drawing.Point(164, 39)
        Me.TextBox_LAN1_IP2.Name = "TextBox_LAN1_IP2"
        Me.TextBox_LAN1_IP2.Size = New System.Drawing.Size(30, 23)
        Me.TextBox_LAN1_IP2.TabIndex = 4
        Me.TextBox_LAN1_IP2.Text = "0"
        '
        'Label_LAN1_IP
        '
        Me.Label_LAN1_IP.Enabled = False
        Me.Label_LAN1_IP.Location = New System.Drawing.Point(3, 42)
        Me.Label_LAN1_IP.Name = "Label_LAN1_IP"
        Me.Label_LAN1_IP.Size = New System.Drawing.Size(128, 20)
        Me.Label_LAN1_IP.Text = "IP-Adresse"
        '
        'Button_HelpLAN1_IP
        '
        Me.Button_HelpLAN1_IP.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpLAN1_IP.Enabled = False
        Me.Button_HelpLAN1_IP.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpLAN1_IP.Location = New System.Drawing.Point(286, 39)
        Me.Button_HelpLAN1_IP.Name = "Button_HelpLAN1_IP"
        Me.Button_HelpLAN1_IP.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpLAN1_IP.TabIndex = 12
        Me.Button_HelpLAN1_IP.Text = "?"
        '
        'Label_LAN1
        '
        Me.Label_LAN1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_LAN1.Location = New System.Drawing.Point(0, 0)
        Me.Label_LAN1.Name = "Label_LAN1"
        Me.Label_LAN1.Size = New System.Drawing.Size(306, 20)
        Me.Label_LAN1.Text = "1. Ethermet-Schnittstelle LAN1"
        '
        'Tab_WebVisu
        '
        Me.Tab_WebVisu.Controls.Add(Me.Panel6)
        Me.Tab_WebVisu.Location = New System.Drawing.Point(4, 25)
        Me.Tab_WebVisu.Name = "Tab_WebVisu"
        Me.Tab_WebVisu.Size = New System.Drawing.Size(312, 368)
        Me.Tab_WebVisu.Text = "Web-Visu"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel6.Controls.Add(Me.CheckBox_WebVisuDelay)
        Me.Panel6.Controls.Add(Me.Button_HelpWebVisuDelay)
        Me.Panel6.Controls.Add(Me.Label_WebVisuDelay)
        Me.Panel6.Controls.Add(Me.NumericUpDown_WebVisuDelay)
        Me.Panel6.Controls.Add(Me.Button_HelpBrowser)
        Me.Panel6.Controls.Add(Me.RadioButton_WebVisuIE)
        Me.Panel6.Controls.Add(Me.RadioButton_WebVisuAppletViewer)
        Me.Panel6.Controls.Add(Me.RadioButton_WebVisuMicroBrowser)
        Me.Panel6.Controls.Add(Me.Label_WebVisuViewer)
        Me.Panel6.Controls.Add(Me.Button_HelpWebVisuStartPage)
        Me.Panel6.Controls.Add(Me.TextBox_WebVisuStartPage)
        Me.Panel6.Controls.Add(Me.Label_WebVisuStartPage)
        Me.Panel6.Controls.Add(Me.Button_HelpWebVisuAutoStart)
        Me.Panel6.Controls.Add(Me.Label_WebVisuAutoStart)
        Me.Panel6.Controls.Add(Me.CheckBox_WebVisuAutoStart)
        Me.Panel6.Controls.Add(Me.Label_WebVisu)
        Me.Panel6.Location = New System.Drawing.Point(3, 3)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(307, 291)
        '
        'CheckBox_WebVisuDelay
        '
        Me.CheckBox_WebVisuDelay.Location = New System.Drawing.Point(0, 236)
        Me.CheckBox_WebVisuDelay.Name = "CheckBox_WebVisuDelay"
        Me.CheckBox_WebVisuDelay.Size = New System.Drawing.Size(272, 20)
        Me.CheckBox_WebVisuDelay.TabIndex = 50
        Me.CheckBox_WebVisuDelay.Text = "Browser verzögert starten"
        '
        'Button_HelpWebVisuDelay
        '
        Me.Button_HelpWebVisuDelay.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpWebVisuDelay.Enabled = False
        Me.Button_HelpWebVisuDelay.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpWebVisuDelay.Location = New System.Drawing.Point(286, 236)
        Me.Button_HelpWebVisuDelay.Name = "Button_HelpWebVisuDelay"
        Me.Button_HelpWebVisuDelay.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpWebVisuDelay.TabIndex = 44
        Me.Button_HelpWebVisuDelay.Text = "?"
        '
        'Label_WebVisuDelay
        '
        Me.Label_WebVisuDelay.Enabled = False
        Me.Label_WebVisuDelay.Location = New System.Drawing.Point(3, 261)
        Me.Label_WebVisuDelay.Name = "Label_WebVisuDelay"
        Me.Label_WebVisuDelay.Size = New System.Drawing.Size(206, 20)
        Me.Label_WebVisuDelay.Text = "Verzögerung in Sekunden:"
        '
        'NumericUpDown_WebVisuDelay
        '
        Me.NumericUpDown_WebVisuDelay.Enabled = False
        Me.NumericUpDown_WebVisuDelay.Location = New System.Drawing.Point(234, 261)
        Me.NumericUpDown_WebVisuDelay.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NumericUpDown_WebVisuDelay.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_WebVisuDelay.Name = "NumericUpDown_WebVisuDelay"
        Me.NumericUpDown_WebVisuDelay.Size = New System.Drawing.Size(43, 24)
        Me.NumericUpDown_WebVisuDelay.TabIndex = 41
        Me.NumericUpDown_WebVisuDelay.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Button_HelpBrowser
        '
        Me.Button_HelpBrowser.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpBrowser.Enabled = False
        Me.Button_HelpBrowser.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpBrowser.Location = New System.Drawing.Point(286, 135)
        Me.Button_HelpBrowser.Name = "Button_HelpBrowser"
        Me.Button_HelpBrowser.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpBrowser.TabIndex = 27
        Me.Button_HelpBrowser.Text = "?"
        '
        'RadioButton_WebVisuIE
        '
        Me.RadioButton_WebVisuIE.Enabled = False
        Me.RadioButton_WebVisuIE.Location = New System.Drawing.Point(0, 210)
        Me.RadioButton_WebVisuIE.Name = "RadioButton_WebVisuIE"
        Me.RadioButton_WebVisuIE.Size = New System.Drawing.Size(272, 20)
        Me.RadioButton_WebVisuIE.TabIndex = 26
        Me.RadioButton_WebVisuIE.TabStop = False
        Me.RadioButton_WebVisuIE.Text = "Internet Explorer"
        '
        'RadioButton_WebVisuAppletViewer
        '
        Me.RadioButton_WebVisuAppletViewer.Enabled = False
        Me.RadioButton_WebVisuAppletViewer.Location = New System.Drawing.Point(0, 184)
        Me.RadioButton_WebVisuAppletViewer.Name = "RadioButton_WebVisuAppletViewer"
        Me.RadioButton_WebVisuAppletViewer.Size = New System.Drawing.Size(272, 20)
        Me.RadioButton_WebVisuAppletViewer.TabIndex = 25
        Me.RadioButton_WebVisuAppletViewer.TabStop = False
        Me.RadioButton_WebVisuAppletViewer.Text = "Applet-Viewer"
        '
        'RadioButton_WebVisuMicroBrowser
        '
        Me.RadioButton_WebVisuMicroBrowser.Checked = True
        Me.RadioButton_WebVisuMicroBrowser.Enabled = False
        Me.RadioButton_WebVisuMicroBrowser.Location = New System.Drawing.Point(0, 158)
        Me.RadioButton_WebVisuMicroBrowser.Name = "RadioButton_WebVisuMicroBrowser"
        Me.RadioButton_WebVisuMicroBrowser.Size = New System.Drawing.Size(272, 20)
        Me.RadioButton_WebVisuMicroBrowser.TabIndex = 24
        Me.RadioButton_WebVisuMicroBrowser.TabStop = False
        Me.RadioButton_WebVisuMicroBrowser.Text = "MicroBrowser"
        '
        'Label_WebVisuViewer
        '
        Me.Label_WebVisuViewer.Enabled = False
        Me.Label_WebVisuViewer.Location = New System.Drawing.Point(0, 135)
        Me.Label_WebVisuViewer.Name = "Label_WebVisuViewer"
        Me.Label_WebVisuViewer.Size = New System.Drawing.Size(303, 20)
        Me.Label_WebVisuViewer.Text = "Browser:"
        '
        'Button_HelpWebVisuStartPage
        '
        Me.Button_HelpWebVisuStartPage.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpWebVisuStartPage.Enabled = False
        Me.Button_HelpWebVisuStartPage.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpWebVisuStartPage.Location = New System.Drawing.Point(286, 75)
        Me.Button_HelpWebVisuStartPage.Name = "Button_HelpWebVisuStartPage"
        Me.Button_HelpWebVisuStartPage.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpWebVisuStartPage.TabIndex = 18
        Me.Button_HelpWebVisuStartPage.Text = "?"
        '
        'TextBox_WebVisuStartPage
        '
        Me.TextBox_WebVisuStartPage.Enabled = False
        Me.TextBox_WebVisuStartPage.Location = New System.Drawing.Point(3, 98)
        Me.TextBox_WebVisuStartPage.Name = "TextBox_WebVisuStartPage"
        Me.TextBox_WebVisuStartPage.Size = New System.Drawing.Size(304, 23)
        Me.TextBox_WebVisuStartPage.TabIndex = 17
        Me.TextBox_WebVisuStartPage.Text = "http://"
        '
        'Label_WebVisuStartPage
        '
        Me.Label_WebVisuStartPage.Enabled = False
        Me.Label_WebVisuStartPage.Location = New System.Drawing.Point(0, 75)
        Me.Label_WebVisuStartPage.Name = "Label_WebVisuStartPage"
        Me.Label_WebVisuStartPage.Size = New System.Drawing.Size(284, 20)
        Me.Label_WebVisuStartPage.Text = "Start-Seite Web-Visualisierung:"
        '
        'Button_HelpWebVisuAutoStart
        '
        Me.Button_HelpWebVisuAutoStart.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpWebVisuAutoStart.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpWebVisuAutoStart.Location = New System.Drawing.Point(286, 25)
        Me.Button_HelpWebVisuAutoStart.Name = "Button_HelpWebVisuAutoStart"
        Me.Button_HelpWebVisuAutoStart.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpWebVisuAutoStart.TabIndex = 12
        Me.Button_HelpWebVisuAutoStart.Text = "?"
        '
        'Label_WebVisuAutoStart
        '
        Me.Label_WebVisuAutoStart.Location = New System.Drawing.Point(29, 25)
        Me.Label_WebVisuAutoStart.Name = "Label_WebVisuAutoStart"
        Me.Label_WebVisuAutoStart.Size = New System.Drawing.Size(255, 41)
        Me.Label_WebVisuAutoStart.Text = "Web-Visualisierung mit Windows starten"
        '
        'CheckBox_WebVisuAutoStart
        '
        Me.CheckBox_WebVisuAutoStart.Checked = True
        Me.CheckBox_WebVisuAutoStart.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_WebVisuAutoStart.Location = New System.Drawing.Point(3, 25)
        Me.CheckBox_WebVisuAutoStart.Name = "CheckBox_WebVisuAutoStart"
        Me.CheckBox_WebVisuAutoStart.Size = New System.Drawing.Size(20, 25)
        Me.CheckBox_WebVisuAutoStart.TabIndex = 1
        '
        'Label_WebVisu
        '
        Me.Label_WebVisu.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_WebVisu.Location = New System.Drawing.Point(0, 0)
        Me.Label_WebVisu.Name = "Label_WebVisu"
        Me.Label_WebVisu.Size = New System.Drawing.Size(306, 20)
        Me.Label_WebVisu.Text = "Web-Visualisierung"
        '
        'Tab_MicroBrowser
        '
        Me.Tab_MicroBrowser.Controls.Add(Me.Button_HelpMBTaskbar)
        Me.Tab_MicroBrowser.Controls.Add(Me.Button_HelpMBWarning)
        Me.Tab_MicroBrowser.Controls.Add(Me.CheckBox_MB_TaskBarOnTop)
        Me.Tab_MicroBrowser.Controls.Add(Me.Button_HelpMBTaskbarAutoHide)
        Me.Tab_MicroBrowser.Controls.Add(Me.Button_HelpMBLoadMess)
        Me.Tab_MicroBrowser.Controls.Add(Me.CheckBox_MB_TaskBarAutoHide)
        Me.Tab_MicroBrowser.Controls.Add(Me.Button_MB_WarningButton)
        Me.Tab_MicroBrowser.Controls.Add(Me.Button_MB_LoadingMessage)
        Me.Tab_MicroBrowser.Controls.Add(Me.Button_HelpMBCache)
        Me.Tab_MicroBrowser.Controls.Add(Me.NumericUpDown_MB_ImageCache)
        Me.Tab_MicroBrowser.Controls.Add(Me.Label_MB_ImageCache)
        Me.Tab_MicroBrowser.Controls.Add(Me.Button_HelpMBWinSIP)
        Me.Tab_MicroBrowser.Controls.Add(Me.Button_HelpMBNoURL)
        Me.Tab_MicroBrowser.Controls.Add(Me.CheckBox_MB_UseSIP)
        Me.Tab_MicroBrowser.Controls.Add(Me.CheckBox_MB_PromptURL)
        Me.Tab_MicroBrowser.Controls.Add(Me.Panel8)
        Me.Tab_MicroBrowser.Location = New System.Drawing.Point(4, 25)
        Me.Tab_MicroBrowser.Name = "Tab_MicroBrowser"
        Me.Tab_MicroBrowser.Size = New System.Drawing.Size(312, 368)
        Me.Tab_MicroBrowser.Text = "MicroBrowser"
        '
        'Button_HelpMBTaskbar
        '
        Me.Button_HelpMBTaskbar.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpMBTaskbar.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpMBTaskbar.Location = New System.Drawing.Point(289, 178)
        Me.Button_HelpMBTaskbar.Name = "Button_HelpMBTaskbar"
        Me.Button_HelpMBTaskbar.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpMBTaskbar.TabIndex = 37
        Me.Button_HelpMBTaskbar.Text = "?"
        '
        'Button_HelpMBWarning
        '
        Me.Button_HelpMBWarning.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpMBWarning.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpMBWarning.Location = New System.Drawing.Point(289, 321)
        Me.Button_HelpMBWarning.Name = "Button_HelpMBWarning"
        Me.Button_HelpMBWarning.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpMBWarning.TabIndex = 47
        Me.Button_HelpMBWarning.Text = "?"
        '
        'CheckBox_MB_TaskBarOnTop
        '
        Me.CheckBox_MB_TaskBarOnTop.Location = New System.Drawing.Point(7, 178)
        Me.CheckBox_MB_TaskBarOnTop.Name = "CheckBox_MB_TaskBarOnTop"
        Me.CheckBox_MB_TaskBarOnTop.Size = New System.Drawing.Size(276, 20)
        Me.CheckBox_MB_TaskBarOnTop.TabIndex = 34
        Me.CheckBox_MB_TaskBarOnTop.Text = "Taskleiste aktivieren"
        '
        'Button_HelpMBTaskbarAutoHide
        '
        Me.Button_HelpMBTaskbarAutoHide.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpMBTaskbarAutoHide.Enabled = False
        Me.Button_HelpMBTaskbarAutoHide.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpMBTaskbarAutoHide.Location = New System.Drawing.Point(289, 204)
        Me.Button_HelpMBTaskbarAutoHide.Name = "Button_HelpMBTaskbarAutoHide"
        Me.Button_HelpMBTaskbarAutoHide.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpMBTaskbarAutoHide.TabIndex = 36
        Me.Button_HelpMBTaskbarAutoHide.Text = "?"
        '
        'Button_HelpMBLoadMess
        '
        Me.Button_HelpMBLoadMess.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpMBLoadMess.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpMBLoadMess.Location = New System.Drawing.Point(123, 321)
        Me.Button_HelpMBLoadMess.Name = "Button_HelpMBLoadMess"
        Me.Button_HelpMBLoadMess.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpMBLoadMess.TabIndex = 46
        Me.Button_HelpMBLoadMess.Text = "?"
        '
        'CheckBox_MB_TaskBarAutoHide
        '
        Me.CheckBox_MB_TaskBarAutoHide.Enabled = False
        Me.CheckBox_MB_TaskBarAutoHide.Location = New System.Drawing.Point(7, 204)
        Me.CheckBox_MB_TaskBarAutoHide.Name = "CheckBox_MB_TaskBarAutoHide"
        Me.CheckBox_MB_TaskBarAutoHide.Size = New System.Drawing.Size(276, 20)
        Me.CheckBox_MB_TaskBarAutoHide.TabIndex = 35
        Me.CheckBox_MB_TaskBarAutoHide.Text = "Taskleiste automatisch ausblenden"
        '
        'Button_MB_WarningButton
        '
        Me.Button_MB_WarningButton.Location = New System.Drawing.Point(173, 321)
        Me.Button_MB_WarningButton.Name = "Button_MB_WarningButton"
        Me.Button_MB_WarningButton.Size = New System.Drawing.Size(110, 20)
        Me.Button_MB_WarningButton.TabIndex = 43
        Me.Button_MB_WarningButton.Text = "Warnungen"
        '
        'Button_MB_LoadingMessage
        '
        Me.Button_MB_LoadingMessage.Location = New System.Drawing.Point(7, 321)
        Me.Button_MB_LoadingMessage.Name = "Button_MB_LoadingMessage"
        Me.Button_MB_LoadingMessage.Size = New System.Drawing.Size(110, 20)
        Me.Button_MB_LoadingMessage.TabIndex = 42
        Me.Button_MB_LoadingMessage.Text = "Lade-Meldung"
        '
        'Button_HelpMBCache
        '
        Me.Button_HelpMBCache.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpMBCache.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpMBCache.Location = New System.Drawing.Point(289, 282)
        Me.Button_HelpMBCache.Name = "Button_HelpMBCache"
        Me.Button_HelpMBCache.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpMBCache.TabIndex = 41
        Me.Button_HelpMBCache.Text = "?"
        '
        'NumericUpDown_MB_ImageCache
        '
        Me.NumericUpDown_MB_ImageCache.Location = New System.Drawing.Point(221, 282)
        Me.NumericUpDown_MB_ImageCache.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.NumericUpDown_MB_ImageCache.Name = "NumericUpDown_MB_ImageCache"
        Me.NumericUpDown_MB_ImageCache.Size = New System.Drawing.Size(62, 24)
        Me.NumericUpDown_MB_ImageCache.TabIndex = 40
        Me.NumericUpDown_MB_ImageCache.Value = New Decimal(New Integer() {2000, 0, 0, 0})
        '
        'Label_MB_ImageCache
        '
        Me.Label_MB_ImageCache.Location = New System.Drawing.Point(7, 279)
        Me.Label_MB_ImageCache.Name = "Label_MB_ImageCache"
        Me.Label_MB_ImageCache.Size = New System.Drawing.Size(208, 39)
        Me.Label_MB_ImageCache.Text = "Cache-Speicher für Bild/Grafik-Dateien in kByte"
        '
        'Button_HelpMBWinSIP
        '
        Me.Button_HelpMBWinSIP.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpMBWinSIP.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpMBWinSIP.Location = New System.Drawing.Point(289, 256)
        Me.Button_HelpMBWinSIP.Name = "Button_HelpMBWinSIP"
        Me.Button_HelpMBWinSIP.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpMBWinSIP.TabIndex = 38
        Me.Button_HelpMBWinSIP.Text = "?"
        '
        'Button_HelpMBNoURL
        '
        Me.Button_HelpMBNoURL.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpMBNoURL.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpMBNoURL.Location = New System.Drawing.Point(289, 230)
        Me.Button_HelpMBNoURL.Name = "Button_HelpMBNoURL"
        Me.Button_HelpMBNoURL.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpMBNoURL.TabIndex = 37
        Me.Button_HelpMBNoURL.Text = "?"
        '
        'CheckBox_MB_UseSIP
        '
        Me.CheckBox_MB_UseSIP.Location = New System.Drawing.Point(7, 256)
        Me.CheckBox_MB_UseSIP.Name = "CheckBox_MB_UseSIP"
        Me.CheckBox_MB_UseSIP.Size = New System.Drawing.Size(277, 20)
        Me.CheckBox_MB_UseSIP.TabIndex = 3
        Me.CheckBox_MB_UseSIP.Text = "Windows-Tastatur verwenden"
        '
        'CheckBox_MB_PromptURL
        '
        Me.CheckBox_MB_PromptURL.Location = New System.Drawing.Point(7, 230)
        Me.CheckBox_MB_PromptURL.Name = "CheckBox_MB_PromptURL"
        Me.CheckBox_MB_PromptURL.Size = New System.Drawing.Size(277, 20)
        Me.CheckBox_MB_PromptURL.TabIndex = 2
        Me.CheckBox_MB_PromptURL.Text = "Keine URL-Abfrage bei Start"
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel8.Controls.Add(Me.Button_HelpMBFullscreen1)
        Me.Panel8.Controls.Add(Me.Button_HelpMBFullscreen2)
        Me.Panel8.Controls.Add(Me.Button_HelpMBFullscreen3)
        Me.Panel8.Controls.Add(Me.Button_HelpMBFullscreen4)
        Me.Panel8.Controls.Add(Me.RadioButton_MB_Kiosk4)
        Me.Panel8.Controls.Add(Me.Label_MB_Kiosk3b)
        Me.Panel8.Controls.Add(Me.RadioButton_MB_Kiosk3)
        Me.Panel8.Controls.Add(Me.RadioButton_MB_Kiosk2)
        Me.Panel8.Controls.Add(Me.RadioButton_MB_Kiosk1)
        Me.Panel8.Controls.Add(Me.RadioButton_MB_Kiosk0)
        Me.Panel8.Controls.Add(Me.Button_HelpMBNormal)
        Me.Panel8.Controls.Add(Me.Label_MB_DisplayMode)
        Me.Panel8.Location = New System.Drawing.Point(3, 3)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(307, 169)
        '
        'Button_HelpMBFullscreen1
        '
        Me.Button_HelpMBFullscreen1.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpMBFullscreen1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpMBFullscreen1.Location = New System.Drawing.Point(286, 50)
        Me.Button_HelpMBFullscreen1.Name = "Button_HelpMBFullscreen1"
        Me.Button_HelpMBFullscreen1.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpMBFullscreen1.TabIndex = 33
        Me.Button_HelpMBFullscreen1.Text = "?"
        '
        'Button_HelpMBFullscreen2
        '
        Me.Button_HelpMBFullscreen2.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpMBFullscreen2.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpMBFullscreen2.Location = New System.Drawing.Point(286, 75)
        Me.Button_HelpMBFullscreen2.Name = "Button_HelpMBFullscreen2"
        Me.Button_HelpMBFullscreen2.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpMBFullscreen2.TabIndex = 32
        Me.Button_HelpMBFullscreen2.Text = "?"
        '
        'Button_HelpMBFullscreen3
        '
        Me.Button_HelpMBFullscreen3.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpMBFullscreen3.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpMBFullscreen3.Location = New System.Drawing.Point(286, 100)
        Me.Button_HelpMBFullscreen3.Name = "Button_HelpMBFullscreen3"
        Me.Button_HelpMBFullscreen3.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpMBFullscreen3.TabIndex = 31
        Me.Button_HelpMBFullscreen3.Text = "?"
        '
        'Button_HelpMBFullscreen4
        '
        Me.Button_HelpMBFullscreen4.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpMBFullscreen4.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpMBFullscreen4.Location = New System.Drawing.Point(286, 141)
        Me.Button_HelpMBFullscreen4.Name = "Button_HelpMBFullscreen4"
        Me.Button_HelpMBFullscreen4.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpMBFullscreen4.TabIndex = 30
        Me.Button_HelpMBFullscreen4.Text = "?"
        '
        'RadioButton_MB_Kiosk4
        '
        Me.RadioButton_MB_Kiosk4.Location = New System.Drawing.Point(4, 141)
        Me.RadioButton_MB_Kiosk4.Name = "RadioButton_MB_Kiosk4"
        Me.RadioButton_MB_Kiosk4.Size = New System.Drawing.Size(277, 20)
        Me.RadioButton_MB_Kiosk4.TabIndex = 29
        Me.RadioButton_MB_Kiosk4.TabStop = False
        Me.RadioButton_MB_Kiosk4.Text = "Ganzer Bildschirm, überdeckbar"
        '
        'Label_MB_Kiosk3b
        '
        Me.Label_MB_Kiosk3b.Location = New System.Drawing.Point(22, 118)
        Me.Label_MB_Kiosk3b.Name = "Label_MB_Kiosk3b"
        Me.Label_MB_Kiosk3b.Size = New System.Drawing.Size(252, 20)
        Me.Label_MB_Kiosk3b.Text = "Hot-keys inaktiv"
        '
        'RadioButton_MB_Kiosk3
        '
        Me.RadioButton_MB_Kiosk3.Location = New System.Drawing.Point(3, 100)
        Me.RadioButton_MB_Kiosk3.Name = "RadioButton_MB_Kiosk3"
        Me.RadioButton_MB_Kiosk3.Size = New System.Drawing.Size(277, 20)
        Me.RadioButton_MB_Kiosk3.TabIndex = 26
        Me.RadioButton_MB_Kiosk3.TabStop = False
        Me.RadioButton_MB_Kiosk3.Text = "Ganzer Bildschirm ohne Rahmen,"
        '
        'RadioButton_MB_Kiosk2
        '
        Me.RadioButton_MB_Kiosk2.Location = New System.Drawing.Point(4, 75)
        Me.RadioButton_MB_Kiosk2.Name = "RadioButton_MB_Kiosk2"
        Me.RadioButton_MB_Kiosk2.Size = New System.Drawing.Size(276, 20)
        Me.RadioButton_MB_Kiosk2.TabIndex = 25
        Me.RadioButton_MB_Kiosk2.TabStop = False
        Me.RadioButton_MB_Kiosk2.Text = "Ganzer Bildschirm ohne Rahmen"
        '
        'RadioButton_MB_Kiosk1
        '
        Me.RadioButton_MB_Kiosk1.Checked = True
        Me.RadioButton_MB_Kiosk1.Location = New System.Drawing.Point(4, 50)
        Me.RadioButton_MB_Kiosk1.Name = "RadioButton_MB_Kiosk1"
        Me.RadioButton_MB_Kiosk1.Size = New System.Drawing.Size(276, 20)
        Me.RadioButton_MB_Kiosk1.TabIndex = 23
        Me.RadioButton_MB_Kiosk1.TabStop = False
        Me.RadioButton_MB_Kiosk1.Text = "Ganzer Bildschirm mit Rahmen"
        '
        'RadioButton_MB_Kiosk0
        '
        Me.RadioButton_MB_Kiosk0.Location = New System.Drawing.Point(4, 25)
        Me.RadioButton_MB_Kiosk0.Name = "RadioButton_MB_Kiosk0"
        Me.RadioButton_MB_Kiosk0.Size = New System.Drawing.Size(276, 20)
        Me.RadioButton_MB_Kiosk0.TabIndex = 22
        Me.RadioButton_MB_Kiosk0.TabStop = False
        Me.RadioButton_MB_Kiosk0.Text = "Normal"
        '
        'Button_HelpMBNormal
        '
        Me.Button_HelpMBNormal.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpMBNormal.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpMBNormal.Location = New System.Drawing.Point(286, 25)
        Me.Button_HelpMBNormal.Name = "Button_HelpMBNormal"
        Me.Button_HelpMBNormal.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpMBNormal.TabIndex = 12
        Me.Button_HelpMBNormal.Text = "?"
        '
        'Label_MB_DisplayMode
        '
        Me.Label_MB_DisplayMode.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_MB_DisplayMode.Location = New System.Drawing.Point(0, 0)
        Me.Label_MB_DisplayMode.Name = "Label_MB_DisplayMode"
        Me.Label_MB_DisplayMode.Size = New System.Drawing.Size(306, 20)
        Me.Label_MB_DisplayMode.Text = "Anzeigemodus"
        '
        'Tab_AppletViewer
        '
        Me.Tab_AppletViewer.Controls.Add(Me.Button_AV_HelpTaskbar)
        Me.Tab_AppletViewer.Controls.Add(Me.Button_AV_HelpWinSIP)
        Me.Tab_AppletViewer.Controls.Add(Me.CheckBox_AV_TaskBarOnTop)
        Me.Tab_AppletViewer.Controls.Add(Me.Button_AV_HelpTaskBarAutoHide)
        Me.Tab_AppletViewer.Controls.Add(Me.CheckBox_AV_UseSIP)
        Me.Tab_AppletViewer.Controls.Add(Me.CheckBox_AV_TaskBarAutoHide)
        Me.Tab_AppletViewer.Controls.Add(Me.CheckBox_AV_AntiAliasing)
        Me.Tab_AppletViewer.Controls.Add(Me.Button_AV_HelpAntiAliasing)
        Me.Tab_AppletViewer.Controls.Add(Me.NumericUpDown_AV_AntiAliasing)
        Me.Tab_AppletViewer.Controls.Add(Me.Panel9)
        Me.Tab_AppletViewer.Location = New System.Drawing.Point(4, 25)
        Me.Tab_AppletViewer.Name = "Tab_AppletViewer"
        Me.Tab_AppletViewer.Size = New System.Drawing.Size(312, 368)
        Me.Tab_AppletViewer.Text = "Applet-Viewer"
        '
        'Button_AV_HelpTaskbar
        '
        Me.Button_AV_HelpTaskbar.BackColor = System.Drawing.SystemColors.Info
        Me.Button_AV_HelpTaskbar.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_AV_HelpTaskbar.Location = New System.Drawing.Point(289, 86)
        Me.Button_AV_HelpTaskbar.Name = "Button_AV_HelpTaskbar"
        Me.Button_AV_HelpTaskbar.Size = New System.Drawing.Size(20, 20)
        Me.Button_AV_HelpTaskbar.TabIndex = 37
        Me.Button_AV_HelpTaskbar.Text = "?"
        '
        'Button_AV_HelpWinSIP
        '
        Me.Button_AV_HelpWinSIP.BackColor = System.Drawing.SystemColors.Info
        Me.Button_AV_HelpWinSIP.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_AV_HelpWinSIP.Location = New System.Drawing.Point(289, 168)
        Me.Button_AV_HelpWinSIP.Name = "Button_AV_HelpWinSIP"
        Me.Button_AV_HelpWinSIP.Size = New System.Drawing.Size(20, 20)
        Me.Button_AV_HelpWinSIP.TabIndex = 49
        Me.Button_AV_HelpWinSIP.Text = "?"
        Me.Button_AV_HelpWinSIP.Visible = False
        '
        'CheckBox_AV_TaskBarOnTop
        '
        Me.CheckBox_AV_TaskBarOnTop.Location = New System.Drawing.Point(7, 86)
        Me.CheckBox_AV_TaskBarOnTop.Name = "CheckBox_AV_TaskBarOnTop"
        Me.CheckBox_AV_TaskBarOnTop.Size = New System.Drawing.Size(276, 20)
        Me.CheckBox_AV_TaskBarOnTop.TabIndex = 34
        Me.CheckBox_AV_TaskBarOnTop.Text = "Taskleiste aktivieren"
        '
        'Button_AV_HelpTaskBarAutoHide
        '
        Me.Button_AV_HelpTaskBarAutoHide.BackColor = System.Drawing.SystemColors.Info
        Me.Button_AV_HelpTaskBarAutoHide.Enabled = False
        Me.Button_AV_HelpTaskBarAutoHide.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_AV_HelpTaskBarAutoHide.Location = New System.Drawing.Point(289, 112)
        Me.Button_AV_HelpTaskBarAutoHide.Name = "Button_AV_HelpTaskBarAutoHide"
        Me.Button_AV_HelpTaskBarAutoHide.Size = New System.Drawing.Size(20, 20)
        Me.Button_AV_HelpTaskBarAutoHide.TabIndex = 36
        Me.Button_AV_HelpTaskBarAutoHide.Text = "?"
        '
        'CheckBox_AV_UseSIP
        '
        Me.CheckBox_AV_UseSIP.Location = New System.Drawing.Point(7, 168)
        Me.CheckBox_AV_UseSIP.Name = "CheckBox_AV_UseSIP"
        Me.CheckBox_AV_UseSIP.Size = New System.Drawing.Size(277, 20)
        Me.CheckBox_AV_UseSIP.TabIndex = 48
        Me.CheckBox_AV_UseSIP.Text = "Windows-Tastatur verwenden"
        Me.CheckBox_AV_UseSIP.Visible = False
        '
        'CheckBox_AV_TaskBarAutoHide
        '
        Me.CheckBox_AV_TaskBarAutoHide.Enabled = False
        Me.CheckBox_AV_TaskBarAutoHide.Location = New System.Drawing.Point(7, 112)
        Me.CheckBox_AV_TaskBarAutoHide.Name = "CheckBox_AV_TaskBarAutoHide"
        Me.CheckBox_AV_TaskBarAutoHide.Size = New System.Drawing.Size(276, 20)
        Me.CheckBox_AV_TaskBarAutoHide.TabIndex = 35
        Me.CheckBox_AV_TaskBarAutoHide.Text = "Taskleiste automatisch ausblenden"
        '
        'CheckBox_AV_AntiAliasing
        '
        Me.CheckBox_AV_AntiAliasing.Location = New System.Drawing.Point(7, 138)
        Me.CheckBox_AV_AntiAliasing.Name = "CheckBox_AV_AntiAliasing"
        Me.CheckBox_AV_AntiAliasing.Size = New System.Drawing.Size(208, 24)
        Me.CheckBox_AV_AntiAliasing.TabIndex = 47
        Me.CheckBox_AV_AntiAliasing.Text = "Anti-Aliasing"
        '
        'Button_AV_HelpAntiAliasing
        '
        Me.Button_AV_HelpAntiAliasing.BackColor = System.Drawing.SystemColors.Info
        Me.Button_AV_HelpAntiAliasing.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_AV_HelpAntiAliasing.Location = New System.Drawing.Point(289, 138)
        Me.Button_AV_HelpAntiAliasing.Name = "Button_AV_HelpAntiAliasing"
        Me.Button_AV_HelpAntiAliasing.Size = New System.Drawing.Size(20, 20)
        Me.Button_AV_HelpAntiAliasing.TabIndex = 44
        Me.Button_AV_HelpAntiAliasing.Text = "?"
        '
        'NumericUpDown_AV_AntiAliasing
        '
        Me.NumericUpDown_AV_AntiAliasing.Enabled = False
        Me.NumericUpDown_AV_AntiAliasing.Location = New System.Drawing.Point(221, 138)
        Me.NumericUpDown_AV_AntiAliasing.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown_AV_AntiAliasing.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_AV_AntiAliasing.Name = "NumericUpDown_AV_AntiAliasing"
        Me.NumericUpDown_AV_AntiAliasing.Size = New System.Drawing.Size(62, 24)
        Me.NumericUpDown_AV_AntiAliasing.TabIndex = 43
        Me.NumericUpDown_AV_AntiAliasing.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel9.Controls.Add(Me.Button_AV_HelpKiosk1)
        Me.Panel9.Controls.Add(Me.RadioButton_AV_Kiosk1)
        Me.Panel9.Controls.Add(Me.RadioButton_AV_Kiosk0)
        Me.Panel9.Controls.Add(Me.Button_AV_HelpKiosk0)
        Me.Panel9.Controls.Add(Me.Label_AV_DisplayMode)
        Me.Panel9.Location = New System.Drawing.Point(3, 3)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(307, 77)
        '
        'Button_AV_HelpKiosk1
        '
        Me.Button_AV_HelpKiosk1.BackColor = System.Drawing.SystemColors.Info
        Me.Button_AV_HelpKiosk1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_AV_HelpKiosk1.Location = New System.Drawing.Point(286, 50)
        Me.Button_AV_HelpKiosk1.Name = "Button_AV_HelpKiosk1"
        Me.Button_AV_HelpKiosk1.Size = New System.Drawing.Size(20, 20)
        Me.Button_AV_HelpKiosk1.TabIndex = 33
        Me.Button_AV_HelpKiosk1.Text = "?"
        '
        'RadioButton_AV_Kiosk1
        '
        Me.RadioButton_AV_Kiosk1.Checked = True
        Me.RadioButton_AV_Kiosk1.Location = New System.Drawing.Point(4, 50)
        Me.RadioButton_AV_Kiosk1.Name = "RadioButton_AV_Kiosk1"
        Me.RadioButton_AV_Kiosk1.Size = New System.Drawing.Size(276, 20)
        Me.RadioButton_AV_Kiosk1.TabIndex = 23
        Me.RadioButton_AV_Kiosk1.TabStop = False
        Me.RadioButton_AV_Kiosk1.Text = "Ganzer Bildschirm"
        '
        'RadioButton_AV_Kiosk0
        '
        Me.RadioButton_AV_Kiosk0.Location = New System.Drawing.Point(4, 25)
        Me.RadioButton_AV_Kiosk0.Name = "RadioButton_AV_Kiosk0"
        Me.RadioButton_AV_Kiosk0.Size = New System.Drawing.Size(276, 20)
        Me.RadioButton_AV_Kiosk0.TabIndex = 22
        Me.RadioButton_AV_Kiosk0.TabStop = False
        Me.RadioButton_AV_Kiosk0.Text = "Normal"
        '
        'Button_AV_HelpKiosk0
        '
        Me.Button_AV_HelpKiosk0.BackColor = System.Drawing.SystemColors.Info
        Me.Button_AV_HelpKiosk0.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_AV_HelpKiosk0.Location = New System.Drawing.Point(286, 25)
        Me.Button_AV_HelpKiosk0.Name = "Button_AV_HelpKiosk0"
        Me.Button_AV_HelpKiosk0.Size = New System.Drawing.Size(20, 20)
        Me.Button_AV_HelpKiosk0.TabIndex = 12
        Me.Button_AV_HelpKiosk0.Text = "?"
        '
        'Label_AV_DisplayMode
        '
        Me.Label_AV_DisplayMode.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_AV_DisplayMode.Location = New System.Drawing.Point(0, 0)
        Me.Label_AV_DisplayMode.Name = "Label_AV_DisplayMode"
        Me.Label_AV_DisplayMode.Size = New System.Drawing.Size(306, 20)
        Me.Label_AV_DisplayMode.Text = "Anzeigemodus"
        '
        'Tab_IE
        '
        Me.Tab_IE.Controls.Add(Me.Button_IE_HelpTaskBar)
        Me.Tab_IE.Controls.Add(Me.Panel10)
        Me.Tab_IE.Controls.Add(Me.CheckBox_IE_TaskBarOnTop)
        Me.Tab_IE.Controls.Add(Me.Button_IE_HelpTaskBarAutoHide)
        Me.Tab_IE.Controls.Add(Me.CheckBox_IE_TaskBarAutoHide)
        Me.Tab_IE.Location = New System.Drawing.Point(4, 25)
        Me.Tab_IE.Name = "Tab_IE"
        Me.Tab_IE.Size = New System.Drawing.Size(312, 368)
        Me.Tab_IE.Text = "Internet Explorer"
        '
        'Button_IE_HelpTaskBar
        '
        Me.Button_IE_HelpTaskBar.BackColor = System.Drawing.SystemColors.Info
        Me.Button_IE_HelpTaskBar.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_IE_HelpTaskBar.Location = New System.Drawing.Point(289, 89)
        Me.Button_IE_HelpTaskBar.Name = "Button_IE_HelpTaskBar"
        Me.Button_IE_HelpTaskBar.Size = New System.Drawing.Size(20, 20)
        Me.Button_IE_HelpTaskBar.TabIndex = 37
        Me.Button_IE_HelpTaskBar.Text = "?"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel10.Controls.Add(Me.Button_IE_HelpKiosk1)
        Me.Panel10.Controls.Add(Me.RadioButton_IE_Kiosk1)
        Me.Panel10.Controls.Add(Me.RadioButton_IE_Kiosk0)
        Me.Panel10.Controls.Add(Me.Button_IE_HelpKiosk0)
        Me.Panel10.Controls.Add(Me.Label_IE_DisplayMode)
        Me.Panel10.Location = New System.Drawing.Point(3, 3)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(307, 80)
        '
        'Button_IE_HelpKiosk1
        '
        Me.Button_IE_HelpKiosk1.BackColor = System.Drawing.SystemColors.Info
        Me.Button_IE_HelpKiosk1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_IE_HelpKiosk1.Location = New System.Drawing.Point(286, 50)
        Me.Button_IE_HelpKiosk1.Name = "Button_IE_HelpKiosk1"
        Me.Button_IE_HelpKiosk1.Size = New System.Drawing.Size(20, 20)
        Me.Button_IE_HelpKiosk1.TabIndex = 33
        Me.Button_IE_HelpKiosk1.Text = "?"
        '
        'RadioButton_IE_Kiosk1
        '
        Me.RadioButton_IE_Kiosk1.Checked = True
        Me.RadioButton_IE_Kiosk1.Location = New System.Drawing.Point(4, 50)
        Me.RadioButton_IE_Kiosk1.Name = "RadioButton_IE_Kiosk1"
        Me.RadioButton_IE_Kiosk1.Size = New System.Drawing.Size(276, 20)
        Me.RadioButton_IE_Kiosk1.TabIndex = 23
        Me.RadioButton_IE_Kiosk1.TabStop = False
        Me.RadioButton_IE_Kiosk1.Text = "Ganzer Bildschirm"
        '
        'RadioButton_IE_Kiosk0
        '
        Me.RadioButton_IE_Kiosk0.Location = New System.Drawing.Point(4, 25)
        Me.RadioButton_IE_Kiosk0.Name = "RadioButton_IE_Kiosk0"
        Me.RadioButton_IE_Kiosk0.Size = New System.Drawing.Size(276, 20)
        Me.RadioButton_IE_Kiosk0.TabIndex = 22
        Me.RadioButton_IE_Kiosk0.TabStop = False
        Me.RadioButton_IE_Kiosk0.Text = "Normal"
        '
        'Button_IE_HelpKiosk0
        '
        Me.Button_IE_HelpKiosk0.BackColor = System.Drawing.SystemColors.Info
        Me.Button_IE_HelpKiosk0.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_IE_HelpKiosk0.Location = New System.Drawing.Point(286, 25)
        Me.Button_IE_HelpKiosk0.Name = "Button_IE_HelpKiosk0"
        Me.Button_IE_HelpKiosk0.Size = New System.Drawing.Size(20, 20)
        Me.Button_IE_HelpKiosk0.TabIndex = 12
        Me.Button_IE_HelpKiosk0.Text = "?"
        '
        'Label_IE_DisplayMode
        '
        Me.Label_IE_DisplayMode.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_IE_DisplayMode.Location = New System.Drawing.Point(0, 0)
        Me.Label_IE_DisplayMode.Name = "Label_IE_DisplayMode"
        Me.Label_IE_DisplayMode.Size = New System.Drawing.Size(306, 20)
        Me.Label_IE_DisplayMode.Text = "Anzeigemodus"
        '
        'CheckBox_IE_TaskBarOnTop
        '
        Me.CheckBox_IE_TaskBarOnTop.Location = New System.Drawing.Point(7, 89)
        Me.CheckBox_IE_TaskBarOnTop.Name = "CheckBox_IE_TaskBarOnTop"
        Me.CheckBox_IE_TaskBarOnTop.Size = New System.Drawing.Size(276, 20)
        Me.CheckBox_IE_TaskBarOnTop.TabIndex = 34
        Me.CheckBox_IE_TaskBarOnTop.Text = "Taskleiste aktivieren"
        '
        'Button_IE_HelpTaskBarAutoHide
        '
        Me.Button_IE_HelpTaskBarAutoHide.BackColor = System.Drawing.SystemColors.Info
        Me.Button_IE_HelpTaskBarAutoHide.Enabled = False
        Me.Button_IE_HelpTaskBarAutoHide.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_IE_HelpTaskBarAutoHide.Location = New System.Drawing.Point(289, 115)
        Me.Button_IE_HelpTaskBarAutoHide.Name = "Button_IE_HelpTaskBarAutoHide"
        Me.Button_IE_HelpTaskBarAutoHide.Size = New System.Drawing.Size(20, 20)
        Me.Button_IE_HelpTaskBarAutoHide.TabIndex = 36
        Me.Button_IE_HelpTaskBarAutoHide.Text = "?"
        '
        'CheckBox_IE_TaskBarAutoHide
        '
        Me.CheckBox_IE_TaskBarAutoHide.Enabled = False
        Me.CheckBox_IE_TaskBarAutoHide.Location = New System.Drawing.Point(7, 115)
        Me.CheckBox_IE_TaskBarAutoHide.Name = "CheckBox_IE_TaskBarAutoHide"
        Me.CheckBox_IE_TaskBarAutoHide.Size = New System.Drawing.Size(276, 20)
        Me.CheckBox_IE_TaskBarAutoHide.TabIndex = 35
        Me.CheckBox_IE_TaskBarAutoHide.Text = "Taskleiste automatisch ausblenden"
        '
        'Tab_WebConnect
        '
        Me.Tab_WebConnect.Controls.Add(Me.Button_HelpWebConnectAutoStart)
        Me.Tab_WebConnect.Controls.Add(Me.Label_WebConnectAutoStart)
        Me.Tab_WebConnect.Controls.Add(Me.CheckBox_WebConnectAutoStart)
        Me.Tab_WebConnect.Location = New System.Drawing.Point(4, 25)
        Me.Tab_WebConnect.Name = "Tab_WebConnect"
        Me.Tab_WebConnect.Size = New System.Drawing.Size(312, 368)
        Me.Tab_WebConnect.Text = "Lanverex.Net"
        '
        'Button_HelpWebConnectAutoStart
        '
        Me.Button_HelpWebConnectAutoStart.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpWebConnectAutoStart.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpWebConnectAutoStart.Location = New System.Drawing.Point(288, 3)
        Me.Button_HelpWebConnectAutoStart.Name = "Button_HelpWebConnectAutoStart"
        Me.Button_HelpWebConnectAutoStart.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpWebConnectAutoStart.TabIndex = 15
        Me.Button_HelpWebConnectAutoStart.Text = "?"
        '
        'Label_WebConnectAutoStart
        '
        Me.Label_WebConnectAutoStart.Location = New System.Drawing.Point(31, 3)
        Me.Label_WebConnectAutoStart.Name = "Label_WebConnectAutoStart"
        Me.Label_WebConnectAutoStart.Size = New System.Drawing.Size(255, 54)
        Me.Label_WebConnectAutoStart.Text = "Lanverex.Net Web-Connect mit Windows starten"
        '
        'CheckBox_WebConnectAutoStart
        '
        Me.CheckBox_WebConnectAutoStart.Checked = True
        Me.CheckBox_WebConnectAutoStart.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_WebConnectAutoStart.Location = New System.Drawing.Point(5, 3)
        Me.CheckBox_WebConnectAutoStart.Name = "CheckBox_WebConnectAutoStart"
        Me.CheckBox_WebConnectAutoStart.Size = New System.Drawing.Size(20, 25)
        Me.CheckBox_WebConnectAutoStart.TabIndex = 14
        '
        'Tab_SEnergy
        '
        Me.Tab_SEnergy.Controls.Add(Me.Panel_SEnergy)
        Me.Tab_SEnergy.Controls.Add(Me.Panel_SEnergyWebVisu)
        Me.Tab_SEnergy.Controls.Add(Me.Panel_SEnergyRuntime)
        Me.Tab_SEnergy.Location = New System.Drawing.Point(4, 25)
        Me.Tab_SEnergy.Name = "Tab_SEnergy"
        Me.Tab_SEnergy.Size = New System.Drawing.Size(312, 368)
        Me.Tab_SEnergy.Text = "S-Energy"
        '
        'Panel_SEnergy
        '
        Me.Panel_SEnergy.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel_SEnergy.Controls.Add(Me.Button_HelpSEnergy)
        Me.Panel_SEnergy.Controls.Add(Me.Label_SEnergyAutoStart)
        Me.Panel_SEnergy.Controls.Add(Me.CheckBox_SEnergyAutoStart)
        Me.Panel_SEnergy.Controls.Add(Me.Label_SEnergy)
        Me.Panel_SEnergy.Location = New System.Drawing.Point(3, 3)
        Me.Panel_SEnergy.Name = "Panel_SEnergy"
        Me.Panel_SEnergy.Size = New System.Drawing.Size(307, 54)
        '
        'Button_HelpSEnergy
        '
        Me.Button_HelpSEnergy.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpSEnergy.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpSEnergy.Location = New System.Drawing.Point(286, 20)
        Me.Button_HelpSEnergy.Name = "Button_HelpSEnergy"
        Me.Button_HelpSEnergy.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpSEnergy.TabIndex = 12
        Me.Button_HelpSEnergy.Text = "?"
        '
        'Label_SEnergyAutoStart
        '
        Me.Label_SEnergyAutoStart.Location = New System.Drawing.Point(29, 20)
        Me.Label_SEnergyAutoStart.Name = "Label_SEnergyAutoStart"
        Me.Label_SEnergyAutoStart.Size = New System.Drawing.Size(255, 32)
        Me.Label_SEnergyAutoStart.Text = "S-Energy Logger Runtime mit Windows starten"
        '
        'CheckBox_SEnergyAutoStart
        '
        Me.CheckBox_SEnergyAutoStart.Location = New System.Drawing.Point(3, 20)
        Me.CheckBox_SEnergyAutoStart.Name = "CheckBox_SEnergyAutoStart"
        Me.CheckBox_SEnergyAutoStart.Size = New System.Drawing.Size(20, 25)
        Me.CheckBox_SEnergyAutoStart.TabIndex = 1
        '
        'Label_SEnergy
        '
        Me.Label_SEnergy.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_SEnergy.Location = New System.Drawing.Point(0, 0)
        Me.Label_SEnergy.Name = "Label_SEnergy"
        Me.Label_SEnergy.Size = New System.Drawing.Size(306, 20)
        Me.Label_SEnergy.Text = "S-Energy Logger Runtime"
        '
        'Panel_SEnergyWebVisu
        '
        Me.Panel_SEnergyWebVisu.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel_SEnergyWebVisu.Controls.Add(Me.Button_HelpSEnergyWebVisuLocal)
        Me.Panel_SEnergyWebVisu.Controls.Add(Me.Label_SEnergyWebVisuLocal)
        Me.Panel_SEnergyWebVisu.Controls.Add(Me.CheckBox_SEnergyWebVisuLocal)
        Me.Panel_SEnergyWebVisu.Controls.Add(Me.Button_HelpSEnergyWebVisuStart)
        Me.Panel_SEnergyWebVisu.Controls.Add(Me.Label_SEnergyWebVisuAutostart)
        Me.Panel_SEnergyWebVisu.Controls.Add(Me.CheckBox_SEnergyWebVisuAutoStart)
        Me.Panel_SEnergyWebVisu.Controls.Add(Me.Label_SEnergyWebVisu)
        Me.Panel_SEnergyWebVisu.Enabled = False
        Me.Panel_SEnergyWebVisu.Location = New System.Drawing.Point(3, 270)
        Me.Panel_SEnergyWebVisu.Name = "Panel_SEnergyWebVisu"
        Me.Panel_SEnergyWebVisu.Size = New System.Drawing.Size(307, 95)
        '
        'Button_HelpSEnergyWebVisuLocal
        '
        Me.Button_HelpSEnergyWebVisuLocal.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpSEnergyWebVisuLocal.Enabled = False
        Me.Button_HelpSEnergyWebVisuLocal.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpSEnergyWebVisuLocal.Location = New System.Drawing.Point(287, 57)
        Me.Button_HelpSEnergyWebVisuLocal.Name = "Button_HelpSEnergyWebVisuLocal"
        Me.Button_HelpSEnergyWebVisuLocal.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpSEnergyWebVisuLocal.TabIndex = 48
        Me.Button_HelpSEnergyWebVisuLocal.Text = "?"
        '
        'Label_SEnergyWebVisuLocal
        '
        Me.Label_SEnergyWebVisuLocal.Enabled = False
        Me.Label_SEnergyWebVisuLocal.Location = New System.Drawing.Point(29, 57)
        Me.Label_SEnergyWebVisuLocal.Name = "Label_SEnergyWebVisuLocal"
        Me.Label_SEnergyWebVisuLocal.Size = New System.Drawing.Size(255, 32)
        Me.Label_SEnergyWebVisuLocal.Text = "Web-Visualisierung auf Panel anzeigen"
        '
        'CheckBox_SEnergyWebVisuLocal
        '
        Me.CheckBox_SEnergyWebVisuLocal.Enabled = False
        Me.CheckBox_SEnergyWebVisuLocal.Location = New System.Drawing.Point(3, 54)
        Me.CheckBox_SEnergyWebVisuLocal.Name = "CheckBox_SEnergyWebVisuLocal"
        Me.CheckBox_SEnergyWebVisuLocal.Size = New System.Drawing.Size(20, 25)
        Me.CheckBox_SEnergyWebVisuLocal.TabIndex = 47
        '
        'Button_HelpSEnergyWebVisuStart
        '
        Me.Button_HelpSEnergyWebVisuStart.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpSEnergyWebVisuStart.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpSEnergyWebVisuStart.Location = New System.Drawing.Point(286, 23)
        Me.Button_HelpSEnergyWebVisuStart.Name = "Button_HelpSEnergyWebVisuStart"
        Me.Button_HelpSEnergyWebVisuStart.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpSEnergyWebVisuStart.TabIndex = 12
        Me.Button_HelpSEnergyWebVisuStart.Text = "?"
        '
        'Label_SEnergyWebVisuAutostart
        '
        Me.Label_SEnergyWebVisuAutostart.Location = New System.Drawing.Point(29, 25)
        Me.Label_SEnergyWebVisuAutostart.Name = "Label_SEnergyWebVisuAutostart"
        Me.Label_SEnergyWebVisuAutostart.Size = New System.Drawing.Size(255, 32)
        Me.Label_SEnergyWebVisuAutostart.Text = "Web-Visualisierung mit Windows starten"
        '
        'CheckBox_SEnergyWebVisuAutoStart
        '
        Me.CheckBox_SEnergyWebVisuAutoStart.Location = New System.Drawing.Point(3, 23)
        Me.CheckBox_SEnergyWebVisuAutoStart.Name = "CheckBox_SEnergyWebVisuAutoStart"
        Me.CheckBox_SEnergyWebVisuAutoStart.Size = New System.Drawing.Size(20, 25)
        Me.CheckBox_SEnergyWebVisuAutoStart.TabIndex = 1
        '
        'Label_SEnergyWebVisu
        '
        Me.Label_SEnergyWebVisu.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_SEnergyWebVisu.Location = New System.Drawing.Point(1, 0)
        Me.Label_SEnergyWebVisu.Name = "Label_SEnergyWebVisu"
        Me.Label_SEnergyWebVisu.Size = New System.Drawing.Size(306, 20)
        Me.Label_SEnergyWebVisu.Text = "S-Energy Logger Web-Visualisierung"
        '
        'Panel_SEnergyRuntime
        '
        Me.Panel_SEnergyRuntime.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel_SEnergyRuntime.Controls.Add(Me.Button_HelpSEnergyStatusSQL)
        Me.Panel_SEnergyRuntime.Controls.Add(Me.RadioButton_SEnergyStat4)
        Me.Panel_SEnergyRuntime.Controls.Add(Me.Button_SEnergyConfigFile)
        Me.Panel_SEnergyRuntime.Controls.Add(Me.TextBox_SEnergyConfigFile)
        Me.Panel_SEnergyRuntime.Controls.Add(Me.Button_HelpSEnergyFile)
        Me.Panel_SEnergyRuntime.Controls.Add(Me.Label_SEnergyConfigFile)
        Me.Panel_SEnergyRuntime.Controls.Add(Me.Button_HelpSEnergyStatus)
        Me.Panel_SEnergyRuntime.Controls.Add(Me.Button_HelpSEnergyStatusOff)
        Me.Panel_SEnergyRuntime.Controls.Add(Me.RadioButton_SEnergyStat3)
        Me.Panel_SEnergyRuntime.Controls.Add(Me.Label_SEnergyStatus)
        Me.Panel_SEnergyRuntime.Controls.Add(Me.Button_HelpSEnergyStatusVerbose)
        Me.Panel_SEnergyRuntime.Controls.Add(Me.Button_HelpSEnergyStatusError)
        Me.Panel_SEnergyRuntime.Controls.Add(Me.RadioButton_SEnergyStat2)
        Me.Panel_SEnergyRuntime.Controls.Add(Me.RadioButton_SEnergyStat1)
        Me.Panel_SEnergyRuntime.Controls.Add(Me.RadioButton_SEnergyStat0)
        Me.Panel_SEnergyRuntime.Controls.Add(Me.Button_HelpSEnergyStatusNormal)
        Me.Panel_SEnergyRuntime.Enabled = False
        Me.Panel_SEnergyRuntime.Location = New System.Drawing.Point(3, 63)
        Me.Panel_SEnergyRuntime.Name = "Panel_SEnergyRuntime"
        Me.Panel_SEnergyRuntime.Size = New System.Drawing.Size(307, 201)
        '
        'Button_HelpSEnergyStatusSQL
        '
        Me.Button_HelpSEnergyStatusSQL.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpSEnergyStatusSQL.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpSEnergyStatusSQL.Location = New System.Drawing.Point(286, 123)
        Me.Button_HelpSEnergyStatusSQL.Name = "Button_HelpSEnergyStatusSQL"
        Me.Button_HelpSEnergyStatusSQL.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpSEnergyStatusSQL.TabIndex = 52
        Me.Button_HelpSEnergyStatusSQL.Text = "?"
        '
        'RadioButton_SEnergyStat4
        '
        Me.RadioButton_SEnergyStat4.Location = New System.Drawing.Point(3, 123)
        Me.RadioButton_SEnergyStat4.Name = "RadioButton_SEnergyStat4"
        Me.RadioButton_SEnergyStat4.Size = New System.Drawing.Size(276, 20)
        Me.RadioButton_SEnergyStat4.TabIndex = 51
        Me.RadioButton_SEnergyStat4.TabStop = False
        Me.RadioButton_SEnergyStat4.Text = "SQL-Kommandos"
        '
        'Button_SEnergyConfigFile
        '
        Me.Button_SEnergyConfigFile.Location = New System.Drawing.Point(235, 23)
        Me.Button_SEnergyConfigFile.Name = "Button_SEnergyConfigFile"
        Me.Button_SEnergyConfigFile.Size = New System.Drawing.Size(72, 20)
        Me.Button_SEnergyConfigFile.TabIndex = 48
        Me.Button_SEnergyConfigFile.Text = "Browse"
        '
        'TextBox_SEnergyConfigFile
        '
        Me.TextBox_SEnergyConfigFile.Location = New System.Drawing.Point(2, 23)
        Me.TextBox_SEnergyConfigFile.Name = "TextBox_SEnergyConfigFile"
        Me.TextBox_SEnergyConfigFile.Size = New System.Drawing.Size(227, 23)
        Me.TextBox_SEnergyConfigFile.TabIndex = 47
        Me.TextBox_SEnergyConfigFile.Text = "\StorageCard\WebPages\SEnergyLogger\ECLogAdminXML.prj"
        '
        'Button_HelpSEnergyFile
        '
        Me.Button_HelpSEnergyFile.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpSEnergyFile.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpSEnergyFile.Location = New System.Drawing.Point(286, 0)
        Me.Button_HelpSEnergyFile.Name = "Button_HelpSEnergyFile"
        Me.Button_HelpSEnergyFile.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpSEnergyFile.TabIndex = 45
        Me.Button_HelpSEnergyFile.Text = "?"
        '
        'Label_SEnergyConfigFile
        '
        Me.Label_SEnergyConfigFile.Location = New System.Drawing.Point(3, 0)
        Me.Label_SEnergyConfigFile.Name = "Label_SEnergyConfigFile"
        Me.Label_SEnergyConfigFile.Size = New System.Drawing.Size(281, 20)
        Me.Label_SEnergyConfigFile.Text = "Konfigurationsdatei"
        '
        'Button_HelpSEnergyStatus
        '
        Me.Button_HelpSEnergyStatus.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpSEnergyStatus.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpSEnergyStatus.Location = New System.Drawing.Point(286, 49)
        Me.Button_HelpSEnergyStatus.Name = "Button_HelpSEnergyStatus"
        Me.Button_HelpSEnergyStatus.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpSEnergyStatus.TabIndex = 43
        Me.Button_HelpSEnergyStatus.Text = "?"
        '
        'Button_HelpSEnergyStatusOff
        '
        Me.Button_HelpSEnergyStatusOff.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpSEnergyStatusOff.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpSEnergyStatusOff.Location = New System.Drawing.Point(287, 175)
        Me.Button_HelpSEnergyStatusOff.Name = "Button_HelpSEnergyStatusOff"
        Me.Button_HelpSEnergyStatusOff.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpSEnergyStatusOff.TabIndex = 42
        Me.Button_HelpSEnergyStatusOff.Text = "?"
        '
        'RadioButton_SEnergyStat3
        '
        Me.RadioButton_SEnergyStat3.Location = New System.Drawing.Point(4, 175)
        Me.RadioButton_SEnergyStat3.Name = "RadioButton_SEnergyStat3"
        Me.RadioButton_SEnergyStat3.Size = New System.Drawing.Size(276, 20)
        Me.RadioButton_SEnergyStat3.TabIndex = 41
        Me.RadioButton_SEnergyStat3.TabStop = False
        Me.RadioButton_SEnergyStat3.Text = "Aus"
        '
        'Label_SEnergyStatus
        '
        Me.Label_SEnergyStatus.Location = New System.Drawing.Point(3, 49)
        Me.Label_SEnergyStatus.Name = "Label_SEnergyStatus"
        Me.Label_SEnergyStatus.Size = New System.Drawing.Size(281, 20)
        Me.Label_SEnergyStatus.Text = "Statusausgabe"
        '
        'Button_HelpSEnergyStatusVerbose
        '
        Me.Button_HelpSEnergyStatusVerbose.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpSEnergyStatusVerbose.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpSEnergyStatusVerbose.Location = New System.Drawing.Point(286, 97)
        Me.Button_HelpSEnergyStatusVerbose.Name = "Button_HelpSEnergyStatusVerbose"
        Me.Button_HelpSEnergyStatusVerbose.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpSEnergyStatusVerbose.TabIndex = 39
        Me.Button_HelpSEnergyStatusVerbose.Text = "?"
        '
        'Button_HelpSEnergyStatusError
        '
        Me.Button_HelpSEnergyStatusError.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpSEnergyStatusError.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpSEnergyStatusError.Location = New System.Drawing.Point(287, 149)
        Me.Button_HelpSEnergyStatusError.Name = "Button_HelpSEnergyStatusError"
        Me.Button_HelpSEnergyStatusError.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpSEnergyStatusError.TabIndex = 38
        Me.Button_HelpSEnergyStatusError.Text = "?"
        '
        'RadioButton_SEnergyStat2
        '
        Me.RadioButton_SEnergyStat2.Location = New System.Drawing.Point(4, 149)
        Me.RadioButton_SEnergyStat2.Name = "RadioButton_SEnergyStat2"
        Me.RadioButton_SEnergyStat2.Size = New System.Drawing.Size(276, 20)
        Me.RadioButton_SEnergyStat2.TabIndex = 37
        Me.RadioButton_SEnergyStat2.TabStop = False
        Me.RadioButton_SEnergyStat2.Text = "Nur Fehler"
        '
        'RadioButton_SEnergyStat1
        '
        Me.RadioButton_SEnergyStat1.Location = New System.Drawing.Point(3, 97)
        Me.RadioButton_SEnergyStat1.Name = "RadioButton_SEnergyStat1"
        Me.RadioButton_SEnergyStat1.Size = New System.Drawing.Size(276, 20)
        Me.RadioButton_SEnergyStat1.TabIndex = 36
        Me.RadioButton_SEnergyStat1.TabStop = False
        Me.RadioButton_SEnergyStat1.Text = "Ausführlich, mit Werten"
        '
        'RadioButton_SEnergyStat0
        '
        Me.RadioButton_SEnergyStat0.Checked = True
        Me.RadioButton_SEnergyStat0.Location = New System.Drawing.Point(3, 72)
        Me.RadioButton_SEnergyStat0.Name = "RadioButton_SEnergyStat0"
        Me.RadioButton_SEnergyStat0.Size = New System.Drawing.Size(276, 20)
        Me.RadioButton_SEnergyStat0.TabIndex = 35
        Me.RadioButton_SEnergyStat0.Text = "Normal"
        '
        'Button_HelpSEnergyStatusNormal
        '
        Me.Button_HelpSEnergyStatusNormal.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpSEnergyStatusNormal.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpSEnergyStatusNormal.Location = New System.Drawing.Point(286, 72)
        Me.Button_HelpSEnergyStatusNormal.Name = "Button_HelpSEnergyStatusNormal"
        Me.Button_HelpSEnergyStatusNormal.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpSEnergyStatusNormal.TabIndex = 34
        Me.Button_HelpSEnergyStatusNormal.Text = "?"
        '
        'Tab_VNC
        '
        Me.Tab_VNC.Controls.Add(Me.Button_HelpVNCStart)
        Me.Tab_VNC.Controls.Add(Me.Button_VNCStart)
        Me.Tab_VNC.Controls.Add(Me.Panel_VNC)
        Me.Tab_VNC.Controls.Add(Me.Button_HelpVNCAutoStart)
        Me.Tab_VNC.Controls.Add(Me.Label_VNCAutoStart)
        Me.Tab_VNC.Controls.Add(Me.CheckBox_VNCAutoStart)
        Me.Tab_VNC.Location = New System.Drawing.Point(4, 25)
        Me.Tab_VNC.Name = "Tab_VNC"
        Me.Tab_VNC.Size = New System.Drawing.Size(312, 368)
        Me.Tab_VNC.Text = "VNC"
        '
        'Button_HelpVNCStart
        '
        Me.Button_HelpVNCStart.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpVNCStart.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpVNCStart.Location = New System.Drawing.Point(288, 345)
        Me.Button_HelpVNCStart.Name = "Button_HelpVNCStart"
        Me.Button_HelpVNCStart.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpVNCStart.TabIndex = 20
        Me.Button_HelpVNCStart.Text = "?"
        '
        'Button_VNCStart
        '
        Me.Button_VNCStart.Location = New System.Drawing.Point(182, 345)
        Me.Button_VNCStart.Name = "Button_VNCStart"
        Me.Button_VNCStart.Size = New System.Drawing.Size(100, 20)
        Me.Button_VNCStart.TabIndex = 19
        Me.Button_VNCStart.Text = "VNC starten"
        '
        'Panel_VNC
        '
        Me.Panel_VNC.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel_VNC.Controls.Add(Me.Button_HelpVNCPWFull)
        Me.Panel_VNC.Controls.Add(Me.TextBox_VNCPWFull)
        Me.Panel_VNC.Controls.Add(Me.Label_VNCPWFull)
        Me.Panel_VNC.Controls.Add(Me.Button_HelpVNCPWRead)
        Me.Panel_VNC.Controls.Add(Me.TextBox_VNCPWRead)
        Me.Panel_VNC.Controls.Add(Me.Label_VNCPWRead)
        Me.Panel_VNC.Controls.Add(Me.Label_VNCPortWeb)
        Me.Panel_VNC.Controls.Add(Me.NumericUpDown_VNCPortWeb)
        Me.Panel_VNC.Controls.Add(Me.Button_HelpVNCPortWeb)
        Me.Panel_VNC.Controls.Add(Me.Label_VNCPortClient)
        Me.Panel_VNC.Controls.Add(Me.NumericUpDown_VNCPortClient)
        Me.Panel_VNC.Controls.Add(Me.Button_HelpVNCClientPort)
        Me.Panel_VNC.Location = New System.Drawing.Point(2, 34)
        Me.Panel_VNC.Name = "Panel_VNC"
        Me.Panel_VNC.Size = New System.Drawing.Size(307, 138)
        '
        'Button_HelpVNCPWFull
        '
        Me.Button_HelpVNCPWFull.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpVNCPWFull.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpVNCPWFull.Location = New System.Drawing.Point(286, 105)
        Me.Button_HelpVNCPWFull.Name = "Button_HelpVNCPWFull"
        Me.Button_HelpVNCPWFull.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpVNCPWFull.TabIndex = 60
        Me.Button_HelpVNCPWFull.Text = "?"
        '
        'TextBox_VNCPWFull
        '
        Me.TextBox_VNCPWFull.Location = New System.Drawing.Point(184, 105)
        Me.TextBox_VNCPWFull.Name = "TextBox_VNCPWFull"
        Me.TextBox_VNCPWFull.Size = New System.Drawing.Size(100, 23)
        Me.TextBox_VNCPWFull.TabIndex = 59
        Me.TextBox_VNCPWFull.Text = "admin"
        '
        'Label_VNCPWFull
        '
        Me.Label_VNCPWFull.Location = New System.Drawing.Point(3, 105)
        Me.Label_VNCPWFull.Name = "Label_VNCPWFull"
        Me.Label_VNCPWFull.Size = New System.Drawing.Size(175, 31)
        Me.Label_VNCPWFull.Text = "Passwort Vollzugriff"
        '
        'Button_HelpVNCPWRead
        '
        Me.Button_HelpVNCPWRead.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpVNCPWRead.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpVNCPWRead.Location = New System.Drawing.Point(286, 71)
        Me.Button_HelpVNCPWRead.Name = "Button_HelpVNCPWRead"
        Me.Button_HelpVNCPWRead.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpVNCPWRead.TabIndex = 57
        Me.Button_HelpVNCPWRead.Text = "?"
        '
        'TextBox_VNCPWRead
        '
        Me.TextBox_VNCPWRead.Location = New System.Drawing.Point(184, 71)
        Me.TextBox_VNCPWRead.Name = "TextBox_VNCPWRead"
        Me.TextBox_VNCPWRead.Size = New System.Drawing.Size(100, 23)
        Me.TextBox_VNCPWRead.TabIndex = 56
        Me.TextBox_VNCPWRead.Text = "admin"
        '
        'Label_VNCPWRead
        '
        Me.Label_VNCPWRead.Location = New System.Drawing.Point(3, 71)
        Me.Label_VNCPWRead.Name = "Label_VNCPWRead"
        Me.Label_VNCPWRead.Size = New System.Drawing.Size(175, 31)
        Me.Label_VNCPWRead.Text = "Passwort Lesezugriff"
        '
        'Label_VNCPortWeb
        '
        Me.Label_VNCPortWeb.Location = New System.Drawing.Point(2, 37)
        Me.Label_VNCPortWeb.Name = "Label_VNCPortWeb"
        Me.Label_VNCPortWeb.Size = New System.Drawing.Size(186, 31)
        Me.Label_VNCPortWeb.Text = "VNC Webzugriff Port (Java)"
        '
        'NumericUpDown_VNCPortWeb
        '
        Me.NumericUpDown_VNCPortWeb.Location = New System.Drawing.Point(214, 37)
        Me.NumericUpDown_VNCPortWeb.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown_VNCPortWeb.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_VNCPortWeb.Name = "NumericUpDown_VNCPortWeb"
        Me.NumericUpDown_VNCPortWeb.Size = New System.Drawing.Size(70, 24)
        Me.NumericUpDown_VNCPortWeb.TabIndex = 52
        Me.NumericUpDown_VNCPortWeb.Value = New Decimal(New Integer() {5800, 0, 0, 0})
        '
        'Button_HelpVNCPortWeb
        '
        Me.Button_HelpVNCPortWeb.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpVNCPortWeb.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpVNCPortWeb.Location = New System.Drawing.Point(285, 37)
        Me.Button_HelpVNCPortWeb.Name = "Button_HelpVNCPortWeb"
        Me.Button_HelpVNCPortWeb.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpVNCPortWeb.TabIndex = 51
        Me.Button_HelpVNCPortWeb.Text = "?"
        '
        'Label_VNCPortClient
        '
        Me.Label_VNCPortClient.Location = New System.Drawing.Point(3, 3)
        Me.Label_VNCPortClient.Name = "Label_VNCPortClient"
        Me.Label_VNCPortClient.Size = New System.Drawing.Size(186, 31)
        Me.Label_VNCPortClient.Text = "VNC-Client Port"
        '
        'NumericUpDown_VNCPortClient
        '
        Me.NumericUpDown_VNCPortClient.Location = New System.Drawing.Point(214, 3)
        Me.NumericUpDown_VNCPortClient.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown_VNCPortClient.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown_VNCPortClient.Name = "NumericUpDown_VNCPortClient"
        Me.NumericUpDown_VNCPortClient.Size = New System.Drawing.Size(70, 24)
        Me.NumericUpDown_VNCPortClient.TabIndex = 49
        Me.NumericUpDown_VNCPortClient.Value = New Decimal(New Integer() {5900, 0, 0, 0})
        '
        'Button_HelpVNCClientPort
        '
        Me.Button_HelpVNCClientPort.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpVNCClientPort.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpVNCClientPort.Location = New System.Drawing.Point(286, 3)
        Me.Button_HelpVNCClientPort.Name = "Button_HelpVNCClientPort"
        Me.Button_HelpVNCClientPort.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpVNCClientPort.TabIndex = 12
        Me.Button_HelpVNCClientPort.Text = "?"
        '
        'Button_HelpVNCAutoStart
        '
        Me.Button_HelpVNCAutoStart.BackColor = System.Drawing.SystemColors.Info
        Me.Button_HelpVNCAutoStart.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_HelpVNCAutoStart.Location = New System.Drawing.Point(288, 3)
        Me.Button_HelpVNCAutoStart.Name = "Button_HelpVNCAutoStart"
        Me.Button_HelpVNCAutoStart.Size = New System.Drawing.Size(20, 20)
        Me.Button_HelpVNCAutoStart.TabIndex = 15
        Me.Button_HelpVNCAutoStart.Text = "?"
        '
        'Label_VNCAutoStart
        '
        Me.Label_VNCAutoStart.Location = New System.Drawing.Point(31, 3)
        Me.Label_VNCAutoStart.Name = "Label_VNCAutoStart"
        Me.Label_VNCAutoStart.Size = New System.Drawing.Size(255, 31)
        Me.Label_VNCAutoStart.Text = "VNC-Server mit Windows starten"
        '
        'CheckBox_VNCAutoStart
        '
        Me.CheckBox_VNCAutoStart.Checked = True
        Me.CheckBox_VNCAutoStart.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_VNCAutoStart.Location = New System.Drawing.Point(5, 3)
        Me.CheckBox_VNCAutoStart.Name = "CheckBox_VNCAutoStart"
        Me.CheckBox_VNCAutoStart.Size = New System.Drawing.Size(20, 25)
        Me.CheckBox_VNCAutoStart.TabIndex = 14
        '
        'Button_Cancel
        '
        Me.Button_Cancel.Location = New System.Drawing.Point(535, 432)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(100, 20)
        Me.Button_Cancel.TabIndex = 3
        Me.Button_Cancel.Text = "Abbrechen"
        '
        'Button_Exit
        '
        Me.Button_Exit.Location = New System.Drawing.Point(429, 432)
        Me.Button_Exit.Name = "Button_Exit"
        Me.Button_Exit.Size = New System.Drawing.Size(100, 20)
        Me.Button_Exit.TabIndex = 4
        Me.Button_Exit.Text = "Beenden"
        '
        'Button_Apply
        '
        Me.Button_Apply.Location = New System.Drawing.Point(323, 432)
        Me.Button_Apply.Name = "Button_Apply"
        Me.Button_Apply.Size = New System.Drawing.Size(100, 20)
        Me.Button_Apply.TabIndex = 5
        Me.Button_Apply.Text = "Übernehmen"
        '
        'PictureBox_Lang1
        '
        Me.PictureBox_Lang1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox_Lang1.Name = "PictureBox_Lang1"
        Me.PictureBox_Lang1.Size = New System.Drawing.Size(30, 20)
        Me.PictureBox_Lang1.Visible = False
        '
        'PictureBox_Lang2
        '
        Me.PictureBox_Lang2.Location = New System.Drawing.Point(39, 3)
        Me.PictureBox_Lang2.Name = "PictureBox_Lang2"
        Me.PictureBox_Lang2.Size = New System.Drawing.Size(30, 20)
        Me.PictureBox_Lang2.Visible = False
        '
        'PictureBox_Lang3
        '
        Me.PictureBox_Lang3.Location = New System.Drawing.Point(75, 3)
        Me.PictureBox_Lang3.Name = "PictureBox_Lang3"
        Me.PictureBox_Lang3.Size = New System.Drawing.Size(30, 20)
        Me.PictureBox_Lang3.Visible = False
        '
        'PictureBox_Lang4
        '
        Me.PictureBox_Lang4.Location = New System.Drawing.Point(111, 3)
        Me.PictureBox_Lang4.Name = "PictureBox_Lang4"
        Me.PictureBox_Lang4.Size = New System.Drawing.Size(30, 20)
        Me.PictureBox_Lang4.Visible = False
        '
        'PictureBox_Lang5
        '
        Me.PictureBox_Lang5.Location = New System.Drawing.Point(147, 3)
        Me.PictureBox_Lang5.Name = "PictureBox_Lang5"
        Me.PictureBox_Lang5.Size = New System.Drawing.Size(30, 20)
        Me.PictureBox_Lang5.Visible = False
        '
        'PictureBox_Lang6
        '
        Me.PictureBox_Lang6.Location = New System.Drawing.Point(183, 3)
        Me.PictureBox_Lang6.Name = "PictureBox_Lang6"
        Me.PictureBox_Lang6.Size = New System.Drawing.Size(30, 20)
        Me.PictureBox_Lang6.Visible = False
        '
        'PictureBox_Lang7
        '
        Me.PictureBox_Lang7.Location = New System.Drawing.Point(219, 3)
        Me.PictureBox_Lang7.Name = "PictureBox_Lang7"
        Me.PictureBox_Lang7.Size = New System.Drawing.Size(30, 20)
        Me.PictureBox_Lang7.Visible = False
        '
        'PictureBox_Lang8
        '
        Me.PictureBox_Lang8.Location = New System.Drawing.Point(255, 3)
        Me.PictureBox_Lang8.Name = "PictureBox_Lang8"
        Me.PictureBox_Lang8.Size = New System.Drawing.Size(30, 20)
        Me.PictureBox_Lang8.Visible = False
        '
        'PictureBox_Lang9
        '
        Me.PictureBox_Lang9.Location = New System.Drawing.Point(293, 3)
        Me.PictureBox_Lang9.Name = "PictureBox_Lang9"
        Me.PictureBox_Lang9.Size = New System.Drawing.Size(30, 20)
        Me.PictureBox_Lang9.Visible = False
        '
        'Label_SelectedLanguage
        '
        Me.Label_SelectedLanguage.Location = New System.Drawing.Point(323, 3)
        Me.Label_SelectedLanguage.Name = "Label_SelectedLanguage"
        Me.Label_SelectedLanguage.Size = New System.Drawing.Size(315, 20)
        Me.Label_SelectedLanguage.Text = "Deutsch"
        Me.Label_SelectedLanguage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button_Help
        '
        Me.Button_Help.BackColor = System.Drawing.SystemColors.Info
        Me.Button_Help.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button_Help.Location = New System.Drawing.Point(615, 3)
        Me.Button_Help.Name = "Button_Help"
        Me.Button_Help.Size = New System.Drawing.Size(20, 20)
        Me.Button_Help.TabIndex = 11
        Me.Button_Help.Text = "?"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Info
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button1.Location = New System.Drawing.Point(286, 23)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(20, 20)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "?"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(29, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(255, 54)
        Me.Label1.Text = "Lanverex PCD Web-Panel Konfigurator mit Windows starten"
        '
        'CheckBox1
        '
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(3, 23)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(20, 25)
        Me.CheckBox1.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(306, 20)
        Me.Label2.Text = "Lanverex PCD Web-Panel Konfigurator"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Info
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button2.Location = New System.Drawing.Point(286, 25)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(20, 20)
        Me.Button2.TabIndex = 12
        Me.Button2.Text = "?"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(29, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(255, 54)
        Me.Label6.Text = "Lanverex PCD Web-Panel Konfigurator mit Windows starten"
        '
        'CheckBox2
        '
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Location = New System.Drawing.Point(3, 25)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(20, 25)
        Me.CheckBox2.TabIndex = 1
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label19.Location = New System.Drawing.Point(0, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(306, 20)
        Me.Label19.Text = "Lanverex PCD Web-Panel Konfigurator"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.Info
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button3.Location = New System.Drawing.Point(286, 25)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(20, 20)
        Me.Button3.TabIndex = 12
        Me.Button3.Text = "?"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(29, 25)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(255, 54)
        Me.Label20.Text = "Lanverex PCD Web-Panel Konfigurator mit Windows starten"
        '
        'CheckBox3
        '
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Location = New System.Drawing.Point(3, 25)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(20, 25)
        Me.CheckBox3.TabIndex = 1
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.Location = New System.Drawing.Point(0, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(306, 20)
        Me.Label21.Text = "Lanverex PCD Web-Panel Konfigurator"
        '
        'OpenFileDialogSEConfig
        '
        Me.OpenFileDialogSEConfig.Filter = "*.prj | *.*"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.Info
        Me.Button4.Enabled = False
        Me.Button4.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button4.Location = New System.Drawing.Point(286, 64)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(20, 20)
        Me.Button4.TabIndex = 48
        Me.Button4.Text = "?"
        '
        'Label22
        '
        Me.Label22.Enabled = False
        Me.Label22.Location = New System.Drawing.Point(29, 64)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(255, 39)
        Me.Label22.Text = "Web-Visualisierung auf Panel anzeigen"
        '
        'CheckBox4
        '
        Me.CheckBox4.Enabled = False
        Me.CheckBox4.Location = New System.Drawing.Point(3, 64)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(20, 25)
        Me.CheckBox4.TabIndex = 47
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.SystemColors.Info
        Me.Button9.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button9.Location = New System.Drawing.Point(286, 25)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(20, 20)
        Me.Button9.TabIndex = 12
        Me.Button9.Text = "?"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(29, 25)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(255, 39)
        Me.Label23.Text = "Web-Visualisierung mit Windows starten"
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(3, 25)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(20, 25)
        Me.CheckBox5.TabIndex = 1
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label24.Location = New System.Drawing.Point(0, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(306, 20)
        Me.Label24.Text = "S-Energy Logger Web-Visualisierung"
        '
        'Form_Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(638, 455)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button_Help)
        Me.Controls.Add(Me.Label_SelectedLanguage)
        Me.Controls.Add(Me.PictureBox_Lang9)
        Me.Controls.Add(Me.PictureBox_Lang8)
        Me.Controls.Add(Me.PictureBox_Lang7)
        Me.Controls.Add(Me.PictureBox_Lang6)
        Me.Controls.Add(Me.PictureBox_Lang5)
        Me.Controls.Add(Me.PictureBox_Lang4)
        Me.Controls.Add(Me.PictureBox_Lang3)
        Me.Controls.Add(Me.PictureBox_Lang2)
        Me.Controls.Add(Me.PictureBox_Lang1)
        Me.Controls.Add(Me.Button_Apply)
        Me.Controls.Add(Me.Button_Exit)
        Me.Controls.Add(Me.Button_Cancel)
        Me.Controls.Add(Me.TabCtrlMain)
        Me.Controls.Add(Me.WebBrowser_Help)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_Main"
        Me.Text = "Lanverex PCD Web-Panel Konfigurator"
        Me.TabCtrlMain.ResumeLayout(False)
        Me.Tab_General.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Tab_Display.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Tab_Keyboard.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Tab_Network.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Tab_WebVisu.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Tab_MicroBrowser.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Tab_AppletViewer.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Tab_IE.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Tab_WebConnect.ResumeLayout(False)
        Me.Tab_SEnergy.ResumeLayout(False)
        Me.Panel_SEnergy.ResumeLayout(False)
        Me.Panel_SEnergyWebVisu.ResumeLayout(False)
        Me.Panel_SEnergyRuntime.ResumeLayout(False)
        Me.Tab_VNC.ResumeLayout(False)
        Me.Panel_VNC.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
