<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Version
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Version))
        Me.Panel_Image = New System.Windows.Forms.Panel
        Me.Label_ImageV = New System.Windows.Forms.Label
        Me.Label_Image = New System.Windows.Forms.Label
        Me.Button_Close = New System.Windows.Forms.Button
        Me.Label_Description = New System.Windows.Forms.Label
        Me.Panel_LanverexNet = New System.Windows.Forms.Panel
        Me.Label_LanverexNetV = New System.Windows.Forms.Label
        Me.Label_LanverexNet = New System.Windows.Forms.Label
        Me.Panel_MicroBrowser = New System.Windows.Forms.Panel
        Me.Label_MicroBrowserV = New System.Windows.Forms.Label
        Me.Label_MicroBrowser = New System.Windows.Forms.Label
        Me.Panel_JVM = New System.Windows.Forms.Panel
        Me.Label_JVMV = New System.Windows.Forms.Label
        Me.Label_JVM = New System.Windows.Forms.Label
        Me.Panel_CF = New System.Windows.Forms.Panel
        Me.Label_CFV = New System.Windows.Forms.Label
        Me.Label_CF = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel_Titel = New System.Windows.Forms.Panel
        Me.Label_User = New System.Windows.Forms.Label
        Me.Panel_User = New System.Windows.Forms.Panel
        Me.TextBox_User = New System.Windows.Forms.TextBox
        Me.TabControl = New System.Windows.Forms.TabControl
        Me.TabPage_LanverexPCD = New System.Windows.Forms.TabPage
        Me.Panel_LoggerGUI = New System.Windows.Forms.Panel
        Me.Label_LoggerGUIV = New System.Windows.Forms.Label
        Me.Label_LoggerGUI = New System.Windows.Forms.Label
        Me.Panel_Logger = New System.Windows.Forms.Panel
        Me.Label_LoggerRuntimeV = New System.Windows.Forms.Label
        Me.Label_LoggerRuntime = New System.Windows.Forms.Label
        Me.UserXML = New System.Windows.Forms.TabPage
        Me.Panel_XML7 = New System.Windows.Forms.Panel
        Me.Label_VXML7 = New System.Windows.Forms.Label
        Me.Label_XML7 = New System.Windows.Forms.Label
        Me.Panel_XML6 = New System.Windows.Forms.Panel
        Me.Label_VXML6 = New System.Windows.Forms.Label
        Me.Label_XML6 = New System.Windows.Forms.Label
        Me.Panel_XML2 = New System.Windows.Forms.Panel
        Me.Label_VXML2 = New System.Windows.Forms.Label
        Me.Label_XML2 = New System.Windows.Forms.Label
        Me.Panel_XML5 = New System.Windows.Forms.Panel
        Me.Label_VXML5 = New System.Windows.Forms.Label
        Me.Label_XML5 = New System.Windows.Forms.Label
        Me.Panel_XML4 = New System.Windows.Forms.Panel
        Me.Label_VXML4 = New System.Windows.Forms.Label
        Me.Label_XML4 = New System.Windows.Forms.Label
        Me.Panel_XML3 = New System.Windows.Forms.Panel
        Me.Label_VXML3 = New System.Windows.Forms.Label
        Me.Label_XML3 = New System.Windows.Forms.Label
        Me.Panel_XML1 = New System.Windows.Forms.Panel
        Me.Label_VXML1 = New System.Windows.Forms.Label
        Me.Label_XML1 = New System.Windows.Forms.Label
        Me.UserTXT = New System.Windows.Forms.TabPage
        Me.Panel_Image.SuspendLayout()
        Me.Panel_LanverexNet.SuspendLayout()
        Me.Panel_MicroBrowser.SuspendLayout()
        Me.Panel_JVM.SuspendLayout()
        Me.Panel_CF.SuspendLayout()
        Me.Panel_Titel.SuspendLayout()
        Me.Panel_User.SuspendLayout()
        Me.TabControl.SuspendLayout()
        Me.TabPage_LanverexPCD.SuspendLayout()
        Me.Panel_LoggerGUI.SuspendLayout()
        Me.Panel_Logger.SuspendLayout()
        Me.UserXML.SuspendLayout()
        Me.Panel_XML7.SuspendLayout()
        Me.Panel_XML6.SuspendLayout()
        Me.Panel_XML2.SuspendLayout()
        Me.Panel_XML5.SuspendLayout()
        Me.Panel_XML4.SuspendLayout()
        Me.Panel_XML3.SuspendLayout()
        Me.Panel_XML1.SuspendLayout()
        Me.UserTXT.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_Image
        '
        Me.Panel_Image.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel_Image.Controls.Add(Me.Label_ImageV)
        Me.Panel_Image.Controls.Add(Me.Label_Image)
        Me.Panel_Image.Location = New System.Drawing.Point(3, 3)
        Me.Panel_Image.Name = "Panel_Image"
        Me.Panel_Image.Size = New System.Drawing.Size(374, 40)
        '
        'Label_ImageV
        '
        Me.Label_ImageV.Location = New System.Drawing.Point(3, 18)
        Me.Label_ImageV.Name = "Label_ImageV"
        Me.Label_ImageV.Size = New System.Drawing.Size(368, 20)
        Me.Label_ImageV.Text = "V "
        '
        'Label_Image
        '
        Me.Label_Image.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Image.Location = New System.Drawing.Point(3, 0)
        Me.Label_Image.Name = "Label_Image"
        Me.Label_Image.Size = New System.Drawing.Size(349, 20)
        Me.Label_Image.Text = "Web Panel Image"
        '
        'Button_Close
        '
        Me.Button_Close.Location = New System.Drawing.Point(150, 432)
        Me.Button_Close.Name = "Button_Close"
        Me.Button_Close.Size = New System.Drawing.Size(100, 20)
        Me.Button_Close.TabIndex = 1
        Me.Button_Close.Text = "Close"
        '
        'Label_Description
        '
        Me.Label_Description.BackColor = System.Drawing.Color.White
        Me.Label_Description.Location = New System.Drawing.Point(52, 12)
        Me.Label_Description.Name = "Label_Description"
        Me.Label_Description.Size = New System.Drawing.Size(336, 40)
        Me.Label_Description.Text = "Lanverex PCD web panel image and installed application versions"
        Me.Label_Description.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel_LanverexNet
        '
        Me.Panel_LanverexNet.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel_LanverexNet.Controls.Add(Me.Label_LanverexNetV)
        Me.Panel_LanverexNet.Controls.Add(Me.Label_LanverexNet)
        Me.Panel_LanverexNet.Location = New System.Drawing.Point(3, 49)
        Me.Panel_LanverexNet.Name = "Panel_LanverexNet"
        Me.Panel_LanverexNet.Size = New System.Drawing.Size(374, 40)
        '
        'Label_LanverexNetV
        '
        Me.Label_LanverexNetV.Location = New System.Drawing.Point(3, 18)
        Me.Label_LanverexNetV.Name = "Label_LanverexNetV"
        Me.Label_LanverexNetV.Size = New System.Drawing.Size(368, 20)
        Me.Label_LanverexNetV.Text = "V "
        '
        'Label_LanverexNet
        '
        Me.Label_LanverexNet.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_LanverexNet.Location = New System.Drawing.Point(3, 0)
        Me.Label_LanverexNet.Name = "Label_LanverexNet"
        Me.Label_LanverexNet.Size = New System.Drawing.Size(349, 20)
        Me.Label_LanverexNet.Text = "Lanverex.Net"
        '
        'Panel_MicroBrowser
        '
        Me.Panel_MicroBrowser.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel_MicroBrowser.Controls.Add(Me.Label_MicroBrowserV)
        Me.Panel_MicroBrowser.Controls.Add(Me.Label_MicroBrowser)
        Me.Panel_MicroBrowser.Location = New System.Drawing.Point(3, 95)
        Me.Panel_MicroBrowser.Name = "Panel_MicroBrowser"
        Me.Panel_MicroBrowser.Size = New System.Drawing.Size(374, 40)
        '
        'Label_MicroBrowserV
        '
        Me.Label_MicroBrowserV.Location = New System.Drawing.Point(3, 18)
        Me.Label_MicroBrowserV.Name = "Label_MicroBrowserV"
        Me.Label_MicroBrowserV.Size = New System.Drawing.Size(368, 20)
        Me.Label_MicroBrowserV.Text = "V "
        '
        'Label_MicroBrowser
        '
        Me.Label_MicroBrowser.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_MicroBrowser.Location = New System.Drawing.Point(3, 0)
        Me.Label_MicroBrowser.Name = "Label_MicroBrowser"
        Me.Label_MicroBrowser.Size = New System.Drawing.Size(349, 20)
        Me.Label_MicroBrowser.Text = "Micro-Browser"
        '
        'Panel_JVM
        '
        Me.Panel_JVM.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel_JVM.Controls.Add(Me.Label_JVMV)
        Me.Panel_JVM.Controls.Add(Me.Label_JVM)
        Me.Panel_JVM.Location = New System.Drawing.Point(3, 141)
        Me.Panel_JVM.Name = "Panel_JVM"
        Me.Panel_JVM.Size = New System.Drawing.Size(374, 40)
        '
        'Label_JVMV
        '
        Me.Label_JVMV.Location = New System.Drawing.Point(3, 18)
        Me.Label_JVMV.Name = "Label_JVMV"
        Me.Label_JVMV.Size = New System.Drawing.Size(368, 20)
        Me.Label_JVMV.Text = "V "
        '
        'Label_JVM
        '
        Me.Label_JVM.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_JVM.Location = New System.Drawing.Point(3, 0)
        Me.Label_JVM.Name = "Label_JVM"
        Me.Label_JVM.Size = New System.Drawing.Size(349, 20)
        Me.Label_JVM.Text = "Java Virtual Machine"
        '
        'Panel_CF
        '
        Me.Panel_CF.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel_CF.Controls.Add(Me.Label_CFV)
        Me.Panel_CF.Controls.Add(Me.Label_CF)
        Me.Panel_CF.Location = New System.Drawing.Point(3, 187)
        Me.Panel_CF.Name = "Panel_CF"
        Me.Panel_CF.Size = New System.Drawing.Size(374, 40)
        '
        'Label_CFV
        '
        Me.Label_CFV.Location = New System.Drawing.Point(3, 18)
        Me.Label_CFV.Name = "Label_CFV"
        Me.Label_CFV.Size = New System.Drawing.Size(368, 20)
        Me.Label_CFV.Text = "V "
        '
        'Label_CF
        '
        Me.Label_CF.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_CF.Location = New System.Drawing.Point(3, 0)
        Me.Label_CF.Name = "Label_CF"
        Me.Label_CF.Size = New System.Drawing.Size(349, 20)
        Me.Label_CF.Text = ".Net Compact Framework"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(52, 52)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'Panel_Titel
        '
        Me.Panel_Titel.BackColor = System.Drawing.Color.White
        Me.Panel_Titel.Controls.Add(Me.Label_Description)
        Me.Panel_Titel.Controls.Add(Me.PictureBox1)
        Me.Panel_Titel.Location = New System.Drawing.Point(4, 5)
        Me.Panel_Titel.Name = "Panel_Titel"
        Me.Panel_Titel.Size = New System.Drawing.Size(391, 52)
        '
        'Label_User
        '
        Me.Label_User.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_User.Location = New System.Drawing.Point(3, 0)
        Me.Label_User.Name = "Label_User"
        Me.Label_User.Size = New System.Drawing.Size(279, 20)
        Me.Label_User.Text = "User"
        '
        'Panel_User
        '
        Me.Panel_User.BackColor = System.Drawing.SystemColors.Info
        Me.Panel_User.Controls.Add(Me.TextBox_User)
        Me.Panel_User.Controls.Add(Me.Label_User)
        Me.Panel_User.Location = New System.Drawing.Point(3, 3)
        Me.Panel_User.Name = "Panel_User"
        Me.Panel_User.Size = New System.Drawing.Size(285, 297)
        '
        'TextBox_User
        '
        Me.TextBox_User.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_User.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_User.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox_User.Location = New System.Drawing.Point(4, 24)
        Me.TextBox_User.Multiline = True
        Me.TextBox_User.Name = "TextBox_User"
        Me.TextBox_User.ReadOnly = True
        Me.TextBox_User.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_User.Size = New System.Drawing.Size(278, 270)
        Me.TextBox_User.TabIndex = 2
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPage_LanverexPCD)
        Me.TabControl.Controls.Add(Me.UserXML)
        Me.TabControl.Controls.Add(Me.UserTXT)
        Me.TabControl.Location = New System.Drawing.Point(4, 63)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(388, 352)
        Me.TabControl.TabIndex = 7
        '
        'TabPage_LanverexPCD
        '
        Me.TabPage_LanverexPCD.Controls.Add(Me.Panel_LoggerGUI)
        Me.TabPage_LanverexPCD.Controls.Add(Me.Panel_Logger)
        Me.TabPage_LanverexPCD.Controls.Add(Me.Panel_Image)
        Me.TabPage_LanverexPCD.Controls.Add(Me.Panel_LanverexNet)
        Me.TabPage_LanverexPCD.Controls.Add(Me.Panel_CF)
        Me.TabPage_LanverexPCD.Controls.Add(Me.Panel_MicroBrowser)
        Me.TabPage_LanverexPCD.Controls.Add(Me.Panel_JVM)
        Me.TabPage_LanverexPCD.Location = New System.Drawing.Point(4, 25)
        Me.TabPage_LanverexPCD.Name = "TabPage_LanverexPCD"
        Me.TabPage_LanverexPCD.Size = New System.Drawing.Size(380, 323)
        Me.TabPage_LanverexPCD.Text = "Lanverex PCD Web Panel"
        '
        'Panel_LoggerGUI
        '
        Me.Panel_LoggerGUI.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel_LoggerGUI.Controls.Add(Me.Label_LoggerGUIV)
        Me.Panel_LoggerGUI.Controls.Add(Me.Label_LoggerGUI)
        Me.Panel_LoggerGUI.Location = New System.Drawing.Point(3, 279)
        Me.Panel_LoggerGUI.Name = "Panel_LoggerGUI"
        Me.Panel_LoggerGUI.Size = New System.Drawing.Size(374, 40)
        '
        'Label_LoggerGUIV
        '
        Me.Label_LoggerGUIV.Location = New System.Drawing.Point(3, 18)
        Me.Label_LoggerGUIV.Name = "Label_LoggerGUIV"
        Me.Label_LoggerGUIV.Size = New System.Drawing.Size(368, 20)
        Me.Label_LoggerGUIV.Text = "V "
        '
        'Label_LoggerGUI
        '
        Me.Label_LoggerGUI.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_LoggerGUI.Location = New System.Drawing.Point(3, 0)
        Me.Label_LoggerGUI.Name = "Label_LoggerGUI"
        Me.Label_LoggerGUI.Size = New System.Drawing.Size(349, 20)
        Me.Label_LoggerGUI.Text = "S-Energy Logger GUI"
        '
        'Panel_Logger
        '
        Me.Panel_Logger.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel_Logger.Controls.Add(Me.Label_LoggerRuntimeV)
        Me.Panel_Logger.Controls.Add(Me.Label_LoggerRuntime)
        Me.Panel_Logger.Location = New System.Drawing.Point(3, 233)
        Me.Panel_Logger.Name = "Panel_Logger"
        Me.Panel_Logger.Size = New System.Drawing.Size(374, 40)
        '
        'Label_LoggerRuntimeV
        '
        Me.Label_LoggerRuntimeV.Location = New System.Drawing.Point(3, 18)
        Me.Label_LoggerRuntimeV.Name = "Label_LoggerRuntimeV"
        Me.Label_LoggerRuntimeV.Size = New System.Drawing.Size(368, 20)
        Me.Label_LoggerRuntimeV.Text = "V "
        '
        'Label_LoggerRuntime
        '
        Me.Label_LoggerRuntime.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_LoggerRuntime.Location = New System.Drawing.Point(3, 0)
        Me.Label_LoggerRuntime.Name = "Label_LoggerRuntime"
        Me.Label_LoggerRuntime.Size = New System.Drawing.Size(349, 20)
        Me.Label_LoggerRuntime.Text = "S-Energy Logger Runtime"
        '
        'UserXML
        '
        Me.UserXML.Controls.Add(Me.Panel_XML7)
        Me.UserXML.Controls.Add(Me.Panel_XML6)
        Me.UserXML.Controls.Add(Me.Panel_XML2)
        Me.UserXML.Controls.Add(Me.Panel_XML5)
        Me.UserXML.Controls.Add(Me.Panel_XML4)
        Me.UserXML.Controls.Add(Me.Panel_XML3)
        Me.UserXML.Controls.Add(Me.Panel_XML1)
        Me.UserXML.Location = New System.Drawing.Point(4, 25)
        Me.UserXML.Name = "UserXML"
        Me.UserXML.Size = New System.Drawing.Size(380, 323)
        Me.UserXML.Text = "User XML"
        '
        'Panel_XML7
        '
        Me.Panel_XML7.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel_XML7.Controls.Add(Me.Label_VXML7)
        Me.Panel_XML7.Controls.Add(Me.Label_XML7)
        Me.Panel_XML7.Location = New System.Drawing.Point(3, 279)
        Me.Panel_XML7.Name = "Panel_XML7"
        Me.Panel_XML7.Size = New System.Drawing.Size(374, 40)
        Me.Panel_XML7.Visible = False
        '
        'Label_VXML7
        '
        Me.Label_VXML7.Location = New System.Drawing.Point(3, 18)
        Me.Label_VXML7.Name = "Label_VXML7"
        Me.Label_VXML7.Size = New System.Drawing.Size(368, 20)
        Me.Label_VXML7.Text = "-"
        '
        'Label_XML7
        '
        Me.Label_XML7.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_XML7.Location = New System.Drawing.Point(3, 0)
        Me.Label_XML7.Name = "Label_XML7"
        Me.Label_XML7.Size = New System.Drawing.Size(349, 20)
        Me.Label_XML7.Text = "XML7"
        '
        'Panel_XML6
        '
        Me.Panel_XML6.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel_XML6.Controls.Add(Me.Label_VXML6)
        Me.Panel_XML6.Controls.Add(Me.Label_XML6)
        Me.Panel_XML6.Location = New System.Drawing.Point(3, 233)
        Me.Panel_XML6.Name = "Panel_XML6"
        Me.Panel_XML6.Size = New System.Drawing.Size(374, 40)
        Me.Panel_XML6.Visible = False
        '
        'Label_VXML6
        '
        Me.Label_VXML6.Location = New System.Drawing.Point(3, 18)
        Me.Label_VXML6.Name = "Label_VXML6"
        Me.Label_VXML6.Size = New System.Drawing.Size(368, 20)
        Me.Label_VXML6.Text = "-"
        '
        'Label_XML6
        '
        Me.Label_XML6.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_XML6.Location = New System.Drawing.Point(3, 0)
        Me.Label_XML6.Name = "Label_XML6"
        Me.Label_XML6.Size = New System.Drawing.Size(349, 20)
        Me.Label_XML6.Text = "XML6"
        '
        'Panel_XML2
        '
        Me.Panel_XML2.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel_XML2.Controls.Add(Me.Label_VXML2)
        Me.Panel_XML2.Controls.Add(Me.Label_XML2)
        Me.Panel_XML2.Location = New System.Drawing.Point(3, 49)
        Me.Panel_XML2.Name = "Panel_XML2"
        Me.Panel_XML2.Size = New System.Drawing.Size(374, 40)
        Me.Panel_XML2.Visible = False
        '
        'Label_VXML2
        '
        Me.Label_VXML2.Location = New System.Drawing.Point(3, 18)
        Me.Label_VXML2.Name = "Label_VXML2"
        Me.Label_VXML2.Size = New System.Drawing.Size(368, 20)
        Me.Label_VXML2.Text = "-"
        '
        'Label_XML2
        '
        Me.Label_XML2.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_XML2.Location = New System.Drawing.Point(3, 0)
        Me.Label_XML2.Name = "Label_XML2"
        Me.Label_XML2.Size = New System.Drawing.Size(349, 20)
        Me.Label_XML2.Text = "XML2"
        '
        'Panel_XML5
        '
        Me.Panel_XML5.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel_XML5.Controls.Add(Me.Label_VXML5)
        Me.Panel_XML5.Controls.Add(Me.Label_XML5)
        Me.Panel_XML5.Location = New System.Drawing.Point(3, 187)
        Me.Panel_XML5.Name = "Panel_XML5"
        Me.Panel_XML5.Size = New System.Drawing.Size(374, 40)
        Me.Panel_XML5.Visible = False
        '
        'Label_VXML5
        '
        Me.Label_VXML5.Location = New System.Drawing.Point(3, 18)
        Me.Label_VXML5.Name = "Label_VXML5"
        Me.Label_VXML5.Size = New System.Drawing.Size(368, 20)
        Me.Label_VXML5.Text = "-"
        '
        'Label_XML5
        '
        Me.Label_XML5.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_XML5.Location = New System.Drawing.Point(3, 0)
        Me.Label_XML5.Name = "Label_XML5"
        Me.Label_XML5.Size = New System.Drawing.Size(349, 20)
        Me.Label_XML5.Text = "XML5"
        '
        'Panel_XML4
        '
        Me.Panel_XML4.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel_XML4.Controls.Add(Me.Label_VXML4)
        Me.Panel_XML4.Controls.Add(Me.Label_XML4)
        Me.Panel_XML4.Location = New System.Drawing.Point(3, 141)
        Me.Panel_XML4.Name = "Panel_XML4"
        Me.Panel_XML4.Size = New System.Drawing.Size(374, 40)
        Me.Panel_XML4.Visible = False
        '
        'Label_VXML4
        '
        Me.Label_VXML4.Location = New System.Drawing.Point(3, 18)
        Me.Label_VXML4.Name = "Label_VXML4"
        Me.Label_VXML4.Size = New System.Drawing.Size(368, 20)
        Me.Label_VXML4.Text = "-"
        '
        'Label_XML4
        '
        Me.Label_XML4.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_XML4.Location = New System.Drawing.Point(3, 0)
        Me.Label_XML4.Name = "Label_XML4"
        Me.Label_XML4.Size = New System.Drawing.Size(349, 20)
        Me.Label_XML4.Text = "XML4"
        '
        'Panel_XML3
        '
        Me.Panel_XML3.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel_XML3.Controls.Add(Me.Label_VXML3)
        Me.Panel_XML3.Controls.Add(Me.Label_XML3)
        Me.Panel_XML3.Location = New System.Drawing.Point(3, 95)
        Me.Panel_XML3.Name = "Panel_XML3"
        Me.Panel_XML3.Size = New System.Drawing.Size(374, 40)
        Me.Panel_XML3.Visible = False
        '
        'Label_VXML3
        '
        Me.Label_VXML3.Location = New System.Drawing.Point(3, 18)
        Me.Label_VXML3.Name = "Label_VXML3"
        Me.Label_VXML3.Size = New System.Drawing.Size(368, 20)
        Me.Label_VXML3.Text = "-"
        '
        'Label_XML3
        '
        Me.Label_XML3.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_XML3.Location = New System.Drawing.Point(3, 0)
        Me.Label_XML3.Name = "Label_XML3"
        Me.Label_XML3.Size = New System.Drawing.Size(349, 20)
        Me.Label_XML3.Text = "XML3"
        '
        'Panel_XML1
        '
        Me.Panel_XML1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel_XML1.Controls.Add(Me.Label_VXML1)
        Me.Panel_XML1.Controls.Add(Me.Label_XML1)
        Me.Panel_XML1.Location = New System.Drawing.Point(3, 3)
        Me.Panel_XML1.Name = "Panel_XML1"
        Me.Panel_XML1.Size = New System.Drawing.Size(374, 40)
        Me.Panel_XML1.Visible = False
        '
        'Label_VXML1
        '
        Me.Label_VXML1.Location = New System.Drawing.Point(3, 18)
        Me.Label_VXML1.Name = "Label_VXML1"
        Me.Label_VXML1.Size = New System.Drawing.Size(368, 20)
        Me.Label_VXML1.Text = "-"
        '
        'Label_XML1
        '
        Me.Label_XML1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_XML1.Location = New System.Drawing.Point(3, 0)
        Me.Label_XML1.Name = "Label_XML1"
        Me.Label_XML1.Size = New System.Drawing.Size(349, 20)
        Me.Label_XML1.Text = "XML1"
        '
        'UserTXT
        '
        Me.UserTXT.Controls.Add(Me.Panel_User)
        Me.UserTXT.Location = New System.Drawing.Point(4, 25)
        Me.UserTXT.Name = "UserTXT"
        Me.UserTXT.Size = New System.Drawing.Size(380, 323)
        Me.UserTXT.Text = "User TXT"
        '
        'Form_Version
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(398, 455)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.Panel_Titel)
        Me.Controls.Add(Me.Button_Close)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_Version"
        Me.Text = "Version "
        Me.Panel_Image.ResumeLayout(False)
        Me.Panel_LanverexNet.ResumeLayout(False)
        Me.Panel_MicroBrowser.ResumeLayout(False)
        Me.Panel_JVM.ResumeLayout(False)
        Me.Panel_CF.ResumeLayout(False)
        Me.Panel_Titel.ResumeLayout(False)
        Me.Panel_User.ResumeLayout(False)
        Me.TabControl.ResumeLayout(False)
        Me.TabPage_LanverexPCD.ResumeLayout(False)
        Me.Panel_LoggerGUI.ResumeLayout(False)
        Me.Panel_Logger.ResumeLayout(False)
        Me.UserXML.ResumeLayout(False)
        Me.Panel_XML7.ResumeLayout(False)
        Me.Panel_XML6.ResumeLayout(False)
        Me.Panel_XML2.ResumeLayout(False)
        Me.Panel_XML5.ResumeLayout(False)
        Me.Panel_XML4.ResumeLayout(False)
        Me.Panel_XML3.ResumeLayout(False)
        Me.Panel_XML1.ResumeLayout(False)
        Me.UserTXT.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel_Image As System.Windows.Forms.Panel
    Friend WithEvents Button_Close As System.Windows.Forms.Button
    Friend WithEvents Label_Description As System.Windows.Forms.Label
    Friend WithEvents Label_Image As System.Windows.Forms.Label
    Friend WithEvents Panel_LanverexNet As System.Windows.Forms.Panel
    Friend WithEvents Label_LanverexNet As System.Windows.Forms.Label
    Friend WithEvents Panel_MicroBrowser As System.Windows.Forms.Panel
    Friend WithEvents Label_MicroBrowser As System.Windows.Forms.Label
    Friend WithEvents Label_ImageV As System.Windows.Forms.Label
    Friend WithEvents Label_LanverexNetV As System.Windows.Forms.Label
    Friend WithEvents Label_MicroBrowserV As System.Windows.Forms.Label
    Friend WithEvents Panel_JVM As System.Windows.Forms.Panel
    Friend WithEvents Label_JVMV As System.Windows.Forms.Label
    Friend WithEvents Label_JVM As System.Windows.Forms.Label
    Friend WithEvents Panel_CF As System.Windows.Forms.Panel
    Friend WithEvents Label_CFV As System.Windows.Forms.Label
    Friend WithEvents Label_CF As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel_Titel As System.Windows.Forms.Panel
    Friend WithEvents Label_User As System.Windows.Forms.Label
    Friend WithEvents Panel_User As System.Windows.Forms.Panel
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_LanverexPCD As System.Windows.Forms.TabPage
    Friend WithEvents UserTXT As System.Windows.Forms.TabPage
    Friend WithEvents UserXML As System.Windows.Forms.TabPage
    Friend WithEvents TextBox_User As System.Windows.Forms.TextBox
    Friend WithEvents Panel_XML6 As System.Windows.Forms.Panel
    Friend WithEvents Label_VXML6 As System.Windows.Forms.Label
    Friend WithEvents Label_XML6 As System.Windows.Forms.Label
    Friend WithEvents Panel_XML2 As System.Windows.Forms.Panel
    Friend WithEvents Label_VXML2 As System.Windows.Forms.Label
    Friend WithEvents Label_XML2 As System.Windows.Forms.Label
    Friend WithEvents Panel_XML5 As System.Windows.Forms.Panel
    Friend WithEvents Label_VXML5 As System.Windows.Forms.Label
    Friend WithEvents Label_XML5 As System.Windows.Forms.Label
    Friend WithEvents Panel_XML4 As System.Windows.Forms.Panel
    Friend WithEvents Label_VXML4 As System.Windows.Forms.Label
    Friend WithEvents Label_XML4 As System.Windows.Forms.Label
    Friend WithEvents Panel_XML3 As System.Windows.Forms.Panel
    Friend WithEvents Label_VXML3 As System.Windows.Forms.Label
    Friend WithEvents Label_XML3 As System.Windows.Forms.Label
    Friend WithEvents Panel_XML1 As System.Windows.Forms.Panel
    Friend WithEvents Label_VXML1 As System.Windows.Forms.Label
    Friend WithEvents Label_XML1 As System.Windows.Forms.Label
    Friend WithEvents Panel_Logger As System.Windows.Forms.Panel
    Friend WithEvents Label_LoggerRuntimeV As System.Windows.Forms.Label
    Friend WithEvents Label_LoggerRuntime As System.Windows.Forms.Label
    Friend WithEvents Panel_LoggerGUI As System.Windows.Forms.Panel
    Friend WithEvents Label_LoggerGUIV As System.Windows.Forms.Label
    Friend WithEvents Label_LoggerGUI As System.Windows.Forms.Label
    Friend WithEvents Panel_XML7 As System.Windows.Forms.Panel
    Friend WithEvents Label_VXML7 As System.Windows.Forms.Label
    Friend WithEvents Label_XML7 As System.Windows.Forms.Label

End Class
