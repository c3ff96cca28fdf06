' Holds the data carried in XML web-service messages about computers, per-unit software jobs and
' package procedures, as plain classes that XmlSerializer converts to and from elements of a
' single XML namespace. Each class keeps private fields behind public get/set properties that
' store and return values unchanged, with no checks, constructors or shared state, so objects can
' be filled in any order before serialization. Records nest by reference:
' CreateComputerProperties2 holds a CreateAgentComponents and an SDAgentProperties,
' UnitSoftwareJobProperties3 holds a permission mask and a task mask, and
' SoftwarePackageProcedureProperties4 holds an operation mask. Many creation inputs are paired
' with a Boolean ...Supplied property that callers set separately from the value.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Input record for creating a computer. The class declares no constructor, so VB supplies the
''' public parameterless one that XmlSerializer needs to deserialize it; adding only a parameterized
''' constructor would break that. SerializableAttribute lets runtime formatters copy the private
''' fields directly, while XmlSerializer works only through the public properties and uses each
''' property name as the element name, so renaming a property changes the XML it reads and writes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class CreateComputerProperties2
    
    ''' <summary>
    ''' Starts as Nothing. Host name has no Supplied partner, so its element is written on every
    ''' serialization, as a nil element when no name has been set.
    ''' </summary>
    Private computerHostNameField As String
    
    Private computerLabelField As String
    
    ''' <summary>
    ''' The Supplied flags are ordinary Boolean members, not the serializer's xxxSpecified
    ''' convention, so each is written as its own element and nothing sets it when its partner value
    ''' changes.
    ''' </summary>
    Private computerLabelSuppliedField As Boolean
    
    Private computerPrimaryNetworkAddressField As String
    
    ''' <summary>
    ''' A Long with no Supplied flag: an instance that never sets it sends 0, which cannot be told
    ''' apart from an explicit 0.
    ''' </summary>
    Private classIDField As Long
    
    Private computerPrimaryMACAddressField As String
    
    Private computerPrimaryMACAddressSuppliedField As Boolean
    
    Private serialNumberField As String
    
    Private serialNumberSuppliedField As Boolean
    
    Private assetTagField As String
    
    Private assetTagSuppliedField As Boolean
    
    ''' <summary>
    ''' The value and its Supplied flag are separate fields; assigning computerType leaves
    ''' computerTypeSupplied at whatever it was, which is False on a new instance.
    ''' </summary>
    Private computerTypeField As ComputerType
    
    Private computerTypeSuppliedField As Boolean
    
    ''' <summary>
    ''' Like the other optional strings, scalabilityServerName needs its flag set separately;
    ''' Nothing with the flag True is also accepted and is sent as a nil element plus true.
    ''' </summary>
    Private scalabilityServerNameField As String
    
    Private scalabilityServerNameSuppliedField As Boolean
    
    ''' <summary>
    ''' Holds a reference, not a copy: if one CreateAgentComponents is assigned to two records, a
    ''' change made through either record is seen by both.
    ''' </summary>
    Private createAgentComponentsField As CreateAgentComponents
    
    ''' <summary>
    ''' description follows the same value-plus-flag pairing, and the class never reconciles the
    ''' two.
    ''' </summary>
    Private descriptionField As String
    
    Private descriptionSuppliedField As Boolean
    
    ''' <summary>
    ''' Unlike createAgentComponentsField, this nested object has a Supplied partner, so a caller
    ''' can send the settings object and mark it as given in the same message.
    ''' </summary>
    Private sdAgentPropertiesField As SDAgentProperties
    
    Private sdAgentPropertiesSuppliedField As Boolean
    
    Private userField As String
    
    Private userSuppliedField As Boolean
    
    Private phoneField As String
    
    Private phoneSuppliedField As Boolean
    
    Private locationField As String
    
    Private locationSuppliedField As Boolean
    
    Private commentField As String
    
    Private commentSuppliedField As Boolean
    
    ''' <summary>
    ''' IsNullable True makes the serializer write Nothing as an empty element marked xsi:nil rather
    ''' than leaving the element out, so the receiver always sees computerHostName.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property computerHostName() As String
        Get
            ' Returns the stored reference as is; the Nothing left by a new instance comes back
            ' unchanged.
            Return Me.computerHostNameField
        End Get
        Set
            ' Stores the string as given; no trimming, length or format check happens here or
            ' anywhere else in this class.
            Me.computerHostNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property computerLabel() As String
        Get
            Return Me.computerLabelField
        End Get
        Set
            Me.computerLabelField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Worked example: setting only computerLabel = "PC01" serializes computerLabel as PC01 and
    ''' computerLabelSupplied as false. The caller must also set computerLabelSupplied = True to
    ''' mark the label as given.
    ''' </summary>
    Public Property computerLabelSupplied() As Boolean
        Get
            Return Me.computerLabelSuppliedField
        End Get
        Set
            Me.computerLabelSuppliedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Has no Supplied partner, so this element is present in every message and is nil when unset.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property computerPrimaryNetworkAddress() As String
        Get
            Return Me.computerPrimaryNetworkAddressField
        End Get
        Set
            Me.computerPrimaryNetworkAddressField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Accepts any Long, including zero and negatives; nothing relates it to other members of the
    ''' record.
    ''' </summary>
    Public Property classID() As Long
        Get
            Return Me.classIDField
        End Get
        Set
            Me.classIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property computerPrimaryMACAddress() As String
        Get
            Return Me.computerPrimaryMACAddressField
        End Get
        Set
            Me.computerPrimaryMACAddressField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Paired with computerPrimaryMACAddress. The MAC string is not parsed or normalized anywhere
    ''' in this class.
    ''' </summary>
    Public Property computerPrimaryMACAddressSupplied() As Boolean
        Get
            Return Me.computerPrimaryMACAddressSuppliedField
        End Get
        Set
            Me.computerPrimaryMACAddressSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property serialNumber() As String
        Get
            Return Me.serialNumberField
        End Get
        Set
            Me.serialNumberField = value
        End Set
    End Property
    
    Public Property serialNumberSupplied() As Boolean
        Get
            Return Me.serialNumberSuppliedField
        End Get
        Set
            Me.serialNumberSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property assetTag() As String
        Get
            Return Me.assetTagField
        End Get
        Set
            Me.assetTagField = value
        End Set
    End Property
    
    Public Property assetTagSupplied() As Boolean
        Get
            Return Me.assetTagSuppliedField
        End Get
        Set
            Me.assetTagSuppliedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Carries no IsNullable attribute, unlike the string members; computerTypeSupplied below is
    ''' the separate marker kept beside it.
    ''' </summary>
    Public Property computerType() As ComputerType
        Get
            Return Me.computerTypeField
        End Get
        Set
            Me.computerTypeField = value
        End Set
    End Property
    
    Public Property computerTypeSupplied() As Boolean
        Get
            Return Me.computerTypeSuppliedField
        End Get
        Set
            Me.computerTypeSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property scalabilityServerName() As String
        Get
            Return Me.scalabilityServerNameField
        End Get
        Set
            Me.scalabilityServerNameField = value
        End Set
    End Property
    
    Public Property scalabilityServerNameSupplied() As Boolean
        Get
            Return Me.scalabilityServerNameSuppliedField
        End Get
        Set
            Me.scalabilityServerNameSuppliedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as a nil element when Nothing. With no Supplied partner, a new
    ''' CreateComputerProperties2 sends nil here unless the caller builds a CreateAgentComponents
    ''' and assigns it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property createAgentComponents() As CreateAgentComponents
        Get
            Return Me.createAgentComponentsField
        End Get
        Set
            Me.createAgentComponentsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    Public Property descriptionSupplied() As Boolean
        Get
            Return Me.descriptionSuppliedField
        End Get
        Set
            Me.descriptionSuppliedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Example: leaving sdAgentProperties as Nothing and sdAgentPropertiesSupplied as False sends a
    ''' nil element plus false. Assigning an object without raising the flag still sends the
    ''' object's full contents, with the flag false.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sdAgentProperties() As SDAgentProperties
        Get
            Return Me.sdAgentPropertiesField
        End Get
        Set
            Me.sdAgentPropertiesField = value
        End Set
    End Property
    
    Public Property sdAgentPropertiesSupplied() As Boolean
        Get
            Return Me.sdAgentPropertiesSuppliedField
        End Get
        Set
            Me.sdAgentPropertiesSuppliedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' user, phone, location and comment below all follow the same pattern: a nullable string plus
    ''' a Supplied flag, both written on every serialization.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property user() As String
        Get
            Return Me.userField
        End Get
        Set
            Me.userField = value
        End Set
    End Property
    
    Public Property userSupplied() As Boolean
        Get
            Return Me.userSuppliedField
        End Get
        Set
            Me.userSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property phone() As String
        Get
            Return Me.phoneField
        End Get
        Set
            Me.phoneField = value
        End Set
    End Property
    
    Public Property phoneSupplied() As Boolean
        Get
            Return Me.phoneSuppliedField
        End Get
        Set
            Me.phoneSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property location() As String
        Get
            Return Me.locationField
        End Get
        Set
            Me.locationField = value
        End Set
    End Property
    
    Public Property locationSupplied() As Boolean
        Get
            Return Me.locationSuppliedField
        End Get
        Set
            Me.locationSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property comment() As String
        Get
            Return Me.commentField
        End Get
        Set
            Me.commentField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last of the flags. As with the others, the serializer writes it even when it is False.
    ''' </summary>
    Public Property commentSupplied() As Boolean
        Get
            Return Me.commentSuppliedField
        End Get
        Set
            Me.commentSuppliedField = value
        End Set
    End Property
End Class

''' <summary>
''' Six independent Boolean switches nested in a computer-creation record. Each starts False, so a
''' new instance serializes as six false elements; no rule in the class ties the switches to each
''' other or to the parent's sdAgentProperties.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class CreateAgentComponents
    
    Private amAgentField As Boolean
    
    Private amSWUsageAgentField As Boolean
    
    Private amPerformanceAgentField As Boolean
    
    Private sdAgentField As Boolean
    
    Private dtsAgentField As Boolean
    
    Private rcAgentField As Boolean
    
    ''' <summary>
    ''' Each property simply reads or writes its field. There is no Supplied flag here, so a False
    ''' value and a value that was never given look the same in the XML.
    ''' </summary>
    Public Property amAgent() As Boolean
        Get
            Return Me.amAgentField
        End Get
        Set
            Me.amAgentField = value
        End Set
    End Property
    
    Public Property amSWUsageAgent() As Boolean
        Get
            Return Me.amSWUsageAgentField
        End Get
        Set
            Me.amSWUsageAgentField = value
        End Set
    End Property
    
    Public Property amPerformanceAgent() As Boolean
        Get
            Return Me.amPerformanceAgentField
        End Get
        Set
            Me.amPerformanceAgentField = value
        End Set
    End Property
    
    Public Property sdAgent() As Boolean
        Get
            Return Me.sdAgentField
        End Get
        Set
            Me.sdAgentField = value
        End Set
    End Property
    
    Public Property dtsAgent() As Boolean
        Get
            Return Me.dtsAgentField
        End Get
        Set
            Me.dtsAgentField = value
        End Set
    End Property
    
    Public Property rcAgent() As Boolean
        Get
            Return Me.rcAgentField
        End Get
        Set
            Me.rcAgentField = value
        End Set
    End Property
End Class

''' <summary>
''' Settings nested in CreateComputerProperties2, with each value paired with its own Supplied flag
''' and both written on every serialization.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SDAgentProperties
    
    Private jobCalendarField As String
    
    Private jobCalendarSuppliedField As Boolean
    
    ''' <summary>
    ''' Example of why the flag matters for a Boolean: softwareManagedSystem False with
    ''' softwareManagedSystemSupplied True sends an explicit false plus true, while both False sends
    ''' false plus false, which is the same value with the flag down.
    ''' </summary>
    Private softwareManagedSystemField As Boolean
    
    Private softwareManagedSystemSuppliedField As Boolean
    
    ''' <summary>
    ''' racPolicy and downloadMethod carry no IsNullable attribute; their Supplied flags are the
    ''' only way this class marks them as given.
    ''' </summary>
    Private racPolicyField As RACPolicy
    
    Private racPolicySuppliedField As Boolean
    
    Private downloadMethodField As DownloadMethod
    
    Private downloadMethodSuppliedField As Boolean
    
    ''' <summary>
    ''' Written as a nil element when Nothing, whatever jobCalendarSupplied holds.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property jobCalendar() As String
        Get
            Return Me.jobCalendarField
        End Get
        Set
            Me.jobCalendarField = value
        End Set
    End Property
    
    Public Property jobCalendarSupplied() As Boolean
        Get
            Return Me.jobCalendarSuppliedField
        End Get
        Set
            Me.jobCalendarSuppliedField = value
        End Set
    End Property
    
    Public Property softwareManagedSystem() As Boolean
        Get
            Return Me.softwareManagedSystemField
        End Get
        Set
            Me.softwareManagedSystemField = value
        End Set
    End Property
    
    Public Property softwareManagedSystemSupplied() As Boolean
        Get
            Return Me.softwareManagedSystemSuppliedField
        End Get
        Set
            Me.softwareManagedSystemSuppliedField = value
        End Set
    End Property
    
    Public Property racPolicy() As RACPolicy
        Get
            Return Me.racPolicyField
        End Get
        Set
            Me.racPolicyField = value
        End Set
    End Property
    
    Public Property racPolicySupplied() As Boolean
        Get
            Return Me.racPolicySuppliedField
        End Get
        Set
            Me.racPolicySuppliedField = value
        End Set
    End Property
    
    Public Property downloadMethod() As DownloadMethod
        Get
            Return Me.downloadMethodField
        End Get
        Set
            Me.downloadMethodField = value
        End Set
    End Property
    
    Public Property downloadMethodSupplied() As Boolean
        Get
            Return Me.downloadMethodSuppliedField
        End Get
        Set
            Me.downloadMethodSuppliedField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes one software job as it applies to one unit. The class has no Supplied flags, so every
''' Long, Integer and DateTime member is written on every serialization, carrying its default when
''' unset. Nested mask objects are held by reference, so sharing one instance between records shares
''' its changes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class UnitSoftwareJobProperties3
    
    ''' <summary>
    ''' The id fields here and below are plain strings; nothing parses them or checks their format.
    ''' </summary>
    Private unitSoftwareJobIdField As String
    
    Private unitIdField As String
    
    Private unitNameField As String
    
    Private unitTypeField As UnitType
    
    Private unitNetAddressField As String
    
    Private softwareJobIdField As String
    
    Private softwareJobNameField As String
    
    Private softwareJobStateField As SoftwareJobState
    
    ''' <summary>
    ''' The order number is a Long with no range check; 0 is also what an unset instance sends.
    ''' </summary>
    Private softwareJobOrderNumberField As Long
    
    Private softwarePackageIdField As String
    
    Private softwarePackageNameField As String
    
    Private softwarePackageVersionField As String
    
    Private softwarePackageStateField As SoftwarePackageClass
    
    Private softwarePackageProcedureIdField As String
    
    Private softwarePackageProcedureNameField As String
    
    ''' <summary>
    ''' The three DateTime fields are value types with no nullable form here, so an unset one holds
    ''' DateTime.MinValue and is serialized as that moment rather than left out.
    ''' </summary>
    Private activationDateTimeField As DateTime
    
    Private creationDateTimeField As DateTime
    
    Private completionDateTimeField As DateTime
    
    ''' <summary>
    ''' softwareJobType is stored apart from softwareJobTaskMask; neither is derived from the other.
    ''' </summary>
    Private softwareJobTypeField As SoftwareJobType
    
    ''' <summary>
    ''' orderedBy, userDefinedName and comment are free text that is sent as nil elements when
    ''' Nothing.
    ''' </summary>
    Private orderedByField As String
    
    ''' <summary>
    ''' The current state and the renew state share the UnitSoftwareJobState type but are stored
    ''' separately; setting one leaves the other unchanged.
    ''' </summary>
    Private unitSoftwareJobStateField As UnitSoftwareJobState
    
    Private unitSoftwareJobRenewStateField As UnitSoftwareJobState
    
    ''' <summary>
    ''' Reference to a SoftwareJobPermissionMask. Its property is IsNullable, so Nothing is sent as
    ''' a nil element.
    ''' </summary>
    Private unitSoftwareJobPermissionMaskField As SoftwareJobPermissionMask
    
    ''' <summary>
    ''' errorMessage and errorCode are independent fields; a code of 0 with a message, or a nonzero
    ''' code with Nothing, is stored as given.
    ''' </summary>
    Private errorMessageField As String
    
    Private errorCodeField As Long
    
    Private userDefinedNameField As String
    
    Private commentField As String
    
    ''' <summary>
    ''' These three unitInstallation members are separate from softwareJobId and
    ''' softwarePackageProcedureId above; the class keeps no link between the two sets.
    ''' </summary>
    Private unitInstallationSoftwareJobIdField As String
    
    Private unitInstallationSoftwarePackageProcedureIdField As String
    
    Private unitInstallationSoftwarePackageProcedureNameField As String
    
    ''' <summary>
    ''' Reference to a UnitSoftwareJobTaskMask. Its property has no IsNullable attribute, so when it
    ''' is Nothing the serializer leaves the element out instead of sending nil.
    ''' </summary>
    Private softwareJobTaskMaskField As UnitSoftwareJobTaskMask
    
    ''' <summary>
    ''' Any Long is stored; values such as -1 or 250 are kept as they are, with no clamping to a 0
    ''' to 100 range.
    ''' </summary>
    Private percentSentField As Long
    
    ''' <summary>
    ''' packageType and packageFormat are raw Integers; this class gives their values no meaning.
    ''' </summary>
    Private packageTypeField As Integer
    
    Private userParamsField As String
    
    ''' <summary>
    ''' Held as a string rather than a Guid, so nothing checks the format on assignment.
    ''' </summary>
    Private unitHostUUIDField As String
    
    Private packageFormatField As Integer
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property unitSoftwareJobId() As String
        Get
            Return Me.unitSoftwareJobIdField
        End Get
        Set
            Me.unitSoftwareJobIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property unitId() As String
        Get
            Return Me.unitIdField
        End Get
        Set
            Me.unitIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property unitName() As String
        Get
            Return Me.unitNameField
        End Get
        Set
            Me.unitNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' unitType carries no IsNullable attribute, unlike unitName and unitNetAddress around it.
    ''' </summary>
    Public Property unitType() As UnitType
        Get
            Return Me.unitTypeField
        End Get
        Set
            Me.unitTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property unitNetAddress() As String
        Get
            Return Me.unitNetAddressField
        End Get
        Set
            Me.unitNetAddressField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwareJobId() As String
        Get
            Return Me.softwareJobIdField
        End Get
        Set
            Me.softwareJobIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwareJobName() As String
        Get
            Return Me.softwareJobNameField
        End Get
        Set
            Me.softwareJobNameField = value
        End Set
    End Property
    
    Public Property softwareJobState() As SoftwareJobState
        Get
            Return Me.softwareJobStateField
        End Get
        Set
            Me.softwareJobStateField = value
        End Set
    End Property
    
    Public Property softwareJobOrderNumber() As Long
        Get
            Return Me.softwareJobOrderNumberField
        End Get
        Set
            Me.softwareJobOrderNumberField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageId() As String
        Get
            Return Me.softwarePackageIdField
        End Get
        Set
            Me.softwarePackageIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageName() As String
        Get
            Return Me.softwarePackageNameField
        End Get
        Set
            Me.softwarePackageNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageVersion() As String
        Get
            Return Me.softwarePackageVersionField
        End Get
        Set
            Me.softwarePackageVersionField = value
        End Set
    End Property
    
    Public Property softwarePackageState() As SoftwarePackageClass
        Get
            Return Me.softwarePackageStateField
        End Get
        Set
            Me.softwarePackageStateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageProcedureId() As String
        Get
            Return Me.softwarePackageProcedureIdField
        End Get
        Set
            Me.softwarePackageProcedureIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageProcedureName() As String
        Get
            Return Me.softwarePackageProcedureNameField
        End Get
        Set
            Me.softwarePackageProcedureNameField = value
        End Set
    End Property
    
    Public Property activationDateTime() As DateTime
        Get
            Return Me.activationDateTimeField
        End Get
        Set
            Me.activationDateTimeField = value
        End Set
    End Property
    
    Public Property creationDateTime() As DateTime
        Get
            Return Me.creationDateTimeField
        End Get
        Set
            Me.creationDateTimeField = value
        End Set
    End Property
    
    Public Property completionDateTime() As DateTime
        Get
            Return Me.completionDateTimeField
        End Get
        Set
            Me.completionDateTimeField = value
        End Set
    End Property
    
    Public Property softwareJobType() As SoftwareJobType
        Get
            Return Me.softwareJobTypeField
        End Get
        Set
            Me.softwareJobTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property orderedBy() As String
        Get
            Return Me.orderedByField
        End Get
        Set
            Me.orderedByField = value
        End Set
    End Property
    
    Public Property unitSoftwareJobState() As UnitSoftwareJobState
        Get
            Return Me.unitSoftwareJobStateField
        End Get
        Set
            Me.unitSoftwareJobStateField = value
        End Set
    End Property
    
    Public Property unitSoftwareJobRenewState() As UnitSoftwareJobState
        Get
            Return Me.unitSoftwareJobRenewStateField
        End Get
        Set
            Me.unitSoftwareJobRenewStateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable on a class-typed member: Nothing becomes a nil element here, while
    ''' softwareJobTaskMask further down is omitted when Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property unitSoftwareJobPermissionMask() As SoftwareJobPermissionMask
        Get
            Return Me.unitSoftwareJobPermissionMaskField
        End Get
        Set
            Me.unitSoftwareJobPermissionMaskField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property errorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            Me.errorMessageField = value
        End Set
    End Property
    
    Public Property errorCode() As Long
        Get
            Return Me.errorCodeField
        End Get
        Set
            Me.errorCodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property userDefinedName() As String
        Get
            Return Me.userDefinedNameField
        End Get
        Set
            Me.userDefinedNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property comment() As String
        Get
            Return Me.commentField
        End Get
        Set
            Me.commentField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property unitInstallationSoftwareJobId() As String
        Get
            Return Me.unitInstallationSoftwareJobIdField
        End Get
        Set
            Me.unitInstallationSoftwareJobIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property unitInstallationSoftwarePackageProcedureId() As String
        Get
            Return Me.unitInstallationSoftwarePackageProcedureIdField
        End Get
        Set
            Me.unitInstallationSoftwarePackageProcedureIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property unitInstallationSoftwarePackageProcedureName() As String
        Get
            Return Me.unitInstallationSoftwarePackageProcedureNameField
        End Get
        Set
            Me.unitInstallationSoftwarePackageProcedureNameField = value
        End Set
    End Property
    
    Public Property softwareJobTaskMask() As UnitSoftwareJobTaskMask
        Get
            Return Me.softwareJobTaskMaskField
        End Get
        Set
            Me.softwareJobTaskMaskField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The setter writes straight to the field, so code reading percentSent must handle any Long
    ''' the message carries.
    ''' </summary>
    Public Property percentSent() As Long
        Get
            Return Me.percentSentField
        End Get
        Set
            Me.percentSentField = value
        End Set
    End Property
    
    Public Property packageType() As Integer
        Get
            Return Me.packageTypeField
        End Get
        Set
            Me.packageTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property userParams() As String
        Get
            Return Me.userParamsField
        End Get
        Set
            Me.userParamsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property unitHostUUID() As String
        Get
            Return Me.unitHostUUIDField
        End Get
        Set
            Me.unitHostUUIDField = value
        End Set
    End Property
    
    Public Property packageFormat() As Integer
        Get
            Return Me.packageFormatField
        End Get
        Set
            Me.packageFormatField = value
        End Set
    End Property
End Class

''' <summary>
''' Seven independent Boolean permissions for a unit software job. A new instance has every one
''' False, and the class does not check combinations, so suspendAllowed and resumeAllowed, for
''' example, may both be True at once.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SoftwareJobPermissionMask
    
    Private renewAllowedField As Boolean
    
    Private cancelAllowedField As Boolean
    
    Private recoveryAllowedField As Boolean
    
    Private rescheduleAllowedField As Boolean
    
    Private suspendAllowedField As Boolean
    
    Private resumeAllowedField As Boolean
    
    Private userParametersAllowedField As Boolean
    
    ''' <summary>
    ''' Every property is a direct read or write of its field, with no side effects on the other
    ''' permissions.
    ''' </summary>
    Public Property renewAllowed() As Boolean
        Get
            Return Me.renewAllowedField
        End Get
        Set
            Me.renewAllowedField = value
        End Set
    End Property
    
    Public Property cancelAllowed() As Boolean
        Get
            Return Me.cancelAllowedField
        End Get
        Set
            Me.cancelAllowedField = value
        End Set
    End Property
    
    Public Property recoveryAllowed() As Boolean
        Get
            Return Me.recoveryAllowedField
        End Get
        Set
            Me.recoveryAllowedField = value
        End Set
    End Property
    
    Public Property rescheduleAllowed() As Boolean
        Get
            Return Me.rescheduleAllowedField
        End Get
        Set
            Me.rescheduleAllowedField = value
        End Set
    End Property
    
    Public Property suspendAllowed() As Boolean
        Get
            Return Me.suspendAllowedField
        End Get
        Set
            Me.suspendAllowedField = value
        End Set
    End Property
    
    Public Property resumeAllowed() As Boolean
        Get
            Return Me.resumeAllowedField
        End Get
        Set
            Me.resumeAllowedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Only a flag: nothing in this class checks it before userParams is set on a
    ''' UnitSoftwareJobProperties3.
    ''' </summary>
    Public Property userParametersAllowed() As Boolean
        Get
            Return Me.userParametersAllowedField
        End Get
        Set
            Me.userParametersAllowedField = value
        End Set
    End Property
End Class

''' <summary>
''' Six Boolean task flags for a unit software job, all False on a new instance. Nothing here keeps
''' them exclusive: install and uninstall, or deliver and undeliver, can be True together.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class UnitSoftwareJobTaskMask
    
    Private installField As Boolean
    
    Private uninstallField As Boolean
    
    Private configureField As Boolean
    
    Private activateField As Boolean
    
    Private deliverField As Boolean
    
    Private undeliverField As Boolean
    
    ''' <summary>
    ''' Each flag is a direct field read or write. The serializer writes all six even when every one
    ''' is False.
    ''' </summary>
    Public Property install() As Boolean
        Get
            Return Me.installField
        End Get
        Set
            Me.installField = value
        End Set
    End Property
    
    Public Property uninstall() As Boolean
        Get
            Return Me.uninstallField
        End Get
        Set
            Me.uninstallField = value
        End Set
    End Property
    
    Public Property configure() As Boolean
        Get
            Return Me.configureField
        End Get
        Set
            Me.configureField = value
        End Set
    End Property
    
    Public Property activate() As Boolean
        Get
            Return Me.activateField
        End Get
        Set
            Me.activateField = value
        End Set
    End Property
    
    Public Property deliver() As Boolean
        Get
            Return Me.deliverField
        End Get
        Set
            Me.deliverField = value
        End Set
    End Property
    
    Public Property undeliver() As Boolean
        Get
            Return Me.undeliverField
        End Get
        Set
            Me.undeliverField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes one procedure of a software package together with the package it belongs to. Like
