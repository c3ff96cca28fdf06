' Carries the outcome of asynchronous operations to their completion handlers: each class wraps a
' positional Object array of returned values and passes the error, cancellation flag and caller
' state to the AsyncCompletedEventArgs base. Only code in the same assembly can build an instance,
' through the Friend constructor; handlers then read typed properties that each cast one slot of
' that array. Every property getter first calls RaiseExceptionIfNecessary, so reading a value
' after a failed or cancelled operation throws rather than returning a missing or partial slot. A
' property named Result reads index 0, and any other properties read the indexes after it in
' declaration order; the list-opening classes have no Result and start at index 0.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Completion payload with one String slot. A handler should test Error and Cancelled before
''' reading Result, or be ready to catch what the getter throws.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateSoftwarePackageProcedure2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Positional slots as received; nothing here checks their count or types. If the array is
    ''' Nothing or empty, Result gets past the error check and then fails with
    ''' NullReferenceException or IndexOutOfRangeException.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base stores exception, cancelled and userState and exposes them as Error, Cancelled
        ' and UserState. UserState lets a handler match this completion to the call that started
        ' it when several calls are in flight.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            ' Throws TargetInvocationException wrapping Error when Error is set, or
            ' InvalidOperationException when Cancelled is True. The check runs again on every
            ' read, because nothing is cached.
            Me.RaiseExceptionIfNecessary
            ' Under VB conversion rules, a Nothing slot comes back as Nothing, and a non-String
            ' value such as a boxed number is converted to its text, not rejected.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as the previous payload, with one String at index 0. The two classes share no code,
''' so a change to one must be copied to the other by hand.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateAddedSoftwarePackageProcedure2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Friend scope lets handlers in other assemblies receive this object but not create it, so
    ''' test code outside the assembly cannot fake a completion directly.
    ''' </summary>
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
''' Result is an array of SoftwarePackageProcedureProperties2. A Nothing slot gives Nothing, which a
''' caller must tell apart from an empty array before looping.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePackageProcedures2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SoftwarePackageProcedureProperties2()
        Get
            Me.RaiseExceptionIfNecessary
            ' Casting to an array type is a reference cast: the same array object in slot 0 is
            ' returned, and a slot of any other type raises InvalidCastException on read.
            Return CType(Me.results(0),SoftwarePackageProcedureProperties2())
        End Get
    End Property
End Class

''' <summary>
''' Single-item form of the procedure payload: slot 0 holds one SoftwarePackageProcedureProperties2,
''' not an array.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePackageProcedure2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SoftwarePackageProcedureProperties2
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot yields Nothing, so callers should test the result before reading its
            ' members.
            Return CType(Me.results(0),SoftwarePackageProcedureProperties2)
        End Get
    End Property
End Class

''' <summary>
''' Array payload with the same element type as the procedure-list completion, though the two
''' classes stay independent.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePackageProcedureGroupSoftwarePackageProcedures2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SoftwarePackageProcedureProperties2()
        Get
            Me.RaiseExceptionIfNecessary
            ' Each read returns the stored array itself, so changes a handler makes to its
            ' elements are seen by later reads of Result.
            Return CType(Me.results(0),SoftwarePackageProcedureProperties2())
        End Get
    End Property
End Class

''' <summary>
''' Slot 0 holds a SoftwarePackageProperties2 array. An error or cancellation makes the getter throw
''' before the slot is touched.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePackages2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Because the getter checks first, the array is never handed out for a failed call, even if
    ''' the results array happens to hold one.
    ''' </summary>
    Public ReadOnly Property Result() As SoftwarePackageProperties2()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SoftwarePackageProperties2())
        End Get
    End Property
End Class

''' <summary>
''' Single SoftwarePackageProperties2 counterpart of the package-list payload; slot 0 holds one
''' object.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePackage2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SoftwarePackageProperties2
        Get
            Me.RaiseExceptionIfNecessary
            ' If slot 0 holds an array or any other type, this cast throws InvalidCastException
            ' rather than converting.
            Return CType(Me.results(0),SoftwarePackageProperties2)
        End Get
    End Property
