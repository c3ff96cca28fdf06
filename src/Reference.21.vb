' Wraps the results of asynchronous web-service list operations, one completion-argument class per
' operation, each built on AsyncCompletedEventArgs. The constructor takes an object array of raw
' results plus the error, cancellation flag and user state, and each public property reads one
' fixed slot of that array after first checking for failure or cancellation. Classes whose names
' begin with Open expose four slots: a nullable handle, a Boolean flag for it, a nullable total
' count and a Boolean flag for the count. Classes whose names begin with Get expose one typed
' array from slot zero. Reading any property of a failed or cancelled operation throws instead of
' returning a value.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' DebuggerStepThrough makes the debugger step over these members rather than into them.
''' DesignerCategory("code") makes the designer open the class as code. The same three attributes
''' sit on every class below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePackageGroupsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the raw result values in positional order. Only index 0 is read in this class. The
    ''' field keeps the array reference it was given, so later changes to that array by its owner
    ''' are visible through Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend limits construction to code in the same assembly. The results array is neither copied
    ''' nor validated here. A Nothing or empty array is accepted and only fails later, when Result
    ''' indexes into it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps the exception, the cancelled flag and the user state. It also
        ' exposes them as Error, Cancelled and UserState, which RaiseExceptionIfNecessary
        ' consults.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns the array delivered by the completed call. Callers should check Error and Cancelled,
    ''' or be ready for an exception, before reading it.
    ''' </summary>
    Public ReadOnly Property Result() As SoftwarePackageGroupProperties()
        Get
            ' AsyncCompletedEventArgs throws a TargetInvocationException wrapping Error when Error
            ' is set, and an InvalidOperationException when Cancelled is True. Either way the cast
            ' below never runs on a failed or cancelled result.
            Me.RaiseExceptionIfNecessary
            ' The cast succeeds when slot 0 holds a SoftwarePackageGroupProperties array or
            ' Nothing, in which case Result is Nothing. Any other object in that slot raises
            ' InvalidCastException. An empty results array raises IndexOutOfRangeException.
            Return CType(Me.results(0),SoftwarePackageGroupProperties())
        End Get
    End Property
End Class

''' <summary>
''' Reads four values from fixed positions: 0 is the handle, 1 its flag, 2 the total count and 3 the
''' count's flag. The same layout holds for every Open class in this file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpenSoftwarePackageProcedureGroupListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Expected to contain at least four elements for the properties below. If it has fewer, each
    ''' property whose index is out of range throws IndexOutOfRangeException when read.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Slot 0 converted to a nullable Long. For example, with results {42L, True, 5L, True} this
    ''' returns 42. If slot 0 holds Nothing, it returns a Nullable(Of Long) with HasValue False.
    ''' </summary>
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' CType from a boxed Long to Nullable(Of Long) wraps the value. A boxed Integer or
            ' other type in this slot would be converted under Visual Basic rules rather than
            ' unboxed directly.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes slot 1, the Boolean that accompanies the handle. The name follows the XmlSerializer
    ''' convention of a Specified member that reports whether the matching value was present.
    ''' </summary>
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Converting Nothing to Boolean yields False, so a missing slot-1 value reads as not
            ' specified rather than throwing.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 2, the total count reported by the call. With results {42L, True, 5L, True} this
    ''' returns 5. The count is read as delivered and is not checked against any list length.
    ''' </summary>
    Public ReadOnly Property totalNoOfSoftwarePackageProcedureGroups() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Same conversion as the handle: Nothing yields an empty nullable, and a boxed Long
            ' yields that value.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 3, the flag paired with the count in slot 2. The two are read independently, so a
    ''' caller can see a count of Nothing with this flag True or the reverse.
    ''' </summary>
    Public ReadOnly Property totalNoOfSoftwarePackageProcedureGroupsSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Index 3 is the last slot this class reads. Any extra elements in the array are
            ' ignored.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Single-slot wrapper, like the first class, but typed to SoftwarePackageProcedureGroupProperties
''' arrays.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePackageProcedureGroupsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only element 0 matters. Its runtime type must match the cast in Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Each argument is passed on or stored unchanged. Error, Cancelled and UserState come from the
    ''' base constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SoftwarePackageProcedureGroupProperties()
        Get
            ' Throws for an error or cancellation before touching the array, even if a partial
            ' result was stored.
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing when slot 0 is Nothing. Otherwise it returns the same array instance
            ' held in the results array, not a copy.
            Return CType(Me.results(0),SoftwarePackageProcedureGroupProperties())
        End Get
    End Property
End Class

