' Defines the fixed value sets that a SOAP client proxy exchanges with the remote service, plus
' the delegate types that signal when its asynchronous calls finish. XmlSerializer uses each
' enum's XmlType namespace and writes a member as its XmlEnumAttribute string when one is given,
' otherwise as the member name itself, so renaming an unmapped member changes the text sent on the
' wire. Reading XML back, the serializer rejects any string with no matching member. Each delegate
' receives only AsyncCompletedEventArgs, so a handler sees error, cancellation and user state but
' no returned data.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization

''' <summary>
''' The XML text for each member here comes from its XmlEnumAttribute, not its name, so WSUNITENGINE
''' is written and read as "WS-UNIT-ENGINE". Serialization never uses the underlying integer values,
''' so reordering members leaves the XML unchanged. Code that casts these values to or from numbers
''' would see them shift. Adding a member needs the exact hyphenated string the service expects, or
''' that value will fail to round-trip.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum UnitObjectType

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("WS-UNIT-DISCOVERED-COMPUTER")>  _
    WSUNITDISCOVEREDCOMPUTER

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("WS-UNIT-DISCOVERED-USER")>  _
    WSUNITDISCOVEREDUSER

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("WS-UNIT-ENGINE")>  _
    WSUNITENGINE

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("WS-UNIT-COMPUTER-USER")>  _
    WSUNITCOMPUTERUSER
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum SourceMedium

    '''<remarks/>
    DISKETTE

    '''<remarks/>
    HARDDISK

    '''<remarks/>
    UNDEFINED

    '''<remarks/>
    TAPE

    '''<remarks/>
    CD
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum SystemGroup

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("CO-ALL-COMPUTERS")>  _
    COALLCOMPUTERS

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("CO-ALL-USERACCOUNTS")>  _
    COALLUSERACCOUNTS

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("CO-ALL-USERPROFILES")>  _
    COALLUSERPROFILES

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("CO-ALL-USERPROFILEGROUPS")>  _
    COALLUSERPROFILEGROUPS

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("CO-ALL-DOMAINS")>  _
    COALLDOMAINS

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("CO-ALL-QUERIES")>  _
    COALLQUERIES

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("CO-ALL-EVENTLOGS")>  _
    COALLEVENTLOGS

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("CO-ALL-SERVERS")>  _
    COALLSERVERS

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("CO-ALL-SERVERGROUPS")>  _
    COALLSERVERGROUPS

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("CO-ALL-DOMAINGROUPS")>  _
    COALLDOMAINGROUPS

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SD-SOFTWARE-LIBRARY")>  _
    SDSOFTWARELIBRARY

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SD-SOFTWARE-LIBRARY-CATALOG")>  _
    SDSOFTWARELIBRARYCATALOG

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SD-JOBS")>  _
    SDJOBS

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SD-SOFTWARE-POLICY")>  _
    SDSOFTWAREPOLICY

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SD-DELIVERY-TARGETS")>  _
    SDDELIVERYTARGETS

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("CO-ALL-COMPUTERSUSERSGROUP")>  _
    COALLCOMPUTERSUSERSGROUP

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SD-ALL-PATCHROLLUPS")>  _
    SDALLPATCHROLLUPS
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum TriggerUnitType

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("WS-TRIGG-COMPUTER")>  _
    WSTRIGGCOMPUTER

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("WS-TRIGG-USERPROFILE")>  _
    WSTRIGGUSERPROFILE

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("WS-TRIGG-DOCKINGDEVICE")>  _
    WSTRIGGDOCKINGDEVICE
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum SoftwareGroupType

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SW-PACKAGE-GROUP")>  _
    SWPACKAGEGROUP

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SW-PACKAGE-PROCEDURE-GROUP")>  _
    SWPACKAGEPROCEDUREGROUP
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum SoftwareJobContainerScope

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("NO-PREFERENCE")>  _
    NOPREFERENCE

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("MADE-LOCALLY-ONLY")>  _
    MADELOCALLYONLY

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("MADE-LOCALLY-PREFERABLY")>  _
    MADELOCALLYPREFERABLY

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("MADE-REMOTELY-ONLY")>  _
    MADEREMOTELYONLY

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("MADE-REMOTELY-PREFERABLY")>  _
    MADEREMOTELYPREFERABLY
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum SoftwareJobContainerState

    '''<remarks/>
    CREATED

    '''<remarks/>
    WAITING

    '''<remarks/>
    EVALUATING

    '''<remarks/>
    CASCADING

    '''<remarks/>
    BUILDING

    '''<remarks/>
    INPROGRESS

    '''<remarks/>
    SUCCESS

    '''<remarks/>
    FAILURE

    '''<remarks/>
    TERMINATING

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("BUILD-SUCCESS")>  _
    BUILDSUCCESS

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("BUILD-SUCCESS-WITH-FAILURES")>  _
    BUILDSUCCESSWITHFAILURES

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SUCCESS-WITH-WARNINGS")>  _
    SUCCESSWITHWARNINGS

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("DELIVERY-HALT-INPROGRESS")>  _
    DELIVERYHALTINPROGRESS

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("DELIVERY-HALTED")>  _
    DELIVERYHALTED

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("NOT-RENEWED")>  _
    NOTRENEWED

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("PARTIALLY-RENEWED-OK")>  _
    PARTIALLYRENEWEDOK
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum SoftwareJobLinkageType

    '''<remarks/>
    NOLINKAGE

    '''<remarks/>
    TRANSACTION

    '''<remarks/>
    SYNCHRONIZED
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum SoftwareJobRenewState

    '''<remarks/>
    WAITING

    '''<remarks/>
    INPROGRESS

    '''<remarks/>
    OK

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("DSM-ERROR")>  _
    DSMERROR

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("NOT-RENEWED")>  _
    NOTRENEWED
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum SoftwareJobStartupTime

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("BOOT-LOCAL-TIME")>  _
    BOOTLOCALTIME

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("EXACT-LOCAL-TIME")>  _
    EXACTLOCALTIME

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("BOOT-GLOBAL-TIME")>  _
    BOOTGLOBALTIME

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("EXACT-GLOBAL-TIME")>  _
    EXACTGLOBALTIME
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum SoftwareJobState

    '''<remarks/>
    WAITING

    '''<remarks/>
    INPROGRESS

    '''<remarks/>
    OK

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("DSM-ERROR")>  _
    DSMERROR

    '''<remarks/>
    BUILDING

    '''<remarks/>
    REMOVING

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("NOT-AVAILABLE")>  _
    NOTAVAILABLE

    '''<remarks/>
    CREATED

    '''<remarks/>
    OBSOLETE

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("HALT-INPROGRESS")>  _
    HALTINPROGRESS

    '''<remarks/>
    HALTED
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum SoftwareJobTask

    '''<remarks/>
    NONE

    '''<remarks/>
    INSTALL

    '''<remarks/>
    UNINSTALL

    '''<remarks/>
    CONFIGURE

    '''<remarks/>
    ACTIVATE

    '''<remarks/>
    DELIVER

    '''<remarks/>
    UNDELIVER
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum SoftwareJobType

    '''<remarks/>
    MANDATORY

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("DSM-OPTIONAL")>  _
    DSMOPTIONAL
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum SoftwarePackageClass

    '''<remarks/>
    SOFTWARE

    '''<remarks/>
    OPEN

    '''<remarks/>
    DETECTED

    '''<remarks/>
    ARCHIVED
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum SoftwarePackageFiledBy

    '''<remarks/>
    LOCAL

    '''<remarks/>
    CENTRAL

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("TD-LOCAL")>  _
    TDLOCAL

    '''<remarks/>
    TDSWD

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("TDSWD-CENTRAL")>  _
    TDSWDCENTRAL

    '''<remarks/>
    TD
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum SoftwarePackageGroupProperty

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("NON-CATALOG")>  _
    NONCATALOG

    '''<remarks/>
    CATALOG

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("CATALOG-GROUP")>  _
    CATALOGGROUP
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum SoftwarePackageGroupScope

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("NO-PREFERENCE")>  _
    NOPREFERENCE

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("MADE-LOCALLY-ONLY")>  _
    MADELOCALLYONLY

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("MADE-LOCALLY-PREFERABLY")>  _
    MADELOCALLYPREFERABLY

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("MADE-REMOTELY-ONLY")>  _
    MADEREMOTELYONLY

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("MADE-REMOTELY-PREFERABLY")>  _
    MADEREMOTELYPREFERABLY
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum SoftwarePackageProcedureFiledBy

    '''<remarks/>
    LOCAL

    '''<remarks/>
    CENTRAL

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("TD-LOCAL")>  _
    TDLOCAL

    '''<remarks/>
    TDSWD

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("TDSWD-CENTRAL")>  _
    TDSWDCENTRAL

    '''<remarks/>
    TD
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum SoftwarePackageProcedureGroupScope

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("NO-PREFERENCE")>  _
    NOPREFERENCE

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("MADE-LOCALLY-ONLY")>  _
    MADELOCALLYONLY

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("MADE-LOCALLY-PREFERABLY")>  _
    MADELOCALLYPREFERABLY

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("MADE-REMOTELY-ONLY")>  _
    MADEREMOTELYONLY

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("MADE-REMOTELY-PREFERABLY")>  _
    MADEREMOTELYPREFERABLY
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum SoftwarePackageProcedureRelation

    '''<remarks/>
    ADDED

    '''<remarks/>
    EMBEDDED

    '''<remarks/>
    DETECTED

    '''<remarks/>
    CONVERTED
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum SoftwarePackageProcedureTask

    '''<remarks/>
    INSTALL

    '''<remarks/>
    UNINSTALL

    '''<remarks/>
    CONFIGURE

    '''<remarks/>
    ACTIVATE
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum SoftwarePackageProcedureType

    '''<remarks/>
    SIP

    '''<remarks/>
    CMDFILE

    '''<remarks/>
    EXEFILE

    '''<remarks/>
    SWDET

    '''<remarks/>
    MSI

    '''<remarks/>
    SXP

    '''<remarks/>
    PKG

    '''<remarks/>
    PIF

    '''<remarks/>
    IPS

    '''<remarks/>
    PALM

    '''<remarks/>
    WINCE
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum SoftwarePackageProperty

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SDPKG-NAME")>  _
    SDPKGNAME

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SDPKG-VERSION")>  _
    SDPKGVERSION

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SDPKG-TYPE")>  _
    SDPKGTYPE

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SDPKG-BASEDONPKG-NAME")>  _
    SDPKGBASEDONPKGNAME

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SDPKG-BASEDONPKG-VERSION")>  _
    SDPKGBASEDONPKGVERSION

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SDPKG-REGISTERED-DATETIME")>  _
    SDPKGREGISTEREDDATETIME

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SDPKG-FORMAT")>  _
    SDPKGFORMAT

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SDPKG-SIZE")>  _
    SDPKGSIZE

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SDPKG-CHANGED-DATETIME")>  _
    SDPKGCHANGEDDATETIME

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SDPKG-SUPPLIER")>  _
    SDPKGSUPPLIER

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SDPKG-FILEDBY")>  _
    SDPKGFILEDBY

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SDPKG-CHECKSUM")>  _
    SDPKGCHECKSUM

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SDPKG-USERSELECTABLE")>  _
    SDPKGUSERSELECTABLE

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SDPKG-COMMENT")>  _
    SDPKGCOMMENT

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SDPKG-ARCHIVED-DATETIME")>  _
    SDPKGARCHIVEDDATETIME

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SDPKG-ARCHIVEDBY")>  _
    SDPKGARCHIVEDBY

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SDPKG-ARCHIVED-AT")>  _
    SDPKGARCHIVEDAT

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SDPKG-ARCHIVED-PATH")>  _
    SDPKGARCHIVEDPATH

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SDPKG-ARCHIVED-COMMENT")>  _
    SDPKGARCHIVEDCOMMENT
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum SoftwarePackageType

    '''<remarks/>
    SOFTWARE

    '''<remarks/>
    OPEN

    '''<remarks/>
    DETECTED
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum SoftwarePackagingType

    '''<remarks/>
    GENERIC

    '''<remarks/>
    SXP

    '''<remarks/>
    PIF

    '''<remarks/>
    PKG

    '''<remarks/>
    MSI

    '''<remarks/>
    PALM

    '''<remarks/>
    WINCE

    '''<remarks/>
    RPM

    '''<remarks/>
    NOKIA

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("DEBIAN-WRAPPER")>  _
    DEBIANWRAPPER

    '''<remarks/>
    ROLLUP
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum SoftwarePolicyEvaluationPeriodType

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("EPT-ONCE")>  _
    EPTONCE

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("EPT-PERIODIC")>  _
    EPTPERIODIC
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum SoftwarePolicyEvaluationType

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("ET-POPULATEEXCEPTIONS")>  _
    ETPOPULATEEXCEPTIONS

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("ET-SETUPJOBS")>  _
    ETSETUPJOBS

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("ET-SETUPANDEXECUTEJOBS")>  _
    ETSETUPANDEXECUTEJOBS
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum SoftwarePolicyScope

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("NO-PREFERENCE")>  _
    NOPREFERENCE

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("MADE-LOCALLY-ONLY")>  _
    MADELOCALLYONLY

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("MADE-LOCALLY-PREFERABLY")>  _
    MADELOCALLYPREFERABLY

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("MADE-REMOTELY-ONLY")>  _
    MADEREMOTELYONLY

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("MADE-REMOTELY-PREFERABLY")>  _
    MADEREMOTELYPREFERABLY
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum StringValueType

    '''<remarks/>
    NONE

    '''<remarks/>
    BOOLTRUEFALSE

    '''<remarks/>
    BOOLYESNO

    '''<remarks/>
    BOOLONOFF

    '''<remarks/>
    BOOLENABLEDISABLE

    '''<remarks/>
    BOOLSUPUNSUP

    '''<remarks/>
    BOOLACTIVENOT

    '''<remarks/>
    BOOLOKERROR

    '''<remarks/>
    BOOLPRESENTNOT

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("DSM-INT32")>  _
    DSMINT32

    '''<remarks/>
    INT32DEC

    '''<remarks/>
    INT32KB

    '''<remarks/>
    INT32MB

    '''<remarks/>
    INT32GB

    '''<remarks/>
    INT32TB

    '''<remarks/>
    INT32K

    '''<remarks/>
    INT32M

    '''<remarks/>
    INT32G

    '''<remarks/>
    INT32MILLI

    '''<remarks/>
    INT32MICRO

    '''<remarks/>
    INT32NANO

    '''<remarks/>
    INT32HEX

    '''<remarks/>
    INT32PLATFORM

    '''<remarks/>
    INT32INSTALLED

    '''<remarks/>
    INT32TIMESTAMP

    '''<remarks/>
    INT32UNITTYPE

    '''<remarks/>
    INT32SECTORTYPE

    '''<remarks/>
    INT32APPDEFPLATFORM

    '''<remarks/>
    INT32EVENTAREA

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("DSM-INT64")>  _
    DSMINT64

    '''<remarks/>
    INT64DEC

    '''<remarks/>
    INT64KB

    '''<remarks/>
    INT64MB

    '''<remarks/>
    INT64GB

    '''<remarks/>
    INT64TB

    '''<remarks/>
    INT64K

    '''<remarks/>
    INT64M

    '''<remarks/>
    INT64G

    '''<remarks/>
    INT64MILLI

    '''<remarks/>
    INT64MICRO

    '''<remarks/>
    INT64NANO

    '''<remarks/>
    INT64PERCENT

    '''<remarks/>
    INT64HEX

    '''<remarks/>
    INT64DATE

    '''<remarks/>
    INT64TIMESPAN

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("DSM-FLOAT")>  _
    DSMFLOAT

    '''<remarks/>
    FLOATFRACPART

    '''<remarks/>
    FLOATVARDATE

    '''<remarks/>
    [STRING]

    '''<remarks/>
    STRINGVERSION

    '''<remarks/>
    BINUNKNOWN

    '''<remarks/>
    BINBITMAP

    '''<remarks/>
    BINICON

    '''<remarks/>
    BINRESOURCE

    '''<remarks/>
    MEMO

    '''<remarks/>
    DATETIME

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("DSM-DATE")>  _
    DSMDATE

    '''<remarks/>
    TIME
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub StagePackageCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SuspendDeploymentJobCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SuspendSoftwareJobsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub UnLinkAssetJobsFromUnitCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub UnLinkAssetJobsFromUnitGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub UnLinkItemsFromSoftwareGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub UnLinkItemsFromUnitGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
