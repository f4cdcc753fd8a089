Imports RaldaLia

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The forms run on the test's own thread; Wait pumps its messages until the condition holds.
Public Class RaldaLiaTests

    ''' <summary>
    ''' Pumps the form messages until done returns True or five seconds pass; a timeout does not
    ''' fail here, so the caller's next Assert reports it.
    ''' </summary>
    Private Shared Sub Wait(ByVal done As Func(Of Boolean))
        Dim clock = Stopwatch.StartNew()
        While Not done() AndAlso clock.ElapsedMilliseconds < 5000
            Application.DoEvents()
        End While
    End Sub

    <Fact>
    Public Sub StartShowsSplashThenMainFormAndSavesTheWindowOnShutdown()
        ' StopSplash is shared module state, and the tests run one after another, so each test
        ' resets it first.
        StopSplash = False
        Dim app = Global.RaldaLia.My.MyProject.Application
        Dim splashShown, splashGone As Boolean, closedSize As Size
        Dim clock = Stopwatch.StartNew()
        ' A Windows Forms timer ticks on the message loop that app.Run starts, so it can watch and
        ' drive the forms while Run blocks.
        Dim ticker As New Timer With {.Interval = 50}
        AddHandler ticker.Tick, Sub()
                                    If TypeOf app.SplashScreen Is SplashScreen1 AndAlso app.SplashScreen.Visible Then splashShown = True
                                    Dim main = app.ApplicationContext.MainForm
                                    ' Closes once the splash is gone, or after ten seconds anyway,
                                    ' so Run always returns and the asserts report what happened.
                                    If TypeOf main Is Form1 AndAlso main.Visible AndAlso (app.SplashScreen Is Nothing OrElse clock.ElapsedMilliseconds > 10000) Then
                                        ticker.Stop()
                                        splashGone = app.SplashScreen Is Nothing
                                        ' The size is set while the window is in the normal state,
                                        ' which is the only state in which FormClosing stores it.
                                        main.Size = New Size(432, 321)
                                        closedSize = main.Size
                                        main.Close()
                                    End If
                                End Sub
        ticker.Start()
        app.Run(New String() {})

        Assert.True(splashShown)
        Assert.True(splashGone)
        Assert.True(StopSplash)
        ' Reload drops in-memory values and reads the stored ones, so this passes only if shutdown
        ' saved Groesse.
        Global.RaldaLia.My.Settings.Reload()
        Assert.Equal(closedSize, Global.RaldaLia.My.Settings.Groesse)
    End Sub

    <Fact>
    Public Sub SplashStopsOnStopSplashAndStopMeAndFadesOutOnClose()
        StopSplash = False
        Using splash As New SplashScreen1()
            splash.Show()
            ' Opacity between zero and one means the fade-in has started but not finished.
            Wait(Function() splash.Opacity > 0)
            Assert.True(splash.Opacity < 1)
            Assert.True(splash.TopMost)

            StopSplash = True
            Wait(Function() Not splash.Timer1.Enabled)
            Assert.False(splash.Timer1.Enabled)
            Assert.False(splash.TopMost)

            ' The timer is turned back on so that StopMe alone must stop it.
            splash.Timer1.Enabled = True
            splash.StopMe()
            Assert.False(splash.Timer1.Enabled)

            splash.Close()
            Assert.Equal(0.0, splash.Opacity)
        End Using
    End Sub

    <Fact>
    Public Sub MainFormTakesBackTheSizeAndPlaceThatItWasClosedAt()
        Dim settings = Global.RaldaLia.My.Settings
        ' An empty Groesse makes Form1_Load skip restoring, so the first form opens where it would
        ' by default.
        settings.Groesse = Size.Empty
        settings.Posi = Point.Empty
        Using main As New Form1()
            main.Show()
            main.Size = New Size(420, 300)
            main.Location = New Point(33, 44)
            main.Close()
        End Using
        ' Save then Reload takes the values through storage, just as a restart would.
        settings.Save()
        settings.Reload()

        Using main As New Form1()
            main.Show()
            Assert.Equal(New Size(420, 300), main.Size)
            Assert.Equal(New Point(33, 44), main.Location)
        End Using
    End Sub

    <Fact>
    Public Sub EachReadOfInstallerGivesANewObject()
        ' Each read of InstallerObject creates a new object of the class registered under the
        ' installer ProgId.
        Dim first = Installer.InstallerObject
        Dim second = Installer.InstallerObject
        Assert.IsType(Of WindowsInstaller)(first)
        Assert.NotSame(first, second)
    End Sub

End Class
