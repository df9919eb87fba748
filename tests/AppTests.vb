''' <summary>
''' Checks start-up through My.MyApplication: one test runs the application and closes the main
''' window from its own Load handler, and the other resolves a library by name, then inspects the
''' temp file and EmbeddedAssembly's cache.
''' </summary>
Public Class AppTests

    <Fact>
    Public Sub StartShowsSplashThenMainWindowAndEndsWhenItCloses()
        Dim app As New My.MyApplication()
        Dim main = My.MyProject.Forms.frmHaupt
        Dim splashShown As Boolean
        AddHandler main.Load, Sub()
                                  ' This is checked during Load, while the splash should still be
                                  ' showing.
                                  splashShown = TypeOf app.SplashScreen Is frmSplash AndAlso app.SplashScreen.Visible
                                  ' BeginInvoke defers the close until Load has returned, so Run
                                  ' can end and dispose the form.
                                  main.BeginInvoke(New Action(AddressOf main.Close))
                              End Sub
        app.Run(New String() {})
        Assert.True(splashShown)
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Public Sub BundledLibrariesAreAnsweredFromResources()
        Dim app As New My.MyApplication()
        Dim bundled = Assembly.Load("C1.Win.4, Version=0.0.0.0, Culture=neutral, PublicKeyToken=null")
        Assert.Equal(Path.Combine(Path.GetTempPath(), "C1.Win.4.dll"), bundled.Location)
        Assert.Same(bundled, EmbeddedAssembly.GetAssembly(bundled.FullName))
        Dim written = File.GetLastWriteTimeUtc(bundled.Location)
        ' A second start finds the same bytes in the temp folder and leaves the file as it is.
        app = New My.MyApplication()
        Assert.Equal(written, File.GetLastWriteTimeUtc(bundled.Location))
        Const missing = "C1.Missing.4, Version=0.0.0.0, Culture=neutral, PublicKeyToken=null"
        Assert.Null(EmbeddedAssembly.GetAssembly(missing))
        ' A name that is neither cached nor found on disk fails with FileNotFoundException.
        Assert.Throws(Of FileNotFoundException)(Function() Assembly.Load(missing))
    End Sub

End Class
