' Stand-in for the Windows Installer automation object (ProgId "WindowsInstaller.Installer"),
' which only Windows has. Built in only off Windows, where CreateObject finds a class of the
' program by its ProgId. The program calls none of the real object's members, so it has none.
<System.Runtime.InteropServices.ProgId("WindowsInstaller.Installer")> _
Public Class WindowsInstaller
End Class
