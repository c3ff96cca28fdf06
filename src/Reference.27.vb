' Wraps the outcome of each asynchronous web-service call in a typed completion-event class. Each
' class keeps the raw object array it is given and passes the error, the cancel flag and the
' caller's token to AsyncCompletedEventArgs. It then exposes fixed array slots as typed read-only
' properties. Every property first calls RaiseExceptionIfNecessary, so reading a value from a
' failed or cancelled call throws instead of returning array contents. Slot 0 holds the main
' result in every class, and later slots, where read, hold extra outputs such as totals, a session
' id or a flag. No class has setters, and only code in the same assembly can construct them
' because every constructor is Friend.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' GeneratedCodeAttribute tags the class as produced by the wsdl tool, DebuggerStepThroughAttribute
''' makes the debugger step over its members, and DesignerCategoryAttribute("code") makes Visual
''' Studio open it in the code editor rather than a designer; the same three attributes precede
''' every class below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetOSTypesXMLCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the call's output values in the order they were supplied; this class reads only slot
    ''' 0, as a String.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend limits construction to the same assembly, so outside callers only receive these
    ''' objects through a completion event and cannot build one themselves.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Hands the error, cancellation flag and caller token to AsyncCompletedEventArgs, which
        ' exposes them as Error, Cancelled and UserState; UserState lets a handler match this
        ' completion to the request that started it.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the array reference it was given rather than a copy, so the properties read
        ' whatever that array holds at the time of access.
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Reads slot 0 on every access; nothing is cached between reads.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            ' Throws a TargetInvocationException wrapping Error if the call failed, otherwise an
            ' InvalidOperationException if it was cancelled; running this before the index means a
            ' failed or cancelled call never returns array contents.
            Me.RaiseExceptionIfNecessary
            ' Option Strict On forbids implicit narrowing from Object, hence the explicit CType; a
            ' Nothing slot converts to Nothing rather than throwing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Carries two outputs: the ComputerProperties array in slot 0 and a Long total in slot 1; both
''' properties index the same array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetComputerByNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The array must have at least two elements, because totalNoOfComputersFound reads index 1 and
    ''' a shorter array raises IndexOutOfRangeException only when that property is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' CType to an array type is a reference conversion: Nothing stays Nothing, and an object of
    ''' another type raises InvalidCastException when read.
    ''' </summary>
    Public ReadOnly Property Result() As ComputerProperties()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ComputerProperties())
        End Get
    End Property
    
    ''' <summary>
    ''' Comes from its own slot and is not tied to Result.Length: with results = {an array of 5
    ''' items, 120L}, Result.Length is 5 and this property returns 120.
    ''' </summary>
    Public ReadOnly Property totalNoOfComputersFound() As Long
        Get
            ' Checked again here, so reading only the total still throws on a failed or cancelled
            ' call.
            Me.RaiseExceptionIfNecessary
            ' CType from Object to Long turns a Nothing slot into 0, so a missing total reads as 0
            ' rather than failing.
            Return CType(Me.results(1),Long)
        End Get
    End Property
End Class

''' <summary>
''' Same two-slot layout as the computer lookup: an OSIMTargetProperties2 array at index 0 and a
''' Long count at index 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetOSIMTargetListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As OSIMTargetProperties2()
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot gives Nothing here rather than an empty array, so check for Nothing
            ' before using Length.
            Return CType(Me.results(0),OSIMTargetProperties2())
        End Get
    End Property
    
    ''' <summary>
    ''' Read independently of Result.Length from slot 1; a Nothing slot reads as 0.
    ''' </summary>
    Public ReadOnly Property totalNumberOfTargets() As Long
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),Long)
        End Get
    End Property
End Class

''' <summary>
''' Single-slot class: only results(0) is read, as a String, and any further elements go unused.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateSoftwarePackage3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns Nothing when slot 0 is Nothing; the guard on the next line still runs first.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Returns one SoftwarePackageProperties3 object rather than an array, unlike the list class that
''' follows.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePackage3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SoftwarePackageProperties3
        Get
            Me.RaiseExceptionIfNecessary
            ' A reference cast, so a slot holding another type raises InvalidCastException when
            ' read, not when the object is constructed.
            Return CType(Me.results(0),SoftwarePackageProperties3)
        End Get
    End Property
End Class

''' <summary>
''' Pairs a SoftwarePackageProperties3 array at index 0 with a Long totalNumPackages at index 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePackageList3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SoftwarePackageProperties3()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SoftwarePackageProperties3())
        End Get
    End Property
    
    ''' <summary>
    ''' The count is typed Long here, whereas the procedure and job list classes below use Integer;
    ''' CType converts to the declared type, and Nothing reads as 0.
    ''' </summary>
    Public ReadOnly Property totalNumPackages() As Long
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),Long)
        End Get
    End Property
