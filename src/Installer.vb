''' <summary>
''' Exposes a read-only property that creates the Windows Installer COM object on each read,
''' returning Nothing if creation fails.
''' </summary>
Module Installer
    Public ReadOnly Property InstallerObject()
        Get
            On Error Resume Next
            Err.Clear()
            InstallerObject = CreateObject("WindowsInstaller.Installer")
            If Err.Number <> 0 Then
                InstallerObject = Nothing
                Err.Clear()
            End If
        End Get
    End Property
End Module
