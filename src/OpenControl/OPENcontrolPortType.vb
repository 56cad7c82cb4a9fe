Namespace OpenControl

'''<summary>
''' The port type of the OPENcontrol service: one operation for each that OPENcontrolPortTypeClient
''' implements. Each body member is a direct child of the SOAP body in urn:OPENcontrol.
'''</summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="urn:OPENcontrol", ConfigurationName:="OpenControl.OPENcontrolPortType")>  _
Public Interface OPENcontrolPortType

    ''' <summary>
    ''' Action "" sends an empty SOAP action, and every operation here uses the same empty action,
    ''' so the body element name is the only thing that tells operations apart on the wire.
    ''' ReplyAction "*" accepts a reply with any action, and SupportFaults has faults read through
    ''' the XmlSerializer too. The call blocks until the reply arrives, and a SOAP fault surfaces as
    ''' an exception instead of a response object.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function BootPhaseEnquiry(ByVal request As BootPhaseEnquiryRequest) As BootPhaseEnquiryResponse

    ''' <summary>
    ''' Same empty action and any-action reply as the other operations; only the body element chosen
    ''' by the request message distinguishes it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function BootReboot(ByVal request As BootRebootRequest) As BootRebootResponse

    ''' <summary>
    ''' Sends BootShutDownRequest, whose body element is BootShutDown, and returns
    ''' BootShutDownResponse filled from the BootShutDown-R element.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function BootShutDown(ByVal request As BootShutDownRequest) As BootShutDownResponse

    ''' <summary>
    ''' Round trip for BootMode: body element BootMode out, BootMode-R read back into
    ''' BootModeResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function BootMode(ByVal request As BootModeRequest) As BootModeResponse

    ''' <summary>
    ''' Blocks until the GetHWKey-R reply is read into GetHWKeyResponse; the request goes out as
    ''' element GetHWKey.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetHWKey(ByVal request As GetHWKeyRequest) As GetHWKeyResponse

    ''' <summary>
    ''' Sends ReadVarWord and returns the ReadVarWord-R reply; a fault raises an exception rather
    ''' than returning a response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ReadVarWord(ByVal request As ReadVarWordRequest) As ReadVarWordResponse

    ''' <summary>
    ''' ReadVarDouble out, ReadVarDouble-R back, both in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ReadVarDouble(ByVal request As ReadVarDoubleRequest) As ReadVarDoubleResponse

    ''' <summary>
    ''' WriteVarWord request; the outcome comes back only in the WriteVarWord-R element of the
    ''' reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function WriteVarWord(ByVal request As WriteVarWordRequest) As WriteVarWordResponse

    ''' <summary>
    ''' Body element WriteVarWordBit goes out, and WriteVarWordBit-R is read into
    ''' WriteVarWordBitResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function WriteVarWordBit(ByVal request As WriteVarWordBitRequest) As WriteVarWordBitResponse

    ''' <summary>
    ''' WriteVarDouble round trip; the reply element is WriteVarDouble-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function WriteVarDouble(ByVal request As WriteVarDoubleRequest) As WriteVarDoubleResponse

    ''' <summary>
    ''' Sends ReadVarText and waits for the ReadVarText-R element.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ReadVarText(ByVal request As ReadVarTextRequest) As ReadVarTextResponse

    ''' <summary>
    ''' WriteVarText request; the reply arrives as WriteVarText-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function WriteVarText(ByVal request As WriteVarTextRequest) As WriteVarTextResponse

    ''' <summary>
    ''' ReadWarningMsg out, ReadWarningMsg-R back into ReadWarningMsgResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ReadWarningMsg(ByVal request As ReadWarningMsgRequest) As ReadWarningMsgResponse

    ''' <summary>
    ''' ResetSingleTableII round trip, reply element ResetSingleTableII-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ResetSingleTableII(ByVal request As ResetSingleTableIIRequest) As ResetSingleTableIIResponse

    ''' <summary>
    ''' Sends LockTableII; the contract itself does not tie this call to UnLockTableII or enforce
    ''' any order between them.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LockTableII(ByVal request As LockTableIIRequest) As LockTableIIResponse

    ''' <summary>
    ''' UnLockTableII out, UnLockTableII-R back; a separate call with no link to LockTableII in the
    ''' contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function UnLockTableII(ByVal request As UnLockTableIIRequest) As UnLockTableIIResponse

    ''' <summary>
    ''' GetOriginTabRecordII request, with the reply read from GetOriginTabRecordII-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetOriginTabRecordII(ByVal request As GetOriginTabRecordIIRequest) As GetOriginTabRecordIIResponse

    ''' <summary>
    ''' SetOriginTabRecordII out, SetOriginTabRecordII-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetOriginTabRecordII(ByVal request As SetOriginTabRecordIIRequest) As SetOriginTabRecordIIResponse

    ''' <summary>
    ''' GetToolTabRecordII round trip; the reply element carries the -R suffix like all replies
    ''' here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetToolTabRecordII(ByVal request As GetToolTabRecordIIRequest) As GetToolTabRecordIIResponse

    ''' <summary>
    ''' Sends SetToolTabRecordII and returns the SetToolTabRecordII-R reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetToolTabRecordII(ByVal request As SetToolTabRecordIIRequest) As SetToolTabRecordIIResponse

    ''' <summary>
    ''' GetOffsetTabRecordII out, GetOffsetTabRecordII-R back into GetOffsetTabRecordIIResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetOffsetTabRecordII(ByVal request As GetOffsetTabRecordIIRequest) As GetOffsetTabRecordIIResponse

    ''' <summary>
    ''' SetOffsetTabRecordII request; reply element SetOffsetTabRecordII-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetOffsetTabRecordII(ByVal request As SetOffsetTabRecordIIRequest) As SetOffsetTabRecordIIResponse

    ''' <summary>
    ''' GetUserTabRecordII round trip, read back from GetUserTabRecordII-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetUserTabRecordII(ByVal request As GetUserTabRecordIIRequest) As GetUserTabRecordIIResponse

    ''' <summary>
    ''' SetUserTabRecordII out, SetUserTabRecordII-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetUserTabRecordII(ByVal request As SetUserTabRecordIIRequest) As SetUserTabRecordIIResponse

    ''' <summary>
    ''' SaveTables request; the outcome comes back in SaveTables-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SaveTables(ByVal request As SaveTablesRequest) As SaveTablesResponse

    ''' <summary>
    ''' RestoreSingleTable out, RestoreSingleTable-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function RestoreSingleTable(ByVal request As RestoreSingleTableRequest) As RestoreSingleTableResponse

    ''' <summary>
    ''' SaveSingleTable round trip; the reply element is SaveSingleTable-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SaveSingleTable(ByVal request As SaveSingleTableRequest) As SaveSingleTableResponse

    ''' <summary>
    ''' Sends SaveBackupMemory and blocks for SaveBackupMemory-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SaveBackupMemory(ByVal request As SaveBackupMemoryRequest) As SaveBackupMemoryResponse

    ''' <summary>
    ''' RestoreBackupMemory out, RestoreBackupMemory-R read into RestoreBackupMemoryResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function RestoreBackupMemory(ByVal request As RestoreBackupMemoryRequest) As RestoreBackupMemoryResponse

    ''' <summary>
    ''' Cycle request; reply element Cycle-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Cycle(ByVal request As CycleRequest) As CycleResponse

    ''' <summary>
    ''' SyncroCycle out, SyncroCycle-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SyncroCycle(ByVal request As SyncroCycleRequest) As SyncroCycleResponse

    ''' <summary>
    ''' Reset round trip; the reply is read from Reset-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Reset(ByVal request As ResetRequest) As ResetResponse

    ''' <summary>
    ''' Hold out, Hold-R back into HoldResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Hold(ByVal request As HoldRequest) As HoldResponse

    ''' <summary>
    ''' SetFeedManOver request, with SetFeedManOver-R as the reply element.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetFeedManOver(ByVal request As SetFeedManOverRequest) As SetFeedManOverResponse

    ''' <summary>
    ''' SetFeedRateOver out, SetFeedRateOver-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetFeedRateOver(ByVal request As SetFeedRateOverRequest) As SetFeedRateOverResponse

    ''' <summary>
    ''' SetFeedRapidOver round trip; reply element SetFeedRapidOver-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetFeedRapidOver(ByVal request As SetFeedRapidOverRequest) As SetFeedRapidOverResponse

    ''' <summary>
    ''' Sends SetSpeedRateOver and returns the SetSpeedRateOver-R reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetSpeedRateOver(ByVal request As SetSpeedRateOverRequest) As SetSpeedRateOverResponse

    ''' <summary>
    ''' SetManMovDirection out, SetManMovDirection-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetManMovDirection(ByVal request As SetManMovDirectionRequest) As SetManMovDirectionResponse

    ''' <summary>
    ''' GetVarJOG request; the reply arrives as GetVarJOG-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetVarJOG(ByVal request As GetVarJOGRequest) As GetVarJOGResponse

    ''' <summary>
    ''' SetVarJOG out, SetVarJOG-R back into SetVarJOGResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetVarJOG(ByVal request As SetVarJOGRequest) As SetVarJOGResponse

    ''' <summary>
    ''' SetVarUAS round trip, reply element SetVarUAS-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetVarUAS(ByVal request As SetVarUASRequest) As SetVarUASResponse

    ''' <summary>
    ''' GetVarRCM out, GetVarRCM-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetVarRCM(ByVal request As GetVarRCMRequest) As GetVarRCMResponse

    ''' <summary>
    ''' SetVarRCM request; reply read from SetVarRCM-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetVarRCM(ByVal request As SetVarRCMRequest) As SetVarRCMResponse

    ''' <summary>
    ''' GetProcVarWord out, GetProcVarWord-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetProcVarWord(ByVal request As GetProcVarWordRequest) As GetProcVarWordResponse

    ''' <summary>
    ''' SetProcVarWord round trip; the reply element is SetProcVarWord-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetProcVarWord(ByVal request As SetProcVarWordRequest) As SetProcVarWordResponse

    ''' <summary>
    ''' Sends GetProcVarDouble and waits for GetProcVarDouble-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetProcVarDouble(ByVal request As GetProcVarDoubleRequest) As GetProcVarDoubleResponse

    ''' <summary>
    ''' SetProcVarDouble out, SetProcVarDouble-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetProcVarDouble(ByVal request As SetProcVarDoubleRequest) As SetProcVarDoubleResponse

    ''' <summary>
    ''' SetMdiString request; the outcome comes back in SetMdiString-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetMdiString(ByVal request As SetMdiStringRequest) As SetMdiStringResponse

    ''' <summary>
    ''' SetProcessMode out, SetProcessMode-R back into SetProcessModeResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetProcessMode(ByVal request As SetProcessModeRequest) As SetProcessModeResponse

    ''' <summary>
    ''' SelectProcess round trip; reply element SelectProcess-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SelectProcess(ByVal request As SelectProcessRequest) As SelectProcessResponse

    ''' <summary>
    ''' GetSelectedProcess out, GetSelectedProcess-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetSelectedProcess(ByVal request As GetSelectedProcessRequest) As GetSelectedProcessResponse

    ''' <summary>
    ''' SelectProcAxis request, with SelectProcAxis-R as the reply element.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SelectProcAxis(ByVal request As SelectProcAxisRequest) As SelectProcAxisResponse

    ''' <summary>
    ''' SelectPartProgram out, SelectPartProgram-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SelectPartProgram(ByVal request As SelectPartProgramRequest) As SelectPartProgramResponse

    ''' <summary>
    ''' SelectPartProgramFromDrive round trip; the reply is read from SelectPartProgramFromDrive-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SelectPartProgramFromDrive(ByVal request As SelectPartProgramFromDriveRequest) As SelectPartProgramFromDriveResponse

    ''' <summary>
    ''' Sends GetActivePartProgram and returns the GetActivePartProgram-R reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetActivePartProgram(ByVal request As GetActivePartProgramRequest) As GetActivePartProgramResponse

    ''' <summary>
    ''' GetPartProgramLines out, GetPartProgramLines-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetPartProgramLines(ByVal request As GetPartProgramLinesRequest) As GetPartProgramLinesResponse

    ''' <summary>
    ''' GetAxOriginNum request; reply element GetAxOriginNum-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetAxOriginNum(ByVal request As GetAxOriginNumRequest) As GetAxOriginNumResponse

    ''' <summary>
    ''' GetAxesPosition out, GetAxesPosition-R back into GetAxesPositionResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetAxesPosition(ByVal request As GetAxesPositionRequest) As GetAxesPositionResponse

    ''' <summary>
    ''' GetNcInfo1 round trip, reply element GetNcInfo1-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetNcInfo1(ByVal request As GetNcInfo1Request) As GetNcInfo1Response

    ''' <summary>
    ''' GetNcInfo2 out, GetNcInfo2-R back; a separate operation with its own message classes, not a
    ''' variant of GetNcInfo1.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetNcInfo2(ByVal request As GetNcInfo2Request) As GetNcInfo2Response

    ''' <summary>
    ''' GetToolNames request; the reply arrives as GetToolNames-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetToolNames(ByVal request As GetToolNamesRequest) As GetToolNamesResponse

    ''' <summary>
    ''' GetProcessStatus out, GetProcessStatus-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetProcessStatus(ByVal request As GetProcessStatusRequest) As GetProcessStatusResponse

    ''' <summary>
    ''' GetBlkNum round trip; reply read from GetBlkNum-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetBlkNum(ByVal request As GetBlkNumRequest) As GetBlkNumResponse

    ''' <summary>
    ''' ReadErrMsg out, ReadErrMsg-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ReadErrMsg(ByVal request As ReadErrMsgRequest) As ReadErrMsgResponse

    ''' <summary>
    ''' Sends a ReadPartProgramMsg body holding only ProcNum, and returns a reply whose
    ''' ReadPartProgramMsg-R body carries retval, the message text (possibly nil), ErrClass and
    ''' ErrNum.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ReadPartProgramMsg(ByVal request As ReadPartProgramMsgRequest) As ReadPartProgramMsgResponse

    ''' <summary>
    ''' Request body GetGCode carries ProcNum; the GetGCode-R reply carries retval, a GCode list of
    ''' "item" values, then ErrClass and ErrNum.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetGCode(ByVal request As GetGCodeRequest) As GetGCodeResponse

    ''' <summary>
    ''' Same pattern as GetGCode, with the list arriving as MCode inside the GetMCode-R element.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetMCode(ByVal request As GetMCodeRequest) As GetMCodeResponse

    ''' <summary>
    ''' Sends ProcNum, NumOfBlocks and Direction in a SkipPProgBlock body; the SkipPProgBlock-R
    ''' reply holds only retval, ErrClass and ErrNum.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SkipPProgBlock(ByVal request As SkipPProgBlockRequest) As SkipPProgBlockResponse

    ''' <summary>
    ''' Ese out, Ese-R back into EseResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Ese(ByVal request As EseRequest) As EseResponse

    ''' <summary>
    ''' EseEx round trip with its own message classes; the reply element is EseEx-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function EseEx(ByVal request As EseExRequest) As EseExResponse

    ''' <summary>
    ''' Exe out, Exe-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function Exe(ByVal request As ExeRequest) As ExeResponse

    ''' <summary>
    ''' AxesRef request; reply element AxesRef-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function AxesRef(ByVal request As AxesRefRequest) As AxesRefResponse

    ''' <summary>
    ''' DncInit out, DncInit-R back. The Dnc calls are independent operations in this contract,
    ''' which itself imposes no order among them.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function DncInit(ByVal request As DncInitRequest) As DncInitResponse

    ''' <summary>
    ''' DncData round trip; reply read from DncData-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function DncData(ByVal request As DncDataRequest) As DncDataResponse

    ''' <summary>
    ''' DncEof out, DncEof-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function DncEof(ByVal request As DncEofRequest) As DncEofResponse

    ''' <summary>
    ''' DncStop request, with DncStop-R as the reply element.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function DncStop(ByVal request As DncStopRequest) As DncStopResponse

    ''' <summary>
    ''' GetAxesInfo3 out, GetAxesInfo3-R back into GetAxesInfo3Response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetAxesInfo3(ByVal request As GetAxesInfo3Request) As GetAxesInfo3Response

    ''' <summary>
    ''' GetCodeNumber round trip; reply element GetCodeNumber-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetCodeNumber(ByVal request As GetCodeNumberRequest) As GetCodeNumberResponse

    ''' <summary>
    ''' Sends GetOptions and waits for GetOptions-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetOptions(ByVal request As GetOptionsRequest) As GetOptionsResponse

    ''' <summary>
    ''' GetDateTime out, GetDateTime-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetDateTime(ByVal request As GetDateTimeRequest) As GetDateTimeResponse

    ''' <summary>
    ''' SetDateTime request; the outcome comes back in SetDateTime-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetDateTime(ByVal request As SetDateTimeRequest) As SetDateTimeResponse

    ''' <summary>
    ''' GetSerialNumber out, GetSerialNumber-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetSerialNumber(ByVal request As GetSerialNumberRequest) As GetSerialNumberResponse

    ''' <summary>
    ''' PutFile round trip; reply element PutFile-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function PutFile(ByVal request As PutFileRequest) As PutFileResponse

    ''' <summary>
    ''' GetFile out, GetFile-R back into GetFileResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetFile(ByVal request As GetFileRequest) As GetFileResponse

    ''' <summary>
    ''' PutBinaryFile request, with PutBinaryFile-R as the reply element.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function PutBinaryFile(ByVal request As PutBinaryFileRequest) As PutBinaryFileResponse

    ''' <summary>
    ''' GetBinaryFile out, GetBinaryFile-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetBinaryFile(ByVal request As GetBinaryFileRequest) As GetBinaryFileResponse

    ''' <summary>
    ''' LogFSSetSecurityLevel round trip; the reply is read from LogFSSetSecurityLevel-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LogFSSetSecurityLevel(ByVal request As LogFSSetSecurityLevelRequest) As LogFSSetSecurityLevelResponse

    ''' <summary>
    ''' LogFSGetSecurityLevel out, LogFSGetSecurityLevel-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LogFSGetSecurityLevel(ByVal request As LogFSGetSecurityLevelRequest) As LogFSGetSecurityLevelResponse

    ''' <summary>
    ''' LogFSLongFileNames request; reply element LogFSLongFileNames-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LogFSLongFileNames(ByVal request As LogFSLongFileNamesRequest) As LogFSLongFileNamesResponse

    ''' <summary>
    ''' LogFSGetNumDrive out, LogFSGetNumDrive-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LogFSGetNumDrive(ByVal request As LogFSGetNumDriveRequest) As LogFSGetNumDriveResponse

    ''' <summary>
    ''' LogFSGetDriveList round trip, reply element LogFSGetDriveList-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LogFSGetDriveList(ByVal request As LogFSGetDriveListRequest) As LogFSGetDriveListResponse

    ''' <summary>
    ''' LogFSGetHiddenDriveList out, LogFSGetHiddenDriveList-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LogFSGetHiddenDriveList(ByVal request As LogFSGetHiddenDriveListRequest) As LogFSGetHiddenDriveListResponse

    ''' <summary>
    ''' Sends LogFSGetDrivePath and returns the LogFSGetDrivePath-R reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LogFSGetDrivePath(ByVal request As LogFSGetDrivePathRequest) As LogFSGetDrivePathResponse

    ''' <summary>
    ''' LogFSAddDrive out, LogFSAddDrive-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LogFSAddDrive(ByVal request As LogFSAddDriveRequest) As LogFSAddDriveResponse

    ''' <summary>
    ''' LogFSRemoveDrive request; the reply arrives as LogFSRemoveDrive-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LogFSRemoveDrive(ByVal request As LogFSRemoveDriveRequest) As LogFSRemoveDriveResponse

    ''' <summary>
    ''' LogFSReloadDriveList out, LogFSReloadDriveList-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LogFSReloadDriveList(ByVal request As LogFSReloadDriveListRequest) As LogFSReloadDriveListResponse

    ''' <summary>
    ''' LogFSCreateDir round trip; reply element LogFSCreateDir-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LogFSCreateDir(ByVal request As LogFSCreateDirRequest) As LogFSCreateDirResponse

    ''' <summary>
    ''' LogFSCreateFile out, LogFSCreateFile-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LogFSCreateFile(ByVal request As LogFSCreateFileRequest) As LogFSCreateFileResponse

    ''' <summary>
    ''' LogFSGetFileSize request, read back from LogFSGetFileSize-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LogFSGetFileSize(ByVal request As LogFSGetFileSizeRequest) As LogFSGetFileSizeResponse

    ''' <summary>
    ''' LogFSGetFileAttrib out, LogFSGetFileAttrib-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LogFSGetFileAttrib(ByVal request As LogFSGetFileAttribRequest) As LogFSGetFileAttribResponse

    ''' <summary>
    ''' LogFSSetFileAttrib round trip; reply element LogFSSetFileAttrib-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LogFSSetFileAttrib(ByVal request As LogFSSetFileAttribRequest) As LogFSSetFileAttribResponse

    ''' <summary>
    ''' LogFSChangeFileAttrib out, LogFSChangeFileAttrib-R back; it has message classes of its own,
    ''' separate from LogFSSetFileAttrib.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LogFSChangeFileAttrib(ByVal request As LogFSChangeFileAttribRequest) As LogFSChangeFileAttribResponse

    ''' <summary>
    ''' LogFSFindFirst request; reply element LogFSFindFirst-R. Nothing in the contract links it to
    ''' the FindNext and FindClose calls that follow.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LogFSFindFirst(ByVal request As LogFSFindFirstRequest) As LogFSFindFirstResponse

    ''' <summary>
    ''' LogFSFindNext out, LogFSFindNext-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LogFSFindNext(ByVal request As LogFSFindNextRequest) As LogFSFindNextResponse

    ''' <summary>
    ''' LogFSFindClose round trip, reply read from LogFSFindClose-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LogFSFindClose(ByVal request As LogFSFindCloseRequest) As LogFSFindCloseResponse

    ''' <summary>
    ''' LogFSRemoveFile out, LogFSRemoveFile-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LogFSRemoveFile(ByVal request As LogFSRemoveFileRequest) As LogFSRemoveFileResponse

    ''' <summary>
    ''' LogFSRemoveDir request; reply element LogFSRemoveDir-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LogFSRemoveDir(ByVal request As LogFSRemoveDirRequest) As LogFSRemoveDirResponse

    ''' <summary>
    ''' LogFSRename out, LogFSRename-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LogFSRename(ByVal request As LogFSRenameRequest) As LogFSRenameResponse

    ''' <summary>
    ''' LogFSCopyFile round trip; the reply is LogFSCopyFile-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LogFSCopyFile(ByVal request As LogFSCopyFileRequest) As LogFSCopyFileResponse

    ''' <summary>
    ''' Sends LogFSGetInfo and waits for LogFSGetInfo-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LogFSGetInfo(ByVal request As LogFSGetInfoRequest) As LogFSGetInfoResponse

    ''' <summary>
    ''' GetAvailableCustomEvents out, GetAvailableCustomEvents-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetAvailableCustomEvents(ByVal request As GetAvailableCustomEventsRequest) As GetAvailableCustomEventsResponse

    ''' <summary>
    ''' GetSysTick request; reply element GetSysTick-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetSysTick(ByVal request As GetSysTickRequest) As GetSysTickResponse

    ''' <summary>
    ''' GetProcessConfNum out, GetProcessConfNum-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetProcessConfNum(ByVal request As GetProcessConfNumRequest) As GetProcessConfNumResponse

    ''' <summary>
    ''' MonOpenChannel round trip; reply element MonOpenChannel-R. The Mon calls are separate
    ''' operations with no order enforced by this contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function MonOpenChannel(ByVal request As MonOpenChannelRequest) As MonOpenChannelResponse

    ''' <summary>
    ''' MonCloseChannel out, MonCloseChannel-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function MonCloseChannel(ByVal request As MonCloseChannelRequest) As MonCloseChannelResponse

    ''' <summary>
    ''' MonAddVariable request, with MonAddVariable-R as the reply element.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function MonAddVariable(ByVal request As MonAddVariableRequest) As MonAddVariableResponse

    ''' <summary>
    ''' MonDeleteVariable out, MonDeleteVariable-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function MonDeleteVariable(ByVal request As MonDeleteVariableRequest) As MonDeleteVariableResponse

    ''' <summary>
    ''' MonStartSampling round trip; the reply is read from MonStartSampling-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function MonStartSampling(ByVal request As MonStartSamplingRequest) As MonStartSamplingResponse

    ''' <summary>
    ''' MonStopSampling out, MonStopSampling-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function MonStopSampling(ByVal request As MonStopSamplingRequest) As MonStopSamplingResponse

    ''' <summary>
    ''' Sends MonGetVariable and returns the MonGetVariable-R reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function MonGetVariable(ByVal request As MonGetVariableRequest) As MonGetVariableResponse

    ''' <summary>
    ''' CheckHistory out, CheckHistory-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CheckHistory(ByVal request As CheckHistoryRequest) As CheckHistoryResponse

    ''' <summary>
    ''' ReadHistoryEmergMsg request; reply element ReadHistoryEmergMsg-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ReadHistoryEmergMsg(ByVal request As ReadHistoryEmergMsgRequest) As ReadHistoryEmergMsgResponse

    ''' <summary>
    ''' ReadHistoryErrorMsg out, ReadHistoryErrorMsg-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ReadHistoryErrorMsg(ByVal request As ReadHistoryErrorMsgRequest) As ReadHistoryErrorMsgResponse

    ''' <summary>
    ''' ReadHistoryLogMsg round trip; reply element ReadHistoryLogMsg-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ReadHistoryLogMsg(ByVal request As ReadHistoryLogMsgRequest) As ReadHistoryLogMsgResponse

    ''' <summary>
    ''' ReadHistoryAnomalyMsg out, ReadHistoryAnomalyMsg-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ReadHistoryAnomalyMsg(ByVal request As ReadHistoryAnomalyMsgRequest) As ReadHistoryAnomalyMsgResponse

    ''' <summary>
    ''' ReadCurrentErrorMsg request, read back from ReadCurrentErrorMsg-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ReadCurrentErrorMsg(ByVal request As ReadCurrentErrorMsgRequest) As ReadCurrentErrorMsgResponse

    ''' <summary>
    ''' ReadCurrentEmergMsg out, ReadCurrentEmergMsg-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ReadCurrentEmergMsg(ByVal request As ReadCurrentEmergMsgRequest) As ReadCurrentEmergMsgResponse

    ''' <summary>
    ''' ReadCurrentAnomalyMsg round trip; reply element ReadCurrentAnomalyMsg-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ReadCurrentAnomalyMsg(ByVal request As ReadCurrentAnomalyMsgRequest) As ReadCurrentAnomalyMsgResponse

    ''' <summary>
    ''' GetPTechSizes out, GetPTechSizes-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetPTechSizes(ByVal request As GetPTechSizesRequest) As GetPTechSizesResponse

    ''' <summary>
    ''' LoadPTech request; the reply arrives as LoadPTech-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LoadPTech(ByVal request As LoadPTechRequest) As LoadPTechResponse

    ''' <summary>
    ''' GetMarkerInfo out, GetMarkerInfo-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetMarkerInfo(ByVal request As GetMarkerInfoRequest) As GetMarkerInfoResponse

    ''' <summary>
    ''' ManagePartProgram round trip; reply element ManagePartProgram-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ManagePartProgram(ByVal request As ManagePartProgramRequest) As ManagePartProgramResponse

    ''' <summary>
    ''' LogFSOpenFile out, LogFSOpenFile-R back. The open, close, write and read record calls are
    ''' independent operations in this contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LogFSOpenFile(ByVal request As LogFSOpenFileRequest) As LogFSOpenFileResponse

    ''' <summary>
    ''' LogFSCloseFile request; reply element LogFSCloseFile-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LogFSCloseFile(ByVal request As LogFSCloseFileRequest) As LogFSCloseFileResponse

    ''' <summary>
    ''' LogFSWriteRecord out, LogFSWriteRecord-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LogFSWriteRecord(ByVal request As LogFSWriteRecordRequest) As LogFSWriteRecordResponse

    ''' <summary>
    ''' LogFSReadRecord round trip; the reply is read from LogFSReadRecord-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function LogFSReadRecord(ByVal request As LogFSReadRecordRequest) As LogFSReadRecordResponse

    ''' <summary>
    ''' ReadRemapDefinitions out, ReadRemapDefinitions-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ReadRemapDefinitions(ByVal request As ReadRemapDefinitionsRequest) As ReadRemapDefinitionsResponse

    ''' <summary>
    ''' WriteRemapDefinitions request, with WriteRemapDefinitions-R as the reply element.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function WriteRemapDefinitions(ByVal request As WriteRemapDefinitionsRequest) As WriteRemapDefinitionsResponse

    ''' <summary>
    ''' GetServoPar out, GetServoPar-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetServoPar(ByVal request As GetServoParRequest) As GetServoParResponse

    ''' <summary>
    ''' SetServoPar round trip; reply element SetServoPar-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetServoPar(ByVal request As SetServoParRequest) As SetServoParResponse

    ''' <summary>
    ''' Sends GetCNCRegKey and waits for GetCNCRegKey-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetCNCRegKey(ByVal request As GetCNCRegKeyRequest) As GetCNCRegKeyResponse

    ''' <summary>
    ''' SetIpAddress out, SetIpAddress-R back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SetIpAddress(ByVal request As SetIpAddressRequest) As SetIpAddressResponse

    ''' <summary>
    ''' GetProcInInput request; reply element GetProcInInput-R.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GetProcInInput(ByVal request As GetProcInInputRequest) As GetProcInInputResponse

    ''' <summary>
    ''' SndProcInpData out, SndProcInpData-R back into SndProcInpDataResponse; the last operation of
    ''' the contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function SndProcInpData(ByVal request As SndProcInpDataRequest) As SndProcInpDataResponse

End Interface

''' <summary>
''' Request message for BootShutDown: a single body part holding a BootShutDown object, and no
''' header members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class BootShutDownRequest
    
    ''' <summary>
    ''' Neither attribute gives a Name, so the element is named after the field; renaming this field
    ''' renames the element the service receives.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public BootShutDown As BootShutDown
    
    ''' <summary>
    ''' Leaves the body field Nothing until the caller assigns it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given body object as the message body; an argument of Nothing leaves the field
    ''' Nothing.
    ''' </summary>
    Public Sub New(ByVal BootShutDown As BootShutDown)
        MyBase.New
        Me.BootShutDown = BootShutDown
    End Sub
End Class

''' <summary>
''' Reply message for BootShutDown; its one body part arrives as element BootShutDown-R and is
''' stored in field BootShutDownR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class BootShutDownResponse
    
    ''' <summary>
    ''' A hyphen cannot appear in a VB identifier, so Name on both attributes maps element
    ''' BootShutDown-R to this field; the two attributes must keep the same name and namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="BootShutDown-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("BootShutDown-R", [Namespace]:="urn:OPENcontrol")>  _
    Public BootShutDownR As BootShutDownR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal BootShutDownR As BootShutDownR)
        MyBase.New
        Me.BootShutDownR = BootShutDownR
    End Sub
End Class

''' <summary>
''' Outgoing message of BootMode: one BootMode body object under element BootMode in
''' urn:OPENcontrol.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class BootModeRequest
    
    ''' <summary>
    ''' MessageBodyMember and XmlElement agree on namespace here; a change to one has to be mirrored
    ''' in the other, or the message and the serializer disagree.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public BootMode As BootMode
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that sets the single body field in one step.
    ''' </summary>
    Public Sub New(ByVal BootMode As BootMode)
        MyBase.New
        Me.BootMode = BootMode
    End Sub
