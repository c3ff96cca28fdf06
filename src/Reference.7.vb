' Defines five data classes that XmlSerializer writes to XML, and reads back from it, in one fixed
' namespace. They cover a software package procedure, the creation of one, a job order policy, a
' job order, and the set of job operation options. Every property passes straight through to a
' private backing field, with no validation, defaults or cross-field logic, so values reach the
' XML exactly as set. The two creation classes and the job order class pair each value with a
' Boolean ...Supplied property. That flag is serialized as its own element and is never set
' automatically, so callers must keep each value and its flag in step. SoftwareJobOperationMask is
' held by reference inside both job classes.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' Flat record of one procedure together with the package and volume it belongs to. Compared with
''' the creation shape, it also carries filedBy, procedureRelation, activatedBy, activatedDateTime,
''' the package name, version and type, and the volume name. It has no Supplied flags, so every
''' member is written whenever an instance is serialized. XmlType places the type in the service
''' namespace. Serializable also allows runtime serialization of the private fields, and
''' DebuggerStepThrough makes the debugger step over the accessors.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Class SoftwarePackageProcedureProperties2

    ''' <summary>
    ''' Backing store with one field per property below. String fields start as Nothing, and the
    ''' Boolean, Long and Date fields start at False, 0 and Date.MinValue until they are set.
    ''' </summary>
    Private softwarePackageProcedureIdField As String
    Private softwarePackageProcedureNameField As String
    Private softwarePackageProcedureTaskField As SoftwarePackageProcedureTask
    Private softwarePackageProcedureTypeField As SoftwarePackageProcedureType
    Private commentField As String
    Private userSelectableField As Boolean
    Private externalProcedureField As Boolean
    Private filedByField As SoftwarePackageProcedureFiledBy
    Private operatingSystemTypeField As Long
    Private subPathField As String
    Private procToRunField As String
    Private parametersField As String
    Private procedureRelationField As SoftwarePackageProcedureRelation
    Private activatedByField As SoftwarePackageProcedureFiledBy
    Private activatedDateTimeField As Date
    Private softwarePackageIdField As String
    Private softwarePackageNameField As String
    Private softwarePackageVersionField As String
    Private softwarePackageTypeField As SoftwarePackageType
    Private softwarePackageVolumeIdField As String
    Private softwarePackageVolumeNameField As String
    Private operationMaskField As SoftwarePackageProcedureOperationMask2
    Private bootBeforeMaskField As SoftwarePackageProcedureBootMask2
    Private bootAfterMaskField As SoftwarePackageProcedureBootMask2
    Private dependancyQueryIdField As String
    Private managementTypeMaskField As SoftwarePackageProcedureManagementTypeMask

    ''' <summary>
    ''' IsNullable makes XmlSerializer write a Nothing id as an element flagged xsi:nil instead of
    ''' leaving it out, and read such an element back as Nothing. The element name is taken from the
    ''' property name exactly, case included, so renaming the property renames the element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property softwarePackageProcedureId() As String
        Get
            Return Me.softwarePackageProcedureIdField
        End Get
        Set
            ' Setters run when XmlSerializer reads XML back into an object, so any check added to
            ' a setter in this class would also apply to incoming data, not only to values set by
            ' callers.
            Me.softwarePackageProcedureIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property softwarePackageProcedureName() As String
        Get
            Return Me.softwarePackageProcedureNameField
        End Get
        Set
            Me.softwarePackageProcedureNameField = value
        End Set
    End Property

    ''' <summary>
    ''' The task and type members accept any value of their types without checking it, and are
    ''' written under their own property names with default serializer settings.
    ''' </summary>
    Public Property softwarePackageProcedureTask() As SoftwarePackageProcedureTask
        Get
            Return Me.softwarePackageProcedureTaskField
        End Get
        Set
            Me.softwarePackageProcedureTaskField = value
        End Set
    End Property

    Public Property softwarePackageProcedureType() As SoftwarePackageProcedureType
        Get
            Return Me.softwarePackageProcedureTypeField
        End Get
        Set
            Me.softwarePackageProcedureTypeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property comment() As String
        Get
            Return Me.commentField
        End Get
        Set
            Me.commentField = value
        End Set
    End Property

    ''' <summary>
    ''' Boolean members have no IsNullable setting and cannot be Nothing, so an unset flag is always
    ''' written as false; this shape has no way to express that the value is unknown.
    ''' </summary>
    Public Property userSelectable() As Boolean
        Get
            Return Me.userSelectableField
        End Get
        Set
            Me.userSelectableField = value
        End Set
    End Property

    Public Property externalProcedure() As Boolean
        Get
            Return Me.externalProcedureField
        End Get
        Set
            Me.externalProcedureField = value
        End Set
    End Property

    ''' <summary>
    ''' filedBy and activatedBy share the SoftwarePackageProcedureFiledBy type but are separate
    ''' members, each set independently and written under its own element name.
    ''' </summary>
    Public Property filedBy() As SoftwarePackageProcedureFiledBy
        Get
            Return Me.filedByField
        End Get
        Set
            Me.filedByField = value
        End Set
    End Property

    ''' <summary>
    ''' operatingSystemType is carried as a raw 64-bit number rather than a named type. It is passed
    ''' through untouched, so any stored value reaches the XML, including 0 when it was never set.
    ''' </summary>
    Public Property operatingSystemType() As Long
        Get
            Return Me.operatingSystemTypeField
        End Get
        Set
            Me.operatingSystemTypeField = value
        End Set
    End Property

    ''' <summary>
    ''' subPath, procToRun and parameters are stored exactly as given, with no trimming, joining or
    ''' quoting in this class. Like the other strings, each is written with xsi:nil when it is
    ''' Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property subPath() As String
        Get
            Return Me.subPathField
        End Get
        Set
            Me.subPathField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property procToRun() As String
        Get
            Return Me.procToRunField
        End Get
        Set
            Me.procToRunField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property parameters() As String
        Get
            Return Me.parametersField
        End Get
        Set
            Me.parametersField = value
        End Set
    End Property

    ''' <summary>
    ''' procedureRelation is set and read like the other typed members; nothing here links it to the
    ''' package id or to any other procedure.
    ''' </summary>
    Public Property procedureRelation() As SoftwarePackageProcedureRelation
        Get
            Return Me.procedureRelationField
        End Get
        Set
            Me.procedureRelationField = value
        End Set
    End Property

    Public Property activatedBy() As SoftwarePackageProcedureFiledBy
        Get
            Return Me.activatedByField
        End Get
        Set
            Me.activatedByField = value
        End Set
    End Property

    ''' <summary>
    ''' Date is a value type, so an activation time that was never set is Date.MinValue rather than
    ''' Nothing and is still written. The Kind of the stored value decides whether XmlSerializer
    ''' adds a time-zone offset to the written text.
    ''' </summary>
    Public Property activatedDateTime() As Date
        Get
            Return Me.activatedDateTimeField
        End Get
        Set
            Me.activatedDateTimeField = value
        End Set
    End Property

    ''' <summary>
    ''' Package and volume identifiers, names and version travel alongside the procedure's own
    ''' fields, so one instance is self-contained. The class does not check that id, name and
    ''' version agree with each other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property softwarePackageId() As String
        Get
            Return Me.softwarePackageIdField
        End Get
        Set
            Me.softwarePackageIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property softwarePackageName() As String
        Get
            Return Me.softwarePackageNameField
        End Get
        Set
            Me.softwarePackageNameField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property softwarePackageVersion() As String
        Get
            Return Me.softwarePackageVersionField
        End Get
        Set
            Me.softwarePackageVersionField = value
        End Set
    End Property

    Public Property softwarePackageType() As SoftwarePackageType
        Get
            Return Me.softwarePackageTypeField
        End Get
        Set
            Me.softwarePackageTypeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property softwarePackageVolumeId() As String
        Get
            Return Me.softwarePackageVolumeIdField
        End Get
        Set
            Me.softwarePackageVolumeIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property softwarePackageVolumeName() As String
        Get
            Return Me.softwarePackageVolumeNameField
        End Get
        Set
            Me.softwarePackageVolumeNameField = value
        End Set
    End Property

    ''' <summary>
    ''' operationMask, bootBeforeMask and bootAfterMask each hold a value of the declared mask type.
    ''' The two boot masks share one type but are stored in separate fields and set independently.
    ''' </summary>
    Public Property operationMask() As SoftwarePackageProcedureOperationMask2
        Get
            Return Me.operationMaskField
        End Get
        Set
            Me.operationMaskField = value
        End Set
    End Property

    Public Property bootBeforeMask() As SoftwarePackageProcedureBootMask2
        Get
            Return Me.bootBeforeMaskField
        End Get
        Set
            Me.bootBeforeMaskField = value
        End Set
    End Property

    Public Property bootAfterMask() As SoftwarePackageProcedureBootMask2
        Get
            Return Me.bootAfterMaskField
        End Get
        Set
            Me.bootAfterMaskField = value
        End Set
    End Property

    ''' <summary>
    ''' The element name follows this exact spelling, dependancyQueryId. Changing the spelling would
    ''' change the written element, and an element with the old name would no longer be read into
    ''' this property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property dependancyQueryId() As String
        Get
            Return Me.dependancyQueryIdField
        End Get
        Set
            Me.dependancyQueryIdField = value
        End Set
    End Property

    ''' <summary>
    ''' managementTypeMask is the last member written for this shape; like the others, it is stored
    ''' as given with no check against the procedure type or task.
    ''' </summary>
    Public Property managementTypeMask() As SoftwarePackageProcedureManagementTypeMask
        Get
            Return Me.managementTypeMaskField
        End Get
        Set
            Me.managementTypeMaskField = value
        End Set
    End Property