End Class

''' <summary>
''' One String in slot 0, with the same layout as the other create classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateSoftwarePackageProcedure3CompletedEventArgs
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
''' Also a single String result; each instance wraps only its own results array and shares nothing
''' with the class above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateAddedSoftwarePackageProcedure3CompletedEventArgs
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
''' Slot 0 holds a SoftwarePackageProcedureProperties3 array and no count is exposed, so the size is
''' known only from Result.Length.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePackageProcedures3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SoftwarePackageProcedureProperties3()
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing and an empty array are distinct outcomes here; Nothing has no Length to
            ' read.
            Return CType(Me.results(0),SoftwarePackageProcedureProperties3())
        End Get
    End Property
End Class

''' <summary>
''' Single SoftwarePackageProcedureProperties3 object read from slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePackageProcedure3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SoftwarePackageProcedureProperties3
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SoftwarePackageProcedureProperties3)
        End Get
    End Property
End Class

''' <summary>
''' Same element type as GetSoftwarePackageProcedures3, again with no separate total.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePackageProcedureGroupSoftwarePackageProcedures3CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SoftwarePackageProcedureProperties3()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SoftwarePackageProcedureProperties3())
        End Get
    End Property
End Class

''' <summary>
''' Single-slot class returning a QueryProperties3 object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetQuery2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As QueryProperties3
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),QueryProperties3)
        End Get
    End Property
End Class

''' <summary>
''' Two slots: a SoftwarePackageProcedureProperties4 array at index 0 and an Integer count at index
''' 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePackageProcedureListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SoftwarePackageProcedureProperties4()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SoftwarePackageProcedureProperties4())
        End Get
    End Property
    
    ''' <summary>
    ''' Integer rather than Long; CType converts the slot's content to Integer, and a Nothing slot
    ''' reads as 0.
    ''' </summary>
    Public ReadOnly Property totalNumProcs() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Single SoftwarePackageProcedureProperties4 object from slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePackageProcedure4CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SoftwarePackageProcedureProperties4
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SoftwarePackageProcedureProperties4)
        End Get
    End Property
End Class

''' <summary>
''' A UnitSoftwareJobProperties3 array at index 0 and an Integer totalNumJobs at index 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetUnitSoftwareJobListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As UnitSoftwareJobProperties3()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),UnitSoftwareJobProperties3())
        End Get
    End Property
    
    ''' <summary>
    ''' Like the other totals, it comes from slot 1 and not from Result.Length: with results = {an
    ''' array of 3, 40}, this property returns 40.
    ''' </summary>
    Public ReadOnly Property totalNumJobs() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Uses the same element type as the job list, UnitSoftwareJobProperties3, so one routine can
''' process either result; only the count's name differs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePackageInstallationListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As UnitSoftwareJobProperties3()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),UnitSoftwareJobProperties3())
        End Get
    End Property
    
    ''' <summary>
    ''' Reads slot 1 in the same way as totalNumJobs, with Nothing giving 0.
    ''' </summary>
    Public ReadOnly Property totalNumInstallations() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),Integer)
        End Get
    End Property
End Class

''' <summary>
''' A SoftwarePackageProcedureProperties4 array and an Integer total, in the same layout as
''' GetSoftwarePackageProcedureList.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePackageProcedureGroupProcedureListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SoftwarePackageProcedureProperties4()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SoftwarePackageProcedureProperties4())
        End Get
    End Property
    
    Public ReadOnly Property totalNumProcs() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Single String result; a Nothing slot comes back as Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetAuthenticatedURICompletedEventArgs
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
''' Single String in slot 0; because of the guard, a call that completed with an error surfaces as
''' an exception on read, not as a Nothing string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Login3CompletedEventArgs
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
''' Same shape as Login3, but a separate type, so a method taking Login3CompletedEventArgs cannot
''' accept this one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Login4CompletedEventArgs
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
''' Three fixed-type output slots: a Long at 0, then Strings at 1 and 2; each property runs its own
''' guard, so any one can be read alone.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class WSChallenge2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The array needs three elements; each property indexes it directly, so a shorter array fails
    ''' only when the missing slot is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As Long
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot reads as 0 through CType to Long.
            Return CType(Me.results(0),Long)
        End Get
    End Property
    
    ''' <summary>
    ''' Reads slot 1; a Nothing slot gives Nothing.
    ''' </summary>
    Public ReadOnly Property sessionId() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),String)
        End Get
    End Property
    
    ''' <summary>
    ''' Reads slot 2; indexes 0, 1 and 2 must match the order in which the array was filled.
    ''' </summary>
    Public ReadOnly Property authenticationData() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(2),String)
        End Get
    End Property
End Class

''' <summary>
''' Single String result from slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateComputer2CompletedEventArgs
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
''' Single String result from slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetLocaleCompletedEventArgs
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
''' Single UnitGroupProperties2 object from slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetUnitGroup2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As UnitGroupProperties2
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),UnitGroupProperties2)
        End Get
    End Property
End Class

''' <summary>
''' Single String result from slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateUnitGroup3CompletedEventArgs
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
''' Three slots: a String at 0, an optional Boolean at 1 and its Specified flag at 2, which matches
''' the pairing XmlSerializer uses for optional value-type elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwareJobOutputFileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Needs a three-element array, since isCopiedFileSpecified reads index 2.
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
    
    ''' <summary>
    ''' Nullable, so an absent value can be told apart from False.
    ''' </summary>
    Public ReadOnly Property isCopiedFile() As System.Nullable(Of Boolean)
        Get
            Me.RaiseExceptionIfNecessary
            ' Reads the slot once into a local, which then serves both the test and the
            ' conversion.
            Dim temp As Object = Me.results(1)
            ' A Nothing slot explicitly yields a Nullable with no value: results(1) = Nothing
            ' gives HasValue False, while a boxed True gives True.
            If (temp Is Nothing) Then
                Return Nothing
            Else
                ' Unboxes the stored Boolean into Nullable(Of Boolean).
                Return CType(temp,System.Nullable(Of Boolean))
            End If
        End Get
    End Property
    
    ''' <summary>
    ''' Read from slot 2 on its own and not derived from slot 1, so a caller that checks it should
    ''' still handle isCopiedFile having no value.
    ''' </summary>
    Public ReadOnly Property isCopiedFileSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' CType to Boolean turns a Nothing slot into False.
            Return CType(Me.results(2),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Same three-slot layout and conversions as GetSoftwareJobOutputFileCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwareJobOutputFile2CompletedEventArgs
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
    
    Public ReadOnly Property isCopiedFile() As System.Nullable(Of Boolean)
        Get
            Me.RaiseExceptionIfNecessary
            Dim temp As Object = Me.results(1)
            ' Same Nothing check as in the first output-file class, so no value in slot 1 gives an
            ' empty Nullable.
            If (temp Is Nothing) Then
                Return Nothing
            Else
                Return CType(temp,System.Nullable(Of Boolean))
            End If
        End Get
    End Property
    
    Public ReadOnly Property isCopiedFileSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing slot reads as False.
            Return CType(Me.results(2),Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Single DateTimeInfo value from slot 0, converted with CType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetManagerDateTime2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As DateTimeInfo
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),DateTimeInfo)
        End Get
    End Property
