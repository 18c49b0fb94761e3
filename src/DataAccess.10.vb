' Exposes the remote operations of a SOAP web service as methods on this partial client class,
' each taking a name string inCncName that selects which target is read or written. Every
' operation follows one pattern: a blocking method calls Invoke and casts element 0 of the
' returned array, Async overloads start InvokeAsync with a cached callback, and a private handler
' turns the InvokeCompletedEventArgs into that operation's Completed event. The per-operation
' callback fields and event backing fields are the only state the methods share. A handler must be
' attached to a Completed event before the Async call finishes, because a completion with no
' subscriber is dropped, including its error.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Partial Public Class DataAccess
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub GetSequenceAsync(ByVal inCncName As String, ByVal userState As Object)
        ' The callback delegate is built on first use and then stored, so every later GetSequence
        ' async call on this proxy reuses the same instance instead of allocating a new one.
        If (Me.GetSequenceOperationCompleted Is Nothing) Then
            ' AddressOf binds the handler to this instance, so the completion raises its event on
            ' the same proxy that started the call.
            Me.GetSequenceOperationCompleted = AddressOf Me.OnGetSequenceOperationCompleted
        End If
        ' InvokeAsync returns at once and the result arrives later through the cached callback.
        ' The argument array must follow the service operation's parameter order, here just the
        ' name. userState comes back unchanged in the event args and is the token CancelAsync
        ' takes to stop this particular call.
        Me.InvokeAsync("GetSequence", New Object() {inCncName}, Me.GetSequenceOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs as the completion callback for GetSequenceAsync; arg is the InvokeCompletedEventArgs
    ''' built by the base class, whose Results array holds the deserialized return value when the
    ''' call succeeded.
    ''' </summary>
    Private Sub OnGetSequenceOperationCompleted(ByVal arg As Object)
        ' GetSequenceCompletedEvent is the hidden backing field Visual Basic creates for the
        ' GetSequenceCompleted event; it is Nothing while no handler is attached, and in that case
        ' the result and any Error are discarded without notice.
        If (Not (Me.GetSequenceCompletedEvent) Is Nothing) Then
            ' The cast relies on InvokeAsync handing this callback an InvokeCompletedEventArgs;
            ' any other object passed here would make CType throw InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed on as a group, so a handler can
            ' check Error and Cancelled before using the value and can match the completion to its
            ' call through UserState.
            RaiseEvent GetSequenceCompleted(Me, New GetSequenceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetSequence", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSequence(ByVal inCncName As String, ByVal inValue As Long)
        ' Invoke sends the request and blocks until a response or fault arrives, and a fault
        ' surfaces as an exception. The string must equal this method's own name, because the base
        ' class finds the SOAP action and wrapped literal settings from the attribute on the
        ' method with that name; renaming the method without the string breaks the call.
        Me.Invoke("SetSequence", New Object() {inCncName, inValue})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSequenceAsync(ByVal inCncName As String, ByVal inValue As Long)
        ' Forwards with Nothing as userState, so this call cannot be told apart from other
        ' userState-less SetSequence calls when the completion arrives.
        Me.SetSequenceAsync(inCncName, inValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSequenceAsync(ByVal inCncName As String, ByVal inValue As Long, ByVal userState As Object)
        ' Same lazy caching as for GetSequence, with a separate field, so completions of the two
        ' operations never share a callback.
        If (Me.SetSequenceOperationCompleted Is Nothing) Then
            Me.SetSequenceOperationCompleted = AddressOf Me.OnSetSequenceOperationCompleted
        End If
        ' The name and the Long value are boxed into the argument array in the order the service
        ' operation declares them; swapping them would send each value under the wrong element.
        Me.InvokeAsync("SetSequence", New Object() {inCncName, inValue}, Me.SetSequenceOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetSequenceOperationCompleted(ByVal arg As Object)
        ' If nobody has subscribed to SetSequenceCompleted, a failed write is lost here without
        ' notice, so callers who need to know a write landed should use the blocking SetSequence
        ' or attach a handler first.
        If (Not (Me.SetSequenceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' SetSequence has no return value, so plain AsyncCompletedEventArgs carries only
            ' Error, Cancelled and UserState and invokeArgs.Results is never read.
            RaiseEvent SetSequenceCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSpindleOverride", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSpindleOverride(ByVal inCncName As String) As Double
        ' The operation's return value arrives as element 0 of the object array that Invoke builds
        ' from the response body.
        Dim results() As Object = Me.Invoke("GetSpindleOverride", New Object() {inCncName})
        ' CType converts that boxed element to Double; by this point the blocking call has already
        ' parsed the whole response.
        Return CType(results(0),Double)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSpindleOverrideAsync(ByVal inCncName As String)
        ' Delegates to the two-argument overload with Nothing as userState, keeping the caching
        ' and InvokeAsync logic in one place.
        Me.GetSpindleOverrideAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSpindleOverrideAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetSpindleOverrideOperationCompleted Is Nothing) Then
            ' The delegate stored here is reused by every later GetSpindleOverrideAsync call on
            ' this proxy.
            Me.GetSpindleOverrideOperationCompleted = AddressOf Me.OnGetSpindleOverrideOperationCompleted
        End If
        ' Only the name is sent; the Double the service returns travels back through the
        ' completion args, not through a return value.
        Me.InvokeAsync("GetSpindleOverride", New Object() {inCncName}, Me.GetSpindleOverrideOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSpindleOverrideOperationCompleted(ByVal arg As Object)
        ' Without a subscriber to GetSpindleOverrideCompleted the value read from the service is
        ' thrown away.
        If (Not (Me.GetSpindleOverrideCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args receive the raw Results array, so the Double stays in element 0 until
            ' a handler reads it.
            RaiseEvent GetSpindleOverrideCompleted(Me, New GetSpindleOverrideCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetSpindleOverride", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSpindleOverride(ByVal inCncName As String, ByVal inValue As Double)
        ' inValue is sent as the second wrapped element after the name; the blocking call returns
        ' only after the service has answered or faulted.
        Me.Invoke("SetSpindleOverride", New Object() {inCncName, inValue})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSpindleOverrideAsync(ByVal inCncName As String, ByVal inValue As Double)
        ' Passing Nothing as userState leaves this call with no token that CancelAsync could
        ' target.
        Me.SetSpindleOverrideAsync(inCncName, inValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSpindleOverrideAsync(ByVal inCncName As String, ByVal inValue As Double, ByVal userState As Object)
        If (Me.SetSpindleOverrideOperationCompleted Is Nothing) Then
            ' Cached callback for SetSpindleOverride completions, created on the first
            ' asynchronous call.
            Me.SetSpindleOverrideOperationCompleted = AddressOf Me.OnSetSpindleOverrideOperationCompleted
        End If
        ' The Double is boxed into the argument array alongside the name, in the declared
        ' parameter order.
        Me.InvokeAsync("SetSpindleOverride", New Object() {inCncName, inValue}, Me.SetSpindleOverrideOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetSpindleOverrideOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetSpindleOverrideCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No result comes back for a setter, so only Error, Cancelled and UserState reach the
            ' handler.
            RaiseEvent SetSpindleOverrideCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetStatus(ByVal inCncName As String) As RTCncStatusCode
        ' GetStatus returns a value of type RTCncStatusCode, deserialized from element 0 of the
        ' response.
        Dim results() As Object = Me.Invoke("GetStatus", New Object() {inCncName})
        ' CType turns the boxed element back into RTCncStatusCode for the caller.
        Return CType(results(0),RTCncStatusCode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetStatusAsync(ByVal inCncName As String)
        ' Forwards to the overload that takes a userState, passing Nothing.
        Me.GetStatusAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetStatusAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetStatusOperationCompleted Is Nothing) Then
            ' Stored once per proxy instance; concurrent GetStatus calls all share this one
            ' delegate and are told apart only by userState.
            Me.GetStatusOperationCompleted = AddressOf Me.OnGetStatusOperationCompleted
        End If
        ' Starts the status read without blocking the caller; the RTCncStatusCode value arrives
        ' later in GetStatusCompletedEventArgs.
        Me.InvokeAsync("GetStatus", New Object() {inCncName}, Me.GetStatusOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetStatusOperationCompleted(ByVal arg As Object)
        ' Completions are discarded when no handler is attached to GetStatusCompleted.
        If (Not (Me.GetStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args carry the Results array so a handler receives the status without
            ' indexing an object array itself.
            RaiseEvent GetStatusCompleted(Me, New GetStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetStatus(ByVal inCncName As String, ByVal inValue As RTCncStatusCode)
        ' The RTCncStatusCode value is serialized as the second wrapped element after the name.
        Me.Invoke("SetStatus", New Object() {inCncName, inValue})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetStatusAsync(ByVal inCncName As String, ByVal inValue As RTCncStatusCode)
        ' Forwards with Nothing as userState to the three-argument overload.
        Me.SetStatusAsync(inCncName, inValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetStatusAsync(ByVal inCncName As String, ByVal inValue As RTCncStatusCode, ByVal userState As Object)
        If (Me.SetStatusOperationCompleted Is Nothing) Then
            ' Cached delegate for SetStatus completions, created on first use.
            Me.SetStatusOperationCompleted = AddressOf Me.OnSetStatusOperationCompleted
        End If
        ' Name and status are packed in the service's parameter order before the call is queued.
        Me.InvokeAsync("SetStatus", New Object() {inCncName, inValue}, Me.SetStatusOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetStatusOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler learns whether the status write succeeded only from Error and Cancelled;
            ' there is no result to read.
            RaiseEvent SetStatusCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetStatusLastChanged", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetStatusLastChanged(ByVal inCncName As String) As Date
        ' GetStatusLastChanged reads a timestamp for the named target; element 0 of the response
        ' holds it.
        Dim results() As Object = Me.Invoke("GetStatusLastChanged", New Object() {inCncName})
        ' CType turns the boxed element into a Date; this method itself does no time-zone
        ' conversion on it.
        Return CType(results(0),Date)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetStatusLastChangedAsync(ByVal inCncName As String)
        ' Forwards with Nothing as userState.
        Me.GetStatusLastChangedAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetStatusLastChangedAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetStatusLastChangedOperationCompleted Is Nothing) Then
            ' Stored delegate for GetStatusLastChanged completions, reused across calls.
            Me.GetStatusLastChangedOperationCompleted = AddressOf Me.OnGetStatusLastChangedOperationCompleted
        End If
        ' Only the name is sent; the Date returns through the completion args.
        Me.InvokeAsync("GetStatusLastChanged", New Object() {inCncName}, Me.GetStatusLastChangedOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetStatusLastChangedOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetStatusLastChangedCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Date stays inside the Results array passed to
            ' GetStatusLastChangedCompletedEventArgs until a handler reads it.
            RaiseEvent GetStatusLastChangedCompleted(Me, New GetStatusLastChangedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTool", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTool(ByVal inCncName As String) As Integer
        ' GetTool returns an Integer found in element 0 of the response.
        Dim results() As Object = Me.Invoke("GetTool", New Object() {inCncName})
        ' CType converts the boxed element into the Integer returned to the caller.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetToolAsync(ByVal inCncName As String)
        Me.GetToolAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetToolAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetToolOperationCompleted Is Nothing) Then
            Me.GetToolOperationCompleted = AddressOf Me.OnGetToolOperationCompleted
        End If
        ' Queues the GetTool request; the Integer comes back through GetToolCompleted.
        Me.InvokeAsync("GetTool", New Object() {inCncName}, Me.GetToolOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetToolOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetToolCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Results array is handed to the typed args unchanged.
            RaiseEvent GetToolCompleted(Me, New GetToolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetTool", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetTool(ByVal inCncName As String, ByVal inValue As Integer)
        ' The Integer inValue follows the name as the second wrapped element.
        Me.Invoke("SetTool", New Object() {inCncName, inValue})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetToolAsync(ByVal inCncName As String, ByVal inValue As Integer)
        Me.SetToolAsync(inCncName, inValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetToolAsync(ByVal inCncName As String, ByVal inValue As Integer, ByVal userState As Object)
        If (Me.SetToolOperationCompleted Is Nothing) Then
            Me.SetToolOperationCompleted = AddressOf Me.OnSetToolOperationCompleted
        End If
        ' Arguments keep the declared order, name then value, before the call is queued.
        Me.InvokeAsync("SetTool", New Object() {inCncName, inValue}, Me.SetToolOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetToolOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetToolCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No result is returned for SetTool, so only completion status reaches the handler.
            RaiseEvent SetToolCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUnavailableReason", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUnavailableReason(ByVal inCncName As String) As String
        ' GetUnavailableReason returns text taken from element 0 of the response.
        Dim results() As Object = Me.Invoke("GetUnavailableReason", New Object() {inCncName})
        ' For a String the CType is a reference conversion, so the caller gets exactly the object
        ' the deserializer produced.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUnavailableReasonAsync(ByVal inCncName As String)
        Me.GetUnavailableReasonAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUnavailableReasonAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetUnavailableReasonOperationCompleted Is Nothing) Then
            Me.GetUnavailableReasonOperationCompleted = AddressOf Me.OnGetUnavailableReasonOperationCompleted
        End If
        ' Queues the read; the text arrives in GetUnavailableReasonCompletedEventArgs.
        Me.InvokeAsync("GetUnavailableReason", New Object() {inCncName}, Me.GetUnavailableReasonOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUnavailableReasonOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetUnavailableReasonCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUnavailableReasonCompleted(Me, New GetUnavailableReasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetUnavailableReason", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetUnavailableReason(ByVal inCncName As String, ByVal inValue As String)
        ' Sends the reason text after the name; both are strings, so a swapped argument order
        ' would go unnoticed by the compiler.
        Me.Invoke("SetUnavailableReason", New Object() {inCncName, inValue})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetUnavailableReasonAsync(ByVal inCncName As String, ByVal inValue As String)
        Me.SetUnavailableReasonAsync(inCncName, inValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetUnavailableReasonAsync(ByVal inCncName As String, ByVal inValue As String, ByVal userState As Object)
        If (Me.SetUnavailableReasonOperationCompleted Is Nothing) Then
            Me.SetUnavailableReasonOperationCompleted = AddressOf Me.OnSetUnavailableReasonOperationCompleted
        End If
        ' The two strings are packed name first, matching the service's parameter order.
        Me.InvokeAsync("SetUnavailableReason", New Object() {inCncName, inValue}, Me.SetUnavailableReasonOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetUnavailableReasonOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetUnavailableReasonCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetUnavailableReasonCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetWatchedValues", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetWatchedValues(ByVal inCncName As String) As String()
        ' GetWatchedValues returns a String array held as a single object in element 0 of the
        ' response.
        Dim results() As Object = Me.Invoke("GetWatchedValues", New Object() {inCncName})
        ' CType casts that element to String(); the caller receives the array the deserializer
        ' built, not a copy made here.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetWatchedValuesAsync(ByVal inCncName As String)
        Me.GetWatchedValuesAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetWatchedValuesAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetWatchedValuesOperationCompleted Is Nothing) Then
            Me.GetWatchedValuesOperationCompleted = AddressOf Me.OnGetWatchedValuesOperationCompleted
        End If
        ' Queues the read; the array comes back through GetWatchedValuesCompleted.
        Me.InvokeAsync("GetWatchedValues", New Object() {inCncName}, Me.GetWatchedValuesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetWatchedValuesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetWatchedValuesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetWatchedValuesCompleted(Me, New GetWatchedValuesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetWatchedValues", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetWatchedValues(ByVal inCncName As String, ByVal inValue() As String)
        ' The whole String array is sent as one wrapped element after the name.
        Me.Invoke("SetWatchedValues", New Object() {inCncName, inValue})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetWatchedValuesAsync(ByVal inCncName As String, ByVal inValue() As String)
        Me.SetWatchedValuesAsync(inCncName, inValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetWatchedValuesAsync(ByVal inCncName As String, ByVal inValue() As String, ByVal userState As Object)
        If (Me.SetWatchedValuesOperationCompleted Is Nothing) Then
            Me.SetWatchedValuesOperationCompleted = AddressOf Me.OnSetWatchedValuesOperationCompleted
        End If
        ' The array reference itself goes into the argument array, so changing its elements before
        ' the request is serialized may change what is sent.
        Me.InvokeAsync("SetWatchedValues", New Object() {inCncName, inValue}, Me.SetWatchedValuesOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetWatchedValuesOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetWatchedValuesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetWatchedValuesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerifyCncExists", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub VerifyCncExists(ByVal inCncName As String)
        ' VerifyCncExists returns nothing, so callers learn of a failure only through the
        ' exception Invoke raises.
        Me.Invoke("VerifyCncExists", New Object() {inCncName})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub VerifyCncExistsAsync(ByVal inCncName As String)
        ' Forwards with Nothing as userState.
        Me.VerifyCncExistsAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub VerifyCncExistsAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.VerifyCncExistsOperationCompleted Is Nothing) Then
            Me.VerifyCncExistsOperationCompleted = AddressOf Me.OnVerifyCncExistsOperationCompleted
        End If
        ' Asynchronous form of the check; the outcome is visible only in the Error of the
        ' completion args.
        Me.InvokeAsync("VerifyCncExists", New Object() {inCncName}, Me.VerifyCncExistsOperationCompleted, userState)
    End Sub
    
    Private Sub OnVerifyCncExistsOperationCompleted(ByVal arg As Object)
        If (Not (Me.VerifyCncExistsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A handler must inspect Error here, since success and failure differ in nothing else
            ' these args carry.
            RaiseEvent VerifyCncExistsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetAlarms", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetAlarms(ByVal inCncName As String, <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> ByVal inValue() As AlarmListItem)
        ' Because the array items are marked IsNullable false, the serializer leaves out Nothing
        ' entries instead of writing nil elements, so the service can receive fewer items than the
        ' array holds.
        Me.Invoke("SetAlarms", New Object() {inCncName, inValue})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetAlarmsAsync(ByVal inCncName As String, ByVal inValue() As AlarmListItem)
        Me.SetAlarmsAsync(inCncName, inValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetAlarmsAsync(ByVal inCncName As String, ByVal inValue() As AlarmListItem, ByVal userState As Object)
        If (Me.SetAlarmsOperationCompleted Is Nothing) Then
            Me.SetAlarmsOperationCompleted = AddressOf Me.OnSetAlarmsOperationCompleted
        End If
        ' The AlarmListItem array travels as the second argument after the name.
        Me.InvokeAsync("SetAlarms", New Object() {inCncName, inValue}, Me.SetAlarmsOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetAlarmsOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetAlarmsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' SetAlarms completions report only Error, Cancelled and UserState.
            RaiseEvent SetAlarmsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAlarms", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAlarms(ByVal inCncName As String) As <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> AlarmListItem()
        ' The AlarmListItem array arrives in element 0; IsNullable false on the return describes
        ' items as never nil.
        Dim results() As Object = Me.Invoke("GetAlarms", New Object() {inCncName})
        ' CType casts element 0 to AlarmListItem(); nothing here checks it for Nothing.
        Return CType(results(0),AlarmListItem())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetAlarmsAsync(ByVal inCncName As String)
        Me.GetAlarmsAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAlarmsAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetAlarmsOperationCompleted Is Nothing) Then
            Me.GetAlarmsOperationCompleted = AddressOf Me.OnGetAlarmsOperationCompleted
        End If
        ' Queues the alarm read; the array comes back through GetAlarmsCompleted.
        Me.InvokeAsync("GetAlarms", New Object() {inCncName}, Me.GetAlarmsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAlarmsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetAlarmsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetAlarmsCompleted(Me, New GetAlarmsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AlarmSweep", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub AlarmSweep(ByVal inCncName As String)
        ' AlarmSweep takes only the name and returns nothing; any fault from the service surfaces
        ' as an exception.
        Me.Invoke("AlarmSweep", New Object() {inCncName})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AlarmSweepAsync(ByVal inCncName As String)
        Me.AlarmSweepAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AlarmSweepAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.AlarmSweepOperationCompleted Is Nothing) Then
            Me.AlarmSweepOperationCompleted = AddressOf Me.OnAlarmSweepOperationCompleted
        End If
        ' Asynchronous form of AlarmSweep; completion reports only success, failure or
        ' cancellation.
        Me.InvokeAsync("AlarmSweep", New Object() {inCncName}, Me.AlarmSweepOperationCompleted, userState)
    End Sub
    
    Private Sub OnAlarmSweepOperationCompleted(ByVal arg As Object)
        If (Not (Me.AlarmSweepCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No result is read, so invokeArgs.Results is ignored for this operation.
            RaiseEvent AlarmSweepCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPmcBits", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPmcBits(ByVal inCncName As String) As <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> PmcBitListItem()
        ' GetPmcBits returns a PmcBitListItem array held in element 0 of the response.
        Dim results() As Object = Me.Invoke("GetPmcBits", New Object() {inCncName})
        ' CType casts the element to PmcBitListItem() and hands the deserialized array straight to
        ' the caller.
        Return CType(results(0),PmcBitListItem())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetPmcBitsAsync(ByVal inCncName As String)
        Me.GetPmcBitsAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetPmcBitsAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetPmcBitsOperationCompleted Is Nothing) Then
            Me.GetPmcBitsOperationCompleted = AddressOf Me.OnGetPmcBitsOperationCompleted
        End If
        ' Queues the read; the PmcBitListItem array arrives through GetPmcBitsCompleted.
        Me.InvokeAsync("GetPmcBits", New Object() {inCncName}, Me.GetPmcBitsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPmcBitsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetPmcBitsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Results array is passed unchanged into GetPmcBitsCompletedEventArgs for the
            ' handler to read.
            RaiseEvent GetPmcBitsCompleted(Me, New GetPmcBitsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetPmcBits", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetPmcBits(ByVal inCncName As String, <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> ByVal inValues() As PmcBitListItem)
        ' The parameter here is named inValues, plural, unlike the single-value setters. In the wrapped
        ' literal style a parameter name becomes the request element name, so renaming it to match
        ' the others would change the message the service receives.
        Me.Invoke("SetPmcBits", New Object() {inCncName, inValues})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetPmcBitsAsync(ByVal inCncName As String, ByVal inValues() As PmcBitListItem)
        ' Passes Nothing as userState to the three-argument overload, which performs the actual
        ' InvokeAsync.
        Me.SetPmcBitsAsync(inCncName, inValues, Nothing)
    End Sub
    
End Class
