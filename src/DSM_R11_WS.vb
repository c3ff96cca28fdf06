' Defines plain property-bag classes that the .NET XmlSerializer turns into SOAP message XML and
' back for a web service. Every class is bound to the same XML namespace, so their elements match
' the service's schema. None of the classes holds logic: each property reads or writes one private
' field with no validation, copying or defaulting, and each class relies on its implicit public
' parameterless constructor, which the serializer needs to build instances.
' ArrayOfOSIMIRParametersWithDesc holds OSIMPropertiesWithDesc items, and each of those holds
' OSIMparameterDesc items. The only serializer-enforced pairing is in OSIMTargetFilter, where
' configState reaches the wire only if configStateSpecified is also True; the Supplied and
' Required Booleans elsewhere travel as ordinary elements.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' XmlType places this type in the service namespace, so the serializer qualifies its elements with
''' that namespace. Serializable also allows runtime (non-XML) serialization of the same fields.
''' DebuggerStepThrough makes the debugger skip over these accessors when stepping. Adding a
''' constructor with parameters and no parameterless one would stop the serializer from creating
''' instances when it reads a response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class OSIMTargetFilter
    
    ''' <summary>
    ''' A filter is the combination of this selector, condition and whichever value member is filled
    ''' in, such as searchString, stateChangedDateTime or configState. Nothing in this class checks
    ''' that the chosen members fit together; the receiving side alone decides how they combine.
    ''' </summary>
    Private osimTargetPropertyField As OSIMTARGETPROPERTY
    
    Private conditionField As FILTERCONDITION
    
    ''' <summary>
    ''' Uses the DateTime2 type rather than System.Date, unlike the timestamps in
    ''' ScalabilityServerProperties, so its XML shape follows that type and not xs:dateTime.
    ''' </summary>
    Private stateChangedDateTimeField As DateTime2
    
    Private searchStringField As String
    
    ''' <summary>
    ''' Backing store for configState. It is only written to XML when configStateFieldSpecified is
    ''' True, so a value placed here alone never leaves the process.
    ''' </summary>
    Private configStateField As WSOSIMCONFIGSTATE
    
    ''' <summary>
    ''' Defaults to False on a new instance, which means a freshly built filter omits configState
    ''' entirely until a caller opts in.
    ''' </summary>
    Private configStateFieldSpecified As Boolean
    
    Public Property osimTargetProperty() As OSIMTARGETPROPERTY
        Get
            Return Me.osimTargetPropertyField
        End Get
        Set
            Me.osimTargetPropertyField = value
        End Set
    End Property
    
    Public Property condition() As FILTERCONDITION
        Get
            Return Me.conditionField
        End Get
        Set
            Me.conditionField = value
        End Set
    End Property
    
    Public Property stateChangedDateTime() As DateTime2
        Get
            Return Me.stateChangedDateTimeField
        End Get
        Set
            Me.stateChangedDateTimeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable makes the serializer write a Nothing value as an empty element marked
    ''' xsi:nil="true" instead of dropping it, so the receiver sees an explicit nil rather than a
    ''' missing element. The other IsNullable properties in this document behave the same way.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property searchString() As String
        Get
            Return Me.searchStringField
        End Get
        Set
            Me.searchStringField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The setter does not touch configStateSpecified. For example, setting configState and leaving
    ''' the flag at False produces XML with no configState element at all, so callers must set both
    ''' values.
    ''' </summary>
    Public Property configState() As WSOSIMCONFIGSTATE
        Get
            Return Me.configStateField
        End Get
        Set
            Me.configStateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The XmlSerializer pairs this property with configState purely by the name pattern member
    ''' plus Specified. XmlIgnore keeps the flag itself off the wire. When reading XML, the
    ''' serializer sets it to True if a configState element was present. Renaming either property
    ''' breaks that pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property configStateSpecified() As Boolean
        Get
            Return Me.configStateFieldSpecified
        End Get
        Set
            Me.configStateFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Carries the descriptive attributes of one OS image. Every string member is nullable in XML,
''' while registeredAt has no IsNullable setting.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class OSImageProperties
    
    Private imageNameField As String
    
    ''' <summary>
    ''' Property names become XML element names unchanged, so this spelling is what the serializer
    ''' reads and writes. Changing it would make the element no longer match what the service sends
    ''' or expects.
    ''' </summary>
    Private typeIndicatiorField As String
    
    Private operatingSystemField As String
    
    ''' <summary>
    ''' This timestamp has no IsNullable attribute, so it does not get the explicit xsi:nil
    ''' treatment that the string members here receive.
    ''' </summary>
    Private registeredAtField As DateTime2
    
    Private sdPackageNameField As String
    
    Private sdPackageVersionField As String
    
    Private sdPackageCommentField As String
    
    Private sdOSCodeField As String
    
    Private sdOSlocaleField As String
    
    ''' <summary>
    ''' Kept as an opaque string; no code in this class splits or interprets the flags, so any
    ''' parsing happens in the callers.
    ''' </summary>
    Private osImageFlagsField As String
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property imageName() As String
        Get
            Return Me.imageNameField
        End Get
        Set
            Me.imageNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property typeIndicatior() As String
        Get
            Return Me.typeIndicatiorField
        End Get
        Set
            Me.typeIndicatiorField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property operatingSystem() As String
        Get
            Return Me.operatingSystemField
        End Get
        Set
            Me.operatingSystemField = value
        End Set
    End Property
    
    Public Property registeredAt() As DateTime2
        Get
            Return Me.registeredAtField
        End Get
        Set
            Me.registeredAtField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sdPackageName() As String
        Get
            Return Me.sdPackageNameField
        End Get
        Set
            Me.sdPackageNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sdPackageVersion() As String
        Get
            Return Me.sdPackageVersionField
        End Get
        Set
            Me.sdPackageVersionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sdPackageComment() As String
        Get
            Return Me.sdPackageCommentField
        End Get
        Set
            Me.sdPackageCommentField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sdOSCode() As String
        Get
            Return Me.sdOSCodeField
        End Get
        Set
            Me.sdOSCodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sdOSlocale() As String
        Get
            Return Me.sdOSlocaleField
        End Get
        Set
            Me.sdOSlocaleField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property osImageFlags() As String
        Get
            Return Me.osImageFlagsField
        End Get
        Set
            Me.osImageFlagsField = value
        End Set
    End Property
End Class

''' <summary>
''' Same shape as OSIMTargetFilter minus configState and its flag: a property selector, a condition,
''' and a string or date value. No member here is gated by a Specified flag, so every non-Nothing
''' member is serialized.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class OSImageFilter
    
    Private osImagePropertyField As OSIMAGEPROPERTY
    
    Private searchStringField As String
    
    ''' <summary>
    ''' Named dateTime on the wire (the property name), whereas the target filter calls its date
    ''' member stateChangedDateTime. Code that converts between the two filters must map the names
    ''' explicitly.
    ''' </summary>
    Private dateTimeField As DateTime2
    
    ''' <summary>
    ''' Declared after dateTime, whereas OSIMTargetFilter declares condition second. Reordering
    ''' properties can change the element order in the XML, so keep the declaration order when
    ''' editing.
    ''' </summary>
    Private conditionField As FILTERCONDITION
    
    Public Property osImageProperty() As OSIMAGEPROPERTY
        Get
            Return Me.osImagePropertyField
        End Get
        Set
            Me.osImagePropertyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property searchString() As String
        Get
            Return Me.searchStringField
        End Get
        Set
            Me.searchStringField = value
        End Set
    End Property
    
    Public Property dateTime() As DateTime2
        Get
            Return Me.dateTimeField
        End Get
        Set
            Me.dateTimeField = value
        End Set
    End Property
    
    Public Property condition() As FILTERCONDITION
        Get
            Return Me.conditionField
        End Get
        Set
            Me.conditionField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes one server record. Its three timestamps use System.Date, which serializes as
''' xs:dateTime. Because Date is a value type with no Specified companion, the three timestamps and
''' serverVersion are written even when never set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class ScalabilityServerProperties
    
    Private serverLabelField As String
    
    Private serverHostNameField As String
    
    Private serverUUIDField As String
    
    Private domainUUIDField As String
    
    Private serverDescriptionField As String
    
    ''' <summary>
    ''' A Long maps to xs:long. An unset value is 0 and is still sent, so the receiver cannot tell
    ''' "not set" from a real version of 0.
    ''' </summary>
    Private serverVersionField As Long
    
    ''' <summary>
    ''' An unset Date holds Date.MinValue and is written as 0001-01-01T00:00:00. The same applies to
    ''' creationDateTimeField and lastUpdatedDateTimeField.
    ''' </summary>
    Private lastEvaluationDateTimeField As Date
    
    Private creationUserField As String
    
    Private creationDateTimeField As Date
    
    Private lastUpdateUserField As String
    
    Private lastUpdatedDateTimeField As Date
    
    ''' <summary>
    ''' Stored exactly as given; no path normalization or checking happens in this class.
    ''' </summary>
    Private sharePathField As String
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property serverLabel() As String
        Get
            Return Me.serverLabelField
        End Get
        Set
            Me.serverLabelField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property serverHostName() As String
        Get
            Return Me.serverHostNameField
        End Get
        Set
            Me.serverHostNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property serverUUID() As String
        Get
            Return Me.serverUUIDField
        End Get
        Set
            Me.serverUUIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property domainUUID() As String
        Get
            Return Me.domainUUIDField
        End Get
        Set
            Me.domainUUIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property serverDescription() As String
        Get
            Return Me.serverDescriptionField
        End Get
        Set
            Me.serverDescriptionField = value
        End Set
    End Property
    
    Public Property serverVersion() As Long
        Get
            Return Me.serverVersionField
        End Get
        Set
            Me.serverVersionField = value
        End Set
    End Property
    
    Public Property lastEvaluationDateTime() As Date
        Get
            Return Me.lastEvaluationDateTimeField
        End Get
        Set
            Me.lastEvaluationDateTimeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property creationUser() As String
        Get
            Return Me.creationUserField
        End Get
        Set
            Me.creationUserField = value
        End Set
    End Property
    
    Public Property creationDateTime() As Date
        Get
            Return Me.creationDateTimeField
        End Get
        Set
            Me.creationDateTimeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property lastUpdateUser() As String
        Get
            Return Me.lastUpdateUserField
        End Get
        Set
            Me.lastUpdateUserField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This member is lastUpdatedDateTime, while the matching flag in
    ''' ScalabilityServerPropertiesRequired is lastUpdateDateTimeRquired. The two are linked only by
    ''' convention, so code that maps flags to members must handle each name explicitly.
    ''' </summary>
    Public Property lastUpdatedDateTime() As Date
        Get
            Return Me.lastUpdatedDateTimeField
        End Get
        Set
            Me.lastUpdatedDateTimeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sharePath() As String
        Get
            Return Me.sharePathField
        End Get
        Set
            Me.sharePathField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds one Boolean per member of ScalabilityServerProperties: twelve flags for twelve data
''' members. No code here links a flag to its member. All flags default to False and, being plain
''' Booleans with no Specified companion, are always serialized.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class ScalabilityServerPropertiesRequired
    
    Private serverLabelRequiredField As Boolean
    
    Private serverHostNameRequiredField As Boolean
    
    Private serverUUIDRequiredField As Boolean
    
    Private domainUUIDRequiredField As Boolean
    
    Private serverDescriptionRequiredField As Boolean
    
    Private serverVersionRequiredField As Boolean
    
    ''' <summary>
    ''' The element name is the property name exactly as spelled. This and the other flags spelled
    ''' Rquired must keep that spelling to stay compatible with the XML exchanged with the service.
    ''' </summary>
    Private lastEvaluationDateTimeRquiredField As Boolean
    
    Private creationUserRquiredField As Boolean
    
    Private creationDateTimeRquiredField As Boolean
    
    ''' <summary>
    ''' Pairs with lastUpdatedDateTime in ScalabilityServerProperties despite the different stem.
    ''' The pairing rests on the name alone.
    ''' </summary>
    Private lastUpdateDateTimeRquiredField As Boolean
    
    Private lastUpdateUserRequiredField As Boolean
    
    Private sharePathRequiredField As Boolean
    
    Public Property serverLabelRequired() As Boolean
        Get
            Return Me.serverLabelRequiredField
        End Get
        Set
            Me.serverLabelRequiredField = value
        End Set
    End Property
    
    Public Property serverHostNameRequired() As Boolean
        Get
            Return Me.serverHostNameRequiredField
        End Get
        Set
            Me.serverHostNameRequiredField = value
        End Set
    End Property
    
    Public Property serverUUIDRequired() As Boolean
        Get
            Return Me.serverUUIDRequiredField
        End Get
        Set
            Me.serverUUIDRequiredField = value
        End Set
    End Property
    
    Public Property domainUUIDRequired() As Boolean
        Get
            Return Me.domainUUIDRequiredField
        End Get
        Set
            Me.domainUUIDRequiredField = value
        End Set
    End Property
    
    Public Property serverDescriptionRequired() As Boolean
        Get
            Return Me.serverDescriptionRequiredField
        End Get
        Set
            Me.serverDescriptionRequiredField = value
        End Set
    End Property
    
    Public Property serverVersionRequired() As Boolean
        Get
            Return Me.serverVersionRequiredField
        End Get
        Set
            Me.serverVersionRequiredField = value
        End Set
    End Property
    
    Public Property lastEvaluationDateTimeRquired() As Boolean
        Get
            Return Me.lastEvaluationDateTimeRquiredField
        End Get
        Set
            Me.lastEvaluationDateTimeRquiredField = value
        End Set
    End Property
    
    Public Property creationUserRquired() As Boolean
        Get
            Return Me.creationUserRquiredField
        End Get
        Set
            Me.creationUserRquiredField = value
        End Set
    End Property
    
    Public Property creationDateTimeRquired() As Boolean
        Get
            Return Me.creationDateTimeRquiredField
        End Get
        Set
            Me.creationDateTimeRquiredField = value
        End Set
    End Property
    
    Public Property lastUpdateDateTimeRquired() As Boolean
        Get
            Return Me.lastUpdateDateTimeRquiredField
        End Get
        Set
            Me.lastUpdateDateTimeRquiredField = value
        End Set
    End Property
    
    Public Property lastUpdateUserRequired() As Boolean
        Get
            Return Me.lastUpdateUserRequiredField
        End Get
        Set
            Me.lastUpdateUserRequiredField = value
        End Set
    End Property
    
    Public Property sharePathRequired() As Boolean
        Get
            Return Me.sharePathRequiredField
        End Get
        Set
            Me.sharePathRequiredField = value
        End Set
    End Property
End Class

''' <summary>
''' A name/value pair of strings with the same shape as OSIMProperties. It is still a separate XML
''' type, so an instance of one cannot be sent where the other is expected.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class OSIMparameterDesc
    
    Private propertyNameField As String
    
    Private propertyValueField As String
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property propertyName() As String
        Get
            Return Me.propertyNameField
        End Get
        Set
            Me.propertyNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property propertyValue() As String
        Get
            Return Me.propertyValueField
        End Get
        Set
            Me.propertyValueField = value
        End Set
    End Property
