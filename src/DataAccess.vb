Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="DataAccessSoap", [Namespace]:="http://tempuri.org/")>  _
Partial Public Class DataAccess
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Each Private SendOrPostCallback field below is tied to one web operation. Its name is
    ''' the operation name plus OperationCompleted, and it pairs with the public event named the
    ''' operation plus Completed further down. Because the fields are Private, only this class,
    ''' across all its Partial parts, can set or read them. Each stays Nothing until something
    ''' in the class assigns it.
    ''' </summary>
    Private SetLinkOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' A SendOrPostCallback takes a single Object argument. Any state a handler needs has to
    ''' travel in that one parameter and be cast back by the handler. When such a delegate is
    ''' run through a SynchronizationContext's Post or Send, it runs in that context rather than
    ''' on the thread that finished the work.
    ''' </summary>
    Private GetMessageOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SetMessage and GetMessage share a name stem but are separate fields. A callback stored in
    ''' one is never seen through the other, and each feeds only its own event, SetMessageCompleted
    ''' or GetMessageCompleted.
    ''' </summary>
    Private SetMessageOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Worked example of the naming rule: operation GetMode gives field GetModeOperationCompleted
    ''' and event GetModeCompleted. A text search for GetMode also matches GetModeStartTime below,
    ''' so compare whole names before renaming.
    ''' </summary>
    Private GetModeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Every field here is an instance member, not Shared. Two DataAccess objects therefore each
    ''' hold their own SetMode callback, and assigning it on one object leaves the other unchanged.
    ''' </summary>
    Private SetModeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetOperationMode and SetOperationMode are distinct from GetMode and SetMode above. Each of
    ''' the four has its own field and its own event, and none falls back on another's callback.
    ''' </summary>
    Private GetOperationModeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' While this field is Nothing, invoking it directly raises a NullReferenceException. Any code
    ''' that calls it has to assign it first or test it for Nothing.
    ''' </summary>
    Private SetOperationModeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetModeStartTime has no setter partner. The class declares no SetModeStartTime field or
    ''' event, so only the read side has a callback.
    ''' </summary>
    Private GetModeStartTimeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Rename has no Get or Set prefix and no partner field. Its only link is to the
    ''' RenameCompleted event declared below.
    ''' </summary>
    Private RenameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetPartCount, GetPermPartCount and GetResettableCount are declared together here, while
    ''' their setters appear at other points further down. Field order follows the event list, not
    ''' Get/Set pairing.
    ''' </summary>
    Private GetPartCountOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The matching setter, SetPermPartCountOperationCompleted, comes much later, just after
    ''' SetResettablePartCount. It holds the same position there that SetPermPartCountCompleted
    ''' holds in the event list.
    ''' </summary>
    Private GetPermPartCountOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The names do not pair exactly: the getter is GetResettableCount, but the setter further down
    ''' is SetResettablePartCount. A search for one name will not find the other.
    ''' </summary>
    Private GetResettableCountOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSpindleLoad's setter, SetSpindleLoad, is declared well below, among the part-count
    ''' setters, not next to this field.
    ''' </summary>
    Private GetSpindleLoadOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Field and event lists run in the same order, entry for entry. Keeping them in step when
    ''' adding an operation makes a missing field or event easy to spot by comparing the two lists
    ''' side by side.
    ''' </summary>
    Private SetPartCountOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Visual Basic identifiers ignore case, so the spelling difference between PartId here and
    ''' PartID in the RTGetPartIDList fields gives no extra distinction. A new field whose name
    ''' differs from an existing one only in case would be a duplicate declaration.
    ''' </summary>
    Private GetPartIdOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetPartIdOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' From GetPartsPerCycle down to SetProjectedRuntime, each getter field is followed directly by
    ''' its setter, across four adjacent pairs.
    ''' </summary>
    Private GetPartsPerCycleOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetPartsPerCycleOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' These fields are not ReadOnly. Code in the class can replace a callback at any time, and a
    ''' later assignment simply overwrites the earlier delegate.
    ''' </summary>
    Private GetPercentCompleteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetPercentCompleteOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetPowerOnHours and SetPowerOnHours are separate from GetRuntimeHours and SetRuntimeHours
    ''' further down. Each of the four has its own field and event.
    ''' </summary>
    Private GetPowerOnHoursOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetPowerOnHoursOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' A search for Runtime matches both the ProjectedRuntime pair here and the RuntimeHours pair
    ''' below, so rename by the whole field name.
    ''' </summary>
    Private GetProjectedRuntimeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetProjectedRuntimeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SetProbeValue has no getter partner. The class declares no GetProbeValue field or event.
    ''' </summary>
    Private SetProbeValueOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' RapidOverride is one of three override pairs, along with SpindleOverride and
    ''' FeedrateOverride further down. All six operations keep separate callbacks.
    ''' </summary>
    Private GetRapidOverrideOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetRapidOverrideOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SetResettablePartCount, SetPermPartCount and SetSpindleLoad form a run of three setters with
    ''' no getters between them. This matches the order of their events.
    ''' </summary>
    Private SetResettablePartCountOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetPermPartCountOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetSpindleLoadOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetRuntimeHours is followed directly by its setter, SetRuntimeHours. This pair stays
    ''' separate from the PowerOnHours and ProjectedRuntime fields above.
    ''' </summary>
    Private GetRuntimeHoursOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetRuntimeHoursOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSequence and SetSequence form an adjacent getter-first pair, each tied only to its own
    ''' Completed event.
    ''' </summary>
    Private GetSequenceOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetSequenceOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSpindleOverrideOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetSpindleOverrideOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetStatus is one of several status reads. The others are GetStatusLastChanged below and
    ''' GetAllStatuses, GetFilteredStatuses and GetSingleStatus much later. Only GetStatus has a
    ''' setter partner, SetStatus.
    ''' </summary>
    Private GetStatusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetStatusOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetStatusLastChanged has no setter. A search for GetStatus also lands here and on
    ''' GetStatusLastChangedCompleted.
    ''' </summary>
    Private GetStatusLastChangedOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' A search for GetTool also matches GetToolOffsets further down. The two are unrelated fields
    ''' with separate events.
    ''' </summary>
    Private GetToolOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetToolOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetUnavailableReason and SetUnavailableReason form a getter-first pair, each paired only
    ''' with its own event.
    ''' </summary>
    Private GetUnavailableReasonOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetUnavailableReasonOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetWatchedValues and SetWatchedValues are separate from GetSettingWatchlist further down. A
    ''' handler attached to one of these events is not called for the other.
    ''' </summary>
    Private GetWatchedValuesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetWatchedValuesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' VerifyCncExists stands alone, with no Get or Set partner. Its only counterpart is the
    ''' VerifyCncExistsCompleted event.
    ''' </summary>
    Private VerifyCncExistsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The Alarms pair is declared setter first, then getter, the reverse of most pairs above. The
    ''' event list uses the same order, so keep both lists matched when inserting near here.
    ''' </summary>
    Private SetAlarmsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetAlarmsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' AlarmSweep, PmcBitSweep and VariableSweep are three sweep operations with one field and one
    ''' event each. None shares a callback with the Get or Set fields beside it.
    ''' </summary>
    Private AlarmSweepOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The plural PmcBits pair is declared getter first. The singular PmcBit pair below is declared
    ''' setter first, in the same order as its events.
    ''' </summary>
    Private GetPmcBitsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetPmcBitsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SetPmcBit has its own field, separate from SetPmcBits above, so the singular and plural
    ''' operations do not share a callback slot. The same holds for GetPmcBit and GetPmcBits.
    ''' </summary>
    Private SetPmcBitOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetPmcBitOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' PmcBitSweep closes the PMC group of five fields: two plural, two singular and this sweep.
    ''' </summary>
    Private PmcBitSweepOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The plural Variables pair and the singular Variable pair below are both declared getter
    ''' first, unlike the PmcBit pair above.
    ''' </summary>
    Private GetVariablesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetVariablesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetVariable and SetVariable keep fields apart from GetVariables and SetVariables. A
    ''' change to one of these callbacks leaves the matching plural or singular one untouched.
    ''' </summary>
    Private GetVariableOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetVariableOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' VariableSweep closes the variable group, which mirrors the PMC group's five-field layout.
    ''' </summary>
    Private VariableSweepOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' WorkpieceOffsets and ToolOffsets form two adjacent getter-first pairs. Each of the four
    ''' fields feeds only its own Completed event.
    ''' </summary>
    Private GetWorkpieceOffsetsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetWorkpieceOffsetsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetToolOffsetsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetToolOffsetsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SetSettings has no GetSettings partner. The reads nearby, SettingGetlastvalue and
    ''' GetSettingWatchlist, contain Setting but not Settings, so a search for Settings misses both.
    ''' </summary>
    Private SetSettingsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The casing of SettingGetlastvalue differs from the other operation names. The field name
    ''' still follows the same rule: the exact operation name plus OperationCompleted, matching
    ''' the SettingGetlastvalueCompleted event.
    ''' </summary>
    Private SettingGetlastvalueOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Because Visual Basic ignores case in names, a reference written with different capitals,
    ''' such as GetSettingWatchList, still resolves to this same field.
    ''' </summary>
    Private GetSettingWatchlistOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SetParameters has no getter partner. The class declares no GetParameters field or event.
    ''' </summary>
    Private SetParametersOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SerialNumberManualIncrement has no Set prefix, yet it sits beside GetSerialNumber. A search
    ''' for GetSerialNumber does not find this field.
    ''' </summary>
    Private SerialNumberManualIncrementOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSerialNumberOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CycleBreak and IdleBreak are verb-named operations without Get or Set. Each has its own
    ''' field and its own event.
    ''' </summary>
    Private CycleBreakOperationCompleted As System.Threading.SendOrPostCallback
    
    Private IdleBreakOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' UpdateIncompletes stands alone, with no partner field, and pairs only with
    ''' UpdateIncompletesCompleted.
    ''' </summary>
    Private UpdateIncompletesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' PartRejectionGetLastCycle is declared before PartRejection. A search for PartRejection
    ''' matches both fields and both events, so rename by the whole name.
    ''' </summary>
    Private PartRejectionGetLastCycleOperationCompleted As System.Threading.SendOrPostCallback
    
    Private PartRejectionOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The three Email operations each keep a separate callback. None of them has a Get or Set
    ''' counterpart.
    ''' </summary>
    Private EmailAddByProfileOperationCompleted As System.Threading.SendOrPostCallback
    
    Private EmailAddManualOperationCompleted As System.Threading.SendOrPostCallback
    
    Private EmailCancelAllOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The timeline group is GetTimelineDay, GetTimelinePeriod and GetTimelinePeriodSecs. A search
    ''' for GetTimelinePeriod also matches the Secs field and its event.
    ''' </summary>
    Private GetTimelineDayOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetTimelinePeriodOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetTimelinePeriodSecs has its own callback, separate from GetTimelinePeriod above. The
    ''' two are distinct operations here, not overloads sharing one slot.
    ''' </summary>
    Private GetTimelinePeriodSecsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetServerTimeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' RTGetCurrentShift and IsShiftConfigured further down are separate operations. Neither
    ''' callback covers the other.
    ''' </summary>
    Private RTGetCurrentShiftOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Test sits between GetServerTime and ServerTime, matching its spot in the event list. It has
    ''' its own field and TestCompleted event.
    ''' </summary>
    Private TestOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ServerTime and GetServerTime are separate operations, each with its own field and its
    ''' own completion event. Wiring a handler to one does not cover the other.
    ''' </summary>
    Private ServerTimeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetAllStatuses belongs to the status reads with GetStatus, GetFilteredStatuses and
    ''' GetSingleStatus. None of these has a setter except GetStatus.
    ''' </summary>
    Private GetAllStatusesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field follows the same naming rule as the others, with the operation name used
    ''' exactly as it stands.
    ''' </summary>
    Private GetOkumaThiNCNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetFilteredStatusesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSingleStatusOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetCustom1Values through GetCustom3Values are distinct from the GetCustomText1 to
    ''' GetCustomText3 fields further down. The two groups share no callbacks and no events.
    ''' </summary>
    Private GetCustom1ValuesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetCustom2ValuesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetCustom3ValuesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' IsShiftConfigured uses an Is prefix rather than Get. The naming rule still yields
    ''' IsShiftConfiguredOperationCompleted and IsShiftConfiguredCompleted.
    ''' </summary>
    Private IsShiftConfiguredOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetMachineCount, GetMachineGroups, GetMachinesInGroup and GetMachineList all start with
    ''' GetMachine, so a search on that stem hits all four fields and their events.
    ''' </summary>
    Private GetMachineCountOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetMachineGroupsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ValidateLicense sits inside the machine group only because the event list puts it there.
    ''' </summary>
    Private ValidateLicenseOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetMachinesInGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetMachineListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The Map group has five read-only operations, Page, Left, Top, Height and Width, and no
    ''' setter fields.
    ''' </summary>
    Private GetMapPageOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetMapLeftOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetMapTopOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetMapHeightOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetMapWidthOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' RTGetPartIDList, RTGetFilteredPartIDList and RTGetFilteredPartIDListLimited share a prefix.
    ''' Searching for RTGetFilteredPartIDList matches both of the last two.
    ''' </summary>
    Private RTGetPartIDListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RTGetFilteredPartIDListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' RTGetFilteredPartIDListLimited is its own operation, separate from
    ''' RTGetFilteredPartIDList above, and keeps its own callback and event.
    ''' </summary>
    Private RTGetFilteredPartIDListLimitedOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The field and its event use this exact spelling of RTGetPermissableMachineModes. A rename
    ''' must change both together, or they no longer share the operation name.
    ''' </summary>
    Private RTGetPermissableMachineModesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RTGetPermissableIdleReasonsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' From GetAvailable through SetBlock, four getter-first pairs follow in turn. A search for
    ''' GetBatch also matches GetBatchQty.
    ''' </summary>
    Private GetAvailableOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetAvailableOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetBatchOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetBatchOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetBatchQtyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetBatchQtyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetBlockOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetBlockOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SetKeepAlive has a callback field and a completion event like every other operation, and
    ''' nothing in this class treats it differently.
    ''' </summary>
    Private SetKeepAliveOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' A search for GetCncOperator also matches GetCncOperatorLoginTime. The LoginTime operation
    ''' has no setter field.
    ''' </summary>
    Private GetCncOperatorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetCncOperatorOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetCncOperatorLoginTimeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The name Connected has no Get or Set prefix. Its field and event still follow the
    ''' operation-name pattern: ConnectedOperationCompleted and ConnectedCompleted.
    ''' </summary>
    Private ConnectedOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CustomDouble, CustomNumber and CustomText1 to CustomText3 form five adjacent getter-first
    ''' pairs, ten fields in all.
    ''' </summary>
    Private GetCustomDoubleOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetCustomDoubleOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetCustomNumberOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetCustomNumberOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetCustomText1OperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetCustomText1OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetCustomText2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetCustomText2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetCustomText3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetCustomText3OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetCycleStarted has no setter. It is separate from CycleBreak above and shares no callback
    ''' with it.
    ''' </summary>
    Private GetCycleStartedOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetDiags and SetDiags form a getter-first pair, each tied to its own Completed event.
    ''' </summary>
    Private GetDiagsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetDiagsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' FeedrateOverride is the third override pair, after RapidOverride and SpindleOverride. Each
    ''' keeps its own two callbacks.
    ''' </summary>
    Private GetFeedrateOverrideOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetFeedrateOverrideOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetFinalSegmentOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SetFinalSegment is the last callback field. The Boolean after it has no event and is not
    ''' part of the callback set.
    ''' </summary>
    Private SetFinalSegmentOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This Boolean is the only field here that is not a SendOrPostCallback, and it has no
    ''' matching event. As a Visual Basic Boolean field it starts as False until code in this
    ''' class assigns it.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    '''<remarks/>
    Public Event SetLinkCompleted As SetLinkCompletedEventHandler
    
    '''<remarks/>
    Public Event GetMessageCompleted As GetMessageCompletedEventHandler
    
    '''<remarks/>
    Public Event SetMessageCompleted As SetMessageCompletedEventHandler
    
    '''<remarks/>
    Public Event GetModeCompleted As GetModeCompletedEventHandler
    
    '''<remarks/>
    Public Event SetModeCompleted As SetModeCompletedEventHandler
    
    '''<remarks/>
    Public Event GetOperationModeCompleted As GetOperationModeCompletedEventHandler
    
    '''<remarks/>
    Public Event SetOperationModeCompleted As SetOperationModeCompletedEventHandler
    
    '''<remarks/>
    Public Event GetModeStartTimeCompleted As GetModeStartTimeCompletedEventHandler
    
    '''<remarks/>
    Public Event RenameCompleted As RenameCompletedEventHandler
    
    '''<remarks/>
    Public Event GetPartCountCompleted As GetPartCountCompletedEventHandler
    
    '''<remarks/>
    Public Event GetPermPartCountCompleted As GetPermPartCountCompletedEventHandler
    
    '''<remarks/>
    Public Event GetResettableCountCompleted As GetResettableCountCompletedEventHandler
    
    '''<remarks/>
    Public Event GetSpindleLoadCompleted As GetSpindleLoadCompletedEventHandler
    
    '''<remarks/>
    Public Event SetPartCountCompleted As SetPartCountCompletedEventHandler
    
    '''<remarks/>
    Public Event GetPartIdCompleted As GetPartIdCompletedEventHandler
    
    '''<remarks/>
    Public Event SetPartIdCompleted As SetPartIdCompletedEventHandler
    
    '''<remarks/>
    Public Event GetPartsPerCycleCompleted As GetPartsPerCycleCompletedEventHandler
    
    '''<remarks/>
    Public Event SetPartsPerCycleCompleted As SetPartsPerCycleCompletedEventHandler
    
    '''<remarks/>
    Public Event GetPercentCompleteCompleted As GetPercentCompleteCompletedEventHandler
    
    '''<remarks/>
    Public Event SetPercentCompleteCompleted As SetPercentCompleteCompletedEventHandler
    
    '''<remarks/>
    Public Event GetPowerOnHoursCompleted As GetPowerOnHoursCompletedEventHandler
    
    '''<remarks/>
    Public Event SetPowerOnHoursCompleted As SetPowerOnHoursCompletedEventHandler
    
    '''<remarks/>
    Public Event GetProjectedRuntimeCompleted As GetProjectedRuntimeCompletedEventHandler
    
    '''<remarks/>
    Public Event SetProjectedRuntimeCompleted As SetProjectedRuntimeCompletedEventHandler
    
    '''<remarks/>
    Public Event SetProbeValueCompleted As SetProbeValueCompletedEventHandler
    
    '''<remarks/>
    Public Event GetRapidOverrideCompleted As GetRapidOverrideCompletedEventHandler
    
    '''<remarks/>
    Public Event SetRapidOverrideCompleted As SetRapidOverrideCompletedEventHandler
    
    '''<remarks/>
    Public Event SetResettablePartCountCompleted As SetResettablePartCountCompletedEventHandler
    
    '''<remarks/>
    Public Event SetPermPartCountCompleted As SetPermPartCountCompletedEventHandler
    
    '''<remarks/>
    Public Event SetSpindleLoadCompleted As SetSpindleLoadCompletedEventHandler
    
    '''<remarks/>
    Public Event GetRuntimeHoursCompleted As GetRuntimeHoursCompletedEventHandler
    
    '''<remarks/>
    Public Event SetRuntimeHoursCompleted As SetRuntimeHoursCompletedEventHandler
    
    '''<remarks/>
    Public Event GetSequenceCompleted As GetSequenceCompletedEventHandler
    
    '''<remarks/>
    Public Event SetSequenceCompleted As SetSequenceCompletedEventHandler
    
    '''<remarks/>
    Public Event GetSpindleOverrideCompleted As GetSpindleOverrideCompletedEventHandler
    
    '''<remarks/>
    Public Event SetSpindleOverrideCompleted As SetSpindleOverrideCompletedEventHandler
    
    '''<remarks/>
    Public Event GetStatusCompleted As GetStatusCompletedEventHandler
    
    '''<remarks/>
    Public Event SetStatusCompleted As SetStatusCompletedEventHandler
    
    '''<remarks/>
    Public Event GetStatusLastChangedCompleted As GetStatusLastChangedCompletedEventHandler
    
    '''<remarks/>
    Public Event GetToolCompleted As GetToolCompletedEventHandler
    
    '''<remarks/>
    Public Event SetToolCompleted As SetToolCompletedEventHandler
    
    '''<remarks/>
    Public Event GetUnavailableReasonCompleted As GetUnavailableReasonCompletedEventHandler
    
    '''<remarks/>
    Public Event SetUnavailableReasonCompleted As SetUnavailableReasonCompletedEventHandler
    
    '''<remarks/>
    Public Event GetWatchedValuesCompleted As GetWatchedValuesCompletedEventHandler
    
    '''<remarks/>
    Public Event SetWatchedValuesCompleted As SetWatchedValuesCompletedEventHandler
    
    '''<remarks/>
    Public Event VerifyCncExistsCompleted As VerifyCncExistsCompletedEventHandler
    
    '''<remarks/>
    Public Event SetAlarmsCompleted As SetAlarmsCompletedEventHandler
    
    '''<remarks/>
    Public Event GetAlarmsCompleted As GetAlarmsCompletedEventHandler
    
    '''<remarks/>
    Public Event AlarmSweepCompleted As AlarmSweepCompletedEventHandler
    
    '''<remarks/>
    Public Event GetPmcBitsCompleted As GetPmcBitsCompletedEventHandler
    
    '''<remarks/>
    Public Event SetPmcBitsCompleted As SetPmcBitsCompletedEventHandler
    
    '''<remarks/>
    Public Event SetPmcBitCompleted As SetPmcBitCompletedEventHandler
    
    '''<remarks/>
    Public Event GetPmcBitCompleted As GetPmcBitCompletedEventHandler
    
    '''<remarks/>
    Public Event PmcBitSweepCompleted As PmcBitSweepCompletedEventHandler
    
    '''<remarks/>
    Public Event GetVariablesCompleted As GetVariablesCompletedEventHandler
    
    '''<remarks/>
    Public Event SetVariablesCompleted As SetVariablesCompletedEventHandler
    
    '''<remarks/>
    Public Event GetVariableCompleted As GetVariableCompletedEventHandler
    
    '''<remarks/>
    Public Event SetVariableCompleted As SetVariableCompletedEventHandler
    
    '''<remarks/>
    Public Event VariableSweepCompleted As VariableSweepCompletedEventHandler
    
    '''<remarks/>
    Public Event GetWorkpieceOffsetsCompleted As GetWorkpieceOffsetsCompletedEventHandler
    
    '''<remarks/>
    Public Event SetWorkpieceOffsetsCompleted As SetWorkpieceOffsetsCompletedEventHandler
    
    '''<remarks/>
    Public Event GetToolOffsetsCompleted As GetToolOffsetsCompletedEventHandler
    
    '''<remarks/>
    Public Event SetToolOffsetsCompleted As SetToolOffsetsCompletedEventHandler
    
    '''<remarks/>
    Public Event SetSettingsCompleted As SetSettingsCompletedEventHandler
    
    '''<remarks/>
    Public Event SettingGetlastvalueCompleted As SettingGetlastvalueCompletedEventHandler
    
    '''<remarks/>
    Public Event GetSettingWatchlistCompleted As GetSettingWatchlistCompletedEventHandler
    
    '''<remarks/>
    Public Event SetParametersCompleted As SetParametersCompletedEventHandler
    
    '''<remarks/>
    Public Event SerialNumberManualIncrementCompleted As SerialNumberManualIncrementCompletedEventHandler
    
    '''<remarks/>
    Public Event GetSerialNumberCompleted As GetSerialNumberCompletedEventHandler
    
    '''<remarks/>
    Public Event CycleBreakCompleted As CycleBreakCompletedEventHandler
    
    '''<remarks/>
    Public Event IdleBreakCompleted As IdleBreakCompletedEventHandler
    
    '''<remarks/>
    Public Event UpdateIncompletesCompleted As UpdateIncompletesCompletedEventHandler
    
    '''<remarks/>
    Public Event PartRejectionGetLastCycleCompleted As PartRejectionGetLastCycleCompletedEventHandler
    
    '''<remarks/>
    Public Event PartRejectionCompleted As PartRejectionCompletedEventHandler
    
    '''<remarks/>
    Public Event EmailAddByProfileCompleted As EmailAddByProfileCompletedEventHandler
    
    '''<remarks/>
    Public Event EmailAddManualCompleted As EmailAddManualCompletedEventHandler
    
    '''<remarks/>
    Public Event EmailCancelAllCompleted As EmailCancelAllCompletedEventHandler
    
    '''<remarks/>
    Public Event GetTimelineDayCompleted As GetTimelineDayCompletedEventHandler
    
    '''<remarks/>
    Public Event GetTimelinePeriodCompleted As GetTimelinePeriodCompletedEventHandler
    
    '''<remarks/>
    Public Event GetTimelinePeriodSecsCompleted As GetTimelinePeriodSecsCompletedEventHandler
    
    '''<remarks/>
    Public Event GetServerTimeCompleted As GetServerTimeCompletedEventHandler
    
    '''<remarks/>
    Public Event RTGetCurrentShiftCompleted As RTGetCurrentShiftCompletedEventHandler
    
    '''<remarks/>
    Public Event TestCompleted As TestCompletedEventHandler
    
    '''<remarks/>
    Public Event ServerTimeCompleted As ServerTimeCompletedEventHandler
    
    '''<remarks/>
    Public Event GetAllStatusesCompleted As GetAllStatusesCompletedEventHandler
    
    '''<remarks/>
    Public Event GetOkumaThiNCNameCompleted As GetOkumaThiNCNameCompletedEventHandler
    
    '''<remarks/>
    Public Event GetFilteredStatusesCompleted As GetFilteredStatusesCompletedEventHandler
    
    '''<remarks/>
    Public Event GetSingleStatusCompleted As GetSingleStatusCompletedEventHandler
    
    '''<remarks/>
    Public Event GetCustom1ValuesCompleted As GetCustom1ValuesCompletedEventHandler
    
    '''<remarks/>
    Public Event GetCustom2ValuesCompleted As GetCustom2ValuesCompletedEventHandler
    
    '''<remarks/>
    Public Event GetCustom3ValuesCompleted As GetCustom3ValuesCompletedEventHandler
    
    '''<remarks/>
    Public Event IsShiftConfiguredCompleted As IsShiftConfiguredCompletedEventHandler
    
    '''<remarks/>
    Public Event GetMachineCountCompleted As GetMachineCountCompletedEventHandler
    
    '''<remarks/>
    Public Event GetMachineGroupsCompleted As GetMachineGroupsCompletedEventHandler
    
    '''<remarks/>
    Public Event ValidateLicenseCompleted As ValidateLicenseCompletedEventHandler
    
    '''<remarks/>
    Public Event GetMachinesInGroupCompleted As GetMachinesInGroupCompletedEventHandler
    
    '''<remarks/>
    Public Event GetMachineListCompleted As GetMachineListCompletedEventHandler
    
    '''<remarks/>
    Public Event GetMapPageCompleted As GetMapPageCompletedEventHandler
    
    '''<remarks/>
    Public Event GetMapLeftCompleted As GetMapLeftCompletedEventHandler
    
    '''<remarks/>
    Public Event GetMapTopCompleted As GetMapTopCompletedEventHandler
    
    '''<remarks/>
    Public Event GetMapHeightCompleted As GetMapHeightCompletedEventHandler
    
    '''<remarks/>
    Public Event GetMapWidthCompleted As GetMapWidthCompletedEventHandler
    
    '''<remarks/>
    Public Event RTGetPartIDListCompleted As RTGetPartIDListCompletedEventHandler
    
    '''<remarks/>
    Public Event RTGetFilteredPartIDListCompleted As RTGetFilteredPartIDListCompletedEventHandler
    
    '''<remarks/>
    Public Event RTGetFilteredPartIDListLimitedCompleted As RTGetFilteredPartIDListLimitedCompletedEventHandler
    
    '''<remarks/>
    Public Event RTGetPermissableMachineModesCompleted As RTGetPermissableMachineModesCompletedEventHandler
    
    '''<remarks/>
    Public Event RTGetPermissableIdleReasonsCompleted As RTGetPermissableIdleReasonsCompletedEventHandler
    
    '''<remarks/>
    Public Event GetAvailableCompleted As GetAvailableCompletedEventHandler
    
    '''<remarks/>
    Public Event SetAvailableCompleted As SetAvailableCompletedEventHandler
    
    '''<remarks/>
    Public Event GetBatchCompleted As GetBatchCompletedEventHandler
    
    '''<remarks/>
    Public Event SetBatchCompleted As SetBatchCompletedEventHandler
    
    '''<remarks/>
    Public Event GetBatchQtyCompleted As GetBatchQtyCompletedEventHandler
    
    '''<remarks/>
    Public Event SetBatchQtyCompleted As SetBatchQtyCompletedEventHandler
    
    '''<remarks/>
    Public Event GetBlockCompleted As GetBlockCompletedEventHandler
    
    '''<remarks/>
    Public Event SetBlockCompleted As SetBlockCompletedEventHandler
    
    '''<remarks/>
    Public Event SetKeepAliveCompleted As SetKeepAliveCompletedEventHandler
    
    '''<remarks/>
    Public Event GetCncOperatorCompleted As GetCncOperatorCompletedEventHandler
    
    '''<remarks/>
    Public Event SetCncOperatorCompleted As SetCncOperatorCompletedEventHandler
    
    '''<remarks/>
    Public Event GetCncOperatorLoginTimeCompleted As GetCncOperatorLoginTimeCompletedEventHandler
    
    '''<remarks/>
    Public Event ConnectedCompleted As ConnectedCompletedEventHandler
    
    '''<remarks/>
    Public Event GetCustomDoubleCompleted As GetCustomDoubleCompletedEventHandler
    
    '''<remarks/>
    Public Event SetCustomDoubleCompleted As SetCustomDoubleCompletedEventHandler
    
    '''<remarks/>
    Public Event GetCustomNumberCompleted As GetCustomNumberCompletedEventHandler
    
    '''<remarks/>
    Public Event SetCustomNumberCompleted As SetCustomNumberCompletedEventHandler
    
    '''<remarks/>
    Public Event GetCustomText1Completed As GetCustomText1CompletedEventHandler
    
    '''<remarks/>
    Public Event SetCustomText1Completed As SetCustomText1CompletedEventHandler
    
    '''<remarks/>
    Public Event GetCustomText2Completed As GetCustomText2CompletedEventHandler
    
    '''<remarks/>
    Public Event SetCustomText2Completed As SetCustomText2CompletedEventHandler
    
    '''<remarks/>
    Public Event GetCustomText3Completed As GetCustomText3CompletedEventHandler
    
    '''<remarks/>
    Public Event SetCustomText3Completed As SetCustomText3CompletedEventHandler
    
    '''<remarks/>
    Public Event GetCycleStartedCompleted As GetCycleStartedCompletedEventHandler
    
    '''<remarks/>
    Public Event GetDiagsCompleted As GetDiagsCompletedEventHandler
    
    '''<remarks/>
    Public Event SetDiagsCompleted As SetDiagsCompletedEventHandler
    
    '''<remarks/>
    Public Event GetFeedrateOverrideCompleted As GetFeedrateOverrideCompletedEventHandler
    
    '''<remarks/>
    Public Event SetFeedrateOverrideCompleted As SetFeedrateOverrideCompletedEventHandler
    
    '''<remarks/>
    Public Event GetFinalSegmentCompleted As GetFinalSegmentCompletedEventHandler
    
    '''<remarks/>
    Public Event SetFinalSegmentCompleted As SetFinalSegmentCompletedEventHandler
    
End Class
