''' <summary>
''' The main form's own rules: tab set, backlight, network, web visualisation, viewers, web
''' connection and S-Energy.
''' </summary>
Public Class FormTests
    Shared Function Check(ByVal F As Form_Main, ByVal Name As String) As CheckBox
        Return Ctl(Of CheckBox)(F, Name)
    End Function

    ''' <summary>
    ''' Ticks a box as the program itself does, through Checked.
    ''' </summary>
    Shared Sub Tick(ByVal F As Form_Main, ByVal Name As String, ByVal Value As Boolean)
        Check(F, Name).Checked = Value
    End Sub

    <Fact>
    Public Sub TabSetFollowsTheWebVisualisationChoice()
        Dim F As Form_Main = LoadMain()
        ' With the default settings the tabs include the micro-browser page, and whichever viewer
        ' page is shown sits at index 5.
        Assert.Equal("Tab_General,Tab_Display,Tab_Keyboard,Tab_Network,Tab_WebVisu,Tab_MicroBrowser,Tab_WebConnect,Tab_SEnergy,Tab_VNC", TabNames(F))
        ' Choosing another viewer swaps the page at index 5 rather than adding one.
        Ctl(Of RadioButton)(F, "RadioButton_WebVisuAppletViewer").Checked = True
        Assert.Equal("Tab_AppletViewer", Ctl(Of TabControl)(F, "TabCtrlMain").TabPages(5).Name)
        Ctl(Of RadioButton)(F, "RadioButton_WebVisuIE").Checked = True
        Assert.Equal("Tab_IE", Ctl(Of TabControl)(F, "TabCtrlMain").TabPages(5).Name)
        ' Without autostart no viewer page is shown and the start page cannot be edited; ticking
        ' it again brings back the page of the chosen viewer, here IE.
        Tick(F, "CheckBox_WebVisuAutoStart", False)
        Assert.Equal("Tab_General,Tab_Display,Tab_Keyboard,Tab_Network,Tab_WebVisu,Tab_WebConnect,Tab_SEnergy,Tab_VNC", TabNames(F))
        Assert.False(Ctl(Of TextBox)(F, "TextBox_WebVisuStartPage").Enabled)
        Tick(F, "CheckBox_WebVisuAutoStart", True)
        Assert.Equal("Tab_IE", Ctl(Of TabControl)(F, "TabCtrlMain").TabPages(5).Name)
        Assert.True(Ctl(Of TextBox)(F, "TextBox_WebVisuStartPage").Enabled)

        SettingsTests.WithSettingsFile(Sub()
                                           ' The written settings are loaded into a new form,
                                           ' whose tab set must match what F showed; the second
                                           ' write, with autostart off, must leave the IE page
                                           ' out.
                                           Run(F, "WriteProgSettings", InitFile())
                                           Assert.Equal("Tab_General,Tab_Display,Tab_Keyboard,Tab_Network,Tab_WebVisu,Tab_IE,Tab_WebConnect,Tab_SEnergy,Tab_VNC", TabNames(LoadMain()))
                                           Tick(F, "CheckBox_WebVisuAutoStart", False)
                                           Run(F, "WriteProgSettings", InitFile())
                                           Assert.DoesNotContain("Tab_IE", TabNames(LoadMain()))
                                       End Sub)
    End Sub

    <Fact>
    Public Sub BacklightTimeFollowsTheAutomaticBox()
        Dim F As Form_Main = LoadMain()
        ' The switch-off time is editable only while automatic backlight is ticked.
        Tick(F, "CheckBox_AutoBackLight", False)
        Assert.False(Ctl(Of NumericUpDown)(F, "NumericUpDown_BackLightTimeOff").Enabled)
        Tick(F, "CheckBox_AutoBackLight", True)
        Assert.True(Ctl(Of NumericUpDown)(F, "NumericUpDown_BackLightTimeOff").Enabled)
    End Sub

    <Fact>
    Public Sub DhcpLocksAndZeroesTheAddressAndEveryOctetIsChecked()
        Dim F As Form_Main = LoadMain()
        ' DHCP disables the fixed address boxes and sets them to "0", shown here on the fourth
        ' octet of the second DNS server.
        Ctl(Of RadioButton)(F, "RadioButton_LAN1_DHCP").Checked = True
        Assert.False(Ctl(Of TextBox)(F, "TextBox_LAN1_IP1").Enabled)
        Assert.Equal("0", Ctl(Of TextBox)(F, "TextBox_LAN1_DNS2_4").Text)
        Ctl(Of RadioButton)(F, "RadioButton_LAN2_FixIP").Checked = True
        Assert.True(Ctl(Of TextBox)(F, "TextBox_LAN2_Gw3").Enabled)

        Dim Box As TextBox = Ctl(Of TextBox)(F, "TextBox_LAN2_Gw3")
        ' An empty octet is refused and its background turns red.
        Assert.True(Validate(Box, ""))
        Assert.Equal(Color.Red, Box.BackColor)
        For Each Bad As String In {"1.5", "1,5", "ab", "256"}
            ' The foreground is reset before each value so that each refused value must turn it
            ' red by itself.
            Box.ForeColor = Color.Black
            Assert.True(Validate(Box, Bad), Bad)
            Assert.Equal(Color.Red, Box.ForeColor)
        Next
        ' "007" passes as "7", and both colours return to black on white.
        Assert.False(Validate(Box, "007"))
        Assert.Equal("7", Box.Text)
        Assert.Equal(Color.Black, Box.ForeColor)
        Assert.Equal(Color.White, Box.BackColor)
        ' Mask octets are range checked as well; 300 is above 255.
        Assert.True(Validate(Ctl(Of TextBox)(F, "TextBox_LAN1_Msk2"), "300"))
    End Sub

    <Fact>
    Public Sub WebVisualisationStartPageAndDelay()
        Dim F As Form_Main = LoadMain()
        Dim Page As TextBox = Ctl(Of TextBox)(F, "TextBox_WebVisuStartPage")
        Validate(Page, "plc/visu.htm")
        Assert.Equal("http://plc/visu.htm", Page.Text)
        Validate(Page, "HTTP://plc/")
        Assert.Equal("HTTP://plc/", Page.Text)
        Tick(F, "CheckBox_WebVisuDelay", True)
        Assert.True(Ctl(Of NumericUpDown)(F, "NumericUpDown_WebVisuDelay").Enabled)
        Tick(F, "CheckBox_WebVisuDelay", False)
        Assert.False(Ctl(Of NumericUpDown)(F, "NumericUpDown_WebVisuDelay").Enabled)
    End Sub

    <Fact>
    Public Sub ViewerTaskbarAutoHideNeedsOnTopAndAntiAliasingItsValue()
        Dim F As Form_Main = LoadMain()
        ' The same rule holds for the three viewers, whose box names differ only in the prefix.
        For Each Viewer As String In {"MB", "AV", "IE"}
            Tick(F, "CheckBox_" & Viewer & "_TaskBarOnTop", False)
            Assert.False(Check(F, "CheckBox_" & Viewer & "_TaskBarAutoHide").Enabled, Viewer)
            Tick(F, "CheckBox_" & Viewer & "_TaskBarOnTop", True)
            Assert.True(Check(F, "CheckBox_" & Viewer & "_TaskBarAutoHide").Enabled, Viewer)
        Next
        Tick(F, "CheckBox_AV_AntiAliasing", True)
        Assert.True(Ctl(Of NumericUpDown)(F, "NumericUpDown_AV_AntiAliasing").Enabled)
        Tick(F, "CheckBox_AV_AntiAliasing", False)
        Assert.False(Ctl(Of NumericUpDown)(F, "NumericUpDown_AV_AntiAliasing").Enabled)
    End Sub

    <Fact>
    Public Sub WebConnectAutoStartTurnsTheDelayOn()
        Dim F As Form_Main = LoadMain()
        ' Both boxes are cleared first, so a ticked delay afterwards can only come from ticking
        ' the web connection.
        Tick(F, "CheckBox_WebConnectAutoStart", False)
        Tick(F, "CheckBox_WebVisuDelay", False)
        Tick(F, "CheckBox_WebConnectAutoStart", True)
        Assert.True(Check(F, "CheckBox_WebVisuDelay").Checked)
    End Sub

    <Fact>
    Public Sub SEnergyAutoStartEnablesItsPanelsAndTheLocalPage()
        Dim F As Form_Main = LoadMain()
        Tick(F, "CheckBox_SEnergyAutoStart", True)
        Assert.True(Ctl(Of Panel)(F, "Panel_SEnergyRuntime").Enabled)
        ' These three are cleared so that what ticking S-Energy web visualisation turns on can be
        ' seen.
        Tick(F, "CheckBox_WebConnectAutoStart", False)
        Tick(F, "CheckBox_WebVisuDelay", False)
        Tick(F, "CheckBox_WebVisuAutoStart", False)
        ' It enables the local box and also ticks the web connection and, through it, the delay.
        Tick(F, "CheckBox_SEnergyWebVisuAutoStart", True)
        Assert.True(Check(F, "CheckBox_SEnergyWebVisuLocal").Enabled)
        Assert.True(Check(F, "CheckBox_WebConnectAutoStart").Checked)
        Assert.True(Check(F, "CheckBox_WebVisuDelay").Checked)
        Assert.True(Ctl(Of NumericUpDown)(F, "NumericUpDown_WebVisuDelay").Enabled)
        ' Ticking local turns on web visualisation with the micro browser and the S-Energy
        ' logger's local page.
        Tick(F, "CheckBox_SEnergyWebVisuLocal", True)
        Assert.True(Check(F, "CheckBox_WebVisuAutoStart").Checked)
        Assert.True(Ctl(Of TextBox)(F, "TextBox_WebVisuStartPage").Enabled)
        Assert.Equal("Tab_MicroBrowser", Ctl(Of TabControl)(F, "TabCtrlMain").TabPages(5).Name)
        Assert.Equal("http://localhost/SEnergyLogger/EnergyLogger.html", Ctl(Of TextBox)(F, "TextBox_WebVisuStartPage").Text)

        ' Switching S-Energy off disables its web panel and clears both of its boxes.
        Tick(F, "CheckBox_SEnergyAutoStart", False)
        Assert.False(Ctl(Of Panel)(F, "Panel_SEnergyWebVisu").Enabled)
        Assert.False(Check(F, "CheckBox_SEnergyWebVisuAutoStart").Checked)
        Assert.False(Check(F, "CheckBox_SEnergyWebVisuLocal").Checked)
    End Sub
End Class
