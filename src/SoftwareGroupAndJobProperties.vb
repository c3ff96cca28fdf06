' Holds request and record data for software package groups, procedure groups, catalog groups,
' policies, job containers, patch rollups and software jobs, shaped for the XmlSerializer. Each
' class keeps only private backing fields behind public properties. The accessors just read or
' write the field, with no checks, no derived values and no state shared between classes. Most
' classes pair each value with a Boolean property whose name ends in Supplied. Assigning the value
' never changes its flag, so a caller sets both, and both are written as separate elements. String
' properties are marked nullable, so Nothing becomes an element with xsi:nil instead of being left
' out.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Every class below repeats this same attribute set. XmlType puts the class's elements in the
''' namespace given, and without a TypeName the XML type name is taken from the class name, so
''' renaming a class changes its type name on the wire. Serializable lets runtime formatters copy
''' the private fields. DebuggerStepThrough makes the debugger step over these one-line accessors
''' instead of into them.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetSoftwarePackageProcedureGroupProperties
    
    ''' <summary>
    ''' Holds the group id to send. It starts as Nothing, and the nullable attribute on its property
    ''' makes Nothing go out as an xsi:nil element rather than a missing one.
    ''' </summary>
    Private softwarePackageProcedureGroupIdField As String
    
    ''' <summary>
    ''' Flag paired with the id above. It starts False, and nothing in this class sets it when the
    ''' id is assigned, so value and flag are written as two independent elements.
    ''' </summary>
    Private softwarePackageProcedureGroupIdSuppliedField As Boolean
    
    ''' <summary>
    ''' Name and comment follow the same value-and-flag pattern, each with its own flag. For
    ''' example, a new comment can be sent with commentSupplied True while nameSupplied stays False
    ''' and name stays Nothing.
    ''' </summary>
    Private nameField As String
    
    Private nameSuppliedField As Boolean
    
    Private commentField As String
    
    Private commentSuppliedField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageProcedureGroupId() As String
        Get
            ' Returns the stored field unchanged, with no trimming or defaulting. An empty string
            ' and Nothing stay distinct when written: an empty element in one case, xsi:nil in the
            ' other.
            Return Me.softwarePackageProcedureGroupIdField
        End Get
        Set
            ' Stores only the value. The matching Supplied flag below keeps whatever it held
            ' before.
            Me.softwarePackageProcedureGroupIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwarePackageProcedureGroupIdSupplied() As Boolean
        Get
            ' The Boolean properties have no XmlElement attribute, so they serialize as plain
            ' elements under their property names. A Boolean cannot be nil, so each flag is
            ' written every time, as false when never set.
            Return Me.softwarePackageProcedureGroupIdSuppliedField
        End Get
        Set
            Me.softwarePackageProcedureGroupIdSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property nameSupplied() As Boolean
        Get
            ' Reads the flag field alone. No check here compares it with whether nameField
            ' actually holds a string.
            Return Me.nameSuppliedField
        End Get
        Set
            Me.nameSuppliedField = value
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
            ' A True flag paired with a Nothing comment is allowed by this class and is written as
            ' true next to an xsi:nil comment element.
            Return Me.commentSuppliedField
        End Get
        Set
            Me.commentSuppliedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetCatalogSoftwarePackageGroupProperties
    
    ''' <summary>
    ''' Compared with SetSoftwarePackageGroupProperties further down, this class adds the
    ''' unitGroupId value and flag. Its other three pairs have the same names and types.
    ''' </summary>
    Private softwarePackageGroupIdField As String
    
    Private softwarePackageGroupIdSuppliedField As Boolean
    
    ''' <summary>
    ''' Extra string pair found only in the catalog classes and the policy class. Like the other
    ''' strings, Nothing here is written as xsi:nil.
    ''' </summary>
    Private unitGroupIdField As String
    
    Private unitGroupIdSuppliedField As Boolean
    
    Private nameField As String
    
    Private nameSuppliedField As Boolean
    
    Private commentField As String
    
    Private commentSuppliedField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageGroupId() As String
        Get
            ' Same pass-through getter as the other id properties. The class keeps no parsing or
            ' format rule for ids, so any string is kept as given.
            Return Me.softwarePackageGroupIdField
        End Get
        Set
            Me.softwarePackageGroupIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwarePackageGroupIdSupplied() As Boolean
        Get
            Return Me.softwarePackageGroupIdSuppliedField
        End Get
        Set
            Me.softwarePackageGroupIdSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property unitGroupId() As String
        Get
            Return Me.unitGroupIdField
        End Get
        Set
            ' Setting the unit group id does not raise unitGroupIdSupplied. That flag is set
            ' through its own property below.
            Me.unitGroupIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property unitGroupIdSupplied() As Boolean
        Get
            ' Independent of the value: False with a non-empty unitGroupId is a valid state of
            ' this object and is written exactly that way.
            Return Me.unitGroupIdSuppliedField
        End Get
        Set
            Me.unitGroupIdSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property nameSupplied() As Boolean
        Get
            Return Me.nameSuppliedField
        End Get
        Set
            Me.nameSuppliedField = value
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
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetSoftwarePackageGroupProperties
    
    ''' <summary>
    ''' Same three value-and-flag pairs as the procedure group class at the top of the file, but the
    ''' id element is named softwarePackageGroupId. The two classes therefore serialize to different
    ''' element and type names even though their shapes match.
    ''' </summary>
    Private softwarePackageGroupIdField As String
    
    Private softwarePackageGroupIdSuppliedField As Boolean
    
    Private nameField As String
    
    Private nameSuppliedField As Boolean
    
    Private commentField As String
    
    Private commentSuppliedField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageGroupId() As String
        Get
            Return Me.softwarePackageGroupIdField
        End Get
        Set
            ' Plain assignment with no validation. An id of any length or content is accepted and
            ' written as given.
            Me.softwarePackageGroupIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwarePackageGroupIdSupplied() As Boolean
        Get
            Return Me.softwarePackageGroupIdSuppliedField
        End Get
        Set
            Me.softwarePackageGroupIdSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property nameSupplied() As Boolean
        Get
            Return Me.nameSuppliedField
        End Get
        Set
            ' Assigning this flag does not clear or keep a name. Value and flag only move together
            ' when the caller sets both.
            Me.nameSuppliedField = value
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
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateSoftwarePolicyProperties
    
    ''' <summary>
    ''' Has no id of its own. Its first pair is a unit group, followed by name and comment, then
    ''' pairs whose values are not strings.
    ''' </summary>
    Private unitGroupIdField As String
    
    Private unitGroupIdSuppliedField As Boolean
    
    Private nameField As String
    
    Private nameSuppliedField As Boolean
    
    Private commentField As String
    
    Private commentSuppliedField As Boolean
    
    ''' <summary>
    ''' Typed by SoftwarePolicyEvaluationType and, unlike the strings, not marked nullable. The
    ''' serializer writes this field's value whether or not its flag is True.
    ''' </summary>
    Private softwarePolicyEvaluationTypeField As SoftwarePolicyEvaluationType
    
    Private softwarePolicyEvaluationTypeSuppliedField As Boolean
    
    ''' <summary>
    ''' Uses the same type as the matching field in CreateSoftwareJobContainerProperties, so a value
    ''' built for one class can be assigned to the other.
    ''' </summary>
    Private softwareJobContainerPropertyMaskField As SoftwareJobContainerPropertyMask
    
    Private softwareJobContainerPropertyMaskSuppliedField As Boolean
    
    ''' <summary>
    ''' Another value with its own flag. Setting the mask leaves evaluationTypeMaskSupplied as it
    ''' was.
    ''' </summary>
    Private evaluationTypeMaskField As EvaluationTypeMask
    
    Private evaluationTypeMaskSuppliedField As Boolean
    
    ''' <summary>
    ''' The one nullable string in this class besides unitGroupId, name and comment. Nothing goes
    ''' out as xsi:nil.
    ''' </summary>
    Private evaluationCalendarField As String
    
    Private evaluationCalendarSuppliedField As Boolean
    
    ''' <summary>
    ''' A Long maps to xs:long. Left unassigned it holds 0 and is still written as 0. For example,
    ''' an unset period and a period explicitly set to 0 produce the same element, and only
    ''' evaluationPeriodSupplied differs.
    ''' </summary>
    Private evaluationPeriodField As Long
    
    Private evaluationPeriodSuppliedField As Boolean
    
    ''' <summary>
    ''' A Date that is never assigned holds Date.MinValue and is still written as that xs:dateTime
    ''' value. The Supplied flag is the only field in this object that shows whether the date was
    ''' set on purpose.
    ''' </summary>
    Private nextEvaluationDateField As Date
    
    Private nextEvaluationDateSuppliedField As Boolean
    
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
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property nameSupplied() As Boolean
        Get
            Return Me.nameSuppliedField
        End Get
        Set
            Me.nameSuppliedField = value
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
    Public Property softwarePolicyEvaluationType() As SoftwarePolicyEvaluationType
        Get
            Return Me.softwarePolicyEvaluationTypeField
        End Get
        Set
            ' Stored as given. No range or consistency check ties this value to evaluationTypeMask
            ' or to the period fields.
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
    Public Property softwareJobContainerPropertyMask() As SoftwareJobContainerPropertyMask
        Get
            Return Me.softwareJobContainerPropertyMaskField
        End Get
        Set
            Me.softwareJobContainerPropertyMaskField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwareJobContainerPropertyMaskSupplied() As Boolean
        Get
            Return Me.softwareJobContainerPropertyMaskSuppliedField
        End Get
        Set
            Me.softwareJobContainerPropertyMaskSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property evaluationTypeMask() As EvaluationTypeMask
        Get
            Return Me.evaluationTypeMaskField
        End Get
        Set
            Me.evaluationTypeMaskField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property evaluationTypeMaskSupplied() As Boolean
        Get
            Return Me.evaluationTypeMaskSuppliedField
        End Get
        Set
            Me.evaluationTypeMaskSuppliedField = value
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
    Public Property evaluationPeriod() As Long
        Get
            Return Me.evaluationPeriodField
        End Get
        Set
            ' Any Long is accepted, negative values included. This class applies no range check
            ' before the value is written.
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
    Public Property nextEvaluationDate() As Date
        Get
            Return Me.nextEvaluationDateField
        End Get
        Set
            ' The Date's Kind (Local, Utc or Unspecified) is kept as assigned and affects how the
            ' serializer writes the time-zone part of the value.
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
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateSoftwareJobContainerProperties
    
    ''' <summary>
    ''' Parent id pair. Nothing here is written as xsi:nil, and its flag is set separately like
    ''' every other flag in the file.
    ''' </summary>
    Private parentSoftwareJobContainerIdField As String
    
    Private parentSoftwareJobContainerIdSuppliedField As Boolean
    
    Private nameField As String
    
    Private nameSuppliedField As Boolean
    
    Private commentField As String
    
    Private commentSuppliedField As Boolean
    
    ''' <summary>
    ''' Shares its type with the mask in CreateSoftwarePolicyProperties. It is written even when its
    ''' flag is False, because it cannot be omitted.
    ''' </summary>
    Private softwareJobContainerPropertyMaskField As SoftwareJobContainerPropertyMask
    
    Private softwareJobContainerPropertyMaskSuppliedField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property parentSoftwareJobContainerId() As String
        Get
            Return Me.parentSoftwareJobContainerIdField
        End Get
        Set
            Me.parentSoftwareJobContainerIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property parentSoftwareJobContainerIdSupplied() As Boolean
        Get
            Return Me.parentSoftwareJobContainerIdSuppliedField
        End Get
        Set
            Me.parentSoftwareJobContainerIdSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property nameSupplied() As Boolean
        Get
            Return Me.nameSuppliedField
        End Get
        Set
            Me.nameSuppliedField = value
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
    Public Property softwareJobContainerPropertyMask() As SoftwareJobContainerPropertyMask
        Get
            Return Me.softwareJobContainerPropertyMaskField
        End Get
        Set
            ' Assigning the mask does not set softwareJobContainerPropertyMaskSupplied. The flag
            ' below must be set on its own.
            Me.softwareJobContainerPropertyMaskField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwareJobContainerPropertyMaskSupplied() As Boolean
        Get
            Return Me.softwareJobContainerPropertyMaskSuppliedField
        End Get
        Set
            Me.softwareJobContainerPropertyMaskSuppliedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateSoftwarePackageProcedureGroupProperties
    
    ''' <summary>
    ''' Same fields, same names and same order as CreateSoftwarePackageGroupProperties further down,
    ''' including a parent id named parentSoftwarePackageGroupId. Only the class name, and so the
    ''' XML type name, tells the two apart.
    ''' </summary>
    Private parentSoftwarePackageGroupIdField As String
    
    Private parentSoftwarePackageGroupIdSuppliedField As Boolean
    
    Private nameField As String
    
    Private nameSuppliedField As Boolean
    
    Private commentField As String
    
    Private commentSuppliedField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property parentSoftwarePackageGroupId() As String
        Get
            Return Me.parentSoftwarePackageGroupIdField
        End Get
        Set
            ' Stores the parent id only. The parent flag is unaffected.
            Me.parentSoftwarePackageGroupIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property parentSoftwarePackageGroupIdSupplied() As Boolean
        Get
            Return Me.parentSoftwarePackageGroupIdSuppliedField
        End Get
        Set
            Me.parentSoftwarePackageGroupIdSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property nameSupplied() As Boolean
        Get
            Return Me.nameSuppliedField
        End Get
        Set
            Me.nameSuppliedField = value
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
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreatePatchRollupProperties
    
    ''' <summary>
    ''' In this class name has no Supplied partner, unlike name in the other Create and Set classes.
    ''' It is written on every serialization, as xsi:nil when Nothing.
    ''' </summary>
    Private nameField As String
    
    ''' <summary>
    ''' Comment keeps the usual flag even though name does not. The two strings are therefore
    ''' handled differently: only comment can be marked with a flag.
    ''' </summary>
    Private commentField As String
    
    Private commentSuppliedField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            ' Plain assignment. No empty-string or Nothing check applies, even though name has no
            ' flag.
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
    Public Property commentSupplied() As Boolean
        Get
            Return Me.commentSuppliedField
        End Get
        Set
            Me.commentSuppliedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateCatalogSoftwarePackageGroupProperties
    
    ''' <summary>
    ''' Declares its pairs as parent id, name, unit group, then comment. In
    ''' SetCatalogSoftwarePackageGroupProperties the unit group pair comes before name instead.
    ''' </summary>
    Private parentCatalogSoftwarePackageGroupIdField As String
    
    Private parentCatalogSoftwarePackageGroupIdSuppliedField As Boolean
    
    Private nameField As String
    
    Private nameSuppliedField As Boolean
    
    ''' <summary>
    ''' Unit group pair shared in shape with the Set catalog class. The value and its flag are kept
    ''' apart as elsewhere.
    ''' </summary>
    Private unitGroupIdField As String
    
    Private unitGroupIdSuppliedField As Boolean
    
    Private commentField As String
    
    Private commentSuppliedField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property parentCatalogSoftwarePackageGroupId() As String
        Get
            Return Me.parentCatalogSoftwarePackageGroupIdField
        End Get
        Set
            ' Stores the parent catalog group id exactly as given. A Nothing value is allowed and
            ' becomes xsi:nil when written.
            Me.parentCatalogSoftwarePackageGroupIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property parentCatalogSoftwarePackageGroupIdSupplied() As Boolean
        Get
            Return Me.parentCatalogSoftwarePackageGroupIdSuppliedField
        End Get
        Set
            Me.parentCatalogSoftwarePackageGroupIdSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property nameSupplied() As Boolean
        Get
            Return Me.nameSuppliedField
        End Get
        Set
            Me.nameSuppliedField = value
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
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateSoftwarePackageGroupProperties
    
    ''' <summary>
    ''' Parent id, name and comment pairs only. Unlike the catalog Create class, there is no unit
    ''' group pair.
    ''' </summary>
    Private parentSoftwarePackageGroupIdField As String
    
    Private parentSoftwarePackageGroupIdSuppliedField As Boolean
    
    Private nameField As String
    
    Private nameSuppliedField As Boolean
    
    Private commentField As String
    
    Private commentSuppliedField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property parentSoftwarePackageGroupId() As String
        Get
            Return Me.parentSoftwarePackageGroupIdField
        End Get
        Set
            ' Same pass-through assignment as the other parent ids. Its flag remains whatever the
            ' caller last set.
            Me.parentSoftwarePackageGroupIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property parentSoftwarePackageGroupIdSupplied() As Boolean
        Get
            Return Me.parentSoftwarePackageGroupIdSuppliedField
        End Get
        Set
            Me.parentSoftwarePackageGroupIdSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property nameSupplied() As Boolean
        Get
            Return Me.nameSuppliedField
        End Get
        Set
            Me.nameSuppliedField = value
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
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SetSoftwareJobProperties
    
    ''' <summary>
    ''' The largest Set class. Every job value, string or not, has a Boolean partner declared right
    ''' after it.
    ''' </summary>
    Private softwareJobIdField As String
    
    Private softwareJobIdSuppliedField As Boolean
    
    ''' <summary>
    ''' The job name uses softwareJobName rather than name, so it does not map onto the name
    ''' elements of the group classes.
    ''' </summary>
    Private softwareJobNameField As String
    
    Private softwareJobNameSuppliedField As Boolean
    
    ''' <summary>
    ''' Unassigned, this holds Date.MinValue, which is still written out. executionDateSupplied is
    ''' the only field in this object that tells the two cases apart.
    ''' </summary>
    Private executionDateField As Date
    
    Private executionDateSuppliedField As Boolean
    
    ''' <summary>
    ''' Hour count as a Long, starting at 0. For example, leaving it unset and setting 0 serialize
    ''' identically, apart from timeoutHoursSupplied.
    ''' </summary>
    Private timeoutHoursField As Long
    
    Private timeoutHoursSuppliedField As Boolean
    
    Private startWhenField As SoftwareJobStartupTime
    
    Private startWhenSuppliedField As Boolean
    
    ''' <summary>
    ''' This field and bootAfterMask below share the SoftwareJobBootMask type but keep separate
    ''' values and flags. Supplying one does not supply the other.
    ''' </summary>
    Private bootBeforeMaskField As SoftwareJobBootMask
    
    Private bootBeforeMaskSuppliedField As Boolean
    
    Private bootAfterMaskField As SoftwareJobBootMask
    
    Private bootAfterMaskSuppliedField As Boolean
    
    Private operationMaskField As SoftwareJobOperationMask
    
    Private operationMaskSuppliedField As Boolean
    
    ''' <summary>
    ''' Free-form string passed through unchanged. Nothing becomes xsi:nil, and an empty string
    ''' becomes an empty element.
    ''' </summary>
    Private userParametersField As String
    
    Private userParametersSuppliedField As Boolean
    
    ''' <summary>
    ''' A second hour count, separate from timeoutHours, with its own flag and the same 0 default.
    ''' </summary>
    Private promptTimeoutHoursField As Long
    
    Private promptTimeoutHoursSuppliedField As Boolean
    
    ''' <summary>
    ''' Calendar name string with the nullable marker. Its flag and the deliveryDate pair below are
    ''' set independently.
    ''' </summary>
    Private deliveryCalendarField As String
    
    Private deliveryCalendarSuppliedField As Boolean
    
    ''' <summary>
    ''' The same Date.MinValue default applies as for executionDate, and it has its own flag.
    ''' </summary>
    Private deliveryDateField As Date
    
    Private deliveryDateSuppliedField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwareJobId() As String
        Get
            Return Me.softwareJobIdField
        End Get
        Set
            Me.softwareJobIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwareJobIdSupplied() As Boolean
        Get
            Return Me.softwareJobIdSuppliedField
        End Get
        Set
            Me.softwareJobIdSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwareJobName() As String
        Get
            Return Me.softwareJobNameField
        End Get
        Set
            Me.softwareJobNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwareJobNameSupplied() As Boolean
        Get
            Return Me.softwareJobNameSuppliedField
        End Get
        Set
            Me.softwareJobNameSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property executionDate() As Date
        Get
            Return Me.executionDateField
        End Get
        Set
            ' The assigned Date is stored as is. No check compares it with deliveryDate or with
            ' the timeout values.
            Me.executionDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property executionDateSupplied() As Boolean
        Get
            Return Me.executionDateSuppliedField
        End Get
        Set
            Me.executionDateSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property timeoutHours() As Long
        Get
            Return Me.timeoutHoursField
        End Get
        Set
            Me.timeoutHoursField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property timeoutHoursSupplied() As Boolean
        Get
            Return Me.timeoutHoursSuppliedField
        End Get
        Set
            Me.timeoutHoursSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property startWhen() As SoftwareJobStartupTime
        Get
            Return Me.startWhenField
        End Get
        Set
            Me.startWhenField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property startWhenSupplied() As Boolean
        Get
            Return Me.startWhenSuppliedField
        End Get
        Set
            Me.startWhenSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property bootBeforeMask() As SoftwareJobBootMask
        Get
            Return Me.bootBeforeMaskField
        End Get
        Set
            ' Stored without combining it with any other mask. bootBeforeMaskSupplied stays as
            ' last set.
            Me.bootBeforeMaskField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property bootBeforeMaskSupplied() As Boolean
        Get
            Return Me.bootBeforeMaskSuppliedField
        End Get
        Set
            Me.bootBeforeMaskSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property bootAfterMask() As SoftwareJobBootMask
        Get
            Return Me.bootAfterMaskField
        End Get
        Set
            Me.bootAfterMaskField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property bootAfterMaskSupplied() As Boolean
        Get
            Return Me.bootAfterMaskSuppliedField
        End Get
        Set
            Me.bootAfterMaskSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property operationMask() As SoftwareJobOperationMask
        Get
            Return Me.operationMaskField
        End Get
        Set
            Me.operationMaskField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property operationMaskSupplied() As Boolean
        Get
            Return Me.operationMaskSuppliedField
        End Get
        Set
            Me.operationMaskSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property userParameters() As String
        Get
            Return Me.userParametersField
        End Get
        Set
            Me.userParametersField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property userParametersSupplied() As Boolean
        Get
            Return Me.userParametersSuppliedField
        End Get
        Set
            Me.userParametersSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property promptTimeoutHours() As Long
        Get
            Return Me.promptTimeoutHoursField
        End Get
        Set
            ' Any Long is accepted here, including negative values. This class applies no limit.
            Me.promptTimeoutHoursField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property promptTimeoutHoursSupplied() As Boolean
        Get
            Return Me.promptTimeoutHoursSuppliedField
        End Get
        Set
            Me.promptTimeoutHoursSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property deliveryCalendar() As String
        Get
            Return Me.deliveryCalendarField
        End Get
        Set
            Me.deliveryCalendarField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property deliveryCalendarSupplied() As Boolean
        Get
            Return Me.deliveryCalendarSuppliedField
        End Get
        Set
            Me.deliveryCalendarSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property deliveryDate() As Date
        Get
            Return Me.deliveryDateField
        End Get
        Set
            Me.deliveryDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property deliveryDateSupplied() As Boolean
        Get
            Return Me.deliveryDateSuppliedField
        End Get
        Set
            Me.deliveryDateSuppliedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SoftwareJobProperties
    
    ''' <summary>
    ''' Unlike every Set and Create class above, this class has no Supplied flags at all. Every
    ''' value here is written each time the object is serialized.
    ''' </summary>
    Private softwareJobIdField As String
    
    Private softwareJobNameField As String
    
    Private softwarePackageIdField As String
    
    Private softwarePackageNameField As String
    
    Private softwarePackageVersionField As String
    
    ''' <summary>
    ''' Package type, job type, state, startup time, permissions, masks, task and renew state use
    ''' their own types. Only the string members carry the nullable marker.
    ''' </summary>
    Private softwarePackageTypeField As SoftwarePackageType
    
    Private softwarePackageProcedureIdField As String
    
    Private softwarePackageProcedureNameField As String
    
    ''' <summary>
    ''' Holds an execution date and, next, a created date. Both default to Date.MinValue when never
    ''' assigned, and both are written regardless.
    ''' </summary>
    Private executionDateField As Date
    
    Private createdDateField As Date
    
    Private timeoutHoursField As Long
    
    Private softwareJobTypeField As SoftwareJobType
    
    Private softwareJobStateField As SoftwareJobState
    
    Private startWhenField As SoftwareJobStartupTime
    
    Private permissionMaskField As SoftwareJobPermissionMask
    
    Private bootBeforeMaskField As SoftwareJobBootMask
    
    Private bootAfterMaskField As SoftwareJobBootMask
    
    Private operationMaskField As SoftwareJobOperationMask
    
    Private userParametersField As String
    
    ''' <summary>
    ''' Holds a SoftwareJobStatusCounters value with no XmlElement attribute, unlike the string
    ''' members.
    ''' </summary>
    Private jobStatusCountersField As SoftwareJobStatusCounters
    
    ''' <summary>
    ''' Two plain Long values, this mask and the order number next. Both default to 0 and are
    ''' written as xs:long.
    ''' </summary>
    Private internalMaskField As Long
    
    Private orderNumberField As Long
    
    Private promptTimeoutHoursField As Long
    
    Private softwareJobTaskField As SoftwareJobTask
    
    Private deliveryCalendarField As String
    
    Private deliveryDateField As Date
    
    ''' <summary>
    ''' A Long cause with a string parameter next to it. This class neither checks nor enforces any
    ''' link between the two.
    ''' </summary>
    Private causeField As Long
    
    Private causeParamField As String
    
    ''' <summary>
    ''' Last member of the class, holding its own renew-state type. Like the other values here, it
    ''' has no flag and is always written.
    ''' </summary>
    Private renewStateField As SoftwareJobRenewState
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwareJobId() As String
        Get
            Return Me.softwareJobIdField
        End Get
        Set
            Me.softwareJobIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwareJobName() As String
        Get
            Return Me.softwareJobNameField
        End Get
        Set
            Me.softwareJobNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageId() As String
        Get
            Return Me.softwarePackageIdField
        End Get
        Set
            Me.softwarePackageIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageName() As String
        Get
            Return Me.softwarePackageNameField
        End Get
        Set
            Me.softwarePackageNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageProcedureId() As String
        Get
            Return Me.softwarePackageProcedureIdField
        End Get
        Set
            Me.softwarePackageProcedureIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageProcedureName() As String
        Get
            Return Me.softwarePackageProcedureNameField
        End Get
        Set
            Me.softwarePackageProcedureNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property executionDate() As Date
        Get
            Return Me.executionDateField
        End Get
        Set
            ' Same plain pass-through as the Set class's execution date, but with no flag to say
            ' whether it was set.
            Me.executionDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property createdDate() As Date
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property timeoutHours() As Long
        Get
            Return Me.timeoutHoursField
        End Get
        Set
            Me.timeoutHoursField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwareJobType() As SoftwareJobType
        Get
            Return Me.softwareJobTypeField
        End Get
        Set
            Me.softwareJobTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwareJobState() As SoftwareJobState
        Get
            Return Me.softwareJobStateField
        End Get
        Set
            Me.softwareJobStateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property startWhen() As SoftwareJobStartupTime
        Get
            Return Me.startWhenField
        End Get
        Set
            Me.startWhenField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property permissionMask() As SoftwareJobPermissionMask
        Get
            Return Me.permissionMaskField
        End Get
        Set
            Me.permissionMaskField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property bootBeforeMask() As SoftwareJobBootMask
        Get
            Return Me.bootBeforeMaskField
        End Get
        Set
            Me.bootBeforeMaskField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property bootAfterMask() As SoftwareJobBootMask
        Get
            Return Me.bootAfterMaskField
        End Get
        Set
            Me.bootAfterMaskField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property operationMask() As SoftwareJobOperationMask
        Get
            Return Me.operationMaskField
        End Get
        Set
            Me.operationMaskField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property userParameters() As String
        Get
            Return Me.userParametersField
        End Get
        Set
            Me.userParametersField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property jobStatusCounters() As SoftwareJobStatusCounters
        Get
            ' Returns the stored field directly, with no conversion.
            Return Me.jobStatusCountersField
        End Get
        Set
            Me.jobStatusCountersField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property internalMask() As Long
        Get
            Return Me.internalMaskField
        End Get
        Set
            ' Any Long is kept. This class gives the bits no meaning and applies no masking.
            Me.internalMaskField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property orderNumber() As Long
        Get
            Return Me.orderNumberField
        End Get
        Set
            Me.orderNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property promptTimeoutHours() As Long
        Get
            Return Me.promptTimeoutHoursField
        End Get
        Set
            Me.promptTimeoutHoursField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property softwareJobTask() As SoftwareJobTask
        Get
            Return Me.softwareJobTaskField
        End Get
        Set
            Me.softwareJobTaskField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property deliveryCalendar() As String
        Get
            Return Me.deliveryCalendarField
        End Get
        Set
            Me.deliveryCalendarField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property deliveryDate() As Date
        Get
            Return Me.deliveryDateField
        End Get
        Set
            Me.deliveryDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property cause() As Long
        Get
            Return Me.causeField
        End Get
        Set
            ' The setter stores the cause alone. causeParam below is unaffected.
            Me.causeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property causeParam() As String
        Get
            Return Me.causeParamField
        End Get
        Set
            ' Nothing is written as xsi:nil, matching the other strings in this class.
            Me.causeParamField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property renewState() As SoftwareJobRenewState
        Get
            Return Me.renewStateField
        End Get
        Set
            ' Plain assignment, the same pass-through as every other accessor in this file.
            Me.renewStateField = value
        End Set
    End Property
End Class
