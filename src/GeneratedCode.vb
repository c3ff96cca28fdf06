' Defines serializable data classes for the XML messages of a web service. There are two
' query-property payloads that share an array of QueryFragment, and a unit wrapper that nests an
' account record, a computer record and a profile record. There are also Boolean flag sets that
' parallel the account record. None of the classes holds logic: each public property reads or
' writes one private field, and XmlSerializer turns those public properties into elements in the
' service's XML namespace. The query payloads pair most values with a Boolean Supplied flag, and
' that flag is sent as its own element.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml
Imports System.Xml.Serialization

''' <summary>
''' Carries the settable properties of a query identified by queryId. Most value properties are
''' followed by a Boolean ...Supplied property, and both are written as separate elements. The flag
''' names do not end in Specified, so XmlSerializer does not use them to omit the value element. For
''' example, queryName = "Servers" with queryNameSupplied left at False still sends "Servers",
''' paired with a false flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SetQueryProperties

    ''' <summary>
    ''' The Serializable attribute lets runtime formatters record private field names such as this
    ''' one, so renaming a field stops them reading previously stored binary data. XML output uses
    ''' the public property name instead.
    ''' </summary>
    Private queryIdField As String

    ''' <summary>
    ''' A Boolean defaults to False, so a new instance reports every value as not supplied until the
    ''' caller sets each flag.
    ''' </summary>
    Private queryIdSuppliedField As Boolean

    Private queryNameField As String

    Private queryNameSuppliedField As Boolean

    Private queryTableField As String

    Private queryTableSuppliedField As Boolean

    Private queryTableLabelFieldField As String

    Private queryTableLabelFieldSuppliedField As Boolean

    Private queryTableLabelPrimaryKeyField As String

    Private queryTableLabelPrimaryKeySuppliedField As Boolean

    Private queryTableLabelSecondaryKeyField As String

    Private queryTableLabelSecondaryKeySuppliedField As Boolean

    Private queryFragmentsField() As QueryFragment

    Private queryFragmentsSuppliedField As Boolean

    ''' <summary>
    ''' IsNullable:=True makes a Nothing value appear as an element marked xsi:nil="true" instead of
    ''' being left out, so this element is present in every message. Absence therefore cannot signal
    ''' "no change"; that distinction rests on queryIdSupplied alone.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property queryId() As String
        Get
            Return Me.queryIdField
        End Get
        Set
            Me.queryIdField = value
        End Set
    End Property

    ''' <summary>
    ''' Written as its own xs:boolean element; an explicit false is still written rather than
    ''' dropped.
    ''' </summary>
    Public Property queryIdSupplied() As Boolean
        Get
            Return Me.queryIdSuppliedField
        End Get
        Set
            Me.queryIdSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing gives a nil queryName element, while an empty string gives an empty element without
    ''' the nil marker, so a reader of the XML can tell the two apart.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property queryName() As String
        Get
            Return Me.queryNameField
        End Get
        Set
            Me.queryNameField = value
        End Set
    End Property

    Public Property queryNameSupplied() As Boolean
        Get
            Return Me.queryNameSuppliedField
        End Get
        Set
            Me.queryNameSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' No validation happens here; any string is stored and serialized exactly as assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property queryTable() As String
        Get
            Return Me.queryTableField
        End Get
        Set
            Me.queryTableField = value
        End Set
    End Property

    Public Property queryTableSupplied() As Boolean
        Get
            Return Me.queryTableSuppliedField
        End Get
        Set
            Me.queryTableSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' The property name itself ends in Field, which is why its backing field is
    ''' queryTableLabelFieldField. The XML element takes the property name, queryTableLabelField.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property queryTableLabelField() As String
        Get
            Return Me.queryTableLabelFieldField
        End Get
        Set
            Me.queryTableLabelFieldField = value
        End Set
    End Property

    Public Property queryTableLabelFieldSupplied() As Boolean
        Get
            Return Me.queryTableLabelFieldSuppliedField
        End Get
        Set
            Me.queryTableLabelFieldSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' The primary and secondary label keys are independent strings, each with its own flag, so
    ''' setting one implies nothing about the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property queryTableLabelPrimaryKey() As String
        Get
            Return Me.queryTableLabelPrimaryKeyField
        End Get
        Set
            Me.queryTableLabelPrimaryKeyField = value
        End Set
    End Property

    Public Property queryTableLabelPrimaryKeySupplied() As Boolean
        Get
            Return Me.queryTableLabelPrimaryKeySuppliedField
        End Get
        Set
            Me.queryTableLabelPrimaryKeySuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property queryTableLabelSecondaryKey() As String
        Get
            Return Me.queryTableLabelSecondaryKeyField
        End Get
        Set
            Me.queryTableLabelSecondaryKeyField = value
        End Set
    End Property

    Public Property queryTableLabelSecondaryKeySupplied() As Boolean
        Get
            Return Me.queryTableLabelSecondaryKeySuppliedField
        End Get
        Set
            Me.queryTableLabelSecondaryKeySuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' Wraps the fragments in a queryFragments element whose children are each named
    ''' queryFragmentsArray. A Nothing array is written as a nil wrapper, whereas New
    ''' QueryFragment() {} gives an empty wrapper with no children.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=True),  _
     System.Xml.Serialization.XmlArrayItemAttribute("queryFragmentsArray", IsNullable:=False)>  _
    Public Property queryFragments() As QueryFragment()
        Get
            ' Returns the stored array itself, so changing an element through the returned
            ' reference changes this object. The setter likewise keeps the caller's array rather
            ' than copying it.
            Return Me.queryFragmentsField
        End Get
        Set
            Me.queryFragmentsField = value
        End Set
    End Property

    ''' <summary>
    ''' Setting queryFragments does not touch this flag, and deserialization fills each property
    ''' from its own element. A message that lists fragments but carries false here therefore yields
    ''' a populated array with a False flag.
    ''' </summary>
    Public Property queryFragmentsSupplied() As Boolean
        Get
            Return Me.queryFragmentsSuppliedField
        End Get
        Set
            Me.queryFragmentsSuppliedField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds one piece of a query and is used by the fragment arrays of both query-property classes. It
''' has no Supplied flags, so each of its three members is written whenever a fragment is
''' serialized. DebuggerStepThrough makes a debugger step over these accessors instead of into them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class QueryFragment

    Private queryFragmentTypeField As QueryFragmentType

    Private pseudoStatementField As String

    Private statementField As String

    ''' <summary>
    ''' An enum is a value type, so an unset fragment holds the enum's zero value rather than
    ''' Nothing.
    ''' </summary>
    Public Property queryFragmentType() As QueryFragmentType
        Get
            Return Me.queryFragmentTypeField
        End Get
        Set
            Me.queryFragmentTypeField = value
        End Set
    End Property

    ''' <summary>
    ''' pseudoStatement and statement are independent strings; nothing here keeps them consistent
    ''' with each other or with queryFragmentType.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property pseudoStatement() As String
        Get
            Return Me.pseudoStatementField
        End Get
        Set
            Me.pseudoStatementField = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing is written as nil here too, so a fragment with only pseudoStatement set still emits
    ''' a nil statement element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property statement() As String
        Get
            Return Me.statementField
        End Get
        Set
            Me.statementField = value
        End Set
    End Property
End Class

''' <summary>
''' Same shape as SetQueryProperties, minus queryId and plus queryType with its flag. The two
''' classes share no base type, so a change to a common member has to be made in both. XmlSerializer
''' needs the implicit parameterless constructor, so any added constructor must keep one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class CreateQueryProperties

    ''' <summary>
    ''' Pairs with queryNameSupplied in the same way as in SetQueryProperties, and the flag again
    ''' starts as False.
    ''' </summary>
    Private queryNameField As String

    Private queryNameSuppliedField As Boolean

    Private queryTableField As String

    Private queryTableSuppliedField As Boolean

    ''' <summary>
    ''' An enum field cannot be Nothing, so queryType always holds some value, the enum's zero value
    ''' before assignment. queryTypeSupplied is the only member that shows whether a value was
    ''' chosen.
    ''' </summary>
    Private queryTypeField As QueryType

    Private queryTypeSuppliedField As Boolean

    Private queryTableLabelFieldField As String

    Private queryTableLabelFieldSuppliedField As Boolean

    Private queryTableLabelPrimaryKeyField As String

    Private queryTableLabelPrimaryKeySuppliedField As Boolean

    Private queryTableLabelSecondaryKeyField As String

    Private queryTableLabelSecondaryKeySuppliedField As Boolean

    Private queryFragmentsField() As QueryFragment

    Private queryFragmentsSuppliedField As Boolean

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property queryName() As String
        Get
            Return Me.queryNameField
        End Get
        Set
            Me.queryNameField = value
        End Set
    End Property

    Public Property queryNameSupplied() As Boolean
        Get
            Return Me.queryNameSuppliedField
        End Get
        Set
            Me.queryNameSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property queryTable() As String
        Get
            Return Me.queryTableField
        End Get
        Set
            Me.queryTableField = value
        End Set
    End Property

    Public Property queryTableSupplied() As Boolean
        Get
            Return Me.queryTableSuppliedField
        End Get
        Set
            Me.queryTableSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' There is no IsNullable attribute, and none is possible: a value type has no nil form in this
    ''' message.
    ''' </summary>
    Public Property queryType() As QueryType
        Get
            Return Me.queryTypeField
        End Get
        Set
            Me.queryTypeField = value
        End Set
    End Property

    Public Property queryTypeSupplied() As Boolean
        Get
            Return Me.queryTypeSuppliedField
        End Get
        Set
            Me.queryTypeSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property queryTableLabelField() As String
        Get
            Return Me.queryTableLabelFieldField
        End Get
        Set
            Me.queryTableLabelFieldField = value
        End Set
    End Property

    Public Property queryTableLabelFieldSupplied() As Boolean
        Get
            Return Me.queryTableLabelFieldSuppliedField
        End Get
        Set
            Me.queryTableLabelFieldSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property queryTableLabelPrimaryKey() As String
        Get
            Return Me.queryTableLabelPrimaryKeyField
        End Get
        Set
            Me.queryTableLabelPrimaryKeyField = value
        End Set
    End Property

    Public Property queryTableLabelPrimaryKeySupplied() As Boolean
        Get
            Return Me.queryTableLabelPrimaryKeySuppliedField
        End Get
        Set
            Me.queryTableLabelPrimaryKeySuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property queryTableLabelSecondaryKey() As String
        Get
            Return Me.queryTableLabelSecondaryKeyField
        End Get
        Set
            Me.queryTableLabelSecondaryKeyField = value
        End Set
    End Property

    Public Property queryTableLabelSecondaryKeySupplied() As Boolean
        Get
            Return Me.queryTableLabelSecondaryKeySuppliedField
        End Get
        Set
            Me.queryTableLabelSecondaryKeySuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' Uses the same item name, queryFragmentsArray, as SetQueryProperties, so one fragment array
    ''' assigned to either class produces identical child elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=True),  _
     System.Xml.Serialization.XmlArrayItemAttribute("queryFragmentsArray", IsNullable:=False)>  _
    Public Property queryFragments() As QueryFragment()
        Get
            Return Me.queryFragmentsField
        End Get
        Set
            Me.queryFragmentsField = value
        End Set
    End Property

    ''' <summary>
    ''' As with the other flags, assigning queryFragments leaves this False until the caller sets
    ''' it.
    ''' </summary>
    Public Property queryFragmentsSupplied() As Boolean
        Get
            Return Me.queryFragmentsSuppliedField
        End Get
        Set
            Me.queryFragmentsSuppliedField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds one unitType value and three nested records. Nothing in the class links unitType to which
''' record is filled. The three record properties carry no IsNullable attribute, so the serializer
''' writes each record that is set and omits those left Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class UnitProperties

    Private unitTypeField As UnitType

    Private userAccountPropertiesField As UserAccountProperties

    Private computerPropertiesField As ComputerProperties

    Private userProfilePropertiesField As UserProfileProperties

    ''' <summary>
    ''' unitType is a value type, so it holds a value even on a fresh instance whose three records
    ''' are all still Nothing.
    ''' </summary>
    Public Property unitType() As UnitType
        Get
            Return Me.unitTypeField
        End Get
        Set
            Me.unitTypeField = value
        End Set
    End Property

    ''' <summary>
    ''' The getter hands back the nested instance itself, so edits made through it change this
    ''' UnitProperties.
    ''' </summary>
    Public Property userAccountProperties() As UserAccountProperties
        Get
            Return Me.userAccountPropertiesField
        End Get
        Set
            Me.userAccountPropertiesField = value
        End Set
    End Property

    ''' <summary>
    ''' ComputerProperties and UserProfileProperties share most computer fields but are separate
    ''' types, so filling one does not fill the other.
    ''' </summary>
    Public Property computerProperties() As ComputerProperties
        Get
            Return Me.computerPropertiesField
        End Get
        Set
            Me.computerPropertiesField = value
        End Set
    End Property

    ''' <summary>
    ''' The profile record repeats computer fields inline rather than referencing a
    ''' ComputerProperties. A unit with both records set can therefore carry the same computer data
    ''' twice.
    ''' </summary>
    Public Property userProfileProperties() As UserProfileProperties
        Get
            Return Me.userProfilePropertiesField
        End Get
        Set
            Me.userProfilePropertiesField = value
        End Set
    End Property
