Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum ComputerProperty2

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-UUID")>  _
    COMPUTERUUID

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-LABEL")>  _
    COMPUTERLABEL

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-PRIMARY-NETWORK-ADDRESS")>  _
    COMPUTERPRIMARYNETWORKADDRESS

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-HOST-NAME")>  _
    COMPUTERHOSTNAME

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-SERIAL-NUMBER")>  _
    COMPUTERSERIALNUMBER

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-DISC-SERIAL-NUMBER")>  _
    COMPUTERDISCSERIALNUMBER

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-PRIMARY-MAC-ADDRESS")>  _
    COMPUTERPRIMARYMACADDRESS

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-ASSET-TAG")>  _
    COMPUTERASSETTAG

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-CLASSID")>  _
    COMPUTERCLASSID

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-USAGE-LIST")>  _
    COMPUTERUSAGELIST

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-URI")>  _
    COMPUTERURI

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-SYSTEM-ID")>  _
    COMPUTERSYSTEMID

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-VENDOR-NAME")>  _
    COMPUTERVENDORNAME

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-DOMAIN-LABEL")>  _
    COMPUTERDOMAINLABEL

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-CREATION-USER")>  _
    COMPUTERCREATIONUSER

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-CREATION-DATE")>  _
    COMPUTERCREATIONDATE

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-LAST-UPDATED-USER")>  _
    COMPUTERLASTUPDATEDUSER

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-LAST-UPDATED-DATE")>  _
    COMPUTERLASTUPDATEDDATE

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-VERSION-NUMBER")>  _
    COMPUTERVERSIONNUMBER

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-AGENT-NAME")>  _
    COMPUTERAGENTNAME

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-AGENT-RESTRICTIONS")>  _
    COMPUTERAGENTRESTRICTIONS

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-AGENT-DESCRIPTIONS")>  _
    COMPUTERAGENTDESCRIPTIONS

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-USER-DATA1")>  _
    COMPUTERUSERDATA1

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-USER-DATA2")>  _
    COMPUTERUSERDATA2

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-USER-DATA3")>  _
    COMPUTERUSERDATA3

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-USER-DATA4")>  _
    COMPUTERUSERDATA4

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-AGENT-SS")>  _
    COMPUTERAGENTSS

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-AGENT-CREATION-DATETIME")>  _
    COMPUTERAGENTCREATIONDATETIME

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-AGENT-LASTRUN-DATETIME")>  _
    COMPUTERAGENTLASTRUNDATETIME

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-AGENT-IPADDRESS")>  _
    COMPUTERAGENTIPADDRESS

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-AGENT-TRUSTLEVEL")>  _
    COMPUTERAGENTTRUSTLEVEL

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-AGENT-ORIGIN")>  _
    COMPUTERAGENTORIGIN

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-AGENT-AM-STATUS")>  _
    COMPUTERAGENTAMSTATUS

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-AGENT-SD-STATUS")>  _
    COMPUTERAGENTSDSTATUS

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-AGENT-RC-STATUS")>  _
    COMPUTERAGENTRCSTATUS

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-AGENT-PT-STATUS")>  _
    COMPUTERAGENTPTSTATUS

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-AGENT-ASP-STATUS")>  _
    COMPUTERAGENTASPSTATUS

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-AGENT-AV-STATUS")>  _
    COMPUTERAGENTAVSTATUS

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-AGENT-HIPS-STATUS")>  _
    COMPUTERAGENTHIPSSTATUS
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum ComputerType

    '''<remarks/>
    MACHINE

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SCALABILITY-SERVER")>  _
    SCALABILITYSERVER

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("DOCKING-DEVICE")>  _
    DOCKINGDEVICE
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum ConfigurationParams

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SD-MAXJOBTIMEOUT")>  _
    SDMAXJOBTIMEOUT

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SD-MINJOBTIMEOUT")>  _
    SDMINJOBTIMEOUT

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SD-JOBCLEANUPTIME")>  _
    SDJOBCLEANUPTIME

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SD-JOBHISTORYCLEANUPTIME")>  _
    SDJOBHISTORYCLEANUPTIME

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SD-ALREADYINST-OK")>  _
    SDALREADYINSTOK

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SD-FAIL-IMPLICIT-SS-DELIVERIES")>  _
    SDFAILIMPLICITSSDELIVERIES

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SD-CHECK-TEMPLATE-POLICIES")>  _
    SDCHECKTEMPLATEPOLICIES

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SD-RAC-AUTOMATION")>  _
    SDRACAUTOMATION

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SD-JOBCLEANUPINTERVAL")>  _
    SDJOBCLEANUPINTERVAL

    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SD-FORCED-RESTRICTIONS")>  _
    SDFORCEDRESTRICTIONS
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CopyElementsToSoftwarePackageVolume2CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CopyElementsToSoftwarePackageVolumeCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateActivateSoftwareJob3CompletedEventHandler(ByVal sender As Object, ByVal e As CreateActivateSoftwareJob3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateActivateSoftwareJobCompletedEventHandler(ByVal sender As Object, ByVal e As CreateActivateSoftwareJobCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateActivateSoftwareJobInSoftwarePolicy3CompletedEventHandler(ByVal sender As Object, ByVal e As CreateActivateSoftwareJobInSoftwarePolicy3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateActivateSoftwareJobInSoftwarePolicyByName3CompletedEventHandler(ByVal sender As Object, ByVal e As CreateActivateSoftwareJobInSoftwarePolicyByName3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateActivateSoftwareJobInSoftwarePolicyByNameCompletedEventHandler(ByVal sender As Object, ByVal e As CreateActivateSoftwareJobInSoftwarePolicyByNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateActivateSoftwareJobInSoftwarePolicyCompletedEventHandler(ByVal sender As Object, ByVal e As CreateActivateSoftwareJobInSoftwarePolicyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateAddedProcedureWithNewFiles2CompletedEventHandler(ByVal sender As Object, ByVal e As CreateAddedProcedureWithNewFiles2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateAddedProcedureWithNewFilesCompletedEventHandler(ByVal sender As Object, ByVal e As CreateAddedProcedureWithNewFilesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateAddedSoftwarePackageProcedure2CompletedEventHandler(ByVal sender As Object, ByVal e As CreateAddedSoftwarePackageProcedure2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateAddedSoftwarePackageProcedure3CompletedEventHandler(ByVal sender As Object, ByVal e As CreateAddedSoftwarePackageProcedure3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateAddedSoftwarePackageProcedure4CompletedEventHandler(ByVal sender As Object, ByVal e As CreateAddedSoftwarePackageProcedure4CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateAddedSoftwarePackageProcedureCompletedEventHandler(ByVal sender As Object, ByVal e As CreateAddedSoftwarePackageProcedureCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateAssetScriptJobCompletedEventHandler(ByVal sender As Object, ByVal e As CreateAssetScriptJobCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateCatalogSoftwarePackageGroupCompletedEventHandler(ByVal sender As Object, ByVal e As CreateCatalogSoftwarePackageGroupCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateComputer2CompletedEventHandler(ByVal sender As Object, ByVal e As CreateComputer2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateComputerCompletedEventHandler(ByVal sender As Object, ByVal e As CreateComputerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateConfigureSoftwareJob3CompletedEventHandler(ByVal sender As Object, ByVal e As CreateConfigureSoftwareJob3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateConfigureSoftwareJobCompletedEventHandler(ByVal sender As Object, ByVal e As CreateConfigureSoftwareJobCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateConfigureSoftwareJobInSoftwarePolicy3CompletedEventHandler(ByVal sender As Object, ByVal e As CreateConfigureSoftwareJobInSoftwarePolicy3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateConfigureSoftwareJobInSoftwarePolicyByName3CompletedEventHandler(ByVal sender As Object, ByVal e As CreateConfigureSoftwareJobInSoftwarePolicyByName3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateConfigureSoftwareJobInSoftwarePolicyByNameCompletedEventHandler(ByVal sender As Object, ByVal e As CreateConfigureSoftwareJobInSoftwarePolicyByNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateConfigureSoftwareJobInSoftwarePolicyCompletedEventHandler(ByVal sender As Object, ByVal e As CreateConfigureSoftwareJobInSoftwarePolicyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateDistributionContainerCompletedEventHandler(ByVal sender As Object, ByVal e As CreateDistributionContainerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateDomainGroupCompletedEventHandler(ByVal sender As Object, ByVal e As CreateDomainGroupCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateInstallSoftwareJob2CompletedEventHandler(ByVal sender As Object, ByVal e As CreateInstallSoftwareJob2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateInstallSoftwareJob3CompletedEventHandler(ByVal sender As Object, ByVal e As CreateInstallSoftwareJob3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateInstallSoftwareJobCompletedEventHandler(ByVal sender As Object, ByVal e As CreateInstallSoftwareJobCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateInstallSoftwareJobInSoftwarePolicy2CompletedEventHandler(ByVal sender As Object, ByVal e As CreateInstallSoftwareJobInSoftwarePolicy2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateInstallSoftwareJobInSoftwarePolicy3CompletedEventHandler(ByVal sender As Object, ByVal e As CreateInstallSoftwareJobInSoftwarePolicy3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateInstallSoftwareJobInSoftwarePolicyByName3CompletedEventHandler(ByVal sender As Object, ByVal e As CreateInstallSoftwareJobInSoftwarePolicyByName3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateInstallSoftwareJobInSoftwarePolicyByNameCompletedEventHandler(ByVal sender As Object, ByVal e As CreateInstallSoftwareJobInSoftwarePolicyByNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateInstallSoftwareJobInSoftwarePolicyCompletedEventHandler(ByVal sender As Object, ByVal e As CreateInstallSoftwareJobInSoftwarePolicyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateOSIMComputerCompletedEventHandler(ByVal sender As Object, ByVal e As CreateOSIMComputerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreatePatchRollupCompletedEventHandler(ByVal sender As Object, ByVal e As CreatePatchRollupCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateQuery2CompletedEventHandler(ByVal sender As Object, ByVal e As CreateQuery2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateQueryCompletedEventHandler(ByVal sender As Object, ByVal e As CreateQueryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateRecoverSoftwareJob3CompletedEventHandler(ByVal sender As Object, ByVal e As CreateRecoverSoftwareJob3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateRecoverSoftwareJobCompletedEventHandler(ByVal sender As Object, ByVal e As CreateRecoverSoftwareJobCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateRenewSoftwareJob3CompletedEventHandler(ByVal sender As Object, ByVal e As CreateRenewSoftwareJob3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateRenewSoftwareJobCompletedEventHandler(ByVal sender As Object, ByVal e As CreateRenewSoftwareJobCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateSecurityAreaCompletedEventHandler(ByVal sender As Object, ByVal e As CreateSecurityAreaCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateSecurityProfileCompletedEventHandler(ByVal sender As Object, ByVal e As CreateSecurityProfileCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateSoftwareGroupByNameCompletedEventHandler(ByVal sender As Object, ByVal e As CreateSoftwareGroupByNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateSoftwareGroupCompletedEventHandler(ByVal sender As Object, ByVal e As CreateSoftwareGroupCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateSoftwareJobCompletedEventHandler(ByVal sender As Object, ByVal e As CreateSoftwareJobCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateSoftwareJobContainer2CompletedEventHandler(ByVal sender As Object, ByVal e As CreateSoftwareJobContainer2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateSoftwareJobContainer3CompletedEventHandler(ByVal sender As Object, ByVal e As CreateSoftwareJobContainer3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateSoftwareJobContainer4CompletedEventHandler(ByVal sender As Object, ByVal e As CreateSoftwareJobContainer4CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateSoftwareJobContainerCompletedEventHandler(ByVal sender As Object, ByVal e As CreateSoftwareJobContainerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateSoftwarePackage3CompletedEventHandler(ByVal sender As Object, ByVal e As CreateSoftwarePackage3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateSoftwarePackageCompletedEventHandler(ByVal sender As Object, ByVal e As CreateSoftwarePackageCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateSoftwarePackageGroupCompletedEventHandler(ByVal sender As Object, ByVal e As CreateSoftwarePackageGroupCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateSoftwarePackageProcedure2CompletedEventHandler(ByVal sender As Object, ByVal e As CreateSoftwarePackageProcedure2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateSoftwarePackageProcedure3CompletedEventHandler(ByVal sender As Object, ByVal e As CreateSoftwarePackageProcedure3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateSoftwarePackageProcedure4CompletedEventHandler(ByVal sender As Object, ByVal e As CreateSoftwarePackageProcedure4CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateSoftwarePackageProcedure5CompletedEventHandler(ByVal sender As Object, ByVal e As CreateSoftwarePackageProcedure5CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateSoftwarePackageProcedureCompletedEventHandler(ByVal sender As Object, ByVal e As CreateSoftwarePackageProcedureCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateSoftwarePackageProcedureDependency2CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateSoftwarePackageProcedureDependencyCompletedEventHandler(ByVal sender As Object, ByVal e As CreateSoftwarePackageProcedureDependencyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateSoftwarePackageProcedureGroupCompletedEventHandler(ByVal sender As Object, ByVal e As CreateSoftwarePackageProcedureGroupCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateSoftwarePackageVolumeCompletedEventHandler(ByVal sender As Object, ByVal e As CreateSoftwarePackageVolumeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateSoftwarePolicy2CompletedEventHandler(ByVal sender As Object, ByVal e As CreateSoftwarePolicy2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateSoftwarePolicy3CompletedEventHandler(ByVal sender As Object, ByVal e As CreateSoftwarePolicy3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateSoftwarePolicyByName3CompletedEventHandler(ByVal sender As Object, ByVal e As CreateSoftwarePolicyByName3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateSoftwarePolicyByNameCompletedEventHandler(ByVal sender As Object, ByVal e As CreateSoftwarePolicyByNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateSoftwarePolicyCompletedEventHandler(ByVal sender As Object, ByVal e As CreateSoftwarePolicyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateUninstallSoftwareJob3CompletedEventHandler(ByVal sender As Object, ByVal e As CreateUninstallSoftwareJob3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateUninstallSoftwareJobCompletedEventHandler(ByVal sender As Object, ByVal e As CreateUninstallSoftwareJobCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateUninstallSoftwareJobInSoftwarePolicy3CompletedEventHandler(ByVal sender As Object, ByVal e As CreateUninstallSoftwareJobInSoftwarePolicy3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateUninstallSoftwareJobInSoftwarePolicyByName3CompletedEventHandler(ByVal sender As Object, ByVal e As CreateUninstallSoftwareJobInSoftwarePolicyByName3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateUninstallSoftwareJobInSoftwarePolicyByNameCompletedEventHandler(ByVal sender As Object, ByVal e As CreateUninstallSoftwareJobInSoftwarePolicyByNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateUninstallSoftwareJobInSoftwarePolicyCompletedEventHandler(ByVal sender As Object, ByVal e As CreateUninstallSoftwareJobInSoftwarePolicyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateUnitGroup2CompletedEventHandler(ByVal sender As Object, ByVal e As CreateUnitGroup2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateUnitGroup3CompletedEventHandler(ByVal sender As Object, ByVal e As CreateUnitGroup3CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateUnitGroupByNameCompletedEventHandler(ByVal sender As Object, ByVal e As CreateUnitGroupByNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateUnitGroupCompletedEventHandler(ByVal sender As Object, ByVal e As CreateUnitGroupCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CreateUserProfileCompletedEventHandler(ByVal sender As Object, ByVal e As CreateUserProfileCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeRegisterBootImageCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeRegisterOSIMComputerByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeRegisterOSIMComputerCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeRegisterOSImageCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteAlertsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteAllAlertsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteAssetJobsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteComputersByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteComputersCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteDistributionContainersCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteDomainGroupsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteElementsFromSoftwarePackageVolumeCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteItemsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteOSInstallationRequestByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub DeleteOSInstallationRequestCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
