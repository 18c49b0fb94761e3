' Declares the record types and asynchronous-result types that a web service client exchanges with
' its service. The three record classes are plain property bags over private backing fields.
' XmlSerializer reads and writes them through their public properties, and nothing checks values
' or links one value to another. Each CompletedEventArgs class wraps the object array of one
' finished call: code in this assembly builds it through the Friend constructor with the results,
' any exception, the cancel flag and the caller's state, and a handler then reads Result. Every
' Result getter first calls RaiseExceptionIfNecessary, so a failed or cancelled call throws at
' that point, and only then converts a fixed slot of the array to the declared type.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' One variable record carried across the service boundary. The XmlType attribute puts it in the
''' service's XML namespace, its public read/write properties become the XML elements, and
''' SerializableAttribute also lets runtime serialization copy its private fields.
''' GetVariablesCompletedEventArgs returns an array of these and GetVariableCompletedEventArgs
''' returns one. Each setter stores what it is given without checks, so callers own every
''' consistency rule between the values.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class VariableListItem
    
    ''' <summary>
    ''' Backing fields take their property's name plus a Field suffix. XmlSerializer ignores private
    ''' fields and goes through the properties, but runtime serialization stores fields by name, so
    ''' renaming a field breaks data saved that way even though the XML output stays the same.
    ''' </summary>
    Private instanceField As Integer
    
    Private addressField As Integer
    
    ''' <summary>
    ''' A Double can't be Nothing, so an item whose Value was never set reads 0, the same as a real
    ''' zero.
    ''' </summary>
    Private valueField As Double
    
    ''' <summary>
    ''' Starts at Date.MinValue until set, and XmlSerializer writes it as an xs:dateTime element.
    ''' </summary>
    Private valueUpdatedField As Date
    
    ''' <summary>
    ''' Starts as Nothing; XmlSerializer leaves out the element for a Nothing string, so the value
    ''' reads back as Nothing and not as an empty string.
    ''' </summary>
    Private descriptionField As String
    
    Private watchTypeField As VariableWatchType
    
    Private watchActionField As EventActions
    
    ''' <summary>
    ''' WatchMin and WatchMax are never compared here: setting WatchMin to 10 and WatchMax to 5
    ''' stores both unchanged.
    ''' </summary>
    Private watchMinField As Double
    
    Private watchMaxField As Double
    
    ''' <summary>
    ''' ConditionMet and ActionPerformed are independent flags that both start False; setting one
    ''' never changes the other.
    ''' </summary>
    Private conditionMetField As Boolean
    
    Private actionPerformedField As Boolean
    
    ''' <summary>
    ''' Any Integer is accepted, including zero and negative values.
    ''' </summary>
    Private thresholdMinutesField As Integer
    
    ''' <summary>
    ''' Path and Axis are Short, -32768 to 32767. A caller assigning an Integer such as 40000 gets
    ''' OverflowException from the conversion before this setter runs.
    ''' </summary>
    Private pathField As Short
    
    Private axisField As Short
    
    ''' <summary>
    ''' Until set, this holds the VariableTypes member whose value is zero.
    ''' </summary>
    Private varTypeField As VariableTypes
    
    Public Property Instance() As Integer
        Get
            Return Me.instanceField
        End Get
        Set
            Me.instanceField = value
        End Set
    End Property
    
    Public Property Address() As Integer
        Get
            Return Me.addressField
        End Get
        Set
            Me.addressField = value
        End Set
    End Property
    
    Public Property Value() As Double
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Kept apart from Value: setting Value leaves ValueUpdated as it was, so code that changes one
    ''' has to set the other itself.
    ''' </summary>
    Public Property ValueUpdated() As Date
        Get
            Return Me.valueUpdatedField
        End Get
        Set
            Me.valueUpdatedField = value
        End Set
    End Property
    
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    Public Property WatchType() As VariableWatchType
        Get
            Return Me.watchTypeField
        End Get
        Set
            Me.watchTypeField = value
        End Set
    End Property
    
    Public Property WatchAction() As EventActions
        Get
            Return Me.watchActionField
        End Get
        Set
            Me.watchActionField = value
        End Set
    End Property
    
    Public Property WatchMin() As Double
        Get
            Return Me.watchMinField
        End Get
        Set
            Me.watchMinField = value
        End Set
    End Property
    
    Public Property WatchMax() As Double
        Get
            Return Me.watchMaxField
        End Get
        Set
            Me.watchMaxField = value
        End Set
    End Property
    
    Public Property ConditionMet() As Boolean
        Get
            Return Me.conditionMetField
        End Get
        Set
            Me.conditionMetField = value
        End Set
    End Property
    
    Public Property ActionPerformed() As Boolean
        Get
            Return Me.actionPerformedField
        End Get
        Set
            Me.actionPerformedField = value
        End Set
    End Property
    
    Public Property ThresholdMinutes() As Integer
        Get
            Return Me.thresholdMinutesField
        End Get
        Set
            Me.thresholdMinutesField = value
        End Set
    End Property
    
    Public Property Path() As Short
        Get
            Return Me.pathField
        End Get
        Set
            Me.pathField = value
        End Set
    End Property
    
    Public Property Axis() As Short
        Get
            Return Me.axisField
        End Get
        Set
            Me.axisField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Inside this class the name VarType binds to this property, so the Visual Basic VarType
    ''' function would need its full name, Microsoft.VisualBasic.Information.VarType, if used here.
    ''' </summary>
    Public Property VarType() As VariableTypes
        Get
            Return Me.varTypeField
        End Get
        Set
            Me.varTypeField = value
        End Set
    End Property
End Class

''' <summary>
''' A bit record exchanged over XML the same way as VariableListItem. Here Address is a String, so
''' an address travels as text with no format check. GetPmcBitsCompletedEventArgs returns arrays of
''' these and GetPmcBitCompletedEventArgs returns one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class PmcBitListItem
    
    ''' <summary>
    ''' Starts as Nothing and nothing here requires it to be set, so readers of CncName must allow
    ''' for Nothing.
    ''' </summary>
    Private cncNameField As String
    
    Private addressField As String
    
    Private bitOnField As Boolean
    
    Private descriptionField As String
    
    ''' <summary>
    ''' BitOnUpdated is separate from BitOn, as ValueUpdated is from Value: changing BitOn leaves
    ''' the timestamp alone.
    ''' </summary>
    Private bitOnUpdatedField As Date
    
    ''' <summary>
    ''' PmcBitWatchType is a separate enum from the one VariableListItem uses for WatchType.
    ''' WatchAction uses EventActions in all three record classes.
    ''' </summary>
    Private watchTypeField As PmcBitWatchType
    
    Private watchActionField As EventActions
    
    Private conditionMetField As Boolean
    
    Private actionPerformedField As Boolean
    
    Private thresholdMinutesField As Integer
    
    ''' <summary>
    ''' Declared last here but first in VariableListItem, and in both it is an Integer that defaults
    ''' to 0.
    ''' </summary>
    Private instanceField As Integer
    
    Public Property CncName() As String
        Get
            Return Me.cncNameField
        End Get
        Set
            Me.cncNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A String here, against an Integer Address in VariableListItem, so the two Address properties
    ''' can't be compared or copied without a conversion.
    ''' </summary>
    Public Property Address() As String
        Get
            Return Me.addressField
        End Get
        Set
            Me.addressField = value
        End Set
    End Property
    
    Public Property BitOn() As Boolean
        Get
            Return Me.bitOnField
        End Get
        Set
            Me.bitOnField = value
        End Set
    End Property
    
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    Public Property BitOnUpdated() As Date
        Get
            Return Me.bitOnUpdatedField
        End Get
        Set
            Me.bitOnUpdatedField = value
        End Set
    End Property
    
    Public Property WatchType() As PmcBitWatchType
        Get
            Return Me.watchTypeField
        End Get
        Set
            Me.watchTypeField = value
        End Set
    End Property
    
    Public Property WatchAction() As EventActions
        Get
            Return Me.watchActionField
        End Get
        Set
            Me.watchActionField = value
        End Set
    End Property
    
    Public Property ConditionMet() As Boolean
        Get
            Return Me.conditionMetField
        End Get
        Set
            Me.conditionMetField = value
        End Set
    End Property
    
    Public Property ActionPerformed() As Boolean
        Get
            Return Me.actionPerformedField
        End Get
        Set
            Me.actionPerformedField = value
        End Set
    End Property
    
    Public Property ThresholdMinutes() As Integer
        Get
            Return Me.thresholdMinutesField
        End Get
        Set
            Me.thresholdMinutesField = value
        End Set
    End Property
    
    Public Property Instance() As Integer
        Get
            Return Me.instanceField
        End Get
        Set
            Me.instanceField = value
        End Set
    End Property
End Class

''' <summary>
''' An alarm record exchanged over XML like the other two. It has two action fields, WatchAction and
''' WatchClearedAction, and no watch type. GetAlarmsCompletedEventArgs returns arrays of these.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
Public Class AlarmListItem
    
    ''' <summary>
    ''' Held as text, so leading zeros or non-digit characters in an alarm number keep their exact
    ''' form.
    ''' </summary>
    Private numberField As String
    
    Private textField As String
    
    ''' <summary>
    ''' Starts at Date.MinValue. Active is a separate flag and is not derived from this time.
    ''' </summary>
    Private startedField As Date
    
    Private descriptionField As String
    
    Private watchActionField As EventActions
    
    ''' <summary>
    ''' Separate from watchActionField, and both start at the zero-valued member of EventActions
    ''' until set.
    ''' </summary>
    Private watchClearedActionField As EventActions
    
    Private activeField As Boolean
    
    Private typeField As AlarmType
    
    ''' <summary>
    ''' A 64-bit Long, written by XmlSerializer as xs:long, so IDs above Integer.MaxValue fit here.
    ''' </summary>
    Private idField As Long
    
    Private actionPerformedField As Boolean
    
    Private thresholdMinutesField As Integer
    
    Public Property Number() As String
        Get
            Return Me.numberField
        End Get
        Set
            Me.numberField = value
        End Set
    End Property
    
    Public Property Text() As String
        Get
            Return Me.textField
        End Get
        Set
            Me.textField = value
        End Set
    End Property
    
    Public Property Started() As Date
        Get
            Return Me.startedField
        End Get
        Set
            Me.startedField = value
        End Set
    End Property
    
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    Public Property WatchAction() As EventActions
        Get
            Return Me.watchActionField
        End Get
        Set
            Me.watchActionField = value
        End Set
    End Property
    
    Public Property WatchClearedAction() As EventActions
        Get
            Return Me.watchClearedActionField
        End Get
        Set
            Me.watchClearedActionField = value
        End Set
    End Property
    
    Public Property Active() As Boolean
        Get
            Return Me.activeField
        End Get
        Set
            Me.activeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A property named Type is legal in Visual Basic, so Type here means this member and not
    ''' System.Type.
    ''' </summary>
    Public Property Type() As AlarmType
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    Public Property ID() As Long
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
    
    Public Property ActionPerformed() As Boolean
        Get
            Return Me.actionPerformedField
        End Get
        Set
            Me.actionPerformedField = value
        End Set
    End Property
    
    Public Property ThresholdMinutes() As Integer
        Get
            Return Me.thresholdMinutesField
        End Get
        Set
            Me.thresholdMinutesField = value
        End Set
    End Property
