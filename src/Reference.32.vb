Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum GroupFlag
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("LOCAL-GROUP")>  _
    LOCALGROUP
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("GLOBAL-GROUP")>  _
    GLOBALGROUP
End Enum

'''<remarks/>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum GroupInheritance
    
    '''<remarks/>
    FLAT
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SINGLE-PARENT")>  _
    SINGLEPARENT
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("MULTIPLE-PARENT")>  _
    MULTIPLEPARENT
End Enum

'''<remarks/>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum GroupSystem
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("UNCLASSIFIED-SYSTEM-GROUP")>  _
    UNCLASSIFIEDSYSTEMGROUP
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("USER-DEFINED-GROUP")>  _
    USERDEFINEDGROUP
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("DIRECTORY-GROUP")>  _
    DIRECTORYGROUP
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("ALL-COMPUTERS")>  _
    ALLCOMPUTERS
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("ALL-USERACCOUNTS")>  _
    ALLUSERACCOUNTS
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("ALL-USERPROFILES")>  _
    ALLUSERPROFILES
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("ALL-USERPROFILE-GROUPS")>  _
    ALLUSERPROFILEGROUPS
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("ALL-DOMAINS")>  _
    ALLDOMAINS
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("ALL-QUERIES")>  _
    ALLQUERIES
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("ALL-JOBS")>  _
    ALLJOBS
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("ALL-EVENT-LOGS")>  _
    ALLEVENTLOGS
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("ALL-SERVERS")>  _
    ALLSERVERS
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("ALL-SERVER-GROUPS")>  _
    ALLSERVERGROUPS
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("ALL-DOMAIN-GROUPS")>  _
    ALLDOMAINGROUPS
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("ALL-LEGACY-COMPUTERS")>  _
    ALLLEGACYCOMPUTERS
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("ALL-LEGACY-USERS")>  _
    ALLLEGACYUSERS
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("ALL-EXTERNAL-ASSETS")>  _
    ALLEXTERNALASSETS
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("ALL-BACKUP-USERS")>  _
    ALLBACKUPUSERS
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("ALL-BACKUP-JOBS")>  _
    ALLBACKUPJOBS
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("ALL-BACKUP-RESTORE-JOBS")>  _
    ALLBACKUPRESTOREJOBS
End Enum

'''<remarks/>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum HIPSStatus
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("WS-HIPS-UNKNOWN")>  _
    WSHIPSUNKNOWN
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("WS-HIPS-OPERATIONAL")>  _
    WSHIPSOPERATIONAL
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("WS-HIPS-NOTOPERATIONAL")>  _
    WSHIPSNOTOPERATIONAL
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("WS-HIPS-NOTINSTALLED")>  _
    WSHIPSNOTINSTALLED
End Enum

'''<remarks/>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute(TypeName:="HWMODEL-FILTER-CONDITION", Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum HWMODELFILTERCONDITION
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("HWMODEL-WILDCARD-EQ")>  _
    HWMODELWILDCARDEQ
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("HWMODEL-WILDCARD-NE")>  _
    HWMODELWILDCARDNE
End Enum

'''<remarks/>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum InheritanceLevel
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SEC-INHERIT-CLASS")>  _
    SECINHERITCLASS
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SEC-INHERIT-GROUP")>  _
    SECINHERITGROUP
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SEC-INHERIT-OBJECT")>  _
    SECINHERITOBJECT
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SEC-INHERIT-REVERT")>  _
    SECINHERITREVERT
End Enum

'''<remarks/>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum LinkedObjectTypeRequired
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("CONSTRAINT-NONE")>  _
    CONSTRAINTNONE
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("CONSTRAINT-ALL")>  _
    CONSTRAINTALL
End Enum

'''<remarks/>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum ManagerConfigurationParams
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("WS-MDM-URL")>  _
    WSMDMURL
End Enum

'''<remarks/>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum OSIMAGEPROPERTY
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("IMAGE-NAME")>  _
    IMAGENAME
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("TYPE-INDICATOR")>  _
    TYPEINDICATOR
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("OPERATING-SYSTEM")>  _
    OPERATINGSYSTEM
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("REGISTERED-DATETIME")>  _
    REGISTEREDDATETIME
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SD-PACKAGE-NAME")>  _
    SDPACKAGENAME
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SD-PACKAGE-VERSION")>  _
    SDPACKAGEVERSION
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SD-PACKAGE-COMMENT")>  _
    SDPACKAGECOMMENT
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SD-OS-CODE")>  _
    SDOSCODE
    
    '''<remarks/>
    LOCALE
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("IMAGE-FLAGS")>  _
    IMAGEFLAGS