End Class

''' <summary>
''' Result is an array of UnitSoftwareJobProperties2, the element type shared with three other job
''' payloads below.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePackageInstallations2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As UnitSoftwareJobProperties2()
        Get
            Me.RaiseExceptionIfNecessary
            ' An empty array and Nothing are both possible here and should be handled separately
            ' by callers.
            Return CType(Me.results(0),UnitSoftwareJobProperties2())
        End Get
    End Property
End Class

''' <summary>
''' Another UnitSoftwareJobProperties2 array payload, laid out like the installations one: a single
''' slot at index 0.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetUnitUnitSoftwareJobs2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The results argument is kept as given; the constructor does not check its length, and each
    ''' getter relies on index 0 being present.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As UnitSoftwareJobProperties2()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),UnitSoftwareJobProperties2())
        End Get
    End Property
End Class

''' <summary>
''' Job-array payload with the same slot layout as the two before it; only the class name tells the
''' completions apart.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetUnitUnitSoftwareInstallationJobs2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As UnitSoftwareJobProperties2()
        Get
            Me.RaiseExceptionIfNecessary
            ' Reading Result twice repeats the exception check and the cast and returns the same
            ' array reference both times.
            Return CType(Me.results(0),UnitSoftwareJobProperties2())
        End Get
    End Property
End Class

''' <summary>
''' Slot 0 holds a SoftwarePackageProperties2 array, the same element type as the package-list
''' payload.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePackageGroupSoftwarePackages2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws, rather than returning Nothing, when the operation failed, so a Nothing result means
    ''' the slot itself was Nothing.
    ''' </summary>
    Public ReadOnly Property Result() As SoftwarePackageProperties2()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SoftwarePackageProperties2())
        End Get
    End Property
End Class

''' <summary>
''' Same array type and slot layout as the previous class; nothing in this code shows how the two
''' results differ.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePackageGroupSoftwarePackagesRecursive2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SoftwarePackageProperties2()
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast does not copy or filter elements; whatever array sits in slot 0 is returned
            ' as is.
            Return CType(Me.results(0),SoftwarePackageProperties2())
        End Get
    End Property
End Class

''' <summary>
''' Job array at slot 0, typed UnitSoftwareJobProperties2 like the other job payloads.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwareJobUnitSoftwareJobs2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As UnitSoftwareJobProperties2()
        Get
            Me.RaiseExceptionIfNecessary
            ' A handler that binds this array to UI or storage should first confirm Error is
            ' Nothing, or catch the exception thrown here.
            Return CType(Me.results(0),UnitSoftwareJobProperties2())
        End Get
    End Property
End Class

