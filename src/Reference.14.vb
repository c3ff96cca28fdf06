' Defines XML-serializable data shapes for software jobs and packages, exchanged with a SOAP web
' service through the System.Web.Services stack. One class describes an existing job in full.
' SoftwareJobBootMask is a small holder of Boolean options, and four of the other classes embed it
' twice, as before and after masks. Four classes pair most values with a Boolean property ending
' in Supplied. Both members of a pair are written as separate XML elements, and nothing in this
' code links one to the other. Every property only stores and returns its backing field, so
' XmlSerializer reads and writes the types through those accessors without any checks.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Holds a flat snapshot of one software job: package identity, schedule, masks, counters and
''' status fields, with no Supplied flags. Serializable lets runtime serializers copy the private
''' fields. DebuggerStepThrough makes the debugger step over every accessor. XmlType puts the type
''' in the given XML namespace, so changing that string changes the wire contract.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SoftwareJobProperties2
    
    ''' <summary>
    ''' Backing fields start at their type defaults until a setter or the deserializer assigns them:
    ''' Nothing for String and class references, 0 for Long, DateTime.MinValue for Date. A freshly
    ''' constructed instance therefore serializes as nil strings, zeros and 0001-01-01 dates.
    ''' </summary>
    Private softwareJobIdField As String
    
    Private softwareJobNameField As String
    
    Private softwarePackageIdField As String
    
    Private softwarePackageNameField As String
    
    Private softwarePackageVersionField As String
    
    ''' <summary>
    ''' The type SoftwarePackageType is declared outside this code. Nothing here limits which values
    ''' it may hold.
    ''' </summary>
    Private softwarePackageTypeField As SoftwarePackageType
    
    Private softwarePackageProcedureIdField As String
    
    Private softwarePackageProcedureNameField As String
    
    ''' <summary>
    ''' Date is a value type and has no companion member with the Specified suffix. An unset
    ''' executionDate is therefore still written, as 0001-01-01T00:00:00, and there is no way to
    ''' leave the element out.
    ''' </summary>
    Private executionDateField As Date
    
    Private createdDateField As Date
    
    ''' <summary>
    ''' Whole hours held as a 64-bit Long. No range is enforced, so 0 or a negative count is stored
    ''' and sent unchanged.
    ''' </summary>
    Private timeoutHoursField As Long
    
    Private softwareJobTypeField As SoftwareJobType
    
    Private softwareJobStateField As SoftwareJobState
    
    Private startWhenField As SoftwareJobStartupTime
    
    Private permissionMaskField As SoftwareJobPermissionMask
    
    ''' <summary>
    ''' bootBeforeMaskField and bootAfterMaskField hold SoftwareJobBootMask references. If one
    ''' instance is assigned to both, a change made through either property shows in both.
    ''' </summary>
    Private bootBeforeMaskField As SoftwareJobBootMask
    
    Private bootAfterMaskField As SoftwareJobBootMask
    
    Private operationMask2Field As SoftwareJobOperationMask2
    
    Private userParametersField As String
    
    ''' <summary>
    ''' jobStatusCountersField has no IsNullable setting. If its type is a reference type and the
    ''' field is Nothing, XmlSerializer omits the element instead of writing xsi:nil.
    ''' </summary>
    Private jobStatusCountersField As SoftwareJobStatusCounters
    
    ''' <summary>
    ''' A raw Long with no bit meanings defined in this class. Callers get exactly the number that
    ''' was received or assigned.
    ''' </summary>
    Private internalMaskField As Long
    
    ''' <summary>
    ''' orderNumberField and promptTimeoutHoursField are plain Longs with the same default of 0.
    ''' They are not derived from any other field.
    ''' </summary>
    Private orderNumberField As Long
    
    Private promptTimeoutHoursField As Long
    
    Private softwareJobTaskField As SoftwareJobTask
    
    Private deliveryCalendarField As String
    
    Private deliveryDateField As Date
    
    ''' <summary>
    ''' causeField is a Long and causeParamField, two fields below it, is a nullable String. They
    ''' are related only by name, and nothing here checks them against each other.
    ''' </summary>
    Private causeField As Long
    
    Private causeParamField As String
    
    Private renewStateField As SoftwareJobRenewState
    
    ''' <summary>
    ''' IsNullable:=true makes XmlSerializer write a Nothing string as an element with
    ''' xsi:nil="true" rather than leaving the element out. On reading, nil gives Nothing, while an
    ''' empty element gives an empty string, so the two cases stay distinct.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwareJobId() As String
        Get
            Return Me.softwareJobIdField
        End Get
        Set
            ' Setters store the value as given, with no trimming, length check or null guard. The
            ' same holds for every property in this code.
            Me.softwareJobIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwareJobName() As String
        Get
            Return Me.softwareJobNameField
        End Get
        Set
            Me.softwareJobNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageId() As String
        Get
            Return Me.softwarePackageIdField
        End Get
        Set
            Me.softwarePackageIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageName() As String
        Get
            Return Me.softwarePackageNameField
        End Get
        Set
            Me.softwarePackageNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageVersion() As String
        Get
            Return Me.softwarePackageVersionField
        End Get
        Set
            Me.softwarePackageVersionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' No XmlElement attribute here, so the serializer uses the default mapping, and the element
    ''' name is the property name. Renaming the property renames the XML element.
    ''' </summary>
    Public Property softwarePackageType() As SoftwarePackageType
        Get
            Return Me.softwarePackageTypeField
        End Get
        Set
            Me.softwarePackageTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageProcedureId() As String
        Get
            Return Me.softwarePackageProcedureIdField
        End Get
        Set
            Me.softwarePackageProcedureIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageProcedureName() As String
        Get
            Return Me.softwarePackageProcedureNameField
        End Get
        Set
            Me.softwarePackageProcedureNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as xs:dateTime. The Kind of the assigned Date decides whether an offset or Z appears
    ''' in the text, so local and UTC values produce different strings for the same instant.
    ''' </summary>
    Public Property executionDate() As Date
        Get
            Return Me.executionDateField
        End Get
        Set
            Me.executionDateField = value
        End Set
    End Property
    
    Public Property createdDate() As Date
        Get
            Return Me.createdDateField
        End Get
        Set
            Me.createdDateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' timeoutHours and promptTimeoutHours are independent Longs. Nothing keeps one below or above
    ''' the other.
    ''' </summary>
    Public Property timeoutHours() As Long
        Get
            Return Me.timeoutHoursField
        End Get
        Set
            Me.timeoutHoursField = value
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
    
    Public Property softwareJobState() As SoftwareJobState
        Get
            Return Me.softwareJobStateField
        End Get
        Set
            Me.softwareJobStateField = value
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
    
    Public Property permissionMask() As SoftwareJobPermissionMask
        Get
            Return Me.permissionMaskField
        End Get
        Set
            Me.permissionMaskField = value
        End Set
    End Property
    
    ''' <summary>
    ''' bootBeforeMask and bootAfterMask return the stored reference itself, not a copy. Editing the
    ''' flags on the returned object changes this job's mask directly.
    ''' </summary>
    Public Property bootBeforeMask() As SoftwareJobBootMask
        Get
            Return Me.bootBeforeMaskField
        End Get
        Set
            Me.bootBeforeMaskField = value
        End Set
    End Property
    
    Public Property bootAfterMask() As SoftwareJobBootMask
        Get
            Return Me.bootAfterMaskField
        End Get
        Set
            Me.bootAfterMaskField = value
        End Set
    End Property
    
    Public Property operationMask2() As SoftwareJobOperationMask2
        Get
            Return Me.operationMask2Field
        End Get
        Set
            Me.operationMask2Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' userParameters is one free-form nullable string. This class neither splits nor parses it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property userParameters() As String
        Get
            Return Me.userParametersField
        End Get
        Set
            Me.userParametersField = value
        End Set
    End Property
    
    Public Property jobStatusCounters() As SoftwareJobStatusCounters
        Get
            Return Me.jobStatusCountersField
        End Get
        Set
            Me.jobStatusCountersField = value
        End Set
    End Property
    
    ''' <summary>
    ''' internalMask and the typed masks above it are independent fields. Setting this Long does not
    ''' update permissionMask or operationMask2, and setting those does not update it.
    ''' </summary>
    Public Property internalMask() As Long
        Get
            Return Me.internalMaskField
        End Get
        Set
            Me.internalMaskField = value
        End Set
    End Property
    
    Public Property orderNumber() As Long
        Get
            Return Me.orderNumberField
        End Get
        Set
            Me.orderNumberField = value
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
    
    Public Property softwareJobTask() As SoftwareJobTask
        Get
            Return Me.softwareJobTaskField
        End Get
        Set
            Me.softwareJobTaskField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property deliveryCalendar() As String
        Get
            Return Me.deliveryCalendarField
        End Get
        Set
            Me.deliveryCalendarField = value
        End Set
    End Property
    
    ''' <summary>
    ''' deliveryDate behaves like executionDate. It is always written, and it defaults to
    ''' DateTime.MinValue when never assigned.
    ''' </summary>
    Public Property deliveryDate() As Date
        Get
            Return Me.deliveryDateField
        End Get
        Set
            Me.deliveryDateField = value
        End Set
    End Property
    
    Public Property cause() As Long
        Get
            Return Me.causeField
        End Get
        Set
            Me.causeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property causeParam() As String
        Get
            Return Me.causeParamField
        End Get
        Set
            Me.causeParamField = value
        End Set
    End Property
    
    ''' <summary>
    ''' renewState is the last element of this shape. Adding a property changes the elements a
    ''' serialized instance contains, so any reader of the XML must expect the new element.
    ''' </summary>
    Public Property renewState() As SoftwareJobRenewState
        Get
            Return Me.renewStateField
        End Get
        Set
            Me.renewStateField = value
        End Set
    End Property
End Class

''' <summary>
''' Groups five independent Boolean options that the job classes reuse for the before and after
''' masks. All five default to False, so a new instance serializes as five false elements. Nothing
''' in the class keeps the options mutually exclusive: noReboot and reboot can both be True, and
''' both values are then sent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SoftwareJobBootMask
    
    Private noRebootField As Boolean
    
    Private rebootField As Boolean
    
    Private logoffField As Boolean
    
    Private rebootAfterLastField As Boolean
    
    Private logoffAfterLastField As Boolean
    
    ''' <summary>
    ''' Each Boolean here is a value type with no Specified companion, so it is always written, even
    ''' when it was never set.
    ''' </summary>
    Public Property noReboot() As Boolean
        Get
            Return Me.noRebootField
        End Get
        Set
            Me.noRebootField = value
        End Set
    End Property
    
    Public Property reboot() As Boolean
        Get
            Return Me.rebootField
        End Get
        Set
            Me.rebootField = value
        End Set
    End Property
    
    Public Property logoff() As Boolean
        Get
            Return Me.logoffField
        End Get
        Set
            Me.logoffField = value
        End Set
    End Property
    
    ''' <summary>
    ''' rebootAfterLast and logoffAfterLast are separate flags from reboot and logoff. Setting one
    ''' never changes the other.
    ''' </summary>
    Public Property rebootAfterLast() As Boolean
        Get
            Return Me.rebootAfterLastField
        End Get
        Set
            Me.rebootAfterLastField = value
        End Set
    End Property
    
    Public Property logoffAfterLast() As Boolean
        Get
            Return Me.logoffAfterLastField
        End Get
        Set
            Me.logoffAfterLastField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs each settable job value with a Boolean Supplied flag. For example, to change only the
