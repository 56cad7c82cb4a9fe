' Implements the ComCNOsai operations against a controller through CndexLinkUserVB6 calls, sharing
' one session handle in SessionOpened. OpenSession must succeed before any read or write, since
' every data call passes SessionOpened back, and CloseSession closes the session and then releases
' the server. A call that returns 0 has its ErrClass and ErrNum formatted into ErrMsg, and the
' method returns a failure value specific to that method. When Debug is set, reads and writes skip
' the library and return fixed values, but OpenSession and CloseSession still call it.
Imports CndexLinkDotNet

Public Class ComCNOSAIVB6
    Inherits ComCNOsai


    ''' <summary>
    ''' Passes the remote name and debug flag to ComCNOsai along with a fixed third argument of 2.
    ''' </summary>
    Public Sub New(ByVal szRemoteName As String, ByVal b_debug As Boolean)

        MyBase.New(szRemoteName, b_debug, 2)

    End Sub

    ''' <summary>
    ''' Connects in two steps, ConnectServer_C and then OpenSession_C, with szName empty for both.
    ''' Connected becomes True after the first step and returns to False if the second fails, so the
    ''' result is True only when both steps succeed.
    ''' </summary>
    Public Overrides Function OpenSession() As Boolean

        Dim szName As String = ""
        Dim nRes As Short = CndexLinkUserVB6.ConnectServer_C(szName, ErrClass, ErrNum)

        ' Comparing the Short result with False converts False to 0, so this branch runs when the
        ' call returned 0.
        If nRes = False Then
            Connected = False
            ErrMsg = "Error on ConnectServer_C" & vbCrLf & "Class: " & Str(ErrClass) & "  " & "Number: 0x" & Hex(ErrNum)
            Return Connected
        Else
            Connected = True
        End If

        nRes = CndexLinkUserVB6.OpenSession_C(szName, SessionOpened, ErrClass, ErrNum)
        If nRes = False Then
            Connected = False
            ErrMsg = "Error on OpenSession_C" & vbCrLf & "Class: " & Str(ErrClass) & "  " & "Number: 0x" & Hex(ErrNum)
            Return Connected
        End If

        Return Connected

    End Function

    ''' <summary>
    ''' Runs both teardown steps whatever the first one returns, so ReleaseServer_C is tried even
    ''' when CloseSession_C fails. Connected ends False on every path. The result is False if either
    ''' step failed, and if both fail ErrMsg keeps only the ReleaseServer_C text because it is
    ''' assigned last.
    ''' </summary>
    Public Overrides Function CloseSession() As Boolean

        Dim nRes As Short
        Dim bRes As Boolean = True

        nRes = CndexLinkUserVB6.CloseSession_C(SessionOpened, ErrClass, ErrNum)
        If nRes = False Then
            ErrMsg = "Error on CloseSession_C" & vbCrLf & "Class: " & Str(ErrClass) & "  " & "Number: 0x" & Hex(ErrNum)
            Connected = False
            bRes = False

        Else
            Connected = False
        End If

        nRes = CndexLinkUserVB6.ReleaseServer_C(ErrClass, ErrNum)
        If nRes = False Then
            ErrMsg = "Error on ReleaseServer_C" & vbCrLf & "Class: " & Str(ErrClass) & "  " & "Number: 0x" & Hex(ErrNum)
            Connected = False
            bRes = False

        Else
            Connected = False
        End If

        Return bRes

    End Function

    ''' <summary>
    ''' Reads one word through GetPLVarWord_C using descriptor code 21 and nAddress. nBit and
    ''' nProcess are not used. A failed call returns ERRORVALUE, and debug mode returns 1.
    ''' </summary>
    Public Overrides Function ReadShortVar(ByVal szVar As ComCNOsai.stVAR, Optional ByVal nProcess As Integer = 1) As Short

        Dim nNumVar As Short = 1
        Dim szDesc As CndexLinkUserVB6.PLVARDESC
        Dim nValueRead As Short
        Dim nRes As Short

        szDesc.Code = 21
        szDesc.Index = szVar.nAddress

        If Debug = False Then

            nRes = CndexLinkUserVB6.GetPLVarWord_C(SessionOpened, nNumVar, szDesc, nValueRead, ErrClass, ErrNum)

            If nRes = False Then
                ErrMsg = "Error on GetPLVarWord_C" & vbCrLf & "Class: " & Str(ErrClass) & "  " & "Number: 0x" & Hex(ErrNum)
                Return ERRORVALUE

            End If

            Return nValueRead

        Else
            Return 1


        End If

    End Function

    ''' <summary>
    ''' Reads nNumVarToRead consecutive words from nAddress using code 20, not the 21 used by the
    ''' single-word methods. GetPLVarWord_M_C gets the values through the ByRef nValues array. In
    ''' debug mode the array is left as passed and the result is True.
    ''' </summary>
    Public Overrides Function ReadMultipleVarMW(ByVal nAddress As Integer, ByRef nValues As Short(), ByVal nNumVarToRead As Short, Optional ByVal nProcess As Integer = 1) As Boolean

        Dim szDesc As CndexLinkUserVB6.PLVARDESC
        Dim nRes As Short

        szDesc.Code = 20
        szDesc.Index = nAddress


        If Debug = False Then

            nRes = CndexLinkUserVB6.GetPLVarWord_M_C(SessionOpened, nNumVarToRead, szDesc, nValues, ErrClass, ErrNum)

            If nRes = False Then
                ErrMsg = "Error on GetPLVarWord_M_C" & vbCrLf & "Class: " & Str(ErrClass) & "  " & "Number: 0x" & Hex(ErrNum)
                Return False

            End If

            Return True


        Else
            Return True

        End If

    End Function

    ''' <summary>
    ''' Unlike the read, this also copies nBit into the descriptor. The descriptor is filled only
    ''' outside debug mode, and debug mode reports True without writing anything.
    ''' </summary>
    Public Overrides Function WriteShortVar(ByVal szVar As ComCNOsai.stVAR, ByVal nValue As Short, Optional ByVal nProcess As Integer = 1) As Boolean

        Dim nNumVar As Short = 1
        Dim szDesc As CndexLinkUserVB6.PLVARDESC
        Dim nRes As Short

        If Debug = False Then

            szDesc.Bit = szVar.nBit
            szDesc.Code = 21
            szDesc.Index = szVar.nAddress

            nRes = CndexLinkUserVB6.SetPLVarWord_C(SessionOpened, nNumVar, szDesc, nValue, ErrClass, ErrNum)

            If nRes = False Then
                ErrMsg = "Error on SetPLVarWord_C" & vbCrLf & "Class: " & Str(ErrClass) & "  " & "Number: 0x" & Hex(ErrNum)
                Return False

            End If

            Return True


        Else

            Return True

        End If

    End Function

    Public Overrides Function ReadSCVar(ByVal nIndex As Integer, ByVal nNumChar As Integer, Optional ByVal nProcess As Integer = 1) As String

        ' This space-filled buffer goes to GetVarSC_C, and whatever the call leaves in it is
        ' returned untrimmed. A failed call returns an empty string, and debug mode returns fixed
        ' marker text.
        Dim szOut As String = "                                                                                                    "
        Dim nRes As Short

        If Debug = False Then

            nRes = CndexLinkUserVB6.GetVarSC_C(SessionOpened, nProcess, nIndex, nNumChar, szOut, ErrClass, ErrNum)

            If nRes = False Then
                ErrMsg = "Error on reading SC variable" & vbCrLf & "Class: " & Str(ErrClass) & "  " & "Number: 0x" & Hex(ErrNum)
                Return ""
            End If

            Return szOut


        Else

            Return "SC VAR - DEBUG"
        End If

    End Function

    Public Overrides Function WriteSCVar(ByVal nIndex As Integer, ByVal nNumChar As Integer, ByVal szText As String, Optional ByVal nProcess As Integer = 1) As Boolean

        Dim nRes As Short

        If Debug = False Then

            nRes = CndexLinkUserVB6.SetVarSC_C(SessionOpened, nProcess, nIndex, nNumChar, szText, ErrClass, ErrNum)

            If nRes = False Then
                ErrMsg = "Error on writing SC variable" & vbCrLf & "Class: " & Str(ErrClass) & "  " & "Number: 0x" & Hex(ErrNum)
                Return False
            End If

            Return True


        Else

            Return True
        End If

    End Function

    Public Overrides Function ReadVarE(ByVal szVar As ComCNOsai.stVAR, Optional ByVal nProcess As Integer = 1) As Double

        Dim szDesc As CndexLinkUserVB6.PLVARDESC
        Dim nRes As Short
        Dim dReadValue As Double
        Dim nNumVar As Short

        nNumVar = 1

        szDesc.Code = 21
        szDesc.Index = szVar.nAddress

        If Debug = False Then

            ' GetVarE_C takes nAddress directly with a count of 1. A failed call returns -9999 and
            ' debug mode returns 1; ReadVarSN follows the same pattern and adds nVar to its
            ' message.
            nRes = CndexLinkUserVB6.GetVarE_C(SessionOpened, nProcess, szVar.nAddress, nNumVar, dReadValue, ErrClass, ErrNum)

            If nRes = False Then
                ErrMsg = "Error on GetVarE_C" & vbCrLf & "Class: " & Str(ErrClass) & "  " & "Number: 0x" & Hex(ErrNum)
                Return -9999
            Else

                Return dReadValue
            End If

        Else
            Return 1

        End If

    End Function

    Public Overrides Function ReadVarSN(ByVal nVar As Short, Optional ByVal nProcess As Integer = 1) As Double

        Dim nNumVar As Short = 1
        Dim nRes As Short
        Dim dValue As Double

        If Debug = False Then

            nRes = CndexLinkUserVB6.GetVarSN_C(SessionOpened, nProcess, nVar, nNumVar, dValue, ErrClass, ErrNum)

            If nRes = False Then
                ErrMsg = "Error on GetVarSN_C " & nVar.ToString & vbCrLf & "Class: " & Str(ErrClass) & "  " & "Number: 0x" & Hex(ErrNum)
                Return -9999
            Else

                Return dValue


            End If

        Else
            Return 1

        End If

    End Function

    ''' <summary>
    ''' Copies only status, substatus and Mode into the caller's Cndex.PROCDATA. In debug mode
    ''' ncInfo is left untouched and True is still returned.
    ''' </summary>
    Public Overrides Function NcProcessStatus(ByRef ncInfo As Cndex.PROCDATA, Optional ByVal nProcess As Integer = 1) As Boolean
        Dim nRes As Short
        ' The brackets are needed because Catch is a reserved word in Visual Basic.
        Dim [Catch] As CndexLinkUserVB6.PROCDATA


        If Debug = False Then

            nRes = CndexLinkUserVB6.GetProcessStatus_C(SessionOpened, nProcess, [Catch], ErrClass, ErrNum)

            If nRes = False Then
                ErrMsg = "Error on GetProcessStatus_C" & vbCrLf & "Class: " & Str(ErrClass) & "  " & "Number: 0x" & Hex(ErrNum)
                Return False
            End If

            ncInfo.Status = [Catch].status
            ncInfo.SubStatus = [Catch].substatus
            ncInfo.Mode = [Catch].Mode

            Return True

        Else

            Return True
        End If

    End Function

    Public Overrides Function GetMachineStatus(Optional ByVal nProcess As Integer = 1) As Byte

        Dim nRes As Short
        Dim [Catch] As CndexLinkUserVB6.PROCDATA

        If Debug = False Then

            nRes = CndexLinkUserVB6.GetProcessStatus_C(SessionOpened, nProcess, [Catch], ErrClass, ErrNum)

            If nRes <> False Then
                ' Convert.ToByte throws OverflowException if status lies outside 0 to 255. The
                ' method returns 255 both on failure and in debug mode.
                Return System.Convert.ToByte([Catch].status)
            Else
                ErrMsg = "Error on GetMachineStatus" & vbCrLf & what_happened()
                Return 255
            End If

        Else
            Return 255

        End If

    End Function

    ''' <summary>
    ''' Returns Mode as a Byte: 0 when the call fails and 1 in debug mode, unlike GetMachineStatus,
    ''' which returns the same value for both.
    ''' </summary>
    Public Overrides Function GetModeSelected(Optional ByVal nProcess As Integer = 1) As Byte

        Dim nRes As Short
        Dim [Catch] As CndexLinkUserVB6.PROCDATA

        If Debug = False Then

            nRes = CndexLinkUserVB6.GetProcessStatus_C(SessionOpened, nProcess, [Catch], ErrClass, ErrNum)

            If nRes <> False Then
                Return System.Convert.ToByte([Catch].Mode)
            Else
                ErrMsg = "Error on reading Machine Mode" & vbCrLf & what_happened()
                Return 0
            End If

        Else
            Return 1

        End If

            End Function

    Public Overrides Function NcInfo1(ByRef ncInfo As Cndex.GETINFO1DATA, Optional ByVal nProcess As Integer = 1) As Boolean
        Dim nRes As Short
        Dim [Catch] As CndexLinkUserVB6.PROCDATA

        If Debug = False Then

            nRes = CndexLinkUserVB6.GetProcessStatus_C(SessionOpened, nProcess, [Catch], ErrClass, ErrNum)
            If nRes <> False Then

                'recupero parametri che mi servono
                ncInfo.mode_select = System.Convert.ToByte([Catch].Mode)
                ncInfo.status = System.Convert.ToByte([Catch].status)
                ncInfo.substatus = System.Convert.ToByte([Catch].substatus)
                ' main_progr_name gets the ASCII bytes of a fixed placeholder, not a name read
                ' from the controller. Convert.ToByte above throws if any copied value exceeds a
                ' byte.
                ncInfo.main_progr_name = System.Text.Encoding.ASCII.GetBytes("..not available...")

                Return True

            Else
                ErrMsg = "Error on reading NcInfo1" & vbCrLf & what_happened()
                Return False
            End If

        Else
            Return True
        End If


    End Function
End Class