End Class

''' <summary>
''' Flat record of one user account: string identifiers and labels, a usage mask, audit users and
''' dates, and a version number. It has no Supplied flags. String members left Nothing are written
''' as nil, and value-type members carry a value in every case.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class UserAccountProperties

    Private userAccountUUIDField As String

    Private userAccountNameField As String

    Private userUsageListField As UsageListMask

    Private userAccountURIField As String

    Private userAccountLabelField As String

    Private userAccountDomainUUIDField As String

    Private domainLabelField As String

    Private creationUserAccountField As String

    ''' <summary>
    ''' Date is a value type, so an unset date holds 1/1/0001 00:00:00 and is written as
    ''' 0001-01-01T00:00:00 rather than omitted.
    ''' </summary>
    Private creationDateField As Date

    Private lastUpdatedUserAccountField As String

    Private lastUpdatedDateField As Date

    ''' <summary>
    ''' A Long defaults to 0, so an account whose version was never set is sent with version 0.
    ''' </summary>
    Private userAccountVersionNumberField As Long

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property userAccountUUID() As String
        Get
            Return Me.userAccountUUIDField
        End Get
        Set
            Me.userAccountUUIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property userAccountName() As String
        Get
            Return Me.userAccountNameField
        End Get
        Set
            Me.userAccountNameField = value
        End Set
    End Property

    ''' <summary>
    ''' This member is named userUsageList, but its counterpart in UserAccountPropertiesRequired is
    ''' userAccountUsageListRequired. The two classes therefore cannot be paired by appending
    ''' Required to property names.
    ''' </summary>
    Public Property userUsageList() As UsageListMask
        Get
            Return Me.userUsageListField
        End Get
        Set
            Me.userUsageListField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property userAccountURI() As String
        Get
            Return Me.userAccountURIField
        End Get
        Set
            Me.userAccountURIField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property userAccountLabel() As String
        Get
            Return Me.userAccountLabelField
        End Get
        Set
            Me.userAccountLabelField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property userAccountDomainUUID() As String
        Get
            Return Me.userAccountDomainUUIDField
        End Get
        Set
            Me.userAccountDomainUUIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property domainLabel() As String
        Get
            Return Me.domainLabelField
        End Get
        Set
            Me.domainLabelField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property creationUserAccount() As String
        Get
            Return Me.creationUserAccountField
        End Get
        Set
            Me.creationUserAccountField = value
        End Set
    End Property

    ''' <summary>
    ''' The DateTime Kind shapes the text: a Utc value ends in Z, a Local value carries its offset,
    ''' and an Unspecified value has no zone. Noon Local in a UTC+2 zone, for example, is written
    ''' with +02:00.
    ''' </summary>
    Public Property creationDate() As Date
        Get
            Return Me.creationDateField
        End Get
        Set
            Me.creationDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property lastUpdatedUserAccount() As String
        Get
            Return Me.lastUpdatedUserAccountField
        End Get
        Set
            Me.lastUpdatedUserAccountField = value
        End Set
    End Property

    Public Property lastUpdatedDate() As Date
        Get
            Return Me.lastUpdatedDateField
        End Get
        Set
            Me.lastUpdatedDateField = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing here increments or compares the number; it is stored and sent exactly as assigned.
    ''' </summary>
    Public Property userAccountVersionNumber() As Long
        Get
            Return Me.userAccountVersionNumberField
        End Get
        Set
            Me.userAccountVersionNumberField = value
        End Set
    End Property
