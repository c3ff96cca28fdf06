' Declares plain data classes that XmlSerializer maps to and from XML elements in one shared
' namespace. Some carry values about domains, software packages, policies, computers, unit groups
' and job containers. Some carry only Boolean flags named after those values. Most settable values
' in the last two classes are paired with a Boolean flag ending in Supplied. Every class is a set
' of private backing fields behind public read/write properties with no logic, so data only moves
' from a caller into a field and back out; no class calls another, and no call order is needed.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' Holds nineteen independent Boolean flags. Boolean fields start False, so any flag a caller never
''' sets is written to XML as false. XmlTypeAttribute qualifies this type's element names with the
''' given namespace, and both the writer and the reader must use the same string.
''' SerializableAttribute also lets binary formatters copy the private fields.
''' DebuggerStepThroughAttribute makes the debugger step over these accessors, and
''' DesignerCategoryAttribute("code") keeps the designer from opening the class as a component.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")> _
Public Class DomainPropertiesRequired
    Inherits Object

    ''' <summary>
    ''' The field names never reach the XML. XmlSerializer names each element after the public
    ''' property and writes the elements in the order the properties are declared.
    ''' </summary>
    Private domainUUIDRequiredField As Boolean

    Private domainTypeRequiredField As Boolean

    Private parentDomainUUIDRequiredField As Boolean

    Private domainLabelRequiredField As Boolean

    Private domainDescriptionRequiredField As Boolean

    Private creationUserRequiredField As Boolean

    Private creationDateRequiredField As Boolean

    Private lastUpdatedUserRequiredField As Boolean

    Private lastUpdatedDateRequiredField As Boolean

    Private contactInformationRequiredField As Boolean

    Private disHWUUIDRequiredField As Boolean

    Private dbHostNameRequiredField As Boolean

    Private dbServerRequiredField As Boolean

    Private dbTypeRequiredField As Boolean

    Private dbNameRequiredField As Boolean

    Private dbUserNameRequiredField As Boolean

    Private dbInstanceRequiredField As Boolean

    Private domainNumberRequiredField As Boolean

    Private usageListRequiredField As Boolean

    ''' <summary>
    ''' The getter and setter pass the value through unchanged, with no validation or change event,
    ''' so assigning it only affects this instance.
    ''' </summary>
    Public Property domainUUIDRequired() As Boolean
        Get
            Return Me.domainUUIDRequiredField
        End Get
        Set
            Me.domainUUIDRequiredField = value
        End Set
    End Property

    ''' <summary>
    ''' Like every flag here, this one is a value type with no nullable setting, so the serializer
    ''' always emits it. False and "never set" produce the same XML.
    ''' </summary>
    Public Property domainTypeRequired() As Boolean
        Get
            Return Me.domainTypeRequiredField
        End Get
        Set
            Me.domainTypeRequiredField = value
        End Set
    End Property

    Public Property parentDomainUUIDRequired() As Boolean
        Get
            Return Me.parentDomainUUIDRequiredField
        End Get
        Set
            Me.parentDomainUUIDRequiredField = value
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

    Public Property domainDescriptionRequired() As Boolean
        Get
            Return Me.domainDescriptionRequiredField
        End Get
        Set
            Me.domainDescriptionRequiredField = value
        End Set
    End Property

    ''' <summary>
    ''' The creation and last-updated flags are separate members; setting creationUserRequired does
    ''' not imply anything about creationDateRequired, and each must be set on its own.
    ''' </summary>
    Public Property creationUserRequired() As Boolean
        Get
            Return Me.creationUserRequiredField
        End Get
        Set
            Me.creationUserRequiredField = value
        End Set
    End Property

    ''' <summary>
    ''' Example: a new instance with only creationDateRequired = True serializes this element as
    ''' true and the other eighteen flags as false.
    ''' </summary>
    Public Property creationDateRequired() As Boolean
        Get
            Return Me.creationDateRequiredField
        End Get
        Set
            Me.creationDateRequiredField = value
        End Set
    End Property

    Public Property lastUpdatedUserRequired() As Boolean
        Get
            Return Me.lastUpdatedUserRequiredField
        End Get
        Set
            Me.lastUpdatedUserRequiredField = value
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

    Public Property contactInformationRequired() As Boolean
        Get
            Return Me.contactInformationRequiredField
        End Get
        Set
            Me.contactInformationRequiredField = value
        End Set
    End Property

    ''' <summary>
    ''' The property name is used verbatim as the element name, and XML names are case sensitive, so
    ''' the casing disHWUUIDRequired must match what the peer expects exactly.
    ''' </summary>
    Public Property disHWUUIDRequired() As Boolean
        Get
            Return Me.disHWUUIDRequiredField
        End Get
        Set
            Me.disHWUUIDRequiredField = value
        End Set
    End Property

    Public Property dbHostNameRequired() As Boolean
        Get
            Return Me.dbHostNameRequiredField
        End Get
        Set
            Me.dbHostNameRequiredField = value
        End Set
    End Property

    Public Property dbServerRequired() As Boolean
        Get
            Return Me.dbServerRequiredField
        End Get
        Set
            Me.dbServerRequiredField = value
        End Set
    End Property

    Public Property dbTypeRequired() As Boolean
        Get
            Return Me.dbTypeRequiredField
        End Get
        Set
            Me.dbTypeRequiredField = value
        End Set
    End Property

    Public Property dbNameRequired() As Boolean
        Get
            Return Me.dbNameRequiredField
        End Get
        Set
            Me.dbNameRequiredField = value
        End Set
    End Property

    Public Property dbUserNameRequired() As Boolean
        Get
            Return Me.dbUserNameRequiredField
        End Get
        Set
            Me.dbUserNameRequiredField = value
        End Set
    End Property

    Public Property dbInstanceRequired() As Boolean
        Get
            Return Me.dbInstanceRequiredField
        End Get
        Set
            Me.dbInstanceRequiredField = value
        End Set
    End Property

    ''' <summary>
    ''' This is a Boolean flag like its neighbours; it carries no number itself, whatever the
    ''' element name suggests.
    ''' </summary>
    Public Property domainNumberRequired() As Boolean
        Get
            Return Me.domainNumberRequiredField
        End Get
        Set
            Me.domainNumberRequiredField = value
        End Set
    End Property

    ''' <summary>
    ''' Declared last, so its element is written last inside this type's element.
    ''' </summary>
    Public Property usageListRequired() As Boolean
        Get
            Return Me.usageListRequiredField
        End Get
        Set
            Me.usageListRequiredField = value
        End Set
    End Property