End Class

''' <summary>
''' Reply message for BootMode, read from element BootMode-R into BootModeR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class BootModeResponse
    
    ''' <summary>
    ''' Name gives the hyphenated element name, which the field cannot carry; both attributes name
    ''' the same element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="BootMode-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("BootMode-R", [Namespace]:="urn:OPENcontrol")>  _
    Public BootModeR As BootModeR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal BootModeR As BootModeR)
        MyBase.New
        Me.BootModeR = BootModeR
    End Sub
End Class

''' <summary>
''' Request message for GetHWKey, carrying one GetHWKey body object and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetHWKeyRequest
    
    ''' <summary>
    ''' Order 0 makes this the first and only body part of the message.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetHWKey As GetHWKey
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the argument as the body; passing Nothing leaves the request without a body object.
    ''' </summary>
    Public Sub New(ByVal GetHWKey As GetHWKey)
        MyBase.New
        Me.GetHWKey = GetHWKey
    End Sub
End Class

''' <summary>
''' Reply message for GetHWKey; the body element GetHWKey-R lands in field GetHWKeyR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetHWKeyResponse
    
    ''' <summary>
    ''' Field name and element name differ only by the hyphen the element name carries; Name on both
    ''' attributes bridges them.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetHWKey-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetHWKey-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetHWKeyR As GetHWKeyR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetHWKeyR As GetHWKeyR)
        MyBase.New
        Me.GetHWKeyR = GetHWKeyR
    End Sub
End Class

''' <summary>
''' Request message for ReadVarWord, wrapping one ReadVarWord body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ReadVarWordRequest
    
    ''' <summary>
    ''' Element name ReadVarWord comes from the field name, since no Name is given.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public ReadVarWord As ReadVarWord
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body field from the argument.
    ''' </summary>
    Public Sub New(ByVal ReadVarWord As ReadVarWord)
        MyBase.New
        Me.ReadVarWord = ReadVarWord
    End Sub
End Class

''' <summary>
''' Reply message for ReadVarWord, holding whatever the ReadVarWord-R element decodes to.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ReadVarWordResponse
    
    ''' <summary>
    ''' Name on both attributes maps ReadVarWord-R onto this field; it stays Nothing on an instance
    ''' built with the empty constructor.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="ReadVarWord-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("ReadVarWord-R", [Namespace]:="urn:OPENcontrol")>  _
    Public ReadVarWordR As ReadVarWordR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ReadVarWordR As ReadVarWordR)
        MyBase.New
        Me.ReadVarWordR = ReadVarWordR
    End Sub
End Class

''' <summary>
''' Request message for ReadVarDouble with one body part and no header members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ReadVarDoubleRequest
    
    ''' <summary>
    ''' No explicit Name: the field name ReadVarDouble is also the element name on the wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public ReadVarDouble As ReadVarDouble
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal ReadVarDouble As ReadVarDouble)
        MyBase.New
        Me.ReadVarDouble = ReadVarDouble
    End Sub
End Class

''' <summary>
''' Reply message for ReadVarDouble; element ReadVarDouble-R fills field ReadVarDoubleR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ReadVarDoubleResponse
    
    ''' <summary>
    ''' The element name carries a hyphen the identifier cannot, so both attributes name
    ''' ReadVarDouble-R explicitly.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="ReadVarDouble-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("ReadVarDouble-R", [Namespace]:="urn:OPENcontrol")>  _
    Public ReadVarDoubleR As ReadVarDoubleR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ReadVarDoubleR As ReadVarDoubleR)
        MyBase.New
        Me.ReadVarDoubleR = ReadVarDoubleR
    End Sub
End Class

''' <summary>
''' Outgoing message of WriteVarWord: one WriteVarWord object under element WriteVarWord.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class WriteVarWordRequest
    
    ''' <summary>
    ''' Both attributes put the element in urn:OPENcontrol; they must keep agreeing if either is
    ''' edited.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public WriteVarWord As WriteVarWord
    
    ''' <summary>
    ''' Leaves WriteVarWord Nothing for the caller to fill in.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal WriteVarWord As WriteVarWord)
        MyBase.New
        Me.WriteVarWord = WriteVarWord
    End Sub
End Class

''' <summary>
''' Reply message for WriteVarWord, read from element WriteVarWord-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class WriteVarWordResponse
    
    ''' <summary>
    ''' Name maps the hyphenated reply element to field WriteVarWordR, on both attributes.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="WriteVarWord-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("WriteVarWord-R", [Namespace]:="urn:OPENcontrol")>  _
    Public WriteVarWordR As WriteVarWordR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal WriteVarWordR As WriteVarWordR)
        MyBase.New
        Me.WriteVarWordR = WriteVarWordR
    End Sub
End Class

''' <summary>
''' Request message for WriteVarWordBit, carrying a single WriteVarWordBit body part.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class WriteVarWordBitRequest
    
    ''' <summary>
    ''' Order 0, the only body member; the element is named after the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public WriteVarWordBit As WriteVarWordBit
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the body field from the argument in one step.
    ''' </summary>
    Public Sub New(ByVal WriteVarWordBit As WriteVarWordBit)
        MyBase.New
        Me.WriteVarWordBit = WriteVarWordBit
    End Sub
End Class

''' <summary>
''' Reply message for WriteVarWordBit; element WriteVarWordBit-R lands in WriteVarWordBitR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class WriteVarWordBitResponse
    
    ''' <summary>
    ''' Name gives the hyphenated element name on both attributes, since the field name cannot
    ''' contain the hyphen.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="WriteVarWordBit-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("WriteVarWordBit-R", [Namespace]:="urn:OPENcontrol")>  _
    Public WriteVarWordBitR As WriteVarWordBitR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal WriteVarWordBitR As WriteVarWordBitR)
        MyBase.New
        Me.WriteVarWordBitR = WriteVarWordBitR
    End Sub
End Class

''' <summary>
''' Request message for WriteVarDouble, with one body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class WriteVarDoubleRequest
    
    ''' <summary>
    ''' Element name WriteVarDouble follows the field name, so a rename here changes the wire
    ''' format.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public WriteVarDouble As WriteVarDouble
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal WriteVarDouble As WriteVarDouble)
        MyBase.New
        Me.WriteVarDouble = WriteVarDouble
    End Sub
End Class

''' <summary>
''' Reply message for WriteVarDouble, holding the decoded WriteVarDouble-R element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class WriteVarDoubleResponse
    
    ''' <summary>
    ''' Both attributes name WriteVarDouble-R and urn:OPENcontrol; they must stay in step.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="WriteVarDouble-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("WriteVarDouble-R", [Namespace]:="urn:OPENcontrol")>  _
    Public WriteVarDoubleR As WriteVarDoubleR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal WriteVarDoubleR As WriteVarDoubleR)
        MyBase.New
        Me.WriteVarDoubleR = WriteVarDoubleR
    End Sub
End Class

''' <summary>
''' Outgoing message of ReadVarText: one ReadVarText body object under element ReadVarText.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ReadVarTextRequest
    
    ''' <summary>
    ''' No Name, so the field name is the element name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public ReadVarText As ReadVarText
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that fills the single body field.
    ''' </summary>
    Public Sub New(ByVal ReadVarText As ReadVarText)
        MyBase.New
        Me.ReadVarText = ReadVarText
    End Sub
End Class

''' <summary>
''' Reply message for ReadVarText; element ReadVarText-R fills field ReadVarTextR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ReadVarTextResponse
    
    ''' <summary>
    ''' Name maps ReadVarText-R to this field, since the hyphen cannot appear in a VB identifier.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="ReadVarText-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("ReadVarText-R", [Namespace]:="urn:OPENcontrol")>  _
    Public ReadVarTextR As ReadVarTextR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ReadVarTextR As ReadVarTextR)
        MyBase.New
        Me.ReadVarTextR = ReadVarTextR
    End Sub
End Class

''' <summary>
''' Request message for WriteVarText, wrapping one WriteVarText body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class WriteVarTextRequest
    
    ''' <summary>
    ''' MessageBodyMember and XmlElement share the namespace; the element name comes from the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public WriteVarText As WriteVarText
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument as the body; Nothing leaves no body object.
    ''' </summary>
    Public Sub New(ByVal WriteVarText As WriteVarText)
        MyBase.New
        Me.WriteVarText = WriteVarText
    End Sub
End Class

''' <summary>
''' Reply message for WriteVarText, read from element WriteVarText-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class WriteVarTextResponse
    
    ''' <summary>
    ''' Explicit Name on both attributes because the element name is hyphenated and the field name
    ''' is not.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="WriteVarText-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("WriteVarText-R", [Namespace]:="urn:OPENcontrol")>  _
    Public WriteVarTextR As WriteVarTextR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal WriteVarTextR As WriteVarTextR)
        MyBase.New
        Me.WriteVarTextR = WriteVarTextR
    End Sub
End Class

''' <summary>
''' Request message for ReadWarningMsg, with a single body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ReadWarningMsgRequest
    
    ''' <summary>
    ''' Order 0: the first and only body part; its element name is the field name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public ReadWarningMsg As ReadWarningMsg
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body field from the argument.
    ''' </summary>
    Public Sub New(ByVal ReadWarningMsg As ReadWarningMsg)
        MyBase.New
        Me.ReadWarningMsg = ReadWarningMsg
    End Sub
End Class

''' <summary>
''' Reply message for ReadWarningMsg; element ReadWarningMsg-R lands in ReadWarningMsgR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ReadWarningMsgResponse
    
    ''' <summary>
    ''' Name carries the hyphenated element name on both attributes.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="ReadWarningMsg-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("ReadWarningMsg-R", [Namespace]:="urn:OPENcontrol")>  _
    Public ReadWarningMsgR As ReadWarningMsgR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ReadWarningMsgR As ReadWarningMsgR)
        MyBase.New
        Me.ReadWarningMsgR = ReadWarningMsgR
    End Sub
End Class

''' <summary>
''' Outgoing message of ResetSingleTableII: one ResetSingleTableII object under element
''' ResetSingleTableII.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ResetSingleTableIIRequest
    
    ''' <summary>
    ''' Element named after the field, since no Name is given; a rename changes the wire format.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public ResetSingleTableII As ResetSingleTableII
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal ResetSingleTableII As ResetSingleTableII)
        MyBase.New
        Me.ResetSingleTableII = ResetSingleTableII
    End Sub
End Class

''' <summary>
''' Reply message for ResetSingleTableII, holding the decoded ResetSingleTableII-R element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ResetSingleTableIIResponse
    
    ''' <summary>
    ''' Both attributes name ResetSingleTableII-R explicitly; keep them identical if either changes.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="ResetSingleTableII-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("ResetSingleTableII-R", [Namespace]:="urn:OPENcontrol")>  _
    Public ResetSingleTableIIR As ResetSingleTableIIR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ResetSingleTableIIR As ResetSingleTableIIR)
        MyBase.New
        Me.ResetSingleTableIIR = ResetSingleTableIIR
    End Sub
End Class

''' <summary>
''' Request message for LockTableII, carrying one LockTableII body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LockTableIIRequest
    
    ''' <summary>
    ''' The field name doubles as the element name LockTableII in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public LockTableII As LockTableII
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that sets the body field in one step.
    ''' </summary>
    Public Sub New(ByVal LockTableII As LockTableII)
        MyBase.New
        Me.LockTableII = LockTableII
    End Sub
