''' <summary>
''' Finds and ends a running program by its file name, e.g. "BeVNC.exe".
''' </summary>
Public Class KillCE

    ''' <summary>
    ''' Returns the id of a running process of the program file FileName, or -1 when none runs.
    ''' The name is compared without its extension and case, as process names differ in that.
    ''' </summary>
    Public Function GetProcessID(ByVal FileName As String) As Integer
        Dim Name As String = IO.Path.GetFileNameWithoutExtension(FileName)
        For Each Proc As Process In Process.GetProcesses()
            ' A process that ends while the list is read has no name any more and is passed over.
            Try
                If String.Compare(IO.Path.GetFileNameWithoutExtension(Proc.ProcessName), Name, True) = 0 Then
                    Return Proc.Id
                End If
            Catch ex As InvalidOperationException
            End Try
        Next
        Return -1
    End Function

    ''' <summary>
    ''' Ends the process ProcessID and waits until it has ended; one that has ended meanwhile is
    ''' left as it is.
    ''' </summary>
    Public Sub Terminate(ByVal ProcessID As Integer)
        Try
            Dim Proc As Process = Process.GetProcessById(ProcessID)
            Proc.Kill()
            Proc.WaitForExit()
        Catch ex As InvalidOperationException
        Catch ex As ArgumentException
        End Try
    End Sub

End Class
