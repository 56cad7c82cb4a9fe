' Wraps one CndexLink Cndex server object so the program can talk to a numerical control: open and
' close a session, read and write NC variables, select and start part programs, copy and delete
' files, and query status. OpenSession must run first, because nearly every later call passes the
' session handle it stores in mSessionOpened. Each server call fills ErrClass and ErrNum and
' answers zero on failure; the method then writes an ErrMsg text, mostly through what_happened.
' With Debug True, most methods skip the server and return fixed values. Two shared methods read
' the WinNBI version from the registry.
Imports System.Windows.Forms
Imports CndexLinkDotNet
Imports CndexLinkDotNet.Cndex
''' <summary>
''' Nearly every operation is Overridable and shares the protected m fields below. ErrMsg is only
''' written when a call fails and nothing clears it, so after a success it still holds the text of
''' the last failure.
''' </summary>
Public Class ComCNOsai
    ''' <summary>
    ''' Describes one NC variable for the read and write methods, which take the whole structure by
    ''' value.
    ''' </summary>
    Public Structure stVAR
        Dim szVarName As String
        ''' <summary>
        ''' Sent to the server as the variable index. ReadVarL and WriteVarL instead split it into a
        ''' user-table record and a slot inside that record.
        ''' </summary>
        Dim nAddress As Integer
        ''' <summary>
        ''' Bit position inside the 16-bit word at nAddress; only ReadBoolVar and WriteBoolVar read
        ''' it.
        ''' </summary>
        Dim nBit As Integer
        Dim nNumCn As Integer
    End Structure

#Region "_____________C O S T A N T I_____________"
    '--------------------------------------------------------------------------------------------------------------
    Public Const ERRORVALUE = -9999
    ''' <summary>
    ''' ERRORVALUE (-9999) is what ReadBoolVar, ReadShortVar, ReadDoubleVar, ReadVarE and ReadVarSN
    ''' return when their server call fails, and ReadDisMsg returns it as the text "-9999".
    ''' </summary>
    Public Const CRASHVALUE = -9998
    '-------------------------------------------------------------------------------------------------------------- -
    ' valori condizione macchina
    Public Const EMERG_SWITCH_PHASE As Short = 1            ' Emergency switch testing phase
    Public Const HW_BOOT_PHASE As Short = 2                 ' Hardware boot phase, video test loading phase
    Public Const SW_BOOT_PHASE As Short = 3                 ' Loading without the user interface and drivers
    ''' <summary>
    ''' SYSTEM_UP_PHASE is the only phase for which Is_NC_running returns True, so an NC reporting
    ''' any other phase, such as SERVER_MODE_PHASE (5), is treated as not running.
    ''' </summary>
    Public Const SYSTEM_UP_PHASE As Short = 4               ' Mailbox initialization and pre-mailbox phase
    Public Const SERVER_MODE_PHASE As Short = 5             ' Mailbox usage phase
    Public Const REMOTE_SETUP_PHASE As Short = 6            ' Mailbox usage phase with password system and
    Public Const SERVICE_MODE_PHASE As Short = 7            ' Service procedure and password management phase started by service key
    Public Const AX_PARAM_VERIFY_PHASE As Short = 8         ' The NC is waiting for the client to solve pending errors on param.
    'valori AB_CODE
    Public Const AB_NO_ERROR = 0
    ''' <summary>
    ''' AB_NO_ERROR (0), just above, is the code that OpenSession, CloseSession and ReadDisMsg
    ''' compare against: a return equal to it is taken as failure and any other value as success,
    ''' the same zero-means-failed rule the other methods apply with their checks against False.
    ''' </summary>
    Public Const AB_INIT_ERROR = 257
    Public Const AB_CHANNEL_NOT_OPENED = 258
    Public Const AB_WRONG_SESSION_NUMBER = 259
    Public Const AB_TOO_MANY_OPENED_SESSION = 260
    Public Const AB_REMOTE_CNC_ERROR = 261
    Public Const AB_NAME_TOO_LONG = 262
    Public Const AB_COMMAND_IN_EXECUTION = 263
    Public Const AB_CHANNELS_BUSY = 264
    Public Const AB_WRONG_PROCESS_NUMBER = 265
    Public Const AB_WRONG_SELECT_MODE = 266
    Public Const AB_PARAM_OUT_OF_RANGE = 267
    Public Const AB_CALLBACK_MUST_BE_NULL = 268
    Public Const AB_WRONG_SYNC_CODE = 269
    Public Const AB_BUFFER_SIZE_ERROR = 270
    Public Const AB_NETB_NETWORK_ERROR = 512
    Public Const AB_NETB_DUP_LOCAL_NAME = 513
    Public Const AB_NETB_NAME_TABLE_FULL = 514
    Public Const AB_NETB_LOCAL_SESS_TAB_FULL = 515
    Public Const AB_NETB_NO_BODY_LISTENING = 516
    Public Const AB_NETB_NO_ASW_FROM_REMOTE = 517
    Public Const AB_NETB_NAME_USED_ON_REMOTE = 518
    Public Const AB_NETB_NAME_DELETED = 519
    Public Const AB_NETB_NAME_CONFLICT = 520
    Public Const AB_NETB_INCOMPAT_REMOTE_DEV = 521
    Public Const AB_NETB_TIMEOUT = 522
    Public Const AB_NETB_SESSION_ERR = 523
    Public Const AB_USER_ERROR = 768
    '--------------------------------------------------------------------------------------------------------------
    ' Valori costanti
    Public Const NO_WAIT_CNC_ANSWER = 1
    Public Const WAIT_CNC_ANSWER = 2
    '---------------------------------------------------------------------------------
    'ON / OFF
    Public Const ON_ = 1
    Public Const OFF_ = 0
    '---------------------------------------------------------------------------------
    'MODE
    Public Const MDI = 1
    ''' <summary>
    ''' AUTO (2) is what SetAutoMode passes to SetProcessMode_C; SetMode passes its nMode to the
    ''' same call, so any of these mode values can be given there.
    ''' </summary>
    Public Const AUTO = 2
    Public Const SEMI = 3
    Public Const MANJOG = 4
    Public Const INCJOG = 5
    Public Const PROFILE = 6
    Public Const HOME = 7
    '---------------------------------------------------------------------------------
    'STATO PROGRAMMA
    Public Const IDLE_ As Byte = 1
    Public Const CYCLE_ As Byte = 2
    Public Const HOLDA_ As Byte = 3
    Public Const RUNH_ As Byte = 4
    Public Const HRUN_ As Byte = 5
    Public Const ERRO_ As Byte = 6
    Public Const WAIT_ As Byte = 7
    Public Const RESET_ As Byte = 8
    Public Const EMERG_ As Byte = 9
    Public Const INPUT_ As Byte = 10
    '---------------------------------------------------------------------------------
    'Tipo Task
    Public Const MAS As Integer = 6
    Public Const MBR As Integer = 4
    Public Const NUM_ELEM_SEL_AXI As Integer = 9
    '---------------------------------------------------------------------------------
    'Tipo Coordinate
    Public Const PROGPOS As Integer = 1
    ''' <summary>
    ''' PROGPOS to ERRPOS are the coordinate kinds a caller can give GetAxesValue as nTypeCoord,
    ''' which is forwarded unchanged to GetAxesPosition_C.
    ''' </summary>
    Public Const INTPOS As Integer = 2
    Public Const TRANSDPOS As Integer = 3
    Public Const ERRPOS As Integer = 4
    '--------------------------------------------------------------------------------
    'Parametrico
    Public Const MAIN_PROGR_NAME_LEN As Integer = 55    'max length of main program name

#End Region