End Class

''' <summary>
''' Reply message for LockTableII; element LockTableII-R fills field LockTableIIR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LockTableIIResponse
    
    ''' <summary>
    ''' Name maps the hyphenated element onto this field on both attributes.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="LockTableII-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("LockTableII-R", [Namespace]:="urn:OPENcontrol")>  _
    Public LockTableIIR As LockTableIIR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LockTableIIR As LockTableIIR)
        MyBase.New
        Me.LockTableIIR = LockTableIIR
    End Sub
End Class

''' <summary>
''' Request message for UnLockTableII, with a single body part and no header members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class UnLockTableIIRequest
    
    ''' <summary>
    ''' No explicit Name: element UnLockTableII takes the field's name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public UnLockTableII As UnLockTableII
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument as the body; Nothing leaves it unset.
    ''' </summary>
    Public Sub New(ByVal UnLockTableII As UnLockTableII)
        MyBase.New
        Me.UnLockTableII = UnLockTableII
    End Sub
End Class

''' <summary>
''' Reply message for UnLockTableII, read from element UnLockTableII-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class UnLockTableIIResponse
    
    ''' <summary>
    ''' Both attributes give UnLockTableII-R, since the field name cannot hold the hyphen.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="UnLockTableII-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("UnLockTableII-R", [Namespace]:="urn:OPENcontrol")>  _
    Public UnLockTableIIR As UnLockTableIIR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal UnLockTableIIR As UnLockTableIIR)
        MyBase.New
        Me.UnLockTableIIR = UnLockTableIIR
    End Sub
End Class

''' <summary>
''' Outgoing message of GetOriginTabRecordII: one body object under element GetOriginTabRecordII.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetOriginTabRecordIIRequest
    
    ''' <summary>
    ''' Order 0, the only body member; the element name follows the field name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetOriginTabRecordII As GetOriginTabRecordII
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body field from the argument.
    ''' </summary>
    Public Sub New(ByVal GetOriginTabRecordII As GetOriginTabRecordII)
        MyBase.New
        Me.GetOriginTabRecordII = GetOriginTabRecordII
    End Sub
End Class

''' <summary>
''' Reply message for GetOriginTabRecordII; element GetOriginTabRecordII-R lands in
''' GetOriginTabRecordIIR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetOriginTabRecordIIResponse
    
    ''' <summary>
    ''' Name on both attributes maps the hyphenated element name onto this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetOriginTabRecordII-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetOriginTabRecordII-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetOriginTabRecordIIR As GetOriginTabRecordIIR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetOriginTabRecordIIR As GetOriginTabRecordIIR)
        MyBase.New
        Me.GetOriginTabRecordIIR = GetOriginTabRecordIIR
    End Sub
End Class

''' <summary>
''' Request message for SetOriginTabRecordII, wrapping one SetOriginTabRecordII body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetOriginTabRecordIIRequest
    
    ''' <summary>
    ''' Element named after the field in urn:OPENcontrol; both attributes must keep agreeing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public SetOriginTabRecordII As SetOriginTabRecordII
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal SetOriginTabRecordII As SetOriginTabRecordII)
        MyBase.New
        Me.SetOriginTabRecordII = SetOriginTabRecordII
    End Sub
End Class

''' <summary>
''' Reply message for SetOriginTabRecordII, holding the decoded SetOriginTabRecordII-R element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetOriginTabRecordIIResponse
    
    ''' <summary>
    ''' Explicit Name, because the element name has a hyphen the field cannot.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SetOriginTabRecordII-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("SetOriginTabRecordII-R", [Namespace]:="urn:OPENcontrol")>  _
    Public SetOriginTabRecordIIR As SetOriginTabRecordIIR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SetOriginTabRecordIIR As SetOriginTabRecordIIR)
        MyBase.New
        Me.SetOriginTabRecordIIR = SetOriginTabRecordIIR
    End Sub
End Class

''' <summary>
''' Request message for GetToolTabRecordII, with one body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetToolTabRecordIIRequest
    
    ''' <summary>
    ''' No Name given, so renaming this field would rename the element sent.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetToolTabRecordII As GetToolTabRecordII
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that fills the body field.
    ''' </summary>
    Public Sub New(ByVal GetToolTabRecordII As GetToolTabRecordII)
        MyBase.New
        Me.GetToolTabRecordII = GetToolTabRecordII
    End Sub
End Class

''' <summary>
''' Reply message for GetToolTabRecordII; element GetToolTabRecordII-R fills GetToolTabRecordIIR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetToolTabRecordIIResponse
    
    ''' <summary>
    ''' Both attributes name GetToolTabRecordII-R in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetToolTabRecordII-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetToolTabRecordII-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetToolTabRecordIIR As GetToolTabRecordIIR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetToolTabRecordIIR As GetToolTabRecordIIR)
        MyBase.New
        Me.GetToolTabRecordIIR = GetToolTabRecordIIR
    End Sub
End Class

''' <summary>
''' Outgoing message of SetToolTabRecordII: one SetToolTabRecordII object under an element of the
''' same name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetToolTabRecordIIRequest
    
    ''' <summary>
    ''' Order 0: first and only body part; the element name is the field name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public SetToolTabRecordII As SetToolTabRecordII
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument as the body; Nothing leaves no body object.
    ''' </summary>
    Public Sub New(ByVal SetToolTabRecordII As SetToolTabRecordII)
        MyBase.New
        Me.SetToolTabRecordII = SetToolTabRecordII
    End Sub
End Class

''' <summary>
''' Reply message for SetToolTabRecordII, read from element SetToolTabRecordII-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetToolTabRecordIIResponse
    
    ''' <summary>
    ''' Name maps the hyphenated reply element to this field on both attributes.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SetToolTabRecordII-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("SetToolTabRecordII-R", [Namespace]:="urn:OPENcontrol")>  _
    Public SetToolTabRecordIIR As SetToolTabRecordIIR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SetToolTabRecordIIR As SetToolTabRecordIIR)
        MyBase.New
        Me.SetToolTabRecordIIR = SetToolTabRecordIIR
    End Sub
End Class

''' <summary>
''' Request message for GetOffsetTabRecordII, carrying a single body part.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetOffsetTabRecordIIRequest
    
    ''' <summary>
    ''' Field name and element name coincide, since neither attribute names the element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetOffsetTabRecordII As GetOffsetTabRecordII
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body field from the argument.
    ''' </summary>
    Public Sub New(ByVal GetOffsetTabRecordII As GetOffsetTabRecordII)
        MyBase.New
        Me.GetOffsetTabRecordII = GetOffsetTabRecordII
    End Sub
End Class

''' <summary>
''' Reply message for GetOffsetTabRecordII; element GetOffsetTabRecordII-R lands in
''' GetOffsetTabRecordIIR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetOffsetTabRecordIIResponse
    
    ''' <summary>
    ''' Both attributes give the hyphenated name explicitly; keep them identical.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetOffsetTabRecordII-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetOffsetTabRecordII-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetOffsetTabRecordIIR As GetOffsetTabRecordIIR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetOffsetTabRecordIIR As GetOffsetTabRecordIIR)
        MyBase.New
        Me.GetOffsetTabRecordIIR = GetOffsetTabRecordIIR
    End Sub
End Class

''' <summary>
''' Request message for SetOffsetTabRecordII, wrapping one body object with no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetOffsetTabRecordIIRequest
    
    ''' <summary>
    ''' Element SetOffsetTabRecordII takes the field's name; a rename here changes the wire format.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public SetOffsetTabRecordII As SetOffsetTabRecordII
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal SetOffsetTabRecordII As SetOffsetTabRecordII)
        MyBase.New
        Me.SetOffsetTabRecordII = SetOffsetTabRecordII
    End Sub
End Class

''' <summary>
''' Reply message for SetOffsetTabRecordII, holding the decoded SetOffsetTabRecordII-R element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetOffsetTabRecordIIResponse
    
    ''' <summary>
    ''' Name bridges the hyphenated element and the field on both attributes.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SetOffsetTabRecordII-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("SetOffsetTabRecordII-R", [Namespace]:="urn:OPENcontrol")>  _
    Public SetOffsetTabRecordIIR As SetOffsetTabRecordIIR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SetOffsetTabRecordIIR As SetOffsetTabRecordIIR)
        MyBase.New
        Me.SetOffsetTabRecordIIR = SetOffsetTabRecordIIR
    End Sub
End Class

''' <summary>
''' Outgoing message of GetUserTabRecordII: one body object under element GetUserTabRecordII.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetUserTabRecordIIRequest
    
    ''' <summary>
    ''' Order 0, the only body member; no Name, so the field name is used.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetUserTabRecordII As GetUserTabRecordII
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that sets the body in one step.
    ''' </summary>
    Public Sub New(ByVal GetUserTabRecordII As GetUserTabRecordII)
        MyBase.New
        Me.GetUserTabRecordII = GetUserTabRecordII
    End Sub
End Class

''' <summary>
''' Reply message for GetUserTabRecordII; element GetUserTabRecordII-R fills GetUserTabRecordIIR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetUserTabRecordIIResponse
    
    ''' <summary>
    ''' Both attributes name GetUserTabRecordII-R and urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetUserTabRecordII-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetUserTabRecordII-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetUserTabRecordIIR As GetUserTabRecordIIR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetUserTabRecordIIR As GetUserTabRecordIIR)
        MyBase.New
        Me.GetUserTabRecordIIR = GetUserTabRecordIIR
    End Sub
End Class

''' <summary>
''' Request message for SetUserTabRecordII, with a single body part.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetUserTabRecordIIRequest
    
    ''' <summary>
    ''' Element named after the field; MessageBodyMember and XmlElement must keep the same
    ''' namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public SetUserTabRecordII As SetUserTabRecordII
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument as the body; Nothing leaves it unset.
    ''' </summary>
    Public Sub New(ByVal SetUserTabRecordII As SetUserTabRecordII)
        MyBase.New
        Me.SetUserTabRecordII = SetUserTabRecordII
    End Sub
End Class

''' <summary>
''' Reply message for SetUserTabRecordII, read from element SetUserTabRecordII-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetUserTabRecordIIResponse
    
    ''' <summary>
    ''' Explicit Name on both attributes, because the field cannot carry the hyphen.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SetUserTabRecordII-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("SetUserTabRecordII-R", [Namespace]:="urn:OPENcontrol")>  _
    Public SetUserTabRecordIIR As SetUserTabRecordIIR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SetUserTabRecordIIR As SetUserTabRecordIIR)
        MyBase.New
        Me.SetUserTabRecordIIR = SetUserTabRecordIIR
    End Sub
End Class

''' <summary>
''' Request message for SaveTables, carrying one SaveTables body object and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SaveTablesRequest
    
    ''' <summary>
    ''' No Name: the element is SaveTables, after the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public SaveTables As SaveTables
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body field from the argument.
    ''' </summary>
    Public Sub New(ByVal SaveTables As SaveTables)
        MyBase.New
        Me.SaveTables = SaveTables
    End Sub
End Class

''' <summary>
''' Reply message for SaveTables; element SaveTables-R lands in field SaveTablesR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SaveTablesResponse
    
    ''' <summary>
    ''' Name maps SaveTables-R onto this field on both attributes.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaveTables-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("SaveTables-R", [Namespace]:="urn:OPENcontrol")>  _
    Public SaveTablesR As SaveTablesR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SaveTablesR As SaveTablesR)
        MyBase.New
        Me.SaveTablesR = SaveTablesR
    End Sub
End Class

''' <summary>
''' Outgoing message of RestoreSingleTable: one body object under element RestoreSingleTable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class RestoreSingleTableRequest
    
    ''' <summary>
    ''' Order 0: the first and only body part; element name from the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public RestoreSingleTable As RestoreSingleTable
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal RestoreSingleTable As RestoreSingleTable)
        MyBase.New
        Me.RestoreSingleTable = RestoreSingleTable
    End Sub
End Class

''' <summary>
''' Reply message for RestoreSingleTable, holding the decoded RestoreSingleTable-R element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class RestoreSingleTableResponse
    
    ''' <summary>
    ''' Both attributes give RestoreSingleTable-R explicitly and must stay in step.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="RestoreSingleTable-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("RestoreSingleTable-R", [Namespace]:="urn:OPENcontrol")>  _
    Public RestoreSingleTableR As RestoreSingleTableR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal RestoreSingleTableR As RestoreSingleTableR)
        MyBase.New
        Me.RestoreSingleTableR = RestoreSingleTableR
    End Sub
End Class

''' <summary>
''' Request message for SaveSingleTable, wrapping one SaveSingleTable body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SaveSingleTableRequest
    
    ''' <summary>
    ''' Renaming this field would rename the element, since no Name is given.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public SaveSingleTable As SaveSingleTable
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that fills the body field.
    ''' </summary>
    Public Sub New(ByVal SaveSingleTable As SaveSingleTable)
        MyBase.New
        Me.SaveSingleTable = SaveSingleTable
    End Sub
End Class

''' <summary>
''' Reply message for SaveSingleTable; element SaveSingleTable-R fills SaveSingleTableR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SaveSingleTableResponse
    
    ''' <summary>
    ''' Name carries the hyphenated element name the identifier cannot.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaveSingleTable-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("SaveSingleTable-R", [Namespace]:="urn:OPENcontrol")>  _
    Public SaveSingleTableR As SaveSingleTableR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SaveSingleTableR As SaveSingleTableR)
        MyBase.New
        Me.SaveSingleTableR = SaveSingleTableR
    End Sub
End Class

''' <summary>
''' Request message for SaveBackupMemory, with a single body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SaveBackupMemoryRequest
    
    ''' <summary>
    ''' Element SaveBackupMemory in urn:OPENcontrol, named after the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public SaveBackupMemory As SaveBackupMemory
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument as the body; Nothing leaves no body object.
    ''' </summary>
    Public Sub New(ByVal SaveBackupMemory As SaveBackupMemory)
        MyBase.New
        Me.SaveBackupMemory = SaveBackupMemory
    End Sub
End Class

''' <summary>
''' Reply message for SaveBackupMemory, read from element SaveBackupMemory-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SaveBackupMemoryResponse
    
    ''' <summary>
    ''' Both attributes map SaveBackupMemory-R to this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SaveBackupMemory-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("SaveBackupMemory-R", [Namespace]:="urn:OPENcontrol")>  _
    Public SaveBackupMemoryR As SaveBackupMemoryR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SaveBackupMemoryR As SaveBackupMemoryR)
        MyBase.New
        Me.SaveBackupMemoryR = SaveBackupMemoryR
    End Sub
End Class

''' <summary>
''' Outgoing message of RestoreBackupMemory: one body object under an element of the same name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class RestoreBackupMemoryRequest
    
    ''' <summary>
    ''' Order 0, the only body member; no Name, so the field name is the element name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public RestoreBackupMemory As RestoreBackupMemory
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body field from the argument.
    ''' </summary>
    Public Sub New(ByVal RestoreBackupMemory As RestoreBackupMemory)
        MyBase.New
        Me.RestoreBackupMemory = RestoreBackupMemory
    End Sub
End Class

''' <summary>
''' Reply message for RestoreBackupMemory; element RestoreBackupMemory-R lands in
''' RestoreBackupMemoryR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class RestoreBackupMemoryResponse
    
    ''' <summary>
    ''' Explicit Name, since the hyphen cannot be part of the field name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="RestoreBackupMemory-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("RestoreBackupMemory-R", [Namespace]:="urn:OPENcontrol")>  _
    Public RestoreBackupMemoryR As RestoreBackupMemoryR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal RestoreBackupMemoryR As RestoreBackupMemoryR)
        MyBase.New
        Me.RestoreBackupMemoryR = RestoreBackupMemoryR
    End Sub
End Class

''' <summary>
''' Request message for Cycle, carrying one Cycle body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CycleRequest
    
    ''' <summary>
    ''' The element is Cycle, after the field; both attributes share urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public Cycle As Cycle
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal Cycle As Cycle)
        MyBase.New
        Me.Cycle = Cycle
    End Sub
End Class

''' <summary>
''' Reply message for Cycle; element Cycle-R fills field CycleR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CycleResponse
    
    ''' <summary>
    ''' Name on both attributes maps Cycle-R onto this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="Cycle-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("Cycle-R", [Namespace]:="urn:OPENcontrol")>  _
    Public CycleR As CycleR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CycleR As CycleR)
        MyBase.New
        Me.CycleR = CycleR
    End Sub
End Class

''' <summary>
''' Request message for SyncroCycle, with a single body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SyncroCycleRequest
    
    ''' <summary>
    ''' No Name given, so the field name SyncroCycle is the element name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public SyncroCycle As SyncroCycle
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that sets the body in one step.
    ''' </summary>
    Public Sub New(ByVal SyncroCycle As SyncroCycle)
        MyBase.New
        Me.SyncroCycle = SyncroCycle
    End Sub
End Class

''' <summary>
''' Reply message for SyncroCycle, read from element SyncroCycle-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SyncroCycleResponse
    
    ''' <summary>
    ''' Both attributes give the hyphenated name explicitly and must agree.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SyncroCycle-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("SyncroCycle-R", [Namespace]:="urn:OPENcontrol")>  _
    Public SyncroCycleR As SyncroCycleR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SyncroCycleR As SyncroCycleR)
        MyBase.New
        Me.SyncroCycleR = SyncroCycleR
    End Sub
End Class

''' <summary>
''' Outgoing message of Reset: one Reset body object under element Reset.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ResetRequest
    
    ''' <summary>
    ''' Order 0: the first and only body part, named after the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public Reset As Reset
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument as the body; Nothing leaves it unset.
    ''' </summary>
    Public Sub New(ByVal Reset As Reset)
        MyBase.New
        Me.Reset = Reset
    End Sub
End Class

''' <summary>
''' Reply message for Reset; element Reset-R lands in field ResetR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ResetResponse
    
    ''' <summary>
    ''' Name maps Reset-R to this field, since the field cannot contain the hyphen.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="Reset-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("Reset-R", [Namespace]:="urn:OPENcontrol")>  _
    Public ResetR As ResetR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ResetR As ResetR)
        MyBase.New
        Me.ResetR = ResetR
    End Sub
End Class

''' <summary>
''' Request message for Hold, wrapping one Hold body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class HoldRequest
    
    ''' <summary>
    ''' Element Hold takes the field's name; a rename changes the wire format.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public Hold As Hold
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body field from the argument.
    ''' </summary>
    Public Sub New(ByVal Hold As Hold)
        MyBase.New
        Me.Hold = Hold
    End Sub
End Class

''' <summary>
''' Reply message for Hold, holding the decoded Hold-R element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class HoldResponse
    
    ''' <summary>
    ''' Both attributes name Hold-R in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="Hold-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("Hold-R", [Namespace]:="urn:OPENcontrol")>  _
    Public HoldR As HoldR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal HoldR As HoldR)
        MyBase.New
        Me.HoldR = HoldR
    End Sub
End Class

''' <summary>
''' Request message for SetFeedManOver, with one body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetFeedManOverRequest
    
    ''' <summary>
    ''' No explicit Name: the element is SetFeedManOver.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public SetFeedManOver As SetFeedManOver
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal SetFeedManOver As SetFeedManOver)
        MyBase.New
        Me.SetFeedManOver = SetFeedManOver
    End Sub
End Class

''' <summary>
''' Reply message for SetFeedManOver; element SetFeedManOver-R fills SetFeedManOverR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetFeedManOverResponse
    
    ''' <summary>
    ''' Name bridges the hyphenated element and the field on both attributes.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SetFeedManOver-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("SetFeedManOver-R", [Namespace]:="urn:OPENcontrol")>  _
    Public SetFeedManOverR As SetFeedManOverR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SetFeedManOverR As SetFeedManOverR)
        MyBase.New
        Me.SetFeedManOverR = SetFeedManOverR
    End Sub
End Class

''' <summary>
''' Outgoing message of SetFeedRateOver: one body object under element SetFeedRateOver.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetFeedRateOverRequest
    
    ''' <summary>
    ''' Order 0, the only body member; element name from the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public SetFeedRateOver As SetFeedRateOver
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that fills the body field.
    ''' </summary>
    Public Sub New(ByVal SetFeedRateOver As SetFeedRateOver)
        MyBase.New
        Me.SetFeedRateOver = SetFeedRateOver
    End Sub
End Class

''' <summary>
''' Reply message for SetFeedRateOver, read from element SetFeedRateOver-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetFeedRateOverResponse
    
    ''' <summary>
    ''' Explicit Name on both attributes, because the element name is hyphenated.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SetFeedRateOver-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("SetFeedRateOver-R", [Namespace]:="urn:OPENcontrol")>  _
    Public SetFeedRateOverR As SetFeedRateOverR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SetFeedRateOverR As SetFeedRateOverR)
        MyBase.New
        Me.SetFeedRateOverR = SetFeedRateOverR
    End Sub
End Class

