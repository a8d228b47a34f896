''' <summary>
''' The loading-message and warning dialogs, and the browse buttons' file dialogs.
''' </summary>
Public Class DialogTests
    ''' <summary>
    ''' Colour sliders and boxes, and the checks of colour, position and size, shared by both dialogs.
    ''' </summary>
    Shared Sub ColoursAndChecks(ByVal Dialog As Form)
        ' Moving a slider writes its value into the matching box and colours the test label, here
        ' its foreground red channel.
        Ctl(Of TrackBar)(Dialog, "TrackBar_FG_R").Value = 100
        Assert.Equal("100", Ctl(Of TextBox)(Dialog, "TextBox_FG_R").Text)
        Assert.Equal(100, Ctl(Of Label)(Dialog, "Label_Test").ForeColor.R)
        ' The other way round, a number typed into a box moves the slider and the label's
        ' background green channel.
        Ctl(Of TextBox)(Dialog, "TextBox_BG_G").Text = "50"
        Assert.Equal(50, Ctl(Of TrackBar)(Dialog, "TrackBar_BG_G").Value)
        Assert.Equal(50, Ctl(Of Label)(Dialog, "Label_Test").BackColor.G)
        ' Text that is not a number leaves the slider at its last value, 50.
        Ctl(Of TextBox)(Dialog, "TextBox_BG_G").Text = "x"
        Assert.Equal(50, Ctl(Of TrackBar)(Dialog, "TrackBar_BG_G").Value)

        Dim Rgb As TextBox = Ctl(Of TextBox)(Dialog, "TextBox_FG_B")
        ' Validate returns True when the check refuses the text; an empty box is refused and
        ' turned red.
        Assert.True(Validate(Rgb, ""))
        Assert.Equal(Color.Red, Rgb.BackColor)
        ' Letters and values outside 0 to 255 are each refused.
        For Each Bad As String In {"a", "256", "-1"}
            Assert.True(Validate(Rgb, Bad), Bad)
        Next
        ' "007" is accepted, rewritten as "7", and the slider follows it.
        Assert.False(Validate(Rgb, "007"))
        Assert.Equal("7", Rgb.Text)
        Assert.Equal(7, Ctl(Of TrackBar)(Dialog, "TrackBar_FG_B").Value)

        Dim Spec As TextBox = Ctl(Of TextBox)(Dialog, "TextBox_SpecHeight")
        ' Position and size boxes refuse empty text, decimals with either separator, letters and
        ' 3000000000, which is above the largest Integer, 2147483647.
        For Each Bad As String In {"", "1,5", "1.5", "a", "3000000000"}
            Assert.True(Validate(Spec, Bad), Bad)
        Next
        ' Negative values pass, and leading zeros are dropped after the sign, so "-020" becomes
        ' "-20".
        Assert.False(Validate(Spec, "-020"))
        Assert.Equal("-20", Spec.Text)
    End Sub

    <Fact>
    Public Sub LoadingMessageColoursChecksModesAndPicture()
        Dim Dialog As New Form_LoadMessage()
        ColoursAndChecks(Dialog)
        ' The active box switches the dialog's panels on and off; it is ticked again so that the
        ' mode buttons below can be checked.
        Ctl(Of CheckBox)(Dialog, "CheckBox_LoadMessageActive").Checked = True
        Assert.True(Ctl(Of Panel)(Dialog, "Panel_DisplayMode").Enabled)
        Ctl(Of CheckBox)(Dialog, "CheckBox_LoadMessageActive").Checked = False
        Assert.False(Ctl(Of Panel)(Dialog, "Panel_FG").Enabled)
        Ctl(Of CheckBox)(Dialog, "CheckBox_LoadMessageActive").Checked = True

        ' Mode 2 takes a picture file, so the text box gets a folder as its default and the size
        ' panel is enabled.
        Ctl(Of RadioButton)(Dialog, "RadioButton_DisplayMode2").Checked = True
        Assert.Equal("\StorageCard", Ctl(Of TextBox)(Dialog, "TextBox_TextOrFile").Text)
        Assert.True(Ctl(Of Panel)(Dialog, "Panel_Spec").Enabled)
        ' A real temporary file is picked so the open-file dialog accepts it; it is deleted once
        ' its name has been checked.
        Dim Picture As String = Path.GetTempFileName()
        Choose(Ctl(Of OpenFileDialog)(Dialog, "OpenFileDialog_GIF"), Picture,
               Sub() Run(Ctl(Of Button)(Dialog, "Button_Browse"), "OnClick", EventArgs.Empty))
        Assert.Equal(Picture, Ctl(Of TextBox)(Dialog, "TextBox_TextOrFile").Text)
        File.Delete(Picture)

        ' Mode 0 is plain text with its default wording and no size; mode 1 enables the size panel
        ' again.
        Ctl(Of RadioButton)(Dialog, "RadioButton_DisplayMode0").Checked = True
        Assert.Equal("Loading . . .", Ctl(Of TextBox)(Dialog, "TextBox_TextOrFile").Text)
        Assert.False(Ctl(Of Panel)(Dialog, "Panel_Spec").Enabled)
        Ctl(Of RadioButton)(Dialog, "RadioButton_DisplayMode1").Checked = True
        Assert.True(Ctl(Of Panel)(Dialog, "Panel_Spec").Enabled)
    End Sub

    <Fact>
    Public Sub WarningColoursChecksModeAndTime()
        Dim Dialog As New Form_Warning()
        ColoursAndChecks(Dialog)
        Ctl(Of CheckBox)(Dialog, "CheckBox_WarningActive").Checked = True
        Assert.True(Ctl(Of Panel)(Dialog, "Panel_WarningMode").Enabled)
        ' The warning time is used only in mode 1, and mode 0 disables it.
        Ctl(Of RadioButton)(Dialog, "RadioButton_WarningMode1").Checked = True
        Assert.True(Ctl(Of NumericUpDown)(Dialog, "NumericUpDown_WarningTime").Enabled)
        Ctl(Of RadioButton)(Dialog, "RadioButton_WarningMode0").Checked = True
        Assert.False(Ctl(Of NumericUpDown)(Dialog, "NumericUpDown_WarningTime").Enabled)
        Ctl(Of CheckBox)(Dialog, "CheckBox_WarningActive").Checked = False
        Assert.False(Ctl(Of Panel)(Dialog, "Panel_WarningMode").Enabled)
    End Sub

    <Fact>
    Public Sub SEnergyBrowseTakesTheChosenConfigFile()
        Dim F As Form_Main = LoadMain()
        ' The S-Energy browse button must copy the file picked in its dialog into the project-file
        ' box, shown with a real temporary file.
        Dim Project As String = Path.GetTempFileName()
        Choose(Ctl(Of OpenFileDialog)(F, "OpenFileDialogSEConfig"), Project,
               Sub() Run(Ctl(Of Button)(F, "Button_SEnergyConfigFile"), "OnClick", EventArgs.Empty))
        Assert.Equal(Project, Ctl(Of TextBox)(F, "TextBox_SEnergyConfigFile").Text)
        File.Delete(Project)
    End Sub
End Class