End Class

''' <summary>
''' Four independent strings, all Nothing on a new instance. Each carries IsNullable:=True, so a
''' Nothing value is written as an element marked xsi:nil="true" instead of being left out, and a
''' reader can tell an absent value from a supplied one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")> _
Public Class SoftwareByName
    Inherits Object

    Private softwarePackageNameField As String

    Private softwarePackageVersionField As String

    Private softwarePackageProcedureNameField As String

    Private softwarePackageInstallProcedureNameField As String

    ''' <summary>
    ''' Example: with softwarePackageName left Nothing, the output contains softwarePackageName with
    ''' xsi:nil="true"; after it is assigned text, that text is written as the element content with
    ''' no nil marker.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property softwarePackageName() As String
        Get
            Return Me.softwarePackageNameField
        End Get
        Set
            Me.softwarePackageNameField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property softwarePackageVersion() As String
        Get
            Return Me.softwarePackageVersionField
        End Get
        Set
            Me.softwarePackageVersionField = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing in this class ties the procedure name to the install procedure name or requires
    ''' either to be set; each is stored exactly as assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property softwarePackageProcedureName() As String
        Get
            Return Me.softwarePackageProcedureNameField
        End Get
        Set
            Me.softwarePackageProcedureNameField = value
        End Set
    End Property

    ''' <summary>
    ''' Declared last, so in the XML this element follows the other three.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property softwarePackageInstallProcedureName() As String
        Get
            Return Me.softwarePackageInstallProcedureNameField
        End Get
        Set
            Me.softwarePackageInstallProcedureNameField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs a nullable policy name with an ObjectPreference. objectPreference has no IsNullable
''' setting, so how it is written depends on ObjectPreference's own declaration. If that is a class,
''' Nothing leaves the element out; if it is an enum or structure, its value is always written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")> _
Public Class SoftwarePolicyPropertiesByName
    Inherits Object

    Private softwarePolicyNameField As String

    Private objectPreferenceField As ObjectPreference

    ''' <summary>
    ''' Nullable like the other string members, so Nothing still produces a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property softwarePolicyName() As String
        Get
            Return Me.softwarePolicyNameField
        End Get
        Set
            Me.softwarePolicyNameField = value
        End Set
    End Property

    ''' <summary>
    ''' Stored by reference or by value as ObjectPreference's kind dictates; this property neither
    ''' copies nor checks it.
    ''' </summary>
    Public Property objectPreference() As ObjectPreference
        Get
            Return Me.objectPreferenceField
        End Get
        Set
            Me.objectPreferenceField = value
        End Set
    End Property
End Class

''' <summary>
''' Uses the same two property names and XML settings as the first two members of SoftwareByName. It
''' is a separate XML type, though, and the serializer never converts one into the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")> _
Public Class SoftwarePackage
    Inherits Object

    Private softwarePackageNameField As String

    Private softwarePackageVersionField As String

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property softwarePackageName() As String
        Get
            Return Me.softwarePackageNameField
        End Get
        Set
            Me.softwarePackageNameField = value
        End Set
    End Property

    ''' <summary>
    ''' Version is a free-form string here; no format or comparison rule is applied.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property softwarePackageVersion() As String
        Get
            Return Me.softwarePackageVersionField
        End Get
        Set
            Me.softwarePackageVersionField = value
        End Set
    End Property
