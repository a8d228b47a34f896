''' <summary>
''' The panel's registry (read at load, written by ConfigRegistry), the Version dialog and the
''' panel's tools, on the stand-in of stubs/panel.sh.
''' </summary>
Public Class PanelTests
    Shared Function Address(ByVal F As Form_Main, ByVal Prefix As String) As String
        Dim Parts(3) As String
        For i As Integer = 1 To 4
            ' The name suffixes run 1 to 4 while the array index runs 0 to 3.
            Parts(i - 1) = Ctl(Of TextBox)(F, Prefix & i.ToString).Text
        Next
        Return String.Join(".", Parts)
    End Function

    <Fact>
    Public Sub LoadFillsKeyboardBacklightAndLanFromTheRegistry()
        ' The expected values are those held in the registry before this test, so they only hold
        ' while the other tests restore what they change.
        Dim F As Form_Main = LoadMain()
        Assert.True(Ctl(Of RadioButton)(F, "RadioButton_KeyboardLarge").Checked)
        Assert.True(Ctl(Of CheckBox)(F, "CheckBox_AutoBackLight").Checked)
        Assert.Equal(10D, Ctl(Of NumericUpDown)(F, "NumericUpDown_BackLightTimeOff").Value)
        Assert.True(Ctl(Of RadioButton)(F, "RadioButton_LAN1_FixIP").Checked)
        Assert.Equal("192.168.0.20", Address(F, "TextBox_LAN1_IP"))
        Assert.Equal("255.255.255.0", Address(F, "TextBox_LAN1_Msk"))
        Assert.Equal("192.168.0.1", Address(F, "TextBox_LAN1_Gw"))
        Assert.Equal("192.168.0.2", Address(F, "TextBox_LAN1_DNS1_"))
        Assert.Equal("192.168.0.3", Address(F, "TextBox_LAN1_DNS2_"))
        Assert.True(Ctl(Of RadioButton)(F, "RadioButton_LAN2_DHCP").Checked)
        ' Choosing DHCP for LAN2 is expected to disable its static address boxes, and IP1 is
        ' checked as the sample.
        Assert.False(Ctl(Of TextBox)(F, "TextBox_LAN2_IP1").Enabled)
        ' No taskbar keys in the stand-in: the boxes default to checked.
        Assert.True(Ctl(Of CheckBox)(F, "CheckBox_AV_TaskBarOnTop").Checked)

        ' A panel with one adapter: no LAN2 key, and the load goes on.
        Microsoft.Win32.Registry.LocalMachine.DeleteSubKeyTree("Comm\PCI\RTL81392")
        ' Try/Finally recreates the key with EnableDHCP = 1 even if the assertion fails, so later
        ' loads see LAN2 as DHCP again.
        Try
            ' A second LoadMain repeats the load without the key; the DHCP button still being
            ' checked shows a missing adapter key falls back to DHCP instead of failing the load.
            Assert.True(Ctl(Of RadioButton)(LoadMain(), "RadioButton_LAN2_DHCP").Checked)
        Finally
            ' Only Parms\TCPIP with EnableDHCP is recreated, which is the value the load reads
            ' back for LAN2.
            Microsoft.Win32.Registry.LocalMachine.CreateSubKey("Comm\PCI\RTL81392\Parms\TCPIP").SetValue("EnableDHCP", 1)
        End Try
    End Sub

    <Fact>
    Public Sub ConfigRegistryWritesWhatTheLoadReadsBack()
        ' Before keeps the registry as it was at the start, and the Finally at the end writes it
        ' back through ConfigRegistry, so the values this test writes do not leak into other
        ' tests.
        Dim Before As Form_Main = LoadMain()
        Try
            Dim A As Form_Main = LoadMain()
            Ctl(Of RadioButton)(A, "RadioButton_KeyboardLarge").Checked = True
            Ctl(Of CheckBox)(A, "CheckBox_AutoBackLight").Checked = True
            Ctl(Of NumericUpDown)(A, "NumericUpDown_BackLightTimeOff").Value = 5
            ' The array holds pairs: even index is the box-name suffix, odd index is the dotted
            ' address for it.
            Dim Lan1 As String() = {"IP", "10.0.0.5", "Msk", "255.255.255.0", "Gw", "10.0.0.1", "DNS1_", "10.0.0.2", "DNS2_", "10.0.0.3"}
            For i As Integer = 0 To Lan1.Length - 1 Step 2
                Dim Octets As String() = Lan1(i + 1).Split("."c)
                For k As Integer = 0 To 3
                    Ctl(Of TextBox)(A, "TextBox_LAN1_" & Lan1(i) & (k + 1).ToString).Text = Octets(k)
                Next
            Next
            Ctl(Of RadioButton)(A, "RadioButton_LAN2_DHCP").Checked = True
            Ctl(Of RadioButton)(A, "RadioButton_WebVisuAppletViewer").Checked = True
            Ctl(Of CheckBox)(A, "CheckBox_AV_TaskBarOnTop").Checked = True
            Ctl(Of CheckBox)(A, "CheckBox_AV_TaskBarAutoHide").Checked = False
            Ctl(Of CheckBox)(A, "CheckBox_MB_TaskBarAutoHide").Checked = True
            ' ConfigRegistry is expected to return 0 when the write succeeds.
            Assert.Equal(0, CInt(Run(A, "ConfigRegistry")))

            ' B is a fresh load, so every value it shows comes from the registry that A wrote, not
            ' from A's controls.
            Dim B As Form_Main = LoadMain()
            Assert.True(Ctl(Of RadioButton)(B, "RadioButton_KeyboardLarge").Checked)
            Assert.True(Ctl(Of CheckBox)(B, "CheckBox_AutoBackLight").Checked)
            Assert.Equal(5D, Ctl(Of NumericUpDown)(B, "NumericUpDown_BackLightTimeOff").Value)
            Assert.True(Ctl(Of RadioButton)(B, "RadioButton_LAN1_FixIP").Checked)
            ' Address rebuilds the four boxes into one string, so each address must round-trip
            ' exactly.
            For i As Integer = 0 To Lan1.Length - 1 Step 2
                Assert.Equal(Lan1(i + 1), Address(B, "TextBox_LAN1_" & Lan1(i)))
            Next
            Assert.True(Ctl(Of RadioButton)(B, "RadioButton_LAN2_DHCP").Checked)
            Assert.True(Ctl(Of CheckBox)(B, "CheckBox_AV_TaskBarOnTop").Checked)
            ' AutoHide set to False comes back False, so the write stores false values and does
            ' not only add true ones.
            Assert.False(Ctl(Of CheckBox)(B, "CheckBox_AV_TaskBarAutoHide").Checked)

            ' The small keyboard and LAN2 fixed: the other branches.
            Ctl(Of RadioButton)(B, "RadioButton_KeyboardSmall").Checked = True
            Ctl(Of RadioButton)(B, "RadioButton_LAN2_FixIP").Checked = True
            Ctl(Of TextBox)(B, "TextBox_LAN2_IP1").Text = "172"
            Ctl(Of CheckBox)(B, "CheckBox_AutoBackLight").Checked = False
            Assert.Equal(0, CInt(Run(B, "ConfigRegistry")))
            Dim C As Form_Main = LoadMain()
            Assert.True(Ctl(Of RadioButton)(C, "RadioButton_KeyboardSmall").Checked)
            Assert.False(Ctl(Of CheckBox)(C, "CheckBox_AutoBackLight").Checked)
            Assert.True(Ctl(Of RadioButton)(C, "RadioButton_LAN2_FixIP").Checked)
            Assert.Equal("172.0.0.0", Address(C, "TextBox_LAN2_IP"))
        Finally
            ' Writes Before's controls back to the registry whatever happened above; its return
            ' value is not checked here.
            Run(Before, "ConfigRegistry")
        End Try
    End Sub

    <Fact>
    Public Sub VersionDialogShowsRegistryVersionsAndUserTabs()
        ' The two user files sit next to the executable and are what adds the extra tabs to the
        ' dialog.
        Dim Xml As String = ExePath() & "UserVersion.xml"
        Dim Txt As String = ExePath() & "UserVersion.txt"
        Try
            Dim Plain As Form_Version = Ctl(Of Form_Version)(LoadMain(), "Frm_Version")
            Plain.Show()
            ' With neither user file present the dialog has a single tab.
            Assert.Equal(1, Ctl(Of TabControl)(Plain, "TabControl").TabCount)
            Assert.Equal("V 1.0.4", Ctl(Of Label)(Plain, "Label_MicroBrowserV").Text)
            Assert.Equal("Not installed.", Ctl(Of Label)(Plain, "Label_LoggerGUIV").Text)
            Assert.Equal(Color.Orange, Ctl(Of Panel)(Plain, "Panel_JVM").BackColor)
            Plain.Close()

            ' One registry item points at an existing key and one at a missing one, so both the
            ' found and the "Not installed." paths run.
            File.WriteAllText(Xml, "<UserVersion><General><TabTitle>Plant</TabTitle></General>" &
                "<RegistryItem0><Name>Browser</Name><RegistryKey>SOFTWARE\Lanverex-Calvirel\Micro-Browser</RegistryKey></RegistryItem0>" &
                "<RegistryItem1><Name>Missing</Name><RegistryKey>SOFTWARE\Lanverex-Calvirel\None</RegistryKey></RegistryItem1></UserVersion>")
            ' The text file's first line becomes the tab title, the second the label and the rest
            ' the text box, as the assertions below check.
            File.WriteAllText(Txt, "Notes" & vbLf & "Line" & vbLf & "Body text")
            Dim User As Form_Version = Ctl(Of Form_Version)(LoadMain(), "Frm_Version")
            User.Show()
            Dim Tabs As TabControl = Ctl(Of TabControl)(User, "TabControl")
            ' Three tabs: the built-in one, the XML tab and the text tab.
            Assert.Equal(3, Tabs.TabCount)
            Assert.Equal("Plant", Tabs.TabPages(1).Text)
            Assert.Equal("Browser", Ctl(Of Label)(User, "Label_XML1").Text)
            ' The XML tab shows the bare version "1.0.4", while the built-in label above shows it
            ' as "V 1.0.4".
            Assert.Equal("1.0.4", Ctl(Of Label)(User, "Label_VXML1").Text)
            Assert.Equal("Not installed.", Ctl(Of Label)(User, "Label_VXML2").Text)
            ' Only two registry items are given, so the third row's panel stays hidden.
            Assert.False(Ctl(Of Panel)(User, "Panel_XML3").Visible)
            Assert.Equal("Notes", Tabs.TabPages(2).Text)
            Assert.Equal("Line", Ctl(Of Label)(User, "Label_User").Text)
            Assert.Equal("Body text", Ctl(Of TextBox)(User, "TextBox_User").Text)
            User.Close()
        Finally
            ' The files are deleted in Finally so other tests open the dialog with one tab.
            File.Delete(Xml)
            File.Delete(Txt)
        End Try
    End Sub
End Class
