''' <summary>
''' Defines the data shapes for describing queries, their fragments and software-package procedures,
''' and converts them to and from XML through XmlSerializer under the namespace given in each
''' XmlType attribute. Each public read/write property is written as an XML element named exactly
''' after the property, so renaming, retyping or reordering a property changes the XML the other end
''' sees. The classes come in three kinds: plain property holders (QueryProperties3, QueryFragment2,
''' SoftwarePackageProcedureProperties3); Required holders of Boolean flags named after those
''' properties; and Set holders that pair each value with a Supplied flag. QueryProperties3 and
''' SetQueryProperties3 embed QueryFragment2 arrays, and SetSoftwarePackageProcedureProperties3
''' embeds a common-properties object. No class validates or links its values; callers must fill
''' every related member themselves.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")> _
Public Class SoftwarePackageProcedurePropertiesRequired2
    
    ''' <summary>
    ''' Each backing field is named after its property with "Field" appended, and the whole class
    ''' follows that rule. All flags are Boolean value types, so a new instance has every flag
    ''' False. Each flag is always written as an element, even when it was never set, because there
    ''' is no Specified companion or nullable wrapper.
    ''' </summary>
    Private softwarePackageProcedureIdRequiredField As Boolean
    
    Private softwarePackageProcedureNameRequiredField As Boolean
    
    Private softwarePackageProcedureTaskRequiredField As Boolean
    
    Private softwarePackageProcedureTypeRequiredField As Boolean
    
    Private commentRequiredField As Boolean
    
    Private userSelectableRequiredField As Boolean
    
    Private externalProcedureRequiredField As Boolean
    
    Private filedByRequiredField As Boolean
    
    Private operatingSystemTypeRequiredField As Boolean
    
    Private subPathRequiredField As Boolean
    
    Private procToRunRequiredField As Boolean
    
    Private parametersRequiredField As Boolean
    
    Private procedureRelationRequiredField As Boolean
    
    Private activatedByRequiredField As Boolean
    
    Private activatedDateTimeRequiredField As Boolean
    
    Private softwarePackageIdRequiredField As Boolean
    
    Private softwarePackageNameRequiredField As Boolean
    
    Private softwarePackageVersionRequiredField As Boolean
    
    Private softwarePackageStateRequiredField As Boolean
    
    Private softwarePackageVolumeIdRequiredField As Boolean
    
    Private softwarePackageVolumeNameRequiredField As Boolean
    
    Private operationMaskRequiredField As Boolean
    
    Private bootBeforeMaskRequiredField As Boolean
    
    Private bootAfterMaskRequiredField As Boolean
    
    Private dependancyQueryIdRequiredField As Boolean
    
    Private managementTypeMaskRequiredField As Boolean
    
    '''<remarks/>
    Public Property softwarePackageProcedureIdRequired() As Boolean
        Get
            ' This getter and every other accessor in the class only copy the value to or from its
            ' backing field, with no checks or side effects. XmlSerializer reads and writes
            ' through these accessors, so any logic added here also runs during serialization.
            Return Me.softwarePackageProcedureIdRequiredField
        End Get
        Set
            ' Any Boolean is accepted, and setting the same value twice has no effect beyond the
            ' assignment.
            Me.softwarePackageProcedureIdRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwarePackageProcedureNameRequired() As Boolean
        Get
            Return Me.softwarePackageProcedureNameRequiredField
        End Get
        Set
            Me.softwarePackageProcedureNameRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwarePackageProcedureTaskRequired() As Boolean
        Get
            Return Me.softwarePackageProcedureTaskRequiredField
        End Get
        Set
            Me.softwarePackageProcedureTaskRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwarePackageProcedureTypeRequired() As Boolean
        Get
            Return Me.softwarePackageProcedureTypeRequiredField
        End Get
        Set
            Me.softwarePackageProcedureTypeRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property commentRequired() As Boolean
        Get
            Return Me.commentRequiredField
        End Get
        Set
            Me.commentRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property userSelectableRequired() As Boolean
        Get
            Return Me.userSelectableRequiredField
        End Get
        Set
            Me.userSelectableRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property externalProcedureRequired() As Boolean
        Get
            Return Me.externalProcedureRequiredField
        End Get
        Set
            Me.externalProcedureRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property filedByRequired() As Boolean
        Get
            Return Me.filedByRequiredField
        End Get
        Set
            Me.filedByRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property operatingSystemTypeRequired() As Boolean
        Get
            Return Me.operatingSystemTypeRequiredField
        End Get
        Set
            Me.operatingSystemTypeRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property subPathRequired() As Boolean
        Get
            Return Me.subPathRequiredField
        End Get
        Set
            Me.subPathRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property procToRunRequired() As Boolean
        Get
            Return Me.procToRunRequiredField
        End Get
        Set
            Me.procToRunRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property parametersRequired() As Boolean
        Get
            Return Me.parametersRequiredField
        End Get
        Set
            Me.parametersRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property procedureRelationRequired() As Boolean
        Get
            Return Me.procedureRelationRequiredField
        End Get
        Set
            Me.procedureRelationRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property activatedByRequired() As Boolean
        Get
            Return Me.activatedByRequiredField
        End Get
        Set
            Me.activatedByRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property activatedDateTimeRequired() As Boolean
        Get
            Return Me.activatedDateTimeRequiredField
        End Get
        Set
            Me.activatedDateTimeRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwarePackageIdRequired() As Boolean
        Get
            Return Me.softwarePackageIdRequiredField
        End Get
        Set
            Me.softwarePackageIdRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwarePackageNameRequired() As Boolean
        Get
            Return Me.softwarePackageNameRequiredField
        End Get
        Set
            Me.softwarePackageNameRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwarePackageVersionRequired() As Boolean
        Get
            Return Me.softwarePackageVersionRequiredField
        End Get
        Set
            Me.softwarePackageVersionRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwarePackageStateRequired() As Boolean
        Get
            Return Me.softwarePackageStateRequiredField
        End Get
        Set
            Me.softwarePackageStateRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwarePackageVolumeIdRequired() As Boolean
        Get
            Return Me.softwarePackageVolumeIdRequiredField
        End Get
        Set
            Me.softwarePackageVolumeIdRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwarePackageVolumeNameRequired() As Boolean
        Get
            Return Me.softwarePackageVolumeNameRequiredField
        End Get
        Set
            Me.softwarePackageVolumeNameRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property operationMaskRequired() As Boolean
        Get
            Return Me.operationMaskRequiredField
        End Get
        Set
            Me.operationMaskRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property bootBeforeMaskRequired() As Boolean
        Get
            Return Me.bootBeforeMaskRequiredField
        End Get
        Set
            Me.bootBeforeMaskRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property bootAfterMaskRequired() As Boolean
        Get
            Return Me.bootAfterMaskRequiredField
        End Get
        Set
            Me.bootAfterMaskRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property dependancyQueryIdRequired() As Boolean
        Get
            Return Me.dependancyQueryIdRequiredField
        End Get
        Set
            ' The element name is this property name spelled exactly as written, so matching XML
            ' must use the same spelling.
            Me.dependancyQueryIdRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property managementTypeMaskRequired() As Boolean
        Get
            Return Me.managementTypeMaskRequiredField
        End Get
        Set
            ' This is the last flag in the class, so its element is written last, after the other
            ' flags in declaration order.
            Me.managementTypeMaskRequiredField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")> _
Public Class QueryProperties3
    
    ''' <summary>
    ''' Holds the full description of one query: its identifiers, the table it runs against, the
    ''' label columns, an optional array of fragments and an SQL string. The string and array
    ''' members are reference types marked IsNullable, so a Nothing value is still written as an
    ''' empty element flagged xsi:nil instead of being left out. Only queryType is a value type; it
    ''' has no such marker and is always present.
    ''' </summary>
    Private queryIdField As String
    
    Private queryNameField As String
    
    Private queryTableField As String
    
    ''' <summary>
    ''' On a new instance this holds the enum's zero value, and that value is serialized unless the
    ''' caller assigns another.
    ''' </summary>
    Private queryTypeField As QueryType
    
    Private queryTableLabelFieldField As String
    
    Private queryTableLabelPrimaryKeyField As String
    
    Private queryTableLabelSecondaryKeyField As String
    
    ''' <summary>
    ''' The array is Nothing on a new instance, and under the XmlArray attribute below it is then
    ''' written as a nil element, not as an empty list.
    ''' </summary>
    Private queryFragmentsField() As QueryFragment2
    
    Private sqlStatementField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property queryId() As String
        Get
            ' With IsNullable true, a Nothing id is sent as a nil element. An empty string is sent
            ' as an ordinary empty element, so the receiver can tell the two cases apart.
            Return Me.queryIdField
        End Get
        Set
            Me.queryIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property queryName() As String
        Get
            Return Me.queryNameField
        End Get
        Set
            Me.queryNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property queryTable() As String
        Get
            Return Me.queryTableField
        End Get
        Set
            Me.queryTableField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property queryType() As QueryType
        Get
            ' Enum values go into the XML as the enum member names, so only values defined in
            ' QueryType can be serialized.
            Return Me.queryTypeField
        End Get
        Set
            Me.queryTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property queryTableLabelField() As String
        Get
            ' The property name itself ends in "Field", so its backing field ends in "FieldField"
            ' under the class's naming rule.
            Return Me.queryTableLabelFieldField
        End Get
        Set
            Me.queryTableLabelFieldField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property queryTableLabelPrimaryKey() As String
        Get
            Return Me.queryTableLabelPrimaryKeyField
        End Get
        Set
            Me.queryTableLabelPrimaryKeyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property queryTableLabelSecondaryKey() As String
        Get
            Return Me.queryTableLabelSecondaryKeyField
        End Get
        Set
            Me.queryTableLabelSecondaryKeyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("queryFragmentsArray2", IsNullable:=false), _
     System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)> _
    Public Property queryFragments() As QueryFragment2()
        Get
            ' The getter returns the stored array itself, not a copy, so changing an element
            ' through the returned array changes this object too.
            Return Me.queryFragmentsField
        End Get
        Set
            ' The setter stores the caller's array reference unchanged. Later edits to that array
            ' by the caller show up here, and both Nothing and a zero-length array are accepted.
            Me.queryFragmentsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property sqlStatement() As String
        Get
            ' The statement is kept as opaque text; nothing here parses it or checks it against
            ' queryTable or queryFragments.
            Return Me.sqlStatementField
        End Get
        Set
            Me.sqlStatementField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")> _
Public Class QueryFragment2
    
    ''' <summary>
    ''' Describes one piece of a query. It holds a type, two statement strings, an optional link to
    ''' another query by name, and an attribute filter and recursion switch, each of those two
    ''' paired with a Supplied flag. Instances appear only as elements of the queryFragments arrays
    ''' in QueryProperties3 and SetQueryProperties3, where each one is written under an item element
    ''' named queryFragmentsArray2.
    ''' </summary>
    Private queryFragmentTypeField As QueryFragmentType2
    
    Private pseudoStatementField As String
    
    Private statementField As String
    
    Private linkQueryNameField As String
    
    Private attributeFilterField As String
    
    ''' <summary>
    ''' Pairs with attributeFilter: nothing sets this flag when the filter is assigned, so a caller
    ''' that sets attributeFilter but not this flag sends False alongside the filter.
    ''' </summary>
    Private attributeFilterSuppliedField As Boolean
    
    ''' <summary>
    ''' Because this is a non-nullable Boolean, an unset value and an explicit False look the same
    ''' on the wire. searchRecursiveSupplied is the only way the two can be told apart.
    ''' </summary>
    Private searchRecursiveField As Boolean
    
    ''' <summary>
    ''' The "Supplied" suffix is not the "Specified" naming rule XmlSerializer recognises, so this
    ''' flag is an ordinary element that is always written. It does not control whether
    ''' searchRecursive itself is emitted.
    ''' </summary>
    Private searchRecursiveSuppliedField As Boolean
    
    '''<remarks/>
    Public Property queryFragmentType() As QueryFragmentType2
        Get
            ' A fragment created with no assignment here carries the zero value of
            ' QueryFragmentType2.
            Return Me.queryFragmentTypeField
        End Get
        Set
            Me.queryFragmentTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property pseudoStatement() As String
        Get
            Return Me.pseudoStatementField
        End Get
        Set
            Me.pseudoStatementField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property statement() As String
        Get
            Return Me.statementField
        End Get
        Set
            Me.statementField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property linkQueryName() As String
        Get
            Return Me.linkQueryNameField
        End Get
        Set
            Me.linkQueryNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property attributeFilter() As String
        Get
            Return Me.attributeFilterField
        End Get
        Set
            Me.attributeFilterField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property attributeFilterSupplied() As Boolean
        Get
            ' Reads back the flag exactly as set, whether by the caller or by deserialization; it
            ' is never derived from attributeFilter.
            Return Me.attributeFilterSuppliedField
        End Get
        Set
            Me.attributeFilterSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property searchRecursive() As Boolean
        Get
            ' No Specified-style companion property exists, so this value is always serialized.
            Return Me.searchRecursiveField
        End Get
        Set
            Me.searchRecursiveField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property searchRecursiveSupplied() As Boolean
        Get
            ' Always written, including False on a fresh instance.
            Return Me.searchRecursiveSuppliedField
        End Get
        Set
            Me.searchRecursiveSuppliedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")> _
Public Class QueryPropertiesRequired3
    
    ''' <summary>
    ''' Holds one Boolean per QueryProperties3 member, named as that member plus "Required", nine
    ''' flags for nine members in the same order. All flags start False, and each is serialized on
    ''' every call because none is nullable.
    ''' </summary>
    Private queryIdRequiredField As Boolean
    
    Private queryNameRequiredField As Boolean
    
    Private queryTableRequiredField As Boolean
    
    Private queryTypeRequiredField As Boolean
    
    Private queryTableLabelFieldRequiredField As Boolean
    
    Private queryTableLabelPrimaryKeyRequiredField As Boolean
    
    Private queryTableLabelSecondaryKeyRequiredField As Boolean
    
    Private queryFragmentsRequiredField As Boolean
    
    Private sqlStatementRequiredField As Boolean
    
    '''<remarks/>
    Public Property queryIdRequired() As Boolean
        Get
            Return Me.queryIdRequiredField
        End Get
        Set
            ' Like every setter in this class, this stores the flag without touching any other
            ' flag, so setting all of them takes one assignment each.
            Me.queryIdRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property queryNameRequired() As Boolean
        Get
            Return Me.queryNameRequiredField
        End Get
        Set
            Me.queryNameRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property queryTableRequired() As Boolean
        Get
            Return Me.queryTableRequiredField
        End Get
        Set
            Me.queryTableRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property queryTypeRequired() As Boolean
        Get
            Return Me.queryTypeRequiredField
        End Get
        Set
            Me.queryTypeRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property queryTableLabelFieldRequired() As Boolean
        Get
            Return Me.queryTableLabelFieldRequiredField
        End Get
        Set
            Me.queryTableLabelFieldRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property queryTableLabelPrimaryKeyRequired() As Boolean
        Get
            Return Me.queryTableLabelPrimaryKeyRequiredField
        End Get
        Set
            Me.queryTableLabelPrimaryKeyRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property queryTableLabelSecondaryKeyRequired() As Boolean
        Get
            Return Me.queryTableLabelSecondaryKeyRequiredField
        End Get
        Set
            Me.queryTableLabelSecondaryKeyRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property queryFragmentsRequired() As Boolean
        Get
            Return Me.queryFragmentsRequiredField
        End Get
        Set
            Me.queryFragmentsRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property sqlStatementRequired() As Boolean
        Get
            Return Me.sqlStatementRequiredField
        End Get
        Set
            ' This flag matches sqlStatement, the last member of QueryProperties3, so both classes
            ' end their element sequences on the same property.
            Me.sqlStatementRequiredField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")> _
Public Class SetQueryProperties3
    
    ''' <summary>
    ''' Carries values for changing a query: six of the QueryProperties3 members, each followed by a
    ''' Supplied flag. It has no queryId, queryType or sqlStatement members, so none of those three
    ''' can be carried by this type. The Supplied flags are plain Booleans that are always
    ''' serialized, and the class never sets them when the paired value changes.
    ''' </summary>
    Private queryNameField As String
    
    ''' <summary>
    ''' Because the flag must be set by hand, assigning queryName alone still sends False here.
    ''' Setting the flag to True while queryName is Nothing sends True with a nil name element.
    ''' </summary>
    Private queryNameSuppliedField As Boolean
    
    Private queryTableField As String
    
    Private queryTableSuppliedField As Boolean
    
    Private queryTableLabelFieldField As String
    
    Private queryTableLabelFieldSuppliedField As Boolean
    
    Private queryTableLabelPrimaryKeyField As String
    
    Private queryTableLabelPrimaryKeySuppliedField As Boolean
    
    Private queryTableLabelSecondaryKeyField As String
    
    Private queryTableLabelSecondaryKeySuppliedField As Boolean
    
    ''' <summary>
    ''' Holds the same element type as QueryProperties3.queryFragments and shares its reference
    ''' semantics: the array is stored and returned as is, never copied.
    ''' </summary>
    Private queryFragmentsField() As QueryFragment2
    
    Private queryFragmentsSuppliedField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property queryName() As String
        Get
            Return Me.queryNameField
        End Get
        Set
            ' A Nothing name is written as a nil element because of IsNullable, separately from
            ' the queryNameSupplied element that follows it.
            Me.queryNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property queryNameSupplied() As Boolean
        Get
            Return Me.queryNameSuppliedField
        End Get
        Set
            Me.queryNameSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property queryTable() As String
        Get
            Return Me.queryTableField
        End Get
        Set
            Me.queryTableField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property queryTableSupplied() As Boolean
        Get
            Return Me.queryTableSuppliedField
        End Get
        Set
            Me.queryTableSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property queryTableLabelField() As String
        Get
            Return Me.queryTableLabelFieldField
        End Get
        Set
            Me.queryTableLabelFieldField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property queryTableLabelFieldSupplied() As Boolean
        Get
            Return Me.queryTableLabelFieldSuppliedField
        End Get
        Set
            Me.queryTableLabelFieldSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property queryTableLabelPrimaryKey() As String
        Get
            Return Me.queryTableLabelPrimaryKeyField
        End Get
        Set
            Me.queryTableLabelPrimaryKeyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property queryTableLabelPrimaryKeySupplied() As Boolean
        Get
            Return Me.queryTableLabelPrimaryKeySuppliedField
        End Get
        Set
            Me.queryTableLabelPrimaryKeySuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property queryTableLabelSecondaryKey() As String
        Get
            Return Me.queryTableLabelSecondaryKeyField
        End Get
        Set
            Me.queryTableLabelSecondaryKeyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property queryTableLabelSecondaryKeySupplied() As Boolean
        Get
            Return Me.queryTableLabelSecondaryKeySuppliedField
        End Get
        Set
            Me.queryTableLabelSecondaryKeySuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true), _
     System.Xml.Serialization.XmlArrayItemAttribute("queryFragmentsArray2", IsNullable:=false)> _
    Public Property queryFragments() As QueryFragment2()
        Get
            ' The two attributes appear in the opposite order from QueryProperties3, but attribute
            ' order has no effect. Both members use the same queryFragmentsArray2 item name and
            ' nil handling.
            Return Me.queryFragmentsField
        End Get
        Set
            ' A zero-length array is written as an empty array element, Nothing as a nil element,
            ' and queryFragmentsSupplied is sent either way.
            Me.queryFragmentsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property queryFragmentsSupplied() As Boolean
        Get
            Return Me.queryFragmentsSuppliedField
        End Get
        Set
            ' This is the last member, so its element closes the sequence for this type.
            Me.queryFragmentsSuppliedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")> _
