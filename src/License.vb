''' <summary>
''' Licence check of the configurator: it is licensed for the web panel's own platform only.
''' </summary>
Public Class License

    ''' <summary>
    ''' True only when the program runs on the panel's platform, Windows CE. On a PC or any other
    ''' platform it returns False, whatever ExeName is.
    ''' </summary>
    Public Function CheckPlatform(ByVal ExeName As String) As Boolean
        Return (Environment.OSVersion.Platform = PlatformID.WinCE)
    End Function

End Class
