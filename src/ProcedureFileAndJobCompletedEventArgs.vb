' Wraps the outcome of asynchronous web service calls so that completion handlers can read typed
' return values. Each class keeps the raw object array handed to its constructor and passes the
' error, the cancel flag and the user state to AsyncCompletedEventArgs. Every property first calls
' RaiseExceptionIfNecessary, so reading a failed or cancelled call throws instead of returning
' data. Only then does it cast one slot of the array to its declared type. The order of the array
' is therefore a contract: slot 0 holds the return value and any later slot holds an extra output.
Option Strict On
Option Explicit On
Option Infer On

Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Xml.Serialization

<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class CreateAddedProcedureWithNewFilesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' The length is never checked, so reading Result from an empty array throws
    ''' IndexOutOfRangeException rather than returning a default.
    ''' </summary>
    Private results As Object()

    ''' <summary>
    ''' Because the constructor is Friend, only code in this assembly can build these args; the base
    ''' class keeps the exception, cancelled and userState values.
    ''' </summary>
    Friend Sub New(ByVal results As Object(), ByVal exception As System.Exception _
                   , ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' This throws TargetInvocationException wrapping the stored exception if one was
            ' given, otherwise InvalidOperationException if the call was cancelled; both checks
            ' run before the array is touched.
            Me.RaiseExceptionIfNecessary()
            ' With Option Strict on, the cast must be explicit; a Nothing slot yields Nothing,
            ' while a value that is not a String throws InvalidCastException.
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class


'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class CreateAddedProcedureWithNewFiles2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results As Object()

    Friend Sub New(ByVal results As Object(), ByVal exception As System.Exception, ByVal cancelled As Boolean _
                   , ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class


'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class CreateSoftwareJobCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results As Object()

    ''' <summary>
    ''' The results array for this call must carry two entries, because the jobIds property reads
    ''' past slot 0.
    ''' </summary>
    Friend Sub New(ByVal results As Object(), ByVal exception As System.Exception, ByVal cancelled As Boolean _
                   , ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary()
            ' Both Result and jobIds check the error state first, so either one throws on a failed
            ' or cancelled call.
            Return CType(Me.results(0), String)
        End Get
    End Property

    '''<remarks/>
    Public ReadOnly Property jobIds() As String()
        Get
            Me.RaiseExceptionIfNecessary()
            ' Slot 1 holds the job IDs; a Nothing slot returns Nothing rather than an empty array,
            ' so callers should test for it before looping.
            Return CType(Me.results(1), String())
        End Get
    End Property
End Class


'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class ReadVolumeFileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results As Object()

    Friend Sub New(ByVal results As Object(), ByVal exception As System.Exception, ByVal cancelled As Boolean _
                   , ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class


'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class GetEditableVolumeFileExtensionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results As Object()

    Friend Sub New(ByVal results As Object(), ByVal exception As System.Exception, ByVal cancelled As Boolean _
                   , ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class


'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class JobContainerRestrictPriorityCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results As Object()

    Friend Sub New(ByVal results As Object(), ByVal exception As System.Exception, ByVal cancelled As Boolean _
                   , ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As Integer
        Get
            Me.RaiseExceptionIfNecessary()
            ' A Nothing slot converts to 0 here, so a missing value cannot be told apart from a
            ' real zero.
            Return CType(Me.results(0), Integer)
        End Get
    End Property
End Class


'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class GetSDFileCopyOperationStatusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results As Object()

    Friend Sub New(ByVal results As Object(), ByVal exception As System.Exception _
                   , ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As Boolean
        Get
            Me.RaiseExceptionIfNecessary()
            ' A Nothing slot converts to False, so a missing status reads the same as an explicit
            ' False.
            Return CType(Me.results(0), Boolean)
        End Get
    End Property
End Class