End Class

''' <summary>
''' Has the same name-plus-ObjectPreference shape as the policy lookup, plus a domainName. The three
''' members are independent, and either string may be left Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")> _
Public Class ComputerPropertiesByName
    Inherits Object

    Private computerNameField As String

    Private objectPreferenceField As ObjectPreference

    Private domainNameField As String

    ''' <summary>
    ''' A Nothing computer name is still written, as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property computerName() As String
        Get
            Return Me.computerNameField
        End Get
        Set
            Me.computerNameField = value
        End Set
    End Property

    Public Property objectPreference() As ObjectPreference
        Get
            Return Me.objectPreferenceField
        End Get
        Set
            Me.objectPreferenceField = value
        End Set
    End Property

    ''' <summary>
    ''' Declared after objectPreference, so its element follows that one in the XML. It is nullable
    ''' like computerName.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property domainName() As String
        Get
            Return Me.domainNameField
        End Get
        Set
            Me.domainNameField = value
        End Set
    End Property
End Class

''' <summary>
''' Has the same name-plus-ObjectPreference shape as the other ByName classes, applied to a unit
''' group name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")> _
Public Class UnitGroupPropertiesByName
    Inherits Object

    Private unitGroupNameField As String

    Private objectPreferenceField As ObjectPreference

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property unitGroupName() As String
        Get
            Return Me.unitGroupNameField
        End Get
        Set
            Me.unitGroupNameField = value
        End Set
    End Property

    ''' <summary>
    ''' Carries the same type as the objectPreference members of the other ByName classes, so any
    ''' value valid there can be assigned here.
    ''' </summary>
    Public Property objectPreference() As ObjectPreference
        Get
            Return Me.objectPreferenceField
        End Get
        Set
            Me.objectPreferenceField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds a snapshot of one software policy: id, state, seal flag, counts, name, comment, priority,
''' evaluation settings, unit group id, timestamps and attribute mask. Only the five String members
''' are marked nullable. The Long, Boolean and Date members are value types that the serializer
''' always writes, so an unassigned count goes out as 0 and an unassigned date as DateTime.MinValue.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")> _
Public Class SoftwarePolicyProperties2
    Inherits Object

    ''' <summary>
    ''' The id is kept as a string; no GUID or other format check is made.
    ''' </summary>
    Private softwarePolicyIdField As String

    ''' <summary>
    ''' Typed by SoftwarePolicyState, whose members decide which values this element can carry; this
    ''' class does not restrict them.
    ''' </summary>
    Private stateField As SoftwarePolicyState

    Private sealField As Boolean

    ''' <summary>
    ''' The parent, child and job counts are separate Long fields. None is computed from the others
    ''' or from any list, so keeping them consistent is up to whoever fills them.
    ''' </summary>
    Private noOfParentSoftwarePoliciesField As Long

    Private noOfChildSoftwarePoliciesField As Long

    Private noOfSoftwareJobsField As Long

    Private nameField As String

    Private commentField As String

    ''' <summary>
    ''' A Long with no range enforced; negative or very large values are stored as given.
    ''' </summary>
    Private priorityField As Long

    Private softwarePolicyEvaluationTypeField As SoftwarePolicyEvaluationType

    Private softwareJobLinkageField As SoftwareJobLinkage

    Private unitGroupIdField As String

    ''' <summary>
    ''' creationDate and changeDate are independent. The class does not require changeDate to be on
    ''' or after creationDate, and it never stamps either with the current time.
    ''' </summary>
    Private creationDateField As Date

    Private changeDateField As Date

    Private attributeMaskField As AttributeMask

    Private evaluationCalendarField As String

    ''' <summary>
    ''' A Long with no unit or range enforced in this class.
    ''' </summary>
    Private evaluationPeriodField As Long

    ''' <summary>
    ''' nextEvaluationDate is not derived here from evaluationDate plus evaluationPeriod. Each of
    ''' the three is stored exactly as assigned, so changing one leaves the others as they were.
    ''' </summary>
    Private nextEvaluationDateField As Date

    Private evaluationDateField As Date

    ''' <summary>
    ''' Declared last, so its element is written last inside the policy element.
    ''' </summary>
    Private adhocTargetEvaluationField As AdhocTargetEvaluation

    ''' <summary>
    ''' The id is nullable in XML: Nothing becomes a nil element rather than a missing one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property softwarePolicyId() As String
        Get
            Return Me.softwarePolicyIdField
        End Get
        Set
            Me.softwarePolicyIdField = value
        End Set
    End Property

    Public Property state() As SoftwarePolicyState
        Get
            Return Me.stateField
        End Get
        Set
            Me.stateField = value
        End Set
    End Property

    ''' <summary>
    ''' seal is a plain Boolean, False by default and always serialized.
    ''' </summary>
    Public Property seal() As Boolean
        Get
            Return Me.sealField
        End Get
        Set
            Me.sealField = value
        End Set
    End Property

    Public Property noOfParentSoftwarePolicies() As Long
        Get
            Return Me.noOfParentSoftwarePoliciesField
        End Get
        Set
            Me.noOfParentSoftwarePoliciesField = value
        End Set
    End Property

    Public Property noOfChildSoftwarePolicies() As Long
        Get
            Return Me.noOfChildSoftwarePoliciesField
        End Get
        Set
            Me.noOfChildSoftwarePoliciesField = value
        End Set
    End Property

    Public Property noOfSoftwareJobs() As Long
        Get
            Return Me.noOfSoftwareJobsField
        End Get
        Set
            Me.noOfSoftwareJobsField = value
        End Set
    End Property

    ''' <summary>
    ''' name and comment are both nullable strings, with no length or character limits applied here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property comment() As String
        Get
            Return Me.commentField
        End Get
        Set
            Me.commentField = value
        End Set
    End Property

    Public Property priority() As Long
        Get
            Return Me.priorityField
        End Get
        Set
            Me.priorityField = value
        End Set
    End Property

    Public Property softwarePolicyEvaluationType() As SoftwarePolicyEvaluationType
        Get
            Return Me.softwarePolicyEvaluationTypeField
        End Get
        Set
            Me.softwarePolicyEvaluationTypeField = value
        End Set
    End Property

    ''' <summary>
    ''' Typed by SoftwareJobLinkage; this class stores whatever value of that type it is given.
    ''' </summary>
    Public Property softwareJobLinkage() As SoftwareJobLinkage
        Get
            Return Me.softwareJobLinkageField
        End Get
        Set
            Me.softwareJobLinkageField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property unitGroupId() As String
        Get
            Return Me.unitGroupIdField
        End Get
        Set
            Me.unitGroupIdField = value
        End Set
    End Property

    Public Property creationDate() As Date
        Get
            Return Me.creationDateField
        End Get
        Set
            Me.creationDateField = value
        End Set
    End Property

    Public Property changeDate() As Date
        Get
            Return Me.changeDateField
        End Get
        Set
            Me.changeDateField = value
        End Set
    End Property

    ''' <summary>
    ''' The property is named attributeMask, so its XML element uses that name.
    ''' </summary>
    Public Property attributeMask() As AttributeMask
        Get
            Return Me.attributeMaskField
        End Get
        Set
            Me.attributeMaskField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property evaluationCalendar() As String
        Get
            Return Me.evaluationCalendarField
        End Get
        Set
            Me.evaluationCalendarField = value
        End Set
    End Property

    ''' <summary>
    ''' Like the counts, this Long is always written, so leaving it unassigned sends 0.
    ''' </summary>
    Public Property evaluationPeriod() As Long
        Get
            Return Me.evaluationPeriodField
        End Get
        Set
            Me.evaluationPeriodField = value
        End Set
    End Property

    ''' <summary>
    ''' A Date is never Nothing; an unassigned value is DateTime.MinValue and is serialized as such.
    ''' </summary>
    Public Property nextEvaluationDate() As Date
        Get
            Return Me.nextEvaluationDateField
        End Get
        Set
            Me.nextEvaluationDateField = value
        End Set
    End Property

    Public Property evaluationDate() As Date
        Get
            Return Me.evaluationDateField
        End Get
        Set
            Me.evaluationDateField = value
        End Set
    End Property

    ''' <summary>
    ''' Typed by AdhocTargetEvaluation and written according to that type's own serialization rules.
    ''' </summary>
    Public Property adhocTargetEvaluation() As AdhocTargetEvaluation
        Get
            Return Me.adhocTargetEvaluationField
        End Get
        Set
            Me.adhocTargetEvaluationField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds one Boolean flag for each of the twenty members of SoftwarePolicyProperties2, declared in