End Class

''' <summary>
''' Result of one finished call, wrapped for a handler. The base class keeps Error, Cancelled and
''' UserState, and this class adds only the returned object array. Every other args class below
''' follows this layout with a different Result type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetMessageCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The values the call returned, in order; Result reads only slot 0. The caller's array is
    ''' stored as the same reference, so later changes to that array change what Result returns.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly can create these args.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base constructor records the exception, the cancel flag and the user state, which
        ' RaiseExceptionIfNecessary reads later.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' Throws TargetInvocationException wrapping Error when an exception was recorded, and
            ' otherwise InvalidOperationException when Cancelled is True. The cast below therefore
            ' runs only for a call that completed normally.
            Me.RaiseExceptionIfNecessary
            ' Uses the Visual Basic String conversion: Nothing stays Nothing and a boxed 5 becomes
            ' "5". A results array that is Nothing or empty makes this line throw instead.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' String result, the same as GetMessageCompletedEventArgs. Nothing is cached, so each read of
''' Result repeats the error check and the conversion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetModeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Result returns slot 0 as OperationModes, and the cast doesn't check that the number names a
''' defined member, so an undefined value comes through unchanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetOperationModeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As OperationModes
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),OperationModes)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetModeStartTimeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A Nothing in slot 0 comes back as Date.MinValue and not as an error, so Result alone can't
    ''' tell a missing time from that value.
    ''' </summary>
    Public ReadOnly Property Result() As Date
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Date)
        End Get
    End Property
End Class

''' <summary>
''' Integer conversion follows Visual Basic rules: a boxed 12 gives 12, Nothing gives 0, and a boxed
''' Long above Integer.MaxValue throws OverflowException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetPartCountCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Same body as GetPartCountCompletedEventArgs and GetResettableCountCompletedEventArgs. All three
''' inherit AsyncCompletedEventArgs directly, so none can be passed where another is expected.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetPermPartCountCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' The Integer is returned as given: no range check, so zero or negative counts reach the handler
''' unchanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetResettableCountCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Double result: Nothing in slot 0 gives 0.0, and a boxed Integer 7 gives 7.0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSpindleLoadCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Double
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Double)
        End Get
    End Property