End Class

''' <summary>
''' Single String result from slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetManagerConfigurationParameterValueCompletedEventArgs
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
''' Single String result from slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateSoftwarePackageProcedure4CompletedEventArgs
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
''' A SoftwarePackageProcedureProperties5 array at index 0 and an Integer total at index 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePackageProcedureList2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SoftwarePackageProcedureProperties5()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SoftwarePackageProcedureProperties5())
        End Get
    End Property
    
    Public ReadOnly Property totalNumProcs() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            ' Separate from Result.Length, and 0 when the slot is Nothing.
            Return CType(Me.results(1),Integer)
        End Get
    End Property
End Class

''' <summary>
''' Single SoftwarePackageProcedureProperties5 object from slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePackageProcedure5CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SoftwarePackageProcedureProperties5
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SoftwarePackageProcedureProperties5)
        End Get
    End Property
End Class

''' <summary>
''' Same layout as GetSoftwarePackageProcedureList2: the array at index 0 and an Integer count at
''' index 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePackageProcedureGroupProcedureList2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SoftwarePackageProcedureProperties5()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SoftwarePackageProcedureProperties5())
        End Get
    End Property
    
    Public ReadOnly Property totalNumProcs() As Integer
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(1),Integer)
        End Get
    End Property
End Class

''' <summary>
''' A SoftwarePackageProcedureProperties5 array with no separate count, so only Result.Length gives
''' the size.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSoftwarePackageProcedureGroupSoftwarePackageProcedures4CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SoftwarePackageProcedureProperties5()
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SoftwarePackageProcedureProperties5())
        End Get
    End Property
End Class

''' <summary>
''' Single String result from slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateSoftwarePackageProcedure5CompletedEventArgs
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
''' Single String result from slot 0, guarded like every other property here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateAddedSoftwarePackageProcedure4CompletedEventArgs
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
