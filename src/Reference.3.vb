Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The argument type carries the call's return value in Result. Reading Result rethrows any
''' error from the call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ConnectedCompletedEventHandler(ByVal sender As Object, ByVal e As ConnectedCompletedEventArgs)

''' <summary>
''' Operations with no return value complete with plain AsyncCompletedEventArgs, which has no
''' Result. A failed call shows up only in e.Error, so a handler that ignores e.Error loses the
''' failure silently.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub AlarmSweepCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' No Result on completion; check e.Error for failure.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub PartRejectionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' Result carries the return value. Reading it after a failed call rethrows the error.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub PartRejectionGetLastCycleCompletedEventHandler(ByVal sender As Object, ByVal e As PartRejectionGetLastCycleCompletedEventArgs)

''' <summary>
''' No Result on completion; check e.Error for failure.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub CycleBreakCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' No Result on completion. A rejected email entry appears only as e.Error.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub EmailAddByProfileCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' No Result on completion. A rejected email entry appears only as e.Error.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub EmailAddManualCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' No Result on completion; check e.Error to confirm the cancel reached the service.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub EmailCancelAllCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' Result carries the returned value. Read it only when e.Error is Nothing and e.Cancelled is
''' False.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetAlarmsCompletedEventHandler(ByVal sender As Object, ByVal e As GetAlarmsCompletedEventArgs)

''' <summary>
''' Result carries the returned value. Read it only when e.Error is Nothing and e.Cancelled is
''' False.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetAllStatusesCompletedEventHandler(ByVal sender As Object, ByVal e As GetAllStatusesCompletedEventArgs)

''' <summary>
''' Handlers for this event get two values instead of one Result: e.outRecordsReturned reads slot 0
''' as a Short, and e.outRecords reads slot 1 as a MachineStatus array. Both properties run the same
''' error check, so either one throws on a failed or cancelled call before any slot is touched.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetFilteredStatusesCompletedEventHandler(ByVal sender As Object, ByVal e As GetFilteredStatusesCompletedEventArgs)

''' <summary>
''' The event argument exposes e.outRecordFound from slot 0 as a Boolean and e.outRecord from slot 1
''' as a MachineStatus. The two reads are independent. Reading e.outRecord never consults
''' e.outRecordFound, so the handler must decide which of the two to trust first.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetSingleStatusCompletedEventHandler(ByVal sender As Object, ByVal e As GetSingleStatusCompletedEventArgs)

''' <summary>
''' e.Result is the Boolean in slot 0. A Nothing there converts to False, so an absent availability
''' answer reaches the handler looking exactly like a real False.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetAvailableCompletedEventHandler(ByVal sender As Object, ByVal e As GetAvailableCompletedEventArgs)

''' <summary>
''' e.Result is the String in slot 0 and may be Nothing. VB's &amp; operator treats Nothing as an
''' empty string, so concatenation still works, but calling a method such as Trim on it throws
''' NullReferenceException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetBatchCompletedEventHandler(ByVal sender As Object, ByVal e As GetBatchCompletedEventArgs)

''' <summary>
''' e.Result is an Integer taken from slot 0. A Nothing slot gives 0, so a batch quantity of zero
''' and a missing quantity cannot be told apart from the value alone.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetBatchQtyCompletedEventHandler(ByVal sender As Object, ByVal e As GetBatchQtyCompletedEventArgs)

''' <summary>
''' e.Result is a Long, the only 64-bit integer result among the argument types here. Assigning it
''' to an Integer variable throws OverflowException under VB's default overflow checking for any
''' value above 2147483647.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetBlockCompletedEventHandler(ByVal sender As Object, ByVal e As GetBlockCompletedEventArgs)

''' <summary>
''' e.Result is a String, re-read from slot 0 on every access with no caching. Reading it twice
''' repeats both the error check and the conversion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetCncOperatorCompletedEventHandler(ByVal sender As Object, ByVal e As GetCncOperatorCompletedEventArgs)

''' <summary>
''' e.Result is a Date. A Nothing in slot 0 becomes Date.MinValue, which is the only way this
''' argument type can report that no login time was present. A handler can compare against
''' Date.MinValue to detect that case.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetCncOperatorLoginTimeCompletedEventHandler(ByVal sender As Object, ByVal e As GetCncOperatorLoginTimeCompletedEventArgs)

''' <summary>
''' e.Result is a String array returned by reference. The handler gets the same array instance on
''' every read, so changing an element of it changes what any later read of e.Result shows.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetCustom1ValuesCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustom1ValuesCompletedEventArgs)

''' <summary>
''' With array results, Nothing and an empty array are different outcomes. A For Each over e.Result
''' throws NullReferenceException when it is Nothing, but simply runs zero times for a zero-length
''' array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetCustom2ValuesCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustom2ValuesCompletedEventArgs)

''' <summary>
''' e.Result is a String array. An array cast performs no element conversion, so a slot 0 holding
''' any other type throws InvalidCastException at the moment e.Result is read, not when the event is
''' raised.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetCustom3ValuesCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustom3ValuesCompletedEventArgs)

''' <summary>
''' e.Result is a Double converted with VB's CType on Object. That conversion widens other numeric
''' types, so a boxed Integer 7 in slot 0 reads back as 7.0 rather than failing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetCustomDoubleCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomDoubleCompletedEventArgs)

''' <summary>
''' e.Result is an Integer. CType on Object also accepts a boxed Short or Long in slot 0, but a Long
''' outside the Integer range throws OverflowException during the read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetCustomNumberCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomNumberCompletedEventArgs)

''' <summary>
''' The Text1, Text2 and Text3 results use three argument classes of identical shape but distinct
''' types. A handler typed for one cannot be attached to another's event. A handler whose e
''' parameter is declared as AsyncCompletedEventArgs can be attached to all three, but it must cast
''' e to reach Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetCustomText1CompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomText1CompletedEventArgs)

