' Declares the client-side contract types for an XML web service: delegate types for handlers of
' asynchronous-operation completion, and enumerations that XML serialization maps between member
' names and hyphenated wire strings. Delegates whose second parameter is AsyncCompletedEventArgs
' report only completion, error, or cancellation, while those with an operation-specific argument
' type also give the handler that operation's data. Each enumeration carries its service XML
' namespace, and each XmlEnumAttribute gives the exact text read from and written to messages. No
' type here holds state or calls another, so declaration order matters only for the implicit
' integer values of enum members. Option Strict Off allows late binding and implicit narrowing
' conversions in this file, while Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Handlers of this shape receive no result value. AsyncCompletedEventArgs exposes only Error,
''' Cancelled and UserState, so a handler must check Error and Cancelled before treating the delete
''' as done, and must compare UserState to tell overlapping calls apart. Every delegate declared
''' with this parameter type follows the same rule.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteQueriesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' This has the same signature as the id-based DeleteSecurityAreas handler. A single handler method
''' can therefore be wrapped in either delegate type with AddressOf, but a delegate instance of one
''' type cannot be assigned to a variable of the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteSecurityAreasByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteSecurityAreasCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteSecurityProfilesByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteSecurityProfilesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' As with the other ByName variants, only the delegate type distinguishes it from its sibling,
''' because the event arguments carry no information about which form of the call was made.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteSoftwareGroupsByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteSoftwareGroupsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteSoftwareItemsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteSoftwareJobContainersCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteSoftwareJobsInComputerByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteSoftwareJobsInComputerCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteSoftwarePackageGroupsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteSoftwarePackageProcedureDependencyCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteSoftwarePackageProcedureGroupsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteSoftwarePackageProceduresCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteSoftwarePackageVolumesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' DeleteSoftwarePackagesByName and DeleteSoftwarePackages are separate delegate types with
''' identical parameters, so a handler meant for one compiles against the other without warning, and
''' the wrong pairing is easy to miss.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteSoftwarePackagesByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteSoftwarePackagesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteSoftwarePoliciesByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteSoftwarePoliciesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteSoftwarePoliciesInUnitGroupByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteSoftwarePoliciesInUnitGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' The trailing 2 makes this a distinct type from DeleteUnitGroupsCompletedEventHandler even though
''' both signatures match. Code that stores handlers in a variable of one type cannot hold the
''' other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteUnitGroups2CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteUnitGroupsByName2CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteUnitGroupsByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteUnitGroupsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteUserProfilesByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteUserProfilesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' DeployPackage completion also carries only Error, Cancelled and UserState, so no deployment
''' outcome reaches the handler through e.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeployPackageCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' XmlTypeAttribute binds the enum to the service namespace, so the serializer matches it to the
''' schema type of the same name there. Serializable additionally permits runtime serialization,
''' which records the underlying integer rather than the wire string.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum DeploymentStatusCode
    
    ''' <summary>
    ''' Each XmlEnumAttribute gives the literal text on the wire, so "MACHINE-UP" in a message
    ''' becomes MACHINEUP and back again. No values are assigned explicitly, so they run from 0 for
    ''' MACHINEUP to 21 for UNKNOWNSTATUS. A field of this type that was never set therefore holds
    ''' MACHINEUP and serializes as "MACHINE-UP", not as "UNKNOWN-STATUS".
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("MACHINE-UP")>  _
    MACHINEUP
    
    <System.Xml.Serialization.XmlEnumAttribute("READY-TO-DEPLOY")>  _
    READYTODEPLOY
    
    <System.Xml.Serialization.XmlEnumAttribute("PACKAGE-DEPLOYED")>  _
    PACKAGEDEPLOYED
    
    <System.Xml.Serialization.XmlEnumAttribute("PACKAGE-OLDER")>  _
    PACKAGEOLDER
    
    ''' <summary>
    ''' Inserting or reordering members shifts every later integer value. For example, a new member
    ''' added here would move PACKAGEINSTALLED from 10 to 11. XML round-trips by name are
    ''' unaffected, but any stored or compared integer values would change meaning.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("PACKAGE-NEWER")>  _
    PACKAGENEWER
    
    <System.Xml.Serialization.XmlEnumAttribute("PACKAGE-DEPLOYING")>  _
    PACKAGEDEPLOYING
    
    <System.Xml.Serialization.XmlEnumAttribute("PACKAGE-POSTED")>  _
    PACKAGEPOSTED
    
    <System.Xml.Serialization.XmlEnumAttribute("PACKAGE-IN-TRANSIT")>  _
    PACKAGEINTRANSIT
    
    <System.Xml.Serialization.XmlEnumAttribute("PACKAGE-DELIVERED")>  _
    PACKAGEDELIVERED
    
    <System.Xml.Serialization.XmlEnumAttribute("PACKAGE-INSTALLING")>  _
    PACKAGEINSTALLING
    
    <System.Xml.Serialization.XmlEnumAttribute("PACKAGE-INSTALLED")>  _
    PACKAGEINSTALLED
    
    <System.Xml.Serialization.XmlEnumAttribute("PRIMER-DEPLOYING")>  _
    PRIMERDEPLOYING
    
    <System.Xml.Serialization.XmlEnumAttribute("PRIMER-INSTALLED")>  _
    PRIMERINSTALLED
    
    <System.Xml.Serialization.XmlEnumAttribute("MACHINE-DOWN")>  _
    MACHINEDOWN
    
    <System.Xml.Serialization.XmlEnumAttribute("DELIVERY-FAILED")>  _
    DELIVERYFAILED
    
    <System.Xml.Serialization.XmlEnumAttribute("INSTALL-FAILED")>  _
    INSTALLFAILED
    
    <System.Xml.Serialization.XmlEnumAttribute("PRIMER-FAILED")>  _
    PRIMERFAILED
    
    <System.Xml.Serialization.XmlEnumAttribute("PACKAGE-INCOMPATIBLE")>  _
    PACKAGEINCOMPATIBLE
    
    <System.Xml.Serialization.XmlEnumAttribute("UNKNOWN-TARGET")>  _
    UNKNOWNTARGET
    
    <System.Xml.Serialization.XmlEnumAttribute("NO-DOMAIN-SCANNING")>  _
    NODOMAINSCANNING
    
    <System.Xml.Serialization.XmlEnumAttribute("PACKAGE-STAGED")>  _
    PACKAGESTAGED
    
    ''' <summary>
    ''' Only the exact text "UNKNOWN-STATUS" maps to this member. XmlSerializer throws during
    ''' deserialization on any string not listed in this enum; it does not fall back to this member.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("UNKNOWN-STATUS")>  _
    UNKNOWNSTATUS
End Enum

''' <summary>
''' DiscardDeploymentJob completion reports only Error, Cancelled and UserState, and has no result
''' value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DiscardDeploymentJobCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum DiscoveredSoftwareSourceType
    
    ''' <summary>
    ''' SOURCETYPECA is 0, so it is also the value of any unset field of this type. The three
    ''' members take 0, 1 and 2 in declaration order.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("SOURCE-TYPE-CA")>  _
    SOURCETYPECA
    
    <System.Xml.Serialization.XmlEnumAttribute("SOURCE-TYPE-CUSTOM")>  _
    SOURCETYPECUSTOM
    
    <System.Xml.Serialization.XmlEnumAttribute("SOURCE-TYPE-HEURISTIC")>  _
    SOURCETYPEHEURISTIC
End Enum

<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum DiscoveredSoftwareType
    
    ''' <summary>
    ''' SOFTWARETYPEUNDEFINED comes first and so is 0. As a result, the default value of this enum
    ''' coincides with the explicitly undefined type rather than with a real software type.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("SOFTWARE-TYPE-UNDEFINED")>  _
    SOFTWARETYPEUNDEFINED
    
    <System.Xml.Serialization.XmlEnumAttribute("SOFTWARE-TYPE-SOFTWARE")>  _
    SOFTWARETYPESOFTWARE
    
    <System.Xml.Serialization.XmlEnumAttribute("SOFTWARE-TYPE-RELEASE")>  _
    SOFTWARETYPERELEASE
    
    <System.Xml.Serialization.XmlEnumAttribute("SOFTWARE-TYPE-PATCH")>  _
    SOFTWARETYPEPATCH
    
    <System.Xml.Serialization.XmlEnumAttribute("SOFTWARE-TYPE-CONFIGURATION-SETTING")>  _
    SOFTWARETYPECONFIGURATIONSETTING
    
    <System.Xml.Serialization.XmlEnumAttribute("SOFTWARE-TYPE-SERVICE")>  _
    SOFTWARETYPESERVICE
    
    <System.Xml.Serialization.XmlEnumAttribute("SOFTWARE-TYPE-PRODUCT")>  _
    SOFTWARETYPEPRODUCT
    
    ''' <summary>
    ''' "SOFTWARE-TYPE-PATCH-ROLLUP" extends "SOFTWARE-TYPE-PATCH", but mapping is by whole-string
    ''' equality. Each wire string selects exactly one member, never by prefix.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("SOFTWARE-TYPE-PATCH-ROLLUP")>  _
    SOFTWARETYPEPATCHROLLUP
End Enum

<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum DistributionContainerOrderType
    
    ''' <summary>
    ''' Register and deregister orders appear as neighbours, but the values cannot be paired by
    ''' arithmetic. REGISTERPACKAGE is 0 and DEREGISTERPACKAGE is 1, whereas REGISTERDIFFPACKAGE at
    ''' 5 has no deregister partner, so the pattern breaks after FETCHITEM.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("REGISTER-PACKAGE")>  _
    REGISTERPACKAGE
    
    <System.Xml.Serialization.XmlEnumAttribute("DEREGISTER-PACKAGE")>  _
    DEREGISTERPACKAGE
    
    <System.Xml.Serialization.XmlEnumAttribute("REGISTER-PROCEDURE")>  _
    REGISTERPROCEDURE
    
    <System.Xml.Serialization.XmlEnumAttribute("DEREGISTER-PROCEDURE")>  _
    DEREGISTERPROCEDURE
    
    <System.Xml.Serialization.XmlEnumAttribute("FETCH-ITEM")>  _
    FETCHITEM
    
    <System.Xml.Serialization.XmlEnumAttribute("REGISTER-DIFF-PACKAGE")>  _
    REGISTERDIFFPACKAGE
    
    <System.Xml.Serialization.XmlEnumAttribute("REGISTER-SOFTWARE-POLICY")>  _
    REGISTERSOFTWAREPOLICY
    
    <System.Xml.Serialization.XmlEnumAttribute("DEREGISTER-SOFTWARE-POLICY")>  _
    DEREGISTERSOFTWAREPOLICY
    
    <System.Xml.Serialization.XmlEnumAttribute("REGISTER-JOB-CONTAINER")>  _
    REGISTERJOBCONTAINER
    
    <System.Xml.Serialization.XmlEnumAttribute("DEREGISTER-JOB-CONTAINER")>  _
    DEREGISTERJOBCONTAINER
    
    ''' <summary>
    ''' ARCHIVEPACKAGE and RESTOREPROCEDURE are 10 and 11, the last two values. Any new member
    ''' appended after them takes 12 without shifting existing values.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("ARCHIVE-PACKAGE")>  _
    ARCHIVEPACKAGE
    
    <System.Xml.Serialization.XmlEnumAttribute("RESTORE-PROCEDURE")>  _
    RESTOREPROCEDURE