''' timeout to 48 hours, set timeoutHours = 48 and timeoutHoursSupplied = True. Every other value is
''' still written with its default beside a False flag, so within the message only that True flag
''' sets timeoutHours apart from the defaulted fields.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SetSoftwareJobProperties2
    
    Private softwareJobNameField As String
    
    ''' <summary>
    ''' The Supplied suffix is not XmlSerializer's optional-element convention, which looks for a
    ''' Specified suffix. These flags therefore do not suppress their paired values and are written
    ''' as ordinary Boolean elements.
    ''' </summary>
    Private softwareJobNameSuppliedField As Boolean
    
    ''' <summary>
    ''' Unlike the String members, this Date is always written. If executionDateSupplied is left
    ''' False, the message still carries 0001-01-01T00:00:00 beside the False flag.
    ''' </summary>
    Private executionDateField As Date
    
    Private executionDateSuppliedField As Boolean
    
    Private timeoutHoursField As Long
    
    Private timeoutHoursSuppliedField As Boolean
    
    Private startWhenField As SoftwareJobStartupTime
    
    Private startWhenSuppliedField As Boolean
    
    Private bootBeforeMaskField As SoftwareJobBootMask
    
    Private bootBeforeMaskSuppliedField As Boolean
    
    Private bootAfterMaskField As SoftwareJobBootMask
    
    Private bootAfterMaskSuppliedField As Boolean
    
    ''' <summary>
    ''' operationMask2Field pairs with operationMaskSuppliedField only by position, since the names
    ''' differ. The XML elements are named operationMask2 and operationMaskSupplied, and renaming
    ''' either one breaks the pairing on the wire.
    ''' </summary>
    Private operationMask2Field As SoftwareJobOperationMask2
    
    Private operationMaskSuppliedField As Boolean
    
    Private userParametersField As String
    
    Private userParametersSuppliedField As Boolean
    
    Private promptTimeoutHoursField As Long
    
    Private promptTimeoutHoursSuppliedField As Boolean
    
    Private deliveryCalendarField As String
    
    Private deliveryCalendarSuppliedField As Boolean
    
    Private deliveryDateField As Date
    
    Private deliveryDateSuppliedField As Boolean
    
    ''' <summary>
    ''' With IsNullable set, softwareJobName = Nothing together with softwareJobNameSupplied = True
    ''' is sent as a nil element plus a True flag. This is how a Nothing value can be sent while its
    ''' flag is set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwareJobName() As String
        Get
            Return Me.softwareJobNameField
        End Get
        Set
            Me.softwareJobNameField = value
        End Set
    End Property
    
    Public Property softwareJobNameSupplied() As Boolean
        Get
            Return Me.softwareJobNameSuppliedField
        End Get
        Set
            Me.softwareJobNameSuppliedField = value
        End Set
    End Property
    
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
    ''' A Nothing mask is left out of the XML entirely, because class-typed members without
    ''' IsNullable are omitted. bootBeforeMaskSupplied = True with no mask therefore sends the flag
    ''' and no mask element.
    ''' </summary>
    Public Property bootBeforeMask() As SoftwareJobBootMask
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
    
    Public Property bootAfterMask() As SoftwareJobBootMask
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
    
    Public Property operationMask2() As SoftwareJobOperationMask2
        Get
            Return Me.operationMask2Field
        End Get
        Set
            Me.operationMask2Field = value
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
    ''' promptTimeoutHours and its flag work like timeoutHours: 0 by default, always written, and
    ''' marked only by the flag.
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
    ''' deliveryDate has the same element name as in SoftwareJobProperties2, so a value read from a
    ''' job snapshot can be copied here directly.
    ''' </summary>
    Public Property deliveryDate() As Date
        Get
            Return Me.deliveryDateField
        End Get
        Set
            Me.deliveryDateField = value
        End Set
    End Property
    
    Public Property deliveryDateSupplied() As Boolean
        Get
            Return Me.deliveryDateSuppliedField
        End Get
        Set
            Me.deliveryDateSuppliedField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds the same options as the order properties class below, except executionDate and
