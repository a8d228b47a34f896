Imports System.Reflection

''' <summary>
''' The language file, the flag buttons and the help pages.
''' </summary>
Public Class LanguageTests
    <Fact>
    Public Sub LoadShowsFlagsAndGermanThenFlagTwoSwitchesAllFormsToEnglish()
        ' LoadMain reads the language chosen in the settings file, here German.
        Dim F As Form_Main = LoadMain()
        ' Only the first two flag boxes get a picture from the language file; the third stays
        ' empty.
        Assert.NotNull(Ctl(Of PictureBox)(F, "PictureBox_Lang1").Image)
        Assert.NotNull(Ctl(Of PictureBox)(F, "PictureBox_Lang2").Image)
        Assert.Null(Ctl(Of PictureBox)(F, "PictureBox_Lang3").Image)
        ' The title gets the version in brackets appended; compare the title kept when the
        ' language file is missing.
        Assert.Equal("Lanverex PCD Web-Panel Konfigurator [1.5]", F.Text)
        Assert.Equal("Übernehmen", Ctl(Of Button)(F, "Button_Apply").Text)
        Assert.Equal("Konfigurator ohne Speichern beenden?", GetMember(F, "MsgInfo_ButtonCancel"))
        Assert.EndsWith("help\Help_de.html", CStr(GetMember(F, "UriHelp")))

        ' Clicking the second flag stores language 2 and rewrites the texts of the main form, its
        ' dialogs, the file filter, the messages and the help address.
        Run(Ctl(Of PictureBox)(F, "PictureBox_Lang2"), "OnClick", EventArgs.Empty)
        Assert.Equal(2, CInt(GetMember(F, "SelectedLanguage")))
        Assert.Equal("Lanverex PCD Web Panel Configurator [1.5]", F.Text)
        Assert.Equal("Apply", Ctl(Of Button)(F, "Button_Apply").Text)
        Assert.Equal("Network", Ctl(Of TabPage)(F, "Tab_Network").Text)
        Assert.Equal("Close", Ctl(Of Button)(GetMember(F, "Frm_Version"), "Button_Close").Text)
        Assert.Equal("Configure the loading message", Ctl(Of Form)(F, "Frm_LoadMessage").Text)
        Assert.Equal("GIF files|*.gif|All files|*.*", Ctl(Of OpenFileDialog)(GetMember(F, "Frm_LoadMessage"), "OpenFileDialog_GIF").Filter)
        Assert.Equal("Configure the warnings", Ctl(Of Form)(F, "Frm_Warning").Text)
        Assert.Equal("The startup file cannot be written.", GetMember(F, "MsgErr_AccessStartupFile"))
        Assert.EndsWith("help\Help_en.html", CStr(GetMember(F, "UriHelp")))
    End Sub

    <Fact>
    Public Sub MissingLanguageFileLeavesTheDesignerTexts()
        Dim F As New Form_Main()
        ' ReadLanguage writes into these three dialogs, so they are set up before it runs, as
        ' LoadMain does.
        SetMember(F, "Frm_LoadMessage", New Form_LoadMessage())
        SetMember(F, "Frm_Warning", New Form_Warning())
        SetMember(F, "Frm_Version", New Form_Version("", ""))
        ' The file does not exist, so every designer text stays, the title has no version and no
        ' flag gets a picture.
        Run(F, "ReadLanguageButtons", ExePath() & "language\None.xml")
        Run(F, "ReadLanguage", ExePath() & "language\None.xml", 1)
        Assert.Equal("Lanverex PCD Web-Panel Konfigurator", F.Text)
        Assert.Equal("Übernehmen", Ctl(Of Button)(F, "Button_Apply").Text)
        Assert.Null(Ctl(Of PictureBox)(F, "PictureBox_Lang1").Image)
    End Sub

    <Fact>
    Public Sub EveryHelpButtonShowsItsAnchorInBothHelpPages()
        Dim F As Form_Main = LoadMain()
        Dim Pages As String() = {File.ReadAllText(ExePath() & "help/Help_de.html"), File.ReadAllText(ExePath() & "help/Help_en.html")}
        Dim Handler As MethodInfo = GetType(Form_Main).GetMethod("Button_Help_Click", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim Count As Integer = 0
        ' Controls declared WithEvents are reached as non-public properties, which is how the help
        ' buttons are found by name.
        For Each Prop As PropertyInfo In GetType(Form_Main).GetProperties(BindingFlags.NonPublic Or BindingFlags.Instance)
            Dim Name As String = Prop.Name
            ' Buttons with one of three prefixes are counted, except Button_AV_HelpWinSIP, which
            ' neither check applies to.
            If Not (Name.StartsWith("Button_Help") OrElse Name.StartsWith("Button_AV_Help") OrElse Name.StartsWith("Button_IE_Help")) OrElse Name = "Button_AV_HelpWinSIP" Then Continue For
            Count += 1
            For Each Page As String In Pages
                ' Each help page must hold an element whose id is the button's name, so that the
                ' button can jump to it.
                Assert.Contains("id=""" & Name & """", Page)
            Next
            ' Each of these buttons must have the shared help handler among its Click handlers.
            Assert.Contains(Handler, ClickHandlers(Ctl(Of Button)(F, Name)))
        Next
        ' The fixed count shows whether a help button was added, removed or renamed out of the
        ' prefixes above.
        Assert.Equal(61, Count)
    End Sub

    ''' <summary>
    ''' The methods joined to the Click event of a control.
    ''' </summary>
    Shared Function ClickHandlers(ByVal Item As Control) As MethodInfo()
        ' Click handlers are kept in the control's private event list, keyed by a static object on
        ' Control.
        Dim Events As System.ComponentModel.EventHandlerList = CType(GetMember(Item, "Events"), System.ComponentModel.EventHandlerList)
        Dim Key As FieldInfo = GetType(Control).GetField("ClickEvent", BindingFlags.NonPublic Or BindingFlags.Static)
        ' The key field is looked up under two names, the second only when the first is absent.
        If Key Is Nothing Then Key = GetType(Control).GetField("EventClick", BindingFlags.NonPublic Or BindingFlags.Static)
        Dim Handlers As [Delegate] = Events(Key.GetValue(Nothing))
        ' A button with no Click handler has no entry in the list, so an empty array is returned.
        If Handlers Is Nothing Then Return New MethodInfo() {}
        Return Handlers.GetInvocationList().Select(Function(D) D.Method).ToArray()
    End Function
End Class
