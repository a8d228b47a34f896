''' <summary>
''' The buttons that start the panel's tools, and VNC "start now" through KillCE and RunCE, on
''' the tool stand-ins of stubs/panel.sh.
''' </summary>
Public Class ToolTests
    <Fact>
    Public Sub CalibrationAndOrientationStartTheirTools()
        Dim F As Form_Main = LoadMain()
        ' Lines counts the log before the click, so each new start is looked for at the next
        ' index; ToolLog is called with the line count the log should reach.
        Dim Lines As Integer = ToolLog(0).Length
        ' OnClick is run directly with EventArgs.Empty, so the button's handler runs without a
        ' real click.
        Run(Ctl(Of Button)(F, "Button_DisplayCalibration"), "OnClick", EventArgs.Empty)
        Assert.Equal("TSCAL.EXE", ToolLog(Lines + 1)(Lines).Trim())
        Run(Ctl(Of Button)(F, "Button_DisplayOrientation"), "OnClick", EventArgs.Empty)
        Assert.Equal("ROTATE.EXE", ToolLog(Lines + 2)(Lines + 1).Trim())
    End Sub

    ''' <summary>
    ''' The id of the running VNC stand-in once it is another than Other; it starts after its log line.
    ''' </summary>
    Shared Function Running(ByVal Kill As KillCE, ByVal Other As Integer) As Integer
        ' Polls up to 50 times at 50 ms, about 2.5 s, until an id other than -1 and Other appears;
        ' on timeout it returns the last id, which may still be -1 or Other.
        Dim Id As Integer = Kill.GetProcessID("BeVNC.exe")
        For i As Integer = 1 To 50
            If Id <> -1 AndAlso Id <> Other Then Exit For
            Threading.Thread.Sleep(50)
            Id = Kill.GetProcessID("BeVNC.exe")
        Next
        Return Id
    End Function

    <Fact>
    Public Sub VNCStartsAndAsksBeforeEndingARunningOne()
        Dim Kill As New KillCE
        Dim F As Form_Main = LoadMain()
        ' Fixed ports and passwords make the logged command line predictable: "BeVNC.exe 5901 5801
        ' read full".
        Ctl(Of NumericUpDown)(F, "NumericUpDown_VNCPortClient").Value = 5901
        Ctl(Of NumericUpDown)(F, "NumericUpDown_VNCPortWeb").Value = 5801
        Ctl(Of TextBox)(F, "TextBox_VNCPWRead").Text = "read"
        Ctl(Of TextBox)(F, "TextBox_VNCPWFull").Text = "full"
        Dim Start As Action = Sub() Run(Ctl(Of Button)(F, "Button_VNCStart"), "OnClick", EventArgs.Empty)
        ' The test needs no server running at the start, or the first click would ask instead of
        ' starting.
        Assert.Equal(-1, Kill.GetProcessID("BeVNC.exe"))
        Dim Lines As Integer = ToolLog(0).Length
        Try
            Start()
            Assert.Equal("BeVNC.exe 5901 5801 read full", ToolLog(Lines + 1).Last())
            ' Passing -1 as Other accepts any running process.
            Dim First As Integer = Running(Kill, -1)
            Assert.NotEqual(-1, First)

            ' A second start while one runs asks this question; Cancel must leave the log and the
            ' running process as they were.
            Assert.Equal("Der VNC-Server läuft bereits. Beenden und neu starten?", Answer({"Cancel"}, Start))
            ' The pause gives a wrongly started tool time to write its line before the count is
            ' checked.
            Threading.Thread.Sleep(300)
            Assert.Equal(Lines + 1, ToolLog(0).Length)
            Assert.Equal(First, Kill.GetProcessID("BeVNC.exe"))

            ' OK ends the running server and starts a new one, which logs a second line and gets a
            ' different id.
            Answer({"OK"}, Start)
            Assert.Equal(Lines + 2, ToolLog(Lines + 2).Length)
            Dim Second As Integer = Running(Kill, First)
            Assert.NotEqual(-1, Second)
            Assert.NotEqual(First, Second)
        Finally
            ' Every matching process is terminated until none is left, so no server outlives the
            ' test even when an assertion fails.
            Dim Id As Integer = Kill.GetProcessID("BeVNC.exe")
            While Id <> -1
                Kill.Terminate(Id)
                Id = Kill.GetProcessID("BeVNC.exe")
            End While
        End Try
    End Sub
End Class
