' Builds an "about"-style version window that reads version strings from a series of fixed
' registry keys under HKEY_LOCAL_MACHINE and shows each beside its label. Two optional user files,
' supplied to the constructor, add extra tabs: an XML file names up to seven more registry keys to
' report, and a text file gives a free-text tab. All work happens in the Load handler, which first
' drops the tab of any missing file and then fills the remaining tabs. Because the tab indexes
' shift when a tab is removed, the flags set at the start of Load decide which index each later
' step writes to.
Option Explicit On

Imports System.IO
Imports Microsoft.Win32

Public Class Form_Version
    Dim UserTxtFile As String
    Dim UserXmlFile As String
    ''' <summary>
    ''' Set only in Load, before the tabs are filled; they record which optional tabs survived
    ''' removal and so which index each one now occupies.
    ''' </summary>
    Dim UserTxtEnable As Boolean = False
    Dim UserXmlEnable As Boolean = False
    ''' <summary>
    ''' Reused for every key opened in Load; each opened key is closed before the field is
    ''' reassigned.
    ''' </summary>
    Dim RegistryPath As RegistryKey


    ''' <summary>
    ''' Only the file paths are stored here; neither file is touched until the form loads.
    ''' </summary>
    Public Sub New(ByVal UserVersionXMLFile As String, ByVal UserVersionTextFile As String)
        MyBase.New()

        UserTxtFile = UserVersionTextFile
        UserXmlFile = UserVersionXMLFile


        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Button_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Close.Click
        ' Hiding keeps this form instance and its filled labels, so showing it again does not
        ' rerun the file and registry reads.
        Me.Hide()
    End Sub

    Private Sub Form_Version_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If File.Exists(UserTxtFile) = True Then
            UserTxtEnable = True
        Else
            ' Index 2 is removed before index 1 is checked, so index 1 still refers to the XML tab
            ' when it is removed. If both files are missing, only the first tab is left.
            TabControl.TabPages.RemoveAt(2)
        End If

        If File.Exists(UserXmlFile) = True Then
            UserXmlEnable = True
        Else
            TabControl.TabPages.RemoveAt(1)
        End If


        ' Opened read-only; OpenSubKey returns Nothing when the key is absent, which is handled
        ' the same way as a missing Version value.
        RegistryPath = Registry.LocalMachine.OpenSubKey("SOFTWARE\Lanverex-Calvirel\WebPanelImage", False)

        If RegistryPath Is Nothing Then
            Label_ImageV.Text = "No valid image version found."
        Else
            If RegistryPath.GetValue("Version") Is Nothing Then
                Label_ImageV.Text = "No valid image version found."
            Else
                ' The value is appended to the label's existing text, not substituted for it, so
                ' the StartsWith test below sees that prefix followed by the stored version.
                Label_ImageV.Text = Label_ImageV.Text & RegistryPath.GetValue("Version")

                ' A combined text beginning with "V $" turns this row's panel orange; any other
                ' value leaves its colour unchanged.
                If Label_ImageV.Text.StartsWith("V $") = True Then
                    Panel_Image.BackColor = Color.Orange
                End If
            End If
            RegistryPath.Close()
        End If

        ' The same open, check, append and close pattern repeats for each fixed product key below,
        ' each with its own label and panel.
        RegistryPath = Registry.LocalMachine.OpenSubKey("SOFTWARE\Lanverex-Calvirel\Lanverex.Net", False)

        If RegistryPath Is Nothing Then
            Label_LanverexNetV.Text = "Not installed."
        Else
            If RegistryPath.GetValue("Version") Is Nothing Then
                Label_LanverexNetV.Text = "Not installed."
            Else
                Label_LanverexNetV.Text = Label_LanverexNetV.Text & RegistryPath.GetValue("Version")

                If Label_LanverexNetV.Text.StartsWith("V $") = True Then
                    Panel_LanverexNet.BackColor = Color.Orange
                End If
            End If
            RegistryPath.Close()
        End If

        RegistryPath = Registry.LocalMachine.OpenSubKey("SOFTWARE\Lanverex-Calvirel\Micro-Browser", False)

        If RegistryPath Is Nothing Then
            Label_MicroBrowserV.Text = "Not installed."
        Else
            If RegistryPath.GetValue("Version") Is Nothing Then
                Label_MicroBrowserV.Text = "Not installed."
            Else
                Label_MicroBrowserV.Text = Label_MicroBrowserV.Text & RegistryPath.GetValue("Version")

                If Label_MicroBrowserV.Text.StartsWith("V $") = True Then
                    Panel_MicroBrowser.BackColor = Color.Orange
                End If
            End If
            RegistryPath.Close()
        End If

        RegistryPath = Registry.LocalMachine.OpenSubKey("SOFTWARE\Lanverex-Calvirel\JavaVirtualMachine", False)

        If RegistryPath Is Nothing Then
            Label_JVMV.Text = "Not installed."
        Else
            If RegistryPath.GetValue("Version") Is Nothing Then
                Label_JVMV.Text = "Not installed."
            Else
                Label_JVMV.Text = Label_JVMV.Text & RegistryPath.GetValue("Version")

                If Label_JVMV.Text.StartsWith("V $") = True Then
                    Panel_JVM.BackColor = Color.Orange
                End If
            End If
            RegistryPath.Close()
        End If

        RegistryPath = Registry.LocalMachine.OpenSubKey("SOFTWARE\Lanverex-Calvirel\.NetCompactFramework", False)

        If RegistryPath Is Nothing Then
            Label_CFV.Text = "Not installed."
        Else
            If RegistryPath.GetValue("Version") Is Nothing Then
                Label_CFV.Text = "Not installed."
            Else
                Label_CFV.Text = Label_CFV.Text & RegistryPath.GetValue("Version")

                If Label_CFV.Text.StartsWith("V $") = True Then
                    Panel_CF.BackColor = Color.Orange
                End If
            End If
            RegistryPath.Close()
        End If

        RegistryPath = Registry.LocalMachine.OpenSubKey("SOFTWARE\Lanverex-Calvirel\S-Energy-Logger\Runtime", False)

        If RegistryPath Is Nothing Then
            Label_LoggerRuntimeV.Text = "Not installed."
        Else
            If RegistryPath.GetValue("Version") Is Nothing Then
                Label_LoggerRuntimeV.Text = "Not installed."
            Else
                Label_LoggerRuntimeV.Text = Label_LoggerRuntimeV.Text & RegistryPath.GetValue("Version")

                If Label_LoggerRuntimeV.Text.StartsWith("V $") = True Then
                    Panel_Logger.BackColor = Color.Orange
                End If
            End If
            RegistryPath.Close()
        End If

        RegistryPath = Registry.LocalMachine.OpenSubKey("SOFTWARE\Lanverex-Calvirel\S-Energy-Logger\GUI", False)

        If RegistryPath Is Nothing Then
            Label_LoggerGUIV.Text = "Not installed."
        Else
            If RegistryPath.GetValue("Version") Is Nothing Then
                Label_LoggerGUIV.Text = "Not installed."
            Else
                Label_LoggerGUIV.Text = Label_LoggerGUIV.Text & RegistryPath.GetValue("Version")

                If Label_LoggerGUIV.Text.StartsWith("V $") = True Then
                    Panel_LoggerGUI.BackColor = Color.Orange
                End If
            End If
            RegistryPath.Close()
        End If

        ' The three arrays are parallel: slot i holds the name label, value label and panel for
        ' XML section "RegistryItem" & i, so all three must keep seven entries in the same order.
        Dim Xml_Label() As Label = {Label_XML1, Label_XML2, Label_XML3, Label_XML4, Label_XML5, Label_XML6, Label_XML7}
        Dim Xml_VLabel() As Label = {Label_VXML1, Label_VXML2, Label_VXML3, Label_VXML4, Label_VXML5, Label_VXML6, Label_VXML7}
        Dim Xml_Panel() As Panel = {Panel_XML1, Panel_XML2, Panel_XML3, Panel_XML4, Panel_XML5, Panel_XML6, Panel_XML7}


        If UserTxtEnable = True Then
            Dim sr As StreamReader
            ' Text file layout: the first line becomes the tab title, the second becomes the
            ' label, and the rest of the file fills the text box.
            sr = File.OpenText(UserTxtFile)

            ' With the XML tab present, the text tab is at index 2; without it, the text tab has
            ' moved to index 1.
            If UserXmlEnable = True Then
                TabControl.TabPages.Item(2).Text = ""
            Else
                TabControl.TabPages.Item(1).Text = ""
            End If

            Label_User.Text = ""
            TextBox_User.Text = ""

            ' Any read error is swallowed, and the fields cleared above keep whatever was set
            ' before the failure. At end of file, ReadLine yields Nothing for the remaining lines.
            Try
                If UserXmlEnable = True Then
                    TabControl.TabPages.Item(2).Text = sr.ReadLine
                Else
                    TabControl.TabPages.Item(1).Text = sr.ReadLine
                End If

                Label_User.Text = sr.ReadLine
                TextBox_User.Text = sr.ReadToEnd
            Catch ex As Exception

            End Try

            sr.Close()
        End If

        If UserXmlEnable = True Then
            Dim X As XMLIniFile
            Dim regtext As String

            X = New XMLIniFile
            ' The tab title is applied only when XML_Error reports 0 after the read; otherwise the
            ' designer title is kept.
            regtext = X.Read("General", "TabTitle", UserXmlFile)

            If X.XML_Error = 0 Then
                TabControl.TabPages.Item(1).Text = regtext
            End If

            ' Reads sections RegistryItem0 through RegistryItem6. A section whose Name read fails
            ' keeps the designer label text but can still show a version if its RegistryKey entry
            ' reads successfully.
            For i As Integer = 0 To Xml_Label.Length - 1
                regtext = X.Read("RegistryItem" & i.ToString, "Name", UserXmlFile)
                If X.XML_Error = 0 Then Xml_Label(i).Text = regtext

                regtext = X.Read("RegistryItem" & i.ToString, "RegistryKey", UserXmlFile)

                If X.XML_Error = 0 Then
                    ' The key path from the XML is taken relative to HKEY_LOCAL_MACHINE and opened
                    ' read-only.
                    RegistryPath = Registry.LocalMachine.OpenSubKey(regtext, False)


                    If RegistryPath Is Nothing Then
                        Xml_VLabel(i).Text = "Not installed."
                    Else
                        If RegistryPath.GetValue("Version") Is Nothing Then
                            Xml_VLabel(i).Text = "Not installed."
                        Else
                            ' Unlike the fixed rows, the version replaces the label text outright
                            ' and no orange highlight is applied.
                            Xml_VLabel(i).Text = CStr(RegistryPath.GetValue("Version"))
                        End If
                        RegistryPath.Close()
                    End If

                    ' A panel is made visible only when the section's RegistryKey entry was read
                    ' without error, whether or not the key itself exists.
                    Xml_Panel(i).Visible = True

                End If

            Next

            X = Nothing
        End If

        ' Whichever optional tabs were removed, index 0 remains, so the window always opens on the
        ' first tab.
        TabControl.SelectedIndex = 0

    End Sub

End Class