''' <summary>
''' Four-slot wrapper using the same handle, flag, count and flag layout as the other Open classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpenSoftwareJobContainerListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Indices 0 to 3 are read by the properties below. The order is fixed and must match how the
    ''' results array is filled.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Stores the raw results. Nothing here checks that the array has four elements.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            ' Every getter repeats this check, so each property access on a failed result throws,
            ' not only the first.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 as a nullable Long. An empty nullable means slot 0 held Nothing.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1. Reads False when the slot holds Nothing.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 2, read independently of the handle in slot 0. A failure in one does not prevent
    ''' reading the other, apart from the shared error check.
    ''' </summary>
    Public ReadOnly Property totalNoOfSoftwareJobContainers() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    Public ReadOnly Property totalNoOfSoftwareJobContainersSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 3. A non-Boolean value such as a string would go through Visual Basic's
            ' conversion rules, which can throw InvalidCastException.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Single-slot wrapper typed to SoftwareJobContainerProperties arrays.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwareJobContainersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The getter runs its checks on every read. Reading it twice returns the same array reference
    ''' both times.
    ''' </summary>
    Public ReadOnly Property Result() As SoftwareJobContainerProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' A slot holding an array of a different element type fails this cast, because array
            ' types must match.
            Return CType(Me.results(0),SoftwareJobContainerProperties())
        End Get
    End Property
End Class

''' <summary>
''' Four-slot wrapper. Slots 2 and 3 carry the total and its flag under policy-named properties.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpenSoftwarePolicyListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Same contract as the other constructors: the array is stored by reference and the rest goes
    ''' to the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Worked case: results {Nothing, False, 12L, True} gives an empty nullable here and 12
            ' from the count property.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' In that case this returns False, matching the missing handle in slot 0.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    Public ReadOnly Property totalNoOfSoftwarePolicies() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the value at index 2, whatever slots 0 and 1 hold.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    Public ReadOnly Property totalNoOfSoftwarePoliciesSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Flag for the count at index 2.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Single-slot wrapper typed to SoftwarePolicyProperties arrays.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePoliciesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SoftwarePolicyProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 0 gives a Nothing result. The caller must test for it before
            ' indexing the array.
            Return CType(Me.results(0),SoftwarePolicyProperties())
        End Get
    End Property
End Class

''' <summary>
''' Four-slot wrapper with the standard layout. The count properties refer to package groups.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpenSoftwarePackageGroupListRecursiveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Builds the wrapper from positional results and the async status. Callers of the properties
    ''' depend on that order.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0. The Long range applies, and no sign or range check is made.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1 flag.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    Public ReadOnly Property totalNoOfSoftwarePackageGroups() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 count as a nullable Long.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    Public ReadOnly Property totalNoOfSoftwarePackageGroupsSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 3 flag for the count.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Single-slot wrapper returning SoftwarePackageGroupProperties, the same element type as the first
''' class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePackageGroupsRecursiveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SoftwarePackageGroupProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' Cast of slot 0. Failure, cancellation and empty-array behaviour match the other
            ' Result getters.
            Return CType(Me.results(0),SoftwarePackageGroupProperties())
        End Get
    End Property
End Class

''' <summary>
''' Four-slot wrapper. Its property names and types match the non-recursive procedure-group class
''' above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpenSoftwarePackageProcedureGroupListRecursiveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stores the results for positional reads. The base class records exception, cancellation and
    ''' state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 handle.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1 handle flag.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    Public ReadOnly Property totalNoOfSoftwarePackageProcedureGroups() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 total.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    Public ReadOnly Property totalNoOfSoftwarePackageProcedureGroupsSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 3 total flag.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Single-slot wrapper typed to SoftwarePackageProcedureGroupProperties arrays.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePackageProcedureGroupsRecursiveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SoftwarePackageProcedureGroupProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns slot 0 cast to the procedure-group array type, or Nothing.
            Return CType(Me.results(0),SoftwarePackageProcedureGroupProperties())
        End Get
    End Property
End Class

