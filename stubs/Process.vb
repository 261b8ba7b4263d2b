' Stand-in for one member of Mono's System.dll: Process.Start(fileName) with a web address.
' Mono finds xdg-open for the address, then throws Win32Exception "Cannot find the specified file"
' without running it, and the program ends at a click on a website link. This member hands the
' address to the system as before and, where Mono throws, to xdg-open itself.
Friend Class Process

    ''' <summary>
    ''' Opens the address with the program the desktop names for it.
    ''' </summary>
    Public Shared Function Start(ByVal fileName As String) As System.Diagnostics.Process
        Try
            Return System.Diagnostics.Process.Start(fileName)
        Catch ex As System.ComponentModel.Win32Exception
            Return System.Diagnostics.Process.Start("xdg-open", fileName)
        End Try
    End Function
End Class
