' Holds the outcome of an asynchronous call that yields an array of UnitGroupProperties, and
' exposes it through Result only after the base class confirms the call neither failed nor was
' cancelled.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetUnitUnitGroupsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As UnitGroupProperties()
        Get
            ' This throws first if the call failed or was cancelled, so slot 0 is never read from
            ' a failed call.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),UnitGroupProperties())
        End Get
    End Property
End Class
