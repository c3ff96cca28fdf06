' Wraps the outcomes of many asynchronous service calls, one class per call. Each class keeps the
' raw results array passed to its Friend constructor and hands the error, cancellation flag and
' user state to AsyncCompletedEventArgs. Two shapes recur. The Open...List classes read four
' slots: a nullable Long handle at 0, a Boolean at 1, a nullable Long total at 2 and a Boolean at
' 3. The Get, Create and Find classes read one typed value from slot 0. Every getter calls
' RaiseExceptionIfNecessary before indexing, so a failed or cancelled call throws instead of
' returning data, and nothing is cached: each read casts its slot again.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Holds the result of opening a list of unit inventory components. The four read-only properties
''' map to fixed positions 0 to 3 of the results array, so whatever fills that array must use the
''' same order.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpenUnitInventoryComponentListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Every getter reads this field, and it is set once in the constructor. The class never
    ''' changes it afterwards, but the array is held by reference, so changes made through another
    ''' reference to the same array show up here.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' This constructor is Friend, so only code in the same assembly can create these arguments.
    ''' Results may be Nothing when exception is set, because the getters throw before touching the
    ''' array in that case.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class stores the error, the cancellation flag and the user state, and its
        ' RaiseExceptionIfNecessary later uses the first two.
        MyBase.New(exception, cancelled, userState)
        ' The array is kept for later reads; nothing is converted or checked until a property is
        ' read.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            ' Throws TargetInvocationException wrapping the stored error if there is one,
            ' otherwise InvalidOperationException if the call was cancelled; only a successful
            ' call reaches the index.
            Me.RaiseExceptionIfNecessary
            ' A Nothing in slot 0 becomes a Nullable with no value, and a boxed Long becomes a
            ' Nullable that has a value.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            ' Each property repeats the check, so after a failure every property read throws, not
            ' just the first one.
            Me.RaiseExceptionIfNecessary
            ' The value is converted at run time, so a Nothing in slot 1 gives False. The flag is
            ' returned without being compared to OpenListHandle.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNoOfUnitInventoryComponents() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 holds the list total and is read the same way as the handle. An array shorter
            ' than three elements makes this read throw IndexOutOfRangeException.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNoOfUnitInventoryComponentsSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 3 is the last slot this class reads. A four-element array such as {handle,
            ' True, 25L, True} gives OpenListHandle, True, 25 and True in property order.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetUnitInventoryComponentsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The class keeps the whole results array, although it reads only slot 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UnitInventoryComponentProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 0 must hold a UnitInventoryComponentProperties array or Nothing. An array of an
            ' unrelated type throws InvalidCastException, and Nothing comes back as Nothing rather
            ' than as an empty array.
            Return CType(Me.results(0),UnitInventoryComponentProperties())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpenUnitInventoryComponentGroupListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Uses the same four-slot layout as the component list arguments above: the handle, its flag,
    ''' the total and its flag.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array is neither copied nor validated here, so a short or mistyped array fails only
        ' when its slot is read.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' This flag is guarded like the data slots, so even a Boolean cannot be read after a
            ' cancelled call.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNoOfUnitInventoryComponentGroups() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' The component group total comes from slot 2. A Nothing there surfaces as a Nullable
            ' without a value, so callers should test HasValue before using it.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNoOfUnitInventoryComponentGroupsSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetUnitInventoryComponentGroupsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UnitInventoryGroupProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns UnitInventoryGroupProperties, the same element type that
            ' GetUnitInventoryGroups below returns, so both calls hand back arrays of one type.
            Return CType(Me.results(0),UnitInventoryGroupProperties())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpenUnitInventoryGroupListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The arguments go to the base class before results is stored, because the MyBase.New call
    ''' must be the first statement in a Visual Basic constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' This is the handle for the opened group list. For a results array {5L, True, 40L,
            ' True}, slot 0 gives a Nullable whose Value is 5.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNoOfUnitInventoryGroups() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' The group total comes from slot 2. The getter neither caches nor validates it, so a
            ' zero or negative count passes through unchanged.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNoOfUnitInventoryGroupsSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' This is the flag for the group total; a Nothing in slot 3 reads as False rather than
            ' throwing.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetUnitInventoryGroupsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UnitInventoryGroupProperties()
        Get
            ' The check comes before the cast, so a failed call reports its own error rather than
            ' an InvalidCastException from an unfilled results array.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),UnitInventoryGroupProperties())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpenUnitInventoryItemListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' A four-slot list result for unit inventory items, laid out like the other Open classes in
    ''' this file.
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
            ' Each read converts slot 0 again, so two reads return equal Nullable values and do no
            ' work beyond the check and the cast.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' This is the handle's flag from slot 1; the getter does not require it to agree with
            ' HasValue on the handle.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNoOfUnitInventoryItems() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 carries the item total; for example, 120L gives a Nullable whose Value is
            ' 120.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNoOfUnitInventoryItemsSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetUnitInventoryItemsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UnitInventoryItemProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the same array object that sits in slot 0, not a copy, so changing its
            ' elements changes what later reads return.
            Return CType(Me.results(0),UnitInventoryItemProperties())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateRecoverSoftwareJobCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' A single-value result whose slot 0 holds a String.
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
            ' A String in slot 0 is returned as is, and Nothing stays Nothing. Other values go
            ' through the Visual Basic runtime conversion, so a boxed number such as 42 comes back
            ' as "42" rather than failing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateRenewSoftwareJobCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Read like the recover job result; the value is not checked for Nothing before it is
            ' returned.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpenSoftwarePackageInstallationListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' A four-slot list result for software package installations; the total in slot 2 is exposed
    ''' as totalNoOfSoftwarePackages.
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
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 1 is converted with Visual Basic rules, so a boxed string such as "True" would
            ' also yield True.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNoOfSoftwarePackages() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' The package total comes from slot 2; a results array with Nothing there gives a
            ' Nullable without a value.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNoOfSoftwarePackagesSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' This is the last getter of the class. A results array of length 3 makes it throw
            ' IndexOutOfRangeException while the first three properties still work.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePackageInstallationsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UnitSoftwareJobProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns UnitSoftwareJobProperties, the element type that the two unit software job
            ' Get classes below also return.
            Return CType(Me.results(0),UnitSoftwareJobProperties())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpenUnitUnitSoftwareJobListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Only code in this assembly can construct these arguments, so code outside it can only read
    ''' instances it is given.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' This is a guarded read of the handle. If neither an error nor a cancellation was
            ' recorded, the value in slot 0 comes back even when slot 1 is False.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNoOfUnitSoftwareJobs() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' The software job total comes from slot 2 and is converted the same way as the
            ' handle.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNoOfUnitSoftwareJobsSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 3 holds the flag for the job total; a boxed Integer 1 would be converted to
            ' True under Visual Basic rules.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetUnitUnitSoftwareJobsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UnitSoftwareJobProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' Casts slot 0 to a UnitSoftwareJobProperties array. An empty array in slot 0 is
            ' returned as an empty array, which is distinct from Nothing.
            Return CType(Me.results(0),UnitSoftwareJobProperties())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpenUnitUnitSoftwareInstallationJobListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' A four-slot list result for software installation jobs, in the same order as the other Open
    ''' classes.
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
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNoOfUnitSoftwareInstallationJobs() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' Slot 2 holds the installation job total. With results {7L, True, Nothing, False},
            ' this returns a Nullable without a value, and the next property returns False.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNoOfUnitSoftwareInstallationJobsSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetUnitUnitSoftwareInstallationJobsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UnitSoftwareJobProperties()
        Get
            ' The guard runs first, so a cancellation raises InvalidOperationException here
            ' instead of returning partial data.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),UnitSoftwareJobProperties())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateSoftwarePackageVolumeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' This call's result is a single String from slot 0, read with the same check and cast
            ' as the other Create classes.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpenSoftwarePackageVolumeListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' A four-slot list result for software package volumes.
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
            ' Reads the handle from slot 0 as a nullable Long; a boxed Long of 0 gives a Nullable
            ' with value 0, which is distinct from one with no value.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' The flag in slot 1 for the handle, converted at run time from whatever object that
            ' slot holds.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNoOfSoftwarePackageVolumes() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNoOfSoftwarePackageVolumesSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' The flag for the volume total in slot 3, read independently of the total itself.
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePackageVolumesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As SoftwarePackageVolumeProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' The array form of the volume result, in contrast to GetSoftwarePackageVolume below,
            ' which casts slot 0 to a single SoftwarePackageVolumeProperties.
            Return CType(Me.results(0),SoftwarePackageVolumeProperties())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePackageVolumeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As SoftwarePackageVolumeProperties
        Get
            Me.RaiseExceptionIfNecessary
            ' A single-object cast; if slot 0 holds an array of these records instead, the cast
            ' throws InvalidCastException.
            Return CType(Me.results(0),SoftwarePackageVolumeProperties)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpenSoftwarePackageVolumeElementListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' A four-slot list result for volume elements.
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
            ' The element list handle from slot 0, guarded like every other getter.
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNoOfSoftwarePackageVolumeElements() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' The element total comes from slot 2; a boxed Long such as 3L gives a Nullable whose
            ' Value is 3.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNoOfSoftwarePackageVolumeElementsSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePackageVolumeElementsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As SoftwarePackageVolumeElementProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the element records from slot 0 as a SoftwarePackageVolumeElementProperties
            ' array, the same reference that results holds.
            Return CType(Me.results(0),SoftwarePackageVolumeElementProperties())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class FindSoftwarePackageProcedureCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A find result held as one String. Nothing in slot 0 comes back as Nothing, so
            ' callers must test for it themselves.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateSoftwarePackageProcedureCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stores the caller's array without checking its length. An empty array is accepted here
        ' and fails only when Result reads slot 0.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' The same String cast as the other Create classes; the value is returned without
            ' trimming or checking.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OpenSoftwarePackageProcedureListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The last four-slot list result in the file, for software package procedures, using slots 0
    ''' to 3 like the others.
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
            Return CType(Me.results(0),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' The slot 1 flag for the procedure list handle; Nothing reads as False.
            Return CType(Me.results(1),Boolean)
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNoOfSoftwarePackageProcedures() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary
            ' The procedure total comes from slot 2 and is guarded and cast like the handle.
            Return CType(Me.results(2),System.Nullable(Of Long))
        End Get
    End Property
    
    '''<remarks/>
    Public ReadOnly Property totalNoOfSoftwarePackageProceduresSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(3),Boolean)
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePackageProceduresCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As SoftwarePackageProcedureProperties()
        Get
            Me.RaiseExceptionIfNecessary
            ' An array of procedure records from slot 0; GetSoftwarePackageProcedure below reads
            ' the same slot as a single record.
            Return CType(Me.results(0),SoftwarePackageProcedureProperties())
        End Get
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePackageProcedureCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As SoftwarePackageProcedureProperties
        Get
            ' As in every class here, this check must stay ahead of the index, or a failed call
            ' would surface as a cast or index error.
            Me.RaiseExceptionIfNecessary
            ' Returns a single SoftwarePackageProcedureProperties from slot 0; Nothing is returned
            ' unchanged.
            Return CType(Me.results(0),SoftwarePackageProcedureProperties)
        End Get
    End Property
End Class