End Class

''' <summary>
''' Input shape for creating a procedure, with seventeen values each paired with a Boolean
''' ...Supplied property. The flags are ordinary members, not XmlSerializer's ...Specified
''' convention, so each is written as its own element and does not stop its value from being
''' written. Nothing here sets a flag when its value changes. For example, setting comment but not
''' commentSupplied sends the comment text next to commentSupplied false.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateSoftwarePackageProcedureProperties2

    ''' <summary>
    ''' Fields come in value/flag pairs in the same order as the properties. Every flag starts
    ''' False, so a freshly built instance marks every value as not supplied.
    ''' </summary>
    Private softwarePackageIdField As String
    Private softwarePackageIdSuppliedField As Boolean
    Private softwarePackageProcedureNameField As String
    Private softwarePackageProcedureNameSuppliedField As Boolean
    Private softwarePackageProcedureTaskField As SoftwarePackageProcedureTask
    Private softwarePackageProcedureTaskSuppliedField As Boolean
    Private softwarePackageProcedureTypeField As SoftwarePackageProcedureType
    Private softwarePackageProcedureTypeSuppliedField As Boolean
    Private commentField As String
    Private commentSuppliedField As Boolean
    Private userSelectableField As Boolean
    Private userSelectableSuppliedField As Boolean
    Private externalProcedureField As Boolean
    Private externalProcedureSuppliedField As Boolean
    Private operatingSystemTypeField As Long
    Private operatingSystemTypeSuppliedField As Boolean
    Private subPathField As String
    Private subPathSuppliedField As Boolean
    Private procToRunField As String
    Private procToRunSuppliedField As Boolean
    Private parametersField As String
    Private parametersSuppliedField As Boolean
    Private softwarePackageVolumeIdField As String
    Private softwarePackageVolumeIdSuppliedField As Boolean
    Private operationMaskField As SoftwarePackageProcedureOperationMask2
    Private operationMaskSuppliedField As Boolean
    Private bootBeforeMaskField As SoftwarePackageProcedureBootMask2
    Private bootBeforeMaskSuppliedField As Boolean
    Private bootAfterMaskField As SoftwarePackageProcedureBootMask2
    Private bootAfterMaskSuppliedField As Boolean
    Private dependancyQueryIdField As String
    Private dependancyQueryIdSuppliedField As Boolean
    Private managementTypeMaskField As SoftwarePackageProcedureManagementTypeMask
    Private managementTypeMaskSuppliedField As Boolean

    ''' <summary>
    ''' Even when softwarePackageId is left as Nothing, the element is still written, flagged
    ''' xsi:nil. softwarePackageIdSupplied is written separately as whatever the caller set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property softwarePackageId() As String
        Get
            Return Me.softwarePackageIdField
        End Get
        Set
            Me.softwarePackageIdField = value
        End Set
    End Property

    ''' <summary>
    ''' Worked case: setting only softwarePackageId = "P1" leaves this False, so the message carries
    ''' softwarePackageId P1 together with softwarePackageIdSupplied false. The pair only agrees if
    ''' the caller also sets this to True.
    ''' </summary>
    Public Property softwarePackageIdSupplied() As Boolean
        Get
            Return Me.softwarePackageIdSuppliedField
        End Get
        Set
            Me.softwarePackageIdSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property softwarePackageProcedureName() As String
        Get
            Return Me.softwarePackageProcedureNameField
        End Get
        Set
            Me.softwarePackageProcedureNameField = value
        End Set
    End Property

    Public Property softwarePackageProcedureNameSupplied() As Boolean
        Get
            Return Me.softwarePackageProcedureNameSuppliedField
        End Get
        Set
            Me.softwarePackageProcedureNameSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' Typed members such as the task are written even when their Supplied flag is False, so the
    ''' presence of the element alone cannot show whether the caller chose the value.
    ''' </summary>
    Public Property softwarePackageProcedureTask() As SoftwarePackageProcedureTask
        Get
            Return Me.softwarePackageProcedureTaskField
        End Get
        Set
            Me.softwarePackageProcedureTaskField = value
        End Set
    End Property

    Public Property softwarePackageProcedureTaskSupplied() As Boolean
        Get
            Return Me.softwarePackageProcedureTaskSuppliedField
        End Get
        Set
            Me.softwarePackageProcedureTaskSuppliedField = value
        End Set
    End Property

    Public Property softwarePackageProcedureType() As SoftwarePackageProcedureType
        Get
            Return Me.softwarePackageProcedureTypeField
        End Get
        Set
            Me.softwarePackageProcedureTypeField = value
        End Set
    End Property

    Public Property softwarePackageProcedureTypeSupplied() As Boolean
        Get
            Return Me.softwarePackageProcedureTypeSuppliedField
        End Get
        Set
            Me.softwarePackageProcedureTypeSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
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
    ''' userSelectable and its flag are both Booleans, so all four combinations are possible. For
    ''' example, value True with flag False still writes userSelectable true next to
    ''' userSelectableSupplied false.
    ''' </summary>
    Public Property userSelectable() As Boolean
        Get
            Return Me.userSelectableField
        End Get
        Set
            Me.userSelectableField = value
        End Set
    End Property

    Public Property userSelectableSupplied() As Boolean
        Get
            Return Me.userSelectableSuppliedField
        End Get
        Set
            Me.userSelectableSuppliedField = value
        End Set
    End Property

    Public Property externalProcedure() As Boolean
        Get
            Return Me.externalProcedureField
        End Get
        Set
            Me.externalProcedureField = value
        End Set
    End Property

    Public Property externalProcedureSupplied() As Boolean
        Get
            Return Me.externalProcedureSuppliedField
        End Get
        Set
            Me.externalProcedureSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' operatingSystemType defaults to 0 and is written as 0 when untouched.
    ''' operatingSystemTypeSupplied is the only member here that separates an explicit 0 from the
    ''' default.
    ''' </summary>
    Public Property operatingSystemType() As Long
        Get
            Return Me.operatingSystemTypeField
        End Get
        Set
            Me.operatingSystemTypeField = value
        End Set
    End Property

    Public Property operatingSystemTypeSupplied() As Boolean
        Get
            Return Me.operatingSystemTypeSuppliedField
        End Get
        Set
            Me.operatingSystemTypeSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property subPath() As String
        Get
            Return Me.subPathField
        End Get
        Set
            Me.subPathField = value
        End Set
    End Property

    Public Property subPathSupplied() As Boolean
        Get
            Return Me.subPathSuppliedField
        End Get
        Set
            Me.subPathSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property procToRun() As String
        Get
            Return Me.procToRunField
        End Get
        Set
            Me.procToRunField = value
        End Set
    End Property

    Public Property procToRunSupplied() As Boolean
        Get
            Return Me.procToRunSuppliedField
        End Get
        Set
            Me.procToRunSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property parameters() As String
        Get
            Return Me.parametersField
        End Get
        Set
            Me.parametersField = value
        End Set
    End Property

    Public Property parametersSupplied() As Boolean
        Get
            Return Me.parametersSuppliedField
        End Get
        Set
            Me.parametersSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' This shape takes a volume id only; the volume name held by
    ''' SoftwarePackageProcedureProperties2 has no counterpart here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property softwarePackageVolumeId() As String
        Get
            Return Me.softwarePackageVolumeIdField
        End Get
        Set
            Me.softwarePackageVolumeIdField = value
        End Set
    End Property

    Public Property softwarePackageVolumeIdSupplied() As Boolean
        Get
            Return Me.softwarePackageVolumeIdSuppliedField
        End Get
        Set
            Me.softwarePackageVolumeIdSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' The operation mask is paired with operationMaskSupplied like every other member. Assigning a
    ''' mask does not mark it as supplied.
    ''' </summary>
    Public Property operationMask() As SoftwarePackageProcedureOperationMask2
        Get
            Return Me.operationMaskField
        End Get
        Set
            Me.operationMaskField = value
        End Set
    End Property

    Public Property operationMaskSupplied() As Boolean
        Get
            Return Me.operationMaskSuppliedField
        End Get
        Set
            Me.operationMaskSuppliedField = value
        End Set
    End Property

    Public Property bootBeforeMask() As SoftwarePackageProcedureBootMask2
        Get
            Return Me.bootBeforeMaskField
        End Get
        Set
            Me.bootBeforeMaskField = value
        End Set
    End Property

    Public Property bootBeforeMaskSupplied() As Boolean
        Get
            Return Me.bootBeforeMaskSuppliedField
        End Get
        Set
            Me.bootBeforeMaskSuppliedField = value
        End Set
    End Property

    Public Property bootAfterMask() As SoftwarePackageProcedureBootMask2
        Get
            Return Me.bootAfterMaskField
        End Get
        Set
            Me.bootAfterMaskField = value
        End Set
    End Property

    Public Property bootAfterMaskSupplied() As Boolean
        Get
            Return Me.bootAfterMaskSuppliedField
        End Get
        Set
            Me.bootAfterMaskSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' The spelling matches the member of the same name in SoftwarePackageProcedureProperties2.
    ''' Both classes must keep it identical for the element names to line up.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property dependancyQueryId() As String
        Get
            Return Me.dependancyQueryIdField
        End Get
        Set
            Me.dependancyQueryIdField = value
        End Set
    End Property

    Public Property dependancyQueryIdSupplied() As Boolean
        Get
            Return Me.dependancyQueryIdSuppliedField
        End Get
        Set
            Me.dependancyQueryIdSuppliedField = value
        End Set
    End Property

    Public Property managementTypeMask() As SoftwarePackageProcedureManagementTypeMask
        Get
            Return Me.managementTypeMaskField
        End Get
        Set
            Me.managementTypeMaskField = value
        End Set
    End Property

    ''' <summary>
    ''' Copying values from a SoftwarePackageProcedureProperties2 instance into this shape also
    ''' means setting each matching flag by hand, since that class carries no flags to copy.
    ''' </summary>
    Public Property managementTypeMaskSupplied() As Boolean
        Get
            Return Me.managementTypeMaskSuppliedField
        End Get
        Set
            Me.managementTypeMaskSuppliedField = value
        End Set
    End Property
End Class

''' <summary>
''' Options for creating a job order policy: ten values, each with a ...Supplied flag, following the
''' same unlinked value/flag pattern as the procedure creation shape. The operation mask is a
''' SoftwareJobOperationMask object held by reference, and both boot masks use the
''' SoftwareJobBootMask3 type.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CreateSoftwareJobOrderPolicyProperties3

    ''' <summary>
    ''' Value/flag field pairs in property order. Every flag starts False, and the operation mask
    ''' field starts as Nothing because SoftwareJobOperationMask is a class.
    ''' </summary>
    Private timeoutHoursField As Long
    Private timeoutHoursSuppliedField As Boolean
    Private startWhenField As SoftwareJobStartupTime
    Private startWhenSuppliedField As Boolean
    Private jobNameField As String
    Private jobNameSuppliedField As Boolean
    Private userMessageField As String
    Private userMessageSuppliedField As Boolean
    Private bootBeforeMaskField As SoftwareJobBootMask3
    Private bootBeforeMaskSuppliedField As Boolean
    Private bootAfterMaskField As SoftwareJobBootMask3
    Private bootAfterMaskSuppliedField As Boolean
    Private operationMaskField As SoftwareJobOperationMask
    Private operationMaskSuppliedField As Boolean
    Private userParametersField As String
    Private userParametersSuppliedField As Boolean
    Private promptTimeoutHoursField As Long
    Private promptTimeoutHoursSuppliedField As Boolean
    Private deliveryCalendarField As String
    Private deliveryCalendarSuppliedField As Boolean

    ''' <summary>
    ''' timeoutHours uses a lowercase o here, while SoftwareJobOrderProperties3 uses timeOutHours.
    ''' XML element names are case-sensitive, so the two classes write different element names for
    ''' these values.
    ''' </summary>
    Public Property timeoutHours() As Long
        Get
            Return Me.timeoutHoursField
        End Get
        Set
            Me.timeoutHoursField = value
        End Set
    End Property

    Public Property timeoutHoursSupplied() As Boolean
        Get
            Return Me.timeoutHoursSuppliedField
        End Get
        Set
            Me.timeoutHoursSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' startWhen is stored as given; neither it nor startWhenSupplied is checked against the
    ''' timeout values or the delivery calendar.
    ''' </summary>
    Public Property startWhen() As SoftwareJobStartupTime
        Get
            Return Me.startWhenField
        End Get
        Set
            Me.startWhenField = value
        End Set
    End Property

    Public Property startWhenSupplied() As Boolean
        Get
            Return Me.startWhenSuppliedField
        End Get
        Set
            Me.startWhenSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' jobName is nillable, so a Nothing name is written with xsi:nil while jobNameSupplied is
    ''' written on its own.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property jobName() As String
        Get
            Return Me.jobNameField
        End Get
        Set
            Me.jobNameField = value
        End Set
    End Property

    Public Property jobNameSupplied() As Boolean
        Get
            Return Me.jobNameSuppliedField
        End Get
        Set
            Me.jobNameSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property userMessage() As String
        Get
            Return Me.userMessageField
        End Get
        Set
            Me.userMessageField = value
        End Set
    End Property

    Public Property userMessageSupplied() As Boolean
        Get
            Return Me.userMessageSuppliedField
        End Get
        Set
            Me.userMessageSuppliedField = value
        End Set
    End Property

    Public Property bootBeforeMask() As SoftwareJobBootMask3
        Get
            Return Me.bootBeforeMaskField
        End Get
        Set
            Me.bootBeforeMaskField = value
        End Set
    End Property

    Public Property bootBeforeMaskSupplied() As Boolean
        Get
            Return Me.bootBeforeMaskSuppliedField
        End Get
        Set
            Me.bootBeforeMaskSuppliedField = value
        End Set
    End Property

    Public Property bootAfterMask() As SoftwareJobBootMask3
        Get
            Return Me.bootAfterMaskField
        End Get
        Set
            Me.bootAfterMaskField = value
        End Set
    End Property

    Public Property bootAfterMaskSupplied() As Boolean
        Get
            Return Me.bootAfterMaskSuppliedField
        End Get
        Set
            Me.bootAfterMaskSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' operationMask starts as Nothing, and with no IsNullable setting XmlSerializer leaves its
    ''' element out entirely while it is Nothing. operationMaskSupplied is still written regardless
    ''' of that.
    ''' </summary>
    Public Property operationMask() As SoftwareJobOperationMask
        Get
            Return Me.operationMaskField
        End Get
        Set
            Me.operationMaskField = value
        End Set
    End Property

    Public Property operationMaskSupplied() As Boolean
        Get
            Return Me.operationMaskSuppliedField
        End Get
        Set
            Me.operationMaskSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property userParameters() As String
        Get
            Return Me.userParametersField
        End Get
        Set
            Me.userParametersField = value
        End Set
    End Property

    Public Property userParametersSupplied() As Boolean
        Get
            Return Me.userParametersSuppliedField
        End Get
        Set
            Me.userParametersSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' promptTimeoutHours and timeoutHours are independent Longs with no range check, so negative
    ''' or very large values pass through unchanged.
    ''' </summary>
    Public Property promptTimeoutHours() As Long
        Get
            Return Me.promptTimeoutHoursField
        End Get
        Set
            Me.promptTimeoutHoursField = value
        End Set
    End Property

    Public Property promptTimeoutHoursSupplied() As Boolean
        Get
            Return Me.promptTimeoutHoursSuppliedField
        End Get
        Set
            Me.promptTimeoutHoursSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' deliveryCalendar is a free string that this class neither validates nor resolves; a Nothing
    ''' value is written with xsi:nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property deliveryCalendar() As String
        Get
            Return Me.deliveryCalendarField
        End Get
        Set
            Me.deliveryCalendarField = value
        End Set
    End Property

    Public Property deliveryCalendarSupplied() As Boolean
        Get
            Return Me.deliveryCalendarSuppliedField
        End Get
        Set
            Me.deliveryCalendarSuppliedField = value
        End Set
    End Property
