' Carries the outcome of asynchronous web service calls to their completion handlers. Each class
' inherits AsyncCompletedEventArgs, keeps the raw object array it was built with, and exposes
' typed read-only properties that each cast one fixed slot of that array. Every property getter
' first calls RaiseExceptionIfNecessary, so a failed or cancelled call shows up as an exception
' when a value is read, not as a bad value. The constructors are Friend, so only code in the same
' assembly can build these objects, and that code must fill the array in the slot order the
' properties expect. The four list-opening classes use four slots: a nullable handle, its
' Specified flag, a nullable total, and the total's Specified flag.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Reports a deployment job status call through two separately typed slots: slot 0 holds a Boolean
''' and slot 1 holds a ComputerStatusInfo array. For results {True, arr}, Result returns True and
''' arrayOfComputerStatusInfo returns arr.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetDeploymentJobStatusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Keeps the array reference exactly as passed in, without copying it, so the slot layout
    ''' depends entirely on whoever built the array. Every getter indexes into this field.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend scope limits construction to the same assembly. The exception, cancelled and
    ''' userState arguments go straight to the base class, which exposes them as Error, Cancelled
    ''' and UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' VB requires the base constructor call to come first. It stores the error and cancel
        ' state that RaiseExceptionIfNecessary checks later.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Reads slot 0. Under CType a Nothing in that slot converts to False, so a missing value
    ''' cannot be told apart from an actual False.
    ''' </summary>
    Public ReadOnly Property Result() As Boolean
        Get
            ' Throws before any slot is read: a TargetInvocationException wrapping Error if the
            ' call failed, or InvalidOperationException if it was cancelled. On those paths a
            ' Nothing results array is therefore never indexed.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),Boolean)
        End Get
    End Property
    
    ''' <summary>
    ''' Reads slot 1, so the array needs at least two elements, otherwise this getter throws
    ''' IndexOutOfRangeException while Result can still succeed.
    ''' </summary>
    Public ReadOnly Property arrayOfComputerStatusInfo() As ComputerStatusInfo()
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast to an array type succeeds only if slot 1 holds a ComputerStatusInfo array
            ' or Nothing; any other object raises InvalidCastException.
            Return CType(Me.results(1),ComputerStatusInfo())
        End Get
    End Property
End Class

''' <summary>
''' Wraps a one-slot result whose slot 0 holds an SSPackageInfo array. An empty results array makes
''' the getter throw IndexOutOfRangeException once the error and cancel checks pass.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetDeploymentPackagesOnScalabilityServerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same storage rule as the other classes: the reference is kept as passed, and only slot 0 is
    ''' ever read.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns Nothing, not an empty array, when slot 0 is Nothing, so handlers that loop over the
    ''' result need a null check first.
    ''' </summary>
    Public ReadOnly Property Result() As SSPackageInfo()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SSPackageInfo())
        End Get
    End Property
End Class

''' <summary>
''' Delivers a String from slot 0 for the container creation call. For results {"abc"}, Result
''' returns "abc" unchanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class CreateSoftwareJobContainer3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A Nothing in slot 0 comes back as Nothing, not as an empty string, because CType to String
    ''' passes the null reference through.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Exposes a single SoftwareJobContainerProperties3 object read from slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetSoftwareJobContainer3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The error and cancel check runs on every read, so a handler that reads Result twice after a
    ''' failure gets the exception both times.
    ''' </summary>
    Public ReadOnly Property Result() As SoftwareJobContainerProperties3
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through this cast unchanged; an object of any other type raises
            ' InvalidCastException.
            Return CType(Me.results(0),SoftwareJobContainerProperties3)
        End Get
    End Property
End Class

''' <summary>
''' Carries the four-slot answer for opening a container list: handle at 0, its flag at 1, total at
''' 2, the total's flag at 3. The builder must fill the slots in exactly that order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class OpenSoftwareJobContainerList3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Converts slot 0 to Nullable(Of Long). A boxed Long 42 becomes a handle whose value is 42,
    ''' and Nothing becomes a handle with HasValue False.
    ''' </summary>
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    ''' <summary>
    ''' The name follows the XmlSerializer Specified pattern, where a flag tells whether an optional
    ''' value was present. Nothing here ties this flag to slot 0, so callers should read both.
    ''' </summary>
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    ''' <summary>
    ''' Reads the total from slot 2 and converts it the same way as the handle; for a boxed Long 7
    ''' it returns 7.
    ''' </summary>
    Public ReadOnly Property totalNoOfSoftwareJobContainers() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    ''' <summary>
    ''' Reads slot 3, the last slot. A three-element results array makes only this getter throw
    ''' IndexOutOfRangeException, while the other three still read normally.
    ''' </summary>
    Public ReadOnly Property totalNoOfSoftwareJobContainersSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Returns the container entries as a SoftwareJobContainerProperties3 array taken from slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetSoftwareJobContainers3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Gives the same exceptions as every other getter here: an error or cancellation throws first,
    ''' then a short array or a wrongly typed slot throws.
    ''' </summary>
    Public ReadOnly Property Result() As SoftwareJobContainerProperties3()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SoftwareJobContainerProperties3())
        End Get
    End Property
