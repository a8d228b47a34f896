Imports WebPanelConfig.XMLtools

''' <summary>
''' The settings file: WriteProgSettings and ReadProgSettingsXML through XMLIniFile.
''' </summary>
Public Class SettingsTests
    ' Owner ("" main form, "Load", "Warn"), control and the value to set, in an order whose
    ' change handlers leave the others as they are.
    Shared ReadOnly Values(,) As Object = {
        {"", "CheckBox_ConfigAutoStart", False}, {"", "CheckBox_WebVisuAutoStart", True},
        {"", "RadioButton_WebVisuAppletViewer", True}, {"", "TextBox_WebVisuStartPage", "http://plc/"},
        {"", "CheckBox_WebVisuDelay", True}, {"", "NumericUpDown_WebVisuDelay", 5D},
        {"", "RadioButton_MB_Kiosk3", True}, {"", "CheckBox_MB_PromptURL", True}, {"", "CheckBox_MB_UseSIP", True},
        {"", "NumericUpDown_MB_ImageCache", 500D}, {"", "RadioButton_AV_Kiosk0", True},
        {"", "CheckBox_AV_AntiAliasing", True}, {"", "NumericUpDown_AV_AntiAliasing", 4D}, {"", "CheckBox_AV_UseSIP", True},
        {"", "RadioButton_IE_Kiosk0", True}, {"", "CheckBox_SEnergyAutoStart", True},
        {"", "TextBox_SEnergyConfigFile", "\StorageCard\p.prj"}, {"", "RadioButton_SEnergyStat4", True},
        {"", "CheckBox_SEnergyWebVisuAutoStart", True}, {"", "CheckBox_VNCAutoStart", False},
        {"", "NumericUpDown_VNCPortClient", 5901D}, {"", "NumericUpDown_VNCPortWeb", 5801D},
        {"", "TextBox_VNCPWRead", "r"}, {"", "TextBox_VNCPWFull", "f"},
        {"Load", "CheckBox_LoadMessageActive", True}, {"Load", "TextBox_FG_R", "10"}, {"Load", "TextBox_FG_G", "20"},
        {"Load", "TextBox_FG_B", "30"}, {"Load", "TextBox_BG_R", "40"}, {"Load", "TextBox_BG_G", "50"},
        {"Load", "TextBox_BG_B", "60"}, {"Load", "RadioButton_DisplayMode2", True},
        {"Load", "TextBox_TextOrFile", "\StorageCard\a.gif"}, {"Load", "TextBox_SpecX", "1"}, {"Load", "TextBox_SpecY", "2"},
        {"Load", "TextBox_SpecHeight", "3"}, {"Load", "TextBox_SpecWidth", "4"},
        {"Warn", "CheckBox_WarningActive", True}, {"Warn", "TextBox_FG_R", "11"}, {"Warn", "TextBox_FG_G", "21"},
        {"Warn", "TextBox_FG_B", "31"}, {"Warn", "TextBox_BG_R", "41"}, {"Warn", "TextBox_BG_G", "51"},
        {"Warn", "TextBox_BG_B", "61"}, {"Warn", "RadioButton_WarningMode1", True},
        {"Warn", "NumericUpDown_WarningTime", 30D}, {"Warn", "TextBox_WarningText", "Achtung"},
        {"Warn", "TextBox_SpecX", "5"}, {"Warn", "TextBox_SpecY", "6"}, {"Warn", "TextBox_SpecHeight", "7"},
        {"Warn", "TextBox_SpecWidth", "8"}}

    ''' <summary>
    ''' Maps "" to the main form and any other owner to the form's Frm_LoadMessage field for "Load"
    ''' or its Frm_Warning field otherwise.
    ''' </summary>
    Shared Function Owner(ByVal F As Form_Main, ByVal Name As String) As Object
        If Name = "" Then Return F
        Return GetMember(F, "Frm_" & If(Name = "Load", "LoadMessage", "Warning"))
    End Function

    ''' <summary>
    ''' Returns the control's value in the same type as the Values column (Boolean, Decimal or
    ''' String), so the Equals checks compare like with like; a boxed Decimal 5D never equals a
    ''' boxed Integer 5.
    ''' </summary>
    Shared Function Setting(ByVal F As Form_Main, ByVal i As Integer) As Object
        Dim C As Control = Ctl(Of Control)(Owner(F, CStr(Values(i, 0))), CStr(Values(i, 1)))
        ' CheckBox and RadioButton both derive from ButtonBase and not from each other, so each
        ' needs its own test.
        If TypeOf C Is CheckBox Then Return CType(C, CheckBox).Checked
        If TypeOf C Is RadioButton Then Return CType(C, RadioButton).Checked
        If TypeOf C Is NumericUpDown Then Return CType(C, NumericUpDown).Value
        Return C.Text
    End Function

    ''' <summary>
    ''' Sets every row in array order, which the order of Values relies on so change handlers do not
    ''' overwrite earlier rows.
    ''' </summary>
    Shared Sub Change(ByVal F As Form_Main)
        For i As Integer = 0 To Values.GetLength(0) - 1
            Dim C As Control = Ctl(Of Control)(Owner(F, CStr(Values(i, 0))), CStr(Values(i, 1)))
            If TypeOf C Is CheckBox Then
                CType(C, CheckBox).Checked = CBool(Values(i, 2))
            ElseIf TypeOf C Is RadioButton Then
                CType(C, RadioButton).Checked = CBool(Values(i, 2))
            ElseIf TypeOf C Is NumericUpDown Then
                ' NumericUpDown.Value is Decimal, and a value outside its Minimum to Maximum range
                ' throws, so the table must stay within the designer limits.
                CType(C, NumericUpDown).Value = CDec(Values(i, 2))
            Else
                C.Text = CStr(Values(i, 2))
            End If
        Next
        ' The language is set last, outside the table, and checked separately after the reload.
        SetMember(F, "SelectedLanguage", 2)
    End Sub

    ''' <summary>
    ''' Runs Act with the settings file free to change, then puts the shipped one back.
    ''' </summary>
    Public Shared Sub WithSettingsFile(ByVal Act As Action)
        ' The shipped bytes are read before Act runs, so even when Act deletes or rewrites the
        ' file the Finally puts it back byte for byte.
        Dim Shipped As Byte() = File.ReadAllBytes(InitFile())
        Try
            Act()
        Finally
            File.WriteAllBytes(InitFile(), Shipped)
        End Try
    End Sub

    <Fact>
    Public Sub WrittenSettingsComeBackIntoEveryControl()
        WithSettingsFile(Sub()
                             Dim A As Form_Main = LoadMain()
                             Change(A)
                             ' The file written here is the one the next LoadMain reads, which
                             ' makes B's values come from disk.
                             Run(A, "WriteProgSettings", InitFile())
                             Dim B As Form_Main = LoadMain()
                             For i As Integer = 0 To Values.GetLength(0) - 1
                                 ' The message names owner and control so a failing row can be
                                 ' found among all the rows.
                                 Assert.True(Values(i, 2).Equals(Setting(B, i)), CStr(Values(i, 0)) & " " & CStr(Values(i, 1)))
                             Next
                             Assert.Equal(2, CInt(GetMember(B, "SelectedLanguage")))
                             For Each Dialog As String In {"Load", "Warn"}
                                 ' Beyond the values, the reload must also enable the colour
                                 ' panels that depend on them.
                                 Assert.True(Ctl(Of Panel)(Owner(B, Dialog), "Panel_FG").Enabled, Dialog)
                                 Assert.True(Ctl(Of Panel)(Owner(B, Dialog), "Panel_BG").Enabled, Dialog)
                             Next
                             For Each Name As String In {"NumericUpDown_AV_AntiAliasing", "Panel_SEnergyRuntime", "Panel_SEnergyWebVisu",
                                                         "TextBox_WebVisuStartPage", "RadioButton_WebVisuIE", "RadioButton_WebVisuMicroBrowser"}
                                 Assert.True(Ctl(Of Control)(B, Name).Enabled, Name)
                             Next
                             Assert.Equal("Apply", Ctl(Of Button)(B, "Button_Apply").Text)
                         End Sub)
    End Sub

    <Fact>
    Public Sub MissingFileOrKeyLeavesTheDesignerValue()
        WithSettingsFile(Sub()
                             ' With the file gone the load has nothing to read, so Designer should
                             ' keep every designer value.
                             File.Delete(InitFile())
                             Dim Designer As Form_Main = LoadMain()
                             Assert.Equal(0, CInt(GetMember(Designer, "SelectedLanguage")))
                             ' Fresh is never loaded; its two dialogs are set by hand so Owner
                             ' finds them, and comparing each row with Designer shows a load
                             ' without a file changes no control.
                             Dim Fresh As New Form_Main()
                             SetMember(Fresh, "Frm_LoadMessage", New Form_LoadMessage())
                             SetMember(Fresh, "Frm_Warning", New Form_Warning())
                             For i As Integer = 0 To Values.GetLength(0) - 1
                                 Assert.True(Setting(Fresh, i).Equals(Setting(Designer, i)), CStr(Values(i, 1)))
                             Next

                             Dim A As Form_Main = LoadMain()
                             Change(A)
                             Run(A, "WriteProgSettings", InitFile())
                             Dim Doc As New Xml.XmlDocument
                             Doc.Load(InitFile())
                             Dim Port As Xml.XmlNode = Doc.SelectSingleNode("/WebPanelConfigurator_Init/TabVNC/VNCPortClient")
                             ' Removing just the client-port node tests one missing key in an
                             ' otherwise full file.
                             Port.ParentNode.RemoveChild(Port)
                             Doc.Save(InitFile())
                             Dim B As Form_Main = LoadMain()
                             ' The missing key leaves the designer's 5900 while its neighbour
                             ' still reads the written 5801, so one absent key does not stop the
                             ' rest being read.
                             Assert.Equal(5900D, Ctl(Of NumericUpDown)(B, "NumericUpDown_VNCPortClient").Value)
                             Assert.Equal(5801D, Ctl(Of NumericUpDown)(B, "NumericUpDown_VNCPortWeb").Value)
                         End Sub)
    End Sub

    <Fact>
    Public Sub XMLIniFileReportsErrorsWithoutThrowing()
        Dim Xml As New XMLIniFile
        Dim Bad As String = Path.GetTempFileName()
        File.WriteAllText(Bad, "not xml")
        ' The file holds text that is not XML, so the read must set XML_Error instead of throwing.
        Xml.Read("MainSettings", "Language", Bad)
        Assert.NotEqual(0, Xml.XML_Error)
        ' A good read resets XML_Error to 0, so an error from an earlier call does not stick.
        Assert.Equal("1", Xml.Read("MainSettings", "Language", InitFile()))
        Assert.Equal(0, Xml.XML_Error)
        ' A missing key and a missing section each give a non-zero error.
        Xml.Read("MainSettings", "Missing", InitFile())
        Assert.NotEqual(0, Xml.XML_Error)
        Xml.Read("Missing", "Language", InitFile())
        Assert.NotEqual(0, Xml.XML_Error)
        Xml.Read("MainSettings", "Language", Bad & ".missing")
        Assert.NotEqual(0, Xml.XML_Error)
        Xml.XML_Main = "Root"
        ' The ".missing" path is not a directory, so opening a file inside it for writing must
        ' return a non-zero code.
        Assert.NotEqual(0, Xml.OpenWrite(Path.Combine(Bad & ".missing", "x.xml")))
        File.Delete(Bad)
    End Sub
End Class