#Region "_____________V A R I A B I L I_______________"
    Protected Const ERRORE_OSAI = 0
    ''' <summary>
    ''' Set True by OpenSession on success or in Debug mode, and set False by CloseSession whatever
    ''' the server answers; no other method checks it before calling the server.
    ''' </summary>
    Protected mConnected As Boolean                             'Se é connesso alla CN
    ''' <summary>
    ''' Session handle written by OpenSession_C. The constructor sets -1, and CloseSession leaves
    ''' the old number in place after closing.
    ''' </summary>
    Protected mSessionOpened As Short                           'Session aperta
    ''' <summary>
    ''' Passed as the NC name to OpenSession_C and used as the NC-side drive argument in
    ''' CopyFileToNC and CopyFileFromNc.
    ''' </summary>
    Protected mNomeCN As String                                 'Nome della Macchina
    ''' <summary>
    ''' When True, most methods skip the server and return fixed values such as 1, True or 255;
    ''' Is_NC_running and IsResetStatus have no such branch and always call the server.
    ''' </summary>
    Protected mDebug As Boolean                                 'Per macchina virtuale
    Protected mVersion As Short                                 'Versione del controllo
    Protected mErrClass As Long                                 'Classe errore restituita
    Protected mErrNum As Long                                   'Numero errore restituito
    Protected mErrMsg As String                                 'Messaggio di errore restituito
    Protected mCommunicationError As Boolean                    'ERROR di comunicazione
    ''' <summary>
    ''' Created with each instance; every method talks to the NC through this one object, passing
    ''' mSessionOpened, or the NC name for file transfers.
    ''' </summary>
    Private Server As New Cndex                                 ' The new CndexLink Server.
    ' Session status define.
    Private Const COM_error_class As Integer = 1                ' communication errors.
    Private Const SERVER_error_class As Integer = 3

    ' Field of command errors (400-499).
    Private Const NETBIOS_class As Integer = 3                  ' communication errors.
    Private Const Session_closed As Integer = 10                ' command session closed.
    Private Const No_callname_err As Integer = 20               ' callname not found.
    Private Const Session_ended_abnormal As Integer = 24        ' session ended abnormal.

    ' Field of CNC Error (500-799).
    Private Const CNC_Error_class As Integer = 4                ' cnc errors.
    Private Const CL4_Syntax_error As Integer = 1               ' Syntax error
    Private Const CL4_Format_error As Integer = 8               ' Format error
    Private Const CL4_Undefined_symbol As Integer = 9           ' Undefined symbol 
    Private Const CL4_Duplicated_label As Integer = 53          ' Duplicated label
    Private Const CL4_Label_too_long As Integer = 55           ' Label too long
    Private Const CL4_Sub_Table_overflow As Integer = 56        ' Subr. Table overflow
    Private Const CL4_Label_Table_overflow As Integer = 57      ' Label Table overflow
    Private Const CL4_Part_program_handling_error As Integer = 65  ' Part_program_handling_error
    Private Const CL4_Part_program_not_found As Integer = 66   ' Part_program_not_found

    ' Field of NC File system errors (800-999).
    Private Const FILESYS_error_class As Integer = 5            ' file system error.

    ' Field of Logical File System (1200-1399).
    Private Const FILESYS_ERR_error_class As Integer = 6        ' file system error.

    ' Field or errors detected by CNDEXLINK.DLL (5000-6000)
    Private Const CNDEXLINK_DLL_class As Integer = 9            ' CndexLink.Dll error class.
    ''' <summary>
    ''' For class 10, what_happened turns the numbers 1 to 5 below into sentences about the Cndex
    ''' object and the CndexLink option; other class 10 numbers keep the plain header.
    ''' </summary>
    Private Const CNDEX_INTERFACE_class As Integer = 10         ' Cndex Interface error class.

    ' Definition of the value for object creation error.
    Private Const ERR_SERVER_ALREADY_CREATED As Integer = 1     ' Cndex Object is already created or never released.
    Private Const ERR_CREATING_SERVER_OBJECT As Integer = 2     ' Error on creating the Cndex.Dll object.
    Private Const ERR_SERVER_NOT_CREATED As Integer = 3         ' Cndex Object never created or already released.
    Private Const ERR_INVALID_PARAMETER As Integer = 4          ' Invalid parameter on function call.
    Private Const ERR_OPTION_NOT_ENABLED As Integer = 5         ' Option not enabled.

#End Region

    '***************************************************************************************************************
    ' Costruttore
    '***************************************************************************************************************
    Public Sub New(ByVal szCN As String, ByVal bIsDebug As Boolean, Optional ByVal sVersion As Short = 2)
        ' Only stores settings and resets the error state; no connection is made, so OpenSession
        ' must be called before any server method. Debug decides whether the server is contacted
        ' until the property is changed.
        Connected = False
        ' -1 marks that no session exists yet; OpenSession_C overwrites it with the real handle.
        SessionOpened = -1
        ErrClass = 0
        ErrNum = 0
        ErrMsg = ""
        NomeCn = szCN
        Debug = bIsDebug
        Version = sVersion
    End Sub

#Region "_____________P R O P R I E T A'_____________"
    '-----------------------connected------------------------------
    Public Property Connected() As Boolean
        Get
            Return mConnected
        End Get
        Set(ByVal Value As Boolean)
            mConnected = Value
        End Set
    End Property
    '-----------------------ErrClass-------------------------------
    Public Property ErrClass() As Long
        Get
            Return mErrClass
        End Get
        Set(ByVal Value As Long)
            ' The server calls take ErrClass as a ByRef argument; because it is a property, VB
            ' copies the server's value back through this setter once the call returns. ErrNum
            ' works the same way.
            mErrClass = Value
        End Set
    End Property
    '-----------------------ErrClass-------------------------------
    Public Property ErrNum() As Long
        Get
            Return mErrNum
        End Get
        Set(ByVal Value As Long)
            mErrNum = Value
        End Set
    End Property
    '------------------------SessionOpened-------------------------------------------
    Public Property SessionOpened() As Short
        Get
            Return mSessionOpened
        End Get
        Set(ByVal Value As Short)
            mSessionOpened = Value
        End Set
    End Property
    '------------------------NomeCN---------------------------------------------
    Public Property NomeCn() As String
        Get
            Return mNomeCN
        End Get
        Set(ByVal value As String)
            mNomeCN = value
        End Set
    End Property
    '------------------------debug------------------------------------------------
    Public Property Debug() As Boolean
        Get
            Return mDebug
        End Get
        Set(ByVal value As Boolean)
            mDebug = value
        End Set
    End Property
    '---------------------Version-------------------------------------------------
    Public Property Version() As Short
        Get
            Return mVersion
        End Get
        Set(ByVal value As Short)
            mVersion = value
        End Set
    End Property
    '------------------------ErrMsg------------------------------------------------
    Public Property ErrMsg() As String
        Get
            Return mErrMsg
        End Get
        Set(ByVal value As String)
            mErrMsg = value
        End Set
    End Property
    '------------------------------Communication------------------------------------

    '# PROPRIETA' mCommunicationError
    Public Property Communication() As Boolean
        Get
            Return mCommunicationError
        End Get
        Set(ByVal Value As Boolean)
            mCommunicationError = Value
        End Set
    End Property

#End Region