''' <summary>
''' Request message for SetFeedRapidOver, carrying one body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetFeedRapidOverRequest
    
    ''' <summary>
    ''' Renaming this field renames the element, since no Name is given.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public SetFeedRapidOver As SetFeedRapidOver
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument as the body; Nothing leaves no body object.
    ''' </summary>
    Public Sub New(ByVal SetFeedRapidOver As SetFeedRapidOver)
        MyBase.New
        Me.SetFeedRapidOver = SetFeedRapidOver
    End Sub
End Class

''' <summary>
''' Reply message for SetFeedRapidOver; element SetFeedRapidOver-R lands in SetFeedRapidOverR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetFeedRapidOverResponse
    
    ''' <summary>
    ''' Both attributes give SetFeedRapidOver-R and must stay identical.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SetFeedRapidOver-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("SetFeedRapidOver-R", [Namespace]:="urn:OPENcontrol")>  _
    Public SetFeedRapidOverR As SetFeedRapidOverR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SetFeedRapidOverR As SetFeedRapidOverR)
        MyBase.New
        Me.SetFeedRapidOverR = SetFeedRapidOverR
    End Sub
End Class

''' <summary>
''' Request message for SetSpeedRateOver, with a single body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetSpeedRateOverRequest
    
    ''' <summary>
    ''' Element SetSpeedRateOver, named after the field, in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public SetSpeedRateOver As SetSpeedRateOver
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body field from the argument.
    ''' </summary>
    Public Sub New(ByVal SetSpeedRateOver As SetSpeedRateOver)
        MyBase.New
        Me.SetSpeedRateOver = SetSpeedRateOver
    End Sub
End Class

''' <summary>
''' Reply message for SetSpeedRateOver, holding the decoded SetSpeedRateOver-R element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetSpeedRateOverResponse
    
    ''' <summary>
    ''' Name maps the hyphenated reply element to this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SetSpeedRateOver-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("SetSpeedRateOver-R", [Namespace]:="urn:OPENcontrol")>  _
    Public SetSpeedRateOverR As SetSpeedRateOverR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SetSpeedRateOverR As SetSpeedRateOverR)
        MyBase.New
        Me.SetSpeedRateOverR = SetSpeedRateOverR
    End Sub
End Class

''' <summary>
''' Outgoing message of SetManMovDirection: one body object under an element of the same name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetManMovDirectionRequest
    
    ''' <summary>
    ''' Order 0: first and only body part; no Name, so the field name is used.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public SetManMovDirection As SetManMovDirection
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal SetManMovDirection As SetManMovDirection)
        MyBase.New
        Me.SetManMovDirection = SetManMovDirection
    End Sub
End Class

''' <summary>
''' Reply message for SetManMovDirection; element SetManMovDirection-R fills SetManMovDirectionR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetManMovDirectionResponse
    
    ''' <summary>
    ''' Both attributes name SetManMovDirection-R explicitly.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SetManMovDirection-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("SetManMovDirection-R", [Namespace]:="urn:OPENcontrol")>  _
    Public SetManMovDirectionR As SetManMovDirectionR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SetManMovDirectionR As SetManMovDirectionR)
        MyBase.New
        Me.SetManMovDirectionR = SetManMovDirectionR
    End Sub
End Class

''' <summary>
''' Request message for GetVarJOG, wrapping one GetVarJOG body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetVarJOGRequest
    
    ''' <summary>
    ''' The element is GetVarJOG, after the field; both attributes share the namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetVarJOG As GetVarJOG
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that sets the body in one step.
    ''' </summary>
    Public Sub New(ByVal GetVarJOG As GetVarJOG)
        MyBase.New
        Me.GetVarJOG = GetVarJOG
    End Sub
End Class

''' <summary>
''' Reply message for GetVarJOG, read from element GetVarJOG-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetVarJOGResponse
    
    ''' <summary>
    ''' Name carries the hyphenated element name on both attributes.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVarJOG-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetVarJOG-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetVarJOGR As GetVarJOGR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetVarJOGR As GetVarJOGR)
        MyBase.New
        Me.GetVarJOGR = GetVarJOGR
    End Sub
End Class

''' <summary>
''' Request message for SetVarJOG, with one body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetVarJOGRequest
    
    ''' <summary>
    ''' No Name: field name and element name are both SetVarJOG.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public SetVarJOG As SetVarJOG
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument as the body; Nothing leaves it unset.
    ''' </summary>
    Public Sub New(ByVal SetVarJOG As SetVarJOG)
        MyBase.New
        Me.SetVarJOG = SetVarJOG
    End Sub
End Class

''' <summary>
''' Reply message for SetVarJOG; element SetVarJOG-R lands in SetVarJOGR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetVarJOGResponse
    
    ''' <summary>
    ''' Explicit Name, because the field cannot hold the hyphen.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SetVarJOG-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("SetVarJOG-R", [Namespace]:="urn:OPENcontrol")>  _
    Public SetVarJOGR As SetVarJOGR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SetVarJOGR As SetVarJOGR)
        MyBase.New
        Me.SetVarJOGR = SetVarJOGR
    End Sub
End Class

''' <summary>
''' Outgoing message of SetVarUAS: one SetVarUAS object under element SetVarUAS.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetVarUASRequest
    
    ''' <summary>
    ''' Order 0, the only body member, named after the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public SetVarUAS As SetVarUAS
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body field from the argument.
    ''' </summary>
    Public Sub New(ByVal SetVarUAS As SetVarUAS)
        MyBase.New
        Me.SetVarUAS = SetVarUAS
    End Sub
End Class

''' <summary>
''' Reply message for SetVarUAS, holding the decoded SetVarUAS-R element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetVarUASResponse
    
    ''' <summary>
    ''' Both attributes map SetVarUAS-R to this field and must agree.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SetVarUAS-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("SetVarUAS-R", [Namespace]:="urn:OPENcontrol")>  _
    Public SetVarUASR As SetVarUASR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SetVarUASR As SetVarUASR)
        MyBase.New
        Me.SetVarUASR = SetVarUASR
    End Sub
End Class

''' <summary>
''' Request message for GetVarRCM, carrying one body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetVarRCMRequest
    
    ''' <summary>
    ''' Renaming this field would rename element GetVarRCM on the wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetVarRCM As GetVarRCM
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal GetVarRCM As GetVarRCM)
        MyBase.New
        Me.GetVarRCM = GetVarRCM
    End Sub
End Class

''' <summary>
''' Reply message for GetVarRCM; element GetVarRCM-R fills GetVarRCMR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetVarRCMResponse
    
    ''' <summary>
    ''' Name bridges the hyphenated element and the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetVarRCM-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetVarRCM-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetVarRCMR As GetVarRCMR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetVarRCMR As GetVarRCMR)
        MyBase.New
        Me.GetVarRCMR = GetVarRCMR
    End Sub
End Class

''' <summary>
''' Request message for SetVarRCM, with a single body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetVarRCMRequest
    
    ''' <summary>
    ''' Element SetVarRCM in urn:OPENcontrol, after the field name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public SetVarRCM As SetVarRCM
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that fills the body field.
    ''' </summary>
    Public Sub New(ByVal SetVarRCM As SetVarRCM)
        MyBase.New
        Me.SetVarRCM = SetVarRCM
    End Sub
End Class

''' <summary>
''' Reply message for SetVarRCM, read from element SetVarRCM-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetVarRCMResponse
    
    ''' <summary>
    ''' Both attributes give SetVarRCM-R explicitly.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SetVarRCM-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("SetVarRCM-R", [Namespace]:="urn:OPENcontrol")>  _
    Public SetVarRCMR As SetVarRCMR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SetVarRCMR As SetVarRCMR)
        MyBase.New
        Me.SetVarRCMR = SetVarRCMR
    End Sub
End Class

''' <summary>
''' Outgoing message of GetProcVarWord: one body object under element GetProcVarWord.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetProcVarWordRequest
    
    ''' <summary>
    ''' Order 0: the first and only body part; no Name given.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetProcVarWord As GetProcVarWord
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument as the body; Nothing leaves no body object.
    ''' </summary>
    Public Sub New(ByVal GetProcVarWord As GetProcVarWord)
        MyBase.New
        Me.GetProcVarWord = GetProcVarWord
    End Sub
End Class

''' <summary>
''' Reply message for GetProcVarWord; element GetProcVarWord-R lands in GetProcVarWordR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetProcVarWordResponse
    
    ''' <summary>
    ''' Name maps the hyphenated element to this field on both attributes.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetProcVarWord-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetProcVarWord-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetProcVarWordR As GetProcVarWordR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetProcVarWordR As GetProcVarWordR)
        MyBase.New
        Me.GetProcVarWordR = GetProcVarWordR
    End Sub
End Class

''' <summary>
''' Request message for SetProcVarWord, wrapping one body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetProcVarWordRequest
    
    ''' <summary>
    ''' The element is named after the field; both attributes must keep the same namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public SetProcVarWord As SetProcVarWord
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body field from the argument.
    ''' </summary>
    Public Sub New(ByVal SetProcVarWord As SetProcVarWord)
        MyBase.New
        Me.SetProcVarWord = SetProcVarWord
    End Sub
End Class

''' <summary>
''' Reply message for SetProcVarWord, holding the decoded SetProcVarWord-R element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetProcVarWordResponse
    
    ''' <summary>
    ''' Explicit Name, since the element name carries a hyphen.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SetProcVarWord-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("SetProcVarWord-R", [Namespace]:="urn:OPENcontrol")>  _
    Public SetProcVarWordR As SetProcVarWordR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SetProcVarWordR As SetProcVarWordR)
        MyBase.New
        Me.SetProcVarWordR = SetProcVarWordR
    End Sub
End Class

''' <summary>
''' Request message for GetProcVarDouble, with one body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetProcVarDoubleRequest
    
    ''' <summary>
    ''' No Name: the field name GetProcVarDouble is the element name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetProcVarDouble As GetProcVarDouble
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal GetProcVarDouble As GetProcVarDouble)
        MyBase.New
        Me.GetProcVarDouble = GetProcVarDouble
    End Sub
End Class

''' <summary>
''' Reply message for GetProcVarDouble; element GetProcVarDouble-R fills GetProcVarDoubleR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetProcVarDoubleResponse
    
    ''' <summary>
    ''' Both attributes name GetProcVarDouble-R and must stay in step.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetProcVarDouble-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetProcVarDouble-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetProcVarDoubleR As GetProcVarDoubleR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetProcVarDoubleR As GetProcVarDoubleR)
        MyBase.New
        Me.GetProcVarDoubleR = GetProcVarDoubleR
    End Sub
End Class

''' <summary>
''' Outgoing message of SetProcVarDouble: one body object under an element of the same name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetProcVarDoubleRequest
    
    ''' <summary>
    ''' Order 0, the only body member; element name from the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public SetProcVarDouble As SetProcVarDouble
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that sets the body in one step.
    ''' </summary>
    Public Sub New(ByVal SetProcVarDouble As SetProcVarDouble)
        MyBase.New
        Me.SetProcVarDouble = SetProcVarDouble
    End Sub
End Class

''' <summary>
''' Reply message for SetProcVarDouble, read from element SetProcVarDouble-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetProcVarDoubleResponse
    
    ''' <summary>
    ''' Name maps SetProcVarDouble-R onto this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SetProcVarDouble-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("SetProcVarDouble-R", [Namespace]:="urn:OPENcontrol")>  _
    Public SetProcVarDoubleR As SetProcVarDoubleR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SetProcVarDoubleR As SetProcVarDoubleR)
        MyBase.New
        Me.SetProcVarDoubleR = SetProcVarDoubleR
    End Sub
End Class

''' <summary>
''' Request message for SetMdiString, carrying one SetMdiString body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetMdiStringRequest
    
    ''' <summary>
    ''' Renaming this field renames the element, since neither attribute names it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public SetMdiString As SetMdiString
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument as the body; Nothing leaves it unset.
    ''' </summary>
    Public Sub New(ByVal SetMdiString As SetMdiString)
        MyBase.New
        Me.SetMdiString = SetMdiString
    End Sub
End Class

''' <summary>
''' Reply message for SetMdiString; element SetMdiString-R lands in SetMdiStringR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetMdiStringResponse
    
    ''' <summary>
    ''' Both attributes give the hyphenated name explicitly.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SetMdiString-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("SetMdiString-R", [Namespace]:="urn:OPENcontrol")>  _
    Public SetMdiStringR As SetMdiStringR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SetMdiStringR As SetMdiStringR)
        MyBase.New
        Me.SetMdiStringR = SetMdiStringR
    End Sub
End Class

''' <summary>
''' Request message for SetProcessMode, with a single body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetProcessModeRequest
    
    ''' <summary>
    ''' Element SetProcessMode in urn:OPENcontrol, named after the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public SetProcessMode As SetProcessMode
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body field from the argument.
    ''' </summary>
    Public Sub New(ByVal SetProcessMode As SetProcessMode)
        MyBase.New
        Me.SetProcessMode = SetProcessMode
    End Sub
End Class

''' <summary>
''' Reply message for SetProcessMode, holding the decoded SetProcessMode-R element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetProcessModeResponse
    
    ''' <summary>
    ''' Name bridges the hyphenated element and the field on both attributes.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SetProcessMode-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("SetProcessMode-R", [Namespace]:="urn:OPENcontrol")>  _
    Public SetProcessModeR As SetProcessModeR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SetProcessModeR As SetProcessModeR)
        MyBase.New
        Me.SetProcessModeR = SetProcessModeR
    End Sub
End Class

''' <summary>
''' Outgoing message of SelectProcess: one body object under element SelectProcess.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SelectProcessRequest
    
    ''' <summary>
    ''' Order 0: the first and only body part; no Name, so the field name is used.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public SelectProcess As SelectProcess
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal SelectProcess As SelectProcess)
        MyBase.New
        Me.SelectProcess = SelectProcess
    End Sub
End Class

''' <summary>
''' Reply message for SelectProcess; element SelectProcess-R fills SelectProcessR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SelectProcessResponse
    
    ''' <summary>
    ''' Explicit Name on both attributes because of the hyphen.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SelectProcess-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("SelectProcess-R", [Namespace]:="urn:OPENcontrol")>  _
    Public SelectProcessR As SelectProcessR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SelectProcessR As SelectProcessR)
        MyBase.New
        Me.SelectProcessR = SelectProcessR
    End Sub
End Class

''' <summary>
''' Request message for GetSelectedProcess, wrapping one body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetSelectedProcessRequest
    
    ''' <summary>
    ''' The element is GetSelectedProcess, after the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetSelectedProcess As GetSelectedProcess
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that fills the body field.
    ''' </summary>
    Public Sub New(ByVal GetSelectedProcess As GetSelectedProcess)
        MyBase.New
        Me.GetSelectedProcess = GetSelectedProcess
    End Sub
End Class

''' <summary>
''' Reply message for GetSelectedProcess, read from element GetSelectedProcess-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetSelectedProcessResponse
    
    ''' <summary>
    ''' Both attributes map GetSelectedProcess-R onto this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetSelectedProcess-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetSelectedProcess-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetSelectedProcessR As GetSelectedProcessR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetSelectedProcessR As GetSelectedProcessR)
        MyBase.New
        Me.GetSelectedProcessR = GetSelectedProcessR
    End Sub
End Class

''' <summary>
''' Request message for SelectProcAxis, with one body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SelectProcAxisRequest
    
    ''' <summary>
    ''' No Name given, so a rename of this field changes element SelectProcAxis.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public SelectProcAxis As SelectProcAxis
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument as the body; Nothing leaves no body object.
    ''' </summary>
    Public Sub New(ByVal SelectProcAxis As SelectProcAxis)
        MyBase.New
        Me.SelectProcAxis = SelectProcAxis
    End Sub
End Class

''' <summary>
''' Reply message for SelectProcAxis; element SelectProcAxis-R lands in SelectProcAxisR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SelectProcAxisResponse
    
    ''' <summary>
    ''' Name carries the hyphenated element name the field cannot.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SelectProcAxis-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("SelectProcAxis-R", [Namespace]:="urn:OPENcontrol")>  _
    Public SelectProcAxisR As SelectProcAxisR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SelectProcAxisR As SelectProcAxisR)
        MyBase.New
        Me.SelectProcAxisR = SelectProcAxisR
    End Sub
End Class

''' <summary>
''' Outgoing message of SelectPartProgram: one body object under an element of the same name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SelectPartProgramRequest
    
    ''' <summary>
    ''' Order 0, the only body member, named after the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public SelectPartProgram As SelectPartProgram
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body field from the argument.
    ''' </summary>
    Public Sub New(ByVal SelectPartProgram As SelectPartProgram)
        MyBase.New
        Me.SelectPartProgram = SelectPartProgram
    End Sub
End Class

''' <summary>
''' Reply message for SelectPartProgram, holding the decoded SelectPartProgram-R element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SelectPartProgramResponse
    
    ''' <summary>
    ''' Both attributes give SelectPartProgram-R and must agree.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SelectPartProgram-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("SelectPartProgram-R", [Namespace]:="urn:OPENcontrol")>  _
    Public SelectPartProgramR As SelectPartProgramR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SelectPartProgramR As SelectPartProgramR)
        MyBase.New
        Me.SelectPartProgramR = SelectPartProgramR
    End Sub
End Class

''' <summary>
''' Request message for SelectPartProgramFromDrive, carrying one body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SelectPartProgramFromDriveRequest
    
    ''' <summary>
    ''' Element SelectPartProgramFromDrive takes the field's name in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public SelectPartProgramFromDrive As SelectPartProgramFromDrive
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal SelectPartProgramFromDrive As SelectPartProgramFromDrive)
        MyBase.New
        Me.SelectPartProgramFromDrive = SelectPartProgramFromDrive
    End Sub
End Class

''' <summary>
''' Reply message for SelectPartProgramFromDrive; element SelectPartProgramFromDrive-R fills
''' SelectPartProgramFromDriveR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SelectPartProgramFromDriveResponse
    
    ''' <summary>
    ''' Name maps the hyphenated element to this field on both attributes.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SelectPartProgramFromDrive-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("SelectPartProgramFromDrive-R", [Namespace]:="urn:OPENcontrol")>  _
    Public SelectPartProgramFromDriveR As SelectPartProgramFromDriveR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SelectPartProgramFromDriveR As SelectPartProgramFromDriveR)
        MyBase.New
        Me.SelectPartProgramFromDriveR = SelectPartProgramFromDriveR
    End Sub
End Class

''' <summary>
''' Request message for GetActivePartProgram, with a single body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetActivePartProgramRequest
    
    ''' <summary>
    ''' No Name: the element is GetActivePartProgram.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetActivePartProgram As GetActivePartProgram
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that sets the body in one step.
    ''' </summary>
    Public Sub New(ByVal GetActivePartProgram As GetActivePartProgram)
        MyBase.New
        Me.GetActivePartProgram = GetActivePartProgram
    End Sub
End Class

''' <summary>
''' Reply message for GetActivePartProgram, read from element GetActivePartProgram-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetActivePartProgramResponse
    
    ''' <summary>
    ''' Explicit Name, because the field name cannot carry the hyphen.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetActivePartProgram-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetActivePartProgram-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetActivePartProgramR As GetActivePartProgramR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetActivePartProgramR As GetActivePartProgramR)
        MyBase.New
        Me.GetActivePartProgramR = GetActivePartProgramR
    End Sub
End Class

''' <summary>
''' Outgoing message of GetPartProgramLines: one body object under element GetPartProgramLines.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetPartProgramLinesRequest
    
    ''' <summary>
    ''' Order 0: first and only body part; element named after the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetPartProgramLines As GetPartProgramLines
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument as the body; Nothing leaves it unset.
    ''' </summary>
    Public Sub New(ByVal GetPartProgramLines As GetPartProgramLines)
        MyBase.New
        Me.GetPartProgramLines = GetPartProgramLines
    End Sub
End Class

''' <summary>
''' Reply message for GetPartProgramLines; element GetPartProgramLines-R lands in
''' GetPartProgramLinesR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetPartProgramLinesResponse
    
    ''' <summary>
    ''' Both attributes name GetPartProgramLines-R explicitly.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetPartProgramLines-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetPartProgramLines-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetPartProgramLinesR As GetPartProgramLinesR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetPartProgramLinesR As GetPartProgramLinesR)
        MyBase.New
        Me.GetPartProgramLinesR = GetPartProgramLinesR
    End Sub
End Class

''' <summary>
''' Request message for GetAxOriginNum, wrapping one body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetAxOriginNumRequest
    
    ''' <summary>
    ''' Renaming this field would rename element GetAxOriginNum.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetAxOriginNum As GetAxOriginNum
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body field from the argument.
    ''' </summary>
    Public Sub New(ByVal GetAxOriginNum As GetAxOriginNum)
        MyBase.New
        Me.GetAxOriginNum = GetAxOriginNum
    End Sub
End Class

''' <summary>
''' Reply message for GetAxOriginNum, holding the decoded GetAxOriginNum-R element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetAxOriginNumResponse
    
    ''' <summary>
    ''' Name bridges the hyphenated element and the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAxOriginNum-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetAxOriginNum-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetAxOriginNumR As GetAxOriginNumR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetAxOriginNumR As GetAxOriginNumR)
        MyBase.New
        Me.GetAxOriginNumR = GetAxOriginNumR
    End Sub
End Class

''' <summary>
''' Request message for GetAxesPosition, with one body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetAxesPositionRequest
    
    ''' <summary>
    ''' Element GetAxesPosition in urn:OPENcontrol, after the field name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetAxesPosition As GetAxesPosition
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal GetAxesPosition As GetAxesPosition)
        MyBase.New
        Me.GetAxesPosition = GetAxesPosition
    End Sub
End Class

''' <summary>
''' Reply message for GetAxesPosition; element GetAxesPosition-R fills GetAxesPositionR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetAxesPositionResponse
    
    ''' <summary>
    ''' Both attributes give the hyphenated name and must stay identical.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAxesPosition-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetAxesPosition-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetAxesPositionR As GetAxesPositionR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetAxesPositionR As GetAxesPositionR)
        MyBase.New
        Me.GetAxesPositionR = GetAxesPositionR
    End Sub
End Class

''' <summary>
''' Outgoing message of GetNcInfo1: one body object under element GetNcInfo1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetNcInfo1Request
    
    ''' <summary>
    ''' Order 0, the only body member; no Name, so the field name is used.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetNcInfo1 As GetNcInfo1
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that fills the body field.
    ''' </summary>
    Public Sub New(ByVal GetNcInfo1 As GetNcInfo1)
        MyBase.New
        Me.GetNcInfo1 = GetNcInfo1
    End Sub
