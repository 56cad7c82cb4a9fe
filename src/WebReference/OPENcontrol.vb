Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebReference
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="OPENcontrol", [Namespace]:="OPENcontrol.wsdl")>  _
    Partial Public Class OPENcontrol
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each field holds one SendOrPostCallback, a delegate that takes a single Object and is
        ''' run through a SynchronizationContext. A handler reached through one of these therefore
        ''' runs on the thread that context dispatches to, which need not be the thread that carried
        ''' out the HTTP exchange. Every field is Nothing until something assigns it, so code that
        ''' reads one must not assume a delegate is already there.
        ''' </summary>
        Private BootPhaseEnquiryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Each OPENcontrol object has its own copy of this field, so two proxies never share a
        ''' BootReboot callback. The public event BootRebootCompleted, typed
        ''' BootRebootCompletedEventHandler, is declared further down under the same operation name.
        ''' </summary>
        Private BootRebootOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This field holds at most one delegate at a time, and assigning a new SendOrPostCallback
        ''' replaces the old one instead of adding to it. The BootShutDownCompleted event declared
        ''' below differs: it can carry several handlers at once.
        ''' </summary>
        Private BootShutDownOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The field is Private and the class is Partial, so any part of OPENcontrol can read or
        ''' assign it, while no other type can. Its same-named public event is BootModeCompleted.
        ''' </summary>
        Private BootModeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SendOrPostCallback is a Sub that takes a single Object and returns nothing. Whatever a
        ''' GetHWKey completion carries must therefore travel inside that one state argument.
        ''' </summary>
        Private GetHWKeyOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' There is one field per operation, not per call. Every ReadVarWord request in flight on
        ''' the same proxy sees whichever delegate this field holds at that moment.
        ''' </summary>
        Private ReadVarWordOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Kept apart from the ReadVarWord field, so a word read and a double read pending together
        ''' each stay tied to their own delegate.
        ''' </summary>
        Private ReadVarDoubleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the write-side partner of ReadVarWordOperationCompleted. Its public event
        ''' WriteVarWordCompleted uses WriteVarWordCompletedEventHandler.
        ''' </summary>
        Private WriteVarWordOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A separate field from WriteVarWord, so a WriteVarWord completion and a WriteVarWordBit
        ''' completion are never bound to the same delegate.
        ''' </summary>
        Private WriteVarWordBitOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the Double counterpart of the WriteVarWord field. The read side for the same
        ''' type is ReadVarDoubleOperationCompleted, declared just above.
        ''' </summary>
        Private WriteVarDoubleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Text reads get their own field, separate from the Word and Double reads. The matching
        ''' event is ReadVarTextCompleted.
        ''' </summary>
        Private ReadVarTextOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Closes the run of unnamed variable fields. Word, Double and Text each have one read
        ''' field and one write field, and only Word has the extra bit-write field.
        ''' </summary>
        Private WriteVarTextOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The named-variable reads and writes come as two runs in the same type order: Bool, Byte,
        ''' Short, Word, Long, Dword, Double, String. A type added to one run needs its counterpart
        ''' in the other run and a matching event, or the read and write sides stop being symmetric.
        ''' </summary>
        Private ReadNamedVarBoolOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the Byte entry of the read run, following Bool. Its event,
        ''' ReadNamedVarByteCompleted, uses a handler type of its own, not one shared with the other
        ''' sizes.
        ''' </summary>
        Private ReadNamedVarByteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The Short read sits between Byte and Word in the read run, and the same position holds
        ''' in the write run below.
        ''' </summary>
        Private ReadNamedVarShortOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The named Word read is a different field from ReadVarWordOperationCompleted higher up.
        ''' The two word reads never share a callback.
        ''' </summary>
        Private ReadNamedVarWordOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the Long entry of the read run. It pairs with
        ''' WriteNamedVarLongOperationCompleted on the write side.
        ''' </summary>
        Private ReadNamedVarLongOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the Dword entry of the read run, separate from Long. A signed and an unsigned
        ''' 32-bit read pending together keep distinct delegates.
        ''' </summary>
        Private ReadNamedVarDwordOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The named Double read is independent of ReadVarDoubleOperationCompleted. Its event is
        ''' ReadNamedVarDoubleCompleted.
        ''' </summary>
        Private ReadNamedVarDoubleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The String read is the last of the eight read fields. The next field starts the write
        ''' run again at Bool.
        ''' </summary>
        Private ReadNamedVarStringOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the first write field, for Bool. Its read partner,
        ''' ReadNamedVarBoolOperationCompleted, carries the summary that describes both runs.
        ''' </summary>
        Private WriteNamedVarBoolOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the Byte write. It matches the read run's second entry, and its event is
        ''' WriteNamedVarByteCompleted.
        ''' </summary>
        Private WriteNamedVarByteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the Short write. It is an instance field, so each proxy keeps its own.
        ''' </summary>
        Private WriteNamedVarShortOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The named Word write is separate from the unnamed WriteVarWord and WriteVarWordBit
        ''' fields.
        ''' </summary>
        Private WriteNamedVarWordOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the Long write. Its event type is WriteNamedVarLongCompletedEventHandler.
        ''' </summary>
        Private WriteNamedVarLongOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the Dword write, kept distinct from the Long write, which mirrors the read side.
        ''' </summary>
        Private WriteNamedVarDwordOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the Double write. It is independent of the unnamed
        ''' WriteVarDoubleOperationCompleted.
        ''' </summary>
        Private WriteNamedVarDoubleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The String write ends the write run. With it each of the eight types has exactly one
        ''' read field and one write field.
        ''' </summary>
        Private WriteNamedVarStringOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Warning messages have only a read field here, with no write partner. Their event is
        ''' ReadWarningMsgCompleted.
        ''' </summary>
        Private ReadWarningMsgOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Every table operation from here on has its own completion field. A Get and a Set on the
        ''' same table do not share a callback, so their completions stay separate even when both
        ''' are pending on the same proxy.
        ''' </summary>
        Private ResetSingleTableIIOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Locking has its own delegate, apart from the unlocking field below.
        ''' </summary>
        Private LockTableIIOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Unlock completes through this field alone. Nothing in these declarations links it to a
        ''' lock that is still pending, so a caller pairing them must order the calls itself.
        ''' </summary>
        Private UnLockTableIIOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This starts the six Get and Set pairs for table records: Origin, Tool, Offset, User,
        ''' Magazine and Pocket, each declared Get first.
        ''' </summary>
        Private GetOriginTabRecordIIOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the Set half of the Origin pair. Its event is SetOriginTabRecordIICompleted.
        ''' </summary>
        Private SetOriginTabRecordIIOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the Get half of the Tool pair. It is separate from the ToolSearch fields further
        ''' on.
        ''' </summary>
        Private GetToolTabRecordIIOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the Set half of the Tool pair, with SetToolTabRecordIICompletedEventHandler as
        ''' its event type.
        ''' </summary>
        Private SetToolTabRecordIIOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the Get half of the Offset pair.
        ''' </summary>
        Private GetOffsetTabRecordIIOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the Set half of the Offset pair. It is an instance field like the rest, so it is
        ''' not shared across proxies.
        ''' </summary>
        Private SetOffsetTabRecordIIOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the Get half of the User pair.
        ''' </summary>
        Private GetUserTabRecordIIOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the Set half of the User pair.
        ''' </summary>
        Private SetUserTabRecordIIOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the Get half of the Magazine pair. It is distinct from
        ''' MagConfigurePocketsOperationCompleted.
        ''' </summary>
        Private GetMagazineTabRecordIIOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the Set half of the Magazine pair.
        ''' </summary>
        Private SetMagazineTabRecordIIOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the Get half of the Pocket pair. It is separate from the PocketSearch,
        ''' PocketClosest and PocketNearest fields.
        ''' </summary>
        Private GetPocketTabRecordIIOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The Set half of the Pocket pair ends the six table-record pairs.
        ''' </summary>
        Private SetPocketTabRecordIIOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Saving all tables has its own field, apart from SaveSingleTable below.
        ''' </summary>
        Private SaveTablesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Restoring one table is kept apart from saving one table. Each has its own event.
        ''' </summary>
        Private RestoreSingleTableOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the single-table save, distinct from the SaveTables field above.
        ''' </summary>
        Private SaveSingleTableOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backup-memory save and restore each get a field. This one is the save half.
        ''' </summary>
        Private SaveBackupMemoryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the restore half of the backup-memory pair. Its event is
        ''' RestoreBackupMemoryCompleted.
        ''' </summary>
        Private RestoreBackupMemoryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This starts the four tool searches: plain, Life, Dir and LifeDir. Each has a field and
        ''' an event of its own.
        ''' </summary>
        Private ToolSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the Life variant, separate from the plain search.
        ''' </summary>
        Private ToolSearchLifeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the Dir variant. Its event type is ToolSearchDirCompletedEventHandler.
        ''' </summary>
        Private ToolSearchDirOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The LifeDir variant is a fourth field, not a reuse of the Life or Dir field.
        ''' </summary>
        Private ToolSearchLifeDirOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The same-family query has its own callback. Its event is ToolSameFamilyCompleted.
        ''' </summary>
        Private ToolSameFamilyOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Tool load and unload are separate fields. This one is the load.
        ''' </summary>
        Private ToolLoadOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the unload, independent of the ToolLoad field.
        ''' </summary>
        Private ToolUnloadOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This starts the three pocket queries: Search, Closest and Nearest.
        ''' </summary>
        Private PocketSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The Closest query gets its own delegate.
        ''' </summary>
        Private PocketClosestOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The Nearest query is distinct from Closest, even though both are pocket lookups.
        ''' </summary>
        Private PocketNearestOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The tool-life operation has its own field, separate from ToolSearchLife above.
        ''' </summary>
        Private ToolLifeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Loading a table from a file completes here, not through the Restore or Save fields.
        ''' </summary>
        Private LoadTableFromFileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the last field of the table group. Its event is MagConfigurePocketsCompleted.
        ''' </summary>
        Private MagConfigurePocketsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cycle, SyncroCycle, Reset and Hold each have a separate callback. Each of these commands
        ''' reports completion only through its own field and event, never through another one's.
        ''' </summary>
        Private CycleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The SyncroCycle field is distinct from the Cycle field declared just above.
        ''' </summary>
        Private SyncroCycleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Reset gets its own delegate, distinct from Cycle, SyncroCycle and Hold.
        ''' </summary>
        Private ResetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Hold ends the four commands described in the summary above.
        ''' </summary>
        Private HoldOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This starts the four override setters: FeedMan, FeedRate, FeedRapid and SpeedRate.
        ''' </summary>
        Private SetFeedManOverOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Feed-rate override, with event SetFeedRateOverCompleted.
        ''' </summary>
        Private SetFeedRateOverOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Rapid override is its own field, apart from the other feed overrides.
        ''' </summary>
        Private SetFeedRapidOverOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Speed-rate override is the last of the four override setters.
        ''' </summary>
        Private SetSpeedRateOverOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Manual movement direction has its own callback. Its event type is
        ''' SetManMovDirectionCompletedEventHandler.
        ''' </summary>
        Private SetManMovDirectionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This starts a run of Get and Set pairs: JOG, RCM, CYCTIME, ProcVarWord and
        ''' ProcVarDouble. UAS has only a Set field.
        ''' </summary>
        Private GetVarJOGOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the Set half of the JOG pair.
        ''' </summary>
        Private SetVarJOGOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UAS appears with a Set field only, and no Get field is declared among these.
        ''' </summary>
        Private SetVarUASOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the Get half of the RCM pair.
        ''' </summary>
        Private GetVarRCMOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the Set half of the RCM pair.
        ''' </summary>
        Private SetVarRCMOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the Get half of the CYCTIME pair.
        ''' </summary>
        Private GetVarCYCTIMEOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the Set half of the CYCTIME pair. Its event is SetVarCYCTIMECompleted.
        ''' </summary>
        Private SetVarCYCTIMEOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The process Word read is separate from both ReadVarWord and ReadNamedVarWord.
        ''' </summary>
        Private GetProcVarWordOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The process Word write has its own field.
        ''' </summary>
        Private SetProcVarWordOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the process Double read.
        ''' </summary>
        Private GetProcVarDoubleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The process Double write ends the Get and Set run.
        ''' </summary>
        Private SetProcVarDoubleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The MDI string setter is a different field from SetMdiStringExOperationCompleted further
        ''' down.
        ''' </summary>
        Private SetMdiStringOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Setting the process mode completes only through this field.
        ''' </summary>
        Private SetProcessModeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Selecting a process and reading the selected one are two fields. This one is the select.
        ''' </summary>
        Private SelectProcessOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the read of the current selection. It has its own event,
        ''' GetSelectedProcessCompleted.
        ''' </summary>
        Private GetSelectedProcessOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Axis selection is kept apart from process selection.
        ''' </summary>
        Private SelectProcAxisOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Selecting a part program by name and selecting it from a drive are two separate
        ''' operations. This one is the plain select.
        ''' </summary>
        Private SelectPartProgramOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the from-drive select. Its event is SelectPartProgramFromDriveCompleted.
        ''' </summary>
        Private SelectPartProgramFromDriveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The active part program query is distinct from the full-path query below.
        ''' </summary>
        Private GetActivePartProgramOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The full-path variant has its own delegate.
        ''' </summary>
        Private GetActivePartProgramFullPathOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The part program line read is separate from GetPartProgramLinesExOperationCompleted
        ''' later on.
        ''' </summary>
        Private GetPartProgramLinesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The axis origin number query has its own field.
        ''' </summary>
        Private GetAxOriginNumOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The axes position read, with event GetAxesPositionCompleted.
        ''' </summary>
        Private GetAxesPositionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' NcInfo1 and NcInfo2 are separate fields. This one is for NcInfo1.
        ''' </summary>
        Private GetNcInfo1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the field for NcInfo2.
        ''' </summary>
        Private GetNcInfo2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The tool names query completes here.
        ''' </summary>
        Private GetToolNamesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The process status read has its own field.
        ''' </summary>
        Private GetProcessStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The block number read, typed like every other field here as SendOrPostCallback.
        ''' </summary>
        Private GetBlkNumOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The error message read is distinct from ReadCurrentErrorMsg and ReadHistoryErrorMsg
        ''' further on.
        ''' </summary>
        Private ReadErrMsgOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The part program message read gets its own delegate.
        ''' </summary>
        Private ReadPartProgramMsgOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' G-code and M-code queries are separate fields. This one is for G-codes.
        ''' </summary>
        Private GetGCodeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This field is for M-codes.
        ''' </summary>
        Private GetMCodeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Skipping a program block has its own callback.
        ''' </summary>
        Private SkipPProgBlockOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Ese and EseEx are two distinct fields, so the Ex form never completes through this one.
        ''' </summary>
        Private EseOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the Ex form, with event EseExCompleted.
        ''' </summary>
        Private EseExOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Exe is separate from both Ese fields.
        ''' </summary>
        Private ExeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Axes referencing has its own field.
        ''' </summary>
        Private AxesRefOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This starts the four Dnc fields: Init, Data, Eof and Stop. Each completes on its own, so
        ''' a caller has to order them itself.
        ''' </summary>
        Private DncInitOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This field is for Dnc data.
        ''' </summary>
        Private DncDataOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This field is for Dnc end-of-file.
        ''' </summary>
        Private DncEofOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This field is for Dnc stop. It is the last of the four.
        ''' </summary>
        Private DncStopOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The axes info read, with event GetAxesInfo3Completed.
        ''' </summary>
        Private GetAxesInfo3OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The code number query has its own delegate.
        ''' </summary>
        Private GetCodeNumberOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The options query completes here.
        ''' </summary>
        Private GetOptionsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Date and time get and set are separate fields. This one is the get.
        ''' </summary>
        Private GetDateTimeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the set half, with event SetDateTimeCompleted.
        ''' </summary>
        Private SetDateTimeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The serial number read ends this block of device queries.
        ''' </summary>
        Private GetSerialNumberOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Text and binary file transfers are separate operations in each direction, with separate
        ''' callbacks. A completion for PutFile never comes through the PutBinaryFile field, and the
        ''' same holds for the Get pair.
        ''' </summary>
        Private PutFileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the text Get, the counterpart of PutFile.
        ''' </summary>
        Private GetFileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the binary Put, the counterpart of PutFile on the text side.
        ''' </summary>
        Private PutBinaryFileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the binary Get. It completes separately from GetFile.
        ''' </summary>
        Private GetBinaryFileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The LogFS fields start here. Setting and getting the security level are two fields, and
        ''' this one is the set.
        ''' </summary>
        Private LogFSSetSecurityLevelOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the get half of the security-level pair.
        ''' </summary>
        Private LogFSGetSecurityLevelOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The long file names operation has its own callback.
        ''' </summary>
        Private LogFSLongFileNamesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The drive count query is separate from the drive list reads.
        ''' </summary>
        Private LogFSGetNumDriveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The visible drive list read is distinct from the hidden drive list field below.
        ''' </summary>
        Private LogFSGetDriveListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The hidden drive list read gets its own delegate.
        ''' </summary>
        Private LogFSGetHiddenDriveListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The drive path query, with event LogFSGetDrivePathCompleted.
        ''' </summary>
        Private LogFSGetDrivePathOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Adding and removing drives are separate fields. This one is the add.
        ''' </summary>
        Private LogFSAddDriveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the remove, independent of the add.
        ''' </summary>
        Private LogFSRemoveDriveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Reloading the drive list completes through this field only.
        ''' </summary>
        Private LogFSReloadDriveListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Directory creation is kept apart from file creation.
        ''' </summary>
        Private LogFSCreateDirOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This field is for file creation.
        ''' </summary>
        Private LogFSCreateFileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The file size query has its own delegate.
        ''' </summary>
        Private LogFSGetFileSizeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This starts the three attribute fields: Get, Set and Change.
        ''' </summary>
        Private LogFSGetFileAttribOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the Set attribute field.
        ''' </summary>
        Private LogFSSetFileAttribOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Change is a third field, distinct from Set.
        ''' </summary>
        Private LogFSChangeFileAttribOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' FindFirst, FindNext and FindClose each complete through their own field. A caller that
        ''' chains them asynchronously has to sequence the calls itself, because each completion
        ''' arrives independently.
        ''' </summary>
        Private LogFSFindFirstOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' FindNext has its own delegate, independent of FindFirst.
        ''' </summary>
        Private LogFSFindNextOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' FindClose is the last of the three search fields.
        ''' </summary>
        Private LogFSFindCloseOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' File removal is separate from directory removal.
        ''' </summary>
        Private LogFSRemoveFileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This field is for directory removal.
        ''' </summary>
        Private LogFSRemoveDirOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The rename operation has its own field.
        ''' </summary>
        Private LogFSRenameOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' File copy, with event LogFSCopyFileCompleted.
        ''' </summary>
        Private LogFSCopyFileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The info query gets its own delegate.
        ''' </summary>
        Private LogFSGetInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Open and close are separate fields. This one is the open.
        ''' </summary>
        Private LogFSOpenFileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the close, with no field shared with the open.
        ''' </summary>
        Private LogFSCloseFileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The system tick read has its own callback.
        ''' </summary>
        Private GetSysTickOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The process configuration number query completes here.
        ''' </summary>
        Private GetProcessConfNumOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The history check is distinct from the four history message reads that follow.
        ''' </summary>
        Private CheckHistoryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This starts the four history message reads: Emerg, Error, Log and Anomaly.
        ''' </summary>
        Private ReadHistoryEmergMsgOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the history error read, separate from ReadErrMsg and ReadCurrentErrorMsg.
        ''' </summary>
        Private ReadHistoryErrorMsgOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the history log read, with event ReadHistoryLogMsgCompleted.
        ''' </summary>
        Private ReadHistoryLogMsgOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The history anomaly read ends the history group.
        ''' </summary>
        Private ReadHistoryAnomalyMsgOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This starts the three current message reads: Error, Emerg and Anomaly. Log has no
        ''' current counterpart here.
        ''' </summary>
        Private ReadCurrentErrorMsgOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the current emergency read.
        ''' </summary>
        Private ReadCurrentEmergMsgOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the current anomaly read.
        ''' </summary>
        Private ReadCurrentAnomalyMsgOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The PTech sizes query is separate from the PTech load.
        ''' </summary>
        Private GetPTechSizesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This field is for the PTech load.
        ''' </summary>
        Private LoadPTechOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The marker info query has its own delegate.
        ''' </summary>
        Private GetMarkerInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Part program management completes here, apart from the Select and Get part program
        ''' fields.
        ''' </summary>
        Private ManagePartProgramOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Record write and read are separate LogFS fields. This one is the write.
        ''' </summary>
        Private LogFSWriteRecordOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the read half of the record pair.
        ''' </summary>
        Private LogFSReadRecordOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Remap definitions have a read field and a write field. This one is the read.
        ''' </summary>
        Private ReadRemapDefinitionsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the write half of the remap pair.
        ''' </summary>
        Private WriteRemapDefinitionsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Servo parameters are split into a get field and a set field. This one is the get.
        ''' </summary>
        Private GetServoParOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the set half of the servo pair.
        ''' </summary>
        Private SetServoParOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The registration key query has its own callback.
        ''' </summary>
        Private GetCNCRegKeyOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Security data has Get and Set fields. This one is the get.
        ''' </summary>
        Private GetSecurityDataOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the set half, with event SetSecurityDataCompleted.
        ''' </summary>
        Private SetSecurityDataOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Setting the IP address completes only through this field.
        ''' </summary>
        Private SetIpAddressOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The process input query is distinct from SndProcInpData below.
        ''' </summary>
        Private GetProcInInputOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Sending process input data has its own delegate.
        ''' </summary>
        Private SndProcInpDataOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The Ex line read is separate from GetPartProgramLinesOperationCompleted.
        ''' </summary>
        Private GetPartProgramLinesExOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The Ex MDI setter is separate from SetMdiStringOperationCompleted.
        ''' </summary>
        Private SetMdiStringExOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The expiry data query is distinct from the remaining-time query.
        ''' </summary>
        Private GetExpireDataOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This field is for the remaining-time query.
        ''' </summary>
        Private GetRemainingTimeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' User key generation and activation key writing are two fields. This one is the
        ''' generation.
        ''' </summary>
        Private GenerateUserKeyOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the activation key write.
        ''' </summary>
        Private WriteActivationKeyOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The custom events query has its own field and event.
        ''' </summary>
        Private GetAvailableCustomEventsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The monitoring operations (open and close channel, add and delete variable, start and
        ''' stop sampling, and the Get reads) each have an independent callback. Nothing in these
        ''' declarations orders one completion relative to another.
        ''' </summary>
        Private MonOpenChannelOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Closing a channel is independent of opening one.
        ''' </summary>
        Private MonCloseChannelOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Adding a monitored variable has its own field.
        ''' </summary>
        Private MonAddVariableOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Deleting a monitored variable is the last SendOrPostCallback field in the class.
        ''' </summary>
        Private MonDeleteVariableOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is a plain Boolean field of the proxy, separate from the inherited credential
        ''' properties. Like every Boolean field it starts as False, and nothing in this declaration
        ''' sets it.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Event BootPhaseEnquiryCompleted As BootPhaseEnquiryCompletedEventHandler
        
        '''<remarks/>
        Public Event BootRebootCompleted As BootRebootCompletedEventHandler
        
        '''<remarks/>
        Public Event BootShutDownCompleted As BootShutDownCompletedEventHandler
        
        '''<remarks/>
        Public Event BootModeCompleted As BootModeCompletedEventHandler
        
        '''<remarks/>
        Public Event GetHWKeyCompleted As GetHWKeyCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadVarWordCompleted As ReadVarWordCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadVarDoubleCompleted As ReadVarDoubleCompletedEventHandler
        
        '''<remarks/>
        Public Event WriteVarWordCompleted As WriteVarWordCompletedEventHandler
        
        '''<remarks/>
        Public Event WriteVarWordBitCompleted As WriteVarWordBitCompletedEventHandler
        
        '''<remarks/>
        Public Event WriteVarDoubleCompleted As WriteVarDoubleCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadVarTextCompleted As ReadVarTextCompletedEventHandler
        
        '''<remarks/>
        Public Event WriteVarTextCompleted As WriteVarTextCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadNamedVarBoolCompleted As ReadNamedVarBoolCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadNamedVarByteCompleted As ReadNamedVarByteCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadNamedVarShortCompleted As ReadNamedVarShortCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadNamedVarWordCompleted As ReadNamedVarWordCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadNamedVarLongCompleted As ReadNamedVarLongCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadNamedVarDwordCompleted As ReadNamedVarDwordCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadNamedVarDoubleCompleted As ReadNamedVarDoubleCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadNamedVarStringCompleted As ReadNamedVarStringCompletedEventHandler
        
        '''<remarks/>
        Public Event WriteNamedVarBoolCompleted As WriteNamedVarBoolCompletedEventHandler
        
        '''<remarks/>
        Public Event WriteNamedVarByteCompleted As WriteNamedVarByteCompletedEventHandler
        
        '''<remarks/>
        Public Event WriteNamedVarShortCompleted As WriteNamedVarShortCompletedEventHandler
        
        '''<remarks/>
        Public Event WriteNamedVarWordCompleted As WriteNamedVarWordCompletedEventHandler
        
        '''<remarks/>
        Public Event WriteNamedVarLongCompleted As WriteNamedVarLongCompletedEventHandler
        
        '''<remarks/>
        Public Event WriteNamedVarDwordCompleted As WriteNamedVarDwordCompletedEventHandler
        
        '''<remarks/>
        Public Event WriteNamedVarDoubleCompleted As WriteNamedVarDoubleCompletedEventHandler
        
        '''<remarks/>
        Public Event WriteNamedVarStringCompleted As WriteNamedVarStringCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadWarningMsgCompleted As ReadWarningMsgCompletedEventHandler
        
        '''<remarks/>
        Public Event ResetSingleTableIICompleted As ResetSingleTableIICompletedEventHandler
        
        '''<remarks/>
        Public Event LockTableIICompleted As LockTableIICompletedEventHandler
        
        '''<remarks/>
        Public Event UnLockTableIICompleted As UnLockTableIICompletedEventHandler
        
        '''<remarks/>
        Public Event GetOriginTabRecordIICompleted As GetOriginTabRecordIICompletedEventHandler
        
        '''<remarks/>
        Public Event SetOriginTabRecordIICompleted As SetOriginTabRecordIICompletedEventHandler
        
        '''<remarks/>
        Public Event GetToolTabRecordIICompleted As GetToolTabRecordIICompletedEventHandler
        
        '''<remarks/>
        Public Event SetToolTabRecordIICompleted As SetToolTabRecordIICompletedEventHandler
        
        '''<remarks/>
        Public Event GetOffsetTabRecordIICompleted As GetOffsetTabRecordIICompletedEventHandler
        
        '''<remarks/>
        Public Event SetOffsetTabRecordIICompleted As SetOffsetTabRecordIICompletedEventHandler
        
        '''<remarks/>
        Public Event GetUserTabRecordIICompleted As GetUserTabRecordIICompletedEventHandler
        
        '''<remarks/>
        Public Event SetUserTabRecordIICompleted As SetUserTabRecordIICompletedEventHandler
        
        '''<remarks/>
        Public Event GetMagazineTabRecordIICompleted As GetMagazineTabRecordIICompletedEventHandler
        
        '''<remarks/>
        Public Event SetMagazineTabRecordIICompleted As SetMagazineTabRecordIICompletedEventHandler
        
        '''<remarks/>
        Public Event GetPocketTabRecordIICompleted As GetPocketTabRecordIICompletedEventHandler
        
        '''<remarks/>
        Public Event SetPocketTabRecordIICompleted As SetPocketTabRecordIICompletedEventHandler
        
        '''<remarks/>
        Public Event SaveTablesCompleted As SaveTablesCompletedEventHandler
        
        '''<remarks/>
        Public Event RestoreSingleTableCompleted As RestoreSingleTableCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveSingleTableCompleted As SaveSingleTableCompletedEventHandler
        
        '''<remarks/>
        Public Event SaveBackupMemoryCompleted As SaveBackupMemoryCompletedEventHandler
        
        '''<remarks/>
        Public Event RestoreBackupMemoryCompleted As RestoreBackupMemoryCompletedEventHandler
        
        '''<remarks/>
        Public Event ToolSearchCompleted As ToolSearchCompletedEventHandler
        
        '''<remarks/>
        Public Event ToolSearchLifeCompleted As ToolSearchLifeCompletedEventHandler
        
        '''<remarks/>
        Public Event ToolSearchDirCompleted As ToolSearchDirCompletedEventHandler
        
        '''<remarks/>
        Public Event ToolSearchLifeDirCompleted As ToolSearchLifeDirCompletedEventHandler
        
        '''<remarks/>
        Public Event ToolSameFamilyCompleted As ToolSameFamilyCompletedEventHandler
        
        '''<remarks/>
        Public Event ToolLoadCompleted As ToolLoadCompletedEventHandler
        
        '''<remarks/>
        Public Event ToolUnloadCompleted As ToolUnloadCompletedEventHandler
        
        '''<remarks/>
        Public Event PocketSearchCompleted As PocketSearchCompletedEventHandler
        
        '''<remarks/>
        Public Event PocketClosestCompleted As PocketClosestCompletedEventHandler
        
        '''<remarks/>
        Public Event PocketNearestCompleted As PocketNearestCompletedEventHandler
        
        '''<remarks/>
        Public Event ToolLifeCompleted As ToolLifeCompletedEventHandler
        
        '''<remarks/>
        Public Event LoadTableFromFileCompleted As LoadTableFromFileCompletedEventHandler
        
        '''<remarks/>
        Public Event MagConfigurePocketsCompleted As MagConfigurePocketsCompletedEventHandler
        
        '''<remarks/>
        Public Event CycleCompleted As CycleCompletedEventHandler
        
        '''<remarks/>
        Public Event SyncroCycleCompleted As SyncroCycleCompletedEventHandler
        
        '''<remarks/>
        Public Event ResetCompleted As ResetCompletedEventHandler
        
        '''<remarks/>
        Public Event HoldCompleted As HoldCompletedEventHandler
        
        '''<remarks/>
        Public Event SetFeedManOverCompleted As SetFeedManOverCompletedEventHandler
        
        '''<remarks/>
        Public Event SetFeedRateOverCompleted As SetFeedRateOverCompletedEventHandler
        
        '''<remarks/>
        Public Event SetFeedRapidOverCompleted As SetFeedRapidOverCompletedEventHandler
        
        '''<remarks/>
        Public Event SetSpeedRateOverCompleted As SetSpeedRateOverCompletedEventHandler
        
        '''<remarks/>
        Public Event SetManMovDirectionCompleted As SetManMovDirectionCompletedEventHandler
        
        '''<remarks/>
        Public Event GetVarJOGCompleted As GetVarJOGCompletedEventHandler
        
        '''<remarks/>
        Public Event SetVarJOGCompleted As SetVarJOGCompletedEventHandler
        
        '''<remarks/>
        Public Event SetVarUASCompleted As SetVarUASCompletedEventHandler
        
        '''<remarks/>
        Public Event GetVarRCMCompleted As GetVarRCMCompletedEventHandler
        
        '''<remarks/>
        Public Event SetVarRCMCompleted As SetVarRCMCompletedEventHandler
        
        '''<remarks/>
        Public Event GetVarCYCTIMECompleted As GetVarCYCTIMECompletedEventHandler
        
        '''<remarks/>
        Public Event SetVarCYCTIMECompleted As SetVarCYCTIMECompletedEventHandler
        
        '''<remarks/>
        Public Event GetProcVarWordCompleted As GetProcVarWordCompletedEventHandler
        
        '''<remarks/>
        Public Event SetProcVarWordCompleted As SetProcVarWordCompletedEventHandler
        
        '''<remarks/>
        Public Event GetProcVarDoubleCompleted As GetProcVarDoubleCompletedEventHandler
        
        '''<remarks/>
        Public Event SetProcVarDoubleCompleted As SetProcVarDoubleCompletedEventHandler
        
        '''<remarks/>
        Public Event SetMdiStringCompleted As SetMdiStringCompletedEventHandler
        
        '''<remarks/>
        Public Event SetProcessModeCompleted As SetProcessModeCompletedEventHandler
        
        '''<remarks/>
        Public Event SelectProcessCompleted As SelectProcessCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSelectedProcessCompleted As GetSelectedProcessCompletedEventHandler
        
        '''<remarks/>
        Public Event SelectProcAxisCompleted As SelectProcAxisCompletedEventHandler
        
        '''<remarks/>
        Public Event SelectPartProgramCompleted As SelectPartProgramCompletedEventHandler
        
        '''<remarks/>
        Public Event SelectPartProgramFromDriveCompleted As SelectPartProgramFromDriveCompletedEventHandler
        
        '''<remarks/>
        Public Event GetActivePartProgramCompleted As GetActivePartProgramCompletedEventHandler
        
        '''<remarks/>
        Public Event GetActivePartProgramFullPathCompleted As GetActivePartProgramFullPathCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPartProgramLinesCompleted As GetPartProgramLinesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetAxOriginNumCompleted As GetAxOriginNumCompletedEventHandler
        
        '''<remarks/>
        Public Event GetAxesPositionCompleted As GetAxesPositionCompletedEventHandler
        
        '''<remarks/>
        Public Event GetNcInfo1Completed As GetNcInfo1CompletedEventHandler
        
        '''<remarks/>
        Public Event GetNcInfo2Completed As GetNcInfo2CompletedEventHandler
        
        '''<remarks/>
        Public Event GetToolNamesCompleted As GetToolNamesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetProcessStatusCompleted As GetProcessStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event GetBlkNumCompleted As GetBlkNumCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadErrMsgCompleted As ReadErrMsgCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadPartProgramMsgCompleted As ReadPartProgramMsgCompletedEventHandler
        
        '''<remarks/>
        Public Event GetGCodeCompleted As GetGCodeCompletedEventHandler
        
        '''<remarks/>
        Public Event GetMCodeCompleted As GetMCodeCompletedEventHandler
        
        '''<remarks/>
        Public Event SkipPProgBlockCompleted As SkipPProgBlockCompletedEventHandler
        
        '''<remarks/>
        Public Event EseCompleted As EseCompletedEventHandler
        
        '''<remarks/>
        Public Event EseExCompleted As EseExCompletedEventHandler
        
        '''<remarks/>
        Public Event ExeCompleted As ExeCompletedEventHandler
        
        '''<remarks/>
        Public Event AxesRefCompleted As AxesRefCompletedEventHandler
        
        '''<remarks/>
        Public Event DncInitCompleted As DncInitCompletedEventHandler
        
        '''<remarks/>
        Public Event DncDataCompleted As DncDataCompletedEventHandler
        
        '''<remarks/>
        Public Event DncEofCompleted As DncEofCompletedEventHandler
        
        '''<remarks/>
        Public Event DncStopCompleted As DncStopCompletedEventHandler
        
        '''<remarks/>
        Public Event GetAxesInfo3Completed As GetAxesInfo3CompletedEventHandler
        
        '''<remarks/>
        Public Event GetCodeNumberCompleted As GetCodeNumberCompletedEventHandler
        
        '''<remarks/>
        Public Event GetOptionsCompleted As GetOptionsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetDateTimeCompleted As GetDateTimeCompletedEventHandler
        
        '''<remarks/>
        Public Event SetDateTimeCompleted As SetDateTimeCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSerialNumberCompleted As GetSerialNumberCompletedEventHandler
        
        '''<remarks/>
        Public Event PutFileCompleted As PutFileCompletedEventHandler
        
        '''<remarks/>
        Public Event GetFileCompleted As GetFileCompletedEventHandler
        
        '''<remarks/>
        Public Event PutBinaryFileCompleted As PutBinaryFileCompletedEventHandler
        
        '''<remarks/>
        Public Event GetBinaryFileCompleted As GetBinaryFileCompletedEventHandler
        
        '''<remarks/>
        Public Event LogFSSetSecurityLevelCompleted As LogFSSetSecurityLevelCompletedEventHandler
        
        '''<remarks/>
        Public Event LogFSGetSecurityLevelCompleted As LogFSGetSecurityLevelCompletedEventHandler
        
        '''<remarks/>
        Public Event LogFSLongFileNamesCompleted As LogFSLongFileNamesCompletedEventHandler
        
        '''<remarks/>
        Public Event LogFSGetNumDriveCompleted As LogFSGetNumDriveCompletedEventHandler
        
        '''<remarks/>
        Public Event LogFSGetDriveListCompleted As LogFSGetDriveListCompletedEventHandler
        
        '''<remarks/>
        Public Event LogFSGetHiddenDriveListCompleted As LogFSGetHiddenDriveListCompletedEventHandler
        
        '''<remarks/>
        Public Event LogFSGetDrivePathCompleted As LogFSGetDrivePathCompletedEventHandler
        
        '''<remarks/>
        Public Event LogFSAddDriveCompleted As LogFSAddDriveCompletedEventHandler
        
        '''<remarks/>
        Public Event LogFSRemoveDriveCompleted As LogFSRemoveDriveCompletedEventHandler
        
        '''<remarks/>
        Public Event LogFSReloadDriveListCompleted As LogFSReloadDriveListCompletedEventHandler
        
        '''<remarks/>
        Public Event LogFSCreateDirCompleted As LogFSCreateDirCompletedEventHandler
        
        '''<remarks/>
        Public Event LogFSCreateFileCompleted As LogFSCreateFileCompletedEventHandler
        
        '''<remarks/>
        Public Event LogFSGetFileSizeCompleted As LogFSGetFileSizeCompletedEventHandler
        
        '''<remarks/>
        Public Event LogFSGetFileAttribCompleted As LogFSGetFileAttribCompletedEventHandler
        
        '''<remarks/>
        Public Event LogFSSetFileAttribCompleted As LogFSSetFileAttribCompletedEventHandler
        
        '''<remarks/>
        Public Event LogFSChangeFileAttribCompleted As LogFSChangeFileAttribCompletedEventHandler
        
        '''<remarks/>
        Public Event LogFSFindFirstCompleted As LogFSFindFirstCompletedEventHandler
        
        '''<remarks/>
        Public Event LogFSFindNextCompleted As LogFSFindNextCompletedEventHandler
        
        '''<remarks/>
        Public Event LogFSFindCloseCompleted As LogFSFindCloseCompletedEventHandler
        
        '''<remarks/>
        Public Event LogFSRemoveFileCompleted As LogFSRemoveFileCompletedEventHandler
        
        '''<remarks/>
        Public Event LogFSRemoveDirCompleted As LogFSRemoveDirCompletedEventHandler
        
        '''<remarks/>
        Public Event LogFSRenameCompleted As LogFSRenameCompletedEventHandler
        
        '''<remarks/>
        Public Event LogFSCopyFileCompleted As LogFSCopyFileCompletedEventHandler
        
        '''<remarks/>
        Public Event LogFSGetInfoCompleted As LogFSGetInfoCompletedEventHandler
        
        '''<remarks/>
        Public Event LogFSOpenFileCompleted As LogFSOpenFileCompletedEventHandler
        
        '''<remarks/>
        Public Event LogFSCloseFileCompleted As LogFSCloseFileCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSysTickCompleted As GetSysTickCompletedEventHandler
        
        '''<remarks/>
        Public Event GetProcessConfNumCompleted As GetProcessConfNumCompletedEventHandler
        
        '''<remarks/>
        Public Event CheckHistoryCompleted As CheckHistoryCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadHistoryEmergMsgCompleted As ReadHistoryEmergMsgCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadHistoryErrorMsgCompleted As ReadHistoryErrorMsgCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadHistoryLogMsgCompleted As ReadHistoryLogMsgCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadHistoryAnomalyMsgCompleted As ReadHistoryAnomalyMsgCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadCurrentErrorMsgCompleted As ReadCurrentErrorMsgCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadCurrentEmergMsgCompleted As ReadCurrentEmergMsgCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadCurrentAnomalyMsgCompleted As ReadCurrentAnomalyMsgCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPTechSizesCompleted As GetPTechSizesCompletedEventHandler
        
        '''<remarks/>
        Public Event LoadPTechCompleted As LoadPTechCompletedEventHandler
        
        '''<remarks/>
        Public Event GetMarkerInfoCompleted As GetMarkerInfoCompletedEventHandler
        
        '''<remarks/>
        Public Event ManagePartProgramCompleted As ManagePartProgramCompletedEventHandler
        
        '''<remarks/>
        Public Event LogFSWriteRecordCompleted As LogFSWriteRecordCompletedEventHandler
        
        '''<remarks/>
        Public Event LogFSReadRecordCompleted As LogFSReadRecordCompletedEventHandler
        
        '''<remarks/>
        Public Event ReadRemapDefinitionsCompleted As ReadRemapDefinitionsCompletedEventHandler
        
        '''<remarks/>
        Public Event WriteRemapDefinitionsCompleted As WriteRemapDefinitionsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetServoParCompleted As GetServoParCompletedEventHandler
        
        '''<remarks/>
        Public Event SetServoParCompleted As SetServoParCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCNCRegKeyCompleted As GetCNCRegKeyCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSecurityDataCompleted As GetSecurityDataCompletedEventHandler
        
        '''<remarks/>
        Public Event SetSecurityDataCompleted As SetSecurityDataCompletedEventHandler
        
        '''<remarks/>
        Public Event SetIpAddressCompleted As SetIpAddressCompletedEventHandler
        
        '''<remarks/>
        Public Event GetProcInInputCompleted As GetProcInInputCompletedEventHandler
        
        '''<remarks/>
        Public Event SndProcInpDataCompleted As SndProcInpDataCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPartProgramLinesExCompleted As GetPartProgramLinesExCompletedEventHandler
        
        '''<remarks/>
        Public Event SetMdiStringExCompleted As SetMdiStringExCompletedEventHandler
        
        '''<remarks/>
        Public Event GetExpireDataCompleted As GetExpireDataCompletedEventHandler
        
        '''<remarks/>
        Public Event GetRemainingTimeCompleted As GetRemainingTimeCompletedEventHandler
        
        '''<remarks/>
        Public Event GenerateUserKeyCompleted As GenerateUserKeyCompletedEventHandler
        
        '''<remarks/>
        Public Event WriteActivationKeyCompleted As WriteActivationKeyCompletedEventHandler
        
        '''<remarks/>
        Public Event GetAvailableCustomEventsCompleted As GetAvailableCustomEventsCompletedEventHandler
        
        '''<remarks/>
        Public Event MonOpenChannelCompleted As MonOpenChannelCompletedEventHandler
        
        '''<remarks/>
        Public Event MonCloseChannelCompleted As MonCloseChannelCompletedEventHandler
        
        '''<remarks/>
        Public Event MonAddVariableCompleted As MonAddVariableCompletedEventHandler
        
        '''<remarks/>
        Public Event MonDeleteVariableCompleted As MonDeleteVariableCompletedEventHandler
        
    End Class
    
End Namespace
