Public Class SmokeTests
    <Fact>
    Public Sub Builds()
        Assert.Contains("desktoprose.mdb", Connection.ASConnection)
    End Sub
End Class