''' the same order. All flags start False.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")> _
Public Class SoftwarePolicyPropertiesRequired2
    Inherits Object

    ''' <summary>
    ''' As in the other flag classes, the field is private and only the property name reaches the
    ''' XML.
    ''' </summary>
    Private softwarePolicyIdRequiredField As Boolean

    Private stateRequiredField As Boolean

    Private sealRequiredField As Boolean

    Private noOfParentSoftwarePoliciesRequiredField As Boolean

    Private noOfChildSoftwarePoliciesRequiredField As Boolean

    Private noOfSoftwareJobsRequiredField As Boolean

    Private nameRequiredField As Boolean

    Private commentRequiredField As Boolean

    Private priorityRequiredField As Boolean

    Private softwarePolicyEvaluationTypeRequiredField As Boolean

    Private softwareJobLinkageRequiredField As Boolean

    Private unitGroupIdRequiredField As Boolean

    Private creationDateRequiredField As Boolean

    Private changeDateRequiredField As Boolean

    Private attribMaskRequiredField As Boolean

    Private evaluationCalendarRequiredField As Boolean

    Private evaluationPeriodRequiredField As Boolean

    Private nextEvaluationDateRequiredField As Boolean

    Private evaluationDateRequiredField As Boolean

    Private adhocTargetEvaluationRequiredField As Boolean

    ''' <summary>
    ''' Setting this flag does not touch any SoftwarePolicyProperties2 instance; the two classes
    ''' share no state.
    ''' </summary>
    Public Property softwarePolicyIdRequired() As Boolean
        Get
            Return Me.softwarePolicyIdRequiredField
        End Get
        Set
            Me.softwarePolicyIdRequiredField = value
        End Set
    End Property

    Public Property stateRequired() As Boolean
        Get
            Return Me.stateRequiredField
        End Get
        Set
            Me.stateRequiredField = value
        End Set
    End Property

    Public Property sealRequired() As Boolean
        Get
            Return Me.sealRequiredField
        End Get
        Set
            Me.sealRequiredField = value
        End Set
    End Property

    Public Property noOfParentSoftwarePoliciesRequired() As Boolean
        Get
            Return Me.noOfParentSoftwarePoliciesRequiredField
        End Get
        Set
            Me.noOfParentSoftwarePoliciesRequiredField = value
        End Set
    End Property

    Public Property noOfChildSoftwarePoliciesRequired() As Boolean
        Get
            Return Me.noOfChildSoftwarePoliciesRequiredField
        End Get
        Set
            Me.noOfChildSoftwarePoliciesRequiredField = value
        End Set
    End Property

    Public Property noOfSoftwareJobsRequired() As Boolean
        Get
            Return Me.noOfSoftwareJobsRequiredField
        End Get
        Set
            Me.noOfSoftwareJobsRequiredField = value
        End Set
    End Property

    Public Property nameRequired() As Boolean
        Get
            Return Me.nameRequiredField
        End Get
        Set
            Me.nameRequiredField = value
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

    Public Property priorityRequired() As Boolean
        Get
            Return Me.priorityRequiredField
        End Get
        Set
            Me.priorityRequiredField = value
        End Set
    End Property

    Public Property softwarePolicyEvaluationTypeRequired() As Boolean
        Get
            Return Me.softwarePolicyEvaluationTypeRequiredField
        End Get
        Set
            Me.softwarePolicyEvaluationTypeRequiredField = value
        End Set
    End Property

    Public Property softwareJobLinkageRequired() As Boolean
        Get
            Return Me.softwareJobLinkageRequiredField
        End Get
        Set
            Me.softwareJobLinkageRequiredField = value
        End Set
    End Property

    Public Property unitGroupIdRequired() As Boolean
        Get
            Return Me.unitGroupIdRequiredField
        End Get
        Set
            Me.unitGroupIdRequiredField = value
        End Set
    End Property

    Public Property creationDateRequired() As Boolean
        Get
            Return Me.creationDateRequiredField
        End Get
        Set
            Me.creationDateRequiredField = value
        End Set
    End Property

    Public Property changeDateRequired() As Boolean
        Get
            Return Me.changeDateRequiredField
        End Get
        Set
            Me.changeDateRequiredField = value
        End Set
    End Property

    ''' <summary>
    ''' The XML element is attribMaskRequired, which is spelled differently from the attributeMask
    ''' property in SoftwarePolicyProperties2. Renaming either one changes the element name the
    ''' serializer reads and writes.
    ''' </summary>
    Public Property attribMaskRequired() As Boolean
        Get
            Return Me.attribMaskRequiredField
        End Get
        Set
            Me.attribMaskRequiredField = value
        End Set
    End Property

    Public Property evaluationCalendarRequired() As Boolean
        Get
            Return Me.evaluationCalendarRequiredField
        End Get
        Set
            Me.evaluationCalendarRequiredField = value
        End Set
    End Property

    Public Property evaluationPeriodRequired() As Boolean
        Get
            Return Me.evaluationPeriodRequiredField
        End Get
        Set
            Me.evaluationPeriodRequiredField = value
        End Set
    End Property

    Public Property nextEvaluationDateRequired() As Boolean
        Get
            Return Me.nextEvaluationDateRequiredField
        End Get
        Set
            Me.nextEvaluationDateRequiredField = value
        End Set
    End Property

    Public Property evaluationDateRequired() As Boolean
        Get
            Return Me.evaluationDateRequiredField
        End Get
        Set
            Me.evaluationDateRequiredField = value
        End Set
    End Property

    ''' <summary>
    ''' Declared last, matching the position of adhocTargetEvaluation in SoftwarePolicyProperties2.
    ''' </summary>
    Public Property adhocTargetEvaluationRequired() As Boolean
        Get
            Return Me.adhocTargetEvaluationRequiredField
        End Get
        Set
            Me.adhocTargetEvaluationRequiredField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds a snapshot of one software job container. Only the id, name and comment strings are marked
''' nullable. The Long counts, the Booleans and the Dates are always written, with 0, False and
''' DateTime.MinValue when unassigned.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")> _
Public Class SoftwareJobContainerProperties2
    Inherits Object

    ''' <summary>
    ''' The container id is a nullable string with no format check.
    ''' </summary>
    Private softwareJobContainerIdField As String

    Private stateField As SoftwareJobContainerState

    Private sealField As Boolean

    Private noOfParentSoftwareJobContainersField As Long

    Private noOfChildSoftwareJobContainersField As Long

    Private noOfSoftwareJobsField As Long

    Private nameField As String

    Private commentField As String

    ''' <summary>
    ''' A Long with no range enforced, the same as priority in the policy snapshot.
    ''' </summary>
    Private priorityField As Long

    ''' <summary>
    ''' Typed by SoftwareJobContainerPropertyMask; the same type is used by the Set and Create
    ''' classes below, so a value read here can be assigned there.
    ''' </summary>
    Private softwareJobContainerPropertyMaskField As SoftwareJobContainerPropertyMask

    Private creationDateField As Date

    Private changeDateField As Date

    Private attribMaskField As AttributeMask

    ''' <summary>
    ''' waitCount, activeCount, errorCount and okCount are four separate Longs. Nothing here makes
    ''' them add up to noOfSoftwareJobs. Example: waitCount 2, activeCount 1, errorCount 0 and
    ''' okCount 5 are stored as given even when noOfSoftwareJobs is 3.
    ''' </summary>
    Private waitCountField As Long

    Private activeCountField As Long

    Private errorCountField As Long

    Private okCountField As Long

    ''' <summary>
    ''' renewState is a plain Long, not an enum, so any 64-bit value is accepted.
    ''' </summary>
    Private renewStateField As Long

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property softwareJobContainerId() As String
        Get
            Return Me.softwareJobContainerIdField
        End Get
        Set
            Me.softwareJobContainerIdField = value
        End Set
    End Property

    Public Property state() As SoftwareJobContainerState
        Get
            Return Me.stateField
        End Get
        Set
            Me.stateField = value
        End Set
    End Property

    Public Property seal() As Boolean
        Get
            Return Me.sealField
        End Get
        Set
            Me.sealField = value
        End Set
    End Property

    Public Property noOfParentSoftwareJobContainers() As Long
        Get
            Return Me.noOfParentSoftwareJobContainersField
        End Get
        Set
            Me.noOfParentSoftwareJobContainersField = value
        End Set
    End Property

    Public Property noOfChildSoftwareJobContainers() As Long
        Get
            Return Me.noOfChildSoftwareJobContainersField
        End Get
        Set
            Me.noOfChildSoftwareJobContainersField = value
        End Set
    End Property

    Public Property noOfSoftwareJobs() As Long
        Get
            Return Me.noOfSoftwareJobsField
        End Get
        Set
            Me.noOfSoftwareJobsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property comment() As String
        Get
            Return Me.commentField
        End Get
        Set
            Me.commentField = value
        End Set
    End Property

    Public Property priority() As Long
        Get
            Return Me.priorityField
        End Get
        Set
            Me.priorityField = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as given; no bits or members are checked here.
    ''' </summary>
    Public Property softwareJobContainerPropertyMask() As SoftwareJobContainerPropertyMask
        Get
            Return Me.softwareJobContainerPropertyMaskField
        End Get
        Set
            Me.softwareJobContainerPropertyMaskField = value
        End Set
    End Property

    Public Property creationDate() As Date
        Get
            Return Me.creationDateField
        End Get
        Set
            Me.creationDateField = value
        End Set
    End Property

    Public Property changeDate() As Date
        Get
            Return Me.changeDateField
        End Get
        Set
            Me.changeDateField = value
        End Set
    End Property

    ''' <summary>
    ''' This class names its mask attribMask, so its element name differs from attributeMask in
    ''' SoftwarePolicyProperties2.
    ''' </summary>
    Public Property attribMask() As AttributeMask
        Get
            Return Me.attribMaskField
        End Get
        Set
            Me.attribMaskField = value
        End Set
    End Property

    Public Property waitCount() As Long
        Get
            Return Me.waitCountField
        End Get
        Set
            Me.waitCountField = value
        End Set
    End Property

    Public Property activeCount() As Long
        Get
            Return Me.activeCountField
        End Get
        Set
            Me.activeCountField = value
        End Set
    End Property

    Public Property errorCount() As Long
        Get
            Return Me.errorCountField
        End Get
        Set
            Me.errorCountField = value
        End Set
    End Property

    Public Property okCount() As Long
        Get
            Return Me.okCountField
        End Get
        Set
            Me.okCountField = value
        End Set
    End Property

    Public Property renewState() As Long
        Get
            Return Me.renewStateField
        End Get
        Set
            Me.renewStateField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds one Boolean flag for each of the eighteen members of SoftwareJobContainerProperties2,