End Class

''' <summary>
''' The identifier comes back as text and can be Nothing when slot 0 is Nothing, so comparisons on
''' it must allow for that.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetPartIdCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' No range check here, so a count of zero or less reaches the handler as it arrived.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetPartsPerCycleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' No clamping: a slot value of 120.5 or -3 is returned as is, and nothing here holds it to a 0 to
''' 100 range.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetPercentCompleteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Double
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Double)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetPowerOnHoursCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Converting to Integer rounds and does not truncate: a boxed Double 3.6 in slot 0 would come
    ''' back as 4.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' A Long result, so values above Integer.MaxValue (2147483647) fit; Nothing in slot 0 gives 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetProjectedRuntimeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Long
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

''' <summary>
''' Like the other value-type results, this one can't be Nothing, so a failed call shows up only as
''' an exception from Result, never as a special value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetRapidOverrideCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Double
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Double)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as GetPowerOnHoursCompletedEventArgs; only the type name tells the two results apart.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetRuntimeHoursCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Long result read from slot 0, converted with Visual Basic rules as in
''' GetProjectedRuntimeCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSequenceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Long
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

''' <summary>
''' Double result with the same conversion and no-range rule as GetRapidOverrideCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSpindleOverrideCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Double
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Double)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetStatusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Result returns slot 0 as RTCncStatusCode and, like the other enum result, does not check it
    ''' against the defined members.
    ''' </summary>
    Public ReadOnly Property Result() As RTCncStatusCode
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),RTCncStatusCode)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetStatusLastChangedCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Date result; Nothing in slot 0 gives Date.MinValue, the same as
    ''' GetModeStartTimeCompletedEventArgs.
    ''' </summary>
    Public ReadOnly Property Result() As Date
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Date)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetToolCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Integer result with no range check, so any number in slot 0 reaches the handler.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetUnavailableReasonCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Text result that can be Nothing; an empty reply and a missing one differ only as "" against
    ''' Nothing.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' An array result is a reference cast and not a conversion: Nothing passes through, an empty array
