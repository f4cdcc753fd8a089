Module Installer
    Public ReadOnly Property a()
        Get
            On Error Resume Next
            Err.Clear()
            ' Each read creates a new COM object, or returns Nothing if creation fails.
            a = CreateObject("WindowsInstaller.Installer")
            If Err.Number <> 0 Then
                a = Nothing
                Err.Clear()
            End If
        End Get
    End Property
End Module