End Enum

<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum DistributionOrderStatus
    
    ''' <summary>
    ''' DISTORDEROK is declared first and so is 0. An unset value of this type is therefore
    ''' DISTORDEROK rather than DISTORDERNOSTATUS.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("DIST-ORDER-OK")>  _
    DISTORDEROK
    
    <System.Xml.Serialization.XmlEnumAttribute("DIST-ORDER-NO-STATUS")>  _
    DISTORDERNOSTATUS
    
    <System.Xml.Serialization.XmlEnumAttribute("DIST-ORDER-ERROR")>  _
    DISTORDERERROR
End Enum

<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum DistributionStatus
    
    ''' <summary>
    ''' DistributionStatus likewise defaults to DISTOK at 0, and the remaining seven members take 1
    ''' through 7 in declaration order.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("DIST-OK")>  _
    DISTOK
    
    <System.Xml.Serialization.XmlEnumAttribute("DIST-WAITING")>  _
    DISTWAITING
    
    <System.Xml.Serialization.XmlEnumAttribute("DIST-ACTIVE")>  _
    DISTACTIVE
    
    <System.Xml.Serialization.XmlEnumAttribute("DIST-ERRORED")>  _
    DISTERRORED
    
    ''' <summary>
    ''' The wire text is "DIST-HALTINPROGRESS" with no hyphen between HALT and INPROGRESS, unlike
    ''' the other multi-word members. A message spelling it "DIST-HALT-IN-PROGRESS" would fail to
    ''' deserialize.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("DIST-HALTINPROGRESS")>  _
    DISTHALTINPROGRESS
    
    <System.Xml.Serialization.XmlEnumAttribute("DIST-HALTED")>  _
    DISTHALTED
    
    <System.Xml.Serialization.XmlEnumAttribute("DIST-TERMINATING")>  _
    DISTTERMINATING
    
    <System.Xml.Serialization.XmlEnumAttribute("DIST-BUILDING")>  _
    DISTBUILDING
