Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' The XmlType namespace must match the service schema for these values to deserialize. A wire
''' value outside the listed names makes XmlSerializer throw InvalidOperationException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum ALERTSTATE
    
    ''' <summary>
    ''' The brackets let the keyword New be a member name. With no XmlEnum attribute, its wire
    ''' name is the member name itself. As the first member it is also 0, the value an unset
    ''' field of this type holds.
    ''' </summary>
    [New]
    
    FollowUp
    
    Cleared
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum AMAgentStatus
    
    ''' <summary>
    ''' XmlEnum maps the member to its wire text, so WSAMAGENTLESS is sent and read as
    ''' "WS-AM-AGENTLESS". The member can be renamed without changing the wire format only while
    ''' the attribute stays; changing the attribute text changes what is exchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-AM-AGENTLESS")>  _
    WSAMAGENTLESS
    
    <System.Xml.Serialization.XmlEnumAttribute("WS-AM-ALERT")>  _
    WSAMALERT
    
    <System.Xml.Serialization.XmlEnumAttribute("WS-AM-INFORMATION")>  _
    WSAMINFORMATION
    
    <System.Xml.Serialization.XmlEnumAttribute("WS-AM-LEGACY")>  _
    WSAMLEGACY
    
    <System.Xml.Serialization.XmlEnumAttribute("WS-AM-NOTINSTALLED")>  _
    WSAMNOTINSTALLED
    
    <System.Xml.Serialization.XmlEnumAttribute("WS-AM-OPERATIONAL")>  _
    WSAMOPERATIONAL
    
    <System.Xml.Serialization.XmlEnumAttribute("WS-AM-PREREGISTERED")>  _
    WSAMPREREGISTERED
    
    <System.Xml.Serialization.XmlEnumAttribute("WS-AM-WARNING")>  _
    WSAMWARNING
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum AMExtraCmdParam
    
    ''' <summary>
    ''' These values are exchanged under their hyphenated names, so the attribute strings, not
    ''' the member names, must match what the service expects.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-RESCAN-INVENTORY")>  _
    WSRESCANINVENTORY
    
    <System.Xml.Serialization.XmlEnumAttribute("WS-RESCAN-SOFTWARE")>  _
    WSRESCANSOFTWARE
    
    <System.Xml.Serialization.XmlEnumAttribute("WS-COLLECT")>  _
    WSCOLLECT
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum ASPStatus
    
    ''' <summary>
    ''' Same mapping rule. WSASPUNKNOWN, as the first member, is the value 0 an unset field of
    ''' this type holds, so an unset status reads as unknown.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-ASP-UNKNOWN")>  _
    WSASPUNKNOWN
    
    <System.Xml.Serialization.XmlEnumAttribute("WS-ASP-OPERATIONAL")>  _
    WSASPOPERATIONAL
    
    <System.Xml.Serialization.XmlEnumAttribute("WS-ASP-NOTOPERATIONAL")>  _
    WSASPNOTOPERATIONAL
    
    <System.Xml.Serialization.XmlEnumAttribute("WS-ASP-NOTINSTALLED")>  _
    WSASPNOTINSTALLED
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum AVStatus
    
    ''' <summary>
    ''' Likewise, WSAVUNKNOWN is the zero value of AVStatus and what an unset field reads as.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-AV-UNKNOWN")>  _
    WSAVUNKNOWN
    
    <System.Xml.Serialization.XmlEnumAttribute("WS-AV-OPERATIONAL")>  _
    WSAVOPERATIONAL
    
    <System.Xml.Serialization.XmlEnumAttribute("WS-AV-NOTOPERATIONAL")>  _
    WSAVNOTOPERATIONAL
    
    <System.Xml.Serialization.XmlEnumAttribute("WS-AV-NOTINSTALLED")>  _
    WSAVNOTINSTALLED
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub AbortDeploymentJobCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub ActivateJobCheckCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub ActivateOSInstallationByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub ActivateOSInstallationCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub ActivateSoftwareJobContainerCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub AddDeregisterSoftwareJobContainerOrdersToDistributionContainerCompletedEventHandler(ByVal sender As Object, ByVal e As AddDeregisterSoftwareJobContainerOrdersToDistributionContainerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub AddDeregisterSoftwarePackageOrdersToDistributionContainerCompletedEventHandler(ByVal sender As Object, ByVal e As AddDeregisterSoftwarePackageOrdersToDistributionContainerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub AddDeregisterSoftwarePackageProcedureOrdersToDistributionContainerCompletedEventHandler(ByVal sender As Object, ByVal e As AddDeregisterSoftwarePackageProcedureOrdersToDistributionContainerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub AddDeregisterSoftwarePolicyOrdersToDistributionContainerCompletedEventHandler(ByVal sender As Object, ByVal e As AddDeregisterSoftwarePolicyOrdersToDistributionContainerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub AddFetchItemJobOrdersToDistributionContainerCompletedEventHandler(ByVal sender As Object, ByVal e As AddFetchItemJobOrdersToDistributionContainerCompletedEventArgs)
