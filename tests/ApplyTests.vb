Imports WebPanelConfig.XMLtools

''' <summary>
''' Apply and Exit: the startup batch file, the MicroBrowser's file, the confirmations and the
''' reboot; Cancel. On the panel stand-in's folders (stubs/panel.sh).
''' </summary>
Public Class ApplyTests
    ''' <summary>
    ''' The batch file lists any file found in the pre-config and post-config startup folders, in
    ''' backslash form, before and after the chosen programs; these two paths let the tests create
    ''' such files and check where they land.
    ''' </summary>
    Const Pre As String = "/Windows/StartUp/pre-config/a.bat"
    Const Post As String = "/Windows/StartUp/post-config/z.bat"

    ''' <summary>
    ''' A loaded form with every program that the batch file can start switched off.
    ''' </summary>
    Shared Function NothingChosen() As Form_Main
        ' LoadMain takes the ticks from the settings file, so these six boxes are cleared to get a
        ' batch file that holds only what a test ticks afterwards.
        Dim F As Form_Main = LoadMain()
        For Each Name As String In {"CheckBox_ConfigAutoStart", "CheckBox_SEnergyAutoStart", "CheckBox_WebConnectAutoStart", "CheckBox_VNCAutoStart", "CheckBox_WebVisuAutoStart", "CheckBox_WebVisuDelay"}
            Ctl(Of CheckBox)(F, Name).Checked = False
        Next
        Return F
    End Function

    Shared Function Batch(ByVal F As Form_Main) As String()
        ' ConfigAutoExec returns 0 when it has written the batch file; the lines are read back
        ' only after that, so a failed write stops the test here rather than at a comparison with
        ' stale lines.
        Assert.Equal(0, CInt(Run(F, "ConfigAutoExec")))
        Return File.ReadAllLines("/Windows/StartUp/WebPanelConfig.bat")
    End Function

    <Fact>
    Public Sub ConfigAutoExecWritesTheChosenProgramsInOrder()
        ' Only the file's existence matters, so it is created empty.
        File.WriteAllText(Pre, "")
        Try
            Dim F As Form_Main = NothingChosen()
            Ctl(Of CheckBox)(F, "CheckBox_ConfigAutoStart").Checked = True
            Ctl(Of CheckBox)(F, "CheckBox_VNCAutoStart").Checked = True
            Ctl(Of NumericUpDown)(F, "NumericUpDown_VNCPortClient").Value = 5901
            Ctl(Of NumericUpDown)(F, "NumericUpDown_VNCPortWeb").Value = 5801
            Ctl(Of TextBox)(F, "TextBox_VNCPWRead").Text = "r"
            Ctl(Of TextBox)(F, "TextBox_VNCPWFull").Text = "f"
            Ctl(Of CheckBox)(F, "CheckBox_WebVisuAutoStart").Checked = True
            Ctl(Of RadioButton)(F, "RadioButton_WebVisuAppletViewer").Checked = True
            Ctl(Of TextBox)(F, "TextBox_WebVisuStartPage").Text = "http://plc/"
            Ctl(Of CheckBox)(F, "CheckBox_WebVisuDelay").Checked = True
            Ctl(Of NumericUpDown)(F, "NumericUpDown_WebVisuDelay").Value = 5
            ' The order is the pre-config file, the configurator itself, the VNC server, the
            ' delay, then the viewer; the VNC line quotes its path because it holds spaces, then
            ' adds client port 5901, web port 5801 and the read and full passwords r and f, and
            ' the delay line carries the value 5.
            Assert.Equal({"\Windows\StartUp\pre-config\a.bat",
                          ExePath() & "WebPanelConfig.exe",
                          """\System\Velvizo EPC\Software\Support\VNC\BeVNC.exe"" 5901 5801 r f",
                          "\StorageCard\WebPanel_PowerToys\Delay.exe 5",
                          "\StorageCard\WebPanel_PowerToys\AppViewStart\AppViewStart.exe http://plc/"}, Batch(F))

            Ctl(Of RadioButton)(F, "RadioButton_WebVisuIE").Checked = True
            Ctl(Of RadioButton)(F, "RadioButton_IE_Kiosk1").Checked = True
            Assert.Equal("\Windows\iesimple.exe http://plc/", Batch(F)(4))
            Ctl(Of RadioButton)(F, "RadioButton_IE_Kiosk0").Checked = True
            Assert.Equal("\Windows\iesample.exe http://plc/", Batch(F)(4))

            ' A fresh form keeps the VNC and viewer choices of F out of this batch file.
            Dim S As Form_Main = NothingChosen()
            Ctl(Of CheckBox)(S, "CheckBox_SEnergyAutoStart").Checked = True
            Ctl(Of TextBox)(S, "TextBox_SEnergyConfigFile").Text = "\StorageCard\p.prj"
            Ctl(Of RadioButton)(S, "RadioButton_SEnergyStat2").Checked = True
            Ctl(Of CheckBox)(S, "CheckBox_WebConnectAutoStart").Checked = True
            ' The S-Energy program is written in quotes with the project file and the digit of the
            ' chosen status button, 2 here, and the web connection program follows it.
            Assert.Equal({"\Windows\StartUp\pre-config\a.bat",
                          """\StorageCard\WebPanel_PowerToys\ECLog_ce\ECLog_CF.exe"" \StorageCard\p.prj 2",
                          "\StorageCard\Lanverex.Net\Lanverex.Net.exe"}, Batch(S))

            File.WriteAllText(Post, "")
            ' With nothing ticked only the two folder files remain, the post-config one last.
            Assert.Equal({"\Windows\StartUp\pre-config\a.bat", "\Windows\StartUp\post-config\z.bat"}, Batch(NothingChosen()))
        Finally
            ' Deleted in Finally so that a failed assertion does not leave them to be listed in
            ' later batch files.
            File.Delete(Pre)
            File.Delete(Post)
        End Try
    End Sub

    <Fact>
    Public Sub ConfigMicroBrowserWritesBrowserLoadingMessageAndWarning()
        Const Target As String = "/StorageCard/Micro-Browser/uBrowser.xml"
        Dim F As Form_Main = LoadMain()
        ' The loading-message and warning dialogs belong to the main form, and ConfigMicroBrowser
        ' writes their settings into the same file as the browser's.
        Dim Load As Form_LoadMessage = Ctl(Of Form_LoadMessage)(F, "Frm_LoadMessage")
        Dim Warn As Form_Warning = Ctl(Of Form_Warning)(F, "Frm_Warning")
        Ctl(Of RadioButton)(F, "RadioButton_WebVisuMicroBrowser").Checked = True
        Ctl(Of RadioButton)(F, "RadioButton_MB_Kiosk3").Checked = True
        Ctl(Of NumericUpDown)(F, "NumericUpDown_MB_ImageCache").Value = 500
        Ctl(Of TextBox)(F, "TextBox_WebVisuStartPage").Text = "http://plc/"
        Ctl(Of CheckBox)(Load, "CheckBox_LoadMessageActive").Checked = True
        Ctl(Of RadioButton)(Load, "RadioButton_DisplayMode2").Checked = True
        Ctl(Of TextBox)(Load, "TextBox_TextOrFile").Text = "\StorageCard\wait.gif"
        Ctl(Of CheckBox)(Warn, "CheckBox_WarningActive").Checked = True
        Ctl(Of RadioButton)(Warn, "RadioButton_WarningMode1").Checked = True
        Ctl(Of NumericUpDown)(Warn, "NumericUpDown_WarningTime").Value = 30
        Ctl(Of TextBox)(Warn, "TextBox_WarningText").Text = "Achtung"
        Assert.Equal(0, CInt(Run(F, "ConfigMicroBrowser")))

        Dim Xml As New XMLIniFile
        ' Each row is section, key and expected text; ticked boxes come out as "True", radio
        ' choices as the digit of the chosen button.
        Dim Expected(,) As String = {{"Browser", "WebVisuStartPage", "http://plc/"}, {"Browser", "Kiosk", "3"},
            {"Browser", "ImageCache", "500"}, {"LoadMessage", "LoadMessageActive", "True"}, {"LoadMessage", "DisplayMode", "2"},
            {"LoadMessage", "TextOrFile", "\StorageCard\wait.gif"}, {"Warning", "WarningActive", "True"},
            {"Warning", "WarningMode", "1"}, {"Warning", "WarningTime", "30"}, {"Warning", "WarningText", "Achtung"}}
        For i As Integer = 0 To Expected.GetLength(0) - 1
            ' Read gives "" for a missing file, section or key, so any missing entry shows up as a
            ' mismatch against the expected text.
            Assert.Equal(Expected(i, 2), Xml.Read(Expected(i, 0), Expected(i, 1), Target))
        Next

        ' With another viewer chosen ConfigMicroBrowser still reports 0 but leaves the file alone,
        ' which the unchanged text "kept" proves.
        File.WriteAllText(Target, "kept")
        Ctl(Of RadioButton)(F, "RadioButton_WebVisuIE").Checked = True
        Assert.Equal(0, CInt(Run(F, "ConfigMicroBrowser")))
        Assert.Equal("kept", File.ReadAllText(Target))
    End Sub

    <Fact>
    Public Sub ApplyWritesEverythingThenConfirms()
        SettingsTests.WithSettingsFile(
            Sub()
                Dim F As Form_Main = LoadMain()
                ' Both output files are deleted first, so their presence afterwards shows that
                ' Apply wrote them.
                File.Delete("/Windows/StartUp/WebPanelConfig.bat")
                File.Delete("/StorageCard/Micro-Browser/uBrowser.xml")
                ' A changed value that can be read back from the settings file shows that Apply
                ' saved the form's current state.
                Ctl(Of NumericUpDown)(F, "NumericUpDown_VNCPortWeb").Value = 5801
                Dim Message As String = Answer({"OK"}, Sub() Run(Ctl(Of Button)(F, "Button_Apply"), "OnClick", EventArgs.Empty))
                Assert.Equal("Die Einstellungen wurden gespeichert.", Message)
                Assert.Equal("5801", New XMLIniFile().Read("TabVNC", "VNCPortWeb", InitFile()))
                Assert.True(File.Exists("/Windows/StartUp/WebPanelConfig.bat"))
                Assert.True(File.Exists("/StorageCard/Micro-Browser/uBrowser.xml"))

                ' A settings file that cannot be written is told, not confirmed.
                SetMember(F, "XML_InitFile", ExePath() & "missing\WebPanelConfig.xml")
                ' Pointing the settings file into a folder that does not exist makes writing fail,
                ' and Apply then shows an error message instead of the confirmation.
                Message = Answer({"OK"}, Sub() Run(Ctl(Of Button)(F, "Button_Apply"), "OnClick", EventArgs.Empty))
                Assert.Equal("Die Einstellungsdatei kann nicht geschrieben werden.", Message)
            End Sub)
    End Sub

    <Fact>
    Public Sub ExitAnsweredYesStartsTheRebootAndEitherAnswerCloses()
        SettingsTests.WithSettingsFile(
            Sub()
                Dim F As Form_Main = LoadMain()
                ' The number of lines already in the tool log, so that the reboot line can be told
                ' apart from earlier entries.
                Dim Lines As Integer = ToolLog(0).Length
                ' Exit first shows a notice answered with OK and then asks about the reboot,
                ' answered with Yes; Message holds the text of that second box.
                Dim Message As String = Answer({"OK", "Yes"}, Sub() Run(Ctl(Of Button)(F, "Button_Exit"), "OnClick", EventArgs.Empty))
                Assert.StartsWith("Die Einstellungen werden erst nach einem Neustart", Message)
                ' ToolLog waits until one line more than before is there, and that last line must
                ' be the reboot call.
                Assert.Equal("REBOOT.EXE /silent", ToolLog(Lines + 1).Last())
                Assert.True(F.IsDisposed)
                Dim G As Form_Main = LoadMain()
                Answer({"OK", "No"}, Sub() Run(Ctl(Of Button)(G, "Button_Exit"), "OnClick", EventArgs.Empty))
                ' The pause gives a reboot that should not happen time to reach the log, so the
                ' unchanged count below means none was started.
                Threading.Thread.Sleep(300)
                Assert.Equal(Lines + 1, ToolLog(0).Length)
                Assert.True(G.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub CancelClosesOnlyAfterYes()
        Dim F As Form_Main = LoadMain()
        Dim Handle As IntPtr = F.Handle
        ' Answering No keeps the form open; only Yes closes and disposes it.
        Dim Message As String = Answer({"No"}, Sub() Run(Ctl(Of Button)(F, "Button_Cancel"), "OnClick", EventArgs.Empty))
        Assert.Equal("Konfigurator ohne Speichern beenden?", Message)
        Assert.False(F.IsDisposed)
        Answer({"Yes"}, Sub() Run(Ctl(Of Button)(F, "Button_Cancel"), "OnClick", EventArgs.Empty))
        Assert.True(F.IsDisposed)
    End Sub
End Class
