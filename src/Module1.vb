Module Module1
    ' Set by the main form once it has loaded; SplashScreen1's timer stops when it reads True.
    Public StopSplash As Boolean = False
End Module
