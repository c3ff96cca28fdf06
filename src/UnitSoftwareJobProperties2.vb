' Holds one record of a software job as applied to a single unit. It combines identifiers and
' names for the unit, job, package and procedures with states, timestamps, error details and
' progress. Every property passes straight through to its private field, so values are stored
' exactly as assigned, with no validation, defaults or cross-field checks. The XML serializer
' turns each property into an element named after it under the class's namespace; IsNullable
' members become xsi:nil elements when Nothing, while the Long and Date properties are always
' written.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' Same attribute set as the package record. Serializable enables field-level runtime
''' serialization, DebuggerStepThrough makes stepping skip the accessors, and the namespace must
''' match the one peers use for this type.
''' </summary>
<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")> _
Public Class UnitSoftwareJobProperties2
    
    ''' <summary>
    ''' Fields back the properties one to one. Field names matter only to runtime formatters, while
    ''' XML element names come from the property names.
    ''' </summary>
    Private unitSoftwareJobIdField As String
    
    Private unitIdField As String
    
    Private unitNameField As String
    
    Private unitTypeField As UnitType
    
    Private unitNetAddressField As String
    
    Private softwareJobIdField As String
    
    Private softwareJobNameField As String
    
    Private softwareJobStateField As SoftwareJobState
    
    ''' <summary>
    ''' This defaults to 0 when never assigned and is still serialized, so 0 cannot mark an unset
    ''' order number. No range or uniqueness check is applied.
    ''' </summary>
    Private softwareJobOrderNumberField As Long
    
    Private softwarePackageIdField As String
    
    Private softwarePackageNameField As String
    
    Private softwarePackageVersionField As String
    
    ''' <summary>
    ''' This is typed SoftwarePackageClass, while the same-named softwarePackageType in
    ''' SoftwarePackageProperties2 uses SoftwarePackageType. Copying between the two records
    ''' therefore needs an explicit mapping rather than a plain assignment.
    ''' </summary>
    Private softwarePackageTypeField As SoftwarePackageClass
    
    Private softwarePackageProcedureIdField As String
    
    Private softwarePackageProcedureNameField As String
    
    ''' <summary>
    ''' The three Date properties are not checked against each other. For example, a
    ''' completionDateTime earlier than activationDateTime is accepted, and any never-assigned one
    ''' is written as DateTime.MinValue.
    ''' </summary>
    Private activationDateTimeField As System.DateTime
    
    Private creationDateTimeField As System.DateTime
    
    Private completionDateTimeField As System.DateTime
    
    Private softwareJobTypeField As SoftwareJobType
    
    Private orderedByField As String
    
    Private unitSoftwareJobStateField As UnitSoftwareJobState
    
    Private unitSoftwareJobRenewStateField As UnitSoftwareJobState
    
    Private unitSoftwareJobPermissionMaskField As SoftwareJobPermissionMask
    
    Private errorMessageField As String
    
    Private errorCodeField As Long
    
    Private userDefinedNameField As String
    
    Private commentField As String
    
    Private unitInstallationSoftwareJobIdField As String
    
    Private unitInstallationSoftwarePackageProcedureIdField As String
    
    Private unitInstallationSoftwarePackageProcedureNameField As String
    
    Private softwareJobTaskMaskField As UnitSoftwareJobTaskMask
    
    Private percentSentField As Long
    
    Private softwarePackagingTypeField As SoftwarePackagingType
    
    Private userParamsField As String
    
    Private unitHostUUIDField As String
    
    Private formatField As PackageFormat
    
    ''' <summary>
    ''' With IsNullable, Nothing goes out as &lt;unitSoftwareJobId xsi:nil="true" /&gt; and comes
    ''' back as Nothing, while String.Empty gives &lt;unitSoftwareJobId /&gt; and comes back empty.
    ''' This lets callers tell a missing id from a blank one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property unitSoftwareJobId() As String
        Get
            Return Me.unitSoftwareJobIdField
        End Get
        Set
            Me.unitSoftwareJobIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property unitId() As String
        Get
            Return Me.unitIdField
        End Get
        Set
            Me.unitIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property unitName() As String
        Get
            Return Me.unitNameField
        End Get
        Set
            Me.unitNameField = value
        End Set
    End Property
    
    Public Property unitType() As UnitType
        Get
            Return Me.unitTypeField
        End Get
        Set
            Me.unitTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property unitNetAddress() As String
        Get
            Return Me.unitNetAddressField
        End Get
        Set
            Me.unitNetAddressField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property softwareJobId() As String
        Get
            Return Me.softwareJobIdField
        End Get
        Set
            Me.softwareJobIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property softwareJobName() As String
        Get
            Return Me.softwareJobNameField
        End Get
        Set
            Me.softwareJobNameField = value
        End Set
    End Property
    
    Public Property softwareJobState() As SoftwareJobState
        Get
            Return Me.softwareJobStateField
        End Get
        Set
            Me.softwareJobStateField = value
        End Set
    End Property
    
    Public Property softwareJobOrderNumber() As Long
        Get
            Return Me.softwareJobOrderNumberField
        End Get
        Set
            Me.softwareJobOrderNumberField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property softwarePackageId() As String
        Get
            Return Me.softwarePackageIdField
        End Get
        Set
            Me.softwarePackageIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property softwarePackageName() As String
        Get
            Return Me.softwarePackageNameField
        End Get
        Set
            Me.softwarePackageNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property softwarePackageVersion() As String
        Get
            Return Me.softwarePackageVersionField
        End Get
        Set
            Me.softwarePackageVersionField = value
        End Set
    End Property
    
    Public Property softwarePackageType() As SoftwarePackageClass
        Get
            Return Me.softwarePackageTypeField
        End Get
        Set
            Me.softwarePackageTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property softwarePackageProcedureId() As String
        Get
            Return Me.softwarePackageProcedureIdField
        End Get
        Set
            Me.softwarePackageProcedureIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property softwarePackageProcedureName() As String
        Get
            Return Me.softwarePackageProcedureNameField
        End Get
        Set
            Me.softwarePackageProcedureNameField = value
        End Set
    End Property
    
    Public Property activationDateTime() As Date
        Get
            Return Me.activationDateTimeField
        End Get
        Set
            Me.activationDateTimeField = value
        End Set
    End Property
    
    Public Property creationDateTime() As Date
        Get
            Return Me.creationDateTimeField
        End Get
        Set
            Me.creationDateTimeField = value
        End Set
    End Property
    
    Public Property completionDateTime() As Date
        Get
            Return Me.completionDateTimeField
        End Get
        Set
            Me.completionDateTimeField = value
        End Set
    End Property
    
    Public Property softwareJobType() As SoftwareJobType
        Get
            Return Me.softwareJobTypeField
        End Get
        Set
            Me.softwareJobTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property orderedBy() As String
        Get
            Return Me.orderedByField
        End Get
        Set
            Me.orderedByField = value
        End Set
    End Property
    
    ''' <summary>
    ''' unitSoftwareJobState and unitSoftwareJobRenewState share the UnitSoftwareJobState type but
    ''' are separate fields. Both are independent of softwareJobState above, so assigning one never
    ''' changes the others.
    ''' </summary>
    Public Property unitSoftwareJobState() As UnitSoftwareJobState
        Get
            Return Me.unitSoftwareJobStateField
        End Get
        Set
            Me.unitSoftwareJobStateField = value
        End Set
    End Property
    
    Public Property unitSoftwareJobRenewState() As UnitSoftwareJobState
        Get
            Return Me.unitSoftwareJobRenewStateField
        End Get
        Set
            Me.unitSoftwareJobRenewStateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is the only non-string property marked IsNullable, so a Nothing mask is written as a
    ''' nil element instead of being dropped. The serializer accepts IsNullable only for reference
    ''' types, so turning SoftwareJobPermissionMask into a value type would make serializer
    ''' construction fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property unitSoftwareJobPermissionMask() As SoftwareJobPermissionMask
        Get
            Return Me.unitSoftwareJobPermissionMaskField
        End Get
        Set
            Me.unitSoftwareJobPermissionMaskField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property errorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            Me.errorMessageField = value
        End Set
    End Property
    
    ''' <summary>
    ''' errorCode and errorMessage are set independently, so a record may carry a message with code
    ''' 0, or a code with a Nothing message. errorCode is always written, as 0 when never assigned.
    ''' </summary>
    Public Property errorCode() As Long
        Get
            Return Me.errorCodeField
        End Get
        Set
            Me.errorCodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property userDefinedName() As String
        Get
            Return Me.userDefinedNameField
        End Get
        Set
            Me.userDefinedNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property comment() As String
        Get
            Return Me.commentField
        End Get
        Set
            Me.commentField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The three unitInstallation values are stored apart from softwareJobId and the
    ''' softwarePackageProcedure pair. Nothing links or validates them against those, and each
    ''' becomes nil in XML when Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property unitInstallationSoftwareJobId() As String
        Get
            Return Me.unitInstallationSoftwareJobIdField
        End Get
        Set
            Me.unitInstallationSoftwareJobIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property unitInstallationSoftwarePackageProcedureId() As String
        Get
            Return Me.unitInstallationSoftwarePackageProcedureIdField
        End Get
        Set
            Me.unitInstallationSoftwarePackageProcedureIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property unitInstallationSoftwarePackageProcedureName() As String
        Get
            Return Me.unitInstallationSoftwarePackageProcedureNameField
        End Get
        Set
            Me.unitInstallationSoftwarePackageProcedureNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This has no IsNullable attribute, so unlike the permission mask above it is never written as
    ''' a nil element.
    ''' </summary>
    Public Property softwareJobTaskMask() As UnitSoftwareJobTaskMask
        Get
            Return Me.softwareJobTaskMaskField
        End Get
        Set
            Me.softwareJobTaskMaskField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is stored as a Long with no bounds check, so values below 0 or above 100 pass through
    ''' unchanged. A never-assigned value is sent as 0, the same as an explicit 0.
    ''' </summary>
    Public Property percentSent() As Long
        Get
            Return Me.percentSentField
        End Get
        Set
            Me.percentSentField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This uses the same SoftwarePackagingType as packageType in SoftwarePackageProperties2, but
    ''' under a different name. The element is therefore softwarePackagingType here and packageType
    ''' there.
    ''' </summary>
    Public Property softwarePackagingType() As SoftwarePackagingType
        Get
            Return Me.softwarePackagingTypeField
        End Get
        Set
            Me.softwarePackagingTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is kept as one opaque string with no parsing or format check, so whatever text is
    ''' assigned is sent as is, and Nothing becomes nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property userParams() As String
        Get
            Return Me.userParamsField
        End Get
        Set
            Me.userParamsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> _
    Public Property unitHostUUID() As String
        Get
            Return Me.unitHostUUIDField
        End Get
        Set
            Me.unitHostUUIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' format uses the same PackageFormat type and element name as in SoftwarePackageProperties2,
    ''' so the two records agree on this value's XML form.
    ''' </summary>
    Public Property format() As PackageFormat
        Get
            Return Me.formatField
        End Get
        Set
            Me.formatField = value
        End Set
    End Property
End Class
