Imports System.ComponentModel
Imports System.Threading

' The rules and error paths that the operations rest on.
<Collection("StandIn")>
Public Class RuleTests
    ''' <summary>
    ''' Each test gets its own proxy, so the Url change in the cancellation test stays in that test.
    ''' </summary>
    Private ReadOnly client As New DataAccess()

    <Fact>
    Public Sub UnknownMachineIsASoapFault()
        ' A GUID-based name that was never registered. Reads, writes, ByRef calls, Rename,
        ' PartRejection and ValidateLicense must all fault on it.
        Dim cnc = "Missing" & Guid.NewGuid().ToString("N")
        Dim updated As Date
        Assert.ThrowsAny(Of SoapException)(Sub() client.GetMode(cnc))
        Assert.ThrowsAny(Of SoapException)(Sub() client.SetPartCount(cnc, 1))
        Assert.ThrowsAny(Of SoapException)(Sub() client.SettingGetlastvalue(cnc, "1", updated))
        Assert.ThrowsAny(Of SoapException)(Sub() client.Rename(cnc, cnc & "R"))
        Assert.ThrowsAny(Of SoapException)(Sub() client.PartRejection(New PartRejectionEntry With {.CNC = cnc, .RejectedCount = 1}))
        Assert.ThrowsAny(Of SoapException)(Sub() client.ValidateLicense(cnc, ModuleType.FOCAS))
    End Sub

    <Fact>
    Public Sub UnknownMachineReachesTheAsyncFormAsError()
        Dim done As New ManualResetEvent(False)
        Dim completed As AsyncCompletedEventArgs = Nothing
        Dim getCompleted As GetModeCompletedEventArgs = Nothing
        AddHandler client.SetModeCompleted, Sub(sender, e)
                                                completed = e
                                                ' The second call starts only after the first
                                                ' completes, so both errors arrive in order on the
                                                ' same proxy.
                                                client.GetModeAsync("Missing", 2)
                                            End Sub
        AddHandler client.GetModeCompleted, Sub(sender, e)
                                                getCompleted = e
                                                done.Set()
                                            End Sub
        client.SetModeAsync("Missing", "Setup", 1)
        Assert.True(done.WaitOne(10000))
        ' In the async form the fault arrives in Error rather than being thrown, and the user
        ' state 1 still comes back.
        Assert.IsAssignableFrom(Of SoapException)(completed.Error)
        Assert.Equal(1, completed.UserState)
        Assert.IsAssignableFrom(Of SoapException)(getCompleted.Error)
        ' Reading Result when Error is set throws TargetInvocationException, which wraps the
        ' fault.
        Assert.Throws(Of Reflection.TargetInvocationException)(Function() getCompleted.Result)
    End Sub

    <Fact>
    Public Sub RenameRefusesAnExistingName()
        Dim cnc = OperationTests.NewMachine(client), other = OperationTests.NewMachine(client)
        ' Renaming onto a name already in use faults, and the source machine keeps working under
        ' its old name.
        Assert.ThrowsAny(Of SoapException)(Sub() client.Rename(cnc, other))
        client.SetJob(cnc, "Kept")
        Assert.Equal("Kept", client.GetJob(cnc))
    End Sub

    <Fact>
    Public Sub PartRejectionNeedsAClosedCycle()
        Dim cnc = OperationTests.NewMachine(client)
        ' A new machine has no closed cycle. The last cycle is Nothing, so a rejection has nothing
        ' to apply to and faults.
        Assert.Null(client.PartRejectionGetLastCycle(cnc))
        Assert.ThrowsAny(Of SoapException)(Sub() client.PartRejection(New PartRejectionEntry With {.CNC = cnc, .RejectedCount = 1}))
    End Sub

    <Fact>
    Public Sub SingleStatusFoundAndNotFound()
        Dim cnc = OperationTests.NewMachine(client)
        client.SetPartId(cnc, "P-S")
        Dim found As Boolean, record As MachineStatus = Nothing
        client.GetSingleStatus(cnc, found, record)
        Assert.True(found)
        Assert.Equal(cnc, record.Name)
        ' When no machine matches, found is False and record is overwritten with Nothing, not left
        ' holding the earlier record.
        client.GetSingleStatus("Missing" & cnc, found, record)
        Assert.False(found)
        Assert.Null(record)
    End Sub

    <Fact>
    Public Sub SettingLastValueOfAnUnsetAddress()
        Dim cnc = OperationTests.NewMachine(client)
        ' updated starts at Now, so reading back Date.MinValue shows that an unset address still
        ' overwrites the ByRef time.
        Dim updated = Now
        Assert.Null(client.SettingGetlastvalue(cnc, "9999", updated))
        Assert.Equal(Date.MinValue, updated)
    End Sub

    <Fact>
    Public Sub FilteredStatusesFilterAndSort()
        Dim tag = Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim names = {tag & "A", tag & "B", tag & "C"}
        For i = 0 To 2
            client.VerifyCncExists(names(i))
            ' Worked data: A has count 30, mode Setup, status Running; B has 10, Production,
            ' Running; C has 20, Production, Idle with reason Tool change.
            client.SetPartCount(names(i), {30, 10, 20}(i))
            client.SetMode(names(i), {"Setup", "Production", "Production"}(i))
            client.SetStatus(names(i), {RTCncStatusCode.Running, RTCncStatusCode.Running, RTCncStatusCode.Idle}(i))
            client.SetIdleReason(names(i), {"", "", "Tool change"}(i))
        Next
        Dim count As Short, records() As MachineStatus = Nothing
        ' Every query writes into the shared count and records, then checks that the returned
        ' count matches the array length.
        Dim filtered = Function(status As RTCncStatusCode, mode As String, idle As String, order As SortType, field As String) As String()
                           client.GetFilteredStatuses(count, records, tag.ToLower(), "", status, "", mode, idle, order, field)
                           Assert.Equal(records.Length, CInt(count))
                           Return records.Select(Function(r) r.Name).ToArray()
                       End Function
        ' Unknown status means no status filter. With an empty field name the results still come
        ' back A, B, C in ascending order.
        Assert.Equal(names, filtered(RTCncStatusCode.Unknown, "", "", SortType.Ascending, ""))
        ' Sorting descending by part count gives 30, 20, 10, that is A, C, B. The field name
        ' matches whatever its letter case.
        Assert.Equal({names(0), names(2), names(1)}, filtered(RTCncStatusCode.Unknown, "", "", SortType.Descending, "partcount"))
        ' Running matches A and B, and sorting descending by name puts B first.
        Assert.Equal({names(1), names(0)}, filtered(RTCncStatusCode.Running, "", "", SortType.Descending, "Name"))
        ' The mode filter "production" matches Production regardless of letter case, giving B and
        ' C.
        Assert.Equal({names(1), names(2)}, filtered(RTCncStatusCode.Unknown, "production", "", SortType.Ascending, "Name"))
        Assert.Equal({names(2)}, filtered(RTCncStatusCode.Unknown, "", "Tool change", SortType.Ascending, "Name"))
        ' A group filter with an empty name filter selects the Milling machines, here sorted by
        ' map page.
        client.GetFilteredStatuses(count, records, "", "Milling", RTCncStatusCode.Unknown, "", "", "", SortType.Ascending, "MapPage")
        Assert.Equal({"Mill1", "Mill2"}, records.Select(Function(r) r.Name).ToArray())
        ' An unknown sort field makes the service fault.
        Assert.ThrowsAny(Of SoapException)(Function() filtered(RTCncStatusCode.Unknown, "", "", SortType.Ascending, "NoSuchField"))
    End Sub

    <Fact>
    Public Sub AsyncByRefResultsComeInTheEventArguments()
        Dim cnc = OperationTests.NewMachine(client)
        client.SetSettings(cnc, {New SettingListItem With {.Address = "A1", .Value = "On"}})
        ' The count of 3 waits for all three completions, in whatever order they arrive.
        Dim done As New CountdownEvent(3)
        Dim setting As SettingGetlastvalueCompletedEventArgs = Nothing
        Dim singleStatus As GetSingleStatusCompletedEventArgs = Nothing
        Dim all As GetAllStatusesCompletedEventArgs = Nothing
        AddHandler client.SettingGetlastvalueCompleted, Sub(sender, e)
                                                            setting = e
                                                            done.Signal()
                                                        End Sub
        AddHandler client.GetSingleStatusCompleted, Sub(sender, e)
                                                        singleStatus = e
                                                        done.Signal()
                                                    End Sub
        AddHandler client.GetAllStatusesCompleted, Sub(sender, e)
                                                       all = e
                                                       done.Signal()
                                                   End Sub
        ' The ByRef starting values passed to the async forms are only inputs. Their results come
        ' back as the out properties of each completion's arguments.
        client.SettingGetlastvalueAsync(cnc, "A1", Date.MinValue, "setting")
        client.GetSingleStatusAsync(cnc, False, Nothing, "singleStatus")
        client.GetAllStatusesAsync(0, Nothing, "all")
        Assert.True(done.Wait(10000))
        Assert.Equal("On", setting.Result)
        Assert.NotEqual(Date.MinValue, setting.outUpdateTime)
        Assert.True(singleStatus.outRecordFound)
        Assert.Equal(cnc, singleStatus.outRecord.Name)
        Assert.Equal(all.outRecords.Length, CInt(all.outRecordsReturned))
        Assert.Contains(cnc, all.outRecords.Select(Function(r) r.Name))
    End Sub

    <Fact>
    Public Sub CancelAsyncCancelsThePendingCall()
        ' A loopback listener whose backlog takes the connection and never answers, so the call is
        ' still pending when it is cancelled.
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        ' Port 0 takes any free port. The listener never accepts, so the connection sits in the
        ' backlog and the request gets no answer.
        listener.Start()
        client.Url = "http://" & listener.LocalEndpoint.ToString() & "/DataAccess.asmx"
        Dim done As New ManualResetEvent(False)
        Dim completed As GetMachineListCompletedEventArgs = Nothing
        AddHandler client.GetMachineListCompleted, Sub(sender, e)
                                                       completed = e
                                                       done.Set()
                                                   End Sub
        Dim state As New Object()
        client.GetMachineListAsync(state)
        ' Cancelling with the same state object stops the pending call, and the completion event
        ' still fires with Cancelled set.
        client.CancelAsync(state)
        Assert.True(done.WaitOne(10000))
        Assert.True(completed.Cancelled)
        Assert.Same(state, completed.UserState)
        ' Reading Result on a cancelled completion throws InvalidOperationException.
        Assert.Throws(Of InvalidOperationException)(Function() completed.Result)
        listener.Stop()
    End Sub
End Class
