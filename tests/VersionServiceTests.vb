''' <summary>CheckVersion.Service1, the version service's client.</summary>
Public Class VersionServiceTests
    Inherits ProgramTest

    <Fact>
    Sub CheckVersionAnswersOneOnlyForAnOlderVersion()
        UseVersionService(NewerVersionService)
        Dim service As New CheckVersion.Service1()
        Assert.Equal("1", service.CheckVersion("1.0.0.0"))
        Assert.Equal("0", service.CheckVersion("2.0.0.0"))
        Dim pending As IAsyncResult = service.BeginCheckVersion("1.9.9.9", Nothing, Nothing)
        ' WaitOne returns false after 10 seconds, so a call that hangs fails here instead of
        ' blocking in EndCheckVersion.
        Assert.True(pending.AsyncWaitHandle.WaitOne(10000))
        Assert.Equal("1", service.EndCheckVersion(pending))
    End Sub

    <Fact>
    Sub CheckVersionThrowsWhenNoServiceAnswers()
        UseVersionService(1)
        ' ThrowsAny also passes for subclasses of WebException.
        Assert.ThrowsAny(Of WebException)(Function() New CheckVersion.Service1().CheckVersion("1.0.0.0"))
    End Sub
End Class
