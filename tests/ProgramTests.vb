<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

'Runs the program through its own entry point, on a thread of its own, as a user starts it.
Public Class ProgramTests

    ''' <summary>
    ''' Invokes the assembly entry point with an empty argument array; each test gets its own
    ''' thread, because a Thread can be started only once.
    ''' </summary>
    Private ReadOnly program As New Threading.Thread(Sub() GetType(RGB2Hex).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}}))

    Private Shared Sub WaitFor(condition As Func(Of Boolean))
        Dim watch = Diagnostics.Stopwatch.StartNew()
        ' Checks every 50 ms for up to 10 seconds.
        While Not condition() AndAlso watch.ElapsedMilliseconds < 10000
            Threading.Thread.Sleep(50)
        End While
        ' Checks once more after the loop, so a timeout fails the test instead of returning
        ' quietly.
        Assert.True(condition())
    End Sub

    Private Function StartProgram() As RGB2Hex
        ' Background, so a program that hangs cannot keep the test process alive; STA because
        ' Windows Forms needs it, and it must be set before Start.
        program.IsBackground = True
        program.SetApartmentState(Threading.ApartmentState.STA)
        program.Start()
        ' Waits only for the splash, so Single below requires exactly one RGB2Hex to be open by
        ' then.
        WaitFor(Function() Application.OpenForms.OfType(Of SplashScreen)().Any())
        Return Application.OpenForms.OfType(Of RGB2Hex)().Single()
    End Function

    <Fact>
    Public Sub StartShowsSplashThenRevealsMainWindow()
        Dim main = StartProgram()
        Dim splash = Application.OpenForms.OfType(Of SplashScreen)().Single()
        Assert.Equal("RGB Hex Calculator", splash.lblApplicationTitle.Text)
        Assert.Equal("Version (1.0)", splash.lblVersion.Text)
        Assert.Equal("Copyright © 2026", splash.lblCopyright.Text)
        Assert.Equal(New Drawing.Size(16, 16), main.Icon.Size)
        ' The main form stays fully transparent while the splash is up.
        Assert.Equal(0.0, main.Opacity)

        WaitFor(Function() Not Application.OpenForms.OfType(Of SplashScreen)().Any())
        Assert.Equal(1.0, main.Opacity)
        ' Close has to run on the program's own thread, hence Invoke; once main closes, the entry
        ' point returns and Join succeeds.
        main.Invoke(Sub() main.Close())
        Assert.True(program.Join(5000))
    End Sub

    <Fact>
    Public Sub ExitClosesTheProgram()
        Dim main = StartProgram()
        ' Waits until the main form is fully shown before using its menu.
        WaitFor(Function() main.Opacity = 1.0)
        main.Invoke(Sub() main.MenuItem2.PerformClick())
        Assert.True(program.Join(5000))
        ' Exiting must leave no form open at all.
        Assert.Empty(Application.OpenForms)
    End Sub

End Class