''' <summary>
''' Three slots: Result at 0, sessionId at 1 and authenticationData at 2. Each getter checks for
''' errors separately, so on a failed call the first property read throws.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class WSChallengeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' Converting from Object to Long turns a Nothing slot into 0, so a missing value
            ' cannot be told apart from a real zero. A boxed String such as "42" is converted to
            ' 42.
            Return CType(Me.results(0),Long)
        End Get
    End Property
    
    Public ReadOnly Property sessionId() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Index 1 depends on the array holding at least two elements. For a two-element array
            ' this read throws IndexOutOfRangeException after the error check passes.
            Return CType(Me.results(1),String)
        End Get
    End Property
    
    Public ReadOnly Property authenticationData() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Third slot; a Nothing slot comes back as Nothing.
            Return CType(Me.results(2),String)
        End Get
    End Property
End Class

''' <summary>
''' Two slots: a String Result at 0 and a Boolean at 1.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class WSAuthenticateCompletedEventArgs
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
    
    Public ReadOnly Property bAuthorized() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' VB conversion turns a Nothing slot into False, so results {"x", Nothing} reads as
            ' bAuthorized = False, the same as an explicit False.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' No Result property: slots 0 to 3 hold a nullable handle, its Boolean flag, a nullable query
''' count and that count's flag.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpenUnitQueryListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The handle is what this payload carries on for later calls on the same list; it is read from
    ''' slot 0.
    ''' </summary>
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' A boxed Long in slot 0 gives a nullable with HasValue True, and a Nothing slot gives
            ' one with HasValue False.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    ''' <summary>
    ''' Follows the XmlSerializer "Specified" naming pattern and pairs with the handle in slot 0; a
    ''' Nothing slot reads as False.
    ''' </summary>
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    Public ReadOnly Property totalNoOfQueries() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Same conversion as the handle, from slot 2. For example, a boxed 25 gives HasValue
            ' True and Value 25.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    Public ReadOnly Property totalNoOfQueriesSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 3 pairs with the count in slot 2. Callers should check both this flag and
            ' HasValue before using the count.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Slot 0 holds a UnitQueryProperties array, one entry per query returned.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetUnitQueriesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As UnitQueryProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' No paging or bounds are applied here; the array is returned exactly as stored.
            Return CType(Me.results(0),UnitQueryProperties())
        End Get
    End Property
End Class

''' <summary>
''' Single String result at index 0, with the same getter pattern as the other String payloads.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateOSIMComputerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A failed call throws here, so handlers that ignore Error still cannot read a value
            ' after a failure.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Result is a jagged array: an outer array whose elements are themselves OSIMProperties arrays.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetUnnamedOSIMRegisteredComputersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As OSIMProperties()()
        Get
            Me.RaiseExceptionIfNecessary
            ' Each inner array can be Nothing or have its own length, so code that walks
            ' Result(i)(j) must check every inner array, not only the outer one.
            Return CType(Me.results(0),OSIMProperties()())
        End Get
    End Property
End Class

''' <summary>
''' Jagged OSIMProperties payload with the same layout as the previous class.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetUnmanagedOSIMRegisteredComputersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As OSIMProperties()()
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast requires the exact jagged type; a flat OSIMProperties array in slot 0
            ' raises InvalidCastException.
            Return CType(Me.results(0),OSIMProperties()())
        End Get
    End Property
End Class

''' <summary>
''' A flat OSIMProperties array, unlike the jagged list payloads around it, so indexing goes one
''' level deep.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetOSInstallationRequestCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As OSIMProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot gives a Nothing array, so check it before reading Length.
            Return CType(Me.results(0),OSIMProperties())
        End Get
    End Property
End Class

''' <summary>
''' Same flat OSIMProperties array type as the class above, read from slot 0.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetOSInstallationRequestByNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As OSIMProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' The getter throws on error or cancellation before the cast, so a handler sees either
            ' the array or an exception, never both.
            Return CType(Me.results(0),OSIMProperties())
        End Get
    End Property
End Class

''' <summary>
''' Jagged OSIMProperties payload: each outer element is a separate inner array.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetInstallationRequestListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As OSIMProperties()()
        Get
            Me.RaiseExceptionIfNecessary
            ' Outer and inner arrays are returned by reference, and nothing here copies them.
            Return CType(Me.results(0),OSIMProperties()())
        End Get
    End Property
End Class

''' <summary>
''' Same jagged layout as the previous class; only the class name differs.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetInstallationRequestListByNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As OSIMProperties()()
        Get
            Me.RaiseExceptionIfNecessary
            ' If slot 0 holds the flat OSIMProperties() type instead, this cast fails with
            ' InvalidCastException.
            Return CType(Me.results(0),OSIMProperties()())
        End Get
    End Property
End Class