End Class

''' <summary>
''' Flat record of one computer: identity strings, hardware identifiers, a numeric class ID and a
''' usage mask. It follows the same audit pattern as the account record: creation and last-update
''' user strings and dates, then a version number.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class ComputerProperties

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
    ''' Unlike the other identifiers, the class ID is a Long, so it defaults to 0 and can never be
    ''' nil.
    ''' </summary>
    Private computerClassIDField As Long

    Private computerUsageListField As UsageListMask

    Private computerURIField As String

    Private computerSystemIDField As String

    Private computerVendorNameField As String

    Private computerDomainLabelField As String

    Private computerCreationUserField As String

    Private computerCreationDateField As Date

    Private computerLastUpdatedUserField As String

    Private computerLastUpdatedDateField As Date

    Private computerVersionNumberField As Long

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property computerUUID() As String
        Get
            Return Me.computerUUIDField
        End Get
        Set
            Me.computerUUIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property computerLabel() As String
        Get
            Return Me.computerLabelField
        End Get
        Set
            Me.computerLabelField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property computerDomainUUID() As String
        Get
            Return Me.computerDomainUUIDField
        End Get
        Set
            Me.computerDomainUUIDField = value
        End Set
    End Property

    ''' <summary>
    ''' The network and MAC addresses are free-form strings; no format is parsed or checked before
    ''' serialization.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property computerPrimaryNetworkAddress() As String
        Get
            Return Me.computerPrimaryNetworkAddressField
        End Get
        Set
            Me.computerPrimaryNetworkAddressField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property computerHostUUID() As String
        Get
            Return Me.computerHostUUIDField
        End Get
        Set
            Me.computerHostUUIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property computerAssetSourceUUID() As String
        Get
            Return Me.computerAssetSourceUUIDField
        End Get
        Set
            Me.computerAssetSourceUUIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property computerHostName() As String
        Get
            Return Me.computerHostNameField
        End Get
        Set
            Me.computerHostNameField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property computerSerialNumber() As String
        Get
            Return Me.computerSerialNumberField
        End Get
        Set
            Me.computerSerialNumberField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property computerDiscSerialNumber() As String
        Get
            Return Me.computerDiscSerialNumberField
        End Get
        Set
            Me.computerDiscSerialNumberField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property computerPrimaryMACAddress() As String
        Get
            Return Me.computerPrimaryMACAddressField
        End Get
        Set
            Me.computerPrimaryMACAddressField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property computerAssetTag() As String
        Get
            Return Me.computerAssetTagField
        End Get
        Set
            Me.computerAssetTagField = value
        End Set
    End Property

    Public Property computerClassID() As Long
        Get
            Return Me.computerClassIDField
        End Get
        Set
            Me.computerClassIDField = value
        End Set
    End Property

    ''' <summary>
    ''' Uses the same UsageListMask type as the account record. The profile record has two members
    ''' of this type, computerUserUsageList and computerUsageList.
    ''' </summary>
    Public Property computerUsageList() As UsageListMask
        Get
            Return Me.computerUsageListField
        End Get
        Set
            Me.computerUsageListField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property computerURI() As String
        Get
            Return Me.computerURIField
        End Get
        Set
            Me.computerURIField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property computerSystemID() As String
        Get
            Return Me.computerSystemIDField
        End Get
        Set
            Me.computerSystemIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property computerVendorName() As String
        Get
            Return Me.computerVendorNameField
        End Get
        Set
            Me.computerVendorNameField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property computerDomainLabel() As String
        Get
            Return Me.computerDomainLabelField
        End Get
        Set
            Me.computerDomainLabelField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property computerCreationUser() As String
        Get
            Return Me.computerCreationUserField
        End Get
        Set
            Me.computerCreationUserField = value
        End Set
    End Property

    Public Property computerCreationDate() As Date
        Get
            Return Me.computerCreationDateField
        End Get
        Set
            Me.computerCreationDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property computerLastUpdatedUser() As String
        Get
            Return Me.computerLastUpdatedUserField
        End Get
        Set
            Me.computerLastUpdatedUserField = value
        End Set
    End Property

    Public Property computerLastUpdatedDate() As Date
        Get
            Return Me.computerLastUpdatedDateField
        End Get
        Set
            Me.computerLastUpdatedDateField = value
        End Set
    End Property

    Public Property computerVersionNumber() As Long
        Get
            Return Me.computerVersionNumberField
        End Get
        Set
            Me.computerVersionNumberField = value
        End Set
    End Property
