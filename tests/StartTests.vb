''' <summary>
''' Covers startup behaviour: the splash screen, single-instance start, the unhandled-exception
''' message and loading of the embedded zip library. Tests that need application events build a
''' MyApplication and call its non-public handlers through reflection instead of running the whole
''' app.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub ShowSplashReturnsWhenItsTimerClosesTheSplash()
        ' Expected to return only after the splash's own timer has hidden it, so the form is
        ' inspected afterwards.
        SiteLogsModule.subShowSplash()
        Assert.False(SiteLogsModule.frmSplash.Visible)
        Assert.Equal("Version " & GetType(SiteLogsModule).Assembly.GetName().Version.ToString(), SiteLogsModule.frmSplash.labelVersion.Text)
    End Sub

    <Fact>
    Public Sub SecondStartExitsWhileTheFirstKeepsRunning()
        Dim stringExe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SiteLogs.exe")
        ' Runs the built executable under mono as a separate process, and the quotes keep a path
        ' that contains spaces as one argument.
        Dim processFirst As Process = Process.Start("mono", """" & stringExe & """")
        Try
            ' Gives the first instance time to come up before the second one is launched.
            Threading.Thread.Sleep(5000)
            Dim processSecond As Process = Process.Start("mono", """" & stringExe & """")
            Assert.True(processSecond.WaitForExit(30000))
            Assert.False(processFirst.HasExited)
        Finally
            processFirst.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub UnhandledExceptionShowsItsMessage()
        Dim appSiteLogs As New Global.SiteLogs.My.MyApplication()
        Dim stringShown As String = Nothing
        subActWhenShown(Of Form)(Sub(frmMessage)
                                     ' Reads the message from the form's non-public msgbox_text
                                     ' field by reflection.
                                     stringShown = CStr(frmMessage.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(frmMessage))
                                     frmMessage.Close()
                                 End Sub)
        ' ExitApplication False keeps Application.Exit from closing the other tests' forms.
        GetType(ApplicationServices.WindowsFormsApplicationBase).GetMethod("OnUnhandledException", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(appSiteLogs, {New ApplicationServices.UnhandledExceptionEventArgs(False, New InvalidOperationException("log folder missing"))})
        Assert.Equal("UnHandled Exception caught by SiteLogs:" & Environment.NewLine & Environment.NewLine & "log folder missing", stringShown)
    End Sub

    <Fact>
    Public Sub StartupRegistersTheEmbeddedZipLibrary()
        Dim appSiteLogs As New Global.SiteLogs.My.MyApplication()
        ' Calls the Startup handler directly, which hooks CurrentDomain_AssemblyResolve into
        ' AssemblyResolve, the handler that the Finally block unhooks.
        GetType(Global.SiteLogs.My.MyApplication).GetMethod("MyApplication_Startup", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(appSiteLogs, {appSiteLogs, Nothing})
        Try
            Dim assemblyZip As Reflection.Assembly = Reflection.Assembly.Load("Ionic.Zip.Reduced")
            Assert.NotNull(assemblyZip.GetType("Ionic.Zip.ZipFile"))
            ' A second load must return the same assembly instance, and an unknown name must still
            ' fail with FileNotFoundException.
            Assert.Same(assemblyZip, Reflection.Assembly.Load("Ionic.Zip.Reduced"))
            Assert.Throws(Of IO.FileNotFoundException)(Function() Reflection.Assembly.Load("SiteLogs.Missing"))
        Finally
            ' Binds a delegate to the same instance and method so that RemoveHandler matches the
            ' one Startup added and later tests are not affected.
            RemoveHandler AppDomain.CurrentDomain.AssemblyResolve, DirectCast([Delegate].CreateDelegate(GetType(ResolveEventHandler), appSiteLogs, "CurrentDomain_AssemblyResolve"), ResolveEventHandler)
        End Try
    End Sub

End Class
