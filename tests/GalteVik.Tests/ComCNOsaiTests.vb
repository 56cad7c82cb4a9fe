Imports GalteVik
Imports CndexLinkDotNet

''' <summary>
''' Checks ComCNOsai against the shared controller, one area per test: sessions, variables,
''' part-program files, modes, error texts, debug mode and the registry lookup. Most tests start
''' from Opened, which fails the test at once if no session opens, and they close the session at the
''' end. Values the class can only read are planted through Cndex calls on the same session handle.
''' Message boxes raised by failing calls are closed and collected by Boxes.CloseAll.
''' </summary>
Public Class ComCNOsaiTests
    Private Function Opened(Optional ByVal name As String = "CNC01") As ComCNOsai
        Dim nc As New ComCNOsai(name, False)
        Assert.True(nc.OpenSession())
        Return nc
    End Function

    <Fact>
    Public Sub SessionOpensRunsAndCloses()
        Dim nc = Opened()
        Assert.True(nc.Connected)
        Assert.True(nc.Is_NC_running())
        Assert.True(nc.CloseSession())
        Assert.False(nc.Connected)
        Assert.False(nc.Is_NC_running())
        Assert.False(nc.CloseSession())
        Assert.Contains("Error on closing session", nc.ErrMsg)
        ' An empty controller name is expected to fail to open.
        Assert.False(New ComCNOsai("", False).OpenSession())
    End Sub

    <Fact>
    Public Sub VariablesAreWrittenAndReadBack()
        Dim nc = Opened()
        Assert.True(nc.WriteShortVar(Var(100), -1234))
        Assert.Equal(-1234S, nc.ReadShortVar(Var(100)))
        Assert.True(nc.WriteBoolVar(Var(101, 3), 1))
        Assert.True(nc.WriteBoolVar(Var(101, 0), 1))
        Assert.Equal(1S, nc.ReadBoolVar(Var(101, 3)))
        ' Bits 3 and 0 set give 8 + 1 = 9; clearing bit 3 afterwards leaves 1.
        Assert.Equal(9S, nc.ReadShortVar(Var(101)))
        Assert.True(nc.WriteBoolVar(Var(101, 3), 0))
        Assert.Equal(0S, nc.ReadBoolVar(Var(101, 3)))
        Assert.Equal(1S, nc.ReadShortVar(Var(101)))
        Assert.True(nc.WriteDoubleVar(Var(5), 12.5))
        Assert.Equal(12.5, nc.ReadDoubleVar(Var(5)))
        Assert.True(nc.WriteVarE(Var(5), -3.25))
        Assert.Equal(-3.25, nc.ReadVarE(Var(5)))
        ' E and the double variable at address 5 are separate stores: writing E as -3.25 leaves
        ' the double at 12.5.
        Assert.Equal(12.5, nc.ReadDoubleVar(Var(5)))
        ' L 9 is field 2 of user-table record 3; L 8 (field 1) keeps its value.
        Assert.True(nc.WriteVarL(Var(8), 1.5))
        Assert.True(nc.WriteVarL(Var(9), 2.5))
        Assert.Equal(1.5, nc.ReadVarL(Var(8)))
        Assert.Equal(2.5, nc.ReadVarL(Var(9)))
        Dim table As New Cndex.USER_TABLE
        Dim ec, en As Integer
        ' Reading record 3 whole confirms that the two L writes landed in its user1 and user2
        ' fields.
        Assert.NotEqual(0S, New Cndex().GetUserTabRecord_C(nc.SessionOpened, 3, table, ec, en))
        Assert.Equal(1.5, table.user1)
        Assert.Equal(2.5, table.user2)
        ' Length 5 keeps HELLO of HELLO WORLD; the second read is cut to 2 characters.
        Assert.True(nc.WriteSCVar(7, 5, "HELLO WORLD"))
        Assert.Equal("HELLO", nc.ReadSCVar(7, 20))
        Assert.Equal("HE", nc.ReadSCVar(7, 2))
        ' MW words and SN values are the controller's own: put there through the library itself.
        Dim server As New Cndex()
        ' Code 20, process 1, index 40, three words: MW 40 to 42 hold 11, 22 and 33, so MW 41
        ' reads 22.
        Assert.NotEqual(0S, server.WriteVarWord_C(nc.SessionOpened, 20, 1, 40, 3, New Short() {11, 22, 33}, ec, en))
        ' Code 47, process 1, index 6, one value, which the test expects ReadVarSN(6) to find.
        Assert.NotEqual(0S, server.WriteVarDouble_C(nc.SessionOpened, 47, 1, 6, 1, New Double() {0.75}, ec, en))
        Assert.Equal(22US, nc.ReadVarMW(Var(41)))
        Assert.NotEqual(0S, server.WriteVarWord_C(nc.SessionOpened, 20, 1, 43, 1, New Short() {-2}, ec, en))
        ' -2 is 0xFFFE as a 16-bit word, so the unsigned read gives 65534.
        Assert.Equal(&HFFFEUS, nc.ReadVarMW(Var(43)))
        Dim words(2) As Short
        Assert.True(nc.ReadMultipleVarMW(40, words, 3))
        Assert.Equal(New Short() {11, 22, 33}, words)
        Assert.Equal(0.75, nc.ReadVarSN(6))
        nc.CloseSession()
    End Sub

    <Fact>
    Public Sub PartProgramIsCopiedActivatedStartedAndRemoved()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "galtevik-pp")
        Directory.CreateDirectory(folder)
        Dim program As String = "N10 G0 X0" & vbCrLf & "N20 (DIS,""PART 42"")" & vbCrLf & "N30 M30" & vbCrLf
        File.WriteAllText(Path.Combine(folder, "part.nc"), program)
        Dim nc = Opened()
        ' The program is 41 characters with its three CRLF pairs, and the copy returns that count.
        Assert.Equal(CShort(program.Length), nc.CopyFileToNC(folder, "part.nc", "PART42.NC"))
        ' ActivatePP reports success as -1; a missing program gives 0, as
        ' FailuresCarryTheirErrorText checks.
        Assert.Equal(-1S, nc.ActivatePP("PART42.NC"))
        Assert.Equal("PART42.NC", nc.GetActiveProgram(1))
        Assert.True(nc.StartPP())
        Assert.Equal(CByte(ComCNOsai.CYCLE_), nc.GetMachineStatus())
        ' The message is the quoted text of the DIS block in line N20.
        Assert.Equal("PART 42", nc.ReadDisMsg())
        Dim warning As String = Nothing
        Assert.True(nc.ReadWarning(warning))
        Assert.Equal("", warning)
        ' Copying back returns the same count, and the text matches with its CRLF pairs intact.
        Assert.Equal(CShort(program.Length), nc.CopyFileFromNc(folder, "PART42.NC", "back.nc"))
        Assert.Equal(program, File.ReadAllText(Path.Combine(folder, "back.nc")))
        Assert.Equal(1S, nc.DeleteFileOnNC("", "PART42.NC"))
        Dim result As Short
        ' The second delete finds no file; it raises exactly one message box, which CloseAll
        ' closes so the call returns.
        Dim shown = Boxes.CloseAll(Sub() result = nc.DeleteFileOnNC("", "PART42.NC"))
        Assert.True(result <= 0)
        Assert.Single(shown)
        Assert.Contains("Error on DeleteFileOnNC", nc.ErrMsg)
        nc.CloseSession()
    End Sub

    <Fact>
    Public Sub ModeIsSetAndReadBack()
        ' Uses the name CNC02 and process 2 throughout.
        Dim nc = Opened("CNC02")
        ' Process 2 counts as in reset before any mode is set, and no longer once AUTO is
        ' selected.
        Assert.True(nc.IsResetStatus(2))
        Assert.True(nc.SetMode(ComCNOsai.MDI, 2))
        Assert.Equal(CByte(ComCNOsai.MDI), nc.GetModeSelected(2))
        ' An MDI block holding a DIS call sets the message that ReadDisMsg(2) returns.
        Assert.True(nc.SetMdiString("(DIS,""FROM MDI"")", 2))
        Assert.Equal("FROM MDI", nc.ReadDisMsg(2))
        Assert.True(nc.SetAutoMode(2))
        Dim info As New Cndex.GETINFO1DATA
        Assert.True(nc.NcInfo1(info, 2))
        Assert.Equal(CByte(ComCNOsai.AUTO), info.mode_select)
        Assert.Equal(CByte(ComCNOsai.AUTO), nc.GetModeSelected(2))
        Assert.False(nc.IsResetStatus(2))
        Dim proc As New Cndex.PROCDATA
        Assert.True(nc.NcProcessStatus(proc, 2))
        Assert.Equal(CShort(ComCNOsai.AUTO), proc.Mode)
        Assert.Equal(CShort(ComCNOsai.IDLE_), proc.Status)
        Dim info2 As New Cndex.GETINFO2DATA
        Assert.True(nc.NcInfo2(info2, 2))
        ' One entry, for axis X, is asked for with PROGPOS, and its AxisName is checked.
        Dim axes(0) As Cndex.GETINTDATA
        Assert.True(nc.GetAxesValue(axes, AscW("X"c), ComCNOsai.PROGPOS, 2))
        Assert.Equal(CByte(AscW("X"c)), axes(0).AxisName)
        Assert.Equal(0.0, nc.GetActualToolLen(1))
        Assert.Equal(0.0, nc.GetActualToolDiam(1))
        Assert.Equal(0.0, nc.GetActualToolDiam2(1))
        nc.CloseSession()
    End Sub

    <Fact>
    Public Sub FailuresCarryTheirErrorText()
        Dim nc = Opened()
        ' Class 4, number 66 is the case whose message text names Part_program_not_found.
        Assert.False(nc.ActivateProgramOnNC("NOSUCH.NC"))
        Assert.Equal(4L, nc.ErrClass)
        Assert.Equal(66L, nc.ErrNum)
        Assert.Equal(Message.msg(errori.err_activate_program) & "NOSUCH.NC" & vbCrLf & "Part_program_not_found" & vbCrLf & vbCrLf & "( Class 4 err 66 )", nc.ErrMsg)
        ' Mode 99 is refused with class 10, number 4, which the message shows in hex.
        Assert.False(nc.SetMode(99))
        Assert.StartsWith(Message.msg(errori.err_set_mode), nc.ErrMsg)
        Assert.Contains("Class:  10  Number: 0x4", nc.ErrMsg)
        Assert.Equal(0S, nc.ActivatePP("NOSUCH.NC"))
        ' The calls below run on a closed session, so each returns its failure value: -999998.999
        ' for tool length, ERRORVALUE, -9999 for the message and Error for the program name.
        nc.CloseSession()
        Assert.False(nc.StartPP())
        Assert.Equal("Error on Cycle_C" & vbCrLf & vbCrLf & "Class:  3  Number: 0xA" & vbCrLf & vbCrLf & "SERVER error (class 2)", nc.ErrMsg)
        Assert.Equal(-999998.999, nc.GetActualToolLen(1))
        Assert.StartsWith(Message.msg(errori.err_nc_command), nc.ErrMsg)
        Assert.False(nc.SetMdiString("G0"))
        Assert.StartsWith(Message.msg(errori.err_nc_command), nc.ErrMsg)
        Assert.Equal(CShort(ComCNOsai.ERRORVALUE), nc.ReadShortVar(Var(1)))
        Assert.Equal("-9999", nc.ReadDisMsg())
        Assert.Equal("Error", nc.GetActiveProgram(1))
        Dim copied As Short
        ' A local file that doesn't exist fails with one message box and class 6 in ErrMsg.
        Dim shown = Boxes.CloseAll(Sub() copied = nc.CopyFileToNC(Path.GetTempPath(), "no-such-file.nc", "X.NC"))
        Assert.True(copied <= 0)
        Assert.Single(shown)
        Assert.Contains("Class:  6", nc.ErrMsg)
    End Sub

    <Fact>
    Public Sub DebugModeAnswersWithoutTheController()
        ' With debug True, the name NOWHERE still opens, and each call below gets the canned
        ' answer asserted without any controller.
        Dim nc As New ComCNOsai("NOWHERE", True)
        Assert.True(nc.OpenSession())
        Assert.Equal(1S, nc.ReadShortVar(Var(1)))
        Assert.True(nc.WriteShortVar(Var(1), 5))
        Assert.Equal("SC VAR - DEBUG", nc.ReadSCVar(1, 10))
        Assert.Equal(1S, nc.CopyFileToNC("", "a", "b"))
        Assert.Equal("OK", nc.GetActiveProgram(1))
        Assert.Equal(CByte(255), nc.GetModeSelected())
        Assert.Equal(10.0, nc.GetActualToolLen(1))
        Assert.Equal(-1S, nc.ActivatePP("ANY"))
        Assert.True(nc.CloseSession())
    End Sub

    <Fact>
    Public Sub WinNbiVersionComesFromTheRegistry()
        Dim store As String = Path.Combine(Path.GetTempPath(), "galtevik-registry-" & Guid.NewGuid().ToString("N"))
        ' Mono reads this variable to find where it keeps the registry, so under Mono the keys
        ' created here land in a throwaway folder.
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", store)
        Try
            ' A version key named 3.1.2 is expected to give dotNet True and version 3.1.2; a key
            ' named 3.05 gives False and 3.0.5.
            Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\OSAI\WinNBI\3.1.2").Close()
            Dim dotNet As Boolean = False
            Assert.True(ComCNOsai.GetWinnbi(dotNet))
            Assert.True(dotNet)
            Assert.Equal("3.1.2", ComCNOsai.GetWinnbi_version())
            Microsoft.Win32.Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\OSAI\WinNBI\3.1.2")
            Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\OSAI\WinNBI\3.05").Close()
            dotNet = False
            Assert.True(ComCNOsai.GetWinnbi(dotNet))
            Assert.False(dotNet)
            Assert.Equal("3.0.5", ComCNOsai.GetWinnbi_version())
        Finally
            ' Passing False means no exception if the subtree is already gone.
            Microsoft.Win32.Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\OSAI", False)
            If Directory.Exists(store) Then Directory.Delete(store, True)
        End Try
    End Sub
End Class
