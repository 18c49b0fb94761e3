' Acts as the client-side SOAP proxy for a remote machine status service. Each operation has a
' blocking method that passes its arguments to the base class Invoke and casts the positional
' results array back to typed values, plus a pair of event-based async methods. The async path
' creates one completion callback per operation on first use and keeps it in an instance field. It
' passes that callback and the caller's userState to InvokeAsync, and the callback later wraps the
' base InvokeCompletedEventArgs into an operation-specific args type and raises the matching
' Completed event. Handlers must be attached before the async call finishes, because a completion
' with no subscribers is discarded. Parameter arrays must list values in the order of the named
' method's signature, since the base class matches them by position.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DataAccess
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' In this async form the two out-style values are ByVal. Whatever the service returns for them
    ''' reaches the caller only through the GetAllStatusesCompleted event args, never through the
    ''' variables passed in.
    ''' </summary>
    Public Overloads Sub GetAllStatusesAsync(ByVal outRecordsReturned As Short, ByVal outRecords() As MachineStatus, ByVal userState As Object)
        ' The delegate is built once and then reused for every later async call of this operation
        ' on the same instance. All outstanding calls therefore share one completion handler and
        ' can be told apart only by their userState.
        If (Me.GetAllStatusesOperationCompleted Is Nothing) Then
            Me.GetAllStatusesOperationCompleted = AddressOf Me.OnGetAllStatusesOperationCompleted
        End If
        ' InvokeAsync returns at once. The array order (count, then records) must match the
        ' operation's declared parameter order, and userState is carried through unchanged into
        ' the completion args.
        Me.InvokeAsync("GetAllStatuses", New Object() {outRecordsReturned, outRecords}, Me.GetAllStatusesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives whatever object InvokeAsync hands to the callback when the request ends, whether it
    ''' succeeded, failed or was cancelled.
    ''' </summary>
    Private Sub OnGetAllStatusesOperationCompleted(ByVal arg As Object)
        ' Tests the event's hidden backing field, which stays Nothing while no handler is
        ' attached. With no subscribers the result, including any error, is dropped without
        ' notice.
        If (Not (Me.GetAllStatusesCompletedEvent) Is Nothing) Then
            ' The cast is direct, so an argument of any other type would raise
            ' InvalidCastException here rather than being ignored.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded untouched. Turning Results
            ' into typed values is left to the event args type.
            RaiseEvent GetAllStatusesCompleted(Me, New GetAllStatusesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Uses the document/literal wrapped binding: the arguments travel inside one element named
    ''' after the operation and are serialized by XML schema rather than SOAP encoding. The action
    ''' and namespaces in this attribute must agree with the service description.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetOkumaThiNCName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetOkumaThiNCName(ByVal inIpAddress As String) As String
        ' Blocks the calling thread until the response arrives. A SOAP fault is thrown from Invoke
        ' as a SoapException rather than returned as a value.
        Dim results() As Object = Me.Invoke("GetOkumaThiNCName", New Object() {inIpAddress})
        ' A function result sits at index 0 of the results array. A Nothing there would convert to
        ' Nothing for a String.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Starts the call with no userState, so handlers cannot tell two concurrent GetOkumaThiNCName
    ''' calls apart by their args.
    ''' </summary>
    Public Overloads Sub GetOkumaThiNCNameAsync(ByVal inIpAddress As String)
        Me.GetOkumaThiNCNameAsync(inIpAddress, Nothing)
    End Sub
    
    ''' <summary>
    ''' The userState given here comes back as UserState in GetOkumaThiNCNameCompleted, which is the
    ''' only link between a request and its completion.
    ''' </summary>
    Public Overloads Sub GetOkumaThiNCNameAsync(ByVal inIpAddress As String, ByVal userState As Object)
        If (Me.GetOkumaThiNCNameOperationCompleted Is Nothing) Then
            Me.GetOkumaThiNCNameOperationCompleted = AddressOf Me.OnGetOkumaThiNCNameOperationCompleted
        End If
        ' The single address string is the only element of the request array, mirroring the one
        ' parameter of the blocking method.
        Me.InvokeAsync("GetOkumaThiNCName", New Object() {inIpAddress}, Me.GetOkumaThiNCNameOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetOkumaThiNCNameOperationCompleted(ByVal arg As Object)
        ' Follows the same no-subscriber rule as the other completion handlers: nothing is raised
        ' when the event has no handlers.
        If (Not (Me.GetOkumaThiNCNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetOkumaThiNCNameCompleted(Me, New GetOkumaThiNCNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The XmlArrayItem setting on outRecords means Nothing entries in that array are not written
    ''' as nil elements when it is serialized.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFilteredStatuses", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub GetFilteredStatuses(ByRef outRecordsReturned As Short, <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> ByRef outRecords() As MachineStatus, ByVal inCncNameFilter As String, ByVal inCncGroupFilter As String, ByVal inCncStatusFilter As RTCncStatusCode, ByVal inPartIdFilter As String, ByVal inModeFilter As String, ByVal inIdleReasonFilter As String, ByVal inSortType As SortType, ByVal inSortField As String)
        ' Both ByRef outputs are also sent in the request with their current values, since they
        ' fill the first two slots of the array. The eight filter and sort arguments follow in
        ' declaration order.
        Dim results() As Object = Me.Invoke("GetFilteredStatuses", New Object() {outRecordsReturned, outRecords, inCncNameFilter, inCncGroupFilter, inCncStatusFilter, inPartIdFilter, inModeFilter, inIdleReasonFilter, inSortType, inSortField})
        ' With no function result, the results array holds only the ByRef parameters in signature
        ' order: index 0 is the count and index 1 the records. A Nothing at index 0 converts to 0,
        ' and the Short type caps the count at 32767.
        outRecordsReturned = CType(results(0),Short)
        ' The caller's variable is replaced, not filled in place. If results(1) is Nothing,
        ' outRecords becomes Nothing, so it should be checked before indexing.
        outRecords = CType(results(1),MachineStatus())
    End Sub
    
    ''' <summary>
    ''' Forwards all ten arguments with Nothing as userState.
    ''' </summary>
    Public Overloads Sub GetFilteredStatusesAsync(ByVal outRecordsReturned As Short, ByVal outRecords() As MachineStatus, ByVal inCncNameFilter As String, ByVal inCncGroupFilter As String, ByVal inCncStatusFilter As RTCncStatusCode, ByVal inPartIdFilter As String, ByVal inModeFilter As String, ByVal inIdleReasonFilter As String, ByVal inSortType As SortType, ByVal inSortField As String)
        Me.GetFilteredStatusesAsync(outRecordsReturned, outRecords, inCncNameFilter, inCncGroupFilter, inCncStatusFilter, inPartIdFilter, inModeFilter, inIdleReasonFilter, inSortType, inSortField, Nothing)
    End Sub
    
    ''' <summary>
    ''' Here the two out-style values are ByVal, so the filtered count and records come back only
    ''' through GetFilteredStatusesCompletedEventArgs.
    ''' </summary>
    Public Overloads Sub GetFilteredStatusesAsync(ByVal outRecordsReturned As Short, ByVal outRecords() As MachineStatus, ByVal inCncNameFilter As String, ByVal inCncGroupFilter As String, ByVal inCncStatusFilter As RTCncStatusCode, ByVal inPartIdFilter As String, ByVal inModeFilter As String, ByVal inIdleReasonFilter As String, ByVal inSortType As SortType, ByVal inSortField As String, ByVal userState As Object)
        If (Me.GetFilteredStatusesOperationCompleted Is Nothing) Then
            Me.GetFilteredStatusesOperationCompleted = AddressOf Me.OnGetFilteredStatusesOperationCompleted
        End If
        ' This ten-element array repeats the blocking method's ordering exactly. Reordering one
        ' list without the other would send values under the wrong parameter elements.
        Me.InvokeAsync("GetFilteredStatuses", New Object() {outRecordsReturned, outRecords, inCncNameFilter, inCncGroupFilter, inCncStatusFilter, inPartIdFilter, inModeFilter, inIdleReasonFilter, inSortType, inSortField}, Me.GetFilteredStatusesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetFilteredStatusesOperationCompleted(ByVal arg As Object)
        ' Skips building the args object when nobody listens, the same guard every handler here
        ' uses.
        If (Not (Me.GetFilteredStatusesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetFilteredStatusesCompleted(Me, New GetFilteredStatusesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns nothing as a function result; both outputs come back through the ByRef parameters.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSingleStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub GetSingleStatus(ByVal inCncName As String, ByRef outRecordFound As Boolean, ByRef outRecord As MachineStatus)
        ' The current outRecordFound and outRecord values travel in the request after inCncName,
        ' because ByRef parameters are part of the parameter array.
        Dim results() As Object = Me.Invoke("GetSingleStatus", New Object() {inCncName, outRecordFound, outRecord})
        ' With no function result, index 0 is outRecordFound and index 1 is outRecord. A Nothing
        ' at index 0 converts to False.
        outRecordFound = CType(results(0),Boolean)
        ' outRecord is reassigned to the deserialized object, so a MachineStatus the caller passed
        ' in is not modified by this line.
        outRecord = CType(results(1),MachineStatus)
    End Sub
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub GetSingleStatusAsync(ByVal inCncName As String, ByVal outRecordFound As Boolean, ByVal outRecord As MachineStatus)
        Me.GetSingleStatusAsync(inCncName, outRecordFound, outRecord, Nothing)
    End Sub
    
    ''' <summary>
    ''' Both out-style values are ByVal in this overload. The flag and record reach the caller only
    ''' via GetSingleStatusCompletedEventArgs.
    ''' </summary>
    Public Overloads Sub GetSingleStatusAsync(ByVal inCncName As String, ByVal outRecordFound As Boolean, ByVal outRecord As MachineStatus, ByVal userState As Object)
        If (Me.GetSingleStatusOperationCompleted Is Nothing) Then
            Me.GetSingleStatusOperationCompleted = AddressOf Me.OnGetSingleStatusOperationCompleted
        End If
        ' Same three-element order as the blocking call: name, flag, record.
        Me.InvokeAsync("GetSingleStatus", New Object() {inCncName, outRecordFound, outRecord}, Me.GetSingleStatusOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSingleStatusOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSingleStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSingleStatusCompleted(Me, New GetSingleStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes no arguments. New Object(-1) {} below has upper bound -1, which gives an array of zero
    ''' elements to match the empty parameter list.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustom1Values", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCustom1Values() As String()
        Dim results() As Object = Me.Invoke("GetCustom1Values", New Object(-1) {})
        ' The string array is the function result at index 0. If the response holds Nothing, the
        ' caller receives Nothing, not an empty array.
        Return CType(results(0),String())
    End Function
    
    Public Overloads Sub GetCustom1ValuesAsync()
        ' Starts the request with no userState.
        Me.GetCustom1ValuesAsync(Nothing)
    End Sub
    
    Public Overloads Sub GetCustom1ValuesAsync(ByVal userState As Object)
        If (Me.GetCustom1ValuesOperationCompleted Is Nothing) Then
            Me.GetCustom1ValuesOperationCompleted = AddressOf Me.OnGetCustom1ValuesOperationCompleted
        End If
        ' With an empty argument array, userState is the only per-call data that reaches the
        ' completion handler.
        Me.InvokeAsync("GetCustom1Values", New Object(-1) {}, Me.GetCustom1ValuesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCustom1ValuesOperationCompleted(ByVal arg As Object)
        ' Raises GetCustom1ValuesCompleted only when a handler is attached.
        If (Not (Me.GetCustom1ValuesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCustom1ValuesCompleted(Me, New GetCustom1ValuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustom2Values", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCustom2Values() As String()
        Dim results() As Object = Me.Invoke("GetCustom2Values", New Object(-1) {})
        ' Reads the string array from index 0, exactly as GetCustom1Values does.
        Return CType(results(0),String())
    End Function
    
    Public Overloads Sub GetCustom2ValuesAsync()
        Me.GetCustom2ValuesAsync(Nothing)
    End Sub
    
    Public Overloads Sub GetCustom2ValuesAsync(ByVal userState As Object)
        If (Me.GetCustom2ValuesOperationCompleted Is Nothing) Then
            Me.GetCustom2ValuesOperationCompleted = AddressOf Me.OnGetCustom2ValuesOperationCompleted
        End If
        ' Shares the empty-argument pattern of GetCustom1ValuesAsync, but uses its own callback
        ' field and event.
        Me.InvokeAsync("GetCustom2Values", New Object(-1) {}, Me.GetCustom2ValuesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCustom2ValuesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCustom2ValuesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCustom2ValuesCompleted(Me, New GetCustom2ValuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustom3Values", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCustom3Values() As String()
        Dim results() As Object = Me.Invoke("GetCustom3Values", New Object(-1) {})
        ' Reads the string array from index 0, like the two other Custom value queries.
        Return CType(results(0),String())
    End Function
    
    Public Overloads Sub GetCustom3ValuesAsync()
        Me.GetCustom3ValuesAsync(Nothing)
    End Sub
    
    Public Overloads Sub GetCustom3ValuesAsync(ByVal userState As Object)
        If (Me.GetCustom3ValuesOperationCompleted Is Nothing) Then
            Me.GetCustom3ValuesOperationCompleted = AddressOf Me.OnGetCustom3ValuesOperationCompleted
        End If
        ' Uses a separate callback field, so completions of the three Custom queries never cross
        ' over to each other's events.
        Me.InvokeAsync("GetCustom3Values", New Object(-1) {}, Me.GetCustom3ValuesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCustom3ValuesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCustom3ValuesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCustom3ValuesCompleted(Me, New GetCustom3ValuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' inShiftNumber is a Short, so only values from -32768 to 32767 can be sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsShiftConfigured", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function IsShiftConfigured(ByVal inShiftNumber As Short) As Boolean
        Dim results() As Object = Me.Invoke("IsShiftConfigured", New Object() {inShiftNumber})
        ' A Nothing at index 0 converts to False, so a missing result reads the same as a negative
        ' answer.
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub IsShiftConfiguredAsync(ByVal inShiftNumber As Short)
        Me.IsShiftConfiguredAsync(inShiftNumber, Nothing)
    End Sub
    
    Public Overloads Sub IsShiftConfiguredAsync(ByVal inShiftNumber As Short, ByVal userState As Object)
        If (Me.IsShiftConfiguredOperationCompleted Is Nothing) Then
            Me.IsShiftConfiguredOperationCompleted = AddressOf Me.OnIsShiftConfiguredOperationCompleted
        End If
        ' The shift number is boxed into the request array when InvokeAsync is called. Changing
        ' the caller's variable afterwards does not affect the request.
        Me.InvokeAsync("IsShiftConfigured", New Object() {inShiftNumber}, Me.IsShiftConfiguredOperationCompleted, userState)
    End Sub
    
    Private Sub OnIsShiftConfiguredOperationCompleted(ByVal arg As Object)
        If (Not (Me.IsShiftConfiguredCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent IsShiftConfiguredCompleted(Me, New IsShiftConfiguredCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMachineCount", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMachineCount() As Integer
        Dim results() As Object = Me.Invoke("GetMachineCount", New Object(-1) {})
        ' The count is converted to Integer from index 0. A Nothing there becomes 0.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub GetMachineCountAsync()
        Me.GetMachineCountAsync(Nothing)
    End Sub
    
    Public Overloads Sub GetMachineCountAsync(ByVal userState As Object)
        If (Me.GetMachineCountOperationCompleted Is Nothing) Then
            Me.GetMachineCountOperationCompleted = AddressOf Me.OnGetMachineCountOperationCompleted
        End If
        ' No arguments, so an empty array is passed, as in the blocking form.
        Me.InvokeAsync("GetMachineCount", New Object(-1) {}, Me.GetMachineCountOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMachineCountOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetMachineCountCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetMachineCountCompleted(Me, New GetMachineCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMachineGroups", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMachineGroups() As String()
        Dim results() As Object = Me.Invoke("GetMachineGroups", New Object(-1) {})
        ' The group names come back as one string array at index 0.
        Return CType(results(0),String())
    End Function
    
    Public Overloads Sub GetMachineGroupsAsync()
        Me.GetMachineGroupsAsync(Nothing)
    End Sub
    
    Public Overloads Sub GetMachineGroupsAsync(ByVal userState As Object)
        If (Me.GetMachineGroupsOperationCompleted Is Nothing) Then
            Me.GetMachineGroupsOperationCompleted = AddressOf Me.OnGetMachineGroupsOperationCompleted
        End If
        ' The completion arrives through GetMachineGroupsCompleted; the result is not returned
        ' from this call.
        Me.InvokeAsync("GetMachineGroups", New Object(-1) {}, Me.GetMachineGroupsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMachineGroupsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetMachineGroupsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetMachineGroupsCompleted(Me, New GetMachineGroupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' inCncType is an enum. XmlSerializer writes it as a member name rather than a number, so the
    ''' service must recognize that name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ValidateLicense", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ValidateLicense(ByVal inCncName As String, ByVal inCncType As ModuleType) As Boolean
        Dim results() As Object = Me.Invoke("ValidateLicense", New Object() {inCncName, inCncType})
        ' A Nothing result converts to False, which cannot be told apart from a rejected license.
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub ValidateLicenseAsync(ByVal inCncName As String, ByVal inCncType As ModuleType)
        Me.ValidateLicenseAsync(inCncName, inCncType, Nothing)
    End Sub
    
    Public Overloads Sub ValidateLicenseAsync(ByVal inCncName As String, ByVal inCncType As ModuleType, ByVal userState As Object)
        If (Me.ValidateLicenseOperationCompleted Is Nothing) Then
            Me.ValidateLicenseOperationCompleted = AddressOf Me.OnValidateLicenseOperationCompleted
        End If
        ' Sends name then type, the same order as the blocking method's parameters.
        Me.InvokeAsync("ValidateLicense", New Object() {inCncName, inCncType}, Me.ValidateLicenseOperationCompleted, userState)
    End Sub
    
    Private Sub OnValidateLicenseOperationCompleted(ByVal arg As Object)
        If (Not (Me.ValidateLicenseCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ValidateLicenseCompleted(Me, New ValidateLicenseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMachinesInGroup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMachinesInGroup(ByVal inGroupName As String) As String()
        Dim results() As Object = Me.Invoke("GetMachinesInGroup", New Object() {inGroupName})
        ' The machine names for inGroupName are returned as a string array from index 0.
        Return CType(results(0),String())
    End Function
    
    Public Overloads Sub GetMachinesInGroupAsync(ByVal inGroupName As String)
        Me.GetMachinesInGroupAsync(inGroupName, Nothing)
    End Sub
    
    Public Overloads Sub GetMachinesInGroupAsync(ByVal inGroupName As String, ByVal userState As Object)
        If (Me.GetMachinesInGroupOperationCompleted Is Nothing) Then
            Me.GetMachinesInGroupOperationCompleted = AddressOf Me.OnGetMachinesInGroupOperationCompleted
        End If
        ' The group name is the only request argument. userState is kept separately by the base
        ' class and handed back on completion.
        Me.InvokeAsync("GetMachinesInGroup", New Object() {inGroupName}, Me.GetMachinesInGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMachinesInGroupOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetMachinesInGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetMachinesInGroupCompleted(Me, New GetMachinesInGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMachineList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMachineList() As String()
        Dim results() As Object = Me.Invoke("GetMachineList", New Object(-1) {})
        ' Same empty-request, string-array-result pattern as GetMachineGroups.
        Return CType(results(0),String())
    End Function
    
    Public Overloads Sub GetMachineListAsync()
        Me.GetMachineListAsync(Nothing)
    End Sub
    
    Public Overloads Sub GetMachineListAsync(ByVal userState As Object)
        If (Me.GetMachineListOperationCompleted Is Nothing) Then
            Me.GetMachineListOperationCompleted = AddressOf Me.OnGetMachineListOperationCompleted
        End If
        ' Uses its own callback field, GetMachineListOperationCompleted, created on the first
        ' async call.
        Me.InvokeAsync("GetMachineList", New Object(-1) {}, Me.GetMachineListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMachineListOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetMachineListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetMachineListCompleted(Me, New GetMachineListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Each map query is a separate round trip keyed by inCncName. Reading page, left, top, height
    ''' and width for one machine costs five requests.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMapPage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMapPage(ByVal inCncName As String) As Integer
        Dim results() As Object = Me.Invoke("GetMapPage", New Object() {inCncName})
        ' The integer result at index 0 becomes 0 if the response holds Nothing.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub GetMapPageAsync(ByVal inCncName As String)
        Me.GetMapPageAsync(inCncName, Nothing)
    End Sub
    
    Public Overloads Sub GetMapPageAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetMapPageOperationCompleted Is Nothing) Then
            Me.GetMapPageOperationCompleted = AddressOf Me.OnGetMapPageOperationCompleted
        End If
        ' Only the machine name is sent. The page number arrives in GetMapPageCompletedEventArgs.
        Me.InvokeAsync("GetMapPage", New Object() {inCncName}, Me.GetMapPageOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMapPageOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetMapPageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetMapPageCompleted(Me, New GetMapPageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMapLeft", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMapLeft(ByVal inCncName As String) As Integer
        Dim results() As Object = Me.Invoke("GetMapLeft", New Object() {inCncName})
        ' Same single-name request and integer result as GetMapPage.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub GetMapLeftAsync(ByVal inCncName As String)
        Me.GetMapLeftAsync(inCncName, Nothing)
    End Sub
    
    Public Overloads Sub GetMapLeftAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetMapLeftOperationCompleted Is Nothing) Then
            Me.GetMapLeftOperationCompleted = AddressOf Me.OnGetMapLeftOperationCompleted
        End If
        ' Uses the GetMapLeft callback field and event, kept apart from the other map queries.
        Me.InvokeAsync("GetMapLeft", New Object() {inCncName}, Me.GetMapLeftOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMapLeftOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetMapLeftCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetMapLeftCompleted(Me, New GetMapLeftCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMapTop", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMapTop(ByVal inCncName As String) As Integer
        Dim results() As Object = Me.Invoke("GetMapTop", New Object() {inCncName})
        ' Same single-name request and integer result as GetMapPage.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub GetMapTopAsync(ByVal inCncName As String)
        Me.GetMapTopAsync(inCncName, Nothing)
    End Sub
    
    Public Overloads Sub GetMapTopAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetMapTopOperationCompleted Is Nothing) Then
            Me.GetMapTopOperationCompleted = AddressOf Me.OnGetMapTopOperationCompleted
        End If
        ' Raised completions go to GetMapTopCompleted only.
        Me.InvokeAsync("GetMapTop", New Object() {inCncName}, Me.GetMapTopOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMapTopOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetMapTopCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetMapTopCompleted(Me, New GetMapTopCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMapHeight", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMapHeight(ByVal inCncName As String) As Integer
        Dim results() As Object = Me.Invoke("GetMapHeight", New Object() {inCncName})
        ' Same single-name request and integer result as GetMapPage.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub GetMapHeightAsync(ByVal inCncName As String)
        Me.GetMapHeightAsync(inCncName, Nothing)
    End Sub
    
    Public Overloads Sub GetMapHeightAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetMapHeightOperationCompleted Is Nothing) Then
            Me.GetMapHeightOperationCompleted = AddressOf Me.OnGetMapHeightOperationCompleted
        End If
        ' Raised completions go to GetMapHeightCompleted only.
        Me.InvokeAsync("GetMapHeight", New Object() {inCncName}, Me.GetMapHeightOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMapHeightOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetMapHeightCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetMapHeightCompleted(Me, New GetMapHeightCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMapWidth", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMapWidth(ByVal inCncName As String) As Integer
        Dim results() As Object = Me.Invoke("GetMapWidth", New Object() {inCncName})
        ' Same single-name request and integer result as the other map queries.
        Return CType(results(0),Integer)
    End Function
    
    ''' <summary>
    ''' Forwards to the two-argument overload with Nothing as userState, so completions of this form
    ''' cannot be matched to a particular request by state.
    ''' </summary>
    Public Overloads Sub GetMapWidthAsync(ByVal inCncName As String)
        Me.GetMapWidthAsync(inCncName, Nothing)
    End Sub
    
End Class
