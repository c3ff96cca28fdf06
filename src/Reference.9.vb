' Carries software-policy, job-container, container-order, package-export, package-info and
' staging-credential data as plain classes that XmlSerializer turns into and back from XML
' elements. Each class keeps its state in private fields behind public Get/Set properties with no
' logic, and the serializer reads and writes only those public properties. Optional values in the
' create and set classes come as a value plus a Boolean ...Supplied property, and the caller must
' set both, because the serializer writes each as its own element. The two ...Required classes
' hold one Boolean per property of the matching data class. Option Strict Off lets implicit
' narrowing conversions compile, so a too-large value for a narrower property fails only at run
' time.
Option Strict Off
Option Explicit On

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
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class CreateSoftwarePolicyProperties3
    
    ''' <summary>
    ''' Backs policyName, the only value in this class with no ...Supplied partner, so it is written
    ''' on every serialization, as a nil element when it is Nothing.
    ''' </summary>
    Private policyNameField As String
    
    ''' <summary>
    ''' Paired with commentSuppliedField; the two fields are independent, and nothing in this class
    ''' sets the flag when the comment is assigned.
    ''' </summary>
    Private commentField As String
    
    ''' <summary>
    ''' Starts False. The serializer emits it as a separate element and does not consult it when
    ''' writing comment, so assigning comment alone still sends this flag as False.
    ''' </summary>
    Private commentSuppliedField As Boolean
    
    ''' <summary>
    ''' Long maps to a 64-bit XML integer. An untouched value is sent as 0, which differs from an
    ''' explicit 0 only through prioritySuppliedField.
    ''' </summary>
    Private priorityField As Long
    
    ''' <summary>
    ''' Tells an explicit priority apart from the default 0, since a Long cannot be Nothing and the
    ''' value element is always written.
    ''' </summary>
    Private prioritySuppliedField As Boolean
    
    ''' <summary>
    ''' A reference to a nested object; when it is Nothing the property's IsNullable setting makes
    ''' the serializer write a nil element rather than drop it.
    ''' </summary>
    Private createSoftwareJobLinkageField As CreateSoftwareJobLinkage
    
    Private createSoftwareJobLinkageSuppliedField As Boolean
    
    ''' <summary>
    ''' Enum-typed, so it starts at the enum's zero value and is written by member name; if the enum
    ''' has no member for zero, serializing an untouched instance fails.
    ''' </summary>
    Private softwarePolicyEvaluationTypeField As SoftwarePolicyEvaluationType
    
    Private softwarePolicyEvaluationTypeSuppliedField As Boolean
    
    ''' <summary>
    ''' Same pattern as the evaluation type: a zero-valued enum by default, with its own flag to
    ''' mark a deliberate choice.
    ''' </summary>
    Private softwarePolicyEvaluationPeriodTypeField As SoftwarePolicyEvaluationPeriodType
    
    Private softwarePolicyEvaluationPeriodTypeSuppliedField As Boolean
    
    ''' <summary>
    ''' A Date starts at Date.MinValue, so an unset value still goes out as 0001-01-01T00:00:00
    ''' unless nextEvaluationDateSuppliedField is used to tell it apart.
    ''' </summary>
    Private nextEvaluationDateField As Date
    
    Private nextEvaluationDateSuppliedField As Boolean
    
    ''' <summary>
    ''' Another 64-bit count that is always serialized; 0 is both the default and a possible real
    ''' value.
    ''' </summary>
    Private evaluationPeriodField As Long
    
    Private evaluationPeriodSuppliedField As Boolean
    
    ''' <summary>
    ''' Integer, unlike the Long numeric fields around it, so it holds only 32 bits: under Option
    ''' Strict Off, assigning the Long 3000000000 to enterpriseTime compiles but throws
    ''' OverflowException at run time.
    ''' </summary>
    Private enterpriseTimeField As Integer
    
    Private enterpriseTimeSuppliedField As Boolean
    
    ''' <summary>
    ''' A string that is written as a nil element when Nothing, and as an empty element when set to
    ''' an empty string.
    ''' </summary>
    Private evaluationCalendarField As String
    
    Private evaluationCalendarSuppliedField As Boolean
    
    ''' <summary>
    ''' Has a Supplied partner like the other optional values; its property carries no IsNullable
    ''' setting, unlike the string and linkage properties.
    ''' </summary>
    Private adhocTargetEvaluationField As AdhocTargetEvaluation
    
    Private adhocTargetEvaluationSuppliedField As Boolean
    
    ''' <summary>
    ''' A Boolean cannot be Nothing, so without regenerateSuppliedField an explicit False looks the
    ''' same as never set.
    ''' </summary>
    Private regenerateField As Boolean
    
    Private regenerateSuppliedField As Boolean
    
    ''' <summary>
    ''' Same Boolean-plus-flag pair as regenerate: the value alone cannot show whether False was
    ''' chosen.
    ''' </summary>
    Private evaluateDynamicGroupsField As Boolean
    
    Private evaluateDynamicGroupsSuppliedField As Boolean
    
    ''' <summary>
    ''' Free text written as a nil element when Nothing; its flag in userMessageSuppliedField is the
    ''' only signal that it was set on purpose.
    ''' </summary>
    Private userMessageField As String
    
    Private userMessageSuppliedField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property policyName() As String
        Get
            ' Returns the stored reference unchanged; there is no trimming or validation, so an
            ' empty string goes out as an empty element.
            Return Me.policyNameField
        End Get
        Set
            ' A Set block without a parameter list gets the implicit value parameter of the
            ' property's type, here String.
            Me.policyNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property comment() As String
        Get
            ' Read by the serializer when writing, and the setter below is called when reading XML
            ' back in.
            Return Me.commentField
        End Get
        Set
            Me.commentField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property commentSupplied() As Boolean
        Get
            ' Read-only in effect for the serializer's output: it writes whatever was last
            ' assigned, True or False.
            Return Me.commentSuppliedField
        End Get
        Set
            Me.commentSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property priority() As Long
        Get
            ' Returns the 64-bit value as stored; no range check is applied anywhere in this
            ' class.
            Return Me.priorityField
        End Get
        Set
            ' Assigning here does not touch prioritySuppliedField; a caller setting priority to 5
            ' must also set prioritySupplied to True for the pair to agree.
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
    Public Property createSoftwareJobLinkage() As CreateSoftwareJobLinkage
        Get
            ' Returns the same object reference that was assigned, so later changes to that object
            ' appear in the serialized output.
            Return Me.createSoftwareJobLinkageField
        End Get
        Set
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
            ' The serializer writes the enum's member name, not its number, so renaming an enum
            ' member changes the XML.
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
            ' The Kind of the stored Date affects the XML: a UTC value gets a Z suffix, a local
            ' value its offset, an unspecified one neither.
            Return Me.nextEvaluationDateField
        End Get
        Set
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
            ' No check ties this value to softwarePolicyEvaluationPeriodType; any Long is stored
            ' as given.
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
    Public Property enterpriseTime() As Integer
        Get
            Return Me.enterpriseTimeField
        End Get
        Set
            ' With Option Strict Off, a Long argument is narrowed here implicitly; values outside
            ' the Integer range raise OverflowException at this point.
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
            ' A Nothing return is serialized as a nil element because of IsNullable on this
            ' property.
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
            ' Returned as stored; its flag in adhocTargetEvaluationSupplied is kept separately and
            ' must be set by the caller.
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
            ' Defaults to False; read together with regenerateSupplied to tell a chosen False from
            ' an unset one.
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
            ' Same Boolean-with-flag pairing as regenerate; nothing here ties the two together.
            Return Me.evaluateDynamicGroupsField
        End Get
        Set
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
            ' Returns the message reference as stored; Nothing is written as a nil element.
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
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class DistributionContainerOrderProperties3
    
    ''' <summary>
    ''' A string identifier with no format check; Nothing becomes a nil element.
    ''' </summary>
    Private distributionContainerOrderIdField As String
    
    Private distributionContainerOrderNameField As String
    
    ''' <summary>
    ''' Enum default is its zero value; nothing in this class checks it against which of the two
    ''' nested objects below is filled in.
    ''' </summary>
    Private distributionContainerOrderTypeField As DistributionContainerOrderType
    
    ''' <summary>
    ''' A nested job-container record; both it and fetchItemOrderPropertiesField can be set at the
    ''' same time, and the class does not enforce using only one.
    ''' </summary>
    Private jobContainerProperties3Field As SoftwareJobContainerProperties3
    
    ''' <summary>
    ''' A nested fetch-order record; when Nothing, IsNullable on its property writes a nil element
    ''' instead of leaving the element out.
    ''' </summary>
    Private fetchItemOrderPropertiesField As FetchItemOrderProperties
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property distributionContainerOrderId() As String
        Get
            Return Me.distributionContainerOrderIdField
        End Get
        Set
            Me.distributionContainerOrderIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property distributionContainerOrderName() As String
        Get
            Return Me.distributionContainerOrderNameField
        End Get
        Set
            Me.distributionContainerOrderNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property distributionContainerOrderType() As DistributionContainerOrderType
        Get
            Return Me.distributionContainerOrderTypeField
        End Get
        Set
            Me.distributionContainerOrderTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property jobContainerProperties3() As SoftwareJobContainerProperties3
        Get
            ' Returns the nested object by reference, so edits to the returned object change this
            ' order's serialized content.
            Return Me.jobContainerProperties3Field
        End Get
        Set
            Me.jobContainerProperties3Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property fetchItemOrderProperties() As FetchItemOrderProperties
        Get
            ' Returned by reference like the job-container record above.
            Return Me.fetchItemOrderPropertiesField
        End Get
        Set
            Me.fetchItemOrderPropertiesField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class SoftwareJobContainerProperties3

    ''' <summary>
    ''' Identifier string; this class has no ...Supplied flags, so every value below is written on
    ''' each serialization.
    ''' </summary>
    Private softwareJobContainerIdField As String

    ''' <summary>
    ''' Enum-typed state, written by member name and defaulting to the enum's zero value.
    ''' </summary>
    Private stateField As SoftwareJobContainerState

    ''' <summary>
    ''' A Boolean that defaults to False when the element is absent on deserialization.
    ''' </summary>
    Private sealField As Boolean

    ''' <summary>
    ''' Counts are stored as Long; nothing keeps them consistent with each other or with any list of
    ''' containers.
    ''' </summary>
    Private noOfParentSoftwareJobContainersField As Long

    Private noOfChildSoftwareJobContainersField As Long

    ''' <summary>
    ''' A plain 64-bit count with no link to the counters further down.
    ''' </summary>
    Private noOfSoftwareJobsField As Long

    Private nameField As String

    Private commentField As String

    Private priorityField As Long

    ''' <summary>
    ''' Enum-typed mask, written by member name; if the enum is a flags enum the serializer writes
    ''' the set members separated by spaces.
    ''' </summary>
    Private softwareJobContainerPropertyMaskField As SoftwareJobContainerPropertyMask

    ''' <summary>
    ''' Date fields start at Date.MinValue, so a record read from XML without a creation date
    ''' reports 0001-01-01.
    ''' </summary>
    Private creationDateField As Date

    Private changeDateField As Date

    ''' <summary>
    ''' Held as the AttributeMask type, separate from softwareJobContainerPropertyMaskField, and
    ''' serialized the same way.
    ''' </summary>
    Private attribMaskField As AttributeMask

    ''' <summary>
    ''' waitCount, activeCount, errorCount and okCount are four independent Long counters; no code
    ''' here sums or checks them against noOfSoftwareJobs.
    ''' </summary>
    Private waitCountField As Long

    Private activeCountField As Long

    Private errorCountField As Long

    Private okCountField As Long

    ''' <summary>
    ''' Stored as a raw Long rather than an enum, so its values are not named anywhere in this
    ''' class.
    ''' </summary>
    Private renewStateField As Long

    Private userMessageField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property softwareJobContainerId() As String
        Get
            ' Set(value As String) with an explicit parameter behaves the same as the implicit
            ' value form used in the first class.
            Return Me.softwareJobContainerIdField
        End Get
        Set(value As String)
            Me.softwareJobContainerIdField = value
        End Set
    End Property

    '''<remarks/>
    Public Property state() As SoftwareJobContainerState
        Get
            ' Returns the enum value as stored.
            Return Me.stateField
        End Get
        Set(value As SoftwareJobContainerState)
            Me.stateField = value
        End Set
    End Property

    '''<remarks/>
    Public Property seal() As Boolean
        Get
            Return Me.sealField
        End Get
        Set(value As Boolean)
            Me.sealField = value
        End Set
    End Property

    '''<remarks/>
    Public Property noOfParentSoftwareJobContainers() As Long
        Get
            Return Me.noOfParentSoftwareJobContainersField
        End Get
        Set(value As Long)
            Me.noOfParentSoftwareJobContainersField = value
        End Set
    End Property

    '''<remarks/>
    Public Property noOfChildSoftwareJobContainers() As Long
        Get
            Return Me.noOfChildSoftwareJobContainersField
        End Get
        Set(value As Long)
            Me.noOfChildSoftwareJobContainersField = value
        End Set
    End Property

    '''<remarks/>
    Public Property noOfSoftwareJobs() As Long
        Get
            Return Me.noOfSoftwareJobsField
        End Get
        Set(value As Long)
            Me.noOfSoftwareJobsField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property name() As String
        Get
            ' A nil element is written when the name is Nothing.
            Return Me.nameField
        End Get
        Set(value As String)
            Me.nameField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property comment() As String
        Get
            Return Me.commentField
        End Get
        Set(value As String)
            Me.commentField = value
        End Set
    End Property

    '''<remarks/>
    Public Property priority() As Long
        Get
            Return Me.priorityField
        End Get
        Set(value As Long)
            Me.priorityField = value
        End Set
    End Property

    '''<remarks/>
    Public Property softwareJobContainerPropertyMask() As SoftwareJobContainerPropertyMask
        Get
            Return Me.softwareJobContainerPropertyMaskField
        End Get
        Set(value As SoftwareJobContainerPropertyMask)
            Me.softwareJobContainerPropertyMaskField = value
        End Set
    End Property

    '''<remarks/>
    Public Property creationDate() As Date
        Get
            ' The Date's Kind decides whether the serializer writes it with a Z suffix, an offset,
            ' or neither.
            Return Me.creationDateField
        End Get
        Set(value As Date)
            Me.creationDateField = value
        End Set
    End Property

    '''<remarks/>
    Public Property changeDate() As Date
        Get
            Return Me.changeDateField
        End Get
        Set(value As Date)
            Me.changeDateField = value
        End Set
    End Property

    '''<remarks/>
    Public Property attribMask() As AttributeMask
        Get
            ' Returned as stored; no masking or bit checks are done here.
            Return Me.attribMaskField
        End Get
        Set(value As AttributeMask)
            Me.attribMaskField = value
        End Set
    End Property

    '''<remarks/>
    Public Property waitCount() As Long
        Get
            Return Me.waitCountField
        End Get
        Set(value As Long)
            Me.waitCountField = value
        End Set
    End Property

    '''<remarks/>
    Public Property activeCount() As Long
        Get
            Return Me.activeCountField
        End Get
        Set(value As Long)
            Me.activeCountField = value
        End Set
    End Property

    '''<remarks/>
    Public Property errorCount() As Long
        Get
            Return Me.errorCountField
        End Get
        Set(value As Long)
            Me.errorCountField = value
        End Set
    End Property

    '''<remarks/>
    Public Property okCount() As Long
        Get
            Return Me.okCountField
        End Get
        Set(value As Long)
            Me.okCountField = value
        End Set
    End Property

    '''<remarks/>
    Public Property renewState() As Long
        Get
            ' Returns the raw number; callers must interpret it themselves.
            Return Me.renewStateField
        End Get
        Set(value As Long)
            Me.renewStateField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property userMessage() As String
        Get
            ' Nothing is written as a nil element, an empty string as an empty one.
            Return Me.userMessageField
        End Get
        Set(value As String)
            Me.userMessageField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")> _