End Enum

<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum DomainProperty
    
    ''' <summary>
    ''' The members identify domain attributes by name rather than carry their values. The enum has
    ''' nineteen members, numbered 0 for DOMAINUUID through 18 for DOMAINCREATIONDATE.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("DOMAIN-UUID")>  _
    DOMAINUUID
    
    <System.Xml.Serialization.XmlEnumAttribute("DOMAIN-PARENT-UUID")>  _
    DOMAINPARENTUUID
    
    <System.Xml.Serialization.XmlEnumAttribute("DOMAIN-LABEL")>  _
    DOMAINLABEL
    
    <System.Xml.Serialization.XmlEnumAttribute("DOMAIN-DESCR")>  _
    DOMAINDESCR
    
    <System.Xml.Serialization.XmlEnumAttribute("DOMAIN-CREATION-USER")>  _
    DOMAINCREATIONUSER
    
    <System.Xml.Serialization.XmlEnumAttribute("DOMAIN-LAST-UPDATED-USER")>  _
    DOMAINLASTUPDATEDUSER
    
    <System.Xml.Serialization.XmlEnumAttribute("DOMAIN-CONTACT-INFO")>  _
    DOMAINCONTACTINFO
    
    <System.Xml.Serialization.XmlEnumAttribute("DOMAIN-DIS-HW-UUID")>  _
    DOMAINDISHWUUID
    
    <System.Xml.Serialization.XmlEnumAttribute("DOMAIN-DB-HOST-NAME")>  _
    DOMAINDBHOSTNAME
    
    <System.Xml.Serialization.XmlEnumAttribute("DOMAIN-DB-SERVER")>  _
    DOMAINDBSERVER
    
    <System.Xml.Serialization.XmlEnumAttribute("DOMAIN-DB-TYPE")>  _
    DOMAINDBTYPE
    
    <System.Xml.Serialization.XmlEnumAttribute("DOMAIN-DB-NAME")>  _
    DOMAINDBNAME
    
    <System.Xml.Serialization.XmlEnumAttribute("DOMAIN-DB-USER-NAME")>  _
    DOMAINDBUSERNAME
    
    <System.Xml.Serialization.XmlEnumAttribute("DOMAIN-DB-INSTANCE")>  _
    DOMAINDBINSTANCE
    
    <System.Xml.Serialization.XmlEnumAttribute("DOMAIN-USAGE-LIST-MASK")>  _
    DOMAINUSAGELISTMASK
    
    ''' <summary>
    ''' DOMAINNUMBER is 15 and DOMAINUSAGELISTMASK is 14, so the integers follow declaration order
    ''' and not the grouping of database-related members above them.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("DOMAIN-NUMBER")>  _
    DOMAINNUMBER
    
    <System.Xml.Serialization.XmlEnumAttribute("DOMAIN-LAST-UPDATED-DATE")>  _
    DOMAINLASTUPDATEDDATE
    
    ''' <summary>
    ''' Visual Basic identifiers are case-insensitive, so this member and the DomainType enumeration
    ''' share a name. Inside this enum body an unqualified DomainType resolves to the member, and
    ''' elsewhere the member needs qualification as DomainProperty.DOMAINTYPE.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("DOMAIN-TYPE")>  _
    DOMAINTYPE
    
    <System.Xml.Serialization.XmlEnumAttribute("DOMAIN-CREATION-DATE")>  _
    DOMAINCREATIONDATE