End Class

''' <summary>
''' Extends the name/value pair with a nested array of OSIMparameterDesc entries. This is the middle
''' level of the nesting under ArrayOfOSIMIRParametersWithDesc.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class OSIMPropertiesWithDesc
    
    Private propertyNameField As String
    
    Private propertyValueField As String
    
    ''' <summary>
    ''' Holds whatever array reference the setter received. The getter hands back the same array, so
    ''' changing its elements through either reference changes this object.
    ''' </summary>
    Private osimparamDescArrayField() As OSIMparameterDesc
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property propertyName() As String
        Get
            Return Me.propertyNameField
        End Get
        Set
            Me.propertyNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property propertyValue() As String
        Get
            Return Me.propertyValueField
        End Get
        Set
            Me.propertyValueField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArray writes a wrapper element named osimparamDescArray, with one osimParameterDesc child
    ''' per item. IsNullable on the wrapper means a Nothing array becomes a nil wrapper element, not
    ''' a missing one. An empty array gives an empty wrapper. IsNullable False on the items means
    ''' entries are never written as nil elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("osimParameterDesc", IsNullable:=false)>  _
    Public Property osimparamDescArray() As OSIMparameterDesc()
        Get
            Return Me.osimparamDescArrayField
        End Get
        Set
            Me.osimparamDescArrayField = value
        End Set
    End Property