#Region "__________F U N Z I O N I_______________"
    '************************************************************************************************************
    'read Dis message
    '************************************************************************************************************
    Public Overridable Function ReadDisMsg(Optional ByVal nProcess As Integer = 1, Optional ByVal nMac As Integer = 1) As String

        ' Reads the part-program message for nProcess. The server call writes the text straight
        ' into the function result, so on success it is returned as received. On failure the
        ' result becomes "-9999" and ErrMsg is set; in Debug mode the result stays empty.
        ReadDisMsg = ""
        If mDebug = False Then
            ' A nonzero answer means the read worked, so the function exits with the text the
            ' server just wrote into ReadDisMsg.
            If Server.ReadPartProgramMsg_C(mSessionOpened, nProcess, ReadDisMsg, ErrClass, ErrNum) <> AB_NO_ERROR Then
                Exit Function
            Else
                ErrMsg = "Error on reading DIS Messages " & vbCrLf & what_happened()
                ' Assigning the Integer constant to the String result stores the text "-9999".
                ReadDisMsg = ERRORVALUE
                Exit Function
            End If
        Else
            Exit Function
        End If
    End Function
    '***************************************************************************************************************
    '                                   Protocol Client/Server functions
    '***************************************************************************************************************

    '***************************************************************************************************************
    ' open session on NC, the program must be done for one session  
    '***************************************************************************************************************
    Public Overridable Function OpenSession() As Boolean
        ' The function ends with Return Connected, so the True assigned here is always replaced;
        ' Connected becomes True when the server answers nonzero or in Debug mode, and False with
        ' ErrMsg set otherwise.
        OpenSession = True
        Dim RetVal As Short = AB_NO_ERROR

        Select Case mDebug
            Case False
                ' The server writes the new session handle into mSessionOpened; every variable,
                ' status and program call afterwards passes that handle back.
                RetVal = Server.OpenSession_C(mNomeCN, mSessionOpened, ErrClass, ErrNum)
                If RetVal <> AB_NO_ERROR Then
                    Connected = True
                Else
                    Connected = False
                    ErrMsg = "Error on open session" & vbCrLf & what_happened()
                End If
            Case True
                Connected = True
        End Select
        Return Connected
    End Function
    '***************************************************************************************************************
    'Chiude la sessione
    '***************************************************************************************************************
    Public Overridable Function CloseSession() As Boolean
        ' Closes the session in mSessionOpened and returns whether the server accepted it.
        ' Connected is cleared afterwards in every case, so even a refused close leaves the object
        ' marked as not connected while mSessionOpened keeps its old value.
        Dim RetVal As Short

        Select Case Debug
            Case False
                RetVal = Server.CloseSession_C(mSessionOpened, ErrClass, ErrNum)
                If RetVal <> AB_NO_ERROR Then
                    CloseSession = True
                Else
                    ErrMsg = "Error on closing session" & vbCrLf & what_happened()
                    CloseSession = False
                End If
            Case True
                CloseSession = True
        End Select
        ' Settaggio della proprietà connected a false per segnare la
        ' avvenuta chiusura della sessione.
        Connected = False
    End Function
    '***************************************************************************************************************
    'Controlla se il CN è running
    '***************************************************************************************************************
    Public Overridable Function Is_NC_running() As Boolean
        ' Asks the NC for its boot phase and returns True only when the enquiry works and the
        ' phase is SYSTEM_UP_PHASE (4). With no Debug branch, the server is called in Debug mode
        ' too.
        Dim nPhase As Short
        Dim Result As Short

        Result = Server.BootPhaseEnquiry_C(mSessionOpened, nPhase, ErrClass, ErrNum)
        Is_NC_running = False

        If Result = False Then
            ' The class and number are formatted inline here, so the extra texts what_happened
            ' would add for known classes do not appear.
            ErrMsg = "Error on BootPhaseEnquiry_C" & vbCrLf & "Class: " & Str(ErrClass) & "  Number: 0x" & Hex(ErrNum)
            Exit Function
        End If

        ' For example, an NC that answers the enquiry with phase 5 still gives False.
        If nPhase <> SYSTEM_UP_PHASE Then
            Exit Function
        End If

        Is_NC_running = True
    End Function

    '***************************************************************************************************************
    'start part program
    '***************************************************************************************************************
    Public Overridable Function StartPP() As Boolean
        ' Starts the part program by calling Cycle_C with two fixed values of 1; unlike the other
        ' program calls it takes no process argument. It returns False with ErrMsg set only when
        ' the server answers zero.
        Dim bRet As Short
        Select Case Debug
            Case False
                bRet = Server.Cycle_C(mSessionOpened, 1, 1, ErrClass, ErrNum)

                If bRet = False Then
                    ErrMsg = "Error on Cycle_C" & vbCrLf & vbCrLf & what_happened()
                    Return False
                End If
            Case True
                Return True
        End Select
        Return True
    End Function

    '*****************************************************************************************
    'Copy file to NC
    ' Function return the number of copied bytes or -1 on error.
    '*****************************************************************************************
    Public Overridable Function CopyFileToNC(ByVal sz_logical_drive As String, ByVal sz_source_filename As String, ByVal sz_dest_filename As String) As Short
        ' Copies a PC file to the NC. The transfer call takes source drive, source file, target
        ' drive and target file in that order, and here NomeCn fills the target-drive position; no
        ' session handle is passed.
        Select Case Debug
            Case False
                CopyFileToNC = Server.LogFSTransferFileW_C(sz_logical_drive,
                                                 sz_source_filename,
                                                 NomeCn, sz_dest_filename,
                                                 ErrClass, ErrNum)
                ' The result is the server's count, so zero or less is failure: ErrMsg is set and
                ' shown in a modal message box that blocks until the user closes it. Debug mode
                ' returns 1 without copying.
                If CopyFileToNC <= 0 Then
                    ErrMsg = "Error on CopyFileToNC" & vbCrLf & what_happened()
                    MsgBox(ErrMsg)
                End If
            Case True
                CopyFileToNC = 1
        End Select
    End Function
    '**************************************************************************************
    'Copy file from nc
    ' Function return the number of copied bytes or -1 on error.
    '**************************************************************************************
    Public Overridable Function CopyFileFromNc(ByVal sz_logical_drive As String, ByVal sz_source_filename As String, ByVal sz_dest_filename As String) As Short
        Select Case Debug
            Case False
                ' Same transfer call as CopyFileToNC with the drives swapped: NomeCn is the source
                ' drive and sz_logical_drive the target, so the file moves from the NC to the PC.
                CopyFileFromNc = Server.LogFSTransferFileW_C(Me.NomeCn,
                                                     sz_source_filename,
                                                   sz_logical_drive,
                                                 sz_dest_filename,
                                                 ErrClass, ErrNum)
                If CopyFileFromNc <= 0 Then
                    ErrMsg = "Error on CopyFileFromNc" & vbCrLf & what_happened()
                    MsgBox(ErrMsg)
                End If
            Case True
                CopyFileFromNc = 1
        End Select
    End Function
    '****** Delete File On NC

    ' The sz_pathname can be a DEVICE_ID string or a path in standard format.
    ' NOTE: all the characters on the NC are uppercase.
    ' Function return the 1 on success or a -1 on error.
    '*****************************************************************************************
    Public Overridable Function DeleteFileOnNC(ByVal sz_pathname As String, ByVal sz_filename As String) As Short
        ' Deletes sz_filename under sz_pathname on the NC. The value returned is the answer of
        ' LogFSRemoveFile_C; zero or less sets ErrMsg and shows it in a message box, and Debug
        ' mode returns 1.
        Dim max_drive As Long, cur_drive As Long
        Select Case Debug
            Case False
                DeleteFileOnNC = Server.LogFSGetNumDrive_C(mSessionOpened, max_drive, cur_drive, ErrClass, ErrNum)

                Dim PathDrive As String = ""
                Dim PathDir As String = ""
                Dim dosRc As Short = 0
                DeleteFileOnNC = Server.LogFSRemoveFile_C(mSessionOpened, sz_pathname, sz_filename, ErrClass, ErrNum)

                If DeleteFileOnNC <= 0 Then
                    ErrMsg = "Error on DeleteFileOnNC" & vbCrLf & what_happened()
                    MsgBox(ErrMsg)
                End If
            Case True
                DeleteFileOnNC = 1
        End Select
    End Function
#End Region '__________F U N Z I O N I___________

