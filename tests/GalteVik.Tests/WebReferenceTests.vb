Imports GalteVik
Imports OpenControlStandIn

''' <summary>
''' The ASMX proxy against the OPENcontrol stand-in, at the URL My.Settings gives. Under Mono the
''' first ASMX proxy of a process swaps its configuration for the web one, after which WCF finds no
''' client endpoint: the proxy runs in an AppDomain of its own.
''' </summary>
Public Class WebReferenceTests
    <Fact>
    Public Sub SyncAndAsyncCallsReachTheService()
        Dim service As New OpenControlService("http://localhost:8080/")
        Dim setup As New AppDomainSetup With {.ApplicationBase = AppDomain.CurrentDomain.BaseDirectory,
                                              .ConfigurationFile = AppDomain.CurrentDomain.SetupInformation.ConfigurationFile}
        Dim domain As AppDomain = AppDomain.CreateDomain("asmx", Nothing, setup)
        Try
            CType(domain.CreateInstanceAndUnwrap(GetType(ProxyCalls).Assembly.FullName, GetType(ProxyCalls).FullName), ProxyCalls).Run()
        Finally
            AppDomain.Unload(domain)
            service.Stop()
        End Try
    End Sub
End Class

Public Class ProxyCalls
    Inherits MarshalByRefObject

    Public Sub Run()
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
