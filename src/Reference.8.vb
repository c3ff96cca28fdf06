' Declares the data classes that carry software policy settings as XML: one class holding a
' policy's current values, one holding a matching set of per-property flags, two request shapes
' for changing a policy, and four small nested classes. Each class is a passive bag of private
' fields behind public read/write properties, with no constructor, logic or validation.
' XmlSerializer builds and reads them through the implicit parameterless constructor and the
' property accessors. SoftwarePolicyProperties3 nests SoftwarePolicyState, SoftwareJobLinkage and
' AttributeMask, and both Set classes nest CreateSoftwareJobLinkage. In the Set classes each value
' sits beside a Boolean Supplied property that no setter updates, so callers must set both halves
' themselves.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Holds one policy's values as a single record: its id, counters, name and comment, scheduling
''' dates and nested state objects. The XmlType namespace qualifies every element of this type, so
''' it has to match the schema on the other side. DebuggerStepThrough makes the debugger step over
''' these accessors. Serializable lets runtime serializers copy the private fields, while
''' XmlSerializer ignores the fields and works only through the public properties.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute()>  _
Public Class SoftwarePolicyProperties3
    
    ''' <summary>
    ''' Element names on the wire come from the property names, not these fields, so renaming a
    ''' field changes nothing in the XML but renaming a property does. Every field starts at its
    ''' language default (Nothing, False, 0 or Date.MinValue) until a setter or the deserializer
    ''' fills it.
    ''' </summary>
    Private softwarePolicyIdField As String
    
    ''' <summary>
    ''' State is a reference to a SoftwarePolicyState instance. Its property has no IsNullable
    ''' setting, so a Nothing value makes XmlSerializer leave the element out entirely instead of
    ''' writing an xsi:nil marker.
    ''' </summary>
    Private stateField As SoftwarePolicyState
    
    Private sealField As Boolean
    
    ''' <summary>
    ''' The three counters are Long, which maps to xsd:long and reaches 9,223,372,036,854,775,807.
    ''' If an element is absent on read the field stays 0, which looks the same as a real count of
    ''' zero.
    ''' </summary>
    Private noOfParentSoftwarePoliciesField As Long
    
    Private noOfChildSoftwarePoliciesField As Long
    
    Private noOfSoftwareJobsField As Long
    
    Private nameField As String
    
    Private commentField As String
    
    ''' <summary>
    ''' Priority is stored as given with no range check, so negative or very large values pass
    ''' straight through. A value of 5 is written as the text 5 inside a priority element.
    ''' </summary>
    Private priorityField As Long
    
    Private softwarePolicyEvaluationTypeField As SoftwarePolicyEvaluationType
    
    Private softwareJobLinkageField As SoftwareJobLinkage
    
    Private unitGroupIdField As String
    
    ''' <summary>
    ''' Date is a value type, so these date elements are always written. A date never assigned keeps
    ''' Date.MinValue and is still sent as that value rather than being left out.
    ''' </summary>
    Private creationDateField As Date
    
    Private changeDateField As Date
    
    ''' <summary>
    ''' Like state, this nested object has no IsNullable setting on its property, so leaving it
    ''' Nothing drops the attributeMask element from the XML altogether.
    ''' </summary>
    Private attributeMaskField As AttributeMask
    
    Private evaluationCalendarField As String
    
    ''' <summary>
    ''' No code here ties evaluationPeriod, nextEvaluationDate and evaluationDate together. Each is
    ''' stored exactly as given, so a next date earlier than the last evaluation date is accepted
    ''' without complaint.
    ''' </summary>
    Private evaluationPeriodField As Long
    
    Private nextEvaluationDateField As Date
    
    Private evaluationDateField As Date
    
    Private adhocTargetEvaluationField As AdhocTargetEvaluation
    
    ''' <summary>
    ''' Like the other string properties marked IsNullable, a Nothing message is written as an
    ''' element flagged xsi:nil rather than being dropped.
    ''' </summary>
    Private userMessageField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePolicyId() As String
        Get
            Return Me.softwarePolicyIdField
        End Get
        Set
            ' Because of IsNullable, a Nothing id is written as an element marked xsi:nil="true"
            ' and reads back as Nothing. An empty string is written as an empty element and reads
            ' back as an empty string, so the two cases stay distinct.
            Me.softwarePolicyIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property state() As SoftwarePolicyState
        Get
            ' The getter hands back the stored reference, not a copy, because SoftwarePolicyState
            ' is a class. Changing hasExceptions on the returned object therefore changes what
            ' this record will serialize.
            Return Me.stateField
        End Get
        Set
            Me.stateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property seal() As Boolean
        Get
            ' A Boolean is written as the lowercase text true or false. On read, xsd:boolean also
            ' accepts 1 and 0.
            Return Me.sealField
        End Get
        Set
            Me.sealField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property noOfParentSoftwarePolicies() As Long
        Get
            Return Me.noOfParentSoftwarePoliciesField
        End Get
        Set
            ' Setters only assign the field. Nothing stops a parent count that disagrees with
            ' other data, and nothing rejects negative values.
            Me.noOfParentSoftwarePoliciesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property noOfChildSoftwarePolicies() As Long
        Get
            Return Me.noOfChildSoftwarePoliciesField
        End Get
        Set
            Me.noOfChildSoftwarePoliciesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property noOfSoftwareJobs() As Long
        Get
            Return Me.noOfSoftwareJobsField
        End Get
        Set
            Me.noOfSoftwareJobsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property name() As String
        Get
            ' Reordering these property declarations can change the order in which elements are
            ' written. That matters if the receiving schema defines them as a sequence.
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property comment() As String
        Get
            Return Me.commentField
        End Get
        Set
            Me.commentField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property priority() As Long
        Get
            Return Me.priorityField
        End Get
        Set
            Me.priorityField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwarePolicyEvaluationType() As SoftwarePolicyEvaluationType
        Get
            Return Me.softwarePolicyEvaluationTypeField
        End Get
        Set
            Me.softwarePolicyEvaluationTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwareJobLinkage() As SoftwareJobLinkage
        Get
            ' Returns the shared SoftwareJobLinkage instance, or Nothing if none was assigned or
            ' the element was absent in the XML that was read.
            Return Me.softwareJobLinkageField
        End Get
        Set
            Me.softwareJobLinkageField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property unitGroupId() As String
        Get
            Return Me.unitGroupIdField
        End Get
        Set
            Me.unitGroupIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property creationDate() As Date
        Get
            ' XmlSerializer writes a Date as xsd:dateTime, and the value's DateTimeKind decides
            ' the suffix. Local values carry the machine's offset, Utc values carry Z, and
            ' Unspecified values carry no offset at all.
            Return Me.creationDateField
        End Get
        Set
            Me.creationDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property changeDate() As Date
        Get
            Return Me.changeDateField
        End Get
        Set
            Me.changeDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property attributeMask() As AttributeMask
        Get
            ' Returns the nested mask object itself, so a caller that reads it and sets hidden to
            ' True changes this record directly. A record that never received a mask returns
            ' Nothing here.
            Return Me.attributeMaskField
        End Get
        Set
            Me.attributeMaskField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property evaluationCalendar() As String
        Get
            Return Me.evaluationCalendarField
        End Get
        Set
            Me.evaluationCalendarField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property evaluationPeriod() As Long
        Get
            ' A plain Long with no check; zero and negative periods are stored as given.
            Return Me.evaluationPeriodField
        End Get
        Set
            Me.evaluationPeriodField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property nextEvaluationDate() As Date
        Get
            Return Me.nextEvaluationDateField
        End Get
        Set
            Me.nextEvaluationDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property evaluationDate() As Date
        Get
            ' Two separate Date fields. Updating one never touches the other, so callers that move
            ' the schedule must set each one they mean to change.
            Return Me.evaluationDateField
        End Get
        Set
            Me.evaluationDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property adhocTargetEvaluation() As AdhocTargetEvaluation
        Get
            Return Me.adhocTargetEvaluationField
        End Get
        Set
            Me.adhocTargetEvaluationField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property userMessage() As String
        Get
            Return Me.userMessageField
        End Get
        Set
            Me.userMessageField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SoftwarePolicyState
    
    ''' <summary>
    ''' Carries two independent status flags and reaches the wire only through the state property of
    ''' SoftwarePolicyProperties3. Both default to False, so a freshly created instance still
    ''' serializes as two false elements rather than as an empty element.
    ''' </summary>
    Private hasExceptionsField As Boolean
    
    Private sealedAndEvaluationField As Boolean
    
    '''<remarks/>
    Public Property hasExceptions() As Boolean
        Get
            Return Me.hasExceptionsField
        End Get
        Set
            ' No rule links hasExceptions and sealedAndEvaluation. Any of the four true/false
            ' combinations can be stored.
            Me.hasExceptionsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property sealedAndEvaluation() As Boolean
        Get
            Return Me.sealedAndEvaluationField
        End Get
        Set
            Me.sealedAndEvaluationField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute()>  _
Public Class SoftwareJobLinkage
    
    ''' <summary>
    ''' Read-side linkage settings nested in SoftwarePolicyProperties3. Unlike
    ''' CreateSoftwareJobLinkage it has no Supplied flags, so whenever this object is present all of
    ''' its values are sent.
    ''' </summary>
    Private softwareJobLinkageTypeField As SoftwareJobLinkageType
    
    Private rollBackField As Boolean
    
    Private cascadeField As Boolean
    
    '''<remarks/>
    Public Property softwareJobLinkageType() As SoftwareJobLinkageType
        Get
            Return Me.softwareJobLinkageTypeField
        End Get
        Set
            Me.softwareJobLinkageTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property rollBack() As Boolean
        Get
            ' RollBack and cascade are independent Booleans; setting one never changes the other.
            Return Me.rollBackField
        End Get
        Set
            Me.rollBackField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property cascade() As Boolean
        Get
            Return Me.cascadeField
        End Get
        Set
            Me.cascadeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute()>  _
Public Class AttributeMask
    
    ''' <summary>
    ''' Four separate Boolean elements rather than a packed bit field. Each flag serializes as its
    ''' own true or false element, so no bit arithmetic is involved, and a new instance sends all
    ''' four as false.
    ''' </summary>
    Private systemField As Boolean
    
    Private hiddenField As Boolean
    
    Private distributedField As Boolean
    
    Private tobeRemovedField As Boolean
    
    '''<remarks/>
    Public Property system() As Boolean
        Get
            Return Me.systemField
        End Get
        Set
            ' Setting system does not affect hidden, distributed or tobeRemoved. Each flag is
            ' written and read on its own.
            Me.systemField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property hidden() As Boolean
        Get
            Return Me.hiddenField
        End Get
        Set
            Me.hiddenField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property distributed() As Boolean
        Get
            Return Me.distributedField
        End Get
        Set
            Me.distributedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property tobeRemoved() As Boolean
        Get
            Return Me.tobeRemovedField
        End Get
        Set
            ' As with every accessor in this class, the setter only stores the value, with no
            ' check against the other three flags.
            Me.tobeRemovedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute()>  _
Public Class SoftwarePolicyPropertiesRequired3
    
    ''' <summary>
    ''' Holds one Boolean for each property of SoftwarePolicyProperties3, in the same order, but
    ''' nothing in this code links a flag to its counterpart. Every flag defaults to False, so a
    ''' freshly built instance sends all of them as false. The mask flag is spelled
    ''' attribMaskRequired, so its element name does not follow the attributeMask property name the
    ''' way the other flags follow theirs.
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
    
    Private userMessageRequiredField As Boolean
    
    '''<remarks/>
    Public Property softwarePolicyIdRequired() As Boolean
        Get
            ' Flags are plain Booleans and can never be Nothing, so every flag element is always
            ' written whatever its value.
            Return Me.softwarePolicyIdRequiredField
        End Get
        Set
            Me.softwarePolicyIdRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property stateRequired() As Boolean
        Get
            Return Me.stateRequiredField
        End Get
        Set
            Me.stateRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property sealRequired() As Boolean
        Get
            Return Me.sealRequiredField
        End Get
        Set
            Me.sealRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property noOfParentSoftwarePoliciesRequired() As Boolean
        Get
            Return Me.noOfParentSoftwarePoliciesRequiredField
        End Get
        Set
            Me.noOfParentSoftwarePoliciesRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property noOfChildSoftwarePoliciesRequired() As Boolean
        Get
            Return Me.noOfChildSoftwarePoliciesRequiredField
        End Get
        Set
            Me.noOfChildSoftwarePoliciesRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property noOfSoftwareJobsRequired() As Boolean
        Get
            Return Me.noOfSoftwareJobsRequiredField
        End Get
        Set
            Me.noOfSoftwareJobsRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property nameRequired() As Boolean
        Get
            Return Me.nameRequiredField
        End Get
        Set
            Me.nameRequiredField = value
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
    Public Property priorityRequired() As Boolean
        Get
            Return Me.priorityRequiredField
        End Get
        Set
            ' Setting priorityRequired to True only changes this flag; it has no effect on any
            ' SoftwarePolicyProperties3 instance.
            Me.priorityRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwarePolicyEvaluationTypeRequired() As Boolean
        Get
            Return Me.softwarePolicyEvaluationTypeRequiredField
        End Get
        Set
            Me.softwarePolicyEvaluationTypeRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwareJobLinkageRequired() As Boolean
        Get
            Return Me.softwareJobLinkageRequiredField
        End Get
        Set
            Me.softwareJobLinkageRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property unitGroupIdRequired() As Boolean
        Get
            Return Me.unitGroupIdRequiredField
        End Get
        Set
            Me.unitGroupIdRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property creationDateRequired() As Boolean
        Get
            Return Me.creationDateRequiredField
        End Get
        Set
            Me.creationDateRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property changeDateRequired() As Boolean
        Get
            Return Me.changeDateRequiredField
        End Get
        Set
            Me.changeDateRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property attribMaskRequired() As Boolean
        Get
            Return Me.attribMaskRequiredField
        End Get
        Set
            ' The element is named attribMaskRequired after this property. Renaming the property
            ' to match attributeMask would change the XML element name.
            Me.attribMaskRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property evaluationCalendarRequired() As Boolean
        Get
            Return Me.evaluationCalendarRequiredField
        End Get
        Set
            Me.evaluationCalendarRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property evaluationPeriodRequired() As Boolean
        Get
            Return Me.evaluationPeriodRequiredField
        End Get
        Set
            Me.evaluationPeriodRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property nextEvaluationDateRequired() As Boolean
        Get
            Return Me.nextEvaluationDateRequiredField
        End Get
        Set
            Me.nextEvaluationDateRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property evaluationDateRequired() As Boolean
        Get
            Return Me.evaluationDateRequiredField
        End Get
        Set
            Me.evaluationDateRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property adhocTargetEvaluationRequired() As Boolean
        Get
            Return Me.adhocTargetEvaluationRequiredField
        End Get
        Set
            Me.adhocTargetEvaluationRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property userMessageRequired() As Boolean
        Get
            Return Me.userMessageRequiredField
        End Get
        Set
            ' This is the last flag, matching userMessage, which is also the last property of
            ' SoftwarePolicyProperties3.
            Me.userMessageRequiredField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute()>  _