Public Class SoftwarePackageProcedureProperties3
    
    ''' <summary>
    ''' Describes one procedure of a software package. It combines identifiers and free text,
    ''' enum-typed task, type, relation, filed-by and mask values, a Long operating-system value, an
    ''' activation date and the owning package's id, name, version, type and volume. Strings marked
    ''' IsNullable are written as nil when Nothing. The value-type members (enums, Booleans, Long
    ''' and Date) carry no such marker and are always written with their defaults if never set.
    ''' </summary>
    Private softwarePackageProcedureIdField As String
    
    Private softwarePackageProcedureNameField As String
    
    Private softwarePackageProcedureTaskField As SoftwarePackageProcedureTask
    
    Private softwarePackageProcedureTypeField As SoftwarePackageProcedureType
    
    Private commentField As String
    
    Private userSelectableField As Boolean
    
    Private externalProcedureField As Boolean
    
    Private filedByField As SoftwarePackageProcedureFiledBy
    
    ''' <summary>
    ''' Stored as a 64-bit integer with no enum or range check, so any Long value passes through
    ''' unchanged.
    ''' </summary>
    Private operatingSystemTypeField As Long
    
    Private subPathField As String
    
    Private procToRunField As String
    
    Private parametersField As String
    
    Private procedureRelationField As SoftwarePackageProcedureRelation
    
    Private activatedByField As SoftwarePackageProcedureFiledBy
    
    ''' <summary>
    ''' A Date that is never assigned stays at Date.MinValue (midnight on 1 January of year 1) and
    ''' is serialized as that value, since it is a non-nullable value type.
    ''' </summary>
    Private activatedDateTimeField As Date
    
    Private softwarePackageIdField As String
    
    Private softwarePackageNameField As String
    
    Private softwarePackageVersionField As String
    
    ''' <summary>
    ''' Named and typed as a package type. Note that the flag classes in this document have no
    ''' member called softwarePackageTypeRequired.
    ''' </summary>
    Private softwarePackageTypeField As SoftwarePackageType
    
    Private softwarePackageVolumeIdField As String
    
    Private softwarePackageVolumeNameField As String
    
    ''' <summary>
    ''' The property types carry a Mask suffix; the members of these enums and any flag combinations
    ''' are defined elsewhere, and nothing here checks the assigned value.
    ''' </summary>
    Private operationMaskField As SoftwarePackageProcedureOperationMask3
    
    ''' <summary>
    ''' bootBeforeMask and bootAfterMask share the SoftwarePackageProcedureBootMask2 type, so a
    ''' value from one can be assigned directly to the other.
    ''' </summary>
    Private bootBeforeMaskField As SoftwarePackageProcedureBootMask2
    
    Private bootAfterMaskField As SoftwarePackageProcedureBootMask2
    
    Private dependancyQueryIdField As String
    
    Private managementTypeMaskField As SoftwarePackageProcedureManagementTypeMask
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property softwarePackageProcedureId() As String
        Get
            Return Me.softwarePackageProcedureIdField
        End Get
        Set
            Me.softwarePackageProcedureIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property softwarePackageProcedureName() As String
        Get
            Return Me.softwarePackageProcedureNameField
        End Get
        Set
            Me.softwarePackageProcedureNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwarePackageProcedureTask() As SoftwarePackageProcedureTask
        Get
            Return Me.softwarePackageProcedureTaskField
        End Get
        Set
            Me.softwarePackageProcedureTaskField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwarePackageProcedureType() As SoftwarePackageProcedureType
        Get
            Return Me.softwarePackageProcedureTypeField
        End Get
        Set
            Me.softwarePackageProcedureTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property comment() As String
        Get
            Return Me.commentField
        End Get
        Set
            Me.commentField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property userSelectable() As Boolean
        Get
            Return Me.userSelectableField
        End Get
        Set
            Me.userSelectableField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property externalProcedure() As Boolean
        Get
            Return Me.externalProcedureField
        End Get
        Set
            Me.externalProcedureField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property filedBy() As SoftwarePackageProcedureFiledBy
        Get
            Return Me.filedByField
        End Get
        Set
            Me.filedByField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property operatingSystemType() As Long
        Get
            Return Me.operatingSystemTypeField
        End Get
        Set
            Me.operatingSystemTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property subPath() As String
        Get
            Return Me.subPathField
        End Get
        Set
            Me.subPathField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property procToRun() As String
        Get
            Return Me.procToRunField
        End Get
        Set
            Me.procToRunField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property parameters() As String
        Get
            Return Me.parametersField
        End Get
        Set
            Me.parametersField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property procedureRelation() As SoftwarePackageProcedureRelation
        Get
            Return Me.procedureRelationField
        End Get
        Set
            Me.procedureRelationField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property activatedBy() As SoftwarePackageProcedureFiledBy
        Get
            Return Me.activatedByField
        End Get
        Set
            Me.activatedByField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property activatedDateTime() As Date
        Get
            ' The getter returns a copy of the stored Date, because Date is a value type, so
            ' changing the returned value never changes this object.
            Return Me.activatedDateTimeField
        End Get
        Set
            Me.activatedDateTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property softwarePackageId() As String
        Get
            Return Me.softwarePackageIdField
        End Get
        Set
            Me.softwarePackageIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property softwarePackageName() As String
        Get
            Return Me.softwarePackageNameField
        End Get
        Set
            Me.softwarePackageNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property softwarePackageVersion() As String
        Get
            Return Me.softwarePackageVersionField
        End Get
        Set
            Me.softwarePackageVersionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwarePackageType() As SoftwarePackageType
        Get
            Return Me.softwarePackageTypeField
        End Get
        Set
            Me.softwarePackageTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property softwarePackageVolumeId() As String
        Get
            Return Me.softwarePackageVolumeIdField
        End Get
        Set
            Me.softwarePackageVolumeIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property softwarePackageVolumeName() As String
        Get
            Return Me.softwarePackageVolumeNameField
        End Get
        Set
            Me.softwarePackageVolumeNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property operationMask() As SoftwarePackageProcedureOperationMask3
        Get
            Return Me.operationMaskField
        End Get
        Set
            Me.operationMaskField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property bootBeforeMask() As SoftwarePackageProcedureBootMask2
        Get
            Return Me.bootBeforeMaskField
        End Get
        Set
            Me.bootBeforeMaskField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property bootAfterMask() As SoftwarePackageProcedureBootMask2
        Get
            Return Me.bootAfterMaskField
        End Get
        Set
            Me.bootAfterMaskField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property dependancyQueryId() As String
        Get
            ' The id is stored as text. Nothing here links it to a QueryProperties3 instance or
            ' checks that the id exists.
            Return Me.dependancyQueryIdField
        End Get
        Set
            Me.dependancyQueryIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property managementTypeMask() As SoftwarePackageProcedureManagementTypeMask
        Get
            Return Me.managementTypeMaskField
        End Get
        Set
            ' This is the last member, so its element is written last.
            Me.managementTypeMaskField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")> _
Public Class SetSoftwarePackageProcedureProperties3
    
    ''' <summary>
    ''' Wraps the values for changing a software-package procedure. It holds the target procedure id
    ''' with its Supplied flag, plus a single nested CommonSoftwarePackageProcedureProperties3
    ''' object instead of individual fields. The nested object is serialized as a child element, and
    ''' a Nothing reference is written as nil.
    ''' </summary>
    Private softwarePackageProcedureIdField As String
    
    ''' <summary>
    ''' Set by hand, like the other Supplied flags in this document. Assigning the id does not set
    ''' this flag to True.
    ''' </summary>
    Private softwarePackageProcedureIdSuppliedField As Boolean
    
    Private commonSoftwarePackageProcedurePropertiesField As CommonSoftwarePackageProcedureProperties3
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property softwarePackageProcedureId() As String
        Get
            Return Me.softwarePackageProcedureIdField
        End Get
        Set
            Me.softwarePackageProcedureIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwarePackageProcedureIdSupplied() As Boolean
        Get
            Return Me.softwarePackageProcedureIdSuppliedField
        End Get
        Set
            Me.softwarePackageProcedureIdSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property commonSoftwarePackageProcedureProperties() As CommonSoftwarePackageProcedureProperties3
        Get
            ' The getter returns the nested object by reference, so changes made through it go
            ' straight into the object that will be serialized.
            Return Me.commonSoftwarePackageProcedurePropertiesField
        End Get
        Set
            ' The setter stores the caller's instance without copying it. Sharing one instance
            ' between several wrappers means a change through any of them shows up in all of them.
            Me.commonSoftwarePackageProcedurePropertiesField = value
        End Set
    End Property
End Class
