' Saves the configurator's state in three forms and loads flag pictures for the language buttons.
' WriteProgSettings and ConfigMicroBrowser use XMLIniFile in the same order: set XML_Main, call
' OpenWrite, write sections of key/value pairs, then call CloseWrite. ConfigAutoExec writes a
' plain list of command lines instead. All three writers read control values straight from this
' form and from Frm_LoadMessage and Frm_Warning, and return 0 or -1. CheckedIndex turns a radio
' group into a number, which the command lines and the MicroBrowser file use. ReadLanguageButtons
' reads a language count and then calls SetLangButton1 up to SetLangButtonN in order, passing them
' the same XMLIniFile instance.
Imports System.Xml
Partial Public Class Form_Main
    Inherits System.Windows.Forms.Form

#Region "Propertys"

#End Region

#Region "Config Write"

    ''' <summary>
    ''' Writes every tab and both message forms to Init_File in a fixed section order. Key names
    ''' such as FG_R, Kiosk0, SpecX and AutoStart repeat in several sections, so only the section
    ''' name tells them apart. Renaming a section or key changes the file layout that readers
    ''' expect. Returns 0 when written, -1 (after a message) when the file cannot be opened.
    ''' </summary>
    Private Function WriteProgSettings(ByVal Init_File As String) As Integer
        Dim Xml As New XMLIniFile
        Dim i As Integer
        ' XML_Main is set before OpenWrite, which is the order both XML writers in this file
        ' follow.
        Xml.XML_Main = "WebPanelConfigurator_Init"
        i = Xml.OpenWrite(Init_File)
        ' A nonzero result abandons the save, and CloseWrite is never called.
        If i <> 0 Then
            MsgBox(MsgErr_AccessInitFile, MsgBoxStyle.Critical, Me.Text)
            Return -1
        End If
        ' =========================
        Xml.SectionStart("MainSettings")
        Xml.KeyValue("Language", SelectedLanguage.ToString)
        Xml.SectionEnd()
        ' =========================
        Xml.SectionStart("TabGeneral")
        ' Boolean.ToString writes "True" or "False", so whatever reads these keys must parse those
        ' words.
        Xml.KeyValue("ConfigAutoStart", CheckBox_ConfigAutoStart.Checked.ToString)
        Xml.SectionEnd()
        ' =========================
        Xml.SectionStart("TabWebVisu")
        Xml.KeyValue("WebVisuAutoStart", CheckBox_WebVisuAutoStart.Checked.ToString)
        ' The viewer group is stored as three separate Booleans, one per button, instead of one
        ' index. A single checked button shows up as one "True" among the three.
        Xml.KeyValue("WebVisuMicroBrowser", RadioButton_WebVisuMicroBrowser.Checked.ToString)
        Xml.KeyValue("WebVisuAppletViewer", RadioButton_WebVisuAppletViewer.Checked.ToString)
        Xml.KeyValue("WebVisuIE", RadioButton_WebVisuIE.Checked.ToString)
        ' Text boxes are written exactly as typed, with no checks here, so an empty box gives an
        ' empty value.
        Xml.KeyValue("WebVisuStartPage", TextBox_WebVisuStartPage.Text)
        Xml.KeyValue("WebVisuDelay", CheckBox_WebVisuDelay.Checked.ToString)
        ' Decimal.ToString follows the current culture, so a value with decimals such as 1.5 is
        ' written with that culture's decimal separator.
        Xml.KeyValue("WebVisuDelayValue", NumericUpDown_WebVisuDelay.Value.ToString)
        Xml.SectionEnd()
        ' =========================
        Xml.SectionStart("TabMicroBrowser")
        ' Here each MicroBrowser kiosk button is saved as its own Boolean, while
        ' ConfigMicroBrowser writes the same group as a single Kiosk number.
        Xml.KeyValue("Kiosk0", RadioButton_MB_Kiosk0.Checked.ToString)
        Xml.KeyValue("Kiosk1", RadioButton_MB_Kiosk1.Checked.ToString)
        Xml.KeyValue("Kiosk2", RadioButton_MB_Kiosk2.Checked.ToString)
        Xml.KeyValue("Kiosk3", RadioButton_MB_Kiosk3.Checked.ToString)
        Xml.KeyValue("Kiosk4", RadioButton_MB_Kiosk4.Checked.ToString)
        Xml.KeyValue("PromptURL", CheckBox_MB_PromptURL.Checked.ToString)
        Xml.KeyValue("UseSIP", CheckBox_MB_UseSIP.Checked.ToString)
        Xml.KeyValue("ImageCache", NumericUpDown_MB_ImageCache.Value.ToString)
        Xml.SectionEnd()
        ' =========================
        Xml.SectionStart("FormLoadMessage")
        Xml.KeyValue("LoadMessageActive", Frm_LoadMessage.CheckBox_LoadMessageActive.Checked.ToString)
        ' The colour parts are the boxes' raw text and are not checked against any range here.
        Xml.KeyValue("FG_R", Frm_LoadMessage.TextBox_FG_R.Text)
        Xml.KeyValue("FG_G", Frm_LoadMessage.TextBox_FG_G.Text)
        Xml.KeyValue("FG_B", Frm_LoadMessage.TextBox_FG_B.Text)
        Xml.KeyValue("BG_R", Frm_LoadMessage.TextBox_BG_R.Text)
        Xml.KeyValue("BG_G", Frm_LoadMessage.TextBox_BG_G.Text)
        Xml.KeyValue("BG_B", Frm_LoadMessage.TextBox_BG_B.Text)
        Xml.KeyValue("DisplayMode0", Frm_LoadMessage.RadioButton_DisplayMode0.Checked.ToString)
        Xml.KeyValue("DisplayMode1", Frm_LoadMessage.RadioButton_DisplayMode1.Checked.ToString)
        Xml.KeyValue("DisplayMode2", Frm_LoadMessage.RadioButton_DisplayMode2.Checked.ToString)
        Xml.KeyValue("TextOrFile", Frm_LoadMessage.TextBox_TextOrFile.Text)
        Xml.KeyValue("SpecX", Frm_LoadMessage.TextBox_SpecX.Text)
        Xml.KeyValue("SpecY", Frm_LoadMessage.TextBox_SpecY.Text)
        Xml.KeyValue("SpecHeight", Frm_LoadMessage.TextBox_SpecHeight.Text)
        Xml.KeyValue("SpecWidth", Frm_LoadMessage.TextBox_SpecWidth.Text)
        Xml.SectionEnd()
        ' =========================
        Xml.SectionStart("FormWarning")
        Xml.KeyValue("WarningActive", Frm_Warning.CheckBox_WarningActive.Checked.ToString)
        Xml.KeyValue("FG_R", Frm_Warning.TextBox_FG_R.Text)
        Xml.KeyValue("FG_G", Frm_Warning.TextBox_FG_G.Text)
        Xml.KeyValue("FG_B", Frm_Warning.TextBox_FG_B.Text)
        Xml.KeyValue("BG_R", Frm_Warning.TextBox_BG_R.Text)
        Xml.KeyValue("BG_G", Frm_Warning.TextBox_BG_G.Text)
        Xml.KeyValue("BG_B", Frm_Warning.TextBox_BG_B.Text)
        Xml.KeyValue("WarningMode0", Frm_Warning.RadioButton_WarningMode0.Checked.ToString)
        Xml.KeyValue("WarningMode1", Frm_Warning.RadioButton_WarningMode1.Checked.ToString)
        ' Here WarningTime is the control's displayed Text, while ConfigMicroBrowser writes the
        ' same control's Value.
        Xml.KeyValue("WarningTime", Frm_Warning.NumericUpDown_WarningTime.Text)
        Xml.KeyValue("WarningText", Frm_Warning.TextBox_WarningText.Text)
        Xml.KeyValue("SpecX", Frm_Warning.TextBox_SpecX.Text)
        Xml.KeyValue("SpecY", Frm_Warning.TextBox_SpecY.Text)
        Xml.KeyValue("SpecHeight", Frm_Warning.TextBox_SpecHeight.Text)
        Xml.KeyValue("SpecWidth", Frm_Warning.TextBox_SpecWidth.Text)
        Xml.SectionEnd()
        ' =========================
        Xml.SectionStart("TabAppletViewer")
        Xml.KeyValue("Kiosk0", RadioButton_AV_Kiosk0.Checked.ToString)
        Xml.KeyValue("Kiosk1", RadioButton_AV_Kiosk1.Checked.ToString)
        Xml.KeyValue("AntiAliasing_Enable", CheckBox_AV_AntiAliasing.Checked.ToString)
        Xml.KeyValue("AntiAliasing_Value", NumericUpDown_AV_AntiAliasing.Value.ToString)
        Xml.KeyValue("UseSIP", CheckBox_AV_UseSIP.Checked.ToString)
        Xml.SectionEnd()
        ' =========================
        Xml.SectionStart("TabInternetExplorer")
        Xml.KeyValue("Kiosk0", RadioButton_IE_Kiosk0.Checked.ToString)
        Xml.KeyValue("Kiosk1", RadioButton_IE_Kiosk1.Checked.ToString)
        Xml.SectionEnd()
        ' =========================
        Xml.SectionStart("TabLanverex.Net")
        ' This section and TabSEnergy and TabVNC each hold a key named AutoStart, so only the
        ' section name separates them.
        Xml.KeyValue("AutoStart", CheckBox_WebConnectAutoStart.Checked.ToString)
        Xml.SectionEnd()
        ' =========================
        Xml.SectionStart("TabSEnergy")
        Xml.KeyValue("AutoStart", CheckBox_SEnergyAutoStart.Checked.ToString)
        Xml.KeyValue("ConfigFile", TextBox_SEnergyConfigFile.Text)
        Xml.KeyValue("Stat0", RadioButton_SEnergyStat0.Checked.ToString)
        Xml.KeyValue("Stat1", RadioButton_SEnergyStat1.Checked.ToString)
        Xml.KeyValue("Stat2", RadioButton_SEnergyStat2.Checked.ToString)
        Xml.KeyValue("Stat3", RadioButton_SEnergyStat3.Checked.ToString)
        Xml.KeyValue("Stat4", RadioButton_SEnergyStat4.Checked.ToString)
        Xml.KeyValue("WebVisuAutoStart", CheckBox_SEnergyWebVisuAutoStart.Checked.ToString)
        Xml.KeyValue("WebVisuLocal", CheckBox_SEnergyWebVisuLocal.Checked.ToString)
        Xml.SectionEnd()
        ' =========================
        Xml.SectionStart("TabVNC")
        Xml.KeyValue("AutoStart", CheckBox_VNCAutoStart.Checked.ToString)
        Xml.KeyValue("VNCPortClient", NumericUpDown_VNCPortClient.Value.ToString)
        Xml.KeyValue("VNCPortWeb", NumericUpDown_VNCPortWeb.Value.ToString)
        ' Both VNC passwords are stored exactly as typed in the text boxes.
        Xml.KeyValue("VNCPWRead", TextBox_VNCPWRead.Text)
        Xml.KeyValue("VNCPWFull", TextBox_VNCPWFull.Text)
        Xml.SectionEnd()
        ' =========================
        Xml.CloseWrite()
        Xml = Nothing
        Return 0
    End Function

    ''' <summary>
    ''' Writes StartupFile anew: one command line for each program that starts with the panel, in
    ''' the order pre-config files, configurator, S-Energy, web connection, VNC, delay and viewer,
    ''' post-config files. Returns 0 when written, -1 (after a message) when not.
    ''' </summary>
    Private Function ConfigAutoExec() As Integer
        Dim Batch As IO.StreamWriter
        Dim Files() As String
        Try
            ' Passing False to StreamWriter replaces any earlier content of StartupFile, and
            ' creates the file if it does not exist.
            Batch = New IO.StreamWriter(StartupFile, False)
            ' =========================
            If IO.Directory.Exists(StartupDirPre) Then
                ' GetFiles lists only the files at the top level of the directory, as full paths,
                ' and no subfolders.
                Files = IO.Directory.GetFiles(StartupDirPre)
                ' The sort fixes the run order by name. For example, "1_net.bat" comes before
                ' "2_vnc.bat", but "10_x.bat" also comes before "2_y.bat", because names are
                ' compared character by character.
                Array.Sort(Files)
                For Each F As String In Files
                    ' Only the file name is kept, and it is joined back onto StartupDirPre with a
                    ' backslash.
                    Batch.WriteLine(StartupDirPre & "\" & IO.Path.GetFileName(F))
                Next
            End If
            ' =========================
            If CheckBox_ConfigAutoStart.Checked Then Batch.WriteLine(ExePath & ExeName)
            If CheckBox_SEnergyAutoStart.Checked Then
                ' The line is the runtime, the config file and the status index, separated by
                ' spaces. For example, with config file "plant.cfg" and Stat2 checked, it ends in
                ' "plant.cfg 2"; with no Stat button checked, it ends in "-1".
                Batch.WriteLine(App_SEnergyRuntime & " " & TextBox_SEnergyConfigFile.Text & " " & _
                  CheckedIndex(RadioButton_SEnergyStat0, RadioButton_SEnergyStat1, RadioButton_SEnergyStat2, RadioButton_SEnergyStat3, RadioButton_SEnergyStat4).ToString)
            End If
            If CheckBox_WebConnectAutoStart.Checked Then Batch.WriteLine(App_WebConnect)
            ' Same argument order as Button_VNCStart_Click.
            If CheckBox_VNCAutoStart.Checked Then
                Batch.WriteLine(App_VNC & " " & NumericUpDown_VNCPortClient.Value.ToString & " " & NumericUpDown_VNCPortWeb.Value.ToString & _
                  " " & TextBox_VNCPWRead.Text & " " & TextBox_VNCPWFull.Text)
            End If
            ' =========================
            If CheckBox_WebVisuAutoStart.Checked Then
                ' The delay line is written before the viewer line, so the delay runs first. For
                ' example, a delay value of 10 gives App_Delay followed by " 10".
                If CheckBox_WebVisuDelay.Checked Then Batch.WriteLine(App_Delay & " " & NumericUpDown_WebVisuDelay.Value.ToString)
                ' The MicroBrowser's other settings go to its own file (ConfigMicroBrowser).
                If RadioButton_WebVisuMicroBrowser.Checked Then
                    Batch.WriteLine(App_MicroBrowser & " " & TextBox_WebVisuStartPage.Text)
                ElseIf RadioButton_WebVisuAppletViewer.Checked Then
                    Batch.WriteLine(App_AppletViewer & " " & TextBox_WebVisuStartPage.Text)
                ElseIf RadioButton_IE_Kiosk1.Checked Then
                    Batch.WriteLine(App_IE_fullscreen & " " & TextBox_WebVisuStartPage.Text)
                Else
                    Batch.WriteLine(App_IE_normal & " " & TextBox_WebVisuStartPage.Text)
                End If
            End If
            ' =========================
            If IO.Directory.Exists(StartupDirPost) Then
                Files = IO.Directory.GetFiles(StartupDirPost)
                Array.Sort(Files)
                For Each F As String In Files
                    Batch.WriteLine(StartupDirPost & "\" & IO.Path.GetFileName(F))
                Next
            End If
            ' Close flushes the buffered lines to disk and is reached only when no step above has
            ' thrown.
            Batch.Close()
        Catch ex As Exception
            MsgBox(MsgErr_AccessStartupFile, MsgBoxStyle.Critical, Me.Text)
            Return -1
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Writes XML_MicroBrowserFile anew when the MicroBrowser is the chosen viewer: the browser,
    ''' the loading message and the warning. A radio group is written as the number of its checked
    ''' button. Returns 0 when written or not needed, -1 (after a message) when not written.
    ''' </summary>
    Private Function ConfigMicroBrowser() As Integer
        Dim Xml As New XMLIniFile
        ' Returning here happens before OpenWrite, so an existing MicroBrowser file stays as it
        ' was when another viewer is chosen.
        If RadioButton_WebVisuMicroBrowser.Checked = False Then Return 0
        Xml.XML_Main = "uBrowser"
        If Xml.OpenWrite(XML_MicroBrowserFile) <> 0 Then
            MsgBox(MsgErr_AccessMicroBrowserFile, MsgBoxStyle.Critical, Me.Text)
            Return -1
        End If
        ' =========================
        Xml.SectionStart("Browser")
        Xml.KeyValue("WebVisuStartPage", TextBox_WebVisuStartPage.Text)
        ' For example, with RadioButton_MB_Kiosk3 checked this writes "3", and with no button
        ' checked it writes "-1".
        Xml.KeyValue("Kiosk", CheckedIndex(RadioButton_MB_Kiosk0, RadioButton_MB_Kiosk1, RadioButton_MB_Kiosk2, RadioButton_MB_Kiosk3, RadioButton_MB_Kiosk4).ToString)
        Xml.KeyValue("PromptURL", CheckBox_MB_PromptURL.Checked.ToString)
        Xml.KeyValue("UseSIP", CheckBox_MB_UseSIP.Checked.ToString)
        Xml.KeyValue("ImageCache", NumericUpDown_MB_ImageCache.Value.ToString)
        Xml.SectionEnd()
        ' =========================
        Xml.SectionStart("LoadMessage")
        Xml.KeyValue("LoadMessageActive", Frm_LoadMessage.CheckBox_LoadMessageActive.Checked.ToString)
        Xml.KeyValue("FG_R", Frm_LoadMessage.TextBox_FG_R.Text)
        Xml.KeyValue("FG_G", Frm_LoadMessage.TextBox_FG_G.Text)
        Xml.KeyValue("FG_B", Frm_LoadMessage.TextBox_FG_B.Text)
        Xml.KeyValue("BG_R", Frm_LoadMessage.TextBox_BG_R.Text)
        Xml.KeyValue("BG_G", Frm_LoadMessage.TextBox_BG_G.Text)
        Xml.KeyValue("BG_B", Frm_LoadMessage.TextBox_BG_B.Text)
        ' DisplayMode is 0, 1 or 2 for the three buttons, or -1 when none is checked.
        Xml.KeyValue("DisplayMode", CheckedIndex(Frm_LoadMessage.RadioButton_DisplayMode0, Frm_LoadMessage.RadioButton_DisplayMode1, Frm_LoadMessage.RadioButton_DisplayMode2).ToString)
        Xml.KeyValue("TextOrFile", Frm_LoadMessage.TextBox_TextOrFile.Text)
        Xml.KeyValue("SpecX", Frm_LoadMessage.TextBox_SpecX.Text)
        Xml.KeyValue("SpecY", Frm_LoadMessage.TextBox_SpecY.Text)
        Xml.KeyValue("SpecHeight", Frm_LoadMessage.TextBox_SpecHeight.Text)
        Xml.KeyValue("SpecWidth", Frm_LoadMessage.TextBox_SpecWidth.Text)
        Xml.SectionEnd()
        ' =========================
        Xml.SectionStart("Warning")
        Xml.KeyValue("WarningActive", Frm_Warning.CheckBox_WarningActive.Checked.ToString)
        Xml.KeyValue("FG_R", Frm_Warning.TextBox_FG_R.Text)
        Xml.KeyValue("FG_G", Frm_Warning.TextBox_FG_G.Text)
        Xml.KeyValue("FG_B", Frm_Warning.TextBox_FG_B.Text)
        Xml.KeyValue("BG_R", Frm_Warning.TextBox_BG_R.Text)
        Xml.KeyValue("BG_G", Frm_Warning.TextBox_BG_G.Text)
        Xml.KeyValue("BG_B", Frm_Warning.TextBox_BG_B.Text)
        ' WarningMode is 0 or 1, or -1 when neither button is checked.
        Xml.KeyValue("WarningMode", CheckedIndex(Frm_Warning.RadioButton_WarningMode0, Frm_Warning.RadioButton_WarningMode1).ToString)
        ' Here the warning time is written from the control's Value rather than its Text.
        Xml.KeyValue("WarningTime", Frm_Warning.NumericUpDown_WarningTime.Value.ToString)
        Xml.KeyValue("WarningText", Frm_Warning.TextBox_WarningText.Text)
        Xml.KeyValue("SpecX", Frm_Warning.TextBox_SpecX.Text)
        Xml.KeyValue("SpecY", Frm_Warning.TextBox_SpecY.Text)
        Xml.KeyValue("SpecHeight", Frm_Warning.TextBox_SpecHeight.Text)
        Xml.KeyValue("SpecWidth", Frm_Warning.TextBox_SpecWidth.Text)
        Xml.SectionEnd()
        ' =========================
        Xml.CloseWrite()
        Xml = Nothing
        Return 0
    End Function

    ''' <summary>
    ''' Number of the checked button in a radio group, counted from 0; -1 when none is checked.
    ''' </summary>
    Private Function CheckedIndex(ByVal ParamArray Buttons() As RadioButton) As Integer
        ' Buttons are checked in the order passed in, and the first checked one wins. An empty
        ' list returns -1 straight away.
        For i As Integer = 0 To Buttons.Length - 1
            If Buttons(i).Checked Then Return i
        Next
        ' Callers write this -1 as is into a command line or file key; they do not treat it
        ' specially.
        Return -1
    End Function

#End Region

#Region "Language Buttons"


    Private Sub ReadLanguageButtons(ByVal Language_File As String)
        Dim Xml As New XMLIniFile
        Dim A As String
        Dim n_Languages As Integer
        ' XML_Error describes the last Read, so it has to be checked right after this call and
        ' before the next Read.
        A = Xml.Read("Language", "NumberOfLanguages", Language_File)
        If Xml.XML_Error = 0 Then
            ' CInt turns "3" into 3, but it throws on text that is not a number.
            n_Languages = CInt(A)
        End If
        ' When the read fails, n_Languages stays at 0, and no Case matches 0 or any value above 9,
        ' so no language button is shown. Case N sets buttons 1 to N in order.
        Select Case n_Languages
            Case 1
                SetLangButton1(Xml, Language_File)
            Case 2
                SetLangButton1(Xml, Language_File)
                SetLangButton2(Xml, Language_File)
            Case 3
                SetLangButton1(Xml, Language_File)
                SetLangButton2(Xml, Language_File)
                SetLangButton3(Xml, Language_File)
            Case 4
                SetLangButton1(Xml, Language_File)
                SetLangButton2(Xml, Language_File)
                SetLangButton3(Xml, Language_File)
                SetLangButton4(Xml, Language_File)
            Case 5
                SetLangButton1(Xml, Language_File)
                SetLangButton2(Xml, Language_File)
                SetLangButton3(Xml, Language_File)
                SetLangButton4(Xml, Language_File)
                SetLangButton5(Xml, Language_File)
            Case 6
                SetLangButton1(Xml, Language_File)
                SetLangButton2(Xml, Language_File)
                SetLangButton3(Xml, Language_File)
                SetLangButton4(Xml, Language_File)
                SetLangButton5(Xml, Language_File)
                SetLangButton6(Xml, Language_File)
            Case 7
                SetLangButton1(Xml, Language_File)
                SetLangButton2(Xml, Language_File)
                SetLangButton3(Xml, Language_File)
                SetLangButton4(Xml, Language_File)
                SetLangButton5(Xml, Language_File)
                SetLangButton6(Xml, Language_File)
                SetLangButton7(Xml, Language_File)
            Case 8
                SetLangButton1(Xml, Language_File)
                SetLangButton2(Xml, Language_File)
                SetLangButton3(Xml, Language_File)
                SetLangButton4(Xml, Language_File)
                SetLangButton5(Xml, Language_File)
                SetLangButton6(Xml, Language_File)
                SetLangButton7(Xml, Language_File)
                SetLangButton8(Xml, Language_File)
            Case 9
                SetLangButton1(Xml, Language_File)
                SetLangButton2(Xml, Language_File)
                SetLangButton3(Xml, Language_File)
                SetLangButton4(Xml, Language_File)
                SetLangButton5(Xml, Language_File)
                SetLangButton6(Xml, Language_File)
                SetLangButton7(Xml, Language_File)
                SetLangButton8(Xml, Language_File)
                SetLangButton9(Xml, Language_File)
        End Select
        ' Clearing Xml only drops this local reference to the reader that the SetLangButton calls
        ' shared.
        Xml = Nothing
    End Sub

    ''' <summary>
    ''' Xml is passed ByRef but is never reassigned, so every button reads through the one reader
    ''' created in ReadLanguageButtons.
    ''' </summary>
    Private Sub SetLangButton1(ByRef Xml As XMLIniFile, ByVal Language_File As String)
        Dim A As String = Xml.Read("Language", "Picture_Button1", Language_File)
        ' The flag path is ExePath & "language\" & file name, so ExePath must end with a
        ' backslash. With ExePath "C:\App\" and Picture_Button1 "flag1.png" the image loads from
        ' "C:\App\language\flag1.png". New Bitmap throws if that file is missing or is not an
        ' image, and the Bitmap keeps the file open while it is in use. The file is opened as a
        ' stream, as a path handed to the Bitmap itself misses the file where "\" is no separator.
        If Xml.XML_Error = 0 Then PictureBox_Lang1.Image = New Bitmap(IO.File.OpenRead(ExePath & LngPath & A))
        ' The box is made visible even when the read failed, and it then shows whatever image it
        ' already had.
        PictureBox_Lang1.Visible = True
    End Sub

    Private Sub SetLangButton2(ByRef Xml As XMLIniFile, ByVal Language_File As String)
        ' This is the same as SetLangButton1, but it uses the key Picture_Button2 and
        ' PictureBox_Lang2.
        Dim A As String = Xml.Read("Language", "Picture_Button2", Language_File)
        If Xml.XML_Error = 0 Then PictureBox_Lang2.Image = New Bitmap(IO.File.OpenRead(ExePath & LngPath & A))
        PictureBox_Lang2.Visible = True
    End Sub

    Private Sub SetLangButton3(ByRef Xml As XMLIniFile, ByVal Language_File As String)
        ' This uses the key Picture_Button3. A failed read leaves PictureBox_Lang3's earlier image
        ' in place but still shows the box.
        Dim A As String = Xml.Read("Language", "Picture_Button3", Language_File)
        If Xml.XML_Error = 0 Then PictureBox_Lang3.Image = New Bitmap(IO.File.OpenRead(ExePath & LngPath & A))
        PictureBox_Lang3.Visible = True
    End Sub

    Private Sub SetLangButton4(ByRef Xml As XMLIniFile, ByVal Language_File As String)
        ' This uses the key Picture_Button4, with the same path rule as SetLangButton1.
        Dim A As String = Xml.Read("Language", "Picture_Button4", Language_File)
        If Xml.XML_Error = 0 Then PictureBox_Lang4.Image = New Bitmap(IO.File.OpenRead(ExePath & LngPath & A))
        PictureBox_Lang4.Visible = True
    End Sub

    Private Sub SetLangButton5(ByRef Xml As XMLIniFile, ByVal Language_File As String)
        ' This uses the key Picture_Button5. It is only called when the language count is 5 or
        ' more.
        Dim A As String = Xml.Read("Language", "Picture_Button5", Language_File)
        If Xml.XML_Error = 0 Then PictureBox_Lang5.Image = New Bitmap(IO.File.OpenRead(ExePath & LngPath & A))
        PictureBox_Lang5.Visible = True
    End Sub

    Private Sub SetLangButton6(ByRef Xml As XMLIniFile, ByVal Language_File As String)
        ' This uses the key Picture_Button6. It is only called when the language count is 6 or
        ' more.
        Dim A As String = Xml.Read("Language", "Picture_Button6", Language_File)
        If Xml.XML_Error = 0 Then PictureBox_Lang6.Image = New Bitmap(IO.File.OpenRead(ExePath & LngPath & A))
        PictureBox_Lang6.Visible = True
    End Sub

    Private Sub SetLangButton7(ByRef Xml As XMLIniFile, ByVal Language_File As String)
        ' This uses the key Picture_Button7. It is only called when the language count is 7 or
        ' more.
        Dim A As String = Xml.Read("Language", "Picture_Button7", Language_File)
        If Xml.XML_Error = 0 Then PictureBox_Lang7.Image = New Bitmap(IO.File.OpenRead(ExePath & LngPath & A))
        PictureBox_Lang7.Visible = True
    End Sub

    Private Sub SetLangButton8(ByRef Xml As XMLIniFile, ByVal Language_File As String)
        ' This uses the key Picture_Button8. It is only called when the language count is 8 or
        ' more.
        Dim A As String = Xml.Read("Language", "Picture_Button8", Language_File)
        If Xml.XML_Error = 0 Then PictureBox_Lang8.Image = New Bitmap(IO.File.OpenRead(ExePath & LngPath & A))
        PictureBox_Lang8.Visible = True
    End Sub

    Private Sub SetLangButton9(ByRef Xml As XMLIniFile, ByVal Language_File As String)
        ' This uses the key Picture_Button9. It is only called when the count is exactly 9, the
        ' largest case ReadLanguageButtons handles.
        Dim A As String = Xml.Read("Language", "Picture_Button9", Language_File)
        If Xml.XML_Error = 0 Then PictureBox_Lang9.Image = New Bitmap(IO.File.OpenRead(ExePath & LngPath & A))
        PictureBox_Lang9.Visible = True
    End Sub

#End Region

End Class