End Class

''' <summary>
''' Reply message for GetNcInfo1, read from element GetNcInfo1-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetNcInfo1Response
    
    ''' <summary>
    ''' Name maps GetNcInfo1-R onto this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetNcInfo1-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetNcInfo1-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetNcInfo1R As GetNcInfo1R
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetNcInfo1R As GetNcInfo1R)
        MyBase.New
        Me.GetNcInfo1R = GetNcInfo1R
    End Sub
End Class

''' <summary>
''' Request message for GetNcInfo2, carrying one body object of its own type, separate from
''' GetNcInfo1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetNcInfo2Request
    
    ''' <summary>
    ''' The element is GetNcInfo2, named after the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetNcInfo2 As GetNcInfo2
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument as the body; Nothing leaves no body object.
    ''' </summary>
    Public Sub New(ByVal GetNcInfo2 As GetNcInfo2)
        MyBase.New
        Me.GetNcInfo2 = GetNcInfo2
    End Sub
End Class

''' <summary>
''' Reply message for GetNcInfo2; element GetNcInfo2-R lands in GetNcInfo2R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetNcInfo2Response
    
    ''' <summary>
    ''' Explicit Name on both attributes because of the hyphen.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetNcInfo2-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetNcInfo2-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetNcInfo2R As GetNcInfo2R
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetNcInfo2R As GetNcInfo2R)
        MyBase.New
        Me.GetNcInfo2R = GetNcInfo2R
    End Sub
End Class

''' <summary>
''' Request message for GetToolNames, with a single body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetToolNamesRequest
    
    ''' <summary>
    ''' No Name given; element GetToolNames follows the field name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetToolNames As GetToolNames
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body field from the argument.
    ''' </summary>
    Public Sub New(ByVal GetToolNames As GetToolNames)
        MyBase.New
        Me.GetToolNames = GetToolNames
    End Sub
End Class

''' <summary>
''' Reply message for GetToolNames, holding the decoded GetToolNames-R element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetToolNamesResponse
    
    ''' <summary>
    ''' Both attributes map GetToolNames-R to this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetToolNames-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetToolNames-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetToolNamesR As GetToolNamesR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetToolNamesR As GetToolNamesR)
        MyBase.New
        Me.GetToolNamesR = GetToolNamesR
    End Sub
End Class

''' <summary>
''' Outgoing message of GetProcessStatus: one body object under an element of the same name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetProcessStatusRequest
    
    ''' <summary>
    ''' Order 0: the first and only body part; element named after the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetProcessStatus As GetProcessStatus
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal GetProcessStatus As GetProcessStatus)
        MyBase.New
        Me.GetProcessStatus = GetProcessStatus
    End Sub
End Class

''' <summary>
''' Reply message for GetProcessStatus; element GetProcessStatus-R fills GetProcessStatusR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetProcessStatusResponse
    
    ''' <summary>
    ''' Name carries the hyphenated element name on both attributes.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetProcessStatus-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetProcessStatus-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetProcessStatusR As GetProcessStatusR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetProcessStatusR As GetProcessStatusR)
        MyBase.New
        Me.GetProcessStatusR = GetProcessStatusR
    End Sub
End Class

''' <summary>
''' Request message for GetBlkNum, wrapping one GetBlkNum body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetBlkNumRequest
    
    ''' <summary>
    ''' Renaming this field renames the element, since no Name is given.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetBlkNum As GetBlkNum
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that sets the body in one step.
    ''' </summary>
    Public Sub New(ByVal GetBlkNum As GetBlkNum)
        MyBase.New
        Me.GetBlkNum = GetBlkNum
    End Sub
End Class

''' <summary>
''' Reply message for GetBlkNum, read from element GetBlkNum-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetBlkNumResponse
    
    ''' <summary>
    ''' Both attributes give GetBlkNum-R explicitly.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetBlkNum-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetBlkNum-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetBlkNumR As GetBlkNumR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetBlkNumR As GetBlkNumR)
        MyBase.New
        Me.GetBlkNumR = GetBlkNumR
    End Sub
End Class

''' <summary>
''' Request message for ReadErrMsg, with one body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ReadErrMsgRequest
    
    ''' <summary>
    ''' Element ReadErrMsg in urn:OPENcontrol, after the field name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public ReadErrMsg As ReadErrMsg
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument as the body; Nothing leaves it unset.
    ''' </summary>
    Public Sub New(ByVal ReadErrMsg As ReadErrMsg)
        MyBase.New
        Me.ReadErrMsg = ReadErrMsg
    End Sub
End Class

''' <summary>
''' Reply message for ReadErrMsg; element ReadErrMsg-R lands in ReadErrMsgR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ReadErrMsgResponse
    
    ''' <summary>
    ''' Name bridges the hyphenated element and the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="ReadErrMsg-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("ReadErrMsg-R", [Namespace]:="urn:OPENcontrol")>  _
    Public ReadErrMsgR As ReadErrMsgR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ReadErrMsgR As ReadErrMsgR)
        MyBase.New
        Me.ReadErrMsgR = ReadErrMsgR
    End Sub
End Class

''' <summary>
''' Request message whose ReadPartProgramMsg body carries only ProcNum, which is always written and
''' is 0 if never set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ReadPartProgramMsgRequest
    
    ''' <summary>
    ''' Order 0 body part named after the field; the ProcNum element sits inside it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public ReadPartProgramMsg As ReadPartProgramMsg
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given body; its later ProcNum changes still raise PropertyChanged on that body
    ''' object, not on this message.
    ''' </summary>
    Public Sub New(ByVal ReadPartProgramMsg As ReadPartProgramMsg)
        MyBase.New
        Me.ReadPartProgramMsg = ReadPartProgramMsg
    End Sub
End Class

''' <summary>
''' Reply message for ReadPartProgramMsg; the ReadPartProgramMsg-R element holds retval, the message
''' text, ErrClass and ErrNum in that order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ReadPartProgramMsgResponse
    
    ''' <summary>
    ''' Name maps the hyphenated element to this field; inside it, PartProgramMsg may arrive as nil
    ''' and reads back as Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="ReadPartProgramMsg-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("ReadPartProgramMsg-R", [Namespace]:="urn:OPENcontrol")>  _
    Public ReadPartProgramMsgR As ReadPartProgramMsgR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ReadPartProgramMsgR As ReadPartProgramMsgR)
        MyBase.New
        Me.ReadPartProgramMsgR = ReadPartProgramMsgR
    End Sub
End Class

''' <summary>
''' Request message for GetGCode, whose body again carries only ProcNum.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetGCodeRequest
    
    ''' <summary>
    ''' No Name, so the element is GetGCode; its one child is ProcNum.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetGCode As GetGCode
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal GetGCode As GetGCode)
        MyBase.New
        Me.GetGCode = GetGCode
    End Sub
End Class

''' <summary>
''' Reply message for GetGCode; element GetGCode-R fills GetGCodeR with retval, the GCode list and
''' the error numbers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetGCodeResponse
    
    ''' <summary>
    ''' Explicit Name because of the hyphen; the list inside arrives as a GCode wrapper of "item"
    ''' elements, or nil.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetGCode-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetGCode-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetGCodeR As GetGCodeR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetGCodeR As GetGCodeR)
        MyBase.New
        Me.GetGCodeR = GetGCodeR
    End Sub
End Class

''' <summary>
''' Request message for GetMCode, whose body carries only ProcNum.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetMCodeRequest
    
    ''' <summary>
    ''' Order 0, the only body part; the element is GetMCode, after the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetMCode As GetMCode
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that fills the body field.
    ''' </summary>
    Public Sub New(ByVal GetMCode As GetMCode)
        MyBase.New
        Me.GetMCode = GetMCode
    End Sub
End Class

''' <summary>
''' Reply message for GetMCode, read from element GetMCode-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetMCodeResponse
    
    ''' <summary>
    ''' Name maps GetMCode-R to this field; the MCode list inside may be nil, empty or hold "item"
    ''' values.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetMCode-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetMCode-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetMCodeR As GetMCodeR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetMCodeR As GetMCodeR)
        MyBase.New
        Me.GetMCodeR = GetMCodeR
    End Sub
End Class

''' <summary>
''' Request message for SkipPProgBlock; its body sends ProcNum, NumOfBlocks and Direction, each
''' always written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SkipPProgBlockRequest
    
    ''' <summary>
    ''' Element SkipPProgBlock, named after the field, with its three children in Order 0 to 2.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public SkipPProgBlock As SkipPProgBlock
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given body; the three values are read from it when the message is written, not
    ''' when this constructor runs.
    ''' </summary>
    Public Sub New(ByVal SkipPProgBlock As SkipPProgBlock)
        MyBase.New
        Me.SkipPProgBlock = SkipPProgBlock
    End Sub
End Class

''' <summary>
''' Reply message for SkipPProgBlock; the SkipPProgBlock-R element holds only retval, ErrClass and
''' ErrNum.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SkipPProgBlockResponse
    
    ''' <summary>
    ''' Both attributes give the hyphenated name; the body inside has no payload beyond the three
    ''' status numbers.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SkipPProgBlock-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("SkipPProgBlock-R", [Namespace]:="urn:OPENcontrol")>  _
    Public SkipPProgBlockR As SkipPProgBlockR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SkipPProgBlockR As SkipPProgBlockR)
        MyBase.New
        Me.SkipPProgBlockR = SkipPProgBlockR
    End Sub
End Class

''' <summary>
''' Request message for Ese, carrying one Ese body object and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class EseRequest
    
    ''' <summary>
    ''' No Name: field name and element name are both Ese.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public Ese As Ese
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body field from the argument.
    ''' </summary>
    Public Sub New(ByVal Ese As Ese)
        MyBase.New
        Me.Ese = Ese
    End Sub
End Class

''' <summary>
''' Reply message for Ese; element Ese-R lands in field EseR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class EseResponse
    
    ''' <summary>
    ''' Name maps Ese-R onto this field on both attributes.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="Ese-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("Ese-R", [Namespace]:="urn:OPENcontrol")>  _
    Public EseR As EseR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal EseR As EseR)
        MyBase.New
        Me.EseR = EseR
    End Sub
End Class

''' <summary>
''' Outgoing message of EseEx: one EseEx body object, a type separate from the one Ese sends.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class EseExRequest
    
    ''' <summary>
    ''' Order 0, the only body member; element EseEx after the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public EseEx As EseEx
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal EseEx As EseEx)
        MyBase.New
        Me.EseEx = EseEx
    End Sub
End Class

''' <summary>
''' Reply message for EseEx, holding the decoded EseEx-R element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class EseExResponse
    
    ''' <summary>
    ''' Explicit Name, because the hyphen cannot be part of the field name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="EseEx-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("EseEx-R", [Namespace]:="urn:OPENcontrol")>  _
    Public EseExR As EseExR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal EseExR As EseExR)
        MyBase.New
        Me.EseExR = EseExR
    End Sub
End Class

''' <summary>
''' Request message for Exe, wrapping one Exe body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ExeRequest
    
    ''' <summary>
    ''' Renaming this field would rename element Exe on the wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public Exe As Exe
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that sets the body in one step.
    ''' </summary>
    Public Sub New(ByVal Exe As Exe)
        MyBase.New
        Me.Exe = Exe
    End Sub
End Class

''' <summary>
''' Reply message for Exe; element Exe-R fills field ExeR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ExeResponse
    
    ''' <summary>
    ''' Both attributes name Exe-R and urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="Exe-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("Exe-R", [Namespace]:="urn:OPENcontrol")>  _
    Public ExeR As ExeR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ExeR As ExeR)
        MyBase.New
        Me.ExeR = ExeR
    End Sub
End Class

''' <summary>
''' Request message for AxesRef, with a single body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class AxesRefRequest
    
    ''' <summary>
    ''' Element AxesRef takes the field's name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public AxesRef As AxesRef
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument as the body; Nothing leaves no body object.
    ''' </summary>
    Public Sub New(ByVal AxesRef As AxesRef)
        MyBase.New
        Me.AxesRef = AxesRef
    End Sub
End Class

''' <summary>
''' Reply message for AxesRef, read from element AxesRef-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class AxesRefResponse
    
    ''' <summary>
    ''' Name bridges the hyphenated element and the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="AxesRef-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("AxesRef-R", [Namespace]:="urn:OPENcontrol")>  _
    Public AxesRefR As AxesRefR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal AxesRefR As AxesRefR)
        MyBase.New
        Me.AxesRefR = AxesRefR
    End Sub
End Class

''' <summary>
''' Outgoing message of DncInit: one DncInit body object under element DncInit.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DncInitRequest
    
    ''' <summary>
    ''' Order 0: first and only body part; no Name, so the field name is used.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public DncInit As DncInit
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body field from the argument.
    ''' </summary>
    Public Sub New(ByVal DncInit As DncInit)
        MyBase.New
        Me.DncInit = DncInit
    End Sub
End Class

''' <summary>
''' Reply message for DncInit; element DncInit-R lands in DncInitR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DncInitResponse
    
    ''' <summary>
    ''' Both attributes give DncInit-R explicitly and must agree.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DncInit-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("DncInit-R", [Namespace]:="urn:OPENcontrol")>  _
    Public DncInitR As DncInitR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DncInitR As DncInitR)
        MyBase.New
        Me.DncInitR = DncInitR
    End Sub
End Class

''' <summary>
''' Request message for DncData, carrying one DncData body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DncDataRequest
    
    ''' <summary>
    ''' The element is DncData, after the field; both attributes share the namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public DncData As DncData
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal DncData As DncData)
        MyBase.New
        Me.DncData = DncData
    End Sub
End Class

''' <summary>
''' Reply message for DncData, holding the decoded DncData-R element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DncDataResponse
    
    ''' <summary>
    ''' Name maps the hyphenated element to this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DncData-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("DncData-R", [Namespace]:="urn:OPENcontrol")>  _
    Public DncDataR As DncDataR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DncDataR As DncDataR)
        MyBase.New
        Me.DncDataR = DncDataR
    End Sub
End Class

''' <summary>
''' Request message for DncEof, with one body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DncEofRequest
    
    ''' <summary>
    ''' No Name: the element is DncEof.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public DncEof As DncEof
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that fills the body field.
    ''' </summary>
    Public Sub New(ByVal DncEof As DncEof)
        MyBase.New
        Me.DncEof = DncEof
    End Sub
End Class

''' <summary>
''' Reply message for DncEof; element DncEof-R fills DncEofR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DncEofResponse
    
    ''' <summary>
    ''' Explicit Name on both attributes because of the hyphen.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DncEof-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("DncEof-R", [Namespace]:="urn:OPENcontrol")>  _
    Public DncEofR As DncEofR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DncEofR As DncEofR)
        MyBase.New
        Me.DncEofR = DncEofR
    End Sub
End Class

''' <summary>
''' Outgoing message of DncStop: one body object under element DncStop.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DncStopRequest
    
    ''' <summary>
    ''' Order 0, the only body member, named after the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public DncStop As DncStop
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument as the body; Nothing leaves it unset.
    ''' </summary>
    Public Sub New(ByVal DncStop As DncStop)
        MyBase.New
        Me.DncStop = DncStop
    End Sub
End Class

''' <summary>
''' Reply message for DncStop, read from element DncStop-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class DncStopResponse
    
    ''' <summary>
    ''' Both attributes map DncStop-R to this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="DncStop-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("DncStop-R", [Namespace]:="urn:OPENcontrol")>  _
    Public DncStopR As DncStopR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal DncStopR As DncStopR)
        MyBase.New
        Me.DncStopR = DncStopR
    End Sub
End Class

''' <summary>
''' Request message for GetAxesInfo3, wrapping one GetAxesInfo3 body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetAxesInfo3Request
    
    ''' <summary>
    ''' Renaming this field renames the element, since no Name is given.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetAxesInfo3 As GetAxesInfo3
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body field from the argument.
    ''' </summary>
    Public Sub New(ByVal GetAxesInfo3 As GetAxesInfo3)
        MyBase.New
        Me.GetAxesInfo3 = GetAxesInfo3
    End Sub
End Class

''' <summary>
''' Reply message for GetAxesInfo3; element GetAxesInfo3-R lands in GetAxesInfo3R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetAxesInfo3Response
    
    ''' <summary>
    ''' Name carries the hyphenated element name the field cannot.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAxesInfo3-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetAxesInfo3-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetAxesInfo3R As GetAxesInfo3R
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetAxesInfo3R As GetAxesInfo3R)
        MyBase.New
        Me.GetAxesInfo3R = GetAxesInfo3R
    End Sub
End Class

''' <summary>
''' Request message for GetCodeNumber, with a single body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetCodeNumberRequest
    
    ''' <summary>
    ''' Element GetCodeNumber in urn:OPENcontrol, after the field name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetCodeNumber As GetCodeNumber
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal GetCodeNumber As GetCodeNumber)
        MyBase.New
        Me.GetCodeNumber = GetCodeNumber
    End Sub
End Class

''' <summary>
''' Reply message for GetCodeNumber, holding the decoded GetCodeNumber-R element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetCodeNumberResponse
    
    ''' <summary>
    ''' Both attributes give GetCodeNumber-R explicitly.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetCodeNumber-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetCodeNumber-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetCodeNumberR As GetCodeNumberR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetCodeNumberR As GetCodeNumberR)
        MyBase.New
        Me.GetCodeNumberR = GetCodeNumberR
    End Sub
End Class

''' <summary>
''' Outgoing message of GetOptions: one body object under element GetOptions.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetOptionsRequest
    
    ''' <summary>
    ''' Order 0: the first and only body part; no Name given.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetOptions As GetOptions
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that sets the body in one step.
    ''' </summary>
    Public Sub New(ByVal GetOptions As GetOptions)
        MyBase.New
        Me.GetOptions = GetOptions
    End Sub
End Class

''' <summary>
''' Reply message for GetOptions; element GetOptions-R fills GetOptionsR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetOptionsResponse
    
    ''' <summary>
    ''' Name bridges the hyphenated element and the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetOptions-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetOptions-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetOptionsR As GetOptionsR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetOptionsR As GetOptionsR)
        MyBase.New
        Me.GetOptionsR = GetOptionsR
    End Sub
End Class

''' <summary>
''' Request message for GetDateTime, carrying one GetDateTime body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetDateTimeRequest
    
    ''' <summary>
    ''' The element is GetDateTime, named after the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetDateTime As GetDateTime
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument as the body; Nothing leaves no body object.
    ''' </summary>
    Public Sub New(ByVal GetDateTime As GetDateTime)
        MyBase.New
        Me.GetDateTime = GetDateTime
    End Sub
End Class

''' <summary>
''' Reply message for GetDateTime, read from element GetDateTime-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetDateTimeResponse
    
    ''' <summary>
    ''' Explicit Name, since the element name is hyphenated.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetDateTime-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetDateTime-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetDateTimeR As GetDateTimeR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetDateTimeR As GetDateTimeR)
        MyBase.New
        Me.GetDateTimeR = GetDateTimeR
    End Sub
End Class

''' <summary>
''' Request message for SetDateTime, with one body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetDateTimeRequest
    
    ''' <summary>
    ''' No Name: field and element are both SetDateTime.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public SetDateTime As SetDateTime
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body field from the argument.
    ''' </summary>
    Public Sub New(ByVal SetDateTime As SetDateTime)
        MyBase.New
        Me.SetDateTime = SetDateTime
    End Sub
End Class

''' <summary>
''' Reply message for SetDateTime; element SetDateTime-R lands in SetDateTimeR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetDateTimeResponse
    
    ''' <summary>
    ''' Both attributes map SetDateTime-R to this field and must stay in step.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SetDateTime-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("SetDateTime-R", [Namespace]:="urn:OPENcontrol")>  _
    Public SetDateTimeR As SetDateTimeR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SetDateTimeR As SetDateTimeR)
        MyBase.New
        Me.SetDateTimeR = SetDateTimeR
    End Sub
End Class

''' <summary>
''' Outgoing message of GetSerialNumber: one body object under an element of the same name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetSerialNumberRequest
    
    ''' <summary>
    ''' Order 0, the only body member; element name from the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetSerialNumber As GetSerialNumber
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal GetSerialNumber As GetSerialNumber)
        MyBase.New
        Me.GetSerialNumber = GetSerialNumber
    End Sub
End Class

''' <summary>
''' Reply message for GetSerialNumber, holding the decoded GetSerialNumber-R element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetSerialNumberResponse
    
    ''' <summary>
    ''' Name maps the hyphenated reply element onto this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetSerialNumber-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetSerialNumber-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetSerialNumberR As GetSerialNumberR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetSerialNumberR As GetSerialNumberR)
        MyBase.New
        Me.GetSerialNumberR = GetSerialNumberR
    End Sub
End Class

''' <summary>
''' Request message for PutFile, wrapping one PutFile body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class PutFileRequest
    
    ''' <summary>
    ''' Renaming this field would rename element PutFile.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public PutFile As PutFile
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that fills the body field.
    ''' </summary>
    Public Sub New(ByVal PutFile As PutFile)
        MyBase.New
        Me.PutFile = PutFile
    End Sub
