' Builds this SOAP HTTP client proxy either with the base defaults or with an endpoint URL the
' caller gives.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DSMWebServiceAPIService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Sub New()
        MyBase.New()
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal url As String)
        MyBase.New()
        ' Set after base construction, so the caller's address replaces any default Url.
        Me.Url = url
    End Sub
    
End Class