End Class

''' <summary>
''' Twelve independent on/off options for a software job, written as twelve Boolean child elements
''' inside the operationMask element of whichever job shape holds it. Each option is a separate
''' Boolean rather than a bit in a number, so there is no numeric mask to compute. No rule here
''' relates one option to another.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SoftwareJobOperationMask

    ''' <summary>
    ''' All twelve start False, so a freshly constructed mask serializes as twelve false elements.
    ''' That differs from leaving the owning operationMask as Nothing, in which case the element is
    ''' omitted.
    ''' </summary>
    Private offlineField As Boolean
    Private promptField As Boolean
    Private calendarControlField As Boolean
    Private shieldField As Boolean
    Private noPromptCancelField As Boolean
    Private rerunField As Boolean
    Private execPromptTimeoutField As Boolean
    Private resolveQueryGroupsField As Boolean
    Private autoDeliverItemField As Boolean
    Private defaultItemProcField As Boolean
    Private renewFailedOnlyField As Boolean
    Private runAtShutdownField As Boolean

    Public Property offline() As Boolean
        Get
            Return Me.offlineField
        End Get
        Set
            Me.offlineField = value
        End Set
    End Property

    ''' <summary>
    ''' prompt, noPromptCancel and execPromptTimeout are stored separately; setting one never
    ''' changes another.
    ''' </summary>
    Public Property prompt() As Boolean
        Get
            Return Me.promptField
        End Get
        Set
            Me.promptField = value
        End Set
    End Property

    Public Property calendarControl() As Boolean
        Get
            Return Me.calendarControlField
        End Get
        Set
            Me.calendarControlField = value
        End Set
    End Property

    Public Property shield() As Boolean
        Get
            Return Me.shieldField
        End Get
        Set
            Me.shieldField = value
        End Set
    End Property

    Public Property noPromptCancel() As Boolean
        Get
            Return Me.noPromptCancelField
        End Get
        Set
            Me.noPromptCancelField = value
        End Set
    End Property

    Public Property rerun() As Boolean
        Get
            Return Me.rerunField
        End Get
        Set
            Me.rerunField = value
        End Set
    End Property

    ''' <summary>
    ''' This Boolean is separate from the promptTimeoutHours count on the job shapes, and this class
    ''' neither reads nor checks that count.
    ''' </summary>
    Public Property execPromptTimeout() As Boolean
        Get
            Return Me.execPromptTimeoutField
        End Get
        Set
            Me.execPromptTimeoutField = value
        End Set
    End Property

    Public Property resolveQueryGroups() As Boolean
        Get
            Return Me.resolveQueryGroupsField
        End Get
        Set
            Me.resolveQueryGroupsField = value
        End Set
    End Property

    Public Property autoDeliverItem() As Boolean
        Get
            Return Me.autoDeliverItemField
        End Get
        Set
            Me.autoDeliverItemField = value
        End Set
    End Property

    Public Property defaultItemProc() As Boolean
        Get
            Return Me.defaultItemProcField
        End Get
        Set
            Me.defaultItemProcField = value
        End Set
    End Property

    ''' <summary>
    ''' renewFailedOnly and rerun are independent fields; setting renewFailedOnly does not turn
    ''' rerun on.
    ''' </summary>
    Public Property renewFailedOnly() As Boolean
        Get
            Return Me.renewFailedOnlyField
        End Get
        Set
            Me.renewFailedOnlyField = value
        End Set
    End Property

    ''' <summary>
    ''' Mask objects are references, so assigning one instance to two job shapes and then changing
    ''' runAtShutdown changes what both will serialize.
    ''' </summary>
    Public Property runAtShutdown() As Boolean
        Get
            Return Me.runAtShutdownField
        End Get
        Set
            Me.runAtShutdownField = value
        End Set
    End Property
