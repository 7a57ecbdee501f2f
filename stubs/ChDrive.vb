' STAND-IN (stubs/): replaces the VB runtime's ChDrive for this program. On a system without drive
' letters (Mono on Linux) Microsoft.VisualBasic.FileSystem.ChDrive throws an ArgumentException for a
' path such as /opt/telrato; there is no drive to change, so only a path with a drive letter is passed
' on to the runtime.
Module mdl_cbc_stub_chdrive

    Public Sub ChDrive(ByVal sDrive As String)
        If sDrive Like "[A-Za-z]:*" Then Microsoft.VisualBasic.FileSystem.ChDrive(sDrive)
    End Sub

End Module