End Enum

<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum DomainType
    
    ''' <summary>
    ''' WSENTERPRISE is 0, so an unset DomainType value serializes as "WS-ENTERPRISE".
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-ENTERPRISE")>  _
    WSENTERPRISE
    
    <System.Xml.Serialization.XmlEnumAttribute("WS-DOMAIN")>  _
    WSDOMAIN
End Enum

<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum DownloadMethod
    
    ''' <summary>
    ''' The three download methods take 0, 1 and 2, and INTERNALNOS is the default. "INTERNAL-NOS"
    ''' and "INTERNAL-NOSLESS" differ only by suffix and still map to separate members.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("INTERNAL-NOS")>  _
    INTERNALNOS
    
    <System.Xml.Serialization.XmlEnumAttribute("INTERNAL-NOSLESS")>  _
    INTERNALNOSLESS
    
    <System.Xml.Serialization.XmlEnumAttribute("DTS-NOSLESS")>  _
    DTSNOSLESS
End Enum

<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum DsmComponentStatus
    
    ''' <summary>
    ''' None of these members carries an XmlEnumAttribute, so the serializer writes and expects the
    ''' member names verbatim: "INSTALLED", "NOTINSTALLED" and "NOTCOMPATIBLE". Renaming a member
    ''' here changes its wire text.
    ''' </summary>
    INSTALLED
    
    NOTINSTALLED
    
    NOTCOMPATIBLE