End Class

''' <summary>
''' Despite its name, this is a class and not an array. It bundles a list of OSIMPropertiesWithDesc
''' items with one configState value for the whole set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class ArrayOfOSIMIRParametersWithDesc
    
    ''' <summary>
    ''' Stored and returned by reference like the other arrays here; the class never copies or
    ''' resizes it.
    ''' </summary>
    Private osimPropertiesField() As OSIMPropertiesWithDesc
    
    Private configStateField As WSOSIMCONFIGSTATE
    
    ''' <summary>
    ''' Because this is XmlElement and not XmlArray, the items are written flat as repeated sibling
    ''' osimProperties elements with no wrapper. For example, three items give three osimProperties
    ''' elements directly under this type's element. A Nothing array and an empty array both write
    ''' none, so they look the same on the wire.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("osimProperties")>  _
    Public Property osimProperties() As OSIMPropertiesWithDesc()
        Get
            Return Me.osimPropertiesField
        End Get
        Set
            Me.osimPropertiesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike the configState in OSIMTargetFilter, this one has no Specified companion, so the
    ''' serializer does not gate it on any flag.
    ''' </summary>
    Public Property configState() As WSOSIMCONFIGSTATE
        Get
            Return Me.configStateField
        End Get
        Set
            Me.configStateField = value
        End Set
    End Property