End Class

''' <summary>
''' Reply message for PutFile; element PutFile-R fills PutFileR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class PutFileResponse
    
    ''' <summary>
    ''' Both attributes give PutFile-R explicitly.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="PutFile-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("PutFile-R", [Namespace]:="urn:OPENcontrol")>  _
    Public PutFileR As PutFileR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal PutFileR As PutFileR)
        MyBase.New
        Me.PutFileR = PutFileR
    End Sub
End Class

''' <summary>
''' Request message for GetFile, with a single body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetFileRequest
    
    ''' <summary>
    ''' Element GetFile in urn:OPENcontrol, after the field name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetFile As GetFile
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument as the body; Nothing leaves it unset.
    ''' </summary>
    Public Sub New(ByVal GetFile As GetFile)
        MyBase.New
        Me.GetFile = GetFile
    End Sub
End Class

''' <summary>
''' Reply message for GetFile, read from element GetFile-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetFileResponse
    
    ''' <summary>
    ''' Explicit Name because of the hyphen.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFile-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetFile-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetFileR As GetFileR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetFileR As GetFileR)
        MyBase.New
        Me.GetFileR = GetFileR
    End Sub
End Class

''' <summary>
''' Outgoing message of PutBinaryFile: one body object, a separate type from the one PutFile sends.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class PutBinaryFileRequest
    
    ''' <summary>
    ''' Order 0: the first and only body part, named after the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public PutBinaryFile As PutBinaryFile
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body field from the argument.
    ''' </summary>
    Public Sub New(ByVal PutBinaryFile As PutBinaryFile)
        MyBase.New
        Me.PutBinaryFile = PutBinaryFile
    End Sub
End Class

''' <summary>
''' Reply message for PutBinaryFile; element PutBinaryFile-R lands in PutBinaryFileR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class PutBinaryFileResponse
    
    ''' <summary>
    ''' Both attributes name PutBinaryFile-R and must agree.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="PutBinaryFile-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("PutBinaryFile-R", [Namespace]:="urn:OPENcontrol")>  _
    Public PutBinaryFileR As PutBinaryFileR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal PutBinaryFileR As PutBinaryFileR)
        MyBase.New
        Me.PutBinaryFileR = PutBinaryFileR
    End Sub
End Class

''' <summary>
''' Request message for GetBinaryFile, carrying one GetBinaryFile body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetBinaryFileRequest
    
    ''' <summary>
    ''' No Name given, so the element is GetBinaryFile.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetBinaryFile As GetBinaryFile
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal GetBinaryFile As GetBinaryFile)
        MyBase.New
        Me.GetBinaryFile = GetBinaryFile
    End Sub
End Class

''' <summary>
''' Reply message for GetBinaryFile, holding the decoded GetBinaryFile-R element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetBinaryFileResponse
    
    ''' <summary>
    ''' Name bridges the hyphenated element and the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetBinaryFile-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetBinaryFile-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetBinaryFileR As GetBinaryFileR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetBinaryFileR As GetBinaryFileR)
        MyBase.New
        Me.GetBinaryFileR = GetBinaryFileR
    End Sub
End Class

''' <summary>
''' Request message for LogFSSetSecurityLevel, with one body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSSetSecurityLevelRequest
    
    ''' <summary>
    ''' Element LogFSSetSecurityLevel takes the field's name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public LogFSSetSecurityLevel As LogFSSetSecurityLevel
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that sets the body in one step.
    ''' </summary>
    Public Sub New(ByVal LogFSSetSecurityLevel As LogFSSetSecurityLevel)
        MyBase.New
        Me.LogFSSetSecurityLevel = LogFSSetSecurityLevel
    End Sub
End Class

''' <summary>
''' Reply message for LogFSSetSecurityLevel; element LogFSSetSecurityLevel-R fills
''' LogFSSetSecurityLevelR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSSetSecurityLevelResponse
    
    ''' <summary>
    ''' Explicit Name on both attributes, since the field cannot hold the hyphen.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="LogFSSetSecurityLevel-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("LogFSSetSecurityLevel-R", [Namespace]:="urn:OPENcontrol")>  _
    Public LogFSSetSecurityLevelR As LogFSSetSecurityLevelR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LogFSSetSecurityLevelR As LogFSSetSecurityLevelR)
        MyBase.New
        Me.LogFSSetSecurityLevelR = LogFSSetSecurityLevelR
    End Sub
End Class

''' <summary>
''' Outgoing message of LogFSGetSecurityLevel: one body object under an element of the same name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSGetSecurityLevelRequest
    
    ''' <summary>
    ''' Order 0, the only body member; no Name, so the field name is used.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public LogFSGetSecurityLevel As LogFSGetSecurityLevel
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument as the body; Nothing leaves no body object.
    ''' </summary>
    Public Sub New(ByVal LogFSGetSecurityLevel As LogFSGetSecurityLevel)
        MyBase.New
        Me.LogFSGetSecurityLevel = LogFSGetSecurityLevel
    End Sub
End Class

''' <summary>
''' Reply message for LogFSGetSecurityLevel, read from element LogFSGetSecurityLevel-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSGetSecurityLevelResponse
    
    ''' <summary>
    ''' Both attributes map LogFSGetSecurityLevel-R to this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="LogFSGetSecurityLevel-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("LogFSGetSecurityLevel-R", [Namespace]:="urn:OPENcontrol")>  _
    Public LogFSGetSecurityLevelR As LogFSGetSecurityLevelR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LogFSGetSecurityLevelR As LogFSGetSecurityLevelR)
        MyBase.New
        Me.LogFSGetSecurityLevelR = LogFSGetSecurityLevelR
    End Sub
End Class

''' <summary>
''' Request message for LogFSLongFileNames, wrapping one body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSLongFileNamesRequest
    
    ''' <summary>
    ''' Renaming this field renames the element, since neither attribute names it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public LogFSLongFileNames As LogFSLongFileNames
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body field from the argument.
    ''' </summary>
    Public Sub New(ByVal LogFSLongFileNames As LogFSLongFileNames)
        MyBase.New
        Me.LogFSLongFileNames = LogFSLongFileNames
    End Sub
End Class

''' <summary>
''' Reply message for LogFSLongFileNames; element LogFSLongFileNames-R lands in LogFSLongFileNamesR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSLongFileNamesResponse
    
    ''' <summary>
    ''' Name carries the hyphenated element name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="LogFSLongFileNames-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("LogFSLongFileNames-R", [Namespace]:="urn:OPENcontrol")>  _
    Public LogFSLongFileNamesR As LogFSLongFileNamesR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LogFSLongFileNamesR As LogFSLongFileNamesR)
        MyBase.New
        Me.LogFSLongFileNamesR = LogFSLongFileNamesR
    End Sub
End Class

''' <summary>
''' Request message for LogFSGetNumDrive, with a single body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSGetNumDriveRequest
    
    ''' <summary>
    ''' Element LogFSGetNumDrive in urn:OPENcontrol, after the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public LogFSGetNumDrive As LogFSGetNumDrive
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal LogFSGetNumDrive As LogFSGetNumDrive)
        MyBase.New
        Me.LogFSGetNumDrive = LogFSGetNumDrive
    End Sub
End Class

''' <summary>
''' Reply message for LogFSGetNumDrive, holding the decoded LogFSGetNumDrive-R element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSGetNumDriveResponse
    
    ''' <summary>
    ''' Both attributes give the hyphenated name and must stay identical.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="LogFSGetNumDrive-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("LogFSGetNumDrive-R", [Namespace]:="urn:OPENcontrol")>  _
    Public LogFSGetNumDriveR As LogFSGetNumDriveR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LogFSGetNumDriveR As LogFSGetNumDriveR)
        MyBase.New
        Me.LogFSGetNumDriveR = LogFSGetNumDriveR
    End Sub
End Class

''' <summary>
''' Outgoing message of LogFSGetDriveList: one body object under element LogFSGetDriveList.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSGetDriveListRequest
    
    ''' <summary>
    ''' Order 0: the first and only body part; element named after the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public LogFSGetDriveList As LogFSGetDriveList
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that fills the body field.
    ''' </summary>
    Public Sub New(ByVal LogFSGetDriveList As LogFSGetDriveList)
        MyBase.New
        Me.LogFSGetDriveList = LogFSGetDriveList
    End Sub
End Class

''' <summary>
''' Reply message for LogFSGetDriveList; element LogFSGetDriveList-R fills LogFSGetDriveListR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSGetDriveListResponse
    
    ''' <summary>
    ''' Name maps the hyphenated element to this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="LogFSGetDriveList-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("LogFSGetDriveList-R", [Namespace]:="urn:OPENcontrol")>  _
    Public LogFSGetDriveListR As LogFSGetDriveListR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LogFSGetDriveListR As LogFSGetDriveListR)
        MyBase.New
        Me.LogFSGetDriveListR = LogFSGetDriveListR
    End Sub
End Class

''' <summary>
''' Request message for LogFSGetHiddenDriveList, a separate message type from the LogFSGetDriveList
''' request.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSGetHiddenDriveListRequest
    
    ''' <summary>
    ''' No Name: the element is LogFSGetHiddenDriveList.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public LogFSGetHiddenDriveList As LogFSGetHiddenDriveList
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument as the body; Nothing leaves it unset.
    ''' </summary>
    Public Sub New(ByVal LogFSGetHiddenDriveList As LogFSGetHiddenDriveList)
        MyBase.New
        Me.LogFSGetHiddenDriveList = LogFSGetHiddenDriveList
    End Sub
End Class

''' <summary>
''' Reply message for LogFSGetHiddenDriveList, read from element LogFSGetHiddenDriveList-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSGetHiddenDriveListResponse
    
    ''' <summary>
    ''' Explicit Name because of the hyphen.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="LogFSGetHiddenDriveList-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("LogFSGetHiddenDriveList-R", [Namespace]:="urn:OPENcontrol")>  _
    Public LogFSGetHiddenDriveListR As LogFSGetHiddenDriveListR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LogFSGetHiddenDriveListR As LogFSGetHiddenDriveListR)
        MyBase.New
        Me.LogFSGetHiddenDriveListR = LogFSGetHiddenDriveListR
    End Sub
End Class

''' <summary>
''' Request message for LogFSGetDrivePath, with one body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSGetDrivePathRequest
    
    ''' <summary>
    ''' Element named after the field; both attributes share urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public LogFSGetDrivePath As LogFSGetDrivePath
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body field from the argument.
    ''' </summary>
    Public Sub New(ByVal LogFSGetDrivePath As LogFSGetDrivePath)
        MyBase.New
        Me.LogFSGetDrivePath = LogFSGetDrivePath
    End Sub
End Class

''' <summary>
''' Reply message for LogFSGetDrivePath; element LogFSGetDrivePath-R lands in LogFSGetDrivePathR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSGetDrivePathResponse
    
    ''' <summary>
    ''' Both attributes name LogFSGetDrivePath-R explicitly.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="LogFSGetDrivePath-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("LogFSGetDrivePath-R", [Namespace]:="urn:OPENcontrol")>  _
    Public LogFSGetDrivePathR As LogFSGetDrivePathR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LogFSGetDrivePathR As LogFSGetDrivePathR)
        MyBase.New
        Me.LogFSGetDrivePathR = LogFSGetDrivePathR
    End Sub
End Class

''' <summary>
''' Outgoing message of LogFSAddDrive: one body object under element LogFSAddDrive.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSAddDriveRequest
    
    ''' <summary>
    ''' Order 0, the only body member; no Name given.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public LogFSAddDrive As LogFSAddDrive
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal LogFSAddDrive As LogFSAddDrive)
        MyBase.New
        Me.LogFSAddDrive = LogFSAddDrive
    End Sub
End Class

''' <summary>
''' Reply message for LogFSAddDrive, holding the decoded LogFSAddDrive-R element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSAddDriveResponse
    
    ''' <summary>
    ''' Name bridges the hyphenated element and the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="LogFSAddDrive-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("LogFSAddDrive-R", [Namespace]:="urn:OPENcontrol")>  _
    Public LogFSAddDriveR As LogFSAddDriveR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LogFSAddDriveR As LogFSAddDriveR)
        MyBase.New
        Me.LogFSAddDriveR = LogFSAddDriveR
    End Sub
End Class

''' <summary>
''' Request message for LogFSRemoveDrive, wrapping one body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSRemoveDriveRequest
    
    ''' <summary>
    ''' Renaming this field would rename element LogFSRemoveDrive.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public LogFSRemoveDrive As LogFSRemoveDrive
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that sets the body in one step.
    ''' </summary>
    Public Sub New(ByVal LogFSRemoveDrive As LogFSRemoveDrive)
        MyBase.New
        Me.LogFSRemoveDrive = LogFSRemoveDrive
    End Sub
End Class

''' <summary>
''' Reply message for LogFSRemoveDrive; element LogFSRemoveDrive-R fills LogFSRemoveDriveR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSRemoveDriveResponse
    
    ''' <summary>
    ''' Explicit Name on both attributes, since the hyphen cannot be in the field name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="LogFSRemoveDrive-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("LogFSRemoveDrive-R", [Namespace]:="urn:OPENcontrol")>  _
    Public LogFSRemoveDriveR As LogFSRemoveDriveR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LogFSRemoveDriveR As LogFSRemoveDriveR)
        MyBase.New
        Me.LogFSRemoveDriveR = LogFSRemoveDriveR
    End Sub
End Class

''' <summary>
''' Request message for LogFSReloadDriveList, with a single body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSReloadDriveListRequest
    
    ''' <summary>
    ''' Element LogFSReloadDriveList takes the field's name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public LogFSReloadDriveList As LogFSReloadDriveList
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument as the body; Nothing leaves no body object.
    ''' </summary>
    Public Sub New(ByVal LogFSReloadDriveList As LogFSReloadDriveList)
        MyBase.New
        Me.LogFSReloadDriveList = LogFSReloadDriveList
    End Sub
End Class

''' <summary>
''' Reply message for LogFSReloadDriveList, read from element LogFSReloadDriveList-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSReloadDriveListResponse
    
    ''' <summary>
    ''' Both attributes map LogFSReloadDriveList-R to this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="LogFSReloadDriveList-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("LogFSReloadDriveList-R", [Namespace]:="urn:OPENcontrol")>  _
    Public LogFSReloadDriveListR As LogFSReloadDriveListR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LogFSReloadDriveListR As LogFSReloadDriveListR)
        MyBase.New
        Me.LogFSReloadDriveListR = LogFSReloadDriveListR
    End Sub
End Class

''' <summary>
''' Outgoing message of LogFSCreateDir: one body object under element LogFSCreateDir.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSCreateDirRequest
    
    ''' <summary>
    ''' Order 0: first and only body part; element named after the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public LogFSCreateDir As LogFSCreateDir
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body field from the argument.
    ''' </summary>
    Public Sub New(ByVal LogFSCreateDir As LogFSCreateDir)
        MyBase.New
        Me.LogFSCreateDir = LogFSCreateDir
    End Sub
End Class

''' <summary>
''' Reply message for LogFSCreateDir; element LogFSCreateDir-R lands in LogFSCreateDirR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSCreateDirResponse
    
    ''' <summary>
    ''' Name carries the hyphenated element name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="LogFSCreateDir-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("LogFSCreateDir-R", [Namespace]:="urn:OPENcontrol")>  _
    Public LogFSCreateDirR As LogFSCreateDirR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LogFSCreateDirR As LogFSCreateDirR)
        MyBase.New
        Me.LogFSCreateDirR = LogFSCreateDirR
    End Sub
End Class

''' <summary>
''' Request message for LogFSCreateFile, carrying one body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSCreateFileRequest
    
    ''' <summary>
    ''' No Name: the element is LogFSCreateFile.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public LogFSCreateFile As LogFSCreateFile
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal LogFSCreateFile As LogFSCreateFile)
        MyBase.New
        Me.LogFSCreateFile = LogFSCreateFile
    End Sub
End Class

''' <summary>
''' Reply message for LogFSCreateFile, holding the decoded LogFSCreateFile-R element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSCreateFileResponse
    
    ''' <summary>
    ''' Both attributes give LogFSCreateFile-R and must agree.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="LogFSCreateFile-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("LogFSCreateFile-R", [Namespace]:="urn:OPENcontrol")>  _
    Public LogFSCreateFileR As LogFSCreateFileR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LogFSCreateFileR As LogFSCreateFileR)
        MyBase.New
        Me.LogFSCreateFileR = LogFSCreateFileR
    End Sub
End Class

''' <summary>
''' Request message for LogFSGetFileSize, with one body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSGetFileSizeRequest
    
    ''' <summary>
    ''' Element LogFSGetFileSize, after the field, in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public LogFSGetFileSize As LogFSGetFileSize
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that fills the body field.
    ''' </summary>
    Public Sub New(ByVal LogFSGetFileSize As LogFSGetFileSize)
        MyBase.New
        Me.LogFSGetFileSize = LogFSGetFileSize
    End Sub
End Class

''' <summary>
''' Reply message for LogFSGetFileSize; element LogFSGetFileSize-R fills LogFSGetFileSizeR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSGetFileSizeResponse
    
    ''' <summary>
    ''' Name maps the hyphenated element to this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="LogFSGetFileSize-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("LogFSGetFileSize-R", [Namespace]:="urn:OPENcontrol")>  _
    Public LogFSGetFileSizeR As LogFSGetFileSizeR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LogFSGetFileSizeR As LogFSGetFileSizeR)
        MyBase.New
        Me.LogFSGetFileSizeR = LogFSGetFileSizeR
    End Sub
End Class

''' <summary>
''' Outgoing message of LogFSGetFileAttrib: one body object under an element of the same name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSGetFileAttribRequest
    
    ''' <summary>
    ''' Order 0, the only body member, named after the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public LogFSGetFileAttrib As LogFSGetFileAttrib
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument as the body; Nothing leaves it unset.
    ''' </summary>
    Public Sub New(ByVal LogFSGetFileAttrib As LogFSGetFileAttrib)
        MyBase.New
        Me.LogFSGetFileAttrib = LogFSGetFileAttrib
    End Sub
End Class

''' <summary>
''' Reply message for LogFSGetFileAttrib, read from element LogFSGetFileAttrib-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSGetFileAttribResponse
    
    ''' <summary>
    ''' Explicit Name because of the hyphen.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="LogFSGetFileAttrib-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("LogFSGetFileAttrib-R", [Namespace]:="urn:OPENcontrol")>  _
    Public LogFSGetFileAttribR As LogFSGetFileAttribR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LogFSGetFileAttribR As LogFSGetFileAttribR)
        MyBase.New
        Me.LogFSGetFileAttribR = LogFSGetFileAttribR
    End Sub
End Class

''' <summary>
''' Request message for LogFSSetFileAttrib, wrapping one body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSSetFileAttribRequest
    
    ''' <summary>
    ''' Renaming this field renames element LogFSSetFileAttrib.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public LogFSSetFileAttrib As LogFSSetFileAttrib
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body field from the argument.
    ''' </summary>
    Public Sub New(ByVal LogFSSetFileAttrib As LogFSSetFileAttrib)
        MyBase.New
        Me.LogFSSetFileAttrib = LogFSSetFileAttrib
    End Sub
End Class

''' <summary>
''' Reply message for LogFSSetFileAttrib; element LogFSSetFileAttrib-R lands in LogFSSetFileAttribR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSSetFileAttribResponse
    
    ''' <summary>
    ''' Both attributes name LogFSSetFileAttrib-R explicitly.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="LogFSSetFileAttrib-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("LogFSSetFileAttrib-R", [Namespace]:="urn:OPENcontrol")>  _
    Public LogFSSetFileAttribR As LogFSSetFileAttribR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LogFSSetFileAttribR As LogFSSetFileAttribR)
        MyBase.New
        Me.LogFSSetFileAttribR = LogFSSetFileAttribR
    End Sub
End Class

''' <summary>
''' Request message for LogFSChangeFileAttrib, with a body type of its own, distinct from
''' LogFSSetFileAttrib.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSChangeFileAttribRequest
    
    ''' <summary>
    ''' No Name given; element LogFSChangeFileAttrib follows the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public LogFSChangeFileAttrib As LogFSChangeFileAttrib
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal LogFSChangeFileAttrib As LogFSChangeFileAttrib)
        MyBase.New
        Me.LogFSChangeFileAttrib = LogFSChangeFileAttrib
    End Sub
End Class

''' <summary>
''' Reply message for LogFSChangeFileAttrib, holding the decoded LogFSChangeFileAttrib-R element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSChangeFileAttribResponse
    
    ''' <summary>
    ''' Name bridges the hyphenated element and the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="LogFSChangeFileAttrib-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("LogFSChangeFileAttrib-R", [Namespace]:="urn:OPENcontrol")>  _
    Public LogFSChangeFileAttribR As LogFSChangeFileAttribR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LogFSChangeFileAttribR As LogFSChangeFileAttribR)
        MyBase.New
        Me.LogFSChangeFileAttribR = LogFSChangeFileAttribR
    End Sub
End Class

''' <summary>
''' Outgoing message of LogFSFindFirst: one body object under element LogFSFindFirst.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSFindFirstRequest
    
    ''' <summary>
    ''' Order 0: the first and only body part; element named after the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public LogFSFindFirst As LogFSFindFirst
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that sets the body in one step.
    ''' </summary>
    Public Sub New(ByVal LogFSFindFirst As LogFSFindFirst)
        MyBase.New
        Me.LogFSFindFirst = LogFSFindFirst
    End Sub
