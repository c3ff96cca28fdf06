' Holds the results of asynchronous web service calls, with one AsyncCompletedEventArgs subclass
' per operation. Each subclass wraps an Object array of reply values together with the error,
' cancellation flag and caller state passed to its Friend constructor. Every typed property first
' calls RaiseExceptionIfNecessary, so reading a result after a failed or cancelled call throws
' instead of returning data. It then casts one fixed slot of the array to the operation's return
' type. The slot numbers are the only link between the code that fills the array and these
' readers, so the packing order must match the indexes used here. Several classes pair a
' Nullable(Of Long) with a Boolean in the next slot, following the Specified convention that
' System.Xml.Serialization uses for optional elements.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' DebuggerStepThrough makes the debugger step over these members instead of into them.
''' DesignerCategory("code") keeps design tools from opening the class in a visual designer.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class GetOSIMTargetsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reply values in the order the caller packed them; only the Result property reads it, always
    ''' at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in the same assembly can build these args; nothing here checks the
    ''' array's length or element types.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class stores these and exposes them as Error, Cancelled and UserState, which
        ' RaiseExceptionIfNecessary later inspects.
        MyBase.New(exception, cancelled, userState)
        ' Stores the caller's array reference itself, so later changes the caller makes to that
        ' array show through the getters.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As OSIMTargetProperties()
        Get
            ' Throws TargetInvocationException wrapping Error when the call failed, or
            ' InvalidOperationException when it was cancelled, before any slot is touched; even if
            ' results is Nothing after a failure, the throw comes first.
            Me.RaiseExceptionIfNecessary
            ' CType to an array type is a reference conversion: Nothing passes through as Nothing,
            ' and a boxed value of any other type raises InvalidCastException.
            Return CType(Me.results(0),OSIMTargetProperties())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class OpenUnitGroupComputerMembersList2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Four slots: the list handle at 0, its presence flag at 1, the computer count at 2 and its
    ''' flag at 3.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same construction as the other args; the four-slot layout is assumed only by the getters
    ''' below.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            ' Guards the read as in every getter; a caller that skips checking Error in its
            ' handler still gets an exception here rather than stale data.
            Me.RaiseExceptionIfNecessary
            ' Example: results {7L, True, 120L, True} gives OpenListHandle 7 and
            ' totalNoOfComputers 120; a Nothing in slot 0 yields a Nullable whose HasValue is
            ' False rather than an exception.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Check this before trusting OpenListHandle, since False means the optional handle was
            ' absent from the reply; CType(Nothing, Boolean) is False, so an empty slot also reads
            ' as not specified.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNoOfComputers() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Same Nullable unboxing as slot 0, but reads slot 2; swapping the indexes with the
            ' handle would silently exchange the two numbers.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNoOfComputersSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Last of the four slots; an array with fewer than four elements makes this getter
            ' throw IndexOutOfRangeException.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class GetUnitGroupComputerMembers2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single slot holding the reply's ComputerProperties2 array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference, like every constructor here.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ComputerProperties2()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the stored array instance itself, so a caller that edits its elements
            ' changes what later reads of Result see.
            Return CType(Me.results(0),ComputerProperties2())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class GetOSIMTargetCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' As elsewhere, the array is not validated at construction; a wrong layout shows up only
        ' when Result is read.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As OSIMProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' Callers must handle both Nothing and a zero-length array, because the cast passes
            ' either through unchanged.
            Return CType(Me.results(0),OSIMProperties())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class GetOSIMTargetByNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Same single-slot layout as the class above, but a separate type, so a handler typed for
        ' one completion cannot take the other's args.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As OSIMProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 cast to OSIMProperties(), the same element type the by-id variant returns.
            Return CType(Me.results(0),OSIMProperties())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class GetImageFlagDescriptionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' One slot, holding the description text.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' CType from Object to String uses Visual Basic's runtime conversion, so a boxed
            ' number becomes its text instead of throwing; Nothing stays Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class CreateAssetScriptJobCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Five slots: a string result at 0, then assetJobId and domainId, each followed by its
    ''' Specified flag.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Order matters: the getters assume string, id, flag, id, flag in exactly that sequence.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: results {"ok", 42L, True, Nothing, False} gives Result "ok", assetJobId 42
            ' and domainId with no value.
            Return CType(Me.results(0),String)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property assetJobId() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1 here, but assetJobId sits at slot 0 in the Get variant below, so indexes
            ' cannot be copied between these classes unchanged.
            Return CType(Me.results(1),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property assetJobIdSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Paired with slot 1; a True flag with a Nothing id is not rejected here, so callers
            ' should test both.
            Return CType(Me.results(2),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property domainId() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Unboxes slot 3; a boxed Long becomes a Nullable holding that value, and Nothing
            ' gives HasValue False.
            Return CType(Me.results(3),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property domainIdSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Last slot; with the example array above this returns False, matching the empty
            ' domainId.
            Return CType(Me.results(4),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class GetAssetScriptJobCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Five slots: assetJobId and domainId with their flags at 0 to 3, and the job's properties
    ''' object at 4.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored by reference, so the properties object at slot 4 is the same instance the caller
        ' placed there.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property assetJobId() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 in this class, one lower than in CreateAssetScriptJobCompletedEventArgs,
            ' because this reply has no leading string result.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property assetJobIdSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' False means the optional id element was absent; CType(Nothing, Boolean) also yields
            ' False.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property domainId() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: results {5L, True, 3L, True, props} gives assetJobId 5, domainId 3, and
            ' assetJobProperties set to props.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property domainIdSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Reads slot 3; an array shorter than four elements throws IndexOutOfRangeException
            ' here.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property assetJobProperties() As AssetScriptJobProperties
        Get
            Me.RaiseExceptionIfNecessary
            ' Reference cast of slot 4; Nothing comes back as Nothing, so callers must test it
            ' before reading its members.
            Return CType(Me.results(4),AssetScriptJobProperties)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class OpenAssetScriptJobListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same four-slot layout as OpenUnitGroupComputerMembersList2CompletedEventArgs: handle, flag,
    ''' count, flag.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' No per-slot type check happens here; each getter fails on its own read if its slot holds
        ' the wrong type.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' The handle comes back as a Nullable, so HasValue must be checked before .Value,
            ' which would throw on an empty handle.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Pairs with slot 0 and reports whether the optional handle element was present.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNoOfAssetJobs() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Total job count from slot 2, independent of anything in slot 0.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNoOfAssetJobsSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Flag for the count in slot 2; with results {9L, True, 0L, False} this returns False,
            ' and the 0 should not be taken as a real count.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class GetAssetScriptJobsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Single slot holding the job list.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As GetAssetScriptJobsProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' Cast of slot 0; the element type differs from the single-job properties type used at
            ' slot 4 of GetAssetScriptJobCompletedEventArgs.
            Return CType(Me.results(0),GetAssetScriptJobsProperties())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class GetOSImages2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Single slot, no accompanying count.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As OSImageProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing or an array; no count slot exists to compare its length against.
            Return CType(Me.results(0),OSImageProperties())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class GetUnitGroupComputerMembers3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Same element type as the version 2 args above, yet a separate class for a separate
        ' completion event.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ComputerProperties2()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 only; any extra slots the caller packed are ignored.
            Return CType(Me.results(0),ComputerProperties2())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class GetOSIMTargets2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Same layout as GetOSIMTargetsCompletedEventArgs at the top, kept as its own type for its
        ' own event.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As OSIMTargetProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' Reference cast of slot 0 to OSIMTargetProperties().
            Return CType(Me.results(0),OSIMTargetProperties())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class IsServiceDeskIntegrationEnabledCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Single Boolean slot.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' CType(Nothing, Boolean) yields False, so a missing value reads as disabled; a boxed
            ' string such as "True" is converted rather than rejected.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class GetServiceDeskRequestURLForContainerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' One string slot.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Returned as is, with no check that the string is a well-formed URL.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class CreateSoftwareJobContainer4CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' One string slot, the only value this reply carries.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Converted with CType, so a non-string value in slot 0 becomes its text instead of
            ' throwing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class GetServiceDeskTemplatesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two slots: a Long result at 0 and the template array at 1.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Both slots are read independently; the Long is not checked against the array's length.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' CType(Nothing, Long) gives 0, so an empty slot 0 reads as zero rather than throwing.
            Return CType(Me.results(0),Long)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property templateArray() As TemplateProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1 holds the templates; Nothing passes through, so test it before iterating.
            Return CType(Me.results(1),TemplateProperties())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class GetUnitGroupByNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Single slot holding one UnitGroupProperties object, not an array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UnitGroupProperties
        Get
            Me.RaiseExceptionIfNecessary
            ' Reference cast; Nothing comes back unchanged, so callers must check it before use.
            Return CType(Me.results(0),UnitGroupProperties)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class GetComputerOSNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' One string slot.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns slot 0 via CType, which turns Nothing into Nothing and any other value into
            ' its text.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class GetOSIMParameterDefaultsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Single slot holding a string array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String()
        Get
            Me.RaiseExceptionIfNecessary
            ' The array is handed back as stored, so its elements and order are whatever the
            ' caller packed.
            Return CType(Me.results(0),String())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class GetOSIMParameterDefaultsByNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Same single-slot String() layout as the by-id variant above.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String()
        Get
            Me.RaiseExceptionIfNecessary
            ' Reference cast of slot 0; a non-array value throws InvalidCastException.
            Return CType(Me.results(0),String())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class GetHardWareModelListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two slots: the model names at 0 and a total count at 1.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The count is not derived from the array, so it and the array's Length can differ and
        ' neither is checked against the other.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 as a string array, or Nothing.
            Return CType(Me.results(0),String())
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNumHWModels() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' CType(Nothing, Long) gives 0, so a missing count reads as zero.
            Return CType(Me.results(1),Long)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class GetUnitGroupsXMLCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' One string slot.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Returned as plain text; nothing here parses it as XML, so malformed content surfaces
            ' only where callers parse it.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class GetComputerHWModelCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Single slot holding a string array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String()
        Get
            Me.RaiseExceptionIfNecessary
            ' Reference cast of slot 0; Nothing passes through.
            Return CType(Me.results(0),String())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class GetComputerHWModelByNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Same layout as the by-id hardware model args above.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the stored array instance, not a copy.
            Return CType(Me.results(0),String())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class GetQueryFolderIdCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Single Long slot.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' An empty slot reads as 0, so callers cannot tell a zero id from a missing one
            ' through this property.
            Return CType(Me.results(0),Long)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class GetQueryFoldersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Two slots: folder array at 0 and total folder count at 1.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As QueryFolderProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0; Nothing and an empty array both pass through unchanged.
            Return CType(Me.results(0),QueryFolderProperties())
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNumFolders() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1 is converted separately; with results {folders, 12L} this returns 12 whatever
            ' the array's length.
            Return CType(Me.results(1),Long)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class GetQueries2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Two slots: queries at 0 and total count at 1.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As QueryProperties2()
        Get
            Me.RaiseExceptionIfNecessary
            ' Reference cast to QueryProperties2().
            Return CType(Me.results(0),QueryProperties2())
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNumQueries() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' CType on the boxed count at slot 1; Nothing gives 0.
            Return CType(Me.results(1),Long)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class GetBootImageList2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Two slots: boot images at 0 and total count at 1.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As BootImageProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0, returned as the stored array instance.
            Return CType(Me.results(0),BootImageProperties())
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNumImages() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1; an array with only one element makes this getter throw
            ' IndexOutOfRangeException.
            Return CType(Me.results(1),Long)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class GetBootServerList2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Two slots: servers at 0 and total count at 1.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As BootServerProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' Reference cast; a value of another type in slot 0 throws InvalidCastException.
            Return CType(Me.results(0),BootServerProperties())
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNumServers() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' Count from slot 1, read independently of the server array.
            Return CType(Me.results(1),Long)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class GetSoftwarePackageListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Two slots: packages at 0 and total count at 1.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As SoftwarePackageProperties2()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 cast to SoftwarePackageProperties2().
            Return CType(Me.results(0),SoftwarePackageProperties2())
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNumPackages() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: results {pkgs, 250L} gives 250 here even if pkgs holds fewer entries.
            Return CType(Me.results(1),Long)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class GetInstalledComponents3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Single slot holding the component status array.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ComponentStatus()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing or the stored array; no count accompanies it.
            Return CType(Me.results(0),ComponentStatus())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class GetManagerConfigurationParameterIntCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Single slot holding an array of parameter values.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ConfigurationParameterValue()
        Get
            Me.RaiseExceptionIfNecessary
            ' Reference cast of slot 0 to ConfigurationParameterValue().
            Return CType(Me.results(0),ConfigurationParameterValue())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class GetManagerPropertiesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Single slot holding one ManagerProperties object.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ManagerProperties
        Get
            Me.RaiseExceptionIfNecessary
            ' Reference cast; Nothing is returned as Nothing.
            Return CType(Me.results(0),ManagerProperties)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class GetComputerSDPropertiesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Single slot holding one SDProperties object.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As SDProperties
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 cast to SDProperties after the error and cancellation guard.
            Return CType(Me.results(0),SDProperties)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class GetComputerSDPropertiesByNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Same single-object layout as the by-id variant above, but a separate type for its own
        ' completion event.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As SDProperties
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the stored SDProperties reference; Nothing passes through unchanged.
            Return CType(Me.results(0),SDProperties)
        End Get
    End Property
End Class