#Region "_____________ ACCESSO ALLE VARIABILI ____________"
    '*****************************************************************************************
    'ReadBoolVar: Read a single bit variables type CndexLink.
    ' Using the value of 0 for nProcess, the value of nProcess is fixed to 1.
    '*****************************************************************************************
    Public Overridable Function ReadBoolVar(ByVal szVar As stVAR, Optional ByVal nProcess As Integer = 1) As Short
        ' Reads the whole word at nAddress and reduces it to bit nBit, returning 1 or 0. For nBit
        ' 3 and a word of 12 (binary 1100) the mask is 8, 12 And 8 is 8, nonzero, so 1 is
        ' returned; a word of 4 gives 0. Failure returns ERRORVALUE and Debug returns 1.
        Dim varWord(0) As Short
        Dim nValVerify As Short
        Dim NumVarToRead As Integer = 1

        Select Case Debug
            Case False
                ' Preset the value to write.
                varWord(0) = 0

                ' Uses the same code 21 and address as ReadShortVar, so the bit comes from the
                ' word that method would return for this stVAR.
                nValVerify = Server.ReadVarWord_C(mSessionOpened, 21, nProcess, szVar.nAddress, NumVarToRead, varWord, ErrClass, ErrNum)
                If nValVerify = False Then
                    ErrMsg = "Error on reading bool variable" & vbCrLf & "Class: " & Str(ErrClass) & "  Number: 0x" & Hex(ErrNum)
                    Return ERRORVALUE
                Else
                    ' 2 ^ nBit is a Double; And turns it into a whole-number mask, and any nonzero
                    ' result counts as the bit being set.
                    If (varWord(0) And (2 ^ szVar.nBit)) Then
                        varWord(0) = 1
                    Else
                        varWord(0) = 0
                    End If
                    Return varWord(0)
                End If
            Case True
                Return 1
        End Select

    End Function
    '*****************************************************************************************
    ' WriteBoolVar: Write a bool Variable CndexLink using bit address. 
    ' 0 for the value of nProcess enable the NC ignore this value.
    '*****************************************************************************************
    Public Overridable Function WriteBoolVar(ByVal szVar As stVAR, ByVal nValue As Short, Optional ByVal nProcess As Integer = 1) As Boolean
        ' Changes only bit nBit of the word at nAddress through WriteVarWordBit_C, so the word is
        ' not read here and its other bits are left to the NC. nValue is forwarded unchanged.
        Dim nValVerify As Short

        Select Case Debug
            Case False
                nValVerify = Server.WriteVarWordBit_C(mSessionOpened, 21, nProcess, szVar.nAddress, szVar.nBit, nValue, ErrClass, ErrNum)
                If nValVerify = False Then
                    ErrMsg = "Error on writing bool variable" & vbCrLf & "Class: " & Str(ErrClass) & "  Number: 0x" & Hex(ErrNum)
                    Return False
                End If
                Return True
            Case True
                Return True
        End Select
    End Function
    '*****************************************************************************************
    ' ReadShortVar: Read a Variable Bxxxx and xxxx. 
    ' Using the value of 0 for nProcess, the value of nProcess is fixed to 1.
    '*****************************************************************************************
    Public Overridable Function ReadShortVar(ByVal szVar As stVAR, Optional ByVal nProcess As Integer = 1) As Short
        ' Reads one word at nAddress into a one-element array the server fills. The word is a
        ' signed Short, so a pattern with its top bit set comes back negative, 0x8000 as -32768.
        ' Failure returns ERRORVALUE and Debug returns 1.
        Dim varWord(0) As Short
        Dim nValVerify As Short
        Dim NumVarToRead As Integer
        NumVarToRead = 1
        Select Case Debug
            Case False
                varWord(0) = 0

                nValVerify = Server.ReadVarWord_C(mSessionOpened, 21, nProcess, szVar.nAddress, NumVarToRead, varWord, ErrClass, ErrNum)
                If nValVerify = False Then
                    ErrMsg = "Error on ReadVarWord_C" & vbCrLf & what_happened()
                    Return ERRORVALUE
                End If
                Return varWord(0)
            Case True
                Return 1
        End Select
        Return 0
    End Function
    '*****************************************************************************************
    ' WriteShortVar: Write a Variable Bxxxx and xxxx.
    ' Using the value of 0 for nProcess, the value of nProcess is fixed to 1.
    '*****************************************************************************************
    Public Overridable Function WriteShortVar(ByVal szVar As stVAR, ByVal nValue As Short, Optional ByVal nProcess As Integer = 1) As Boolean
        ' Writes nValue as a single word at nAddress; WriteVarWord_C takes an array and a count,
        ' hence the one-element array with count 1. Debug returns True without writing.
        Dim nValVerify As Short
        Dim varWord(0) As Short
        Dim NumVarToRead As Integer = 1

        ' Preset the value to write.
        varWord(0) = nValue
        Select Case Debug
            Case False
                nValVerify = Server.WriteVarWord_C(mSessionOpened, 21, nProcess, szVar.nAddress, NumVarToRead, varWord, ErrClass, ErrNum)
                If nValVerify = False Then
                    ErrMsg = "Error on writing short variable" & vbCrLf & what_happened()
                    Return False
                End If
                Return True
            Case True
                Return True
        End Select
    End Function
    '*****************************************************************************************
    ' ReadDoubleVar: Read a V variable. 
    '*****************************************************************************************
    Public Overridable Function ReadDoubleVar(ByVal szVar As stVAR, Optional ByVal nProcess As Integer = 1) As Double
        ' Reads one Double at nAddress with code 41. ReadVarE and ReadVarSN make the same call
        ' with codes 46 and 47. Failure returns ERRORVALUE as a Double and Debug returns 1.
        Dim varD(0) As Double
        Dim nValVerify As Short
        Dim NumVarToRead As Integer = 1

        Select Case Debug
            Case False
                varD(0) = 0.0
                nValVerify = Server.ReadVarDouble_C(mSessionOpened, 41, nProcess, szVar.nAddress, NumVarToRead, varD, ErrClass, ErrNum)
                If nValVerify = False Then
                    ErrMsg = "Error on reading double variable" & vbCrLf & what_happened()
                    Return ERRORVALUE
                Else
                    Return varD(0)
                End If
            Case True
                Return 1
        End Select

        Return varD(0)
    End Function
    '*****************************************************************************************
    ' WriteDoubleVar: Write a V Variable. Using the value of 0 for nProcess, the value of 
    ' nProcess is fixed to 1.
    '*****************************************************************************************
    Public Overridable Function WriteDoubleVar(ByVal szVar As stVAR, ByVal nValue As Double, Optional ByVal nProcess As Integer = 1) As Boolean
        ' Writes nValue as one Double at nAddress with code 41, the code ReadDoubleVar reads with;
        ' Debug returns True without writing.
        Dim nValVerify As Short
        Dim varD(0) As Double
        Dim NumVarToRead As Integer = 1
        varD(0) = nValue

        Select Case Debug
            Case False
                nValVerify = Server.WriteVarDouble_C(mSessionOpened, 41, nProcess, szVar.nAddress, NumVarToRead, varD, ErrClass, ErrNum)
                If nValVerify = False Then
                    ErrMsg = "Error on writing double variable" & vbCrLf & what_happened()
                    Return False
                End If
                Return True
            Case True
                Return True
        End Select
        Return False
    End Function
    '*****************************************************************************************
    ' ReadVarE: Read variable Epsilon.
    '*****************************************************************************************
    Public Overridable Function ReadVarE(ByVal szVar As stVAR, Optional ByVal nProcess As Integer = 1) As Double
        ' Same as ReadDoubleVar but with code 46, which WriteVarE also uses. Failure returns
        ' ERRORVALUE and Debug returns 1.
        Dim varD(0) As Double
        Dim nValVerify As Short
        Dim NumVarToRead As Integer = 1

        Select Case Debug
            Case False
                varD(0) = 0.0
                nValVerify = Server.ReadVarDouble_C(mSessionOpened, 46, nProcess, szVar.nAddress, NumVarToRead, varD, ErrClass,
          ErrNum)
                If nValVerify = False Then
                    ErrMsg = "Error on reading double variable" & vbCrLf & what_happened()
                    Return ERRORVALUE
                End If
                Return varD(0)
            Case True
                Return 1
        End Select
        Return 0
    End Function

    '*****************************************************************************************
    ' WriteVarE: Write Epsilon variable
    '*****************************************************************************************
    Public Overridable Function WriteVarE(ByVal szVar As stVAR, ByVal nValue As Double, Optional ByVal nProcess As Integer = 1) As Boolean
        ' Writes one Double at nAddress with code 46, matching ReadVarE; a zero answer sets ErrMsg
        ' and returns False.
        Dim nValVerify As Short
        Dim varD(0) As Double
        Dim NumVarToRead As Integer = 1
        varD(0) = nValue

        Select Case Debug
            Case False
                nValVerify = Server.WriteVarDouble_C(mSessionOpened, 46, nProcess, szVar.nAddress, _
                      NumVarToRead, varD, ErrClass, ErrNum)
                If nValVerify = False Then
                    ErrMsg = "Error on writing double variable" & vbCrLf & what_happened()
                    Return False
                End If
                Return True
            Case True
                Return True
        End Select
        Return 0
    End Function
    '*****************************************************************************************
    ' ReadVarL: Read variable L
    '*****************************************************************************************
    Public Overridable Function ReadVarL(ByVal szVar As stVAR, Optional ByVal nProcess As Integer = 1) As Double
        ' L values sit four to a user-table record, so nAddress is split into a 1-based record
        ' number and a slot from 1 to 4. For nAddress 9, RecOffset is 9 \ 4 + 1 = 3 and VarNumb is
        ' 9 Mod 4 + 1 = 2, so user2 of record 3 is returned; nAddress 0 gives user1 of record 1.
        ' Failure returns -99999.99 and Debug returns 0.
        Dim UserTRec As Cndex.USER_TABLE
        Dim nValVerify As Short
        Dim RecOffset As Short
        Dim VarNumb As Short

        Select Case Debug
            Case False
                ' Calculate the record number.
                RecOffset = (szVar.nAddress \ 4) + 1
                ' Calculate the correct variable number.
                VarNumb = (szVar.nAddress Mod 4) + 1

                ' Read the user table entry.
                nValVerify = Server.GetUserTabRecord_C(mSessionOpened, RecOffset, UserTRec, ErrClass, ErrNum)
                If nValVerify = False Then
                    ErrMsg = "Error on reading L variable" & vbCrLf & what_happened()
                    Return -99999.99
                Else
                    ' A negative nAddress makes Mod negative, so VarNumb falls below 1, no Case
                    ' matches and the result stays 0.
                    Select Case VarNumb
                        Case 1
                            ReadVarL = UserTRec.user1
                        Case 2
                            ReadVarL = UserTRec.user2
                        Case 3
                            ReadVarL = UserTRec.user3
                        Case 4
                            ReadVarL = UserTRec.user4
                    End Select
                    Return ReadVarL
                End If
            Case True
                Return 0
        End Select
    End Function
    '*****************************************************************************************
    ' Write Var L. Using the value of 0 for nProcess, the value of nProcess is fixed to 1.
    ' WARNING: verify that the value of variable or constant into the NC are always defined.
    '*****************************************************************************************
    Public Overridable Function WriteVarL(ByVal szVar As stVAR, ByVal nValue As Double, Optional ByVal nProcess As Integer = 1) As Boolean
        ' Updates one L value by reading its whole record, replacing the slot chosen by the same
        ' split as ReadVarL, and writing the record back, so the other three values are written
        ' again with what was just read. When the read fails nothing is written.
        Dim nValVerify As Short
        Dim UserTRec As Cndex.USER_TABLE
        Dim RecOffset As Short
        Dim VarNumb As Short
        Select Case Debug
            Case False
                ' Calculate the record number.
                RecOffset = CShort((szVar.nAddress \ 4) + 1)
                ' Calculate the correct variable number.
                VarNumb = (szVar.nAddress Mod 4) + 1

                ' Read the user table entry.
                nValVerify = Server.GetUserTabRecord_C(mSessionOpened, RecOffset, UserTRec, ErrClass, ErrNum)
                If nValVerify = False Then
                    ErrMsg = "Error on read L variable" & vbCrLf & what_happened()
                    Return False
                Else
                    Select Case VarNumb
                        Case 1
                            UserTRec.user1 = nValue
                        Case 2
                            UserTRec.user2 = nValue
                        Case 3
                            UserTRec.user3 = nValue
                        Case 4
                            UserTRec.user4 = nValue
                    End Select
                    ' A zero answer here means the record was read but the write was refused, and
                    ' ErrMsg then says writing rather than reading.
                    nValVerify = Server.SetUserTabRecord_C(mSessionOpened, RecOffset, UserTRec, ErrClass, ErrNum)
                    If nValVerify = False Then
                        ErrMsg = "Error on writing L variable" & vbCrLf & what_happened()
                        Return False
                    Else
                        Return True
                    End If
                End If
            Case True
                Return True
        End Select
    End Function
    '*****************************************************************************************
    ' Read Var SC text. 0 for the value of nProcess is fixed to 1.
    '*****************************************************************************************
    Public Overridable Function ReadSCVar(ByVal nIndex As Integer, ByVal nNumChar As Integer, Optional ByVal nProcess As Integer = 1) As String
        ' Reads nNumChar characters of text at nIndex with code 50 into sTmp. Failure returns an
        ' empty string, the same value a successful read of empty text gives. Debug returns a
        ' fixed marker text.
        Dim sTmp As String = ""
        Dim nValVerify As Short
        Dim szParName As String = ""
        Select Case Debug
            Case False
                ' Read the NC Sercos variable.
                nValVerify = Server.ReadVarText_C(mSessionOpened, 50, nProcess, nIndex, nNumChar, sTmp, ErrClass, ErrNum)
                If nValVerify = False Then
                    ErrMsg = "Error on reading SC variable" & vbCrLf & what_happened()
                    Return ""
                End If
                Return sTmp
            Case True
                Return "SC VAR - DEBUG"
        End Select
    End Function
    '*****************************************************************************************
    ' Write Sercos SC text. 0 for the value of nProcess is fixed to 1.
    '*****************************************************************************************
    Public Overridable Function WriteSCVar(ByVal nIndex As Integer, ByVal nNumChar As Integer, ByVal szText As String, Optional ByVal nProcess As Integer = 1) As Boolean
        Dim nValVerify As Short
        Select Case Debug
            Case False
                ' Writes szText at nIndex with code 50, the code ReadSCVar reads with; nNumChar is
                ' forwarded beside it as the character count, unchanged.
                nValVerify = Server.WriteVarText_C(mSessionOpened, 50, nProcess, nIndex, nNumChar, szText, ErrClass, ErrNum)
                If nValVerify = False Then
                    ErrMsg = "Error on writing SC variable" & vbCrLf & what_happened()
                    Return False
                Else
                    Return True
                End If
            Case True
                Return True
        End Select
    End Function


    '*****************************************************************************************
    ' ReadVarMW: Read MW variable. Using the value of 0 for nProcess, 
    ' the value of nProcess is fixed to 1.
    '****************************************************************************************
    Public Overridable Function ReadVarMW(ByVal szVar As stVAR, Optional ByVal nProcess As Integer = 1) As UShort
        ' Reads one word at nAddress and returns its 16 bits as an unsigned number. Failure sets
        ' ErrMsg and returns 9999, and Debug returns 1.
        Dim varWord(0) As Short
        Dim nValVerify As Short
        Dim NumVarToRead As Short
        Select Case Debug
            Case False
                varWord(0) = 0
                NumVarToRead = 1
                ' varWord is a Short. Its 16 bits are kept as they are for the UShort result, so a
                ' word with bit 15 set comes back above 32767.
                nValVerify = Server.ReadVarWord_C(mSessionOpened, No_callname_err, nProcess, szVar.nAddress, _
                      NumVarToRead, varWord, ErrClass, ErrNum)
                If nValVerify = False Then
                    ErrMsg = "Error on reading MW variable" & vbCrLf & what_happened()
                    ReadVarMW = 9999
                Else
                    ' varWord(0) is widened to Integer with its sign, and And &HFFFF keeps only
                    ' the low 16 bits, so CUShort never sees a negative value: a raw word of -2
                    ' becomes 65534.
                    ReadVarMW = CUShort(varWord(0) And &HFFFF)
                End If
            Case True
                ReadVarMW = 1
        End Select
    End Function
    '*****************************************************************************************
    ' ReadMultipleVarMW: Read multiple MW variable.
    ' NOTE: If the address is a valid variable address Varx, V and F, for NumVarToRead
    ' return from 1 to 8; if the address is Byte or Word return from 1 to 4.
    ' WARNING: verify that the value of variable or constant into the NC are always defined.
    '*****************************************************************************************
    Public Overridable Function ReadMultipleVarMW(ByVal nAddress As Integer, ByRef nValues() As Short, ByVal nNumVarToRead As Short, Optional ByVal nProcess As Integer = 1) As Boolean
        ' Reads nNumVarToRead consecutive words from nAddress into the caller's array. The array
        ' must already exist with at least that many elements, since nValues(0) is written before
        ' the call. The values arrive only in nValues; the Boolean reports whether the read
        ' worked.
        Dim nValVerify As Short

        Select Case Debug
            Case False
                nValues(0) = 0
                nValVerify = Server.ReadVarWord_C(mSessionOpened, No_callname_err, nProcess, nAddress, _
                      nNumVarToRead, nValues, ErrClass, ErrNum)
                If nValVerify = False Then
                    ErrMsg = "Error on reading multiple MW variable" & vbCrLf & what_happened()
                    Return False
                Else
                    Return True
                End If
            Case True
                Return True
        End Select
        Return True
    End Function
    '*****************************************************************************************
    ' Read Sercos SN variable. 0 for the value of nProcess is fixed to 1.
    '*****************************************************************************************
    Public Overridable Function ReadVarSN(ByVal nVar As Short, Optional ByVal nProcess As Integer = 1) As Double
        ' Reads one Double at index nVar with code 47; failure returns ERRORVALUE and Debug
        ' returns 1.
        Dim varD(0) As Double
        Dim nValVerify As Short
        Dim NumVarToRead As Integer
        NumVarToRead = 1

        Select Case Debug
            Case False
                ' Preset the value 0 in the variable that was readed.
                varD(0) = 0.0
                ' Read the NC Sercos variable.
                nValVerify = Server.ReadVarDouble_C(mSessionOpened, 47, nProcess, nVar, NumVarToRead, varD, _
                      ErrClass, ErrNum)
                If nValVerify = False Then
                    ErrMsg = "Error on reading SN variable" & vbCrLf & what_happened()
                    Return ERRORVALUE
                End If
                ReadVarSN = varD(0)
            Case True
                ReadVarSN = 1
        End Select
    End Function

