' One test for each area of the library's operations, against the stand-in service.
<Collection("StandIn")>
Public Class OperationTests
    ''' <summary>
    ''' xUnit builds a new class instance for each test, so every test gets its own proxy. A Url or
    ''' event handler set in one test never reaches another, although all tests share one running
    ''' service and its machine data.
    ''' </summary>
    Private ReadOnly client As New DataAccess()

    ''' <summary>
    ''' Builds a name from "T" and the first 12 hex digits of a new GUID, giving 13 characters. It
    ''' registers that name with VerifyCncExists and returns it, so every later call in the test
    ''' targets a machine no other test or earlier run has touched.
    ''' </summary>
    Friend Shared Function NewMachine(ByVal client As DataAccess) As String
        Dim name = "T" & Guid.NewGuid().ToString("N").Substring(0, 12)
        client.VerifyCncExists(name)
        Return name
    End Function

    ''' <summary>
    ''' Accepts a time from one second before since to one second after the moment of the check. The
    ''' one-second slack on each side covers small clock and precision differences between the test
    ''' and the service.
    ''' </summary>
    Private Shared Sub AssertRecent(ByVal value As Date, ByVal since As Date)
        Assert.InRange(value, since.AddSeconds(-1), Now.AddSeconds(1))
    End Sub

    <Fact>
    Public Sub ClientFromConfiguration()
        ' A new proxy takes its Url from configuration and starts with default credentials on for
        ' this localhost address.
        Assert.Equal("http://localhost:5080/DataAccess.asmx", client.Url)
        Assert.True(client.UseDefaultCredentials)
        ' Changing only the port keeps default credentials on, while moving to a non-local host
        ' turns them off, so setting Url recomputes the flag.
        client.Url = "http://localhost:6000/DataAccess.asmx"
        Assert.True(client.UseDefaultCredentials)
        client.Url = "http://example.invalid:5080/DataAccess.asmx"
        Assert.False(client.UseDefaultCredentials)

        ' Port 80 on localhost also leaves default credentials off, so the automatic setting
        ' depends on the port as well as the host.
        Dim lowPort As New DataAccess()
        lowPort.Url = "http://localhost:80/DataAccess.asmx"
        Assert.False(lowPort.UseDefaultCredentials)

        ' Once default credentials are set to True explicitly, a later Url change to a non-local
        ' host does not clear them.
        Dim explicitly As New DataAccess()
        explicitly.UseDefaultCredentials = True
        explicitly.Url = "http://example.invalid:5080/DataAccess.asmx"
        Assert.True(explicitly.UseDefaultCredentials)
    End Sub

    <Fact>
    Public Sub RegisterAndRenameMachines()
        Dim cnc = NewMachine(client)
        client.SetJob(cnc, "J1")
        ' Calling VerifyCncExists a second time on a registered machine must keep its state, so
        ' the job set just before survives.
        client.VerifyCncExists(cnc)
        Assert.Equal("J1", client.GetJob(cnc))
        ' A machine counts as connected only after a nonzero keep-alive; the same call also stamps
        ' its last-updated time.
        Assert.False(client.Connected(cnc))
        Dim before = Now
        client.SetKeepAlive(cnc, 5)
        Assert.True(client.Connected(cnc))
        AssertRecent(client.GetLastUpdated(cnc), before)
        ' Rename moves all state to the new name, and the old name then faults like any unknown
        ' machine.
        client.Rename(cnc, cnc & "R")
        Assert.Equal("J1", client.GetJob(cnc & "R"))
        Assert.ThrowsAny(Of SoapException)(Sub() client.GetJob(cnc))
        ' A keep-alive of 0 marks the machine as disconnected again.
        client.SetKeepAlive(cnc & "R", 0)
        Assert.False(client.Connected(cnc & "R"))
    End Sub

    <Fact>
    Public Sub MachineMode()
        Dim cnc = NewMachine(client)
        client.SetMode(cnc, "Setup")
        ' The 50 ms sleep makes any restart of the mode clock visible. Setting the same mode again
        ' must keep the start time, while a different mode must move it later.
        Dim started = client.GetModeStartTime(cnc)
        Threading.Thread.Sleep(50)
        client.SetMode(cnc, "Setup")
        Assert.Equal(started, client.GetModeStartTime(cnc))
        client.SetMode(cnc, "Production")
        Assert.Equal("Production", client.GetMode(cnc))
        Assert.True(client.GetModeStartTime(cnc) > started)
        client.SetOperationMode(cnc, OperationModes.MDI)
        Assert.Equal(OperationModes.MDI, client.GetOperationMode(cnc))
    End Sub

    <Fact>
    Public Sub StatusAndAvailability()
        Dim cnc = NewMachine(client)
        Dim before = Now
        client.SetStatus(cnc, RTCncStatusCode.Alarm)
        Assert.Equal(RTCncStatusCode.Alarm, client.GetStatus(cnc))
        ' The status change time is stamped only when the status actually changes. The repeated
        ' Alarm after the sleep must leave it equal.
        Dim changed = client.GetStatusLastChanged(cnc)
        AssertRecent(changed, before)
        Threading.Thread.Sleep(50)
        client.SetStatus(cnc, RTCncStatusCode.Alarm)
        Assert.Equal(changed, client.GetStatusLastChanged(cnc))
        client.SetAvailable(cnc, True)
        client.SetUnavailableReason(cnc, "Service")
        client.SetIdleReason(cnc, "No operator")
        Assert.True(client.GetAvailable(cnc))
        Assert.Equal("Service", client.GetUnavailableReason(cnc))
        Assert.Equal("No operator", client.GetIdleReason(cnc))
    End Sub

    <Fact>
    Public Sub PartCountersAndBatches()
        Dim cnc = NewMachine(client)
        ' Each counter is stored separately, so distinct values such as 12, 3400 and 56 show that
        ' no setter writes into another field.
        client.SetPartCount(cnc, 12)
        client.SetPermPartCount(cnc, 3400)
        client.SetResettablePartCount(cnc, 56)
        client.SetPartsPerCycle(cnc, 4)
        client.SetBatch(cnc, "B-7")
        client.SetBatchQty(cnc, 250)
        Assert.Equal(12, client.GetPartCount(cnc))
        Assert.Equal(3400, client.GetPermPartCount(cnc))
        Assert.Equal(56, client.GetResettableCount(cnc))
        Assert.Equal(4, client.GetPartsPerCycle(cnc))
        Assert.Equal("B-7", client.GetBatch(cnc))
        Assert.Equal(250, client.GetBatchQty(cnc))
    End Sub

    <Fact>
    Public Sub SerialNumbers()
        Dim cnc = NewMachine(client)
        ' A new machine's serial number starts at 0. Each manual increment returns the new value
        ' (1, then 2), and GetSerialNumber reads the same counter.
        Assert.Equal(0L, client.GetSerialNumber(cnc))
        Assert.Equal(1L, client.SerialNumberManualIncrement(cnc))
        Assert.Equal(2L, client.SerialNumberManualIncrement(cnc))
        Assert.Equal(2L, client.GetSerialNumber(cnc))
    End Sub

    <Fact>
    Public Sub PartAndJobIdentity()
        ' The GUID tag keeps these part ids apart from every other machine on the shared service.
        Dim tag = Guid.NewGuid().ToString("N")
        Dim first = NewMachine(client), second = NewMachine(client), third = NewMachine(client)
        client.SetPartId(first, tag & "-B")
        client.SetPartId(second, tag & "-A")
        ' The third machine repeats tag-B, and tag-A is set after tag-B.
        client.SetPartId(third, tag & "-B")
        client.SetJob(first, "Job 1")
        Assert.Equal(tag & "-B", client.GetPartId(first))
        Assert.Equal("Job 1", client.GetJob(first))
        Assert.Contains(tag & "-A", client.RTGetPartIDList())
        ' The filtered list is expected as {tag-A, tag-B}: duplicates removed and sorted. The
        ' upper-cased tag still matches the lower-case hex ids, so the filter ignores case.
        Assert.Equal({tag & "-A", tag & "-B"}, client.RTGetFilteredPartIDList(tag.ToUpper()))
        ' With a limit of 1, only the first id in that sorted order comes back.
        Assert.Equal({tag & "-A"}, client.RTGetFilteredPartIDListLimited(tag, 1))
    End Sub

    <Fact>
    Public Sub ProgramPosition()
        Dim cnc = NewMachine(client)
        client.SetTool(cnc, 12)
        ' 123456789012 lies outside the Int32 range, so this checks that the block number travels
        ' as a 64-bit value.
        client.SetBlock(cnc, 123456789012L)
        client.SetSequence(cnc, 40L)
        ' 62.5 is exact in binary floating point, which lets the Equal checks on doubles compare
        ' exactly.
        client.SetPercentComplete(cnc, 62.5)
        client.SetProjectedRuntime(cnc, 3600L)
        client.SetFinalSegment(cnc, True)
        Assert.Equal(12, client.GetTool(cnc))
        Assert.Equal(123456789012L, client.GetBlock(cnc))
        Assert.Equal(40L, client.GetSequence(cnc))
        Assert.Equal(62.5, client.GetPercentComplete(cnc))
        Assert.Equal(3600L, client.GetProjectedRuntime(cnc))
        Assert.True(client.GetFinalSegment(cnc))
        ' CycleBreak closes the running cycle and starts a new one, so the cycle start time must
        ' move later.
        Dim cycleStarted = client.GetCycleStarted(cnc)
        client.CycleBreak(cnc)
        Assert.True(client.GetCycleStarted(cnc) > cycleStarted)
    End Sub

    <Fact>
    Public Sub OverridesAndSpindleLoad()
        Dim cnc = NewMachine(client)
        ' The integer arguments widen to Double, which is why the getters are compared with 110.0
        ' and 25.0.
        client.SetFeedrateOverride(cnc, 110)
        client.SetRapidOverride(cnc, 25)
        client.SetSpindleOverride(cnc, 95.5)
        client.SetSpindleLoad(cnc, 42.25)
        Assert.Equal(110.0, client.GetFeedrateOverride(cnc))
        Assert.Equal(25.0, client.GetRapidOverride(cnc))
        Assert.Equal(95.5, client.GetSpindleOverride(cnc))
        Assert.Equal(42.25, client.GetSpindleLoad(cnc))
    End Sub

    <Fact>
    Public Sub HourMeters()
        Dim cnc = NewMachine(client)
        client.SetPowerOnHours(cnc, 15000)
        client.SetRuntimeHours(cnc, 9000)
        Assert.Equal(15000, client.GetPowerOnHours(cnc))
        Assert.Equal(9000, client.GetRuntimeHours(cnc))
    End Sub

    <Fact>
    Public Sub CncOperator()
        Dim cnc = NewMachine(client)
        Dim before = Now
        client.SetCncOperator(cnc, "Ann")
        Assert.Equal("Ann", client.GetCncOperator(cnc))
        ' The login time is stamped when the operator changes. Setting the same operator again
        ' after the sleep must keep it.
        Dim login = client.GetCncOperatorLoginTime(cnc)
        AssertRecent(login, before)
        Threading.Thread.Sleep(50)
        client.SetCncOperator(cnc, "Ann")
        Assert.Equal(login, client.GetCncOperatorLoginTime(cnc))
    End Sub

    <Fact>
    Public Sub MessageDiagnosticsAndLink()
        Dim cnc = NewMachine(client)
        client.SetMessage(cnc, "Check coolant")
        client.SetDiags(cnc, "Servo temp 41")
        ' A machine has no link until one is set. Even a default LinkStruct then comes back as a
        ' non-null value.
        Assert.Null(client.GetLink(cnc))
        client.SetLink(cnc, New LinkStruct())
        Assert.Equal("Check coolant", client.GetMessage(cnc))
        Assert.Equal("Servo temp 41", client.GetDiags(cnc))
        Assert.NotNull(client.GetLink(cnc))
    End Sub

    <Fact>
    Public Sub CustomFields()
        Dim cnc = NewMachine(client)
        client.SetCustomText1(cnc, "Steel")
        client.SetCustomText2(cnc, "Customer A")
        client.SetCustomText3(cnc, "Rush")
        client.SetCustomNumber(cnc, 7)
        client.SetCustomDouble(cnc, 1.5)
        Assert.Equal("Steel", client.GetCustomText1(cnc))
        Assert.Equal("Customer A", client.GetCustomText2(cnc))
        Assert.Equal("Rush", client.GetCustomText3(cnc))
        Assert.Equal(7, client.GetCustomNumber(cnc))
        Assert.Equal(1.5, client.GetCustomDouble(cnc))
        ' These value lists are not per machine. They come back as fixed lists in a set order,
        ' whatever the machine has stored.
        Assert.Equal({"Steel", "Aluminium", "Brass"}, client.GetCustom1Values())
        Assert.Equal({"Customer A", "Customer B"}, client.GetCustom2Values())
        Assert.Equal({"Rush", "Normal"}, client.GetCustom3Values())
    End Sub

    <Fact>
    Public Sub WatchedValues()
        Dim cnc = NewMachine(client)
        ' Watched values are stored as a whole array and come back in the order given.
        client.SetWatchedValues(cnc, {"Spindle=1200", "Coolant=On"})
        Assert.Equal({"Spindle=1200", "Coolant=On"}, client.GetWatchedValues(cnc))
    End Sub

    <Fact>
    Public Sub Alarms()
        Dim cnc = NewMachine(client)
        ' The second alarm leaves Active at its default False. Reading back must keep the order
        ' and each item's fields.
        client.SetAlarms(cnc, {New AlarmListItem With {.Number = "1001", .Text = "Door open", .Active = True}, New AlarmListItem With {.Number = "2002", .Text = "Low air", .Type = AlarmType.Operator_Message}})
        Dim alarms = client.GetAlarms(cnc)
        Assert.Equal({"1001", "2002"}, alarms.Select(Function(a) a.Number))
        Assert.True(alarms(0).Active)
        Assert.Equal(AlarmType.Operator_Message, alarms(1).Type)
        ' AlarmSweep removes every alarm of the machine.
        client.AlarmSweep(cnc)
        Assert.Empty(client.GetAlarms(cnc))
    End Sub

    <Fact>
    Public Sub PmcBits()
        Dim cnc = NewMachine(client)
        ' The item passed to SetPmcBit has no Address of its own. The address argument selects
        ' which entry is replaced, and the list keeps its order X8.4, Y2.0.
        client.SetPmcBits(cnc, {New PmcBitListItem With {.Address = "X8.4", .BitOn = True}, New PmcBitListItem With {.Address = "Y2.0"}})
        client.SetPmcBit(cnc, "Y2.0", New PmcBitListItem With {.BitOn = True, .WatchType = PmcBitWatchType.Bit_On})
        Dim bit = client.GetPmcBit(cnc, "Y2.0")
        Assert.True(bit.BitOn)
        Assert.Equal(PmcBitWatchType.Bit_On, bit.WatchType)
        Assert.Equal({"X8.4", "Y2.0"}, client.GetPmcBits(cnc).Select(Function(b) b.Address))
        client.PmcBitSweep(cnc)
        Assert.Empty(client.GetPmcBits(cnc))
    End Sub

    <Fact>
    Public Sub MacroVariables()
        Dim cnc = NewMachine(client)
        ' The variables are sent as 500 then 100 but must come back as 100, 500, so GetVariables
        ' orders by address. SetVariable replaces entry 500's value and watch type through the
        ' address argument.
        client.SetVariables(cnc, {New VariableListItem With {.Address = 500, .Value = 1.25}, New VariableListItem With {.Address = 100, .Value = 3}})
        client.SetVariable(cnc, 500, New VariableListItem With {.Value = 2.5, .VarType = VariableTypes.Macro, .WatchType = VariableWatchType.Above_Max})
        Dim variable = client.GetVariable(cnc, 500)
        Assert.Equal(2.5, variable.Value)
        Assert.Equal(VariableWatchType.Above_Max, variable.WatchType)
        Assert.Equal({100, 500}, client.GetVariables(cnc).Select(Function(v) v.Address))
        client.VariableSweep(cnc)
        Assert.Empty(client.GetVariables(cnc))
    End Sub

    <Fact>
    Public Sub Offsets()
        Dim cnc = NewMachine(client)
        ' Offset lists are stored as given, and both tool offsets of T1 keep their order 80.25,
        ' 5.0.
        client.SetWorkpieceOffsets(cnc, {New WorkpieceOffsetListItem With {.Type = "G54", .Axis = "X", .Value = -120.5}})
        client.SetToolOffsets(cnc, {New ToolOffsetListItem With {.Type = "Length", .Tool = "T1", .Value = 80.25}, New ToolOffsetListItem With {.Type = "Radius", .Tool = "T1", .Value = 5}})
        Assert.Equal(-120.5, client.GetWorkpieceOffsets(cnc).Single().Value)
        Assert.Equal({80.25, 5.0}, client.GetToolOffsets(cnc).Select(Function(o) o.Value))
    End Sub

    <Fact>
    Public Sub SettingsAndParameters()
        Dim cnc = NewMachine(client)
        Dim before = Now
        ' SettingGetlastvalue returns the stored value and writes the store time into its ByRef
        ' argument. The setting also shows up as the machine's single watchlist entry.
        client.SetSettings(cnc, {New SettingListItem With {.Address = "6711", .Value = "15"}})
        client.SetParameters(cnc, {New ParameterListItem With {.Address = "1320", .Value = "500"}})
        Dim updated As Date
        Assert.Equal("15", client.SettingGetlastvalue(cnc, "6711", updated))
        AssertRecent(updated, before)
        Dim watched = client.GetSettingWatchlist(cnc).Single()
        Assert.Equal({cnc, "6711", "15"}, {watched.CncName, watched.Address, watched.Value})
    End Sub

    <Fact>
    Public Sub ProbeValues()
        Dim cnc = NewMachine(client)
        ' A probe value counts as an update, so the last-updated time set at registration must
        ' move later.
        Dim registered = client.GetLastUpdated(cnc)
        Threading.Thread.Sleep(50)
        client.SetProbeValue(cnc, 9.95, 10.05, "Diameter", "Bore 1", 10.01)
        Assert.True(client.GetLastUpdated(cnc) > registered)
    End Sub

    <Fact>
    Public Sub CycleAndIdleBreaks()
        Dim cnc = NewMachine(client)
        Dim cycleStarted = client.GetCycleStarted(cnc)
        ' Sleeping over a second lets UpdateIncompletes credit at least one full second of run
        ' time to the still-open cycle.
        Threading.Thread.Sleep(1100)
        client.UpdateIncompletes()
        Dim found As Boolean, record As MachineStatus = Nothing
        client.GetSingleStatus(cnc, found, record)
        Assert.True(record.CycleRunSecs >= 1)
        ' The closed cycle keeps the start time read earlier. The next cycle starts exactly at the
        ' closed one's finish, so consecutive cycles leave no gap.
        client.CycleBreak(cnc)
        Assert.Equal(cycleStarted, client.PartRejectionGetLastCycle(cnc).StartDate)
        Assert.Equal(client.PartRejectionGetLastCycle(cnc).FinishDate, client.GetCycleStarted(cnc))
        client.SetIdleReason(cnc, "Tool change")
        ' IdleBreak clears the idle reason to an empty string rather than Nothing.
        client.IdleBreak(cnc)
        Assert.Equal("", client.GetIdleReason(cnc))
    End Sub

    <Fact>
    Public Sub Timeline()
        Dim cnc = NewMachine(client)
        Dim before = Now
        client.SetPartId(cnc, "P-22")
        ' Each status change adds a timeline entry that carries the part id current at that
        ' moment.
        client.SetStatus(cnc, RTCncStatusCode.Running)
        client.SetStatus(cnc, RTCncStatusCode.Idle)
        Dim day = client.GetTimelineDay(cnc, Today)
        Assert.Equal({RTCncStatusCode.Running, RTCncStatusCode.Idle}, day.Select(Function(t) t.status).ToArray())
        Assert.Equal("P-22", day(0).partid)
        ' Both entries fall in a window from one second before the changes to one second after,
        ' whether the window is given by end time or by length in seconds.
        Assert.Equal(2, client.GetTimelinePeriod(cnc, before.AddSeconds(-1), Now.AddSeconds(1)).Length)
        Assert.Equal(2, client.GetTimelinePeriodSecs(cnc, before.AddSeconds(-1), 60).Length)
        ' A 60-second window starting an hour ahead holds no entries.
        Assert.Empty(client.GetTimelinePeriodSecs(cnc, Now.AddHours(1), 60))
    End Sub

    <Fact>
    Public Sub PartRejection()
        Dim cnc = NewMachine(client)
        client.SetPartId(cnc, "P-23")
        client.SetPartsPerCycle(cnc, 4)
        ' A rejection needs a closed cycle, so one is closed first. Its part count is 4, taken
        ' from the parts per cycle.
        client.CycleBreak(cnc)
        client.PartRejection(New PartRejectionEntry With {.CNC = cnc, .RejectedCount = 1, .RejectedReason = "Burr"})
        client.PartRejection(New PartRejectionEntry With {.CNC = cnc, .RejectedCount = 2, .RejectedReason = "Scratch"})
        ' Rejections on the same cycle add up, 1 + 2 = 3, while the reason becomes the latest one
        ' given.
        Dim cycle = client.PartRejectionGetLastCycle(cnc)
        Assert.Equal({"P-23", "Scratch"}, {cycle.PartID, cycle.RejectedReason})
        Assert.Equal({4, 3}, {cycle.PartCount, cycle.RejectedCount})
    End Sub

    <Fact>
    Public Sub Email()
        Dim cnc = NewMachine(client), other = NewMachine(client)
        ' A manual email is sent at once and marks the machine's status record. EmailCancelAll
        ' then leaves the profile-queued email of the other machine unsent.
        client.EmailAddManual(cnc, "shift.lead@example.com", "Alarm", "Door open")
        client.EmailAddByProfile(other, 2, "Idle", "No operator")
        Dim found As Boolean, record As MachineStatus = Nothing
        client.GetSingleStatus(cnc, found, record)
        Assert.True(record.EmailSent)
        client.EmailCancelAll()
        client.GetSingleStatus(other, found, record)
        Assert.False(record.EmailSent)
    End Sub

    <Fact>
    Public Sub StatusOverviews()
        Dim cnc = NewMachine(client)
        client.SetPartId(cnc, "P-25")
        Dim count As Short, records() As MachineStatus = Nothing
        ' The count returned by reference must match the array length. The new machine's part id
        ' must appear in its record.
        client.GetAllStatuses(count, records)
        Assert.Equal(records.Length, CInt(count))
        Assert.Equal("P-25", records.Single(Function(r) r.Name = cnc).PartID)
        ' Unknown status and empty strings act as no filter here, so the name and part id alone
        ' narrow the result to this machine.
        client.GetFilteredStatuses(count, records, cnc, "", RTCncStatusCode.Unknown, "P-25", "", "", SortType.Ascending, "Name")
        Assert.Equal({cnc}, records.Select(Function(r) r.Name))
        Dim found As Boolean, record As MachineStatus = Nothing
        client.GetSingleStatus(cnc, found, record)
        Assert.True(found)
        Assert.Equal("P-25", record.PartID)
    End Sub

    <Fact>
    Public Sub MachineDirectoryGroupsMapAndLicence()
        Dim list = client.GetMachineList()
        ' Other tests add machines to the same service, so only a subset check can show that the
        ' fixed machines are present.
        Assert.Subset(New HashSet(Of String)(list), New HashSet(Of String)({"Lathe1", "Mill1", "Mill2"}))
        Assert.Equal(list.Length, client.GetMachineCount())
        Assert.Equal({"Milling", "Turning"}, client.GetMachineGroups())
        Assert.Equal({"Mill1", "Mill2"}, client.GetMachinesInGroup("Milling"))
        ' Map page, left, top, width and height come back per machine, here 2, 10, 120, 100 and 60
        ' for Mill2.
        Assert.Equal({2, 10, 120, 100, 60}, {client.GetMapPage("Mill2"), client.GetMapLeft("Mill2"), client.GetMapTop("Mill2"), client.GetMapWidth("Mill2"), client.GetMapHeight("Mill2")})
        Assert.Equal("Mill1", client.GetOkumaThiNCName("192.0.2.21"))
        Assert.False(client.ValidateLicense("Mill1", ModuleType.Okuma))
    End Sub

    <Fact>
    Public Sub ServerTimeShiftsAndPermittedValues()
        Dim before = Now
        AssertRecent(client.GetServerTime(), before)
        AssertRecent(client.ServerTime(), before)
        Assert.Contains(Now.ToString("yyyy-MM-dd"), client.Test())
        Dim hour = Now.Hour
        ' Shift 1 runs from 06:00 to before 14:00 and shift 2 from 14:00 to before 22:00. Any
        ' other hour, such as 23:00 or 03:00, falls in shift 3.
        Assert.Equal(If(hour >= 6 AndAlso hour < 14, 1S, If(hour >= 14 AndAlso hour < 22, 2S, 3S)), client.RTGetCurrentShift())
        ' Shifts up to 3 count as configured, and 4 does not.
        Assert.True(client.IsShiftConfigured(3))
        Assert.False(client.IsShiftConfigured(4))
        Assert.Equal({"Production", "Setup", "Maintenance"}, client.RTGetPermissableMachineModes())
        Assert.Equal({"No operator", "Waiting for material", "Tool change"}, client.RTGetPermissableIdleReasons())
    End Sub

    <Fact>
    Public Sub AsynchronousCalls()
        Dim cnc = NewMachine(client)
        Dim done As New Threading.ManualResetEvent(False)
        ' The error starts non-null, so the test also fails if the set completion handler never
        ' runs.
        Dim setError As Exception = New Exception("not completed")
        Dim result As GetPartIdCompletedEventArgs = Nothing
        AddHandler client.SetPartIdCompleted, Sub(sender, e)
                                                  setError = e.Error
                                                  ' The get is started from the set completion
                                                  ' handler, so it cannot run before the set has
                                                  ' finished on the service.
                                                  client.GetPartIdAsync(cnc, "state")
                                              End Sub
        AddHandler client.GetPartIdCompleted, Sub(sender, e)
                                                  result = e
                                                  done.Set()
                                              End Sub
        client.SetPartIdAsync(cnc, "P-28")
        ' The wait is bounded at ten seconds so a lost completion fails the test instead of
        ' hanging it.
        Assert.True(done.WaitOne(10000))
        Assert.Null(setError)
        Assert.Equal("P-28", result.Result)
        ' The user state passed to GetPartIdAsync comes back unchanged in the completion
        ' arguments.
        Assert.Equal("state", result.UserState)
    End Sub
End Class
