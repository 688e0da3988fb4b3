''' <summary>
''' Opens a web or mail address in the default browser or mail program. Mono on Linux does not
''' hand an address given to Process.Start on to the desktop, so there it goes to xdg-open.
''' </summary>
Module Browser

    Public Sub OpenAddress(ByVal Address As String)
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            System.Diagnostics.Process.Start("xdg-open", Address)
        Else
            System.Diagnostics.Process.Start(Address)
        End If
    End Sub

End Module
