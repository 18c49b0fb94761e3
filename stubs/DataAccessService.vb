' Stand-in for the DataAccess web service: plain and in memory. One MachineStatus record per machine, every
' answer computed from what callers sent or from appsettings.json. A machine exists once it is configured
' there or registered by VerifyCncExists; a call naming another machine answers with a SOAP fault.
' Array parameters carry no XmlArrayItem attribute: SoapCore would take its empty ElementName as the item
' name and read no items. Without it the items are named after their type, as the client writes them.

Public Class MachineRecord
    Public Status As New MachineStatus()
    Public Address As String
    Public OperationMode As OperationModes
    Public FinalSegment As Boolean
    Public Link As LinkStruct
    Public KeepAliveUntil As Date
    Public WatchedValues As String()
    Public Alarms As AlarmListItem() = {}
    Public PmcBits As New SortedDictionary(Of String, PmcBitListItem)
    Public Variables As New SortedDictionary(Of Integer, VariableListItem)
    Public Settings As New SortedDictionary(Of String, SettingListItem2)
    Public Parameters As New SortedDictionary(Of String, ParameterListItem)
    Public WorkpieceOffsets As WorkpieceOffsetListItem() = {}
    Public ToolOffsets As ToolOffsetListItem() = {}
    Public Timeline As New List(Of TimelineRecord)
    Public LastCycle As PartRejectionEntry
    Public CycleCount As Long
End Class

Public Class MachineConfig
    Public Property Name As String
    Public Property Group As String
    Public Property Address As String
    Public Property MapPage As Integer
    Public Property MapLeft As Integer
    Public Property MapTop As Integer
    Public Property MapWidth As Integer
    Public Property MapHeight As Integer
End Class

Public Class ShiftConfig
    Public Property Number As Short
    Public Property Start As TimeSpan
    Public Property [End] As TimeSpan
End Class