Partial Public Class FetchItemOrderProperties

    ''' <summary>
    ''' All three fields are strings whose properties use IsNullable, so each always produces an
    ''' element, nil when Nothing.
    ''' </summary>
    Private fetchItemOrderNameField As String

    ''' <summary>
    ''' Stored verbatim; no path normalisation or existence check is made.
    ''' </summary>
    Private fetchItemOrderPathField As String

    Private fetchItemOrderCommentField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property fetchItemOrderName() As String
        Get
            ' Returns the stored reference with no trimming.
            Return Me.fetchItemOrderNameField
        End Get
        Set(value As String)
            Me.fetchItemOrderNameField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property fetchItemOrderPath() As String
        Get
            Return Me.fetchItemOrderPathField
        End Get
        Set(value As String)
            Me.fetchItemOrderPathField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property fetchItemOrderComment() As String
        Get
            Return Me.fetchItemOrderCommentField
        End Get
        Set(value As String)
            Me.fetchItemOrderCommentField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")> _
Partial Public Class SoftwareJobContainerPropertiesRequired3

    ''' <summary>
    ''' Each of the 19 Booleans here matches by name a property of SoftwareJobContainerProperties3
    ''' with Required added, so a new property there needs a matching flag here to keep the pairing.
    ''' </summary>
    Private softwareJobContainerIdRequiredField As Boolean

    ''' <summary>
    ''' Defaults to False, so any flag the caller does not set is sent as False.
    ''' </summary>
    Private stateRequiredField As Boolean

    Private sealRequiredField As Boolean

    Private noOfParentSoftwareJobContainersRequiredField As Boolean

    Private noOfChildSoftwareJobContainersRequiredField As Boolean

    Private noOfSoftwareJobsRequiredField As Boolean

    Private nameRequiredField As Boolean

    Private commentRequiredField As Boolean

    Private priorityRequiredField As Boolean

    ''' <summary>
    ''' Matches softwareJobContainerPropertyMask; a plain Boolean with no link to the mask value
    ''' itself.
    ''' </summary>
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
    ''' Last of the mirrored flags, matching userMessage; serialized in declaration order with the
    ''' rest.
    ''' </summary>
    Private userMessageRequiredField As Boolean

    '''<remarks/>
    Public Property softwareJobContainerIdRequired() As Boolean
        Get
            ' All getters and setters here only read or store a Boolean; no flag depends on
            ' another.
            Return Me.softwareJobContainerIdRequiredField
        End Get
        Set(value As Boolean)
            Me.softwareJobContainerIdRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property stateRequired() As Boolean
        Get
            Return Me.stateRequiredField
        End Get
        Set(value As Boolean)
            Me.stateRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property sealRequired() As Boolean
        Get
            Return Me.sealRequiredField
        End Get
        Set(value As Boolean)
            Me.sealRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property noOfParentSoftwareJobContainersRequired() As Boolean
        Get
            Return Me.noOfParentSoftwareJobContainersRequiredField
        End Get
        Set(value As Boolean)
            Me.noOfParentSoftwareJobContainersRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property noOfChildSoftwareJobContainersRequired() As Boolean
        Get
            Return Me.noOfChildSoftwareJobContainersRequiredField
        End Get
        Set(value As Boolean)
            Me.noOfChildSoftwareJobContainersRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property noOfSoftwareJobsRequired() As Boolean
        Get
            Return Me.noOfSoftwareJobsRequiredField
        End Get
        Set(value As Boolean)
            Me.noOfSoftwareJobsRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property nameRequired() As Boolean
        Get
            Return Me.nameRequiredField
        End Get
        Set(value As Boolean)
            Me.nameRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property commentRequired() As Boolean
        Get
            Return Me.commentRequiredField
        End Get
        Set(value As Boolean)
            Me.commentRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property priorityRequired() As Boolean
        Get
            Return Me.priorityRequiredField
        End Get
        Set(value As Boolean)
            Me.priorityRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property softwareJobContainerPropertyMaskRequired() As Boolean
        Get
            Return Me.softwareJobContainerPropertyMaskRequiredField
        End Get
        Set(value As Boolean)
            Me.softwareJobContainerPropertyMaskRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property creationDateRequired() As Boolean
        Get
            Return Me.creationDateRequiredField
        End Get
        Set(value As Boolean)
            Me.creationDateRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property changeDateRequired() As Boolean
        Get
            Return Me.changeDateRequiredField
        End Get
        Set(value As Boolean)
            Me.changeDateRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property attribMaskRequired() As Boolean
        Get
            Return Me.attribMaskRequiredField
        End Get
        Set(value As Boolean)
            Me.attribMaskRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property waitCountRequired() As Boolean
        Get
            Return Me.waitCountRequiredField
        End Get
        Set(value As Boolean)
            Me.waitCountRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property activeCountRequired() As Boolean
        Get
            Return Me.activeCountRequiredField
        End Get
        Set(value As Boolean)
            Me.activeCountRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property errorCountRequired() As Boolean
        Get
            Return Me.errorCountRequiredField
        End Get
        Set(value As Boolean)
            Me.errorCountRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property okCountRequired() As Boolean
        Get
            Return Me.okCountRequiredField
        End Get
        Set(value As Boolean)
            Me.okCountRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property renewStateRequired() As Boolean
        Get
            Return Me.renewStateRequiredField
        End Get
        Set(value As Boolean)
            Me.renewStateRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property userMessageRequired() As Boolean
        Get
            Return Me.userMessageRequiredField
        End Get
        Set(value As Boolean)
            Me.userMessageRequiredField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")> _