End Class

''' <summary>
''' Record of one user profile that links an account and a computer by their UUID strings. It holds
''' profile audit fields, then repeats the computer fields inline. It shares no code with
''' ComputerProperties, so the duplicated members must be kept in step by hand.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class UserProfileProperties

    Private userProfileUUIDField As String

    ''' <summary>
    ''' userAccountUUID and computerUUID are plain strings; nothing checks them against the UUIDs in
    ''' any account or computer record sent alongside.
    ''' </summary>
    Private userAccountUUIDField As String

    Private computerUUIDField As String

    Private userProfileLabelField As String

    ''' <summary>
    ''' A Long count that defaults to 0; it is carried as data and never adjusted by this class.
    ''' </summary>
    Private userProfileReferenceCountField As Long

    Private computerUserUsageListField As UsageListMask

    Private computerDomainUUIDField As String

    Private userProfileCreationUserField As String

    ''' <summary>
    ''' The profile audit members mix prefixes: the users are userProfile..., the dates
    ''' computerUser..., and the version userProfile.... Element names follow these property names
    ''' exactly.
    ''' </summary>
    Private computerUserCreationDateField As Date

    Private userProfileLastUpdatedUserField As String

    Private computerUserLastUpdatedDateField As Date

    Private userProfileVersionNumberField As Long

    ''' <summary>
    ''' From here the members match ComputerProperties one for one, with identical names and types.
    ''' computerUUID and computerDomainUUID appear earlier, and computerLabel has no counterpart.
    ''' Copying between the two classes is a member-by-member assignment.
    ''' </summary>
    Private computerPrimaryNetworkAddressField As String

    Private computerHostUUIDField As String

    Private computerAssetSourceUUIDField As String

    Private computerHostNameField As String

    Private computerSerialNumberField As String

    Private computerDiscSerialNumberField As String

    Private computerPrimaryMACAddressField As String

    Private computerAssetTagField As String

    Private computerClassIDField As Long

    Private computerUsageListField As UsageListMask

    Private computerURIField As String

    Private computerSystemIDField As String

    Private computerVendorNameField As String

    Private computerDomainLabelField As String

    Private computerCreationUserField As String

    Private computerCreationDateField As Date

    Private computerLastUpdatedUserField As String

    Private computerLastUpdatedDateField As Date

    Private computerVersionNumberField As Long

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property userProfileUUID() As String
        Get
            Return Me.userProfileUUIDField
        End Get
        Set
            Me.userProfileUUIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property userAccountUUID() As String
        Get
            Return Me.userAccountUUIDField
        End Get
        Set
            Me.userAccountUUIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property computerUUID() As String
        Get
            Return Me.computerUUIDField
        End Get
        Set
            Me.computerUUIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property userProfileLabel() As String
        Get
            Return Me.userProfileLabelField
        End Get
        Set
            Me.userProfileLabelField = value
        End Set
    End Property

    Public Property userProfileReferenceCount() As Long
        Get
            Return Me.userProfileReferenceCountField
        End Get
        Set
            Me.userProfileReferenceCountField = value
        End Set
    End Property

    ''' <summary>
    ''' Separate from computerUsageList further down: both are UsageListMask, and each is serialized
    ''' under its own name.
    ''' </summary>
    Public Property computerUserUsageList() As UsageListMask
        Get
            Return Me.computerUserUsageListField
        End Get
        Set
            Me.computerUserUsageListField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property computerDomainUUID() As String
        Get
            Return Me.computerDomainUUIDField
        End Get
        Set
            Me.computerDomainUUIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property userProfileCreationUser() As String
        Get
            Return Me.userProfileCreationUserField
        End Get
        Set
            Me.userProfileCreationUserField = value
        End Set
    End Property

    Public Property computerUserCreationDate() As Date
        Get
            Return Me.computerUserCreationDateField
        End Get
        Set
            Me.computerUserCreationDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property userProfileLastUpdatedUser() As String
        Get
            Return Me.userProfileLastUpdatedUserField
        End Get
        Set
            Me.userProfileLastUpdatedUserField = value
        End Set
    End Property

    Public Property computerUserLastUpdatedDate() As Date
        Get
            Return Me.computerUserLastUpdatedDateField
        End Get
        Set
            Me.computerUserLastUpdatedDateField = value
        End Set
    End Property

    Public Property userProfileVersionNumber() As Long
        Get
            Return Me.userProfileVersionNumberField
        End Get
        Set
            Me.userProfileVersionNumberField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property computerPrimaryNetworkAddress() As String
        Get
            Return Me.computerPrimaryNetworkAddressField
        End Get
        Set
            Me.computerPrimaryNetworkAddressField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property computerHostUUID() As String
        Get
            Return Me.computerHostUUIDField
        End Get
        Set
            Me.computerHostUUIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property computerAssetSourceUUID() As String
        Get
            Return Me.computerAssetSourceUUIDField
        End Get
        Set
            Me.computerAssetSourceUUIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property computerHostName() As String
        Get
            Return Me.computerHostNameField
        End Get
        Set
            Me.computerHostNameField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property computerSerialNumber() As String
        Get
            Return Me.computerSerialNumberField
        End Get
        Set
            Me.computerSerialNumberField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property computerDiscSerialNumber() As String
        Get
            Return Me.computerDiscSerialNumberField
        End Get
        Set
            Me.computerDiscSerialNumberField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property computerPrimaryMACAddress() As String
        Get
            Return Me.computerPrimaryMACAddressField
        End Get
        Set
            Me.computerPrimaryMACAddressField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property computerAssetTag() As String
        Get
            Return Me.computerAssetTagField
        End Get
        Set
            Me.computerAssetTagField = value
        End Set
    End Property

    Public Property computerClassID() As Long
        Get
            Return Me.computerClassIDField
        End Get
        Set
            Me.computerClassIDField = value
        End Set
    End Property

    Public Property computerUsageList() As UsageListMask
        Get
            Return Me.computerUsageListField
        End Get
        Set
            Me.computerUsageListField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property computerURI() As String
        Get
            Return Me.computerURIField
        End Get
        Set
            Me.computerURIField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property computerSystemID() As String
        Get
            Return Me.computerSystemIDField
        End Get
        Set
            Me.computerSystemIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property computerVendorName() As String
        Get
            Return Me.computerVendorNameField
        End Get
        Set
            Me.computerVendorNameField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property computerDomainLabel() As String
        Get
            Return Me.computerDomainLabelField
        End Get
        Set
            Me.computerDomainLabelField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property computerCreationUser() As String
        Get
            Return Me.computerCreationUserField
        End Get
        Set
            Me.computerCreationUserField = value
        End Set
    End Property

    Public Property computerCreationDate() As Date
        Get
            Return Me.computerCreationDateField
        End Get
        Set
            Me.computerCreationDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property computerLastUpdatedUser() As String
        Get
            Return Me.computerLastUpdatedUserField
        End Get
        Set
            Me.computerLastUpdatedUserField = value
        End Set
    End Property

    Public Property computerLastUpdatedDate() As Date
        Get
            Return Me.computerLastUpdatedDateField
        End Get
        Set
            Me.computerLastUpdatedDateField = value
        End Set
    End Property

    ''' <summary>
    ''' Separate from userProfileVersionNumber, so a profile message carries two version numbers,
    ''' each defaulting to 0.
    ''' </summary>
    Public Property computerVersionNumber() As Long
        Get
            Return Me.computerVersionNumberField
        End Get
        Set
            Me.computerVersionNumberField = value
        End Set
    End Property
End Class

''' <summary>
''' Parallels UnitProperties but has no unitType, only three nested flag sets. Each flag set is
''' omitted from the XML while it is Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class UnitPropertiesRequired

    Private userAccountPropertiesRequiredField As UserAccountPropertiesRequired

    Private computerPropertiesRequiredField As ComputerPropertiesRequired

    Private userProfilePropertiesRequiredField As UserProfilePropertiesRequired

    ''' <summary>
    ''' A Nothing flag set is omitted entirely. That differs from a flag set whose members are all
    ''' False, which is written with every element present.
    ''' </summary>
    Public Property userAccountPropertiesRequired() As UserAccountPropertiesRequired
        Get
            Return Me.userAccountPropertiesRequiredField
        End Get
        Set
            Me.userAccountPropertiesRequiredField = value
        End Set
    End Property

    Public Property computerPropertiesRequired() As ComputerPropertiesRequired
        Get
            Return Me.computerPropertiesRequiredField
        End Get
        Set
            Me.computerPropertiesRequiredField = value
        End Set
    End Property

    Public Property userProfilePropertiesRequired() As UserProfilePropertiesRequired
        Get
            Return Me.userProfilePropertiesRequiredField
        End Get
        Set
            Me.userProfilePropertiesRequiredField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds one Boolean per UserAccountProperties member, in the same order. Every flag starts False