End Class

''' <summary>
''' Reply message for LogFSFindFirst; element LogFSFindFirst-R fills LogFSFindFirstR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSFindFirstResponse
    
    ''' <summary>
    ''' Both attributes give the hyphenated name and must stay identical.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="LogFSFindFirst-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("LogFSFindFirst-R", [Namespace]:="urn:OPENcontrol")>  _
    Public LogFSFindFirstR As LogFSFindFirstR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LogFSFindFirstR As LogFSFindFirstR)
        MyBase.New
        Me.LogFSFindFirstR = LogFSFindFirstR
    End Sub
End Class

''' <summary>
''' Request message for LogFSFindNext, carrying one body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSFindNextRequest
    
    ''' <summary>
    ''' Element LogFSFindNext takes the field's name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public LogFSFindNext As LogFSFindNext
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument as the body; Nothing leaves no body object.
    ''' </summary>
    Public Sub New(ByVal LogFSFindNext As LogFSFindNext)
        MyBase.New
        Me.LogFSFindNext = LogFSFindNext
    End Sub
End Class

''' <summary>
''' Reply message for LogFSFindNext, read from element LogFSFindNext-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSFindNextResponse
    
    ''' <summary>
    ''' Name maps LogFSFindNext-R onto this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="LogFSFindNext-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("LogFSFindNext-R", [Namespace]:="urn:OPENcontrol")>  _
    Public LogFSFindNextR As LogFSFindNextR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LogFSFindNextR As LogFSFindNextR)
        MyBase.New
        Me.LogFSFindNextR = LogFSFindNextR
    End Sub
End Class

''' <summary>
''' Request message for LogFSFindClose, with a single body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSFindCloseRequest
    
    ''' <summary>
    ''' No Name: field and element are both LogFSFindClose.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public LogFSFindClose As LogFSFindClose
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body field from the argument.
    ''' </summary>
    Public Sub New(ByVal LogFSFindClose As LogFSFindClose)
        MyBase.New
        Me.LogFSFindClose = LogFSFindClose
    End Sub
End Class

''' <summary>
''' Reply message for LogFSFindClose; element LogFSFindClose-R lands in LogFSFindCloseR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSFindCloseResponse
    
    ''' <summary>
    ''' Explicit Name on both attributes because of the hyphen.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="LogFSFindClose-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("LogFSFindClose-R", [Namespace]:="urn:OPENcontrol")>  _
    Public LogFSFindCloseR As LogFSFindCloseR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LogFSFindCloseR As LogFSFindCloseR)
        MyBase.New
        Me.LogFSFindCloseR = LogFSFindCloseR
    End Sub
End Class

''' <summary>
''' Outgoing message of LogFSRemoveFile: one body object under element LogFSRemoveFile.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSRemoveFileRequest
    
    ''' <summary>
    ''' Order 0, the only body member; element name from the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public LogFSRemoveFile As LogFSRemoveFile
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal LogFSRemoveFile As LogFSRemoveFile)
        MyBase.New
        Me.LogFSRemoveFile = LogFSRemoveFile
    End Sub
End Class

''' <summary>
''' Reply message for LogFSRemoveFile, holding the decoded LogFSRemoveFile-R element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSRemoveFileResponse
    
    ''' <summary>
    ''' Both attributes map LogFSRemoveFile-R to this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="LogFSRemoveFile-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("LogFSRemoveFile-R", [Namespace]:="urn:OPENcontrol")>  _
    Public LogFSRemoveFileR As LogFSRemoveFileR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LogFSRemoveFileR As LogFSRemoveFileR)
        MyBase.New
        Me.LogFSRemoveFileR = LogFSRemoveFileR
    End Sub
End Class

''' <summary>
''' Request message for LogFSRemoveDir, wrapping one body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSRemoveDirRequest
    
    ''' <summary>
    ''' Renaming this field would rename element LogFSRemoveDir.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public LogFSRemoveDir As LogFSRemoveDir
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that fills the body field.
    ''' </summary>
    Public Sub New(ByVal LogFSRemoveDir As LogFSRemoveDir)
        MyBase.New
        Me.LogFSRemoveDir = LogFSRemoveDir
    End Sub
End Class

''' <summary>
''' Reply message for LogFSRemoveDir; element LogFSRemoveDir-R fills LogFSRemoveDirR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSRemoveDirResponse
    
    ''' <summary>
    ''' Name carries the hyphenated element name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="LogFSRemoveDir-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("LogFSRemoveDir-R", [Namespace]:="urn:OPENcontrol")>  _
    Public LogFSRemoveDirR As LogFSRemoveDirR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LogFSRemoveDirR As LogFSRemoveDirR)
        MyBase.New
        Me.LogFSRemoveDirR = LogFSRemoveDirR
    End Sub
End Class

''' <summary>
''' Request message for LogFSRename, with one body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSRenameRequest
    
    ''' <summary>
    ''' Element LogFSRename in urn:OPENcontrol, named after the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public LogFSRename As LogFSRename
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument as the body; Nothing leaves it unset.
    ''' </summary>
    Public Sub New(ByVal LogFSRename As LogFSRename)
        MyBase.New
        Me.LogFSRename = LogFSRename
    End Sub
End Class

''' <summary>
''' Reply message for LogFSRename, read from element LogFSRename-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSRenameResponse
    
    ''' <summary>
    ''' Both attributes give LogFSRename-R explicitly.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="LogFSRename-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("LogFSRename-R", [Namespace]:="urn:OPENcontrol")>  _
    Public LogFSRenameR As LogFSRenameR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LogFSRenameR As LogFSRenameR)
        MyBase.New
        Me.LogFSRenameR = LogFSRenameR
    End Sub
End Class

''' <summary>
''' Outgoing message of LogFSCopyFile: one body object under an element of the same name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSCopyFileRequest
    
    ''' <summary>
    ''' Order 0: first and only body part; no Name given.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public LogFSCopyFile As LogFSCopyFile
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body field from the argument.
    ''' </summary>
    Public Sub New(ByVal LogFSCopyFile As LogFSCopyFile)
        MyBase.New
        Me.LogFSCopyFile = LogFSCopyFile
    End Sub
End Class

''' <summary>
''' Reply message for LogFSCopyFile; element LogFSCopyFile-R lands in LogFSCopyFileR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSCopyFileResponse
    
    ''' <summary>
    ''' Name bridges the hyphenated element and the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="LogFSCopyFile-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("LogFSCopyFile-R", [Namespace]:="urn:OPENcontrol")>  _
    Public LogFSCopyFileR As LogFSCopyFileR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LogFSCopyFileR As LogFSCopyFileR)
        MyBase.New
        Me.LogFSCopyFileR = LogFSCopyFileR
    End Sub
End Class

''' <summary>
''' Request message for LogFSGetInfo, carrying one body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSGetInfoRequest
    
    ''' <summary>
    ''' No Name: the element is LogFSGetInfo.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public LogFSGetInfo As LogFSGetInfo
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal LogFSGetInfo As LogFSGetInfo)
        MyBase.New
        Me.LogFSGetInfo = LogFSGetInfo
    End Sub
End Class

''' <summary>
''' Reply message for LogFSGetInfo, holding the decoded LogFSGetInfo-R element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSGetInfoResponse
    
    ''' <summary>
    ''' Explicit Name, since the field cannot carry the hyphen.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="LogFSGetInfo-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("LogFSGetInfo-R", [Namespace]:="urn:OPENcontrol")>  _
    Public LogFSGetInfoR As LogFSGetInfoR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LogFSGetInfoR As LogFSGetInfoR)
        MyBase.New
        Me.LogFSGetInfoR = LogFSGetInfoR
    End Sub
End Class

''' <summary>
''' Request message for GetAvailableCustomEvents, with a single body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetAvailableCustomEventsRequest
    
    ''' <summary>
    ''' Element GetAvailableCustomEvents takes the field's name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetAvailableCustomEvents As GetAvailableCustomEvents
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that sets the body in one step.
    ''' </summary>
    Public Sub New(ByVal GetAvailableCustomEvents As GetAvailableCustomEvents)
        MyBase.New
        Me.GetAvailableCustomEvents = GetAvailableCustomEvents
    End Sub
End Class

''' <summary>
''' Reply message for GetAvailableCustomEvents; element GetAvailableCustomEvents-R fills
''' GetAvailableCustomEventsR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetAvailableCustomEventsResponse
    
    ''' <summary>
    ''' Both attributes name GetAvailableCustomEvents-R and must agree.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetAvailableCustomEvents-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetAvailableCustomEvents-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetAvailableCustomEventsR As GetAvailableCustomEventsR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetAvailableCustomEventsR As GetAvailableCustomEventsR)
        MyBase.New
        Me.GetAvailableCustomEventsR = GetAvailableCustomEventsR
    End Sub
End Class

''' <summary>
''' Outgoing message of GetSysTick: one body object under element GetSysTick.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetSysTickRequest
    
    ''' <summary>
    ''' Order 0, the only body member, named after the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetSysTick As GetSysTick
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument as the body; Nothing leaves no body object.
    ''' </summary>
    Public Sub New(ByVal GetSysTick As GetSysTick)
        MyBase.New
        Me.GetSysTick = GetSysTick
    End Sub
End Class

''' <summary>
''' Reply message for GetSysTick, read from element GetSysTick-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetSysTickResponse
    
    ''' <summary>
    ''' Name maps GetSysTick-R onto this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetSysTick-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetSysTick-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetSysTickR As GetSysTickR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetSysTickR As GetSysTickR)
        MyBase.New
        Me.GetSysTickR = GetSysTickR
    End Sub
End Class

''' <summary>
''' Request message for GetProcessConfNum, wrapping one body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetProcessConfNumRequest
    
    ''' <summary>
    ''' Renaming this field renames element GetProcessConfNum.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetProcessConfNum As GetProcessConfNum
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body field from the argument.
    ''' </summary>
    Public Sub New(ByVal GetProcessConfNum As GetProcessConfNum)
        MyBase.New
        Me.GetProcessConfNum = GetProcessConfNum
    End Sub
End Class

''' <summary>
''' Reply message for GetProcessConfNum; element GetProcessConfNum-R lands in GetProcessConfNumR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetProcessConfNumResponse
    
    ''' <summary>
    ''' Explicit Name because of the hyphen.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetProcessConfNum-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetProcessConfNum-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetProcessConfNumR As GetProcessConfNumR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetProcessConfNumR As GetProcessConfNumR)
        MyBase.New
        Me.GetProcessConfNumR = GetProcessConfNumR
    End Sub
End Class

''' <summary>
''' Request message for MonOpenChannel, with one body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MonOpenChannelRequest
    
    ''' <summary>
    ''' No Name given; element MonOpenChannel follows the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public MonOpenChannel As MonOpenChannel
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal MonOpenChannel As MonOpenChannel)
        MyBase.New
        Me.MonOpenChannel = MonOpenChannel
    End Sub
End Class

''' <summary>
''' Reply message for MonOpenChannel, holding the decoded MonOpenChannel-R element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MonOpenChannelResponse
    
    ''' <summary>
    ''' Both attributes give the hyphenated name explicitly.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="MonOpenChannel-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("MonOpenChannel-R", [Namespace]:="urn:OPENcontrol")>  _
    Public MonOpenChannelR As MonOpenChannelR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal MonOpenChannelR As MonOpenChannelR)
        MyBase.New
        Me.MonOpenChannelR = MonOpenChannelR
    End Sub
End Class

''' <summary>
''' Outgoing message of MonCloseChannel: one body object under element MonCloseChannel.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MonCloseChannelRequest
    
    ''' <summary>
    ''' Order 0: the first and only body part; element named after the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public MonCloseChannel As MonCloseChannel
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that fills the body field.
    ''' </summary>
    Public Sub New(ByVal MonCloseChannel As MonCloseChannel)
        MyBase.New
        Me.MonCloseChannel = MonCloseChannel
    End Sub
End Class

''' <summary>
''' Reply message for MonCloseChannel; element MonCloseChannel-R fills MonCloseChannelR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MonCloseChannelResponse
    
    ''' <summary>
    ''' Name bridges the hyphenated element and the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="MonCloseChannel-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("MonCloseChannel-R", [Namespace]:="urn:OPENcontrol")>  _
    Public MonCloseChannelR As MonCloseChannelR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal MonCloseChannelR As MonCloseChannelR)
        MyBase.New
        Me.MonCloseChannelR = MonCloseChannelR
    End Sub
End Class

''' <summary>
''' Request message for MonAddVariable, carrying one body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MonAddVariableRequest
    
    ''' <summary>
    ''' Element MonAddVariable in urn:OPENcontrol, after the field name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public MonAddVariable As MonAddVariable
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument as the body; Nothing leaves it unset.
    ''' </summary>
    Public Sub New(ByVal MonAddVariable As MonAddVariable)
        MyBase.New
        Me.MonAddVariable = MonAddVariable
    End Sub
End Class

''' <summary>
''' Reply message for MonAddVariable, read from element MonAddVariable-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MonAddVariableResponse
    
    ''' <summary>
    ''' Both attributes map MonAddVariable-R to this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="MonAddVariable-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("MonAddVariable-R", [Namespace]:="urn:OPENcontrol")>  _
    Public MonAddVariableR As MonAddVariableR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal MonAddVariableR As MonAddVariableR)
        MyBase.New
        Me.MonAddVariableR = MonAddVariableR
    End Sub
End Class

''' <summary>
''' Request message for MonDeleteVariable, with a single body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MonDeleteVariableRequest
    
    ''' <summary>
    ''' No Name: the element is MonDeleteVariable.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public MonDeleteVariable As MonDeleteVariable
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body field from the argument.
    ''' </summary>
    Public Sub New(ByVal MonDeleteVariable As MonDeleteVariable)
        MyBase.New
        Me.MonDeleteVariable = MonDeleteVariable
    End Sub
End Class

''' <summary>
''' Reply message for MonDeleteVariable; element MonDeleteVariable-R lands in MonDeleteVariableR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MonDeleteVariableResponse
    
    ''' <summary>
    ''' Explicit Name on both attributes, since the element name is hyphenated.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="MonDeleteVariable-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("MonDeleteVariable-R", [Namespace]:="urn:OPENcontrol")>  _
    Public MonDeleteVariableR As MonDeleteVariableR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal MonDeleteVariableR As MonDeleteVariableR)
        MyBase.New
        Me.MonDeleteVariableR = MonDeleteVariableR
    End Sub
End Class

''' <summary>
''' Outgoing message of MonStartSampling: one body object under an element of the same name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MonStartSamplingRequest
    
    ''' <summary>
    ''' Order 0, the only body member; element name from the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public MonStartSampling As MonStartSampling
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal MonStartSampling As MonStartSampling)
        MyBase.New
        Me.MonStartSampling = MonStartSampling
    End Sub
End Class

''' <summary>
''' Reply message for MonStartSampling, holding the decoded MonStartSampling-R element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MonStartSamplingResponse
    
    ''' <summary>
    ''' Both attributes name MonStartSampling-R and must stay in step.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="MonStartSampling-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("MonStartSampling-R", [Namespace]:="urn:OPENcontrol")>  _
    Public MonStartSamplingR As MonStartSamplingR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal MonStartSamplingR As MonStartSamplingR)
        MyBase.New
        Me.MonStartSamplingR = MonStartSamplingR
    End Sub
End Class

''' <summary>
''' Request message for MonStopSampling, wrapping one body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MonStopSamplingRequest
    
    ''' <summary>
    ''' Renaming this field would rename element MonStopSampling.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public MonStopSampling As MonStopSampling
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that sets the body in one step.
    ''' </summary>
    Public Sub New(ByVal MonStopSampling As MonStopSampling)
        MyBase.New
        Me.MonStopSampling = MonStopSampling
    End Sub
End Class

''' <summary>
''' Reply message for MonStopSampling; element MonStopSampling-R fills MonStopSamplingR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MonStopSamplingResponse
    
    ''' <summary>
    ''' Name maps the hyphenated element onto this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="MonStopSampling-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("MonStopSampling-R", [Namespace]:="urn:OPENcontrol")>  _
    Public MonStopSamplingR As MonStopSamplingR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal MonStopSamplingR As MonStopSamplingR)
        MyBase.New
        Me.MonStopSamplingR = MonStopSamplingR
    End Sub
End Class

''' <summary>
''' Request message for MonGetVariable, with one body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MonGetVariableRequest
    
    ''' <summary>
    ''' Element MonGetVariable takes the field's name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public MonGetVariable As MonGetVariable
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument as the body; Nothing leaves no body object.
    ''' </summary>
    Public Sub New(ByVal MonGetVariable As MonGetVariable)
        MyBase.New
        Me.MonGetVariable = MonGetVariable
    End Sub
End Class

''' <summary>
''' Reply message for MonGetVariable, read from element MonGetVariable-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class MonGetVariableResponse
    
    ''' <summary>
    ''' Explicit Name because of the hyphen.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="MonGetVariable-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("MonGetVariable-R", [Namespace]:="urn:OPENcontrol")>  _
    Public MonGetVariableR As MonGetVariableR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal MonGetVariableR As MonGetVariableR)
        MyBase.New
        Me.MonGetVariableR = MonGetVariableR
    End Sub
End Class

''' <summary>
''' Outgoing message of CheckHistory: one body object under element CheckHistory.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CheckHistoryRequest
    
    ''' <summary>
    ''' Order 0: first and only body part; no Name given.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public CheckHistory As CheckHistory
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body field from the argument.
    ''' </summary>
    Public Sub New(ByVal CheckHistory As CheckHistory)
        MyBase.New
        Me.CheckHistory = CheckHistory
    End Sub
End Class

''' <summary>
''' Reply message for CheckHistory; element CheckHistory-R lands in CheckHistoryR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class CheckHistoryResponse
    
    ''' <summary>
    ''' Both attributes give CheckHistory-R explicitly.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="CheckHistory-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("CheckHistory-R", [Namespace]:="urn:OPENcontrol")>  _
    Public CheckHistoryR As CheckHistoryR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal CheckHistoryR As CheckHistoryR)
        MyBase.New
        Me.CheckHistoryR = CheckHistoryR
    End Sub
End Class

''' <summary>
''' Request message for ReadHistoryEmergMsg, carrying one body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ReadHistoryEmergMsgRequest
    
    ''' <summary>
    ''' No Name: the element is ReadHistoryEmergMsg.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public ReadHistoryEmergMsg As ReadHistoryEmergMsg
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal ReadHistoryEmergMsg As ReadHistoryEmergMsg)
        MyBase.New
        Me.ReadHistoryEmergMsg = ReadHistoryEmergMsg
    End Sub
End Class

''' <summary>
''' Reply message for ReadHistoryEmergMsg, holding the decoded ReadHistoryEmergMsg-R element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ReadHistoryEmergMsgResponse
    
    ''' <summary>
    ''' Name bridges the hyphenated element and the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="ReadHistoryEmergMsg-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("ReadHistoryEmergMsg-R", [Namespace]:="urn:OPENcontrol")>  _
    Public ReadHistoryEmergMsgR As ReadHistoryEmergMsgR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ReadHistoryEmergMsgR As ReadHistoryEmergMsgR)
        MyBase.New
        Me.ReadHistoryEmergMsgR = ReadHistoryEmergMsgR
    End Sub
End Class

''' <summary>
''' Request message for ReadHistoryErrorMsg, with a single body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ReadHistoryErrorMsgRequest
    
    ''' <summary>
    ''' Element ReadHistoryErrorMsg, named after the field, in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public ReadHistoryErrorMsg As ReadHistoryErrorMsg
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that fills the body field.
    ''' </summary>
    Public Sub New(ByVal ReadHistoryErrorMsg As ReadHistoryErrorMsg)
        MyBase.New
        Me.ReadHistoryErrorMsg = ReadHistoryErrorMsg
    End Sub
End Class

''' <summary>
''' Reply message for ReadHistoryErrorMsg; element ReadHistoryErrorMsg-R fills ReadHistoryErrorMsgR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ReadHistoryErrorMsgResponse
    
    ''' <summary>
    ''' Both attributes map ReadHistoryErrorMsg-R to this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="ReadHistoryErrorMsg-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("ReadHistoryErrorMsg-R", [Namespace]:="urn:OPENcontrol")>  _
    Public ReadHistoryErrorMsgR As ReadHistoryErrorMsgR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ReadHistoryErrorMsgR As ReadHistoryErrorMsgR)
        MyBase.New
        Me.ReadHistoryErrorMsgR = ReadHistoryErrorMsgR
    End Sub
End Class

