Imports System.IO
Imports GalteVik

''' <summary>
''' What a shop-floor program does with GalteVik: reads its settings, opens the link they choose,
''' sends a part program to the controller (the native CndexLink.DLL route sends none), activates it
''' and reads back what the controller says.
''' Usage: GalteVik.Example.exe part-program-file
''' </summary>
Module Program

    ''' <summary>
    ''' Main returns 2 when the argument count is wrong, 1 when a step fails (through Failed), and 0
    ''' after the NC state is read and the session is closed.
    ''' </summary>
    Function Main(ByVal args As String()) As Integer
        If args.Length <> 1 Then
            Console.WriteLine("usage: GalteVik.Example.exe part-program-file")
            Return 2
        End If
        ' The link choice and the node name below come from values this call loads, so it must run
        ' first.
        IniRead.Ini_read()

        Dim nc As ComCNOsai
        Dim dotNet As Boolean = False
        ' Open_Series is used when b_open_control is set. ComCNOsai is used only when GetWinnbi
        ' succeeds, reports dotNet as True, and S10WLK32 is not forced. Every other case gets
        ' ComCNOSAIVB6.
        If IniRead.b_open_control Then
            nc = New Open_Series(IniRead.szNameNC, IniRead.b_debug)
        ElseIf ComCNOsai.GetWinnbi(dotNet) AndAlso dotNet AndAlso Not IniRead.b_force_S10WLK32 Then
            nc = New ComCNOsai(IniRead.szNameNC, IniRead.b_debug)
        Else
            nc = New ComCNOSAIVB6(IniRead.szNameNC, IniRead.b_debug)
        End If
        Console.WriteLine("link: " & nc.GetType().Name & " to " & IniRead.szNameNC)

        If Not nc.OpenSession() Then Return Failed(nc, "open a session on " & IniRead.szNameNC)
        If TypeOf nc Is ComCNOSAIVB6 Then
            Console.WriteLine("part programs: this route sends none")
        Else
            Dim file As String = Path.GetFullPath(args(0))
            ' The name sent to the NC is the bare file name in upper case, so "C:\jobs\part1.nc"
            ' gives "PART1.NC".
            Dim name As String = Path.GetFileName(file).ToUpperInvariant()
            ' A result of zero or less counts as a failed copy.
            If nc.CopyFileToNC(Path.GetDirectoryName(file), file, name) <= 0 Then Return Failed(nc, "copy " & name)
            If nc.ActivatePP(name) = 0 Then Return Failed(nc, "activate " & name)
            Dim active As String = If(TypeOf nc Is Open_Series, DirectCast(nc, Open_Series).GetActivePP(1), nc.GetActiveProgram(1))
            Console.WriteLine("active program: " & active)
        End If
        Dim state As ComCNOsai.stVAR
        state.nAddress = IniRead.nVar_NC_state
        Console.WriteLine("NC state (" & IniRead.nVar_NC_state & "): " & nc.ReadShortVar(state))
        nc.CloseSession()
        Return 0
    End Function

    ''' <summary>
    ''' Closes the session before returning 1, so each failed step ends the link as well.
    ''' </summary>
    Private Function Failed(ByVal nc As ComCNOsai, ByVal what As String) As Integer
        Console.WriteLine("failed to " & what & ": " & nc.ErrMsg)
        nc.CloseSession()
        Return 1
    End Function

End Module