''' <summary>
''' e.Result is the String in slot 0. Because the result type is String, CType on Object turns a
''' boxed number in that slot into its text instead of throwing, so a type mismatch here goes
''' unnoticed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetCustomText2CompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomText2CompletedEventArgs)

''' <summary>
''' e.UserState returns the userState object that the argument was built with. When several calls of
''' this operation are outstanding at once, that object is what lets one shared handler tell the
''' completions apart.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetCustomText3CompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomText3CompletedEventArgs)

''' <summary>
''' VB's relaxed delegate conversion allows a method with no parameters at all to handle this event.
''' Such a handler never sees e.Error, so it cannot tell a failed call from a successful one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetCycleStartedCompletedEventHandler(ByVal sender As Object, ByVal e As GetCycleStartedCompletedEventArgs)

''' <summary>
''' e.Result is the String in slot 0, passed through without trimming or other conversion, so any
''' whitespace or an empty string arrives exactly as deserialized.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetDiagsCompletedEventHandler(ByVal sender As Object, ByVal e As GetDiagsCompletedEventArgs)

''' <summary>
''' e.Result is a Double, so fractional readings pass through unchanged. For example, 87.5 stays
''' 87.5. Converting it with CInt rounds half to even, so 87.5 becomes 88 and 86.5 becomes 86.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetFeedrateOverrideCompletedEventHandler(ByVal sender As Object, ByVal e As GetFeedrateOverrideCompletedEventArgs)

''' <summary>
''' e.Result is a Boolean. CType on Object treats any nonzero number as True, so a boxed 2 in slot 0
''' would read as True. Only Nothing, zero or False give False.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetFinalSegmentCompletedEventHandler(ByVal sender As Object, ByVal e As GetFinalSegmentCompletedEventArgs)

''' <summary>
''' e.Result is the reason text as a String. Nothing in slot 0 arrives as Nothing, not as an empty
''' string, so comparing it with "" using = in VB succeeds in both cases.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetIdleReasonCompletedEventHandler(ByVal sender As Object, ByVal e As GetIdleReasonCompletedEventArgs)

''' <summary>
''' e.Result is the job text as a String. Like every Result here, reading it inside the handler
''' after a cancelled call throws InvalidOperationException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetJobCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobCompletedEventArgs)

''' <summary>
''' e.Result is a Date. Each read unboxes a fresh copy of the stored value, so nothing the handler
''' does to its local copy affects later reads.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetLastUpdatedCompletedEventHandler(ByVal sender As Object, ByVal e As GetLastUpdatedCompletedEventArgs)

''' <summary>
''' e.Result is a LinkStruct. On a cancelled call, reading it throws InvalidOperationException even
''' when slot 0 holds a valid LinkStruct, because the check runs before the slot is read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetLinkCompletedEventHandler(ByVal sender As Object, ByVal e As GetLinkCompletedEventArgs)

''' <summary>
''' e.Result is an Integer count. Unlike outRecordsReturned in the status results, which is a Short
''' capped at 32767, this count has the full Integer range.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetMachineCountCompletedEventHandler(ByVal sender As Object, ByVal e As GetMachineCountCompletedEventArgs)

''' <summary>
''' e.Result is a String array of group names, returned as the same instance on each read. Sorting
''' it in place with Array.Sort reorders what every later read of e.Result returns.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetMachineGroupsCompletedEventHandler(ByVal sender As Object, ByVal e As GetMachineGroupsCompletedEventArgs)

''' <summary>
''' e.Result is a String array. A Nothing slot gives Nothing, not an empty array, so Length must be
''' guarded before use.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetMachineListCompletedEventHandler(ByVal sender As Object, ByVal e As GetMachineListCompletedEventArgs)

''' <summary>
''' e.Result is a String array for the group the call asked about. The argument object does not
''' record which group that was unless the caller passed it as userState.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetMachinesInGroupCompletedEventHandler(ByVal sender As Object, ByVal e As GetMachinesInGroupCompletedEventArgs)

''' <summary>
''' Left, Top, Width and Height arrive through four separate events and four separate argument
''' objects. No type here groups them, so a handler that needs all four must collect them across
''' several completions.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetMapHeightCompletedEventHandler(ByVal sender As Object, ByVal e As GetMapHeightCompletedEventArgs)

''' <summary>
''' e.Result is an Integer. A Nothing in slot 0 gives 0, which is also a plausible real coordinate,
''' so the value alone cannot show that it was missing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetMapLeftCompletedEventHandler(ByVal sender As Object, ByVal e As GetMapLeftCompletedEventArgs)

''' <summary>
''' e.Result is an Integer page value read from slot 0 with the usual error check first.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetMapPageCompletedEventHandler(ByVal sender As Object, ByVal e As GetMapPageCompletedEventArgs)

''' <summary>
''' e.Result is an Integer. If slot 0 ever held a Double, the conversion would round half to even,
''' so 2.5 would give 2 and 3.5 would give 4.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetMapTopCompletedEventHandler(ByVal sender As Object, ByVal e As GetMapTopCompletedEventArgs)

