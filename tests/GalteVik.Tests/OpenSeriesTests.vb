Imports GalteVik
Imports CndexLinkDotNet
Imports OpenControlStandIn

''' <summary>
''' Open_Series against the OPENcontrol stand-in, started in this process on localhost:8080.
''' </summary>
Public Class OpenSeriesTests
    Implements IDisposable

    Private ReadOnly service As New OpenControlService("http://localhost:8080/")

    ''' <summary>
    ''' Stop is called here even when the test has already stopped the service itself, as the
    ''' session test does.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        service.Stop()
    End Sub

    ''' <summary>
    ''' The helper fails the test at once if no session opens, so the later asserts only run against
    ''' a connected client.
    ''' </summary>
    Private Function Opened() As Open_Series
        Dim nc As New Open_Series("localhost", False)
        Assert.True(nc.OpenSession())
        Return nc
    End Function

    <Fact>
    Public Sub SessionOpensInPhaseFourAndIsRefusedWhenNothingAnswers()
        Dim nc = Opened()
        Assert.True(nc.Connected)
        Assert.True(nc.CloseSession())
        Assert.False(nc.Connected)
        ' With the service stopped, a fresh client gets no answer: OpenSession returns False and
        ' Connected stays False.
        service.Stop()
        Dim lost As New Open_Series("localhost", False)
        Assert.False(lost.OpenSession())
        Assert.False(lost.Connected)
    End Sub

    <Fact>
    Public Sub EveryVariableKindIsWrittenAndReadBack()
        Dim nc = Opened()
        ' -2 is 0xFFFE in 16 bits, so bit 0 is clear and bit 1 is set, which is why bit 1 of the
        ' same variable reads back 1.
        Assert.True(nc.WriteShortVar(Var(10), -2))
        Assert.Equal(-2S, nc.ReadShortVar(Var(10)))
        Assert.Equal(1S, nc.ReadBoolVar(Var(10, 1)))
        Assert.True(nc.WriteBoolVar(Var(11, 4), 1))
        Assert.Equal(1S, nc.ReadBoolVar(Var(11, 4)))
        ' Setting only bit 4 gives 16 (2^4), which shows the word held 0 before.
        Assert.Equal(16S, nc.ReadShortVar(Var(11)))
        Assert.True(nc.WriteBoolVar(Var(11, 4), 0))
        Assert.Equal(0S, nc.ReadBoolVar(Var(11, 4)))
        Assert.True(nc.WriteDoubleVar(Var(3), 1.25))
        Assert.Equal(1.25, nc.ReadDoubleVar(Var(3)))
        Assert.True(nc.WriteVarE(Var(3), -7.5))
        Assert.Equal(-7.5, nc.ReadVarE(Var(3)))
        ' Double, E and L variables at the same address 3 are kept apart: after writing -7.5 and
        ' 99.0, the double still reads 1.25.
        Assert.True(nc.WriteVarL(Var(3), 99.0))
        Assert.Equal(99.0, nc.ReadVarL(Var(3)))
        Assert.Equal(1.25, nc.ReadDoubleVar(Var(3)))
        ' Only "ABC" is stored, and reading 10 characters back returns just those three.
        Assert.True(nc.WriteSCVar(2, 3, "ABCDEF"))
        Assert.Equal("ABC", nc.ReadSCVar(2, 10))
        Assert.Equal(0US, nc.ReadVarMW(Var(77)))
        Assert.Equal(0.0, nc.ReadVarSN(5))
        ' These are 16-bit two's-complement reinterpretations: -1 becomes 65535, 32768 becomes
        ' Short.MinValue, and 32767 is unchanged.
        Assert.Equal(65535US, nc.ShortToUShort(-1))
        Assert.Equal(Short.MinValue, nc.UShortToShort(32768US))
        Assert.Equal(32767S, nc.UShortToShort(32767US))
        nc.CloseSession()
    End Sub

    <Fact>
    Public Sub ProgramIsSentActivatedAndReadBack()
        Dim file As String = Path.GetTempFileName()
        ' The program uses LF line ends, and line N2 carries the DIS message that ReadDisMsg
        ' returns later.
        IO.File.WriteAllText(file, "N1 G0 X0" & vbLf & "N2 (DIS,""OPEN PART"")" & vbLf & "N3 M30" & vbLf)
        Dim nc = Opened()
        ' The file is copied as "open.nc" and is then activated and reported under the name
        ' PROGRAMS\OPEN.NC.
        Assert.Equal(1S, nc.CopyFileToNC("", file, "open.nc"))
        Assert.Equal(1S, nc.ActivatePP("PROGRAMS\OPEN.NC"))
        Assert.Equal("PROGRAMS\OPEN.NC", nc.GetActivePP(1))
        ' The array has eight slots but the program has three lines, so the remaining five come
        ' back as empty strings.
        Dim lines(7) As String
        Assert.True(nc.ReadPPLines(1, lines, 0, 0))
        Assert.Equal(New String() {"N1 G0 X0", "N2 (DIS,""OPEN PART"")", "N3 M30", "", "", "", "", ""}, lines)
        Assert.Equal("OPEN PART", nc.ReadDisMsg())
        Dim info As New Cndex.GETINFO1DATA
        Assert.True(nc.NcInfo1(info))
        ' An exact string match means the name array holds only the name's bytes, with no padding.
        Assert.Equal("PROGRAMS\OPEN.NC", Text.Encoding.ASCII.GetString(info.main_progr_name))

        ' A failed activation returns 0, sets ErrClass 4, ErrNum 66 and a message with a trailing
        ' space, and leaves the earlier program active.
        Assert.Equal(0S, nc.ActivatePP("MISSING.NC"))
        Assert.Equal(4L, nc.ErrClass)
        Assert.Equal(66L, nc.ErrNum)
        Assert.Equal("Error on activating part-program ", nc.ErrMsg)
        Assert.Equal("PROGRAMS\OPEN.NC", nc.GetActivePP(1))
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub ModeAndStateAreReadFromNcInfo1()
        Dim nc = Opened()
        ' A fresh process reports reset, and selecting AUTO takes it out of reset.
        Assert.True(nc.IsResetStatus(3))
        Assert.True(nc.SetAutoMode(3))
        Assert.Equal(CByte(ComCNOsai.AUTO), nc.GetModeSelected(3))
        Assert.False(nc.IsResetStatus(3))
        Dim info As New Cndex.GETINFO1DATA
        Assert.True(nc.NcInfo1(info, 3))
        Assert.Equal(CByte(ComCNOsai.AUTO), info.mode_select)
        Assert.Equal(ComCNOsai.IDLE_, nc.GetMachineStatus(3))
        Assert.Equal(ComCNOsai.IDLE_, nc.NcInfo1Open(Nothing, 3).GetInfo.status)
        Assert.Equal(100US, nc.GetFeedOverride(3))
        Assert.Equal(100US, nc.GetSpeedOverride(3))
        Assert.Equal(100US, nc.GetRapidOverride(3))
        Assert.Equal(0.0, nc.GetActualTool(3))
        ' Of the two values set for process 3, GetActualTool returns the first, 4.0.
        service.SetTools(3, 4.0, 7.0)
        Assert.Equal(4.0, nc.GetActualTool(3))
        Assert.Equal(0US, nc.GetActualCorr(3))
        Assert.Equal(0.0, nc.GetProgrammedFeed(3))
        Assert.Equal(0.0, nc.GetActualSpeed(3))
        ' Process 1 is untouched by the changes made to process 3, so its tool length and diameter
        ' are still 0.
        Assert.Equal(0.0, nc.GetActualToolLen(1))
        Assert.Equal(0.0, nc.GetActualToolDiam2(1))
        nc.CloseSession()
        ' Once the session is closed, a read returns CRASHVALUE rather than throwing.
        Assert.Equal(CShort(ComCNOsai.CRASHVALUE), nc.ReadShortVar(Var(1)))
    End Sub

    <Fact>
    Public Sub ProxyCallsTheServiceDirectly()
        ' "OPENcontrol" names the client endpoint configuration that the WCF proxy is built from.
        Dim client As New OpenControl.OPENcontrolPortTypeClient("OPENcontrol")
        Dim request As New OpenControl.WriteVarWord With {.Code = 21, .Process = 1, .Index = 900, .NumVar = 1, .Value = New UShort() {321}}
        Assert.Equal(1US, client.WriteVarWord(request).retval)
        Dim reply = client.ReadVarWord(New OpenControl.ReadVarWord With {.Code = 21, .Process = 1, .Index = 900, .NumVar = 1})
        Assert.Equal(New UShort() {321}, reply.Value)
        ' BootReboot must come back as a SOAP fault, and Abort then ends the client without a
        ' graceful close.
        Assert.Throws(Of ServiceModel.FaultException)(Sub() client.BootReboot(New OpenControl.BootReboot))
        client.Abort()
    End Sub
End Class
