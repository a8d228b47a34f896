Imports System.Reflection

''' <summary>
''' Test helper. License.CheckPlatform refuses here, so Form_Main_Load returns at once; LoadMain
''' begins behind that check and runs the steps that Form_Main_Load runs after it, through the
''' form's own members.
''' </summary>
Public Module LoadHelper
    ''' <summary>
    ''' Non-public members are included because the form's controls, handlers and fields are not
    ''' public.
    ''' </summary>
    Const Flags As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance

    Public Function GetMember(ByVal Obj As Object, ByVal Name As String) As Object
        ' A property is tried first, then a field; when neither exists GetField returns Nothing
        ' and the call on it throws.
        Dim Prop As PropertyInfo = Obj.GetType().GetProperty(Name, Flags)
        If Prop IsNot Nothing Then Return Prop.GetValue(Obj, Nothing)
        Return Obj.GetType().GetField(Name, Flags).GetValue(Obj)
    End Function

    Public Function Ctl(Of T)(ByVal Obj As Object, ByVal Name As String) As T
        Return CType(GetMember(Obj, Name), T)
    End Function

    Public Sub SetMember(ByVal Obj As Object, ByVal Name As String, ByVal Value As Object)
        ' Only fields can be set, not properties.
        Obj.GetType().GetField(Name, Flags).SetValue(Obj, Value)
    End Sub

    Public Function Run(ByVal Obj As Object, ByVal Name As String, ByVal ParamArray Args() As Object) As Object
        Try
            Return Obj.GetType().GetMethod(Name, Flags).Invoke(Obj, Args)
        Catch ex As TargetInvocationException
            ' The exception of the called method is thrown instead of the reflection wrapper, so
            ' tests see the program's own exception type.
            Throw ex.InnerException
        End Try
    End Function

    ''' <summary>
    ''' Types Text into Box and validates it as leaving the box does; True when the check refuses it.
    ''' </summary>
    Public Function Validate(ByVal Box As TextBox, ByVal Text As String) As Boolean
        Box.Text = Text
        Dim e As New System.ComponentModel.CancelEventArgs
        ' OnValidating raises the box's Validating handlers, and a handler that refuses the text
        ' sets Cancel.
        Run(Box, "OnValidating", e)
        Return e.Cancel
    End Function

    ''' <summary>
    ''' The program's folder as Form_Main_Load works it out, with its trailing backslash.
    ''' </summary>
    Public Function ExePath() As String
        Dim ModuleExe As System.Reflection.Module = GetType(Form_Main).Assembly.GetModules()(0)
        Dim Path As String = ModuleExe.FullyQualifiedName
        ' The module's file name is cut from the end of its full path, e.g. "\app\App.exe" less
        ' the 7 characters of "App.exe" leaves "\app\".
        Path = Path.Remove(Path.Length - ModuleExe.Name.Length)
        ' A backslash is appended only when the remainder does not already end with one.
        If Not Path.EndsWith("\") Then Path = Path & "\"
        Return Path
    End Function

    Public Function InitFile() As String
        Return ExePath() & "WebPanelConfig.xml"
    End Function

    Public Function LoadMain() As Form_Main
        Dim F As New Form_Main()
        Dim Dir As String = ExePath()
        SetMember(F, "ExePath", Dir)
        ' These members hold bare file names until now and are prefixed with the folder; each call
        ' works on a new form, so a name is prefixed only once.
        SetMember(F, "XML_InitFile", Dir & CStr(GetMember(F, "XML_InitFile")))
        SetMember(F, "XML_LanguageFile", Dir & "language\" & CStr(GetMember(F, "XML_LanguageFile")))
        ' The dialogs must exist before ReadLanguage, which writes their texts.
        SetMember(F, "Frm_LoadMessage", New Form_LoadMessage())
        SetMember(F, "Frm_Warning", New Form_Warning())
        SetMember(F, "Frm_Version", New Form_Version(Dir & CStr(GetMember(F, "XML_UserVersionFile")), Dir & CStr(GetMember(F, "TXT_UserVersionFile"))))
        ' Settings come first, from the file and then the registry, because the language read
        ' afterwards uses SelectedLanguage from them.
        Run(F, "ReadProgSettingsXML", GetMember(F, "XML_InitFile"))
        Run(F, "ReadProgSettingsRegistry")
        Run(F, "ReadLanguageButtons", GetMember(F, "XML_LanguageFile"))
        Run(F, "ReadLanguage", GetMember(F, "XML_LanguageFile"), GetMember(F, "SelectedLanguage"))

        Dim Tabs As TabControl = Ctl(Of TabControl)(F, "TabCtrlMain")
        ' The designer form holds all three viewer pages at indexes 5, 6 and 7; they are kept in
        ' these members so that a later choice can put one back.
        SetMember(F, "Tab_MicroBrowser_Save", Tabs.TabPages(5))
        SetMember(F, "Tab_AppletViewer_Save", Tabs.TabPages(6))
        SetMember(F, "Tab_IE_Save", Tabs.TabPages(7))
        If Not Ctl(Of CheckBox)(F, "CheckBox_WebVisuAutoStart").Checked Then
            ' Each removal shifts the next page down to index 5, so three removals at 5 take out
            ' all three viewer pages.
            Tabs.TabPages.RemoveAt(5)
            Tabs.TabPages.RemoveAt(5)
            Tabs.TabPages.RemoveAt(5)
        Else
            ' Pages are removed from the highest index down so that lower indexes stay valid; with
            ' the micro browser chosen, 7 and then 6 go and the page at 5 stays.
            If Not Ctl(Of RadioButton)(F, "RadioButton_WebVisuIE").Checked Then Tabs.TabPages.RemoveAt(7)
            If Not Ctl(Of RadioButton)(F, "RadioButton_WebVisuAppletViewer").Checked Then Tabs.TabPages.RemoveAt(6)
            If Not Ctl(Of RadioButton)(F, "RadioButton_WebVisuMicroBrowser").Checked Then Tabs.TabPages.RemoveAt(5)
        End If
        Tabs.SelectedIndex = 0
        ' Set as the very last step, once the settings, language and tab set are in place.
        SetMember(F, "Init_Complete", True)
        Return F
    End Function

    Public Function TabNames(ByVal F As Form_Main) As String
        Dim Names As New List(Of String)
        For Each Page As TabPage In Ctl(Of TabControl)(F, "TabCtrlMain").TabPages
            Names.Add(Page.Name)
        Next
        ' The names are joined with commas so that a whole tab set can be compared as one string.
        Return String.Join(",", Names)
    End Function

    ''' <summary>
    ''' Runs Act and answers the message boxes that it shows, in turn, with the buttons named in
    ''' ButtonTexts; returns the text of the last message answered, or Nothing when none was shown.
    ''' </summary>
    Public Function Answer(ByVal ButtonTexts As String(), ByVal Act As Action) As String
        Dim Message As String = Nothing
        Dim Answered As Integer = 0
        ' A Windows Forms timer ticks on the UI thread, and the message loop of a modal box keeps
        ' it ticking while Act waits.
        Dim Clock As New Timer With {.Interval = 50}
        AddHandler Clock.Tick, Sub()
                                   For Each Box As Form In Application.OpenForms
                                       ' Only message box forms are looked at, and once every
                                       ' given answer has been used further boxes are left alone.
                                       If Box.GetType().Name <> "MessageBoxForm" OrElse Answered >= ButtonTexts.Length Then Continue For
                                       For Each Item As Control In Box.Controls
                                           If TypeOf Item Is Button AndAlso Item.Text = ButtonTexts(Answered) Then
                                               ' The message text is read before the click closes
                                               ' the box; each tick answers at most one box.
                                               Message = CStr(Box.GetType().GetField("msgbox_text", Flags).GetValue(Box))
                                               Answered += 1
                                               CType(Item, Button).PerformClick()
                                               Exit Sub
                                           End If
                                       Next
                                   Next
                               End Sub
        Clock.Start()
        Try
            Act()
        Finally
            ' The timer is stopped even when Act throws, so it cannot answer boxes of a later
            ' test.
            Clock.Stop()
        End Try
        Return Message
    End Function

    ''' <summary>
    ''' Runs Act and picks FileName in the file dialog Dialog that it opens (Mono's dialog form).
    ''' </summary>
    Public Sub Choose(ByVal Dialog As FileDialog, ByVal FileName As String, ByVal Act As Action)
        Dim Clock As New Timer With {.Interval = 50}
        AddHandler Clock.Tick, Sub()
                                   ' The dialog's private form is read on each tick; until it
                                   ' exists and is visible nothing is done.
                                   Dim Box As Form = CType(GetType(FileDialog).GetField("form", Flags).GetValue(Dialog), Form)
                                   If Box Is Nothing OrElse Not Box.Visible Then Exit Sub
                                   ' The timer stops before the click, so the closing dialog is
                                   ' not handled a second time.
                                   Clock.Stop()
                                   ' The file name is typed into the name box, then the open or
                                   ' save button is clicked as a user would.
                                   CType(GetType(FileDialog).GetField("fileNameComboBox", Flags).GetValue(Dialog), Control).Text = FileName
                                   CType(GetType(FileDialog).GetField("openSaveButton", Flags).GetValue(Dialog), Button).PerformClick()
                               End Sub
        Clock.Start()
        Try
            Act()
        Finally
            Clock.Stop()
        End Try
    End Sub

    ''' <summary>
    ''' Lines that the panel's tool stand-ins wrote, waiting until Count of them are there.
    ''' </summary>
    Public Function ToolLog(ByVal Count As Integer) As String()
        ' The log's path comes from the environment variable PANEL_TOOL_LOG.
        Dim Log As String = Environment.GetEnvironmentVariable("PANEL_TOOL_LOG")
        ' The file is polled up to 100 times at 50 ms, about 5 seconds, until it holds Count
        ' lines.
        For i As Integer = 1 To 100
            If File.Exists(Log) AndAlso File.ReadAllLines(Log).Length >= Count Then Exit For
            Threading.Thread.Sleep(50)
        Next
        ' With no log file an empty array is returned; otherwise every line, even when fewer than
        ' Count arrived in time.
        If Not File.Exists(Log) Then Return New String() {}
        Return File.ReadAllLines(Log)
    End Function
End Module