End Enum

<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum DsmComponents
    
    <System.Xml.Serialization.XmlEnumAttribute("ASSET-MANAGER")>  _
    ASSETMANAGER
    
    <System.Xml.Serialization.XmlEnumAttribute("SOFTWARE-DELIVERY")>  _
    SOFTWAREDELIVERY
    
    <System.Xml.Serialization.XmlEnumAttribute("REMOTE-CONTROL")>  _
    REMOTECONTROL
    
    <System.Xml.Serialization.XmlEnumAttribute("ASSET-COLLECTOR")>  _
    ASSETCOLLECTOR
    
    <System.Xml.Serialization.XmlEnumAttribute("SERVICE-DESK")>  _
    SERVICEDESK
    
    ''' <summary>
    ''' OSIM and DMDEPLOY lack an XmlEnumAttribute, so their wire text is the identifier itself.
    ''' They are the only members of this enum without a hyphenated mapping, and renaming either one
    ''' changes what is sent.
    ''' </summary>
    OSIM
    
    DMDEPLOY
    
    <System.Xml.Serialization.XmlEnumAttribute("AUTOMATION-SERVICE")>  _
    AUTOMATIONSERVICE
    
    ''' <summary>
    ''' CCSCALENDAR is the last of nine members and has value 8. ASSETMANAGER is 0 and is the
    ''' default.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("CCS-CALENDAR")>  _
    CCSCALENDAR