''' <summary>
''' Outgoing message of ReadHistoryLogMsg: one body object under an element of the same name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ReadHistoryLogMsgRequest
    
    ''' <summary>
    ''' Order 0, the only body member, named after the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public ReadHistoryLogMsg As ReadHistoryLogMsg
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument as the body; Nothing leaves it unset.
    ''' </summary>
    Public Sub New(ByVal ReadHistoryLogMsg As ReadHistoryLogMsg)
        MyBase.New
        Me.ReadHistoryLogMsg = ReadHistoryLogMsg
    End Sub
End Class

''' <summary>
''' Reply message for ReadHistoryLogMsg, read from element ReadHistoryLogMsg-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ReadHistoryLogMsgResponse
    
    ''' <summary>
    ''' Explicit Name on both attributes because of the hyphen.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="ReadHistoryLogMsg-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("ReadHistoryLogMsg-R", [Namespace]:="urn:OPENcontrol")>  _
    Public ReadHistoryLogMsgR As ReadHistoryLogMsgR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ReadHistoryLogMsgR As ReadHistoryLogMsgR)
        MyBase.New
        Me.ReadHistoryLogMsgR = ReadHistoryLogMsgR
    End Sub
End Class

''' <summary>
''' Request message for ReadHistoryAnomalyMsg, wrapping one body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ReadHistoryAnomalyMsgRequest
    
    ''' <summary>
    ''' Renaming this field renames element ReadHistoryAnomalyMsg.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public ReadHistoryAnomalyMsg As ReadHistoryAnomalyMsg
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body field from the argument.
    ''' </summary>
    Public Sub New(ByVal ReadHistoryAnomalyMsg As ReadHistoryAnomalyMsg)
        MyBase.New
        Me.ReadHistoryAnomalyMsg = ReadHistoryAnomalyMsg
    End Sub
End Class

''' <summary>
''' Reply message for ReadHistoryAnomalyMsg; element ReadHistoryAnomalyMsg-R lands in
''' ReadHistoryAnomalyMsgR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ReadHistoryAnomalyMsgResponse
    
    ''' <summary>
    ''' Both attributes give the hyphenated name and must agree.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="ReadHistoryAnomalyMsg-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("ReadHistoryAnomalyMsg-R", [Namespace]:="urn:OPENcontrol")>  _
    Public ReadHistoryAnomalyMsgR As ReadHistoryAnomalyMsgR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ReadHistoryAnomalyMsgR As ReadHistoryAnomalyMsgR)
        MyBase.New
        Me.ReadHistoryAnomalyMsgR = ReadHistoryAnomalyMsgR
    End Sub
End Class

''' <summary>
''' Request message for ReadCurrentErrorMsg, with one body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ReadCurrentErrorMsgRequest
    
    ''' <summary>
    ''' No Name given; element ReadCurrentErrorMsg follows the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public ReadCurrentErrorMsg As ReadCurrentErrorMsg
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal ReadCurrentErrorMsg As ReadCurrentErrorMsg)
        MyBase.New
        Me.ReadCurrentErrorMsg = ReadCurrentErrorMsg
    End Sub
End Class

''' <summary>
''' Reply message for ReadCurrentErrorMsg, holding the decoded ReadCurrentErrorMsg-R element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ReadCurrentErrorMsgResponse
    
    ''' <summary>
    ''' Name maps the hyphenated element to this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="ReadCurrentErrorMsg-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("ReadCurrentErrorMsg-R", [Namespace]:="urn:OPENcontrol")>  _
    Public ReadCurrentErrorMsgR As ReadCurrentErrorMsgR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ReadCurrentErrorMsgR As ReadCurrentErrorMsgR)
        MyBase.New
        Me.ReadCurrentErrorMsgR = ReadCurrentErrorMsgR
    End Sub
End Class

''' <summary>
''' Outgoing message of ReadCurrentEmergMsg: one body object under element ReadCurrentEmergMsg.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ReadCurrentEmergMsgRequest
    
    ''' <summary>
    ''' Order 0: the first and only body part; element named after the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public ReadCurrentEmergMsg As ReadCurrentEmergMsg
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that sets the body in one step.
    ''' </summary>
    Public Sub New(ByVal ReadCurrentEmergMsg As ReadCurrentEmergMsg)
        MyBase.New
        Me.ReadCurrentEmergMsg = ReadCurrentEmergMsg
    End Sub
End Class

''' <summary>
''' Reply message for ReadCurrentEmergMsg; element ReadCurrentEmergMsg-R fills ReadCurrentEmergMsgR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ReadCurrentEmergMsgResponse
    
    ''' <summary>
    ''' Both attributes name ReadCurrentEmergMsg-R explicitly.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="ReadCurrentEmergMsg-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("ReadCurrentEmergMsg-R", [Namespace]:="urn:OPENcontrol")>  _
    Public ReadCurrentEmergMsgR As ReadCurrentEmergMsgR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ReadCurrentEmergMsgR As ReadCurrentEmergMsgR)
        MyBase.New
        Me.ReadCurrentEmergMsgR = ReadCurrentEmergMsgR
    End Sub
End Class

''' <summary>
''' Request message for ReadCurrentAnomalyMsg, carrying one body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ReadCurrentAnomalyMsgRequest
    
    ''' <summary>
    ''' Element ReadCurrentAnomalyMsg takes the field's name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public ReadCurrentAnomalyMsg As ReadCurrentAnomalyMsg
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument as the body; Nothing leaves no body object.
    ''' </summary>
    Public Sub New(ByVal ReadCurrentAnomalyMsg As ReadCurrentAnomalyMsg)
        MyBase.New
        Me.ReadCurrentAnomalyMsg = ReadCurrentAnomalyMsg
    End Sub
End Class

''' <summary>
''' Reply message for ReadCurrentAnomalyMsg, read from element ReadCurrentAnomalyMsg-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ReadCurrentAnomalyMsgResponse
    
    ''' <summary>
    ''' Explicit Name, since the field cannot hold the hyphen.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="ReadCurrentAnomalyMsg-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("ReadCurrentAnomalyMsg-R", [Namespace]:="urn:OPENcontrol")>  _
    Public ReadCurrentAnomalyMsgR As ReadCurrentAnomalyMsgR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ReadCurrentAnomalyMsgR As ReadCurrentAnomalyMsgR)
        MyBase.New
        Me.ReadCurrentAnomalyMsgR = ReadCurrentAnomalyMsgR
    End Sub
End Class

''' <summary>
''' Request message for GetPTechSizes, with a single body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetPTechSizesRequest
    
    ''' <summary>
    ''' No Name: the element is GetPTechSizes.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetPTechSizes As GetPTechSizes
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body field from the argument.
    ''' </summary>
    Public Sub New(ByVal GetPTechSizes As GetPTechSizes)
        MyBase.New
        Me.GetPTechSizes = GetPTechSizes
    End Sub
End Class

''' <summary>
''' Reply message for GetPTechSizes; element GetPTechSizes-R lands in GetPTechSizesR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetPTechSizesResponse
    
    ''' <summary>
    ''' Name bridges the hyphenated element and the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetPTechSizes-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetPTechSizes-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetPTechSizesR As GetPTechSizesR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetPTechSizesR As GetPTechSizesR)
        MyBase.New
        Me.GetPTechSizesR = GetPTechSizesR
    End Sub
End Class

''' <summary>
''' Outgoing message of LoadPTech: one body object under element LoadPTech.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LoadPTechRequest
    
    ''' <summary>
    ''' Order 0, the only body member; element name from the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public LoadPTech As LoadPTech
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal LoadPTech As LoadPTech)
        MyBase.New
        Me.LoadPTech = LoadPTech
    End Sub
End Class

''' <summary>
''' Reply message for LoadPTech, holding the decoded LoadPTech-R element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LoadPTechResponse
    
    ''' <summary>
    ''' Both attributes map LoadPTech-R to this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="LoadPTech-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("LoadPTech-R", [Namespace]:="urn:OPENcontrol")>  _
    Public LoadPTechR As LoadPTechR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LoadPTechR As LoadPTechR)
        MyBase.New
        Me.LoadPTechR = LoadPTechR
    End Sub
End Class

''' <summary>
''' Request message for GetMarkerInfo, wrapping one body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetMarkerInfoRequest
    
    ''' <summary>
    ''' Renaming this field would rename element GetMarkerInfo.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetMarkerInfo As GetMarkerInfo
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that fills the body field.
    ''' </summary>
    Public Sub New(ByVal GetMarkerInfo As GetMarkerInfo)
        MyBase.New
        Me.GetMarkerInfo = GetMarkerInfo
    End Sub
End Class

''' <summary>
''' Reply message for GetMarkerInfo; element GetMarkerInfo-R fills GetMarkerInfoR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetMarkerInfoResponse
    
    ''' <summary>
    ''' Explicit Name because of the hyphen.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetMarkerInfo-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetMarkerInfo-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetMarkerInfoR As GetMarkerInfoR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetMarkerInfoR As GetMarkerInfoR)
        MyBase.New
        Me.GetMarkerInfoR = GetMarkerInfoR
    End Sub
End Class

''' <summary>
''' Request message for ManagePartProgram, with one body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ManagePartProgramRequest
    
    ''' <summary>
    ''' Element ManagePartProgram in urn:OPENcontrol, named after the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public ManagePartProgram As ManagePartProgram
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument as the body; Nothing leaves it unset.
    ''' </summary>
    Public Sub New(ByVal ManagePartProgram As ManagePartProgram)
        MyBase.New
        Me.ManagePartProgram = ManagePartProgram
    End Sub
End Class

''' <summary>
''' Reply message for ManagePartProgram, read from element ManagePartProgram-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ManagePartProgramResponse
    
    ''' <summary>
    ''' Both attributes give ManagePartProgram-R and must stay identical.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="ManagePartProgram-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("ManagePartProgram-R", [Namespace]:="urn:OPENcontrol")>  _
    Public ManagePartProgramR As ManagePartProgramR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ManagePartProgramR As ManagePartProgramR)
        MyBase.New
        Me.ManagePartProgramR = ManagePartProgramR
    End Sub
End Class

''' <summary>
''' Outgoing message of LogFSOpenFile: one body object under an element of the same name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSOpenFileRequest
    
    ''' <summary>
    ''' Order 0: first and only body part; no Name given.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public LogFSOpenFile As LogFSOpenFile
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body field from the argument.
    ''' </summary>
    Public Sub New(ByVal LogFSOpenFile As LogFSOpenFile)
        MyBase.New
        Me.LogFSOpenFile = LogFSOpenFile
    End Sub
End Class

''' <summary>
''' Reply message for LogFSOpenFile; element LogFSOpenFile-R lands in LogFSOpenFileR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSOpenFileResponse
    
    ''' <summary>
    ''' Name maps the hyphenated element onto this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="LogFSOpenFile-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("LogFSOpenFile-R", [Namespace]:="urn:OPENcontrol")>  _
    Public LogFSOpenFileR As LogFSOpenFileR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LogFSOpenFileR As LogFSOpenFileR)
        MyBase.New
        Me.LogFSOpenFileR = LogFSOpenFileR
    End Sub
End Class

''' <summary>
''' Request message for LogFSCloseFile, carrying one body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSCloseFileRequest
    
    ''' <summary>
    ''' No Name: the element is LogFSCloseFile.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public LogFSCloseFile As LogFSCloseFile
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal LogFSCloseFile As LogFSCloseFile)
        MyBase.New
        Me.LogFSCloseFile = LogFSCloseFile
    End Sub
End Class

''' <summary>
''' Reply message for LogFSCloseFile, holding the decoded LogFSCloseFile-R element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSCloseFileResponse
    
    ''' <summary>
    ''' Explicit Name on both attributes, since the element name is hyphenated.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="LogFSCloseFile-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("LogFSCloseFile-R", [Namespace]:="urn:OPENcontrol")>  _
    Public LogFSCloseFileR As LogFSCloseFileR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LogFSCloseFileR As LogFSCloseFileR)
        MyBase.New
        Me.LogFSCloseFileR = LogFSCloseFileR
    End Sub
End Class

''' <summary>
''' Request message for LogFSWriteRecord, with a single body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSWriteRecordRequest
    
    ''' <summary>
    ''' Element LogFSWriteRecord takes the field's name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public LogFSWriteRecord As LogFSWriteRecord
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that sets the body in one step.
    ''' </summary>
    Public Sub New(ByVal LogFSWriteRecord As LogFSWriteRecord)
        MyBase.New
        Me.LogFSWriteRecord = LogFSWriteRecord
    End Sub
End Class

''' <summary>
''' Reply message for LogFSWriteRecord; element LogFSWriteRecord-R fills LogFSWriteRecordR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSWriteRecordResponse
    
    ''' <summary>
    ''' Both attributes name LogFSWriteRecord-R explicitly.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="LogFSWriteRecord-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("LogFSWriteRecord-R", [Namespace]:="urn:OPENcontrol")>  _
    Public LogFSWriteRecordR As LogFSWriteRecordR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LogFSWriteRecordR As LogFSWriteRecordR)
        MyBase.New
        Me.LogFSWriteRecordR = LogFSWriteRecordR
    End Sub
End Class

''' <summary>
''' Outgoing message of LogFSReadRecord: one body object under element LogFSReadRecord.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSReadRecordRequest
    
    ''' <summary>
    ''' Order 0, the only body member, named after the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public LogFSReadRecord As LogFSReadRecord
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument as the body; Nothing leaves no body object.
    ''' </summary>
    Public Sub New(ByVal LogFSReadRecord As LogFSReadRecord)
        MyBase.New
        Me.LogFSReadRecord = LogFSReadRecord
    End Sub
End Class

''' <summary>
''' Reply message for LogFSReadRecord, read from element LogFSReadRecord-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class LogFSReadRecordResponse
    
    ''' <summary>
    ''' Name bridges the hyphenated element and the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="LogFSReadRecord-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("LogFSReadRecord-R", [Namespace]:="urn:OPENcontrol")>  _
    Public LogFSReadRecordR As LogFSReadRecordR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal LogFSReadRecordR As LogFSReadRecordR)
        MyBase.New
        Me.LogFSReadRecordR = LogFSReadRecordR
    End Sub
End Class

''' <summary>
''' Request message for ReadRemapDefinitions, wrapping one body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ReadRemapDefinitionsRequest
    
    ''' <summary>
    ''' Renaming this field renames element ReadRemapDefinitions.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public ReadRemapDefinitions As ReadRemapDefinitions
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body field from the argument.
    ''' </summary>
    Public Sub New(ByVal ReadRemapDefinitions As ReadRemapDefinitions)
        MyBase.New
        Me.ReadRemapDefinitions = ReadRemapDefinitions
    End Sub
End Class

''' <summary>
''' Reply message for ReadRemapDefinitions; element ReadRemapDefinitions-R lands in
''' ReadRemapDefinitionsR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class ReadRemapDefinitionsResponse
    
    ''' <summary>
    ''' Both attributes give the hyphenated name and must agree.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="ReadRemapDefinitions-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("ReadRemapDefinitions-R", [Namespace]:="urn:OPENcontrol")>  _
    Public ReadRemapDefinitionsR As ReadRemapDefinitionsR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal ReadRemapDefinitionsR As ReadRemapDefinitionsR)
        MyBase.New
        Me.ReadRemapDefinitionsR = ReadRemapDefinitionsR
    End Sub
End Class

''' <summary>
''' Request message for WriteRemapDefinitions, with one body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class WriteRemapDefinitionsRequest
    
    ''' <summary>
    ''' No Name given; element WriteRemapDefinitions follows the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public WriteRemapDefinitions As WriteRemapDefinitions
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal WriteRemapDefinitions As WriteRemapDefinitions)
        MyBase.New
        Me.WriteRemapDefinitions = WriteRemapDefinitions
    End Sub
End Class

''' <summary>
''' Reply message for WriteRemapDefinitions, holding the decoded WriteRemapDefinitions-R element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class WriteRemapDefinitionsResponse
    
    ''' <summary>
    ''' Name maps WriteRemapDefinitions-R to this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="WriteRemapDefinitions-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("WriteRemapDefinitions-R", [Namespace]:="urn:OPENcontrol")>  _
    Public WriteRemapDefinitionsR As WriteRemapDefinitionsR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal WriteRemapDefinitionsR As WriteRemapDefinitionsR)
        MyBase.New
        Me.WriteRemapDefinitionsR = WriteRemapDefinitionsR
    End Sub
End Class

''' <summary>
''' Outgoing message of GetServoPar: one body object under element GetServoPar.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetServoParRequest
    
    ''' <summary>
    ''' Order 0: the first and only body part; element named after the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetServoPar As GetServoPar
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that fills the body field.
    ''' </summary>
    Public Sub New(ByVal GetServoPar As GetServoPar)
        MyBase.New
        Me.GetServoPar = GetServoPar
    End Sub
End Class

''' <summary>
''' Reply message for GetServoPar; element GetServoPar-R fills GetServoParR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetServoParResponse
    
    ''' <summary>
    ''' Explicit Name because of the hyphen.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetServoPar-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetServoPar-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetServoParR As GetServoParR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetServoParR As GetServoParR)
        MyBase.New
        Me.GetServoParR = GetServoParR
    End Sub
End Class

''' <summary>
''' Request message for SetServoPar, carrying one body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetServoParRequest
    
    ''' <summary>
    ''' Element SetServoPar in urn:OPENcontrol, after the field name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public SetServoPar As SetServoPar
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument as the body; Nothing leaves it unset.
    ''' </summary>
    Public Sub New(ByVal SetServoPar As SetServoPar)
        MyBase.New
        Me.SetServoPar = SetServoPar
    End Sub
End Class

''' <summary>
''' Reply message for SetServoPar, read from element SetServoPar-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetServoParResponse
    
    ''' <summary>
    ''' Both attributes map SetServoPar-R to this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SetServoPar-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("SetServoPar-R", [Namespace]:="urn:OPENcontrol")>  _
    Public SetServoParR As SetServoParR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SetServoParR As SetServoParR)
        MyBase.New
        Me.SetServoParR = SetServoParR
    End Sub
End Class

''' <summary>
''' Request message for GetCNCRegKey, with a single body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetCNCRegKeyRequest
    
    ''' <summary>
    ''' No Name: the element is GetCNCRegKey.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetCNCRegKey As GetCNCRegKey
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body field from the argument.
    ''' </summary>
    Public Sub New(ByVal GetCNCRegKey As GetCNCRegKey)
        MyBase.New
        Me.GetCNCRegKey = GetCNCRegKey
    End Sub
End Class

''' <summary>
''' Reply message for GetCNCRegKey; element GetCNCRegKey-R lands in GetCNCRegKeyR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetCNCRegKeyResponse
    
    ''' <summary>
    ''' Name carries the hyphenated element name on both attributes.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetCNCRegKey-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetCNCRegKey-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetCNCRegKeyR As GetCNCRegKeyR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetCNCRegKeyR As GetCNCRegKeyR)
        MyBase.New
        Me.GetCNCRegKeyR = GetCNCRegKeyR
    End Sub
End Class

''' <summary>
''' Outgoing message of SetIpAddress: one body object under an element of the same name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetIpAddressRequest
    
    ''' <summary>
    ''' Order 0, the only body member; element name from the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public SetIpAddress As SetIpAddress
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the given body object; Nothing leaves the field Nothing.
    ''' </summary>
    Public Sub New(ByVal SetIpAddress As SetIpAddress)
        MyBase.New
        Me.SetIpAddress = SetIpAddress
    End Sub
End Class

''' <summary>
''' Reply message for SetIpAddress, holding the decoded SetIpAddress-R element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SetIpAddressResponse
    
    ''' <summary>
    ''' Both attributes give SetIpAddress-R explicitly and must stay in step.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SetIpAddress-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("SetIpAddress-R", [Namespace]:="urn:OPENcontrol")>  _
    Public SetIpAddressR As SetIpAddressR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SetIpAddressR As SetIpAddressR)
        MyBase.New
        Me.SetIpAddressR = SetIpAddressR
    End Sub
End Class

''' <summary>
''' Request message for GetProcInInput, wrapping one body object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetProcInInputRequest
    
    ''' <summary>
    ''' Renaming this field would rename element GetProcInInput.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public GetProcInInput As GetProcInInput
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience overload that sets the body in one step.
    ''' </summary>
    Public Sub New(ByVal GetProcInInput As GetProcInInput)
        MyBase.New
        Me.GetProcInInput = GetProcInInput
    End Sub
End Class

''' <summary>
''' Reply message for GetProcInInput; element GetProcInInput-R fills GetProcInInputR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class GetProcInInputResponse
    
    ''' <summary>
    ''' Name bridges the hyphenated element and the field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetProcInInput-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("GetProcInInput-R", [Namespace]:="urn:OPENcontrol")>  _
    Public GetProcInInputR As GetProcInInputR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal GetProcInInputR As GetProcInInputR)
        MyBase.New
        Me.GetProcInInputR = GetProcInInputR
    End Sub
End Class

''' <summary>
''' Request message for SndProcInpData, with one body part and no headers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SndProcInpDataRequest
    
    ''' <summary>
    ''' Element SndProcInpData takes the field's name in urn:OPENcontrol.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute([Namespace]:="urn:OPENcontrol")>  _
    Public SndProcInpData As SndProcInpData
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument as the body; Nothing leaves no body object.
    ''' </summary>
    Public Sub New(ByVal SndProcInpData As SndProcInpData)
        MyBase.New
        Me.SndProcInpData = SndProcInpData
    End Sub
End Class

''' <summary>
''' Reply message for SndProcInpData, read from element SndProcInpData-R.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class SndProcInpDataResponse
    
    ''' <summary>
    ''' Explicit Name on both attributes, since the field name cannot contain the hyphen.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Name:="SndProcInpData-R", [Namespace]:="urn:OPENcontrol", Order:=0),  _
     System.Xml.Serialization.XmlElementAttribute("SndProcInpData-R", [Namespace]:="urn:OPENcontrol")>  _
    Public SndProcInpDataR As SndProcInpDataR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal SndProcInpDataR As SndProcInpDataR)
        MyBase.New
        Me.SndProcInpDataR = SndProcInpDataR
    End Sub
End Class

End Namespace
