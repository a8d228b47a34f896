' Declarations for the main form of a device configuration tool: rooted paths to configuration
' files and helper programs, bare names of settings files, localized message texts, screen size,
' keyboard identifiers, state flags and the designer-created controls. Constants fix their values
' at compile time. The Dim fields start at their default or initial value until the form's other
' code fills them in. The controls are declared Friend WithEvents so that event handlers elsewhere
' in the partial class can bind to them with Handles clauses.
Option Explicit On
Option Strict On

Imports System.Xml
Imports WebPanelConfig.XMLtools

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form_Main
    Inherits System.Windows.Forms.Form

    #Region "Global constants and variables"
    ''' <summary>
    ''' Held as a string, not a number; as a Const its value is fixed at compile time and cannot
    ''' change at run time.
    ''' </summary>
    Const ProgVersion As String = "1.5"
    Const ExeName As String = "WebPanelConfig.exe"
    ''' <summary>
    ''' Class-level Dim fields are Private; this one stays Nothing until code assigns it.
    ''' </summary>
    Dim ExePath As String
    Const CFC As String = "\StorageCard"
    Const LngPath As String = "language\"
    Const HelpPath As String = "help\"
    ''' <summary>
    ''' UriHelp is set at run time, so it is Nothing until then. The file names below get the
    ''' program folder (and LngPath) put in front of them by Form_Main_Load.
    ''' </summary>
    Dim UriHelp As String
    Dim XML_InitFile As String = "WebPanelConfig.xml"
    Dim XML_LanguageFile As String = "Language.xml"
    Dim XML_UserVersionFile As String = "UserVersion.xml"
    Dim TXT_UserVersionFile As String = "UserVersion.txt"
    ''' <summary>
    ''' These are rooted paths starting at the file system root, and because they are Const they
    ''' cannot receive the run-time folder prefix that the XML and text file names get.
    ''' </summary>
    Const StartupFile As String = "\Windows\StartUp\WebPanelConfig.bat"
    Const StartupDirPre As String = "\Windows\StartUp\pre-config"
    Const StartupDirPost As String = "\Windows\StartUp\post-config"
    Const XML_MicroBrowserFile As String = "\StorageCard\Micro-Browser\uBrowser.xml"
    Const EnergyLoggerStartPage As String = "http://localhost/SEnergyLogger/EnergyLogger.html"
    Const App_WebConnect As String = "\StorageCard\Lanverex.Net\Lanverex.Net.exe"
    Const App_VNC_FileName As String = "BeVNC.exe"
    ''' <summary>
    ''' Each """" adds one literal double-quote character, so the spaced path stays a single token
    ''' if placed on a command line. App_VNC_FileName is joined in at compile time, so changing its
    ''' value changes this path too.
    ''' </summary>
    Const App_VNC As String = """" + "\System\Velvizo EPC\Software\Support\VNC\" + App_VNC_FileName + """"
    Const App_MicroBrowser As String = "\StorageCard\Micro-Browser\MicroBrowser_CE.exe"
    Const App_AppletViewer As String = "\StorageCard\WebPanel_PowerToys\AppViewStart\AppViewStart.exe"
    ''' <summary>
    ''' The normal and full-screen variants are separate executables rather than one program with a
    ''' switch.
    ''' </summary>
    Const App_IE_normal As String = "\Windows\iesample.exe"
    Const App_IE_fullscreen As String = "\Windows\iesimple.exe"
    Const App_Delay As String = "\StorageCard\WebPanel_PowerToys\Delay.exe"
    ''' <summary>
    ''' These use the same quoting as App_VNC because the folder name contains spaces, so each of
    ''' these three paths stays whole as one command-line token.
    ''' </summary>
    Const App_Calibrate As String = """" + "\System\Velvizo EPC\Software\Lanverex PCD Web Panel Manager\TSCAL.EXE" + """"
    Const App_Rotate As String = """" + "\System\Velvizo EPC\Software\Lanverex PCD Web Panel Manager\ROTATE.EXE" + """"
    Const App_Reboot As String = """" + "\System\Velvizo EPC\Software\Lanverex PCD Web Panel Manager\REBOOT.EXE" + """"
    ''' <summary>
    ''' This path is quoted like the helper paths above even though it has no spaces. The quotes are
    ''' part of the string, so code that needs a bare file path would have to strip them first.
    ''' </summary>
    Const App_SEnergyRuntime As String = """" + "\StorageCard\WebPanel_PowerToys\ECLog_ce\ECLog_CF.exe" + """"

    ''' <summary>
    ''' Integer fields start at 0 and the message strings at Nothing, so anything that reads them
    ''' before they are assigned sees those defaults.
    ''' </summary>
    Dim SelectedLanguage As Integer
    Dim MsgInfo_ButtonApply As String
    Dim MsgInfo_ButtonExit As String
    Dim MsgInfo_ButtonCancel As String
    Dim MsgInfo_VNCStart As String
    Dim MsgErr_AccessStartupFile As String
    Dim MsgErr_AccessMicroBrowserFile As String
    Dim MsgErr_AccessInitFile As String
    ''' <summary>
    ''' Both sizes are 0 until assigned, so any layout arithmetic done before then works with a
    ''' zero-sized screen.
    ''' </summary>
    Dim ScreenSizeX As Integer
    Dim ScreenSizeY As Integer

    ''' <summary>
    ''' These are stored as text in the brace-wrapped GUID form, not as Guid values.
    ''' </summary>
    Const Reg_KeyboardSmall As String = "{8D018493-3945-4C6A-A3B1-BABAEEC568D6}"
    Const Reg_KeyboardLarge As String = "{A523DFC7-1A7E-4AF6-991A-510E75847828}"
    Const Reg_KeyboardChinese1 As String = "{E18BFD44-DF36-11D1-90DD-0000F81E0CE9}"
    Const Reg_KeyboardChinese2 As String = "{E18BFD41-BEB8-11D1-8F9F-00AA00B58D45}"

    ''' <summary>
    ''' These are declared without WithEvents, so no Handles clause can bind to events raised
    ''' through these references; they are Nothing until assigned.
    ''' </summary>
    Dim Tab_MicroBrowser_Save As TabPage
    Dim Tab_AppletViewer_Save As TabPage
    Dim Tab_IE_Save As TabPage
    ''' <summary>
    ''' Both flags start False.
    ''' </summary>
    Dim NoLicense As Boolean
    Dim Init_Complete As Boolean

    ''' <summary>
    ''' References to secondary forms, each Nothing until an instance is created and assigned.
    ''' </summary>
    Dim Frm_LoadMessage As Form_LoadMessage
    Dim Frm_Warning As Form_Warning
    Dim Frm_Version As Form_Version
    #End Region

    #Region "Procedure InitializeComponent"
    ''' <summary>
    ''' Designer container for components that are disposed along with the form; it stays Nothing
    ''' unless created.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control reachable from anywhere in the same assembly. WithEvents means
    ''' that assigning a new control to a field moves every Handles-bound handler to the new
    ''' instance. Addresses are edited one octet per text box, numbered by octet position.
    ''' </summary>
    Friend WithEvents Button_HelpLAN2_DNS1 As System.Windows.Forms.Button
    Friend WithEvents TextBox_LAN2_Gw4 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextBox_LAN2_Gw3 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TextBox_LAN2_Gw2 As System.Windows.Forms.TextBox
    Friend WithEvents Button_HelpLAN2_Gateway As System.Windows.Forms.Button
    Friend WithEvents TextBox_LAN2_Msk4 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextBox_LAN2_Msk3 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TextBox_LAN2_Msk2 As System.Windows.Forms.TextBox
    Friend WithEvents Button_HelpLAN2_SubNet As System.Windows.Forms.Button
    Friend WithEvents Label_LAN2_SubNet As System.Windows.Forms.Label
    Friend WithEvents TextBox_LAN2_IP4 As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents TextBox_LAN2_IP3 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TextBox_LAN2_IP2 As System.Windows.Forms.TextBox
    Friend WithEvents Label_LAN2_IP As System.Windows.Forms.Label
    Friend WithEvents Button_HelpLAN2_IP As System.Windows.Forms.Button
    Friend WithEvents Label_LAN2 As System.Windows.Forms.Label
    Friend WithEvents Button_HelpConfigAutoStart As System.Windows.Forms.Button
    Friend WithEvents Button_HelpLAN2_DHCP As System.Windows.Forms.Button
    Friend WithEvents Button_HelpLAN1_DHCP As System.Windows.Forms.Button
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Button_HelpWebVisuAutoStart As System.Windows.Forms.Button
    Friend WithEvents Label_WebVisuAutoStart As System.Windows.Forms.Label
    Friend WithEvents CheckBox_WebVisuAutoStart As System.Windows.Forms.CheckBox
    Friend WithEvents Label_WebVisu As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox_WebVisuStartPage As System.Windows.Forms.TextBox
    Friend WithEvents Label_WebVisuStartPage As System.Windows.Forms.Label
    ''' <summary>
    ''' RadioButtons that share a parent container uncheck each other automatically, so at most one
    ''' viewer choice in that container is checked at a time.
    ''' </summary>
    Friend WithEvents RadioButton_WebVisuMicroBrowser As System.Windows.Forms.RadioButton
    Friend WithEvents Label_WebVisuViewer As System.Windows.Forms.Label
    Friend WithEvents Button_HelpWebVisuStartPage As System.Windows.Forms.Button
    Friend WithEvents RadioButton_WebVisuIE As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_WebVisuAppletViewer As System.Windows.Forms.RadioButton
    Friend WithEvents Button_HelpBrowser As System.Windows.Forms.Button
    Friend WithEvents Tab_MicroBrowser As System.Windows.Forms.TabPage
    Friend WithEvents Tab_AppletViewer As System.Windows.Forms.TabPage
    Friend WithEvents Tab_IE As System.Windows.Forms.TabPage
    Friend WithEvents Tab_Display As System.Windows.Forms.TabPage
    Friend WithEvents Tab_Keyboard As System.Windows.Forms.TabPage
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_SEnergyWebVisuAutoStart As System.Windows.Forms.CheckBox
    Friend WithEvents Label_SEnergyWebVisu As System.Windows.Forms.Label
    Friend WithEvents Button_HelpSEnergyWebVisuLocal As System.Windows.Forms.Button
    Friend WithEvents Label_SEnergyWebVisuLocal As System.Windows.Forms.Label
    Friend WithEvents CheckBox_SEnergyWebVisuLocal As System.Windows.Forms.CheckBox
    Friend WithEvents Button_HelpSEnergyStatus As System.Windows.Forms.Button
    Friend WithEvents TextBox_SEnergyConfigFile As System.Windows.Forms.TextBox
    Friend WithEvents Button_HelpSEnergyFile As System.Windows.Forms.Button
    Friend WithEvents Label_SEnergyConfigFile As System.Windows.Forms.Label
    Friend WithEvents Button_SEnergyConfigFile As System.Windows.Forms.Button
    ''' <summary>
    ''' The chosen path is available through its FileName property after ShowDialog returns
    ''' DialogResult.OK.
    ''' </summary>
    Friend WithEvents OpenFileDialogSEConfig As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Panel_SEnergy As System.Windows.Forms.Panel
    Friend WithEvents Button_HelpSEnergy As System.Windows.Forms.Button
    Friend WithEvents Label_SEnergyAutoStart As System.Windows.Forms.Label
    Friend WithEvents CheckBox_SEnergyAutoStart As System.Windows.Forms.CheckBox
    Friend WithEvents Label_SEnergy As System.Windows.Forms.Label
    Friend WithEvents Button_General_Version As System.Windows.Forms.Button
    Friend WithEvents Label_General_Version As System.Windows.Forms.Label
    Friend WithEvents Panel_VNC As System.Windows.Forms.Panel
    ''' <summary>
    ''' NumericUpDown.Value is Decimal, so under Option Strict On, assigning it to an Integer port
    ''' needs an explicit conversion such as CInt. Setting Value outside Minimum to Maximum throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents NumericUpDown_VNCPortClient As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button_HelpVNCClientPort As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label_VNCPortWeb As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_VNCPortWeb As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button_HelpVNCPortWeb As System.Windows.Forms.Button
    Friend WithEvents Label_VNCPortClient As System.Windows.Forms.Label
    Friend WithEvents Button_HelpVNCPWRead As System.Windows.Forms.Button
    Friend WithEvents TextBox_VNCPWRead As System.Windows.Forms.TextBox
    Friend WithEvents Label_VNCPWRead As System.Windows.Forms.Label
    Friend WithEvents Button_HelpVNCPWFull As System.Windows.Forms.Button
    Friend WithEvents TextBox_VNCPWFull As System.Windows.Forms.TextBox
    Friend WithEvents Label_VNCPWFull As System.Windows.Forms.Label
    Friend WithEvents Button_HelpVNCStart As System.Windows.Forms.Button
    Friend WithEvents Button_VNCStart As System.Windows.Forms.Button
    Friend WithEvents Button_HelpConfigVersion As System.Windows.Forms.Button
    Friend WithEvents Button_HelpSEnergyStatusSQL As System.Windows.Forms.Button
    ''' <summary>
    ''' The exclusive-check rule of the viewer radio buttons applies here as well, within this
    ''' button's parent container.
    ''' </summary>
    Friend WithEvents RadioButton_SEnergyStat4 As System.Windows.Forms.RadioButton
    #End Region
End Class