<ServiceContract(Name:="DataAccess", [Namespace]:="http://tempuri.org/")>
Public Class DataAccessService
    Private ReadOnly machines As New Dictionary(Of String, MachineRecord)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly emails As New List(Of String)
    Private ReadOnly config As IConfiguration
    Private ReadOnly shifts As ShiftConfig()

    Public Sub New(ByVal configuration As IConfiguration)
        config = configuration
        shifts = If(config.GetSection("Shifts").Get(Of ShiftConfig())(), {})
        For Each c In If(config.GetSection("Machines").Get(Of MachineConfig())(), {})
            Dim m = Register(c.Name)
            m.Address = c.Address
            m.Status.ViewGroup = c.Group
            m.Status.MapPage = c.MapPage
            m.Status.MapLeft = c.MapLeft
            m.Status.MapTop = c.MapTop
            m.Status.MapWidth = c.MapWidth
            m.Status.MapHeight = c.MapHeight
        Next
    End Sub

    Private Function Register(ByVal name As String) As MachineRecord
        Dim m As New MachineRecord()
        m.Status.Name = name
        m.Status.PartCount = "0"
        m.Status.LastUpdate = Now
        m.Status.CycleStarted = Now
        machines(name) = m
        Return m
    End Function

    Private Function Machine(ByVal name As String) As MachineRecord
        SyncLock machines
            Dim m As MachineRecord = Nothing
            If name Is Nothing OrElse Not machines.TryGetValue(name, m) Then Throw New FaultException("Unknown machine: " & name)
            Return m
        End SyncLock
    End Function

    ' Runs a change on one machine's record and stamps its LastUpdate.
    Private Sub Change(ByVal name As String, ByVal action As Action(Of MachineRecord))
        Dim m = Machine(name)
        SyncLock m
            action(m)
            m.Status.LastUpdate = Now
        End SyncLock
    End Sub

    Private Function Values(ByVal key As String) As String()
        Return If(config.GetSection(key).Get(Of String())(), {})
    End Function

    ' Registering and renaming machines.
    <OperationContract> Public Sub VerifyCncExists(ByVal inCncName As String)
        SyncLock machines
            If Not machines.ContainsKey(inCncName) Then Register(inCncName)
        End SyncLock
    End Sub

    <OperationContract> Public Sub Rename(ByVal inOldCncName As String, ByVal inNewCncName As String)
        Dim m = Machine(inOldCncName)
        SyncLock machines
            If machines.ContainsKey(inNewCncName) Then Throw New FaultException("Machine already exists: " & inNewCncName)
            machines.Remove(inOldCncName)
            machines(inNewCncName) = m
        End SyncLock
        Change(inNewCncName, Sub(r) r.Status.Name = inNewCncName)
    End Sub

    <OperationContract> Public Sub SetKeepAlive(ByVal inCncName As String, ByVal inMinutes As Integer)
        Change(inCncName, Sub(m) m.KeepAliveUntil = Now.AddMinutes(inMinutes))
    End Sub

    <OperationContract> Public Function Connected(ByVal inCncName As String) As Boolean
        Return Now < Machine(inCncName).KeepAliveUntil
    End Function

    <OperationContract> Public Function GetLastUpdated(ByVal inCncName As String) As Date
        Return Machine(inCncName).Status.LastUpdate
    End Function

    ' Machine mode.
    <OperationContract> Public Function GetMode(ByVal inCncName As String) As String
        Return Machine(inCncName).Status.MachineMode
    End Function

    <OperationContract> Public Sub SetMode(ByVal inCncName As String, ByVal inValue As String)
        Change(inCncName, Sub(m)
                              If m.Status.MachineMode <> inValue Then m.Status.MachineModeBegan = Now
                              m.Status.MachineMode = inValue
                          End Sub)
    End Sub

    <OperationContract> Public Function GetOperationMode(ByVal inCncName As String) As OperationModes
        Return Machine(inCncName).OperationMode
    End Function

    <OperationContract> Public Sub SetOperationMode(ByVal inCncName As String, ByVal inValue As OperationModes)
        Change(inCncName, Sub(m) m.OperationMode = inValue)
    End Sub

    <OperationContract> Public Function GetModeStartTime(ByVal inCncName As String) As Date
        Return Machine(inCncName).Status.MachineModeBegan
    End Function

    ' Status and availability; each status change is recorded for the timeline.
    <OperationContract> Public Function GetStatus(ByVal inCncName As String) As RTCncStatusCode
        Return Machine(inCncName).Status.Status
    End Function

    <OperationContract> Public Sub SetStatus(ByVal inCncName As String, ByVal inValue As RTCncStatusCode)
        Change(inCncName, Sub(m)
                              If m.Status.Status = inValue Then Return
                              Dim s = m.Status
                              s.Status = inValue
                              s.StatusLastChanged = Now
                              m.Timeline.Add(New TimelineRecord With {.moment = s.StatusLastChanged, .cyclestart = s.CycleStarted, .status = inValue, .idlereason = s.IdleReason, .mode = s.MachineMode, .job = s.Job, .feed = s.FeedOverride, .rapid = s.RapidOverride, .spindle = s.SpindleOverride, .operatorname = s.OperatorName, .partid = s.PartID})
                          End Sub)
    End Sub

    <OperationContract> Public Function GetStatusLastChanged(ByVal inCncName As String) As Date
        Return Machine(inCncName).Status.StatusLastChanged
    End Function

    <OperationContract> Public Function GetAvailable(ByVal inCncName As String) As Boolean
        Return Machine(inCncName).Status.Available
    End Function

    <OperationContract> Public Sub SetAvailable(ByVal inCncName As String, ByVal inValue As Boolean)
        Change(inCncName, Sub(m) m.Status.Available = inValue)
    End Sub

    <OperationContract> Public Function GetUnavailableReason(ByVal inCncName As String) As String
        Return Machine(inCncName).Status.UnavailableReason
    End Function

    <OperationContract> Public Sub SetUnavailableReason(ByVal inCncName As String, ByVal inValue As String)
        Change(inCncName, Sub(m) m.Status.UnavailableReason = inValue)
    End Sub

    <OperationContract> Public Function GetIdleReason(ByVal inCncName As String) As String
        Return Machine(inCncName).Status.IdleReason
    End Function

    <OperationContract> Public Sub SetIdleReason(ByVal inCncName As String, ByVal inValue As String)
        Change(inCncName, Sub(m)
                              If m.Status.IdleReason <> inValue Then m.Status.IdleReasonStarted = Now
                              m.Status.IdleReason = inValue
                          End Sub)
    End Sub

    ' Part counters and batches.
    <OperationContract> Public Function GetPartCount(ByVal inCncName As String) As Integer
        Return CInt(Machine(inCncName).Status.PartCount)
    End Function

    <OperationContract> Public Sub SetPartCount(ByVal inCncName As String, ByVal inValue As Integer)
        Change(inCncName, Sub(m) m.Status.PartCount = CStr(inValue))
    End Sub

    <OperationContract> Public Function GetPermPartCount(ByVal inCncName As String) As Integer
        Return Machine(inCncName).Status.MachinePermPartCount
    End Function

    <OperationContract> Public Sub SetPermPartCount(ByVal inCncName As String, ByVal inValue As Integer)
        Change(inCncName, Sub(m) m.Status.MachinePermPartCount = inValue)
    End Sub

    <OperationContract> Public Function GetResettableCount(ByVal inCncName As String) As Integer
        Return Machine(inCncName).Status.MachineResettablePartCount
    End Function

    <OperationContract> Public Sub SetResettablePartCount(ByVal inCncName As String, ByVal inValue As Integer)
        Change(inCncName, Sub(m) m.Status.MachineResettablePartCount = inValue)
    End Sub

    <OperationContract> Public Function GetPartsPerCycle(ByVal inCncName As String) As Integer
        Return Machine(inCncName).Status.PartsPerCycle
    End Function

    <OperationContract> Public Sub SetPartsPerCycle(ByVal inCncName As String, ByVal inValue As Integer)
        Change(inCncName, Sub(m) m.Status.PartsPerCycle = inValue)
    End Sub

    <OperationContract> Public Function GetBatch(ByVal inCncName As String) As String
        Return Machine(inCncName).Status.Batch
    End Function

    <OperationContract> Public Sub SetBatch(ByVal inCncName As String, ByVal inValue As String)
        Change(inCncName, Sub(m) m.Status.Batch = inValue)
    End Sub

    <OperationContract> Public Function GetBatchQty(ByVal inCncName As String) As Integer
        Return Machine(inCncName).Status.BatchQty
    End Function

    <OperationContract> Public Sub SetBatchQty(ByVal inCncName As String, ByVal inValue As Integer)
        Change(inCncName, Sub(m) m.Status.BatchQty = inValue)
    End Sub

    ' Serial numbers.
    <OperationContract> Public Function SerialNumberManualIncrement(ByVal inCncName As String) As Long
        Dim serial As Long
        Change(inCncName, Sub(m)
                              m.Status.Serial += 1
                              serial = m.Status.Serial
                          End Sub)
        Return serial
    End Function

    <OperationContract> Public Function GetSerialNumber(ByVal inCncName As String) As Long
        Return Machine(inCncName).Status.Serial
    End Function

    ' Part and job identity.
    <OperationContract> Public Function GetPartId(ByVal inCncName As String) As String
        Return Machine(inCncName).Status.PartID
    End Function

    <OperationContract> Public Sub SetPartId(ByVal inCncName As String, ByVal inValue As String)
        Change(inCncName, Sub(m) m.Status.PartID = inValue)
    End Sub

    <OperationContract> Public Function GetJob(ByVal inCncName As String) As String
        Return Machine(inCncName).Status.Job
    End Function

    <OperationContract> Public Sub SetJob(ByVal inCncName As String, ByVal inValue As String)
        Change(inCncName, Sub(m) m.Status.Job = inValue)
    End Sub

    <OperationContract> Public Function RTGetPartIDList() As String()
        Return RTGetFilteredPartIDListLimited("", Integer.MaxValue)
    End Function

    <OperationContract> Public Function RTGetFilteredPartIDList(ByVal inFilter As String) As String()
        Return RTGetFilteredPartIDListLimited(inFilter, Integer.MaxValue)
    End Function

    <OperationContract> Public Function RTGetFilteredPartIDListLimited(ByVal inFilter As String, ByVal inMaxReturned As Integer) As String()
        Return AllStatuses().Select(Function(s) s.PartID).Where(Function(p) Not String.IsNullOrEmpty(p) AndAlso p.Contains(If(inFilter, ""), StringComparison.OrdinalIgnoreCase)).Distinct().OrderBy(Function(p) p).Take(Math.Max(0, inMaxReturned)).ToArray()
    End Function

    ' Program position.
    <OperationContract> Public Function GetTool(ByVal inCncName As String) As Integer
        Return Machine(inCncName).Status.CurrentTool
    End Function

    <OperationContract> Public Sub SetTool(ByVal inCncName As String, ByVal inValue As Integer)
        Change(inCncName, Sub(m) m.Status.CurrentTool = inValue)
    End Sub

    <OperationContract> Public Function GetBlock(ByVal inCncName As String) As Long
        Return Machine(inCncName).Status.CurrentBlock
    End Function

    <OperationContract> Public Sub SetBlock(ByVal inCncName As String, ByVal inValue As Long)
        Change(inCncName, Sub(m) m.Status.CurrentBlock = inValue)
    End Sub

    <OperationContract> Public Function GetSequence(ByVal inCncName As String) As Long
        Return Machine(inCncName).Status.CurrentSequence
    End Function

    <OperationContract> Public Sub SetSequence(ByVal inCncName As String, ByVal inValue As Long)
        Change(inCncName, Sub(m) m.Status.CurrentSequence = inValue)
    End Sub

    <OperationContract> Public Function GetPercentComplete(ByVal inCncName As String) As Double
        Return Machine(inCncName).Status.PercentComplete
    End Function

    <OperationContract> Public Sub SetPercentComplete(ByVal inCncName As String, ByVal inValue As Double)
        Change(inCncName, Sub(m) m.Status.PercentComplete = inValue)
    End Sub

    <OperationContract> Public Function GetProjectedRuntime(ByVal inCncName As String) As Long
        Return Machine(inCncName).Status.ProjectedRuntime
    End Function

    <OperationContract> Public Sub SetProjectedRuntime(ByVal inCncName As String, ByVal inValue As Long)
        Change(inCncName, Sub(m) m.Status.ProjectedRuntime = inValue)
    End Sub

    <OperationContract> Public Function GetFinalSegment(ByVal inCncName As String) As Boolean
        Return Machine(inCncName).FinalSegment
    End Function

    <OperationContract> Public Sub SetFinalSegment(ByVal inCncName As String, ByVal inValue As Boolean)
        Change(inCncName, Sub(m) m.FinalSegment = inValue)
    End Sub

    <OperationContract> Public Function GetCycleStarted(ByVal inCncName As String) As Date
        Return Machine(inCncName).Status.CycleStarted
    End Function

    ' Overrides and spindle load.
    <OperationContract> Public Function GetFeedrateOverride(ByVal inCncName As String) As Double
        Return Machine(inCncName).Status.FeedOverride
    End Function

    <OperationContract> Public Sub SetFeedrateOverride(ByVal inCncName As String, ByVal inValue As Double)
        Change(inCncName, Sub(m) m.Status.FeedOverride = CDec(inValue))
    End Sub

    <OperationContract> Public Function GetRapidOverride(ByVal inCncName As String) As Double
        Return Machine(inCncName).Status.RapidOverride
    End Function

    <OperationContract> Public Sub SetRapidOverride(ByVal inCncName As String, ByVal inValue As Double)
        Change(inCncName, Sub(m) m.Status.RapidOverride = CDec(inValue))
    End Sub

    <OperationContract> Public Function GetSpindleOverride(ByVal inCncName As String) As Double
        Return Machine(inCncName).Status.SpindleOverride
    End Function

    <OperationContract> Public Sub SetSpindleOverride(ByVal inCncName As String, ByVal inValue As Double)
        Change(inCncName, Sub(m) m.Status.SpindleOverride = CDec(inValue))
    End Sub

    <OperationContract> Public Function GetSpindleLoad(ByVal inCncName As String) As Double
        Return Machine(inCncName).Status.SpindleLoad
    End Function

    <OperationContract> Public Sub SetSpindleLoad(ByVal inCncName As String, ByVal inValue As Double)
        Change(inCncName, Sub(m) m.Status.SpindleLoad = CDec(inValue))
    End Sub

    ' Hour meters.
    <OperationContract> Public Function GetPowerOnHours(ByVal inCncName As String) As Integer
        Return CInt(Machine(inCncName).Status.PowerOnHours)
    End Function

    <OperationContract> Public Sub SetPowerOnHours(ByVal inCncName As String, ByVal inValue As Integer)
        Change(inCncName, Sub(m) m.Status.PowerOnHours = inValue)
    End Sub

    <OperationContract> Public Function GetRuntimeHours(ByVal inCncName As String) As Integer
        Return CInt(Machine(inCncName).Status.RuntimeHours)
    End Function

    <OperationContract> Public Sub SetRuntimeHours(ByVal inCncName As String, ByVal inValue As Integer)
        Change(inCncName, Sub(m) m.Status.RuntimeHours = inValue)
    End Sub

    ' Operator.
    <OperationContract> Public Function GetCncOperator(ByVal inCncName As String) As String
        Return Machine(inCncName).Status.OperatorName
    End Function

    <OperationContract> Public Sub SetCncOperator(ByVal inCncName As String, ByVal inValue As String)
        Change(inCncName, Sub(m)
                              If m.Status.OperatorName <> inValue Then m.Status.OperatorLoginTime = Now
                              m.Status.OperatorName = inValue
                          End Sub)
    End Sub

    <OperationContract> Public Function GetCncOperatorLoginTime(ByVal inCncName As String) As Date
        Return Machine(inCncName).Status.OperatorLoginTime
    End Function

    ' Message, diagnostics and link.
    <OperationContract> Public Function GetMessage(ByVal inCncName As String) As String
        Return Machine(inCncName).Status.Message
    End Function

    <OperationContract> Public Sub SetMessage(ByVal inCncName As String, ByVal inValue As String)
        Change(inCncName, Sub(m) m.Status.Message = inValue)
    End Sub

    <OperationContract> Public Function GetDiags(ByVal inCncName As String) As String
        Return Machine(inCncName).Status.Diagnostics
    End Function

    <OperationContract> Public Sub SetDiags(ByVal inCncName As String, ByVal inValue As String)
        Change(inCncName, Sub(m) m.Status.Diagnostics = inValue)
    End Sub

    <OperationContract> Public Function GetLink(ByVal inCncName As String) As LinkStruct
        Return Machine(inCncName).Link
    End Function

    <OperationContract> Public Sub SetLink(ByVal inCncName As String, ByVal inValue As LinkStruct)
        Change(inCncName, Sub(m) m.Link = inValue)
    End Sub

    ' Custom fields and their lists of values.
    <OperationContract> Public Function GetCustomText1(ByVal inCncName As String) As String
        Return Machine(inCncName).Status.Custom1
    End Function

    <OperationContract> Public Sub SetCustomText1(ByVal inCncName As String, ByVal inValue As String)
        Change(inCncName, Sub(m) m.Status.Custom1 = inValue)
    End Sub

    <OperationContract> Public Function GetCustomText2(ByVal inCncName As String) As String
        Return Machine(inCncName).Status.Custom2
    End Function

    <OperationContract> Public Sub SetCustomText2(ByVal inCncName As String, ByVal inValue As String)
        Change(inCncName, Sub(m) m.Status.Custom2 = inValue)
    End Sub

    <OperationContract> Public Function GetCustomText3(ByVal inCncName As String) As String
        Return Machine(inCncName).Status.Custom3
    End Function

    <OperationContract> Public Sub SetCustomText3(ByVal inCncName As String, ByVal inValue As String)
        Change(inCncName, Sub(m) m.Status.Custom3 = inValue)
    End Sub

    <OperationContract> Public Function GetCustomNumber(ByVal inCncName As String) As Integer
        Return Machine(inCncName).Status.CustomNumber
    End Function

    <OperationContract> Public Sub SetCustomNumber(ByVal inCncName As String, ByVal inValue As Integer)
        Change(inCncName, Sub(m) m.Status.CustomNumber = inValue)
    End Sub

    <OperationContract> Public Function GetCustomDouble(ByVal inCncName As String) As Double
        Return Machine(inCncName).Status.CustomDouble
    End Function

    <OperationContract> Public Sub SetCustomDouble(ByVal inCncName As String, ByVal inValue As Double)
        Change(inCncName, Sub(m) m.Status.CustomDouble = inValue)
    End Sub

    <OperationContract> Public Function GetCustom1Values() As String()
        Return Values("Custom1Values")
    End Function

    <OperationContract> Public Function GetCustom2Values() As String()
        Return Values("Custom2Values")
    End Function

    <OperationContract> Public Function GetCustom3Values() As String()
        Return Values("Custom3Values")
    End Function

    ' Watched values.
    <OperationContract> Public Function GetWatchedValues(ByVal inCncName As String) As String()
        Return Machine(inCncName).WatchedValues
    End Function

    <OperationContract> Public Sub SetWatchedValues(ByVal inCncName As String, ByVal inValue As String())
        Change(inCncName, Sub(m) m.WatchedValues = inValue)
    End Sub

    ' Alarms.
    <OperationContract> Public Sub SetAlarms(ByVal inCncName As String, ByVal inValue As AlarmListItem())
        Change(inCncName, Sub(m) m.Alarms = If(inValue, {}))
    End Sub

    <OperationContract> Public Function GetAlarms(ByVal inCncName As String) As AlarmListItem()
        Return Machine(inCncName).Alarms
    End Function

    <OperationContract> Public Sub AlarmSweep(ByVal inCncName As String)
        Change(inCncName, Sub(m) m.Alarms = {})
    End Sub

    ' PMC bits, kept by address.
    <OperationContract> Public Function GetPmcBits(ByVal inCncName As String) As PmcBitListItem()
        Return Machine(inCncName).PmcBits.Values.ToArray()
    End Function

    <OperationContract> Public Sub SetPmcBits(ByVal inCncName As String, ByVal inValues As PmcBitListItem())
        For Each v In If(inValues, {})
            SetPmcBit(inCncName, v.Address, v)
        Next
    End Sub

    <OperationContract> Public Sub SetPmcBit(ByVal inCncName As String, ByVal inAddress As String, ByVal inValue As PmcBitListItem)
        Change(inCncName, Sub(m)
                              inValue.CncName = m.Status.Name
                              inValue.Address = inAddress
                              m.PmcBits(inAddress) = inValue
                          End Sub)
    End Sub

    <OperationContract> Public Function GetPmcBit(ByVal inCncName As String, ByVal inAddress As String) As PmcBitListItem
        Dim bit As PmcBitListItem = Nothing
        Machine(inCncName).PmcBits.TryGetValue(inAddress, bit)
        Return bit
    End Function

    <OperationContract> Public Sub PmcBitSweep(ByVal inCncName As String)
        Change(inCncName, Sub(m) m.PmcBits.Clear())
    End Sub

    ' Macro variables, kept by address.
    <OperationContract> Public Function GetVariables(ByVal inCncName As String) As VariableListItem()
        Return Machine(inCncName).Variables.Values.ToArray()
    End Function

    <OperationContract> Public Sub SetVariables(ByVal inCncName As String, ByVal inValues As VariableListItem())
        For Each v In If(inValues, {})
            SetVariable(inCncName, v.Address, v)
        Next
    End Sub

    <OperationContract> Public Function GetVariable(ByVal inCncName As String, ByVal inAddress As Integer) As VariableListItem
        Dim variable As VariableListItem = Nothing
        Machine(inCncName).Variables.TryGetValue(inAddress, variable)
        Return variable
    End Function

    <OperationContract> Public Sub SetVariable(ByVal inCncName As String, ByVal inAddress As Integer, ByVal inValue As VariableListItem)
        Change(inCncName, Sub(m)
                              inValue.Address = inAddress
                              m.Variables(inAddress) = inValue
                          End Sub)
    End Sub

    <OperationContract> Public Sub VariableSweep(ByVal inCncName As String)
        Change(inCncName, Sub(m) m.Variables.Clear())
    End Sub

    ' Offsets.
    <OperationContract> Public Function GetWorkpieceOffsets(ByVal inCncName As String) As WorkpieceOffsetListItem()
        Return Machine(inCncName).WorkpieceOffsets
    End Function

    <OperationContract> Public Sub SetWorkpieceOffsets(ByVal inCncName As String, ByVal inValues As WorkpieceOffsetListItem())
        Change(inCncName, Sub(m) m.WorkpieceOffsets = If(inValues, {}))
    End Sub

    <OperationContract> Public Function GetToolOffsets(ByVal inCncName As String) As ToolOffsetListItem()
        Return Machine(inCncName).ToolOffsets
    End Function

    <OperationContract> Public Sub SetToolOffsets(ByVal inCncName As String, ByVal inValues As ToolOffsetListItem())
        Change(inCncName, Sub(m) m.ToolOffsets = If(inValues, {}))
    End Sub

    ' Settings, kept by address with their update time, and parameters.
    <OperationContract> Public Sub SetSettings(ByVal inCncName As String, ByVal inValues As SettingListItem())
        Change(inCncName, Sub(m)
                              For Each v In If(inValues, {})
                                  m.Settings(v.Address) = New SettingListItem2 With {.CncName = m.Status.Name, .Address = v.Address, .Value = v.Value, .Path = v.Path, .ValueUpdated = Now}
                              Next
                          End Sub)
    End Sub

    <OperationContract> Public Function SettingGetlastvalue(ByVal inCncName As String, ByVal inAddress As String, ByRef outUpdateTime As Date) As String
        Dim setting As SettingListItem2 = Nothing
        If Not Machine(inCncName).Settings.TryGetValue(inAddress, setting) Then
            outUpdateTime = Date.MinValue
            Return Nothing
        End If
        outUpdateTime = setting.ValueUpdated
        Return setting.Value
    End Function

    <OperationContract> Public Function GetSettingWatchlist(ByVal inCncName As String) As SettingListItem2()
        Return Machine(inCncName).Settings.Values.ToArray()
    End Function

    <OperationContract> Public Sub SetParameters(ByVal inCncName As String, ByVal inValues As ParameterListItem())
        Change(inCncName, Sub(m)
                              For Each v In If(inValues, {})
                                  m.Parameters(v.Address) = v
                                  Console.WriteLine("{0}: parameter {1} = {2}", m.Status.Name, v.Address, v.Value)
                              Next
                          End Sub)
    End Sub

    ' Probe values.
    <OperationContract> Public Sub SetProbeValue(ByVal inCncName As String, ByVal inMinValue As Double, ByVal inMaxValue As Double, ByVal inMeasurementType As String, ByVal inFeatureName As String, ByVal inValue As Double)
        Change(inCncName, Sub(m) Console.WriteLine("{0}: probe {1} {2} = {3} ({4} .. {5}){6}", m.Status.Name, inFeatureName, inMeasurementType, inValue, inMinValue, inMaxValue, If(inValue < inMinValue OrElse inValue > inMaxValue, " out of tolerance", "")))
    End Sub

    ' Cycle and idle breaks.
    <OperationContract> Public Sub CycleBreak(ByVal inCncName As String)
        Change(inCncName, Sub(m)
                              Dim s = m.Status
                              m.CycleCount += 1
                              m.LastCycle = New PartRejectionEntry With {.CNC = s.Name, .PartID = s.PartID, .CDID = m.CycleCount, .PartCount = s.PartsPerCycle, .StartDate = s.CycleStarted, .FinishDate = Now}
                              s.CycleStarted = m.LastCycle.FinishDate
                              s.CycleRunSecs = 0
                              Console.WriteLine("{0}: cycle {1} closed, {2} .. {3}", s.Name, m.CycleCount, m.LastCycle.StartDate, m.LastCycle.FinishDate)
                          End Sub)
    End Sub

    <OperationContract> Public Sub IdleBreak(ByVal inCncName As String)
        Change(inCncName, Sub(m)
                              Console.WriteLine("{0}: idle period '{1}' since {2} ended", m.Status.Name, m.Status.IdleReason, m.Status.IdleReasonStarted)
                              m.Status.IdleReason = ""
                              m.Status.IdleReasonStarted = Now
                          End Sub)
    End Sub

    <OperationContract> Public Sub UpdateIncompletes()
        For Each s In AllStatuses()
            Change(s.Name, Sub(m) m.Status.CycleRunSecs = CLng((Now - m.Status.CycleStarted).TotalSeconds))
            Console.WriteLine("{0}: running cycle at {1} s", s.Name, s.CycleRunSecs)
        Next
    End Sub

    ' Timeline, from the recorded status changes.
    <OperationContract> Public Function GetTimelineDay(ByVal inCncName As String, ByVal inDay As Date) As TimelineRecord()
        Return GetTimelinePeriod(inCncName, inDay.Date, inDay.Date.AddDays(1))
    End Function

    <OperationContract> Public Function GetTimelinePeriod(ByVal inCncName As String, ByVal inStart As Date, ByVal inFinish As Date) As TimelineRecord()
        Dim m = Machine(inCncName)
        SyncLock m
            Return m.Timeline.Where(Function(t) t.moment >= inStart AndAlso t.moment < inFinish).ToArray()
        End SyncLock
    End Function

    <OperationContract> Public Function GetTimelinePeriodSecs(ByVal inCncName As String, ByVal inStart As Date, ByVal inSeconds As Integer) As TimelineRecord()
        Return GetTimelinePeriod(inCncName, inStart, inStart.AddSeconds(inSeconds))
    End Function

    ' Part rejection, against the last closed cycle.
    <OperationContract> Public Function PartRejectionGetLastCycle(ByVal inCncName As String) As PartRejectionEntry
        Return Machine(inCncName).LastCycle
    End Function

    <OperationContract> Public Sub PartRejection(ByVal inEntry As PartRejectionEntry)
        Change(inEntry.CNC, Sub(m)
                                If m.LastCycle Is Nothing Then Throw New FaultException("No closed cycle on " & inEntry.CNC)
                                m.LastCycle.RejectedCount += inEntry.RejectedCount
                                m.LastCycle.RejectedReason = inEntry.RejectedReason
                                Console.WriteLine("{0}: {1} parts rejected ({2})", inEntry.CNC, inEntry.RejectedCount, inEntry.RejectedReason)
                            End Sub)
    End Sub

    ' A queue of pending emails.
    Private Sub QueueEmail(ByVal inCncName As String, ByVal recipient As String, ByVal inSubject As String, ByVal inBody As String)
        Change(inCncName, Sub(m)
                              SyncLock emails
                                  emails.Add(recipient)
                              End SyncLock
                              m.Status.EmailSent = True
                              Console.WriteLine("{0}: email to {1}: {2} - {3}", m.Status.Name, recipient, inSubject, inBody)
                          End Sub)
    End Sub

    <OperationContract> Public Sub EmailAddByProfile(ByVal inCncName As String, ByVal inProfile As Integer, ByVal inSubject As String, ByVal inBody As String)
        QueueEmail(inCncName, "profile " & inProfile, inSubject, inBody)
    End Sub

    <OperationContract> Public Sub EmailAddManual(ByVal inCncName As String, ByVal inAddress As String, ByVal inSubject As String, ByVal inBody As String)
        QueueEmail(inCncName, inAddress, inSubject, inBody)
    End Sub

    <OperationContract> Public Sub EmailCancelAll()
        SyncLock emails
            Console.WriteLine("{0} pending emails cancelled", emails.Count)
            emails.Clear()
        End SyncLock
        For Each s In AllStatuses()
            Change(s.Name, Sub(m) m.Status.EmailSent = False)
        Next
    End Sub

    ' Status overviews.
    Private Function AllStatuses() As MachineStatus()
        SyncLock machines
            Return machines.Values.Select(Function(m) m.Status).OrderBy(Function(s) s.Name).ToArray()
        End SyncLock
    End Function

    <OperationContract> Public Sub GetAllStatuses(ByRef outRecordsReturned As Short, ByRef outRecords As MachineStatus())
        outRecords = AllStatuses()
        For Each s In outRecords
            s.ServerTime = Now
        Next
        outRecordsReturned = CShort(outRecords.Length)
    End Sub

    ' An empty text filter, and Unknown as status filter, let every machine through.
    <OperationContract> Public Sub GetFilteredStatuses(ByRef outRecordsReturned As Short, ByRef outRecords As MachineStatus(), ByVal inCncNameFilter As String, ByVal inCncGroupFilter As String, ByVal inCncStatusFilter As RTCncStatusCode, ByVal inPartIdFilter As String, ByVal inModeFilter As String, ByVal inIdleReasonFilter As String, ByVal inSortType As SortType, ByVal inSortField As String)
        Dim same = Function(filter As String, value As String) String.IsNullOrEmpty(filter) OrElse String.Equals(filter, value, StringComparison.OrdinalIgnoreCase)
        GetAllStatuses(outRecordsReturned, outRecords)
        Dim found = outRecords.Where(Function(s) (String.IsNullOrEmpty(inCncNameFilter) OrElse s.Name.Contains(inCncNameFilter, StringComparison.OrdinalIgnoreCase)) AndAlso same(inCncGroupFilter, s.ViewGroup) AndAlso (inCncStatusFilter = RTCncStatusCode.Unknown OrElse s.Status = inCncStatusFilter) AndAlso same(inPartIdFilter, s.PartID) AndAlso same(inModeFilter, s.MachineMode) AndAlso same(inIdleReasonFilter, s.IdleReason))
        Dim field = GetType(MachineStatus).GetProperty(If(String.IsNullOrEmpty(inSortField), "Name", inSortField), Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        If field Is Nothing Then Throw New FaultException("Unknown sort field: " & inSortField)
        Dim key = Function(s As MachineStatus) field.GetValue(s)
        outRecords = If(inSortType = SortType.Descending, found.OrderByDescending(key), found.OrderBy(key)).ToArray()
        outRecordsReturned = CShort(outRecords.Length)
    End Sub

    <OperationContract> Public Sub GetSingleStatus(ByVal inCncName As String, ByRef outRecordFound As Boolean, ByRef outRecord As MachineStatus)
        SyncLock machines
            Dim m As MachineRecord = Nothing
            outRecordFound = inCncName IsNot Nothing AndAlso machines.TryGetValue(inCncName, m)
            outRecord = If(outRecordFound, m.Status, Nothing)
        End SyncLock
    End Sub

    ' Machine directory, groups, map and licence.
    <OperationContract> Public Function GetMachineList() As String()
        Return AllStatuses().Select(Function(s) s.Name).ToArray()
    End Function

    <OperationContract> Public Function GetMachineCount() As Integer
        Return AllStatuses().Length
    End Function

    <OperationContract> Public Function GetMachineGroups() As String()
        Return AllStatuses().Select(Function(s) s.ViewGroup).Where(Function(g) Not String.IsNullOrEmpty(g)).Distinct().OrderBy(Function(g) g).ToArray()
    End Function

    <OperationContract> Public Function GetMachinesInGroup(ByVal inGroupName As String) As String()
        Return AllStatuses().Where(Function(s) String.Equals(s.ViewGroup, inGroupName, StringComparison.OrdinalIgnoreCase)).Select(Function(s) s.Name).ToArray()
    End Function

    <OperationContract> Public Function GetMapPage(ByVal inCncName As String) As Integer
        Return Machine(inCncName).Status.MapPage
    End Function

    <OperationContract> Public Function GetMapLeft(ByVal inCncName As String) As Integer
        Return Machine(inCncName).Status.MapLeft
    End Function

    <OperationContract> Public Function GetMapTop(ByVal inCncName As String) As Integer
        Return Machine(inCncName).Status.MapTop
    End Function

    <OperationContract> Public Function GetMapWidth(ByVal inCncName As String) As Integer
        Return Machine(inCncName).Status.MapWidth
    End Function

    <OperationContract> Public Function GetMapHeight(ByVal inCncName As String) As Integer
        Return Machine(inCncName).Status.MapHeight
    End Function

    <OperationContract> Public Function GetOkumaThiNCName(ByVal inIpAddress As String) As String
        SyncLock machines
            Return machines.Values.Where(Function(m) m.Address = inIpAddress).Select(Function(m) m.Status.Name).FirstOrDefault()
        End SyncLock
    End Function

    ' The licence server is not rebuilt: it always refuses.
    <OperationContract> Public Function ValidateLicense(ByVal inCncName As String, ByVal inCncType As ModuleType) As Boolean
        Machine(inCncName)
        Return False
    End Function

    ' The stand-in's clock, shifts and lists of permitted values.
    <OperationContract> Public Function GetServerTime() As Date
        Return Now
    End Function

    <OperationContract> Public Function ServerTime() As Date
        Return Now
    End Function

    <OperationContract> Public Function Test() As String
        Return "DataAccess stand-in, server time " & Now.ToString("o")
    End Function

    <OperationContract> Public Function RTGetCurrentShift() As Short
        Dim time = Now.TimeOfDay
        Return shifts.Where(Function(s) If(s.Start <= s.End, time >= s.Start AndAlso time < s.End, time >= s.Start OrElse time < s.End)).Select(Function(s) s.Number).FirstOrDefault()
    End Function

    <OperationContract> Public Function IsShiftConfigured(ByVal inShiftNumber As Short) As Boolean
        Return shifts.Any(Function(s) s.Number = inShiftNumber)
    End Function

    <OperationContract> Public Function RTGetPermissableMachineModes() As String()
        Return Values("MachineModes")
    End Function

    <OperationContract> Public Function RTGetPermissableIdleReasons() As String()
        Return Values("IdleReasons")
    End Function
End Class