Partial Public Class SetSoftwareJobContainerProperties3

    ''' <summary>
    ''' Unlike CreateSoftwareJobContainerProperties3, every value here, including the name, has its
    ''' own ...Supplied flag.
    ''' </summary>
    Private nameField As String

    ''' <summary>
    ''' Lets a name set to Nothing on purpose be told apart from a name left unset, since both
    ''' serialize as a nil element.
    ''' </summary>
    Private nameSuppliedField As Boolean

    Private commentField As String

    Private commentSuppliedField As Boolean

    ''' <summary>
    ''' A Long that is always written; prioritySuppliedField marks whether it was meant.
    ''' </summary>
    Private priorityField As Long

    Private prioritySuppliedField As Boolean

    ''' <summary>
    ''' Enum value written by member name; its Supplied partner follows.
    ''' </summary>
    Private softwareJobContainerPropertyMaskField As SoftwareJobContainerPropertyMask

    Private softwareJobContainerPropertyMaskSuppliedField As Boolean

    Private userMessageField As String

    Private userMessageSuppliedField As Boolean

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property name() As String
        Get
            ' Returns the name reference as stored.
            Return Me.nameField
        End Get
        Set(value As String)
            Me.nameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property nameSupplied() As Boolean
        Get
            Return Me.nameSuppliedField
        End Get
        Set(value As Boolean)
            ' Setting this does not assign a name; the two properties are set separately.
            Me.nameSuppliedField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property comment() As String
        Get
            Return Me.commentField
        End Get
        Set(value As String)
            Me.commentField = value
        End Set
    End Property

    '''<remarks/>
    Public Property commentSupplied() As Boolean
        Get
            Return Me.commentSuppliedField
        End Get
        Set(value As Boolean)
            Me.commentSuppliedField = value
        End Set
    End Property

    '''<remarks/>
    Public Property priority() As Long
        Get
            ' Returns 0 when never assigned, the Long default.
            Return Me.priorityField
        End Get
        Set(value As Long)
            Me.priorityField = value
        End Set
    End Property

    '''<remarks/>
    Public Property prioritySupplied() As Boolean
        Get
            Return Me.prioritySuppliedField
        End Get
        Set(value As Boolean)
            Me.prioritySuppliedField = value
        End Set
    End Property

    '''<remarks/>
    Public Property softwareJobContainerPropertyMask() As SoftwareJobContainerPropertyMask
        Get
            Return Me.softwareJobContainerPropertyMaskField
        End Get
        Set(value As SoftwareJobContainerPropertyMask)
            ' Stored as given; no check on the combination of mask members.
            Me.softwareJobContainerPropertyMaskField = value
        End Set
    End Property

    '''<remarks/>
    Public Property softwareJobContainerPropertyMaskSupplied() As Boolean
        Get
            Return Me.softwareJobContainerPropertyMaskSuppliedField
        End Get
        Set(value As Boolean)
            Me.softwareJobContainerPropertyMaskSuppliedField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property userMessage() As String
        Get
            ' Nothing becomes a nil element.
            Return Me.userMessageField
        End Get
        Set(value As String)
            Me.userMessageField = value
        End Set
    End Property

    '''<remarks/>
    Public Property userMessageSupplied() As Boolean
        Get
            Return Me.userMessageSuppliedField
        End Get
        Set(value As Boolean)
            Me.userMessageSuppliedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")> _
