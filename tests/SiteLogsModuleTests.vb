''' <summary>
''' Pins funcGetMd5Hash to the standard MD5 digest written as lowercase hex.
''' </summary>
Public Class SiteLogsModuleTests

    <Fact>
    Public Sub GetMd5HashGivesLowercaseHex()
        Assert.Equal("900150983cd24fb0d6963f7d28e17f72", SiteLogsModule.funcGetMd5Hash("abc"))
    End Sub

End Class