#End Region

#Region "_______________ GESTIONE PROGRAMMI E MESSAGGI __________"
    '*****************************************************************************************
    ' ReadWarning
    '*****************************************************************************************
    Public Overridable Function ReadWarning(ByRef szText As String) As Boolean
        ' Fills szText with the NC warning message through ByRef and returns only whether the read
        ' worked; in Debug mode szText keeps what the caller passed.
        Dim nValVerify As Short
        Select Case Debug
            Case False
                nValVerify = Server.ReadWarningMsg_C(mSessionOpened, szText, _
                                 ErrClass, ErrNum)
                If nValVerify = False Then
                    ErrMsg = "Error on reading Warning Messages" & vbCrLf & what_happened()
                    Return False
                Else
                    Return True
                End If
            Case True
                Return True
        End Select
        Return True
    End Function
    '*****************************************************************************************
    ' GetActivePartProgram
    '*****************************************************************************************
    Public Overridable Function GetActiveProgram(ByVal nProcess As Integer) As String
        ' Asks for the active main program of nProcess, with nMainProgram fixed at 1, and returns
        ' the full name. Failure returns the text "Error" with ErrMsg set, and Debug returns "OK".
        Dim szEntireName As String = ""
        Dim szProgName As String = ""
        Dim RetVal As Short
        Dim nMainProgram As Short = 1

        Select Case Debug
            Case False
                RetVal = Server.GetActivePartProgram_C(mSessionOpened, nProcess, nMainProgram, szEntireName, szProgName, ErrClass, ErrNum)
                If RetVal = False Then
                    ErrMsg = "Error on GetActivePartProgram_C" & vbCrLf & what_happened()
                    Return "Error"
                Else
                    ' Every embedded null character is removed, so a name padded with nulls comes
                    ' back at its real length.
                    szEntireName = Replace(szEntireName, vbNullChar, "")
                    Return szEntireName
                End If
            Case True
                Return "OK"
        End Select

    End Function
    '*****************************************************************************************
    'IsResetStatus : Function to check the reset condition of NC program
    '*****************************************************************************************
    Public Overridable Function IsResetStatus(Optional ByVal nProcess As Integer = 1) As Boolean
        ' Returns True when the INFO1 mode_select field is 0. A failed read gives False without
        ' setting ErrMsg, and with no Debug branch the server is called even in Debug mode.
        Dim nValVerify As Short
        Dim pnStruct As Cndex.GETINFO1DATA

        ' Read the INFO1 string.
        nValVerify = Server.GetNcInfo1_C(mSessionOpened, nProcess, pnStruct, ErrClass, ErrNum)

        ' Only a positive answer counts as success here; the methods that test against False
        ' accept any nonzero answer.
        If nValVerify > 0 Then
            If pnStruct.mode_select = 0 Then
                Return True
            Else
                Return False
            End If
        End If
        Return False
    End Function
    '*****************************************************************************************
    ' NCInfo1: Interrogations state NC
    '*****************************************************************************************
    Public Overridable Function NcInfo1(ByRef ncInfo As Cndex.GETINFO1DATA, Optional ByVal nProcess As Integer = 1) As Boolean
        ' Fills the caller's GETINFO1DATA through ByRef; the Boolean only says whether the read
        ' worked. Debug returns True and leaves ncInfo as passed. IsResetStatus, GetMachineStatus
        ' and GetModeSelected make the same server call and pick out one field each.
        Dim nValVerify As Short
        Select Case Debug
            Case False
                nValVerify = Server.GetNcInfo1_C(mSessionOpened, nProcess, ncInfo, ErrClass, ErrNum)
                If nValVerify = False Then
                    ErrMsg = "Error on reading NcInfo1" & vbCrLf & what_happened()
                    Return False
                Else
                    Return True '(Optional) Return the value of variable READ (Info) 
                End If
            Case True
                Return True
        End Select
    End Function
    '*****************************************************************************************
    ' NCInfo2: Interrogations state NC
    '*****************************************************************************************
    Public Overridable Function NcInfo2(ByRef ncInfo As Cndex.GETINFO2DATA, Optional ByVal nProcess As Integer = 1) As Boolean
        ' Same pattern as NcInfo1, filling a GETINFO2DATA structure from GetNcInfo2_C for
        ' nProcess.
        Dim nValVerify As Short
        Select Case Debug
            Case False
                nValVerify = Server.GetNcInfo2_C(mSessionOpened, nProcess, ncInfo, ErrClass, ErrNum)
                If nValVerify = False Then
                    ErrMsg = "Error on reading NcInfo2" & vbCrLf & what_happened()
                    Return False
                Else
                    Return True '(Optional) Return the value of variable READ (Info) 
                End If
            Case True
                Return True
        End Select
    End Function
    '*****************************************************************************************
    ' NCProcessStatus: NCProcess status check
    '*****************************************************************************************
    Public Overridable Function NcProcessStatus(ByRef ncInfo As Cndex.PROCDATA, Optional ByVal nProcess As Integer = 1) As Boolean
        ' Same pattern as NcInfo1, filling a PROCDATA structure from GetProcessStatus_C for
        ' nProcess.
        Dim nValVerify As Short
        Select Case Debug
            Case False
                nValVerify = Server.GetProcessStatus_C(mSessionOpened, nProcess, ncInfo, ErrClass, ErrNum)
                If nValVerify = False Then
                    ErrMsg = "Error on GetProcessStatus_C" & vbCrLf & what_happened()
                    Return False
                Else
                    Return True '(Optional) Return the value of variable READ (Info) 
                End If
            Case True
                Return True
        End Select
    End Function