End Class

''' <summary>
''' Uses the same four-slot layout and property names as the non-recursive list class, so the
''' reading code can be shared with only the event type changed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class OpenSoftwareJobContainerListRecursive3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Slot 0 holds the handle; a Nothing there yields an empty Nullable(Of Long), not zero.
    ''' </summary>
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    ''' <summary>
    ''' The flag in slot 1 is unboxed on its own; a Nothing in that slot reads as False.
    ''' </summary>
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 2 holds the total and is converted independently of the handle in slot 0.
    ''' </summary>
    Public ReadOnly Property totalNoOfSoftwareJobContainers() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 3 closes the layout; its value is returned without cross-checking slot 2.
    ''' </summary>
    Public ReadOnly Property totalNoOfSoftwareJobContainersSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Wraps the recursive container query, whose slot 0 holds a SoftwareJobContainerProperties3 array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetSoftwareJobContainersRecursive3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The element type matches the non-recursive and parent container results, so the same handler
    ''' code can consume all three.
    ''' </summary>
    Public ReadOnly Property Result() As SoftwareJobContainerProperties3()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SoftwareJobContainerProperties3())
        End Get
    End Property
End Class

''' <summary>
''' Opens a list of parent containers with the same four slots. Only the names of the total and its
''' flag differ: they are exposed as totalNoOfParentSoftwareJobContainers at index 2 and its
''' Specified flag at index 3.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class OpenParentSoftwareJobContainerList3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Handle from slot 0, converted to Nullable(Of Long) exactly as in the other list classes.
    ''' </summary>
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 1 flag; it and the handle are read independently, so check both before using the
    ''' handle.
    ''' </summary>
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    ''' <summary>
    ''' Total of parent entries from slot 2; a boxed Long 3 returns 3, and Nothing returns no value.
    ''' </summary>
    Public ReadOnly Property totalNoOfParentSoftwareJobContainers() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    ''' <summary>
    ''' Reads slot 3; a Nothing there converts to False.
    ''' </summary>
    Public ReadOnly Property totalNoOfParentSoftwareJobContainersSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Returns the parent containers as a SoftwareJobContainerProperties3 array from slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetParentSoftwareJobContainers3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SoftwareJobContainerProperties3()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SoftwareJobContainerProperties3())
        End Get
    End Property
End Class

''' <summary>
''' Exposes a single DistributionContainerOrderProperties3 from slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetDistributionContainerOrder3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A Nothing in slot 0 returns Nothing; handlers must check it before reading members of the
    ''' result.
    ''' </summary>
    Public ReadOnly Property Result() As DistributionContainerOrderProperties3
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DistributionContainerOrderProperties3)
        End Get
    End Property
End Class

''' <summary>
''' Slot 0 holds a DistributionContainerOrderProperties3 array, the plural form of the class above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetDistributionContainerOrders3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A single DistributionContainerOrderProperties3 in slot 0 instead of an array would raise
    ''' InvalidCastException here.
    ''' </summary>
    Public ReadOnly Property Result() As DistributionContainerOrderProperties3()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DistributionContainerOrderProperties3())
        End Get
    End Property
End Class

''' <summary>
''' Returns the String in slot 0 for a software policy creation call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class CreateSoftwarePolicy3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A Nothing in slot 0 yields Nothing, not an empty string.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Same one-slot String layout as the previous class; only the event type tells the two calls
''' apart.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class CreateSoftwarePolicyByName3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws the stored error or the cancellation exception before slot 0 is touched.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Exposes one SoftwarePolicyProperties3 object from slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetSoftwarePolicy3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The cast leaves Nothing as Nothing; a different object type throws InvalidCastException.
    ''' </summary>
    Public ReadOnly Property Result() As SoftwarePolicyProperties3
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SoftwarePolicyProperties3)
        End Get
    End Property
End Class