''' <summary>
''' e.Result is an Integer read from slot 0. As with the other map values, each read repeats the
''' check and the conversion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetMapWidthCompletedEventHandler(ByVal sender As Object, ByVal e As GetMapWidthCompletedEventArgs)

''' <summary>
''' The argument type named here is specific to this event. A handler declared with plain
''' AsyncCompletedEventArgs can still be attached through relaxed delegate conversion, but then it
''' sees only Error, Cancelled and UserState.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetMessageCompletedEventHandler(ByVal sender As Object, ByVal e As GetMessageCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetModeCompletedEventHandler(ByVal sender As Object, ByVal e As GetModeCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetModeStartTimeCompletedEventHandler(ByVal sender As Object, ByVal e As GetModeStartTimeCompletedEventArgs)

''' <summary>
''' e.Result is the String in slot 0, returned as is. A Nothing reply stays Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetOkumaThiNCNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetOkumaThiNCNameCompletedEventArgs)

''' <summary>
''' The handler signature fixes e to this operation's own argument type. Passing a method that
''' expects a different completed-args class is a compile-time error, not a runtime one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetOperationModeCompletedEventHandler(ByVal sender As Object, ByVal e As GetOperationModeCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetPartCountCompletedEventHandler(ByVal sender As Object, ByVal e As GetPartCountCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetPartIdCompletedEventHandler(ByVal sender As Object, ByVal e As GetPartIdCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetPartsPerCycleCompletedEventHandler(ByVal sender As Object, ByVal e As GetPartsPerCycleCompletedEventArgs)

''' <summary>
''' Declaring the handler's sender parameter as Object matches the delegate. Reaching the proxy that
''' raised the event needs an explicit cast of sender.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetPercentCompleteCompletedEventHandler(ByVal sender As Object, ByVal e As GetPercentCompleteCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetPermPartCountCompletedEventHandler(ByVal sender As Object, ByVal e As GetPermPartCountCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetPmcBitCompletedEventHandler(ByVal sender As Object, ByVal e As GetPmcBitCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetPmcBitsCompletedEventHandler(ByVal sender As Object, ByVal e As GetPmcBitsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetPowerOnHoursCompletedEventHandler(ByVal sender As Object, ByVal e As GetPowerOnHoursCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetProjectedRuntimeCompletedEventHandler(ByVal sender As Object, ByVal e As GetProjectedRuntimeCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetRapidOverrideCompletedEventHandler(ByVal sender As Object, ByVal e As GetRapidOverrideCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetResettableCountCompletedEventHandler(ByVal sender As Object, ByVal e As GetResettableCountCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetRuntimeHoursCompletedEventHandler(ByVal sender As Object, ByVal e As GetRuntimeHoursCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetSequenceCompletedEventHandler(ByVal sender As Object, ByVal e As GetSequenceCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetSerialNumberCompletedEventHandler(ByVal sender As Object, ByVal e As GetSerialNumberCompletedEventArgs)

''' <summary>
''' The handler's e.Result rethrows on failure, so a failed check does not appear as False.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub IsShiftConfiguredCompletedEventHandler(ByVal sender As Object, ByVal e As IsShiftConfiguredCompletedEventArgs)

''' <summary>
''' On failure, e.Result throws instead of giving a default time.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetServerTimeCompletedEventHandler(ByVal sender As Object, ByVal e As GetServerTimeCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetSettingWatchlistCompletedEventHandler(ByVal sender As Object, ByVal e As GetSettingWatchlistCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetSpindleLoadCompletedEventHandler(ByVal sender As Object, ByVal e As GetSpindleLoadCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetSpindleOverrideCompletedEventHandler(ByVal sender As Object, ByVal e As GetSpindleOverrideCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetStatusCompletedEventHandler(ByVal sender As Object, ByVal e As GetStatusCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetStatusLastChangedCompletedEventHandler(ByVal sender As Object, ByVal e As GetStatusLastChangedCompletedEventArgs)

''' <summary>
''' e.Result is a TimelineRecord array. A Nothing slot gives Nothing, while a day with no records
''' can come back as a zero-length array, so both cases need handling.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetTimelineDayCompletedEventHandler(ByVal sender As Object, ByVal e As GetTimelineDayCompletedEventArgs)

''' <summary>
''' e.Result is a TimelineRecord array returned as the same instance on each read, so edits made by
''' one handler are visible to any other handler reading the same e.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetTimelinePeriodCompletedEventHandler(ByVal sender As Object, ByVal e As GetTimelinePeriodCompletedEventArgs)

''' <summary>
''' e.Result is a TimelineRecord array cast directly from slot 0. An array of any other element type
''' throws InvalidCastException on read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetTimelinePeriodSecsCompletedEventHandler(ByVal sender As Object, ByVal e As GetTimelinePeriodSecsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetToolCompletedEventHandler(ByVal sender As Object, ByVal e As GetToolCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetToolOffsetsCompletedEventHandler(ByVal sender As Object, ByVal e As GetToolOffsetsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetUnavailableReasonCompletedEventHandler(ByVal sender As Object, ByVal e As GetUnavailableReasonCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetVariableCompletedEventHandler(ByVal sender As Object, ByVal e As GetVariableCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetVariablesCompletedEventHandler(ByVal sender As Object, ByVal e As GetVariablesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetWatchedValuesCompletedEventHandler(ByVal sender As Object, ByVal e As GetWatchedValuesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub GetWorkpieceOffsetsCompletedEventHandler(ByVal sender As Object, ByVal e As GetWorkpieceOffsetsCompletedEventArgs)

''' <summary>
''' No Result on completion; check e.Error for failure.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub IdleBreakCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' No Result on completion; check e.Error for failure.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub PmcBitSweepCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetCustomText3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the return value. This type reads no other slots.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend means only code in this assembly can build these arguments. The results array is
    ''' stored by reference, so later changes to the caller's array show through Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps exception, cancelled and userState for Error, Cancelled and
        ' UserState. The Result getter depends on those values to decide whether to throw.
        MyBase.New(exception, cancelled, userState)
        ' The reference is kept as given, with no null check. A Nothing array makes Result
        ' throw NullReferenceException once the error check passes.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The property is read-only and computed on every access. Each read repeats the error
    ''' check and the cast.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            ' RaiseExceptionIfNecessary throws before any value is read. If the call failed,
            ' it throws a TargetInvocationException with the failure as InnerException. If the
            ' call was cancelled, it throws an InvalidOperationException. Handlers should test
            ' e.Error and e.Cancelled before touching Result.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 holds the web method's return value. An empty results array makes this
            ' read throw IndexOutOfRangeException. A Nothing in the slot comes back as
            ' Nothing, because String is a reference type.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetCycleStartedCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same layout as the other argument types: slot 0 holds the Date the call returned.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only the proxy in this assembly builds these arguments. The order of the parameters must
    ''' match the base constructor call below.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error and Cancelled report exactly what is passed here. Nothing in this class looks at
        ' the results array to decide whether the call failed.
        MyBase.New(exception, cancelled, userState)
        ' No conversion happens at construction. A slot 0 of the wrong type or a missing array
        ' surfaces only on the first read of Result.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' CType on Object here calls VB's date conversion, which also parses a boxed String. A text
    ''' value in slot 0 would be read using the current culture rather than rejected.
    ''' </summary>
    Public ReadOnly Property Result() As Date
        Get
            ' Same guard as every Result getter here. It throws for failed or cancelled calls,
            ' and a returned Date is only reached on success.
            Me.RaiseExceptionIfNecessary
            ' Date is a value type, so a Nothing in slot 0 converts to Date.MinValue rather
            ' than Nothing. A caller cannot tell that apart from a real timestamp without
            ' checking it.
            Return CType(Me.results(0),Date)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetDiagsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the String the call returned.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The constructor takes one more parameter than the base class: results comes first, and the
    ''' remaining three are forwarded in the same order.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Each read returns the slot's current content. The array is held by reference, so a later
    ''' change to its slot 0 by whoever owns the array would change this value too.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            ' The check runs before slot 0 is read. A failed or cancelled call therefore reports
            ' its own exception instead of whatever reading the slot would raise.
            Me.RaiseExceptionIfNecessary
            ' A Nothing from the service passes through unchanged. Callers that concatenate or
            ' measure the string need to allow for it.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetFeedrateOverrideCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the override reading as a Double.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The results array and the three status values are captured once here. The argument object
    ''' has no method that changes them afterward.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Only slot 0 is used by this type. Extra elements in the array are kept but never read.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The type is Double, so the reading can be fractional. Callers should not assume whole
    ''' numbers.
    ''' </summary>
    Public ReadOnly Property Result() As Double
        Get
            ' Here the check guarantees that a returned 0.0 comes from a completed call, not from
            ' a failure swallowed into a default value.
            Me.RaiseExceptionIfNecessary
            ' A Nothing in slot 0 converts to 0.0. A missing override reading therefore looks
            ' the same as a genuine zero.
            Return CType(Me.results(0),Double)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetFinalSegmentCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the Boolean the call returned.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' These arguments are built with the same four values as every other completed-args class
    ''' here. Only the declared type of Result differs.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' CType on Object accepts a boxed String in slot 0 and parses it, so "True" reads as True.
    ''' Text that is not a Boolean throws InvalidCastException on read.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing in slot 0 converts to False. An absent answer therefore reads the same
            ' as a real False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetIdleReasonCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the reason text as a String.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The results array is kept without copying, matching the other argument types in this set.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' After this check succeeds, the only ways Result can still throw are an empty or
            ' Nothing results array.
            Me.RaiseExceptionIfNecessary
            ' The text may be Nothing. It is returned as is, with no conversion to an empty
            ' string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetJobCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the job text as a String.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The base constructor stores userState unchanged, so a caller can pass any object, including
    ''' Nothing, to tag the call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is returned as a String. Nothing stays Nothing. A non-string value is
            ' converted to its text by VB's conversion rules rather than rejected.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetLastUpdatedCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the Date the call returned.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Construction never fails on the content of results. Even an array that is Nothing is
    ''' accepted here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Date
        Get
            ' This guard is the reason a handler must test e.Error before reading e.Result.
            ' Otherwise a network failure arrives as a TargetInvocationException thrown from the
            ' property getter.
            Me.RaiseExceptionIfNecessary
            ' The Kind of the returned Date follows how the serializer read it. Compare it
            ' with local times with care.
            Return CType(Me.results(0),Date)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetLinkCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds a LinkStruct.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' As with the other classes, this constructor is Friend. Code outside the assembly can read
    ''' these arguments but cannot create them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As LinkStruct
        Get
            ' The check runs on every access. A handler that reads Result several times pays for
            ' the check each time but gets the same instance back.
            Me.RaiseExceptionIfNecessary
            ' A slot 0 that holds some other type throws InvalidCastException here. The
            ' failure only shows when Result is read, not when the event is raised.
            Return CType(Me.results(0),LinkStruct)
        End Get
    End Property
End Class

''' <summary>
''' XmlSerializer writes and reads this enum by member name, not by number. Renaming a member
''' changes the wire format. A name from the service that no member matches makes
''' deserialization throw.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Enum AlarmType
    
    ''' <summary>
    ''' 0 is the default value, so an AlarmType field never assigned reads as Alarm. Only 1
    ''' means an operator message.
    ''' </summary>
    Alarm = 0
    
    ''' <summary>
    ''' XmlSerializer writes this member by its name, underscore included, because no XmlEnum
    ''' attribute renames it. Changing the spelling changes what goes over the wire.
    ''' </summary>
    Operator_Message = 1
End Enum

''' <summary>
''' Values run without gaps from 0 to 129. The names, not the numbers, cross the wire, so the
''' Log_and_send_email_N spelling is part of the contract with the service.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Enum EventActions
    
    ''' <summary>
    ''' The Log_and_send_email_N members are numbered one above their suffix. For example,
    ''' Log_and_send_email_1 = 2, Log_and_send_email_50 = 51 and Log_and_send_email_128 = 129.
    ''' </summary>
    Do_Nothing = 0
    
    ''' <summary>
    ''' Log is the only value that logs without sending email. Every value from 2 upward both
    ''' logs and sends.
    ''' </summary>
    Log = 1
    
    ''' <summary>
    ''' Code that needs N from a value v of 2 or more must compute v - 1, not v. For example, 6
    ''' gives 5.
    ''' </summary>
    Log_and_send_email_1 = 2
    
    ''' <summary>
    ''' Value 3 gives N = 3 - 1 = 2.
    ''' </summary>
    Log_and_send_email_2 = 3
    
    Log_and_send_email_3 = 4
    
    Log_and_send_email_4 = 5
    
    ''' <summary>
    ''' Value 6 is email target 5, the same example as in the comment above, reached from the name
    ''' side: the name suffix 5 plus 1 gives 6.
    ''' </summary>
    Log_and_send_email_5 = 6
    
    Log_and_send_email_6 = 7
    
    Log_and_send_email_7 = 8
    
    Log_and_send_email_8 = 9
    
    Log_and_send_email_9 = 10
    
    Log_and_send_email_10 = 11
    
    Log_and_send_email_11 = 12
    
    Log_and_send_email_12 = 13
    
    Log_and_send_email_13 = 14
    
    Log_and_send_email_14 = 15
    
    Log_and_send_email_15 = 16
    
    Log_and_send_email_16 = 17
    
    Log_and_send_email_17 = 18
    
    Log_and_send_email_18 = 19
    
    Log_and_send_email_19 = 20
    
    ''' <summary>
    ''' Value 21 gives N = 20. Code that derives N from the name instead of the value must parse the
    ''' digits after the last underscore.
    ''' </summary>
    Log_and_send_email_20 = 21
    
    Log_and_send_email_21 = 22
    
    Log_and_send_email_22 = 23
    
    Log_and_send_email_23 = 24
    
    Log_and_send_email_24 = 25
    
    Log_and_send_email_25 = 26
    
    Log_and_send_email_26 = 27
    
    Log_and_send_email_27 = 28
    
    Log_and_send_email_28 = 29
    
    Log_and_send_email_29 = 30
    
    ''' <summary>
    ''' Value 31 gives N = 30.
    ''' </summary>
    Log_and_send_email_30 = 31
    
    Log_and_send_email_31 = 32
    
    Log_and_send_email_32 = 33
    
    Log_and_send_email_33 = 34
    
    Log_and_send_email_34 = 35
    
    Log_and_send_email_35 = 36
    
    Log_and_send_email_36 = 37
    
    Log_and_send_email_37 = 38
    
    Log_and_send_email_38 = 39
    
    Log_and_send_email_39 = 40
    
    Log_and_send_email_40 = 41
    
    Log_and_send_email_41 = 42
    
    Log_and_send_email_42 = 43
    
    Log_and_send_email_43 = 44
    
    Log_and_send_email_44 = 45
    
    Log_and_send_email_45 = 46
    
    Log_and_send_email_46 = 47
    
    Log_and_send_email_47 = 48
    
    Log_and_send_email_48 = 49
    
    Log_and_send_email_49 = 50
    
    ''' <summary>
    ''' Value 51 gives N = 50.
    ''' </summary>
    Log_and_send_email_50 = 51
    
    Log_and_send_email_51 = 52
    
    Log_and_send_email_52 = 53
    
    Log_and_send_email_53 = 54
    
    Log_and_send_email_54 = 55
    
    Log_and_send_email_55 = 56
    
    Log_and_send_email_56 = 57
    
    Log_and_send_email_57 = 58
    
    Log_and_send_email_58 = 59
    
    Log_and_send_email_59 = 60
    
    Log_and_send_email_60 = 61
    
    Log_and_send_email_61 = 62
    
    Log_and_send_email_62 = 63
    
    Log_and_send_email_63 = 64
    
    Log_and_send_email_64 = 65
    
    Log_and_send_email_65 = 66
    
    Log_and_send_email_66 = 67
    
    Log_and_send_email_67 = 68
    
    Log_and_send_email_68 = 69
    
    Log_and_send_email_69 = 70
    
    Log_and_send_email_70 = 71
    
    Log_and_send_email_71 = 72
    
    Log_and_send_email_72 = 73
    
    Log_and_send_email_73 = 74
    
    Log_and_send_email_74 = 75
    
    Log_and_send_email_75 = 76
    
    Log_and_send_email_76 = 77
    
    Log_and_send_email_77 = 78
    
    Log_and_send_email_78 = 79
    
    Log_and_send_email_79 = 80
    
    ''' <summary>
    ''' Value 81 gives N = 80.
    ''' </summary>
    Log_and_send_email_80 = 81
    
    Log_and_send_email_81 = 82
    
    Log_and_send_email_82 = 83
    
    Log_and_send_email_83 = 84
    
    Log_and_send_email_84 = 85
    
    Log_and_send_email_85 = 86
    
    Log_and_send_email_86 = 87
    
    Log_and_send_email_87 = 88
    
    Log_and_send_email_88 = 89
    
    Log_and_send_email_89 = 90
    
    Log_and_send_email_90 = 91
    
    Log_and_send_email_91 = 92
    
    Log_and_send_email_92 = 93
    
    Log_and_send_email_93 = 94
    
    Log_and_send_email_94 = 95
    
    Log_and_send_email_95 = 96
    
    Log_and_send_email_96 = 97
    
    Log_and_send_email_97 = 98
    
    Log_and_send_email_98 = 99
    
    Log_and_send_email_99 = 100
    
    ''' <summary>
    ''' Value 101 gives N = 100, the first member with a three-digit suffix. The suffix length alone
    ''' does not tell which member is meant.
    ''' </summary>
    Log_and_send_email_100 = 101
    
    Log_and_send_email_101 = 102
    
    Log_and_send_email_102 = 103
    
    Log_and_send_email_103 = 104
    
    Log_and_send_email_104 = 105
    
    Log_and_send_email_105 = 106
    
    Log_and_send_email_106 = 107
    
    Log_and_send_email_107 = 108
    
    Log_and_send_email_108 = 109
    
    Log_and_send_email_109 = 110
    
    Log_and_send_email_110 = 111
    
    Log_and_send_email_111 = 112
    
    Log_and_send_email_112 = 113
    
    Log_and_send_email_113 = 114
    
    Log_and_send_email_114 = 115
    
    Log_and_send_email_115 = 116
    
    Log_and_send_email_116 = 117
    
    Log_and_send_email_117 = 118
    
    Log_and_send_email_118 = 119
    
    Log_and_send_email_119 = 120
    
    Log_and_send_email_120 = 121
    
    Log_and_send_email_121 = 122
    
    Log_and_send_email_122 = 123
    
    Log_and_send_email_123 = 124
    
    Log_and_send_email_124 = 125
    
    Log_and_send_email_125 = 126
    
    Log_and_send_email_126 = 127
    
    ''' <summary>
    ''' Value 128 gives N = 127.
    ''' </summary>
    Log_and_send_email_127 = 128
    
    ''' <summary>
    ''' 129 is the highest member. Casting a larger Integer such as 130 to EventActions succeeds in
    ''' code, but XmlSerializer throws when it tries to write that undefined value.
    ''' </summary>
    Log_and_send_email_128 = 129
End Enum

''' <summary>
''' There are 26 members with values 0 to 25 and no gaps. XmlSerializer exchanges them by name, so a
''' number outside 0 to 25 cannot be serialized.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Enum ModuleType
    
    ''' <summary>
    ''' 0 is the default, so an unset ModuleType field reads as Tablets, not as an empty value.
    ''' </summary>
    Tablets = 0
    
    ''' <summary>
    ''' A member named System must always be written ModuleType.System. Outside this enum, a
    ''' bare System refers to the namespace, which is why every attribute in this file starts
    ''' with System.
    ''' </summary>
    System = 1
    
    ''' <summary>
    ''' Value 2. The members carry explicit values, so reordering the lines would not change any
    ''' number, but renaming a member would change the wire text.
    ''' </summary>
    Common = 2
    
    FOCAS = 3
    
    ADAM = 4
    
    NetDPRNT = 5
    
    MTConnect = 6
    
    MNet = 7
    
    PcDncPlus = 8
    
    Custom = 9
    
    ''' <summary>
    ''' Value 10.
    ''' </summary>
    FTP = 10
    
    Rs232 = 11
    
    Barcode = 12
    
    Mazak = 13
    
    Heidenhain = 14
    
    ''' <summary>
    ''' Value 15.
    ''' </summary>
    Siemens = 15
    
    Okuma = 16
    
    EZSocket = 17
    
    HaasNGC = 18
    
    Brother = 19
    
    ''' <summary>
    ''' Value 20. The underscore in this name is written to XML as is.
    ''' </summary>
    Siemens_OPCUA = 20
    
    Mits_EDM = 21
    
    Fidia = 22
    
    Fagor8055 = 23
    
    MDSI = 24
    
    ''' <summary>
    ''' Value 25, the highest member. Its name only begins with the letters of the namespace, so a
    ''' bare System3R does not collide with System the way the member System does.
    ''' </summary>
    System3R = 25
End Enum

''' <summary>
''' Seven members, 0 to 6. XmlSerializer reads a name that matches none of them as an error rather
''' than falling back to Unknown.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Enum OperationModes
    
    ''' <summary>
    ''' Being 0, this is the value of any OperationModes field that was never assigned. A real
    ''' unknown mode and an unset field therefore look the same.
    ''' </summary>
    Unknown = 0
    
    MDI = 1
    
    Edit = 2
    
    Manual = 3
    
    RefReturn = 4
    
    Memory = 5
    
    ''' <summary>
    ''' Value 6, the highest member. Numbers above 6 can be cast in code but cannot be serialized.
    ''' </summary>
    DNC = 6
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetIdleReasonCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetJobCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetLinkCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetMessageCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetModeCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetOperationModeCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub RenameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetPartCountCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetPartIdCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetPartsPerCycleCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetPercentCompleteCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetPowerOnHoursCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetProjectedRuntimeCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetProbeValueCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetRapidOverrideCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetResettablePartCountCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetPermPartCountCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetSpindleLoadCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetRuntimeHoursCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetSequenceCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetSpindleOverrideCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetStatusCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetToolCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetUnavailableReasonCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetWatchedValuesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub VerifyCncExistsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetAlarmsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetPmcBitsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetPmcBitCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetVariablesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetVariableCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub VariableSweepCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetWorkpieceOffsetsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetToolOffsetsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetSettingsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SettingGetlastvalueCompletedEventHandler(ByVal sender As Object, ByVal e As SettingGetlastvalueCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetParametersCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SerialNumberManualIncrementCompletedEventHandler(ByVal sender As Object, ByVal e As SerialNumberManualIncrementCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub UpdateIncompletesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub RTGetCurrentShiftCompletedEventHandler(ByVal sender As Object, ByVal e As RTGetCurrentShiftCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub TestCompletedEventHandler(ByVal sender As Object, ByVal e As TestCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ServerTimeCompletedEventHandler(ByVal sender As Object, ByVal e As ServerTimeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub ValidateLicenseCompletedEventHandler(ByVal sender As Object, ByVal e As ValidateLicenseCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub RTGetPartIDListCompletedEventHandler(ByVal sender As Object, ByVal e As RTGetPartIDListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub RTGetFilteredPartIDListCompletedEventHandler(ByVal sender As Object, ByVal e As RTGetFilteredPartIDListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub RTGetFilteredPartIDListLimitedCompletedEventHandler(ByVal sender As Object, ByVal e As RTGetFilteredPartIDListLimitedCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub RTGetPermissableMachineModesCompletedEventHandler(ByVal sender As Object, ByVal e As RTGetPermissableMachineModesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub RTGetPermissableIdleReasonsCompletedEventHandler(ByVal sender As Object, ByVal e As RTGetPermissableIdleReasonsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetAvailableCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetBatchCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetBatchQtyCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetBlockCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetKeepAliveCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetCncOperatorCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetCustomDoubleCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetCustomNumberCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetCustomText1CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetCustomText2CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetCustomText3CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetDiagsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetFeedrateOverrideCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
Public Delegate Sub SetFinalSegmentCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class PartRejectionGetLastCycleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only slot 0 is read. It holds the last-cycle entry that the Result property casts to
    ''' PartRejectionEntry.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The results reference is stored as given. A Nothing array is accepted here and fails only
    ''' when Result is read after a successful call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The argument holds the same array object as the caller, so changes the caller makes to
        ' it later remain visible through Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As PartRejectionEntry
        Get
            ' A failed call throws TargetInvocationException with the original failure as
            ' InnerException. A cancelled call throws InvalidOperationException. Either way, slot
            ' 0 is never reached.
            Me.RaiseExceptionIfNecessary
            ' Whether the slot holds a reference type or a boxed structure, a mismatch with
            ' PartRejectionEntry throws InvalidCastException only at this read.
            Return CType(Me.results(0),PartRejectionEntry)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetTimelineDayCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the day's records as a TimelineRecord array.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Construction does no work beyond storing. The cost of reading Result falls on each access
    ''' instead.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As TimelineRecord()
        Get
            Me.RaiseExceptionIfNecessary
            ' The array instance is returned itself, not a copy. Sorting or clearing it in one
            ' handler changes what every later read of Result on this object sees.
            Return CType(Me.results(0),TimelineRecord())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetTimelinePeriodCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds a TimelineRecord array for the requested period.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference, as in the day variant, so this object and the caller share one array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As TimelineRecord()
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing in slot 0 comes back as Nothing. A period with no records may instead
            ' arrive as a zero-length array, so callers check for both.
            Return CType(Me.results(0),TimelineRecord())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetTimelinePeriodSecsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds a TimelineRecord array. This class differs from the other two timeline classes
    ''' only in its name.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As TimelineRecord()
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast is to an array type, so no element conversion happens. An array of another
            ' element type throws InvalidCastException.
            Return CType(Me.results(0),TimelineRecord())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetServerTimeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the server's time as a boxed Date.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Date
        Get
            Me.RaiseExceptionIfNecessary
            ' Date is a value type, so each read unboxes a fresh copy. Nothing a caller does to
            ' the returned value affects the stored one.
            Return CType(Me.results(0),Date)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class RTGetCurrentShiftCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the current shift as a boxed number.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array is stored uncopied. Reading Result never changes it.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Short
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot reads as shift 0, the same as a real shift numbered 0. A boxed
            ' Integer above 32767, such as 40000, throws OverflowException instead of wrapping.
            Return CType(Me.results(0),Short)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class TestCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the test call's String reply.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' The reply is returned without trimming or checking. A boxed non-string value in slot
            ' 0 is turned into its text by VB's conversion rules.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ServerTimeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the server time as a Date. This class mirrors the one for the other server time
    ''' operation but is a separate type, so their handlers are not interchangeable.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Date
        Get
            Me.RaiseExceptionIfNecessary
            ' Date.MinValue comes back when slot 0 is Nothing. That value is still reached only
            ' after the check has passed.
            Return CType(Me.results(0),Date)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetAllStatusesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the record count. Slot 1 holds the MachineStatus array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Both output properties read from this one array. An array of length 1 lets
        ' outRecordsReturned work but makes outRecords throw IndexOutOfRangeException.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property outRecordsReturned() As Short
        Get
            Me.RaiseExceptionIfNecessary
            ' The count is a Short, so at most 32767. A Nothing slot gives 0.
            Return CType(Me.results(0),Short)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property outRecords() As MachineStatus()
        Get
            Me.RaiseExceptionIfNecessary
            ' The count in slot 0 and this array's Length are read independently, and this class
            ' never compares them. Code that loops over the records can rely on Length directly.
            Return CType(Me.results(1),MachineStatus())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetOkumaThiNCNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the name returned by the call, as a String.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing name stays Nothing. Using it with & yields an empty string, while calling
            ' a method on it throws NullReferenceException.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetFilteredStatusesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same two-slot layout as the unfiltered status results: slot 0 is the count and slot 1 is the
    ''' records.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property outRecordsReturned() As Short
        Get
            Me.RaiseExceptionIfNecessary
            ' Each output property repeats the error check, so reading both on a failed call
            ' throws at whichever one is read first.
            Return CType(Me.results(0),Short)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property outRecords() As MachineStatus()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1 is cast to a MachineStatus array. When no records match, it may be Nothing or
            ' a zero-length array, and the count in slot 0 can be 0 either way.
            Return CType(Me.results(1),MachineStatus())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSingleStatusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds whether a record was found. Slot 1 holds that record.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property outRecordFound() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' False comes back both for a record that was not found and for a Nothing slot, so
            ' this flag alone cannot tell those two apart.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property outRecord() As MachineStatus
        Get
            Me.RaiseExceptionIfNecessary
            ' This property reads slot 1 regardless of slot 0. It returns whatever is stored there
            ' even when outRecordFound is False.
            Return CType(Me.results(1),MachineStatus)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetCustom1ValuesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the String array of values.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the stored array instance. Modifying elements changes later reads of Result
            ' on the same object.
            Return CType(Me.results(0),String())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetCustom2ValuesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the String array of values, as in the first variant.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String()
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot gives Nothing. For Each over it throws NullReferenceException, while
            ' a zero-length array just runs zero times.
            Return CType(Me.results(0),String())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetCustom3ValuesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the String array of values for the third variant.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String()
        Get
            Me.RaiseExceptionIfNecessary
            ' A slot holding a single String instead of an array throws InvalidCastException here,
            ' because a cast to an array type does not wrap a lone value.
            Return CType(Me.results(0),String())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class IsShiftConfiguredCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds whether a shift is configured.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot reads as False, the same as a real "not configured" answer, but only
            ' after the check confirms the call completed.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetMachineCountCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the machine count as a boxed number.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Integer range. A Nothing slot gives 0, which is also what an empty machine list
            ' would report.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetMachineGroupsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the group names as a String array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String()
        Get
            Me.RaiseExceptionIfNecessary
            ' Array order is whatever the deserialized array holds. Nothing here sorts or removes
            ' duplicates.
            Return CType(Me.results(0),String())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ValidateLicenseCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the Boolean answer to the license check.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Any nonzero number converts to True and Nothing converts to False, so a missing
            ' answer reads as False.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetMachinesInGroupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the machines of the requested group as a String array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String()
        Get
            Me.RaiseExceptionIfNecessary
            ' The group that was asked about is not stored here. Only the caller's userState can
            ' link this list back to its request.
            Return CType(Me.results(0),String())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetMachineListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the machine names as a String array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String()
        Get
            Me.RaiseExceptionIfNecessary
            ' The same instance is returned on each read. Copy it with Clone before changing it if
            ' other code reads Result too.
            Return CType(Me.results(0),String())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetMapPageCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the page number as a boxed Integer.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot gives 0. A boxed Long outside the Integer range throws
            ' OverflowException.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetMapLeftCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the left coordinate.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Converted with CType on Object, so a boxed Double would be rounded half to even
            ' rather than truncated.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetMapTopCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the top coordinate.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot gives 0, the same value as a real top edge at 0.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetMapHeightCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the height.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing in this class rejects a zero or negative height. The value is returned as
            ' converted.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetMapWidthCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the width.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' The check precedes the read, so a failed call never returns a default 0 width.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class RTGetPartIDListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the part ID list as a String array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String()
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing and a zero-length array are distinct results, and both reach the caller
            ' unchanged.
            Return CType(Me.results(0),String())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class RTGetFilteredPartIDListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the filtered part ID list.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String()
        Get
            Me.RaiseExceptionIfNecessary
            ' The filter that was applied is not kept in this object. Only the caller's userState
            ' can record it.
            Return CType(Me.results(0),String())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class RTGetFilteredPartIDListLimitedCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the limited, filtered part ID list.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String()
        Get
            Me.RaiseExceptionIfNecessary
            ' This class never checks the array's length against any limit. The returned array is
            ' whatever slot 0 holds.
            Return CType(Me.results(0),String())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class RTGetPermissableMachineModesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the permitted modes as a String array. They are plain text, not OperationModes
    ''' values.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String()
        Get
            Me.RaiseExceptionIfNecessary
            ' Matching these strings against OperationModes names, if a caller does so, is
            ' case-sensitive with Enum.Parse unless ignoreCase is passed.
            Return CType(Me.results(0),String())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class RTGetPermissableIdleReasonsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the permitted idle reasons as a String array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String()
        Get
            Me.RaiseExceptionIfNecessary
            ' The array is returned by reference, so changes to it are shared with any other
            ' reader of this argument object.
            Return CType(Me.results(0),String())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetAvailableCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the availability flag.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' False comes back for both a real "unavailable" and a Nothing slot.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetBatchCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the batch text.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing batch stays Nothing. Comparing it with "" using VB's = operator is True,
            ' but String.Equals with "" is False.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetBatchQtyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the batch quantity as a boxed Integer.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot gives 0. A boxed Long above 2147483647 throws OverflowException.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetBlockCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the block value as a boxed Long.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' The only Long result here. A boxed Integer in slot 0 widens without loss, and
            ' Nothing gives 0.
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetCncOperatorCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the operator as a String.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' The returned text is not trimmed, so padding from the service reaches the caller.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetCncOperatorLoginTimeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the login time as a boxed Date.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Date
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing converts to Date.MinValue. That is the only sign here that no login time was
            ' present.
            Return CType(Me.results(0),Date)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ConnectedCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds whether the connection check succeeded.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' A failed call throws from this getter rather than returning False. That is why the
            ' handler must test e.Error before treating False as "not connected".
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetCustomDoubleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the custom Double value.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Double
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot gives 0.0, and a boxed Integer widens to Double, so 7 reads back as
            ' 7.0.
            Return CType(Me.results(0),Double)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetCustomNumberCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the custom number as a boxed Integer.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot gives 0, the same as a stored zero.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetCustomText1CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the first custom text.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Returned exactly as stored. Nothing stays Nothing and is not replaced with an empty
            ' string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetCustomText2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot 0 holds the second custom text.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Same rules as the first and third custom texts, but a separate type, so a handler
            ' typed for one of them cannot be attached to this event.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Enum RTCncStatusCode
    
    '''<remarks/>
    Unknown = 0
    
    '''<remarks/>
    Running = 1
    
    '''<remarks/>
    Idle = 2
    
    '''<remarks/>
    Alarm = 3
    
    '''<remarks/>
    Disconnected = 4
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Enum SortType
    
    '''<remarks/>
    Ascending = 0
    
    '''<remarks/>
    Descending = 1
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Enum VariableWatchType
    
    '''<remarks/>
    Do_Not_Watch = 0
    
    '''<remarks/>
    Above_Max = 1
    
    '''<remarks/>
    Below_Min = 2
    
    '''<remarks/>
    Outside_Range = 3
    
    '''<remarks/>
    Inside_Range = 4
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Enum VariableTypes
    
    '''<remarks/>
    Macro = 0
    
    '''<remarks/>
    Parameter = 1
    
    '''<remarks/>
    Diagnostic = 2
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Enum PmcBitWatchType
    
    '''<remarks/>
    Do_Not_Watch = 0
    
    '''<remarks/>
    Bit_On = 1
    
    '''<remarks/>
    Bit_Off = 2
    
    '''<remarks/>
    Bit_Changed = 3
End Enum