Public Class SetSoftwarePolicyPropertiesByName3
    
    ''' <summary>
    ''' A request shape for changing a policy in which each value is followed by a Boolean Supplied
    ''' partner. XmlSerializer gives special meaning only to partners with the Specified suffix, so
    ''' these Supplied properties are ordinary elements serialized like any other. Deciding what to
    ''' do with an unsupplied value is left to whoever reads the message.
    ''' </summary>
    Private policyNameField As String
    
    ''' <summary>
    ''' The value and its flag live in separate fields with separate setters. Assigning policyName
    ''' leaves policyNameSupplied False until the caller sets it too.
    ''' </summary>
    Private policyNameSuppliedField As Boolean
    
    Private commentField As String
    
    Private commentSuppliedField As Boolean
    
    Private priorityField As Long
    
    ''' <summary>
    ''' For example, setting priority to 3 and leaving prioritySupplied False sends a priority
    ''' element of 3 next to a prioritySupplied element of false. Setting only prioritySupplied to
    ''' True sends priority 0 with a true flag.
    ''' </summary>
    Private prioritySuppliedField As Boolean
    
    ''' <summary>
    ''' This class names the unit group by unitGroupName, where SetSoftwarePolicyProperties3 uses
    ''' unitGroupId. That is the only difference between the two classes' members, so keep them in
    ''' step when adding members.
    ''' </summary>
    Private unitGroupNameField As String
    
    Private unitGroupNameSuppliedField As Boolean
    
    ''' <summary>
    ''' Two levels of flags apply here. This Supplied flag covers the nested object as a whole, and
    ''' CreateSoftwareJobLinkage carries its own Supplied flag for each of its three values.
    ''' </summary>
    Private createSoftwareJobLinkageField As CreateSoftwareJobLinkage
    
    Private createSoftwareJobLinkageSuppliedField As Boolean
    
    Private softwarePolicyEvaluationTypeField As SoftwarePolicyEvaluationType
    
    Private softwarePolicyEvaluationTypeSuppliedField As Boolean
    
    Private softwarePolicyEvaluationPeriodTypeField As SoftwarePolicyEvaluationPeriodType
    
    Private softwarePolicyEvaluationPeriodTypeSuppliedField As Boolean
    
    ''' <summary>
    ''' Being a Date, an unsupplied next date still travels as Date.MinValue, written as
    ''' 0001-01-01T00:00:00, unless the caller assigns a real value.
    ''' </summary>
    Private nextEvaluationDateField As Date
    
    Private nextEvaluationDateSuppliedField As Boolean
    
    Private evaluationPeriodField As Long
    
    Private evaluationPeriodSuppliedField As Boolean
    
    ''' <summary>
    ''' A False default looks the same on the wire as an explicit False. Only enterpriseTimeSupplied
    ''' tells the two apart.
    ''' </summary>
    Private enterpriseTimeField As Boolean
    
    Private enterpriseTimeSuppliedField As Boolean
    
    Private evaluationCalendarField As String
    
    Private evaluationCalendarSuppliedField As Boolean
    
    Private adhocTargetEvaluationField As AdhocTargetEvaluation
    
    Private adhocTargetEvaluationSuppliedField As Boolean
    
    ''' <summary>
    ''' Regenerate and evaluateDynamicGroups are plain request switches. Each has its own Supplied
    ''' flag, and no code here makes either one depend on the other.
    ''' </summary>
    Private regenerateField As Boolean
    
    Private regenerateSuppliedField As Boolean
    
    Private evaluateDynamicGroupsField As Boolean
    
    Private evaluateDynamicGroupsSuppliedField As Boolean
    
    Private userMessageField As String
    
    Private userMessageSuppliedField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property policyName() As String
        Get
            ' Returns Nothing until a name is assigned. With IsNullable, that Nothing is written
            ' as an xsi:nil element rather than being omitted.
            Return Me.policyNameField
        End Get
        Set
            Me.policyNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property policyNameSupplied() As Boolean
        Get
            Return Me.policyNameSuppliedField
        End Get
        Set
            Me.policyNameSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property comment() As String
        Get
            Return Me.commentField
        End Get
        Set
            Me.commentField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property commentSupplied() As Boolean
        Get
            Return Me.commentSuppliedField
        End Get
        Set
            Me.commentSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property priority() As Long
        Get
            Return Me.priorityField
        End Get
        Set
            Me.priorityField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property prioritySupplied() As Boolean
        Get
            Return Me.prioritySuppliedField
        End Get
        Set
            Me.prioritySuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property unitGroupName() As String
        Get
            Return Me.unitGroupNameField
        End Get
        Set
            Me.unitGroupNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property unitGroupNameSupplied() As Boolean
        Get
            Return Me.unitGroupNameSuppliedField
        End Get
        Set
            Me.unitGroupNameSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property createSoftwareJobLinkage() As CreateSoftwareJobLinkage
        Get
            ' Hands back the caller's own CreateSoftwareJobLinkage object, not a copy. Changing it
            ' after assignment changes what this request will send.
            Return Me.createSoftwareJobLinkageField
        End Get
        Set
            ' Storing Nothing here is allowed. IsNullable makes the element appear as xsi:nil,
            ' while createSoftwareJobLinkageSupplied keeps whatever value it had.
            Me.createSoftwareJobLinkageField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property createSoftwareJobLinkageSupplied() As Boolean
        Get
            Return Me.createSoftwareJobLinkageSuppliedField
        End Get
        Set
            Me.createSoftwareJobLinkageSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwarePolicyEvaluationType() As SoftwarePolicyEvaluationType
        Get
            Return Me.softwarePolicyEvaluationTypeField
        End Get
        Set
            Me.softwarePolicyEvaluationTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwarePolicyEvaluationTypeSupplied() As Boolean
        Get
            Return Me.softwarePolicyEvaluationTypeSuppliedField
        End Get
        Set
            Me.softwarePolicyEvaluationTypeSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwarePolicyEvaluationPeriodType() As SoftwarePolicyEvaluationPeriodType
        Get
            Return Me.softwarePolicyEvaluationPeriodTypeField
        End Get
        Set
            Me.softwarePolicyEvaluationPeriodTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwarePolicyEvaluationPeriodTypeSupplied() As Boolean
        Get
            Return Me.softwarePolicyEvaluationPeriodTypeSuppliedField
        End Get
        Set
            Me.softwarePolicyEvaluationPeriodTypeSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property nextEvaluationDate() As Date
        Get
            Return Me.nextEvaluationDateField
        End Get
        Set
            ' A Kind of Unspecified writes the date with no offset, so the receiver's time zone
            ' rules decide how it is read. Assign a Utc or Local value if the offset matters.
            Me.nextEvaluationDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property nextEvaluationDateSupplied() As Boolean
        Get
            Return Me.nextEvaluationDateSuppliedField
        End Get
        Set
            Me.nextEvaluationDateSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property evaluationPeriod() As Long
        Get
            Return Me.evaluationPeriodField
        End Get
        Set
            Me.evaluationPeriodField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property evaluationPeriodSupplied() As Boolean
        Get
            Return Me.evaluationPeriodSuppliedField
        End Get
        Set
            Me.evaluationPeriodSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property enterpriseTime() As Boolean
        Get
            Return Me.enterpriseTimeField
        End Get
        Set
            Me.enterpriseTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property enterpriseTimeSupplied() As Boolean
        Get
            Return Me.enterpriseTimeSuppliedField
        End Get
        Set
            Me.enterpriseTimeSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property evaluationCalendar() As String
        Get
            Return Me.evaluationCalendarField
        End Get
        Set
            Me.evaluationCalendarField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property evaluationCalendarSupplied() As Boolean
        Get
            Return Me.evaluationCalendarSuppliedField
        End Get
        Set
            Me.evaluationCalendarSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property adhocTargetEvaluation() As AdhocTargetEvaluation
        Get
            Return Me.adhocTargetEvaluationField
        End Get
        Set
            Me.adhocTargetEvaluationField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property adhocTargetEvaluationSupplied() As Boolean
        Get
            Return Me.adhocTargetEvaluationSuppliedField
        End Get
        Set
            Me.adhocTargetEvaluationSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property regenerate() As Boolean
        Get
            Return Me.regenerateField
        End Get
        Set
            Me.regenerateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property regenerateSupplied() As Boolean
        Get
            Return Me.regenerateSuppliedField
        End Get
        Set
            Me.regenerateSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property evaluateDynamicGroups() As Boolean
        Get
            Return Me.evaluateDynamicGroupsField
        End Get
        Set
            ' The setter stores only the Boolean; evaluateDynamicGroupsSupplied must be set
            ' separately for the flag to read True.
            Me.evaluateDynamicGroupsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property evaluateDynamicGroupsSupplied() As Boolean
        Get
            Return Me.evaluateDynamicGroupsSuppliedField
        End Get
        Set
            Me.evaluateDynamicGroupsSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property userMessage() As String
        Get
            Return Me.userMessageField
        End Get
        Set
            Me.userMessageField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property userMessageSupplied() As Boolean
        Get
            Return Me.userMessageSuppliedField
        End Get
        Set
            Me.userMessageSuppliedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute()>  _
