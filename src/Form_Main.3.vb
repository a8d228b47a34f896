' Startup, language switching, saving and help for the main configuration form. Load first checks
' the platform through License; on failure it only sets NoLicense, and the GotFocus/Shown handler
' closes the form. Otherwise Load works out the executable's folder, builds the settings and
' language file paths from it, creates the helper forms, reads settings from XML and then the
' registry, loads the texts, and trims the WebVisu tab pages to the chosen viewer. Apply and Exit
' run the same save chain in a fixed order and stop at the first -1. Help buttons open the
' language's help page at an anchor named after the button.
Imports System.Collections.Hashtable
Imports System.ComponentModel
Imports System.IO
Imports System.Resources
Imports System.Environment
Imports System.Net.DNS
Imports System.Xml
Imports Microsoft.Win32


Partial Public Class Form_Main
    Inherits System.Windows.Forms.Form


#Region "Form_Main_Load"
    Private Sub Form_Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim k As Integer
        Dim SystemInfoLicense As New License()

        '--------------------------------------------------------------------------------
        'Only for PC_PLATFORM and UNDEFINED_PLATFORM!
        If (SystemInfoLicense.CheckPlatform(ExeName) = False) Then
            ' Everything below is skipped, so ExePath, the file paths, the helper forms and
            ' Init_Complete are never set in this case.
            NoLicense = True
            Return
        End If
        SystemInfoLicense = Nothing
        '--------------------------------------------------------------------------------

        Cursor.Current = Cursors.WaitCursor
        ' DoEvents lets the wait cursor appear before the slower file and registry reads.
        Application.DoEvents()

        ' The folder is found by cutting the module's file name off its full path. For example,
        ' "C:\App\Config.exe" minus the 10 characters of "Config.exe" leaves "C:\App\".
        Dim ModuleExe As System.Reflection.Module = System.Reflection.Assembly.GetExecutingAssembly.GetModules()(0)
        k = ModuleExe.Name.Length
        ExePath = ModuleExe.FullyQualifiedName
        ExePath = ExePath.Remove(ExePath.Length - k, k)

        ' A trailing backslash is ensured so that plain concatenation below always yields a path
        ' inside the folder.
        If Not ExePath.EndsWith("\") Then
            ExePath = ExePath & "\"
        End If
        ' The primary screen size is kept for centring the form at the end of Load.
        ScreenSizeX = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width
        ScreenSizeY = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height

        'Create pathname for Config File.
        XML_InitFile = ExePath & XML_InitFile
        ' From here on these fields hold full paths, which the language clicks and the Apply/Exit
        ' handlers use as they are.
        XML_LanguageFile = ExePath & LngPath & XML_LanguageFile

        'Load additional forms.
        Frm_LoadMessage = New Form_LoadMessage()
        Frm_Warning = New Form_Warning()
        ' The version form gets the XML and text version file paths, both in the executable's
        ' folder.
        Frm_Version = New Form_Version((ExePath & XML_UserVersionFile), (ExePath & TXT_UserVersionFile))


        'Load and Save and display Settings from/to XML & Registry if they exist.
        ReadProgSettingsXML(XML_InitFile)
        ' The order matters: the XML file is read before the registry, and the language buttons
        ' are read before ReadLanguage loads texts for whatever SelectedLanguage holds after both
        ' settings reads.
        ReadProgSettingsRegistry()
        ReadLanguageButtons(XML_LanguageFile)
        ReadLanguage(XML_LanguageFile, SelectedLanguage)

        'needed if Visibility AppletView/MicroBrowser changes
        Tab_MicroBrowser_Save = TabCtrlMain.TabPages(5)
        ' The page references are taken before any RemoveAt, because each removal shifts the
        ' indexes of the later pages.
        Tab_AppletViewer_Save = TabCtrlMain.TabPages(6)
        Tab_IE_Save = TabCtrlMain.TabPages(7)
        ' When unchecked, index 5 is removed three times. Each removal moves the next page down to
        ' 5, so the pages originally at 5, 6 and 7 all go.
        If CheckBox_WebVisuAutoStart.Checked = False Then
            'Remove Applet View tab if WebVisuAutoStart is not selected.
            TabCtrlMain.TabPages.RemoveAt(5)
            'Remove MicroBrowser tab if WebVisuAutoStart is not selected.
            TabCtrlMain.TabPages.RemoveAt(5)
            'Remove IE tab if WebVisuAutoStart is not selected.
            TabCtrlMain.TabPages.RemoveAt(5)
        Else 'WebVisuAutoStart is selected
            ' The checks remove from the highest index down (7, 6, 5), so a removal never shifts a
            ' page still to be checked. For example, removing 7 and then 6 leaves page 5 where the
            ' last check expects it.
            If RadioButton_WebVisuIE.Checked = False Then
                'Remove IExplorer tab
                TabCtrlMain.TabPages.RemoveAt(7)
            End If
            If RadioButton_WebVisuAppletViewer.Checked = False Then
                'Remove AppletView tab
                TabCtrlMain.TabPages.RemoveAt(6)
            End If
            If RadioButton_WebVisuMicroBrowser.Checked = False Then
                'Remove MicroBrowser tab
                TabCtrlMain.TabPages.RemoveAt(5)
            End If
        End If
        'Display initial Tab
        TabCtrlMain.SelectedIndex = 0
        ' Set only once settings, texts and tabs are in place.
        Init_Complete = True

        Cursor.Current = Cursors.Default
        Application.DoEvents()

        With Me
            ' Centres the form on the primary screen. For example, a 1024-pixel-wide screen and a
            ' 640-pixel-wide form give x = (1024 - 640) / 2 = 192.
            .Location = New Point((ScreenSizeX - Me.Width) / 2, (ScreenSizeY - Me.Height) / 2)
        End With
    End Sub
#End Region

#Region "Form_Main_GotFocus"
    Private Sub Form_Main_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus, Me.Shown
        ' Load returned early without a licence, so the form is closed here instead. Shown is
        ' joined too, as a form does not always get the focus.
        If (NoLicense = True) Then
            Me.Close()
        End If
    End Sub
#End Region

#Region "Form_Main_Closing"
    Private Sub Form_Main_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

    End Sub
#End Region

#Region "PictureBox_Lang1_Click, PictureBox_Lang2_Click, PictureBox_Lang3_Click, PictureBox_Lang4_Click, PictureBox_Lang5_Click, PictureBox_Lang6_Click, PictureBox_Lang7_Click, PictureBox_Lang8_Click, PictureBox_Lang9_Click,"
    ''' <summary>
    ''' Each of the nine picture boxes stores its index, 1 to 9, and reloads all texts from the same
    ''' language file Load used. The new language shows at once.
    ''' </summary>
    Private Sub PictureBox_Lang1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_Lang1.Click
        SelectedLanguage = 1
        ReadLanguage(XML_LanguageFile, SelectedLanguage)
    End Sub

    Private Sub PictureBox_Lang2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_Lang2.Click
        SelectedLanguage = 2
        ReadLanguage(XML_LanguageFile, SelectedLanguage)
    End Sub

    Private Sub PictureBox_Lang3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_Lang3.Click
        SelectedLanguage = 3
        ReadLanguage(XML_LanguageFile, SelectedLanguage)
    End Sub

    Private Sub PictureBox_Lang4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_Lang4.Click
        SelectedLanguage = 4
        ReadLanguage(XML_LanguageFile, SelectedLanguage)
    End Sub

    Private Sub PictureBox_Lang5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_Lang5.Click
        SelectedLanguage = 5
        ReadLanguage(XML_LanguageFile, SelectedLanguage)
    End Sub

    Private Sub PictureBox_Lang6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_Lang6.Click
        SelectedLanguage = 6
        ReadLanguage(XML_LanguageFile, SelectedLanguage)
    End Sub

    Private Sub PictureBox_Lang7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_Lang7.Click
        SelectedLanguage = 7
        ReadLanguage(XML_LanguageFile, SelectedLanguage)
    End Sub

    Private Sub PictureBox_Lang8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_Lang8.Click
        SelectedLanguage = 8
        ReadLanguage(XML_LanguageFile, SelectedLanguage)
    End Sub

    Private Sub PictureBox_Lang9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox_Lang9.Click
        SelectedLanguage = 9
        ReadLanguage(XML_LanguageFile, SelectedLanguage)
    End Sub
#End Region

#Region "Button_Apply_Click,"
    Private Sub Button_Apply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Apply.Click
        ' The settings file is written first; a -1 from any step stops the remaining steps and
        ' suppresses the success message.
        If (WriteProgSettings(XML_InitFile) = -1) Then Exit Sub
        ' After the settings file, the remaining steps run in the order autoexec, registry,
        ' MicroBrowser.
        If (ConfigAutoExec() = -1) Then Exit Sub
        If (ConfigRegistry() = -1) Then Exit Sub
        If (ConfigMicroBrowser() = -1) Then Exit Sub
        ' Reached only when none of the four steps returned -1.
        MsgBox(MsgInfo_ButtonApply, MsgBoxStyle.Information, Me.Text)
    End Sub

    ''' <summary>
    ''' Exit runs the same four-step chain as Apply. A -1 leaves the form open, because Exit Sub
    ''' comes before Me.Close.
    ''' </summary>
    Private Sub Button_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Exit.Click
        If (WriteProgSettings(XML_InitFile) = -1) Then Exit Sub

        If (ConfigAutoExec() = -1) Then Exit Sub
        If (ConfigRegistry() = -1) Then Exit Sub
        If (ConfigMicroBrowser() = -1) Then Exit Sub
        MsgBox(MsgInfo_ButtonApply, MsgBoxStyle.Information, Me.Text)
        ' The reboot question is asked only after the success message, so it never appears when
        ' saving failed.
        Dim answer As MsgBoxResult = MsgBox(MsgInfo_ButtonExit, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, Me.Text)
        If answer = MsgBoxResult.Yes Then

            ' The reboot program is started and not awaited; the form closes after either answer.
            Dim processMain As New Process
            With processMain
                .EnableRaisingEvents = False
                With .StartInfo
                    ' Quotes are trimmed from both ends of App_Reboot because
                    ' ProcessStartInfo.FileName takes a bare path. "/silent" is passed as the only
                    ' argument.
                    .FileName = App_Reboot.Trim(""""c)
                    .Arguments = "/silent"
                End With

                'Start the application
                .Start()
                ' Dispose only releases this Process object; the started program keeps running.
                .Dispose()
            End With

        End If
        Me.Close()

    End Sub
#End Region

#Region "Button_Help_Click"
    ''' <summary>
    ''' Every "?" button shows its topic: the current language's help page (UriHelp, set by
    ''' ReadLanguage) at the anchor named after the button.
    ''' </summary>
    Private Sub Button_Help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles Button_AV_HelpAntiAliasing.Click, Button_AV_HelpKiosk0.Click, _
        Button_AV_HelpKiosk1.Click, Button_AV_HelpTaskBarAutoHide.Click, _
        Button_AV_HelpTaskbar.Click, Button_Help.Click, Button_HelpAutoBacklight.Click, _
        Button_HelpBrowser.Click, Button_HelpConfigAutoStart.Click, _
        Button_HelpConfigVersion.Click, Button_HelpDisplayCalibration.Click, _
        Button_HelpDisplayOrientation.Click, Button_HelpKeyboard.Click, _
        Button_HelpLAN1_DHCP.Click, Button_HelpLAN1_DNS1.Click, Button_HelpLAN1_DNS2.Click, _
        Button_HelpLAN1_Gateway.Click, Button_HelpLAN1_IP.Click, Button_HelpLAN1_SubNet.Click, _
        Button_HelpLAN2_DHCP.Click, Button_HelpLAN2_DNS1.Click, Button_HelpLAN2_DNS2.Click, _
        Button_HelpLAN2_Gateway.Click, Button_HelpLAN2_IP.Click, Button_HelpLAN2_SubNet.Click, _
        Button_HelpMBCache.Click, Button_HelpMBFullscreen1.Click, _
        Button_HelpMBFullscreen2.Click, Button_HelpMBFullscreen3.Click, _
        Button_HelpMBFullscreen4.Click, Button_HelpMBLoadMess.Click, Button_HelpMBNoURL.Click, _
        Button_HelpMBNormal.Click, Button_HelpMBTaskbar.Click, _
        Button_HelpMBTaskbarAutoHide.Click, Button_HelpMBWarning.Click, _
        Button_HelpMBWinSIP.Click, Button_HelpSEnergy.Click, Button_HelpSEnergyFile.Click, _
        Button_HelpSEnergyStatus.Click, Button_HelpSEnergyStatusError.Click, _
        Button_HelpSEnergyStatusNormal.Click, Button_HelpSEnergyStatusOff.Click, _
        Button_HelpSEnergyStatusSQL.Click, Button_HelpSEnergyStatusVerbose.Click, _
        Button_HelpSEnergyWebVisuLocal.Click, Button_HelpSEnergyWebVisuStart.Click, _
        Button_HelpVNCAutoStart.Click, Button_HelpVNCClientPort.Click, _
        Button_HelpVNCPWFull.Click, Button_HelpVNCPWRead.Click, Button_HelpVNCPortWeb.Click, _
        Button_HelpVNCStart.Click, Button_HelpWebConnectAutoStart.Click, _
        Button_HelpWebVisuAutoStart.Click, Button_HelpWebVisuDelay.Click, _
        Button_HelpWebVisuStartPage.Click, Button_IE_HelpKiosk0.Click, _
        Button_IE_HelpKiosk1.Click, Button_IE_HelpTaskBar.Click, _
        Button_IE_HelpTaskBarAutoHide.Click
        Try
            WebBrowser_Help.Url = New System.Uri(New System.Uri(UriHelp).AbsoluteUri & "#" & CType(sender, Button).Name)
        Catch ex As Exception
        End Try
    End Sub
#End Region

End Class