End Class

''' <summary>
''' Job order shape with the same ten value/flag pairs as the policy creation shape, plus
''' executionDate, orderNumber and deliveryDateTime, each with its own Supplied flag. It spells the
''' timeout member timeOutHours where the policy shape uses timeoutHours.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SoftwareJobOrderProperties3

    ''' <summary>
    ''' Thirteen value/flag field pairs in property order, with every flag starting False. The two
    ''' Date fields start at Date.MinValue, and orderNumberField starts at 0.
    ''' </summary>
    Private executionDateField As Date
    Private executionDateSuppliedField As Boolean
    Private timeOutHoursField As Long
    Private timeOutHoursSuppliedField As Boolean
    Private startWhenField As SoftwareJobStartupTime
    Private startWhenSuppliedField As Boolean
    Private jobNameField As String
    Private jobNameSuppliedField As Boolean
    Private userMessageField As String
    Private userMessageSuppliedField As Boolean
    Private bootBeforeMaskField As SoftwareJobBootMask3
    Private bootBeforeMaskSuppliedField As Boolean
    Private bootAfterMaskField As SoftwareJobBootMask3
    Private bootAfterMaskSuppliedField As Boolean
    Private operationMaskField As SoftwareJobOperationMask
    Private operationMaskSuppliedField As Boolean
    Private userParametersField As String
    Private userParametersSuppliedField As Boolean
    Private orderNumberField As Long
    Private orderNumberSuppliedField As Boolean
    Private promptTimeoutHoursField As Long
    Private promptTimeoutHoursSuppliedField As Boolean
    Private deliveryCalendarField As String
    Private deliveryCalendarSuppliedField As Boolean
    Private deliveryDateTimeField As Date
    Private deliveryDateTimeSuppliedField As Boolean

    ''' <summary>
    ''' executionDate is a value type, so when unset it is Date.MinValue and is still written. Only
    ''' executionDateSupplied separates a chosen date from that default, and the Kind of the stored
    ''' value controls any offset in the written text.
    ''' </summary>
    Public Property executionDate() As Date
        Get
            Return Me.executionDateField
        End Get
        Set
            Me.executionDateField = value
        End Set
    End Property

    Public Property executionDateSupplied() As Boolean
        Get
            Return Me.executionDateSuppliedField
        End Get
        Set
            Me.executionDateSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' timeOutHours keeps the capital O, so its element name differs from the policy shape's
    ''' timeoutHours; copying between the two shapes has to be done member by member.
    ''' </summary>
    Public Property timeOutHours() As Long
        Get
            Return Me.timeOutHoursField
        End Get
        Set
            Me.timeOutHoursField = value
        End Set
    End Property

    Public Property timeOutHoursSupplied() As Boolean
        Get
            Return Me.timeOutHoursSuppliedField
        End Get
        Set
            Me.timeOutHoursSuppliedField = value
        End Set
    End Property

    Public Property startWhen() As SoftwareJobStartupTime
        Get
            Return Me.startWhenField
        End Get
        Set
            Me.startWhenField = value
        End Set
    End Property

    Public Property startWhenSupplied() As Boolean
        Get
            Return Me.startWhenSuppliedField
        End Get
        Set
            Me.startWhenSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property jobName() As String
        Get
            Return Me.jobNameField
        End Get
        Set
            Me.jobNameField = value
        End Set
    End Property

    Public Property jobNameSupplied() As Boolean
        Get
            Return Me.jobNameSuppliedField
        End Get
        Set
            Me.jobNameSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property userMessage() As String
        Get
            Return Me.userMessageField
        End Get
        Set
            Me.userMessageField = value
        End Set
    End Property

    Public Property userMessageSupplied() As Boolean
        Get
            Return Me.userMessageSuppliedField
        End Get
        Set
            Me.userMessageSuppliedField = value
        End Set
    End Property

    Public Property bootBeforeMask() As SoftwareJobBootMask3
        Get
            Return Me.bootBeforeMaskField
        End Get
        Set
            Me.bootBeforeMaskField = value
        End Set
    End Property

    Public Property bootBeforeMaskSupplied() As Boolean
        Get
            Return Me.bootBeforeMaskSuppliedField
        End Get
        Set
            Me.bootBeforeMaskSuppliedField = value
        End Set
    End Property

    Public Property bootAfterMask() As SoftwareJobBootMask3
        Get
            Return Me.bootAfterMaskField
        End Get
        Set
            Me.bootAfterMaskField = value
        End Set
    End Property

    Public Property bootAfterMaskSupplied() As Boolean
        Get
            Return Me.bootAfterMaskSuppliedField
        End Get
        Set
            Me.bootAfterMaskSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' The same SoftwareJobOperationMask class as in the policy shape. A Nothing mask omits the
    ''' element, and a shared instance carries changes into every holder.
    ''' </summary>
    Public Property operationMask() As SoftwareJobOperationMask
        Get
            Return Me.operationMaskField
        End Get
        Set
            Me.operationMaskField = value
        End Set
    End Property

    Public Property operationMaskSupplied() As Boolean
        Get
            Return Me.operationMaskSuppliedField
        End Get
        Set
            Me.operationMaskSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property userParameters() As String
        Get
            Return Me.userParametersField
        End Get
        Set
            Me.userParametersField = value
        End Set
    End Property

    Public Property userParametersSupplied() As Boolean
        Get
            Return Me.userParametersSuppliedField
        End Get
        Set
            Me.userParametersSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' orderNumber is a Long with no checks and is 0 when unset; only orderNumberSupplied shows
    ''' whether 0 was meant.
    ''' </summary>
    Public Property orderNumber() As Long
        Get
            Return Me.orderNumberField
        End Get
        Set
            Me.orderNumberField = value
        End Set
    End Property

    Public Property orderNumberSupplied() As Boolean
        Get
            Return Me.orderNumberSuppliedField
        End Get
        Set
            Me.orderNumberSuppliedField = value
        End Set
    End Property

    Public Property promptTimeoutHours() As Long
        Get
            Return Me.promptTimeoutHoursField
        End Get
        Set
            Me.promptTimeoutHoursField = value
        End Set
    End Property

    Public Property promptTimeoutHoursSupplied() As Boolean
        Get
            Return Me.promptTimeoutHoursSuppliedField
        End Get
        Set
            Me.promptTimeoutHoursSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property deliveryCalendar() As String
        Get
            Return Me.deliveryCalendarField
        End Get
        Set
            Me.deliveryCalendarField = value
        End Set
    End Property

    Public Property deliveryCalendarSupplied() As Boolean
        Get
            Return Me.deliveryCalendarSuppliedField
        End Get
        Set
            Me.deliveryCalendarSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' A delivery calendar name and a delivery date and time can both be set at once; this class
    ''' keeps them independent and does not choose between them.
    ''' </summary>
    Public Property deliveryDateTime() As Date
        Get
            Return Me.deliveryDateTimeField
        End Get
        Set
            Me.deliveryDateTimeField = value
        End Set
    End Property

    ''' <summary>
    ''' Last flag of the shape. Like the others, it must be set to True by hand for the receiver to
    ''' see deliveryDateTime marked as supplied.
    ''' </summary>
    Public Property deliveryDateTimeSupplied() As Boolean
        Get
            Return Me.deliveryDateTimeSuppliedField
        End Get
        Set
            Me.deliveryDateTimeSuppliedField = value
        End Set
    End Property
End Class