Public Class CreateSoftwareJobLinkage
    
    ''' <summary>
    ''' The request-side counterpart of SoftwareJobLinkage, nested in both Set classes. Each of its
    ''' three values has its own Supplied flag, so a caller can, for example, set rollBack True with
    ''' rollBackSupplied True while leaving cascadeSupplied False.
    ''' </summary>
    Private softwareJobLinkageTypeField As SoftwareJobLinkageType
    
    Private softwareJobLinkageTypeSuppliedField As Boolean
    
    Private rollBackField As Boolean
    
    Private rollBackSuppliedField As Boolean
    
    Private cascadeField As Boolean
    
    Private cascadeSuppliedField As Boolean
    
    '''<remarks/>
    Public Property softwareJobLinkageType() As SoftwareJobLinkageType
        Get
            Return Me.softwareJobLinkageTypeField
        End Get
        Set
            ' Storing a linkage type does not set softwareJobLinkageTypeSupplied; the two fields
            ' change independently.
            Me.softwareJobLinkageTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwareJobLinkageTypeSupplied() As Boolean
        Get
            Return Me.softwareJobLinkageTypeSuppliedField
        End Get
        Set
            Me.softwareJobLinkageTypeSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property rollBack() As Boolean
        Get
            Return Me.rollBackField
        End Get
        Set
            Me.rollBackField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property rollBackSupplied() As Boolean
        Get
            Return Me.rollBackSuppliedField
        End Get
        Set
            Me.rollBackSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property cascade() As Boolean
        Get
            Return Me.cascadeField
        End Get
        Set
            ' Cascade defaults to False. Without cascadeSupplied the XML cannot show whether that
            ' False was chosen or simply never set.
            Me.cascadeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property cascadeSupplied() As Boolean
        Get
            Return Me.cascadeSuppliedField
        End Get
        Set
            Me.cascadeSuppliedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute()>  _