Partial Public Class CreateSoftwareJobContainerProperties3

    ''' <summary>
    ''' Backs name, the only value here without a ...Supplied flag, so it is written every time.
    ''' </summary>
    Private nameField As String

    Private commentField As String

    Private commentSuppliedField As Boolean

    Private priorityField As Long

    Private prioritySuppliedField As Boolean

    ''' <summary>
    ''' Parent container identifier; left Nothing it is written as a nil element, and
    ''' parentSoftwareJobContainerIdSuppliedField separately marks whether it was given.
    ''' </summary>
    Private parentSoftwareJobContainerIdField As String

    ''' <summary>
    ''' Starts False; the caller sets it alongside parentSoftwareJobContainerId.
    ''' </summary>
    Private parentSoftwareJobContainerIdSuppliedField As Boolean

    Private softwareJobContainerPropertyMaskField As SoftwareJobContainerPropertyMask

    ''' <summary>
    ''' Flag for the mask, which as an enum always has a value even when never set.
    ''' </summary>
    Private softwareJobContainerPropertyMaskSuppliedField As Boolean

    Private userMessageField As String

    Private userMessageSuppliedField As Boolean

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property name() As String
        Get
            ' Returns the name exactly as assigned.
            Return Me.nameField
        End Get
        Set(value As String)
            Me.nameField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property comment() As String
        Get
            Return Me.commentField
        End Get
        Set(value As String)
            Me.commentField = value
        End Set
    End Property

    '''<remarks/>
    Public Property commentSupplied() As Boolean
        Get
            Return Me.commentSuppliedField
        End Get
        Set(value As Boolean)
            Me.commentSuppliedField = value
        End Set
    End Property

    '''<remarks/>
    Public Property priority() As Long
        Get
            Return Me.priorityField
        End Get
        Set(value As Long)
            Me.priorityField = value
        End Set
    End Property

    '''<remarks/>
    Public Property prioritySupplied() As Boolean
        Get
            Return Me.prioritySuppliedField
        End Get
        Set(value As Boolean)
            Me.prioritySuppliedField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property parentSoftwareJobContainerId() As String
        Get
            ' Returned as stored; no check that the identifier exists.
            Return Me.parentSoftwareJobContainerIdField
        End Get
        Set(value As String)
            Me.parentSoftwareJobContainerIdField = value
        End Set
    End Property

    '''<remarks/>
    Public Property parentSoftwareJobContainerIdSupplied() As Boolean
        Get
            Return Me.parentSoftwareJobContainerIdSuppliedField
        End Get
        Set(value As Boolean)
            Me.parentSoftwareJobContainerIdSuppliedField = value
        End Set
    End Property

    '''<remarks/>
    Public Property softwareJobContainerPropertyMask() As SoftwareJobContainerPropertyMask
        Get
            ' Enum value returned as stored.
            Return Me.softwareJobContainerPropertyMaskField
        End Get
        Set(value As SoftwareJobContainerPropertyMask)
            Me.softwareJobContainerPropertyMaskField = value
        End Set
    End Property

    '''<remarks/>
    Public Property softwareJobContainerPropertyMaskSupplied() As Boolean
        Get
            Return Me.softwareJobContainerPropertyMaskSuppliedField
        End Get
        Set(value As Boolean)
            Me.softwareJobContainerPropertyMaskSuppliedField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property userMessage() As String
        Get
            ' Free text; Nothing becomes a nil element.
            Return Me.userMessageField
        End Get
        Set(value As String)
            Me.userMessageField = value
        End Set
    End Property

    '''<remarks/>
    Public Property userMessageSupplied() As Boolean
        Get
            Return Me.userMessageSuppliedField
        End Get
        Set(value As Boolean)
            Me.userMessageSuppliedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")> _
