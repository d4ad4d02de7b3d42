' Mono's System.Drawing (libgdiplus and fontconfig) is not thread-safe: the tests make their forms one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub ProgramStartsWithInfoSplashThenVCardReader()
        Dim app = vCardGenerator.My.MyProject.Application
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        app.GetType().GetMethod("OnCreateSplashScreen", flags).Invoke(app, Nothing)

        Assert.IsType(Of vCardGenerator.Form3)(app.GetType().GetProperty("MainForm", flags).GetValue(app))
        Assert.IsType(Of vCardGenerator.Form2)(app.SplashScreen)
    End Sub
End Class