Public Class SetSoftwarePolicyProperties3
    
    ''' <summary>
    ''' The same request shape as SetSoftwarePolicyPropertiesByName3, except that the unit group is
    ''' given by unitGroupId instead of by name. Its value and Supplied pairs follow the same rules:
    ''' setters never touch the flags, and value-type members are always written.
    ''' </summary>
    Private policyNameField As String
    
    Private policyNameSuppliedField As Boolean
    
    Private commentField As String
    
    Private commentSuppliedField As Boolean
    
    Private priorityField As Long
    
    Private prioritySuppliedField As Boolean
    
    Private unitGroupIdField As String
    
    Private unitGroupIdSuppliedField As Boolean
    
    Private createSoftwareJobLinkageField As CreateSoftwareJobLinkage
    
    Private createSoftwareJobLinkageSuppliedField As Boolean
    
    Private softwarePolicyEvaluationTypeField As SoftwarePolicyEvaluationType
    
    Private softwarePolicyEvaluationTypeSuppliedField As Boolean
    
    Private softwarePolicyEvaluationPeriodTypeField As SoftwarePolicyEvaluationPeriodType
    
    Private softwarePolicyEvaluationPeriodTypeSuppliedField As Boolean
    
    Private nextEvaluationDateField As Date
    
    Private nextEvaluationDateSuppliedField As Boolean
    
    Private evaluationPeriodField As Long
    
    Private evaluationPeriodSuppliedField As Boolean
    
    Private enterpriseTimeField As Boolean
    
    Private enterpriseTimeSuppliedField As Boolean
    
    Private evaluationCalendarField As String
    
    Private evaluationCalendarSuppliedField As Boolean
    
    Private adhocTargetEvaluationField As AdhocTargetEvaluation
    
    Private adhocTargetEvaluationSuppliedField As Boolean
    
    Private regenerateField As Boolean
    
    Private regenerateSuppliedField As Boolean
    
    Private evaluateDynamicGroupsField As Boolean
    
    Private evaluateDynamicGroupsSuppliedField As Boolean
    
    Private userMessageField As String
    
    Private userMessageSuppliedField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property policyName() As String
        Get
            Return Me.policyNameField
        End Get
        Set
            ' Assigns the name only. policyNameSupplied keeps its previous value, which is False
            ' on a new instance.
            Me.policyNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property policyNameSupplied() As Boolean
        Get
            Return Me.policyNameSuppliedField
        End Get
        Set
            Me.policyNameSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property comment() As String
        Get
            Return Me.commentField
        End Get
        Set
            Me.commentField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property commentSupplied() As Boolean
        Get
            Return Me.commentSuppliedField
        End Get
        Set
            Me.commentSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property priority() As Long
        Get
            Return Me.priorityField
        End Get
        Set
            Me.priorityField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property prioritySupplied() As Boolean
        Get
            Return Me.prioritySuppliedField
        End Get
        Set
            Me.prioritySuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property unitGroupId() As String
        Get
            Return Me.unitGroupIdField
        End Get
        Set
            ' An id and a name for the unit group never appear together in one request shape.
            ' Callers pick the class according to which of the two they hold.
            Me.unitGroupIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property unitGroupIdSupplied() As Boolean
        Get
            Return Me.unitGroupIdSuppliedField
        End Get
        Set
            Me.unitGroupIdSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property createSoftwareJobLinkage() As CreateSoftwareJobLinkage
        Get
            Return Me.createSoftwareJobLinkageField
        End Get
        Set
            ' Accepts any CreateSoftwareJobLinkage instance, including one whose inner Supplied
            ' flags are all False. Such an object still sends its three values, each beside a
            ' false flag.
            Me.createSoftwareJobLinkageField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property createSoftwareJobLinkageSupplied() As Boolean
        Get
            Return Me.createSoftwareJobLinkageSuppliedField
        End Get
        Set
            Me.createSoftwareJobLinkageSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwarePolicyEvaluationType() As SoftwarePolicyEvaluationType
        Get
            Return Me.softwarePolicyEvaluationTypeField
        End Get
        Set
            Me.softwarePolicyEvaluationTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwarePolicyEvaluationTypeSupplied() As Boolean
        Get
            Return Me.softwarePolicyEvaluationTypeSuppliedField
        End Get
        Set
            Me.softwarePolicyEvaluationTypeSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwarePolicyEvaluationPeriodType() As SoftwarePolicyEvaluationPeriodType
        Get
            Return Me.softwarePolicyEvaluationPeriodTypeField
        End Get
        Set
            Me.softwarePolicyEvaluationPeriodTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwarePolicyEvaluationPeriodTypeSupplied() As Boolean
        Get
            Return Me.softwarePolicyEvaluationPeriodTypeSuppliedField
        End Get
        Set
            Me.softwarePolicyEvaluationPeriodTypeSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property nextEvaluationDate() As Date
        Get
            Return Me.nextEvaluationDateField
        End Get
        Set
            ' No check ties this date to evaluationPeriod or to the period type. Each is stored
            ' and sent exactly as assigned.
            Me.nextEvaluationDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property nextEvaluationDateSupplied() As Boolean
        Get
            Return Me.nextEvaluationDateSuppliedField
        End Get
        Set
            Me.nextEvaluationDateSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property evaluationPeriod() As Long
        Get
            Return Me.evaluationPeriodField
        End Get
        Set
            ' A Long period is stored without validation, so 0 or negative numbers reach the XML
            ' unchanged.
            Me.evaluationPeriodField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property evaluationPeriodSupplied() As Boolean
        Get
            Return Me.evaluationPeriodSuppliedField
        End Get
        Set
            Me.evaluationPeriodSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property enterpriseTime() As Boolean
        Get
            Return Me.enterpriseTimeField
        End Get
        Set
            ' Like every Boolean here, enterpriseTime serializes as true or false and cannot be
            ' Nothing, so only its Supplied partner can mark it as unset.
            Me.enterpriseTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property enterpriseTimeSupplied() As Boolean
        Get
            Return Me.enterpriseTimeSuppliedField
        End Get
        Set
            Me.enterpriseTimeSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property evaluationCalendar() As String
        Get
            Return Me.evaluationCalendarField
        End Get
        Set
            Me.evaluationCalendarField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property evaluationCalendarSupplied() As Boolean
        Get
            Return Me.evaluationCalendarSuppliedField
        End Get
        Set
            Me.evaluationCalendarSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property adhocTargetEvaluation() As AdhocTargetEvaluation
        Get
            Return Me.adhocTargetEvaluationField
        End Get
        Set
            ' The setter stores the value as given. adhocTargetEvaluationSupplied stays as it was
            ' until set explicitly.
            Me.adhocTargetEvaluationField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property adhocTargetEvaluationSupplied() As Boolean
        Get
            Return Me.adhocTargetEvaluationSuppliedField
        End Get
        Set
            Me.adhocTargetEvaluationSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property regenerate() As Boolean
        Get
            Return Me.regenerateField
        End Get
        Set
            ' Setting regenerate to True without regenerateSupplied still sends true, next to a
            ' false flag.
            Me.regenerateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property regenerateSupplied() As Boolean
        Get
            Return Me.regenerateSuppliedField
        End Get
        Set
            Me.regenerateSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property evaluateDynamicGroups() As Boolean
        Get
            Return Me.evaluateDynamicGroupsField
        End Get
        Set
            ' Dynamic group evaluation is only a stored switch here. Nothing in this class acts on
            ' it.
            Me.evaluateDynamicGroupsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property evaluateDynamicGroupsSupplied() As Boolean
        Get
            Return Me.evaluateDynamicGroupsSuppliedField
        End Get
        Set
            Me.evaluateDynamicGroupsSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property userMessage() As String
        Get
            Return Me.userMessageField
        End Get
        Set
            ' A Nothing message is written as an xsi:nil element because of IsNullable. An empty
            ' string is written as an empty element instead.
            Me.userMessageField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property userMessageSupplied() As Boolean
        Get
            Return Me.userMessageSuppliedField
        End Get
        Set
            ' As with every pair in this class, this flag is independent of userMessage, so a
            ' caller must set it to True for a supplied message to be marked as supplied.
            Me.userMessageSuppliedField = value
        End Set
    End Property
End Class