#End Region

#Region "____________ACCESSO AL CNC PER DATI___________"

    '*****************************************************************************************
    ' GetAxesValue: Axes value reading
    '*****************************************************************************************
    Public Overridable Function GetAxesValue(ByRef AxesData As Cndex.GETINTDATA(), ByVal AsciiNameAxe As Byte,
     ByVal nTypeCoord As Integer, Optional ByVal nProcess As Integer = 1) As Boolean
        'NB: ritorna sempre i valori di CQ 
        Dim nValVerify As Short
        ' Reads positions for the axis whose ASCII code is AsciiNameAxe into AxesData, with
        ' nTypeCoord one of PROGPOS to ERRPOS. Debug returns True and leaves AxesData as passed.
        Select Case Debug
            Case False
                nValVerify = Server.GetAxesPosition_C(mSessionOpened, nProcess, AsciiNameAxe, nTypeCoord, _
                                1, AxesData, ErrClass, ErrNum)
                If nValVerify = False Then
                    ErrMsg = "Error on reading Axes Data" & vbCrLf & what_happened()
                    Return False
                End If
                Return True
            Case True
                Return True
        End Select
    End Function
    '*****************************************************************************************
    ' GetMachineStatus: Get machine condition
    '*****************************************************************************************
    Public Overridable Function GetMachineStatus(Optional ByVal nProcess As Integer = 1) As Byte
        ' Returns the status byte from INFO1 for nProcess; as in IsResetStatus, only a positive
        ' server answer counts as success.
        Dim nValVerify As Short
        Dim pnStruct As Cndex.GETINFO1DATA

        Select Case Debug
            Case False
                nValVerify = Server.GetNcInfo1_C(mSessionOpened, nProcess, pnStruct, ErrClass, ErrNum)
                If nValVerify > 0 Then
                    Return pnStruct.status
                Else
                    ErrMsg = "Error on reading Machine Status" & vbCrLf & what_happened()
                    Return 0 '!!!!!!! return OFF, cioè NC spento
                End If
            Case True
                Return 255 '!!!!!!!!  return ON, cioè NC acceso
        End Select
    End Function
    '*****************************************************************************************
    'GetModeSelected: Get NC Machine Mode: Automatic, MDI, Jog
    '*****************************************************************************************
    Public Overridable Function GetModeSelected(Optional ByVal nProcess As Integer = 1) As Byte
        ' Returns the mode_select byte from INFO1, the field IsResetStatus compares with 0;
        ' failure gives 0 with ErrMsg set, and Debug gives 255.
        Dim nValVerify As Short
        Dim pnStruct As Cndex.GETINFO1DATA
        Select Case Debug
            Case False
                nValVerify = Server.GetNcInfo1_C(mSessionOpened, nProcess, pnStruct, ErrClass, ErrNum)
                If nValVerify > 0 Then
                    Return pnStruct.mode_select
                Else
                    ErrMsg = "Error on reading Machine Mode" & vbCrLf & what_happened()
                    Return 0 '!!!!!!!return OFF, cioè NC spento
                End If
            Case True
                Return 255 '!!!!!! return ON, cioè NC acceso
        End Select
    End Function
#End Region

