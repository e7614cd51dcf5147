' Stand-in for Windows' winver.exe: shows the running system's version in a dialog titled "About Windows".
Module Winver
    Sub Main()
        MessageBox.Show(Environment.OSVersion.VersionString, "About Windows")
    End Sub
End Module
