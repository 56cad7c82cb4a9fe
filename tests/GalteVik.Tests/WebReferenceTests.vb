Imports GalteVik
Imports OpenControlStandIn

''' <summary>
''' The ASMX proxy against the OPENcontrol stand-in, at the URL My.Settings gives.
''' </summary>
Public Class WebReferenceTests
    Implements IDisposable

    Private ReadOnly service As New OpenControlService("http://localhost:8080/")

    Public Sub Dispose() Implements IDisposable.Dispose
        service.Stop()
    End Sub

    <Fact>
    Public Sub SyncAndAsyncCallsReachTheService()
        Dim proxy As New WebReference.OPENcontrol()
        Assert.Equal("http://localhost:8080/", proxy.Url)
        Dim ec, en As UInteger
        Assert.Equal(1US, proxy.WriteVarWord(21, 1, 600, 2, New UShort() {7, 65535}, ec, en))
        Dim values As UShort() = Nothing
        Assert.Equal(1US, proxy.ReadVarWord(21, 1, 600, 2, values, ec, en))
        Assert.Equal(New UShort() {7, 65535}, values)

        Dim done As New Threading.ManualResetEvent(False)
        Dim result As WebReference.ReadVarWordCompletedEventArgs = Nothing
        AddHandler proxy.ReadVarWordCompleted, Sub(sender, e)
                                                   result = e
                                                   done.Set()
                                               End Sub
        proxy.ReadVarWordAsync(21, 1, 601, 1)
        Assert.True(done.WaitOne(20000))
        Assert.Null(result.Error)
        Assert.Equal(1US, result.Result)
        Assert.Equal(New UShort() {65535}, result.Value)

        ' PutFile comes from the piece of the proxy written for it.
        Assert.Equal(1US, proxy.PutFile("N1 M30", 6, "PROGRAMS\\ASMX.NC", ec, en))
        Assert.Equal(1US, proxy.SelectPartProgramFromDrive(1, "asmx.nc", ec, en))
        Assert.Equal(0US, proxy.SelectPartProgramFromDrive(1, "NONE.NC", ec, en))
        Assert.Equal(66UI, en)
    End Sub
End Class
