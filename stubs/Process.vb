''' <summary>
''' Stand-in for System.Diagnostics.Process.Start(String), the one member the description panels'
''' links call: Mono 6.8's shell execute no longer hands an address to the desktop's opener (it
''' fails with "Cannot find the specified file"), so on Unix this hands the address to xdg-open
''' itself. Elsewhere the real Process.Start runs.
''' </summary>
Friend NotInheritable Class Process
    Shared Function Start(ByVal fileName As String) As System.Diagnostics.Process
        If Environment.OSVersion.Platform <> PlatformID.Unix Then Return System.Diagnostics.Process.Start(fileName)
        Return System.Diagnostics.Process.Start("xdg-open", """" & fileName & """")
    End Function
End Class
