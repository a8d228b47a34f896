Partial Public Class Form_Main
    Inherits System.Windows.Forms.Form

#Region "Language Functions"

#Region "ReadLanguage"
	''' <summary>
	''' Applies the texts of language number LanguageNo from the XML file Language_File to the main
	''' window, its tab pages and the Frm_Version, Frm_LoadMessage and Frm_Warning dialogs. Each
	''' entry is read from "WebPanelConfigurator_Language/Language&lt;N&gt;/&lt;Key&gt;". For
	''' example, LanguageNo = 1 reads the Apply button text from
	''' "WebPanelConfigurator_Language/Language1/Button_Apply". An entry is applied only when its
	''' lookup returns xRC.OK. A missing entry leaves the control or message field with the text it
	''' already had, so switching to an incomplete language can keep texts from the language loaded
	''' before. A control added to the forms gets a translated text only when a lookup for it is
	''' added here and each language section holds the entry.
	''' </summary>
	Private Sub ReadLanguage(Language_File as String, LanguageNo as Integer)
	' One buffer serves every lookup. It is used only after a lookup has returned OK, so a value
	' left from an earlier key is never applied to the wrong control.
	Dim Value As String = ""

		' The wait cursor shows while the file is parsed and the texts are applied; the end of the
		' normal path sets it back to the default.
		Cursor.Current = Cursors.WaitCursor

		' A new parser is built on every call, so nothing read from an earlier file or language
		' carries into these lookups. Between calls, the only state left behind is the text
		' already on the controls and in the message fields.
		Dim XMLParser = New XMLParse

		' xSetFile must return OK before any node is read; any other result is treated as an
		' unusable file.
		If (XMLParser.xSetFile(Language_File) = XMLParse.xRC.OK) Then
      ' The file is read once here, and every lookup below works on what this call loaded.
      XMLParser.xReadNodes()
    Else
      ' The Exit Sub below leaves before the closing Cursors.Default assignment. On this path the
      ' method itself does not set the cursor back from the wait cursor chosen above.
      XMLParser = Nothing
      ' Without a usable file the method returns before any text is touched, so all controls and
      ' message fields keep their current language.
      Exit Sub
    End If

    ' ProgVersion is appended as " [1.5]" after the translated title, so the Title entry must not
    ' contain it itself. A Title of "Configurator" gives the caption "Configurator [1.5]".
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Title",Value) = XMLParse.xRC.OK) Then
   		' Only the space and the brackets are added here; the Title entry is used exactly as the
   		' parser returns it.
   		Me.Text = Value & " [" & ProgVersion & "]"
    End If
    ' LanguageNo.ToString adds no padding or grouping, so 3 builds "Language3" and 12 builds
    ' "Language12". A file whose sections are named "Language03" would match none of these keys.
    ' From here on, the key for a main-form control is the control's own name, so renaming such a
    ' control means renaming its element in every language section.
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_SelectedLanguage",Value) = XMLParse.xRC.OK) Then
 	  	Me.Label_SelectedLanguage.Text = Value
    End If

    ' The help entry uses a different layout from every other key. The number goes on the
    ' Help_File element under a plain Language element, not on Language. For LanguageNo = 2 the
    ' path is "WebPanelConfigurator_Language/Language/Help_File2", while the title comes from
    ' "WebPanelConfigurator_Language/Language2/Title".
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language/Help_File" & LanguageNo.ToString,Value) = XMLParse.xRC.OK) Then
      ' The Catch takes Exception, so it swallows anything thrown while setting Url, not only a
      ' format error. The method then goes on with the tab captions.
      Try
        ' The three parts are joined with no separator added, so ExePath, HelpPath and the file's
        ' value must already form a complete path together. UriHelp is assigned before the Uri is
        ' built, so it holds the new string even when the next line throws.
        UriHelp = ExePath & HelpPath & Value
        ' New System.Uri throws UriFormatException for a string it cannot parse, such as a
        ' relative path. The empty Catch then leaves the help browser on its previous page, and
        ' the remaining texts are still loaded.
        WebBrowser_Help.Url = New System.Uri(UriHelp)
      Catch ex As Exception
      End Try

    End If


    ' Captions of the tab pages. The lookups are independent of each other, so their order here
    ' carries no meaning.
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Tab_General",Value) = XMLParse.xRC.OK) Then
      ' The tab captions are set before the controls on the pages. If an exception stops the
      ' method further down, for example at the Filter assignment, the tabs are already in the new
      ' language while the later texts stay in the old one.
      Me.Tab_General.Text = Value
    End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Tab_Display",Value) = XMLParse.xRC.OK) Then
      Me.Tab_Display.Text = Value
    End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Tab_Keyboard",Value) = XMLParse.xRC.OK) Then
      Me.Tab_Keyboard.Text = Value
    End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Tab_Network",Value) = XMLParse.xRC.OK) Then
      Me.Tab_Network.Text = Value
    End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Tab_WebVisu",Value) = XMLParse.xRC.OK) Then
     	Me.Tab_WebVisu.Text = Value
    End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Tab_MicroBrowser",Value) = XMLParse.xRC.OK) Then
      Me.Tab_MicroBrowser.Text = Value
    End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Tab_AppletViewer",Value) = XMLParse.xRC.OK) Then
      Me.Tab_AppletViewer.Text = Value
    End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Tab_IE",Value) = XMLParse.xRC.OK) Then
      Me.Tab_IE.Text = Value
    End If
    ' The key Tab_Lanverex.Net does not match the control Tab_WebConnect it fills. Renaming the
    ' control does not change the key, so the language files must keep this element name.
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Tab_Lanverex.Net",Value) = XMLParse.xRC.OK) Then
      Me.Tab_WebConnect.Text = Value
    End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Tab_SEnergy",Value) = XMLParse.xRC.OK) Then
     	Me.Tab_SEnergy.Text = Value
    End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Tab_VNC",Value) = XMLParse.xRC.OK) Then
     	Me.Tab_VNC.Text = Value
    End If


    ' These button captions and the message texts read near the end from Msg_ButtonApply,
    ' Msg_ButtonCancel and Msg_ButtonExit are separate entries. A language section can translate
    ' one without the other, and a missing entry affects only its own target.
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Button_Apply",Value) = XMLParse.xRC.OK) Then
      Me.Button_Apply.Text = Value
    End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Button_Cancel",Value) = XMLParse.xRC.OK) Then
      Me.Button_Cancel.Text = Value
    End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Button_Exit",Value) = XMLParse.xRC.OK) Then
      Me.Button_Exit.Text = Value
    End If

    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_Configurator",Value) = XMLParse.xRC.OK) Then
     	Me.Label_Configurator.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_ConfigAutoStart",Value) = XMLParse.xRC.OK) Then
     	Me.Label_ConfigAutoStart.Text = Value
   	End If
    ' Label_General_Version and Button_General_Version sit on the main form. The texts inside the
    ' Frm_Version dialog follow with their own "Frm_Version." keys.
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_General_Version",Value) = XMLParse.xRC.OK) Then
     	Me.Label_General_Version.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Button_General_Version",Value) = XMLParse.xRC.OK) Then
     	Me.Button_General_Version.Text = Value
   	End If
    ' Dialog texts are set through the main form's Frm_Version, Frm_LoadMessage and Frm_Warning
    ' fields. Those instances must already exist when ReadLanguage runs; a field that is Nothing
    ' raises NullReferenceException at its first assignment and stops the remaining texts.
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Version.Title",Value) = XMLParse.xRC.OK) Then
     	' The dialog title is used as it stands. Unlike the main window's Title, no version number
     	' is appended to it.
     	Me.Frm_Version.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Version.Label_Description",Value) = XMLParse.xRC.OK) Then
     	' This line reaches into the dialog's controls, so it compiles only while
     	' Label_Description is accessible from Form_Main. The same holds for Button_Close and for
     	' every Frm_LoadMessage and Frm_Warning control set below; making any of them Private in
     	' its dialog breaks this method.
     	Me.Frm_Version.Label_Description.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Version.Button_Close",Value) = XMLParse.xRC.OK) Then
     	Me.Frm_Version.Button_Close.Text = Value
   	End If

    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_Display",Value) = XMLParse.xRC.OK) Then
     	Me.Label_Display.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Button_DisplayCalibration",Value) = XMLParse.xRC.OK) Then
    	Me.Button_DisplayCalibration.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_DisplayCalibration",Value) = XMLParse.xRC.OK) Then
    	Me.Label_DisplayCalibration.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Button_DisplayOrientation",Value) = XMLParse.xRC.OK) Then
    	Me.Button_DisplayOrientation.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_DisplayOrientation",Value) = XMLParse.xRC.OK) Then
    	Me.Label_DisplayOrientation.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_BackLight",Value) = XMLParse.xRC.OK) Then
    	Me.Label_BackLight.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_AutoBackLight",Value) = XMLParse.xRC.OK) Then
    	Me.Label_AutoBackLight.Text = Value
   	End If
    ' This key spells Backlight with a lower-case l, while Label_BackLight above uses a capital L.
    ' Each key copies its control's name, so a language file should copy each spelling exactly.
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_BacklightTimeOff",Value) = XMLParse.xRC.OK) Then
    	Me.Label_BacklightTimeOff.Text = Value
   	End If

    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_Keyboard",Value) = XMLParse.xRC.OK) Then
    	Me.Label_Keyboard.Text = Value
   	End If
    ' Setting a RadioButton's Text changes only its caption. Which layout is checked stays as it
    ' is, so switching language does not alter an unsaved keyboard choice.
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/RadioButton_KeyboardLarge",Value) = XMLParse.xRC.OK) Then
    	Me.RadioButton_KeyboardLarge.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/RadioButton_KeyboardSmall",Value) = XMLParse.xRC.OK) Then
    	Me.RadioButton_KeyboardSmall.Text = Value
   	End If
    ' The two Chinese layout captions have separate keys numbered 1 and 2. Each language section
    ' has to supply both, as neither falls back on the other.
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/RadioButton_KeyboardChinese1",Value) = XMLParse.xRC.OK) Then
    	Me.RadioButton_KeyboardChinese1.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/RadioButton_KeyboardChinese2",Value) = XMLParse.xRC.OK) Then
    	Me.RadioButton_KeyboardChinese2.Text = Value
   	End If

   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_LAN1",Value) = XMLParse.xRC.OK) Then
    	Me.Label_LAN1.Text = Value
   	End If
   	' As with the keyboard choices, only the captions of the DHCP and fixed-IP buttons change.
   	' Which of the two is checked keeps its current state.
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/RadioButton_LAN1_DHCP",Value) = XMLParse.xRC.OK) Then
    	Me.RadioButton_LAN1_DHCP.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/RadioButton_LAN1_FixIP",Value) = XMLParse.xRC.OK) Then
    	Me.RadioButton_LAN1_FixIP.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_LAN1_DNS1",Value) = XMLParse.xRC.OK) Then
     	Me.Label_LAN1_DNS1.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_LAN1_DNS2",Value) = XMLParse.xRC.OK) Then
     	Me.Label_LAN1_DNS2.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_LAN1_Gateway",Value) = XMLParse.xRC.OK) Then
     	Me.Label_LAN1_Gateway.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_LAN1_IP",Value) = XMLParse.xRC.OK) Then
     	Me.Label_LAN1_IP.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_LAN1_SubNet",Value) = XMLParse.xRC.OK) Then
     	Me.Label_LAN1_SubNet.Text = Value
   	End If

   	' The second LAN block repeats the first key for key, with LAN2 in place of LAN1. No LAN1 text
   	' is reused, so a language section needs both sets.
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_LAN2",Value) = XMLParse.xRC.OK) Then
    	Me.Label_LAN2.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/RadioButton_LAN2_DHCP",Value) = XMLParse.xRC.OK) Then
    	Me.RadioButton_LAN2_DHCP.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/RadioButton_LAN2_FixIP",Value) = XMLParse.xRC.OK) Then
    	Me.RadioButton_LAN2_FixIP.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_LAN2_DNS1",Value) = XMLParse.xRC.OK) Then
     	Me.Label_LAN2_DNS1.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_LAN2_DNS2",Value) = XMLParse.xRC.OK) Then
     	Me.Label_LAN2_DNS2.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_LAN2_Gateway",Value) = XMLParse.xRC.OK) Then
     	Me.Label_LAN2_Gateway.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_LAN2_IP",Value) = XMLParse.xRC.OK) Then
     	Me.Label_LAN2_IP.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_LAN2_SubNet",Value) = XMLParse.xRC.OK) Then
     	Me.Label_LAN2_SubNet.Text = Value
   	End If

    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_WebVisu",Value) = XMLParse.xRC.OK) Then
     	Me.Label_WebVisu.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_WebVisuAutoStart",Value) = XMLParse.xRC.OK) Then
     	Me.Label_WebVisuAutoStart.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_WebVisuStartPage",Value) = XMLParse.xRC.OK) Then
     	Me.Label_WebVisuStartPage.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_WebVisuViewer",Value) = XMLParse.xRC.OK) Then
     	Me.Label_WebVisuViewer.Text = Value
   	End If
   	' The viewer choices take their captions from their own RadioButton_WebVisu keys, not from the
   	' Tab_MicroBrowser, Tab_AppletViewer and Tab_IE entries. A language section therefore names
   	' each viewer twice.
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/RadioButton_WebVisuMicroBrowser",Value) = XMLParse.xRC.OK) Then
    	Me.RadioButton_WebVisuMicroBrowser.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/RadioButton_WebVisuAppletViewer",Value) = XMLParse.xRC.OK) Then
    	Me.RadioButton_WebVisuAppletViewer.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/RadioButton_WebVisuIE",Value) = XMLParse.xRC.OK) Then
    	Me.RadioButton_WebVisuIE.Text = Value
   	End If
   	' CheckBox_WebVisuDelay and Label_WebVisuDelay are two keys for two controls. Changing the
   	' check box caption does not change whether it is checked.
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/CheckBox_WebVisuDelay",Value) = XMLParse.xRC.OK) Then
    	Me.CheckBox_WebVisuDelay.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_WebVisuDelay",Value) = XMLParse.xRC.OK) Then
    	Me.Label_WebVisuDelay.Text = Value
   	End If

   	' The MicroBrowser tab has five display-mode buttons, RadioButton_MB_Kiosk0 to
   	' RadioButton_MB_Kiosk4, each with its own key. A sixth mode button would need its own lookup
   	' added here.
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_MB_DisplayMode",Value) = XMLParse.xRC.OK) Then
     	Me.Label_MB_DisplayMode.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/RadioButton_MB_Kiosk0",Value) = XMLParse.xRC.OK) Then
    	Me.RadioButton_MB_Kiosk0.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/RadioButton_MB_Kiosk1",Value) = XMLParse.xRC.OK) Then
    	Me.RadioButton_MB_Kiosk1.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/RadioButton_MB_Kiosk2",Value) = XMLParse.xRC.OK) Then
    	Me.RadioButton_MB_Kiosk2.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/RadioButton_MB_Kiosk3",Value) = XMLParse.xRC.OK) Then
    	Me.RadioButton_MB_Kiosk3.Text = Value
   	End If
    ' Label_MB_Kiosk3b is a separate label with its own entry. It does not take its text from the
    ' RadioButton_MB_Kiosk3 entry above it.
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_MB_Kiosk3b",Value) = XMLParse.xRC.OK) Then
     	Me.Label_MB_Kiosk3b.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/RadioButton_MB_Kiosk4",Value) = XMLParse.xRC.OK) Then
    	Me.RadioButton_MB_Kiosk4.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/CheckBox_MB_TaskBarOnTop",Value) = XMLParse.xRC.OK) Then
    	Me.CheckBox_MB_TaskBarOnTop.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/CheckBox_MB_TaskBarAutoHide",Value) = XMLParse.xRC.OK) Then
    	Me.CheckBox_MB_TaskBarAutoHide.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/CheckBox_MB_PromptURL",Value) = XMLParse.xRC.OK) Then
    	Me.CheckBox_MB_PromptURL.Text = Value
   	End If
   	' CheckBox_MB_UseSIP has its own key, and the AppletViewer check box further down uses
   	' CheckBox_AV_UseSIP. The same wording therefore has to be entered twice in a language
   	' section.
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/CheckBox_MB_UseSIP",Value) = XMLParse.xRC.OK) Then
    	Me.CheckBox_MB_UseSIP.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_MB_ImageCache",Value) = XMLParse.xRC.OK) Then
     	Me.Label_MB_ImageCache.Text = Value
   	End If
    ' Only the captions of these two buttons are set here. The texts inside the loading-message
    ' and warning dialogs come from the "Frm_Load." and "Frm_Warn." keys below.
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Button_MB_LoadingMessage",Value) = XMLParse.xRC.OK) Then
    	Me.Button_MB_LoadingMessage.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Button_MB_WarningButton",Value) = XMLParse.xRC.OK) Then
    	Me.Button_MB_WarningButton.Text = Value
   	End If
    ' Keys for the loading-message dialog carry the prefix "Frm_Load." while the form field is
    ' Frm_LoadMessage. The prefix is part of the key string in the language file, not derived from
    ' the field name.
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Load.Title",Value) = XMLParse.xRC.OK) Then
     	' This sets the caption bar of Frm_LoadMessage. As with the version dialog, no version
     	' number is added.
     	Me.Frm_LoadMessage.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Load.CheckBox_MessageActive",Value) = XMLParse.xRC.OK) Then
    	' The key ends in CheckBox_MessageActive while the control is CheckBox_LoadMessageActive.
    	' Searching the language file for the control name will not find this entry.
    	Me.Frm_LoadMessage.CheckBox_LoadMessageActive.Text = Value
   	End If

    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Load.Label_Foreground",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_LoadMessage.Label_Foreground.Text = Value
   	End If
    ' Each colour channel has its own label and key, six in all for foreground and background. A
    ' language can word them differently, and none falls back on another.
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Load.Label_FG_R",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_LoadMessage.Label_FG_R.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Load.Label_FG_G",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_LoadMessage.Label_FG_G.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Load.Label_FG_B",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_LoadMessage.Label_FG_B.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Load.Label_Background",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_LoadMessage.Label_Background.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Load.Label_BG_R",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_LoadMessage.Label_BG_R.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Load.Label_BG_G",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_LoadMessage.Label_BG_G.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Load.Label_BG_B",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_LoadMessage.Label_BG_B.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Load.Label_Test",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_LoadMessage.Label_Test.Text = Value
   	End If

    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Load.Label_DisplayMode",Value) = XMLParse.xRC.OK) Then
     	Me.Frm_LoadMessage.Label_DisplayMode.Text = Value
   	End If
    ' The three mode captions are numbered 0 to 2 in both key and control name. The warning dialog
    ' below uses WarningMode0 and WarningMode1 instead, so its entries cannot share these keys.
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Load.RadioButton_DisplayMode0",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_LoadMessage.RadioButton_DisplayMode0.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Load.RadioButton_DisplayMode1",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_LoadMessage.RadioButton_DisplayMode1.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Load.RadioButton_DisplayMode2",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_LoadMessage.RadioButton_DisplayMode2.Text = Value
   	End If

    ' Label_MsgText and Label_MsgFile belong to this dialog only. The "Frm_Warn." keys below
    ' contain neither and use Label_WarningTime and Label_WarningText instead.
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Load.Label_MsgText",Value) = XMLParse.xRC.OK) Then
     	Me.Frm_LoadMessage.Label_MsgText.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Load.Label_MsgFile",Value) = XMLParse.xRC.OK) Then
     	Me.Frm_LoadMessage.Label_MsgFile.Text = Value
   	End If
		If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Load.Label_Spec",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_LoadMessage.Label_Spec.Text = Value
   	End If
   	' PosX, PosY, Height and Width appear under both dialog prefixes. A language section has to
   	' carry each of them twice, once after "Frm_Load." and once after "Frm_Warn.".
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Load.Label_PosX",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_LoadMessage.Label_PosX.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Load.Label_PosY",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_LoadMessage.Label_PosY.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Load.Label_Height",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_LoadMessage.Label_Height.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Load.Label_Width",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_LoadMessage.Label_Width.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Load.Button_OK",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_LoadMessage.Button_OK.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Load.Button_Browse",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_LoadMessage.Button_Browse.Text = Value
   	End If
   	' OpenFileDialog.Filter throws ArgumentException when the text is not a valid filter, for
   	' example "GIF files" with no "|" pattern part; "GIF files (*.gif)|*.gif" is valid. No handler
   	' surrounds this assignment, so a bad Filter entry ends ReadLanguage here. The Frm_Warn,
   	' viewer, energy, VNC and message texts below then keep their previous values.
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Load.OpenFileDialog.Filter",Value) = XMLParse.xRC.OK) Then
    	' A valid entry may hold several pairs. For example, "GIF files (*.gif)|*.gif|All files
    	' (*.*)|*.*" lists two choices in the dialog's file-type box.
    	Me.Frm_LoadMessage.OpenFileDialog_GIF.Filter = Value
   	End If


    ' Keys for the warning dialog carry the prefix "Frm_Warn." while the form field is
    ' Frm_Warning. As with "Frm_Load.", the prefix belongs to the key string only.
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Warn.Title",Value) = XMLParse.xRC.OK) Then
     	' From here to the Button_OK entry, the keys mirror the loading dialog's under the
     	' "Frm_Warn." prefix. This dialog has no Browse button or file filter, and its mode
     	' buttons and its time and text labels have their own names.
     	Me.Frm_Warning.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Warn.CheckBox_WarningActive",Value) = XMLParse.xRC.OK) Then
    	' Here the part after the prefix equals the control name, unlike the loading dialog's
    	' check box key above.
    	Me.Frm_Warning.CheckBox_WarningActive.Text = Value
   	End If

    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Warn.Label_Foreground",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_Warning.Label_Foreground.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Warn.Label_FG_R",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_Warning.Label_FG_R.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Warn.Label_FG_G",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_Warning.Label_FG_G.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Warn.Label_FG_B",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_Warning.Label_FG_B.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Warn.Label_Background",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_Warning.Label_Background.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Warn.Label_BG_R",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_Warning.Label_BG_R.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Warn.Label_BG_G",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_Warning.Label_BG_G.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Warn.Label_BG_B",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_Warning.Label_BG_B.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Warn.Label_Test",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_Warning.Label_Test.Text = Value
   	End If


    ' Label_DisplayMode has the same last part as in the loading dialog, but the two lookups are
    ' independent. The two dialogs can carry different wording, and each needs its own entry.
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Warn.Label_DisplayMode",Value) = XMLParse.xRC.OK) Then
     	Me.Frm_Warning.Label_DisplayMode.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Warn.RadioButton_WarningMode0",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_Warning.RadioButton_WarningMode0.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Warn.RadioButton_WarningMode1",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_Warning.RadioButton_WarningMode1.Text = Value
   	End If

    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Warn.Label_WarningTime",Value) = XMLParse.xRC.OK) Then
     	Me.Frm_Warning.Label_WarningTime.Text = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Warn.Label_WarningText",Value) = XMLParse.xRC.OK) Then
     	Me.Frm_Warning.Label_WarningText.Text = Value
   	End If

   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Warn.Label_Spec",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_Warning.Label_Spec.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Warn.Label_PosX",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_Warning.Label_PosX.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Warn.Label_PosY",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_Warning.Label_PosY.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Warn.Label_Height",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_Warning.Label_Height.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Warn.Label_Width",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_Warning.Label_Width.Text = Value
   	End If
   	' The warning dialog's OK caption has its own key, although the loading dialog's button is
   	' also named Button_OK. A language section needs both entries.
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Frm_Warn.Button_OK",Value) = XMLParse.xRC.OK) Then
    	Me.Frm_Warning.Button_OK.Text = Value
   	End If

   	' The AppletViewer tab has two display modes, Kiosk0 and Kiosk1, against five on the
   	' MicroBrowser tab. The AV_ keys are separate from the MB_ keys even where the wording
   	' matches.
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_AV_DisplayMode",Value) = XMLParse.xRC.OK) Then
     	Me.Label_AV_DisplayMode.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/RadioButton_AV_Kiosk0",Value) = XMLParse.xRC.OK) Then
    	Me.RadioButton_AV_Kiosk0.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/RadioButton_AV_Kiosk1",Value) = XMLParse.xRC.OK) Then
    	Me.RadioButton_AV_Kiosk1.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/CheckBox_AV_TaskBarOnTop",Value) = XMLParse.xRC.OK) Then
    	Me.CheckBox_AV_TaskBarOnTop.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/CheckBox_AV_TaskBarAutoHide",Value) = XMLParse.xRC.OK) Then
    	Me.CheckBox_AV_TaskBarAutoHide.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/CheckBox_AV_AntiAliasing",Value) = XMLParse.xRC.OK) Then
    	Me.CheckBox_AV_AntiAliasing.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/CheckBox_AV_UseSIP",Value) = XMLParse.xRC.OK) Then
    	Me.CheckBox_AV_UseSIP.Text = Value
   	End If

   	' The IE tab mirrors the AppletViewer keys with IE_ in place of AV_, without the AntiAliasing
   	' and UseSIP check boxes.
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_IE_DisplayMode",Value) = XMLParse.xRC.OK) Then
     	Me.Label_IE_DisplayMode.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/RadioButton_IE_Kiosk0",Value) = XMLParse.xRC.OK) Then
    	Me.RadioButton_IE_Kiosk0.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/RadioButton_IE_Kiosk1",Value) = XMLParse.xRC.OK) Then
    	Me.RadioButton_IE_Kiosk1.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/CheckBox_IE_TaskBarOnTop",Value) = XMLParse.xRC.OK) Then
    	Me.CheckBox_IE_TaskBarOnTop.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/CheckBox_IE_TaskBarAutoHide",Value) = XMLParse.xRC.OK) Then
    	Me.CheckBox_IE_TaskBarAutoHide.Text = Value
   	End If

   	' This label's key matches its control name, unlike the key used near the top for the caption
   	' of Tab_WebConnect.
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_WebConnectAutoStart",Value) = XMLParse.xRC.OK) Then
    	Me.Label_WebConnectAutoStart.Text = Value
   	End If

   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_SEnergy",Value) = XMLParse.xRC.OK) Then
    	Me.Label_SEnergy.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_SEnergyAutoStart",Value) = XMLParse.xRC.OK) Then
    	Me.Label_SEnergyAutoStart.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_SEnergyConfigFile",Value) = XMLParse.xRC.OK) Then
    	Me.Label_SEnergyConfigFile.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Button_SEnergyConfigFile",Value) = XMLParse.xRC.OK) Then
    	Me.Button_SEnergyConfigFile.Text = Value
   	End If

   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_SEnergyStatus",Value) = XMLParse.xRC.OK) Then
    	Me.Label_SEnergyStatus.Text = Value
   	End If
   	' There are five status choices, RadioButton_SEnergyStat0 to RadioButton_SEnergyStat4. Each
   	' has its own key, and only its caption changes, not its checked state.
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/RadioButton_SEnergyStat0",Value) = XMLParse.xRC.OK) Then
    	Me.RadioButton_SEnergyStat0.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/RadioButton_SEnergyStat1",Value) = XMLParse.xRC.OK) Then
    	Me.RadioButton_SEnergyStat1.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/RadioButton_SEnergyStat2",Value) = XMLParse.xRC.OK) Then
    	Me.RadioButton_SEnergyStat2.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/RadioButton_SEnergyStat3",Value) = XMLParse.xRC.OK) Then
    	Me.RadioButton_SEnergyStat3.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/RadioButton_SEnergyStat4",Value) = XMLParse.xRC.OK) Then
    	Me.RadioButton_SEnergyStat4.Text = Value
   	End If

   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_SEnergyWebVisu",Value) = XMLParse.xRC.OK) Then
    	Me.Label_SEnergyWebVisu.Text = Value
   	End If
   	' This key ends in "Autostart" with a lower-case s, while Label_SEnergyAutoStart above uses a
   	' capital S. Each key copies its control's spelling, so the language file must match both.
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_SEnergyWebVisuAutostart",Value) = XMLParse.xRC.OK) Then
    	Me.Label_SEnergyWebVisuAutostart.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_SEnergyWebVisuLocal",Value) = XMLParse.xRC.OK) Then
    	Me.Label_SEnergyWebVisuLocal.Text = Value
   	End If

   	' Only the captions of the VNC labels and of Button_VNCStart are set. No other property of the
   	' VNC controls is read or changed by this method.
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_VNCAutoStart",Value) = XMLParse.xRC.OK) Then
    	Me.Label_VNCAutoStart.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_VNCPortClient",Value) = XMLParse.xRC.OK) Then
    	Me.Label_VNCPortClient.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_VNCPortWeb",Value) = XMLParse.xRC.OK) Then
    	Me.Label_VNCPortWeb.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_VNCPWRead",Value) = XMLParse.xRC.OK) Then
    	Me.Label_VNCPWRead.Text = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Label_VNCPWFull",Value) = XMLParse.xRC.OK) Then
    	Me.Label_VNCPWFull.Text = Value
   	End If
   	' The message text for the same action is read separately, from Msg_VNCStart below, so either
   	' entry can be missing without affecting the other.
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Button_VNCStart",Value) = XMLParse.xRC.OK) Then
    	Me.Button_VNCStart.Text = Value
   	End If


   	' These texts go into fields, not onto controls, so they take effect the next time the fields
   	' are read. A missing entry leaves the field's earlier text in place.
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Msg_ButtonApply",Value) = XMLParse.xRC.OK) Then
    	' The key prefix is Msg_ but the field prefix is MsgInfo_, so the key cannot be derived
    	' from the field name.
    	Me.MsgInfo_ButtonApply = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Msg_ButtonExit",Value) = XMLParse.xRC.OK) Then
    	Me.MsgInfo_ButtonExit = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Msg_ButtonCancel",Value) = XMLParse.xRC.OK) Then
    	Me.MsgInfo_ButtonCancel = Value
   	End If
   	If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Msg_VNCStart",Value) = XMLParse.xRC.OK) Then
    	Me.MsgInfo_VNCStart = Value
   	End If

    ' The error texts follow the same rule: they are stored for later use, and a missing entry
    ' keeps the text loaded before.
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Err_AccessStartupFile",Value) = XMLParse.xRC.OK) Then
      ' The Err_ keys fill MsgErr_ fields, the same kind of prefix change as the Msg_ keys above.
      Me.MsgErr_AccessStartupFile = Value
   	End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Err_AccessMicroBrowserFile",Value) = XMLParse.xRC.OK) Then
      Me.MsgErr_AccessMicroBrowserFile = Value
    End If
    If (XMLParser.xGetNodeValue("WebPanelConfigurator_Language/Language" & LanguageNo.ToString & "/Err_AccessInitFile",Value) = XMLParse.xRC.OK) Then
      Me.MsgErr_AccessInitFile = Value
    End If

		' Clearing the reference here mirrors the failure path near the top; nothing below uses
		' the parser.
		XMLParser = nothing
		' This line runs only if every assignment above succeeded. An exception from the Filter
		' assignment, or from a dialog field that is Nothing, leaves the method before it, and the
		' cursor is then not set back by this method.
		Cursor.Current = Cursors.Default

 	End Sub
#End Region

#End Region

End Class