End Enum

<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum ElementType
    
    ''' <summary>
    ''' DSMFILE is 0 and DSMDIR is 1, so an unset ElementType means a file entry.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("DSM-FILE")>  _
    DSMFILE
    
    <System.Xml.Serialization.XmlEnumAttribute("DSM-DIR")>  _
    DSMDIR
End Enum

''' <summary>
''' This completion carries no result, only Error, Cancelled and UserState, the same as
''' EmptySoftwarePackageProcedureGroups below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub EmptySoftwarePackageGroupsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub EmptySoftwarePackageProcedureGroupsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub EvaluateSoftwarePolicyCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' EvaluateUnitGroupQuery completion also receives AsyncCompletedEventArgs, so no evaluation result
''' arrives through e.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub EvaluateUnitGroupQueryCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub ExportSoftwarePackageByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub ExportSoftwarePackageCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' The condition is only a selector sent on the wire, and no comparison logic lives in this enum.
''' FILTERWILDCARDEQ is 0, so an unset field of this type is written as "FILTER-WILDCARD-EQ".
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum FILTERCONDITION
    
    <System.Xml.Serialization.XmlEnumAttribute("FILTER-WILDCARD-EQ")>  _
    FILTERWILDCARDEQ
    
    <System.Xml.Serialization.XmlEnumAttribute("FILTER-WILDCARD-NE")>  _
    FILTERWILDCARDNE
    
    <System.Xml.Serialization.XmlEnumAttribute("FILTER-REGEX")>  _
    FILTERREGEX
    
    ''' <summary>
    ''' The exact and ordering comparisons FILTEREQ through FILTERLE take values 3 through 8, after
    ''' the two wildcard forms and FILTERREGEX at 0, 1 and 2.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("FILTER-EQ")>  _
    FILTEREQ
    
    <System.Xml.Serialization.XmlEnumAttribute("FILTER-NE")>  _
    FILTERNE
    
    <System.Xml.Serialization.XmlEnumAttribute("FILTER-GT")>  _
    FILTERGT
    
    <System.Xml.Serialization.XmlEnumAttribute("FILTER-GE")>  _
    FILTERGE
    
    <System.Xml.Serialization.XmlEnumAttribute("FILTER-LT")>  _
    FILTERLT
    
    <System.Xml.Serialization.XmlEnumAttribute("FILTER-LE")>  _
    FILTERLE
End Enum