#Region "____________GESTIONE CNC-OSAI___________"

    '*****************************************************************************************
    ' Set Process Mode NC in Auto
    '*****************************************************************************************
    Public Overridable Function SetAutoMode(Optional ByVal nProcess As Integer = 1) As Boolean
        ' Same server call as SetMode with AUTO (2), except that on failure ErrMsg is built with
        ' what_happened.
        Dim nValVerify As Short
        Select Case Debug
            Case False
                nValVerify = Server.SetProcessMode_C(mSessionOpened, nProcess, AUTO, ErrClass, ErrNum)
                If nValVerify = False Then
                    ErrMsg = "Error on SetAutoMode" & vbCrLf & what_happened()
                    Return False
                Else
                    Return True
                End If
            Case True
                Return True
        End Select
        Return True
    End Function

    '*****************************************************************************************
    ' Activate Part program on NC: Permit select a Part Program on NC
    '*****************************************************************************************
    Public Overridable Function ActivateProgramOnNC(ByRef szNamePrg As String, Optional ByVal nProcess As Integer = 1) As Boolean
        ' Selects szNamePrg as the part program of nProcess. On failure ErrMsg is message 112 from
        ' Message.msg, followed by the program name and the decoded error; Debug returns True.
        Dim nValVerify As Short
        Select Case Debug
            Case False
                nValVerify = Server.SelectPartProgram_C(mSessionOpened, nProcess, szNamePrg, _
                       ErrClass, ErrNum)
                If nValVerify = False Then
                    ErrMsg = Message.msg(CType(112, errori)) & szNamePrg & vbCrLf & what_happened()
                    Return False
                Else
                    Return True
                End If
            Case True
                Return True
        End Select
        Return True
    End Function

    '*****************************************************************************************
    ' Activate Part program on NC: Permit select a Part Program on NC
    '*****************************************************************************************
    Public Overridable Function ActivatePP(ByVal szPartPrg As String, Optional ByVal nProcess As UShort = 1) As Short
        ' Forwards to ActivateProgramOnNC; nProcess widens from UShort to Integer without change.
        Dim nValVerify As Boolean
        nValVerify = ActivateProgramOnNC(szPartPrg, nProcess)
        ' CType turns True into -1 and False into 0, so success reads as -1, not 1.
        ActivatePP = CType(nValVerify, Short)
    End Function


    '*****************************************************************************************
    ' SetMode: change in MAUAL MODE 
    '*****************************************************************************************
    Public Overridable Function SetMode(ByVal nMode As Short, Optional ByVal nProcess As Integer = 1) As Boolean
        ' Sets the process mode of nProcess to nMode, for example one of MDI to HOME. On failure
        ' ErrMsg is message 119 with the raw class and number rather than what_happened's text.
        Dim nValVerify As Short
        Select Case Debug
            Case False
                nValVerify = Server.SetProcessMode_C(mSessionOpened, nProcess, nMode, ErrClass, ErrNum)
                If nValVerify = False Then
                    ErrMsg = Message.msg(CType(119, errori)) & vbCrLf & "Class: " & Str(ErrClass) & "  Number: 0x" & Hex(ErrNum)
                    Return False
                End If
                Return True
            Case True
                Return True
        End Select

    End Function
    '*******************************************************************************
    '           SetMdiString: sends a string for execution in MDI mode
    '*******************************************************************************
    Public Overridable Function SetMdiString(ByRef szString As String, Optional ByVal nProcess As Integer = 1) As Boolean
        ' Sends szString to be executed in MDI mode for nProcess; failure sets ErrMsg to message
        ' 120 plus the raw class and number, and Debug returns True.
        Dim nValVerify As Short
        Select Case Debug
            Case False
                nValVerify = Server.SetMdiString_C(mSessionOpened, nProcess, szString, ErrClass,
         ErrNum)
                If nValVerify = False Then
                    ErrMsg = Message.msg(CType(120, errori)) & vbCrLf & "Class: " & Str(ErrClass) & "  Number: 0x" & Hex(ErrNum)
                    Return False
                End If
                Return True
            Case True
                Return True
        End Select
    End Function 'SetMdiString
    '********************************************************************************
    ' GetActualTool: Get active Taglio
    '*********************************************************************************
    Public Overridable Function GetActualTool(Optional ByVal nProcess As Integer = 1) As Double
        Return 0
    End Function
    '********************************************************************************
    ' GetActualCorr: Get active Corr
    '*********************************************************************************
    Public Overridable Function GetActualCorr(Optional ByVal nProcess As Integer = 1) As UShort
        Return 0
    End Function

    '********************************************************************************
    ' GetFeedOverride: Get Feed Override
    '*********************************************************************************
    Public Overridable Function GetFeedOverride(Optional ByVal nProcess As Integer = 1) As UShort
        Return 0
    End Function

    '********************************************************************************
    ' GetRapidOverride: Get Rapid Override
    '*********************************************************************************
    Public Overridable Function GetRapidOverride(Optional ByVal nProcess As Integer = 1) As UShort
        Return 0
    End Function

    '********************************************************************************
    ' GetSpeedOverride: Get Speed Override
    '*********************************************************************************
    Public Overridable Function GetSpeedOverride(Optional ByVal nProcess As Integer = 1) As UShort
        Return 0
    End Function

    '********************************************************************************
    ' GetProgrammedRapid get the programmed Rapid
    '*********************************************************************************
    Public Overridable Function GetProgrammedRapid(Optional ByVal nProcess As Integer = 1) As Double
        Return 0
    End Function

    '********************************************************************************
    ' GetProgrammedFeed: get the programmed Feed
    '*********************************************************************************
    Public Overridable Function GetProgrammedFeed(Optional ByVal nProcess As Integer = 1) As Double
        Return 0
    End Function

    '********************************************************************************
    ' GetProgrammedSpeed: get the programmed Speed
    '*********************************************************************************
    Public Overridable Function GetProgrammedSpeed(Optional ByVal nProcess As Integer = 1) As Double
        Return 0
    End Function

    '********************************************************************************
    ' GetActualFeed: Get the actual Feed
    '*********************************************************************************
    Public Overridable Function GetActualFeed(Optional ByVal nProcess As Integer = 1) As Double
        Return 0
    End Function

    '********************************************************************************
    'GetActualSpeed: get the actual Speed
    '********************************************************************************
    Public Overridable Function GetActualSpeed(Optional ByVal nProcess As Integer = 1) As Double
        Return 0
    End Function

    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++

    '+++++++++++++++++++++++++++++++  GESTIONE UT ++++++++++++++++++++++++++++++++++++++++++++++++

    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    '********************************************************************************
    ' GetActualToolLen: Get active Taglio
    '********************************************************************************
    Public Overridable Function GetActualToolLen(ByVal nRecord As UInteger) As Double
        ' Reads offset-table record nRecord and returns its tactl1 field. nRecord is narrowed to
        ' Short first, so a value above 32767 makes that conversion throw. Failure returns
        ' -999998.999 with ErrMsg built from message 120; Debug returns 10.
        Select Case Debug
            Case False
                Dim RecOffset As Short = nRecord
                Dim nRetVal As Short
                Dim OffsetTRec As Cndex.OFFSET_TABLE
                nRetVal = Server.GetOffsetTabRecord_C(mSessionOpened, RecOffset, _
                         OffsetTRec, ErrClass, ErrNum)
                If nRetVal = False Then
                    ErrMsg = Message.msg(CType(120, errori)) & vbCrLf & "Class: " & Str(ErrClass) _
                    & "  Number: 0x" & Hex(ErrNum)
                    Return -999998.999
                End If
                Return OffsetTRec.tactl1
            Case True
                Return 10
        End Select
    End Function

    '********************************************************************************
    ' GetActualToolDiam: Get active ToolDiam
    '*********************************************************************************
    Public Overridable Function GetActualToolDiam(ByVal nRecord As UInteger) As Double
        ' Same read as GetActualToolLen, returning the tdiameter field; failure returns
        ' -999997.999 and Debug returns 20.
        Select Case Debug
            Case False
                Dim RecOffset As Short = nRecord
                Dim nRetVal As Short
                Dim OffsetTRec As Cndex.OFFSET_TABLE
                nRetVal = Server.GetOffsetTabRecord_C(mSessionOpened, RecOffset, _
                     OffsetTRec, ErrClass, ErrNum)
                If nRetVal = False Then
                    ErrMsg = Message.msg(CType(120, errori)) & vbCrLf & "Class: " & Str(ErrClass) _
                    & "  Number: 0x" & Hex(ErrNum)
                    Return -999997.999
                End If
                Return OffsetTRec.tdiameter
            Case True
                Return 20
        End Select
    End Function
    '********************************************************************************
    ' GetActualToolDiam2: Get active ToolDiam Cascade
    '*********************************************************************************
    Public Overridable Function GetActualToolDiam2(ByVal nRecord As UInteger) As Double
        ' Same read again, returning the tcacdiam field, with the same failure value -999997.999
        ' and Debug value 20 as GetActualToolDiam.
        Select Case Debug
            Case False
                Dim RecOffset As Short = nRecord
                Dim nRetVal As Short
                Dim OffsetTRec As Cndex.OFFSET_TABLE
                nRetVal = Server.GetOffsetTabRecord_C(mSessionOpened, RecOffset, OffsetTRec, ErrClass, ErrNum)
                If nRetVal = False Then
                    ErrMsg = Message.msg(CType(120, errori)) & vbCrLf & "Class: " & _
                    Str(ErrClass) & "  Number: 0x" & Hex(ErrNum)
                    Return -999997.999
                End If
                Return OffsetTRec.tcacdiam
            Case True
                Return 20
        End Select
    End Function

    '********************************************************************************
    ' PutFile
    '********************************************************************************
    Public Overridable Function PutFile(ByRef szPathFile As String, ByVal szTargetPath As String,
     ByRef nErrClass As UInteger, ByRef nErrNum As UInteger, ByRef FileSize As Integer) As Integer
        PutFile = 0
    End Function

    '********************************************************************************
    ' ReadPPLines
    '******************************************************************************* 
    Public Overridable Function ReadPPLines(ByVal nProcess As Integer, ByRef EightLines As String(),
     ByRef nErrClass As UInteger, ByRef nErrNum As UInteger) As Boolean
        Return True
    End Function
