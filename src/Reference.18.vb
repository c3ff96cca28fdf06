' Holds plain data classes that carry the properties of unit software jobs, software job orders
' and unit inventory items, groups and components, mapped to XML in one fixed namespace URN. Each
' class keeps its state in private fields and exposes it through public read/write properties. The
' serializer reads and writes those properties, so property names become element names. Most
' classes come in pairs: a Properties class holding values and a matching Required class holding
' one Boolean per value. SoftwareJobOrderProperties instead pairs each value with a Supplied flag
' inside the same class. No member checks, converts or links values; every accessor only stores or
' returns its field.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Xml.Serialization

''' <summary>
''' These attributes apply to UnitSoftwareJobProperties; each later class repeats the same set.
''' XmlTypeAttribute puts the type's XML elements in the namespace URN shown, so changing it breaks
''' matching with the other side's schema. SerializableAttribute allows runtime serialization of the
''' private fields. DebuggerStepThroughAttribute makes the debugger step over these accessors.
''' DesignerCategoryAttribute("code") makes the designer open the file in code view. No constructor
''' is declared, so the implicit public parameterless one is used, and the XML serializer needs that
''' constructor to create instances.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute()>  _
Public Class UnitSoftwareJobProperties

    ''' <summary>
    ''' UnitSoftwareJobProperties keeps 35 private fields, each backing the public property of the
    ''' same name minus the Field suffix. The XML serializer ignores private fields and works
    ''' through the public properties, so property names, not field names, set the element names.
    ''' Renaming a field is safe for XML but changes the field data written by runtime
    ''' serialization.
    ''' </summary>
    Private unitSoftwareJobIdField As String

    Private unitIdField As String

    Private unitNameField As String

    ''' <summary>
    ''' Enum-typed value with no XmlElementAttribute, so it is always written as an element and
    ''' cannot be nil. If never set, it holds the enum's zero value and goes out as that member.
    ''' </summary>
    Private unitTypeField As UnitType

    Private unitNetAddressField As String

    Private softwareJobIdField As String

    Private softwareJobNameField As String

    Private softwareJobStateField As SoftwareJobState

    ''' <summary>
    ''' A Long is 64-bit and defaults to 0, so an unset order number cannot be told apart from an
    ''' explicit 0 once it is on the wire.
    ''' </summary>
    Private softwareJobOrderNumberField As Long

    Private softwarePackageIdField As String

    Private softwarePackageNameField As String

    Private softwarePackageVersionField As String

    Private softwarePackageTypeField As SoftwarePackageClass

    Private softwarePackageProcedureIdField As String

    Private softwarePackageProcedureNameField As String

    ''' <summary>
    ''' The three Date fields default to Date.MinValue when never set. Because Date is a value type
    ''' with no nil option here, an unset date is still written, for example as 0001-01-01T00:00:00.
    ''' </summary>
    Private activationDateTimeField As Date

    Private creationDateTimeField As Date

    Private completionDateTimeField As Date

    Private softwareJobTypeField As SoftwareJobType

    Private orderedByField As String

    ''' <summary>
    ''' Both this field and unitSoftwareJobRenewStateField use the UnitSoftwareJobState enum, so the
    ''' same set of values applies to the current state and to the renew state.
    ''' </summary>
    Private unitSoftwareJobStateField As UnitSoftwareJobState

    Private unitSoftwareJobRenewStateField As UnitSoftwareJobState

    Private unitSoftwareJobPermissionMaskField As SoftwareJobPermissionMask

    Private errorMessageField As String

    ''' <summary>
    ''' Long error code defaulting to 0. It is independent of errorMessageField; nothing here keeps
    ''' the two consistent, so one can be set while the other stays empty.
    ''' </summary>
    Private errorCodeField As Long

    Private userDefinedNameField As String

    Private commentField As String

    Private unitInstallationSoftwareJobIdField As String

    Private unitInstallationSoftwarePackageProcedureIdField As String

    Private unitInstallationSoftwarePackageProcedureNameField As String

    Private softwareJobTaskMaskField As UnitSoftwareJobTaskMask

    ''' <summary>
    ''' Stored as a Long with no range check, so the setter accepts any 64-bit value, including
    ''' negatives or values above 100.
    ''' </summary>
    Private percentSentField As Long

    Private softwarePackagingTypeField As SoftwarePackagingType

    Private userParamsField As String

    Private unitHostUUIDField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property unitSoftwareJobId() As String
        Get
            ' Returns the stored reference as is. IsNullable:=true means a Nothing value is
            ' written as an empty element marked xsi:nil="true" rather than left out, and a nil
            ' element read back sets this to Nothing.
            Return Me.unitSoftwareJobIdField
        End Get
        Set
            ' No validation or trimming is done. An empty string and Nothing differ on the wire:
            ' "" becomes an empty element, while Nothing becomes a nil element.
            Me.unitSoftwareJobIdField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property unitId() As String
        Get
            Return Me.unitIdField
        End Get
        Set
            Me.unitIdField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property unitName() As String
        Get
            Return Me.unitNameField
        End Get
        Set
            Me.unitNameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property unitType() As UnitType
        Get
            ' Unlike the string properties, this one has no XmlElementAttribute, so default rules
            ' apply: the element is named unitType and is always present.
            Return Me.unitTypeField
        End Get
        Set
            Me.unitTypeField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property unitNetAddress() As String
        Get
            Return Me.unitNetAddressField
        End Get
        Set
            Me.unitNetAddressField = value
        End Set
    End Property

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
    Public Property softwareJobState() As SoftwareJobState
        Get
            Return Me.softwareJobStateField
        End Get
        Set
            Me.softwareJobStateField = value
        End Set
    End Property

    '''<remarks/>
    Public Property softwareJobOrderNumber() As Long
        Get
            ' Returns whatever was last assigned, or 0 if nothing was.
            Return Me.softwareJobOrderNumberField
        End Get
        Set
            Me.softwareJobOrderNumberField = value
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
    Public Property softwarePackageType() As SoftwarePackageClass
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
    Public Property activationDateTime() As Date
        Get
            ' The Date goes out in the serializer's dateTime format, and its Kind decides whether
            ' an offset is written. A Local value carries the machine's offset, while an
            ' Unspecified value has none.
            Return Me.activationDateTimeField
        End Get
        Set
            Me.activationDateTimeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property creationDateTime() As Date
        Get
            Return Me.creationDateTimeField
        End Get
        Set
            ' Returns the creation time exactly as stored, with no conversion between time zones.
            Me.creationDateTimeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property completionDateTime() As Date
        Get
            Return Me.completionDateTimeField
        End Get
        Set
            ' Nothing ties completionDateTime to activationDateTime or creationDateTime. A
            ' completion time earlier than the creation time is stored as given.
            Me.completionDateTimeField = value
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property orderedBy() As String
        Get
            Return Me.orderedByField
        End Get
        Set
            Me.orderedByField = value
        End Set
    End Property

    '''<remarks/>
    Public Property unitSoftwareJobState() As UnitSoftwareJobState
        Get
            ' Returns the unit-level state, which is separate from softwareJobState: the two
            ' fields have different enum types and neither setter updates the other.
            Return Me.unitSoftwareJobStateField
        End Get
        Set
            Me.unitSoftwareJobStateField = value
        End Set
    End Property

    '''<remarks/>
    Public Property unitSoftwareJobRenewState() As UnitSoftwareJobState
        Get
            Return Me.unitSoftwareJobRenewStateField
        End Get
        Set
            ' Assigning the renew state leaves unitSoftwareJobStateField unchanged; the two states
            ' are stored independently.
            Me.unitSoftwareJobRenewStateField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property unitSoftwareJobPermissionMask() As SoftwareJobPermissionMask
        Get
            Return Me.unitSoftwareJobPermissionMaskField
        End Get
        Set
            Me.unitSoftwareJobPermissionMaskField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property errorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            Me.errorMessageField = value
        End Set
    End Property

    '''<remarks/>
    Public Property errorCode() As Long
        Get
            ' Returns the 64-bit error code as stored; 0 also means it was never assigned.
            Return Me.errorCodeField
        End Get
        Set
            Me.errorCodeField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property userDefinedName() As String
        Get
            ' userDefinedName and comment are free-form strings with no length limit in this
            ' class; any limit has to come from the receiving side.
            Return Me.userDefinedNameField
        End Get
        Set
            Me.userDefinedNameField = value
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property unitInstallationSoftwareJobId() As String
        Get
            ' The three unitInstallation properties are separate strings from softwareJobId and
            ' softwarePackageProcedureId. Setting one of them does not copy or check any of the
            ' others.
            Return Me.unitInstallationSoftwareJobIdField
        End Get
        Set
            Me.unitInstallationSoftwareJobIdField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property unitInstallationSoftwarePackageProcedureId() As String
        Get
            Return Me.unitInstallationSoftwarePackageProcedureIdField
        End Get
        Set
            Me.unitInstallationSoftwarePackageProcedureIdField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property unitInstallationSoftwarePackageProcedureName() As String
        Get
            Return Me.unitInstallationSoftwarePackageProcedureNameField
        End Get
        Set
            Me.unitInstallationSoftwarePackageProcedureNameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property softwareJobTaskMask() As UnitSoftwareJobTaskMask
        Get
            ' This property is named softwareJobTaskMask, but its matching flag in
            ' UnitSoftwareJobPropertiesRequired is named softwareJobTaskRequired, without Mask.
            ' Code that pairs the classes by name must allow for that.
            Return Me.softwareJobTaskMaskField
        End Get
        Set
            Me.softwareJobTaskMaskField = value
        End Set
    End Property

    '''<remarks/>
    Public Property percentSent() As Long
        Get
            Return Me.percentSentField
        End Get
        Set
            ' The value is stored unchanged. Setting 150 keeps 150, and setting -1 keeps -1.
            Me.percentSentField = value
        End Set
    End Property

    '''<remarks/>
    Public Property softwarePackagingType() As SoftwarePackagingType
        Get
            Return Me.softwarePackagingTypeField
        End Get
        Set
            Me.softwarePackagingTypeField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property userParams() As String
        Get
            ' The user parameter string is passed through as one opaque value; this class does not
            ' parse or split it.
            Return Me.userParamsField
        End Get
        Set
            Me.userParamsField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property unitHostUUID() As String
        Get
            ' Last property of the class. Since the serializer follows the order it finds the
            ' properties, new properties are best added after this one to keep the existing
            ' element order.
            Return Me.unitHostUUIDField
        End Get
        Set
            Me.unitHostUUIDField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute()>  _
Public Class UnitSoftwareJobPropertiesRequired

    ''' <summary>
    ''' UnitSoftwareJobPropertiesRequired mirrors UnitSoftwareJobProperties with one Boolean per
    ''' property, 35 in all, named after the property plus Required. The flags are plain stored
    ''' values, and nothing in these classes reads them or links them to a UnitSoftwareJobProperties
    ''' instance. Keep the two lists in step whenever a property is added to or removed from the
    ''' other class.
    ''' </summary>
    Private unitSoftwareJobIdRequiredField As Boolean

    Private unitIdRequiredField As Boolean

    Private unitNameRequiredField As Boolean

    Private unitTypeRequiredField As Boolean

    Private unitNetAddressRequiredField As Boolean

    Private softwareJobIdRequiredField As Boolean

    Private softwareJobNameRequiredField As Boolean

    Private softwareJobStateRequiredField As Boolean

    Private softwareJobOrderNumberRequiredField As Boolean

    Private softwarePackageIdRequiredField As Boolean

    Private softwarePackageNameRequiredField As Boolean

    Private softwarePackageVersionRequiredField As Boolean

    Private softwarePackageTypeRequiredField As Boolean

    Private softwarePackageProcedureIdRequiredField As Boolean

    Private softwarePackageProcedureNameRequiredField As Boolean

    Private activationDateTimeRequiredField As Boolean

    Private creationDateTimeRequiredField As Boolean

    Private completionDateTimeRequiredField As Boolean

    Private softwareJobTypeRequiredField As Boolean

    Private orderedByRequiredField As Boolean

    Private unitSoftwareJobStateRequiredField As Boolean

    Private unitSoftwareJobRenewStateRequiredField As Boolean

    Private unitSoftwareJobPermissionMaskRequiredField As Boolean

    Private errorMessageRequiredField As Boolean

    Private errorCodeRequiredField As Boolean

    Private userDefinedNameRequiredField As Boolean

    Private commentRequiredField As Boolean

    Private unitInstallationSoftwareJobIdRequiredField As Boolean

    Private unitInstallationSoftwarePackageProcedureIdRequiredField As Boolean

    Private unitInstallationSoftwarePackageProcedureNameRequiredField As Boolean

    ''' <summary>
    ''' Pairs with the softwareJobTaskMask property in the other class, even though the flag name
    ''' leaves out Mask.
    ''' </summary>
    Private softwareJobTaskRequiredField As Boolean

    Private percentSentRequiredField As Boolean

    Private softwarePackagingTypeRequiredField As Boolean

    Private userParamsRequiredField As Boolean

    Private unitHostUUIDRequiredField As Boolean

    '''<remarks/>
    Public Property unitSoftwareJobIdRequired() As Boolean
        Get
            ' Each flag defaults to False, and Boolean elements are always written as true or
            ' false. A new instance therefore sends 35 false elements until callers set the ones
            ' they need.
            Return Me.unitSoftwareJobIdRequiredField
        End Get
        Set
            Me.unitSoftwareJobIdRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property unitIdRequired() As Boolean
        Get
            Return Me.unitIdRequiredField
        End Get
        Set
            Me.unitIdRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property unitNameRequired() As Boolean
        Get
            Return Me.unitNameRequiredField
        End Get
        Set
            Me.unitNameRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property unitTypeRequired() As Boolean
        Get
            Return Me.unitTypeRequiredField
        End Get
        Set
            Me.unitTypeRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property unitNetAddressRequired() As Boolean
        Get
            Return Me.unitNetAddressRequiredField
        End Get
        Set
            Me.unitNetAddressRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property softwareJobIdRequired() As Boolean
        Get
            Return Me.softwareJobIdRequiredField
        End Get
        Set
            Me.softwareJobIdRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property softwareJobNameRequired() As Boolean
        Get
            Return Me.softwareJobNameRequiredField
        End Get
        Set
            Me.softwareJobNameRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property softwareJobStateRequired() As Boolean
        Get
            Return Me.softwareJobStateRequiredField
        End Get
        Set
            Me.softwareJobStateRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property softwareJobOrderNumberRequired() As Boolean
        Get
            Return Me.softwareJobOrderNumberRequiredField
        End Get
        Set
            Me.softwareJobOrderNumberRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property softwarePackageIdRequired() As Boolean
        Get
            Return Me.softwarePackageIdRequiredField
        End Get
        Set
            Me.softwarePackageIdRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property softwarePackageNameRequired() As Boolean
        Get
            Return Me.softwarePackageNameRequiredField
        End Get
        Set
            Me.softwarePackageNameRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property softwarePackageVersionRequired() As Boolean
        Get
            Return Me.softwarePackageVersionRequiredField
        End Get
        Set
            Me.softwarePackageVersionRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property softwarePackageTypeRequired() As Boolean
        Get
            Return Me.softwarePackageTypeRequiredField
        End Get
        Set
            Me.softwarePackageTypeRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property softwarePackageProcedureIdRequired() As Boolean
        Get
            Return Me.softwarePackageProcedureIdRequiredField
        End Get
        Set
            Me.softwarePackageProcedureIdRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property softwarePackageProcedureNameRequired() As Boolean
        Get
            Return Me.softwarePackageProcedureNameRequiredField
        End Get
        Set
            Me.softwarePackageProcedureNameRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property activationDateTimeRequired() As Boolean
        Get
            Return Me.activationDateTimeRequiredField
        End Get
        Set
            Me.activationDateTimeRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property creationDateTimeRequired() As Boolean
        Get
            Return Me.creationDateTimeRequiredField
        End Get
        Set
            Me.creationDateTimeRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property completionDateTimeRequired() As Boolean
        Get
            Return Me.completionDateTimeRequiredField
        End Get
        Set
            Me.completionDateTimeRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property softwareJobTypeRequired() As Boolean
        Get
            Return Me.softwareJobTypeRequiredField
        End Get
        Set
            Me.softwareJobTypeRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property orderedByRequired() As Boolean
        Get
            Return Me.orderedByRequiredField
        End Get
        Set
            Me.orderedByRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property unitSoftwareJobStateRequired() As Boolean
        Get
            Return Me.unitSoftwareJobStateRequiredField
        End Get
        Set
            ' Separate from unitSoftwareJobRenewStateRequired, so the current state and the renew
            ' state can be flagged independently.
            Me.unitSoftwareJobStateRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property unitSoftwareJobRenewStateRequired() As Boolean
        Get
            Return Me.unitSoftwareJobRenewStateRequiredField
        End Get
        Set
            Me.unitSoftwareJobRenewStateRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property unitSoftwareJobPermissionMaskRequired() As Boolean
        Get
            Return Me.unitSoftwareJobPermissionMaskRequiredField
        End Get
        Set
            Me.unitSoftwareJobPermissionMaskRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property errorMessageRequired() As Boolean
        Get
            Return Me.errorMessageRequiredField
        End Get
        Set
            Me.errorMessageRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property errorCodeRequired() As Boolean
        Get
            Return Me.errorCodeRequiredField
        End Get
        Set
            Me.errorCodeRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property userDefinedNameRequired() As Boolean
        Get
            Return Me.userDefinedNameRequiredField
        End Get
        Set
            Me.userDefinedNameRequiredField = value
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
    Public Property unitInstallationSoftwareJobIdRequired() As Boolean
        Get
            Return Me.unitInstallationSoftwareJobIdRequiredField
        End Get
        Set
            Me.unitInstallationSoftwareJobIdRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property unitInstallationSoftwarePackageProcedureIdRequired() As Boolean
        Get
            Return Me.unitInstallationSoftwarePackageProcedureIdRequiredField
        End Get
        Set
            Me.unitInstallationSoftwarePackageProcedureIdRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property unitInstallationSoftwarePackageProcedureNameRequired() As Boolean
        Get
            Return Me.unitInstallationSoftwarePackageProcedureNameRequiredField
        End Get
        Set
            Me.unitInstallationSoftwarePackageProcedureNameRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property softwareJobTaskRequired() As Boolean
        Get
            ' Reads the flag for the task mask; the serialized element uses this property name,
            ' softwareJobTaskRequired.
            Return Me.softwareJobTaskRequiredField
        End Get
        Set
            Me.softwareJobTaskRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property percentSentRequired() As Boolean
        Get
            Return Me.percentSentRequiredField
        End Get
        Set
            Me.percentSentRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property softwarePackagingTypeRequired() As Boolean
        Get
            Return Me.softwarePackagingTypeRequiredField
        End Get
        Set
            Me.softwarePackagingTypeRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property userParamsRequired() As Boolean
        Get
            Return Me.userParamsRequiredField
        End Get
        Set
            Me.userParamsRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property unitHostUUIDRequired() As Boolean
        Get
            ' Last flag, matching unitHostUUID, the last property of UnitSoftwareJobProperties.
            Return Me.unitHostUUIDRequiredField
        End Get
        Set
            Me.unitHostUUIDRequiredField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute()>  _
Public Class SoftwareJobOrderProperties

    ''' <summary>
    ''' SoftwareJobOrderProperties pairs each of 12 order settings with a Boolean Supplied field:
    ''' execution date, timeouts, start time, name, boot masks, operation mask, parameters, order
    ''' number, prompt timeout, delivery calendar and delivery time. Value-typed settings such as
    ''' Date, Long and enums cannot be Nothing, so the flag is what marks a setting as deliberately
    ''' given versus left at its default. Callers must set both members of a pair, because no setter
    ''' touches the other.
    ''' </summary>
    Private executionDateField As Date

    ''' <summary>
    ''' The name ends in Supplied, not Specified, so the XML serializer does not treat it as the
    ''' presence flag for executionDate. Both are written as ordinary elements. executionDate is
    ''' always emitted, even when this flag is False.
    ''' </summary>
    Private executionDateSuppliedField As Boolean

    ''' <summary>
    ''' Hours as a 64-bit Long, with no unit conversion or range check. Example: setting 48 with
    ''' timeOutHoursSupplied True sends 48 and true; leaving the flag False still sends 48, paired
    ''' with false.
    ''' </summary>
    Private timeOutHoursField As Long

    Private timeOutHoursSuppliedField As Boolean

    ''' <summary>
    ''' Startup-time enum; when never set it keeps the enum's zero value, which is why
    ''' startWhenSuppliedField is kept alongside it.
    ''' </summary>
    Private startWhenField As SoftwareJobStartupTime

    Private startWhenSuppliedField As Boolean

    Private jobNameField As String

    Private jobNameSuppliedField As Boolean

    ''' <summary>
    ''' bootBeforeMaskField and bootAfterMaskField share the SoftwareJobBootMask type but are stored
    ''' and flagged separately, so setting one leaves the other at its default.
    ''' </summary>
    Private bootBeforeMaskField As SoftwareJobBootMask

    Private bootBeforeMaskSuppliedField As Boolean

    Private bootAfterMaskField As SoftwareJobBootMask

    Private bootAfterMaskSuppliedField As Boolean

    Private operationMaskField As SoftwareJobOperationMask

    Private operationMaskSuppliedField As Boolean

    Private userParametersField As String

    Private userParametersSuppliedField As Boolean

    Private orderNumberField As Long

    Private orderNumberSuppliedField As Boolean

    ''' <summary>
    ''' Separate from timeOutHoursField: the two Long timeouts have their own Supplied flags, and
    ''' neither is derived from the other.
    ''' </summary>
    Private promptTimeoutHoursField As Long

    Private promptTimeoutHoursSuppliedField As Boolean

    Private deliveryCalendarField As String

    Private deliveryCalendarSuppliedField As Boolean

    ''' <summary>
    ''' Defaults to Date.MinValue like the other Date fields. The Supplied flag is the only marker
    ''' in this class that separates an intended delivery time from that default.
    ''' </summary>
    Private deliveryDateTimeField As Date

    Private deliveryDateTimeSuppliedField As Boolean

    '''<remarks/>
    Public Property executionDate() As Date
        Get
            Return Me.executionDateField
        End Get
        Set
            ' Stores only the date. executionDateSupplied stays as it was, so assigning a date
            ' without also setting that flag to True leaves the pair saying the value was not
            ' supplied.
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
    Public Property timeOutHours() As Long
        Get
            Return Me.timeOutHoursField
        End Get
        Set
            Me.timeOutHoursField = value
        End Set
    End Property

    '''<remarks/>
    Public Property timeOutHoursSupplied() As Boolean
        Get
            Return Me.timeOutHoursSuppliedField
        End Get
        Set
            Me.timeOutHoursSuppliedField = value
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property jobName() As String
        Get
            ' jobName can carry an explicit nil because of IsNullable:=true, but jobNameSupplied
            ' is still stored separately. For example, jobName Nothing with jobNameSupplied True
            ' and jobName "x" with jobNameSupplied False are both possible states.
            Return Me.jobNameField
        End Get
        Set
            Me.jobNameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property jobNameSupplied() As Boolean
        Get
            Return Me.jobNameSuppliedField
        End Get
        Set
            ' Setting this to False does not clear jobNameField; the old name stays stored and is
            ' still serialized.
            Me.jobNameSuppliedField = value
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
            ' Nullable string, written as xsi:nil when Nothing; its presence flag is
            ' userParametersSupplied, not the nil marker.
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
    Public Property orderNumber() As Long
        Get
            ' Returns the stored order number. With orderNumber 0 and orderNumberSupplied False,
            ' the XML shows 0 and false, and only the flag separates that from a deliberate 0.
            Return Me.orderNumberField
        End Get
        Set
            Me.orderNumberField = value
        End Set
    End Property

    '''<remarks/>
    Public Property orderNumberSupplied() As Boolean
        Get
            Return Me.orderNumberSuppliedField
        End Get
        Set
            Me.orderNumberSuppliedField = value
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
            ' Stored as an opaque string, so this class does not check whether it names a real
            ' calendar.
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
    Public Property deliveryDateTime() As Date
        Get
            Return Me.deliveryDateTimeField
        End Get
        Set
            Me.deliveryDateTimeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property deliveryDateTimeSupplied() As Boolean
        Get
            Return Me.deliveryDateTimeSuppliedField
        End Get
        Set
            ' Last flag of the class. Its pair, deliveryDateTime, is always serialized whatever
            ' this flag holds.
            Me.deliveryDateTimeSuppliedField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute()>  _
