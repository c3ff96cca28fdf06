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
    
    ''' <summary>
    ''' FollowUp has the numeric value 1, because it is declared second after [New] at 0. It carries
    ''' no XmlEnum attribute, so its wire text is exactly "FollowUp". XmlSerializer matches that
    ''' text by exact, case-sensitive comparison, so an incoming "followup" or "FOLLOWUP" will not
    ''' deserialize. In ALERTSTATE, ToString and the wire text agree for every member. That does not
    ''' hold in the hyphen-mapped enums further down, where ToString gives the member name and not
    ''' the text that is exchanged.
    ''' </summary>
    FollowUp
    
    ''' <summary>
    ''' Cleared has the value 2, so ALERTSTATE covers 0 through 2. Adding a member after Cleared
    ''' leaves the existing numbers alone. Inserting one above Cleared shifts the numbers of the
    ''' members below it, though their wire names stay the same. That matters to any code that
    ''' stores or compares these values as integers. Under Option Strict, CType(3, ALERTSTATE) still
    ''' compiles and runs, but XmlSerializer throws InvalidOperationException when it serializes
    ''' that undefined value, because no wire name exists for 3.
    ''' </summary>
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
    
    ''' <summary>
    ''' WSAMALERT is 1 and WSAMAGENTLESS above it is 0. Because of that ordering, an AMAgentStatus
    ''' field that is never assigned holds WSAMAGENTLESS and is written out as "WS-AM-AGENTLESS". No
    ''' member here means unknown, so a default value cannot be told apart from a real agentless
    ''' report once it has been serialized. Code that must detect a missing status needs its own
    ''' signal, because the enum value alone does not carry one.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-AM-ALERT")>  _
    WSAMALERT
    
    ''' <summary>
    ''' WSAMINFORMATION is 2. ToString on this value returns "WSAMINFORMATION" and not the wire text
    ''' "WS-AM-INFORMATION". In the same way, [Enum].Parse("WS-AM-INFORMATION") fails because the
    ''' hyphenated form is not a member name. Code that logs these values, or rebuilds them from
    ''' text received outside XmlSerializer, has to translate between the two forms itself. It can
    ''' do that by reading the XmlEnumAttribute through reflection on the member.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-AM-INFORMATION")>  _
    WSAMINFORMATION
    
    ''' <summary>
    ''' WSAMLEGACY is 3. As with every mapped member, XmlSerializer accepts only the exact attribute
    ''' text "WS-AM-LEGACY" when reading. Different letter case, extra whitespace handled by the
    ''' service differently, or a missing hyphen produce an InvalidOperationException for the whole
    ''' message, not just for this field. That failure aborts deserialization of the entire response
    ''' object that contains the field.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-AM-LEGACY")>  _
    WSAMLEGACY
    
    ''' <summary>
    ''' WSAMNOTINSTALLED is 4. Members are numbered by declaration position, not by what they mean,
    ''' so an ordering test such as status &gt; WSAMLEGACY only compares positions. Nothing in this
    ''' enum ranks the states by severity or progress. Any such test depends on the current member
    ''' order and silently changes meaning if members are reordered.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-AM-NOTINSTALLED")>  _
    WSAMNOTINSTALLED
    
    ''' <summary>
    ''' WSAMOPERATIONAL is 5. Renaming the member, for example to WSAMRUNNING, keeps the wire format
    ''' "WS-AM-OPERATIONAL" while the attribute is unchanged. It does break any code that calls
    ''' [Enum].Parse or compares ToString output against the old member name.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-AM-OPERATIONAL")>  _
    WSAMOPERATIONAL
    
    ''' <summary>
    ''' WSAMPREREGISTERED is 6. Its wire text, "WS-AM-PREREGISTERED", has no hyphen between PRE and
    ''' REGISTERED. The attribute string has to be matched character for character, so it cannot be
    ''' derived by splitting the member name into words.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-AM-PREREGISTERED")>  _
    WSAMPREREGISTERED
    
    ''' <summary>
    ''' WSAMWARNING is 7, the last member, so the defined AMAgentStatus range is 0 through 7. A
    ''' value such as CType(8, AMAgentStatus) can be held in memory and passed around. XmlSerializer
    ''' refuses to serialize it, because it only writes values that have a declared member.
    ''' [Enum].IsDefined(GetType(AMAgentStatus), value) can be used to check a value before it is
    ''' sent.
    ''' </summary>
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
    
    ''' <summary>
    ''' WSRESCANSOFTWARE is 1, and WSRESCANINVENTORY above it is 0. An AMExtraCmdParam field left
    ''' unassigned therefore serializes as "WS-RESCAN-INVENTORY", so a request built without
    ''' choosing a value still carries the inventory-rescan text. Code that wants the software
    ''' rescan, or the collect value below, has to set the field explicitly.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-RESCAN-SOFTWARE")>  _
    WSRESCANSOFTWARE
    
    ''' <summary>
    ''' WSCOLLECT is 2, the last of three, so the defined range is 0 through 2. Its wire text
    ''' "WS-COLLECT" does not follow the WS-RESCAN- prefix of the other two. Code that tells these
    ''' values apart by a string prefix has to treat this member on its own. Adding a member after
    ''' it keeps all three existing numbers unchanged.
    ''' </summary>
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
    
    ''' <summary>
    ''' WSASPOPERATIONAL is 1, directly after the zero-valued WSASPUNKNOWN. A test such as status
    ''' &lt;&gt; WSASPUNKNOWN therefore covers any defined status other than unknown, and also any
    ''' undefined numbers forced into the type. It is not the same as testing for operational.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-ASP-OPERATIONAL")>  _
    WSASPOPERATIONAL
    
    ''' <summary>
    ''' WSASPNOTOPERATIONAL is 2 and is a separate state from WSASPNOTINSTALLED at 3. Code that
    ''' collapses "not working" cases has to name both members. Their wire texts differ only in the
    ''' words after "WS-ASP-": NOTOPERATIONAL versus NOTINSTALLED.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-ASP-NOTOPERATIONAL")>  _
    WSASPNOTOPERATIONAL
    
    ''' <summary>
    ''' WSASPNOTINSTALLED is 3, making 0 through 3 the defined ASPStatus range. ASPStatus and
    ''' AVStatus below declare their members in the same order, so their numbers line up one to one.
    ''' Even so, their wire texts differ ("WS-ASP-" versus "WS-AV-"), and XmlSerializer will not
    ''' read one type's text as the other.
    ''' </summary>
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
    
    ''' <summary>
    ''' WSAVOPERATIONAL is 1. Because AVStatus numbering matches ASPStatus,
    ''' CType(ASPStatus.WSASPOPERATIONAL, AVStatus) gives WSAVOPERATIONAL: the value 1 is carried
    ''' across and the meaning lines up only because the declaration orders match. If a member is
    ''' inserted into either enum, that numeric conversion pairs the wrong states, even though
    ''' serialization by name is unaffected.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-AV-OPERATIONAL")>  _
    WSAVOPERATIONAL
    
    ''' <summary>
    ''' WSAVNOTOPERATIONAL is 2. Worked through the conversion: ASPStatus.WSASPNOTOPERATIONAL has
    ''' the value 2, so CType gives AVStatus 2, which is this member. It would then be written as
    ''' "WS-AV-NOTOPERATIONAL". As with the other mapped members, ToString on it returns
    ''' "WSAVNOTOPERATIONAL" rather than the hyphenated wire text.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-AV-NOTOPERATIONAL")>  _
    WSAVNOTOPERATIONAL
    
    ''' <summary>
    ''' WSAVNOTINSTALLED is 3, the last AVStatus member, so the defined range is 0 through 3. Under
    ''' Option Strict, converting an Integer into AVStatus needs an explicit CType or DirectCast.
    ''' Neither conversion checks that the number is in range. A value of 4 passes through them and
    ''' fails only when XmlSerializer tries to write it, throwing InvalidOperationException at that
    ''' point.
    ''' </summary>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub AddRegisterSoftwareJobContainerOrdersToDistributionContainerCompletedEventHandler(ByVal sender As Object, ByVal e As AddRegisterSoftwareJobContainerOrdersToDistributionContainerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub AddRegisterSoftwarePackageOrdersToDistributionContainerCompletedEventHandler(ByVal sender As Object, ByVal e As AddRegisterSoftwarePackageOrdersToDistributionContainerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub AddRegisterSoftwarePackageProcedureOrdersToDistributionContainerCompletedEventHandler(ByVal sender As Object, ByVal e As AddRegisterSoftwarePackageProcedureOrdersToDistributionContainerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub AddRegisterSoftwarePolicyOrdersToDistributionContainerCompletedEventHandler(ByVal sender As Object, ByVal e As AddRegisterSoftwarePolicyOrdersToDistributionContainerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub AssignOSIMTargetsToBootServerByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub AssignOSIMTargetsToBootServerCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub AssignOSImageToOSIMTargetsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CancelOSInstallationByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CancelOSInstallationCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CancelSoftwareJobsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseAssetScriptJobListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseDistributionContainerDistributionDomainListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseDistributionContainerListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseDistributionContainerOrdersCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseDomainGroupDomainGroupMembersListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseDomainGroupDomainMembersListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseOSIMTargetListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseOSImageListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseParentSoftwareJobContainerList2CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseParentSoftwarePackageGroupListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseParentSoftwarePackageJobContainerListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseParentSoftwarePackageProcedureGroupListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseQueryListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseQueryResultListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseScalabilityServerListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseSecurityAreaListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseSecurityClassListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseSecurityProfileListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseSoftwareJobContainerList2CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseSoftwareJobContainerListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseSoftwareJobContainerListRecursive2CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseSoftwareJobContainerListRecursiveCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseSoftwareJobContainerSoftwareJobListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseSoftwareJobListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseSoftwareJobUnitSoftwareJobListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseSoftwarePackageGroupListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseSoftwarePackageGroupListRecursiveCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseSoftwarePackageGroupSoftwarePackageListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseSoftwarePackageGroupSoftwarePackageListRecursiveCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseSoftwarePackageInstallationListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseSoftwarePackageListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseSoftwarePackageProcedureDependencyListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseSoftwarePackageProcedureGroupListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseSoftwarePackageProcedureGroupListRecursiveCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseSoftwarePackageProcedureGroupSoftwarePackageProcedureListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseSoftwarePackageProcedureListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseSoftwarePackageVolumeElementListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseSoftwarePackageVolumeListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseSoftwarePolicyList2CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseSoftwarePolicyListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseSoftwarePolicyListRecursiveCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseSoftwarePolicySoftwareJobListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseSoftwarePolicySoftwarePolicyExceptionListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseUnitDiscoveredSoftwareListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseUnitGroupComputerMembersListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseUnitGroupUnitGroupMembersListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseUnitGroupUnitMembersListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseUnitGroupUserAccountMembersListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseUnitGroupUserProfileMembersListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseUnitInventoryComponentGroupListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseUnitInventoryComponentListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseUnitInventoryGroupListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseUnitInventoryItemListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseUnitQueryListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseUnitUnitGroupListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseUnitUnitSoftwareInstallationJobListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub CloseUnitUnitSoftwareJobListCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum AdhocTargetEvaluation
    
    '''<remarks/>
    NONE
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum AgentRestrictions
    
    '''<remarks/>
    NONE
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum ArchivePath
    
    '''<remarks/>
    NONE
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum BootImageProperty
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("IMAGE-NAME")>  _
    IMAGENAME
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("TYPE-INDICATOR")>  _
    TYPEINDICATOR
    
    '''<remarks/>
    PLATFORM
    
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
    <System.Xml.Serialization.XmlEnumAttribute("IMAGE-FLAGS")>  _
    IMAGEFLAGS
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum BootServerProperty
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SERVER-NAME")>  _
    SERVERNAME
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("BS-STATUS")>  _
    BSSTATUS
    
    '''<remarks/>
    PLATFORM
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("NFS-SUPPORT")>  _
    NFSSUPPORT
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("ACCESS-METHOD")>  _
    ACCESSMETHOD
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("LAST-REPORT")>  _
    LASTREPORT
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("LAST-REPORT-REQ")>  _
    LASTREPORTREQ
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("LAST-RESPONSE")>  _
    LASTRESPONSE
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("PXE-INTERFACE")>  _
    PXEINTERFACE
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SD-PKG-LINUX")>  _
    SDPKGLINUX
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SD-PKG-WIN")>  _
    SDPKGWIN
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("SD-PKG-R11")>  _
    SDPKGR11
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum CompRequiresAuthentication
    
    '''<remarks/>
    COREQUIRESAUTHENTICATION
    
    '''<remarks/>
    SDREQUIRESAUTHENTICATION
    
    '''<remarks/>
    OSIMREQUIRESAUTHENTICATION
    
    '''<remarks/>
    AMREQUIRESAUTHENTICATION
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum ComputerFilterCondition
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-FILTER-WILDCARD-EQ")>  _
    COMPUTERFILTERWILDCARDEQ
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-FILTER-WILDCARD-NE")>  _
    COMPUTERFILTERWILDCARDNE
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-FILTER-REGEX")>  _
    COMPUTERFILTERREGEX
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-FILTER-EQ")>  _
    COMPUTERFILTEREQ
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-FILTER-NE")>  _
    COMPUTERFILTERNE
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-FILTER-GT")>  _
    COMPUTERFILTERGT
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-FILTER-GE")>  _
    COMPUTERFILTERGE
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-FILTER-LT")>  _
    COMPUTERFILTERLT
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-FILTER-LE")>  _
    COMPUTERFILTERLE
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum ComputerProperty
    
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
End Enum
