' Holds the program-wide state that the forms read and write: settings, licensing fields,
' log-search counters, paths and credentials, plus an MD5 hex helper and a splash-screen routine.
' The splash routine starts a WinForms timer and then shows the splash modally, so the timer's
' tick is what ends the modal loop. The timer and the form are kept in module fields so the tick
' handler can reach them.
Option Strict On : Option Explicit On   'Explicit On is the default add Explicit in 2010
Imports System.Security
Imports Microsoft.VisualBasic.FileIO

Module SiteLogsModule
    Public stringSiteLogsWebPageURL As String = "HTTP://belrorel.example/Products/SiteLogs/Products/SiteLogs/SiteLogs.html"
    Public stringSiteLogsVersionInfoURL As String = "HTTP://belrorel.example/sitelogsversioninfo.txt"
    Public stringSiteLogsSetupURL As String = "HTTP://belrorel.example/downloads_02/sitelogssetup.exe"
    ''' <summary>
    ''' The assembly version in four-part Major.Minor.Build.Revision form.
    ''' </summary>
    Public stringSiteLogsCurrentVersion As String = My.Application.Info.Version.ToString()
    Public int32SearchedLinesCounter As Int32 = 0
    Public int32SearchedLinesCounterFound As Int32 = 0
    Public stringLicensee As String = ""
    Public stringSerial As String = ""
    Public stringKeySources As String = ""
    Public booleanPasswordHidden As Boolean = True
    Public booleanCaseSensitive As Boolean = False
    Public booleanLicensed As Boolean = False
    Public booleanCSV As Boolean = False
    ''' <summary>
    ''' Interval of the splash timer. The tick only runs once the splash's UI thread is free again.
    ''' </summary>
    Public int32MillisecondsToDisplaySplashScreen As Integer = 3000
    Public frmSplash As SiteLogsSplash
    Public splashTimer As System.Windows.Forms.Timer

    ''' <summary>
    ''' Hashes the bytes of input as encoded by Encoding.Default, so non-ASCII text can hash
    ''' differently where that encoding differs. The result is always 32 lowercase hex characters.
    ''' </summary>
    Public Function funcGetMd5Hash(ByVal input As String) As String

        Dim i As Integer

        Dim md5Hash As System.Security.Cryptography.MD5 = _
        System.Security.Cryptography.MD5.Create()

        ' Convert the input string to a  byte array and compute the hash. 
        Dim data As Byte() = md5Hash.ComputeHash(Text.Encoding.Default.GetBytes(input))

        ' Create a new Stringbuilder to collect the bytes 
        ' and create a string.
        Dim sBuilder As New Text.StringBuilder()

        ' Loop through each byte of the hashed data  
        ' and format each one as a hexadecimal string.
        For i = 0 To data.Length - 1
            ' "x2" pads each byte to two lowercase digits, so 10 becomes "0a" and the 16 hash
            ' bytes give 32 characters.
            sBuilder.Append(data(i).ToString("x2"))
        Next i

        ' Return the hexadecimal string.
        Return sBuilder.ToString()
    End Function
    Public Sub subShowSplash()
        splashTimer = New System.Windows.Forms.Timer()
        AddHandler splashTimer.Tick, New EventHandler(AddressOf TimerTick)
        Application.DoEvents()
        splashTimer.Interval = int32MillisecondsToDisplaySplashScreen
        ' The timer must be running before ShowDialog, since nothing after that call runs until
        ' the splash closes.
        splashTimer.Start()
        frmSplash = New SiteLogsSplash()
        frmSplash.ShowDialog()
    End Sub
    Private Sub TimerTick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Stopping first keeps the timer from ticking again against the already closed form.
        splashTimer.Stop()
        frmSplash.Close()
    End Sub

    Public fileIn As String
    Public fileOut As String
    Public fileExt As String
    Public filePath As String
    Public arrayOfURLstrings As ArrayList
    Public stringLogLine As String
    Public stringFileExtension As String
    Public stringLocalFileDir As String
    Public stringRemoteURLwhereLogsAre As String
    Public stringLogsURL As String
    Public stringOutputFilePathNameExt As String
    Public stringSelectedViewer As String
    Public stringRemSiteUserName As String
    Public stringRemSiteUserPwd As String
    Public stringToSearchFor As String
    Public stringLocallySavedLogFile As String
    Public stringLocalPath As String
    Public Const stringconstGzExt As String = ".GZ"
    Public Const stringconstZipExt As String = ".ZIP"
    Public Const stringconstNotepad As String = "notepad.exe"
    Public Const stringconstWordpad As String = "wordpad.exe"
    Public Const stringALRORIOProductName As String = "SiteLogs"
    Public Const int32RegistrationKeyLength As Integer = 16
    Public Const int32OTPVolumeNameLength As Integer = 8
    Public Const int32TrialKeyLength As Integer = 37
    Public Const stringBaseHex As String = "0123456789ABCDEF"
    Public Const stringBaseGB As String = "$HJKLMNPRT?VWXYZ"
    ''' <summary>
    ''' The concatenation of stringBaseHex and stringBaseGB, so index 0 to 31 maps to exactly one
    ''' character.
    ''' </summary>
    Public Const stringBase32GB As String = "0123456789ABCDEF$HJKLMNPRT?VWXYZ"
    Public Const stringEnterYourURL As String = "Enter your FTP URL here"

End Module
