' Defines plain data classes that XmlSerializer maps to and from XML elements in one shared
' namespace: a computer record with agent and status values, the Boolean usage mask nested in it,
' a matching set of same-named Required flags, a single search filter, and an OS-install target
' record. None of the classes holds logic or rules across fields; each public property reads or
' writes one private backing field. The serializer fills objects through the setters when reading
' XML and reads them through the getters when writing it. Property names become element names, so
' renaming a property changes the XML. Optional filter values use the serializer's Specified-flag
' convention, and the class attributes make the debugger step over every accessor.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class ComputerProperties2
    
    ''' <summary>
    ''' The String fields of this class start as Nothing. Their properties set IsNullable, so an
    ''' unset value is written as an element marked xsi:nil instead of being left out, and a reader
    ''' of the XML sees every one of them.
    ''' </summary>
    Private computerUUIDField As String
    
    Private computerLabelField As String
    
    Private computerDomainUUIDField As String
    
    Private computerPrimaryNetworkAddressField As String
    
    Private computerHostUUIDField As String
    
    Private computerAssetSourceUUIDField As String
    
    Private computerHostNameField As String
    
    Private computerSerialNumberField As String
    
    Private computerDiscSerialNumberField As String
    
    Private computerPrimaryMACAddressField As String
    
    Private computerAssetTagField As String
    
    ''' <summary>
    ''' computerClassID is a Long whose property has neither IsNullable nor a Specified companion,
    ''' so XmlSerializer always writes it. An instance whose ID was never assigned sends 0, which a
    ''' receiver cannot tell apart from a real 0.
    ''' </summary>
    Private computerClassIDField As Long
    
    ''' <summary>
    ''' Holds a reference to a nested UsageListMask, written as a child element that contains that
    ''' class's flags. The property has no IsNullable setting, so while this field is Nothing the
    ''' element is dropped rather than sent as nil.
    ''' </summary>
    Private computerUsageListField As UsageListMask
    
    Private computerURIField As String
    
    Private computerSystemIDField As String
    
    Private computerVendorNameField As String
    
    Private computerDomainLabelField As String
    
    Private computerCreationUserField As String
    
    ''' <summary>
    ''' computerCreationDate lacks the IsNullable setting that agentCreationDateTime and
    ''' lastRunDateTime carry. XmlSerializer therefore treats an unset value in these two groups of
    ''' dates differently.
    ''' </summary>
    Private computerCreationDateField As DateTime2
    
    Private computerLastUpdatedUserField As String
    
    Private computerLastUpdatedDateField As DateTime2
    
    ''' <summary>
    ''' computerVersionNumber behaves like computerClassID: it is a Long that starts at 0 and is
    ''' always written, whether or not a caller assigned it.
    ''' </summary>
    Private computerVersionNumberField As Long
    
    ''' <summary>
    ''' agentName and the other agent fields sit in the same record as the computer fields. Nothing
    ''' here keeps, for example, agentName in step with computerHostName; each is stored on its own.
    ''' </summary>
    Private agentNameField As String
    
    ''' <summary>
    ''' Unlike ComputerPropertyFilter2.restrictions, this member has no companion Specified flag, so
    ''' a caller has no switch to keep it out of the XML.
    ''' </summary>
    Private agentRestrictionsField As AgentRestrictions
    
    Private agentDescriptionField As String
    
    ''' <summary>
    ''' The four userData fields are separate strings that are handled the same way. Nothing in this
    ''' class links them or checks their content or length.
    ''' </summary>
    Private userData1Field As String
    
    Private userData2Field As String
    
    Private userData3Field As String
    
    Private userData4Field As String
    
    Private scalabilityServerNameField As String
    
    ''' <summary>
    ''' agentCreationDateTime is one of only two DateTime2 members in this class whose property
    ''' carries IsNullable:=true; lastRunDateTime is the other.
    ''' </summary>
    Private agentCreationDateTimeField As DateTime2
    
    Private lastRunDateTimeField As DateTime2
    
    Private agentIPAddressField As String
    
    ''' <summary>
    ''' agentTrustlevel is stored with no range check. Any Int64 from -9,223,372,036,854,775,808
    ''' through 9,223,372,036,854,775,807 is kept and sent unchanged.
    ''' </summary>
    Private agentTrustlevelField As Long
    
    Private agentOriginField As String
    
    ''' <summary>
    ''' The seven status fields starting here have no Specified companions in this class, so nothing
    ''' lets a caller mark them as absent. ComputerPropertyFilter2 declares the same seven with
    ''' Specified switches.
    ''' </summary>
    Private amStatusField As AMAgentStatus
    
    Private sdStatusField As SDAgentStatus
    
    Private rcStatusField As RCAgentStatus
    
    Private protectionStatusField As ProtectionStatus
    
    Private aspStatusField As ASPStatus
    
    Private avStatusField As AVStatus
    
    ''' <summary>
    ''' hipsStatusField is the last backing field. Fields carry no serializer attributes; only the
    ''' public properties below decide what appears in the XML.
    ''' </summary>
    Private hipsStatusField As HIPSStatus
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property computerUUID() As String
        Get
            ' The getter hands back the stored string as is. The setter stores whatever it is
            ' given, Nothing included, with no trimming or format check, so a malformed UUID
            ' passes through to the XML unchanged.
            Return Me.computerUUIDField
        End Get
        Set
            ' Assigning Nothing here makes the serializer send an explicit nil element, because of
            ' IsNullable on this property. Any other value is written as the element text.
            Me.computerUUIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property computerLabel() As String
        Get
            Return Me.computerLabelField
        End Get
        Set
            Me.computerLabelField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property computerDomainUUID() As String
        Get
            Return Me.computerDomainUUIDField
        End Get
        Set
            Me.computerDomainUUIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property computerPrimaryNetworkAddress() As String
        Get
            ' The address is kept as free text. Nothing parses it as IPv4 or IPv6, so any string,
            ' including one with a port or spaces, is serialized verbatim.
            Return Me.computerPrimaryNetworkAddressField
        End Get
        Set
            Me.computerPrimaryNetworkAddressField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property computerHostUUID() As String
        Get
            Return Me.computerHostUUIDField
        End Get
        Set
            Me.computerHostUUIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property computerAssetSourceUUID() As String
        Get
            Return Me.computerAssetSourceUUIDField
        End Get
        Set
            Me.computerAssetSourceUUIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property computerHostName() As String
        Get
            ' Returns the host name exactly as it was last set or read from XML. No case folding
            ' happens, so any comparison a caller makes sees the text as stored.
            Return Me.computerHostNameField
        End Get
        Set
            Me.computerHostNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property computerSerialNumber() As String
        Get
            Return Me.computerSerialNumberField
        End Get
        Set
            Me.computerSerialNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property computerDiscSerialNumber() As String
        Get
            Return Me.computerDiscSerialNumberField
        End Get
        Set
            Me.computerDiscSerialNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property computerPrimaryMACAddress() As String
        Get
            ' Separators and letter case are not normalized. A MAC set in lowercase with dashes is
            ' sent that way, and the same address written another way is sent as a different
            ' string.
            Return Me.computerPrimaryMACAddressField
        End Get
        Set
            Me.computerPrimaryMACAddressField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property computerAssetTag() As String
        Get
            Return Me.computerAssetTagField
        End Get
        Set
            Me.computerAssetTagField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerClassID() As Long
        Get
            ' A fresh instance returns 0 here, because Long fields start at zero and no
            ' constructor sets them.
            Return Me.computerClassIDField
        End Get
        Set
            ' Negative values are accepted as well. The setter limits neither range nor meaning.
            Me.computerClassIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerUsageList() As UsageListMask
        Get
            ' Returns the stored UsageListMask instance itself, not a copy. Changing a flag on the
            ' returned object changes what this ComputerProperties2 will serialize.
            Return Me.computerUsageListField
        End Get
        Set
            ' Assignment shares the instance. If one UsageListMask is set on two
            ' ComputerProperties2 objects, an edit to it shows up in both.
            Me.computerUsageListField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property computerURI() As String
        Get
            ' The URI is held as a String, not as System.Uri, so no URI parsing or validation
            ' happens when it is set or serialized.
            Return Me.computerURIField
        End Get
        Set
            Me.computerURIField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property computerSystemID() As String
        Get
            Return Me.computerSystemIDField
        End Get
        Set
            Me.computerSystemIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property computerVendorName() As String
        Get
            Return Me.computerVendorNameField
        End Get
        Set
            Me.computerVendorNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property computerDomainLabel() As String
        Get
            Return Me.computerDomainLabelField
        End Get
        Set
            Me.computerDomainLabelField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property computerCreationUser() As String
        Get
            Return Me.computerCreationUserField
        End Get
        Set
            Me.computerCreationUserField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerCreationDate() As DateTime2
        Get
            ' Returns the stored DateTime2 without any time-zone or format conversion. Whatever
            ' the serializer produced while reading is what callers see.
            Return Me.computerCreationDateField
        End Get
        Set
            ' XmlSerializer fills this property through this setter while reading XML. Any logic
            ' added to a setter here would therefore also run during deserialization.
            Me.computerCreationDateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property computerLastUpdatedUser() As String
        Get
            Return Me.computerLastUpdatedUserField
        End Get
        Set
            Me.computerLastUpdatedUserField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerLastUpdatedDate() As DateTime2
        Get
            ' Nothing checks that the last-updated date is no earlier than computerCreationDate;
            ' the two dates are independent.
            Return Me.computerLastUpdatedDateField
        End Get
        Set
            Me.computerLastUpdatedDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerVersionNumber() As Long
        Get
            ' The class never increments this number. It changes only when a caller or the
            ' deserializer assigns it.
            Return Me.computerVersionNumberField
        End Get
        Set
            Me.computerVersionNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property agentName() As String
        Get
            ' Stored as given, with Nothing written as nil. A blank agent name and a missing one
            ' therefore reach the XML in different forms.
            Return Me.agentNameField
        End Get
        Set
            Me.agentNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property agentRestrictions() As AgentRestrictions
        Get
            ' Returns whatever AgentRestrictions value was last assigned, or that type's default
            ' on a fresh instance.
            Return Me.agentRestrictionsField
        End Get
        Set
            Me.agentRestrictionsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property agentDescription() As String
        Get
            Return Me.agentDescriptionField
        End Get
        Set
            Me.agentDescriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property userData1() As String
        Get
            ' No length limit is applied to userData1 or its three siblings here.
            Return Me.userData1Field
        End Get
        Set
            Me.userData1Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property userData2() As String
        Get
            Return Me.userData2Field
        End Get
        Set
            Me.userData2Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property userData3() As String
        Get
            Return Me.userData3Field
        End Get
        Set
            Me.userData3Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property userData4() As String
        Get
            Return Me.userData4Field
        End Get
        Set
            Me.userData4Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property scalabilityServerName() As String
        Get
            ' The server name is only stored text. Nothing in this class looks it up, resolves it
            ' or contacts it.
            Return Me.scalabilityServerNameField
        End Get
        Set
            Me.scalabilityServerNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property agentCreationDateTime() As DateTime2
        Get
            ' Because IsNullable is set, a Nothing value here is written as an element marked
            ' xsi:nil rather than dropped. This differs from computerCreationDate.
            Return Me.agentCreationDateTimeField
        End Get
        Set
            Me.agentCreationDateTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property lastRunDateTime() As DateTime2
        Get
            ' No ordering check relative to agentCreationDateTime is made. A last-run time earlier
            ' than the creation time is stored and sent as is.
            Return Me.lastRunDateTimeField
        End Get
        Set
            Me.lastRunDateTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property agentIPAddress() As String
        Get
            ' agentIPAddress and computerPrimaryNetworkAddress are separate strings. Setting one
            ' never updates the other.
            Return Me.agentIPAddressField
        End Get
        Set
            Me.agentIPAddressField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property agentTrustlevel() As Long
        Get
            ' Returns 0 until assigned, and that 0 is serialized like any other value.
            Return Me.agentTrustlevelField
        End Get
        Set
            Me.agentTrustlevelField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property agentOrigin() As String
        Get
            ' Like the other strings here, agentOrigin keeps whatever text is set, and a Nothing
            ' value becomes a nil element.
            Return Me.agentOriginField
        End Get
        Set
            Me.agentOriginField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property amStatus() As AMAgentStatus
        Get
            ' Returns the default value of AMAgentStatus until a caller or the deserializer sets
            ' it.
            Return Me.amStatusField
        End Get
        Set
            ' Assigning here does not touch sdStatus, rcStatus or the other status members; each
            ' one is stored independently.
            Me.amStatusField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property sdStatus() As SDAgentStatus
        Get
            Return Me.sdStatusField
        End Get
        Set
            Me.sdStatusField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property rcStatus() As RCAgentStatus
        Get
            Return Me.rcStatusField
        End Get
        Set
            Me.rcStatusField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property protectionStatus() As ProtectionStatus
        Get
            ' protectionStatus is stored alongside aspStatus, avStatus and hipsStatus, but it is
            ' not derived from them. Setting avStatus leaves protectionStatus as it was.
            Return Me.protectionStatusField
        End Get
        Set
            Me.protectionStatusField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property aspStatus() As ASPStatus
        Get
            Return Me.aspStatusField
        End Get
        Set
            Me.aspStatusField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property avStatus() As AVStatus
        Get
            Return Me.avStatusField
        End Get
        Set
            Me.avStatusField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property hipsStatus() As HIPSStatus
        Get
            ' Last getter of the record. Like the others, it reads its field with no side effect.
            Return Me.hipsStatusField
        End Get
        Set
            ' XmlSerializer writes the elements in the order reflection returns the properties,
            ' which here follows declaration order. Moving properties around can therefore change
            ' the element sequence a schema-checking receiver expects.
            Me.hipsStatusField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class UsageListMask
    
    ''' <summary>
    ''' Each of the 35 Boolean fields in this class starts False. Booleans without a Specified
    ''' companion are always written, so a new UsageListMask serializes as 35 elements all holding
    ''' false.
    ''' </summary>
    Private engineField As Boolean
    
    Private commonServerField As Boolean
    
    Private sessionMessagingField As Boolean
    
    Private commonAPIField As Boolean
    
    Private commonAgentField As Boolean
    
    Private notificationServerField As Boolean
    
    ''' <summary>
    ''' The flags are independent. Setting dtsAgent to True does not set dtsTOS, dtsNOS or dtsSOS.
    ''' </summary>
    Private dtsAgentField As Boolean
    
    Private dtsTOSField As Boolean
    
    Private dtsNOSField As Boolean
    
    Private dtsSOSField As Boolean
    
    Private sdAgentField As Boolean
    
    Private sdServerField As Boolean
    
    Private sdManagerNATFField As Boolean
    
    Private sdManagerDMField As Boolean
    
    Private sdManagerTMField As Boolean
    
    Private sdManagerIMField As Boolean
    
    Private sdProxyAgentField As Boolean
    
    Private osimBootServerField As Boolean
    
    Private osimPxeClientField As Boolean
    
    ''' <summary>
    ''' No rule ties amAgent to amServer, amManager or any other flag. Every combination of the 35
    ''' flags, 2^35 = 34,359,738,368 in all, can be stored and sent.
    ''' </summary>
    Private amAgentField As Boolean
    
    Private amSwUsageAgentField As Boolean
    
    Private amServerField As Boolean
    
    Private amManagerField As Boolean
    
    Private amMeteringServerField As Boolean
    
    Private amPerformanceAgentField As Boolean
    
    Private csmAgentField As Boolean
    
    Private csmServerField As Boolean
    
    Private csmAPIField As Boolean
    
    Private csmACTField As Boolean
    
    Private ccnfAgentField As Boolean
    
    Private rcAgentField As Boolean
    
    Private rcManagerField As Boolean
    
    Private babldClientField As Boolean
    
    Private babldServerField As Boolean
    
    ''' <summary>
    ''' babldManagerField is the last flag. Adding a flag means adding a field and a public
    ''' property, since the serializer only sees properties.
    ''' </summary>
    Private babldManagerField As Boolean
    
    '''<remarks/>
    Public Property engine() As Boolean
        Get
            ' The getter reports the stored flag as it is; nothing computes it from other flags.
            Return Me.engineField
        End Get
        Set
            ' The setter stores the new value with no check against the other flags or any
            ' notification.
            Me.engineField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property commonServer() As Boolean
        Get
            Return Me.commonServerField
        End Get
        Set
            Me.commonServerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property sessionMessaging() As Boolean
        Get
            Return Me.sessionMessagingField
        End Get
        Set
            Me.sessionMessagingField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property commonAPI() As Boolean
        Get
            Return Me.commonAPIField
        End Get
        Set
            Me.commonAPIField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property commonAgent() As Boolean
        Get
            Return Me.commonAgentField
        End Get
        Set
            Me.commonAgentField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property notificationServer() As Boolean
        Get
            Return Me.notificationServerField
        End Get
        Set
            Me.notificationServerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property dtsAgent() As Boolean
        Get
            Return Me.dtsAgentField
        End Get
        Set
            Me.dtsAgentField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property dtsTOS() As Boolean
        Get
            Return Me.dtsTOSField
        End Get
        Set
            Me.dtsTOSField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property dtsNOS() As Boolean
        Get
            Return Me.dtsNOSField
        End Get
        Set
            Me.dtsNOSField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property dtsSOS() As Boolean
        Get
            Return Me.dtsSOSField
        End Get
        Set
            Me.dtsSOSField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property sdAgent() As Boolean
        Get
            ' sdAgent is read independently of sdServer and the sdManager flags. A mask can claim
            ' both agent and manager roles at once.
            Return Me.sdAgentField
        End Get
        Set
            Me.sdAgentField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property sdServer() As Boolean
        Get
            Return Me.sdServerField
        End Get
        Set
            Me.sdServerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property sdManagerNATF() As Boolean
        Get
            Return Me.sdManagerNATFField
        End Get
        Set
            Me.sdManagerNATFField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property sdManagerDM() As Boolean
        Get
            Return Me.sdManagerDMField
        End Get
        Set
            Me.sdManagerDMField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property sdManagerTM() As Boolean
        Get
            Return Me.sdManagerTMField
        End Get
        Set
            Me.sdManagerTMField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property sdManagerIM() As Boolean
        Get
            Return Me.sdManagerIMField
        End Get
        Set
            Me.sdManagerIMField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property sdProxyAgent() As Boolean
        Get
            Return Me.sdProxyAgentField
        End Get
        Set
            Me.sdProxyAgentField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property osimBootServer() As Boolean
        Get
            Return Me.osimBootServerField
        End Get
        Set
            Me.osimBootServerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property osimPxeClient() As Boolean
        Get
            Return Me.osimPxeClientField
        End Get
        Set
            Me.osimPxeClientField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property amAgent() As Boolean
        Get
            Return Me.amAgentField
        End Get
        Set
            Me.amAgentField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property amSwUsageAgent() As Boolean
        Get
            Return Me.amSwUsageAgentField
        End Get
        Set
            Me.amSwUsageAgentField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property amServer() As Boolean
        Get
            Return Me.amServerField
        End Get
        Set
            Me.amServerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property amManager() As Boolean
        Get
            Return Me.amManagerField
        End Get
        Set
            Me.amManagerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property amMeteringServer() As Boolean
        Get
            Return Me.amMeteringServerField
        End Get
        Set
            Me.amMeteringServerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property amPerformanceAgent() As Boolean
        Get
            Return Me.amPerformanceAgentField
        End Get
        Set
            Me.amPerformanceAgentField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property csmAgent() As Boolean
        Get
            Return Me.csmAgentField
        End Get
        Set
            Me.csmAgentField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property csmServer() As Boolean
        Get
            Return Me.csmServerField
        End Get
        Set
            Me.csmServerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property csmAPI() As Boolean
        Get
            Return Me.csmAPIField
        End Get
        Set
            Me.csmAPIField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property csmACT() As Boolean
        Get
            Return Me.csmACTField
        End Get
        Set
            Me.csmACTField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ccnfAgent() As Boolean
        Get
            ' Like every flag here, ccnfAgent is False on a new object and False in XML unless
            ' set.
            Return Me.ccnfAgentField
        End Get
        Set
            Me.ccnfAgentField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property rcAgent() As Boolean
        Get
            Return Me.rcAgentField
        End Get
        Set
            Me.rcAgentField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property rcManager() As Boolean
        Get
            Return Me.rcManagerField
        End Get
        Set
            Me.rcManagerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property babldClient() As Boolean
        Get
            Return Me.babldClientField
        End Get
        Set
            Me.babldClientField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property babldServer() As Boolean
        Get
            Return Me.babldServerField
        End Get
        Set
            Me.babldServerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property babldManager() As Boolean
        Get
            ' The last getter in this class. A False value here is still written to the XML, not
            ' left out.
            Return Me.babldManagerField
        End Get
        Set
            ' Assigning False and never assigning give the same stored state, so the XML cannot
            ' distinguish "not set" from "set to False".
            Me.babldManagerField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class ComputerPropertiesRequired2
    
    ''' <summary>
    ''' The 42 Booleans here match, in name plus the Required suffix and in the same order, the 42
    ''' properties of ComputerProperties2. The two classes share no state; keeping the names aligned
    ''' is up to whoever edits either one.
    ''' </summary>
    Private computerUUIDRequiredField As Boolean
    
    Private computerLabelRequiredField As Boolean
    
    Private computerDomainUUIDRequiredField As Boolean
    
    Private computerPrimaryNetworkAddressRequiredField As Boolean
    
    Private computerHostUUIDRequiredField As Boolean
    
    Private computerAssetSourceUUIDRequiredField As Boolean
    
    Private computerHostNameRequiredField As Boolean
    
    Private computerSerialNumberRequiredField As Boolean
    
    Private computerDiscSerialNumberRequiredField As Boolean
    
    Private computerPrimaryMACAddressRequiredField As Boolean
    
    Private computerAssetTagRequiredField As Boolean
    
    ''' <summary>
    ''' computerClassIDRequiredField is a plain Boolean with no link to the Long it is named after.
    ''' </summary>
    Private computerClassIDRequiredField As Boolean
    
    ''' <summary>
    ''' One flag covers the whole nested UsageListMask; there is no per-flag counterpart for the 35
    ''' mask entries.
    ''' </summary>
    Private computerUsageListRequiredField As Boolean
    
    Private computerURIRequiredField As Boolean
    
    Private computerSystemIDRequiredField As Boolean
    
    Private computerVendorNameRequiredField As Boolean
    
    Private computerDomainLabelRequiredField As Boolean
    
    Private computerCreationUserRequiredField As Boolean
    
    Private computerCreationDateRequiredField As Boolean
    
    Private computerLastUpdatedUserRequiredField As Boolean
    
    Private computerLastUpdatedDateRequiredField As Boolean
    
    Private computerVersionNumberRequiredField As Boolean
    
    Private agentNameRequiredField As Boolean
    
    Private agentRestrictionsRequiredField As Boolean
    
    Private agentDescriptionRequiredField As Boolean
    
    Private userData1RequiredField As Boolean
    
    Private userData2RequiredField As Boolean
    
    Private userData3RequiredField As Boolean
    
    Private userData4RequiredField As Boolean
    
    Private scalabilityServerNameRequiredField As Boolean
    
    Private agentCreationDateTimeRequiredField As Boolean
    
    Private lastRunDateTimeRequiredField As Boolean
    
    Private agentIPAddressRequiredField As Boolean
    
    Private agentTrustlevelRequiredField As Boolean
    
    Private agentOriginRequiredField As Boolean
    
    Private amStatusRequiredField As Boolean
    
    Private sdStatusRequiredField As Boolean
    
    Private rcStatusRequiredField As Boolean
    
    Private protectionStatusRequiredField As Boolean
    
    Private aspStatusRequiredField As Boolean
    
    Private avStatusRequiredField As Boolean
    
    ''' <summary>
    ''' Last flag, matching hipsStatus. A property added to ComputerProperties2 has no flag here
    ''' unless one is added too.
    ''' </summary>
    Private hipsStatusRequiredField As Boolean
    
    '''<remarks/>
    Public Property computerUUIDRequired() As Boolean
        Get
            ' Every flag reads False on a new instance, and all 42 are serialized, so an untouched
            ' object sends 42 false elements.
            Return Me.computerUUIDRequiredField
        End Get
        Set
            ' Setting a flag here changes nothing in any ComputerProperties2 instance. What a flag
            ' means is outside this class.
            Me.computerUUIDRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerLabelRequired() As Boolean
        Get
            Return Me.computerLabelRequiredField
        End Get
        Set
            Me.computerLabelRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerDomainUUIDRequired() As Boolean
        Get
            Return Me.computerDomainUUIDRequiredField
        End Get
        Set
            Me.computerDomainUUIDRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerPrimaryNetworkAddressRequired() As Boolean
        Get
            Return Me.computerPrimaryNetworkAddressRequiredField
        End Get
        Set
            Me.computerPrimaryNetworkAddressRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerHostUUIDRequired() As Boolean
        Get
            Return Me.computerHostUUIDRequiredField
        End Get
        Set
            Me.computerHostUUIDRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerAssetSourceUUIDRequired() As Boolean
        Get
            Return Me.computerAssetSourceUUIDRequiredField
        End Get
        Set
            Me.computerAssetSourceUUIDRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerHostNameRequired() As Boolean
        Get
            Return Me.computerHostNameRequiredField
        End Get
        Set
            Me.computerHostNameRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerSerialNumberRequired() As Boolean
        Get
            Return Me.computerSerialNumberRequiredField
        End Get
        Set
            Me.computerSerialNumberRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerDiscSerialNumberRequired() As Boolean
        Get
            Return Me.computerDiscSerialNumberRequiredField
        End Get
        Set
            Me.computerDiscSerialNumberRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerPrimaryMACAddressRequired() As Boolean
        Get
            Return Me.computerPrimaryMACAddressRequiredField
        End Get
        Set
            Me.computerPrimaryMACAddressRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerAssetTagRequired() As Boolean
        Get
            Return Me.computerAssetTagRequiredField
        End Get
        Set
            Me.computerAssetTagRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerClassIDRequired() As Boolean
        Get
            Return Me.computerClassIDRequiredField
        End Get
        Set
            Me.computerClassIDRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerUsageListRequired() As Boolean
        Get
            ' Returns only the single flag for the usage mask. Reading it does not inspect any
            ' UsageListMask.
            Return Me.computerUsageListRequiredField
        End Get
        Set
            Me.computerUsageListRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerURIRequired() As Boolean
        Get
            Return Me.computerURIRequiredField
        End Get
        Set
            Me.computerURIRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerSystemIDRequired() As Boolean
        Get
            Return Me.computerSystemIDRequiredField
        End Get
        Set
            Me.computerSystemIDRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerVendorNameRequired() As Boolean
        Get
            Return Me.computerVendorNameRequiredField
        End Get
        Set
            Me.computerVendorNameRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerDomainLabelRequired() As Boolean
        Get
            Return Me.computerDomainLabelRequiredField
        End Get
        Set
            Me.computerDomainLabelRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerCreationUserRequired() As Boolean
        Get
            Return Me.computerCreationUserRequiredField
        End Get
        Set
            Me.computerCreationUserRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerCreationDateRequired() As Boolean
        Get
            Return Me.computerCreationDateRequiredField
        End Get
        Set
            Me.computerCreationDateRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerLastUpdatedUserRequired() As Boolean
        Get
            Return Me.computerLastUpdatedUserRequiredField
        End Get
        Set
            Me.computerLastUpdatedUserRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerLastUpdatedDateRequired() As Boolean
        Get
            Return Me.computerLastUpdatedDateRequiredField
        End Get
        Set
            Me.computerLastUpdatedDateRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerVersionNumberRequired() As Boolean
        Get
            Return Me.computerVersionNumberRequiredField
        End Get
        Set
            Me.computerVersionNumberRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property agentNameRequired() As Boolean
        Get
            Return Me.agentNameRequiredField
        End Get
        Set
            Me.agentNameRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property agentRestrictionsRequired() As Boolean
        Get
            ' The flag for agentRestrictions behaves like the rest: it defaults to False and is
            ' always written.
            Return Me.agentRestrictionsRequiredField
        End Get
        Set
            Me.agentRestrictionsRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property agentDescriptionRequired() As Boolean
        Get
            Return Me.agentDescriptionRequiredField
        End Get
        Set
            Me.agentDescriptionRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property userData1Required() As Boolean
        Get
            Return Me.userData1RequiredField
        End Get
        Set
            Me.userData1RequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property userData2Required() As Boolean
        Get
            Return Me.userData2RequiredField
        End Get
        Set
            Me.userData2RequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property userData3Required() As Boolean
        Get
            Return Me.userData3RequiredField
        End Get
        Set
            Me.userData3RequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property userData4Required() As Boolean
        Get
            Return Me.userData4RequiredField
        End Get
        Set
            Me.userData4RequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property scalabilityServerNameRequired() As Boolean
        Get
            Return Me.scalabilityServerNameRequiredField
        End Get
        Set
            Me.scalabilityServerNameRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property agentCreationDateTimeRequired() As Boolean
        Get
            Return Me.agentCreationDateTimeRequiredField
        End Get
        Set
            Me.agentCreationDateTimeRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property lastRunDateTimeRequired() As Boolean
        Get
            Return Me.lastRunDateTimeRequiredField
        End Get
        Set
            Me.lastRunDateTimeRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property agentIPAddressRequired() As Boolean
        Get
            Return Me.agentIPAddressRequiredField
        End Get
        Set
            Me.agentIPAddressRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property agentTrustlevelRequired() As Boolean
        Get
            Return Me.agentTrustlevelRequiredField
        End Get
        Set
            Me.agentTrustlevelRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property agentOriginRequired() As Boolean
        Get
            Return Me.agentOriginRequiredField
        End Get
        Set
            Me.agentOriginRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property amStatusRequired() As Boolean
        Get
            Return Me.amStatusRequiredField
        End Get
        Set
            Me.amStatusRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property sdStatusRequired() As Boolean
        Get
            Return Me.sdStatusRequiredField
        End Get
        Set
            Me.sdStatusRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property rcStatusRequired() As Boolean
        Get
            Return Me.rcStatusRequiredField
        End Get
        Set
            Me.rcStatusRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property protectionStatusRequired() As Boolean
        Get
            Return Me.protectionStatusRequiredField
        End Get
        Set
            Me.protectionStatusRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property aspStatusRequired() As Boolean
        Get
            Return Me.aspStatusRequiredField
        End Get
        Set
            Me.aspStatusRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property avStatusRequired() As Boolean
        Get
            Return Me.avStatusRequiredField
        End Get
        Set
            Me.avStatusRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property hipsStatusRequired() As Boolean
        Get
            ' Last getter. It reads the field with no side effect, like all the accessors in this
            ' class.
            Return Me.hipsStatusRequiredField
        End Get
        Set
            Me.hipsStatusRequiredField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class ComputerPropertyFilter2
    
    ''' <summary>
    ''' filterCondition has no Specified companion, so it is always written, even when it is left at
    ''' its type's default.
    ''' </summary>
    Private filterConditionField As ComputerFilterCondition
    
    ''' <summary>
    ''' Holds a ComputerProperty2 value. No check here ensures it fits whichever of searchString,
    ''' searchValue, dateTime or the status fields the caller filled in.
    ''' </summary>
    Private computerPropertyField As ComputerProperty2
    
    ''' <summary>
    ''' Of the filter's operand fields, searchString is the only one whose property sets IsNullable,
    ''' so an unset string is sent as a nil element.
    ''' </summary>
    Private searchStringField As String
    
    ''' <summary>
    ''' searchValue is always sent. A filter built only with searchString still carries searchValue
    ''' as 0.
    ''' </summary>
    Private searchValueField As Long
    
    ''' <summary>
    ''' dateTime has no IsNullable setting and no Specified flag, so it follows the serializer's
    ''' default handling for its type.
    ''' </summary>
    Private dateTimeField As DateTime2
    
    ''' <summary>
    ''' amStatusField is read by the serializer only when its paired flag below is True.
    ''' </summary>
    Private amStatusField As AMAgentStatus
    
    ''' <summary>
    ''' XmlSerializer finds the switch by the public property name amStatusSpecified, not by this
    ''' field's name. Renaming that property would silently stop the switch from working.
    ''' </summary>
    Private amStatusFieldSpecified As Boolean
    
    Private sdStatusField As SDAgentStatus
    
    Private sdStatusFieldSpecified As Boolean
    
    Private rcStatusField As RCAgentStatus
    
    Private rcStatusFieldSpecified As Boolean
    
    Private protectionStatusField As ProtectionStatus
    
    Private protectionStatusFieldSpecified As Boolean
    
    Private aspStatusField As ASPStatus
    
    Private aspStatusFieldSpecified As Boolean
    
    Private avStatusField As AVStatus
    
    Private avStatusFieldSpecified As Boolean
    
    Private hipsStatusField As HIPSStatus
    
    Private hipsStatusFieldSpecified As Boolean
    
    Private restrictionsField As AgentRestrictions
    
    ''' <summary>
    ''' restrictionsFieldSpecified pairs with restrictions the same way the status flags pair with
    ''' their values. It starts False, so restrictions is omitted by default.
    ''' </summary>
    Private restrictionsFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property filterCondition() As ComputerFilterCondition
        Get
            ' Returns the stored condition as is. Nothing checks that it makes sense for the
            ' chosen computerProperty.
            Return Me.filterConditionField
        End Get
        Set
            Me.filterConditionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerProperty() As ComputerProperty2
        Get
            ' The getter returns the stored ComputerProperty2 value without mapping it to any
            ' member of ComputerProperties2.
            Return Me.computerPropertyField
        End Get
        Set
            Me.computerPropertyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property searchString() As String
        Get
            ' A Nothing value produces a nil element, not an empty one, because of IsNullable
            ' above.
            Return Me.searchStringField
        End Get
        Set
            Me.searchStringField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property searchValue() As Long
        Get
            ' The getter returns 0 on a fresh filter, and that 0 is serialized.
            Return Me.searchValueField
        End Get
        Set
            Me.searchValueField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property dateTime() As DateTime2
        Get
            ' The property is named dateTime, so the element is named dateTime, not after its type
            ' DateTime2.
            Return Me.dateTimeField
        End Get
        Set
            Me.dateTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property amStatus() As AMAgentStatus
        Get
            ' Setting amStatus alone does not change amStatusSpecified. For example, after
            ' amStatus is set and amStatusSpecified is left False, no amStatus element is sent; it
            ' appears only once amStatusSpecified is set to True.
            Return Me.amStatusField
        End Get
        Set
            ' The setter stores the value only. The caller must also set amStatusSpecified, or the
            ' value stays off the wire.
            Me.amStatusField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property amStatusSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag from becoming an element itself. XmlSerializer only
            ' consults it to decide whether amStatus is written.
            Return Me.amStatusFieldSpecified
        End Get
        Set
            ' When reading XML, the serializer sets this to True if an amStatus element was
            ' present. Otherwise it stays False and amStatus keeps its type's default.
            Me.amStatusFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property sdStatus() As SDAgentStatus
        Get
            Return Me.sdStatusField
        End Get
        Set
            Me.sdStatusField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property sdStatusSpecified() As Boolean
        Get
            Return Me.sdStatusFieldSpecified
        End Get
        Set
            Me.sdStatusFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property rcStatus() As RCAgentStatus
        Get
            Return Me.rcStatusField
        End Get
        Set
            Me.rcStatusField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property rcStatusSpecified() As Boolean
        Get
            Return Me.rcStatusFieldSpecified
        End Get
        Set
            Me.rcStatusFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property protectionStatus() As ProtectionStatus
        Get
            Return Me.protectionStatusField
        End Get
        Set
            Me.protectionStatusField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property protectionStatusSpecified() As Boolean
        Get
            Return Me.protectionStatusFieldSpecified
        End Get
        Set
            Me.protectionStatusFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property aspStatus() As ASPStatus
        Get
            Return Me.aspStatusField
        End Get
        Set
            Me.aspStatusField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property aspStatusSpecified() As Boolean
        Get
            Return Me.aspStatusFieldSpecified
        End Get
        Set
            Me.aspStatusFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property avStatus() As AVStatus
        Get
            Return Me.avStatusField
        End Get
        Set
            Me.avStatusField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property avStatusSpecified() As Boolean
        Get
            Return Me.avStatusFieldSpecified
        End Get
        Set
            Me.avStatusFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property hipsStatus() As HIPSStatus
        Get
            Return Me.hipsStatusField
        End Get
        Set
            Me.hipsStatusField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property hipsStatusSpecified() As Boolean
        Get
            Return Me.hipsStatusFieldSpecified
        End Get
        Set
            Me.hipsStatusFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property restrictions() As AgentRestrictions
        Get
            ' Returns the stored AgentRestrictions, which is sent only while restrictionsSpecified
            ' is True.
            Return Me.restrictionsField
        End Get
        Set
            Me.restrictionsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property restrictionsSpecified() As Boolean
        Get
            ' Ignored as an element. When it is False, restrictions is omitted from the XML
            ' whatever value it holds.
            Return Me.restrictionsFieldSpecified
        End Get
        Set
            ' The deserializer sets this to True when a restrictions element was read, so callers
            ' can tell a received default from an absent one.
            Me.restrictionsFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class OSIMTargetProperties
    
    ''' <summary>
    ''' OSIMTargetProperties is a separate record. Its fields have no link to any
    ''' ComputerProperties2 instance.
    ''' </summary>
    Private targetNameField As String
    
    ''' <summary>
    ''' targetMACAddress is a free string. It is not compared with or normalized against
    ''' computerPrimaryMACAddress in the computer record.
    ''' </summary>
    Private targetMACAddressField As String
    
    ''' <summary>
    ''' The field is named configType but holds a WSOSIMCONFIGSTATE. With no Specified companion, it
    ''' is always written.
    ''' </summary>
    Private configTypeField As WSOSIMCONFIGSTATE
    
    ''' <summary>
    ''' stateChangedDateTime is stored independently of configType; nothing stamps it when the state
    ''' changes.
    ''' </summary>
    Private stateChangedDateTimeField As DateTime2
    
    ''' <summary>
    ''' The image name is stored as text. A Nothing value is sent as nil because its property sets
    ''' IsNullable.
    ''' </summary>
    Private osImageField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property targetName() As String
        Get
            ' Returns the stored target name, or Nothing on a fresh instance, which serializes as
            ' nil.
            Return Me.targetNameField
        End Get
        Set
            Me.targetNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property targetMACAddress() As String
        Get
            Return Me.targetMACAddressField
        End Get
        Set
            Me.targetMACAddressField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property configType() As WSOSIMCONFIGSTATE
        Get
            ' Returns that type's default until a value is set.
            Return Me.configTypeField
        End Get
        Set
            Me.configTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property stateChangedDateTime() As DateTime2
        Get
            ' Setting configType leaves this date as it was. A caller that changes the state must
            ' update the date itself.
            Return Me.stateChangedDateTimeField
        End Get
        Set
            Me.stateChangedDateTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property osImage() As String
        Get
            ' Last getter in the file. It returns the image name exactly as last set or read from
            ' XML.
            Return Me.osImageField
        End Get
        Set
            Me.osImageField = value
        End Set
    End Property
End Class