End Class

''' <summary>
''' The plain two-string form of a named value, without the nested description array that
''' OSIMPropertiesWithDesc adds.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class OSIMProperties
    
    Private propertyNameField As String
    
    Private propertyValueField As String
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property propertyName() As String
        Get
            Return Me.propertyNameField
        End Get
        Set
            Me.propertyNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property propertyValue() As String
        Get
            Return Me.propertyValueField
        End Get
        Set
            Me.propertyValueField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds the inputs for creating a computer record. Thirteen of its eighteen data members have a
''' Boolean Supplied partner; computerLabel, computerPrimaryNetworkAddress, operatingSystemType,
''' createAgentComponents and osimImage do not. The Supplied flags carry no XmlIgnore and do not
''' follow the Specified naming pattern, so the serializer writes both each value and its flag as
''' separate elements and never uses a flag to drop a value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class CreateOSIMComputerProperties
    
    Private computerLabelField As String
    
    Private computerHostNameField As String
    
    ''' <summary>
    ''' Setting computerHostName does not change this flag. For example, a host name of "pc1" with
    ''' this left False still sends a computerHostName element containing pc1 next to a
    ''' computerHostNameSupplied element of false; this class does not reconcile the two. Every
    ''' other Supplied flag here works the same way.
    ''' </summary>
    Private computerHostNameSuppliedField As Boolean
    
    Private computerPrimaryNetworkAddressField As String
    
    Private serialNumberField As String
    
    Private serialNumberSuppliedField As Boolean
    
    Private assetTagField As String
    
    Private assetTagSuppliedField As Boolean
    
    ''' <summary>
    ''' Has no IsNullable attribute, unlike createAgentComponents and sdAgentProperties, so it never
    ''' gets the explicit nil treatment. Whether it is sent as meaningful is signalled only through
    ''' computerTypeSupplied.
    ''' </summary>
    Private computerTypeField As ComputerType
    
    Private computerTypeSuppliedField As Boolean
    
    ''' <summary>
    ''' A Long with no Supplied partner. It is always serialized, and a value never set goes out as
    ''' 0.
    ''' </summary>
    Private operatingSystemTypeField As Long
    
    Private scalabilityServerNameField As String
    
    Private scalabilityServerNameSuppliedField As Boolean
    
    ''' <summary>
    ''' IsNullable True on its property means a Nothing here is written as a nil element. The
    ''' XmlSerializer accepts that setting only on types that can hold Nothing.
    ''' </summary>
    Private createAgentComponentsField As CreateAgentComponents
    
    Private descriptionField As String
    
    Private descriptionSuppliedField As Boolean
    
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
    
    Private computerPrimaryMACAddressField As String
    
    Private computerPrimaryMACAddressSuppliedField As Boolean
    
    ''' <summary>
    ''' Has no Supplied partner, whereas osimBootServerName does. A Nothing here is sent as nil,
    ''' with no flag beside it.
    ''' </summary>
    Private osimImageField As String
    
    Private osimBootServerNameField As String
    
    Private osimBootServerNameSuppliedField As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property computerLabel() As String
        Get
            Return Me.computerLabelField
        End Get
        Set
            Me.computerLabelField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property computerHostName() As String
        Get
            Return Me.computerHostNameField
        End Get
        Set
            Me.computerHostNameField = value
        End Set
    End Property
    
    Public Property computerHostNameSupplied() As Boolean
        Get
            Return Me.computerHostNameSuppliedField
        End Get
        Set
            Me.computerHostNameSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property computerPrimaryNetworkAddress() As String
        Get
            Return Me.computerPrimaryNetworkAddressField
        End Get
        Set
            Me.computerPrimaryNetworkAddressField = value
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
    
    Public Property operatingSystemType() As Long
        Get
            Return Me.operatingSystemTypeField
        End Get
        Set
            Me.operatingSystemTypeField = value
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
    
    Public Property commentSupplied() As Boolean
        Get
            Return Me.commentSuppliedField
        End Get
        Set
            Me.commentSuppliedField = value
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
    
    Public Property computerPrimaryMACAddressSupplied() As Boolean
        Get
            Return Me.computerPrimaryMACAddressSuppliedField
        End Get
        Set
            Me.computerPrimaryMACAddressSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property osimImage() As String
        Get
            Return Me.osimImageField
        End Get
        Set
            Me.osimImageField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property osimBootServerName() As String
        Get
            Return Me.osimBootServerNameField
        End Get
        Set
            Me.osimBootServerNameField = value
        End Set
    End Property
    
    Public Property osimBootServerNameSupplied() As Boolean
        Get
            Return Me.osimBootServerNameSuppliedField
        End Get
        Set
            Me.osimBootServerNameSuppliedField = value
        End Set
    End Property