''' stays empty, and anything other than a String array throws InvalidCastException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetWatchedValuesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String()
        Get
            Me.RaiseExceptionIfNecessary
            ' Hands out the array held in slot 0 itself, so changes one handler makes to its
            ' elements are seen by every later reader of Result.
            Return CType(Me.results(0),String())
        End Get
    End Property
End Class

''' <summary>
''' Returns the AlarmListItem records defined above as an array, cast from slot 0 by reference.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetAlarmsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As AlarmListItem()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),AlarmListItem())
        End Get
    End Property
End Class

''' <summary>
''' Array of PmcBitListItem records. An empty array means no items, and Nothing means slot 0 held
''' Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetPmcBitsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As PmcBitListItem()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),PmcBitListItem())
        End Get
    End Property
End Class

''' <summary>
''' A single PmcBitListItem, cast by reference; Nothing in slot 0 gives Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetPmcBitCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As PmcBitListItem
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),PmcBitListItem)
        End Get
    End Property
End Class

''' <summary>
''' Array of VariableListItem records, with the same cast rules as GetAlarmsCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetVariablesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As VariableListItem()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),VariableListItem())
        End Get
    End Property
End Class

''' <summary>
''' A single VariableListItem. The returned object is shared, so setting its properties changes what
''' later reads of Result see.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetVariableCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As VariableListItem
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),VariableListItem)
        End Get
    End Property
End Class

''' <summary>
''' Reference cast of slot 0 to a WorkpieceOffsetListItem array; anything else throws
''' InvalidCastException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetWorkpieceOffsetsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As WorkpieceOffsetListItem()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),WorkpieceOffsetListItem())
        End Get
    End Property
End Class

''' <summary>
''' Reference cast of slot 0 to a ToolOffsetListItem array, with the same Nothing and empty-array
''' behavior as the other array results.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetToolOffsetsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As ToolOffsetListItem()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ToolOffsetListItem())
        End Get
    End Property
End Class

''' <summary>
''' The only arguments in this file with two result slots: the setting's value in slot 0 and its update
''' time in slot 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SettingGetlastvalueCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' The check runs again in each getter, so a cancelled call throws from both Result and
            ' outUpdateTime.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    ''' <summary>
    ''' Reads index 1: for a one-element results array, Result works but this getter throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Public ReadOnly Property outUpdateTime() As Date
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 1 comes back as Date.MinValue, so a missing update time reads as
            ' that value.
            Return CType(Me.results(1),Date)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSettingWatchlistCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Reference cast of slot 0 to a SettingListItem2 array; Nothing passes through as Nothing.
    ''' </summary>
    Public ReadOnly Property Result() As SettingListItem2()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SettingListItem2())
        End Get
    End Property
End Class

''' <summary>
''' Long result from slot 0, converted with Visual Basic rules, so Nothing gives 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SerialNumberManualIncrementCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Long
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

''' <summary>
''' Same body as SerialNumberManualIncrementCompletedEventArgs, as its own type; Result returns slot
''' 0 as a Long.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSerialNumberCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Long
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class