''' <summary>
''' Opens a software policy list with the usual four slots; the total is named
''' totalNoOfSoftwarePolicies.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class OpenSoftwarePolicyList3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Handle from slot 0 as Nullable(Of Long); a boxed Long 5 returns 5.
    ''' </summary>
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    ''' <summary>
    ''' Slot 1 says whether the handle element was present, following the Specified naming pattern.
    ''' </summary>
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    ''' <summary>
    ''' Policy total from slot 2; Nothing gives an empty Nullable(Of Long) rather than 0.
    ''' </summary>
    Public ReadOnly Property totalNoOfSoftwarePolicies() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    ''' <summary>
    ''' Reads slot 3; a results array shorter than four elements fails here with
    ''' IndexOutOfRangeException.
    ''' </summary>
    Public ReadOnly Property totalNoOfSoftwarePoliciesSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Returns the policies as a SoftwarePolicyProperties3 array from slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetSoftwarePolicies3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' An array that is present but empty comes back as is, with zero length, distinct from
    ''' Nothing.
    ''' </summary>
    Public ReadOnly Property Result() As SoftwarePolicyProperties3()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SoftwarePolicyProperties3())
        End Get
    End Property
End Class

''' <summary>
''' Returns the String in slot 0 from the install job creation call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class CreateInstallSoftwareJob3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' For results {"x"}, Result returns "x"; for results {Nothing}, it returns Nothing.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Same one-slot String layout as the plain install job class, used when the job is created inside
''' a policy.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class CreateInstallSoftwareJobInSoftwarePolicy3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The getter rechecks Error and Cancelled on every read.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Exposes one SoftwareJobProperties3 object from slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetSoftwareJob3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Nothing passes through unchanged; handlers must check before using the result.
    ''' </summary>
    Public ReadOnly Property Result() As SoftwareJobProperties3
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SoftwareJobProperties3)
        End Get
    End Property
End Class

''' <summary>
''' Slot 0 holds a SoftwareJobProperties3 array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetSoftwareJobs3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A single SoftwareJobProperties3 instead of an array in slot 0 would raise
    ''' InvalidCastException.
    ''' </summary>
    Public ReadOnly Property Result() As SoftwareJobProperties3()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SoftwareJobProperties3())
        End Get
    End Property
End Class

''' <summary>
''' Lists the jobs of one container as a SoftwareJobProperties3 array from slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetSoftwareJobContainerSoftwareJobs3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Shares its element type with the other job array results, so one handler routine can process
    ''' any of them.
    ''' </summary>
    Public ReadOnly Property Result() As SoftwareJobProperties3()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SoftwareJobProperties3())
        End Get
    End Property
End Class

''' <summary>
''' Lists the jobs of one policy as a SoftwareJobProperties3 array from slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class GetSoftwarePolicySoftwareJobs3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns Nothing, not an empty array, when slot 0 is Nothing.
    ''' </summary>
    Public ReadOnly Property Result() As SoftwareJobProperties3()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SoftwareJobProperties3())
        End Get
    End Property
End Class

''' <summary>
''' Returns the String in slot 0 from the activate job creation call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class CreateActivateSoftwareJob3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Reading after a cancellation throws InvalidOperationException instead of returning Nothing.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Returns the String in slot 0 from the configure job creation call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class CreateConfigureSoftwareJob3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The string is returned without trimming or validation.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Returns the String in slot 0 from the uninstall job creation call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class CreateUninstallSoftwareJob3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' An empty results array throws IndexOutOfRangeException, but only after the error and cancel
    ''' checks pass.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Returns the String in slot 0 from the recover job creation call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class CreateRecoverSoftwareJob3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A non-String object in slot 0 goes through CType's String conversion rather than a plain
    ''' reference cast.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Returns the String in slot 0 from the renew job creation call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class CreateRenewSoftwareJob3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Follows the same one-slot String rules as the other job creation classes.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Returns the String in slot 0 from creating an activate job in a policy found by name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class CreateActivateSoftwareJobInSoftwarePolicyByName3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Rechecks Error and Cancelled before reading slot 0.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Returns the String in slot 0 from creating a configure job in a policy found by name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class CreateConfigureSoftwareJobInSoftwarePolicyByName3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Nothing in slot 0 yields Nothing.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Returns the String in slot 0 from creating an uninstall job in a policy found by name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class CreateUninstallSoftwareJobInSoftwarePolicyByName3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Throws TargetInvocationException wrapping the stored error when the call failed.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Returns the String in slot 0 from creating an install job in a policy found by name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class CreateInstallSoftwareJobInSoftwarePolicyByName3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The value is passed through exactly as stored in slot 0.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Returns the String in slot 0 from creating an uninstall job inside a policy.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class CreateUninstallSoftwareJobInSoftwarePolicy3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' An empty results array throws IndexOutOfRangeException after the error and cancel checks
    ''' pass.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Returns the String in slot 0 from creating an activate job inside a policy.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class CreateActivateSoftwareJobInSoftwarePolicy3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' A cancelled call throws InvalidOperationException here instead of returning a value.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Returns the String in slot 0 from creating a configure job inside a policy, the last of the
''' one-slot String classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class CreateConfigureSoftwareJobInSoftwarePolicy3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Like every getter here, it checks Error and Cancelled before it reads the results array.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class