#End Region

#Region "______________GET WinNbi version_________________"

    '*** GetWinnbi to get registry key of WinNbi version has to be used
    '*** Return True or False, DotNet True if WinNbi version is 3.1 or greater
    Public Shared Function GetWinnbi(Optional ByRef DotNet As Boolean = False) As Boolean

        ' DotNet is set once any WinNBI version is at least 3.1.1. Version compares component by
        ' component, so 3.1.1 and 3.2 qualify while 3.0.5 does not.
        Dim versNbi32 As New Version("3.1.1")
        ' minima versione WinNbi che richiede .NET Cndexlink

        Dim verskey() As String
        Dim wversNbi As Version
        Dim WKbiRegistry As Microsoft.Win32.RegistryKey
        'Windows Xp
        Dim WINNBIKEY As String = "SOFTWARE\OSAI\WinNBI"
        Dim bVal As Boolean = False
        Try

            ' OpenSubKey returns Nothing when the key is missing; the next line then throws, and
            ' the Catch returns False.
            WKbiRegistry = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(WINNBIKEY)
            verskey = WKbiRegistry.GetSubKeyNames()
            ' Several version subkeys only raise a warning box; each one is still parsed below,
            ' and DotNet becomes True if any of them reaches 3.1.1.
            If verskey.Count > 1 Then
                MessageBox.Show("more versions of WinNBI found." + vbCrLf +
                                      "Please ckeck keys in HKEY_LOCAL_MACHINE\SOFTWARE\OSAI\WinNBI",
                                      "Error on GetWinnbi", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

            ' Only the first subkey name is normalised. A name shorter than four characters gets a
            ' "0" appended, so "3.0" becomes "3.00".
            If verskey(0).Length < 4 Then verskey(0) = verskey(0) + "0"
            ' When the name starts with "3.0" and its fourth character is not a dot, "3.0" becomes
            ' "3.0.", turning "3.05" into "3.0.5" and "3.00" into "3.0.0" so Version can parse
            ' them. A one- or two-character name makes Substring throw, and the Catch returns
            ' False.
            If verskey(0).Substring(0, 3) = "3.0" And verskey(0).Substring(3, 1) <> "." Then
                '  in case nothing was defined on registry
                verskey(0) = Replace(verskey(0), "3.0", "3.0.")
            End If

            For Each sWkbiVers As String In verskey
                wversNbi = New Version(sWkbiVers)
                ' DotNet is only set to True here and never cleared, so a caller passing True in
                ' gets True back whatever the version.
                If wversNbi >= versNbi32 Then DotNet = True
                ' bVal ends True only if every subkey name parses; an exception on any of them
                ' lands in the Catch, which sets it False.
                bVal = True
            Next

        Catch ex As Exception
            ' The error box is skipped when IniRead.b_force_S10WLK32 is True; the result is False
            ' either way.
            If IniRead.b_force_S10WLK32 = False Then _
                MsgBox("Unable to get WinNbi version... " & ex.ToString,
                       MsgBoxStyle.Critical, "error in GetWinnbi")
            bVal = False
        End Try


        Return bVal
    End Function

    '*** GetWinnbi to get registry key of WinNbi version has to be used
    '*** Return True or False, DotNet True if WinNbi version is 3.1 v is not defined
    '*** Return new versione if key ia available
    Public Shared Function GetWinnbi_version() As String
        ' Returns the first subkey name under the WinNBI key, turning "3.05" and "3.03" into
        ' "3.0.5" and "3.0.3"; any other name is returned as stored. Any exception, including a
        ' missing key or one with no subkeys, shows a message box and returns "0.9.99".
        Dim verskey() As String
        Dim WKbiRegistry As Microsoft.Win32.RegistryKey
        'Windows XP
        Dim WINNBIKEY As String = "SOFTWARE\OSAI\WinNBI"

        Try
            WKbiRegistry = Microsoft.Win32.Registry.LocalMachine.OpenSubKey(WINNBIKEY)
            verskey = WKbiRegistry.GetSubKeyNames()
            If verskey(0) = "3.05" Then verskey(0) = "3.0.5"
            If verskey(0) = "3.03" Then verskey(0) = "3.0.3"
            Return verskey(0)
        Catch ex As Exception
            MsgBox("Unable to get WinNbi version... " & ex.ToString, , "error in GetWinnbi_version")
            Return "0.9.99"
        End Try

    End Function
#End Region
    ''' <summary>
    ''' Builds the error text from ErrClass and ErrNum as the last server call left them. The header
    ''' puts a space before the class, since Str reserves one for the sign, and writes the number in
    ''' uppercase hex: class 1, number 26 gives "Class:  1  Number: 0x1A" followed by a blank line
    ''' and "COM error (class 1)".
    ''' </summary>
    Function what_happened() As String
        what_happened = "Class: " + Str(ErrClass) + "  Number: 0x" + Hex(ErrNum)
        ' CInt narrows the Long class for matching; a class outside Integer range would make CInt
        ' throw.
        Select Case CInt(ErrClass)
            Case COM_error_class
                what_happened = what_happened + vbCrLf + vbCrLf + "COM error (class 1)"
            Case SERVER_error_class
                what_happened = what_happened + vbCrLf + vbCrLf + "SERVER error (class 2)"
            ' For class 4 a listed number replaces the header with its name, so class 4 number 9
            ' yields only "Undefined symbol" and its class note; other class 4 numbers keep the
            ' plain header.
            Case CNC_Error_class
                Select Case CInt(ErrNum)
                    Case CL4_Syntax_error
                        what_happened = "Syntax error" + vbCrLf + vbCrLf + "( Class 4 err 1 )"
                    Case CL4_Format_error
                        what_happened = "Format error" + vbCrLf + vbCrLf + "( Class 4 err 8 )"
                    Case CL4_Undefined_symbol
                        what_happened = "Undefined symbol" + vbCrLf + vbCrLf + "( Class 4 err 9 )"
                    Case CL4_Duplicated_label
                        what_happened = "Duplicated label" + vbCrLf + vbCrLf + "( Class 4 err 53 )"
                    Case CL4_Label_too_long
                        what_happened = "Label too long" + vbCrLf + vbCrLf + "( Class 4 err 55 )"
                    Case CL4_Sub_Table_overflow
                        what_happened = "Subroutine Table overflow" + vbCrLf + vbCrLf + "( Class 4 err 56 )"
                    Case CL4_Label_Table_overflow
                        what_happened = "Label Table overflow" + vbCrLf + vbCrLf + "( Class 4 err 57 )"
                    Case CL4_Part_program_handling_error
                        what_happened = "Part_program_handling_error" + vbCrLf + vbCrLf + "( Class 4 err 65 )"
                    Case CL4_Part_program_not_found
                        what_happened = "Part_program_not_found" + vbCrLf + vbCrLf + "( Class 4 err 66 )"
                End Select
            ' Classes 5, 6 and 9 match this empty Case, so their text is just the header, as for
            ' any class not listed.
            Case FILESYS_error_class, FILESYS_ERR_error_class, CNDEXLINK_DLL_class
            ' Class 10 numbers 1 to 5 also replace the header entirely; the option message for
            ' number 5 begins with a line break.
            Case CNDEX_INTERFACE_class
                Select Case CInt(ErrNum)
                    Case ERR_SERVER_ALREADY_CREATED
                        what_happened = "CNDEX server already created ( Class 10 err 1 )"
                    Case ERR_CREATING_SERVER_OBJECT
                        what_happened = "Error creating CNDEX server ( Class 10 err 2 )"
                    Case ERR_SERVER_NOT_CREATED
                        what_happened = "CNDEX server never created or already released ( Class 10 err 3 )"
                    Case ERR_INVALID_PARAMETER
                        what_happened = "Invalid value for one or more parameters ( Class 10 err 4 )"
                    Case ERR_OPTION_NOT_ENABLED
                        what_happened = vbCrLf + "The 'A06 CndexLink communication' option is not enabled on connected CNC ( Class 10 err 5 )"
                End Select
        End Select
    End Function
End Class