''' <summary>
''' Slot 0 holds an array of ArrayOfOSIMIRParametersWithDesc objects. The element type itself is not
''' an array type, so Result indexes one level.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetOSInstallationParametersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As ArrayOfOSIMIRParametersWithDesc()
        Get
            Me.RaiseExceptionIfNecessary
            ' Reference cast from Object to the array type; a Nothing slot yields Nothing.
            Return CType(Me.results(0),ArrayOfOSIMIRParametersWithDesc())
        End Get
    End Property
End Class

''' <summary>
''' Same element type and slot as the class above.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetOSInstallationParametersByNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As ArrayOfOSIMIRParametersWithDesc()
        Get
            Me.RaiseExceptionIfNecessary
            ' Checked first for error or cancellation, as every getter here is, then cast from
            ' slot 0.
            Return CType(Me.results(0),ArrayOfOSIMIRParametersWithDesc())
        End Get
    End Property
End Class

''' <summary>
''' Jagged OSIMProperties payload, read from slot 0.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetBootImageListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As OSIMProperties()()
        Get
            Me.RaiseExceptionIfNecessary
            ' Inner arrays may differ in length; walk them with each inner array's own Length.
            Return CType(Me.results(0),OSIMProperties()())
        End Get
    End Property
End Class

''' <summary>
''' Four slots like the query-list opener: handle at 0, its flag at 1, server count at 2, the
''' count's flag at 3.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpenScalabilityServerListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 0 gives a handle with HasValue False; read Value only after checking
            ' HasValue or the flag at index 1.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot converts to False under VB rules.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    Public ReadOnly Property totalNoOfServers() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2, converted to Nullable(Of Long) the same way as the handle.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    Public ReadOnly Property totalNoOfServersSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Flag for the server count at slot 2; for an array of only three elements this read
            ' throws IndexOutOfRangeException.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Slot 0 holds a ScalabilityServerProperties array.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetScalabilityServersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As ScalabilityServerProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' The stored array is returned without checks on its length or contents.
            Return CType(Me.results(0),ScalabilityServerProperties())
        End Get
    End Property
End Class

''' <summary>
''' Result is an OSIMPropertiesWithDesc array, a different element type from the plain
''' OSIMProperties payloads.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetOSImageParametersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As OSIMPropertiesWithDesc()
        Get
            Me.RaiseExceptionIfNecessary
            ' A slot holding OSIMProperties() instead raises InvalidCastException, since the
            ' element types differ.
            Return CType(Me.results(0),OSIMPropertiesWithDesc())
        End Get
    End Property
End Class

''' <summary>
''' Jagged OSIMProperties payload with its only slot at 0.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetBootServerListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As OSIMProperties()()
        Get
            Me.RaiseExceptionIfNecessary
            ' Check each inner array for Nothing before indexing into it.
            Return CType(Me.results(0),OSIMProperties()())
        End Get
    End Property
End Class

''' <summary>
''' Same jagged type as the boot-server list payload.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetBootImageDeployedBootServersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As OSIMProperties()()
        Get
            Me.RaiseExceptionIfNecessary
            ' The getter throws first on error or cancellation, so a failed call never returns a
            ' partial jagged array.
            Return CType(Me.results(0),OSIMProperties()())
        End Get
    End Property
End Class

''' <summary>
''' Jagged OSIMProperties payload, laid out like the class above.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetOSImageDeployedBootServersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As OSIMProperties()()
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot yields a Nothing outer array, not an empty one.
            Return CType(Me.results(0),OSIMProperties()())
        End Get
    End Property
End Class

''' <summary>
''' List-opening payload: handle at 0, flag at 1, image count at 2, flag at 3, with no Result slot.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpenOSImageListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' For example, a boxed 7 in slot 0 gives HasValue True and Value 7, and Nothing gives
            ' HasValue False.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1 flag for the handle; under VB conversion a boxed String "True" reads as True.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    Public ReadOnly Property totalNoOfImages() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Image count from slot 2, converted like the handle.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    Public ReadOnly Property totalNoOfImagesSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 3 flag; callers should check it before trusting totalNoOfImages.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Slot 0 holds an OSImageProperties array.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetOSImagesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As OSImageProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the same array object that was stored.
            Return CType(Me.results(0),OSImageProperties())
        End Get
    End Property
End Class

''' <summary>
''' Four slots like the other list openers: handle, flag, target count, flag, at indexes 0 to 3.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpenOSIMTargetListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Converted to Nullable(Of Long); a Nothing slot gives HasValue False, not an
            ' exception.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 1 reads as False.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    Public ReadOnly Property totalNoOfOSIMTargets() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Target count from slot 2; a boxed 0 gives HasValue True with Value 0, which differs
            ' from a missing count.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    Public ReadOnly Property totalNoOfOSIMTargetsSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Last slot; an array shorter than four elements throws IndexOutOfRangeException here
            ' after the error check passes.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class
