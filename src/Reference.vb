' A SOAP client for a web service whose operations each take a CNC name string, together with the
' serializable classes that carry its data. Synchronous calls pass the operation name and an
' argument array to Invoke and cast the first element of the returned array. Asynchronous calls
' first store a completion delegate in a per-operation field, then start the request with
' InvokeAsync. When the request finishes, that delegate wraps the base class's
' InvokeCompletedEventArgs into typed event arguments and raises the matching Completed event, but
' only if a handler is attached. The data classes are plain property bags: XmlSerializer maps each
' public property to an XML element of the same name in the tempuri.org namespace.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DataAccess
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion delegate for the GetIdleReason operation. It stays Nothing until the first
    ''' asynchronous call and is then reused by every later call on this instance.
    ''' </summary>
    Private GetIdleReasonOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Completion delegate for SetIdleReason, created on the first SetIdleReasonAsync call and kept
    ''' for later calls on this instance.
    ''' </summary>
    Private SetIdleReasonOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Completion delegate for GetJob. It follows the same create-once, reuse-afterwards pattern as
    ''' the other operation fields.
    ''' </summary>
    Private GetJobOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Completion delegate for SetJob, filled on the first SetJobAsync call.
    ''' </summary>
    Private SetJobOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Completion delegate for GetLastUpdated, filled on the first GetLastUpdatedAsync call.
    ''' </summary>
    Private GetLastUpdatedOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Completion delegate for GetLink, filled on the first GetLinkAsync call.
    ''' </summary>
    Private GetLinkOperationCompleted As System.Threading.SendOrPostCallback
    
    '''<remarks/>
    Public Event GetIdleReasonCompleted As GetIdleReasonCompletedEventHandler
    
    '''<remarks/>
    Public Event SetIdleReasonCompleted As SetIdleReasonCompletedEventHandler
    
    '''<remarks/>
    Public Event GetJobCompleted As GetJobCompletedEventHandler
    
    '''<remarks/>
    Public Event SetJobCompleted As SetJobCompletedEventHandler
    
    '''<remarks/>
    Public Event GetLastUpdatedCompleted As GetLastUpdatedCompletedEventHandler
    
    '''<remarks/>
    Public Event GetLinkCompleted As GetLinkCompletedEventHandler
    
    '''<remarks/>
    Public Overloads Sub GetIdleReasonAsync(ByVal inCncName As String, ByVal userState As Object)
        ' The delegate is bound only once, so repeated calls reuse one object instead of
        ' allocating a new one each time. Its target is an instance method, so completions always
        ' come back to this proxy.
        If (Me.GetIdleReasonOperationCompleted Is Nothing) Then
            Me.GetIdleReasonOperationCompleted = AddressOf Me.OnGetIdleReasonOperationCompleted
        End If
        ' The array holds the arguments in the service's parameter order. The base class matches
        ' the name string against a SOAP-attributed method of this proxy, so the string must be
        ' kept in step with that method's name. The userState comes back unchanged in the event
        ' arguments, and it is the key CancelAsync uses to find this request.
        Me.InvokeAsync("GetIdleReason", New Object() {inCncName}, Me.GetIdleReasonOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the request finishes, on the context the base class captured when the call
    ''' started. It turns the untyped argument into the typed event for this operation.
    ''' </summary>
    Private Sub OnGetIdleReasonOperationCompleted(ByVal arg As Object)
        ' GetIdleReasonCompletedEvent is the backing delegate that Visual Basic creates for the
        ' event. When no handler is attached it is Nothing, and the result, including any error,
        ' is silently discarded.
        If (Not (Me.GetIdleReasonCompletedEvent) Is Nothing) Then
            ' The base class hands its completion callback an InvokeCompletedEventArgs, so this
            ' cast matches what InvokeAsync delivers.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is handed over; the operation's return value, if any, sits
            ' in element zero. The Error, Cancelled and UserState values are copied from the base
            ' arguments so the handler can tell success, failure and cancellation apart.
            RaiseEvent GetIdleReasonCompleted(Me, New GetIdleReasonCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetIdleReason", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetIdleReason(ByVal inCncName As String, ByVal inValue As String)
        ' Invoke blocks until the response arrives and throws if the service returns a fault or
        ' the transport fails. This operation has no return value, so the returned array is not
        ' read.
        Me.Invoke("SetIdleReason", New Object() {inCncName, inValue})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetIdleReasonAsync(ByVal inCncName As String, ByVal inValue As String)
        ' Forwards with a Nothing userState. The base class keys pending requests by userState, so
        ' a second call made this way while the first is still pending is likely to be rejected.
        Me.SetIdleReasonAsync(inCncName, inValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetIdleReasonAsync(ByVal inCncName As String, ByVal inValue As String, ByVal userState As Object)
        ' Creates the delegate on the first call; later calls reuse the stored one.
        If (Me.SetIdleReasonOperationCompleted Is Nothing) Then
            Me.SetIdleReasonOperationCompleted = AddressOf Me.OnSetIdleReasonOperationCompleted
        End If
        ' The two values are sent in the order the service declares them: the CNC name first, then
        ' the new value.
        Me.InvokeAsync("SetIdleReason", New Object() {inCncName, inValue}, Me.SetIdleReasonOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for SetIdleReason. It raises the event only when at least one handler is
    ''' attached.
    ''' </summary>
    Private Sub OnSetIdleReasonOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetIdleReasonCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Because SetIdleReason returns nothing, the event carries the plain
            ' AsyncCompletedEventArgs with no result. Handlers should check Error and Cancelled
            ' before assuming the value was stored.
            RaiseEvent SetIdleReasonCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetJob", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetJob(ByVal inCncName As String) As String
        ' Element zero of the returned array is the response's return value, already deserialized
        ' to its declared type.
        Dim results() As Object = Me.Invoke("GetJob", New Object() {inCncName})
        ' Casts the boxed result to String. The cast succeeds because the base class deserializes
        ' the result using this method's declared return type.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetJobAsync(ByVal inCncName As String)
        ' Convenience overload that passes Nothing as userState to the two-argument overload.
        Me.GetJobAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetJobAsync(ByVal inCncName As String, ByVal userState As Object)
        ' Binds the completion delegate once per proxy instance.
        If (Me.GetJobOperationCompleted Is Nothing) Then
            Me.GetJobOperationCompleted = AddressOf Me.OnGetJobOperationCompleted
        End If
        ' Sends the single CNC name argument. The completion arrives through
        ' OnGetJobOperationCompleted.
        Me.InvokeAsync("GetJob", New Object() {inCncName}, Me.GetJobOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the base completion data in GetJobCompletedEventArgs. It does nothing if no handler is
    ''' subscribed.
    ''' </summary>
    Private Sub OnGetJobOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetJobCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is passed through whole; element zero holds the job string returned by the
            ' service.
            RaiseEvent GetJobCompleted(Me, New GetJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetJob", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub SetJob(ByVal inCncName As String, ByVal inValue As String)
        ' Sends the name and the new value. It blocks until the service replies and throws on a
        ' SOAP fault.
        Me.Invoke("SetJob", New Object() {inCncName, inValue})
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetJobAsync(ByVal inCncName As String, ByVal inValue As String)
        ' Starts the asynchronous SetJob with a Nothing userState.
        Me.SetJobAsync(inCncName, inValue, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SetJobAsync(ByVal inCncName As String, ByVal inValue As String, ByVal userState As Object)
        ' Creates the completion delegate on first use.
        If (Me.SetJobOperationCompleted Is Nothing) Then
            Me.SetJobOperationCompleted = AddressOf Me.OnSetJobOperationCompleted
        End If
        ' The argument order must match the service signature: CNC name, then value.
        Me.InvokeAsync("SetJob", New Object() {inCncName, inValue}, Me.SetJobOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for SetJob. SetJob returns nothing, so there is no typed result to
    ''' unpack.
    ''' </summary>
    Private Sub OnSetJobOperationCompleted(ByVal arg As Object)
        If (Not (Me.SetJobCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Only the error, cancellation flag and caller state are reported.
            RaiseEvent SetJobCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLastUpdated", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLastUpdated(ByVal inCncName As String) As Date
        ' Sends one argument and reads element zero of the response as the return value.
        Dim results() As Object = Me.Invoke("GetLastUpdated", New Object() {inCncName})
        ' Converts the boxed result to Date. Its kind and offset are whatever XmlSerializer
        ' produced from the response text.
        Return CType(results(0),Date)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetLastUpdatedAsync(ByVal inCncName As String)
        ' Convenience overload with no caller state.
        Me.GetLastUpdatedAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetLastUpdatedAsync(ByVal inCncName As String, ByVal userState As Object)
        ' Binds the completion delegate once.
        If (Me.GetLastUpdatedOperationCompleted Is Nothing) Then
            Me.GetLastUpdatedOperationCompleted = AddressOf Me.OnGetLastUpdatedOperationCompleted
        End If
        ' Starts the request; the result reaches handlers through
        ' GetLastUpdatedCompletedEventArgs.
        Me.InvokeAsync("GetLastUpdated", New Object() {inCncName}, Me.GetLastUpdatedOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Translates the base completion data into the typed GetLastUpdated event.
    ''' </summary>
    Private Sub OnGetLastUpdatedOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetLastUpdatedCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Results array carries the Date return value in element zero.
            RaiseEvent GetLastUpdatedCompleted(Me, New GetLastUpdatedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLink", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLink(ByVal inCncName As String) As LinkStruct
        ' Sends the CNC name and takes element zero of the response as the LinkStruct result.
        Dim results() As Object = Me.Invoke("GetLink", New Object() {inCncName})
        ' LinkStruct declares no properties, so the object returned here carries no values.
        ' XmlSerializer skips any child elements of the response it cannot map.
        Return CType(results(0),LinkStruct)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetLinkAsync(ByVal inCncName As String)
        ' Forwards to the two-argument overload with Nothing as userState.
        Me.GetLinkAsync(inCncName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetLinkAsync(ByVal inCncName As String, ByVal userState As Object)
        ' Creates the completion delegate the first time this operation runs asynchronously.
        If (Me.GetLinkOperationCompleted Is Nothing) Then
            Me.GetLinkOperationCompleted = AddressOf Me.OnGetLinkOperationCompleted
        End If
        ' Starts the request. OnGetLinkOperationCompleted raises GetLinkCompleted when it
        ' finishes.
        Me.InvokeAsync("GetLink", New Object() {inCncName}, Me.GetLinkOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the base completion data into GetLinkCompletedEventArgs.
    ''' </summary>
    Private Sub OnGetLinkOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetLinkCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results is forwarded unchanged; element zero holds the returned LinkStruct.
            RaiseEvent GetLinkCompleted(Me, New GetLinkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        ' Cancels the pending request that was started with this exact userState object. That
        ' request then completes with Cancelled set to True, and its Completed event is still
        ' raised if a handler is attached. Calls made through the overloads without a state
        ' argument were registered with Nothing.
        MyBase.CancelAsync(userState)
    End Sub
    
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        ' Nothing and the String.Empty reference return False before the URL is parsed. Any other
        ' text that is not a valid absolute URI makes the Uri constructor throw.
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            Return false
        End If
        ' Uri fills in the scheme's default port when the URL has none, so Port is always a number
        ' here.
        Dim wsUri As System.Uri = New System.Uri(url)
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            Return true
        End If
        Return false
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class LinkStruct
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class MachineStatus
    Inherits Object
    
    ''' <summary>
    ''' XmlSerializer writes each public property below as an element named exactly after the
    ''' property, in declaration order. Renaming or reordering properties changes the XML this type
    ''' produces and expects.
    ''' </summary>
    Private nameField As String
    
    Private batchField As String
    
    ''' <summary>
    ''' Status uses the RTCncStatusCode type and is serialized as that type's XML representation.
    ''' Values the service sends must map onto that type or deserialization fails.
    ''' </summary>
    Private statusField As RTCncStatusCode
    
    ''' <summary>
    ''' A value type, so when its element is absent from the XML it stays at zero rather than
    ''' Nothing.
    ''' </summary>
    Private currentToolField As Integer
    
    ''' <summary>
    ''' CurrentBlock and CurrentSequence are Long while CurrentTool is Integer. Values outside the
    ''' Integer range from the service would only fit the Long fields.
    ''' </summary>
    Private currentBlockField As Long
    
    Private currentSequenceField As Long
    
    ''' <summary>
    ''' String fields stay Nothing when their element is absent, so readers should allow for Nothing
    ''' as well as an empty string.
    ''' </summary>
    Private jobField As String
    
    Private partIDField As String
    
    ''' <summary>
    ''' The property names in this class are written in capitals, such as PartID and OEE, and XML
    ''' element names are case sensitive. Keep the exact spelling.
    ''' </summary>
    Private partCountField As String
    
    ''' <summary>
    ''' The override, spindle load and related fields use Decimal, whereas TimelineRecord stores its
    ''' feed, rapid and spindle values as Double. Copying between the two types needs an explicit
    ''' conversion.
    ''' </summary>
    Private feedOverrideField As Decimal
    
    Private rapidOverrideField As Decimal
    
    Private spindleOverrideField As Decimal
    
    Private spindleLoadField As Decimal
    
    ''' <summary>
    ''' Date fields default to Date's minimum value when their element is missing. A check against
    ''' that default is the only way to tell "not sent" apart.
    ''' </summary>
    Private lastUpdateField As Date
    
    Private linkURLField As String
    
    Private linkTextField As String
    
    Private pictureURLField As String
    
    ''' <summary>
    ''' Operator fields are all plain text except the login time, which is a Date.
    ''' </summary>
    Private operatorNameField As String
    
    Private operatorEmpNumField As String
    
    ''' <summary>
    ''' Like the other Date fields, this one is exchanged in the XML date-time format that
    ''' XmlSerializer produces.
    ''' </summary>
    Private operatorLoginTimeField As Date
    
    Private machineModeField As String
    
    Private machineModeBeganField As Date
    
    Private idleReasonField As String
    
    Private statusLastChangedField As Date
    
    ''' <summary>
    ''' An Integer, so a missing element reads as zero.
    ''' </summary>
    Private partsPerCycleField As Integer
    
    Private alarmsField As String
    
    ''' <summary>
    ''' Custom1 to Custom3 are free-form strings; CustomDouble and CustomNumber are their numeric
    ''' counterparts.
    ''' </summary>
    Private custom1Field As String
    
    Private custom2Field As String
    
    Private custom3Field As String
    
    Private customDoubleField As Double
    
    Private customNumberField As Integer
    
    Private watchedValuesField As String
    
    ''' <summary>
    ''' Runtime and power-on time are each split into an Integer minutes field and a Long hours
    ''' field. Both are sent independently, and nothing here keeps them consistent with each other.
    ''' </summary>
    Private runtimeMinutesField As Integer
    
    Private runtimeHoursField As Long
    
    Private powerOnMinutesField As Integer
    
    Private powerOnHoursField As Long
    
    Private diagnosticsField As String
    
    ''' <summary>
    ''' OEE and its three component fields are Doubles. The code puts no range on them, so any scale
    ''' the service uses passes through unchanged.
    ''' </summary>
    Private oEEField As Double
    
    Private oEE_PerformanceField As Double
    
    Private oEE_AvailabilityField As Double
    
    Private oEE_QualityField As Double
    
    Private unknownPercentField As Double
    
    Private percentCompleteField As Double
    
    ''' <summary>
    ''' Boolean fields default to False when absent, which is indistinguishable from an explicit
    ''' False.
    ''' </summary>
    Private availableField As Boolean
    
    Private unavailableReasonField As String
    
    ''' <summary>
    ''' MapLeft through MapRotation are six Integers that travel together as separate elements. No
    ''' relation between them is enforced here.
    ''' </summary>
    Private mapLeftField As Integer
    
    Private mapTopField As Integer
    
    Private mapWidthField As Integer
    
    Private mapHeightField As Integer
    
    Private mapPageField As Integer
    
    Private mapRotationField As Integer
    
    ''' <summary>
    ''' Two part counters are kept as Integers, separate from PartCount, which is a String.
    ''' </summary>
    Private machinePermPartCountField As Integer
    
    Private machineResettablePartCountField As Integer
    
    Private maxObservedLoadField As Integer
    
    ''' <summary>
    ''' Serial is a Long, wider than the neighbouring Integer counters.
    ''' </summary>
    Private serialField As Long
    
    ''' <summary>
    ''' Stored and sent as given; this class does not change it.
    ''' </summary>
    Private emailSentField As Boolean
    
    Private batchQtyField As Integer
    
    ''' <summary>
    ''' ProjectedRuntime and CycleRunSecs are Longs; the code attaches no unit to ProjectedRuntime.
    ''' </summary>
    Private projectedRuntimeField As Long
    
    Private messageField As String
    
    Private cycleStartedField As Date
    
    Private statusCategoryChangedField As Date
    
    ''' <summary>
    ''' Grouping and program-description strings pass through as text without validation.
    ''' </summary>
    Private viewGroupField As String
    
    Private mainProgNameField As String
    
    Private mainProgCommentField As String
    
    ''' <summary>
    ''' The main-program and sub-program sequence numbers are Integers, whereas CurrentSequence is a
    ''' Long.
    ''' </summary>
    Private mainProgSequenceField As Integer
    
    Private subProgNameField As String
    
    Private subProgCommentField As String
    
    Private subProgSequenceField As Integer
    
    Private cycleRunSecsField As Long
    
    ''' <summary>
    ''' ServerTime is carried like any other Date; this class does not compare it with the local
    ''' clock.
    ''' </summary>
    Private serverTimeField As Date
    
    Private idleReasonStartedField As Date
    
    '''<remarks/>
    Public Property Name() As String
        Get
            ' Every accessor here returns or replaces its backing field with no checks, so
            ' validation has to happen in the calling code.
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Batch() As String
        Get
            Return Me.batchField
        End Get
        Set
            Me.batchField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Status() As RTCncStatusCode
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CurrentTool() As Integer
        Get
            Return Me.currentToolField
        End Get
        Set
            Me.currentToolField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CurrentBlock() As Long
        Get
            Return Me.currentBlockField
        End Get
        Set
            Me.currentBlockField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CurrentSequence() As Long
        Get
            Return Me.currentSequenceField
        End Get
        Set
            Me.currentSequenceField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Job() As String
        Get
            Return Me.jobField
        End Get
        Set
            Me.jobField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PartID() As String
        Get
            Return Me.partIDField
        End Get
        Set
            Me.partIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PartCount() As String
        Get
            ' PartCount is a String, so numeric handling of it is up to the caller.
            Return Me.partCountField
        End Get
        Set
            Me.partCountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FeedOverride() As Decimal
        Get
            Return Me.feedOverrideField
        End Get
        Set
            Me.feedOverrideField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RapidOverride() As Decimal
        Get
            Return Me.rapidOverrideField
        End Get
        Set
            Me.rapidOverrideField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SpindleOverride() As Decimal
        Get
            Return Me.spindleOverrideField
        End Get
        Set
            Me.spindleOverrideField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SpindleLoad() As Decimal
        Get
            Return Me.spindleLoadField
        End Get
        Set
            Me.spindleLoadField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LastUpdate() As Date
        Get
            Return Me.lastUpdateField
        End Get
        Set
            Me.lastUpdateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LinkURL() As String
        Get
            Return Me.linkURLField
        End Get
        Set
            Me.linkURLField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LinkText() As String
        Get
            Return Me.linkTextField
        End Get
        Set
            Me.linkTextField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PictureURL() As String
        Get
            Return Me.pictureURLField
        End Get
        Set
            Me.pictureURLField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OperatorName() As String
        Get
            Return Me.operatorNameField
        End Get
        Set
            Me.operatorNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OperatorEmpNum() As String
        Get
            Return Me.operatorEmpNumField
        End Get
        Set
            Me.operatorEmpNumField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OperatorLoginTime() As Date
        Get
            Return Me.operatorLoginTimeField
        End Get
        Set
            Me.operatorLoginTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MachineMode() As String
        Get
            Return Me.machineModeField
        End Get
        Set
            Me.machineModeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MachineModeBegan() As Date
        Get
            Return Me.machineModeBeganField
        End Get
        Set
            Me.machineModeBeganField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IdleReason() As String
        Get
            Return Me.idleReasonField
        End Get
        Set
            Me.idleReasonField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property StatusLastChanged() As Date
        Get
            Return Me.statusLastChangedField
        End Get
        Set
            Me.statusLastChangedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PartsPerCycle() As Integer
        Get
            Return Me.partsPerCycleField
        End Get
        Set
            Me.partsPerCycleField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Alarms() As String
        Get
            Return Me.alarmsField
        End Get
        Set
            Me.alarmsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Custom1() As String
        Get
            Return Me.custom1Field
        End Get
        Set
            Me.custom1Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Custom2() As String
        Get
            Return Me.custom2Field
        End Get
        Set
            Me.custom2Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Custom3() As String
        Get
            Return Me.custom3Field
        End Get
        Set
            Me.custom3Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CustomDouble() As Double
        Get
            Return Me.customDoubleField
        End Get
        Set
            Me.customDoubleField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CustomNumber() As Integer
        Get
            Return Me.customNumberField
        End Get
        Set
            Me.customNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property WatchedValues() As String
        Get
            Return Me.watchedValuesField
        End Get
        Set
            Me.watchedValuesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RuntimeMinutes() As Integer
        Get
            Return Me.runtimeMinutesField
        End Get
        Set
            Me.runtimeMinutesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RuntimeHours() As Long
        Get
            Return Me.runtimeHoursField
        End Get
        Set
            Me.runtimeHoursField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PowerOnMinutes() As Integer
        Get
            Return Me.powerOnMinutesField
        End Get
        Set
            Me.powerOnMinutesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PowerOnHours() As Long
        Get
            Return Me.powerOnHoursField
        End Get
        Set
            Me.powerOnHoursField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Diagnostics() As String
        Get
            Return Me.diagnosticsField
        End Get
        Set
            Me.diagnosticsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OEE() As Double
        Get
            Return Me.oEEField
        End Get
        Set
            Me.oEEField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OEE_Performance() As Double
        Get
            Return Me.oEE_PerformanceField
        End Get
        Set
            Me.oEE_PerformanceField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OEE_Availability() As Double
        Get
            Return Me.oEE_AvailabilityField
        End Get
        Set
            Me.oEE_AvailabilityField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OEE_Quality() As Double
        Get
            Return Me.oEE_QualityField
        End Get
        Set
            Me.oEE_QualityField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property UnknownPercent() As Double
        Get
            Return Me.unknownPercentField
        End Get
        Set
            Me.unknownPercentField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PercentComplete() As Double
        Get
            Return Me.percentCompleteField
        End Get
        Set
            Me.percentCompleteField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Available() As Boolean
        Get
            Return Me.availableField
        End Get
        Set
            Me.availableField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property UnavailableReason() As String
        Get
            Return Me.unavailableReasonField
        End Get
        Set
            Me.unavailableReasonField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MapLeft() As Integer
        Get
            Return Me.mapLeftField
        End Get
        Set
            Me.mapLeftField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MapTop() As Integer
        Get
            Return Me.mapTopField
        End Get
        Set
            Me.mapTopField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MapWidth() As Integer
        Get
            Return Me.mapWidthField
        End Get
        Set
            Me.mapWidthField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MapHeight() As Integer
        Get
            Return Me.mapHeightField
        End Get
        Set
            Me.mapHeightField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MapPage() As Integer
        Get
            Return Me.mapPageField
        End Get
        Set
            Me.mapPageField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MapRotation() As Integer
        Get
            Return Me.mapRotationField
        End Get
        Set
            Me.mapRotationField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MachinePermPartCount() As Integer
        Get
            Return Me.machinePermPartCountField
        End Get
        Set
            Me.machinePermPartCountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MachineResettablePartCount() As Integer
        Get
            Return Me.machineResettablePartCountField
        End Get
        Set
            Me.machineResettablePartCountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MaxObservedLoad() As Integer
        Get
            Return Me.maxObservedLoadField
        End Get
        Set
            Me.maxObservedLoadField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Serial() As Long
        Get
            Return Me.serialField
        End Get
        Set
            Me.serialField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EmailSent() As Boolean
        Get
            Return Me.emailSentField
        End Get
        Set
            Me.emailSentField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BatchQty() As Integer
        Get
            Return Me.batchQtyField
        End Get
        Set
            Me.batchQtyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ProjectedRuntime() As Long
        Get
            Return Me.projectedRuntimeField
        End Get
        Set
            Me.projectedRuntimeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Message() As String
        Get
            Return Me.messageField
        End Get
        Set
            Me.messageField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CycleStarted() As Date
        Get
            Return Me.cycleStartedField
        End Get
        Set
            Me.cycleStartedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property StatusCategoryChanged() As Date
        Get
            Return Me.statusCategoryChangedField
        End Get
        Set
            Me.statusCategoryChangedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ViewGroup() As String
        Get
            Return Me.viewGroupField
        End Get
        Set
            Me.viewGroupField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MainProgName() As String
        Get
            Return Me.mainProgNameField
        End Get
        Set
            Me.mainProgNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MainProgComment() As String
        Get
            Return Me.mainProgCommentField
        End Get
        Set
            Me.mainProgCommentField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MainProgSequence() As Integer
        Get
            Return Me.mainProgSequenceField
        End Get
        Set
            Me.mainProgSequenceField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubProgName() As String
        Get
            Return Me.subProgNameField
        End Get
        Set
            Me.subProgNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubProgComment() As String
        Get
            Return Me.subProgCommentField
        End Get
        Set
            Me.subProgCommentField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubProgSequence() As Integer
        Get
            Return Me.subProgSequenceField
        End Get
        Set
            Me.subProgSequenceField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CycleRunSecs() As Long
        Get
            Return Me.cycleRunSecsField
        End Get
        Set
            Me.cycleRunSecsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ServerTime() As Date
        Get
            Return Me.serverTimeField
        End Get
        Set
            Me.serverTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IdleReasonStarted() As Date
        Get
            Return Me.idleReasonStartedField
        End Get
        Set
            Me.idleReasonStartedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class TimelineRecord
    Inherits Object
    
    ''' <summary>
    ''' The property names in this class are lower case, and the XML element names follow them
    ''' exactly. Because XML is case-sensitive, "status" here and "Status" in MachineStatus are
    ''' different elements.
    ''' </summary>
    Private momentField As Date
    
    ''' <summary>
    ''' cyclestart and cyclefinish are independent Dates. Nothing requires the finish to be later
    ''' than the start.
    ''' </summary>
    Private cyclestartField As Date
    
    Private cyclefinishField As Date
    
    ''' <summary>
    ''' Uses the same RTCncStatusCode type as MachineStatus.Status, so status values can be copied
    ''' between the two classes directly.
    ''' </summary>
    Private statusField As RTCncStatusCode
    
    Private idlereasonField As String
    
    Private modeField As String
    
    Private jobField As String
    
    ''' <summary>
    ''' feed, rapid and spindle are Doubles, not the Decimals used by MachineStatus.
    ''' </summary>
    Private feedField As Double
    
    Private rapidField As Double
    
    Private spindleField As Double
    
    ''' <summary>
    ''' A missing string element leaves the field as Nothing.
    ''' </summary>
    Private operatornameField As String
    
    Private partidField As String
    
    '''<remarks/>
    Public Property moment() As Date
        Get
            ' The accessors hold no logic; the instance is filled field by field during
            ' deserialization.
            Return Me.momentField
        End Get
        Set
            Me.momentField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property cyclestart() As Date
        Get
            Return Me.cyclestartField
        End Get
        Set
            Me.cyclestartField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property cyclefinish() As Date
        Get
            Return Me.cyclefinishField
        End Get
        Set
            Me.cyclefinishField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property status() As RTCncStatusCode
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property idlereason() As String
        Get
            Return Me.idlereasonField
        End Get
        Set
            Me.idlereasonField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property mode() As String
        Get
            Return Me.modeField
        End Get
        Set
            Me.modeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property job() As String
        Get
            Return Me.jobField
        End Get
        Set
            Me.jobField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property feed() As Double
        Get
            Return Me.feedField
        End Get
        Set
            Me.feedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property rapid() As Double
        Get
            Return Me.rapidField
        End Get
        Set
            Me.rapidField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property spindle() As Double
        Get
            Return Me.spindleField
        End Get
        Set
            Me.spindleField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property operatorname() As String
        Get
            Return Me.operatornameField
        End Get
        Set
            Me.operatornameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property partid() As String
        Get
            Return Me.partidField
        End Get
        Set
            Me.partidField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class PartRejectionEntry
    Inherits Object
    
    ''' <summary>
    ''' Element names follow the property casing, for example "CNC" and "CDID". The names must be
    ''' kept exactly for the service to recognise them.
    ''' </summary>
    Private cNCField As String
    
    Private partIDField As String
    
    ''' <summary>
    ''' CDID is a Long while the two counts below are Integers.
    ''' </summary>
    Private cDIDField As Long
    
    ''' <summary>
    ''' PartCount and RejectedCount are stored separately. Nothing here keeps RejectedCount within
    ''' PartCount.
    ''' </summary>
    Private partCountField As Integer
    
    Private rejectedCountField As Integer
    
    Private rejectedReasonField As String
    
    ''' <summary>
    ''' StartDate and FinishDate are not checked against each other.
    ''' </summary>
    Private startDateField As Date
    
    Private finishDateField As Date
    
    '''<remarks/>
    Public Property CNC() As String
        Get
            Return Me.cNCField
        End Get
        Set
            Me.cNCField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PartID() As String
        Get
            Return Me.partIDField
        End Get
        Set
            Me.partIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CDID() As Long
        Get
            Return Me.cDIDField
        End Get
        Set
            Me.cDIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PartCount() As Integer
        Get
            Return Me.partCountField
        End Get
        Set
            Me.partCountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RejectedCount() As Integer
        Get
            Return Me.rejectedCountField
        End Get
        Set
            Me.rejectedCountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RejectedReason() As String
        Get
            Return Me.rejectedReasonField
        End Get
        Set
            Me.rejectedReasonField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property StartDate() As Date
        Get
            Return Me.startDateField
        End Get
        Set
            Me.startDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FinishDate() As Date
        Get
            Return Me.finishDateField
        End Get
        Set
            Me.finishDateField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ParameterListItem
    Inherits Object
    
    ''' <summary>
    ''' An Address, Value and Path triple. It has the same shape as SettingListItem but is a
    ''' separate XML type, so one cannot be deserialized as the other.
    ''' </summary>
    Private addressField As String
    
    ''' <summary>
    ''' The value is always text, whatever the kind of data at the address.
    ''' </summary>
    Private valueField As String
    
    ''' <summary>
    ''' Path is an Integer and is zero when its element is absent.
    ''' </summary>
    Private pathField As Integer
    
    '''<remarks/>
    Public Property Address() As String
        Get
            Return Me.addressField
        End Get
        Set
            Me.addressField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Path() As Integer
        Get
            Return Me.pathField
        End Get
        Set
            Me.pathField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class SettingListItem2
    Inherits Object
    
    ''' <summary>
    ''' Extends the SettingListItem shape with the CNC name, an update time, a WatchAction of type
    ''' EventActions and a description. It is still a separate XML type.
    ''' </summary>
    Private cncNameField As String
    
    Private addressField As String
    
    Private valueField As String
    
    ''' <summary>
    ''' When this field is missing from the XML, it holds Date's default value.
    ''' </summary>
    Private valueUpdatedField As Date
    
    ''' <summary>
    ''' Serialized as the XML form of EventActions; the service's values must map onto that type or
    ''' deserialization fails.
    ''' </summary>
    Private watchActionField As EventActions
    
    Private descriptionField As String
    
    ''' <summary>
    ''' Path is declared last here, so it is written after the other elements.
    ''' </summary>
    Private pathField As Integer
    
    '''<remarks/>
    Public Property CncName() As String
        Get
            Return Me.cncNameField
        End Get
        Set
            Me.cncNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Address() As String
        Get
            Return Me.addressField
        End Get
        Set
            Me.addressField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ValueUpdated() As Date
        Get
            Return Me.valueUpdatedField
        End Get
        Set
            Me.valueUpdatedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property WatchAction() As EventActions
        Get
            Return Me.watchActionField
        End Get
        Set
            Me.watchActionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Path() As Integer
        Get
            Return Me.pathField
        End Get
        Set
            Me.pathField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class SettingListItem
    Inherits Object
    
    ''' <summary>
    ''' The same three members as ParameterListItem, but under its own type name in the tempuri.org
    ''' namespace.
    ''' </summary>
    Private addressField As String
    
    Private valueField As String
    
    ''' <summary>
    ''' Path defaults to zero when absent.
    ''' </summary>
    Private pathField As Integer
    
    '''<remarks/>
    Public Property Address() As String
        Get
            Return Me.addressField
        End Get
        Set
            Me.addressField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Path() As Integer
        Get
            Return Me.pathField
        End Get
        Set
            Me.pathField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class ToolOffsetListItem
    Inherits Object
    
    ''' <summary>
    ''' Type and Tool are strings, so tool identifiers travel as text rather than numbers.
    ''' </summary>
    Private typeField As String
    
    Private toolField As String
    
    ''' <summary>
    ''' The offset value is a Double, unlike the string Value in the setting types.
    ''' </summary>
    Private valueField As Double
    
    ''' <summary>
    ''' Updated defaults to Date's minimum when not sent.
    ''' </summary>
    Private updatedField As Date
    
    ''' <summary>
    ''' Path is an Integer, as in the other list-item types.
    ''' </summary>
    Private pathField As Integer
    
    '''<remarks/>
    Public Property Type() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Tool() As String
        Get
            Return Me.toolField
        End Get
        Set
            Me.toolField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Value() As Double
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Updated() As Date
        Get
            Return Me.updatedField
        End Get
        Set
            Me.updatedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Path() As Integer
        Get
            Return Me.pathField
        End Get
        Set
            Me.pathField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class WorkpieceOffsetListItem
    Inherits Object
    
    ''' <summary>
    ''' Same layout as ToolOffsetListItem, except that Axis takes the place of Tool. The element
    ''' names differ, so the two types cannot be swapped on the wire.
    ''' </summary>
    Private typeField As String
    
    Private axisField As String
    
    ''' <summary>
    ''' The offset value is a Double.
    ''' </summary>
    Private valueField As Double
    
    ''' <summary>
    ''' Updated is a Date that stays at its default when the service omits it.
    ''' </summary>
    Private updatedField As Date
    
    ''' <summary>
    ''' Path defaults to zero when absent.
    ''' </summary>
    Private pathField As Integer
    
    '''<remarks/>
    Public Property Type() As String
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Axis() As String
        Get
            Return Me.axisField
        End Get
        Set
            Me.axisField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Value() As Double
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Updated() As Date
        Get
            Return Me.updatedField
        End Get
        Set
            Me.updatedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Path() As Integer
        Get
            Return Me.pathField
        End Get
        Set
            Me.pathField = value
        End Set
    End Property
End Class
