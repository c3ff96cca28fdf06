' Holds software policy settings as an XML-serializable record in which the unit group is named by
' unitGroupName rather than by an id. Each property only stores and returns its field. All
' fourteen settings have a Boolean ...Supplied companion that serializes as its own element, and
' no code ties a value to its flag. Value-typed settings are always written, defaulting to zero,
' False or DateTime.MinValue. Apart from the unit group key, the members match
' SetSoftwarePolicyProperties2.
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System



<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SetSoftwarePolicyPropertiesByName
    
    ''' <summary>
    ''' policyName and policyNameSupplied start as Nothing and False, so an untouched record sends a
    ''' nil name marked as not supplied.
    ''' </summary>
    Private policyNameField As String
    
    Private policyNameSuppliedField As Boolean
    
    Private commentField As String
    
    Private commentSuppliedField As Boolean
    
    ''' <summary>
    ''' priority is a 64-bit value with no range check; leaving it unset sends 0, and only
    ''' prioritySupplied separates that from an explicit 0.
    ''' </summary>
    Private priorityField As Long
    
    Private prioritySuppliedField As Boolean
    
    ''' <summary>
    ''' unitGroupName is stored as given, with no lookup, trimming or case change in this class.
    ''' </summary>
    Private unitGroupNameField As String
    
    Private unitGroupNameSuppliedField As Boolean
    
    Private createSoftwareJobLinkageField As CreateSoftwareJobLinkage
    
    Private createSoftwareJobLinkageSuppliedField As Boolean
    
    Private softwarePolicyEvaluationTypeField As SoftwarePolicyEvaluationType
    
    Private softwarePolicyEvaluationTypeSuppliedField As Boolean
    
    Private softwarePolicyEvaluationPeriodTypeField As SoftwarePolicyEvaluationPeriodType
    
    Private softwarePolicyEvaluationPeriodTypeSuppliedField As Boolean
    
    ''' <summary>
    ''' nextEvaluationDate cannot hold Nothing; when unset it is DateTime.MinValue and is still
    ''' written to the XML.
    ''' </summary>
    Private nextEvaluationDateField As Date
    
    Private nextEvaluationDateSuppliedField As Boolean
    
    Private evaluationPeriodField As Long
    
    Private evaluationPeriodSuppliedField As Boolean
    
    ''' <summary>
    ''' enterpriseTime is Boolean here, matching SetSoftwarePolicyProperties2 but not the Integer of
    ''' CreateSoftwarePolicyProperties2.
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
    ''' IsNullable:=true serializes a Nothing policyName as an xsi:nil element rather than dropping
    ''' it.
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
    
    ''' <summary>
    ''' For example, unitGroupName = Nothing with unitGroupNameSupplied = True writes a nil
    ''' unitGroupName plus unitGroupNameSupplied true.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property unitGroupName() As String
        Get
            Return Me.unitGroupNameField
        End Get
        Set
            Me.unitGroupNameField = value
        End Set
    End Property
    
    Public Property unitGroupNameSupplied() As Boolean
        Get
            Return Me.unitGroupNameSuppliedField
        End Get
        Set
            Me.unitGroupNameSuppliedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The linkage object is held by reference, so the getter gives back the stored instance; a
    ''' Nothing linkage becomes a nil element.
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
            ' The getter returns a copy of the Date, and its Kind controls the time-zone form
            ' XmlSerializer writes.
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
    ''' evaluationPeriod accepts any Long, including negatives, and defaults to 0.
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
    ''' This setting has no XmlElement attribute, unlike createSoftwareJobLinkage, so default
    ''' serializer handling applies.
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
    ''' regenerate defaults to False; setting it True leaves regenerateSupplied False until that
    ''' flag is set too.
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
    ''' The last flag follows the same rule as the others: it starts False and changes only through
    ''' its own setter.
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