''' <summary>
''' From here on, handlers take an operation-specific argument type instead of
''' AsyncCompletedEventArgs. That is how data produced by a Find or Get operation reaches the
''' handler through e.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub FindComputerCompletedEventHandler(ByVal sender As Object, ByVal e As FindComputerCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub FindDomainCompletedEventHandler(ByVal sender As Object, ByVal e As FindDomainCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub FindDomainGroupCompletedEventHandler(ByVal sender As Object, ByVal e As FindDomainGroupCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub FindSoftwareJobCompletedEventHandler(ByVal sender As Object, ByVal e As FindSoftwareJobCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub FindSoftwareJobContainerCompletedEventHandler(ByVal sender As Object, ByVal e As FindSoftwareJobContainerCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub FindSoftwarePackageCompletedEventHandler(ByVal sender As Object, ByVal e As FindSoftwarePackageCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub FindSoftwarePackageGroupCompletedEventHandler(ByVal sender As Object, ByVal e As FindSoftwarePackageGroupCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub FindSoftwarePackageProcedureCompletedEventHandler(ByVal sender As Object, ByVal e As FindSoftwarePackageProcedureCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub FindSoftwarePackageProcedureGroupCompletedEventHandler(ByVal sender As Object, ByVal e As FindSoftwarePackageProcedureGroupCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub FindSoftwarePolicyCompletedEventHandler(ByVal sender As Object, ByVal e As FindSoftwarePolicyCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub FindUserAccountCompletedEventHandler(ByVal sender As Object, ByVal e As FindUserAccountCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub FindUserProfileCompletedEventHandler(ByVal sender As Object, ByVal e As FindUserProfileCompletedEventArgs)

''' <summary>
''' The delegate's parameter type is the only link between this handler and its argument class, and
''' the two names differ only in their final word. Renaming one without the other breaks compilation
''' of any code that binds a handler.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetAllSecurityClassPermissionsForSecurityProfileCompletedEventHandler(ByVal sender As Object, ByVal e As GetAllSecurityClassPermissionsForSecurityProfileCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetAssetScriptJobCompletedEventHandler(ByVal sender As Object, ByVal e As GetAssetScriptJobCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetAssetScriptJobsCompletedEventHandler(ByVal sender As Object, ByVal e As GetAssetScriptJobsCompletedEventArgs)

''' <summary>
''' GetAuthenticatedURI follows the same pattern: the handler reads its result from the dedicated
''' argument type, not from sender.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetAuthenticatedURICompletedEventHandler(ByVal sender As Object, ByVal e As GetAuthenticatedURICompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetBootImageDeployedBootServersCompletedEventHandler(ByVal sender As Object, ByVal e As GetBootImageDeployedBootServersCompletedEventArgs)

''' <summary>
''' GetBootImageList2 and GetBootImageList have separate argument types, so a handler written for
''' one cannot be wrapped in the other's delegate even if both lists look alike.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetBootImageList2CompletedEventHandler(ByVal sender As Object, ByVal e As GetBootImageList2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetBootImageListCompletedEventHandler(ByVal sender As Object, ByVal e As GetBootImageListCompletedEventArgs)

''' <summary>
''' As with the boot image lists, the numbered and unnumbered boot server handlers are bound to
''' different argument types and are not interchangeable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetBootServerList2CompletedEventHandler(ByVal sender As Object, ByVal e As GetBootServerList2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetBootServerListCompletedEventHandler(ByVal sender As Object, ByVal e As GetBootServerListCompletedEventArgs)

''' <summary>
''' The ByName and id-based GetComputer handlers take different argument types, unlike the delete
''' pairs above that share AsyncCompletedEventArgs. Here a handler's signature alone determines
''' which form of the call it can serve.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetComputerByNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetComputerByNameCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetComputerCompletedEventHandler(ByVal sender As Object, ByVal e As GetComputerCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetComputerHWModelByNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetComputerHWModelByNameCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetComputerHWModelCompletedEventHandler(ByVal sender As Object, ByVal e As GetComputerHWModelCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetComputerOSNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetComputerOSNameCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetComputerSDPropertiesByNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetComputerSDPropertiesByNameCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetComputerSDPropertiesCompletedEventHandler(ByVal sender As Object, ByVal e As GetComputerSDPropertiesCompletedEventArgs)

''' <summary>
''' GetDeploymentJobStatus is the first declaration after the DeploymentStatusCode enum that names
''' deployment status. Its argument type is separate from that enum, which defines only wire values.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetDeploymentJobStatusCompletedEventHandler(ByVal sender As Object, ByVal e As GetDeploymentJobStatusCompletedEventArgs)

''' <summary>
''' GetDeploymentPackages is the last handler in this group. It follows the same
''' one-delegate-per-operation pattern, pairing with its own argument type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetDeploymentPackagesCompletedEventHandler(ByVal sender As Object, ByVal e As GetDeploymentPackagesCompletedEventArgs)
