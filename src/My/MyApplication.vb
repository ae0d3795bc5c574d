Imports System.IO
Namespace My
Partial Class MyApplication
    Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
        SiteLogsModule.subShowSplash()
        AddHandler AppDomain.CurrentDomain.AssemblyResolve, New ResolveEventHandler(AddressOf CurrentDomain_AssemblyResolve)
    End Sub
    Private Function CurrentDomain_AssemblyResolve(ByVal sender As Object, ByVal e As ResolveEventArgs) As System.Reflection.Assembly
        'load the Ionic.Zip.dll, once, and for no other assembly
        If New System.Reflection.AssemblyName(e.Name).Name <> "Ionic.Zip.Reduced" Then Return Nothing
        ' Static keeps the loaded assembly across calls, so later resolve requests return the same
        ' instance instead of loading another copy.
        Static assemblyZip As System.Reflection.Assembly
        If assemblyZip IsNot Nothing Then Return assemblyZip

        ' A stream that we will load the file into
        Dim AssemblyDataStream As Stream = System.Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream("SiteLogs.Ionic.Zip.Reduced.dll")

        'Load the file into the stream
        Dim AssemblyData(AssemblyDataStream.Length) As Byte
        AssemblyDataStream.Read(AssemblyData, 0, AssemblyDataStream.Length)
        AssemblyDataStream.Close()

        ' Loading from a byte array means the assembly has no file on disk.
        assemblyZip = System.Reflection.Assembly.Load(AssemblyData)
        Return assemblyZip

    End Function
    Private Sub MyApplication_StartupNextInstance(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupNextInstanceEventArgs) Handles Me.StartupNextInstance
        ' Raised in the already running instance when another launch is attempted.
        MessageBox.Show("An Instance of SiteLogs is already running", "Second Instance", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
    Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
        ' Only the exception message is shown, not its stack trace.
        MessageBox.Show("UnHandled Exception caught by SiteLogs:" & Environment.NewLine & Environment.NewLine & _
                        e.Exception.Message, "UnHandled Exception", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
End Class
End Namespace