End Class

''' <summary>
''' Identifies one query by id, name, type and domain id. The three strings are nullable in XML;
''' queryType has no IsNullable setting.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class UnitQueryProperties
    
    Private queryIdField As String
    
    Private queryNameField As String
    
    Private queryTypeField As QueryType
    
    Private queryDomainIdField As String
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property queryId() As String
        Get
            Return Me.queryIdField
        End Get
        Set
            Me.queryIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property queryName() As String
        Get
            Return Me.queryNameField
        End Get
        Set
            Me.queryNameField = value
        End Set
    End Property
    
    Public Property queryType() As QueryType
        Get
            Return Me.queryTypeField
        End Get
        Set
            Me.queryTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property queryDomainId() As String
        Get
            Return Me.queryDomainIdField
        End Get
        Set
            Me.queryDomainIdField = value
        End Set
    End Property
End Class

''' <summary>
''' Four Booleans named after the four members of UnitQueryProperties. As with the server flags,
''' only the names connect them, and every flag is serialized even when False.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class UnitQueryPropertiesRequired
    
    Private queryIdRequiredField As Boolean
    
    Private queryNameRequiredField As Boolean
    
    Private queryTypeRequiredField As Boolean
    
    Private queryDomainIdRequiredField As Boolean
    
    Public Property queryIdRequired() As Boolean
        Get
            Return Me.queryIdRequiredField
        End Get
        Set
            Me.queryIdRequiredField = value
        End Set
    End Property
    
    Public Property queryNameRequired() As Boolean
        Get
            Return Me.queryNameRequiredField
        End Get
        Set
            Me.queryNameRequiredField = value
        End Set
    End Property
    
    Public Property queryTypeRequired() As Boolean
        Get
            Return Me.queryTypeRequiredField
        End Get
        Set
            Me.queryTypeRequiredField = value
        End Set
    End Property
    
    Public Property queryDomainIdRequired() As Boolean
        Get
            Return Me.queryDomainIdRequiredField
        End Get
        Set
            Me.queryDomainIdRequiredField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries a Long size next to a string payload. The class neither derives size from the string nor
''' checks one against the other; for example, a 10-character string with size 0 serializes
''' unchanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class AuthenticationData
    
    Private sizeField As Long
    
    Private authenticationDataField As String
    
    ''' <summary>
    ''' Its value is independent of authenticationData's length. Any agreement between the two must
    ''' come from whoever fills in this object.
    ''' </summary>
    Public Property size() As Long
        Get
            Return Me.sizeField
        End Get
        Set
            Me.sizeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The property shares its name with the class, so inside the XML for this type the payload
    ''' appears as a child element also named authenticationData.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property authenticationData() As String
        Get
            Return Me.authenticationDataField
        End Get
        Set
            Me.authenticationDataField = value
        End Set
    End Property
End Class
