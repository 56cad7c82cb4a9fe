Imports GalteVik
Imports CndexLinkDotNet

''' <summary>
''' Drives one session to CNC01 through ComCNOSAIVB6 and checks that each value comes back through
''' the class's own readers. Some values are written by the class and some are planted through the
''' DLL's setters: short words and single bits, MW words, SC text, E and SN values, then process
''' mode and status. After CloseSession it checks the failure path: the error value, the exact error
''' text, a refused second close and a machine status of 255.
''' </summary>
Public Class ComCNOSAIVB6Tests
    <Fact>
    Public Sub NativeRouteReadsAndWritesTheController()
        Dim nc As New ComCNOSAIVB6("CNC01", False)
        Assert.True(nc.OpenSession())
        Dim v As ComCNOsai.stVAR
        v.nAddress = 300
        Assert.True(nc.WriteShortVar(v, -77))
        Assert.Equal(-77S, nc.ReadShortVar(v))
        ' -77 is 0xFFB3. The test expects nBit 5 to clear the bit worth 16, leaving 0xFFA3 = -93,
        ' so bits count from 1 here and nBit 0 reads the whole word again.
        v.nBit = 5
        Assert.True(nc.WriteShortVar(v, 0))
        v.nBit = 0
        Assert.Equal(CShort(-77 And Not 16), nc.ReadShortVar(v))

        ' MW words (code 20), E and SN values are put there through the DLL's own setters.
        Dim ec, en As Integer
        For i As Short = 0 To 3
            Dim d As CndexLinkUserVB6.PLVARDESC
            d.Code = 20
            d.Index = 500 + i
            Assert.NotEqual(0S, CndexLinkUserVB6.SetPLVarWord_C(nc.SessionOpened, 1, d, 10 * i + 1S, ec, en))
        Next
        Dim words(3) As Short
        Assert.True(nc.ReadMultipleVarMW(500, words, 4))
        Assert.Equal(New Short() {1, 11, 21, 31}, words)

        ' Length 4 keeps ABCD of ABCDEFG; TrimEnd drops any padding the reads return.
        Assert.True(nc.WriteSCVar(3, 4, "ABCDEFG"))
        Assert.Equal("ABCD", nc.ReadSCVar(3, 50).TrimEnd())
        Assert.Equal("AB", nc.ReadSCVar(3, 2).TrimEnd())

        Assert.NotEqual(0S, CndexLinkUserVB6.SetVarE_C(nc.SessionOpened, 1, 12, 1, 4.5, ec, en))
        Assert.NotEqual(0S, CndexLinkUserVB6.SetVarSN_C(nc.SessionOpened, 1, 13, 1, -0.25, ec, en))
        v.nAddress = 12
        Assert.Equal(4.5, nc.ReadVarE(v))
        Assert.Equal(-0.25, nc.ReadVarSN(13))

        Assert.NotEqual(0S, CndexLinkUserVB6.SetProcessMode_C(nc.SessionOpened, 1, ComCNOsai.AUTO, ec, en))
        Assert.Equal(CByte(ComCNOsai.AUTO), nc.GetModeSelected())
        Dim proc As New Cndex.PROCDATA
        Assert.True(nc.NcProcessStatus(proc))
        Assert.Equal(CShort(ComCNOsai.AUTO), proc.Mode)
        Assert.Equal(CShort(ComCNOsai.IDLE_), proc.Status)
        Assert.Equal(ComCNOsai.IDLE_, nc.GetMachineStatus())
        Dim info As New Cndex.GETINFO1DATA
        Assert.True(nc.NcInfo1(info))
        Assert.Equal(CByte(ComCNOsai.AUTO), info.mode_select)

        Assert.True(nc.CloseSession())
        Assert.False(nc.Connected)
        Assert.Equal(CShort(ComCNOsai.ERRORVALUE), nc.ReadShortVar(v))
        Assert.Equal("Error on GetPLVarWord_C" & vbCrLf & "Class:  10  Number: 0x3", nc.ErrMsg)
        Assert.False(nc.CloseSession())
        Assert.Equal(255, nc.GetMachineStatus())
    End Sub
End Class
