Public Class DeclarerTests
    <Fact>
    Public Sub ProductLineReadsThisYearAndFullVersion()
        ' The expected end year comes from the current clock.
        Assert.Equal($"2021-{Now.Year}", copyright)
        Assert.Equal("1.0.001", $"{MAIN_VER}.{BUILD_VER}")
    End Sub
End Class