''' deliveryDateTime, which have no counterpart here. Each value still has its own Supplied flag.
''' Because the type carries no date field, the XML built from it can never contain a scheduled
''' date.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class CreateInstallSoftwareJobOrderPolicyProperties
    
    Private timeoutHoursField As Long
    
    Private timeoutHoursSuppliedField As Boolean
    
    Private startWhenField As SoftwareJobStartupTime
    
    Private startWhenSuppliedField As Boolean
    
    ''' <summary>
    ''' The job name is called jobName here but softwareJobName in SetSoftwareJobProperties2.
    ''' Element names follow property names, so the two classes write different elements for the
    ''' name.
    ''' </summary>
    Private jobNameField As String
    
    Private jobNameSuppliedField As Boolean
    
    ''' <summary>
    ''' bootBeforeMaskField and bootAfterMaskField start as Nothing. Until a SoftwareJobBootMask is
    ''' assigned, neither mask element appears in the XML.
    ''' </summary>
    Private bootBeforeMaskField As SoftwareJobBootMask
    
    Private bootBeforeMaskSuppliedField As Boolean
    
    Private bootAfterMaskField As SoftwareJobBootMask
    
    Private bootAfterMaskSuppliedField As Boolean
    
    Private operationMask2Field As SoftwareJobOperationMask2
    
    Private operationMaskSuppliedField As Boolean
    
    Private userParametersField As String
    
    Private userParametersSuppliedField As Boolean
    
    Private promptTimeoutHoursField As Long
    
    Private promptTimeoutHoursSuppliedField As Boolean
    
    ''' <summary>
    ''' deliveryCalendar is a nullable string paired with deliveryCalendarSupplied. This class has
    ''' no delivery date to check it against.
    ''' </summary>
    Private deliveryCalendarField As String
    
    Private deliveryCalendarSuppliedField As Boolean
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
    
    Public Property bootBeforeMask() As SoftwareJobBootMask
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
    
    Public Property bootAfterMask() As SoftwareJobBootMask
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
    
    Public Property operationMask2() As SoftwareJobOperationMask2
        Get
            Return Me.operationMask2Field
        End Get
        Set
            Me.operationMask2Field = value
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
''' Holds the full set of options for creating an install job order: the policy class's members plus
''' executionDate and deliveryDateTime, each with its own Supplied flag. Both dates are value types
''' and are always written, falling back to DateTime.MinValue when unset.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class CreateInstallSoftwareJobOrderProperties
    
    Private executionDateField As Date
    
    Private executionDateSuppliedField As Boolean
    
    Private timeoutHoursField As Long
    
    Private timeoutHoursSuppliedField As Boolean
    
    Private startWhenField As SoftwareJobStartupTime
    
    Private startWhenSuppliedField As Boolean
    
    Private jobNameField As String
    
    Private jobNameSuppliedField As Boolean
    
    Private bootBeforeMaskField As SoftwareJobBootMask
    
    Private bootBeforeMaskSuppliedField As Boolean
    
    Private bootAfterMaskField As SoftwareJobBootMask
    
    Private bootAfterMaskSuppliedField As Boolean
    
    Private operationMask2Field As SoftwareJobOperationMask2
    
    Private operationMaskSuppliedField As Boolean
    
    Private userParametersField As String
    
    Private userParametersSuppliedField As Boolean
    
    Private promptTimeoutHoursField As Long
    
    Private promptTimeoutHoursSuppliedField As Boolean
    
    Private deliveryCalendarField As String
    
    Private deliveryCalendarSuppliedField As Boolean
    
    ''' <summary>
    ''' Named deliveryDateTime rather than deliveryDate, so its XML element differs from the one in
    ''' SetSoftwareJobProperties2 and SoftwareJobProperties2.
    ''' </summary>
    Private deliveryDateTimeField As Date
    
    Private deliveryDateTimeSuppliedField As Boolean
    
    ''' <summary>
    ''' executionDate comes first in this class, ahead of the members the policy class shares. It is
    ''' always written, with or without its flag.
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
    
    Public Property bootBeforeMask() As SoftwareJobBootMask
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
    
    Public Property bootAfterMask() As SoftwareJobBootMask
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
    
    Public Property operationMask2() As SoftwareJobOperationMask2
        Get
            Return Me.operationMask2Field
        End Get
        Set
            Me.operationMask2Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' This class uses the same operationMask2 and operationMaskSupplied naming as the other
    ''' classes with flags. Code that fills any of these classes can set the pair the same way.
    ''' </summary>
    Public Property operationMaskSupplied() As Boolean
        Get
            Return Me.operationMaskSuppliedField
        End Get
        Set
            Me.operationMaskSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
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
    ''' deliveryDateTime is written as xs:dateTime, and the Kind of the assigned Date shapes the
    ''' text, as with executionDate.
    ''' </summary>
    Public Property deliveryDateTime() As Date
        Get
            Return Me.deliveryDateTimeField
        End Get
        Set
            Me.deliveryDateTimeField = value
        End Set
    End Property
    
    Public Property deliveryDateTimeSupplied() As Boolean
        Get
            Return Me.deliveryDateTimeSuppliedField
        End Get
        Set
            Me.deliveryDateTimeSuppliedField = value
        End Set
    End Property
End Class

''' <summary>
''' Identifies a package procedure by three strings: package name, package version and procedure
''' name. All three are nullable and have no Supplied flags, so an unset part is sent as nil rather
''' than left out.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SoftwarePackageProcedure
    
    Private softwarePackageNameField As String
    
    Private softwarePackageVersionField As String
    
    Private softwarePackageProcedureNameField As String
    
    ''' <summary>
    ''' Name and version are held apart. Two instances with the same name but different versions are
    ''' distinct values, and no comparison or equality logic is defined here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageName() As String
        Get
            Return Me.softwarePackageNameField
        End Get
        Set
            Me.softwarePackageNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageVersion() As String
        Get
            Return Me.softwarePackageVersionField
        End Get
        Set
            Me.softwarePackageVersionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageProcedureName() As String
        Get
            Return Me.softwarePackageProcedureNameField
        End Get
        Set
            Me.softwarePackageProcedureNameField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds options for importing a software package. sourcePath is the only member without a Supplied
