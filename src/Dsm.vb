' Holds data classes for an XML web service namespace: plain types whose public properties the
' XmlSerializer maps one to one onto elements, with no logic beyond storing and returning values.
' The Create classes carry request values for a software package procedure or a unit group, and
' most of their optional values sit beside a Boolean flag that the caller sets separately. The
' other classes carry identifiers, labels, audit fields and nested objects describing a procedure,
' a unit group, an alert update or a point in time. Records nest through properties: procedure
' classes hold task, mask and boot mask objects, and UnitGroupProperties2 keeps its three
' timestamps as DateTime2 objects. Nothing validates or links values, so callers keep flags,
' values and ranges consistent themselves.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' XmlTypeAttribute places this type and its elements in the service namespace, which serialized
''' requests must match. Serializable allows runtime serialization of the private fields.
''' DebuggerStepThrough makes the debugger step over every accessor in the class, so breakpoints
''' inside these getters and setters are not hit by stepping.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class CreateSoftwarePackageProcedureProperties5

    ''' <summary>
    ''' The XmlSerializer ignores private backing fields like this one and reads and writes only the
    ''' public properties below, while Serializable runtime serialization copies these fields
    ''' instead. Renaming a field therefore affects only the second path.
    ''' </summary>
    Private softwarePackageProcedureNameField As String

    ''' <summary>
    ''' This field holds an object reference that stays Nothing until a caller assigns one. Because
    ''' the property has no IsNullable flag, a Nothing task is left out of the XML entirely.
    ''' </summary>
    Private softwarePackageProcedureTaskField As SoftwarePackageProcedureTask

    ''' <summary>
    ''' This value type has no Supplied companion and cannot be Nothing, so it is written on every
    ''' serialization. It goes out as 0 when never set.
    ''' </summary>
    Private softwarePackageProcedureTypeField As Integer

    Private commentField As String

    ''' <summary>
    ''' This flag is independent of commentField, and neither setter touches the other. Setting
    ''' comment while leaving this False still sends the text, with a False flag beside it.
    ''' </summary>
    Private commentSuppliedField As Boolean

    Private userSelectableField As Boolean

    Private userSelectableSuppliedField As Boolean

    ''' <summary>
    ''' The operating system type is a Long with no flag, so it is always sent. On deserialization a
    ''' missing element leaves it at 0.
    ''' </summary>
    Private operatingSystemTypeField As Long

    Private procToRunField As String

    Private subPathField As String

    Private subPathSuppliedField As Boolean

    Private softwarePackageVolumeIdField As String

    Private softwarePackageVolumeIdSuppliedField As Boolean

    Private parametersField As String

    Private parametersSuppliedField As Boolean

    ''' <summary>
    ''' The operation mask uses SoftwarePackageProcedureOperationMask5, whereas
    ''' CreateSoftwarePackageProcedureProperties4 types the same member as
    ''' SoftwarePackageProcedureOperationMask4, so mask objects cannot be shared between the two
    ''' request classes.
    ''' </summary>
    Private operationMaskField As SoftwarePackageProcedureOperationMask5

    Private operationMaskSuppliedField As Boolean

    Private bootBeforeMaskField As SoftwarePackageProcedureBootMask2

    Private bootBeforeMaskSuppliedField As Boolean

    Private bootAfterMaskField As SoftwarePackageProcedureBootMask2

    Private bootAfterMaskSuppliedField As Boolean

    ''' <summary>
    ''' Among the two Create procedure classes, only this one carries a management type mask pair.
    ''' </summary>
    Private managementTypeMaskField As SoftwarePackageProcedureManagementTypeMask

    Private managementTypeMaskSuppliedField As Boolean

    Private dependancyQueryIdField As String

    Private dependancyQueryIdSuppliedField As Boolean

    Private externalProcedureField As Boolean

    Private externalProcedureSuppliedField As Boolean

    ''' <summary>
    ''' With IsNullable True, a Nothing name is written as an empty element marked xsi:nil="true"
    ''' instead of being left out. The element is therefore present in every serialized request, and
    ''' it deserializes back to Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property softwarePackageProcedureName() As String
        Get
            Return Me.softwarePackageProcedureNameField
        End Get
        Set
            Me.softwarePackageProcedureNameField = value
        End Set
    End Property

    Public Property softwarePackageProcedureTask() As SoftwarePackageProcedureTask
        Get
            Return Me.softwarePackageProcedureTaskField
        End Get
        Set
            Me.softwarePackageProcedureTaskField = value
        End Set
    End Property

    ''' <summary>
    ''' The element is named softwarePackageProcedureType here but procedureType in
    ''' SoftwarePackageProcedureProperties5, so code copying values between the two classes maps
    ''' this member by hand.
    ''' </summary>
    Public Property softwarePackageProcedureType() As Integer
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
    ''' The XmlSerializer treats only a member ending in Specified as a presence switch. A member
    ''' ending in Supplied is serialized as an ordinary Boolean element, so it is always written, as
    ''' False when never set.
    ''' </summary>
    Public Property commentSupplied() As Boolean
        Get
            Return Me.commentSuppliedField
        End Get
        Set
            Me.commentSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' A Boolean cannot be Nothing, so an unset userSelectable and an explicit False look the same
    ''' on the wire. The separate userSelectableSupplied element is the only extra signal the class
    ''' carries.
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

    Public Property operatingSystemType() As Long
        Get
            Return Me.operatingSystemTypeField
        End Get
        Set
            Me.operatingSystemTypeField = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike subPath and parameters, procToRun has no Supplied companion. A Nothing value still
    ''' produces a nil element rather than no element.
    ''' </summary>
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
    Public Property subPath() As String
        Get
            Return Me.subPathField
        End Get
        Set
            Me.subPathField = value
        End Set
    End Property

    ''' <summary>
    ''' The setter stores the flag as given and never looks at subPath. For example, subPath set to
    ''' a path with this flag left False serializes both the path and False.
    ''' </summary>
    Public Property subPathSupplied() As Boolean
        Get
            Return Me.subPathSuppliedField
        End Get
        Set
            Me.subPathSuppliedField = value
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

    ''' <summary>
    ''' Setting softwarePackageVolumeId does not raise this flag. Callers that fill the id set the
    ''' flag in a separate step.
    ''' </summary>
    Public Property softwarePackageVolumeIdSupplied() As Boolean
        Get
            Return Me.softwarePackageVolumeIdSuppliedField
        End Get
        Set
            Me.softwarePackageVolumeIdSuppliedField = value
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
    ''' The parameters string and this flag can disagree in either direction. For instance, True
    ''' with a Nothing parameters value serializes a nil parameters element and True.
    ''' </summary>
    Public Property parametersSupplied() As Boolean
        Get
            Return Me.parametersSuppliedField
        End Get
        Set
            Me.parametersSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' Because the operation mask is an object, a Nothing value is omitted while
    ''' operationMaskSupplied is still written. Setting only the flag therefore sends True with no
    ''' mask element.
    ''' </summary>
    Public Property operationMask() As SoftwarePackageProcedureOperationMask5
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

    ''' <summary>
    ''' This property shares the type SoftwarePackageProcedureBootMask2 with bootAfterMask. The
    ''' setter stores the reference it receives, so assigning one instance to both makes later edits
    ''' to that instance appear in both.
    ''' </summary>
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
    ''' The management type mask goes out only when it is not Nothing, since the property has no
    ''' IsNullable flag.
    ''' </summary>
    Public Property managementTypeMask() As SoftwarePackageProcedureManagementTypeMask
        Get
            Return Me.managementTypeMaskField
        End Get
        Set
            Me.managementTypeMaskField = value
        End Set
    End Property

    Public Property managementTypeMaskSupplied() As Boolean
        Get
            Return Me.managementTypeMaskSuppliedField
        End Get
        Set
            Me.managementTypeMaskSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' The XML element takes the property name exactly as spelled, so renaming dependancyQueryId
    ''' changes the element the service receives.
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

    ''' <summary>
    ''' The external procedure value is always written as a Boolean. Callers who mean it as set pair
    ''' it with externalProcedureSupplied in the next property.
    ''' </summary>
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
End Class

''' <summary>
''' This class holds two independent Booleans, both always serialized. Nothing prevents both from
''' being True or both False.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SoftwarePackageProcedureManagementTypeMask

    Private sdField As Boolean

    Private smField As Boolean

    ''' <summary>
    ''' sd and sm are written as elements named exactly sd and sm, and each reads False until set.
    ''' </summary>
    Public Property sd() As Boolean
        Get
            Return Me.sdField
        End Get
        Set
            Me.sdField = value
        End Set
    End Property

    Public Property sm() As Boolean
        Get
            Return Me.smField
        End Get
        Set
            Me.smField = value
        End Set
    End Property
End Class

''' <summary>
''' This class has no Supplied flags at all. Every value-typed member is always written, and every
''' string is written either as text or as a nil element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SoftwarePackageProcedureProperties5

    ''' <summary>
    ''' The procedure id is stored as a string with no format check, so any text, including an empty
    ''' string, round-trips unchanged.
    ''' </summary>
    Private softwarePackageProcedureIdField As String

    Private softwarePackageProcedureNameField As String

    Private softwarePackageProcedureTaskField As SoftwarePackageProcedureTask

    Private procedureTypeField As Integer

    Private commentField As String

    Private userSelectableField As Boolean

    Private externalProcedureField As Boolean

    ''' <summary>
    ''' filedByField and activatedByField share the type SoftwarePackageProcedureFiledBy. Each
    ''' defaults to Nothing and is omitted from the XML while Nothing.
    ''' </summary>
    Private filedByField As SoftwarePackageProcedureFiledBy

    Private operatingSystemTypeField As Long

    Private subPathField As String

    Private procToRunField As String

    Private parametersField As String

    Private procedureRelationField As SoftwarePackageProcedureRelation

    Private activatedByField As SoftwarePackageProcedureFiledBy

    ''' <summary>
    ''' Date is a value type, so an unset activation time is DateTime.MinValue and is still
    ''' serialized as an xs:dateTime. A reader cannot tell an unset time from that minimum value.
    ''' </summary>
    Private activatedDateTimeField As Date

    Private softwarePackageIdField As String

    Private softwarePackageNameField As String

    Private softwarePackageVersionField As String

    ''' <summary>
    ''' The package state is an Integer with no range check, so any value is stored, and 0 goes out
    ''' when it is never set.
    ''' </summary>
    Private softwarePackageStateField As Integer

    Private softwarePackageVolumeIdField As String

    Private softwarePackageVolumeNameField As String

    Private operationMaskField As SoftwarePackageProcedureOperationMask5

    Private bootBeforeMaskField As SoftwarePackageProcedureBootMask2

    Private bootAfterMaskField As SoftwarePackageProcedureBootMask2

    Private dependancyQueryIdField As String

    Private managementTypeMaskField As SoftwarePackageProcedureManagementTypeMask

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property softwarePackageProcedureId() As String
        Get
            Return Me.softwarePackageProcedureIdField
        End Get
        Set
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

    Public Property softwarePackageProcedureTask() As SoftwarePackageProcedureTask
        Get
            Return Me.softwarePackageProcedureTaskField
        End Get
        Set
            Me.softwarePackageProcedureTaskField = value
        End Set
    End Property

    ''' <summary>
    ''' The same value travels as softwarePackageProcedureType in the Create classes. Only the
    ''' element name differs.
    ''' </summary>
    Public Property procedureType() As Integer
        Get
            Return Me.procedureTypeField
        End Get
        Set
            Me.procedureTypeField = value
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

    Public Property userSelectable() As Boolean
        Get
            Return Me.userSelectableField
        End Get
        Set
            Me.userSelectableField = value
        End Set
    End Property

    ''' <summary>
    ''' externalProcedure sits directly after userSelectable here but near the end of the Create
    ''' classes. Element order follows member order, so reordering properties reorders the emitted
    ''' XML.
    ''' </summary>
    Public Property externalProcedure() As Boolean
        Get
            Return Me.externalProcedureField
        End Get
        Set
            Me.externalProcedureField = value
        End Set
    End Property

    Public Property filedBy() As SoftwarePackageProcedureFiledBy
        Get
            Return Me.filedByField
        End Get
        Set
            Me.filedByField = value
        End Set
    End Property

    Public Property operatingSystemType() As Long
        Get
            Return Me.operatingSystemTypeField
        End Get
        Set
            Me.operatingSystemTypeField = value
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
    ''' The procedure relation is an object reference that is omitted when Nothing. It has no
    ''' counterpart in either Create class.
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
    ''' No time zone or kind is attached to this Date by the class. Whatever Kind the assigned value
    ''' carries decides how the serializer writes it.
    ''' </summary>
    Public Property activatedDateTime() As Date
        Get
            Return Me.activatedDateTimeField
        End Get
        Set
            Me.activatedDateTimeField = value
        End Set
    End Property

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

    ''' <summary>
    ''' This member is a plain Integer copied as given. No mapping to named states exists in this
    ''' class.
    ''' </summary>
    Public Property softwarePackageState() As Integer
        Get
            Return Me.softwarePackageStateField
        End Get
        Set
            Me.softwarePackageStateField = value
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

    ''' <summary>
    ''' Volume name appears only in this class. The Create classes carry just the volume id, so a
    ''' name cannot be sent back through them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property softwarePackageVolumeName() As String
        Get
            Return Me.softwarePackageVolumeNameField
        End Get
        Set
            Me.softwarePackageVolumeNameField = value
        End Set
    End Property

    Public Property operationMask() As SoftwarePackageProcedureOperationMask5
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
    ''' Here managementTypeMask follows dependancyQueryId, whereas
    ''' CreateSoftwarePackageProcedureProperties5 declares it before that member. The element order
    ''' of the two classes therefore differs.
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
''' This class has the same members as CreateSoftwarePackageProcedureProperties5 except that it
''' lacks the managementTypeMask pair and types operationMask as
''' SoftwarePackageProcedureOperationMask4. The two classes share no base type, so code filling both
''' repeats its assignments.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class CreateSoftwarePackageProcedureProperties4

    Private softwarePackageProcedureNameField As String

    Private softwarePackageProcedureTaskField As SoftwarePackageProcedureTask

    Private softwarePackageProcedureTypeField As Integer

    Private commentField As String

    Private commentSuppliedField As Boolean

    Private userSelectableField As Boolean

    Private userSelectableSuppliedField As Boolean

    Private operatingSystemTypeField As Long

    Private procToRunField As String

    Private subPathField As String

    Private subPathSuppliedField As Boolean

    Private softwarePackageVolumeIdField As String

    Private softwarePackageVolumeIdSuppliedField As Boolean

    Private parametersField As String

    Private parametersSuppliedField As Boolean

    ''' <summary>
    ''' The SoftwarePackageProcedureOperationMask4 type is what separates this mask from the one in
    ''' CreateSoftwarePackageProcedureProperties5. An instance of one mask type cannot be assigned
    ''' to the other's property.
    ''' </summary>
    Private operationMaskField As SoftwarePackageProcedureOperationMask4

    Private operationMaskSuppliedField As Boolean

    Private bootBeforeMaskField As SoftwarePackageProcedureBootMask2

    Private bootBeforeMaskSuppliedField As Boolean

    Private bootAfterMaskField As SoftwarePackageProcedureBootMask2

    Private bootAfterMaskSuppliedField As Boolean

    Private dependancyQueryIdField As String

    Private dependancyQueryIdSuppliedField As Boolean

    Private externalProcedureField As Boolean

    Private externalProcedureSuppliedField As Boolean

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property softwarePackageProcedureName() As String
        Get
            Return Me.softwarePackageProcedureNameField
        End Get
        Set
            Me.softwarePackageProcedureNameField = value
        End Set
    End Property

    Public Property softwarePackageProcedureTask() As SoftwarePackageProcedureTask
        Get
            Return Me.softwarePackageProcedureTaskField
        End Get
        Set
            Me.softwarePackageProcedureTaskField = value
        End Set
    End Property

    Public Property softwarePackageProcedureType() As Integer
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
    ''' This flag is always serialized, as False when never set. It is independent of the comment
    ''' text above it.
    ''' </summary>
    Public Property commentSupplied() As Boolean
        Get
            Return Me.commentSuppliedField
        End Get
        Set
            Me.commentSuppliedField = value
        End Set
    End Property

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

    Public Property operatingSystemType() As Long
        Get
            Return Me.operatingSystemTypeField
        End Get
        Set
            Me.operatingSystemTypeField = value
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
    ''' The operation mask is omitted from the XML when Nothing, even while operationMaskSupplied is
    ''' True.
    ''' </summary>
    Public Property operationMask() As SoftwarePackageProcedureOperationMask4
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
    ''' The element name is dependancyQueryId, spelled as in the other procedure classes, so the
    ''' same string id can be copied between them directly.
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

    Public Property externalProcedure() As Boolean
        Get
            Return Me.externalProcedureField
        End Get
        Set
            Me.externalProcedureField = value
        End Set
    End Property

    ''' <summary>
    ''' externalProcedureSupplied is the last element this class writes, after the dependency query
    ''' pair, matching the member order.
    ''' </summary>
    Public Property externalProcedureSupplied() As Boolean
        Get
            Return Me.externalProcedureSuppliedField
        End Get
        Set
            Me.externalProcedureSuppliedField = value
        End Set
    End Property
End Class

''' <summary>
''' This class holds four independent values, all written on serialization. No arithmetic here
''' combines timeInSeconds with offSet or dstEnabled, and no unit is fixed for either Long.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class DateTimeInfo

    Private timeInSecondsField As Long

    Private dstEnabledField As Boolean

    ''' <summary>
    ''' The offset is a Long that defaults to 0. It is stored apart from dstEnabled, so neither
    ''' value adjusts the other.
    ''' </summary>
    Private offSetField As Long

    Private timeZoneField As String

    Public Property timeInSeconds() As Long
        Get
            Return Me.timeInSecondsField
        End Get
        Set
            Me.timeInSecondsField = value
        End Set
    End Property

    Public Property dstEnabled() As Boolean
        Get
            Return Me.dstEnabledField
        End Get
        Set
            Me.dstEnabledField = value
        End Set
    End Property

    Public Property offSet() As Long
        Get
            Return Me.offSetField
        End Get
        Set
            Me.offSetField = value
        End Set
    End Property

    ''' <summary>
    ''' A Nothing time zone is sent as a nil element, so the element is present even when no zone
    ''' name is known.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property timeZone() As String
        Get
            Return Me.timeZoneField
        End Get
        Set
            Me.timeZoneField = value
        End Set
    End Property
End Class

''' <summary>
''' updateState and updateUserMessage are plain Booleans kept apart from alertState and userMessage.
''' Assigning a state or a message leaves its Boolean False unless the caller sets it too.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class UpdateAlertsProperties

    Private updateStateField As Boolean

    ''' <summary>
    ''' This flag is stored and serialized like any other Boolean. Nothing in the class reads it
    ''' together with updateState.
    ''' </summary>
    Private ignorePreviousStateField As Boolean

    Private alertStateField As ALERTSTATE

    Private updateUserMessageField As Boolean

    Private userMessageField As String

    Public Property updateState() As Boolean
        Get
            Return Me.updateStateField
        End Get
        Set
            Me.updateStateField = value
        End Set
    End Property

    Public Property ignorePreviousState() As Boolean
        Get
            Return Me.ignorePreviousStateField
        End Get
        Set
            Me.ignorePreviousStateField = value
        End Set
    End Property

    ''' <summary>
    ''' The alert state is stored exactly as assigned, and this class performs no transition checks
    ''' on it.
    ''' </summary>
    Public Property alertState() As ALERTSTATE
        Get
            Return Me.alertStateField
        End Get
        Set
            Me.alertStateField = value
        End Set
    End Property

    Public Property updateUserMessage() As Boolean
        Get
            Return Me.updateUserMessageField
        End Get
        Set
            Me.updateUserMessageField = value
        End Set
    End Property

    ''' <summary>
    ''' A Nothing message becomes a nil element. Combined with updateUserMessage set to True, that
    ''' sends an update flag beside a nil message.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property userMessage() As String
        Get
            Return Me.userMessageField
        End Get
        Set
            Me.userMessageField = value
        End Set
    End Property
End Class

''' <summary>
''' In this class, groupLabel is the only member without a Supplied flag, so it is sent in every
''' request, as nil when Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class CreateUnitGroupProperties3

    Private groupLabelField As String

    Private groupDescriptionField As String

    Private groupDescriptionSuppliedField As Boolean

    Private membersInheritPermissionsField As Boolean

    Private membersInheritPermissionsSuppliedField As Boolean

    Private queryUUIDField As String

    Private queryUUIDSuppliedField As Boolean

    Private engineNameField As String

    Private engineNameSuppliedField As Boolean

    ''' <summary>
    ''' The evaluation period is a Long defaulting to 0. Like the other values here, it is written
    ''' whether or not evaluationPeriodSupplied is set.
    ''' </summary>
    Private evaluationPeriodField As Long

    Private evaluationPeriodSuppliedField As Boolean

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property groupLabel() As String
        Get
            Return Me.groupLabelField
        End Get
        Set
            Me.groupLabelField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property groupDescription() As String
        Get
            Return Me.groupDescriptionField
        End Get
        Set
            Me.groupDescriptionField = value
        End Set
    End Property

    Public Property groupDescriptionSupplied() As Boolean
        Get
            Return Me.groupDescriptionSuppliedField
        End Get
        Set
            Me.groupDescriptionSuppliedField = value
        End Set
    End Property

    Public Property membersInheritPermissions() As Boolean
        Get
            Return Me.membersInheritPermissionsField
        End Get
        Set
            Me.membersInheritPermissionsField = value
        End Set
    End Property

    Public Property membersInheritPermissionsSupplied() As Boolean
        Get
            Return Me.membersInheritPermissionsSuppliedField
        End Get
        Set
            Me.membersInheritPermissionsSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property queryUUID() As String
        Get
            Return Me.queryUUIDField
        End Get
        Set
            Me.queryUUIDField = value
        End Set
    End Property

    Public Property queryUUIDSupplied() As Boolean
        Get
            Return Me.queryUUIDSuppliedField
        End Get
        Set
            Me.queryUUIDSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property engineName() As String
        Get
            Return Me.engineNameField
        End Get
        Set
            Me.engineNameField = value
        End Set
    End Property

    Public Property engineNameSupplied() As Boolean
        Get
            Return Me.engineNameSuppliedField
        End Get
        Set
            Me.engineNameSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' The element is named evaluationPeriod here, while UnitGroupProperties2 reports
    ''' evaluationFrequency, so copying between the two classes maps the names by hand.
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
End Class

''' <summary>
''' This class describes a group with ids, labels, audit users and three DateTime2 timestamps, and
''' it has no Supplied flags. Value members groupType, membersInheritPermissions and
''' evaluationFrequency are always written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class UnitGroupProperties2

    Private groupLabelField As String

    Private groupUuidField As String

    Private descriptionField As String

    Private domainUuidField As String

    Private groupTypeField As Integer

    Private creationUserField As String

    ''' <summary>
    ''' The three timestamp fields hold references to DateTime2 objects, each Nothing until
    ''' assigned. A single instance assigned to two of them is shared, not duplicated.
    ''' </summary>
    Private creationdateField As DateTime2

    Private lastUpdatedUserField As String

    Private lastUpdatedDateField As DateTime2

    Private membersInheritPermissionsField As Boolean

    Private queryUUIDField As String

    Private queryLabelField As String

    Private engineLabelField As String

    Private evaluationUUIDField As String

    Private engineDescriptionField As String

    Private evaluationFrequencyField As Long

    Private lastEvaluationDateTimeField As DateTime2

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property groupLabel() As String
        Get
            Return Me.groupLabelField
        End Get
        Set
            Me.groupLabelField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property groupUuid() As String
        Get
            Return Me.groupUuidField
        End Get
        Set
            Me.groupUuidField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property domainUuid() As String
        Get
            Return Me.domainUuidField
        End Get
        Set
            Me.domainUuidField = value
        End Set
    End Property

    ''' <summary>
    ''' groupType is an Integer stored as given, and it defaults to 0 when the element is absent on
    ''' read.
    ''' </summary>
    Public Property groupType() As Integer
        Get
            Return Me.groupTypeField
        End Get
        Set
            Me.groupTypeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property creationUser() As String
        Get
            Return Me.creationUserField
        End Get
        Set
            Me.creationUserField = value
        End Set
    End Property

    ''' <summary>
    ''' The element name is creationdate, all lower case after creation, unlike lastUpdatedDate.
    ''' Element names are case sensitive, so changing the casing changes the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property creationdate() As DateTime2
        Get
            Return Me.creationdateField
        End Get
        Set
            Me.creationdateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property lastUpdatedUser() As String
        Get
            Return Me.lastUpdatedUserField
        End Get
        Set
            Me.lastUpdatedUserField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property lastUpdatedDate() As DateTime2
        Get
            Return Me.lastUpdatedDateField
        End Get
        Set
            Me.lastUpdatedDateField = value
        End Set
    End Property

    ''' <summary>
    ''' The group's inherit-permissions value is always written here, unlike in
    ''' CreateUnitGroupProperties3, where it sits beside a Supplied flag.
    ''' </summary>
    Public Property membersInheritPermissions() As Boolean
        Get
            Return Me.membersInheritPermissionsField
        End Get
        Set
            Me.membersInheritPermissionsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property queryUUID() As String
        Get
            Return Me.queryUUIDField
        End Get
        Set
            Me.queryUUIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property queryLabel() As String
        Get
            Return Me.queryLabelField
        End Get
        Set
            Me.queryLabelField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property engineLabel() As String
        Get
            Return Me.engineLabelField
        End Get
        Set
            Me.engineLabelField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property evaluationUUID() As String
        Get
            Return Me.evaluationUUIDField
        End Get
        Set
            Me.evaluationUUIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property engineDescription() As String
        Get
            Return Me.engineDescriptionField
        End Get
        Set
            Me.engineDescriptionField = value
        End Set
    End Property

    ''' <summary>
    ''' Evaluation frequency is a Long with no stated unit in this class, and it is written as 0
    ''' when never set.
    ''' </summary>
    Public Property evaluationFrequency() As Long
        Get
            Return Me.evaluationFrequencyField
        End Get
        Set
            Me.evaluationFrequencyField = value
        End Set
    End Property

    ''' <summary>
    ''' With IsNullable True, a group that has never been evaluated can carry Nothing here, which is
    ''' sent as a nil element rather than as a DateTime2 of zeros.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>  _
    Public Property lastEvaluationDateTime() As DateTime2
        Get
            Return Me.lastEvaluationDateTimeField
        End Get
        Set
            Me.lastEvaluationDateTimeField = value
        End Set
    End Property
End Class

''' <summary>
''' DateTime2 holds six Integer components with no range checks and no conversion to Date. A month
''' of 13 or seconds of 75 is stored and serialized as given, and a new instance left unset writes
''' all zeros.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class DateTime2

    Private yearField As Integer

    Private monthField As Integer

    Private dayOfMonthField As Integer

    Private hourField As Integer

    Private minuteField As Integer

    ''' <summary>
    ''' The seconds field defaults to 0 like the others. No field holds fractions of a second or a
    ''' time zone.
    ''' </summary>
    Private secondsField As Integer

    Public Property year() As Integer
        Get
            Return Me.yearField
        End Get
        Set
            Me.yearField = value
        End Set
    End Property

    Public Property month() As Integer
        Get
            Return Me.monthField
        End Get
        Set
            Me.monthField = value
        End Set
    End Property

    Public Property dayOfMonth() As Integer
        Get
            Return Me.dayOfMonthField
        End Get
        Set
            Me.dayOfMonthField = value
        End Set
    End Property

    Public Property hour() As Integer
        Get
            Return Me.hourField
        End Get
        Set
            Me.hourField = value
        End Set
    End Property

    Public Property minute() As Integer
        Get
            Return Me.minuteField
        End Get
        Set
            Me.minuteField = value
        End Set
    End Property

    ''' <summary>
    ''' The element is named seconds, in the plural, unlike the singular hour and minute elements.
    ''' It follows the property name exactly.
    ''' </summary>
    Public Property seconds() As Integer
        Get
            Return Me.secondsField
        End Get
        Set
            Me.secondsField = value
        End Set
    End Property
End Class