''' <summary>
''' Four-slot wrapper for job containers. The layout and the checks are unchanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpenSoftwareJobContainerListRecursiveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Does not validate the array length. Properties fail individually when their index is beyond
    ''' the end.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 as nullable Long.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1 as Boolean. Nothing reads as False.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    Public ReadOnly Property totalNoOfSoftwareJobContainers() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 count of job containers.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    Public ReadOnly Property totalNoOfSoftwareJobContainersSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 3 flag for that count.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Single-slot wrapper typed to SoftwareJobContainerProperties arrays.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwareJobContainersRecursiveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SoftwareJobContainerProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' Same cast and failure cases as the other job-container Result.
            Return CType(Me.results(0),SoftwareJobContainerProperties())
        End Get
    End Property
End Class

''' <summary>
''' Four-slot wrapper for policies, matching the non-recursive policy class member for member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpenSoftwarePolicyListRecursiveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stores the results reference and passes status to the base class.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 handle.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1 handle flag.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    Public ReadOnly Property totalNoOfSoftwarePolicies() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 policy total.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    Public ReadOnly Property totalNoOfSoftwarePoliciesSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 3 total flag.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Single-slot wrapper typed to SoftwarePolicyProperties arrays.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePoliciesRecursiveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SoftwarePolicyProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 cast to a policy array. Nothing passes through unchanged.
            Return CType(Me.results(0),SoftwarePolicyProperties())
        End Get
    End Property
End Class

''' <summary>
''' Four-slot wrapper whose count properties use parent-named identifiers. The slot positions are
''' the same as in every other Open class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpenParentSoftwarePackageGroupListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stores the results and status the same way as every constructor in this file.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 handle.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1 handle flag.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    Public ReadOnly Property totalNoOfParentSoftwarePackageGroups() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 total, exposed as the parent count.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    Public ReadOnly Property totalNoOfParentSoftwarePackageGroupsSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 3 flag for the parent count.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Single-slot wrapper typed to SoftwarePackageGroupProperties arrays.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetParentSoftwarePackageGroupsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SoftwarePackageGroupProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 cast. This throws when the status check fails or when the slot's type does
            ' not match.
            Return CType(Me.results(0),SoftwarePackageGroupProperties())
        End Get
    End Property
End Class

''' <summary>
''' Four-slot wrapper whose count property names repeat those of the parent package-group class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpenParentSoftwarePackageProcedureGroupListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stores results and async status.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 handle.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    Public ReadOnly Property totalNoOfParentSoftwarePackageGroups() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 total, read under the parent package-group property name.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    Public ReadOnly Property totalNoOfParentSoftwarePackageGroupsSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 3 flag for that total.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Single-slot wrapper. Result is declared as a SoftwarePackageGroupProperties array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetParentSoftwarePackageProcedureGroupsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SoftwarePackageGroupProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 must hold an array of the declared type, or Nothing, for this cast to
            ' succeed.
            Return CType(Me.results(0),SoftwarePackageGroupProperties())
        End Get
    End Property
End Class

''' <summary>
''' Four-slot wrapper for parent job containers using the standard layout.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpenParentSoftwareJobContainerListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stores results and status.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 handle.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1 handle flag.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    Public ReadOnly Property totalNoOfParentSoftwareJobContainers() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 parent job-container total.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    Public ReadOnly Property totalNoOfParentSoftwareJobContainersSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 3 total flag.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Single-slot wrapper typed to SoftwareJobContainerProperties arrays.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetParentSoftwareJobContainersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SoftwareJobContainerProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 cast to the job-container array type.
            Return CType(Me.results(0),SoftwareJobContainerProperties())
        End Get
    End Property
End Class

''' <summary>
''' Four-slot wrapper whose count refers to software packages.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpenSoftwarePackageGroupSoftwarePackageListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stores results and status for the properties below.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 handle.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1 handle flag.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    Public ReadOnly Property totalNoOfSoftwarePackages() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 package total.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    Public ReadOnly Property totalNoOfSoftwarePackagesSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 3 package-total flag.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Single-slot wrapper typed to SoftwarePackageProperties arrays.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePackageGroupSoftwarePackagesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SoftwarePackageProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 cast to a package array. Nothing yields Nothing.
            Return CType(Me.results(0),SoftwarePackageProperties())
        End Get
    End Property
End Class

''' <summary>
''' Four-slot wrapper whose count refers to software package procedures.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpenSoftwarePackageProcedureGroupSoftwarePackageProcedureListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stores results and status.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 handle.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1 handle flag.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    Public ReadOnly Property totalNoOfSoftwarePackageProcedures() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 procedure total.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    Public ReadOnly Property totalNoOfSoftwarePackageProceduresSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 3 procedure-total flag.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Single-slot wrapper typed to SoftwarePackageProcedureProperties arrays.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePackageProcedureGroupSoftwarePackageProceduresCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SoftwarePackageProcedureProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 cast to a procedure array, after the error and cancellation check.
            Return CType(Me.results(0),SoftwarePackageProcedureProperties())
        End Get
    End Property
End Class

''' <summary>
''' Four-slot wrapper whose count refers to software jobs. It keeps the same slot order as all the
''' Open classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpenSoftwareJobContainerSoftwareJobListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stores results and status. The array must hold at least four elements for every property to
    ''' be readable.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 handle. With results {3L, True, 0L, True} this returns 3.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1. In that example this returns True.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    Public ReadOnly Property totalNoOfSoftwareJobs() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2. In that example this returns 0, which is a present value and different from
            ' an empty nullable.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    Public ReadOnly Property totalNoOfSoftwareJobsSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 3. In that example this returns True, so the zero count is marked as present.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class