''' flag. Each of the other four values, the registration path, the based-on name and version, and
''' sourceOnManager, is paired with its own flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class ImportSoftwarePackagePropertiesByName
    
    Private sourcePathField As String
    
    Private regInfoPathField As String
    
    Private regInfoPathSuppliedField As Boolean
    
    ''' <summary>
    ''' basedOnSoftwarePackageNameField and basedOnSoftwarePackageVersionField have separate flags.
    ''' Nothing requires the two flags to be set together.
    ''' </summary>
    Private basedOnSoftwarePackageNameField As String
    
    Private basedOnSoftwarePackageNameSuppliedField As Boolean
    
    Private basedOnSoftwarePackageVersionField As String
    
    Private basedOnSoftwarePackageVersionSuppliedField As Boolean
    
    ''' <summary>
    ''' sourceOnManagerField and its flag both default to False. A new instance therefore sends
    ''' false for both, and nothing here tells an explicit False apart from an unset one.
    ''' </summary>
    Private sourceOnManagerField As Boolean
    
    Private sourceOnManagerSuppliedField As Boolean
    
    ''' <summary>
    ''' sourcePath is nullable and unflagged. Left as Nothing, it is sent as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sourcePath() As String
        Get
            Return Me.sourcePathField
        End Get
        Set
            Me.sourcePathField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property regInfoPath() As String
        Get
            Return Me.regInfoPathField
        End Get
        Set
            Me.regInfoPathField = value
        End Set
    End Property
    
    Public Property regInfoPathSupplied() As Boolean
        Get
            Return Me.regInfoPathSuppliedField
        End Get
        Set
            Me.regInfoPathSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property basedOnSoftwarePackageName() As String
        Get
            Return Me.basedOnSoftwarePackageNameField
        End Get
        Set
            Me.basedOnSoftwarePackageNameField = value
        End Set
    End Property
    
    Public Property basedOnSoftwarePackageNameSupplied() As Boolean
        Get
            Return Me.basedOnSoftwarePackageNameSuppliedField
        End Get
        Set
            Me.basedOnSoftwarePackageNameSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property basedOnSoftwarePackageVersion() As String
        Get
            Return Me.basedOnSoftwarePackageVersionField
        End Get
        Set
            Me.basedOnSoftwarePackageVersionField = value
        End Set
    End Property
    
    Public Property basedOnSoftwarePackageVersionSupplied() As Boolean
        Get
            Return Me.basedOnSoftwarePackageVersionSuppliedField
        End Get
        Set
            Me.basedOnSoftwarePackageVersionSuppliedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting sourceOnManager leaves sourceOnManagerSupplied unchanged. Callers must set the flag
    ''' themselves, as with every other pair in this code.
    ''' </summary>
    Public Property sourceOnManager() As Boolean
        Get
            Return Me.sourceOnManagerField
        End Get
        Set
            Me.sourceOnManagerField = value
        End Set
    End Property
    
    Public Property sourceOnManagerSupplied() As Boolean
        Get
            Return Me.sourceOnManagerSuppliedField
        End Get
        Set
            Me.sourceOnManagerSuppliedField = value
        End Set
    End Property
End Class
