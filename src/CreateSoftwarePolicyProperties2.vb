' Holds the settings for creating a software policy as an XML-serializable record. Each property's
' getter returns its private field and its setter stores the value with no checks or conversion.
' Every setting except policyName is paired with a Boolean ...Supplied property. The value and its
' flag are stored independently, so a caller that fills in a value must also set the flag; nothing
' keeps the two in step. Because the flag names do not end in Specified, XmlSerializer writes each
' flag as an ordinary element next to its value rather than using it to leave the value out.
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System



''' <summary>
''' Serializable lets runtime serialization copy the private fields directly. DebuggerStepThrough
''' makes the debugger step over these accessors. XmlType places the type in the XML namespace named
''' in the attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class CreateSoftwarePolicyProperties2
    
    ''' <summary>
    ''' policyName is the only setting in this class with no Supplied partner, so it carries no flag
    ''' of its own and is written on every serialization.
    ''' </summary>
    Private policyNameField As String
    
    Private commentField As String
    
    ''' <summary>
    ''' All Supplied fields start as False, so a freshly constructed record reports every optional
    ''' setting as not supplied until a caller sets each flag.
    ''' </summary>
    Private commentSuppliedField As Boolean
    
    ''' <summary>
    ''' priority defaults to 0 and, as a value type, is always serialized. An unset priority and an
    ''' explicit 0 both produce &lt;priority&gt;0&lt;/priority&gt;; only the accompanying
    ''' prioritySupplied element differs between the two cases.
    ''' </summary>
    Private priorityField As Long
    
    Private prioritySuppliedField As Boolean
    
    Private createSoftwareJobLinkageField As CreateSoftwareJobLinkage
    
    Private createSoftwareJobLinkageSuppliedField As Boolean
    
    Private softwarePolicyEvaluationTypeField As SoftwarePolicyEvaluationType
    
    Private softwarePolicyEvaluationTypeSuppliedField As Boolean
    
    Private softwarePolicyEvaluationPeriodTypeField As SoftwarePolicyEvaluationPeriodType
    
    Private softwarePolicyEvaluationPeriodTypeSuppliedField As Boolean
    
    ''' <summary>
    ''' An unset Date holds DateTime.MinValue rather than Nothing, so a date element is still
    ''' written even when nextEvaluationDateSupplied is False.
    ''' </summary>
    Private nextEvaluationDateField As Date
    
    Private nextEvaluationDateSuppliedField As Boolean
    
    Private evaluationPeriodField As Long
    
    Private evaluationPeriodSuppliedField As Boolean
    
    ''' <summary>
    ''' enterpriseTime is an Integer here, while SetSoftwarePolicyProperties2 and
    ''' SetSoftwarePolicyPropertiesByName declare the setting of the same name as Boolean. Copying
    ''' it between those classes therefore needs an explicit conversion.
    ''' </summary>
    Private enterpriseTimeField As Integer
    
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
    ''' IsNullable:=true makes a Nothing policyName serialize as an empty element marked
    ''' xsi:nil="true" instead of being omitted, and reading that element back yields Nothing.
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
    ''' For example, comment = Nothing with commentSupplied = True writes a nil comment element plus
    ''' commentSupplied true. Leaving both untouched writes the same nil comment but with
    ''' commentSupplied false.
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
    ''' The linkage is held by reference, so the getter returns the stored instance itself and
    ''' changes made through it show in this record. A Nothing linkage is written as a nil element.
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
            ' Date is a value type, so the getter returns a copy. The value's Kind goes with it
            ' and decides whether XmlSerializer writes a UTC marker, a local offset or no zone at
            ' all.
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
    ''' evaluationPeriod is an unchecked Long: negative or very large values are stored and
    ''' serialized exactly as given.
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
    
    ''' <summary>
    ''' The setter accepts any 32-bit value; nothing limits enterpriseTime to a range.
    ''' </summary>
    Public Property enterpriseTime() As Integer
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
    ''' Unlike createSoftwareJobLinkage, this property has no XmlElement attribute, so it gets the
    ''' serializer's default element handling.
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
    ''' regenerate and regenerateSupplied both default to False, so an untouched record sends
    ''' regenerate false together with regenerateSupplied false.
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
    
    ''' <summary>
    ''' Setting evaluateDynamicGroups to True does not raise evaluateDynamicGroupsSupplied; the flag
    ''' keeps its own value until its own setter is called.
    ''' </summary>
    Public Property evaluateDynamicGroups() As Boolean
        Get
            Return Me.evaluateDynamicGroupsField
        End Get
        Set
            Me.evaluateDynamicGroupsField = value
        End Set
    End Property
    
    Public Property evaluateDynamicGroupsSupplied() As Boolean
        Get
            Return Me.evaluateDynamicGroupsSuppliedField
        End Get
        Set
            Me.evaluateDynamicGroupsSuppliedField = value
        End Set
    End Property
End Class