Partial Public Class ExportSoftwarePkgProperties

    ''' <summary>
    ''' Path string stored verbatim; no separators are checked or changed.
    ''' </summary>
    Private targetPathField As String

    ''' <summary>
    ''' A Boolean with no Supplied partner, so False is sent whenever it is not set.
    ''' </summary>
    Private targetOnServerField As Boolean

    ''' <summary>
    ''' Enum-typed; defaults to the enum's zero value and is written by member name.
    ''' </summary>
    Private exportAsField As PackageExportType

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property targetPath() As String
        Get
            ' Nothing becomes a nil element because of IsNullable.
            Return Me.targetPathField
        End Get
        Set(value As String)
            Me.targetPathField = value
        End Set
    End Property

    '''<remarks/>
    Public Property targetOnServer() As Boolean
        Get
            Return Me.targetOnServerField
        End Get
        Set(value As Boolean)
            Me.targetOnServerField = value
        End Set
    End Property

    '''<remarks/>
    Public Property exportAs() As PackageExportType
        Get
            ' Returns the export type as stored.
            Return Me.exportAsField
        End Get
        Set(value As PackageExportType)
            Me.exportAsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")> _
Partial Public Class SSPackageInfo

    ''' <summary>
    ''' All five package fields are strings, so nothing here compares or parses them.
    ''' </summary>
    Private productNameField As String

    Private packageNameField As String

    ''' <summary>
    ''' Kept as text, so ordinal comparison of versions gives "10.0" before "9.0", since "1" sorts
    ''' before "9".
    ''' </summary>
    Private packageVersionField As String

    Private platformField As String

    Private languageField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property productName() As String
        Get
            ' Returned by reference as stored.
            Return Me.productNameField
        End Get
        Set(value As String)
            Me.productNameField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property packageName() As String
        Get
            Return Me.packageNameField
        End Get
        Set(value As String)
            Me.packageNameField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property packageVersion() As String
        Get
            ' No version parsing happens on get or set.
            Return Me.packageVersionField
        End Get
        Set(value As String)
            Me.packageVersionField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property platform() As String
        Get
            Return Me.platformField
        End Get
        Set(value As String)
            Me.platformField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property language() As String
        Get
            Return Me.languageField
        End Get
        Set(value As String)
            Me.languageField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")> _
