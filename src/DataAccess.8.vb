' Wraps a set of SOAP web-service operations keyed by a name string, so callers can read and write
' per-name values: link, message, mode, operation mode, mode start time, part counts, part id and
' spindle load, and can rename an entry. Every operation has three parts. A blocking method calls
' the base class Invoke and casts the first result. Two Async overloads forward to the version
' that takes userState. A private completion handler raises the operation's Completed event. On
' the Async path, a callback delegate is created once per operation, handed to InvokeAsync, and
' turns the base class's InvokeCompletedEventArgs into that event. Operations share no state here
' beyond the base class's request settings, such as its Url.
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
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetLink", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetLink(ByVal inCncName As String, ByVal inValue As LinkStruct)
        ' Invoke finds this method's SOAP attribute by the name string, so the string must match
        ' the method name exactly. The array is mapped onto the parameters by position: name
        ' first, then the link value. A SOAP fault comes back as a thrown SoapException, not a
        ' return value.
        Me.Invoke("SetLink", New Object() {inCncName, inValue})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetLinkAsync(ByVal inCncName As String, ByVal inValue As LinkStruct)
        ' Passing Nothing as userState means handlers cannot tell this call apart from other
        ' pending SetLink calls, and CancelAsync cannot single it out.
        Me.SetLinkAsync(inCncName, inValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetLinkAsync(ByVal inCncName As String, ByVal inValue As LinkStruct, ByVal userState As Object)
        ' The delegate is built only on the first asynchronous SetLink and reused after that, so
        ' every pending SetLink shares one callback and only userState tells them apart.
        If (Me.SetLinkOperationCompleted Is Nothing) Then
            Me.SetLinkOperationCompleted = AddressOf Me.OnSetLinkOperationCompleted
        End If
        ' InvokeAsync returns at once, and the callback runs later with the outcome. The argument
        ' order here must match the blocking SetLink, because both go through the same method
        ' metadata.
        Me.InvokeAsync("SetLink", New Object() {inCncName, inValue}, Me.SetLinkOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Called by the base class when an asynchronous SetLink ends, whether it succeeded, failed or
    ''' was cancelled.
    ''' </summary>
    Private Sub OnSetLinkOperationCompleted(ByVal arg As Object)
        ' SetLinkCompletedEvent is the backing field of the SetLinkCompleted event. If no handler
        ' is attached, the outcome, including any error, is dropped here.
        If (Not (Me.SetLinkCompletedEvent) Is Nothing) Then
            ' This handler is only ever passed to InvokeAsync, whose callback argument is an
            ' InvokeCompletedEventArgs, so the cast holds.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' SetLink returns nothing, so only Error, Cancelled and UserState are forwarded, in a
            ' plain AsyncCompletedEventArgs. A failure reaches the handler through Error instead
            ' of being thrown.
            RaiseEvent SetLinkCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMessage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMessage(ByVal inCncName As String) As String
        ' Invoke returns the deserialized response values as an object array. For this operation
        ' the message string sits in slot 0.
        Dim results() As Object = Me.Invoke("GetMessage", New Object() {inCncName})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetMessageAsync(ByVal inCncName As String)
        ' Forwards with a Nothing userState, so GetMessageCompleted handlers see UserState as
        ' Nothing for calls made this way.
        Me.GetMessageAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetMessageAsync(ByVal inCncName As String, ByVal userState As Object)
        ' GetMessage has its own callback field, separate from the other operations, so a mix of
        ' pending operations never routes a result to the wrong event.
        If (Me.GetMessageOperationCompleted Is Nothing) Then
            Me.GetMessageOperationCompleted = AddressOf Me.OnGetMessageOperationCompleted
        End If
        ' Only the name goes into the request. The message arrives later through the callback, not
        ' as a return value of this method.
        Me.InvokeAsync("GetMessage", New Object() {inCncName}, Me.GetMessageOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMessageOperationCompleted(ByVal arg As Object)
        ' With no subscriber, the message that came back is discarded along with any error.
        If (Not (Me.GetMessageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Unlike the Set handlers, this one passes the raw Results array into
            ' GetMessageCompletedEventArgs, together with the error, cancel flag and token. A
            ' handler reads the message from those args.
            RaiseEvent GetMessageCompleted(Me, New GetMessageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetMessage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetMessage(ByVal inCncName As String, ByVal inValue As String)
        ' The new text is sent along with the name. No value comes back, so the only sign of
        ' success is that no exception was thrown.
        Me.Invoke("SetMessage", New Object() {inCncName, inValue})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetMessageAsync(ByVal inCncName As String, ByVal inValue As String)
        ' Convenience overload; the call cannot be told apart by userState from other SetMessage
        ' calls started the same way.
        Me.SetMessageAsync(inCncName, inValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetMessageAsync(ByVal inCncName As String, ByVal inValue As String, ByVal userState As Object)
        If (Me.SetMessageOperationCompleted Is Nothing) Then
            ' Assigned once; later SetMessageAsync calls skip this and reuse the same delegate.
            Me.SetMessageOperationCompleted = AddressOf Me.OnSetMessageOperationCompleted
        End If
        ' Positional order is name, then text, matching the blocking SetMessage.
        Me.InvokeAsync("SetMessage", New Object() {inCncName, inValue}, Me.SetMessageOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetMessageOperationCompleted(ByVal arg As Object)
        ' Completion of SetMessage is reported only to attached handlers; a failed write with no
        ' handler leaves no trace.
        If (Not (Me.SetMessageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No result payload exists for a write, so only error, cancellation and the caller's
            ' token are forwarded.
            RaiseEvent SetMessageCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMode", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMode(ByVal inCncName As String) As String
        ' GetMode returns the mode as a String, unlike GetOperationMode, which returns an
        ' OperationModes value. The two are separate operations on the service.
        Dim results() As Object = Me.Invoke("GetMode", New Object() {inCncName})
        ' Slot 0 holds the string returned by the service.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetModeAsync(ByVal inCncName As String)
        ' userState stays Nothing here, so this call cannot be cancelled individually through
        ' CancelAsync.
        Me.GetModeAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetModeAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetModeOperationCompleted Is Nothing) Then
            Me.GetModeOperationCompleted = AddressOf Me.OnGetModeOperationCompleted
        End If
        ' The request carries just the name; the string mode is delivered to GetModeCompleted
        ' handlers.
        Me.InvokeAsync("GetMode", New Object() {inCncName}, Me.GetModeOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetModeOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetModeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Results array is wrapped as is; a handler reads the string mode from
            ' GetModeCompletedEventArgs.
            RaiseEvent GetModeCompleted(Me, New GetModeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetMode", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetMode(ByVal inCncName As String, ByVal inValue As String)
        ' Writes a free-form string mode; the service, not this client, decides whether the string
        ' is accepted.
        Me.Invoke("SetMode", New Object() {inCncName, inValue})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetModeAsync(ByVal inCncName As String, ByVal inValue As String)
        Me.SetModeAsync(inCncName, inValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetModeAsync(ByVal inCncName As String, ByVal inValue As String, ByVal userState As Object)
        If (Me.SetModeOperationCompleted Is Nothing) Then
            Me.SetModeOperationCompleted = AddressOf Me.OnSetModeOperationCompleted
        End If
        ' Same two-element order as SetMode: name, then value.
        Me.InvokeAsync("SetMode", New Object() {inCncName, inValue}, Me.SetModeOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetModeOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetModeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Write-only operation, so the event args carry no result, only outcome and token.
            RaiseEvent SetModeCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetOperationMode", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetOperationMode(ByVal inCncName As String) As OperationModes
        ' The serializer builds slot 0 using the declared return type OperationModes.
        Dim results() As Object = Me.Invoke("GetOperationMode", New Object() {inCncName})
        ' Because slot 0 already holds an OperationModes value, the cast here is an unboxing.
        Return CType(results(0),OperationModes)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetOperationModeAsync(ByVal inCncName As String)
        Me.GetOperationModeAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetOperationModeAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetOperationModeOperationCompleted Is Nothing) Then
            Me.GetOperationModeOperationCompleted = AddressOf Me.OnGetOperationModeOperationCompleted
        End If
        ' The enum result reaches callers of this path only through GetOperationModeCompleted.
        Me.InvokeAsync("GetOperationMode", New Object() {inCncName}, Me.GetOperationModeOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetOperationModeOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetOperationModeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' GetOperationModeCompletedEventArgs receives the untouched Results array; the enum is
            ' read from it there.
            RaiseEvent GetOperationModeCompleted(Me, New GetOperationModeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetOperationMode", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetOperationMode(ByVal inCncName As String, ByVal inValue As OperationModes)
        ' The enum value is written into the SOAP body by the XML serializer, together with the
        ' name.
        Me.Invoke("SetOperationMode", New Object() {inCncName, inValue})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetOperationModeAsync(ByVal inCncName As String, ByVal inValue As OperationModes)
        Me.SetOperationModeAsync(inCncName, inValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetOperationModeAsync(ByVal inCncName As String, ByVal inValue As OperationModes, ByVal userState As Object)
        If (Me.SetOperationModeOperationCompleted Is Nothing) Then
            Me.SetOperationModeOperationCompleted = AddressOf Me.OnSetOperationModeOperationCompleted
        End If
        ' inValue is boxed into the object array; the serializer writes it the same way as in the
        ' blocking call.
        Me.InvokeAsync("SetOperationMode", New Object() {inCncName, inValue}, Me.SetOperationModeOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetOperationModeOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetOperationModeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only error, cancellation and userState are passed on, since SetOperationMode returns
            ' nothing.
            RaiseEvent SetOperationModeCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetModeStartTime", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetModeStartTime(ByVal inCncName As String) As Date
        ' The service's dateTime value is deserialized into slot 0 as a Date.
        Dim results() As Object = Me.Invoke("GetModeStartTime", New Object() {inCncName})
        ' The Date is unboxed from slot 0; no time-zone conversion is done in this method.
        Return CType(results(0),Date)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetModeStartTimeAsync(ByVal inCncName As String)
        Me.GetModeStartTimeAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetModeStartTimeAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetModeStartTimeOperationCompleted Is Nothing) Then
            Me.GetModeStartTimeOperationCompleted = AddressOf Me.OnGetModeStartTimeOperationCompleted
        End If
        ' The start time reaches the caller only through GetModeStartTimeCompleted, not through a
        ' return value.
        Me.InvokeAsync("GetModeStartTime", New Object() {inCncName}, Me.GetModeStartTimeOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetModeStartTimeOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetModeStartTimeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Date stays inside the Results array passed to
            ' GetModeStartTimeCompletedEventArgs.
            RaiseEvent GetModeStartTimeCompleted(Me, New GetModeStartTimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Rename", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub Rename(ByVal inOldCncName As String, ByVal inNewCncName As String)
        ' Order matters: the old name goes first and the new name second, so swapping them would
        ' ask the service for the reverse rename.
        Me.Invoke("Rename", New Object() {inOldCncName, inNewCncName})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RenameAsync(ByVal inOldCncName As String, ByVal inNewCncName As String)
        ' Starts the rename without a token; the event handler cannot match it to a particular
        ' request.
        Me.RenameAsync(inOldCncName, inNewCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RenameAsync(ByVal inOldCncName As String, ByVal inNewCncName As String, ByVal userState As Object)
        If (Me.RenameOperationCompleted Is Nothing) Then
            Me.RenameOperationCompleted = AddressOf Me.OnRenameOperationCompleted
        End If
        ' The asynchronous form keeps the same old-then-new order as Rename.
        Me.InvokeAsync("Rename", New Object() {inOldCncName, inNewCncName}, Me.RenameOperationCompleted, userState)
    End Sub
    
    Private Sub OnRenameOperationCompleted(ByVal arg As Object)
        If (Not (Me.RenameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' After a rename, later calls must use the new name. The event only reports whether
            ' the request failed or was cancelled.
            RaiseEvent RenameCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPartCount", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPartCount(ByVal inCncName As String) As Integer
        ' Each count getter is a separate round trip, so reading GetPartCount, GetPermPartCount
        ' and GetResettableCount in a row does not give one consistent snapshot.
        Dim results() As Object = Me.Invoke("GetPartCount", New Object() {inCncName})
        ' The Integer is unboxed from slot 0 of the response.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetPartCountAsync(ByVal inCncName As String)
        Me.GetPartCountAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetPartCountAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetPartCountOperationCompleted Is Nothing) Then
            Me.GetPartCountOperationCompleted = AddressOf Me.OnGetPartCountOperationCompleted
        End If
        ' The Integer count comes back through GetPartCountCompleted.
        Me.InvokeAsync("GetPartCount", New Object() {inCncName}, Me.GetPartCountOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPartCountOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetPartCountCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The count stays boxed in Results until GetPartCountCompletedEventArgs reads it.
            RaiseEvent GetPartCountCompleted(Me, New GetPartCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPermPartCount", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPermPartCount(ByVal inCncName As String) As Integer
        ' Reads a count through its own operation name, distinct from GetPartCount; only the name
        ' is sent.
        Dim results() As Object = Me.Invoke("GetPermPartCount", New Object() {inCncName})
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetPermPartCountAsync(ByVal inCncName As String)
        Me.GetPermPartCountAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetPermPartCountAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetPermPartCountOperationCompleted Is Nothing) Then
            Me.GetPermPartCountOperationCompleted = AddressOf Me.OnGetPermPartCountOperationCompleted
        End If
        ' Separate from the GetPartCount callback, so both can be pending at the same time without
        ' mixing results.
        Me.InvokeAsync("GetPermPartCount", New Object() {inCncName}, Me.GetPermPartCountOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPermPartCountOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetPermPartCountCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No handler means the returned count is discarded.
            RaiseEvent GetPermPartCountCompleted(Me, New GetPermPartCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetResettableCount", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetResettableCount(ByVal inCncName As String) As Integer
        ' Another separate operation returning an Integer for the given name.
        Dim results() As Object = Me.Invoke("GetResettableCount", New Object() {inCncName})
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetResettableCountAsync(ByVal inCncName As String)
        Me.GetResettableCountAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetResettableCountAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetResettableCountOperationCompleted Is Nothing) Then
            Me.GetResettableCountOperationCompleted = AddressOf Me.OnGetResettableCountOperationCompleted
        End If
        ' Result is delivered to GetResettableCountCompleted handlers; userState comes back
        ' unchanged in the args.
        Me.InvokeAsync("GetResettableCount", New Object() {inCncName}, Me.GetResettableCountOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetResettableCountOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetResettableCountCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the raw response array plus outcome flags to
            ' GetResettableCountCompletedEventArgs.
            RaiseEvent GetResettableCountCompleted(Me, New GetResettableCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSpindleLoad", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSpindleLoad(ByVal inCncName As String) As Double
        ' The spindle load is read as a Double from slot 0 of the response.
        Dim results() As Object = Me.Invoke("GetSpindleLoad", New Object() {inCncName})
        ' The cast unboxes the Double the serializer placed in slot 0.
        Return CType(results(0),Double)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSpindleLoadAsync(ByVal inCncName As String)
        Me.GetSpindleLoadAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSpindleLoadAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetSpindleLoadOperationCompleted Is Nothing) Then
            Me.GetSpindleLoadOperationCompleted = AddressOf Me.OnGetSpindleLoadOperationCompleted
        End If
        ' The Double result is delivered through GetSpindleLoadCompleted, not returned here.
        Me.InvokeAsync("GetSpindleLoad", New Object() {inCncName}, Me.GetSpindleLoadOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSpindleLoadOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSpindleLoadCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Double stays in the Results array passed to GetSpindleLoadCompletedEventArgs.
            RaiseEvent GetSpindleLoadCompleted(Me, New GetSpindleLoadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetPartCount", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetPartCount(ByVal inCncName As String, ByVal inValue As Integer)
        ' Sends an Integer with the name. A later read through any count getter is a separate
        ' call, so the two are not atomic.
        Me.Invoke("SetPartCount", New Object() {inCncName, inValue})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetPartCountAsync(ByVal inCncName As String, ByVal inValue As Integer)
        Me.SetPartCountAsync(inCncName, inValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetPartCountAsync(ByVal inCncName As String, ByVal inValue As Integer, ByVal userState As Object)
        If (Me.SetPartCountOperationCompleted Is Nothing) Then
            Me.SetPartCountOperationCompleted = AddressOf Me.OnSetPartCountOperationCompleted
        End If
        ' The Integer is boxed into the array in second position, after the name.
        Me.InvokeAsync("SetPartCount", New Object() {inCncName, inValue}, Me.SetPartCountOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetPartCountOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetPartCountCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Write-only, so handlers see only Error, Cancelled and UserState.
            RaiseEvent SetPartCountCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPartId", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPartId(ByVal inCncName As String) As String
        ' The part id comes back as a String in slot 0.
        Dim results() As Object = Me.Invoke("GetPartId", New Object() {inCncName})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetPartIdAsync(ByVal inCncName As String)
        Me.GetPartIdAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetPartIdAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetPartIdOperationCompleted Is Nothing) Then
            Me.GetPartIdOperationCompleted = AddressOf Me.OnGetPartIdOperationCompleted
        End If
        ' Only the name is sent; the id arrives through the callback.
        Me.InvokeAsync("GetPartId", New Object() {inCncName}, Me.GetPartIdOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPartIdOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetPartIdCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Last handler of the class. Like the other getters, it forwards Results untouched to
            ' its typed args, here GetPartIdCompletedEventArgs.
            RaiseEvent GetPartIdCompleted(Me, New GetPartIdCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
