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
    Public Overloads Sub SetPmcBitsAsync(ByVal inCncName As String, ByVal inValues() As PmcBitListItem, ByVal userState As Object)
        ' The callback delegate is made on first use and kept, so every later call reuses the
        ' same one. Calls are told apart only by userState, never by the delegate. Each async
        ' method below repeats this pattern.
        If (Me.SetPmcBitsOperationCompleted Is Nothing) Then
            ' AddressOf turns OnSetPmcBitsOperationCompleted into the SendOrPostCallback delegate
            ' that InvokeAsync takes, and binds it to this client instance. The Nothing test
            ' guards the conversion, so it happens once per instance and per operation. A second
            ' client object builds and keeps its own delegate, so completions on one client never
            ' run another client's callback.
            Me.SetPmcBitsOperationCompleted = AddressOf Me.OnSetPmcBitsOperationCompleted
        End If
        ' The values must be listed in the order the service operation declares its
        ' parameters. userState comes back unchanged in the completed event and is the key
        ' CancelAsync uses, so calls outstanding at the same time should each get their own
        ' object.
        Me.InvokeAsync("SetPmcBits", New Object() {inCncName, inValues}, Me.SetPmcBitsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when InvokeAsync finishes. Under the event-based asynchronous pattern the
    ''' completion is posted through the synchronization context current when the call started.
    ''' In a Windows Forms or WPF application the event therefore runs on the thread that made
    ''' the call.
    ''' </summary>
    Private Sub OnSetPmcBitsOperationCompleted(ByVal arg As Object)
        ' With no handler attached to SetPmcBitsCompleted, the completion is dropped. Any
        ' error from the call is neither raised nor thrown, so a failed asynchronous write
        ' goes unnoticed. Every OnXxxOperationCompleted callback below follows this rule.
        If (Not (Me.SetPmcBitsCompletedEvent) Is Nothing) Then
            ' InvokeAsync always hands this callback an InvokeCompletedEventArgs, so the cast
            ' holds. The parameter is typed Object only to fit the callback delegate
            ' InvokeAsync takes.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A void operation has no results to pass, so plain AsyncCompletedEventArgs
            ' carries only the error, the cancel flag and the caller's userState. Handlers
            ' must check Error before assuming the write reached the machine.
            RaiseEvent SetPmcBitsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetPmcBit", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetPmcBit(ByVal inCncName As String, ByVal inAddress As String, ByVal inValue As PmcBitListItem)
        ' Invoke blocks until the reply arrives. It finds this method by the name given here
        ' to read its SoapDocumentMethod attribute, so the string must match the method name
        ' exactly. A fault returned by the service surfaces as a SoapException.
        Me.Invoke("SetPmcBit", New Object() {inCncName, inAddress, inValue})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetPmcBitAsync(ByVal inCncName As String, ByVal inAddress As String, ByVal inValue As PmcBitListItem)
        ' Passing Nothing as userState means a shared handler cannot match the completion to
        ' this call, and CancelAsync cannot single it out.
        Me.SetPmcBitAsync(inCncName, inAddress, inValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetPmcBitAsync(ByVal inCncName As String, ByVal inAddress As String, ByVal inValue As PmcBitListItem, ByVal userState As Object)
        ' This is the same lazy setup as in SetPmcBitsAsync, but with the field that belongs to
        ' the single-bit operation. Each operation has its own delegate field. Pointing this field
        ' at a different callback would send SetPmcBit completions into another operation's event,
        ' and the wrong handler would receive them.
        If (Me.SetPmcBitOperationCompleted Is Nothing) Then
            Me.SetPmcBitOperationCompleted = AddressOf Me.OnSetPmcBitOperationCompleted
        End If
        ' Three values go out here, against two for SetPmcBits. The single-bit form sends
        ' inAddress as its own argument, between the CNC name and the item. The array is typed
        ' Object, so a wrong order is not caught by the compiler and would only show up at run
        ' time.
        Me.InvokeAsync("SetPmcBit", New Object() {inCncName, inAddress, inValue}, Me.SetPmcBitOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The framework calls this through the delegate stored above, once for each finished
    ''' SetPmcBitAsync call, whether the call succeeded, failed or was cancelled.
    ''' </summary>
    Private Sub OnSetPmcBitOperationCompleted(ByVal arg As Object)
        ' As with SetPmcBits, when no SetPmcBitCompleted handler is attached, a failure of
        ' this write is lost.
        If (Not (Me.SetPmcBitCompletedEvent) Is Nothing) Then
            ' The If above reads the hidden field VB keeps for an event's handlers, named after
            ' the event plus Event. Testing it first means the cast and the event arguments are
            ' built only when someone has subscribed. RaiseEvent on its own would also do nothing
            ' with an empty handler list.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' On success Error is Nothing. A SOAP fault or a network failure arrives here inside
            ' Error rather than being thrown, which is the main difference from calling the
            ' blocking SetPmcBit inside a Try block.
            RaiseEvent SetPmcBitCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPmcBit", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPmcBit(ByVal inCncName As String, ByVal inAddress As String) As PmcBitListItem
        ' Invoke returns one element for the return value, followed by one for each ByRef
        ' parameter. This function has no ByRef parameters, so results holds exactly one element:
        ' the PmcBitListItem read from the reply.
        Dim results() As Object = Me.Invoke("GetPmcBit", New Object() {inCncName, inAddress})
        ' CType checks that the deserialized object is a PmcBitListItem and throws
        ' InvalidCastException if it is not. The item returned is the object the serializer built
        ' from the reply.
        Return CType(results(0),PmcBitListItem)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetPmcBitAsync(ByVal inCncName As String, ByVal inAddress As String)
        ' This forwards with Nothing as userState. A GetPmcBitCompleted handler then finds Nothing
        ' in UserState and cannot match the returned item to its address, unless the caller keeps
        ' at most one read outstanding or uses the overload that takes its own token.
        Me.GetPmcBitAsync(inCncName, inAddress, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetPmcBitAsync(ByVal inCncName As String, ByVal inAddress As String, ByVal userState As Object)
        ' The delegate is created once and then reused, so GetPmcBitOperationCompleted holds the
        ' same delegate object for every GetPmcBitAsync call made on this instance.
        If (Me.GetPmcBitOperationCompleted Is Nothing) Then
            Me.GetPmcBitOperationCompleted = AddressOf Me.OnGetPmcBitOperationCompleted
        End If
        ' For PMC bits the address is a String, so the array is the CNC name followed by that
        ' string. GetVariableAsync sends the same two-slot shape with an Integer in the second
        ' place.
        Me.InvokeAsync("GetPmcBit", New Object() {inCncName, inAddress}, Me.GetPmcBitOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Unlike the callbacks of the write operations, this one passes invokeArgs.Results on, because
    ''' the handler needs the PmcBitListItem that came back.
    ''' </summary>
    Private Sub OnGetPmcBitOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetPmcBitCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The raw Results array is handed on even when the call failed or was cancelled. A
            ' handler should check Error and Cancelled before reading the returned
            ' PmcBitListItem.
            RaiseEvent GetPmcBitCompleted(Me, New GetPmcBitCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PmcBitSweep", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub PmcBitSweep(ByVal inCncName As String)
        ' Invoke still waits for and parses the reply, although the operation returns nothing. The
        ' result array is discarded, so the caller learns of a failure only through an exception
        ' thrown from this line.
        Me.Invoke("PmcBitSweep", New Object() {inCncName})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PmcBitSweepAsync(ByVal inCncName As String)
        ' This passes Nothing as userState, like the other short overloads. Only the overload that
        ' takes userState lets CancelAsync stop one particular sweep.
        Me.PmcBitSweepAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PmcBitSweepAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.PmcBitSweepOperationCompleted Is Nothing) Then
            Me.PmcBitSweepOperationCompleted = AddressOf Me.OnPmcBitSweepOperationCompleted
        End If
        ' The one-element array holds only the CNC name. No address or value travels with a sweep
        ' request.
        Me.InvokeAsync("PmcBitSweep", New Object() {inCncName}, Me.PmcBitSweepOperationCompleted, userState)
    End Sub
    
    Private Sub OnPmcBitSweepOperationCompleted(ByVal arg As Object)
        If (Not (Me.PmcBitSweepCompletedEvent) Is Nothing) Then
            ' A sweep returns nothing, so Error is the only sign in the completed event that
            ' it did not run.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled and UserState go through unchanged. A handler can therefore tell a sweep
            ' stopped with CancelAsync, which reports Cancelled as True, from one that failed with
            ' an Error.
            RaiseEvent PmcBitSweepCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetVariables", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetVariables(ByVal inCncName As String) As <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> VariableListItem()
        ' The blocking and asynchronous forms send the same one-element argument array. Only
        ' the way the returned list is delivered differs.
        Dim results() As Object = Me.Invoke("GetVariables", New Object() {inCncName})
        ' The reply's return value is always at index 0; the whole array is cast at once to
        ' the item type.
        Return CType(results(0),VariableListItem())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetVariablesAsync(ByVal inCncName As String)
        ' This forwards with no userState, so GetVariablesCompleted handlers see Nothing in
        ' UserState.
        Me.GetVariablesAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetVariablesAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetVariablesOperationCompleted Is Nothing) Then
            Me.GetVariablesOperationCompleted = AddressOf Me.OnGetVariablesOperationCompleted
        End If
        ' The request is identical to the one the blocking GetVariables sends. The list arrives
        ' later inside invokeArgs.Results instead of as a return value.
        Me.InvokeAsync("GetVariables", New Object() {inCncName}, Me.GetVariablesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetVariablesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetVariablesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is handed to GetVariablesCompletedEventArgs. The
            ' VariableListItem array sits at index 0, the same place the blocking form reads it
            ' from.
            RaiseEvent GetVariablesCompleted(Me, New GetVariablesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetVariables", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetVariables(ByVal inCncName As String, <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> ByVal inValues() As VariableListItem)
        ' The array items are marked IsNullable false, so entries that are Nothing are left
        ' out of the request rather than sent as nil elements. The service therefore sees only
        ' the non-empty items.
        Me.Invoke("SetVariables", New Object() {inCncName, inValues})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetVariablesAsync(ByVal inCncName As String, ByVal inValues() As VariableListItem)
        ' This forwards to the overload below with Nothing as userState.
        Me.SetVariablesAsync(inCncName, inValues, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetVariablesAsync(ByVal inCncName As String, ByVal inValues() As VariableListItem, ByVal userState As Object)
        If (Me.SetVariablesOperationCompleted Is Nothing) Then
            Me.SetVariablesOperationCompleted = AddressOf Me.OnSetVariablesOperationCompleted
        End If
        ' InvokeAsync looks up the method named SetVariables, which is the blocking one, and reads
        ' its attributes. The IsNullable setting on that method's inValues parameter therefore
        ' also governs how this asynchronous request is serialized. Renaming the blocking method
        ' without changing this string would break the lookup.
        Me.InvokeAsync("SetVariables", New Object() {inCncName, inValues}, Me.SetVariablesOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetVariablesOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetVariablesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A write returns no results, so this callback builds plain AsyncCompletedEventArgs.
            ' The handler sees a rejected batch only through Error.
            RaiseEvent SetVariablesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetVariable", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetVariable(ByVal inCncName As String, ByVal inAddress As Integer) As VariableListItem
        ' inAddress is boxed into the Object array and written as an xs:int. Any Integer value,
        ' negative numbers included, goes out as given, and the client checks no range.
        Dim results() As Object = Me.Invoke("GetVariable", New Object() {inCncName, inAddress})
        ' This returns one VariableListItem, whereas GetVariables returns an array of them. Both
        ' read the value from results(0), because neither has ByRef parameters.
        Return CType(results(0),VariableListItem)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetVariableAsync(ByVal inCncName As String, ByVal inAddress As Integer)
        ' This forwards with Nothing as userState.
        Me.GetVariableAsync(inCncName, inAddress, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetVariableAsync(ByVal inCncName As String, ByVal inAddress As Integer, ByVal userState As Object)
        If (Me.GetVariableOperationCompleted Is Nothing) Then
            Me.GetVariableOperationCompleted = AddressOf Me.OnGetVariableOperationCompleted
        End If
        ' The array has the same two slots as the blocking GetVariable: the CNC name, then the
        ' Integer address.
        Me.InvokeAsync("GetVariable", New Object() {inCncName, inAddress}, Me.GetVariableOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetVariableOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetVariableCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The item comes back inside Results at index 0 and reaches the handler through
            ' GetVariableCompletedEventArgs.
            RaiseEvent GetVariableCompleted(Me, New GetVariableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetVariable", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetVariable(ByVal inCncName As String, ByVal inAddress As Integer, ByVal inValue As VariableListItem)
        ' Variables are addressed by an Integer, while PMC bits use a String address. The
        ' address travels as a separate argument alongside inValue.
        Me.Invoke("SetVariable", New Object() {inCncName, inAddress, inValue})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetVariableAsync(ByVal inCncName As String, ByVal inAddress As Integer, ByVal inValue As VariableListItem)
        ' This forwards with Nothing as userState, so SetVariableCompleted handlers cannot tell
        ' two concurrent writes apart by UserState.
        Me.SetVariableAsync(inCncName, inAddress, inValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetVariableAsync(ByVal inCncName As String, ByVal inAddress As Integer, ByVal inValue As VariableListItem, ByVal userState As Object)
        If (Me.SetVariableOperationCompleted Is Nothing) Then
            Me.SetVariableOperationCompleted = AddressOf Me.OnSetVariableOperationCompleted
        End If
        ' The order is CNC name, Integer address, item. The array is typed Object, so swapping the
        ' address and the item compiles, and the mistake would only appear at run time.
        Me.InvokeAsync("SetVariable", New Object() {inCncName, inAddress, inValue}, Me.SetVariableOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetVariableOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetVariableCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A single-variable write reports only Error, Cancelled and UserState, like the batch
            ' SetVariables.
            RaiseEvent SetVariableCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VariableSweep", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub VariableSweep(ByVal inCncName As String)
        ' This mirrors PmcBitSweep. The string selects this method, and its attribute supplies the
        ' VariableSweep action sent with the request, so the two sweeps differ only in that name.
        Me.Invoke("VariableSweep", New Object() {inCncName})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub VariableSweepAsync(ByVal inCncName As String)
        ' This forwards with Nothing as userState.
        Me.VariableSweepAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub VariableSweepAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.VariableSweepOperationCompleted Is Nothing) Then
            Me.VariableSweepOperationCompleted = AddressOf Me.OnVariableSweepOperationCompleted
        End If
        ' The one-element array holds just the CNC name, matching the blocking VariableSweep.
        Me.InvokeAsync("VariableSweep", New Object() {inCncName}, Me.VariableSweepOperationCompleted, userState)
    End Sub
    
    Private Sub OnVariableSweepOperationCompleted(ByVal arg As Object)
        If (Not (Me.VariableSweepCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent VariableSweepCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetWorkpieceOffsets", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetWorkpieceOffsets(ByVal inCncName As String) As <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> WorkpieceOffsetListItem()
        ' Only the CNC name is sent. The offsets for that CNC come back as one array in
        ' results(0).
        Dim results() As Object = Me.Invoke("GetWorkpieceOffsets", New Object() {inCncName})
        ' The cast needs an array of exactly WorkpieceOffsetListItem. A reply whose list element
        ' is empty can give a zero-length array, while a missing element leaves results(0) as
        ' Nothing. Callers that loop over the result should allow for both.
        Return CType(results(0),WorkpieceOffsetListItem())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetWorkpieceOffsetsAsync(ByVal inCncName As String)
        ' This forwards with Nothing as userState.
        Me.GetWorkpieceOffsetsAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetWorkpieceOffsetsAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetWorkpieceOffsetsOperationCompleted Is Nothing) Then
            Me.GetWorkpieceOffsetsOperationCompleted = AddressOf Me.OnGetWorkpieceOffsetsOperationCompleted
        End If
        ' The request has the same single argument as the blocking form. The offsets arrive
        ' through GetWorkpieceOffsetsCompleted.
        Me.InvokeAsync("GetWorkpieceOffsets", New Object() {inCncName}, Me.GetWorkpieceOffsetsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetWorkpieceOffsetsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetWorkpieceOffsetsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is passed whole, and the offset array is its first element.
            RaiseEvent GetWorkpieceOffsetsCompleted(Me, New GetWorkpieceOffsetsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetWorkpieceOffsets", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetWorkpieceOffsets(ByVal inCncName As String, <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> ByVal inValues() As WorkpieceOffsetListItem)
        ' In the wrapped literal style, inValues becomes a child element named after the parameter
        ' inside the SetWorkpieceOffsets wrapper, with one child element per item. Renaming the
        ' parameter therefore changes the XML the service receives.
        Me.Invoke("SetWorkpieceOffsets", New Object() {inCncName, inValues})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetWorkpieceOffsetsAsync(ByVal inCncName As String, ByVal inValues() As WorkpieceOffsetListItem)
        ' This forwards with Nothing as userState.
        Me.SetWorkpieceOffsetsAsync(inCncName, inValues, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetWorkpieceOffsetsAsync(ByVal inCncName As String, ByVal inValues() As WorkpieceOffsetListItem, ByVal userState As Object)
        If (Me.SetWorkpieceOffsetsOperationCompleted Is Nothing) Then
            Me.SetWorkpieceOffsetsOperationCompleted = AddressOf Me.OnSetWorkpieceOffsetsOperationCompleted
        End If
        ' The array has the same two elements as SetWorkpieceOffsets, so the list is sent in one
        ' request, not item by item.
        Me.InvokeAsync("SetWorkpieceOffsets", New Object() {inCncName, inValues}, Me.SetWorkpieceOffsetsOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetWorkpieceOffsetsOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetWorkpieceOffsetsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A write returns no value, so only Error tells the handler whether the offsets were
            ' rejected.
            RaiseEvent SetWorkpieceOffsetsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetToolOffsets", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetToolOffsets(ByVal inCncName As String) As <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> ToolOffsetListItem()
        ' Only the CNC name goes out, and results(0) holds the whole tool offset list.
        Dim results() As Object = Me.Invoke("GetToolOffsets", New Object() {inCncName})
        ' The cast expects exactly ToolOffsetListItem(). The array has the same shape as the
        ' workpiece offset list but its own item type.
        Return CType(results(0),ToolOffsetListItem())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetToolOffsetsAsync(ByVal inCncName As String)
        ' This forwards with Nothing as userState.
        Me.GetToolOffsetsAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetToolOffsetsAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetToolOffsetsOperationCompleted Is Nothing) Then
            Me.GetToolOffsetsOperationCompleted = AddressOf Me.OnGetToolOffsetsOperationCompleted
        End If
        ' The request has a single argument, like the blocking GetToolOffsets, and the list is
        ' delivered in Results.
        Me.InvokeAsync("GetToolOffsets", New Object() {inCncName}, Me.GetToolOffsetsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetToolOffsetsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetToolOffsetsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results goes whole into GetToolOffsetsCompletedEventArgs, with the array at index 0.
            RaiseEvent GetToolOffsetsCompleted(Me, New GetToolOffsetsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetToolOffsets", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetToolOffsets(ByVal inCncName As String, <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> ByVal inValues() As ToolOffsetListItem)
        ' The serializer writes the list in array order, so the service receives the items in the
        ' order the caller built them.
        Me.Invoke("SetToolOffsets", New Object() {inCncName, inValues})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetToolOffsetsAsync(ByVal inCncName As String, ByVal inValues() As ToolOffsetListItem)
        ' This forwards with Nothing as userState.
        Me.SetToolOffsetsAsync(inCncName, inValues, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetToolOffsetsAsync(ByVal inCncName As String, ByVal inValues() As ToolOffsetListItem, ByVal userState As Object)
        If (Me.SetToolOffsetsOperationCompleted Is Nothing) Then
            Me.SetToolOffsetsOperationCompleted = AddressOf Me.OnSetToolOffsetsOperationCompleted
        End If
        ' The request is the same as in the blocking form.
        Me.InvokeAsync("SetToolOffsets", New Object() {inCncName, inValues}, Me.SetToolOffsetsOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetToolOffsetsOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetToolOffsetsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only Error tells a handler whether the tool offsets were rejected.
            RaiseEvent SetToolOffsetsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetSettings", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSettings(ByVal inCncName As String, <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> ByVal inValues() As SettingListItem)
        ' Settings are written as one batch in a single request. An exception here does not
        ' tell which items, if any, were applied.
        Me.Invoke("SetSettings", New Object() {inCncName, inValues})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSettingsAsync(ByVal inCncName As String, ByVal inValues() As SettingListItem)
        ' This forwards with Nothing as userState.
        Me.SetSettingsAsync(inCncName, inValues, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSettingsAsync(ByVal inCncName As String, ByVal inValues() As SettingListItem, ByVal userState As Object)
        If (Me.SetSettingsOperationCompleted Is Nothing) Then
            Me.SetSettingsOperationCompleted = AddressOf Me.OnSetSettingsOperationCompleted
        End If
        ' The batch goes out in one asynchronous request. Passing the batch itself as userState
        ' lets the handler tell which list a reported Error belongs to.
        Me.InvokeAsync("SetSettings", New Object() {inCncName, inValues}, Me.SetSettingsOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetSettingsOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetSettingsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No results are read, so Error is the handler's only signal about the batch.
            RaiseEvent SetSettingsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SettingGetlastvalue", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SettingGetlastvalue(ByVal inCncName As String, ByVal inAddress As String, ByRef outUpdateTime As Date) As String
        ' The caller's current outUpdateTime value goes out with the request as an argument,
        ' because the parameter array includes it; it is not only an output.
        Dim results() As Object = Me.Invoke("SettingGetlastvalue", New Object() {inCncName, inAddress, outUpdateTime})
        ' Invoke puts the return value first and the ByRef values after it, in declaration
        ' order. So results(0) is the returned string and results(1) the update time, and
        ' reordering this method's parameters shifts these indexes.
        outUpdateTime = CType(results(1),Date)
        ' Take a reply that yields a string and a time: the function returns the string and
        ' overwrites outUpdateTime with the time. If results(0) is Nothing, CType returns Nothing
        ' rather than an empty string. If results(1) is Nothing, CType gives Date.MinValue, so the
        ' caller's earlier time is replaced either way.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SettingGetlastvalueAsync(ByVal inCncName As String, ByVal inAddress As String, ByVal outUpdateTime As Date)
        ' This forwards with Nothing as userState. outUpdateTime is passed by value here too.
        Me.SettingGetlastvalueAsync(inCncName, inAddress, outUpdateTime, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SettingGetlastvalueAsync(ByVal inCncName As String, ByVal inAddress As String, ByVal outUpdateTime As Date, ByVal userState As Object)
        ' This is the same lazy delegate setup as for the other operations.
        If (Me.SettingGetlastvalueOperationCompleted Is Nothing) Then
            Me.SettingGetlastvalueOperationCompleted = AddressOf Me.OnSettingGetlastvalueOperationCompleted
        End If
        ' In this overload outUpdateTime is passed by value, so the caller's variable is never
        ' updated. The time the service returns arrives in invokeArgs.Results and reaches the
        ' handler only through SettingGetlastvalueCompletedEventArgs.
        Me.InvokeAsync("SettingGetlastvalue", New Object() {inCncName, inAddress, outUpdateTime}, Me.SettingGetlastvalueOperationCompleted, userState)
    End Sub
    
    Private Sub OnSettingGetlastvalueOperationCompleted(ByVal arg As Object)
        If (Not (Me.SettingGetlastvalueCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' SettingGetlastvalueCompletedEventArgs receives the full Results array. The string is
            ' at index 0 and the update time at index 1, the same layout the blocking form
            ' unpacks.
            RaiseEvent SettingGetlastvalueCompleted(Me, New SettingGetlastvalueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSettingWatchlist", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSettingWatchlist(ByVal inCncName As String) As <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> SettingListItem2()
        ' The watchlist comes back as SettingListItem2 items, not the SettingListItem type
        ' that SetSettings sends.
        Dim results() As Object = Me.Invoke("GetSettingWatchlist", New Object() {inCncName})
        ' As with the other list reads, the array is taken from results(0), the only element
        ' Invoke returns for this call.
        Return CType(results(0),SettingListItem2())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSettingWatchlistAsync(ByVal inCncName As String)
        ' This forwards with Nothing as userState.
        Me.GetSettingWatchlistAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSettingWatchlistAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetSettingWatchlistOperationCompleted Is Nothing) Then
            Me.GetSettingWatchlistOperationCompleted = AddressOf Me.OnGetSettingWatchlistOperationCompleted
        End If
        ' The request has a single argument, and the watchlist arrives as SettingListItem2 items
        ' in Results.
        Me.InvokeAsync("GetSettingWatchlist", New Object() {inCncName}, Me.GetSettingWatchlistOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSettingWatchlistOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSettingWatchlistCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results goes whole into GetSettingWatchlistCompletedEventArgs.
            RaiseEvent GetSettingWatchlistCompleted(Me, New GetSettingWatchlistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetParameters", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetParameters(ByVal inCncName As String, <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> ByVal inValues() As ParameterListItem)
        ' Parameters are written as one batch, like settings, with the CNC name first and the list
        ' second.
        Me.Invoke("SetParameters", New Object() {inCncName, inValues})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetParametersAsync(ByVal inCncName As String, ByVal inValues() As ParameterListItem)
        ' This forwards with Nothing as userState.
        Me.SetParametersAsync(inCncName, inValues, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetParametersAsync(ByVal inCncName As String, ByVal inValues() As ParameterListItem, ByVal userState As Object)
        If (Me.SetParametersOperationCompleted Is Nothing) Then
            Me.SetParametersOperationCompleted = AddressOf Me.OnSetParametersOperationCompleted
        End If
        ' The request has the same two elements as the blocking SetParameters.
        Me.InvokeAsync("SetParameters", New Object() {inCncName, inValues}, Me.SetParametersOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetParametersOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetParametersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' There are no results, so Error alone reports whether the parameter batch failed.
            RaiseEvent SetParametersCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SerialNumberManualIncrement", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SerialNumberManualIncrement(ByVal inCncName As String) As Long
        ' Invoke blocks for up to the client's Timeout, which is 100000 milliseconds unless it is
        ' changed. When that time runs out, a WebException is thrown here, even though the
        ' increment may already have run on the service.
        Dim results() As Object = Me.Invoke("SerialNumberManualIncrement", New Object() {inCncName})
        ' The service steps the serial number on every call. A call that ends in a timeout or
        ' dropped connection may still have taken effect, so retrying it can advance the
        ' number twice.
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SerialNumberManualIncrementAsync(ByVal inCncName As String)
        ' This forwards with Nothing as userState.
        Me.SerialNumberManualIncrementAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SerialNumberManualIncrementAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.SerialNumberManualIncrementOperationCompleted Is Nothing) Then
            Me.SerialNumberManualIncrementOperationCompleted = AddressOf Me.OnSerialNumberManualIncrementOperationCompleted
        End If
        ' The asynchronous form steps the serial number too. The new value is delivered only
        ' through the completion callback named here, never to the caller directly.
        Me.InvokeAsync("SerialNumberManualIncrement", New Object() {inCncName}, Me.SerialNumberManualIncrementOperationCompleted, userState)
    End Sub
    
    Private Sub OnSerialNumberManualIncrementOperationCompleted(ByVal arg As Object)
        If (Not (Me.SerialNumberManualIncrementCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The new number sits at Results(0) inside
            ' SerialNumberManualIncrementCompletedEventArgs. Check Error and Cancelled first: a
            ' cancelled increment may still have advanced the number on the service.
            RaiseEvent SerialNumberManualIncrementCompleted(Me, New SerialNumberManualIncrementCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSerialNumber", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSerialNumber(ByVal inCncName As String) As Long
        ' The request has the same single argument as SerialNumberManualIncrement. Only the
        ' operation name differs, so mixing up the two strings would compile and send the other
        ' operation.
        Dim results() As Object = Me.Invoke("GetSerialNumber", New Object() {inCncName})
        ' If results(0) were Nothing, CType to Long would give 0 instead of throwing. A return of
        ' 0 on its own therefore does not show that the service sent zero.
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSerialNumberAsync(ByVal inCncName As String)
        ' This forwards with Nothing as userState.
        Me.GetSerialNumberAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSerialNumberAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetSerialNumberOperationCompleted Is Nothing) Then
            Me.GetSerialNumberOperationCompleted = AddressOf Me.OnGetSerialNumberOperationCompleted
        End If
        ' The request has a single argument, and the number arrives in Results.
        Me.InvokeAsync("GetSerialNumber", New Object() {inCncName}, Me.GetSerialNumberOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSerialNumberOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSerialNumberCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results goes whole into GetSerialNumberCompletedEventArgs, with the Long at index 0.
            RaiseEvent GetSerialNumberCompleted(Me, New GetSerialNumberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CycleBreak", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub CycleBreak(ByVal inCncName As String)
        ' This sends only the CNC name and waits for the empty reply. A normal return means the
        ' service answered without a fault, and it carries no other information.
        Me.Invoke("CycleBreak", New Object() {inCncName})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CycleBreakAsync(ByVal inCncName As String)
        ' This forwards with Nothing as userState.
        Me.CycleBreakAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CycleBreakAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.CycleBreakOperationCompleted Is Nothing) Then
            Me.CycleBreakOperationCompleted = AddressOf Me.OnCycleBreakOperationCompleted
        End If
        ' The request is the same as for CycleBreak.
        Me.InvokeAsync("CycleBreak", New Object() {inCncName}, Me.CycleBreakOperationCompleted, userState)
    End Sub
    
    Private Sub OnCycleBreakOperationCompleted(ByVal arg As Object)
        If (Not (Me.CycleBreakCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only Error tells the handler whether the break request failed.
            RaiseEvent CycleBreakCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IdleBreak", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub IdleBreak(ByVal inCncName As String)
        ' The request has the same shape as CycleBreak. The two commands differ only in the
        ' operation name string, so confusing them compiles and sends the other command.
        Me.Invoke("IdleBreak", New Object() {inCncName})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub IdleBreakAsync(ByVal inCncName As String)
        ' This forwards with Nothing as userState.
        Me.IdleBreakAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub IdleBreakAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.IdleBreakOperationCompleted Is Nothing) Then
            Me.IdleBreakOperationCompleted = AddressOf Me.OnIdleBreakOperationCompleted
        End If
        ' The request has the same single argument as the blocking IdleBreak.
        Me.InvokeAsync("IdleBreak", New Object() {inCncName}, Me.IdleBreakOperationCompleted, userState)
    End Sub
    
    Private Sub OnIdleBreakOperationCompleted(ByVal arg As Object)
        If (Not (Me.IdleBreakCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only Error reports a failed request.
            RaiseEvent IdleBreakCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateIncompletes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub UpdateIncompletes()
        ' New Object(-1) {} declares an array whose upper bound is -1, which means zero elements.
        ' The operation takes no parameters, so the wrapper element is sent with nothing inside
        ' it.
        Me.Invoke("UpdateIncompletes", New Object(-1) {})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateIncompletesAsync()
        ' This forwards with Nothing as userState.
        Me.UpdateIncompletesAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateIncompletesAsync(ByVal userState As Object)
        If (Me.UpdateIncompletesOperationCompleted Is Nothing) Then
            Me.UpdateIncompletesOperationCompleted = AddressOf Me.OnUpdateIncompletesOperationCompleted
        End If
        ' The argument array is the same empty one. No CNC name is sent, so nothing in the request
        ' names a machine.
        Me.InvokeAsync("UpdateIncompletes", New Object(-1) {}, Me.UpdateIncompletesOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateIncompletesOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateIncompletesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' There are no results, so Error alone shows a failed update.
            RaiseEvent UpdateIncompletesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PartRejectionGetLastCycle", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function PartRejectionGetLastCycle(ByVal inCncName As String) As PartRejectionEntry
        ' Only the CNC name is sent, and the reply carries one PartRejectionEntry in results(0).
        Dim results() As Object = Me.Invoke("PartRejectionGetLastCycle", New Object() {inCncName})
        ' The type returned here is the same PartRejectionEntry type that PartRejection sends.
        Return CType(results(0),PartRejectionEntry)
    End Function
    
    '''<remarks/>
    Public Overloads Sub PartRejectionGetLastCycleAsync(ByVal inCncName As String)
        ' This forwards with Nothing as userState.
        Me.PartRejectionGetLastCycleAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PartRejectionGetLastCycleAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.PartRejectionGetLastCycleOperationCompleted Is Nothing) Then
            Me.PartRejectionGetLastCycleOperationCompleted = AddressOf Me.OnPartRejectionGetLastCycleOperationCompleted
        End If
        ' The request has a single argument, and the entry arrives in Results.
        Me.InvokeAsync("PartRejectionGetLastCycle", New Object() {inCncName}, Me.PartRejectionGetLastCycleOperationCompleted, userState)
    End Sub
    
    Private Sub OnPartRejectionGetLastCycleOperationCompleted(ByVal arg As Object)
        If (Not (Me.PartRejectionGetLastCycleCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results goes whole into PartRejectionGetLastCycleCompletedEventArgs, with the entry
            ' at index 0.
            RaiseEvent PartRejectionGetLastCycleCompleted(Me, New PartRejectionGetLastCycleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PartRejection", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub PartRejection(ByVal inEntry As PartRejectionEntry)
        ' The request holds only the entry. No separate CNC name argument is sent with it.
        Me.Invoke("PartRejection", New Object() {inEntry})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PartRejectionAsync(ByVal inEntry As PartRejectionEntry)
        ' This forwards with Nothing as userState.
        Me.PartRejectionAsync(inEntry, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub PartRejectionAsync(ByVal inEntry As PartRejectionEntry, ByVal userState As Object)
        If (Me.PartRejectionOperationCompleted Is Nothing) Then
            Me.PartRejectionOperationCompleted = AddressOf Me.OnPartRejectionOperationCompleted
        End If
        ' The request has the same single element as PartRejection.
        Me.InvokeAsync("PartRejection", New Object() {inEntry}, Me.PartRejectionOperationCompleted, userState)
    End Sub
    
    Private Sub OnPartRejectionOperationCompleted(ByVal arg As Object)
        If (Not (Me.PartRejectionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' There are no results, so Error alone reports a rejected entry.
            RaiseEvent PartRejectionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EmailAddByProfile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub EmailAddByProfile(ByVal inCncName As String, ByVal inProfile As Integer, ByVal inSubject As String, ByVal inBody As String)
        ' The four slots follow parameter order: CNC name, Integer profile, subject, body. Subject
        ' and body are both strings, so exchanging them in this array compiles and sends the body
        ' as the subject.
        Me.Invoke("EmailAddByProfile", New Object() {inCncName, inProfile, inSubject, inBody})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub EmailAddByProfileAsync(ByVal inCncName As String, ByVal inProfile As Integer, ByVal inSubject As String, ByVal inBody As String)
        ' This forwards with Nothing as userState.
        Me.EmailAddByProfileAsync(inCncName, inProfile, inSubject, inBody, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub EmailAddByProfileAsync(ByVal inCncName As String, ByVal inProfile As Integer, ByVal inSubject As String, ByVal inBody As String, ByVal userState As Object)
        If (Me.EmailAddByProfileOperationCompleted Is Nothing) Then
            Me.EmailAddByProfileOperationCompleted = AddressOf Me.OnEmailAddByProfileOperationCompleted
        End If
        ' The array has the same four slots as the blocking form.
        Me.InvokeAsync("EmailAddByProfile", New Object() {inCncName, inProfile, inSubject, inBody}, Me.EmailAddByProfileOperationCompleted, userState)
    End Sub
    
    Private Sub OnEmailAddByProfileOperationCompleted(ByVal arg As Object)
        If (Not (Me.EmailAddByProfileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' There are no results, so only Error tells the handler that the request failed.
            RaiseEvent EmailAddByProfileCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EmailAddManual", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub EmailAddManual(ByVal inCncName As String, ByVal inAddress As String, ByVal inSubject As String, ByVal inBody As String)
        ' The layout has four slots like EmailAddByProfile, but the second slot is the String
        ' inAddress instead of an Integer. The two operations therefore cannot share one argument
        ' array.
        Me.Invoke("EmailAddManual", New Object() {inCncName, inAddress, inSubject, inBody})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub EmailAddManualAsync(ByVal inCncName As String, ByVal inAddress As String, ByVal inSubject As String, ByVal inBody As String)
        ' This forwards with Nothing as userState.
        Me.EmailAddManualAsync(inCncName, inAddress, inSubject, inBody, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub EmailAddManualAsync(ByVal inCncName As String, ByVal inAddress As String, ByVal inSubject As String, ByVal inBody As String, ByVal userState As Object)
        If (Me.EmailAddManualOperationCompleted Is Nothing) Then
            Me.EmailAddManualOperationCompleted = AddressOf Me.OnEmailAddManualOperationCompleted
        End If
        ' The array has the same four slots as EmailAddManual.
        Me.InvokeAsync("EmailAddManual", New Object() {inCncName, inAddress, inSubject, inBody}, Me.EmailAddManualOperationCompleted, userState)
    End Sub
    
    Private Sub OnEmailAddManualOperationCompleted(ByVal arg As Object)
        If (Not (Me.EmailAddManualCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' There are no results, so Error alone reports a failure.
            RaiseEvent EmailAddManualCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EmailCancelAll", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub EmailCancelAll()
        ' The argument array is empty. No CNC name is sent, so nothing in the request limits it to
        ' one machine.
        Me.Invoke("EmailCancelAll", New Object(-1) {})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub EmailCancelAllAsync()
        ' This forwards with Nothing as userState.
        Me.EmailCancelAllAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub EmailCancelAllAsync(ByVal userState As Object)
        If (Me.EmailCancelAllOperationCompleted Is Nothing) Then
            Me.EmailCancelAllOperationCompleted = AddressOf Me.OnEmailCancelAllOperationCompleted
        End If
        ' The argument array is the same empty one as in the blocking form.
        Me.InvokeAsync("EmailCancelAll", New Object(-1) {}, Me.EmailCancelAllOperationCompleted, userState)
    End Sub
    
    Private Sub OnEmailCancelAllOperationCompleted(ByVal arg As Object)
        If (Not (Me.EmailCancelAllCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' There are no results, so Error alone reports a failure.
            RaiseEvent EmailCancelAllCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTimelineDay", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTimelineDay(ByVal inCncName As String, ByVal inDay As Date) As <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> TimelineRecord()
        ' inDay goes out as an xs:dateTime. The serializer writes a Local Date with its UTC
        ' offset, a Utc one with a Z suffix and an Unspecified one with neither. The Kind of the
        ' value the caller passes therefore changes the text the service receives.
        Dim results() As Object = Me.Invoke("GetTimelineDay", New Object() {inCncName, inDay})
        ' The records come back as one array in results(0).
        Return CType(results(0),TimelineRecord())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetTimelineDayAsync(ByVal inCncName As String, ByVal inDay As Date)
        ' This forwards with Nothing as userState.
        Me.GetTimelineDayAsync(inCncName, inDay, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetTimelineDayAsync(ByVal inCncName As String, ByVal inDay As Date, ByVal userState As Object)
        If (Me.GetTimelineDayOperationCompleted Is Nothing) Then
            Me.GetTimelineDayOperationCompleted = AddressOf Me.OnGetTimelineDayOperationCompleted
        End If
        ' The array has the same two slots as GetTimelineDay, and the same Kind rule applies to
        ' inDay.
        Me.InvokeAsync("GetTimelineDay", New Object() {inCncName, inDay}, Me.GetTimelineDayOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetTimelineDayOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetTimelineDayCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results goes whole into GetTimelineDayCompletedEventArgs, with the records at index
            ' 0.
            RaiseEvent GetTimelineDayCompleted(Me, New GetTimelineDayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTimelinePeriod", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTimelinePeriod(ByVal inCncName As String, ByVal inStart As Date, ByVal inFinish As Date) As <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> TimelineRecord()
        ' inStart comes before inFinish, matching the parameter order. Both are Date, so swapping
        ' them in this array compiles and sends the range reversed.
        Dim results() As Object = Me.Invoke("GetTimelinePeriod", New Object() {inCncName, inStart, inFinish})
        ' The result has the same TimelineRecord array type as GetTimelineDay.
        Return CType(results(0),TimelineRecord())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetTimelinePeriodAsync(ByVal inCncName As String, ByVal inStart As Date, ByVal inFinish As Date)
        ' This forwards with Nothing as userState.
        Me.GetTimelinePeriodAsync(inCncName, inStart, inFinish, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetTimelinePeriodAsync(ByVal inCncName As String, ByVal inStart As Date, ByVal inFinish As Date, ByVal userState As Object)
        If (Me.GetTimelinePeriodOperationCompleted Is Nothing) Then
            Me.GetTimelinePeriodOperationCompleted = AddressOf Me.OnGetTimelinePeriodOperationCompleted
        End If
        ' The three slots follow the order name, start, finish, like the blocking form.
        Me.InvokeAsync("GetTimelinePeriod", New Object() {inCncName, inStart, inFinish}, Me.GetTimelinePeriodOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetTimelinePeriodOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetTimelinePeriodCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results goes whole into GetTimelinePeriodCompletedEventArgs.
            RaiseEvent GetTimelinePeriodCompleted(Me, New GetTimelinePeriodCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTimelinePeriodSecs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetTimelinePeriodSecs(ByVal inCncName As String, ByVal inStart As Date, ByVal inSeconds As Integer) As <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> TimelineRecord()
        ' inSeconds is an Integer sent beside inStart, not a finish time. A start value with 3600,
        ' for example, sends those two values as given, and nothing on the client turns the count
        ' into an end time. As an xs:int it can go up to 2147483647.
        Dim results() As Object = Me.Invoke("GetTimelinePeriodSecs", New Object() {inCncName, inStart, inSeconds})
        ' The result is the same TimelineRecord array as the other timeline reads return.
        Return CType(results(0),TimelineRecord())
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetTimelinePeriodSecsAsync(ByVal inCncName As String, ByVal inStart As Date, ByVal inSeconds As Integer)
        ' This forwards with Nothing as userState.
        Me.GetTimelinePeriodSecsAsync(inCncName, inStart, inSeconds, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetTimelinePeriodSecsAsync(ByVal inCncName As String, ByVal inStart As Date, ByVal inSeconds As Integer, ByVal userState As Object)
        If (Me.GetTimelinePeriodSecsOperationCompleted Is Nothing) Then
            Me.GetTimelinePeriodSecsOperationCompleted = AddressOf Me.OnGetTimelinePeriodSecsOperationCompleted
        End If
        ' The array holds name, start and seconds, in parameter order.
        Me.InvokeAsync("GetTimelinePeriodSecs", New Object() {inCncName, inStart, inSeconds}, Me.GetTimelinePeriodSecsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetTimelinePeriodSecsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetTimelinePeriodSecsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results goes whole into GetTimelinePeriodSecsCompletedEventArgs.
            RaiseEvent GetTimelinePeriodSecsCompleted(Me, New GetTimelinePeriodSecsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetServerTime", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetServerTime() As Date
        ' There are no arguments, and the reply's only value is the service's time.
        Dim results() As Object = Me.Invoke("GetServerTime", New Object(-1) {})
        ' When the reply text carries a UTC offset, the serializer converts the value to local
        ' time; a Z suffix gives a Utc Date. If results(0) were Nothing, CType would give
        ' Date.MinValue rather than throw.
        Return CType(results(0),Date)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetServerTimeAsync()
        ' This forwards with Nothing as userState.
        Me.GetServerTimeAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetServerTimeAsync(ByVal userState As Object)
        If (Me.GetServerTimeOperationCompleted Is Nothing) Then
            Me.GetServerTimeOperationCompleted = AddressOf Me.OnGetServerTimeOperationCompleted
        End If
        ' The argument array is empty, as in the blocking form.
        Me.InvokeAsync("GetServerTime", New Object(-1) {}, Me.GetServerTimeOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetServerTimeOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetServerTimeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results goes whole into GetServerTimeCompletedEventArgs, with the Date at index 0.
            RaiseEvent GetServerTimeCompleted(Me, New GetServerTimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RTGetCurrentShift", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RTGetCurrentShift() As Short
        ' There are no arguments, and the reply holds one xs:short.
        Dim results() As Object = Me.Invoke("RTGetCurrentShift", New Object(-1) {})
        ' A Short ranges from -32768 to 32767. If results(0) were Nothing, CType would give 0.
        Return CType(results(0),Short)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RTGetCurrentShiftAsync()
        ' This forwards with Nothing as userState.
        Me.RTGetCurrentShiftAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RTGetCurrentShiftAsync(ByVal userState As Object)
        If (Me.RTGetCurrentShiftOperationCompleted Is Nothing) Then
            Me.RTGetCurrentShiftOperationCompleted = AddressOf Me.OnRTGetCurrentShiftOperationCompleted
        End If
        ' The argument array is empty, as in the blocking form.
        Me.InvokeAsync("RTGetCurrentShift", New Object(-1) {}, Me.RTGetCurrentShiftOperationCompleted, userState)
    End Sub
    
    Private Sub OnRTGetCurrentShiftOperationCompleted(ByVal arg As Object)
        If (Not (Me.RTGetCurrentShiftCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results goes whole into RTGetCurrentShiftCompletedEventArgs.
            RaiseEvent RTGetCurrentShiftCompleted(Me, New RTGetCurrentShiftCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Test", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Test() As String
        ' The call takes no arguments and returns one String. It exercises the full round trip:
        ' URL, action, serialization and reply parsing.
        Dim results() As Object = Me.Invoke("Test", New Object(-1) {})
        ' If results(0) is Nothing, CType returns Nothing, not an empty string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub TestAsync()
        ' This forwards with Nothing as userState.
        Me.TestAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub TestAsync(ByVal userState As Object)
        If (Me.TestOperationCompleted Is Nothing) Then
            Me.TestOperationCompleted = AddressOf Me.OnTestOperationCompleted
        End If
        ' The argument array is empty.
        Me.InvokeAsync("Test", New Object(-1) {}, Me.TestOperationCompleted, userState)
    End Sub
    
    Private Sub OnTestOperationCompleted(ByVal arg As Object)
        If (Not (Me.TestCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results goes whole into TestCompletedEventArgs.
            RaiseEvent TestCompleted(Me, New TestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServerTime", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ServerTime() As Date
        ' This is a separate operation from GetServerTime, with the same client shape. The string
        ' chosen here decides which of the two actions is sent.
        Dim results() As Object = Me.Invoke("ServerTime", New Object(-1) {})
        ' The Date is handled the same way as in GetServerTime.
        Return CType(results(0),Date)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ServerTimeAsync()
        ' This forwards with Nothing as userState.
        Me.ServerTimeAsync(Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ServerTimeAsync(ByVal userState As Object)
        If (Me.ServerTimeOperationCompleted Is Nothing) Then
            Me.ServerTimeOperationCompleted = AddressOf Me.OnServerTimeOperationCompleted
        End If
        ' The argument array is empty.
        Me.InvokeAsync("ServerTime", New Object(-1) {}, Me.ServerTimeOperationCompleted, userState)
    End Sub
    
    Private Sub OnServerTimeOperationCompleted(ByVal arg As Object)
        If (Not (Me.ServerTimeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results goes whole into ServerTimeCompletedEventArgs.
            RaiseEvent ServerTimeCompleted(Me, New ServerTimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAllStatuses", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub GetAllStatuses(ByRef outRecordsReturned As Short, <System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)> ByRef outRecords() As MachineStatus)
        ' Both ByRef values go into the request as they stand, so whatever the caller's variables
        ' hold before the call is sent as well.
        Dim results() As Object = Me.Invoke("GetAllStatuses", New Object() {outRecordsReturned, outRecords})
        ' This is a Sub, so there is no return value and Invoke's results start with the ByRef
        ' values. results(0) is the count and results(1) the records, in parameter order. In
        ' SettingGetlastvalue, by contrast, the return value takes index 0 and pushes its ByRef
        ' value to index 1.
        outRecordsReturned = CType(results(0),Short)
        ' The count and the array are separate elements of the reply. The count is a Short, so it
        ' can hold at most 32767, and nothing here compares it with the array's length.
        outRecords = CType(results(1),MachineStatus())
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAllStatusesAsync(ByVal outRecordsReturned As Short, ByVal outRecords() As MachineStatus)
        ' Both values are passed by value here, so this call never updates the caller's variables.
        ' Nothing is passed as userState.
        Me.GetAllStatusesAsync(outRecordsReturned, outRecords, Nothing)
    End Sub
    
End Class
