' Wraps the outcome of asynchronous web-service calls so that a completion event can hand typed
' results to its handler. Each class inherits AsyncCompletedEventArgs, takes a raw Object array
' with the error, cancellation flag and user state through a Friend constructor, and exposes
' read-only properties that each cast one fixed slot of that array. Every getter calls
' RaiseExceptionIfNecessary before touching the array, so a failed or cancelled call surfaces as
' an exception rather than as a bad cast. Single-value classes read only slot 0, while the
' list-opening classes read four slots: a handle, its flag, a total count and that count's flag.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSoftwareJobContainerSoftwareJobsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw return values in the order the completing call supplied them; every property below reads
    ''' a fixed slot of this array, so the slot order is a contract with whatever code builds the
    ''' instance.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in the same assembly can create these arguments; exception, cancelled
    ''' and userState pass unchanged to the base class, which later decides whether the getters
    ''' throw.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' VB requires the base constructor to run first; it records Error, Cancelled and
        ' UserState, which RaiseExceptionIfNecessary checks before any result is read.
        MyBase.New(exception, cancelled, userState)
        ' Stores the caller's array reference itself rather than a copy, so later writes to that
        ' array are visible here; a Nothing array is accepted now and only fails, with a
        ' NullReferenceException, once a property is read.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As SoftwareJobProperties()
        Get
            ' Throws before the cast when the call failed, wrapping Error in a
            ' TargetInvocationException, or was cancelled, raising InvalidOperationException, so a
            ' handler never reads a result that was not produced.
            Me.RaiseExceptionIfNecessary
            ' Casts slot 0 to an array of SoftwareJobProperties; a Nothing slot yields Nothing,
            ' while an element of any other type throws InvalidCastException.
            Return CType(Me.results(0),SoftwareJobProperties())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class OpenSoftwarePolicySoftwareJobListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Four-slot layout read by the properties below: 0 is the list handle, 1 its flag, 2 the total
    ''' job count, 3 that count's flag.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same construction rules as the other classes here: the base class keeps error, cancellation
    ''' and state, and this class keeps only the array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            ' Each getter repeats the check on its own, so reading any one of the four values
            ' after a failed call throws, the Boolean flags included.
            Me.RaiseExceptionIfNecessary
            ' A Nothing in slot 0 converts to an empty Nullable(Of Long) whose HasValue is False,
            ' and a boxed Long converts to a filled one.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            ' The check runs here too, so the flag cannot be used to probe a failed call without
            ' catching an exception.
            Me.RaiseExceptionIfNecessary
            ' A value paired with a Boolean named with a Specified suffix follows the
            ' XmlSerializer convention for marking whether an optional element was present, so
            ' check this flag before relying on OpenListHandle; a Nothing in slot 1 converts to
            ' False.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNoOfSoftwareJobs() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 holds the count; for example, a results array of {5L, True, 120L, True} gives
            ' OpenListHandle 5 and totalNoOfSoftwareJobs 120.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNoOfSoftwareJobsSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 3 is the highest index read, so an array of only three elements makes this
            ' getter throw IndexOutOfRangeException while the other three still work.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSoftwarePolicySoftwareJobsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only slot 0 of this array is ever read, so any extra elements the caller supplies are
    ''' ignored.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As SoftwareJobProperties()
        Get
            ' Nothing is returned after a cancelled call; reading Result throws instead, and
            ' Cancelled on the base class tells the two cases apart without an exception.
            Me.RaiseExceptionIfNecessary
            ' Same cast as the container variant above: the element must already be a
            ' SoftwareJobProperties array or Nothing.
            Return CType(Me.results(0),SoftwareJobProperties())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class OpenSoftwarePackageGroupSoftwarePackageListRecursiveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same four-slot order as the job-list arguments, with slot 2 counting software packages
    ''' instead of jobs.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            ' Throws on error or cancellation before the handle is read, as in every getter of
            ' this class.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is the handle; a Nothing here gives an empty Nullable(Of Long) rather than
            ' zero.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Reads slot 1 as the handle's flag; a Nothing converts to False rather than throwing.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNoOfSoftwarePackages() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 is the package total; for {7L, True, 42L, True} this returns 42.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNoOfSoftwarePackagesSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 3 is the count's flag; when it is False, an empty value from
            ' totalNoOfSoftwarePackages is expected rather than an error.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSoftwarePackageGroupSoftwarePackagesRecursiveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only slot 0 is read, holding the package array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As SoftwarePackageProperties()
        Get
            ' The check comes first so that a failed call cannot yield a half-filled array.
            Me.RaiseExceptionIfNecessary
            ' The slot must hold a SoftwarePackageProperties array or Nothing; an empty array
            ' passes through as an empty array, distinct from Nothing.
            Return CType(Me.results(0),SoftwarePackageProperties())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class OpenSoftwarePolicySoftwarePolicyExceptionListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Four slots again: handle, handle flag, total count of policy exceptions, count flag.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            ' Each getter of this class runs the check independently of the others.
            Me.RaiseExceptionIfNecessary
            ' A boxed Long in slot 0 becomes a filled Nullable(Of Long); Nothing becomes an empty
            ' one.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1 must hold a Boolean or something VB can convert to one, since CType here
            ' performs a runtime conversion rather than a plain unboxing.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNoOfSoftwarePolicyExceptions() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 is the exception total; for {3L, True, 0L, True} this returns a filled value
            ' of 0, which differs from an empty one.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNoOfSoftwarePolicyExceptionsSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Reading this after a cancelled call throws InvalidOperationException, just like
            ' reading the count itself.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSoftwarePolicySoftwarePolicyExceptionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds a single policy-exception array in slot 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As SoftwarePolicyExceptionProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot yields Nothing; callers should test for it before iterating.
            Return CType(Me.results(0),SoftwarePolicyExceptionProperties())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class OpenUnitDiscoveredSoftwareListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Four-slot layout with slot 2 counting discovered software entries.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            ' The check runs before any slot is read, so a Nothing array after a failed call still
            ' raises the wrapped error rather than a NullReferenceException.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 is the handle; its flag sits in slot 1.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 1 converts to False.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNoOfDiscoveredSoftwares() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' For {9L, True, 15L, True} this returns 15.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNoOfDiscoveredSoftwaresSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' An array shorter than four elements fails only here, with IndexOutOfRangeException.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetUnitDiscoveredSoftwareCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single slot holding a DiscoveredSoftwareProperties array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As DiscoveredSoftwareProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast fails with InvalidCastException if slot 0 holds anything other than that
            ' array type or Nothing.
            Return CType(Me.results(0),DiscoveredSoftwareProperties())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSystemGroupUUIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single slot holding a String.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' On error the wrapped exception is thrown here, so the String is never returned after
            ' a failure.
            Me.RaiseExceptionIfNecessary
            ' CType to String returns the boxed String itself, gives Nothing for a Nothing slot,
            ' and, with VB's runtime conversion, turns a number or Boolean into its text instead
            ' of throwing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CreateInstallSoftwareJobInSoftwarePolicyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single String slot, read the same way as every other String result here.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Check first; a cancelled call never reaches the cast.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot yields Nothing, which is distinct from an empty string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CreateActivateSoftwareJobInSoftwarePolicyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only slot 0 is read.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws TargetInvocationException with the original error as its InnerException when
            ' the call failed.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CreateConfigureSoftwareJobInSoftwarePolicyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single String slot.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Same String conversion rules as the other String results.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CreateUninstallSoftwareJobInSoftwarePolicyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single String slot.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' The check also throws on cancellation, so a handler should test Cancelled first to
            ' avoid catching InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetInstalledComponentsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single slot holding a Components object rather than an array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As Components
        Get
            ' Error and cancellation are raised before the object is read.
            Me.RaiseExceptionIfNecessary
            ' The slot must hold a Components instance or Nothing; any other type throws
            ' InvalidCastException.
            Return CType(Me.results(0),Components)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ImportSoftwarePackage2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single String slot.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing in the slot yields Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CreateSoftwareGroupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single String slot.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the String in slot 0 once the check passes.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CreateComputerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single String slot.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Any extra array elements after slot 0 are ignored.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CreateUserProfileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single String slot.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing array passes the constructor and only fails here, after the check.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CreateSoftwarePolicy2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single String slot.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' The check, then the same String conversion as the other single-value results.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CreateUnitGroup2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single String slot.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' An empty array makes this throw IndexOutOfRangeException once the check passes.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CreateUnitGroupByNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single String slot.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the String in slot 0; Nothing stays Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CreateSoftwarePolicyByNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single String slot.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Same String conversion rules as above.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ImportSoftwarePackageByNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single String slot.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns slot 0 after the check.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CreateSoftwareGroupByNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single String slot.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 0 yields Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CreateInstallSoftwareJob2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single String slot.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Only slot 0 is read.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CreateInstallSoftwareJobInSoftwarePolicy2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single String slot.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Same String conversion rules as the other String results.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSoftwareJob2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single slot holding one SoftwareJobProperties2 object, not an array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As SoftwareJobProperties2
        Get
            Me.RaiseExceptionIfNecessary
            ' The slot must hold that type or Nothing; passing an array of it here would throw
            ' InvalidCastException.
            Return CType(Me.results(0),SoftwareJobProperties2)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSoftwareJobs2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single slot holding a SoftwareJobProperties2 array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As SoftwareJobProperties2()
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing yields Nothing, and an empty array stays empty.
            Return CType(Me.results(0),SoftwareJobProperties2())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSoftwareJobContainerSoftwareJobs2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single slot with the same array type as the arguments above.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As SoftwareJobProperties2()
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast fails if slot 0 holds the older SoftwareJobProperties array instead of
            ' SoftwareJobProperties2.
            Return CType(Me.results(0),SoftwareJobProperties2())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSoftwarePolicySoftwareJobs2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single slot holding a SoftwareJobProperties2 array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As SoftwareJobProperties2()
        Get
            Me.RaiseExceptionIfNecessary
            ' Only slot 0 is read; extra elements are ignored.
            Return CType(Me.results(0),SoftwareJobProperties2())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CreateSoftwareJobContainer2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single String slot.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the String in slot 0 after the check.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSoftwareJobContainer2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single slot holding one SoftwareJobContainerProperties2 object.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As SoftwareJobContainerProperties2
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing yields Nothing; any other type throws InvalidCastException.
            Return CType(Me.results(0),SoftwareJobContainerProperties2)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class OpenSoftwareJobContainerList2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Four slots: handle, handle flag, total count of job containers, count flag.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 converts to a Nullable(Of Long), empty when the slot is Nothing.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1 is the handle's flag; Nothing converts to False.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNoOfSoftwareJobContainers() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' For {11L, True, 4L, True} this returns 4.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNoOfSoftwareJobContainersSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 3 is the highest index read, so a three-element array fails only here.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSoftwareJobContainers2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single slot holding a SoftwareJobContainerProperties2 array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As SoftwareJobContainerProperties2()
        Get
            Me.RaiseExceptionIfNecessary
            ' The slot must be that array type or Nothing; an empty array stays empty.
            Return CType(Me.results(0),SoftwareJobContainerProperties2())
        End Get
    End Property
End Class