''' and is serialized as true or false, so a new instance sends twelve false elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class UserAccountPropertiesRequired

    Private userAccountUUIDRequiredField As Boolean

    Private userAccountNameRequiredField As Boolean

    Private userAccountUsageListRequiredField As Boolean

    Private userAccountURIRequiredField As Boolean

    Private userAccountLabelRequiredField As Boolean

    Private userAccountDomainUUIDRequiredField As Boolean

    Private domainLabelRequiredField As Boolean

    Private creationUserAccountRequiredField As Boolean

    Private creationDateRequiredField As Boolean

    Private lastUpdatedUserAccountRequiredField As Boolean

    Private lastUpdatedDateRequiredField As Boolean

    Private userAccountVersionNumberRequiredField As Boolean

    ''' <summary>
    ''' Setting two flags, for example userAccountUUIDRequired and userAccountNameRequired, yields
    ''' two true elements and ten false ones. No member sets the flags in bulk.
    ''' </summary>
    Public Property userAccountUUIDRequired() As Boolean
        Get
            Return Me.userAccountUUIDRequiredField
        End Get
        Set
            Me.userAccountUUIDRequiredField = value
        End Set
    End Property

    Public Property userAccountNameRequired() As Boolean
        Get
            Return Me.userAccountNameRequiredField
        End Get
        Set
            Me.userAccountNameRequiredField = value
        End Set
    End Property

    Public Property userAccountUsageListRequired() As Boolean
        Get
            Return Me.userAccountUsageListRequiredField
        End Get
        Set
            Me.userAccountUsageListRequiredField = value
        End Set
    End Property

    Public Property userAccountURIRequired() As Boolean
        Get
            Return Me.userAccountURIRequiredField
        End Get
        Set
            Me.userAccountURIRequiredField = value
        End Set
    End Property

    Public Property userAccountLabelRequired() As Boolean
        Get
            Return Me.userAccountLabelRequiredField
        End Get
        Set
            Me.userAccountLabelRequiredField = value
        End Set
    End Property

    Public Property userAccountDomainUUIDRequired() As Boolean
        Get
            Return Me.userAccountDomainUUIDRequiredField
        End Get
        Set
            Me.userAccountDomainUUIDRequiredField = value
        End Set
    End Property

    Public Property domainLabelRequired() As Boolean
        Get
            Return Me.domainLabelRequiredField
        End Get
        Set
            Me.domainLabelRequiredField = value
        End Set
    End Property

    Public Property creationUserAccountRequired() As Boolean
        Get
            Return Me.creationUserAccountRequiredField
        End Get
        Set
            Me.creationUserAccountRequiredField = value
        End Set
    End Property

    ''' <summary>
    ''' Like the rest, this is only a Boolean; the flag set carries no date values itself.
    ''' </summary>
    Public Property creationDateRequired() As Boolean
        Get
            Return Me.creationDateRequiredField
        End Get
        Set
            Me.creationDateRequiredField = value
        End Set
    End Property

    Public Property lastUpdatedUserAccountRequired() As Boolean
        Get
            Return Me.lastUpdatedUserAccountRequiredField
        End Get
        Set
            Me.lastUpdatedUserAccountRequiredField = value
        End Set
    End Property

    Public Property lastUpdatedDateRequired() As Boolean
        Get
            Return Me.lastUpdatedDateRequiredField
        End Get
        Set
            Me.lastUpdatedDateRequiredField = value
        End Set
    End Property

    ''' <summary>
    ''' The last flag, matching userAccountVersionNumber, which is the last member of
    ''' UserAccountProperties.
    ''' </summary>
    Public Property userAccountVersionNumberRequired() As Boolean
        Get
            Return Me.userAccountVersionNumberRequiredField
        End Get
        Set
            Me.userAccountVersionNumberRequiredField = value
        End Set
    End Property
End Class