End Enum

'''<remarks/>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum OSIMTARGETPROPERTY
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("TARGET-NAME")>  _
    TARGETNAME
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("TARGET-MACADDRESS")>  _
    TARGETMACADDRESS
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("OSIM-CONFIG-STATE")>  _
    OSIMCONFIGSTATE
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("STATE-CHANGED-DATETIME")>  _
    STATECHANGEDDATETIME
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("OS-IMAGENAME")>  _
    OSIMAGENAME
End Enum

'''<remarks/>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum OSIMTARGETPROPERTY2
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("TARGET-NAME")>  _
    TARGETNAME
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("TARGET-MACADDRESS")>  _
    TARGETMACADDRESS
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("OSIM-CONFIG-STATE")>  _
    OSIMCONFIGSTATE
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("CREATED-DATETIME")>  _
    CREATEDDATETIME
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("STATE-CHANGED-DATETIME")>  _
    STATECHANGEDDATETIME
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("OS-IMAGENAME")>  _
    OSIMAGENAME
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub HaltDeliveryDistributionContainersCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub HaltDeliverySoftwareJobContainerCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub ImportSoftwarePackage2CompletedEventHandler(ByVal sender As Object, ByVal e As ImportSoftwarePackage2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub ImportSoftwarePackageByNameCompletedEventHandler(ByVal sender As Object, ByVal e As ImportSoftwarePackageByNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub ImportSoftwarePackageCompletedEventHandler(ByVal sender As Object, ByVal e As ImportSoftwarePackageCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub IsServiceDeskIntegrationEnabledCompletedEventHandler(ByVal sender As Object, ByVal e As IsServiceDeskIntegrationEnabledCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub JobContainerRestrictPriorityCompletedEventHandler(ByVal sender As Object, ByVal e As JobContainerRestrictPriorityCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub LinkAssetJobsToUnitCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub LinkAssetJobsToUnitGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub LinkComputersToUnitGroupByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub LinkComputersToUnitGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub LinkDomainGroupsToDomainGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub LinkDomainsToDomainGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub LinkItemsToSoftwareGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub LinkItemsToUnitGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub LinkSecurityAreasToSecurityProfileByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub LinkSecurityAreasToSecurityProfileCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub LinkSecurityProfilesToSecurityAreaByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub LinkSecurityProfilesToSecurityAreaCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub LinkSoftwareGroupsToSoftwarePackageGroupByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub LinkSoftwareGroupsToSoftwarePackageGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub LinkSoftwarePackageGroupsToSoftwarePackageGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub LinkSoftwarePackageProcedureGroupsToSoftwarePackageGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub LinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub LinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub LinkSoftwarePackagesToSoftwarePackageGroupByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub LinkSoftwarePackagesToSoftwarePackageGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub LinkSoftwarePoliciesToUnitGroupByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub LinkSoftwarePoliciesToUnitGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub LinkUnitGroupsToUnitGroupByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub LinkUnitGroupsToUnitGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub LinkUserAccountsToUnitGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub LinkUserProfilesToUnitGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub Login2CompletedEventHandler(ByVal sender As Object, ByVal e As Login2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub Login3CompletedEventHandler(ByVal sender As Object, ByVal e As Login3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub Login4CompletedEventHandler(ByVal sender As Object, ByVal e As Login4CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub LoginCompletedEventHandler(ByVal sender As Object, ByVal e As LoginCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub LogoutCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub MoveItemsToUnitGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetSoftwarePackageVolumeCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageVolumeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetSoftwarePackageVolumeElementsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageVolumeElementsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetSoftwarePackageVolumesCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageVolumesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetSoftwarePackages2CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackages2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetSoftwarePackagesCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackagesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetSoftwarePackageProcedures2CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageProcedures2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetSoftwarePackageProcedures3CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageProcedures3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetSoftwarePackageProceduresCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageProceduresCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetSoftwarePoliciesRecursiveCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePoliciesRecursiveCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetSoftwarePolicies2CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePolicies2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetSoftwarePolicies3CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePolicies3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetSoftwarePoliciesCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePoliciesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetSoftwarePolicy3CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePolicy3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetSoftwarePolicy2CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePolicy2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetSoftwarePolicyCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePolicyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetSoftwarePolicySoftwareJobs3CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePolicySoftwareJobs3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetSoftwarePolicySoftwareJobs2CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePolicySoftwareJobs2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetSoftwarePolicySoftwareJobsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePolicySoftwareJobsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetSoftwarePolicySoftwarePolicyExceptionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePolicySoftwarePolicyExceptionsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetSystemGroupUUIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetSystemGroupUUIDCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetUnitDiscoveredSoftwareCompletedEventHandler(ByVal sender As Object, ByVal e As GetUnitDiscoveredSoftwareCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetUnitGroupCompletedEventHandler(ByVal sender As Object, ByVal e As GetUnitGroupCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetUnitGroupByNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetUnitGroupByNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetUnitGroup2CompletedEventHandler(ByVal sender As Object, ByVal e As GetUnitGroup2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetUnitGroupComputerMembers3CompletedEventHandler(ByVal sender As Object, ByVal e As GetUnitGroupComputerMembers3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetUnitGroupComputerMembers2CompletedEventHandler(ByVal sender As Object, ByVal e As GetUnitGroupComputerMembers2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetUnitGroupComputerMembersCompletedEventHandler(ByVal sender As Object, ByVal e As GetUnitGroupComputerMembersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetUnitGroupUnitGroupMembersCompletedEventHandler(ByVal sender As Object, ByVal e As GetUnitGroupUnitGroupMembersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetUnitGroupUnitMembersCompletedEventHandler(ByVal sender As Object, ByVal e As GetUnitGroupUnitMembersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetUnitGroupUserAccountMembersCompletedEventHandler(ByVal sender As Object, ByVal e As GetUnitGroupUserAccountMembersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetUnitGroupUserProfileMembersCompletedEventHandler(ByVal sender As Object, ByVal e As GetUnitGroupUserProfileMembersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetUnitGroupsXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetUnitGroupsXMLCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetUnitInventoryComponentGroupsCompletedEventHandler(ByVal sender As Object, ByVal e As GetUnitInventoryComponentGroupsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetUnitInventoryComponentsCompletedEventHandler(ByVal sender As Object, ByVal e As GetUnitInventoryComponentsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetUnitInventoryGroupsCompletedEventHandler(ByVal sender As Object, ByVal e As GetUnitInventoryGroupsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetUnitInventoryItemsCompletedEventHandler(ByVal sender As Object, ByVal e As GetUnitInventoryItemsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetUnitQueriesCompletedEventHandler(ByVal sender As Object, ByVal e As GetUnitQueriesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetUnitSoftwareJobListCompletedEventHandler(ByVal sender As Object, ByVal e As GetUnitSoftwareJobListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetUnitUnitGroupsCompletedEventHandler(ByVal sender As Object, ByVal e As GetUnitUnitGroupsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetUnitUnitSoftwareInstallationJobs2CompletedEventHandler(ByVal sender As Object, ByVal e As GetUnitUnitSoftwareInstallationJobs2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetUnitUnitSoftwareInstallationJobsCompletedEventHandler(ByVal sender As Object, ByVal e As GetUnitUnitSoftwareInstallationJobsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetUnitUnitSoftwareJobs2CompletedEventHandler(ByVal sender As Object, ByVal e As GetUnitUnitSoftwareJobs2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetUnitUnitSoftwareJobsCompletedEventHandler(ByVal sender As Object, ByVal e As GetUnitUnitSoftwareJobsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetUnmanagedOSIMRegisteredComputersCompletedEventHandler(ByVal sender As Object, ByVal e As GetUnmanagedOSIMRegisteredComputersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetUnnamedOSIMRegisteredComputersCompletedEventHandler(ByVal sender As Object, ByVal e As GetUnnamedOSIMRegisteredComputersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetUserAccountCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserAccountCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub GetUserProfileCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserProfileCompletedEventArgs)
