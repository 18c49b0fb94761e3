' Wraps a remote SOAP service as methods of a SoapHttpClientProtocol subclass. Most operations
' read or write one value keyed by an inCncName string, and a few return string lists. Each
' blocking method puts its arguments into an object array in parameter order, passes it to Invoke
' with the operation's name, and casts slot 0 of the returned array to its own return type. Each
' event-based operation uses a completion delegate field that is created once, plus a private
' handler. The Async method starts InvokeAsync with that delegate, and the handler later turns the
' library's InvokeCompletedEventArgs into the event's argument type and raises the matching
' Completed event.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DataAccess
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub GetMapWidthAsync(ByVal inCncName As String, ByVal userState As Object)
        ' The completion delegate is built on the first asynchronous call and kept in its field,
        ' so later calls reuse the same instance instead of allocating a new one. Every Async
        ' method in the class repeats this lazy step for its own field.
        If (Me.GetMapWidthOperationCompleted Is Nothing) Then
            Me.GetMapWidthOperationCompleted = AddressOf Me.OnGetMapWidthOperationCompleted
        End If
        ' InvokeAsync returns at once. Transport and SOAP faults are not thrown here; they arrive
        ' later in the Error property of the event arguments. userState is carried unchanged to
        ' the Completed event, so a caller can tell overlapping requests apart.
        Me.InvokeAsync("GetMapWidth", New Object() {inCncName}, Me.GetMapWidthOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called by the protocol base class when the request started in GetMapWidthAsync finishes. The
    ''' argument arrives typed as Object, but for InvokeAsync callbacks it is an
    ''' InvokeCompletedEventArgs, which the cast below depends on.
    ''' </summary>
    Private Sub OnGetMapWidthOperationCompleted(ByVal arg As Object)
        ' GetMapWidthCompletedEvent is the hidden delegate field that Visual Basic creates for the
        ' GetMapWidthCompleted event. Testing it skips building the typed arguments when nobody
        ' has subscribed, since RaiseEvent would do nothing in that case anyway.
        If (Not (Me.GetMapWidthCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed straight through to the typed
            ' arguments. When Error is set, the result is not meaningful, so subscribers need to
            ' check Error before using the value.
            RaiseEvent GetMapWidthCompleted(Me, New GetMapWidthCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTGetPartIDList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RTGetPartIDList() As String()
        ' New Object(-1) {} declares an array whose upper bound is -1, which gives a length of 0,
        ' because the operation takes no parameters. Invoke blocks until the response arrives and
        ' throws on a SOAP fault or transport failure.
        Dim results() As Object = Me.Invoke("RTGetPartIDList", New Object(-1) {})
        ' The return value sits at index 0 of the deserialized results. Casting a Nothing element
        ' gives Nothing, not an empty array, so callers must allow for both outcomes.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Overloads Sub RTGetPartIDListAsync()
        ' This overload forwards Nothing as userState. Completed events from calls started this
        ' way all carry a Nothing UserState and cannot be told apart by that property.
        Me.RTGetPartIDListAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RTGetPartIDListAsync(ByVal userState As Object)
        ' Same once-only delegate creation as the other Async methods. The stored delegate keeps
        ' the handler bound to this proxy instance.
        If (Me.RTGetPartIDListOperationCompleted Is Nothing) Then
            Me.RTGetPartIDListOperationCompleted = AddressOf Me.OnRTGetPartIDListOperationCompleted
        End If
        ' The operation name passed here must match the attributed synchronous method, because
        ' InvokeAsync uses that method's SOAP metadata to build the request. The empty array
        ' matches its empty parameter list.
        Me.InvokeAsync("RTGetPartIDList", New Object(-1) {}, Me.RTGetPartIDListOperationCompleted, userState)
    End Sub
    
    Private Sub OnRTGetPartIDListOperationCompleted(ByVal arg As Object)
        ' The event has no handlers when its backing field is Nothing, so the arguments object is
        ' only allocated when someone is listening.
        If (Not (Me.RTGetPartIDListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' RTGetPartIDListCompletedEventArgs receives the raw results array; the string list is
            ' taken from it by whoever handles the event.
            RaiseEvent RTGetPartIDListCompleted(Me, New RTGetPartIDListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTGetFilteredPartIDList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RTGetFilteredPartIDList(ByVal inFilter As String) As String()
        ' inFilter is sent as the single wrapped parameter. A Nothing filter is forwarded without
        ' checks, and how it is treated is decided by the service.
        Dim results() As Object = Me.Invoke("RTGetFilteredPartIDList", New Object() {inFilter})
        ' As with the unfiltered list, the cast can produce Nothing if the response carries no
        ' array.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Overloads Sub RTGetFilteredPartIDListAsync(ByVal inFilter As String)
        ' Forwards with a Nothing userState, like the other short Async overloads.
        Me.RTGetFilteredPartIDListAsync(inFilter, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RTGetFilteredPartIDListAsync(ByVal inFilter As String, ByVal userState As Object)
        ' The lazy creation runs only while the field is Nothing. After the first call, this
        ' branch is skipped for the lifetime of the instance.
        If (Me.RTGetFilteredPartIDListOperationCompleted Is Nothing) Then
            Me.RTGetFilteredPartIDListOperationCompleted = AddressOf Me.OnRTGetFilteredPartIDListOperationCompleted
        End If
        ' Array slots map to parameters by position, so inFilter must stay in slot 0 to line up
        ' with the synchronous RTGetFilteredPartIDList signature.
        Me.InvokeAsync("RTGetFilteredPartIDList", New Object() {inFilter}, Me.RTGetFilteredPartIDListOperationCompleted, userState)
    End Sub
    
    Private Sub OnRTGetFilteredPartIDListOperationCompleted(ByVal arg As Object)
        ' Without subscribers, the completion is silently dropped, including any Error it carries.
        If (Not (Me.RTGetFilteredPartIDListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the library's results array through unchanged. The typed arguments class
            ' decides how the string array is exposed.
            RaiseEvent RTGetFilteredPartIDListCompleted(Me, New RTGetFilteredPartIDListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTGetFilteredPartIDListLimited", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RTGetFilteredPartIDListLimited(ByVal inFilter As String, ByVal inMaxReturned As Integer) As String()
        ' Two arguments in declaration order. For a call with filter "A" and limit 10, the array
        ' is { "A", 10 }, with the Integer boxed into slot 1. Swapping the slots would send values
        ' whose types do not match the parameters they are bound to.
        Dim results() As Object = Me.Invoke("RTGetFilteredPartIDListLimited", New Object() {inFilter, inMaxReturned})
        ' The limit is applied by the service. The returned array is cast without any local length
        ' check against inMaxReturned.
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Overloads Sub RTGetFilteredPartIDListLimitedAsync(ByVal inFilter As String, ByVal inMaxReturned As Integer)
        ' Passes both values through and adds a Nothing userState.
        Me.RTGetFilteredPartIDListLimitedAsync(inFilter, inMaxReturned, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RTGetFilteredPartIDListLimitedAsync(ByVal inFilter As String, ByVal inMaxReturned As Integer, ByVal userState As Object)
        If (Me.RTGetFilteredPartIDListLimitedOperationCompleted Is Nothing) Then
            Me.RTGetFilteredPartIDListLimitedOperationCompleted = AddressOf Me.OnRTGetFilteredPartIDListLimitedOperationCompleted
        End If
        ' The argument order here must match the synchronous call above, because both feed the
        ' same operation metadata.
        Me.InvokeAsync("RTGetFilteredPartIDListLimited", New Object() {inFilter, inMaxReturned}, Me.RTGetFilteredPartIDListLimitedOperationCompleted, userState)
    End Sub
    
    Private Sub OnRTGetFilteredPartIDListLimitedOperationCompleted(ByVal arg As Object)
        ' The same subscriber check as the other handlers; an unobserved result or error is
        ' discarded.
        If (Not (Me.RTGetFilteredPartIDListLimitedCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error is forwarded even when Cancelled is also set. Handlers test both before
            ' touching the result.
            RaiseEvent RTGetFilteredPartIDListLimitedCompleted(Me, New RTGetFilteredPartIDListLimitedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTGetPermissableMachineModes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RTGetPermissableMachineModes() As String()
        ' A no-argument query. As with the other list operations, the cast result can be Nothing
        ' or an empty array.
        Dim results() As Object = Me.Invoke("RTGetPermissableMachineModes", New Object(-1) {})
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Overloads Sub RTGetPermissableMachineModesAsync()
        ' The short overload forwards with a Nothing userState.
        Me.RTGetPermissableMachineModesAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RTGetPermissableMachineModesAsync(ByVal userState As Object)
        If (Me.RTGetPermissableMachineModesOperationCompleted Is Nothing) Then
            Me.RTGetPermissableMachineModesOperationCompleted = AddressOf Me.OnRTGetPermissableMachineModesOperationCompleted
        End If
        ' Uses the same zero-length argument array as the blocking call, since the operation
        ' declares no parameters.
        Me.InvokeAsync("RTGetPermissableMachineModes", New Object(-1) {}, Me.RTGetPermissableMachineModesOperationCompleted, userState)
    End Sub
    
    Private Sub OnRTGetPermissableMachineModesOperationCompleted(ByVal arg As Object)
        If (Not (Me.RTGetPermissableMachineModesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the typed completion event with the raw results for the subscriber to unpack.
            RaiseEvent RTGetPermissableMachineModesCompleted(Me, New RTGetPermissableMachineModesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTGetPermissableIdleReasons", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RTGetPermissableIdleReasons() As String()
        ' A no-argument query with the same Invoke, cast and Nothing handling as the other list
        ' reads.
        Dim results() As Object = Me.Invoke("RTGetPermissableIdleReasons", New Object(-1) {})
        Return CType(results(0),String())
    End Function
    
    '''<remarks/>
    Public Overloads Sub RTGetPermissableIdleReasonsAsync()
        ' The short overload forwards with a Nothing userState.
        Me.RTGetPermissableIdleReasonsAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RTGetPermissableIdleReasonsAsync(ByVal userState As Object)
        If (Me.RTGetPermissableIdleReasonsOperationCompleted Is Nothing) Then
            Me.RTGetPermissableIdleReasonsOperationCompleted = AddressOf Me.OnRTGetPermissableIdleReasonsOperationCompleted
        End If
        ' Completion is routed through the stored delegate, so
        ' OnRTGetPermissableIdleReasonsOperationCompleted runs once per started request.
        Me.InvokeAsync("RTGetPermissableIdleReasons", New Object(-1) {}, Me.RTGetPermissableIdleReasonsOperationCompleted, userState)
    End Sub
    
    Private Sub OnRTGetPermissableIdleReasonsOperationCompleted(ByVal arg As Object)
        If (Not (Me.RTGetPermissableIdleReasonsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent RTGetPermissableIdleReasonsCompleted(Me, New RTGetPermissableIdleReasonsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAvailable", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAvailable(ByVal inCncName As String) As Boolean
        ' One string argument: the name the availability flag is read for.
        Dim results() As Object = Me.Invoke("GetAvailable", New Object() {inCncName})
        ' CType unboxes the deserialized Boolean. Under Visual Basic conversion rules, a Nothing
        ' in slot 0 would convert to False instead of throwing.
        Return CType(results(0),Boolean)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetAvailableAsync(ByVal inCncName As String)
        ' Forwards with a Nothing userState.
        Me.GetAvailableAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAvailableAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetAvailableOperationCompleted Is Nothing) Then
            Me.GetAvailableOperationCompleted = AddressOf Me.OnGetAvailableOperationCompleted
        End If
        ' The single name argument fills slot 0, matching the one parameter of the blocking
        ' GetAvailable.
        Me.InvokeAsync("GetAvailable", New Object() {inCncName}, Me.GetAvailableOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAvailableOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetAvailableCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' GetAvailableCompletedEventArgs receives the raw results, so the Boolean is unpacked
            ' by the arguments object, not here.
            RaiseEvent GetAvailableCompleted(Me, New GetAvailableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetAvailable", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetAvailable(ByVal inCncName As String, ByVal inValue As Boolean)
        ' This is a Sub. Invoke still returns an array, but it is ignored, and success is shown
        ' only by the absence of an exception.
        Me.Invoke("SetAvailable", New Object() {inCncName, inValue})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetAvailableAsync(ByVal inCncName As String, ByVal inValue As Boolean)
        ' Forwards both values with a Nothing userState.
        Me.SetAvailableAsync(inCncName, inValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetAvailableAsync(ByVal inCncName As String, ByVal inValue As Boolean, ByVal userState As Object)
        If (Me.SetAvailableOperationCompleted Is Nothing) Then
            Me.SetAvailableOperationCompleted = AddressOf Me.OnSetAvailableOperationCompleted
        End If
        ' inValue is boxed into slot 1, after the name, in the same order as the blocking
        ' SetAvailable.
        Me.InvokeAsync("SetAvailable", New Object() {inCncName, inValue}, Me.SetAvailableOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetAvailableOperationCompleted(ByVal arg As Object)
        ' Only subscribers learn whether the asynchronous write succeeded. With none attached, a
        ' failed write goes unnoticed.
        If (Not (Me.SetAvailableCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' There is no result, so a plain AsyncCompletedEventArgs is used. It carries only
            ' Error, Cancelled and UserState, and invokeArgs.Results is not read.
            RaiseEvent SetAvailableCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBatch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetBatch(ByVal inCncName As String) As String
        ' Reads the string value stored for the given name.
        Dim results() As Object = Me.Invoke("GetBatch", New Object() {inCncName})
        ' A string cast of a Nothing element stays Nothing, so an absent value reaches the caller
        ' as Nothing rather than as an empty string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetBatchAsync(ByVal inCncName As String)
        ' Forwards with a Nothing userState.
        Me.GetBatchAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetBatchAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetBatchOperationCompleted Is Nothing) Then
            Me.GetBatchOperationCompleted = AddressOf Me.OnGetBatchOperationCompleted
        End If
        ' One-argument request, built the same way as the blocking GetBatch.
        Me.InvokeAsync("GetBatch", New Object() {inCncName}, Me.GetBatchOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetBatchOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetBatchCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Typed arguments wrap the raw results for the string value.
            RaiseEvent GetBatchCompleted(Me, New GetBatchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetBatch", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetBatch(ByVal inCncName As String, ByVal inValue As String)
        ' Blocking write of a string value. Failure surfaces only as an exception from Invoke.
        Me.Invoke("SetBatch", New Object() {inCncName, inValue})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetBatchAsync(ByVal inCncName As String, ByVal inValue As String)
        ' Forwards both strings with a Nothing userState.
        Me.SetBatchAsync(inCncName, inValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetBatchAsync(ByVal inCncName As String, ByVal inValue As String, ByVal userState As Object)
        If (Me.SetBatchOperationCompleted Is Nothing) Then
            Me.SetBatchOperationCompleted = AddressOf Me.OnSetBatchOperationCompleted
        End If
        ' The name goes in slot 0 and the value in slot 1. Swapping two String arguments would not
        ' fail any type check, so the order here is the only thing that keeps them apart.
        Me.InvokeAsync("SetBatch", New Object() {inCncName, inValue}, Me.SetBatchOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetBatchOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetBatchCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Write operations complete with the untyped AsyncCompletedEventArgs, like the other
            ' setters.
            RaiseEvent SetBatchCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBatchQty", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetBatchQty(ByVal inCncName As String) As Integer
        ' Reads an Integer value for the given name.
        Dim results() As Object = Me.Invoke("GetBatchQty", New Object() {inCncName})
        ' The boxed Integer is unboxed by CType. A Nothing element would convert to 0, which is
        ' indistinguishable from a stored zero.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetBatchQtyAsync(ByVal inCncName As String)
        ' Forwards with a Nothing userState.
        Me.GetBatchQtyAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetBatchQtyAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetBatchQtyOperationCompleted Is Nothing) Then
            Me.GetBatchQtyOperationCompleted = AddressOf Me.OnGetBatchQtyOperationCompleted
        End If
        ' The request mirrors the blocking GetBatchQty: one name argument in slot 0.
        Me.InvokeAsync("GetBatchQty", New Object() {inCncName}, Me.GetBatchQtyOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetBatchQtyOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetBatchQtyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Integer result is unpacked by GetBatchQtyCompletedEventArgs from the raw results
            ' array.
            RaiseEvent GetBatchQtyCompleted(Me, New GetBatchQtyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetBatchQty", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetBatchQty(ByVal inCncName As String, ByVal inValue As Integer)
        ' inValue is boxed as an Integer into the Object array. Its declared type decides how it
        ' is serialized.
        Me.Invoke("SetBatchQty", New Object() {inCncName, inValue})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetBatchQtyAsync(ByVal inCncName As String, ByVal inValue As Integer)
        ' Forwards both values with a Nothing userState.
        Me.SetBatchQtyAsync(inCncName, inValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetBatchQtyAsync(ByVal inCncName As String, ByVal inValue As Integer, ByVal userState As Object)
        If (Me.SetBatchQtyOperationCompleted Is Nothing) Then
            Me.SetBatchQtyOperationCompleted = AddressOf Me.OnSetBatchQtyOperationCompleted
        End If
        ' Same two-slot layout as the blocking SetBatchQty.
        Me.InvokeAsync("SetBatchQty", New Object() {inCncName, inValue}, Me.SetBatchQtyOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetBatchQtyOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetBatchQtyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No result is returned, so only Error, Cancelled and UserState reach the subscriber.
            RaiseEvent SetBatchQtyCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBlock", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetBlock(ByVal inCncName As String) As Long
        ' Reads a 64-bit value for the given name.
        Dim results() As Object = Me.Invoke("GetBlock", New Object() {inCncName})
        ' The cast to Long unboxes the deserialized value. A Nothing element would convert to 0.
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetBlockAsync(ByVal inCncName As String)
        ' Forwards with a Nothing userState.
        Me.GetBlockAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetBlockAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetBlockOperationCompleted Is Nothing) Then
            Me.GetBlockOperationCompleted = AddressOf Me.OnGetBlockOperationCompleted
        End If
        ' One name argument, matching the blocking GetBlock.
        Me.InvokeAsync("GetBlock", New Object() {inCncName}, Me.GetBlockOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetBlockOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetBlockCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Long result travels inside GetBlockCompletedEventArgs as part of the raw
            ' results.
            RaiseEvent GetBlockCompleted(Me, New GetBlockCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetBlock", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetBlock(ByVal inCncName As String, ByVal inValue As Long)
        ' inValue is boxed as Long, so the full 64-bit range is preserved in the request.
        Me.Invoke("SetBlock", New Object() {inCncName, inValue})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetBlockAsync(ByVal inCncName As String, ByVal inValue As Long)
        ' Forwards both values with a Nothing userState.
        Me.SetBlockAsync(inCncName, inValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetBlockAsync(ByVal inCncName As String, ByVal inValue As Long, ByVal userState As Object)
        If (Me.SetBlockOperationCompleted Is Nothing) Then
            Me.SetBlockOperationCompleted = AddressOf Me.OnSetBlockOperationCompleted
        End If
        ' Same argument order as the blocking SetBlock: name first, then value.
        Me.InvokeAsync("SetBlock", New Object() {inCncName, inValue}, Me.SetBlockOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetBlockOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetBlockCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Completion of a write carries no result, only the error and cancellation state.
            RaiseEvent SetBlockCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetKeepAlive", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetKeepAlive(ByVal inCncName As String, ByVal inMinutes As Integer)
        ' inMinutes is boxed as an Integer in slot 1. How the minutes are interpreted is decided
        ' by the service.
        Me.Invoke("SetKeepAlive", New Object() {inCncName, inMinutes})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetKeepAliveAsync(ByVal inCncName As String, ByVal inMinutes As Integer)
        ' Forwards the name and minutes with a Nothing userState.
        Me.SetKeepAliveAsync(inCncName, inMinutes, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetKeepAliveAsync(ByVal inCncName As String, ByVal inMinutes As Integer, ByVal userState As Object)
        If (Me.SetKeepAliveOperationCompleted Is Nothing) Then
            Me.SetKeepAliveOperationCompleted = AddressOf Me.OnSetKeepAliveOperationCompleted
        End If
        ' Same two-slot layout as the blocking SetKeepAlive.
        Me.InvokeAsync("SetKeepAlive", New Object() {inCncName, inMinutes}, Me.SetKeepAliveOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetKeepAliveOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetKeepAliveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises a plain AsyncCompletedEventArgs because the operation returns nothing.
            RaiseEvent SetKeepAliveCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCncOperator", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCncOperator(ByVal inCncName As String) As String
        ' Reads a string value for the given name.
        Dim results() As Object = Me.Invoke("GetCncOperator", New Object() {inCncName})
        ' A Nothing element stays Nothing after the string cast, so callers must handle a missing
        ' value.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetCncOperatorAsync(ByVal inCncName As String)
        ' Forwards with a Nothing userState.
        Me.GetCncOperatorAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetCncOperatorAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetCncOperatorOperationCompleted Is Nothing) Then
            Me.GetCncOperatorOperationCompleted = AddressOf Me.OnGetCncOperatorOperationCompleted
        End If
        ' One name argument in slot 0, as in the blocking GetCncOperator.
        Me.InvokeAsync("GetCncOperator", New Object() {inCncName}, Me.GetCncOperatorOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCncOperatorOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCncOperatorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Typed arguments wrap the raw results for the string value.
            RaiseEvent GetCncOperatorCompleted(Me, New GetCncOperatorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetCncOperator", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetCncOperator(ByVal inCncName As String, ByVal inValue As String)
        ' Blocking string write: the name goes in slot 0 and the value in slot 1.
        Me.Invoke("SetCncOperator", New Object() {inCncName, inValue})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetCncOperatorAsync(ByVal inCncName As String, ByVal inValue As String)
        ' Forwards both strings with a Nothing userState.
        Me.SetCncOperatorAsync(inCncName, inValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetCncOperatorAsync(ByVal inCncName As String, ByVal inValue As String, ByVal userState As Object)
        If (Me.SetCncOperatorOperationCompleted Is Nothing) Then
            Me.SetCncOperatorOperationCompleted = AddressOf Me.OnSetCncOperatorOperationCompleted
        End If
        ' Both arguments are Strings, so only this slot order keeps the name and the value apart.
        Me.InvokeAsync("SetCncOperator", New Object() {inCncName, inValue}, Me.SetCncOperatorOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetCncOperatorOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetCncOperatorCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The write completes with the untyped AsyncCompletedEventArgs.
            RaiseEvent SetCncOperatorCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCncOperatorLoginTime", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCncOperatorLoginTime(ByVal inCncName As String) As Date
        ' Reads a Date for the given name.
        Dim results() As Object = Me.Invoke("GetCncOperatorLoginTime", New Object() {inCncName})
        ' CType unboxes the deserialized Date. A Nothing element would convert to Date.MinValue,
        ' the default Date.
        Return CType(results(0),Date)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetCncOperatorLoginTimeAsync(ByVal inCncName As String)
        ' Forwards with a Nothing userState.
        Me.GetCncOperatorLoginTimeAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetCncOperatorLoginTimeAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetCncOperatorLoginTimeOperationCompleted Is Nothing) Then
            Me.GetCncOperatorLoginTimeOperationCompleted = AddressOf Me.OnGetCncOperatorLoginTimeOperationCompleted
        End If
        ' One name argument, matching the blocking GetCncOperatorLoginTime.
        Me.InvokeAsync("GetCncOperatorLoginTime", New Object() {inCncName}, Me.GetCncOperatorLoginTimeOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCncOperatorLoginTimeOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCncOperatorLoginTimeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Date is unpacked by GetCncOperatorLoginTimeCompletedEventArgs from the raw
            ' results.
            RaiseEvent GetCncOperatorLoginTimeCompleted(Me, New GetCncOperatorLoginTimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Connected", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Connected(ByVal inCncName As String) As Boolean
        ' A blocking Boolean query that follows the same Invoke and cast pattern as GetAvailable.
        Dim results() As Object = Me.Invoke("Connected", New Object() {inCncName})
        ' As with GetAvailable, a Nothing element would convert to False, so an absent value and a
        ' false answer look the same.
        Return CType(results(0),Boolean)
    End Function
    
End Class
