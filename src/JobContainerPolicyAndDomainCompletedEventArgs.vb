' Carries the outcome of each asynchronous web-service call to its completion handler. Each class
' extends AsyncCompletedEventArgs, which keeps the error, the cancelled flag and the caller's
' state, and stores the decoded reply values in a private Object array. Every property first calls
' RaiseExceptionIfNecessary, so reading a value after a failed or cancelled call throws instead of
' returning data; it then casts one fixed slot of the array to its declared type. List-opening
' replies expose a handle and a total count, each followed by a Boolean Specified flag in the next
' slot, while Get and Create replies expose a single Result in slot 0. The constructors are
' Friend, so only code in this assembly can build these objects, and it must fill each array in
' the slot order the getters expect.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpenSoftwareJobContainerListRecursive2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Slot layout read by the getters below: 0 is the list handle, 1 its Specified flag, 2 the
    ''' total container count, 3 that count's Specified flag.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Passes the error, cancelled flag and user state to the base class so
    ''' RaiseExceptionIfNecessary can act on them. The results array needs at least four elements,
    ''' because the getters index up to slot 3; a shorter array raises IndexOutOfRangeException on
    ''' first read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the caller's array reference rather than a copy, so a later change to that array
        ' by its owner is visible through every property.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            ' Throws TargetInvocationException wrapping Error when the call failed, or
            ' InvalidOperationException when it was cancelled, before any slot is read; a null
            ' results array is therefore never touched on those paths.
            Me.RaiseExceptionIfNecessary
            ' Example: results {42L, True, 7L, True} gives a Nullable holding 42. If slot 0 is
            ' Nothing, the property returns a Nullable with HasValue False instead of throwing.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' The flag is read from its own slot and not derived from OpenListHandle.HasValue, so
            ' the two can disagree if the array was filled that way. A Nothing here converts to
            ' False.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property totalNoOfSoftwareJobContainers() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' With the example array above, this returns a Nullable holding 7; a boxed value of an
            ' unrelated type in slot 2 fails the cast at read time, not at construction.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property totalNoOfSoftwareJobContainersSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' The last slot this class reads, so it sets the minimum array length of four for this
            ' reply.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwareJobContainersRecursive2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Only slot 0 is used, and it holds the whole container array for this reply.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' An array of length one is enough here, and extra elements are ignored by the getter.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As SoftwareJobContainerProperties2()
        Get
            ' Checked on every read, so a handler that catches the exception and reads again gets
            ' the same exception again.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot returns Nothing, so callers must handle a missing array as well as an
            ' empty one. A slot holding another type raises InvalidCastException.
            Return CType(Me.results(0),SoftwareJobContainerProperties2())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpenParentSoftwareJobContainerList2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Same four-slot layout as the recursive list reply: handle, handle flag, parent count, count
    ''' flag.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Constructed only within this assembly, and the base keeps userState unchanged, so a handler
    ''' can match this result to the call that started it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            ' The error check runs before the index is read, so a failed call with a null results
            ' array surfaces the service error and not a NullReferenceException.
            Me.RaiseExceptionIfNecessary
            ' Unboxes slot 0 into Nullable(Of Long); for example, a boxed 15L yields HasValue True
            ' and Value 15.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Reads slot 1 independently of slot 0, so a caller that wants to know whether a
            ' handle came back should check this flag as well as HasValue.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property totalNoOfParentSoftwareJobContainers() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 carries the parent count; with results {15L, True, 3L, True}, this returns 3.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property totalNoOfParentSoftwareJobContainersSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 3 is the highest index this class reads, so the filled array must have at least
            ' four elements.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetParentSoftwareJobContainers2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Holds one element, the array of parent container records.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base constructor records exception and cancelled first; the results field is set
        ' afterward but is only read through properties that check those first.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As SoftwareJobContainerProperties2()
        Get
            ' Any access after a cancelled call throws InvalidOperationException, even if results
            ' was filled.
            Me.RaiseExceptionIfNecessary
            ' Returns the stored array itself, so changes a handler makes to its elements are seen
            ' by any other handler that reads this property.
            Return CType(Me.results(0),SoftwareJobContainerProperties2())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePolicy2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Slot 0 holds a single policy record rather than an array.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' No validation happens here; a wrong type or length in results shows up only when a
        ' property is read.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As SoftwarePolicyProperties2
        Get
            ' Guards the cast so a faulted call never returns a partly filled record.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot yields Nothing; any object that is not a SoftwarePolicyProperties2
            ' raises InvalidCastException.
            Return CType(Me.results(0),SoftwarePolicyProperties2)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpenSoftwarePolicyList2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Four-slot list reply again: handle, handle flag, policy count, count flag.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            ' Like every getter here, this calls the base check first, so the order of property
            ' reads in a handler does not matter.
            Me.RaiseExceptionIfNecessary
            ' Example: results {9L, False, Nothing, False} still returns a Nullable holding 9,
            ' since the flag in slot 1 is not consulted.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' With the example array above, this returns False even though the handle has a value.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property totalNoOfSoftwarePolicies() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' With that same array, slot 2 is Nothing, so this returns a Nullable with no value.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property totalNoOfSoftwarePoliciesSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Converts slot 3 to Boolean; Nothing becomes False, and a boxed Boolean passes
            ' through as is.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePolicies2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Single-slot reply holding the policy record array.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As SoftwarePolicyProperties2()
        Get
            ' After a failed call, the exception thrown here wraps Error, so the service fault is
            ' found in InnerException.
            Me.RaiseExceptionIfNecessary
            ' Cast to the array type; an empty array and Nothing are different results and both
            ' can come back.
            Return CType(Me.results(0),SoftwarePolicyProperties2())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateInstallSoftwareJobInSoftwarePolicyByNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Slot 0 holds the string result of the install-job call.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' One element is the minimum length the getter needs.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Reading Result in a handler that ignores Error will raise an exception for a failed
            ' call.
            Me.RaiseExceptionIfNecessary
            ' With Option Strict Off, CType from Object to String converts a boxed non-string,
            ' such as a number, to its text form instead of failing; Nothing stays Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateActivateSoftwareJobInSoftwarePolicyByNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Same one-string layout as the install reply, read from slot 0.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array by reference; it is not cleared or copied after construction.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Runs on every read, so cancellation is reported each time Result is accessed.
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing when slot 0 is Nothing, so an empty string and a missing value stay
            ' distinct.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateConfigureSoftwareJobInSoftwarePolicyByNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' One-string reply for the configure-job call, kept in slot 0.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' No value is returned while Error is set or Cancelled is True.
            Me.RaiseExceptionIfNecessary
            ' Same String conversion rule as the other Create replies; the array must have at
            ' least one element.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateUninstallSoftwareJobInSoftwarePolicyByNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' One-string reply for the uninstall-job call, kept in slot 0.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Error and cancellation are reported before the string is read.
            Me.RaiseExceptionIfNecessary
            ' A boxed value that cannot be converted to text raises InvalidCastException here, at
            ' read time.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDomainCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Slot 0 holds one domain record.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The base class, not this field, keeps the error and cancelled state that the getter
        ' checks.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As DomainProperties
        Get
            ' Ensures a faulted lookup cannot be mistaken for a lookup that found nothing.
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing if slot 0 is Nothing, which differs from the exception thrown on a
            ' failed call.
            Return CType(Me.results(0),DomainProperties)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class FindDomainCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Three-slot layout, unlike the list-opening replies: 0 is the domain array, 1 the total
    ''' found, 2 that total's Specified flag.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' The results array needs at least three elements here, because the getters read up to slot 2.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As DomainProperties()
        Get
            ' Called first so that every property, including the counts, fails the same way after
            ' an error.
            Me.RaiseExceptionIfNecessary
            ' The array at slot 0 and the count at slot 1 are stored separately, so the count is
            ' not computed from this array's Length.
            Return CType(Me.results(0),DomainProperties())
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property totalNoOfDomainsFound() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: results {arr, 120L, True}, where arr holds 20 records, gives 120 here while
            ' Result.Length is 20.
            Return CType(Me.results(1),System.Nullable(Of Long))
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property totalNoOfDomainsFoundSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 is the flag; in the example above it returns True, and a Nothing slot returns
            ' False.
            Return CType(Me.results(2),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class FindDomainGroupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Same three-slot layout as FindDomain: group array, total found, flag.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As DomainGroupProperties()
        Get
            ' Follows the same guard-then-cast pattern, so reading after a fault never reaches the
            ' array.
            Me.RaiseExceptionIfNecessary
            ' Returns the group records stored in slot 0; a wrong element type in the stored array
            ' makes the cast fail.
            Return CType(Me.results(0),DomainGroupProperties())
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property totalNoOfDomainGroupsFound() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Reads slot 1, shifted by one from the list replies where counts sit in slot 2;
            ' moving these indices must match how the array is filled.
            Return CType(Me.results(1),System.Nullable(Of Long))
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property totalNoOfDomainGroupsFoundSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 is the highest index read, so three elements are the minimum.
            Return CType(Me.results(2),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateDomainGroupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' One-string reply for group creation, kept in slot 0.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws for a failed or cancelled call before the string is read.
            Me.RaiseExceptionIfNecessary
            ' Nothing stays Nothing; other boxed values are converted to text under Option Strict
            ' Off.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDomainGroupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Slot 0 holds a single group record.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As DomainGroupProperties
        Get
            ' Reading this property after a cancellation throws InvalidOperationException rather
            ' than returning Nothing.
            Me.RaiseExceptionIfNecessary
            ' The cast succeeds for Nothing and for a DomainGroupProperties instance, and fails
            ' for any other type.
            Return CType(Me.results(0),DomainGroupProperties)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpenDomainGroupDomainGroupMembersListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Four-slot list reply: handle, handle flag, group count, count flag. The lowercase property
    ''' names still bind case-insensitively in VB.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array must have at least four elements for all four getters to succeed.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property openListHandle() As System.Nullable(Of Long)
        Get
            ' Guard first, so a failed call cannot return a stale handle.
            Me.RaiseExceptionIfNecessary
            ' Example: results {5L, True, 12L, True} returns a handle holding 5.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property openListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' The flag from slot 1; with the example above it is True, and with Nothing it is
            ' False.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property totalNoOfDomainGroups() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 holds the member group count; with the example above it returns 12.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property totalNoOfDomainGroupsSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' The last flag, read from slot 3, independent of whether slot 2 held a value.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDomainGroupDomainGroupMembersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' One-slot reply holding an array of group records.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As DomainGroupProperties()
        Get
            ' The guard makes Error and Cancelled take priority over any data in results.
            Me.RaiseExceptionIfNecessary
            ' Returns the stored array without copying, so changes made through one handler are
            ' visible to others.
            Return CType(Me.results(0),DomainGroupProperties())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpenDomainGroupDomainMembersListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Four-slot list reply for domain members: handle, handle flag, domain count, count flag.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property openListHandle() As System.Nullable(Of Long)
        Get
            ' Each getter repeats this check because the base class does not cache its result.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 becomes a Nullable(Of Long); a boxed 3L gives Value 3.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property openListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Reads slot 1 on its own; a handler should check it together with
            ' openListHandle.HasValue.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property totalNoOfDomains() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 is the domain count; a Nothing slot gives a Nullable with HasValue False.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property totalNoOfDomainsSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 3 is the highest index read, so four elements are the minimum.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDomainGroupDomainMembersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Slot 0 holds the member domain records.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As DomainProperties()
        Get
            ' Service faults come back wrapped in TargetInvocationException from this call.
            Me.RaiseExceptionIfNecessary
            ' Nothing and an empty array are both possible results, and callers must tell them
            ' apart.
            Return CType(Me.results(0),DomainProperties())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateDistributionContainerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' One-string reply for container creation, kept in slot 0.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws before reading, so the string is only returned for a completed, uncancelled
            ' call.
            Me.RaiseExceptionIfNecessary
            ' Converted under Option Strict Off rules; Nothing passes through unchanged.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AddRegisterSoftwarePackageOrdersToDistributionContainerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Slot 0 holds a String array rather than a single string.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As String()
        Get
            ' A failed registration surfaces here as an exception, not as an empty array.
            Me.RaiseExceptionIfNecessary
            ' A String() cast does not convert element by element; slot 0 must already be a String
            ' array or Nothing, otherwise InvalidCastException is thrown.
            Return CType(Me.results(0),String())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AddDeregisterSoftwarePackageOrdersToDistributionContainerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Same one-slot String() layout as the register reply.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As String()
        Get
            ' The base check runs before the cast, as in every getter here.
            Me.RaiseExceptionIfNecessary
            ' Returns the stored array reference; its Length is whatever the filled array holds,
            ' including zero.
            Return CType(Me.results(0),String())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AddRegisterSoftwarePackageProcedureOrdersToDistributionContainerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' One-slot String() reply for procedure registration orders.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As String()
        Get
            ' Cancellation raises InvalidOperationException here regardless of what results holds.
            Me.RaiseExceptionIfNecessary
            ' Slot 0 must be a String array or Nothing for the cast to succeed.
            Return CType(Me.results(0),String())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AddDeregisterSoftwarePackageProcedureOrdersToDistributionContainerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' One-slot String() reply for procedure deregistration orders.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As String()
        Get
            ' Faults are rethrown on every read, not just the first.
            Me.RaiseExceptionIfNecessary
            ' The array is not copied, so changes made through one reference are seen through all
            ' others.
            Return CType(Me.results(0),String())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AddRegisterSoftwarePolicyOrdersToDistributionContainerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' One-slot String() reply for policy registration orders.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As String()
        Get
            ' Guards against returning data from a faulted call.
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot returns Nothing rather than an empty array.
            Return CType(Me.results(0),String())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AddDeregisterSoftwarePolicyOrdersToDistributionContainerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' One-slot String() reply for policy deregistration orders.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As String()
        Get
            ' Throws for a failed or cancelled call before slot 0 is read.
            Me.RaiseExceptionIfNecessary
            ' Casting an Object() or any other array type fails here, even if all its elements are
            ' strings.
            Return CType(Me.results(0),String())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AddRegisterSoftwareJobContainerOrdersToDistributionContainerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' One-slot String() reply for job container registration orders.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As String()
        Get
            ' A handler should check Error or Cancelled, or catch the exception, before reading
            ' Result.
            Me.RaiseExceptionIfNecessary
            ' The array must have at least one element, and slot 0 must hold a String array or
            ' Nothing.
            Return CType(Me.results(0),String())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AddDeregisterSoftwareJobContainerOrdersToDistributionContainerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' One-slot String() reply for job container deregistration orders.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As String()
        Get
            ' Error takes priority over Cancelled only through the base class's own rules; this
            ' class adds none.
            Me.RaiseExceptionIfNecessary
            ' The same cast rule as the other String() replies applies: no per-element conversion.
            Return CType(Me.results(0),String())
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDistributionContainerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Slot 0 holds a single distribution container record.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As DistributionContainerProperties
        Get
            ' Makes sure no partly filled record is returned from a failed call.
            Me.RaiseExceptionIfNecessary
            ' Nothing passes through; an object of another type raises InvalidCastException.
            Return CType(Me.results(0),DistributionContainerProperties)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpenDistributionContainerListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Four-slot list reply: handle, handle flag, container count, count flag.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property openListHandle() As System.Nullable(Of Long)
        Get
            ' Checked first, so a cancelled open never returns a handle.
            Me.RaiseExceptionIfNecessary
            ' Example: results {77L, True, 4L, True} gives a handle holding 77.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property openListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1; with the example array above it returns True.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property totalNoOfDistributionContainers() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2; with the example array above it returns 4, and Nothing gives an empty
            ' Nullable.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property totalNoOfDistributionContainersSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 3 is the highest index read, so four elements are required.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDistributionContainersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Slot 0 holds the array of container records.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As DistributionContainerProperties()
        Get
            ' The base check runs before the cast, so a faulted call throws here and never returns
            ' records.
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing, an empty array or the filled array exactly as stored in slot 0.
            Return CType(Me.results(0),DistributionContainerProperties())
        End Get
    End Property
End Class
