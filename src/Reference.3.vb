' Defines the classes that carry software package and package procedure data as XML elements. Each
' class is only private fields behind get/set properties, with no logic, and none of them calls
' another. XmlSerializer writes each public property as a child element in the namespace named by
' the class's XmlType attribute, so the property names and types set the wire format. The request
' classes pair most values with a separate Boolean "Supplied" property, and a caller has to set
' that flag itself because no setter touches another field. The other classes carry filter
' clauses, a full package record, per-field Boolean flags, and a name/value pair.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Holds one package procedure's settings as value/flag pairs, where each setting X has a Boolean
''' XSupplied. XmlSerializer only treats properties named "XSpecified" as hidden presence markers,
''' so these flags are written as ordinary elements beside their values, and every value is written
''' whatever its flag says. Assigning a value leaves its flag False. A reader of the message can
''' therefore tell a deliberate False, 0 or Nothing from a default only if the caller also set the
''' flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class CommonSoftwarePackageProcedureProperties3
    
    Private softwarePackageProcedureNameField As String
    
    Private softwarePackageProcedureNameSuppliedField As Boolean
    
    ''' <summary>
    ''' Enum fields can never be Nothing and start at the enum's zero value, so this field alone
    ''' cannot show whether a task was chosen. That is the job of
    ''' softwarePackageProcedureTaskSupplied.
    ''' </summary>
    Private softwarePackageProcedureTaskField As SoftwarePackageProcedureTask
    
    Private softwarePackageProcedureTaskSuppliedField As Boolean
    
    Private softwarePackageProcedureTypeField As SoftwarePackageProcedureType
    
    Private softwarePackageProcedureTypeSuppliedField As Boolean
    
    Private commentField As String
    
    Private commentSuppliedField As Boolean
    
    Private userSelectableField As Boolean
    
    Private userSelectableSuppliedField As Boolean
    
    Private externalProcedureField As Boolean
    
    Private externalProcedureSuppliedField As Boolean
    
    ''' <summary>
    ''' The codes for this 64-bit number are not defined in these classes. Zero is both the default
    ''' and a value that can be sent, so operatingSystemTypeSupplied is the only sign that it was
    ''' set on purpose.
    ''' </summary>
    Private operatingSystemTypeField As Long
    
    Private operatingSystemTypeSuppliedField As Boolean
    
    Private subPathField As String
    
    Private subPathSuppliedField As Boolean
    
    Private procToRunField As String
    
    Private procToRunSuppliedField As Boolean
    
    Private parametersField As String
    
    Private parametersSuppliedField As Boolean
    
    Private softwarePackageVolumeIdField As String
    
    Private softwarePackageVolumeIdSuppliedField As Boolean
    
    ''' <summary>
    ''' The three mask settings are enum-typed. bootBeforeMask and bootAfterMask share the type
    ''' SoftwarePackageProcedureBootMask2 but are stored, flagged and serialized separately.
    ''' </summary>
    Private operationMaskField As SoftwarePackageProcedureOperationMask3
    
    Private operationMaskSuppliedField As Boolean
    
    Private bootBeforeMaskField As SoftwarePackageProcedureBootMask2
    
    Private bootBeforeMaskSuppliedField As Boolean
    
    Private bootAfterMaskField As SoftwarePackageProcedureBootMask2
    
    Private bootAfterMaskSuppliedField As Boolean
    
    ''' <summary>
    ''' The element name comes from the property name dependancyQueryId, spelling included. Renaming
    ''' the property would change the element this value is written to and read from.
    ''' </summary>
    Private dependancyQueryIdField As String
    
    Private dependancyQueryIdSuppliedField As Boolean
    
    Private managementTypeMaskField As SoftwarePackageProcedureManagementTypeMask
    
    Private managementTypeMaskSuppliedField As Boolean
    
    ''' <summary>
    ''' IsNullable:=True makes XmlSerializer write a Nothing value as an element marked
    ''' xsi:nil="true" instead of leaving it out. Every string property below with this attribute
    ''' therefore always appears in the message.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageProcedureName() As String
        Get
            Return Me.softwarePackageProcedureNameField
        End Get
        Set
            ' Stores the reference exactly as given, with no trimming, length check or null check.
            ' Any validation has to happen outside this class.
            Me.softwarePackageProcedureNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as its own Boolean element. It defaults to False, so a freshly constructed object
    ''' reports every setting as not supplied until the caller sets each flag.
    ''' </summary>
    Public Property softwarePackageProcedureNameSupplied() As Boolean
        Get
            Return Me.softwarePackageProcedureNameSuppliedField
        End Get
        Set
            Me.softwarePackageProcedureNameSuppliedField = value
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
    
    Public Property softwarePackageProcedureTaskSupplied() As Boolean
        Get
            Return Me.softwarePackageProcedureTaskSuppliedField
        End Get
        Set
            Me.softwarePackageProcedureTaskSuppliedField = value
        End Set
    End Property
    
    Public Property softwarePackageProcedureType() As SoftwarePackageProcedureType
        Get
            Return Me.softwarePackageProcedureTypeField
        End Get
        Set
            Me.softwarePackageProcedureTypeField = value
        End Set
    End Property
    
    Public Property softwarePackageProcedureTypeSupplied() As Boolean
        Get
            Return Me.softwarePackageProcedureTypeSuppliedField
        End Get
        Set
            Me.softwarePackageProcedureTypeSuppliedField = value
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
    
    ''' <summary>
    ''' A Boolean cannot be Nothing, and False is both its default and a real choice, which is why
    ''' userSelectableSupplied exists alongside it.
    ''' </summary>
    Public Property userSelectable() As Boolean
        Get
            Return Me.userSelectableField
        End Get
        Set
            Me.userSelectableField = value
        End Set
    End Property
    
    Public Property userSelectableSupplied() As Boolean
        Get
            Return Me.userSelectableSuppliedField
        End Get
        Set
            Me.userSelectableSuppliedField = value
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
    
    Public Property externalProcedureSupplied() As Boolean
        Get
            Return Me.externalProcedureSuppliedField
        End Get
        Set
            Me.externalProcedureSuppliedField = value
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
    
    Public Property operatingSystemTypeSupplied() As Boolean
        Get
            Return Me.operatingSystemTypeSuppliedField
        End Get
        Set
            Me.operatingSystemTypeSuppliedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' subPath, procToRun and parameters are plain strings. XmlSerializer escapes characters such
    ''' as &lt; and &amp; when writing them, so callers pass raw text, not pre-escaped XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property subPath() As String
        Get
            Return Me.subPathField
        End Get
        Set
            Me.subPathField = value
        End Set
    End Property
    
    Public Property subPathSupplied() As Boolean
        Get
            Return Me.subPathSuppliedField
        End Get
        Set
            Me.subPathSuppliedField = value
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
    
    Public Property procToRunSupplied() As Boolean
        Get
            Return Me.procToRunSuppliedField
        End Get
        Set
            Me.procToRunSuppliedField = value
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
    
    Public Property parametersSupplied() As Boolean
        Get
            Return Me.parametersSuppliedField
        End Get
        Set
            Me.parametersSuppliedField = value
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
    
    Public Property softwarePackageVolumeIdSupplied() As Boolean
        Get
            Return Me.softwarePackageVolumeIdSuppliedField
        End Get
        Set
            Me.softwarePackageVolumeIdSuppliedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' VB does not check enum assignments, so any integer cast to
    ''' SoftwarePackageProcedureOperationMask3 is stored here unchanged.
    ''' </summary>
    Public Property operationMask() As SoftwarePackageProcedureOperationMask3
        Get
            Return Me.operationMaskField
        End Get
        Set
            Me.operationMaskField = value
        End Set
    End Property
    
    Public Property operationMaskSupplied() As Boolean
        Get
            Return Me.operationMaskSuppliedField
        End Get
        Set
            Me.operationMaskSuppliedField = value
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
    
    Public Property bootBeforeMaskSupplied() As Boolean
        Get
            Return Me.bootBeforeMaskSuppliedField
        End Get
        Set
            Me.bootBeforeMaskSuppliedField = value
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
    
    Public Property bootAfterMaskSupplied() As Boolean
        Get
            Return Me.bootAfterMaskSuppliedField
        End Get
        Set
            Me.bootAfterMaskSuppliedField = value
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
    
    Public Property dependancyQueryIdSupplied() As Boolean
        Get
            Return Me.dependancyQueryIdSuppliedField
        End Get
        Set
            Me.dependancyQueryIdSuppliedField = value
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
    
    Public Property managementTypeMaskSupplied() As Boolean
        Get
            Return Me.managementTypeMaskSuppliedField
        End Get
        Set
            Me.managementTypeMaskSuppliedField = value
        End Set
    End Property
