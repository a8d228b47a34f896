''' <summary>
''' Checks the licence gate at start: the platform check refuses on the test machine, a plainly
''' shown form then sets NoLicense and disposes itself, and LoadMain's form completes
''' initialisation.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub CheckPlatformRefusesOnThisMachine()
        Assert.False(New License().CheckPlatform("WebPanelConfig.exe"))
    End Sub

    <Fact>
    Public Sub RefusedStartClosesTheForm()
        Dim F As New Form_Main()
        F.Show()
        For i As Integer = 1 To 20
            Application.DoEvents()
        Next
        Assert.True(CBool(GetMember(F, "NoLicense")))
        Assert.True(F.IsDisposed)
    End Sub

    <Fact>
    Public Sub LoadStepsRunBehindTheLicence()
        Dim F As Form_Main = LoadMain()
        Assert.True(CBool(GetMember(F, "Init_Complete")))
        Assert.EndsWith(" [1.5]", F.Text)
    End Sub
End Class
