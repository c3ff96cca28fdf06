' Holds data for XML web service messages about software policies, software job containers,
' software package groups and package procedure groups. The types come in three kinds: property
' snapshots, matching "Required" classes with one Boolean flag per property, and "Set" classes
' that pair each writable value with a Supplied flag. Every public property reads or writes one
' private field with no checks or side effects, so state lives only in those fields and no call
' order is needed. All classes share one XML type namespace, so XmlSerializer matches elements by
' property name, and renaming a property renames its XML element.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class SoftwarePolicyProperties
    
    ''' <summary>
    ''' Backing store for softwarePolicyId. Like every field here it starts at the type's default,
    ''' so a new instance holds Nothing until a caller or the deserializer assigns it. Because the
    ''' class is marked Serializable, runtime (non-XML) serialization copies these private fields
    ''' directly, so renaming a field changes that format even though XML output depends only on
    ''' property names.
    ''' </summary>
    Private softwarePolicyIdField As String
    
    ''' <summary>
    ''' The type of this field is declared elsewhere. The property passes the value through without
    ''' checking it, so any value of that type is kept as given.
    ''' </summary>
    Private stateField As SoftwarePolicyState
    
    ''' <summary>
    ''' Boolean value type, so it is False until set, and XmlSerializer always writes it, because a
    ''' value type can never be absent.
    ''' </summary>
    Private sealField As Boolean
    
    ''' <summary>
    ''' Long is a 64-bit signed integer and maps to xs:long. Nothing here rejects negative numbers.
    ''' For example, a stored value of 2 serializes as
    ''' &lt;noOfParentSoftwarePolicies&gt;2&lt;/noOfParentSoftwarePolicies&gt;.
    ''' </summary>
    Private noOfParentSoftwarePoliciesField As Long
    
    ''' <summary>
    ''' Independent of the parent count above. No code here keeps the two counts, or the job count
    ''' below, consistent with each other.
    ''' </summary>
    Private noOfChildSoftwarePoliciesField As Long
    
    ''' <summary>
    ''' Starts at 0, so a freshly built object reports zero jobs until the value is filled in by
    ''' deserialization or by a caller.
    ''' </summary>
    Private noOfSoftwareJobsField As Long
    
    ''' <summary>
    ''' String fields such as this one may hold Nothing, an empty string or any text. No trimming or
    ''' length check is done before serialization.
    ''' </summary>
    Private nameField As String
    
    Private commentField As String
    
    ''' <summary>
    ''' Held as given. The property and the evaluation fields further down are stored separately,
    ''' and nothing here relates one to another.
    ''' </summary>
    Private softwarePolicyEvaluationTypeField As SoftwarePolicyEvaluationType
    
    ''' <summary>
    ''' The same member name and type appear in SetSoftwarePolicyProperties and
    ''' SetSoftwareJobContainerProperties, so a value read here can be copied into either one
    ''' directly.
    ''' </summary>
    Private softwareJobContainerPropertyMaskField As SoftwareJobContainerPropertyMask
    
    ''' <summary>
    ''' A second string identifier next to softwarePolicyId. Its property is also marked nullable,
    ''' so Nothing is sent as an explicit nil element, not left out.
    ''' </summary>
    Private unitGroupIdField As String
    
    ''' <summary>
    ''' Date is a value type defaulting to DateTime.MinValue. An unset creationDate is therefore
    ''' still written, as 0001-01-01T00:00:00, and not omitted.
    ''' </summary>
    Private creationDateField As Date
    
    ''' <summary>
    ''' Kept apart from creationDate. Nothing checks that changeDate is later than creationDate.
    ''' </summary>
    Private changeDateField As Date
    
    ''' <summary>
    ''' Named attributeMask here, while every Required class in this file names the matching flag
    ''' attribMaskRequired. The XML element names follow these spellings, so neither side can be
    ''' renamed alone.
    ''' </summary>
    Private attributeMaskField As AttributeMask
    
    ''' <summary>
    ''' A string only: no parsing or lookup of the calendar is done in this class.
    ''' </summary>
    Private evaluationCalendarField As String
    
    ''' <summary>
    ''' A Long carried without interpretation. Its unit is not defined here, and 0 is the value an
    ''' unset instance sends.
    ''' </summary>
    Private evaluationPeriodField As Long
    
    ''' <summary>
    ''' Independent of evaluationDate below. Both default to DateTime.MinValue, and no ordering
    ''' between them is enforced.
    ''' </summary>
    Private nextEvaluationDateField As Date
    
    Private evaluationDateField As Date
    
    ''' <summary>
    ''' The only member of this class whose type is another class in this file. It is Nothing by
    ''' default, and the property has no IsNullable attribute, so XmlSerializer omits the element
    ''' entirely when it is Nothing instead of writing a nil element.
    ''' </summary>
    Private evaluationTypeMaskField As EvaluationTypeMask
    
    ''' <summary>
    ''' IsNullable:=true makes XmlSerializer write Nothing as an element carrying xsi:nil="true",
    ''' for example &lt;softwarePolicyId xsi:nil="true" /&gt;. Without it the element would simply
    ''' be left out, and the receiving side would see absence rather than an explicit null.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePolicyId() As String
        Get
            ' Returns the stored reference as is. Strings are immutable, so a caller cannot alter
            ' this object's value through what it gets back.
            Return Me.softwarePolicyIdField
        End Get
        Set
            ' Stores the value with no validation. This is also the path XmlSerializer uses to
            ' fill the object during deserialization.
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
    ''' Public read/write pairs like this one are what XmlSerializer picks up. A property lacking
    ''' either accessor would drop out of the XML.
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
    ''' Nullable like softwarePolicyId: name = Nothing produces &lt;name xsi:nil="true" /&gt;, while
    ''' name = "" produces an empty &lt;name /&gt; element, so the two stay distinguishable on the
    ''' wire.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same nil handling as name. The comment text is sent exactly as held, and XmlSerializer takes
    ''' care of XML escaping.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property comment() As String
        Get
            Return Me.commentField
        End Get
        Set
            Me.commentField = value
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
    
    Public Property softwareJobContainerPropertyMask() As SoftwareJobContainerPropertyMask
        Get
            Return Me.softwareJobContainerPropertyMaskField
        End Get
        Set
            Me.softwareJobContainerPropertyMaskField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property unitGroupId() As String
        Get
            Return Me.unitGroupIdField
        End Get
        Set
            Me.unitGroupIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' No IsNullable is needed on Date properties: a value type cannot be Nothing, so the element
    ''' is always present.
    ''' </summary>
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
    ''' The value is passed straight through. Whatever the type of attributeMask is, this class
    ''' neither interprets nor combines its bits.
    ''' </summary>
    Public Property attributeMask() As AttributeMask
        Get
            Return Me.attributeMaskField
        End Get
        Set
            Me.attributeMaskField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nil-capable like the other string members, so a cleared calendar goes out as an explicit nil
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property evaluationCalendar() As String
        Get
            Return Me.evaluationCalendarField
        End Get
        Set
            Me.evaluationCalendarField = value
        End Set
    End Property
    
    Public Property evaluationPeriod() As Long
        Get
            Return Me.evaluationPeriodField
        End Get
        Set
            Me.evaluationPeriodField = value
        End Set
    End Property
    
    Public Property nextEvaluationDate() As Date
        Get
            Return Me.nextEvaluationDateField
        End Get
        Set
            Me.nextEvaluationDateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' evaluationDate is a snapshot field only: SetSoftwarePolicyProperties has no counterpart for
    ''' it, so it cannot be changed through that class.
    ''' </summary>
    Public Property evaluationDate() As Date
        Get
            Return Me.evaluationDateField
        End Get
        Set
            Me.evaluationDateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Getter and setter share the reference. After x.evaluationTypeMask = m, setting m.once = True
    ''' is also seen through x, because no copy is made.
    ''' </summary>
    Public Property evaluationTypeMask() As EvaluationTypeMask
        Get
            Return Me.evaluationTypeMaskField
        End Get
        Set
            ' Assigning Nothing clears the mask, and the next serialization then leaves the
            ' evaluationTypeMask element out altogether.
            Me.evaluationTypeMaskField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class EvaluationTypeMask
    
    ''' <summary>
    ''' The five flags below are separate Booleans, not an enum or bit field. Nothing stops several
    ''' of them, or none, from being True at once, and each is serialized as its own true/false
    ''' element.
    ''' </summary>
    Private onceField As Boolean
    
    ''' <summary>
    ''' Independent of once. If both are set, both are sent as true, and any choice between them is
    ''' left to the receiver.
    ''' </summary>
    Private periodicField As Boolean
    
    ''' <summary>
    ''' Starts False, as do all five flags, so a new EvaluationTypeMask serializes with every
    ''' element false.
    ''' </summary>
    Private enterpriseTimeField As Boolean
    
    ''' <summary>
    ''' Kept apart from adhocUpdate below. Each flag is written even when it is False, because
    ''' Boolean members are never omitted.
    ''' </summary>
    Private adhocCreateField As Boolean
    
    Private adhocUpdateField As Boolean
    
    ''' <summary>
    ''' Plain pass-through. Changing it on an instance shared by a SoftwarePolicyProperties object
    ''' changes that object's mask as well.
    ''' </summary>
    Public Property once() As Boolean
        Get
            Return Me.onceField
        End Get
        Set
            Me.onceField = value
        End Set
    End Property
    
    Public Property periodic() As Boolean
        Get
            Return Me.periodicField
        End Get
        Set
            Me.periodicField = value
        End Set
    End Property
    
    Public Property enterpriseTime() As Boolean
        Get
            Return Me.enterpriseTimeField
        End Get
        Set
            Me.enterpriseTimeField = value
        End Set
    End Property
    
    Public Property adhocCreate() As Boolean
        Get
            Return Me.adhocCreateField
        End Get
        Set
            Me.adhocCreateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last member of the mask. Adding a flag here also adds an element to every serialized policy
    ''' that carries a mask.
    ''' </summary>
    Public Property adhocUpdate() As Boolean
        Get
            Return Me.adhocUpdateField
        End Get
        Set
            Me.adhocUpdateField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class SoftwarePolicyPropertiesRequired
    
    ''' <summary>
    ''' Each field here is a Boolean flag whose name mirrors a SoftwarePolicyProperties member plus
    ''' "Required". All of them start False, so a new instance serializes with every flag false
    ''' until the caller sets some to True.
    ''' </summary>
    Private softwarePolicyIdRequiredField As Boolean
    
    ''' <summary>
    ''' Flags are sent as plain elements, such as &lt;stateRequired&gt;true&lt;/stateRequired&gt;.
    ''' Nothing in this class reads them or links them to the matching values.
    ''' </summary>
    Private stateRequiredField As Boolean
    
    Private sealRequiredField As Boolean
    
    Private noOfParentSoftwarePoliciesRequiredField As Boolean
    
    Private noOfChildSoftwarePoliciesRequiredField As Boolean
    
    Private noOfSoftwareJobsRequiredField As Boolean
    
    Private nameRequiredField As Boolean
    
    Private commentRequiredField As Boolean
    
    ''' <summary>
    ''' Pairs by name with softwarePolicyEvaluationType. Only the names tie the two together, so
    ''' renaming one side alone breaks the match.
    ''' </summary>
    Private softwarePolicyEvaluationTypeRequiredField As Boolean
    
    Private softwareJobContainerPropertyMaskRequiredField As Boolean
    
    Private unitGroupIdRequiredField As Boolean
    
    Private creationDateRequiredField As Boolean
    
    Private changeDateRequiredField As Boolean
    
    ''' <summary>
    ''' Spelled attribMask while SoftwarePolicyProperties uses attributeMask. The XML element is
    ''' &lt;attribMaskRequired&gt;, so this spelling must stay as it is.
    ''' </summary>
    Private attribMaskRequiredField As Boolean
    
    Private evaluationCalendarRequiredField As Boolean
    
    Private evaluationPeriodRequiredField As Boolean
    
    Private nextEvaluationDateRequiredField As Boolean
    
    Private evaluationDateRequiredField As Boolean
    
    ''' <summary>
    ''' Last flag of the policy set. It mirrors the evaluationTypeMask object as a whole; there are
    ''' no separate flags for its five members.
    ''' </summary>
    Private evaluationTypeMaskRequiredField As Boolean
    
    ''' <summary>
    ''' Same pass-through pattern as every Required property: the Boolean is stored and returned
    ''' without side effects.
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
    
    Public Property softwarePolicyEvaluationTypeRequired() As Boolean
        Get
            Return Me.softwarePolicyEvaluationTypeRequiredField
        End Get
        Set
            Me.softwarePolicyEvaluationTypeRequiredField = value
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
    ''' Element name comes from this property, attribMaskRequired, not from the field. Renaming the
    ''' property would change what goes on the wire.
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
    ''' Final flag of SoftwarePolicyPropertiesRequired. It serializes after the others, following
    ''' the order in which the properties are declared.
    ''' </summary>
    Public Property evaluationTypeMaskRequired() As Boolean
        Get
            Return Me.evaluationTypeMaskRequiredField
        End Get
        Set
            Me.evaluationTypeMaskRequiredField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class SoftwareJobContainerPropertiesRequired
    
    ''' <summary>
    ''' Flags for software job container properties, built the same way as
    ''' SoftwarePolicyPropertiesRequired: one Boolean per member, all False until set.
    ''' </summary>
    Private softwareJobContainerIdRequiredField As Boolean
    
    ''' <summary>
    ''' Same name as the flag in SoftwarePolicyPropertiesRequired, but a separate field of a
    ''' separate class, so setting one never affects the other.
    ''' </summary>
    Private stateRequiredField As Boolean
    
    Private sealRequiredField As Boolean
    
    ''' <summary>
    ''' Names the container parent count. Parent, child and job-count flags are independent and may
    ''' be combined freely.
    ''' </summary>
    Private noOfParentSoftwareJobContainersRequiredField As Boolean
    
    Private noOfChildSoftwareJobContainersRequiredField As Boolean
    
    Private noOfSoftwareJobsRequiredField As Boolean
    
    Private nameRequiredField As Boolean
    
    Private commentRequiredField As Boolean
    
    Private softwareJobContainerPropertyMaskRequiredField As Boolean
    
    Private creationDateRequiredField As Boolean
    
    Private changeDateRequiredField As Boolean
    
    ''' <summary>
    ''' Uses the same attribMask spelling as the other Required classes in this file.
    ''' </summary>
    Private attribMaskRequiredField As Boolean
    
    ''' <summary>
    ''' The four count flags starting here (wait, active, error, ok) are separate Booleans with no
    ''' grouping; each must be set on its own.
    ''' </summary>
    Private waitCountRequiredField As Boolean
    
    Private activeCountRequiredField As Boolean
    
    Private errorCountRequiredField As Boolean
    
    Private okCountRequiredField As Boolean
    
    ''' <summary>
    ''' Last flag of this class, so it is written after okCountRequired.
    ''' </summary>
    Private renewStateRequiredField As Boolean
    
    ''' <summary>
    ''' Pass-through accessor. No other member reacts when it changes.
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
    ''' Ends the container flag set. Properties of the class serialize in the order they are
    ''' declared.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class SoftwarePackageProcedureGroupProperties
    
    ''' <summary>
    ''' Snapshot of a package procedure group. Its members use the same field-per-property pattern
    ''' and default values as SoftwarePolicyProperties.
    ''' </summary>
    Private softwarePackageProcedureGroupIdField As String
    
    ''' <summary>
    ''' Only a parent-group count and a procedure count are kept. Unlike
    ''' SoftwarePackageGroupProperties, there is no child-group count in this class.
    ''' </summary>
    Private noOfParentSoftwarePackageProcedureGroupsField As Long
    
    ''' <summary>
    ''' Long, defaulting to 0, with no check against negative values.
    ''' </summary>
    Private noOfSoftwarePackageProceduresField As Long
    
    Private nameField As String
    
    Private commentField As String
    
    ''' <summary>
    ''' Unset dates go out as DateTime.MinValue rather than being omitted, the same as in the policy
    ''' snapshot.
    ''' </summary>
    Private creationDateField As Date
    
    Private changeDateField As Date
    
    ''' <summary>
    ''' Same attributeMask name and type as the other snapshot classes, so a value can be copied
    ''' between them directly.
    ''' </summary>
    Private attributeMaskField As AttributeMask
    
    ''' <summary>
    ''' Nil handling applies: a Nothing id is sent as &lt;softwarePackageProcedureGroupId
    ''' xsi:nil="true" /&gt;.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageProcedureGroupId() As String
        Get
            Return Me.softwarePackageProcedureGroupIdField
        End Get
        Set
            Me.softwarePackageProcedureGroupIdField = value
        End Set
    End Property
    
    Public Property noOfParentSoftwarePackageProcedureGroups() As Long
        Get
            Return Me.noOfParentSoftwarePackageProcedureGroupsField
        End Get
        Set
            Me.noOfParentSoftwarePackageProcedureGroupsField = value
        End Set
    End Property
    
    Public Property noOfSoftwarePackageProcedures() As Long
        Get
            Return Me.noOfSoftwarePackageProceduresField
        End Get
        Set
            Me.noOfSoftwarePackageProceduresField = value
        End Set
    End Property
    
    ''' <summary>
    ''' name and comment here behave like their policy counterparts: nullable strings passed through
    ''' unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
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
    
    Public Property attributeMask() As AttributeMask
        Get
            Return Me.attributeMaskField
        End Get
        Set
            Me.attributeMaskField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class SoftwarePackageProcedureGroupPropertiesRequired
    
    ''' <summary>
    ''' One flag per member of SoftwarePackageProcedureGroupProperties, paired by name with the
    ''' suffix Required. All start False.
    ''' </summary>
    Private softwarePackageProcedureGroupIdRequiredField As Boolean
    
    Private noOfParentSoftwarePackageProcedureGroupsRequiredField As Boolean
    
    Private noOfSoftwarePackageProceduresRequiredField As Boolean
    
    Private nameRequiredField As Boolean
    
    Private commentRequiredField As Boolean
    
    Private creationDateRequiredField As Boolean
    
    Private changeDateRequiredField As Boolean
    
    ''' <summary>
    ''' Spelled attribMask, matching the other Required classes rather than the attributeMask
    ''' property.
    ''' </summary>
    Private attribMaskRequiredField As Boolean
    
    Public Property softwarePackageProcedureGroupIdRequired() As Boolean
        Get
            Return Me.softwarePackageProcedureGroupIdRequiredField
        End Get
        Set
            Me.softwarePackageProcedureGroupIdRequiredField = value
        End Set
    End Property
    
    Public Property noOfParentSoftwarePackageProcedureGroupsRequired() As Boolean
        Get
            Return Me.noOfParentSoftwarePackageProcedureGroupsRequiredField
        End Get
        Set
            Me.noOfParentSoftwarePackageProcedureGroupsRequiredField = value
        End Set
    End Property
    
    Public Property noOfSoftwarePackageProceduresRequired() As Boolean
        Get
            Return Me.noOfSoftwarePackageProceduresRequiredField
        End Get
        Set
            Me.noOfSoftwarePackageProceduresRequiredField = value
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
    ''' Last flag of the procedure-group set. Its XML element is named after this property.
    ''' </summary>
    Public Property attribMaskRequired() As Boolean
        Get
            Return Me.attribMaskRequiredField
        End Get
        Set
            Me.attribMaskRequiredField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class SoftwarePackageGroupProperties
    
    ''' <summary>
    ''' Snapshot of a software package group. It extends the procedure-group shape with a
    ''' child-group count and a softwarePackageGroupProperty member.
    ''' </summary>
    Private softwarePackageGroupIdField As String
    
    Private noOfParentSoftwarePackageGroupsField As Long
    
    ''' <summary>
    ''' Independent Long. Nothing ties it to noOfParentSoftwarePackageGroups or to the package
    ''' count.
    ''' </summary>
    Private noOfChildSoftwarePackageGroupsField As Long
    
    Private noOfSoftwarePackagesField As Long
    
    Private nameField As String
    
    Private commentField As String
    
    Private creationDateField As Date
    
    Private changeDateField As Date
    
    Private attributeMaskField As AttributeMask
    
    ''' <summary>
    ''' Its type is declared elsewhere. The property below has no IsNullable attribute, so if this
    ''' type is a class and the value is Nothing, XmlSerializer leaves the element out.
    ''' </summary>
    Private softwarePackageGroupPropertyField As SoftwarePackageGroupProperty
    
    ''' <summary>
    ''' Nullable string id: Nothing is sent as an explicit nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageGroupId() As String
        Get
            Return Me.softwarePackageGroupIdField
        End Get
        Set
            Me.softwarePackageGroupIdField = value
        End Set
    End Property
    
    Public Property noOfParentSoftwarePackageGroups() As Long
        Get
            Return Me.noOfParentSoftwarePackageGroupsField
        End Get
        Set
            Me.noOfParentSoftwarePackageGroupsField = value
        End Set
    End Property
    
    Public Property noOfChildSoftwarePackageGroups() As Long
        Get
            Return Me.noOfChildSoftwarePackageGroupsField
        End Get
        Set
            Me.noOfChildSoftwarePackageGroupsField = value
        End Set
    End Property
    
    Public Property noOfSoftwarePackages() As Long
        Get
            Return Me.noOfSoftwarePackagesField
        End Get
        Set
            Me.noOfSoftwarePackagesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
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
    
    Public Property attributeMask() As AttributeMask
        Get
            Return Me.attributeMaskField
        End Get
        Set
            Me.attributeMaskField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Pass-through with no copy: for a reference type, later changes through the returned object
    ''' show up here too.
    ''' </summary>
    Public Property softwarePackageGroupProperty() As SoftwarePackageGroupProperty
        Get
            Return Me.softwarePackageGroupPropertyField
        End Get
        Set
            Me.softwarePackageGroupPropertyField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class SoftwarePackageGroupPropertiesRequired
    
    ''' <summary>
    ''' Flags mirroring SoftwarePackageGroupProperties one to one, each False until set.
    ''' </summary>
    Private softwarePackageGroupIdRequiredField As Boolean
    
    Private noOfParentSoftwarePackageGroupsRequiredField As Boolean
    
    Private noOfChildSoftwarePackageGroupsRequiredField As Boolean
    
    Private noOfSoftwarePackagesRequiredField As Boolean
    
    Private nameRequiredField As Boolean
    
    Private commentRequiredField As Boolean
    
    Private creationDateRequiredField As Boolean
    
    Private changeDateRequiredField As Boolean
    
    ''' <summary>
    ''' attribMask spelling again. Keep it aligned with the element name the service expects.
    ''' </summary>
    Private attribMaskRequiredField As Boolean
    
    ''' <summary>
    ''' Pairs by name with softwarePackageGroupProperty. It is the one flag here with no counterpart
    ''' in the procedure-group Required class.
    ''' </summary>
    Private softwarePackageGroupPropertyRequiredField As Boolean
    
    Public Property softwarePackageGroupIdRequired() As Boolean
        Get
            Return Me.softwarePackageGroupIdRequiredField
        End Get
        Set
            Me.softwarePackageGroupIdRequiredField = value
        End Set
    End Property
    
    Public Property noOfParentSoftwarePackageGroupsRequired() As Boolean
        Get
            Return Me.noOfParentSoftwarePackageGroupsRequiredField
        End Get
        Set
            Me.noOfParentSoftwarePackageGroupsRequiredField = value
        End Set
    End Property
    
    Public Property noOfChildSoftwarePackageGroupsRequired() As Boolean
        Get
            Return Me.noOfChildSoftwarePackageGroupsRequiredField
        End Get
        Set
            Me.noOfChildSoftwarePackageGroupsRequiredField = value
        End Set
    End Property
    
    Public Property noOfSoftwarePackagesRequired() As Boolean
        Get
            Return Me.noOfSoftwarePackagesRequiredField
        End Get
        Set
            Me.noOfSoftwarePackagesRequiredField = value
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
    
    Public Property attribMaskRequired() As Boolean
        Get
            Return Me.attribMaskRequiredField
        End Get
        Set
            Me.attribMaskRequiredField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Final flag, serialized last among this class's elements.
    ''' </summary>
    Public Property softwarePackageGroupPropertyRequired() As Boolean
        Get
            Return Me.softwarePackageGroupPropertyRequiredField
        End Get
        Set
            Me.softwarePackageGroupPropertyRequiredField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class SetSoftwarePolicyProperties
    
    ''' <summary>
    ''' Set classes pair each value with a Supplied flag that sits right after it. The pairing
    ''' exists only by name; the setters never touch the flags, so a caller must set value and flag
    ''' separately.
    ''' </summary>
    Private softwarePolicyIdField As String
    
    ''' <summary>
    ''' The suffix is Supplied, not the Specified suffix that XmlSerializer treats specially. Both
    ''' members are therefore always serialized: name = "X" with nameSupplied False still sends
    ''' &lt;name&gt;X&lt;/name&gt; and &lt;nameSupplied&gt;false&lt;/nameSupplied&gt;.
    ''' </summary>
    Private softwarePolicyIdSuppliedField As Boolean
    
    ''' <summary>
    ''' Nullable string, so a cleared unitGroupId goes out as nil while unitGroupIdSupplied states
    ''' separately whether the value counts.
    ''' </summary>
    Private unitGroupIdField As String
    
    Private unitGroupIdSuppliedField As Boolean
    
    ''' <summary>
    ''' Starts as Nothing. An untouched instance sends name as nil with nameSupplied false.
    ''' </summary>
    Private nameField As String
    
    Private nameSuppliedField As Boolean
    
    Private commentField As String
    
    Private commentSuppliedField As Boolean
    
    ''' <summary>
    ''' Its type is declared elsewhere. The value is sent whether or not its Supplied flag is True.
    ''' </summary>
    Private softwarePolicyEvaluationTypeField As SoftwarePolicyEvaluationType
    
    Private softwarePolicyEvaluationTypeSuppliedField As Boolean
    
    Private softwareJobContainerPropertyMaskField As SoftwareJobContainerPropertyMask
    
    Private softwareJobContainerPropertyMaskSuppliedField As Boolean
    
    Private evaluationCalendarField As String
    
    Private evaluationCalendarSuppliedField As Boolean
    
    ''' <summary>
    ''' Defaults to 0. With evaluationPeriodSupplied False the 0 is still written, so only the flag
    ''' separates "not given" from a real 0.
    ''' </summary>
    Private evaluationPeriodField As Long
    
    Private evaluationPeriodSuppliedField As Boolean
    
    ''' <summary>
    ''' Defaults to DateTime.MinValue and is sent as 0001-01-01T00:00:00 when unset. Its Supplied
    ''' flag is the only marker of whether it was given.
    ''' </summary>
    Private nextEvaluationDateField As Date
    
    Private nextEvaluationDateSuppliedField As Boolean
    
    ''' <summary>
    ''' Holds an EvaluationTypeMask by reference and has no IsNullable attribute, so Nothing here
    ''' leaves the element out while evaluationTypeMaskSupplied is still written.
    ''' </summary>
    Private evaluationTypeMaskField As EvaluationTypeMask
    
    Private evaluationTypeMaskSuppliedField As Boolean
    
    ''' <summary>
    ''' IsNullable lets a Nothing id go out as an explicit nil element, so it is not dropped from
    ''' the message.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePolicyId() As String
        Get
            Return Me.softwarePolicyIdField
        End Get
        Set
            ' Setting the value leaves softwarePolicyIdSupplied unchanged. Both must be assigned
            ' for the pair to agree.
            Me.softwarePolicyIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A plain Boolean that starts False. Nothing here checks that it matches whether
    ''' softwarePolicyId holds a value.
    ''' </summary>
    Public Property softwarePolicyIdSupplied() As Boolean
        Get
            Return Me.softwarePolicyIdSuppliedField
        End Get
        Set
            Me.softwarePolicyIdSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property unitGroupId() As String
        Get
            Return Me.unitGroupIdField
        End Get
        Set
            Me.unitGroupIdField = value
        End Set
    End Property
    
    Public Property unitGroupIdSupplied() As Boolean
        Get
            Return Me.unitGroupIdSuppliedField
        End Get
        Set
            Me.unitGroupIdSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    Public Property nameSupplied() As Boolean
        Get
            Return Me.nameSuppliedField
        End Get
        Set
            Me.nameSuppliedField = value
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
    ''' SetSoftwarePolicyProperties carries only the members listed in its fields; state, seal, the
    ''' counts, creation and change dates, attributeMask and evaluationDate have no setter pair
    ''' here.
    ''' </summary>
    Public Property softwarePolicyEvaluationType() As SoftwarePolicyEvaluationType
        Get
            Return Me.softwarePolicyEvaluationTypeField
        End Get
        Set
            Me.softwarePolicyEvaluationTypeField = value
        End Set
    End Property
    
    Public Property softwarePolicyEvaluationTypeSupplied() As Boolean
        Get
            Return Me.softwarePolicyEvaluationTypeSuppliedField
        End Get
        Set
            Me.softwarePolicyEvaluationTypeSuppliedField = value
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property evaluationCalendar() As String
        Get
            Return Me.evaluationCalendarField
        End Get
        Set
            Me.evaluationCalendarField = value
        End Set
    End Property
    
    Public Property evaluationCalendarSupplied() As Boolean
        Get
            Return Me.evaluationCalendarSuppliedField
        End Get
        Set
            Me.evaluationCalendarSuppliedField = value
        End Set
    End Property
    
    Public Property evaluationPeriod() As Long
        Get
            Return Me.evaluationPeriodField
        End Get
        Set
            Me.evaluationPeriodField = value
        End Set
    End Property
    
    Public Property evaluationPeriodSupplied() As Boolean
        Get
            Return Me.evaluationPeriodSuppliedField
        End Get
        Set
            Me.evaluationPeriodSuppliedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Value and flag are independent: setting a date does not raise nextEvaluationDateSupplied.
    ''' </summary>
    Public Property nextEvaluationDate() As Date
        Get
            Return Me.nextEvaluationDateField
        End Get
        Set
            Me.nextEvaluationDateField = value
        End Set
    End Property
    
    Public Property nextEvaluationDateSupplied() As Boolean
        Get
            Return Me.nextEvaluationDateSuppliedField
        End Get
        Set
            Me.nextEvaluationDateSuppliedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning shares the reference, as in SoftwarePolicyProperties. The same mask object can be
    ''' placed in both classes, and editing it changes both.
    ''' </summary>
    Public Property evaluationTypeMask() As EvaluationTypeMask
        Get
            Return Me.evaluationTypeMaskField
        End Get
        Set
            Me.evaluationTypeMaskField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Last Supplied flag in this class, written even when evaluationTypeMask is Nothing and its
    ''' element is left out.
    ''' </summary>
    Public Property evaluationTypeMaskSupplied() As Boolean
        Get
            Return Me.evaluationTypeMaskSuppliedField
        End Get
        Set
            Me.evaluationTypeMaskSuppliedField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class SetSoftwareJobContainerProperties
    
    ''' <summary>
    ''' Container update holder with four value/Supplied pairs. It follows the same rules as
    ''' SetSoftwarePolicyProperties: pairs match by name, and both members of a pair are always
    ''' serialized.
    ''' </summary>
    Private softwareJobContainerIdField As String
    
    ''' <summary>
    ''' False by default, so a fresh instance sends softwareJobContainerIdSupplied false next to a
    ''' nil id.
    ''' </summary>
    Private softwareJobContainerIdSuppliedField As Boolean
    
    Private nameField As String
    
    Private nameSuppliedField As Boolean
    
    Private commentField As String
    
    Private commentSuppliedField As Boolean
    
    ''' <summary>
    ''' Same type as the policy classes' member, so a value read from a SoftwarePolicyProperties
    ''' object can be copied in unchanged.
    ''' </summary>
    Private softwareJobContainerPropertyMaskField As SoftwareJobContainerPropertyMask
    
    Private softwareJobContainerPropertyMaskSuppliedField As Boolean
    
    ''' <summary>
    ''' Nil-capable id. Nothing is sent as an explicit nil element rather than being omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwareJobContainerId() As String
        Get
            Return Me.softwareJobContainerIdField
        End Get
        Set
            ' Stores the id only. softwareJobContainerIdSupplied has to be set on its own.
            Me.softwareJobContainerIdField = value
        End Set
    End Property
    
    Public Property softwareJobContainerIdSupplied() As Boolean
        Get
            Return Me.softwareJobContainerIdSuppliedField
        End Get
        Set
            Me.softwareJobContainerIdSuppliedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same nullable string handling as the policy Set class: name = "" and name = Nothing produce
    ''' different XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    Public Property nameSupplied() As Boolean
        Get
            Return Me.nameSuppliedField
        End Get
        Set
            Me.nameSuppliedField = value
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
    ''' Pass-through with no validation. It is serialized whether or not its Supplied flag is set.
    ''' </summary>
    Public Property softwareJobContainerPropertyMask() As SoftwareJobContainerPropertyMask
        Get
            Return Me.softwareJobContainerPropertyMaskField
        End Get
        Set
            Me.softwareJobContainerPropertyMaskField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Final flag of the file's last class. Like the other Supplied flags, it is an ordinary
    ''' element that XmlSerializer always writes.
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
