' Carries the outcomes of asynchronous service calls to completion handlers. Each class stores the
' object array its creator passes in, and hands the error, cancellation flag and user state to
' AsyncCompletedEventArgs. Typed read-only properties then return fixed slots of that array. Every
' getter calls RaiseExceptionIfNecessary first, so reading a result of a failed or cancelled call
' throws instead of returning data. The list-opening classes read four slots (handle, handle flag,
' total, total flag) and the two configuration classes read two; the creator must fill the array
' in exactly that order.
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
Partial Public Class OpenDistributionContainerDistributionDomainListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Slot array shared by the four getters below, read by fixed index: 0 handle, 1 handle flag, 2
    ''' total, 3 total flag. Nothing checks its length, so an array shorter than four makes the
    ''' later getters throw IndexOutOfRangeException.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly can construct it. The error, cancellation flag and
    ''' state go to the base class, and this class keeps only the results.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class must receive the exception and cancelled flag because
        ' RaiseExceptionIfNecessary in each getter reads them back. Nothing and False mark a call
        ' that succeeded.
        MyBase.New(exception, cancelled, userState)
        ' Stores the caller's array reference as is, so anything the caller writes into that array
        ' later shows through the getters.
        Me.results = results
    End Sub
    
    Public ReadOnly Property openListHandle() As System.Nullable(Of Long)
        Get
            ' Throws TargetInvocationException wrapping Error when the call failed, or
            ' InvalidOperationException when it was cancelled, before any slot is touched. On
            ' those paths the results array is never read and may be Nothing.
            Me.RaiseExceptionIfNecessary
            ' A boxed Long becomes a value with HasValue True, and a Nothing slot gives a Nothing
            ' result. For example, results {42L, True, 7L, True} returns 42 here.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    ''' <summary>
    ''' Read from its own slot and never compared with slot 0, so this flag and
    ''' openListHandle.HasValue can disagree; a handler has to choose which one to test.
    ''' </summary>
    Public ReadOnly Property openListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' The conversion from Object to Boolean turns a Nothing slot into False, so a missing
            ' flag reads as not specified instead of throwing.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    Public ReadOnly Property totalNoOfDistributionDomains() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Same conversion as openListHandle but from slot 2; with {42L, True, 7L, True} this
            ' returns 7.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    Public ReadOnly Property totalNoOfDistributionDomainsSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 3 behaves like slot 1: a Nothing entry yields False.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetDistributionContainerDistributionDomainsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only slot 0 is ever read; extra entries are ignored.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Same construction pattern as the other classes: the base class gets the status values and
    ''' the array is kept by reference.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DistributionDomainProperties()
        Get
            ' Throws on failure or cancellation, so a handler that reads Result without checking
            ' Error first gets the exception here instead.
            Me.RaiseExceptionIfNecessary
            ' Converting a Nothing slot to an array type gives Nothing, so handlers must test for
            ' Nothing before using Length or looping.
            Return CType(Me.results(0),DistributionDomainProperties())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetDistributionContainerOrderCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds one entry; slot 0 carries the single returned properties object.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns one object rather than an array, so an absent value arrives as Nothing.
    ''' </summary>
    Public ReadOnly Property Result() As DistributionContainerOrderProperties
        Get
            Me.RaiseExceptionIfNecessary
            ' A slot holding an object of an unrelated class throws InvalidCastException here,
            ' after the error check has passed.
            Return CType(Me.results(0),DistributionContainerOrderProperties)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class AddFetchItemJobOrdersToDistributionContainerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One-slot array whose entry 0 is a string array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the caller's array by reference; replacing slot 0 later changes what Result
        ' returns.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String()
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot converts to a Nothing array, not an empty one.
            Return CType(Me.results(0),String())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class OpenDistributionContainerOrderListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Four slots in the same order as the distribution domain list class: handle, handle flag,
    ''' total, total flag.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Slot 0, converted as in the other list classes: a boxed Long gives a value and Nothing gives
    ''' Nothing.
    ''' </summary>
    Public ReadOnly Property openListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 1 is independent of slot 0, so the flag and the handle's HasValue are not kept in step
    ''' by this class.
    ''' </summary>
    Public ReadOnly Property openListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 2; with results {5L, True, 120L, True} this returns 120.
    ''' </summary>
    Public ReadOnly Property totalNumberOfDistributionContainerOrder() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    ''' <summary>
    ''' A Nothing in slot 3 reads as False.
    ''' </summary>
    Public ReadOnly Property totalNumberOfDistributionContainerOrderSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetDistributionContainerOrdersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only slot 0 is used, and it must hold an array of order properties or Nothing.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DistributionContainerOrderProperties()
        Get
            ' The error check runs on every read, so each access to Result on a failed call throws
            ' again.
            Me.RaiseExceptionIfNecessary
            ' Nothing converts to a Nothing array; handlers should test before iterating.
            Return CType(Me.results(0),DistributionContainerOrderProperties())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetManagerDateTimeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single slot holding a boxed Date or Nothing.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Nullable, so a handler can tell a missing value (HasValue False) from Date.MinValue.
    ''' </summary>
    Public ReadOnly Property Result() As System.Nullable(Of Date)
        Get
            ' The failure and cancellation check comes before the conversion below, so a cancelled
            ' call never exposes a partial value.
            Me.RaiseExceptionIfNecessary
            ' A nil managerDateTime leaves a Nothing slot, and the result is Nothing.
            ' No conversion between local and UTC time happens in this getter; the value keeps
            ' whatever Kind it held.
            Return CType(Me.results(0),System.Nullable(Of Date))
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetInstalledComponents2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot whose entry is the returned components object.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns the stored object itself; the getter makes no copy, so changes a handler makes to it
    ''' persist for later reads.
    ''' </summary>
    Public ReadOnly Property Result() As Components2
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through as Nothing, and an object of an unrelated class throws
            ' InvalidCastException.
            Return CType(Me.results(0),Components2)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CreateQuery2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single slot holding the returned string.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' The conversion from Object to String also accepts some boxed primitives and returns
            ' their text, so a number left in slot 0 comes back as a string; Nothing stays
            ' Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CreateSecurityAreaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same single-slot layout as the other string-returning classes.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Read-only; the only way to change what it returns is through the array reference the creator
    ''' kept.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 0 yields Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class OpenSecurityAreaListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Four slots: handle, handle flag, total, total flag. This class names its first two
    ''' properties with a capital O, unlike the other list classes.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Slot 0 as a nullable Long, Nothing when the slot is empty.
    ''' </summary>
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 1 flag, read without regard to slot 0.
    ''' </summary>
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 2; with {9L, True, 3L, True} this returns 3.
    ''' </summary>
    Public ReadOnly Property totalNoOfSecurityAreas() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 3 flag; Nothing reads as False.
    ''' </summary>
    Public ReadOnly Property totalNoOfSecurityAreasSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSecurityAreasCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only slot 0 is read, holding an array of area properties.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SecurityAreaProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot gives a Nothing array, which handlers must check before use.
            Return CType(Me.results(0),SecurityAreaProperties())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSecurityAreaCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot with a single area properties object.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SecurityAreaProperties
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing comes back as Nothing, so a handler cannot tell an absent object apart from
            ' one the creator left unset.
            Return CType(Me.results(0),SecurityAreaProperties)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSecurityAreaByNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same single-object layout as the class above, with its own array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SecurityAreaProperties
        Get
            Me.RaiseExceptionIfNecessary
            ' Throws InvalidCastException if slot 0 holds an unrelated type.
            Return CType(Me.results(0),SecurityAreaProperties)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSecurityAreaConfigurationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Two slots: 0 is a Boolean and 1 is an array of areas. The creator must supply both, or
    ''' GetsecurityAreasReturn throws IndexOutOfRangeException.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Read from slot 0 only; it is not compared with whether slot 1 holds an array.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot converts to False. A boxed nonzero number converts to True through
            ' the runtime's Boolean conversion.
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
    
    ''' <summary>
    ''' Second returned value, in slot 1; it also runs the error check, so a failed call throws from
    ''' either property.
    ''' </summary>
    Public ReadOnly Property GetsecurityAreasReturn() As SecurityArea()
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing converts to a Nothing array.
            Return CType(Me.results(1),SecurityArea())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSecurityAreaConfigurationByNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same two-slot layout as the class above, with a by-name element type in slot 1.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Slot 0 Boolean; Nothing gives False.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 1 array; an array of unrelated elements throws InvalidCastException.
    ''' </summary>
    Public ReadOnly Property GetsecurityAreasReturn() As SecurityAreaByName()
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through as Nothing, so a False result and a Nothing array can arrive
            ' together.
            Return CType(Me.results(1),SecurityAreaByName())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSecurityObjectsSecurityAreaLinkagesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single slot holding an array of linkage properties.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SecurityObjectsSecurityAreaProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot yields Nothing, not an empty array.
            Return CType(Me.results(0),SecurityObjectsSecurityAreaProperties())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSecurityObjectOwnerShipCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single slot holding an array of owner entries.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SecurityObjectOwner()
        Get
            Me.RaiseExceptionIfNecessary
            ' Like the other array getters, the array is returned by reference, so edits by one
            ' handler are visible to others sharing this instance.
            Return CType(Me.results(0),SecurityObjectOwner())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSecurityObjectPermissionsStringCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single slot holding the permissions text.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Text conversion as in the other string results: Nothing stays Nothing and a boxed
            ' primitive comes back as its text.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSecurityProfileByNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot with a single profile properties object.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SecurityProfileProperties
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through; an unrelated type throws InvalidCastException.
            Return CType(Me.results(0),SecurityProfileProperties)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CreateSecurityProfileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single string slot.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Read after the error check, so a failed call throws here instead of returning
            ' Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class OpenSecurityProfileListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Four slots in the usual list order: handle, flag, total, flag.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Slot 0; Nothing gives a Nothing nullable.
    ''' </summary>
    Public ReadOnly Property openListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 1 flag, independent of slot 0.
    ''' </summary>
    Public ReadOnly Property openListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 2; with {11L, True, 40L, True} this returns 40.
    ''' </summary>
    Public ReadOnly Property totalNoOfSecurityProfiles() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 3; Nothing reads as False.
    ''' </summary>
    Public ReadOnly Property totalNoOfSecurityProfilesSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSecurityProfilesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only slot 0, holding an array of profile properties.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SecurityProfileProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot gives a Nothing array.
            Return CType(Me.results(0),SecurityProfileProperties())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSecurityProfileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One slot with a single profile properties object.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SecurityProfileProperties
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the stored reference, and Nothing when the slot is empty.
            Return CType(Me.results(0),SecurityProfileProperties)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class OpenSecurityClassListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Four-slot list layout again: handle, flag, total, flag.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Slot 0 as a nullable Long.
    ''' </summary>
    Public ReadOnly Property openListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 1 flag; nothing ties it to the value in slot 0.
    ''' </summary>
    Public ReadOnly Property openListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 2; with {3L, True, 12L, True} this returns 12.
    ''' </summary>
    Public ReadOnly Property totalNoOfSecurityClasses() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 3; Nothing reads as False.
    ''' </summary>
    Public ReadOnly Property totalNoOfSecurityClassesSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSecurityClassesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single slot holding an array of class properties.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SecurityClassProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot gives a Nothing array.
            Return CType(Me.results(0),SecurityClassProperties())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSecurityClassPermissionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single slot holding an array of permission properties.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SecurityClassPermissionProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through as Nothing.
            Return CType(Me.results(0),SecurityClassPermissionProperties())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSecurityClassPermissionsForAllSecurityProfilesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single slot; the array element type differs from the per-class permissions result above.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SecurityClassPermissions()
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast succeeds only for an array of the declared element type or a compatible
            ' one; otherwise it throws InvalidCastException.
            Return CType(Me.results(0),SecurityClassPermissions())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetAllSecurityClassPermissionsForSecurityProfileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single slot holding an array of permissions grouped per profile.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SecurityClassPermissionsForSecurityProfile()
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing in slot 0 gives Nothing.
            Return CType(Me.results(0),SecurityClassPermissionsForSecurityProfile())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSecurityGroupsPermissionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single slot holding an array of group permission entries.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetSecurityGroupPermissions()
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot yields Nothing; handlers should check it before iterating.
            Return CType(Me.results(0),GetSecurityGroupPermissions())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSecurityGroupPermissionsForAllSecurityProfilesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single slot with the all-profiles group permission array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SecurityGroupPermissionsForAllSecurityProfiles()
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through as Nothing.
            Return CType(Me.results(0),SecurityGroupPermissionsForAllSecurityProfiles())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSecurityObjectPermissionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single slot holding an array of object permission entries.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As GetSecurityObjectsPermissions()
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot gives a Nothing array.
            Return CType(Me.results(0),GetSecurityObjectsPermissions())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetSecurityObjectPermissionsForAllSecurityProfilesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single slot with the all-profiles object permission array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SecurityObjectPermissionsForAllSecurityProfiles()
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through; an unrelated array type throws InvalidCastException.
            Return CType(Me.results(0),SecurityObjectPermissionsForAllSecurityProfiles())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GetDeploymentPackagesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single slot holding an array of package properties.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DeploymentPackageProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot gives a Nothing array, not an empty one.
            Return CType(Me.results(0),DeploymentPackageProperties())
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ScanPackageOnTargetComputersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Single slot holding a boxed Integer.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A value type, so an absent result cannot show up as Nothing here.
    ''' </summary>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' The runtime conversion turns a Nothing slot into 0, which looks the same as a real
            ' 0. It also rounds a boxed Double to even, so 2.5 becomes 2.
            Return CType(Me.results(0),Integer)
        End Get
    End Property
End Class
