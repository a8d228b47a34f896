''' <summary>
''' Starts a program from a command line without waiting for it.
''' </summary>
Public Class RunCE

    ''' <summary>
    ''' The program is the head of CommandLine, in quotes when its path holds spaces; the rest
    ''' after one space are its arguments.
    ''' </summary>
    Public Sub Start(ByVal CommandLine As String)
        Dim FileName As String
        Dim Arguments As String = ""
        Dim k As Integer
        If CommandLine.StartsWith("""") Then
            k = CommandLine.IndexOf(""""c, 1)
            FileName = CommandLine.Substring(1, k - 1)
            k = k + 1
        Else
            k = CommandLine.IndexOf(" "c)
            If k = -1 Then k = CommandLine.Length
            FileName = CommandLine.Substring(0, k)
        End If
        If k < CommandLine.Length Then Arguments = CommandLine.Substring(k + 1)

        Dim processMain As New Process
        With processMain
            .EnableRaisingEvents = False
            .StartInfo.FileName = FileName
            .StartInfo.Arguments = Arguments
            .Start()
        End With
    End Sub

End Class
