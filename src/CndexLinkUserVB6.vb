' Declares the VB.NET bindings to CndexLink.DLL: the named Short constants, one Declare per native
' routine, and the structures that those routines fill or read by reference. OpenSession_C is the
' only routine that hands out a UserSession, and most other routines take that value ByVal as
' their first argument, so a session has to be opened before them and is given back through
' CloseSession_C. Every routine returns a Short, and all of them except IsSessionOpened_C also
' report failure detail through ByRef ErrClass and ErrNum Integers. The record and status routines
' copy whole structures, so the field order and sizes of each structure decide which bytes the DLL
' reads and writes. Option Strict Off lets callers pass Integer expressions where these
' declarations expect Short, with no explicit conversion.
Option Strict Off
Option Explicit On
Module CndexLinkUserVB6

    'Constants
    Public Const ON_ As Short = 1
    ''' <summary>
    ''' Every constant here is typed Short, so it goes straight into the Short parameters of the
    ''' Declares below with no widening or narrowing.
    ''' </summary>
    Public Const OFF_ As Short = 0
    '
    'Costanti di fase
    Public Const EMERG_SWITCH_PHASE As Short = 1
    ''' <summary>
    ''' Phase values run from 1 to 6 in the order listed, so a phase read back as a Short can be
    ''' compared against them directly.
    ''' </summary>
    Public Const HW_BOOT_PHASE As Short = 2
    Public Const SW_BOOT_PHASE As Short = 3
    Public Const SYSTEM_UP_PHASE As Short = 4
    Public Const SERVER_MODE_PHASE As Short = 5
    Public Const REMOTE_SETUP_PHASE As Short = 6
    'Costanti di classe per Set Var E e SN
    Public Const E_VAR_CLASS As Short = 1
    ''' <summary>
    ''' E and SN are the consecutive values 1 and 2, while SC is 255, the largest value a Byte can
    ''' hold, so all three also fit a Byte field.
    ''' </summary>
    Public Const SN_VAR_CLASS As Short = 2
    Public Const SC_VAR_CLASS As Short = 255
    'Costanti relative al modo macchina
    Public Const MDI As Short = 1
    ''' <summary>
    ''' Mode values run from 1 to 7 with no gaps. They fit both the Byte field mode_select in
    ''' GetInfo1Data and the Short Mode in PROCDATA.
    ''' </summary>
    Public Const AUTO_Renamed As Short = 2
    Public Const SEMI As Short = 3
    Public Const MANJOG As Short = 4
    Public Const INCJOG As Short = 5
    Public Const PROFILE As Short = 6
    Public Const HOME As Short = 7

    'Costanti relative allo stato del network
    Public Const IDLE_ As Short = 1
    ''' <summary>
    ''' Network state values run from 1 to 10 with no gaps, so zero is never one of them.
    ''' GetInfo1Data.status is a Byte and PROCDATA.status is a Short, and both can hold the whole
    ''' range.
    ''' </summary>
    Public Const CYCLE_ As Short = 2
    Public Const HOLDA_ As Short = 3
    Public Const RUNH_ As Short = 4
    Public Const HRUN_ As Short = 5
    Public Const ERRO_ As Short = 6
    Public Const WAIT_ As Short = 7
    Public Const RESET_ As Short = 8
    Public Const EMERG_ As Short = 9
    Public Const INPUT_ As Short = 10

    '----------------------------------------------------
    'Costanti relative al sotto-stato di processo
    '----------------------------------------------------
    Public Const MAS As Short = 6
    ''' <summary>
    ''' Only two sub-state values are named, 6 and 4, and they are listed out of numeric order.
    ''' Compare substatus fields against them by equality, since the other values in the range have
    ''' no names here.
    ''' </summary>
    Public Const MBR As Short = 4

    'costanti relative al codice di selettore
    Public Const NUM_ELEM_SEL_AXI As Short = 9
    ''' <summary>
    ''' The four position selectors are 1 to 4, so zero does not select anything here.
    ''' </summary>
    Public Const PROGPOS As Short = 1
    Public Const IntPos As Short = 2 'Interpolated Position
    Public Const TRANSDPOS As Short = 3
    Public Const ERRPOS As Short = 4

    'costante per il nome del programma
    Public Const MAIN_PROGR_NAME_LEN As Short = 55

    '----------------------------------------------------
    'Select code definitions for GetNonModalData
    '----------------------------------------------------
    Public Const I_CODE As Short = 0 '@
    ''' <summary>
    ''' The single-letter select codes use 0 to 8, with 5 and 6 left unused. The W and D families
    ''' below are not built from these by one fixed offset, so always use the named constant rather
    ''' than arithmetic.
    ''' </summary>
    Public Const O_CODE As Short = 1
    Public Const M_CODE As Short = 2
    Public Const G_CODE As Short = 3
    Public Const S_CODE As Short = 4
    Public Const P_CODE As Short = 7
    Public Const U_CODE As Short = 8
    '---
    Public Const MW_CODE As Short = 20
    ''' <summary>
    ''' Worked offsets: M goes 2 to 20 and G goes 3 to 21, both plus 18, and S goes 4 to 22, also
    ''' plus 18. P goes 7 to 62 and U goes 8 to 63, both plus 55.
    ''' </summary>
    Public Const GW_CODE As Short = 21
    Public Const SW_CODE As Short = 22
    Public Const PW_CODE As Short = 62
    Public Const UW_CODE As Short = 63
    '---
    Public Const MD_CODE As Short = 40
    ''' <summary>
    ''' Here M goes 2 to 40 and G goes 3 to 41, both plus 38, while P goes 7 to 43 and U goes 8 to
    ''' 44, both plus 36. Value 42 is unnamed.
    ''' </summary>
    Public Const GD_CODE As Short = 41
    Public Const PD_CODE As Short = 43
    Public Const UD_CODE As Short = 44
    ''' <summary>
    ''' Table IDs are numbered 1 to 4 in the same order as the Axis, Tool, Offset and User record
    ''' routines further down. They are Shorts, like the TableNum and TabNum parameters.
    ''' </summary>
    Public Const AXIS_TABLE_ID As Short = 1
    Public Const TOOL_TABLE_ID As Short = 2
    Public Const OFFSET_TABLE_ID As Short = 3
    Public Const USER_TABLE_ID As Short = 4
    ''' <summary>
    ''' The directory codes 0 to 3 are Shorts, the same type as the LogicalDir parameter of the
    ''' part-program routines below.
    ''' </summary>
    Public Const PPDIR_PROGRAM As Short = 0
    Public Const PPDIR_USER As Short = 1
    Public Const PPDIR_SYSTEM As Short = 2
    Public Const PPDIR_OEM As Short = 3

    '---------------------------------------------------------------------------------------------------
    'PC Network Routines
    '---------------------------------------------------------------------------------------------------
    '
    Declare Function ConnectServer_C Lib "CndexLink.DLL" (ByVal ServerAddress As String, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' ConnectServer_C above takes only an address string, and ReleaseServer_C takes only the error
    ''' outputs, so neither is tied to a session. ErrClass and ErrNum are 32-bit VB Integers, passed
    ''' by reference so the DLL can write into them.
    ''' </summary>
    Declare Function ReleaseServer_C Lib "CndexLink.DLL" (ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' OpenSession_C writes the new session value into UserSession through its reference. It is the
    ''' only routine here that produces one.
    ''' </summary>
    Declare Function OpenSession_C Lib "CndexLink.DLL" (ByVal RemoteName As String, ByRef UserSession As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' CloseSession_C takes the session ByVal, so the caller's own copy of the value is left
    ''' unchanged and has to be discarded by the caller.
    ''' </summary>
    Declare Function CloseSession_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' IsSessionOpened_C is the only routine in this module without ErrClass and ErrNum outputs, so
    ''' its Short return value is all it reports.
    ''' </summary>
    Declare Function IsSessionOpened_C Lib "CndexLink.DLL" (ByVal UserSession As Short) As Short

    ''' <summary>
    ''' The phase comes back through a ByRef Short and can be compared with the phase constants 1 to
    ''' 6 above.
    ''' </summary>
    Declare Function BootPhaseEnquiry_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByRef Phase As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    Declare Function BootReboot_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    Declare Function BootShutDown_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' BootMode_C passes Mode by value, while BootReboot_C and BootShutDown_C take nothing beyond
    ''' the session and the error outputs.
    ''' </summary>
    Declare Function BootMode_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal Mode As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short

    ''' <summary>
    ''' CodeNumber and SwVersion are declared ByVal As String, the same as the input strings
    ''' elsewhere. A Declare with no charset modifier marshals them as ANSI, one byte per character.
    ''' </summary>
    Declare Function GetCodeNumber_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal CodeNumber As String, ByVal SwVersion As String, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' The six date and time parts come back as separate ByRef Shorts, in the order year, month,
    ''' day, hour, minute, second. SetDateTime_C takes the same six in the same order, but ByVal.
    ''' </summary>
    Declare Function GetDateTime_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByRef Year_Renamed As Short, ByRef Month_Renamed As Short, ByRef Day_Renamed As Short, ByRef Hour_Renamed As Short, ByRef Minute_Renamed As Short, ByRef Second_Renamed As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    Declare Function SetDateTime_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal Year_Renamed As Short, ByVal Month_Renamed As Short, ByVal Day_Renamed As Short, ByVal Hour_Renamed As Short, ByVal Minute_Renamed As Short, ByVal Second_Renamed As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short

    ''' <summary>
    ''' The part-program routines name a file by a logical name, a logical extension and a
    ''' LogicalDir Short. PPInsertName_C additionally ties that triple to a PhysicalName.
    ''' </summary>
    Declare Function PPInsertName_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal LogicalName As String, ByVal LogicalExt As String, ByVal LogicalDir As Short, ByVal PhysicalName As String, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' The delete routine reports how many files it removed through a ByRef Short,
    ''' NumberOfFilesDeleted.
    ''' </summary>
    Declare Function PPDeleteName_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal LogicalName As String, ByVal LogicalExt As String, ByVal LogicalDir As Short, ByRef NumberOfFilesDeleted As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' PPGetLogicalName_C and PPGetPhysicalName_C are the two directions of the same mapping. Only
    ''' the physical-to-logical direction does without a LogicalDir argument.
    ''' </summary>
    Declare Function PPGetLogicalName_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal PhysicalName As String, ByVal LogicalName As String, ByVal LogicalExt As String, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    Declare Function PPGetPhysicalName_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal LogicalName As String, ByVal LogicalExt As String, ByVal LogicalDir As Short, ByVal PhysicalName As String, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short

    ''' <summary>
    ''' PPGetLogicalDir_C is the one part-program routine that returns LogicalDir through a
    ''' reference. The others take it by value.
    ''' </summary>
    Declare Function PPGetLogicalDir_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal LogicalName As String, ByVal LogicalExt As String, ByRef LogicalDir As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' PPUpdate_C takes the same logical name, extension and directory triple as the other
    ''' part-program routines, with nothing extra.
    ''' </summary>
    Declare Function PPUpdate_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal LogicalName As String, ByVal LogicalExt As String, ByVal LogicalDir As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short

    '---------------------------------------------------------------------------------------------------
    ' Process Control Routines
    '---------------------------------------------------------------------------------------------------
    '
    Declare Function Cycle_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByVal Cmd As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' Cycle_C above and Hold_C take a Cmd Short in addition to ProcNum, while SyncroCycle_C and
    ''' Reset_C act on ProcNum alone. ProcNum limits each of these calls to a single process.
    ''' </summary>
    Declare Function SyncroCycle_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    Declare Function Reset_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    Declare Function Hold_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByVal Cmd As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' The manual-feed override is the only override setter that also takes a Direction Short.
    ''' </summary>
    Declare Function SetFeedManOver_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByVal FeedManOver As Short, ByVal Direction As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' The rate, rapid and speed override setters each take one Short. GetInfo1Data reports
    ''' feed_ov, rap_feed_ov and speed_ov back as Shorts that its comments mark as percentages.
    ''' </summary>
    Declare Function SetFeedRateOver_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByVal FeedRateOver As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    Declare Function SetFeedRapidOver_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByVal FeedRapidOver As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    Declare Function SetSpeedRateOver_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByVal SpeedRateOver As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    Declare Function SetManMovDirection_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByVal Direction As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' The MDI text travels as an ANSI string together with the target ProcNum.
    ''' </summary>
    Declare Function SetMdiString_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByVal MdiString As String, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' Mode is a Short, matching the machine-mode constants MDI through HOME, which are 1 to 7.
    ''' </summary>
    Declare Function SetProcessMode_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByVal Mode As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' SelectProcess_C sets the process by value, and GetSelectedProcess_C reads it back through a
    ''' ByRef ProcNum.
    ''' </summary>
    Declare Function SelectProcess_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    Declare Function GetSelectedProcess_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByRef ProcNum As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' The axis name is a single Byte passed by value, the same type as the AxisName field of
    ''' GETINTDATA.
    ''' </summary>
    Declare Function SelectProcAxis_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByVal AxisName As Byte, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' The part-program name is passed as an ANSI string, scoped by ProcNum.
    ''' </summary>
    Declare Function SelectPartProgram_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByVal PartProgramName As String, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short

    '----------------------------------------------------
    'Process Data Inspection Routines
    '----------------------------------------------------
    Declare Function GetAxesPosition_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByVal AxisName As Byte, ByVal Selector As Short, ByRef NumAxis As Short, ByRef IntPos As GETINTDATA, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' GetAxesPosition_C above passes one GETINTDATA by reference along with a ByRef NumAxis, so
    ''' the DLL receives the address of that single record. If several axis records come back, they
    ''' follow it in memory, which requires the first element of a large enough GETINTDATA array.
    ''' GetNcInfo1_C fills a GetInfo1Data, so Initialize should run first to size its arrays.
    ''' </summary>
    Declare Function GetNcInfo1_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByRef GetInfo1Data As GetInfo1Data, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' GetNcInfo2_C fills a GetInfo2Data, whose M_Value array is sized by that structure's
    ''' Initialize.
    ''' </summary>
    Declare Function GetNcInfo2_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByRef GetInfo2Data As GetInfo2Data, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' Despite the parameter name NewMode, this routine fills a whole PROCDATA record with mode,
    ''' status and substatus.
    ''' </summary>
    Declare Function GetProcessStatus_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByRef NewMode As PROCDATA, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' The block numbers come back in a GETBLKNUMDATA, whose block fields are 32-bit Integers.
    ''' </summary>
    Declare Function GetBlkNum_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByRef BlkNum As GETBLKNUMDATA, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short

    '----------------------------------------------------
    'Commands Routines With Blocking
    '----------------------------------------------------
    Declare Function AxesRef_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByVal NumAx As Short, ByRef AxisName As Byte, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    '----------------------------------------------------
    'Program Variable Routines
    '----------------------------------------------------
    Declare Function GetVarE_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByVal Index As Short, ByRef Num As Short, ByRef Values As Double, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' AxesRef_C above passes NumAx with a ByRef Byte, which is the address of one axis-name byte.
    ''' The Get routines for E and SN pass Num by reference and Values as a reference to one Double,
    ''' so fetching Num values from Index onward needs the first element of a Double array that can
    ''' hold them.
    ''' </summary>
    Declare Function GetVarSN_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByVal Index As Short, ByRef Num As Short, ByRef Values As Double, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' The SC getter returns text through a ByVal ANSI string rather than through Doubles, with Num
    ''' still passed by reference.
    ''' </summary>
    Declare Function GetVarSC_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByVal Index As Short, ByRef Num As Short, ByVal text As String, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' JOG is read as a single Double and RCM as a single Byte, and neither takes an Index.
    ''' </summary>
    Declare Function GetVarJOG_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByRef Value As Double, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    Declare Function GetVarRCM_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByRef Value As Byte, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short

    ''' <summary>
    ''' In the E setter, Num is passed by value because it only tells the DLL how many Doubles to
    ''' read from the Values reference.
    ''' </summary>
    Declare Function SetVarE_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByVal Index As Short, ByVal Num As Short, ByRef Values As Double, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' The SN setter takes Num by value but names its reference Value, singular. It is the same
    ''' pointer-to-first-Double pattern as SetVarE_C.
    ''' </summary>
    Declare Function SetVarSN_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByVal Index As Short, ByVal Num As Short, ByRef Value As Double, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' The SC setter sends text as an ANSI string together with Index and Num by value.
    ''' </summary>
    Declare Function SetVarSC_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByVal Index As Short, ByVal Num As Short, ByVal text As String, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' JOG is written as a Double by value, unlike the getter, which uses a reference.
    ''' </summary>
    Declare Function SetVarJOG_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByVal Value As Double, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' UAS and RCM are both set through a Short Mode passed by value, even though RCM is read back
    ''' as a Byte.
    ''' </summary>
    Declare Function SetVarUAS_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByVal Mode As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    Declare Function SetVarRCM_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByVal Mode As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short

    '
    Declare Function ReadErrMsg_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByRef SysErrMsg As ERR_MSG, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' ReadErrMsg_C above fills an ERR_MSG of four fixed 40-character lines. The part-program
    ''' message instead arrives in a ByVal ANSI string.
    ''' </summary>
    Declare Function ReadPartProgramMsg_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByVal PartProgramMsg As String, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' Each of the G and M code getters returns one Short through its reference.
    ''' </summary>
    Declare Function GetGCode_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByRef GCode As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    Declare Function GetMCode_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByRef MCode As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' NumOfBlocks is a 32-bit Integer, wider than the Short counts used elsewhere, and Direction
    ''' selects which way the skip goes.
    ''' </summary>
    Declare Function SkipPProgBlock_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByVal NumOfBlocks As Integer, ByVal Direction As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' BlockNum is a 32-bit Integer, the same width as the block fields in GETBLKNUMDATA.
    ''' </summary>
    Declare Function Ese_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByVal BlockNum As Integer, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short


    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '   Traslators
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

    '----------------------------------------------------
    'PLC Variable Acess Routines
    '----------------------------------------------------
    Declare Function GetPLVarWord_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal NumVar As Short, ByRef VarDesc As PLVARDESC, ByRef Values As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' GetPLVarWord_C above passes NumVar along with a reference to one PLVARDESC and one Short.
    ''' GetPLVarWord_M_C differs only in declaring Values() as a ByRef Short array instead of a
    ''' reference to a single Short.
    ''' </summary>
    Declare Function GetPLVarWord_M_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal NumVar As Short, ByRef VarDesc As PLVARDESC, ByRef Values() As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' The setter mirrors GetPLVarWord_C: NumVar and a PLVARDESC reference, with the values going
    ''' out through the Short reference.
    ''' </summary>
    Declare Function SetPLVarWord_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal NumVar As Short, ByRef VarDesc As PLVARDESC, ByRef Values As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short

    ''' <summary>
    ''' The Double variants keep the same NumVar and PLVARDESC pattern, with Values as a reference
    ''' to one Double.
    ''' </summary>
    Declare Function GetPLVarDouble_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal NumVar As Short, ByRef VarDesc As PLVARDESC, ByRef Values As Double, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    Declare Function SetPLVarDouble_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal NumVar As Short, ByRef VarDesc As PLVARDESC, ByRef Values As Double, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short

    ''' <summary>
    ''' The getter takes its text ByVal, while SetPLVarAscii_C declares Value ByRef. In a Declare
    ''' statement, a ByRef String is marshaled so that changes made by the callee are copied back
    ''' into the VB string.
    ''' </summary>
    Declare Function GetPLVarAscii_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal Index As Short, ByVal Value As String, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    Declare Function SetPLVarAscii_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal Index As Short, ByRef Value As String, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short

    ''' <summary>
    ''' The stream routines address variables by Code and StartIndex instead of by a PLVARDESC, and
    ''' still transfer NumVar values through a reference to the first one.
    ''' </summary>
    Declare Function GetPLStreamWord_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal NumVar As Short, ByVal Code As Short, ByVal StartIndex As Short, ByRef Values As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    Declare Function GetPLStreamDouble_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal NumVar As Short, ByVal Code As Short, ByVal StartIndex As Short, ByRef Values As Double, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    Declare Function SetPLStreamWord_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal NumVar As Short, ByVal Code As Short, ByVal StartIndex As Short, ByRef Values As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    Declare Function SetPLStreamDouble_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal NumVar As Short, ByVal Code As Short, ByVal StartIndex As Short, ByRef Values As Double, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' The warning text is read for the whole session, since this routine takes no ProcNum.
    ''' </summary>
    Declare Function ReadWarningMsg_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal WarningMsg As String, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short

    '----------------------------------------------------
    'CAN Bus Control Routines
    '----------------------------------------------------
    Declare Function CANReadSDO_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal DevNum As Short, ByVal idNode As Byte, ByVal Index As Short, ByVal subIndex As Byte, ByVal timeout As Short, ByVal Sync As Byte, ByRef data As Byte, ByRef DataLen As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' CANReadSDO_C above and CANWriteSDO_C have identical signatures. Data is a reference to the
    ''' first Byte, and DataLen is a ByRef Short, so the length can be updated by the call in either
    ''' direction.
    ''' </summary>
    Declare Function CANWriteSDO_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal DevNum As Short, ByVal idNode As Byte, ByVal Index As Short, ByVal subIndex As Byte, ByVal timeout As Short, ByVal Sync As Byte, ByRef data As Byte, ByRef DataLen As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' The NMT command goes to a single node as a Short Cmd, with the same timeout and Sync
    ''' arguments as the SDO routines.
    ''' </summary>
    Declare Function CANNMT_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal DevNum As Short, ByVal idNode As Byte, ByVal Cmd As Short, ByVal timeout As Short, ByVal Sync As Byte, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    Declare Function CANSync_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal DevNum As Short, ByVal timeout As Short, ByVal Sync As Byte, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' CANInit_C configures the device through six Short values: a tick count, two input and two
    ''' output values, and a diagnostic offset.
    ''' </summary>
    Declare Function CANInit_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal DevNum As Short, ByVal TickNr As Short, ByVal Inp1 As Short, ByVal Inp2 As Short, ByVal Out1 As Short, ByVal Out2 As Short, ByVal OffsDiagn As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' The emergency query returns six Shorts plus an EMCY_TYPE record, all through references.
    ''' </summary>
    Declare Function CANGetEmergency_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal DevNum As Short, ByVal idNode As Byte, ByVal timeout As Short, ByVal Sync As Byte, ByRef NodeStatus As Short, ByRef AddInfo As Short, ByRef ProfNum As Short, ByRef NodeStateNG As Short, ByRef ActualErr As Short, ByRef EmcyLen As Short, ByRef EmcyData As EMCY_TYPE, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' CANBoard_C addresses only the device and a command, while CANConsoleCfg_C also binds a node
    ''' to input and output offsets.
    ''' </summary>
    Declare Function CANBoard_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal DevNum As Short, ByVal Cmd As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    Declare Function CANConsoleCfg_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal DevNum As Short, ByVal idNode As Byte, ByVal InpOffs As Short, ByVal OutOffs As Short, ByVal timeout As Short, ByVal Sync As Byte, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short

    '----------------------------------------------------
    'Table Routines
    '----------------------------------------------------
    Declare Function GetAxisTabRecord_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal RecordNum As Short, ByRef Record As AXIS_TABLE, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' GetAxisTabRecord_C above and this tool-table getter copy one whole record by reference. With
    ''' natural alignment, TOOL_TABLE puts Tcode at 0, its five Shorts at 8 to 17, maxtime at 24,
    ''' tuser4 at 64 and tolfnr at 72, for 80 bytes in total.
    ''' </summary>
    Declare Function GetToolTabRecord_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal RecordNum As Short, ByRef Record As TOOL_TABLE, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' OFFSET_TABLE holds eight Doubles at offsets 0 to 63 followed by the Short torient at 64,
    ''' which makes 72 bytes once the size is rounded up to the 8-byte alignment.
    ''' </summary>
    Declare Function GetOffsetTabRecord_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal RecordNum As Short, ByRef Record As OFFSET_TABLE, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' USER_TABLE records are four Doubles, 32 bytes with no padding.
    ''' </summary>
    Declare Function GetUserTabRecord_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal RecordNum As Short, ByRef Record As USER_TABLE, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' The single-field routines address a value by TableNum, RecordNum and FieldNum, so the
    ''' table-ID constants 1 to 4 can be passed as TableNum.
    ''' </summary>
    Declare Function GetTabFieldDouble_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal TableNum As Short, ByVal RecordNum As Short, ByVal FieldNum As Short, ByRef Value As Double, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    Declare Function GetTabFieldShort_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal TableNum As Short, ByVal RecordNum As Short, ByVal FieldNum As Short, ByRef Value As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' The record setters mirror the getters, passing the same structure types by reference so the
    ''' DLL reads the fields in place.
    ''' </summary>
    Declare Function SetAxisTabRecord_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal RecordNum As Short, ByRef Record As AXIS_TABLE, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    Declare Function SetToolTabRecord_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal RecordNum As Short, ByRef Record As TOOL_TABLE, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    Declare Function SetOffsetTabRecord_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal RecordNum As Short, ByRef Record As OFFSET_TABLE, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' This is the same pattern as the other record setters, although its parameter is named
    ''' RecordBuff.
    ''' </summary>
    Declare Function SetUserTabRecord_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal RecordNum As Short, ByRef RecordBuff As USER_TABLE, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' The field setters pass the new value by value, as a Double or a Short.
    ''' </summary>
    Declare Function SetTabFieldDouble_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal TableNum As Short, ByVal RecordNum As Short, ByVal FieldNum As Short, ByVal Value As Double, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    Declare Function SetTabFieldShort_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal TableNum As Short, ByVal RecordNum As Short, ByVal FieldNum As Short, ByVal Value As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' SetTabSem_C sets a state per TableNum, while TabSemInfo_C returns one Short for the session
    ''' with no table argument.
    ''' </summary>
    Declare Function SetTabSem_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal TableNum As Short, ByVal SemStatus As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    Declare Function TabSemInfo_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByRef SemStatus As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' The search covers records StartIndex to StopIndex of TabNum in field FieldNum, and the hit
    ''' comes back through MatchIndex.
    ''' </summary>
    Declare Function TabSearchDouble_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal TabNum As Short, ByVal FieldNum As Short, ByVal StartIndex As Short, ByVal StopIndex As Short, ByVal Value As Double, ByRef MatchIndex As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' Only the Short search also takes a Mask Short.
    ''' </summary>
    Declare Function TabSearchShort_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal TabNum As Short, ByVal FieldNum As Short, ByVal StartIndex As Short, ByVal StopIndex As Short, ByVal Value As Short, ByVal Mask As Short, ByRef MatchIndex As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short


    '----------------------------------------------------
    'Global Shared Memory Routines
    '----------------------------------------------------
    Declare Function GRead_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal MemId As Short, ByVal Offset As Short, ByVal Length As Short, ByVal Buffer() As Byte, ByRef BufferLength As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' GRead_C above and GWrite_C pass a Byte array ByVal. A blittable array is pinned and handed
    ''' over by address, so the DLL works on the caller's own bytes, and Offset, Length and
    ''' BufferLength are separate Shorts.
    ''' </summary>
    Declare Function GWrite_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal MemId As Short, ByVal Offset As Short, ByVal Length As Short, ByVal Buffer() As Byte, ByRef BufferLength As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short

    '----------------------------------------------------
    'Dnc Routines
    '----------------------------------------------------
    Declare Function DncInit_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByVal PathName As String, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' DncInit_C above takes a PathName, while DncData_C sends each chunk as an ANSI string. All
    ''' four DNC routines are scoped by the session and ProcNum.
    ''' </summary>
    Declare Function DncData_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByVal data As String, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    ''' <summary>
    ''' DncEof_C and DncStop_C carry no data, only the session and ProcNum.
    ''' </summary>
    Declare Function DncEof_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
    Declare Function DncStop_C Lib "CndexLink.DLL" (ByVal UserSession As Short, ByVal ProcNum As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short

    '
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ''
    '   Structures declaration
    '
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

    'User
    Public Structure GetInfo1Data
        ''' <summary>
        ''' The default sequential layout aligns each field to its size. The four Bytes take offsets
        ''' 0 to 3, the override Shorts 4 to 11, jog_incr 16, num_ax_sel 24, ax_sel 25 to 34 and
        ''' actual_tool 40. main_progr_name covers MAIN_PROGR_NAME_LEN (55) one-byte ANSI chars at
        ''' 106 to 160, last_nc_error sits at 168 and free at 170 to 192, and the total is rounded
        ''' up to 200 bytes.
        ''' </summary>
        Dim status As Byte
        ''' <summary>
        ''' status and substatus are single Bytes here, while PROCDATA carries the same two values
        ''' as Shorts.
        ''' </summary>
        Dim substatus As Byte
        ' real machine mode 
        Dim mode_select As Byte
        ' real machine mode 
        Dim jog_dir As Byte
        ' jog direction 
        'errato era long
        Dim speed_ov As Short
        ' speed override (%) 
        Dim feed_ov As Short
        ' feed rate override (%) 
        Dim rap_feed_ov As Short
        ' rapid feed override (%) 
        Dim man_feed_ov As Short
        ' manual feed rate percentage 
        Dim jog_incr As Double
        ' jog increment 
        Dim num_ax_sel As Byte
        ' number of axis to be moved 
        <VBFixedArray(9), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=10)> Dim ax_sel() As Byte
        '    numerical array obtained from
        '                GETINTDATA structu
        '    
        Dim actual_tool As Double
        'error was single 
        '     actual tool number 
        Dim progr_tool As Double
        ' error was single 
        '     programmed tool number 
        Dim actual_tool_off As Short
        ' actual tool offset selection 
        Dim progr_tool_off As Short
        ' programmed tool offset selection 
        Dim real_speed As Double
        ' real spindle speed 
        Dim progr_speed As Double
        ' programmed  spindle  speed 
        Dim progr_feed As Double
        ' programmed feed rate 
        Dim rapid_feed As Double
        ' programmed rapid feed rate 
        Dim real_feed As Double
        ' real feed rate 
        Dim feed_mis_unit As Short
        ' feed rate measurement selection 
        'SR=3
        <VBFixedString(MAIN_PROGR_NAME_LEN), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=MAIN_PROGR_NAME_LEN)> Public main_progr_name() As Char
        '
        '    'main part program name
        '
        'user
        Dim dry_run As Byte
        ' state of dry_run function 
        Dim rapid_override As Byte
        '  state of fast_ov function 
        Dim disable_slashed_blk As Byte
        ' state of dsbl_slash function 
        Dim optional_stop As Byte
        '  state of opt_stop function 
        Dim force_rapid_feed As Byte
        ' state of force feed rate funct 
        Dim auto_jog_ret As Byte
        '  state of retrace function 
        Dim block_retrace As Byte
        '  state of block retrace funct. 
        Dim last_nc_error As Short
        ' last error of the machine tool 
        ' user
        <VBFixedArray(22), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=23)> Dim free() As Byte
        '   free user bytes 

        Public Sub Initialize()
            ' ax_sel and free are Nothing until this runs. ReDim with upper bounds 9 and 22 gives
            ' 10 and 23 elements, exactly the SizeConst counts the marshaler copies.
            ReDim ax_sel(9)
            ReDim free(22)
        End Sub
    End Structure

    ''' <summary>
    ''' Layout: StatusWord 0, Urp 8, ActTool 16, ActOffset 24, ProgTool 32, ProgOffset 40, M_Status
    ''' 42, M_Value 44 to 75, Ax1Name 76, Ax1Offset 80, Ax2Name 88, Ax2Offset 96 and Radius 104,
    ''' giving 112 bytes.
    ''' </summary>
    Structure GetInfo2Data
        ''' <summary>
        ''' Tool numbers here are Doubles and offset numbers are Shorts, the same types as the
        ''' matching fields in GetInfo1Data.
        ''' </summary>
        Dim StatusWord As Short
        '    'status word of CNC
        Dim Urp As Double
        ' distance to go 
        Dim ActTool As Double
        ' actual tool number 
        Dim ActOffset As Short
        ' actual offset number 
        Dim ProgTool As Double
        '   programmed tool number 
        Dim ProgOffset As Short
        '   programmed offset 
        Dim M_Status As Short
        ' word that stores M0-M11 statu 
        <VBFixedArray(15), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=16)> Dim M_Value() As Short
        '' word storing M00-M09 values 
        Dim Ax1Name As Byte
        '    'name axis 1
        Dim Ax1Offset As Double
        '   'axis 1 offset value
        Dim Ax2Name As Byte
        '    'name axis 2
        Dim Ax2Offset As Double
        '   'axis 2 offset value
        Dim Radius As Double
        '  'radius value
        Public Sub Initialize()
            ' Upper bound 15 gives the 16 elements that SizeConst declares for M_Value.
            ReDim Me.M_Value(15)
        End Sub
    End Structure


    ''' <summary>
    ''' Under natural alignment, owner is at 0 and name at 2, with padding up to orig at 8. The
    ''' Doubles then run every 8 bytes, from free1 at 16 to orig10 at 128, followed by reserved1 at
    ''' 136 and reserved2 at 138, for 144 bytes in total.
    ''' </summary>
    Structure AXIS_TABLE
        '
        ' axis table record
        '
        Dim owner As Short
        ' owner of the record
        Dim name As Short
        ' axis name (X,Y,Z, or others)
        Dim orig As Double
        ' original value of null point
        Dim free1 As Double
        ' free use, not actually used
        Dim ofg92 As Double
        ' offset active when g92...g29
        Dim toff As Double
        ' temporary    offset.
        ' it is (orig - corrected orig)
        ' it is 0.0 if PLC did not modify orig
        Dim free2 As Double
        ' free use, not actually used
        Dim Offset As Double
        ' total offset
        ' it is (tofs + bxj + toff)
        Dim orig1 As Double
        ' Original position P-PNT1
        Dim orig2 As Double
        ' Original position P-PNT2
        Dim orig3 As Double
        ' Original position P-PNT3
        Dim orig4 As Double
        ' Original position P-PNT4
        Dim orig5 As Double
        ' Original position P-PNT5
        Dim orig6 As Double
        ' Original position P-PNT6
        Dim orig7 As Double
        ' Original position P-PNT7
        Dim orig8 As Double
        ' Original position P-PNT8
        Dim orig9 As Double
        ' Original position RPP
        Dim orig10 As Double
        ' Original position RPF
        Dim reserved1 As Short
        ' free use, not actually used
        Dim reserved2 As Short
        ' free use, not actually used
    End Structure

    'CAN Bus
    Structure EMCY_TYPE
        ' Canopen emergency field
        Dim usEmcyErrCode As Short
        ''' <summary>
        ''' With natural alignment, usEmcyErrCode is at 0, usEmcyErrorReg at 2, SpecErrField at 4
        ''' after two padding bytes, and reserved at 8. The size is rounded to 12 bytes.
        ''' </summary>
        Dim usEmcyErrorReg As Byte
        Dim SpecErrField As Integer
        Dim reserved As Byte
    End Structure


    'System
    Structure ERR_MSG
        ''' <summary>
        ''' Structures marshal Char as ANSI by default, so each 40-Char line is 40 bytes and the
        ''' four lines make a 160-byte record.
        ''' </summary>
        <VBFixedString(40), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=40)> Public Msg1() As Char
        'su c++ msg1[40]
        <VBFixedString(40), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=40)> Public MSG2_Renamed() As Char
        'su c++ MSG2[40]
        <VBFixedString(40), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=40)> Public MSG3_Renamed() As Char
        'su c++ MSG3[40]
        <VBFixedString(40), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=40)> Public Msg4() As Char
        'su c++ MSG4[40]
    End Structure

    'Path
    Structure GETBLKNUMDATA
        ''' <summary>
        ''' The Short ppActNum is followed by two padding bytes, so the five Integer block numbers
        ''' start at 4 and the record is 24 bytes.
        ''' </summary>
        Dim ppActNum As Short
        ' main program active block number 
        Dim MainActBlk As Integer
        Dim Sbr1ActBlk As Integer
        Dim Sbr2ActBlk As Integer
        Dim Sbr3ActBlk As Integer
        Dim Sbr4ActBlk As Integer
    End Structure


    'Path
    Structure GETINTDATA
        ''' <summary>
        ''' AxisName and Mode share offsets 0 and 1, padding fills up to Position at 8, and
        ''' TotalOffset sits at 16, so each record is 24 bytes.
        ''' </summary>
        Dim AxisName As Byte
        Dim Mode As Byte
        Dim Position As Double
        Dim TotalOffset As Double
    End Structure

    'Tool Data
    Structure OFFSET_TABLE
        '
        ' Tool Offset record
        '
        Dim tactl1 As Double
        ' tool activator length L1
        Dim tcmaxl1 As Double
        ' tool compensation value minimum L1
        Dim tcactl1 As Double
        ' active compensation value L1
        Dim tactl2 As Double
        ' tool activator length L2
        Dim tcmaxl2 As Double
        ' tool compensation value minimum L2
        Dim tcactl2 As Double
        ' active compensation value L2
        Dim tdiameter As Double
        ' Tool diameter
        Dim tcacdiam As Double
        ' Tool compensation diameter
        Dim torient As Short
        'Tool Orientation
    End Structure

    'PLC Variables
    Structure PLVARDESC
        ''' <summary>
        ''' Code, Index and Bit are three consecutive Shorts, 6 bytes in total, passed by reference
        ''' to the PLC word and double routines.
        ''' </summary>
        Dim Code As Short
        Dim Index As Short
        Dim Bit As Short
    End Structure

    'GetProcessStatus_C
    Structure PROCDATA
        ''' <summary>
        ''' Mode, status and substatus are three consecutive Shorts, 6 bytes in total, filled as one
        ''' record by GetProcessStatus_C.
        ''' </summary>
        Dim Mode As Short
        Dim status As Short
        Dim substatus As Short
    End Structure

    'User
    Structure TOOL_TABLE
        '
        ' Tool table record
        '
        Dim Tcode As Double
        ' tool code (number)
        Dim pocket As Short
        ' associated pocket
        Dim tfamcol As Short
        ' tool family column
        Dim tclass As Short
        ' tool class
        Dim tstatus As Short
        ' tool status
        Dim tcntrl As Short
        ' control flag
        Dim maxtime As Double
        ' maximum life time
        Dim remtime As Double
        ' remaining time
        Dim tuser1 As Double
        ' Free use (macrocycle)
        Dim tuser2 As Double
        ' Free use (macrocycle)
        Dim tuser3 As Double
        ' Free use (macrocycle)
        Dim tuser4 As Double
        ' Free use (macrocycle)
        Dim tolfnr As Short
        ' tool life function number
    End Structure

    ''' <summary>
    ''' Four Doubles with no padding, so a record is 32 bytes.
    ''' </summary>
    Structure USER_TABLE
        '
        ' Free table
        '
        Dim user1 As Double
        Dim User2 As Double
        Dim user3 As Double
        Dim user4 As Double
    End Structure
End Module
