' Wraps a set of SOAP web service operations as client methods on a SoapHttpClientProtocol
' subclass, each keyed by an inCncName string. Most operations come in three forms: a blocking
' call through Invoke that returns or sends one value, a pair of Async overloads where the shorter
' one passes Nothing as user state, and a private completion handler that turns InvokeAsync's
' result into a typed event. Each operation's completion delegate is stored in a field that is
' created on first use and reused afterwards. Getters read Double, Integer, String, Date or
' Boolean values, and setters send one value and return nothing.
Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DataAccess
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Convenience overload for callers that do not need to tell overlapping calls apart. It
    ''' forwards Nothing as the user state, so the completion event reports Nothing in UserState.
    ''' </summary>
    Public Overloads Sub ConnectedAsync(ByVal inCncName As String)
        Me.ConnectedAsync(inCncName, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the Connected operation without blocking. Control returns at once, and the outcome
    ''' arrives later through the ConnectedCompleted event raised from
    ''' OnConnectedOperationCompleted.
    ''' </summary>
    Public Overloads Sub ConnectedAsync(ByVal inCncName As String, ByVal userState As Object)
        ' The callback delegate is built only on the first asynchronous call and cached in the
        ' field, so later calls reuse the same delegate instead of allocating a new one each time.
        If (Me.ConnectedOperationCompleted Is Nothing) Then
            ' AddressOf binds the delegate to this instance, so the completion handler runs
            ' against the same proxy whose event subscribers will be notified.
            Me.ConnectedOperationCompleted = AddressOf Me.OnConnectedOperationCompleted
        End If
        ' InvokeAsync looks up the client method by the name passed here and serializes the array
        ' against that method's parameters by position. The string must therefore match a method
        ' on this class that carries a SOAP method attribute, and the array must list arguments in
        ' that method's order. The userState travels with the call and comes back in the
        ' completion arguments; it is also the token that CancelAsync takes to cancel this
        ' particular call.
        Me.InvokeAsync("Connected", New Object() {inCncName}, Me.ConnectedOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the raw completion from InvokeAsync and republishes it as the typed
    ''' ConnectedCompleted event, so subscribers never handle the protocol-level argument type.
    ''' </summary>
    Private Sub OnConnectedOperationCompleted(ByVal arg As Object)
        ' ConnectedCompletedEvent is the hidden delegate field that Visual Basic generates for the
        ' ConnectedCompleted event. When nobody has subscribed it is Nothing, and the handler
        ' skips building event arguments that no one would read.
        If (Not (Me.ConnectedCompletedEvent) Is Nothing) Then
            ' InvokeAsync passes its callback an InvokeCompletedEventArgs boxed as Object. This
            ' cast recovers the Results, Error, Cancelled and UserState of the finished call.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four values are forwarded unchanged. A server fault or transport failure shows
            ' up in Error instead of being thrown here, so subscribers must check Error and
            ' Cancelled before reading any result.
            RaiseEvent ConnectedCompleted(Me, New ConnectedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Binds GetCustomDouble to a document/literal SOAP operation. The first argument is the
    ''' SOAPAction header value and the namespaces qualify the request and response elements.
    ''' Wrapped style puts the parameters inside one element named after the operation, with
    ''' inCncName as a child element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomDouble", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCustomDouble(ByVal inCncName As String) As Double
        ' Invoke blocks until the HTTP response arrives, sends inCncName as the only parameter,
        ' and returns the deserialized response parts as an Object array. A SOAP fault from the
        ' server surfaces here as a SoapException, and an HTTP failure as a WebException.
        Dim results() As Object = Me.Invoke("GetCustomDouble", New Object() {inCncName})
        ' Element 0 holds the operation's return value. CType from Object uses Visual Basic's
        ' runtime conversion: a boxed Double passes through as is, Nothing becomes 0, and a value
        ' that cannot convert throws InvalidCastException.
        Return CType(results(0),Double)
    End Function
    
    ''' <summary>
    ''' Same as the two-argument overload with Nothing as user state.
    ''' </summary>
    Public Overloads Sub GetCustomDoubleAsync(ByVal inCncName As String)
        Me.GetCustomDoubleAsync(inCncName, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking form of GetCustomDouble; the Double arrives later in GetCustomDoubleCompleted.
    ''' </summary>
    Public Overloads Sub GetCustomDoubleAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetCustomDoubleOperationCompleted Is Nothing) Then
            Me.GetCustomDoubleOperationCompleted = AddressOf Me.OnGetCustomDoubleOperationCompleted
        End If
        ' The operation name must stay in step with the GetCustomDouble method above, because
        ' InvokeAsync reads the SOAP binding from that method's attribute.
        Me.InvokeAsync("GetCustomDouble", New Object() {inCncName}, Me.GetCustomDoubleOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the finished call in GetCustomDoubleCompletedEventArgs, which receives the whole
    ''' Results array. Element 0 is the returned Double, as in the blocking form.
    ''' </summary>
    Private Sub OnGetCustomDoubleOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCustomDoubleCompletedEvent) Is Nothing) Then
            ' Same cast as in every completion handler: the Object argument is the
            ' InvokeCompletedEventArgs that InvokeAsync produced.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCustomDoubleCompleted(Me, New GetCustomDoubleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Uses the same binding as the getters, but the method is a Sub, so the response element
    ''' carries no value to read.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetCustomDouble", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetCustomDouble(ByVal inCncName As String, ByVal inValue As Double)
        ' The returned Object array is discarded because the operation has no result. The order
        ' inCncName then inValue must match this method's parameter order, which fixes the order
        ' of the child elements in the request: SetCustomDouble(name, 1.5) sends the name element
        ' first, then an inValue element holding 1.5.
        Me.Invoke("SetCustomDouble", New Object() {inCncName, inValue})
    End Sub
    
    ''' <summary>
    ''' Forwards Nothing as the user state.
    ''' </summary>
    Public Overloads Sub SetCustomDoubleAsync(ByVal inCncName As String, ByVal inValue As Double)
        Me.SetCustomDoubleAsync(inCncName, inValue, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking form of SetCustomDouble. Completion, failure and cancellation are reported only
    ''' through SetCustomDoubleCompleted.
    ''' </summary>
    Public Overloads Sub SetCustomDoubleAsync(ByVal inCncName As String, ByVal inValue As Double, ByVal userState As Object)
        If (Me.SetCustomDoubleOperationCompleted Is Nothing) Then
            Me.SetCustomDoubleOperationCompleted = AddressOf Me.OnSetCustomDoubleOperationCompleted
        End If
        ' inValue is boxed into the Object array. The serializer writes it using the Double type
        ' declared on SetCustomDouble's inValue parameter.
        Me.InvokeAsync("SetCustomDouble", New Object() {inCncName, inValue}, Me.SetCustomDoubleOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the Double setter, called once per SetCustomDoubleAsync request.
    ''' </summary>
    Private Sub OnSetCustomDoubleOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetCustomDoubleCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A Sub operation has no return value, so plain AsyncCompletedEventArgs is used and
            ' invokeArgs.Results is not passed on. Subscribers learn only whether the call failed
            ' or was cancelled, and which user state it belonged to.
            RaiseEvent SetCustomDoubleCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Integer getter with the same wrapped literal binding as GetCustomDouble.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomNumber", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCustomNumber(ByVal inCncName As String) As Integer
        Dim results() As Object = Me.Invoke("GetCustomNumber", New Object() {inCncName})
        ' A boxed Integer such as 42 converts unchanged to 42. Nothing also becomes 0, the same
        ' result as a returned zero.
        Return CType(results(0),Integer)
    End Function
    
    Public Overloads Sub GetCustomNumberAsync(ByVal inCncName As String)
        Me.GetCustomNumberAsync(inCncName, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking Integer read; the value arrives through GetCustomNumberCompleted.
    ''' </summary>
    Public Overloads Sub GetCustomNumberAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetCustomNumberOperationCompleted Is Nothing) Then
            Me.GetCustomNumberOperationCompleted = AddressOf Me.OnGetCustomNumberOperationCompleted
        End If
        Me.InvokeAsync("GetCustomNumber", New Object() {inCncName}, Me.GetCustomNumberOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCustomNumberOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCustomNumberCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array goes into GetCustomNumberCompletedEventArgs. Element 0 holds
            ' the Integer, matching results(0) in the blocking call.
            RaiseEvent GetCustomNumberCompleted(Me, New GetCustomNumberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetCustomNumber", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetCustomNumber(ByVal inCncName As String, ByVal inValue As Integer)
        ' Sends inCncName then inValue. The client accepts any value in the Integer range and does
        ' no range checking before the request goes out.
        Me.Invoke("SetCustomNumber", New Object() {inCncName, inValue})
    End Sub
    
    Public Overloads Sub SetCustomNumberAsync(ByVal inCncName As String, ByVal inValue As Integer)
        Me.SetCustomNumberAsync(inCncName, inValue, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking form of SetCustomNumber, reported through SetCustomNumberCompleted.
    ''' </summary>
    Public Overloads Sub SetCustomNumberAsync(ByVal inCncName As String, ByVal inValue As Integer, ByVal userState As Object)
        If (Me.SetCustomNumberOperationCompleted Is Nothing) Then
            Me.SetCustomNumberOperationCompleted = AddressOf Me.OnSetCustomNumberOperationCompleted
        End If
        ' The Integer is boxed alongside the name in the same order as in the blocking
        ' SetCustomNumber.
        Me.InvokeAsync("SetCustomNumber", New Object() {inCncName, inValue}, Me.SetCustomNumberOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetCustomNumberOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetCustomNumberCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' As with the other setters, only Error, Cancelled and UserState reach subscribers.
            RaiseEvent SetCustomNumberCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' First of three text slots. GetCustomText1, GetCustomText2 and GetCustomText3 differ only in
    ''' the operation name they bind to and invoke.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomText1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCustomText1(ByVal inCncName As String) As String
        Dim results() As Object = Me.Invoke("GetCustomText1", New Object() {inCncName})
        ' A String result passes through CType unchanged, and Nothing stays Nothing instead of
        ' becoming an empty string, so callers may receive either.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetCustomText1Async(ByVal inCncName As String)
        Me.GetCustomText1Async(inCncName, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking text read, reported through GetCustomText1Completed.
    ''' </summary>
    Public Overloads Sub GetCustomText1Async(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetCustomText1OperationCompleted Is Nothing) Then
            Me.GetCustomText1OperationCompleted = AddressOf Me.OnGetCustomText1OperationCompleted
        End If
        Me.InvokeAsync("GetCustomText1", New Object() {inCncName}, Me.GetCustomText1OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCustomText1OperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCustomText1CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Element 0 of Results carries the same String the blocking GetCustomText1 would
            ' return.
            RaiseEvent GetCustomText1Completed(Me, New GetCustomText1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetCustomText1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetCustomText1(ByVal inCncName As String, ByVal inValue As String)
        ' Sends the name and the text in that order; the result array is ignored.
        Me.Invoke("SetCustomText1", New Object() {inCncName, inValue})
    End Sub
    
    Public Overloads Sub SetCustomText1Async(ByVal inCncName As String, ByVal inValue As String)
        Me.SetCustomText1Async(inCncName, inValue, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking write of the first text slot; the outcome arrives through
    ''' SetCustomText1Completed.
    ''' </summary>
    Public Overloads Sub SetCustomText1Async(ByVal inCncName As String, ByVal inValue As String, ByVal userState As Object)
        If (Me.SetCustomText1OperationCompleted Is Nothing) Then
            Me.SetCustomText1OperationCompleted = AddressOf Me.OnSetCustomText1OperationCompleted
        End If
        Me.InvokeAsync("SetCustomText1", New Object() {inCncName, inValue}, Me.SetCustomText1OperationCompleted, userState)
    End Sub
    
    Private Sub OnSetCustomText1OperationCompleted(ByVal arg As Object)
        If (Not (Me.SetCustomText1CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No result is forwarded, because the setter returns nothing.
            RaiseEvent SetCustomText1Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same shape as GetCustomText1, but bound to the GetCustomText2 operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomText2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCustomText2(ByVal inCncName As String) As String
        Dim results() As Object = Me.Invoke("GetCustomText2", New Object() {inCncName})
        ' Nothing in element 0 is returned as Nothing.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetCustomText2Async(ByVal inCncName As String)
        Me.GetCustomText2Async(inCncName, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking read of the second text slot through GetCustomText2Completed.
    ''' </summary>
    Public Overloads Sub GetCustomText2Async(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetCustomText2OperationCompleted Is Nothing) Then
            Me.GetCustomText2OperationCompleted = AddressOf Me.OnGetCustomText2OperationCompleted
        End If
        Me.InvokeAsync("GetCustomText2", New Object() {inCncName}, Me.GetCustomText2OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCustomText2OperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCustomText2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCustomText2Completed(Me, New GetCustomText2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetCustomText2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetCustomText2(ByVal inCncName As String, ByVal inValue As String)
        ' Writes the second text slot. The client keeps no copy, so reading it back needs another
        ' GetCustomText2 call.
        Me.Invoke("SetCustomText2", New Object() {inCncName, inValue})
    End Sub
    
    Public Overloads Sub SetCustomText2Async(ByVal inCncName As String, ByVal inValue As String)
        Me.SetCustomText2Async(inCncName, inValue, Nothing)
    End Sub
    
    ''' <summary>
    ''' Arguments are packed in the same name-then-value order as the blocking SetCustomText2.
    ''' </summary>
    Public Overloads Sub SetCustomText2Async(ByVal inCncName As String, ByVal inValue As String, ByVal userState As Object)
        If (Me.SetCustomText2OperationCompleted Is Nothing) Then
            Me.SetCustomText2OperationCompleted = AddressOf Me.OnSetCustomText2OperationCompleted
        End If
        Me.InvokeAsync("SetCustomText2", New Object() {inCncName, inValue}, Me.SetCustomText2OperationCompleted, userState)
    End Sub
    
    Private Sub OnSetCustomText2OperationCompleted(ByVal arg As Object)
        If (Not (Me.SetCustomText2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetCustomText2Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Third text slot, identical in shape to the first two.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCustomText3", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCustomText3(ByVal inCncName As String) As String
        Dim results() As Object = Me.Invoke("GetCustomText3", New Object() {inCncName})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetCustomText3Async(ByVal inCncName As String)
        Me.GetCustomText3Async(inCncName, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking read of the third text slot through GetCustomText3Completed.
    ''' </summary>
    Public Overloads Sub GetCustomText3Async(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetCustomText3OperationCompleted Is Nothing) Then
            Me.GetCustomText3OperationCompleted = AddressOf Me.OnGetCustomText3OperationCompleted
        End If
        Me.InvokeAsync("GetCustomText3", New Object() {inCncName}, Me.GetCustomText3OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCustomText3OperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCustomText3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCustomText3Completed(Me, New GetCustomText3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetCustomText3", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetCustomText3(ByVal inCncName As String, ByVal inValue As String)
        ' Writes the third text slot with the same name-then-value order.
        Me.Invoke("SetCustomText3", New Object() {inCncName, inValue})
    End Sub
    
    Public Overloads Sub SetCustomText3Async(ByVal inCncName As String, ByVal inValue As String)
        Me.SetCustomText3Async(inCncName, inValue, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking form of SetCustomText3; only success, failure or cancellation is reported.
    ''' </summary>
    Public Overloads Sub SetCustomText3Async(ByVal inCncName As String, ByVal inValue As String, ByVal userState As Object)
        If (Me.SetCustomText3OperationCompleted Is Nothing) Then
            Me.SetCustomText3OperationCompleted = AddressOf Me.OnSetCustomText3OperationCompleted
        End If
        Me.InvokeAsync("SetCustomText3", New Object() {inCncName, inValue}, Me.SetCustomText3OperationCompleted, userState)
    End Sub
    
    Private Sub OnSetCustomText3OperationCompleted(ByVal arg As Object)
        If (Not (Me.SetCustomText3CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetCustomText3Completed(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns a Date. Nothing in this class caches it, so each call costs one round trip.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCycleStarted", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCycleStarted(ByVal inCncName As String) As Date
        Dim results() As Object = Me.Invoke("GetCycleStarted", New Object() {inCncName})
        ' CType to Date turns Nothing into the default Date value, which a caller may need to
        ' treat as no time reported.
        Return CType(results(0),Date)
    End Function
    
    Public Overloads Sub GetCycleStartedAsync(ByVal inCncName As String)
        Me.GetCycleStartedAsync(inCncName, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking read of the same Date, delivered through GetCycleStartedCompleted.
    ''' </summary>
    Public Overloads Sub GetCycleStartedAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetCycleStartedOperationCompleted Is Nothing) Then
            Me.GetCycleStartedOperationCompleted = AddressOf Me.OnGetCycleStartedOperationCompleted
        End If
        Me.InvokeAsync("GetCycleStarted", New Object() {inCncName}, Me.GetCycleStartedOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCycleStartedOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCycleStartedCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Element 0 of Results is the Date the blocking call would have returned.
            RaiseEvent GetCycleStartedCompleted(Me, New GetCycleStartedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Reads the diagnostics text for inCncName with the same wrapped literal binding.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDiags", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDiags(ByVal inCncName As String) As String
        Dim results() As Object = Me.Invoke("GetDiags", New Object() {inCncName})
        ' A String result passes through unchanged, and Nothing comes back as Nothing.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetDiagsAsync(ByVal inCncName As String)
        Me.GetDiagsAsync(inCncName, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking form; the string arrives through GetDiagsCompleted.
    ''' </summary>
    Public Overloads Sub GetDiagsAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetDiagsOperationCompleted Is Nothing) Then
            Me.GetDiagsOperationCompleted = AddressOf Me.OnGetDiagsOperationCompleted
        End If
        Me.InvokeAsync("GetDiags", New Object() {inCncName}, Me.GetDiagsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDiagsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDiagsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDiagsCompleted(Me, New GetDiagsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The diagnostics text is writable from the client, unlike the cycle start time.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetDiags", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetDiags(ByVal inCncName As String, ByVal inValue As String)
        ' Sends inCncName then the new text. The response is empty and discarded.
        Me.Invoke("SetDiags", New Object() {inCncName, inValue})
    End Sub
    
    Public Overloads Sub SetDiagsAsync(ByVal inCncName As String, ByVal inValue As String)
        Me.SetDiagsAsync(inCncName, inValue, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking write of the diagnostics text, reported through SetDiagsCompleted.
    ''' </summary>
    Public Overloads Sub SetDiagsAsync(ByVal inCncName As String, ByVal inValue As String, ByVal userState As Object)
        If (Me.SetDiagsOperationCompleted Is Nothing) Then
            Me.SetDiagsOperationCompleted = AddressOf Me.OnSetDiagsOperationCompleted
        End If
        Me.InvokeAsync("SetDiags", New Object() {inCncName, inValue}, Me.SetDiagsOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetDiagsOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetDiagsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetDiagsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Double getter bound like GetCustomDouble; only the operation name differs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFeedrateOverride", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFeedrateOverride(ByVal inCncName As String) As Double
        Dim results() As Object = Me.Invoke("GetFeedrateOverride", New Object() {inCncName})
        ' Nothing becomes 0 through the Double conversion, the same result as a returned 0.0.
        Return CType(results(0),Double)
    End Function
    
    Public Overloads Sub GetFeedrateOverrideAsync(ByVal inCncName As String)
        Me.GetFeedrateOverrideAsync(inCncName, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking form of GetFeedrateOverride, reported through GetFeedrateOverrideCompleted.
    ''' </summary>
    Public Overloads Sub GetFeedrateOverrideAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetFeedrateOverrideOperationCompleted Is Nothing) Then
            Me.GetFeedrateOverrideOperationCompleted = AddressOf Me.OnGetFeedrateOverrideOperationCompleted
        End If
        Me.InvokeAsync("GetFeedrateOverride", New Object() {inCncName}, Me.GetFeedrateOverrideOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetFeedrateOverrideOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetFeedrateOverrideCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetFeedrateOverrideCompleted(Me, New GetFeedrateOverrideCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetFeedrateOverride", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetFeedrateOverride(ByVal inCncName As String, ByVal inValue As Double)
        ' Sends the Double as given. The client neither clamps nor validates the value before the
        ' request.
        Me.Invoke("SetFeedrateOverride", New Object() {inCncName, inValue})
    End Sub
    
    Public Overloads Sub SetFeedrateOverrideAsync(ByVal inCncName As String, ByVal inValue As Double)
        Me.SetFeedrateOverrideAsync(inCncName, inValue, Nothing)
    End Sub
    
    Public Overloads Sub SetFeedrateOverrideAsync(ByVal inCncName As String, ByVal inValue As Double, ByVal userState As Object)
        If (Me.SetFeedrateOverrideOperationCompleted Is Nothing) Then
            Me.SetFeedrateOverrideOperationCompleted = AddressOf Me.OnSetFeedrateOverrideOperationCompleted
        End If
        ' Uses the same argument order as the blocking setter.
        Me.InvokeAsync("SetFeedrateOverride", New Object() {inCncName, inValue}, Me.SetFeedrateOverrideOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetFeedrateOverrideOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetFeedrateOverrideCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetFeedrateOverrideCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Boolean getter with the same wrapped literal binding.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFinalSegment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFinalSegment(ByVal inCncName As String) As Boolean
        Dim results() As Object = Me.Invoke("GetFinalSegment", New Object() {inCncName})
        ' CType to Boolean turns Nothing into False, so an absent value reads as False.
        Return CType(results(0),Boolean)
    End Function
    
    Public Overloads Sub GetFinalSegmentAsync(ByVal inCncName As String)
        Me.GetFinalSegmentAsync(inCncName, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking Boolean read, reported through GetFinalSegmentCompleted.
    ''' </summary>
    Public Overloads Sub GetFinalSegmentAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetFinalSegmentOperationCompleted Is Nothing) Then
            Me.GetFinalSegmentOperationCompleted = AddressOf Me.OnGetFinalSegmentOperationCompleted
        End If
        Me.InvokeAsync("GetFinalSegment", New Object() {inCncName}, Me.GetFinalSegmentOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetFinalSegmentOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetFinalSegmentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetFinalSegmentCompleted(Me, New GetFinalSegmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetFinalSegment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetFinalSegment(ByVal inCncName As String, ByVal inValue As Boolean)
        ' Sends inCncName then the flag; nothing is returned.
        Me.Invoke("SetFinalSegment", New Object() {inCncName, inValue})
    End Sub
    
    Public Overloads Sub SetFinalSegmentAsync(ByVal inCncName As String, ByVal inValue As Boolean)
        Me.SetFinalSegmentAsync(inCncName, inValue, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking form of SetFinalSegment.
    ''' </summary>
    Public Overloads Sub SetFinalSegmentAsync(ByVal inCncName As String, ByVal inValue As Boolean, ByVal userState As Object)
        If (Me.SetFinalSegmentOperationCompleted Is Nothing) Then
            Me.SetFinalSegmentOperationCompleted = AddressOf Me.OnSetFinalSegmentOperationCompleted
        End If
        Me.InvokeAsync("SetFinalSegment", New Object() {inCncName, inValue}, Me.SetFinalSegmentOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetFinalSegmentOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetFinalSegmentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only Error, Cancelled and UserState are forwarded.
            RaiseEvent SetFinalSegmentCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The idle reason comes back as text. SetIdleReason writes it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetIdleReason", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetIdleReason(ByVal inCncName As String) As String
        ' Blocks until the response arrives. Element 0 is cast to String, so Nothing stays
        ' Nothing.
        Dim results() As Object = Me.Invoke("GetIdleReason", New Object() {inCncName})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Non-blocking idle-reason read. Like the other one-argument Async overloads, it forwards
    ''' Nothing as the user state.
    ''' </summary>
    Public Overloads Sub GetIdleReasonAsync(ByVal inCncName As String)
        Me.GetIdleReasonAsync(inCncName, Nothing)
    End Sub
    
End Class
