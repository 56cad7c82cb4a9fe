' Wraps a controller's OPENcontrol web-service client (System.ServiceModel) behind the ComCNOsai
' base class. Each variable, mode, status, tool-offset and file operation becomes one request and
' response exchange. OpenSession must run first: it builds the OsaiServer client that every other
' method calls, and sets Connected only when the reported boot phase is the system-up phase. Each
' method fills a request object with a variable Code, an index and a process number, sends it, and
' treats retval > 0 as success. On failure many methods copy ErrClass and ErrNum from the response
' into inherited error fields and return a fixed sentinel value, and every variable write and
' ReadSCVar skip the controller entirely when Debug is set.
Imports CndexLinkDotNet.DependencyAttribute
Imports CndexLinkDotNet
Imports System.ServiceModel
Imports System.Drawing
Imports System.Text

Public Class Open_Series
    Inherits ComCNOsai
    ''' <summary>
    ''' Service client used by every call in the class; it stays Nothing until OpenSession runs, and
    ''' each OpenSession call replaces it with a fresh instance.
    ''' </summary>
    Dim OsaiServer As OpenControl.OPENcontrolPortTypeClient

    ''' <summary>
    ''' Variable code shared by ReadVarL and WriteVarL, so the two always address the same
    ''' variables; changing it here moves both together.
    ''' </summary>
    Public Const L_CODE As Integer = 145
    Const NO_ERROR As UInt16 = 1
    Dim PhaseCN As Integer
    Dim ProcessCN As Integer
    ''' <summary>
    ''' Passes the address, debug flag and version straight to the base class; sVersion is 2 when
    ''' the caller omits it.
    ''' </summary>
    Sub New(ByVal szAddress As String, ByVal bIsDebug As Boolean, Optional ByVal sVersion As Short = 2)
        MyBase.New(szAddress, bIsDebug, sVersion)
    End Sub

    ''' <summary>
    ''' Builds a new client on every call, then uses a boot-phase query as the connectivity probe.
    ''' Connected is cleared first, so any path that does not pass the phase check returns False.
    ''' </summary>
    Public Overrides Function OpenSession() As Boolean
        Connected = False
        ' "OPENcontrol" is the endpoint configuration name looked up in the application config,
        ' and the address given here overrides its address with NomeCn on port 8080.
        OsaiServer = New OpenControl.OPENcontrolPortTypeClient("OPENcontrol", "http://" + NomeCn + ":8080")
        ' A freshly constructed WCF client is in the Created state, and WCF opens the channel
        ' implicitly on the first operation, so no explicit Open call is made.
        If OsaiServer.State = CommunicationState.Created Then
            Try
                ' Any exception from the probe, such as an unreachable host or a timeout, is
                ' swallowed here; the outcome is then decided only by the phase comparison below.
                O_BootPhaseEnquiry(PhaseCN, ErrClass, ErrNum)
            Catch ex As Exception

            End Try
            ' Only SYSTEM_UP_PHASE (4) counts as connected. Any other phase leaves Connected False,
            ' so callers should treat False as "not ready" as well as "unreachable".
            If PhaseCN = SYSTEM_UP_PHASE Then
                Connected = True
            Else
            End If
        End If
        Return Connected
    End Function

    ''' <summary>
    ''' Sends an empty BootPhaseEnquiry request and copies the phase and error codes out through the
    ''' ByRef arguments. Service exceptions are not caught here, which is why OpenSession wraps the
    ''' call in Try.
    ''' </summary>
    Private Function O_BootPhaseEnquiry(ByRef Phase As Integer, ByRef nErrClass As UInt16, ByRef nErrNum As UInt16) As Integer
        Dim osaiPhase As New OpenControl.BootPhaseEnquiry
        Dim Phases As OpenControl.BootPhaseEnquiryR = OsaiServer.BootPhaseEnquiry(osaiPhase)
        nErrClass = Phases.ErrClass
        nErrNum = Phases.ErrNum
        Phase = Phases.Phase

        Return Phases.retval
    End Function


    ''' <summary>
    ''' Connected is cleared before closing, so the flag is False even if Close throws. Returns True
    ''' on success; on an exception the function reaches its end without a Return, which in VB
    ''' yields the default False.
    ''' </summary>
    Public Overrides Function CloseSession() As Boolean
        Connected = False
        Try
            OsaiServer.Close()
            Return True
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Reads a string variable of nNumChar characters from the given process. In Debug mode no
    ''' request is sent and the literal "OK" comes back, so debug runs never touch OsaiServer here.
    ''' </summary>
    Public Overrides Function ReadSCVar(ByVal nIndex As Integer, ByVal nNumChar As Integer, Optional nProcess As Integer = 1) As String
        Dim rReadText As New OpenControl.ReadVarText
        If Not Debug Then
            rReadText.Code = 50
            rReadText.Index = nIndex
            rReadText.Size = nNumChar
            rReadText.Process = nProcess
            Dim pprReadText As OpenControl.ReadVarTextR
            pprReadText = OsaiServer.ReadVarText(rReadText)

            ' A retval of zero or below counts as failure, and the response text is read only on
            ' success.
            If (pprReadText.retval > 0) Then
                Return pprReadText.Text
            Else
                ErrClass = pprReadText.ErrClass
                ErrNum = pprReadText.ErrNum
                ErrMsg = "Error on reading string variable " + rReadText.Index.ToString() + vbCrLf + what_happened()
                ' On failure a fixed run of question marks is returned as an ordinary String, so
                ' it can only be told apart from real text by this exact value or by the error
                ' fields set just above.
                Return "?????????????????????"
            End If
        Else
            Return "OK"
        End If

    End Function


    ''' <summary>
    ''' Writes szText into the string variable at nIndex using the same Code as ReadSCVar. Len is
    ''' taken from nNumChar rather than from szText.Length, so the caller decides the length sent;
    ''' Debug mode returns True without a request.
    ''' </summary>
    Public Overrides Function WriteSCVar(ByVal nIndex As Integer, ByVal nNumChar As Integer, ByVal szText As String, Optional nProcess As Integer = 1) As Boolean
        Dim rReadText As New OpenControl.WriteVarText
        If Not Debug Then
            rReadText.Code = 50
            rReadText.Index = nIndex
            rReadText.Len = nNumChar
            rReadText.Process = nProcess
            rReadText.Text = szText
            Dim pprReadText As OpenControl.WriteVarTextR
            pprReadText = OsaiServer.WriteVarText(rReadText)

            If (pprReadText.retval > 0) Then
                Return True
            Else
                ErrClass = pprReadText.ErrClass
                ErrNum = pprReadText.ErrNum
                ErrMsg = "Error on writing SC variable " + rReadText.Index.ToString() + vbCrLf + what_happened()
                Return False
            End If
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Reads the 16-bit word at szVar.nAddress and reduces it to one bit, returning 1 or 0, or
    ''' ERRORVALUE when retval is not positive. Unlike ReadShortVar there is no Try and no Debug
    ''' check, so the server is always called and a transport exception reaches the caller.
    ''' </summary>
    Public Overrides Function ReadBoolVar(szVar As ComCNOsai.stVAR, Optional nProcess As Integer = 1) As Short
        Dim rReadBool As New OpenControl.ReadVarWord
        Dim pprReadBool As OpenControl.ReadVarWordR
        Dim nBoolValue(0) As Short
        rReadBool.NumVar = 1
        rReadBool.Process = nProcess
        rReadBool.Code = 21
        rReadBool.Index = szVar.nAddress
        pprReadBool = OsaiServer.ReadVarWord(rReadBool)
        If pprReadBool.retval > 0 Then
            ' The raw unsigned word is first reinterpreted as signed (65535 becomes -1), and the
            ' bit test below still sees the same 16-bit pattern.
            nBoolValue(0) = UShortToShort(pprReadBool.Value(0))
            ' Math.Pow yields the mask as a Double, which is converted for the And. Example: word
            ' 5 with nBit 2 gives mask 4, and 5 And 4 = 4 is nonzero, so 1 is returned; with nBit
            ' 1 the mask is 2, 5 And 2 = 0, and 0 is returned.
            If (nBoolValue(0) And Math.Pow(2, szVar.nBit)) <> 0 Then
                nBoolValue(0) = 1
            Else
                nBoolValue(0) = 0
            End If

            Return nBoolValue(0)
        Else
            ErrClass = pprReadBool.ErrClass
            ErrNum = pprReadBool.ErrNum
            ErrMsg = "Error on reading G bool variable " + rReadBool.Index.ToString() + vbCrLf + what_happened()
            Return ERRORVALUE
        End If

    End Function
    ''' <summary>
    ''' Reads one word at szVar.nAddress with the same Code as ReadBoolVar and returns it as a
    ''' signed Short. The three outcomes can be told apart: the value on success, ERRORVALUE when
    ''' the controller rejects the read, and CRASHVALUE when the call itself throws.
    ''' </summary>
    Public Overrides Function ReadShortVar(szVar As ComCNOsai.stVAR, Optional nProcess As Integer = 1) As Short
        Dim nReadShortValue(0) As Short
        Dim nNumShortVar As UInt16 = 1
        Dim NumRet As UInt16 = 1
        Dim ret(-1) As UInt16

        Dim rReadShort As New OpenControl.ReadVarWord
        rReadShort.Code = 21
        rReadShort.Index = szVar.nAddress
        rReadShort.NumVar = 1
        rReadShort.Process = nProcess


        Dim pprReadShort As OpenControl.ReadVarWordR

        Try

            pprReadShort = OsaiServer.ReadVarWord(rReadShort)

            If pprReadShort.retval > 0 Then
                Return UShortToShort(pprReadShort.Value(0))
            Else
                ErrClass = pprReadShort.ErrClass
                ErrNum = pprReadShort.ErrNum
                ErrMsg = "Error on reading short  variable " + rReadShort.Index.ToString() + vbCrLf + what_happened()
                Return ERRORVALUE
            End If

        Catch ex As Exception
            ' Only the exception message is kept; ErrClass and ErrNum keep whatever earlier calls
            ' left in them.
            ErrMsg = ex.Message
            Return CRASHVALUE
        End Try

    End Function
    ''' <summary>
    ''' Reads one Double with Code 41, the Code WriteDoubleVar writes with. Failure returns -9999.0,
    ''' which matches a stored value of -9999.0, so only the error fields reveal the difference.
    ''' </summary>
    Public Overrides Function ReadDoubleVar(szVar As ComCNOsai.stVAR, Optional nProcess As Integer = 1) As Double
        Dim nNumShortVar As UInt16 = 1
        Dim NumRet As UInt16 = 1
        Dim nReadValue As Double = 0


        Dim rReadDouble As New OpenControl.ReadVarDouble
        rReadDouble.Code = 41
        rReadDouble.Index = szVar.nAddress
        rReadDouble.NumVar = 1
        rReadDouble.Process = nProcess

        Dim pprReadDouble As OpenControl.ReadVarDoubleR

        pprReadDouble = OsaiServer.ReadVarDouble(rReadDouble)

        If pprReadDouble.retval > 0 Then

            nReadValue = pprReadDouble.Value(0)
            Return nReadValue
        Else
            ErrClass = pprReadDouble.ErrClass
            ErrNum = pprReadDouble.ErrNum
            ErrMsg = "Error on reading G double variable " + rReadDouble.Index.ToString() + vbCrLf + what_happened()
            Return -9999.0
        End If
    End Function

    ''' <summary>
    ''' Follows the same pattern as ReadDoubleVar but with Code 46, the Code WriteVarE uses. There
    ''' is no Debug shortcut and no Try, so the server is called even in Debug mode and transport
    ''' exceptions propagate.
    ''' </summary>
    Public Overrides Function ReadVarE(szVar As ComCNOsai.stVAR, Optional nProcess As Integer = 1) As Double
        Dim nReadValue(0) As Short
        Dim nNumShortVar As UInt16 = 1


        Dim rReadDouble As New OpenControl.ReadVarDouble
        rReadDouble.Code = 46
        rReadDouble.Index = szVar.nAddress

        rReadDouble.NumVar = 1
        rReadDouble.Process = nProcess


        Dim pprReadDouble As OpenControl.ReadVarDoubleR

        pprReadDouble = OsaiServer.ReadVarDouble(rReadDouble)

        If pprReadDouble.retval > 0 Then

            Return pprReadDouble.Value(0)
        Else
            ErrClass = pprReadDouble.ErrClass
            ErrNum = pprReadDouble.ErrNum
            ErrMsg = "Error on reading E variable " + rReadDouble.Index.ToString() + vbCrLf + what_happened()
            Return -9999.0
        End If
    End Function



    ''' <summary>
    ''' Reads one Double using L_CODE, mirroring WriteVarL; on failure it fills the error fields and
    ''' returns -9999.0.
    ''' </summary>
    Public Overrides Function ReadVarL(szVar As ComCNOsai.stVAR, Optional nProcess As Integer = 1) As Double
        Dim nReadValue(0) As Short
        Dim nNumShortVar As UInt16 = 1


        Dim rReadDouble As New OpenControl.ReadVarDouble
        rReadDouble.Code = L_CODE
        rReadDouble.Index = szVar.nAddress
        rReadDouble.NumVar = 1
        rReadDouble.Process = nProcess


        Dim pprReadDouble As OpenControl.ReadVarDoubleR

        pprReadDouble = OsaiServer.ReadVarDouble(rReadDouble)

        If pprReadDouble.retval > 0 Then

            Return pprReadDouble.Value(0)
        Else
            ErrClass = pprReadDouble.ErrClass
            ErrNum = pprReadDouble.ErrNum
            ErrMsg = "Error on reading L variable " + rReadDouble.Index.ToString() + vbCrLf + what_happened()
            Return -9999.0
        End If
    End Function

    ''' <summary>
    ''' Reads one word with Code 20 and returns it unsigned, without the signed mapping that
    ''' ReadShortVar applies, so 65535 stays 65535. Failure returns 9999 rather than the -9999.0
    ''' used by the Double readers.
    ''' </summary>
    Public Overrides Function ReadVarMW(szVar As ComCNOsai.stVAR, Optional nProcess As Integer = 1) As UInt16
        Dim nNumShortVar As UInt16 = 1

        Dim rReadMW As New OpenControl.ReadVarWord
        rReadMW.Code = 20
        rReadMW.Index = szVar.nAddress

        rReadMW.NumVar = 1
        rReadMW.Process = nProcess


        Dim pprReadMW As OpenControl.ReadVarWordR

        pprReadMW = OsaiServer.ReadVarWord(rReadMW)

        If pprReadMW.retval > 0 Then

            Return pprReadMW.Value(0)
        Else
            ErrClass = pprReadMW.ErrClass
            ErrNum = pprReadMW.ErrNum
            ErrMsg = "Error on reading MW variable " + rReadMW.Index.ToString() + vbCrLf + what_happened()
            Return 9999
        End If
    End Function



    ''' <summary>
    ''' Sets a single bit of the word at szVar.nAddress. The request carries only BitIndex from
    ''' szVar.nBit and BitValue from nValue, so this method never reads the word and never sends its
    ''' other bits. In Debug mode nothing is sent and True is returned.
    ''' </summary>
    Public Overrides Function WriteBoolVar(szVar As ComCNOsai.stVAR, nValue As Short, Optional nProcess As Integer = 1) As Boolean
        Dim nWriteValue(0) As Short
        Dim NumVar As Integer = 1
        Dim NumRet As Integer = -1
        Dim wBoolValue As New OpenControl.WriteVarWordBit


        nWriteValue(0) = nValue

        If Not Debug Then
            wBoolValue.Code = 21

            wBoolValue.Process = nProcess
            wBoolValue.Index = szVar.nAddress
            wBoolValue.BitIndex = szVar.nBit
            wBoolValue.BitValue = nValue
            Dim pprWriteBool As OpenControl.WriteVarWordBitR
            pprWriteBool = OsaiServer.WriteVarWordBit(wBoolValue)

            If pprWriteBool.retval > 0 Then

                Return True
            Else
                ErrClass = pprWriteBool.ErrClass
                ErrNum = pprWriteBool.ErrNum
                ErrMsg = "Error on writing bool variable " + wBoolValue.Index.ToString() + vbCrLf + what_happened()
                Return False
            End If
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Writes one signed Short to the word at szVar.nAddress with Code 21, the same Code that
    ''' ReadBoolVar and ReadShortVar read with. Debug mode returns True without a request.
    ''' </summary>
    Public Overrides Function WriteShortVar(szVar As ComCNOsai.stVAR, nValue As Short, Optional nProcess As Integer = 1) As Boolean
        Dim nWriteValue(0) As Short
        Dim NumVar As Integer = 1
        Dim NumRet As Integer = -1
        Dim wShortBoolean As New OpenControl.WriteVarWord


        nWriteValue(0) = nValue

        If Not Debug Then

            wShortBoolean.Code = 21
            wShortBoolean.NumVar = 1
            wShortBoolean.Process = nProcess
            wShortBoolean.Index = szVar.nAddress

            ' The Value array has to exist before it is filled; ReDim gives it exactly one
            ' element, matching NumVar = 1.
            ReDim wShortBoolean.Value(0)
            ' The request holds unsigned words, so the Short is mapped to its 16-bit pattern: -2
            ' becomes 65534 and 100 stays 100. ReadShortVar applies the inverse mapping.
            wShortBoolean.Value(0) = ShortToUShort(nWriteValue(0))
            Dim pprWriteShort As OpenControl.WriteVarWordR
            pprWriteShort = OsaiServer.WriteVarWord(wShortBoolean)

            If pprWriteShort.retval > 0 Then

                Return True
            Else
                ErrClass = pprWriteShort.ErrClass
                ErrNum = pprWriteShort.ErrNum
                ErrMsg = "Error on writing short variable " + wShortBoolean.Index.ToString() + vbCrLf + what_happened()
                Return False
            End If
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Writes one Double with Code 41, the Code ReadDoubleVar reads. The Value array is sized to
    ''' one element to match NumVar, and Debug mode returns True without contacting the server.
    ''' </summary>
    Public Overrides Function WriteDoubleVar(szVar As ComCNOsai.stVAR, dValue As Double, Optional nProcess As Integer = 1) As Boolean
        Dim nWriteValue(0) As Double
        Dim NumVar As Integer = 1
        Dim NumRet As Integer = -1
        Dim wDoubleGvar As New OpenControl.WriteVarDouble

        nWriteValue(0) = dValue

        If Not Debug Then
            wDoubleGvar.Code = 41
            wDoubleGvar.NumVar = 1
            wDoubleGvar.Process = nProcess
            wDoubleGvar.Index = szVar.nAddress
            ReDim wDoubleGvar.Value(0)
            wDoubleGvar.Value(0) = nWriteValue(0)
            Dim pprWriteShort As OpenControl.WriteVarDoubleR
            pprWriteShort = OsaiServer.WriteVarDouble(wDoubleGvar)

            If pprWriteShort.retval > 0 Then

                Return True
            Else
                ErrClass = pprWriteShort.ErrClass
                ErrNum = pprWriteShort.ErrNum
                ErrMsg = "Error on writing G DoubleVar " + wDoubleGvar.Index.ToString() + vbCrLf + what_happened()
                Return False
            End If
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Works like WriteDoubleVar but with Code 46, matching ReadVarE.
    ''' </summary>
    Public Overrides Function WriteVarE(szVar As ComCNOsai.stVAR, nValue As Double, Optional nProcess As Integer = 1) As Boolean
        Dim nWriteValue(0) As Double
        Dim NumVar As Integer = 1
        Dim NumRet As Integer = -1
        Dim wDoubleGvar As New OpenControl.WriteVarDouble

        nWriteValue(0) = nValue

        If Not Debug Then
            wDoubleGvar.Code = 46
            wDoubleGvar.NumVar = 1
            wDoubleGvar.Process = nProcess
            wDoubleGvar.Index = szVar.nAddress
            ReDim wDoubleGvar.Value(0)

            wDoubleGvar.Value(0) = nWriteValue(0)
            Dim pprWriteShort As OpenControl.WriteVarDoubleR
            pprWriteShort = OsaiServer.WriteVarDouble(wDoubleGvar)

            If pprWriteShort.retval > 0 Then

                Return True
            Else
                ErrClass = pprWriteShort.ErrClass
                ErrNum = pprWriteShort.ErrNum
                ErrMsg = "Error on writing Write E DoubleVar variable " + wDoubleGvar.Index.ToString() + vbCrLf + what_happened()
                Return False
            End If
        Else
            Return True
        End If
    End Function


    ''' <summary>
    ''' Works like WriteDoubleVar but with L_CODE, matching ReadVarL, so both directions follow any
    ''' change to that constant.
    ''' </summary>
    Public Overrides Function WriteVarL(szVar As ComCNOsai.stVAR, nValue As Double, Optional nProcess As Integer = 1) As Boolean
        Dim nWriteValue(0) As Double
        Dim NumVar As Integer = 1
        Dim NumRet As Integer = -1
        Dim wDoubleGvar As New OpenControl.WriteVarDouble

        nWriteValue(0) = nValue

        If Not Debug Then
            wDoubleGvar.Code = L_CODE
            wDoubleGvar.NumVar = 1
            wDoubleGvar.Process = nProcess
            wDoubleGvar.Index = szVar.nAddress
            ReDim wDoubleGvar.Value(0)

            wDoubleGvar.Value(0) = nWriteValue(0)
            Dim pprWriteShort As OpenControl.WriteVarDoubleR
            pprWriteShort = OsaiServer.WriteVarDouble(wDoubleGvar)

            If pprWriteShort.retval > 0 Then

                Return True
            Else
                ErrClass = pprWriteShort.ErrClass
                ErrNum = pprWriteShort.ErrNum
                ErrMsg = "Error on writing Write L DoubleVar variable " + wDoubleGvar.Index.ToString() + vbCrLf + what_happened()
                Return False
            End If
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Reads one Double with Code 47. Unlike the other readers it takes a plain Short index instead
    ''' of a stVAR, and this class has no matching writer for it. Failure returns -9999.0 after
    ''' filling the error fields.
    ''' </summary>
    Public Overrides Function ReadVarSN(nVar As Short, Optional nProcess As Integer = 1) As Double
        Dim nNumShortVar As UInt16 = 1
        Dim NumRet As UInt16 = 1
        Dim nReadValue As Double = 0


        Dim rReadDouble As New OpenControl.ReadVarDouble
        rReadDouble.Code = 47
        rReadDouble.Index = nVar
        rReadDouble.NumVar = 1
        rReadDouble.Process = nProcess

        Dim pprReadDouble As OpenControl.ReadVarDoubleR

        pprReadDouble = OsaiServer.ReadVarDouble(rReadDouble)

        If pprReadDouble.retval > 0 Then

            nReadValue = pprReadDouble.Value(0)
            Return nReadValue
        Else
            ErrClass = pprReadDouble.ErrClass
            ErrNum = pprReadDouble.ErrNum
            ErrMsg = "Error on reading SN variable " + rReadDouble.Index.ToString() + vbCrLf + what_happened()
            Return -9999.0
        End If
    End Function

    ''' <summary>
    ''' The Boolean result comes from converting retval: zero gives False and any other value gives
    ''' True, so both branches behave the same. No error fields are filled on failure.
    ''' </summary>
    Public Overrides Function SetAutoMode(Optional nProcess As Integer = 1) As Boolean
        Dim SetProcModeR As OpenControl.SetProcessModeR = New OpenControl.SetProcessModeR()
        Dim SetProcMode As OpenControl.SetProcessMode = New OpenControl.SetProcessMode()
        ' AUTO (2) is sent for the given process, and the controller's retval is returned.
        SetProcMode.Mode = AUTO
        SetProcMode.ProcNum = nProcess
        SetProcModeR = OsaiServer.SetProcessMode(SetProcMode)
        If SetProcModeR.retval > 0 Then

            Return SetProcModeR.retval
        Else

            Return SetProcModeR.retval
        End If
    End Function
    ''' <summary>
    ''' Returns modeselect from the NC info block for the process, or 0 when the query fails, so a
    ''' failed read looks like the value IsResetStatus treats as reset.
    ''' </summary>
    Public Overrides Function GetModeSelected(Optional nProcess As Integer = 1) As Byte
        Dim rReadShort As New OpenControl.GetNcInfo1
        rReadShort.ProcNum = nProcess
        Dim pprReadShort As OpenControl.GetNcInfo1R
        pprReadShort = OsaiServer.GetNcInfo1(rReadShort)
        If pprReadShort.retval > 0 Then

            Return pprReadShort.GetInfo.modeselect
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Selects szPartPrg as the part program of the process and returns retval as a Short, where a
    ''' positive value means success. On failure it fills mErrMsg, mErrClass and mErrNum, not the
    ''' ErrMsg/ErrClass/ErrNum set by the variable methods.
    ''' </summary>
    Public Overrides Function ActivatePP(ByVal szPartPrg As String, Optional nProcess As UInt16 = 1) As Short

        Dim selectPartProgramFromDriveR As OpenControl.SelectPartProgramFromDriveR = New OpenControl.SelectPartProgramFromDriveR
        Dim selectPartProgramFromDrive As OpenControl.SelectPartProgramFromDrive = New OpenControl.SelectPartProgramFromDrive

        selectPartProgramFromDrive.PPName = szPartPrg
        selectPartProgramFromDrive.ProcNum = nProcess

        selectPartProgramFromDriveR = OsaiServer.SelectPartProgramFromDrive(selectPartProgramFromDrive)

        If selectPartProgramFromDriveR.retval > 0 Then
            Return selectPartProgramFromDriveR.retval
        Else
            mErrMsg = "Error on activating part-program "
            mErrClass = selectPartProgramFromDriveR.ErrClass
            mErrNum = selectPartProgramFromDriveR.ErrNum
            Return selectPartProgramFromDriveR.retval
        End If
    End Function
    ''' <summary>
    ''' Returns the Main name of the process's active part program. On failure it fills the
    ''' m-prefixed error fields and returns ERRORVALUE converted to a String, so callers receive its
    ''' text form instead of a name.
    ''' </summary>
    Public Function GetActivePP(ByVal nProcess As Integer) As String
        Dim activePP As OpenControl.GetActivePartProgram = New OpenControl.GetActivePartProgram
        Dim getActivePPR As OpenControl.GetActivePartProgramR
        activePP.ProcNum = nProcess
        getActivePPR = OsaiServer.GetActivePartProgram(activePP)
        If getActivePPR.retval > 0 Then
            Return getActivePPR.Main
        Else
            mErrMsg = "Error on reading Active Program "
            mErrClass = getActivePPR.ErrClass
            mErrNum = getActivePPR.ErrNum
            Return ERRORVALUE
        End If
    End Function
    ''' <summary>
    ''' Returns the raw GetNcInfo1 response in both cases, so the caller must test retval itself. On
    ''' failure the only extra step is filling the m-prefixed error fields.
    ''' </summary>
    Public Function NcInfo1Open(ByRef ncInfo As OpenControl.GetNcInfo1R, Optional nProcess As Integer = 1) As OpenControl.GetNcInfo1R


        Dim infoncR As New OpenControl.GetNcInfo1
        infoncR.ProcNum = nProcess

        Dim pprReadShort As OpenControl.GetNcInfo1R
        pprReadShort = OsaiServer.GetNcInfo1(infoncR)
        If pprReadShort.retval > 0 Then

            Return pprReadShort

        Else
            mErrMsg = "Error on reading NcInfo "

            mErrClass = pprReadShort.ErrClass
            mErrNum = pprReadShort.ErrNum
            Return (pprReadShort)
        End If
    End Function
    ''' <summary>
    ''' Copies the NC info block field by field into the GETINFO1DATA structure passed ByRef and
    ''' returns True. On failure the structure is left exactly as the caller passed it and False is
    ''' returned, so its contents must not be used then.
    ''' </summary>
    Public Overrides Function NcInfo1(ByRef ncInfo As CndexLinkDotNet.Cndex.GETINFO1DATA, Optional nProcess As Integer = 1) As Boolean


        Dim infoncR As New OpenControl.GetNcInfo1
        infoncR.ProcNum = nProcess

        Dim pprReadShort As OpenControl.GetNcInfo1R
        pprReadShort = OsaiServer.GetNcInfo1(infoncR)
        If pprReadShort.retval > 0 Then
            ncInfo.actual_tool = pprReadShort.GetInfo.actualtool
            ncInfo.actual_tool_off = pprReadShort.GetInfo.actualtooloff
            ncInfo.auto_jog_ret = pprReadShort.GetInfo.autojogret
            ncInfo.ax_sel = pprReadShort.GetInfo.axsel
            ncInfo.block_retrace = pprReadShort.GetInfo.blockretrace
            ncInfo.disable_slashed_blk = pprReadShort.GetInfo.disableslashedblk
            ncInfo.dry_run = pprReadShort.GetInfo.dryrun
            ncInfo.feed_mis_unit = pprReadShort.GetInfo.feedmisunit
            ncInfo.feed_ov = pprReadShort.GetInfo.feedov
            ncInfo.force_rapid_feed = pprReadShort.GetInfo.forcerapidfeed
            ncInfo.jog_dir = pprReadShort.GetInfo.jogdir
            ncInfo.jog_incr = pprReadShort.GetInfo.jogincr
            ncInfo.last_nc_error = pprReadShort.GetInfo.lastncerror
            ' The structure stores the program name as bytes, so the string is ASCII-encoded.
            ' Characters outside ASCII become '?' (byte 63) under the encoder's default
            ' replacement.
            ncInfo.main_progr_name = Encoding.ASCII.GetBytes(pprReadShort.GetInfo.mainprogrname)
            ncInfo.man_feed_ov = pprReadShort.GetInfo.manfeedov
            ncInfo.mode_select = pprReadShort.GetInfo.modeselect
            ncInfo.num_ax_sel = pprReadShort.GetInfo.numaxsel
            ncInfo.optional_stop = pprReadShort.GetInfo.optionalstop
            ncInfo.progr_feed = pprReadShort.GetInfo.progrfeed
            ncInfo.progr_speed = pprReadShort.GetInfo.progrspeed
            ncInfo.progr_tool = pprReadShort.GetInfo.progrtool
            ncInfo.progr_tool_off = pprReadShort.GetInfo.progrtooloff
            ncInfo.rapid_feed = pprReadShort.GetInfo.rapidfeed
            ncInfo.rapid_override = pprReadShort.GetInfo.rapidoverride
            ncInfo.rap_feed_ov = pprReadShort.GetInfo.rapfeedov
            ncInfo.real_feed = pprReadShort.GetInfo.realfeed
            ncInfo.real_speed = pprReadShort.GetInfo.realspeed
            ncInfo.speed_ov = pprReadShort.GetInfo.speedov
            ncInfo.status = pprReadShort.GetInfo.status
            ncInfo.substatus = pprReadShort.GetInfo.substatus
            Return True
        Else
            mErrMsg = "Error on reading NcInfo "
            mErrClass = pprReadShort.ErrClass
            mErrNum = pprReadShort.ErrNum
            Return False
        End If
    End Function

    ''' <summary>
    ''' Returns True only when the query succeeds and modeselect is 0. False covers both a non-zero
    ''' mode and a failed query, and only the failed query fills the m-prefixed error fields.
    ''' </summary>
    Public Overrides Function IsResetStatus(Optional nProcess As Integer = 1) As Boolean

        Dim rReadShort As New OpenControl.GetNcInfo1
        rReadShort.ProcNum = nProcess
        Dim pprReadShort As OpenControl.GetNcInfo1R
        pprReadShort = OsaiServer.GetNcInfo1(rReadShort)
        If pprReadShort.retval > 0 Then

            If pprReadShort.GetInfo.modeselect = 0 Then
                Return True
            Else
                Return False
            End If
        Else
            mErrMsg = "Error in IsResetStatus"
            mErrClass = pprReadShort.ErrClass
            mErrNum = pprReadShort.ErrNum
            Return False
        End If
    End Function
    ''' <summary>
    ''' Returns the status byte from the NC info block. On failure it returns 0 and fills the
    ''' m-prefixed error fields.
    ''' </summary>
    Public Overrides Function GetMachineStatus(Optional nProcess As Integer = 1) As Byte
        Dim rReadShort As New OpenControl.GetNcInfo1
        rReadShort.ProcNum = nProcess
        Dim pprReadShort As OpenControl.GetNcInfo1R
        pprReadShort = OsaiServer.GetNcInfo1(rReadShort)
        If pprReadShort.retval > 0 Then

            Return pprReadShort.GetInfo.status
        Else
            mErrMsg = "Error on reading Machine Status"
            mErrClass = pprReadShort.ErrClass
            mErrNum = pprReadShort.ErrNum
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Uses the same GetNcInfo1 request as the other status getters and widens actualtool to
    ''' Double. No error fields are set on failure.
    ''' </summary>
    Public Overrides Function GetActualTool(Optional nProcess As Integer = 1) As Double
        Dim rReadShort As New OpenControl.GetNcInfo1
        rReadShort.ProcNum = nProcess
        Dim pprReadShort As OpenControl.GetNcInfo1R
        pprReadShort = OsaiServer.GetNcInfo1(rReadShort)
        If pprReadShort.retval > 0 Then

            ' Returns actualtool from GetInfo, with 0.0 when the query fails.
            Return pprReadShort.GetInfo.actualtool
        Else
            Return 0.0
        End If

    End Function
    ''' <summary>
    ''' Returns actualtooloff from the NC info block, or 0 on a failed query with no error fields
    ''' set.
    ''' </summary>
    Public Overrides Function GetActualCorr(Optional nProcess As Integer = 1) As UInt16
        Dim rReadShort As New OpenControl.GetNcInfo1
        rReadShort.ProcNum = nProcess
        Dim pprReadShort As OpenControl.GetNcInfo1R
        pprReadShort = OsaiServer.GetNcInfo1(rReadShort)
        If pprReadShort.retval > 0 Then

            Return pprReadShort.GetInfo.actualtooloff
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Reads offset-table record nRecord rather than a process's NC info, and returns ValOrig of
    ''' the first LenVal entry; the result is 0.0 when retval is not positive.
    ''' </summary>
    Public Overrides Function GetActualToolLen(ByVal nRecord As UInteger) As Double
        Dim nGOT As New OpenControl.GetOffsetTabRecordII
        nGOT.RecordNum = nRecord
        Dim nGOTR As OpenControl.GetOffsetTabRecordIIR = OsaiServer.GetOffsetTabRecordII(nGOT)
        If nGOTR.retval > 0 Then
            Dim nGOT_ As OpenControl.OFFSETVALII() = nGOTR.RecordBuff.LenVal
            ' Only element 0 is used; an empty LenVal array would throw IndexOutOfRangeException
            ' here.
            Return nGOT_(0).ValOrig
        Else
            Return 0.0
        End If
    End Function
    ''' <summary>
    ''' Reads the same record as GetActualToolLen, but returns ValOrig of the first DiaVal entry.
    ''' </summary>
    Public Overrides Function GetActualToolDiam(ByVal nRecord As UInteger) As Double
        Dim nGOT As New OpenControl.GetOffsetTabRecordII
        nGOT.RecordNum = nRecord
        Dim nGOTR As OpenControl.GetOffsetTabRecordIIR = OsaiServer.GetOffsetTabRecordII(nGOT)
        If nGOTR.retval > 0 Then
            Dim nGOT_ As OpenControl.OFFSETVALII() = nGOTR.RecordBuff.DiaVal
            Return nGOT_(0).ValOrig
        Else
            Return 0.0
        End If
    End Function
    ''' <summary>
    ''' Reads the same record and first DiaVal entry as GetActualToolDiam, but returns ActChangeVal
    ''' instead of ValOrig.
    ''' </summary>
    Public Overrides Function GetActualToolDiam2(ByVal nRecord As UInteger) As Double
        Dim nGOT As New OpenControl.GetOffsetTabRecordII
        nGOT.RecordNum = nRecord
        Dim nGOTR As OpenControl.GetOffsetTabRecordIIR = OsaiServer.GetOffsetTabRecordII(nGOT)
        If nGOTR.retval > 0 Then
            Dim nGOT_ As OpenControl.OFFSETVALII() = nGOTR.RecordBuff.DiaVal
            Return nGOT_(0).ActChangeVal
        Else
            Return 0.0
        End If
    End Function
    ''' <summary>
    ''' Divides feedov by 100 as a Double, and the conversion to UInt16 rounds half to even: 12345
    ''' gives 123.45 and so 123, 250 gives 2.5 and so 2, and 350 gives 3.5 and so 4. Failure returns
    ''' 0.
    ''' </summary>
    Public Overrides Function GetFeedOverride(Optional nProcess As Integer = 1) As UInt16
        Dim rReadShort As New OpenControl.GetNcInfo1
        rReadShort.ProcNum = nProcess
        Dim pprReadShort As OpenControl.GetNcInfo1R
        pprReadShort = OsaiServer.GetNcInfo1(rReadShort)
        If pprReadShort.retval > 0 Then

            Return pprReadShort.GetInfo.feedov / 100
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Applies the same divide-by-100 scaling as GetFeedOverride to rapfeedov, so for example 10000
    ''' gives 100.
    ''' </summary>
    Public Overrides Function GetRapidOverride(Optional nProcess As Integer = 1) As UInt16
        Dim rReadShort As New OpenControl.GetNcInfo1
        rReadShort.ProcNum = nProcess
        Dim pprReadShort As OpenControl.GetNcInfo1R
        pprReadShort = OsaiServer.GetNcInfo1(rReadShort)
        If pprReadShort.retval > 0 Then

            Return pprReadShort.GetInfo.rapfeedov / 100
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Applies the same divide-by-100 scaling to speedov; a failed query returns 0.
    ''' </summary>
    Public Overrides Function GetSpeedOverride(Optional nProcess As Integer = 1) As UInt16
        Dim rReadShort As New OpenControl.GetNcInfo1
        rReadShort.ProcNum = nProcess
        Dim pprReadShort As OpenControl.GetNcInfo1R
        pprReadShort = OsaiServer.GetNcInfo1(rReadShort)
        If pprReadShort.retval > 0 Then

            Return pprReadShort.GetInfo.speedov / 100
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Returns rapidfeed from the NC info block without the divide-by-100 scaling the override
    ''' getters use; 0.0 on failure.
    ''' </summary>
    Public Overrides Function GetProgrammedRapid(Optional nProcess As Integer = 1) As Double
        Dim rReadShort As New OpenControl.GetNcInfo1
        rReadShort.ProcNum = nProcess
        Dim pprReadShort As OpenControl.GetNcInfo1R
        pprReadShort = OsaiServer.GetNcInfo1(rReadShort)
        If pprReadShort.retval > 0 Then
            Return pprReadShort.GetInfo.rapidfeed
        Else
            Return 0.0
        End If

    End Function
    ''' <summary>
    ''' Returns progrfeed unscaled, or 0.0 on failure with no error fields filled.
    ''' </summary>
    Public Overrides Function GetProgrammedFeed(Optional nProcess As Integer = 1) As Double
        Dim rReadShort As New OpenControl.GetNcInfo1
        rReadShort.ProcNum = nProcess
        Dim pprReadShort As OpenControl.GetNcInfo1R
        pprReadShort = OsaiServer.GetNcInfo1(rReadShort)
        If pprReadShort.retval > 0 Then

            Return pprReadShort.GetInfo.progrfeed
        Else
            Return 0.0
        End If

    End Function
    ''' <summary>
    ''' Returns progrspeed unscaled, or 0.0 on a failed query.
    ''' </summary>
    Public Overrides Function GetProgrammedSpeed(Optional nProcess As Integer = 1) As Double
        Dim rReadShort As New OpenControl.GetNcInfo1
        rReadShort.ProcNum = nProcess
        Dim pprReadShort As OpenControl.GetNcInfo1R
        pprReadShort = OsaiServer.GetNcInfo1(rReadShort)
        If pprReadShort.retval > 0 Then

            Return pprReadShort.GetInfo.progrspeed
        Else
            Return 0.0
        End If
    End Function
    ''' <summary>
    ''' Each GetNcInfo1 getter sends its own request, so reading several values costs several round
    ''' trips and they may come from different moments; NcInfo1 takes them all from one response.
    ''' This one returns realfeed, or 0.0 on failure.
    ''' </summary>
    Public Overrides Function GetActualFeed(Optional nProcess As Integer = 1) As Double
        Dim rReadShort As New OpenControl.GetNcInfo1
        rReadShort.ProcNum = nProcess
        Dim pprReadShort As OpenControl.GetNcInfo1R
        pprReadShort = OsaiServer.GetNcInfo1(rReadShort)
        If pprReadShort.retval > 0 Then

            Return pprReadShort.GetInfo.realfeed
        Else
            Return 0.0
        End If
    End Function
    ''' <summary>
    ''' Returns realspeed from its own GetNcInfo1 request, or 0.0 on failure.
    ''' </summary>
    Public Overrides Function GetActualSpeed(Optional nProcess As Integer = 1) As Double
        Dim rReadShort As New OpenControl.GetNcInfo1
        rReadShort.ProcNum = nProcess
        Dim pprReadShort As OpenControl.GetNcInfo1R
        pprReadShort = OsaiServer.GetNcInfo1(rReadShort)
        If pprReadShort.retval > 0 Then

            Return pprReadShort.GetInfo.realspeed
        Else
            Return 0.0
        End If
    End Function
    ''' <summary>
    ''' Uploads a local file under the PROGRAMS prefix by delegating to PutFile with a FileSize of
    ''' 0. The result is PutFile's retval, and the error codes land in ErrClass and ErrNum.
    ''' </summary>
    Public Overrides Function CopyFileToNC(ByVal sz_logical_drive As String, ByVal sz_source_filename As String, ByVal sz_dest_filename As String) As Short
        Return PutFile(sz_source_filename, "PROGRAMS\\" + sz_dest_filename, ErrClass, ErrNum, 0)
    End Function

    ''' <summary>
    ''' Sends the whole local file as text in one PutFile request to szTargetPath and returns the
    ''' raw retval. The error codes are copied into nErrClass and nErrNum whatever the outcome, and
    ''' with no Debug check the file is sent in Debug mode too.
    ''' </summary>
    Public Overrides Function PutFile(ByRef szPathFile As String, ByVal szTargetPath As String, ByRef nErrClass As UInt32, ByRef nErrNum As UInt32, ByRef FileSize As Integer) As Integer
        Dim putFileReq As OpenControl.PutFile = New OpenControl.PutFile
        Dim putFileR As New OpenControl.PutFileR
        putFileReq.PathName = szTargetPath
        Dim szBuffer As String = ""
        ' The entire file is loaded into memory as a String; a missing or unreadable file throws
        ' here, before any request is made.
        szBuffer = My.Computer.FileSystem.ReadAllText(szPathFile, System.Text.Encoding.UTF8)

        putFileReq.Data = szBuffer
        putFileReq.Size = FileSize
        ' Size ends up as the character count of the decoded text; for example a file of 10 ASCII
        ' characters gives 10.
        putFileReq.Size = szBuffer.Length
        putFileR = OsaiServer.PutFile(putFileReq)

        nErrClass = putFileR.ErrClass
        nErrNum = putFileR.ErrNum

        Return putFileR.retval
    End Function
    ''' <summary>
    ''' Returns the part-program message text for the process. When retval is not positive it fills
    ''' the m-prefixed error fields and returns an empty string.
    ''' </summary>
    Public Overrides Function ReadDisMsg(Optional nProcess As Integer = 1, Optional nMac As Integer = 1) As String
        Dim infoPartProgramMsg As OpenControl.ReadPartProgramMsg = New OpenControl.ReadPartProgramMsg()
        infoPartProgramMsg.ProcNum = nProcess
        Dim infoPartProgramMsgR As OpenControl.ReadPartProgramMsgR
        infoPartProgramMsgR = OsaiServer.ReadPartProgramMsg(infoPartProgramMsg)
        If infoPartProgramMsgR.retval > 0 Then

            Return infoPartProgramMsgR.PartProgramMsg
        Else
            mErrMsg = "Error on reading DIS messages"
            mErrClass = infoPartProgramMsgR.ErrClass
            mErrNum = infoPartProgramMsgR.ErrNum
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Copies the eight current part-program lines into EightLines(0) to EightLines(7). The caller
    ''' must pass an array of at least eight elements, because it is filled in place rather than
    ''' reallocated, so a shorter array or Nothing throws. Error details go to the m-prefixed
    ''' fields.
    ''' </summary>
    Public Overrides Function ReadPPLines(ByVal nProcess As Integer, ByRef EightLines As String(), ByRef nErrClass As UInt32, ByRef nErrNum As UInt32) As Boolean
        Dim partProgramLines As OpenControl.GetPartProgramLines = New OpenControl.GetPartProgramLines()
        partProgramLines.ProcNum = nProcess
        Dim partProgramLinesR As OpenControl.GetPartProgramLinesR
        partProgramLinesR = OsaiServer.GetPartProgramLines(partProgramLines)
        If partProgramLinesR.retval > 0 Then

            EightLines(0) = partProgramLinesR.PPLine1
            EightLines(1) = partProgramLinesR.PPLine2
            EightLines(2) = partProgramLinesR.PPLine3
            EightLines(3) = partProgramLinesR.PPLine4
            EightLines(4) = partProgramLinesR.PPLine5
            EightLines(5) = partProgramLinesR.PPLine6
            EightLines(6) = partProgramLinesR.PPLine7
            EightLines(7) = partProgramLinesR.PPLine8
            Return True
        Else
            mErrMsg = "Error on reading PP Lines"
            mErrClass = partProgramLinesR.ErrClass
            mErrNum = partProgramLinesR.ErrNum
            Return False
        End If
    End Function

    ''' <summary>
    ''' Reinterprets a 16-bit unsigned value as signed by subtracting 2^16 when it exceeds 32767:
    ''' 65535 becomes -1, 40000 becomes -25536, and 32767 stays 32767. The arithmetic runs in
    ''' Double, and every UShort input lands inside the Short range.
    ''' </summary>
    Public Function UShortToShort(ByVal usValue As UShort) As Short
        Dim nShortvalue As Short
        Dim dResult As Double
        Dim nNumBit As Byte = 16
        If usValue > Math.Pow(2, nNumBit - 1) - 1 Then
            dResult = usValue
            dResult -= Math.Pow(2, nNumBit)
            nShortvalue = dResult
        Else
            nShortvalue = usValue
        End If
        Return nShortvalue
    End Function

    ''' <summary>
    ''' Inverse of UShortToShort: negative values get 2^16 added, so -1 becomes 65535 and -32768
    ''' becomes 32768, while non-negative values are copied unchanged.
    ''' </summary>
    Public Function ShortToUShort(ByVal sValue As Short) As UShort
        Dim usShortvalue As UShort
        Dim dResult As Double
        Dim nNumBit As Byte = 16
        If sValue < 0 Then
            dResult = sValue
            dResult += Math.Pow(2, nNumBit)
            usShortvalue = dResult
        Else
            usShortvalue = sValue
        End If
        Return usShortvalue
    End Function
End Class