End Class

''' <summary>
''' Request wrapper that pairs an owning package's identifier with a
''' CommonSoftwarePackageProcedureProperties3 payload. As on the other classes, DebuggerStepThrough
''' makes the debugger step over these accessors, and Serializable lets runtime serializers copy the
''' private fields directly.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class CreateSoftwarePackageProcedureProperties3
    
    Private softwarePackageIdField As String
    
    Private softwarePackageIdSuppliedField As Boolean
    
    ''' <summary>
    ''' This nested payload has no Supplied flag of its own; its presence is shown by the element
    ''' itself.
    ''' </summary>
    Private commonSoftwarePackageProcedurePropertiesField As CommonSoftwarePackageProcedureProperties3
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageId() As String
        Get
            Return Me.softwarePackageIdField
        End Get
        Set
            Me.softwarePackageIdField = value
        End Set
    End Property
    
    Public Property softwarePackageIdSupplied() As Boolean
        Get
            Return Me.softwarePackageIdSuppliedField
        End Get
        Set
            Me.softwarePackageIdSuppliedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Stores a reference, not a copy, so changes made to the nested object after assignment appear
    ''' in what gets serialized. A Nothing payload is written as an xsi:nil element because of
    ''' IsNullable.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property commonSoftwarePackageProcedureProperties() As CommonSoftwarePackageProcedureProperties3
        Get
            Return Me.commonSoftwarePackageProcedurePropertiesField
        End Get
        Set
            Me.commonSoftwarePackageProcedurePropertiesField = value
        End Set
    End Property
End Class

''' <summary>
''' One filter clause made of a property selector, a condition, and three possible operands: text,
''' date-time and number. All three operands are serialized on every filter whatever the property or
''' condition. Unused ones go out at their defaults: Nothing as a nil element, an unset Date as
''' 0001-01-01T00:00:00, and 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SoftwarePackageFilter3
    
    Private swPkgPropertyField As SoftwarePackageProperty
    
    Private conditionField As FILTERCONDITION
    
    Private searchStringField As String
    
    ''' <summary>
    ''' XmlSerializer writes a Date as an xs:dateTime string. The value's Kind decides whether a
    ''' zone suffix is added, so the same clock time assigned as Local, Utc or Unspecified produces
    ''' different text.
    ''' </summary>
    Private dateTimeField As Date
    
    ''' <summary>
    ''' Long operand, so numbers beyond Integer's 2,147,483,647 fit. Zero is indistinguishable from
    ''' unset.
    ''' </summary>
    Private searchValueField As Long
    
    Public Property swPkgProperty() As SoftwarePackageProperty
        Get
            Return Me.swPkgPropertyField
        End Get
        Set
            Me.swPkgPropertyField = value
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property searchString() As String
        Get
            Return Me.searchStringField
        End Get
        Set
            Me.searchStringField = value
        End Set
    End Property
    
    Public Property dateTime() As Date
        Get
            Return Me.dateTimeField
        End Get
        Set
            Me.dateTimeField = value
        End Set
    End Property
    
    Public Property searchValue() As Long
        Get
            Return Me.searchValueField
        End Get
        Set
            Me.searchValueField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries a list of filter clauses plus matchAll. Despite the "ArrayOf" name, the
''' XmlElement("filter") attribute on the array property makes each item a repeated filter element
''' placed directly inside this type, with no extra wrapping element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class ArrayOfSoftwarePackageFilter3
    
    Private filterField() As SoftwarePackageFilter3
    
    Private matchAllField As Boolean
    
    ''' <summary>
    ''' A Nothing array and an empty array both produce no filter elements, so the two look the same
    ''' once serialized. The getter returns the stored array itself, so editing its items changes
    ''' this object's list.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("filter")>  _
    Public Property filter() As SoftwarePackageFilter3()
        Get
            Return Me.filterField
        End Get
        Set
            Me.filterField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Sent with every filter list and False unless set. How it combines the clauses is not decided
    ''' in these classes.
    ''' </summary>
    Public Property matchAll() As Boolean
        Get
            Return Me.matchAllField
        End Get
        Set
            Me.matchAllField = value
        End Set
    End Property
End Class

''' <summary>
''' Flat record describing one software package, with no Supplied flags, so every member is always
''' written. Strings go out as a value or a nil element; numbers, Booleans and dates go out as their
''' defaults when never assigned. Several members are raw Integer codes, such as packageState,
''' sourceMedium, packageFiledBy, packageType, archiveAt and packageFormat, whose meanings are not
''' defined in these classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SoftwarePackageProperties3
    
    Private softwarePackageIdField As String
    
    Private softwarePackageNameField As String
    
    Private softwarePackageVersionField As String
    
    Private basedOnSoftwarePackageIdField As String
    
    Private basedOnSoftwarePackageNameField As String
    
    Private basedOnSoftwarePackageVersionField As String
    
    Private supplierField As String
    
    Private commentField As String
    
    Private sourcePathField As String
    
    ''' <summary>
    ''' Plain Integer rather than an enum, so any value is accepted and stored as is.
    ''' </summary>
    Private packageStateField As Integer
    
    Private userSelectableField As Boolean
    
    Private sourceMediumField As Integer
    
    Private packageFiledByField As Integer
    
    ''' <summary>
    ''' registrationDateTime, changeDateTime and archDateTime stay at Date.MinValue if never
    ''' assigned. With no flag beside them, a reader cannot tell that from a real value.
    ''' </summary>
    Private registrationDateTimeField As Date
    
    Private changeDateTimeField As Date
    
    Private packageTypeField As Integer
    
    ''' <summary>
    ''' packetSize and buildOnSize are Long, which leaves room for values beyond 2,147,483,647. No
    ''' unit is stated in this class.
    ''' </summary>
    Private packetSizeField As Long
    
    Private buildOnSizeField As Long
    
    Private archivePathField As String
    
    Private archiveCommentField As String
    
    Private archivedByField As String
    
    Private archiveAtField As Integer
    
    Private archDateTimeField As Date
    
    Private checksumField As Boolean
    
    Private packageFormatField As Integer
    
    ''' <summary>
    ''' Holds XML as an ordinary string. XmlSerializer escapes its angle brackets when writing, so
    ''' the metadata travels as text content inside one element, not as nested elements. A reader
    ''' must parse it separately.
    ''' </summary>
    Private packageMetadataXMLField As String
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property basedOnSoftwarePackageId() As String
        Get
            Return Me.basedOnSoftwarePackageIdField
        End Get
        Set
            Me.basedOnSoftwarePackageIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property basedOnSoftwarePackageName() As String
        Get
            Return Me.basedOnSoftwarePackageNameField
        End Get
        Set
            Me.basedOnSoftwarePackageNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property basedOnSoftwarePackageVersion() As String
        Get
            Return Me.basedOnSoftwarePackageVersionField
        End Get
        Set
            Me.basedOnSoftwarePackageVersionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property supplier() As String
        Get
            Return Me.supplierField
        End Get
        Set
            Me.supplierField = value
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
    Public Property sourcePath() As String
        Get
            Return Me.sourcePathField
        End Get
        Set
            Me.sourcePathField = value
        End Set
    End Property
    
    Public Property packageState() As Integer
        Get
            Return Me.packageStateField
        End Get
        Set
            Me.packageStateField = value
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
    
    Public Property sourceMedium() As Integer
        Get
            Return Me.sourceMediumField
        End Get
        Set
            Me.sourceMediumField = value
        End Set
    End Property
    
    Public Property packageFiledBy() As Integer
        Get
            Return Me.packageFiledByField
        End Get
        Set
            Me.packageFiledByField = value
        End Set
    End Property
    
    Public Property registrationDateTime() As Date
        Get
            Return Me.registrationDateTimeField
        End Get
        Set
            Me.registrationDateTimeField = value
        End Set
    End Property
    
    Public Property changeDateTime() As Date
        Get
            Return Me.changeDateTimeField
        End Get
        Set
            Me.changeDateTimeField = value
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
    
    Public Property packetSize() As Long
        Get
            Return Me.packetSizeField
        End Get
        Set
            Me.packetSizeField = value
        End Set
    End Property
    
    Public Property buildOnSize() As Long
        Get
            Return Me.buildOnSizeField
        End Get
        Set
            Me.buildOnSizeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property archivePath() As String
        Get
            Return Me.archivePathField
        End Get
        Set
            Me.archivePathField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property archiveComment() As String
        Get
            Return Me.archiveCommentField
        End Get
        Set
            Me.archiveCommentField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property archivedBy() As String
        Get
            Return Me.archivedByField
        End Get
        Set
            Me.archivedByField = value
        End Set
    End Property
    
    Public Property archiveAt() As Integer
        Get
            Return Me.archiveAtField
        End Get
        Set
            Me.archiveAtField = value
        End Set
    End Property
    
    Public Property archDateTime() As Date
        Get
            Return Me.archDateTimeField
        End Get
        Set
            Me.archDateTimeField = value
        End Set
    End Property
    
    Public Property checksum() As Boolean
        Get
            Return Me.checksumField
        End Get
        Set
            Me.checksumField = value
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property packageMetadataXML() As String
        Get
            Return Me.packageMetadataXMLField
        End Get
        Set
            Me.packageMetadataXMLField = value
        End Set
    End Property
End Class

''' <summary>
''' One Boolean per field of a package record, all False by default, with no code linking them to
''' SoftwarePackageProperties3. Most names are that class's property names plus "Required", but not
''' all of them. softwarePackageDataSourceRequired, softwarePackageFiledByRequired, flagsRequired
''' and metadataRequired have no property with exactly that stem there, so any pairing has to be
''' decided outside these classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SoftwarePackagePropertiesRequired3
    
    Private softwarePackageIdRequiredField As Boolean
    
    Private softwarePackageNameRequiredField As Boolean
    
    Private softwarePackageVersionRequiredField As Boolean
    
    Private basedOnSoftwarePackageIdRequiredField As Boolean
    
    Private basedOnSoftwarePackageNameRequiredField As Boolean
    
    Private basedOnSoftwarePackageVersionRequiredField As Boolean
    
    Private supplierRequiredField As Boolean
    
    Private commentRequiredField As Boolean
    
    Private sourcePathRequiredField As Boolean
    
    Private packageStateRequiredField As Boolean
    
    Private userSelectableRequiredField As Boolean
    
    ''' <summary>
    ''' Name differs from every property in SoftwarePackageProperties3, so it cannot be paired with
    ''' one by name.
    ''' </summary>
    Private softwarePackageDataSourceRequiredField As Boolean
    
    Private softwarePackageFiledByRequiredField As Boolean
    
    Private registrationDateTimeRequiredField As Boolean
    
    Private changeDateTimeRequiredField As Boolean
    
    Private packageTypeRequiredField As Boolean
    
    Private packetSizeRequiredField As Boolean
    
    Private buildOnSizeRequiredField As Boolean
    
    Private archivePathRequiredField As Boolean
    
    Private archiveCommentRequiredField As Boolean
    
    Private archivedByRequiredField As Boolean
    
    Private archiveAtRequiredField As Boolean
    
    Private archDateTimeRequiredField As Boolean
    
    ''' <summary>
    ''' flagsRequired and metadataRequired are the last two flags, and neither has a same-named
    ''' property in the package record class.
    ''' </summary>
    Private flagsRequiredField As Boolean
    
    Private metadataRequiredField As Boolean
    
    Public Property softwarePackageIdRequired() As Boolean
        Get
            Return Me.softwarePackageIdRequiredField
        End Get
        Set
            Me.softwarePackageIdRequiredField = value
        End Set
    End Property
    
    Public Property softwarePackageNameRequired() As Boolean
        Get
            Return Me.softwarePackageNameRequiredField
        End Get
        Set
            Me.softwarePackageNameRequiredField = value
        End Set
    End Property
    
    Public Property softwarePackageVersionRequired() As Boolean
        Get
            Return Me.softwarePackageVersionRequiredField
        End Get
        Set
            Me.softwarePackageVersionRequiredField = value
        End Set
    End Property
    
    Public Property basedOnSoftwarePackageIdRequired() As Boolean
        Get
            Return Me.basedOnSoftwarePackageIdRequiredField
        End Get
        Set
            Me.basedOnSoftwarePackageIdRequiredField = value
        End Set
    End Property
    
    Public Property basedOnSoftwarePackageNameRequired() As Boolean
        Get
            Return Me.basedOnSoftwarePackageNameRequiredField
        End Get
        Set
            Me.basedOnSoftwarePackageNameRequiredField = value
        End Set
    End Property
    
    Public Property basedOnSoftwarePackageVersionRequired() As Boolean
        Get
            Return Me.basedOnSoftwarePackageVersionRequiredField
        End Get
        Set
            Me.basedOnSoftwarePackageVersionRequiredField = value
        End Set
    End Property
    
    Public Property supplierRequired() As Boolean
        Get
            Return Me.supplierRequiredField
        End Get
        Set
            Me.supplierRequiredField = value
        End Set
    End Property
    
    Public Property commentRequired() As Boolean
        Get
            Return Me.commentRequiredField
        End Get
        Set
            Me.commentRequiredField = value
        End Set
    End Property
    
    Public Property sourcePathRequired() As Boolean
        Get
            Return Me.sourcePathRequiredField
        End Get
        Set
            Me.sourcePathRequiredField = value
        End Set
    End Property
    
    Public Property packageStateRequired() As Boolean
        Get
            Return Me.packageStateRequiredField
        End Get
        Set
            Me.packageStateRequiredField = value
        End Set
    End Property
    
    Public Property userSelectableRequired() As Boolean
        Get
            Return Me.userSelectableRequiredField
        End Get
        Set
            Me.userSelectableRequiredField = value
        End Set
    End Property
    
    Public Property softwarePackageDataSourceRequired() As Boolean
        Get
            Return Me.softwarePackageDataSourceRequiredField
        End Get
        Set
            Me.softwarePackageDataSourceRequiredField = value
        End Set
    End Property
    
    Public Property softwarePackageFiledByRequired() As Boolean
        Get
            Return Me.softwarePackageFiledByRequiredField
        End Get
        Set
            Me.softwarePackageFiledByRequiredField = value
        End Set
    End Property
    
    Public Property registrationDateTimeRequired() As Boolean
        Get
            Return Me.registrationDateTimeRequiredField
        End Get
        Set
            Me.registrationDateTimeRequiredField = value
        End Set
    End Property
    
    Public Property changeDateTimeRequired() As Boolean
        Get
            Return Me.changeDateTimeRequiredField
        End Get
        Set
            Me.changeDateTimeRequiredField = value
        End Set
    End Property
    
    Public Property packageTypeRequired() As Boolean
        Get
            Return Me.packageTypeRequiredField
        End Get
        Set
            Me.packageTypeRequiredField = value
        End Set
    End Property
    
    Public Property packetSizeRequired() As Boolean
        Get
            Return Me.packetSizeRequiredField
        End Get
        Set
            Me.packetSizeRequiredField = value
        End Set
    End Property
    
    Public Property buildOnSizeRequired() As Boolean
        Get
            Return Me.buildOnSizeRequiredField
        End Get
        Set
            Me.buildOnSizeRequiredField = value
        End Set
    End Property
    
    Public Property archivePathRequired() As Boolean
        Get
            Return Me.archivePathRequiredField
        End Get
        Set
            Me.archivePathRequiredField = value
        End Set
    End Property
    
    Public Property archiveCommentRequired() As Boolean
        Get
            Return Me.archiveCommentRequiredField
        End Get
        Set
            Me.archiveCommentRequiredField = value
        End Set
    End Property
    
    Public Property archivedByRequired() As Boolean
        Get
            Return Me.archivedByRequiredField
        End Get
        Set
            Me.archivedByRequiredField = value
        End Set
    End Property
    
    Public Property archiveAtRequired() As Boolean
        Get
            Return Me.archiveAtRequiredField
        End Get
        Set
            Me.archiveAtRequiredField = value
        End Set
    End Property
    
    Public Property archDateTimeRequired() As Boolean
        Get
            Return Me.archDateTimeRequiredField
        End Get
        Set
            Me.archDateTimeRequiredField = value
        End Set
    End Property
    
    Public Property flagsRequired() As Boolean
        Get
            Return Me.flagsRequiredField
        End Get
        Set
            Me.flagsRequiredField = value
        End Set
    End Property
    
    Public Property metadataRequired() As Boolean
        Get
            Return Me.metadataRequiredField
        End Get
        Set
            Me.metadataRequiredField = value
        End Set
    End Property
End Class

''' <summary>
''' Update request. softwarePackageId has no flag and is always written, while each changeable field
''' is paired with a Supplied flag that starts False. Setting only the value, for example comment =
''' "x" without commentSupplied = True, still sends the text, but its flag stays False.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SetSoftwarePackageProperties3
    
    ''' <summary>
    ''' The only member here without a Supplied partner. It is written on every request, as a nil
    ''' element when Nothing.
    ''' </summary>
    Private softwarePackageIdField As String
    
    Private softwarePackageNameField As String
    
    Private softwarePackageNameSuppliedField As Boolean
    
    Private softwarePackageVersionField As String
    
    Private softwarePackageVersionSuppliedField As Boolean
    
    Private supplierField As String
    
    Private supplierSuppliedField As Boolean
    
    Private commentField As String
    
    Private commentSuppliedField As Boolean
    
    Private archiveCommentField As String
    
    Private archiveCommentSuppliedField As Boolean
    
    ''' <summary>
    ''' enableCheckSum is a Boolean, so without enableCheckSumSupplied a False here cannot be told
    ''' apart from an untouched default.
    ''' </summary>
    Private enableCheckSumField As Boolean
    
    Private enableCheckSumSuppliedField As Boolean
    
    Private packageTypeField As Integer
    
    Private packageTypeSuppliedField As Boolean
    
    Private packageMetadataXMLField As String
    
    ''' <summary>
    ''' This flag belongs to packageMetadataXML even though the names differ, so code that matches
    ''' values to flags by name would miss the pair.
    ''' </summary>
    Private metadataSuppliedField As Boolean
    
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
    
    Public Property softwarePackageNameSupplied() As Boolean
        Get
            Return Me.softwarePackageNameSuppliedField
        End Get
        Set
            Me.softwarePackageNameSuppliedField = value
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
    
    Public Property softwarePackageVersionSupplied() As Boolean
        Get
            Return Me.softwarePackageVersionSuppliedField
        End Get
        Set
            Me.softwarePackageVersionSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property supplier() As String
        Get
            Return Me.supplierField
        End Get
        Set
            Me.supplierField = value
        End Set
    End Property
    
    Public Property supplierSupplied() As Boolean
        Get
            Return Me.supplierSuppliedField
        End Get
        Set
            Me.supplierSuppliedField = value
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
    Public Property archiveComment() As String
        Get
            Return Me.archiveCommentField
        End Get
        Set
            Me.archiveCommentField = value
        End Set
    End Property
    
    Public Property archiveCommentSupplied() As Boolean
        Get
            Return Me.archiveCommentSuppliedField
        End Get
        Set
            Me.archiveCommentSuppliedField = value
        End Set
    End Property
    
    Public Property enableCheckSum() As Boolean
        Get
            Return Me.enableCheckSumField
        End Get
        Set
            Me.enableCheckSumField = value
        End Set
    End Property
    
    Public Property enableCheckSumSupplied() As Boolean
        Get
            Return Me.enableCheckSumSuppliedField
        End Get
        Set
            Me.enableCheckSumSuppliedField = value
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
    
    Public Property packageTypeSupplied() As Boolean
        Get
            Return Me.packageTypeSuppliedField
        End Get
        Set
            Me.packageTypeSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property packageMetadataXML() As String
        Get
            Return Me.packageMetadataXMLField
        End Get
        Set
            Me.packageMetadataXMLField = value
        End Set
    End Property
    
    Public Property metadataSupplied() As Boolean
        Get
            Return Me.metadataSuppliedField
        End Get
        Set
            Me.metadataSuppliedField = value
        End Set
    End Property
End Class

''' <summary>
''' Create request. softwarePackageName, softwarePackageVersion and packageType have no flag and are
''' written every time, with packageType as 0 if never set. The other values each carry a Supplied
''' flag the caller sets alongside them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class CreateSoftwarePackageProperties3
    
    Private softwarePackageNameField As String
    
    Private softwarePackageVersionField As String
    
    Private supplierField As String
    
    Private supplierSuppliedField As Boolean
    
    Private commentField As String
    
    Private commentSuppliedField As Boolean
    
    ''' <summary>
    ''' Optional identifier of an existing package. With basedOnSoftwarePackageIdSupplied left
    ''' False, whatever string sits here still goes out but is marked as not supplied.
    ''' </summary>
    Private basedOnSoftwarePackageIdField As String
    
    Private basedOnSoftwarePackageIdSuppliedField As Boolean
    
    Private enableCheckSumField As Boolean
    
    Private enableCheckSumSuppliedField As Boolean
    
    ''' <summary>
    ''' Unflagged Integer, so a caller that never assigns it sends 0 as the package type.
    ''' </summary>
    Private packageTypeField As Integer
    
    ''' <summary>
    ''' Here the metadata pair is named metadataXML and metadataXMLSupplied, unlike the
    ''' packageMetadataXML and metadataSupplied pair in SetSoftwarePackageProperties3. The text is
    ''' escaped on output like any other string.
    ''' </summary>
    Private metadataXMLField As String
    
    Private metadataXMLSuppliedField As Boolean
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property supplier() As String
        Get
            Return Me.supplierField
        End Get
        Set
            Me.supplierField = value
        End Set
    End Property
    
    Public Property supplierSupplied() As Boolean
        Get
            Return Me.supplierSuppliedField
        End Get
        Set
            Me.supplierSuppliedField = value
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
    Public Property basedOnSoftwarePackageId() As String
        Get
            Return Me.basedOnSoftwarePackageIdField
        End Get
        Set
            Me.basedOnSoftwarePackageIdField = value
        End Set
    End Property
    
    Public Property basedOnSoftwarePackageIdSupplied() As Boolean
        Get
            Return Me.basedOnSoftwarePackageIdSuppliedField
        End Get
        Set
            Me.basedOnSoftwarePackageIdSuppliedField = value
        End Set
    End Property
    
    Public Property enableCheckSum() As Boolean
        Get
            Return Me.enableCheckSumField
        End Get
        Set
            Me.enableCheckSumField = value
        End Set
    End Property
    
    Public Property enableCheckSumSupplied() As Boolean
        Get
            Return Me.enableCheckSumSuppliedField
        End Get
        Set
            Me.enableCheckSumSuppliedField = value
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
    Public Property metadataXML() As String
        Get
            Return Me.metadataXMLField
        End Get
        Set
            Me.metadataXMLField = value
        End Set
    End Property
    
    Public Property metadataXMLSupplied() As Boolean
        Get
            Return Me.metadataXMLSuppliedField
        End Get
        Set
            Me.metadataXMLSuppliedField = value
        End Set
    End Property
End Class

''' <summary>
''' A single name/value pair of strings. Both properties are nullable elements, so a Nothing name or
''' value is still written as an xsi:nil element. Nothing here links a name to a value, rejects
''' empty names, or prevents duplicate names when several pairs are sent together.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class OSIMParameters
    
    Private installParameterNameField As String
    
    ''' <summary>
    ''' The value is kept as text whatever it represents. Any conversion to numbers or other types
    ''' happens outside this class.
    ''' </summary>
    Private installParameterValueField As String
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property installParameterName() As String
        Get
            Return Me.installParameterNameField
        End Get
        Set
            Me.installParameterNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property installParameterValue() As String
        Get
            Return Me.installParameterValueField
        End Get
        Set
            Me.installParameterValueField = value
        End Set
    End Property
End Class
