' Holds software policy settings as an XML-serializable record whose properties store and return
' private fields without checks. All fourteen settings, policyName included, are paired with a
' Boolean ...Supplied property. Values and flags are set independently, so a caller must raise
' each flag it needs. The flags serialize as ordinary elements next to their values. Value-typed
' settings are always written, as zero, False or DateTime.MinValue when left unset. The unit group
' is referenced by unitGroupId here and by unitGroupName in SetSoftwarePolicyPropertiesByName.
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System



''' <summary>
''' Serializable allows runtime serialization of the private fields, DebuggerStepThrough skips these
''' accessors when stepping, and XmlType sets the XML namespace named in the attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SetSoftwarePolicyProperties2
    
    ''' <summary>
    ''' Unlike CreateSoftwarePolicyProperties2, policyName here has its own Supplied flag, so it can
    ''' be marked as not supplied like any other setting.
    ''' </summary>
    Private policyNameField As String
    
    Private policyNameSuppliedField As Boolean
    
    Private commentField As String
    
    Private commentSuppliedField As Boolean
    
    ''' <summary>
    ''' priority is an unchecked Long that defaults to 0; an unset priority serializes as 0 and is
    ''' told apart from an explicit 0 only by prioritySupplied.
    ''' </summary>
    Private priorityField As Long
    
    Private prioritySuppliedField As Boolean
    
    ''' <summary>
    ''' unitGroupId is plain text with no format check; a Nothing id is written as a nil element
    ''' because of IsNullable on its property.
    ''' </summary>
    Private unitGroupIdField As String
    
    Private unitGroupIdSuppliedField As Boolean
    
    Private createSoftwareJobLinkageField As CreateSoftwareJobLinkage
    
    Private createSoftwareJobLinkageSuppliedField As Boolean
    
    Private softwarePolicyEvaluationTypeField As SoftwarePolicyEvaluationType
    
    Private softwarePolicyEvaluationTypeSuppliedField As Boolean
    
    Private softwarePolicyEvaluationPeriodTypeField As SoftwarePolicyEvaluationPeriodType
    
    Private softwarePolicyEvaluationPeriodTypeSuppliedField As Boolean
    
    ''' <summary>
    ''' An untouched nextEvaluationDate holds DateTime.MinValue and is still serialized;
    ''' nextEvaluationDateSupplied stays False unless set.
    ''' </summary>
    Private nextEvaluationDateField As Date
    
    Private nextEvaluationDateSuppliedField As Boolean
    
    Private evaluationPeriodField As Long
    
    Private evaluationPeriodSuppliedField As Boolean
    
    ''' <summary>
    ''' enterpriseTime is Boolean in this class but Integer in CreateSoftwarePolicyProperties2, so
    ''' moving the value between the two needs a conversion.
    ''' </summary>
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
    
    ''' <summary>
    ''' IsNullable:=true turns a Nothing policyName into an element marked xsi:nil="true"; reading
    ''' it back gives Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property policyName() As String
        Get
            Return Me.policyNameField
        End Get
        Set
            Me.policyNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' For example, policyName = "X" with policyNameSupplied left False still writes the name,
    ''' together with policyNameSupplied false.
    ''' </summary>
    Public Property policyNameSupplied() As Boolean
        Get
            Return Me.policyNameSuppliedField
        End Get
        Set
            Me.policyNameSuppliedField = value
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
    
    ''' <summary>
    ''' The linkage is kept by reference; the getter returns the same instance, so edits through it
    ''' change this record, and Nothing is written as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property createSoftwareJobLinkage() As CreateSoftwareJobLinkage
        Get
            Return Me.createSoftwareJobLinkageField
        End Get
        Set
            Me.createSoftwareJobLinkageField = value
        End Set
    End Property
    
    Public Property createSoftwareJobLinkageSupplied() As Boolean
        Get
            Return Me.createSoftwareJobLinkageSuppliedField
        End Get
        Set
            Me.createSoftwareJobLinkageSuppliedField = value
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
    
    Public Property softwarePolicyEvaluationTypeSupplied() As Boolean
        Get
            Return Me.softwarePolicyEvaluationTypeSuppliedField
        End Get
        Set
            Me.softwarePolicyEvaluationTypeSuppliedField = value
        End Set
    End Property
    
    Public Property softwarePolicyEvaluationPeriodType() As SoftwarePolicyEvaluationPeriodType
        Get
            Return Me.softwarePolicyEvaluationPeriodTypeField
        End Get
        Set
            Me.softwarePolicyEvaluationPeriodTypeField = value
        End Set
    End Property
    
    Public Property softwarePolicyEvaluationPeriodTypeSupplied() As Boolean
        Get
            Return Me.softwarePolicyEvaluationPeriodTypeSuppliedField
        End Get
        Set
            Me.softwarePolicyEvaluationPeriodTypeSuppliedField = value
        End Set
    End Property
    
    Public Property nextEvaluationDate() As Date
        Get
            ' Date is a value type, so the getter returns a copy; its Kind decides whether
            ' XmlSerializer writes a UTC marker, a local offset or no zone.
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
    ''' Negative or very large periods are accepted; nothing bounds evaluationPeriod.
    ''' </summary>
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
    
    Public Property enterpriseTime() As Boolean
        Get
            Return Me.enterpriseTimeField
        End Get
        Set
            Me.enterpriseTimeField = value
        End Set
    End Property
    
    Public Property enterpriseTimeSupplied() As Boolean
        Get
            Return Me.enterpriseTimeSuppliedField
        End Get
        Set
            Me.enterpriseTimeSuppliedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A Nothing calendar name is serialized as nil, not omitted, whatever
    ''' evaluationCalendarSupplied says.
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
    
    Public Property evaluationCalendarSupplied() As Boolean
        Get
            Return Me.evaluationCalendarSuppliedField
        End Get
        Set
            Me.evaluationCalendarSuppliedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike the other object-valued settings here, adhocTargetEvaluation has no XmlElement
    ''' attribute, so the serializer's default handling applies.
    ''' </summary>
    Public Property adhocTargetEvaluation() As AdhocTargetEvaluation
        Get
            Return Me.adhocTargetEvaluationField
        End Get
        Set
            Me.adhocTargetEvaluationField = value
        End Set
    End Property
    
    Public Property adhocTargetEvaluationSupplied() As Boolean
        Get
            Return Me.adhocTargetEvaluationSuppliedField
        End Get
        Set
            Me.adhocTargetEvaluationSuppliedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' regenerate and its flag both start False, so an untouched record sends regenerate false and
    ''' regenerateSupplied false.
    ''' </summary>
    Public Property regenerate() As Boolean
        Get
            Return Me.regenerateField
        End Get
        Set
            Me.regenerateField = value
        End Set
    End Property
    
    Public Property regenerateSupplied() As Boolean
        Get
            Return Me.regenerateSuppliedField
        End Get
        Set
            Me.regenerateSuppliedField = value
        End Set
    End Property
    
    Public Property evaluateDynamicGroups() As Boolean
        Get
            Return Me.evaluateDynamicGroupsField
        End Get
        Set
            Me.evaluateDynamicGroupsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting evaluateDynamicGroups does not raise this flag; the two fields change only through
    ''' their own setters.
    ''' </summary>
    Public Property evaluateDynamicGroupsSupplied() As Boolean
        Get
            Return Me.evaluateDynamicGroupsSuppliedField
        End Get
        Set
            Me.evaluateDynamicGroupsSuppliedField = value
        End Set
    End Property
End Class
