' Client-side SOAP proxy members that let the program read and write per-machine values held by a
' remote web service, with each value keyed by a CNC name string. Most operations come in three
' shapes: a blocking call through the base class Invoke, a pair of Async overloads where the
' shorter one passes a null user state to the longer, and a private completion handler. The longer
' Async overload builds a completion delegate in a field on first use and hands it to InvokeAsync.
' The handler later turns the base InvokeCompletedEventArgs into the public Completed event.
' Getters unpack element zero of the returned object array, while setters return nothing, so their
' events carry only error, cancellation and user state.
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
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetPartId", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetPartId(ByVal inCncName As String, ByVal inValue As String)
        ' Invoke finds the SOAP metadata of the calling method by this name string, so the text
        ' must match the method's own name exactly. The object array supplies the wrapped request
        ' elements in parameter order. The caller blocks until the reply arrives, and any SOAP
        ' fault or transport error surfaces here as an exception.
        Me.Invoke("SetPartId", New Object() {inCncName, inValue})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetPartIdAsync(ByVal inCncName As String, ByVal inValue As String)
        ' Passing Nothing as the user state means a Completed handler cannot tell this call apart
        ' from other SetPartId calls by its state.
        Me.SetPartIdAsync(inCncName, inValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetPartIdAsync(ByVal inCncName As String, ByVal inValue As String, ByVal userState As Object)
        ' The completion delegate is created only on the first async call and then reused, so
        ' later calls allocate no new delegate; the field is shared by every SetPartIdAsync call
        ' on this proxy instance.
        If (Me.SetPartIdOperationCompleted Is Nothing) Then
            Me.SetPartIdOperationCompleted = AddressOf Me.OnSetPartIdOperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply or a failure arrives, the base class calls
        ' the cached delegate through the synchronization context captured at this call, so a UI
        ' caller receives the event on its own thread.
        Me.InvokeAsync("SetPartId", New Object() {inCncName, inValue}, Me.SetPartIdOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once for each finished SetPartIdAsync call, receiving the base class's completion data
    ''' boxed as Object.
    ''' </summary>
    Private Sub OnSetPartIdOperationCompleted(ByVal arg As Object)
        ' SetPartIdCompletedEvent is the hidden delegate field Visual Basic creates for the
        ' SetPartIdCompleted event. When no handler is attached, the outcome, including any error,
        ' is dropped silently.
        If (Not (Me.SetPartIdCompletedEvent) Is Nothing) Then
            ' The cast expects the InvokeCompletedEventArgs that InvokeAsync passes to its
            ' callback. Any other argument type would make CType throw here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' SetPartId has no return value, so only the error, the cancellation flag and the user
            ' state are forwarded, and invokeArgs.Results is ignored.
            RaiseEvent SetPartIdCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPartsPerCycle", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPartsPerCycle(ByVal inCncName As String) As Integer
        ' Invoke returns the deserialized response values as an object array, and element zero
        ' holds the service's return value.
        Dim results() As Object = Me.Invoke("GetPartsPerCycle", New Object() {inCncName})
        ' For example, if the service replies with 12, results(0) is a boxed Integer 12 and CType
        ' unboxes it to 12. A fault never reaches this line because Invoke throws first.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetPartsPerCycleAsync(ByVal inCncName As String)
        ' Same null-state shortcut as the other single-argument Async overloads; it exists only to
        ' spare callers the extra argument.
        Me.GetPartsPerCycleAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetPartsPerCycleAsync(ByVal inCncName As String, ByVal userState As Object)
        ' The delegate for this operation is cached lazily in its own field, separate from the
        ' other operations' fields, so each event stays bound to its own handler.
        If (Me.GetPartsPerCycleOperationCompleted Is Nothing) Then
            Me.GetPartsPerCycleOperationCompleted = AddressOf Me.OnGetPartsPerCycleOperationCompleted
        End If
        ' Only the CNC name is sent. The Integer answer reaches subscribers through the event, not
        ' through this method.
        Me.InvokeAsync("GetPartsPerCycle", New Object() {inCncName}, Me.GetPartsPerCycleOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPartsPerCycleOperationCompleted(ByVal arg As Object)
        ' With no subscriber attached, the Integer result fetched from the service is discarded.
        If (Not (Me.GetPartsPerCycleCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Unlike the setter handlers, this one passes the raw Results array into a typed
            ' event-args object, so subscribers can read the parts-per-cycle reply along with the
            ' error and cancellation data.
            RaiseEvent GetPartsPerCycleCompleted(Me, New GetPartsPerCycleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetPartsPerCycle", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetPartsPerCycle(ByVal inCncName As String, ByVal inValue As Integer)
        ' The Integer is boxed into the array and serialized as the second wrapped element. No
        ' range check happens on the client, so zero or negative counts are sent unchanged.
        Me.Invoke("SetPartsPerCycle", New Object() {inCncName, inValue})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetPartsPerCycleAsync(ByVal inCncName As String, ByVal inValue As Integer)
        ' Forwards with a null user state. Callers that need to match completions to requests
        ' should use the three-argument overload.
        Me.SetPartsPerCycleAsync(inCncName, inValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetPartsPerCycleAsync(ByVal inCncName As String, ByVal inValue As Integer, ByVal userState As Object)
        If (Me.SetPartsPerCycleOperationCompleted Is Nothing) Then
            Me.SetPartsPerCycleOperationCompleted = AddressOf Me.OnSetPartsPerCycleOperationCompleted
        End If
        ' Both the name and the new count travel in the request. Completion is reported only
        ' through SetPartsPerCycleCompleted.
        Me.InvokeAsync("SetPartsPerCycle", New Object() {inCncName, inValue}, Me.SetPartsPerCycleOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetPartsPerCycleOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetPartsPerCycleCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Setter completions forward no result, so a subscriber should check the Error
            ' property to learn whether the write succeeded.
            RaiseEvent SetPartsPerCycleCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPercentComplete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPercentComplete(ByVal inCncName As String) As Double
        ' A Double return is read from element zero of the reply array.
        Dim results() As Object = Me.Invoke("GetPercentComplete", New Object() {inCncName})
        ' Example: a reply of 87.5 arrives as a boxed Double and is returned as 87.5. An unboxing
        ' CType requires the element to be a Double, which the serializer produces from the
        ' method's declared return type.
        Return CType(results(0),Double)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetPercentCompleteAsync(ByVal inCncName As String)
        Me.GetPercentCompleteAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetPercentCompleteAsync(ByVal inCncName As String, ByVal userState As Object)
        ' The lazy check means only the first GetPercentCompleteAsync call pays for creating the
        ' delegate.
        If (Me.GetPercentCompleteOperationCompleted Is Nothing) Then
            Me.GetPercentCompleteOperationCompleted = AddressOf Me.OnGetPercentCompleteOperationCompleted
        End If
        ' The user state passed here returns unchanged in the event arguments, so callers can tag
        ' each request.
        Me.InvokeAsync("GetPercentComplete", New Object() {inCncName}, Me.GetPercentCompleteOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPercentCompleteOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetPercentCompleteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Results array is handed to GetPercentCompleteCompletedEventArgs, so the Double
            ' travels to the subscriber inside that typed args object.
            RaiseEvent GetPercentCompleteCompleted(Me, New GetPercentCompleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetPercentComplete", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetPercentComplete(ByVal inCncName As String, ByVal inValue As Double)
        ' The Double is sent unchanged. Whether values outside 0 to 100 are accepted is left to
        ' the service.
        Me.Invoke("SetPercentComplete", New Object() {inCncName, inValue})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetPercentCompleteAsync(ByVal inCncName As String, ByVal inValue As Double)
        Me.SetPercentCompleteAsync(inCncName, inValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetPercentCompleteAsync(ByVal inCncName As String, ByVal inValue As Double, ByVal userState As Object)
        If (Me.SetPercentCompleteOperationCompleted Is Nothing) Then
            Me.SetPercentCompleteOperationCompleted = AddressOf Me.OnSetPercentCompleteOperationCompleted
        End If
        ' Name and percentage are packed in the same order as the synchronous call, because both
        ' paths share one set of SOAP metadata.
        Me.InvokeAsync("SetPercentComplete", New Object() {inCncName, inValue}, Me.SetPercentCompleteOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetPercentCompleteOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetPercentCompleteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only the error, cancellation and state are reported, since the service returns no
            ' value for this write.
            RaiseEvent SetPercentCompleteCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPowerOnHours", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPowerOnHours(ByVal inCncName As String) As Integer
        ' Hours come back as an Integer in element zero of the reply.
        Dim results() As Object = Me.Invoke("GetPowerOnHours", New Object() {inCncName})
        ' Example: a reply of 1500 unboxes to 1500. A fractional number of hours cannot appear,
        ' because the declared return type is Integer.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetPowerOnHoursAsync(ByVal inCncName As String)
        Me.GetPowerOnHoursAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetPowerOnHoursAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetPowerOnHoursOperationCompleted Is Nothing) Then
            Me.GetPowerOnHoursOperationCompleted = AddressOf Me.OnGetPowerOnHoursOperationCompleted
        End If
        ' Non-blocking counterpart of GetPowerOnHours, with the result delivered through
        ' GetPowerOnHoursCompleted.
        Me.InvokeAsync("GetPowerOnHours", New Object() {inCncName}, Me.GetPowerOnHoursOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPowerOnHoursOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetPowerOnHoursCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args object carries the Integer hours out of invokeArgs.Results to the
            ' subscriber.
            RaiseEvent GetPowerOnHoursCompleted(Me, New GetPowerOnHoursCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetPowerOnHours", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetPowerOnHours(ByVal inCncName As String, ByVal inValue As Integer)
        ' Overwrites the stored power-on hours for the named machine with the given Integer.
        Me.Invoke("SetPowerOnHours", New Object() {inCncName, inValue})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetPowerOnHoursAsync(ByVal inCncName As String, ByVal inValue As Integer)
        Me.SetPowerOnHoursAsync(inCncName, inValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetPowerOnHoursAsync(ByVal inCncName As String, ByVal inValue As Integer, ByVal userState As Object)
        If (Me.SetPowerOnHoursOperationCompleted Is Nothing) Then
            Me.SetPowerOnHoursOperationCompleted = AddressOf Me.OnSetPowerOnHoursOperationCompleted
        End If
        ' The async write uses the same request layout as SetPowerOnHours.
        Me.InvokeAsync("SetPowerOnHours", New Object() {inCncName, inValue}, Me.SetPowerOnHoursOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetPowerOnHoursOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetPowerOnHoursCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Completion of the write is reported without a value, like the other setters.
            RaiseEvent SetPowerOnHoursCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetProjectedRuntime", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetProjectedRuntime(ByVal inCncName As String) As Long
        ' This getter returns a Long, so values beyond the Integer range can be carried.
        Dim results() As Object = Me.Invoke("GetProjectedRuntime", New Object() {inCncName})
        ' Example: a reply of 5000000000 exceeds Integer.MaxValue but unboxes intact as a Long.
        ' CType must target Long, because unboxing to any other type throws.
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetProjectedRuntimeAsync(ByVal inCncName As String)
        Me.GetProjectedRuntimeAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetProjectedRuntimeAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetProjectedRuntimeOperationCompleted Is Nothing) Then
            Me.GetProjectedRuntimeOperationCompleted = AddressOf Me.OnGetProjectedRuntimeOperationCompleted
        End If
        ' Non-blocking read of the projected runtime, reported through
        ' GetProjectedRuntimeCompleted.
        Me.InvokeAsync("GetProjectedRuntime", New Object() {inCncName}, Me.GetProjectedRuntimeOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetProjectedRuntimeOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetProjectedRuntimeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' GetProjectedRuntimeCompletedEventArgs receives the whole Results array, with the
            ' Long value in element zero.
            RaiseEvent GetProjectedRuntimeCompleted(Me, New GetProjectedRuntimeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetProjectedRuntime", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetProjectedRuntime(ByVal inCncName As String, ByVal inValue As Long)
        ' The Long is boxed into the request array and sent as the second element.
        Me.Invoke("SetProjectedRuntime", New Object() {inCncName, inValue})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetProjectedRuntimeAsync(ByVal inCncName As String, ByVal inValue As Long)
        Me.SetProjectedRuntimeAsync(inCncName, inValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetProjectedRuntimeAsync(ByVal inCncName As String, ByVal inValue As Long, ByVal userState As Object)
        If (Me.SetProjectedRuntimeOperationCompleted Is Nothing) Then
            Me.SetProjectedRuntimeOperationCompleted = AddressOf Me.OnSetProjectedRuntimeOperationCompleted
        End If
        ' Same argument order as the blocking SetProjectedRuntime.
        Me.InvokeAsync("SetProjectedRuntime", New Object() {inCncName, inValue}, Me.SetProjectedRuntimeOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetProjectedRuntimeOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetProjectedRuntimeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No value is forwarded, so success is known only when Error is Nothing and Cancelled
            ' is False.
            RaiseEvent SetProjectedRuntimeCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetProbeValue", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetProbeValue(ByVal inCncName As String, ByVal inMinValue As Double, ByVal inMaxValue As Double, ByVal inMeasurementType As String, ByVal inFeatureName As String, ByVal inValue As Double)
        ' The six values must stay in declared parameter order, because Invoke maps array
        ' positions onto the method's parameters. For example, SetProbeValue("M1", 9.95, 10.05,
        ' "Diameter", "Bore", 10.01) sends 10.01 as inValue with limits 9.95 and 10.05. No check
        ' runs on the client, so a minimum greater than the maximum is sent as is.
        Me.Invoke("SetProbeValue", New Object() {inCncName, inMinValue, inMaxValue, inMeasurementType, inFeatureName, inValue})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetProbeValueAsync(ByVal inCncName As String, ByVal inMinValue As Double, ByVal inMaxValue As Double, ByVal inMeasurementType As String, ByVal inFeatureName As String, ByVal inValue As Double)
        ' Forwards all six probe arguments plus a null user state.
        Me.SetProbeValueAsync(inCncName, inMinValue, inMaxValue, inMeasurementType, inFeatureName, inValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetProbeValueAsync(ByVal inCncName As String, ByVal inMinValue As Double, ByVal inMaxValue As Double, ByVal inMeasurementType As String, ByVal inFeatureName As String, ByVal inValue As Double, ByVal userState As Object)
        If (Me.SetProbeValueOperationCompleted Is Nothing) Then
            Me.SetProbeValueOperationCompleted = AddressOf Me.OnSetProbeValueOperationCompleted
        End If
        ' The array repeats the synchronous order exactly, so any new parameter has to be inserted
        ' at the same position in both calls.
        Me.InvokeAsync("SetProbeValue", New Object() {inCncName, inMinValue, inMaxValue, inMeasurementType, inFeatureName, inValue}, Me.SetProbeValueOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetProbeValueOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetProbeValueCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The probe write returns nothing, so the event carries only error, cancellation and
            ' state.
            RaiseEvent SetProbeValueCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRapidOverride", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetRapidOverride(ByVal inCncName As String) As Double
        ' The rapid override is read as a Double.
        Dim results() As Object = Me.Invoke("GetRapidOverride", New Object() {inCncName})
        ' Example: a reply of 50 arrives as a boxed Double 50.0 and is returned as 50.
        Return CType(results(0),Double)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetRapidOverrideAsync(ByVal inCncName As String)
        Me.GetRapidOverrideAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetRapidOverrideAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetRapidOverrideOperationCompleted Is Nothing) Then
            Me.GetRapidOverrideOperationCompleted = AddressOf Me.OnGetRapidOverrideOperationCompleted
        End If
        ' Non-blocking read, whose value appears in GetRapidOverrideCompleted.
        Me.InvokeAsync("GetRapidOverride", New Object() {inCncName}, Me.GetRapidOverrideOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetRapidOverrideOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetRapidOverrideCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args object wraps the Results array so the Double reaches subscribers.
            RaiseEvent GetRapidOverrideCompleted(Me, New GetRapidOverrideCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetRapidOverride", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetRapidOverride(ByVal inCncName As String, ByVal inValue As Double)
        ' Sends the override Double unchanged, with no clamping on the client.
        Me.Invoke("SetRapidOverride", New Object() {inCncName, inValue})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetRapidOverrideAsync(ByVal inCncName As String, ByVal inValue As Double)
        Me.SetRapidOverrideAsync(inCncName, inValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetRapidOverrideAsync(ByVal inCncName As String, ByVal inValue As Double, ByVal userState As Object)
        If (Me.SetRapidOverrideOperationCompleted Is Nothing) Then
            Me.SetRapidOverrideOperationCompleted = AddressOf Me.OnSetRapidOverrideOperationCompleted
        End If
        ' The async path packs the same two values as the synchronous path.
        Me.InvokeAsync("SetRapidOverride", New Object() {inCncName, inValue}, Me.SetRapidOverrideOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetRapidOverrideOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetRapidOverrideCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, cancellation and state are forwarded with no result, as for the other
            ' setters.
            RaiseEvent SetRapidOverrideCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetResettablePartCount", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetResettablePartCount(ByVal inCncName As String, ByVal inValue As Integer)
        ' Sends the new resettable count as an Integer.
        Me.Invoke("SetResettablePartCount", New Object() {inCncName, inValue})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetResettablePartCountAsync(ByVal inCncName As String, ByVal inValue As Integer)
        Me.SetResettablePartCountAsync(inCncName, inValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetResettablePartCountAsync(ByVal inCncName As String, ByVal inValue As Integer, ByVal userState As Object)
        If (Me.SetResettablePartCountOperationCompleted Is Nothing) Then
            Me.SetResettablePartCountOperationCompleted = AddressOf Me.OnSetResettablePartCountOperationCompleted
        End If
        ' The completion for this write is delivered through SetResettablePartCountCompleted.
        Me.InvokeAsync("SetResettablePartCount", New Object() {inCncName, inValue}, Me.SetResettablePartCountOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetResettablePartCountOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetResettablePartCountCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' With no subscriber attached, a failed reset goes unnoticed, because the error is
            ' carried only in this event.
            RaiseEvent SetResettablePartCountCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetPermPartCount", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetPermPartCount(ByVal inCncName As String, ByVal inValue As Integer)
        ' Writes the permanent part count. The request layout is identical to the resettable
        ' count's, so only the operation name separates the two.
        Me.Invoke("SetPermPartCount", New Object() {inCncName, inValue})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetPermPartCountAsync(ByVal inCncName As String, ByVal inValue As Integer)
        Me.SetPermPartCountAsync(inCncName, inValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetPermPartCountAsync(ByVal inCncName As String, ByVal inValue As Integer, ByVal userState As Object)
        If (Me.SetPermPartCountOperationCompleted Is Nothing) Then
            Me.SetPermPartCountOperationCompleted = AddressOf Me.OnSetPermPartCountOperationCompleted
        End If
        ' The name string here selects SetPermPartCount's metadata. Copying it from the resettable
        ' variant without changing it would send the wrong operation.
        Me.InvokeAsync("SetPermPartCount", New Object() {inCncName, inValue}, Me.SetPermPartCountOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetPermPartCountOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetPermPartCountCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards only error, cancellation and state for the permanent-count write.
            RaiseEvent SetPermPartCountCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetSpindleLoad", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetSpindleLoad(ByVal inCncName As String, ByVal inValue As Double)
        ' The spindle load is sent as a Double.
        Me.Invoke("SetSpindleLoad", New Object() {inCncName, inValue})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSpindleLoadAsync(ByVal inCncName As String, ByVal inValue As Double)
        Me.SetSpindleLoadAsync(inCncName, inValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetSpindleLoadAsync(ByVal inCncName As String, ByVal inValue As Double, ByVal userState As Object)
        If (Me.SetSpindleLoadOperationCompleted Is Nothing) Then
            Me.SetSpindleLoadOperationCompleted = AddressOf Me.OnSetSpindleLoadOperationCompleted
        End If
        ' Non-blocking spindle load write, with completion signalled by SetSpindleLoadCompleted.
        Me.InvokeAsync("SetSpindleLoad", New Object() {inCncName, inValue}, Me.SetSpindleLoadOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetSpindleLoadOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetSpindleLoadCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' No result value is forwarded.
            RaiseEvent SetSpindleLoadCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRuntimeHours", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetRuntimeHours(ByVal inCncName As String) As Integer
        ' Runtime hours are returned as an Integer, unlike the projected runtime, which is a Long.
        Dim results() As Object = Me.Invoke("GetRuntimeHours", New Object() {inCncName})
        ' Example: a reply of 320 unboxes to 320.
        Return CType(results(0),Integer)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetRuntimeHoursAsync(ByVal inCncName As String)
        Me.GetRuntimeHoursAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetRuntimeHoursAsync(ByVal inCncName As String, ByVal userState As Object)
        If (Me.GetRuntimeHoursOperationCompleted Is Nothing) Then
            Me.GetRuntimeHoursOperationCompleted = AddressOf Me.OnGetRuntimeHoursOperationCompleted
        End If
        ' Non-blocking read, whose value arrives in GetRuntimeHoursCompleted.
        Me.InvokeAsync("GetRuntimeHours", New Object() {inCncName}, Me.GetRuntimeHoursOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetRuntimeHoursOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetRuntimeHoursCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is wrapped in GetRuntimeHoursCompletedEventArgs so the Integer reaches the
            ' subscriber.
            RaiseEvent GetRuntimeHoursCompleted(Me, New GetRuntimeHoursCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetRuntimeHours", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetRuntimeHours(ByVal inCncName As String, ByVal inValue As Integer)
        ' Overwrites the runtime hours for the named machine.
        Me.Invoke("SetRuntimeHours", New Object() {inCncName, inValue})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetRuntimeHoursAsync(ByVal inCncName As String, ByVal inValue As Integer)
        Me.SetRuntimeHoursAsync(inCncName, inValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetRuntimeHoursAsync(ByVal inCncName As String, ByVal inValue As Integer, ByVal userState As Object)
        If (Me.SetRuntimeHoursOperationCompleted Is Nothing) Then
            Me.SetRuntimeHoursOperationCompleted = AddressOf Me.OnSetRuntimeHoursOperationCompleted
        End If
        ' Same argument order as the blocking SetRuntimeHours.
        Me.InvokeAsync("SetRuntimeHours", New Object() {inCncName, inValue}, Me.SetRuntimeHoursOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetRuntimeHoursOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetRuntimeHoursCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Reports completion of the runtime write without a value.
            RaiseEvent SetRuntimeHoursCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSequence", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSequence(ByVal inCncName As String) As Long
        ' The sequence value is read as a Long from element zero.
        Dim results() As Object = Me.Invoke("GetSequence", New Object() {inCncName})
        ' Example: a reply of 7 arrives as a boxed Long 7 and is returned as 7. CType to any type
        ' other than Long would fail on unboxing.
        Return CType(results(0),Long)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSequenceAsync(ByVal inCncName As String)
        ' Forwards to the two-argument overload with a null user state, so completions of
        ' concurrent calls cannot be told apart by state.
        Me.GetSequenceAsync(inCncName, Nothing)
    End Sub
    
End Class