Partial Public Class SSPackageInfoRequired

    ''' <summary>
    ''' The five flags match SSPackageInfo's five properties by name, each with its own b-prefixed
    ''' Required flag.
    ''' </summary>
    Private bProductNameRequiredField As Boolean

    Private bPackageNameRequiredField As Boolean

    Private bPackageVersionRequiredField As Boolean

    Private bPlatformRequiredField As Boolean

    Private bLanguageRequiredField As Boolean

    '''<remarks/>
    Public Property bProductNameRequired() As Boolean
        Get
            ' Plain Boolean getter; False unless set.
            Return Me.bProductNameRequiredField
        End Get
        Set(value As Boolean)
            Me.bProductNameRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property bPackageNameRequired() As Boolean
        Get
            Return Me.bPackageNameRequiredField
        End Get
        Set(value As Boolean)
            Me.bPackageNameRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property bPackageVersionRequired() As Boolean
        Get
            Return Me.bPackageVersionRequiredField
        End Get
        Set(value As Boolean)
            Me.bPackageVersionRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property bPlatformRequired() As Boolean
        Get
            Return Me.bPlatformRequiredField
        End Get
        Set(value As Boolean)
            Me.bPlatformRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property bLanguageRequired() As Boolean
        Get
            Return Me.bLanguageRequiredField
        End Get
        Set(value As Boolean)
            Me.bLanguageRequiredField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")> _
Partial Public Class StagingCredentials

    ''' <summary>
    ''' Backs targetUserName; paired with bTargetUserSuppliedField, which is set independently.
    ''' </summary>
    Private targetUserNameField As String

    Private bTargetUserSuppliedField As Boolean

    ''' <summary>
    ''' The password is kept and serialized as an ordinary string element, nil when Nothing.
    ''' </summary>
    Private targetPasswordField As String

    Private bTargetPwdSuppliedField As Boolean

    ''' <summary>
    ''' An array of nested credential records; the setter stores the caller's array reference, so
    ''' later edits to that array show up when serializing.
    ''' </summary>
    Private arrayOfTargetMachineCredentialsField() As MachineCredentials

    ''' <summary>
    ''' Marks whether the credentials array was given; it does not check whether the array is empty.
    ''' </summary>
    Private bTargetMachCredentialsSuppliedField As Boolean

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property targetUserName() As String
        Get
            ' Returns the stored user name.
            Return Me.targetUserNameField
        End Get
        Set(value As String)
            Me.targetUserNameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property bTargetUserSupplied() As Boolean
        Get
            Return Me.bTargetUserSuppliedField
        End Get
        Set(value As Boolean)
            Me.bTargetUserSuppliedField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property targetPassword() As String
        Get
            Return Me.targetPasswordField
        End Get
        Set(value As String)
            ' Stores the string reference as given, with no transformation.
            Me.targetPasswordField = value
        End Set
    End Property

    '''<remarks/>
    Public Property bTargetPwdSupplied() As Boolean
        Get
            Return Me.bTargetPwdSuppliedField
        End Get
        Set(value As Boolean)
            Me.bTargetPwdSuppliedField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("machineCredentialsArray", IsNullable:=false), _
     System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)> _
    Public Property arrayOfTargetMachineCredentials() As MachineCredentials()
        Get
            ' Serialized as a wrapper element: for two entries, one
            ' arrayOfTargetMachineCredentials element holding two machineCredentialsArray
            ' elements; a Nothing array gives a nil wrapper.
            Return Me.arrayOfTargetMachineCredentialsField
        End Get
        Set(value As MachineCredentials())
            Me.arrayOfTargetMachineCredentialsField = value
        End Set
    End Property

    '''<remarks/>
    Public Property bTargetMachCredentialsSupplied() As Boolean
        Get
            Return Me.bTargetMachCredentialsSuppliedField
        End Get
        Set(value As Boolean)
            ' Setting this flag does not assign or check the array.
            Me.bTargetMachCredentialsSuppliedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")> _
Public Partial Class MachineCredentials

    ''' <summary>
    ''' Three strings per entry; each is written as a nil element when Nothing.
    ''' </summary>
    Private targetMachineField As String

    Private userNameField As String

    ''' <summary>
    ''' Held as plain text like the other two fields, with no encoding or masking in this class.
    ''' </summary>
    Private passWordField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property targetMachine() As String
        Get
            ' Returns the machine name as stored.
            Return Me.targetMachineField
        End Get
        Set(value As String)
            Me.targetMachineField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property userName() As String
        Get
            Return Me.userNameField
        End Get
        Set(value As String)
            Me.userNameField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property passWord() As String
        Get
            ' Returns the stored password string unchanged.
            Return Me.passWordField
        End Get
        Set(value As String)
            Me.passWordField = value
        End Set
    End Property
End Class