''' declared in the same order and with matching names plus Required. Every flag starts False.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")> _
Public Class SoftwareJobContainerPropertiesRequired2
    Inherits Object

    ''' <summary>
    ''' The backing field is private; only the property below is serialized.
    ''' </summary>
    Private softwareJobContainerIdRequiredField As Boolean

    Private stateRequiredField As Boolean

    Private sealRequiredField As Boolean

    Private noOfParentSoftwareJobContainersRequiredField As Boolean

    Private noOfChildSoftwareJobContainersRequiredField As Boolean

    Private noOfSoftwareJobsRequiredField As Boolean

    Private nameRequiredField As Boolean

    Private commentRequiredField As Boolean

    Private priorityRequiredField As Boolean

    Private softwareJobContainerPropertyMaskRequiredField As Boolean

    Private creationDateRequiredField As Boolean

    Private changeDateRequiredField As Boolean

    Private attribMaskRequiredField As Boolean

    Private waitCountRequiredField As Boolean

    Private activeCountRequiredField As Boolean

    Private errorCountRequiredField As Boolean

    Private okCountRequiredField As Boolean

    Private renewStateRequiredField As Boolean

    ''' <summary>
    ''' Independent of the other seventeen flags; setting it changes nothing else.
    ''' </summary>
    Public Property softwareJobContainerIdRequired() As Boolean
        Get
            Return Me.softwareJobContainerIdRequiredField
        End Get
        Set
            Me.softwareJobContainerIdRequiredField = value
        End Set
    End Property

    Public Property stateRequired() As Boolean
        Get
            Return Me.stateRequiredField
        End Get
        Set
            Me.stateRequiredField = value
        End Set
    End Property

    Public Property sealRequired() As Boolean
        Get
            Return Me.sealRequiredField
        End Get
        Set
            Me.sealRequiredField = value
        End Set
    End Property

    Public Property noOfParentSoftwareJobContainersRequired() As Boolean
        Get
            Return Me.noOfParentSoftwareJobContainersRequiredField
        End Get
        Set
            Me.noOfParentSoftwareJobContainersRequiredField = value
        End Set
    End Property

    Public Property noOfChildSoftwareJobContainersRequired() As Boolean
        Get
            Return Me.noOfChildSoftwareJobContainersRequiredField
        End Get
        Set
            Me.noOfChildSoftwareJobContainersRequiredField = value
        End Set
    End Property

    Public Property noOfSoftwareJobsRequired() As Boolean
        Get
            Return Me.noOfSoftwareJobsRequiredField
        End Get
        Set
            Me.noOfSoftwareJobsRequiredField = value
        End Set
    End Property

    Public Property nameRequired() As Boolean
        Get
            Return Me.nameRequiredField
        End Get
        Set
            Me.nameRequiredField = value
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

    Public Property priorityRequired() As Boolean
        Get
            Return Me.priorityRequiredField
        End Get
        Set
            Me.priorityRequiredField = value
        End Set
    End Property

    Public Property softwareJobContainerPropertyMaskRequired() As Boolean
        Get
            Return Me.softwareJobContainerPropertyMaskRequiredField
        End Get
        Set
            Me.softwareJobContainerPropertyMaskRequiredField = value
        End Set
    End Property

    Public Property creationDateRequired() As Boolean
        Get
            Return Me.creationDateRequiredField
        End Get
        Set
            Me.creationDateRequiredField = value
        End Set
    End Property

    Public Property changeDateRequired() As Boolean
        Get
            Return Me.changeDateRequiredField
        End Get
        Set
            Me.changeDateRequiredField = value
        End Set
    End Property

    ''' <summary>
    ''' Matches the attribMask property of SoftwareJobContainerProperties2 by name.
    ''' </summary>
    Public Property attribMaskRequired() As Boolean
        Get
            Return Me.attribMaskRequiredField
        End Get
        Set
            Me.attribMaskRequiredField = value
        End Set
    End Property

    Public Property waitCountRequired() As Boolean
        Get
            Return Me.waitCountRequiredField
        End Get
        Set
            Me.waitCountRequiredField = value
        End Set
    End Property

    Public Property activeCountRequired() As Boolean
        Get
            Return Me.activeCountRequiredField
        End Get
        Set
            Me.activeCountRequiredField = value
        End Set
    End Property

    Public Property errorCountRequired() As Boolean
        Get
            Return Me.errorCountRequiredField
        End Get
        Set
            Me.errorCountRequiredField = value
        End Set
    End Property

    Public Property okCountRequired() As Boolean
        Get
            Return Me.okCountRequiredField
        End Get
        Set
            Me.okCountRequiredField = value
        End Set
    End Property

    ''' <summary>
    ''' Declared last, matching renewState's position in SoftwareJobContainerProperties2.
    ''' </summary>
    Public Property renewStateRequired() As Boolean
        Get
            Return Me.renewStateRequiredField
        End Get
        Set
            Me.renewStateRequiredField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds four values, each paired with a Boolean flag. The flags end in Supplied, not Specified, so
''' XmlSerializer does not use them to leave value elements out: every value and every flag is
''' written. Example: to set only priority to 5, assign priority = 5 and prioritySupplied = True.
''' The other flags stay False, yet name and comment still go out as nil and the mask as its
''' default.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")> _
Public Class SetSoftwareJobContainerProperties2
    Inherits Object

    Private nameField As String

    ''' <summary>
    ''' Each Supplied field starts False, and no setter in this class sets it, so assigning name
    ''' alone leaves nameSupplied False.
    ''' </summary>
    Private nameSuppliedField As Boolean

    Private commentField As String

    Private commentSuppliedField As Boolean

    Private priorityField As Long

    Private prioritySuppliedField As Boolean

    Private softwareJobContainerPropertyMaskField As SoftwareJobContainerPropertyMask

    Private softwareJobContainerPropertyMaskSuppliedField As Boolean

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property

    ''' <summary>
    ''' Serialized as an ordinary Boolean element named nameSupplied, right after name.
    ''' </summary>
    Public Property nameSupplied() As Boolean
        Get
            Return Me.nameSuppliedField
        End Get
        Set
            Me.nameSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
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
    ''' A priority of 0 looks the same whether or not it was assigned, so prioritySupplied is the
    ''' only member here that marks it as intended.
    ''' </summary>
    Public Property priority() As Long
        Get
            Return Me.priorityField
        End Get
        Set
            Me.priorityField = value
        End Set
    End Property

    ''' <summary>
    ''' Flag and value are independent fields, so prioritySupplied = True with priority never
    ''' assigned sends 0.
    ''' </summary>
    Public Property prioritySupplied() As Boolean
        Get
            Return Me.prioritySuppliedField
        End Get
        Set
            Me.prioritySuppliedField = value
        End Set
    End Property

    Public Property softwareJobContainerPropertyMask() As SoftwareJobContainerPropertyMask
        Get
            Return Me.softwareJobContainerPropertyMaskField
        End Get
        Set
            Me.softwareJobContainerPropertyMaskField = value
        End Set
    End Property

    Public Property softwareJobContainerPropertyMaskSupplied() As Boolean
        Get
            Return Me.softwareJobContainerPropertyMaskSuppliedField
        End Get
        Set
            Me.softwareJobContainerPropertyMaskSuppliedField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds creation values for a job container. The name has no Supplied flag, while comment,
''' priority, parent id and mask each have one. As in the Set class, every value and flag is
''' serialized regardless of the flags. Example: to nest a new container, assign
''' parentSoftwareJobContainerId and set parentSoftwareJobContainerIdSupplied = True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")> _
Public Class CreateSoftwareJobContainerProperties2
    Inherits Object

    ''' <summary>
    ''' name has no flag beside it, so the only way to leave it unset is Nothing, which is written
    ''' as a nil element.
    ''' </summary>
    Private nameField As String

    Private commentField As String

    ''' <summary>
    ''' Defaults to False, like every Supplied field in this class.
    ''' </summary>
    Private commentSuppliedField As Boolean

    Private priorityField As Long

    Private prioritySuppliedField As Boolean

    Private parentSoftwareJobContainerIdField As String

    Private parentSoftwareJobContainerIdSuppliedField As Boolean

    Private softwareJobContainerPropertyMaskField As SoftwareJobContainerPropertyMask

    Private softwareJobContainerPropertyMaskSuppliedField As Boolean

    ''' <summary>
    ''' Declared first, so its element leads this type's XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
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

    Public Property priority() As Long
        Get
            Return Me.priorityField
        End Get
        Set
            Me.priorityField = value
        End Set
    End Property

    Public Property prioritySupplied() As Boolean
        Get
            Return Me.prioritySuppliedField
        End Get
        Set
            Me.prioritySuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' A nullable string; Nothing is written as nil whatever the flag below says.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property parentSoftwareJobContainerId() As String
        Get
            Return Me.parentSoftwareJobContainerIdField
        End Get
        Set
            Me.parentSoftwareJobContainerIdField = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing keeps this flag in step with parentSoftwareJobContainerId: assigning the id leaves
    ''' the flag False until it is set separately.
    ''' </summary>
    Public Property parentSoftwareJobContainerIdSupplied() As Boolean
        Get
            Return Me.parentSoftwareJobContainerIdSuppliedField
        End Get
        Set
            Me.parentSoftwareJobContainerIdSuppliedField = value
        End Set
    End Property

    Public Property softwareJobContainerPropertyMask() As SoftwareJobContainerPropertyMask
        Get
            Return Me.softwareJobContainerPropertyMaskField
        End Get
        Set
            Me.softwareJobContainerPropertyMaskField = value
        End Set
    End Property

    ''' <summary>
    ''' Declared last, directly after the mask value it accompanies.
    ''' </summary>
    Public Property softwareJobContainerPropertyMaskSupplied() As Boolean
        Get
            Return Me.softwareJobContainerPropertyMaskSuppliedField
        End Get
        Set
            Me.softwareJobContainerPropertyMaskSuppliedField = value
        End Set
    End Property
End Class
