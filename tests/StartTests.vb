''' <summary>
''' Runs the real start-up through AppMy.Application.Run, which blocks until the message loop ends.
''' A timer polls the open forms every 100 ms to record the splash's version label and close Home,
''' which ends the run. The test then checks the recorded text and that the stamped setting
''' survived.
''' </summary>
<TestFixture>
Public Class StartTests
    ' The program's own start: My.Application shows the splash, then Home; closing Home ends the
    ' run and saves the settings.
    <Test>
    Public Sub StartShowsSplashThenHomeAndSavesSettingsOnExit()
        Dim splashText As String = Nothing
        Dim homeShown As Boolean
        ' A fresh GUID ensures that a value saved by an earlier run cannot pass the check.
        Dim stamp As String = Guid.NewGuid().ToString()
        AppMy.Settings.number = stamp
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms
                    ' Overwritten on every tick while the splash is visible, so it holds the last
                    ' text it showed.
                    If TypeOf f Is SplashScreen1 AndAlso f.Visible Then splashText = DirectCast(f, SplashScreen1).Label5.Text
                    If TypeOf f Is Home AndAlso f.Visible Then
                        homeShown = True
                        timer.Stop()
                        f.Close()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        AppMy.Application.Run(New String() {})

        Dim v = GetType(Home).Assembly.GetName().Version
        Assert.AreEqual("Version: " & v.ToString(), splashText)
        Assert.IsTrue(homeShown)
        AppMy.Settings.number = ""
        ' Blanking the value before Reload shows that it comes back from storage rather than from
        ' memory.
        AppMy.Settings.Reload()
        Assert.AreEqual(stamp, AppMy.Settings.number)
    End Sub
End Class