''' UnitSoftwareJobProperties3, it has no Supplied flags, so value-type members are always written.
''' Element names come from the property names exactly as they are spelled, including
''' dependancyQueryId.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SoftwarePackageProcedureProperties4
    
    Private softwarePackageProcedureIdField As String
    
    Private softwarePackageProcedureNameField As String
    
    Private softwarePackageProcedureTaskField As SoftwarePackageProcedureTask
    
    ''' <summary>
    ''' procedureType is a raw Integer; nothing maps it to softwarePackageProcedureTask.
    ''' </summary>
    Private procedureTypeField As Integer
    
    Private commentField As String
    
    ''' <summary>
    ''' userSelectable and externalProcedure are always written, and are False on a new instance.
    ''' </summary>
    Private userSelectableField As Boolean
    
    Private externalProcedureField As Boolean
    
    ''' <summary>
    ''' filedBy and activatedBy share the SoftwarePackageProcedureFiledBy type but are stored
    ''' independently.
    ''' </summary>
    Private filedByField As SoftwarePackageProcedureFiledBy
    
    ''' <summary>
    ''' A Long with no mapping or range check; it is 0 when unset.
    ''' </summary>
    Private operatingSystemTypeField As Long
    
    Private subPathField As String
    
    Private procToRunField As String
    
    ''' <summary>
    ''' procToRun, subPath and parameters are stored as raw strings; no path joining, quoting or
    ''' splitting happens in this class.
    ''' </summary>
    Private parametersField As String
    
    Private procedureRelationField As SoftwarePackageProcedureRelation
    
    Private activatedByField As SoftwarePackageProcedureFiledBy
    
    ''' <summary>
    ''' When unset this is DateTime.MinValue, which is still serialized.
    ''' </summary>
    Private activatedDateTimeField As DateTime
    
    ''' <summary>
    ''' The package id, name, version and volume members put package data in each procedure record;
    ''' nothing keeps them in step with other records for the same package.
    ''' </summary>
    Private softwarePackageIdField As String
    
    Private softwarePackageNameField As String
    
    Private softwarePackageVersionField As String
    
    ''' <summary>
    ''' An Integer here, whereas UnitSoftwareJobProperties3 types its softwarePackageState as
    ''' SoftwarePackageClass, so the two members with this name are not the same type.
    ''' </summary>
    Private softwarePackageStateField As Integer
    
    Private softwarePackageVolumeIdField As String
    
    Private softwarePackageVolumeNameField As String
    
    ''' <summary>
    ''' Reference to a SoftwarePackageProcedureOperationMask3. Its property has no IsNullable
    ''' attribute, so Nothing is left out of the XML.
    ''' </summary>
    Private operationMaskField As SoftwarePackageProcedureOperationMask3
    
    ''' <summary>
    ''' The before and after masks share one type but live in separate fields, each set through its
    ''' own property.
    ''' </summary>
    Private bootBeforeMaskField As SoftwarePackageProcedureBootMask2
    
    Private bootAfterMaskField As SoftwarePackageProcedureBootMask2
    
    ''' <summary>
    ''' The name is used exactly as spelled and becomes the element name, so changing the spelling
    ''' changes which element the serializer reads and writes.
    ''' </summary>
    Private dependancyQueryIdField As String
    
    Private managementTypeMaskField As SoftwarePackageProcedureManagementTypeMask
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageProcedureId() As String
        Get
            Return Me.softwarePackageProcedureIdField
        End Get
        Set
            Me.softwarePackageProcedureIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageProcedureName() As String
        Get
            Return Me.softwarePackageProcedureNameField
        End Get
        Set
            Me.softwarePackageProcedureNameField = value
        End Set
    End Property
    
    Public Property softwarePackageProcedureTask() As SoftwarePackageProcedureTask
        Get
            Return Me.softwarePackageProcedureTaskField
        End Get
        Set
            Me.softwarePackageProcedureTaskField = value
        End Set
    End Property
    
    Public Property procedureType() As Integer
        Get
            Return Me.procedureTypeField
        End Get
        Set
            Me.procedureTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property comment() As String
        Get
            Return Me.commentField
        End Get
        Set
            Me.commentField = value
        End Set
    End Property
    
    Public Property userSelectable() As Boolean
        Get
            Return Me.userSelectableField
        End Get
        Set
            Me.userSelectableField = value
        End Set
    End Property
    
    Public Property externalProcedure() As Boolean
        Get
            Return Me.externalProcedureField
        End Get
        Set
            Me.externalProcedureField = value
        End Set
    End Property
    
    Public Property filedBy() As SoftwarePackageProcedureFiledBy
        Get
            Return Me.filedByField
        End Get
        Set
            Me.filedByField = value
        End Set
    End Property
    
    Public Property operatingSystemType() As Long
        Get
            Return Me.operatingSystemTypeField
        End Get
        Set
            Me.operatingSystemTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property subPath() As String
        Get
            Return Me.subPathField
        End Get
        Set
            Me.subPathField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property procToRun() As String
        Get
            Return Me.procToRunField
        End Get
        Set
            Me.procToRunField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property parameters() As String
        Get
            Return Me.parametersField
        End Get
        Set
            Me.parametersField = value
        End Set
    End Property
    
    Public Property procedureRelation() As SoftwarePackageProcedureRelation
        Get
            Return Me.procedureRelationField
        End Get
        Set
            Me.procedureRelationField = value
        End Set
    End Property
    
    Public Property activatedBy() As SoftwarePackageProcedureFiledBy
        Get
            Return Me.activatedByField
        End Get
        Set
            Me.activatedByField = value
        End Set
    End Property
    
    Public Property activatedDateTime() As DateTime
        Get
            Return Me.activatedDateTimeField
        End Get
        Set
            Me.activatedDateTimeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageId() As String
        Get
            Return Me.softwarePackageIdField
        End Get
        Set
            Me.softwarePackageIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageName() As String
        Get
            Return Me.softwarePackageNameField
        End Get
        Set
            Me.softwarePackageNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageVersion() As String
        Get
            Return Me.softwarePackageVersionField
        End Get
        Set
            Me.softwarePackageVersionField = value
        End Set
    End Property
    
    Public Property softwarePackageState() As Integer
        Get
            Return Me.softwarePackageStateField
        End Get
        Set
            Me.softwarePackageStateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageVolumeId() As String
        Get
            Return Me.softwarePackageVolumeIdField
        End Get
        Set
            Me.softwarePackageVolumeIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageVolumeName() As String
        Get
            Return Me.softwarePackageVolumeNameField
        End Get
        Set
            Me.softwarePackageVolumeNameField = value
        End Set
    End Property
    
    Public Property operationMask() As SoftwarePackageProcedureOperationMask3
        Get
            Return Me.operationMaskField
        End Get
        Set
            Me.operationMaskField = value
        End Set
    End Property
    
    Public Property bootBeforeMask() As SoftwarePackageProcedureBootMask2
        Get
            Return Me.bootBeforeMaskField
        End Get
        Set
            Me.bootBeforeMaskField = value
        End Set
    End Property
    
    Public Property bootAfterMask() As SoftwarePackageProcedureBootMask2
        Get
            Return Me.bootAfterMaskField
        End Get
        Set
            Me.bootAfterMaskField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property dependancyQueryId() As String
        Get
            Return Me.dependancyQueryIdField
        End Get
        Set
            Me.dependancyQueryIdField = value
        End Set
    End Property
    
    Public Property managementTypeMask() As SoftwarePackageProcedureManagementTypeMask
        Get
            Return Me.managementTypeMaskField
        End Get
        Set
            Me.managementTypeMaskField = value
        End Set
    End Property
End Class

''' <summary>
''' Seventeen independent Boolean options for a package procedure. Each starts False and is always
''' serialized. The class enforces no relation between them, so prompt and noPromptCancel, or
''' offline and background, can be set in any combination.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SoftwarePackageProcedureOperationMask3
    
    Private offlineField As Boolean
    
    Private promptField As Boolean
    
    Private calendarControlField As Boolean
    
    Private shieldField As Boolean
    
    Private lockField As Boolean
    
    Private noPromptCancelField As Boolean
    
    Private backgroundField As Boolean
    
    Private rerunField As Boolean
    
    Private permActAreaField As Boolean
    
    Private execPromptTimeoutField As Boolean
    
    Private resolveQueryGroupsField As Boolean
    
    Private autoDeliverItemField As Boolean
    
    Private defaultItemProcField As Boolean
    
    Private renewFailedOnlyField As Boolean
    
    Private useDefaultJobMessageField As Boolean
    
    Private excludeFromRACField As Boolean
    
    Private runAtShutDownField As Boolean
    
    Public Property offline() As Boolean
        Get
            Return Me.offlineField
        End Get
        Set
            Me.offlineField = value
        End Set
    End Property
    
    ''' <summary>
    ''' prompt is stored separately from noPromptCancel and execPromptTimeout; setting one leaves
    ''' the others as they were.
    ''' </summary>
    Public Property prompt() As Boolean
        Get
            Return Me.promptField
        End Get
        Set
            Me.promptField = value
        End Set
    End Property
    
    Public Property calendarControl() As Boolean
        Get
            Return Me.calendarControlField
        End Get
        Set
            Me.calendarControlField = value
        End Set
    End Property
    
    Public Property shield() As Boolean
        Get
            Return Me.shieldField
        End Get
        Set
            Me.shieldField = value
        End Set
    End Property
    
    Public Property lock() As Boolean
        Get
            Return Me.lockField
        End Get
        Set
            Me.lockField = value
        End Set
    End Property
    
    Public Property noPromptCancel() As Boolean
        Get
            Return Me.noPromptCancelField
        End Get
        Set
            Me.noPromptCancelField = value
        End Set
    End Property
    
    Public Property background() As Boolean
        Get
            Return Me.backgroundField
        End Get
        Set
            Me.backgroundField = value
        End Set
    End Property
    
    Public Property rerun() As Boolean
        Get
            Return Me.rerunField
        End Get
        Set
            Me.rerunField = value
        End Set
    End Property
    
    Public Property permActArea() As Boolean
        Get
            Return Me.permActAreaField
        End Get
        Set
            Me.permActAreaField = value
        End Set
    End Property
    
    Public Property execPromptTimeout() As Boolean
        Get
            Return Me.execPromptTimeoutField
        End Get
        Set
            Me.execPromptTimeoutField = value
        End Set
    End Property
    
    Public Property resolveQueryGroups() As Boolean
        Get
            Return Me.resolveQueryGroupsField
        End Get
        Set
            Me.resolveQueryGroupsField = value
        End Set
    End Property
    
    Public Property autoDeliverItem() As Boolean
        Get
            Return Me.autoDeliverItemField
        End Get
        Set
            Me.autoDeliverItemField = value
        End Set
    End Property
    
    Public Property defaultItemProc() As Boolean
        Get
            Return Me.defaultItemProcField
        End Get
        Set
            Me.defaultItemProcField = value
        End Set
    End Property
    
    Public Property renewFailedOnly() As Boolean
        Get
            Return Me.renewFailedOnlyField
        End Get
        Set
            Me.renewFailedOnlyField = value
        End Set
    End Property
    
    Public Property useDefaultJobMessage() As Boolean
        Get
            Return Me.useDefaultJobMessageField
        End Get
        Set
            Me.useDefaultJobMessageField = value
        End Set
    End Property
    
    ''' <summary>
    ''' excludeFromRAC is a plain flag with no link to the racPolicy setting held by
    ''' SDAgentProperties.
    ''' </summary>
    Public Property excludeFromRAC() As Boolean
        Get
            Return Me.excludeFromRACField
        End Get
        Set
            Me.excludeFromRACField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The last flag; like the rest, a new instance sends it as false.
    ''' </summary>
    Public Property runAtShutDown() As Boolean
        Get
            Return Me.runAtShutDownField
        End Get
        Set
            Me.runAtShutDownField = value
        End Set
    End Property
End Class