Public Class UnitInventoryItemProperties

    ''' <summary>
    ''' UnitInventoryItemProperties holds one inventory item: an id string, a name, a current and a
    ''' previous value as strings, a value-type enum and a collection time. Values are kept as
    ''' strings whatever valueType says, so any conversion is up to the caller. The four strings can
    ''' be sent as nil; the enum and the Date are always written.
    ''' </summary>
    Private itemIdStringField As String

    Private nameField As String

    Private valueField As String

    ''' <summary>
    ''' Separate from valueField. Setting value does not move the old text here, so callers must
    ''' fill previousValue themselves.
    ''' </summary>
    Private previousValueField As String

    ''' <summary>
    ''' Describes how the value strings are to be read, but the setters never check that valueField
    ''' matches it.
    ''' </summary>
    Private valueTypeField As StringValueType

    Private dateCollectedField As Date

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property itemIdString() As String
        Get
            Return Me.itemIdStringField
        End Get
        Set
            Me.itemIdStringField = value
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
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property value() As String
        Get
            ' The property is named value, which is also the implicit name of every setter
            ' parameter in Visual Basic.
            Return Me.valueField
        End Get
        Set
            ' Inside this setter, the bare name value refers to the setter parameter, which
            ' shadows the property, so this line stores the incoming value and does not call the
            ' property again.
            Me.valueField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property previousValue() As String
        Get
            Return Me.previousValueField
        End Get
        Set
            Me.previousValueField = value
        End Set
    End Property

    '''<remarks/>
    Public Property valueType() As StringValueType
        Get
            Return Me.valueTypeField
        End Get
        Set
            Me.valueTypeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property dateCollected() As Date
        Get
            Return Me.dateCollectedField
        End Get
        Set
            ' Unset, this is Date.MinValue and is still serialized, as with the Date fields of the
            ' other classes.
            Me.dateCollectedField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute()>  _
Public Class UnitInventoryItemPropertiesRequired

    ''' <summary>
    ''' UnitInventoryItemPropertiesRequired keeps one Boolean per property of
    ''' UnitInventoryItemProperties, six in all, each named after its property plus Required and
    ''' defaulting to False; nothing here links the two classes.
    ''' </summary>
    Private itemIdStringRequiredField As Boolean

    Private nameRequiredField As Boolean

    Private valueRequiredField As Boolean

    Private previousValueRequiredField As Boolean

    Private valueTypeRequiredField As Boolean

    Private dateCollectedRequiredField As Boolean

    '''<remarks/>
    Public Property itemIdStringRequired() As Boolean
        Get
            Return Me.itemIdStringRequiredField
        End Get
        Set
            Me.itemIdStringRequiredField = value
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
    Public Property valueRequired() As Boolean
        Get
            ' Independent of previousValueRequired; setting one flag leaves the other unchanged.
            Return Me.valueRequiredField
        End Get
        Set
            Me.valueRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property previousValueRequired() As Boolean
        Get
            Return Me.previousValueRequiredField
        End Get
        Set
            Me.previousValueRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property valueTypeRequired() As Boolean
        Get
            Return Me.valueTypeRequiredField
        End Get
        Set
            Me.valueTypeRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property dateCollectedRequired() As Boolean
        Get
            Return Me.dateCollectedRequiredField
        End Get
        Set
            Me.dateCollectedRequiredField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute()>  _
Public Class UnitInventoryGroupProperties

    ''' <summary>
    ''' UnitInventoryGroupProperties carries only an id string and a name, both nullable in XML, so
    ''' either can be sent as nil.
    ''' </summary>
    Private groupIdStringField As String

    Private nameField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property groupIdString() As String
        Get
            Return Me.groupIdStringField
        End Get
        Set
            Me.groupIdStringField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            ' Like the item and component classes, this class has a property named name, so XML
            ' elements named name appear in three different types, each scoped by its own type.
            Me.nameField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute()>  _
Public Class UnitInventoryGroupPropertiesRequired

    ''' <summary>
    ''' UnitInventoryGroupPropertiesRequired holds two independent flags, one for each group
    ''' property, both False on a new instance.
    ''' </summary>
    Private groupIdStringRequiredField As Boolean

    Private nameRequiredField As Boolean

    '''<remarks/>
    Public Property groupIdStringRequired() As Boolean
        Get
            Return Me.groupIdStringRequiredField
        End Get
        Set
            Me.groupIdStringRequiredField = value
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

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute()>  _
Public Class UnitInventoryComponentProperties

    ''' <summary>
    ''' UnitInventoryComponentProperties has the same layout as the group class, an id string plus a
    ''' name, but is a distinct XML type with its own elements.
    ''' </summary>
    Private componentIdStringField As String

    Private nameField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property componentIdString() As String
        Get
            Return Me.componentIdStringField
        End Get
        Set
            Me.componentIdStringField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            ' Stores the component name unchanged; Nothing is later written as a nil element.
            Me.nameField = value
        End Set
    End Property

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute()>  _
Public Class UnitInventoryComponentPropertiesRequired

    ''' <summary>
    ''' UnitInventoryComponentPropertiesRequired holds two flags, one per component property,
    ''' following the Required naming used by the other flag classes.
    ''' </summary>
    Private componentIdStringRequiredField As Boolean

    Private nameRequiredField As Boolean

    '''<remarks/>
    Public Property componentIdStringRequired() As Boolean
        Get
            Return Me.componentIdStringRequiredField
        End Get
        Set
            Me.componentIdStringRequiredField = value
        End Set
    End Property

    '''<remarks/>
    Public Property nameRequired() As Boolean
        Get
            Return Me.nameRequiredField
        End Get
        Set
            ' Stores the flag as given, with no effect on any UnitInventoryComponentProperties
            ' instance.
            Me.nameRequiredField = value
        End Set
    End Property

End Class
