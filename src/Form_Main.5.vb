Option Explicit On
Imports System
Imports Microsoft.Win32
Imports System.Net
Imports System.Xml

Partial Public Class Form_Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the keyboard, backlight, LAN and taskbar controls from the registry. Every key is
    ''' opened read-only, so loading the form never changes the panel's settings. Where a value is
    ''' absent or does not match, the control keeps whatever state it already had.
    ''' </summary>
    Private Sub ReadProgSettingsRegistry()
        '*************************************************************************
        '*  Dieses Unterprogramm liest alle Registry-Einstellungen ein           **
        '*************************************************************************
        Dim reg As RegistryKey
        Dim RegValueArr() As String 'Array to read values from registry
        Dim IP_Adr() As String

        'Read "SIP Initial Matrix" from registry
        '---------------------------------------
        reg = Registry.CurrentUser.OpenSubKey("ControlPanel\Sip", False)
        ' The value is compared as an object against the four keyboard constants. If it matches
        ' none of them, or is absent, none of the four radio buttons is touched.
        Select Case reg.GetValue("DefaultIm") 'read "Default IM" value from registry
            Case Reg_KeyboardSmall
                RadioButton_KeyboardSmall.Checked = True
            Case Reg_KeyboardLarge
                RadioButton_KeyboardLarge.Checked = True
            Case Reg_KeyboardChinese1
                RadioButton_KeyboardChinese1.Checked = True
            Case Reg_KeyboardChinese2
                RadioButton_KeyboardChinese2.Checked = True
        End Select
        reg.Close()

        'Read "Auto Backlight Failure" and "Turn of time" from registry
        '--------------------------------------------------------------
        reg = Registry.LocalMachine.OpenSubKey("SOFTWARE\Systeme Velvizo\System", False)
        ' Only a stored value of exactly 1 checks the box. A missing value falls back to 0, and
        ' any other number such as 2 leaves it unchecked.
        If reg.GetValue("AutoBacklightOff", 0) = 1 Then
            CheckBox_AutoBackLight.Checked = True
        Else
            CheckBox_AutoBackLight.Checked = False
        End If
        ' A missing TurnOffTime gives 1. NumericUpDown.Value raises ArgumentOutOfRangeException
        ' for a number outside the control's Minimum..Maximum, and nothing in this method catches
        ' it; the key is closed all the same.
        Try
            NumericUpDown_BackLightTimeOff.Value = CType(reg.GetValue("TurnOffTime", 1), Decimal)
        Finally
            reg.Close()
        End Try

        'Read "LAN Settings" from registry
        '---------------------------------
        reg = Registry.LocalMachine.OpenSubKey("Comm\PCI\RTL81391\Parms\TCPIP", False)
        ' The DHCP radio buttons and address boxes are only written when EnableDHCP is 0. For any
        ' other value, or none, the LAN1 controls keep their current state.
        If reg.GetValue("EnableDHCP", 1) = 0 Then 'statically set IP-Settings
            RadioButton_LAN1_DHCP.Checked = False ' fill form with DHCP buttons
            RadioButton_LAN1_FixIP.Checked = True
            ' Each address block has its own Try, so a bad IpAddress does not stop the mask,
            ' gateway or DNS from loading. A failure midway leaves the boxes already filled as
            ' they are and the rest unchanged.
            Try ' --> IP Address
                ' The value is used as a string array and only its first entry is taken as the
                ' address.
                RegValueArr = reg.GetValue("IpAddress", "0.0.0.0") ' read Values form the registry and
                IP_Adr = RegValueArr(0).Split(CChar(".")) ' split the IP-Adress into its components
                TextBox_LAN1_IP1.Text = IP_Adr(0) ' put the IP-Adress components into textboxes
                TextBox_LAN1_IP2.Text = IP_Adr(1)
                TextBox_LAN1_IP3.Text = IP_Adr(2)
                TextBox_LAN1_IP4.Text = IP_Adr(3)
            Catch ex As Exception
            End Try
            Try ' --> Subnetmask
                RegValueArr = reg.GetValue("Subnetmask", "0.0.0.0")
                IP_Adr = RegValueArr(0).Split(CChar("."))
                TextBox_LAN1_Msk1.Text = IP_Adr(0)
                TextBox_LAN1_Msk2.Text = IP_Adr(1)
                TextBox_LAN1_Msk3.Text = IP_Adr(2)
                TextBox_LAN1_Msk4.Text = IP_Adr(3)
            Catch ex As Exception
            End Try
            Try ' --> Default Gateway
                RegValueArr = reg.GetValue("DefaultGateway", "0.0.0.0")
                IP_Adr = RegValueArr(0).Split(CChar("."))
                TextBox_LAN1_Gw1.Text = IP_Adr(0)
                TextBox_LAN1_Gw2.Text = IP_Adr(1)
                TextBox_LAN1_Gw3.Text = IP_Adr(2)
                TextBox_LAN1_Gw4.Text = IP_Adr(3)
            Catch ex As Exception
            End Try
            Try ' --> DNS
                RegValueArr = reg.GetValue("DNS", "0.0.0.0")
                ' DNS holds one server per array entry. An empty first entry means no server, so
                ' both DNS rows are left unchanged.
                If RegValueArr(0) <> ("") Then 'one DNS-Server is defined
                    If RegValueArr.Length >= 1 Then 'one DNS-Server is defined
                        IP_Adr = RegValueArr(0).Split(CChar("."))
                        TextBox_LAN1_DNS1_1.Text = IP_Adr(0)
                        TextBox_LAN1_DNS1_2.Text = IP_Adr(1)
                        TextBox_LAN1_DNS1_3.Text = IP_Adr(2)
                        TextBox_LAN1_DNS1_4.Text = IP_Adr(3)
                    End If
                    ' The second DNS row is filled from entry 1 only when the array has at least
                    ' two entries. Any further entries are ignored.
                    If RegValueArr.Length >= 2 Then 'second DNS-Server is defined
                        IP_Adr = RegValueArr(1).Split(CChar("."))
                        TextBox_LAN1_DNS2_1.Text = IP_Adr(0)
                        TextBox_LAN1_DNS2_2.Text = IP_Adr(1)
                        TextBox_LAN1_DNS2_3.Text = IP_Adr(2)
                        TextBox_LAN1_DNS2_4.Text = IP_Adr(3)
                    End If
                End If
            Catch ex As Exception
            End Try
        End If
        reg.Close()
        ' The LAN1 key is closed before reg is reused for the second adapter.
        reg = Registry.LocalMachine.OpenSubKey("Comm\PCI\RTL81392\Parms\TCPIP", False)
        ' Same layout and rules as LAN1, applied to the second adapter's key and the LAN2
        ' controls. A panel with one adapter has no such key: the LAN2 controls stay as they are.
        If IsNothing(reg) = False AndAlso reg.GetValue("EnableDHCP", 1) = 0 Then 'statically set IP-Settings
            RadioButton_LAN2_DHCP.Checked = False ' fill form with DHCP buttons
            RadioButton_LAN2_FixIP.Checked = True
            Try ' --> IP Address
                RegValueArr = reg.GetValue("IpAddress", "0.0.0.0") ' read Values form the registry and
                IP_Adr = RegValueArr(0).Split(CChar(".")) ' split the IP-Adress into its components
                TextBox_LAN2_IP1.Text = IP_Adr(0) ' put the IP-Adress components into textboxes
                TextBox_LAN2_IP2.Text = IP_Adr(1)
                TextBox_LAN2_IP3.Text = IP_Adr(2)
                TextBox_LAN2_IP4.Text = IP_Adr(3)
            Catch ex As Exception
            End Try
            Try ' --> Subnetmask
                RegValueArr = reg.GetValue("Subnetmask", "0.0.0.0")
                IP_Adr = RegValueArr(0).Split(CChar("."))
                TextBox_LAN2_Msk1.Text = IP_Adr(0)
                TextBox_LAN2_Msk2.Text = IP_Adr(1)
                TextBox_LAN2_Msk3.Text = IP_Adr(2)
                TextBox_LAN2_Msk4.Text = IP_Adr(3)
            Catch ex As Exception
            End Try
            Try ' --> Default Gateway
                RegValueArr = reg.GetValue("DefaultGateway", "0.0.0.0")
                IP_Adr = RegValueArr(0).Split(CChar("."))
                TextBox_LAN2_Gw1.Text = IP_Adr(0)
                TextBox_LAN2_Gw2.Text = IP_Adr(1)
                TextBox_LAN2_Gw3.Text = IP_Adr(2)
                TextBox_LAN2_Gw4.Text = IP_Adr(3)
            Catch ex As Exception
            End Try
            Try ' --> DNS
                RegValueArr = reg.GetValue("DNS", "0.0.0.0")
                If RegValueArr(0) <> ("") Then 'one DNS-Server is defined
                    If RegValueArr.Length >= 1 Then 'one DNS-Server is defined
                        IP_Adr = RegValueArr(0).Split(CChar("."))
                        TextBox_LAN2_DNS1_1.Text = IP_Adr(0)
                        TextBox_LAN2_DNS1_2.Text = IP_Adr(1)
                        TextBox_LAN2_DNS1_3.Text = IP_Adr(2)
                        TextBox_LAN2_DNS1_4.Text = IP_Adr(3)
                    End If
                    If RegValueArr.Length >= 2 Then 'second DNS-Server is defined
                        IP_Adr = RegValueArr(1).Split(CChar("."))
                        TextBox_LAN2_DNS2_1.Text = IP_Adr(0)
                        TextBox_LAN2_DNS2_2.Text = IP_Adr(1)
                        TextBox_LAN2_DNS2_3.Text = IP_Adr(2)
                        TextBox_LAN2_DNS2_4.Text = IP_Adr(3)
                    End If
                End If
            Catch ex As Exception
            End Try
        End If

        If IsNothing(reg) = False Then reg.Close()

        'Read "MicroBrowser TaskbarOnTop"       -> HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Shell\OnTop
        '--------------------------------------------------------------------------------------------
        reg = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Shell\OnTop", False)
        ' OpenSubKey returns Nothing when the key does not exist. In that case all three browser
        ' checkboxes default to checked, and reg is not closed because there is nothing open.
        If IsNothing(reg) = True Then
            CheckBox_MB_TaskBarOnTop.Checked = True    'reg subkey does not exist --> default: TaskbarOnTop=TRUE
            CheckBox_AV_TaskBarOnTop.Checked = True    'reg subkey does not exist --> default: TaskbarOnTop=TRUE
            CheckBox_IE_TaskBarOnTop.Checked = True    'reg subkey does not exist --> default: TaskbarOnTop=TRUE
        Else
            ' The empty name reads the key's default value, and this one value drives all three
            ' browsers' checkboxes. A missing default value gives 0 and so unchecks them. Any
            ' nonzero number converts to True.
            CheckBox_MB_TaskBarOnTop.Checked = CBool(reg.GetValue("", 0))
            CheckBox_AV_TaskBarOnTop.Checked = CBool(reg.GetValue("", 0))
            CheckBox_IE_TaskBarOnTop.Checked = CBool(reg.GetValue("", 0))
            reg.Close()
        End If

        'Read "MicroBrowser TaskbarAutoHide"    -> HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\Shell\AutoHide
        '------------------------------------------------------------------------------------------------
        reg = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Shell\AutoHide", False)
        ' Same rule as the OnTop key: an absent key checks all three AutoHide boxes.
        If IsNothing(reg) = True Then
            CheckBox_MB_TaskBarAutoHide.Checked = True ' if the Subkey doesn't exist (none was set by the user),
            CheckBox_AV_TaskBarAutoHide.Checked = True ' this checkbox will be remain set.
            CheckBox_IE_TaskBarAutoHide.Checked = True ' this checkbox will be remain set.
        Else
            ' One shared default value again drives the MicroBrowser, AppletViewer and IE boxes
            ' together. They cannot be loaded with different states from this key.
            CheckBox_MB_TaskBarAutoHide.Checked = CBool(reg.GetValue("", 0))
            CheckBox_AV_TaskBarAutoHide.Checked = CBool(reg.GetValue("", 0))
            CheckBox_IE_TaskBarAutoHide.Checked = CBool(reg.GetValue("", 0))
            reg.Close()
        End If
    End Sub

    ''' <summary>
    ''' Copies each setting in Init_File into its control, including controls on Frm_LoadMessage and
    ''' Frm_Warning. Each key is read on its own, so one missing or unreadable key skips only its
    ''' own control and the rest still load.
    ''' </summary>
    Private Sub ReadProgSettingsXML(ByVal Init_File As String)
        '*************************************************************************
        '*  Dieses Unterprogramm liest alle XML-Einstellungen ein               **
        '*************************************************************************
        'Lesen der XML Daten von Festplatte
        '----------------------------------
        Dim XMLWork_Str As String       'XML Work String
        ' One XMLIniFile serves every Read below. Each check of XML_Error therefore relies on it
        ' describing only the Read just before it.
        Dim XMLAccess As New XMLIniFile

        'main Settings
        '=================================================================
        'Read "Language" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("MainSettings", "Language", Init_File)    'Read "Language" from inifile
        If XMLAccess.XML_Error = 0 Then
            ' Only the stored number is taken here. Nothing in this method applies it to the
            ' form's texts.
            SelectedLanguage = CInt(XMLWork_Str)               'set value
        End If

        'TAB general
        '=================================================================
        'Read "ConfigAutoStart" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabGeneral", "ConfigAutoStart", Init_File)    'Read "ConfigAutoStart" from inifile
        If XMLAccess.XML_Error = 0 Then
            ' CBool on a string accepts "True"/"False" and numeric text, where "0" is False and
            ' "1" or "-1" is True. Any other text raises InvalidCastException, which is not caught
            ' here.
            CheckBox_ConfigAutoStart.Checked = CBool(XMLWork_Str)   'set TRUE / FALSE
        End If

        'TAB WebVisu
        '=================================================================
        'Read "WebVisuAutoStart" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabWebVisu", "WebVisuAutoStart", Init_File)   'Read "WebVisuAutoStart" from inifile
        If XMLAccess.XML_Error = 0 Then
            CheckBox_WebVisuAutoStart.Checked = CBool(XMLWork_Str)      'set TRUE / FALSE
        End If

        'Read "WebVisuMicroBrowser" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabWebVisu", "WebVisuMicroBrowser", Init_File)    'Read "WebVisuMicroBrowser" from inifile
        If XMLAccess.XML_Error = 0 Then
            ' Each browser radio button is set from its own key, in the order MicroBrowser,
            ' AppletViewer, IE. Setting a button to False does not select another, so nothing here
            ' ensures exactly one ends up selected.
            RadioButton_WebVisuMicroBrowser.Checked = CBool(XMLWork_Str)    'set TRUE / FALSE
        End If

        'Read "WebVisuAppletViewer" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabWebVisu", "WebVisuAppletViewer", Init_File)    'Read "WebVisuAppletViewer" from inifile
        If XMLAccess.XML_Error = 0 Then
            RadioButton_WebVisuAppletViewer.Checked = CBool(XMLWork_Str)    'set TRUE / FALSE
        End If

        'Read "WebVisuIE" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabWebVisu", "WebVisuIE", Init_File)  'Read "WebVisuIE" from inifile
        If XMLAccess.XML_Error = 0 Then
            RadioButton_WebVisuIE.Checked = CBool(XMLWork_Str)  'set TRUE / FALSE
        End If

        'Read "WebVisuStartPage" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabWebVisu", "WebVisuStartPage", Init_File)  'Read "WebVisuStartPage" from inifile
        If XMLAccess.XML_Error = 0 Then
            ' The start page is copied as stored, with no check of its form.
            TextBox_WebVisuStartPage.Text = XMLWork_Str
        End If

        'Read "WebVisuDelay" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabWebVisu", "WebVisuDelay", Init_File)  'Read "WebVisuDelay" from inifile
        If XMLAccess.XML_Error = 0 Then
            CheckBox_WebVisuDelay.Checked = CBool(XMLWork_Str)  'set TRUE / FALSE
        End If

        'Read "WebVisuDelayValue" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabWebVisu", "WebVisuDelayValue", Init_File)  'Read "WebVisuDelayValue" from inifile
        If XMLAccess.XML_Error = 0 Then
            ' CInt rounds fractional text to the nearest even integer, e.g. "2.5" gives 2 and
            ' "3.5" gives 4. The result must still lie within the control's Minimum..Maximum, or
            ' the assignment raises an exception.
            NumericUpDown_WebVisuDelay.Value = CInt(XMLWork_Str)  ' set value
        End If

        'TAB MicroBrowser
        '=================================================================
        'Read "Kiosk0" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabMicroBrowser", "Kiosk0", Init_File)    'Read "Kiosk0" from inifile
        If XMLAccess.XML_Error = 0 Then
            ' The five Kiosk keys are applied one after another. If more than one is True, they
            ' are written in index order.
            RadioButton_MB_Kiosk0.Checked = CBool(XMLWork_Str)  'set TRUE / FALSE
        End If

        'Read "Kiosk1" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabMicroBrowser", "Kiosk1", Init_File)    'Read "Kiosk1" from inifile
        If XMLAccess.XML_Error = 0 Then
            RadioButton_MB_Kiosk1.Checked = CBool(XMLWork_Str)  'set TRUE / FALSE
        End If

        'Read "Kiosk2" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabMicroBrowser", "Kiosk2", Init_File)    'Read "Kiosk2" from inifile
        If XMLAccess.XML_Error = 0 Then
            RadioButton_MB_Kiosk2.Checked = CBool(XMLWork_Str)  'set TRUE / FALSE
        End If

        'Read "Kiosk3" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabMicroBrowser", "Kiosk3", Init_File)    'Read "Kiosk3" from inifile
        If XMLAccess.XML_Error = 0 Then
            RadioButton_MB_Kiosk3.Checked = CBool(XMLWork_Str)  'set TRUE / FALSE
        End If

        'Read "Kiosk4" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabMicroBrowser", "Kiosk4", Init_File)    'Read "Kiosk4" from inifile
        If XMLAccess.XML_Error = 0 Then
            RadioButton_MB_Kiosk4.Checked = CBool(XMLWork_Str)  'set TRUE / FALSE
        End If

        'Read "PromptURL" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabMicroBrowser", "PromptURL", Init_File)    'Read "PromptURL" from inifile
        If XMLAccess.XML_Error = 0 Then
            CheckBox_MB_PromptURL.Checked = CBool(XMLWork_Str)  'set TRUE / FALSE
        End If

        'Read "UseSIP" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabMicroBrowser", "UseSIP", Init_File)    'Read "UseSIP" from inifile
        If XMLAccess.XML_Error = 0 Then
            CheckBox_MB_UseSIP.Checked = CBool(XMLWork_Str)  'set TRUE / FALSE
        End If

        'Read "ImageCache" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabMicroBrowser", "ImageCache", Init_File)    'Read "ImageCache" from inifile
        If XMLAccess.XML_Error = 0 Then
            ' Same CInt and range rule as WebVisuDelayValue.
            NumericUpDown_MB_ImageCache.Value = CInt(XMLWork_Str)  'set value
        End If

        'Form  LoadMessage
        '=================================================================
        'Read "LoadMessageActive" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("FormLoadMessage", "LoadMessageActive", Init_File)   'Read "LoadMessageActive" from inifile
        If XMLAccess.XML_Error = 0 Then
            ' These settings go into controls on Frm_LoadMessage, not on this form. That form's
            ' controls must exist before this method runs.
            Frm_LoadMessage.CheckBox_LoadMessageActive.Checked = CBool(XMLWork_Str)  ' set value TRUE / FALSE
        End If

        'Read "FG_R" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("FormLoadMessage", "FG_R", Init_File)     'Read "FG_R" from inifile
        If XMLAccess.XML_Error = 0 Then
            ' Colour parts are stored and shown as text. No range or number check is made here, so
            ' any string from the file reaches the text box.
            Frm_LoadMessage.TextBox_FG_R.Text = XMLWork_Str  'set value
        End If

        'Read "FG_G" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("FormLoadMessage", "FG_G", Init_File)     'Read "FG_G" from inifile
        If XMLAccess.XML_Error = 0 Then
            Frm_LoadMessage.TextBox_FG_G.Text = XMLWork_Str  'set value
        End If

        'Read "FG_B" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("FormLoadMessage", "FG_B", Init_File)     'Read "FG_B" from inifile
        If XMLAccess.XML_Error = 0 Then
            Frm_LoadMessage.TextBox_FG_B.Text = XMLWork_Str  'set value
        End If

        'Read "BG_R" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("FormLoadMessage", "BG_R", Init_File)     'Read "BG_R" from inifile
        If XMLAccess.XML_Error = 0 Then
            Frm_LoadMessage.TextBox_BG_R.Text = XMLWork_Str  'set value
        End If

        'Read "BG_G" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("FormLoadMessage", "BG_G", Init_File)     'Read "BG_G" from inifile
        If XMLAccess.XML_Error = 0 Then
            Frm_LoadMessage.TextBox_BG_G.Text = XMLWork_Str  'set value
        End If

        'Read "BG_B" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("FormLoadMessage", "BG_B", Init_File)     'Read "BG_B" from inifile
        If XMLAccess.XML_Error = 0 Then
            Frm_LoadMessage.TextBox_BG_B.Text = XMLWork_Str  'set value
        End If

        'Read "DisplayMode0" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("FormLoadMessage", "DisplayMode0", Init_File)     'Read "DisplayMode0" from inifile
        If XMLAccess.XML_Error = 0 Then
            ' The three display modes follow the same one-key-per-button rule as the kiosk
            ' options.
            Frm_LoadMessage.RadioButton_DisplayMode0.Checked = CBool(XMLWork_Str)  'set TRUE / FALSE
        End If

        'Read "DisplayMode1" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("FormLoadMessage", "DisplayMode1", Init_File)     'Read "DisplayMode1" from inifile
        If XMLAccess.XML_Error = 0 Then
            Frm_LoadMessage.RadioButton_DisplayMode1.Checked = CBool(XMLWork_Str)  'set TRUE / FALSE
        End If

        'Read "DisplayMode2" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("FormLoadMessage", "DisplayMode2", Init_File)     'Read "DisplayMode2" from inifile
        If XMLAccess.XML_Error = 0 Then
            Frm_LoadMessage.RadioButton_DisplayMode2.Checked = CBool(XMLWork_Str)  'set TRUE / FALSE
        End If

        'Read "TextOrFile" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("FormLoadMessage", "TextOrFile", Init_File)      'Read "TextOrFile" from inifile
        If XMLAccess.XML_Error = 0 Then
            ' Stored text or a file name is copied unchanged. An empty value clears the box,
            ' because only a read error skips it.
            Frm_LoadMessage.TextBox_TextOrFile.Text = XMLWork_Str
        End If

        'Read "SpecX" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("FormLoadMessage", "SpecX", Init_File)     'Read "SpecX" from inifile
        If XMLAccess.XML_Error = 0 Then
            ' Position and size stay text here. They are neither converted nor checked against the
            ' screen.
            Frm_LoadMessage.TextBox_SpecX.Text = XMLWork_Str  'set value
        End If

        'Read "SpecY" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("FormLoadMessage", "SpecY", Init_File)     'Read "SpecY" from inifile
        If XMLAccess.XML_Error = 0 Then
            Frm_LoadMessage.TextBox_SpecY.Text = XMLWork_Str  'set value
        End If

        'Read "SpecHeight" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("FormLoadMessage", "SpecHeight", Init_File)     'Read "SpecHeight" from inifile
        If XMLAccess.XML_Error = 0 Then
            Frm_LoadMessage.TextBox_SpecHeight.Text = XMLWork_Str  'set value
        End If

        'Read "SpecWidth" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("FormLoadMessage", "SpecWidth", Init_File)     'Read "SpecWidth" from inifile
        If XMLAccess.XML_Error = 0 Then
            Frm_LoadMessage.TextBox_SpecWidth.Text = XMLWork_Str  'set value
        End If

        'Form  Warning
        '=================================================================

        'Read "WarningActive" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("FormWarning", "WarningActive", Init_File)   'Read "WarningActive" from inifile
        If XMLAccess.XML_Error = 0 Then
            ' The warning settings go into controls on Frm_Warning and use the same keys as
            ' FormLoadMessage, but under their own section.
            Frm_Warning.CheckBox_WarningActive.Checked = CBool(XMLWork_Str)  ' set value TRUE / FALSE
        End If

        'Read "FG_R" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("FormWarning", "FG_R", Init_File)     'Read "FG_R" from inifile
        If XMLAccess.XML_Error = 0 Then
            Frm_Warning.TextBox_FG_R.Text = XMLWork_Str  'set value
        End If

        'Read "FG_G" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("FormWarning", "FG_G", Init_File)     'Read "FG_G" from inifile
        If XMLAccess.XML_Error = 0 Then
            Frm_Warning.TextBox_FG_G.Text = XMLWork_Str  'set value
        End If

        'Read "FG_B" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("FormWarning", "FG_B", Init_File)     'Read "FG_B" from inifile
        If XMLAccess.XML_Error = 0 Then
            Frm_Warning.TextBox_FG_B.Text = XMLWork_Str  'set value
        End If

        'Read "BG_R" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("FormWarning", "BG_R", Init_File)     'Read "BG_R" from inifile
        If XMLAccess.XML_Error = 0 Then
            Frm_Warning.TextBox_BG_R.Text = XMLWork_Str  'set value
        End If

        'Read "BG_G" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("FormWarning", "BG_G", Init_File)     'Read "BG_G" from inifile
        If XMLAccess.XML_Error = 0 Then
            Frm_Warning.TextBox_BG_G.Text = XMLWork_Str  'set value
        End If

        'Read "BG_B" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("FormWarning", "BG_B", Init_File)     'Read "BG_B" from inifile
        If XMLAccess.XML_Error = 0 Then
            Frm_Warning.TextBox_BG_B.Text = XMLWork_Str  'set value
        End If

        'Read "WarningMode0" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("FormWarning", "WarningMode0", Init_File)     'Read "WarningMode0" from inifile
        If XMLAccess.XML_Error = 0 Then
            Frm_Warning.RadioButton_WarningMode0.Checked = CBool(XMLWork_Str)  'set TRUE / FALSE
        End If

        'Read "WarningMode1" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("FormWarning", "WarningMode1", Init_File)     'Read "WarningMode1" from inifile
        If XMLAccess.XML_Error = 0 Then
            Frm_Warning.RadioButton_WarningMode1.Checked = CBool(XMLWork_Str)  'set TRUE / FALSE
        End If

        'Read "WarningTime" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("FormWarning", "WarningTime", Init_File)  'Read "WarningTime" from inifile
        If XMLAccess.XML_Error = 0 Then
            ' Same CInt and range rule as WebVisuDelayValue, applied to Frm_Warning's control.
            Frm_Warning.NumericUpDown_WarningTime.Value = CInt(XMLWork_Str)  ' set value
        End If

        'Read "WarningText" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("FormWarning", "WarningText", Init_File)      'Read "WarningText" from inifile
        If XMLAccess.XML_Error = 0 Then
            Frm_Warning.TextBox_WarningText.Text = XMLWork_Str
        End If

        'Read "SpecX" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("FormWarning", "SpecX", Init_File)     'Read "SpecX" from inifile
        If XMLAccess.XML_Error = 0 Then
            Frm_Warning.TextBox_SpecX.Text = XMLWork_Str  'set value
        End If

        'Read "SpecY" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("FormWarning", "SpecY", Init_File)     'Read "SpecY" from inifile
        If XMLAccess.XML_Error = 0 Then
            Frm_Warning.TextBox_SpecY.Text = XMLWork_Str  'set value
        End If

        'Read "SpecHeight" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("FormWarning", "SpecHeight", Init_File)     'Read "SpecHeight" from inifile
        If XMLAccess.XML_Error = 0 Then
            Frm_Warning.TextBox_SpecHeight.Text = XMLWork_Str  'set value
        End If

        'Read "SpecWidth" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("FormWarning", "SpecWidth", Init_File)     'Read "SpecWidth" from inifile
        If XMLAccess.XML_Error = 0 Then
            Frm_Warning.TextBox_SpecWidth.Text = XMLWork_Str  'set value
        End If


        'TAB Appletviewer
        '=================================================================
        'Read "Kiosk0" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabAppletViewer", "Kiosk0", Init_File)    'Read "Kiosk0" from inifile
        If XMLAccess.XML_Error = 0 Then
            ' AppletViewer and Internet Explorer each have their own section with their own Kiosk
            ' keys. These are separate from the MicroBrowser kiosk options.
            RadioButton_AV_Kiosk0.Checked = CBool(XMLWork_Str)  'set TRUE / FALSE
        End If

        'Read "Kiosk1" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabAppletViewer", "Kiosk1", Init_File)    'Read "Kiosk1" from inifile
        If XMLAccess.XML_Error = 0 Then
            RadioButton_AV_Kiosk1.Checked = CBool(XMLWork_Str)  'set TRUE / FALSE
        End If

        'Read "AntiAliasing_Enable" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabAppletViewer", "AntiAliasing_Enable", Init_File)  'Read "AntiAliasing_Enable" from inifile
        If XMLAccess.XML_Error = 0 Then
            CheckBox_AV_AntiAliasing.Checked = CBool(XMLWork_Str)  'set TRUE / FALSE
        End If

        'Read "AntiAliasing_Value" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabAppletViewer", "AntiAliasing_Value", Init_File) 'Read "AntiAliasing_Value" from inifile
        If XMLAccess.XML_Error = 0 Then
            ' Same CInt and range rule as WebVisuDelayValue.
            NumericUpDown_AV_AntiAliasing.Value = CInt(XMLWork_Str)  'set value
        End If

        'Read "UseSIP" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabAppletViewer", "UseSIP", Init_File)    'Read "UseSIP" from inifile
        If XMLAccess.XML_Error = 0 Then
            CheckBox_AV_UseSIP.Checked = CBool(XMLWork_Str)  'set TRUE / FALSE
        End If


        'TAB InternetExplorer
        '=================================================================
        'Read "Kiosk0" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabInternetExplorer", "Kiosk0", Init_File)    'Read "Kiosk0" from inifile
        If XMLAccess.XML_Error = 0 Then
            RadioButton_IE_Kiosk0.Checked = CBool(XMLWork_Str)  'set TRUE / FALSE
        End If

        'Read "Kiosk1" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabInternetExplorer", "Kiosk1", Init_File)    'Read "Kiosk1" from inifile
        If XMLAccess.XML_Error = 0 Then
            RadioButton_IE_Kiosk1.Checked = CBool(XMLWork_Str)  'set TRUE / FALSE
        End If

        'TAB Lanverex.net
        '=================================================================
        'Read "AutoStart" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabLanverex.Net", "AutoStart", Init_File)    'Read "AutoStart" from inifile
        ' The section name contains a dot and must match the file exactly. The value fills the
        ' WebConnect checkbox.
        If XMLAccess.XML_Error = 0 Then
            CheckBox_WebConnectAutoStart.Checked = CBool(XMLWork_Str)  'set TRUE / FALSE
        End If

        'TAB SEnergy
        '=================================================================
        'Read "AutoStart" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabSEnergy", "AutoStart", Init_File)    'Read "AutoStart" from inifile
        If XMLAccess.XML_Error = 0 Then
            CheckBox_SEnergyAutoStart.Checked = CBool(XMLWork_Str)  'set TRUE / FALSE
        End If

        'Read "ConfigFile" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabSEnergy", "ConfigFile", Init_File)   'Read "ConfigFile" from inifile
        If XMLAccess.XML_Error = 0 Then
            TextBox_SEnergyConfigFile.Text = XMLWork_Str
        End If

        'Read "Stat0" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabSEnergy", "Stat0", Init_File)  'Read "Stat0" from inifile
        If XMLAccess.XML_Error = 0 Then
            ' The five Stat keys are applied in index order, like the kiosk options.
            RadioButton_SEnergyStat0.Checked = CBool(XMLWork_Str)  'set TRUE / FALSE
        End If

        'Read "Stat1" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabSEnergy", "Stat1", Init_File)  'Read "Stat1" from inifile
        If XMLAccess.XML_Error = 0 Then
            RadioButton_SEnergyStat1.Checked = CBool(XMLWork_Str)  'set TRUE / FALSE
        End If

        'Read "Stat2" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabSEnergy", "Stat2", Init_File)  'Read "Stat2" from inifile
        If XMLAccess.XML_Error = 0 Then
            RadioButton_SEnergyStat2.Checked = CBool(XMLWork_Str)  'set TRUE / FALSE
        End If

        'Read "Stat3" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabSEnergy", "Stat3", Init_File)  'Read "Stat3" from inifile
        If XMLAccess.XML_Error = 0 Then
            RadioButton_SEnergyStat3.Checked = CBool(XMLWork_Str)  'set TRUE / FALSE
        End If

        'Read "Stat4" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabSEnergy", "Stat4", Init_File)  'Read "Stat4" from inifile
        If XMLAccess.XML_Error = 0 Then
            RadioButton_SEnergyStat4.Checked = CBool(XMLWork_Str)  'set TRUE / FALSE
        End If

        'Read "WebVisuAutoStart" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabSEnergy", "WebVisuAutoStart", Init_File) 'Read "WebVisuAutoStart" from inifile
        If XMLAccess.XML_Error = 0 Then
            CheckBox_SEnergyWebVisuAutoStart.Checked = CBool(XMLWork_Str)  'set TRUE / FALSE
        End If

        'Read "WebVisuLocal" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabSEnergy", "WebVisuLocal", Init_File) 'Read "WebVisuLocal" from inifile
        If XMLAccess.XML_Error = 0 Then
            CheckBox_SEnergyWebVisuLocal.Checked = CBool(XMLWork_Str)  'set TRUE / FALSE
        End If

        'TAB VNC
        '=================================================================
        'Read "AutoStart" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabVNC", "AutoStart", Init_File)    'Read "AutoStart" from inifile
        If XMLAccess.XML_Error = 0 Then
            CheckBox_VNCAutoStart.Checked = CBool(XMLWork_Str)  'set TRUE / FALSE
        End If

        'Read "VNCPortClient" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabVNC", "VNCPortClient", Init_File)   'Read "VNCPortClient" from inifile
        If XMLAccess.XML_Error = 0 Then
            ' Port numbers go through CInt and must fit the control's range. A value outside it
            ' raises an exception that ends the whole load at this point.
            NumericUpDown_VNCPortClient.Value = CInt(XMLWork_Str)  ' set value
        End If

        'Read "VNCPortWeb" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabVNC", "VNCPortWeb", Init_File)   'Read "VNCPortWeb" from inifile
        If XMLAccess.XML_Error = 0 Then
            NumericUpDown_VNCPortWeb.Value = CInt(XMLWork_Str)  ' set value
        End If

        'Read "VNCPWRead" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabVNC", "VNCPWRead", Init_File)      'Read "VNCPWRead" from inifile
        If XMLAccess.XML_Error = 0 Then
            ' Both passwords are copied into the text boxes as stored in the file.
            TextBox_VNCPWRead.Text = XMLWork_Str
        End If

        'Read "VNCPWFull" from Inifile
        '----------------------------------
        XMLWork_Str = XMLAccess.Read("TabVNC", "VNCPWFull", Init_File)      'Read "VNCPWFull" from inifile
        If XMLAccess.XML_Error = 0 Then
            TextBox_VNCPWFull.Text = XMLWork_Str
        End If

        XMLAccess = Nothing
    End Sub

    ''' <summary>
    ''' Writing half of ReadProgSettingsRegistry: keyboard, backlight, LAN1/LAN2 and taskbar go back
    ''' into the registry in the form that the reader reads. Returns 0 when all is written, -1 when
    ''' a key cannot be written.
    ''' </summary>
    Private Function ConfigRegistry() As Integer
        '*************************************************************************
        '*  Dieses Unterprogramm schreibt alle Registry-Einstellungen            **
        '*************************************************************************
        Dim reg As RegistryKey
        Dim OnTop As Boolean
        Dim AutoHide As Boolean

        Try
            'Write "SIP Initial Matrix" to registry
            '--------------------------------------
            reg = Registry.CurrentUser.CreateSubKey("ControlPanel\Sip")
            If RadioButton_KeyboardSmall.Checked Then reg.SetValue("DefaultIm", Reg_KeyboardSmall)
            If RadioButton_KeyboardLarge.Checked Then reg.SetValue("DefaultIm", Reg_KeyboardLarge)
            If RadioButton_KeyboardChinese1.Checked Then reg.SetValue("DefaultIm", Reg_KeyboardChinese1)
            If RadioButton_KeyboardChinese2.Checked Then reg.SetValue("DefaultIm", Reg_KeyboardChinese2)
            reg.Close()

            'Write "Auto Backlight Failure" and "Turn of time" to registry
            '-------------------------------------------------------------
            reg = Registry.LocalMachine.CreateSubKey("SOFTWARE\Systeme Velvizo\System")
            reg.SetValue("AutoBacklightOff", IIf(CheckBox_AutoBackLight.Checked, 1, 0))
            reg.SetValue("TurnOffTime", CInt(NumericUpDown_BackLightTimeOff.Value))
            reg.Close()

            'Write "LAN Settings" to registry, the addresses only with a fixed IP
            '--------------------------------------------------------------------
            reg = Registry.LocalMachine.CreateSubKey("Comm\PCI\RTL81391\Parms\TCPIP")
            If RadioButton_LAN1_DHCP.Checked Then
                reg.SetValue("EnableDHCP", 1)
            Else
                reg.SetValue("EnableDHCP", 0)
                reg.SetValue("IpAddress", New String() {TextBox_LAN1_IP1.Text & "." & TextBox_LAN1_IP2.Text & "." & TextBox_LAN1_IP3.Text & "." & TextBox_LAN1_IP4.Text})
                reg.SetValue("Subnetmask", New String() {TextBox_LAN1_Msk1.Text & "." & TextBox_LAN1_Msk2.Text & "." & TextBox_LAN1_Msk3.Text & "." & TextBox_LAN1_Msk4.Text})
                reg.SetValue("DefaultGateway", New String() {TextBox_LAN1_Gw1.Text & "." & TextBox_LAN1_Gw2.Text & "." & TextBox_LAN1_Gw3.Text & "." & TextBox_LAN1_Gw4.Text})
                reg.SetValue("DNS", New String() {TextBox_LAN1_DNS1_1.Text & "." & TextBox_LAN1_DNS1_2.Text & "." & TextBox_LAN1_DNS1_3.Text & "." & TextBox_LAN1_DNS1_4.Text, _
                                                  TextBox_LAN1_DNS2_1.Text & "." & TextBox_LAN1_DNS2_2.Text & "." & TextBox_LAN1_DNS2_3.Text & "." & TextBox_LAN1_DNS2_4.Text})
            End If
            reg.Close()
            reg = Registry.LocalMachine.CreateSubKey("Comm\PCI\RTL81392\Parms\TCPIP")
            If RadioButton_LAN2_DHCP.Checked Then
                reg.SetValue("EnableDHCP", 1)
            Else
                reg.SetValue("EnableDHCP", 0)
                reg.SetValue("IpAddress", New String() {TextBox_LAN2_IP1.Text & "." & TextBox_LAN2_IP2.Text & "." & TextBox_LAN2_IP3.Text & "." & TextBox_LAN2_IP4.Text})
                reg.SetValue("Subnetmask", New String() {TextBox_LAN2_Msk1.Text & "." & TextBox_LAN2_Msk2.Text & "." & TextBox_LAN2_Msk3.Text & "." & TextBox_LAN2_Msk4.Text})
                reg.SetValue("DefaultGateway", New String() {TextBox_LAN2_Gw1.Text & "." & TextBox_LAN2_Gw2.Text & "." & TextBox_LAN2_Gw3.Text & "." & TextBox_LAN2_Gw4.Text})
                reg.SetValue("DNS", New String() {TextBox_LAN2_DNS1_1.Text & "." & TextBox_LAN2_DNS1_2.Text & "." & TextBox_LAN2_DNS1_3.Text & "." & TextBox_LAN2_DNS1_4.Text, _
                                                  TextBox_LAN2_DNS2_1.Text & "." & TextBox_LAN2_DNS2_2.Text & "." & TextBox_LAN2_DNS2_3.Text & "." & TextBox_LAN2_DNS2_4.Text})
            End If
            reg.Close()

            'Write "TaskbarOnTop" and "TaskbarAutoHide" of the chosen viewer
            '---------------------------------------------------------------
            If RadioButton_WebVisuMicroBrowser.Checked Then
                OnTop = CheckBox_MB_TaskBarOnTop.Checked
                AutoHide = CheckBox_MB_TaskBarAutoHide.Checked
            ElseIf RadioButton_WebVisuAppletViewer.Checked Then
                OnTop = CheckBox_AV_TaskBarOnTop.Checked
                AutoHide = CheckBox_AV_TaskBarAutoHide.Checked
            Else
                OnTop = CheckBox_IE_TaskBarOnTop.Checked
                AutoHide = CheckBox_IE_TaskBarAutoHide.Checked
            End If
            ' The reader takes both from the key's default value (empty name), as 1 or 0.
            reg = Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Shell\OnTop")
            reg.SetValue("", IIf(OnTop, 1, 0))
            reg.Close()
            reg = Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Shell\AutoHide")
            reg.SetValue("", IIf(AutoHide, 1, 0))
            reg.Close()
        Catch ex As Exception
            Return -1
        End Try
        Return 0
    End Function

End Class
