Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System

''' <summary>
''' Request body for creating a software job order. Each option is a value plus a Boolean whose name
''' ends in "Supplied". XmlSerializer only treats members ending in "Specified" as presence
''' switches. So here the value and its flag are both always written as separate elements, and a
''' False flag never keeps the value out of the XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")> _
Public Class CreateSoftwareJobOrderProperties3

    Inherits Object

    ''' <summary>
    ''' Setting a value never touches its Supplied flag, and no setter in this class checks
    ''' anything. The flags start as False, so a caller that assigns executionDate must also set
    ''' executionDateSupplied.
    ''' </summary>
    Private executionDateField As Date

    ''' <summary>
    ''' Under SerializableAttribute, a runtime formatter stores these private fields by their names.
    ''' Renaming a backing field therefore changes that stored form, even though the XML follows the
    ''' public property names and stays the same.
    ''' </summary>
    Private executionDateSuppliedField As Boolean

    ''' <summary>
    ''' A Long covers the full signed 64-bit range. Assigning 48 writes the digits "48", and nothing
    ''' here caps the value to a sensible number of hours.
    ''' </summary>
    Private timeoutHoursField As Long

    Private timeoutHoursSuppliedField As Boolean

    ''' <summary>
    ''' This field starts at the default of SoftwareJobStartupTime. The startWhenSupplied flag next
    ''' to it plays no part in what is stored or written for it.
    ''' </summary>
    Private startWhenField As SoftwareJobStartupTime

    Private startWhenSuppliedField As Boolean

    ''' <summary>
    ''' This field starts as Nothing. An instance whose jobName is never assigned still puts a
    ''' nil-marked jobName element on the wire, next to a False jobNameSupplied.
    ''' </summary>
    Private jobNameField As String

    Private jobNameSuppliedField As Boolean

    ''' <summary>
    ''' userMessage has its own flag. Setting jobNameSupplied does not cover it, so each string
    ''' option must be flagged separately.
    ''' </summary>
    Private userMessageField As String

    Private userMessageSuppliedField As Boolean

    ''' <summary>
    ''' bootBeforeMask and bootAfterMask share one type but keep separate values and separate flags.
    ''' Copying one value into the other does not copy its Supplied state.
    ''' </summary>
    Private bootBeforeMaskField As SoftwareJobBootMask3

    Private bootBeforeMaskSuppliedField As Boolean

    Private bootAfterMaskField As SoftwareJobBootMask3

    Private bootAfterMaskSuppliedField As Boolean

    Private operationMaskField As SoftwareJobOperationMask

    Private operationMaskSuppliedField As Boolean

    ''' <summary>
    ''' No length limit or format check applies to userParameters. The text goes out as given, and
    ''' the serializer escapes characters such as "&lt;" and "&amp;" as XML entities.
    ''' </summary>
    Private userParametersField As String

    Private userParametersSuppliedField As Boolean

    Private promptTimeoutHoursField As Long

    Private promptTimeoutHoursSuppliedField As Boolean

    ''' <summary>
    ''' deliveryCalendar is plain text. Nothing here checks it against any list, so a misspelt name
    ''' is sent unchanged.
    ''' </summary>
    Private deliveryCalendarField As String

    Private deliveryCalendarSuppliedField As Boolean

    ''' <summary>
    ''' Like executionDate, this field starts as Date.MinValue with Kind Unspecified, and that is
    ''' what goes out if it is never assigned.
    ''' </summary>
    Private deliveryDateTimeField As Date

    Private deliveryDateTimeSuppliedField As Boolean

    ''' <summary>
    ''' Date is a value type, so this element is always written; if it was never assigned it goes
    ''' out as Date.MinValue. XmlSerializer writes the Kind into the text: a Utc value ends in "Z",
    ''' a Local value carries the machine's offset, and an Unspecified value carries no offset.
    ''' </summary>
    Public Property executionDate() As Date
        Get
            Return Me.executionDateField
        End Get
        Set(ByVal value As Date)
            ' The setter keeps the Kind it receives and converts nothing. A value taken from
            ' Date.Now goes out with the local offset, and one from Date.UtcNow goes out ending in
            ' Z.
            Me.executionDateField = value
        End Set
    End Property

    Public Property executionDateSupplied() As Boolean
        Get
            ' Setting the flag to True while executionDate is unassigned sends Date.MinValue
            ' marked as supplied. To request a real time, assign both the value and the flag.
            Return Me.executionDateSuppliedField
        End Get
        Set(ByVal value As Boolean)
            ' The setter stores only the Boolean. Setting it back to False leaves the stored date
            ' in place, and that date is still written.
            Me.executionDateSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' Long maps to xs:long and starts at 0, so an unassigned timeout is sent as 0 beside a False
    ''' timeoutHoursSupplied. This class does not reject negative numbers.
    ''' </summary>
    Public Property timeoutHours() As Long
        Get
            ' The getter returns exactly the stored number. It does not consult
            ' timeoutHoursSupplied, so reading 0 here does not show whether 0 was chosen or never
            ' assigned.
            Return Me.timeoutHoursField
        End Get
        Set(ByVal value As Long)
            ' Negative values are stored and written as given; for example, -1 goes out as "-1".
            ' Any range rule has to be enforced outside this class.
            Me.timeoutHoursField = value
        End Set
    End Property

    Public Property timeoutHoursSupplied() As Boolean
        Get
            ' This reports only what a caller last assigned to the flag. It is never derived from
            ' whether timeoutHours was set.
            Return Me.timeoutHoursSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.timeoutHoursSuppliedField = value
        End Set
    End Property

    Public Property startWhen() As SoftwareJobStartupTime
        Get
            Return Me.startWhenField
        End Get
        Set(ByVal value As SoftwareJobStartupTime)
            ' The setter stores the value as given and checks nothing against executionDate or the
            ' Supplied flags.
            Me.startWhenField = value
        End Set
    End Property

    ''' <summary>
    ''' startWhenSupplied and executionDateSupplied are separate. Either can be True without the
    ''' other, and nothing here keeps them consistent.
    ''' </summary>
    Public Property startWhenSupplied() As Boolean
        Get
            Return Me.startWhenSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.startWhenSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' With IsNullable set, Nothing is written as an empty element marked xsi:nil="true" rather
    ''' than left out. An empty string is written as an empty element without that mark, so the two
    ''' arrive differently. Every String member carrying the same attribute behaves the same way.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property jobName() As String
        Get
            ' The getter and setter pass values straight through. Nothing assigned here reads back
            ' as Nothing, and the nil marking on the wire is based on that.
            Return Me.jobNameField
        End Get
        Set(ByVal value As String)
            Me.jobNameField = value
        End Set
    End Property

    ''' <summary>
    ''' jobNameSupplied True with jobName still Nothing sends a supplied nil element. On the wire,
    ''' that differs from a supplied empty string.
    ''' </summary>
    Public Property jobNameSupplied() As Boolean
        Get
            Return Me.jobNameSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.jobNameSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' The IsNullable setting sits on the public property, not the private field. XmlSerializer
    ''' reads attributes from the public members it serializes and ignores private fields.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property userMessage() As String
        Get
            Return Me.userMessageField
        End Get
        Set(ByVal value As String)
            Me.userMessageField = value
        End Set
    End Property

    ''' <summary>
    ''' Example: userMessage "" with userMessageSupplied True sends an empty userMessage element
    ''' followed by userMessageSupplied holding "true".
    ''' </summary>
    Public Property userMessageSupplied() As Boolean
        Get
            Return Me.userMessageSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.userMessageSuppliedField = value
        End Set
    End Property

    Public Property bootBeforeMask() As SoftwareJobBootMask3
        Get
            Return Me.bootBeforeMaskField
        End Get
        Set(ByVal value As SoftwareJobBootMask3)
            ' The setter stores the value without checking it against bootAfterMask; both masks
            ' may hold the same value.
            Me.bootBeforeMaskField = value
        End Set
    End Property

    Public Property bootBeforeMaskSupplied() As Boolean
        Get
            Return Me.bootBeforeMaskSuppliedField
        End Get
        Set(ByVal value As Boolean)
            ' Like every flag in this type, this one is an ordinary Boolean element. It is written
            ' as "true" or "false" whether or not bootBeforeMask was assigned.
            Me.bootBeforeMaskSuppliedField = value
        End Set
    End Property

    Public Property bootAfterMask() As SoftwareJobBootMask3
        Get
            Return Me.bootAfterMaskField
        End Get
        Set(ByVal value As SoftwareJobBootMask3)
            Me.bootAfterMaskField = value
        End Set
    End Property

    Public Property bootAfterMaskSupplied() As Boolean
        Get
            Return Me.bootAfterMaskSuppliedField
        End Get
        Set(ByVal value As Boolean)
            ' Setting bootAfterMaskSupplied does not touch bootBeforeMaskSupplied; each boot mask
            ' needs its own flag.
            Me.bootAfterMaskSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' This member is typed SoftwareJobOperationMask and its element is named operationMask. The
    ''' install and set types instead carry operationMask2 of type SoftwareJobOperationMask2 under
    ''' the same operationMaskSupplied flag, so the two shapes cannot be swapped.
    ''' </summary>
    Public Property operationMask() As SoftwareJobOperationMask
        Get
            Return Me.operationMaskField
        End Get
        Set(ByVal value As SoftwareJobOperationMask)
            Me.operationMaskField = value
        End Set
    End Property

    Public Property operationMaskSupplied() As Boolean
        Get
            Return Me.operationMaskSuppliedField
        End Get
        Set(ByVal value As Boolean)
            ' This flag is written under the element name operationMaskSupplied, next to
            ' operationMask, in the order the properties are declared.
            Me.operationMaskSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property userParameters() As String
        Get
            ' The getter returns the stored string reference. Because strings are immutable in
            ' .NET, callers cannot change the stored text through it.
            Return Me.userParametersField
        End Get
        Set(ByVal value As String)
            Me.userParametersField = value
        End Set
    End Property

    Public Property userParametersSupplied() As Boolean
        Get
            Return Me.userParametersSuppliedField
        End Get
        Set(ByVal value As Boolean)
            ' A True flag with userParameters left as Nothing sends a supplied nil element rather
            ' than omitting the parameters.
            Me.userParametersSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' promptTimeoutHours has its own flag, separate from timeoutHours; supplying one says nothing
    ''' about the other.
    ''' </summary>
    Public Property promptTimeoutHours() As Long
        Get
            ' Example: promptTimeoutHours 2 with its flag True, and timeoutHours left at 0 with a
            ' False flag, sends both numbers, "2" and "0". Only the prompt value is marked as
            ' supplied.
            Return Me.promptTimeoutHoursField
        End Get
        Set(ByVal value As Long)
            Me.promptTimeoutHoursField = value
        End Set
    End Property

    Public Property promptTimeoutHoursSupplied() As Boolean
        Get
            Return Me.promptTimeoutHoursSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.promptTimeoutHoursSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property deliveryCalendar() As String
        Get
            Return Me.deliveryCalendarField
        End Get
        Set(ByVal value As String)
            ' The setter stores the calendar text unchanged, with no trimming or case change. "
            ' Weekdays" and "Weekdays" are sent as different values.
            Me.deliveryCalendarField = value
        End Set
    End Property

    Public Property deliveryCalendarSupplied() As Boolean
        Get
            Return Me.deliveryCalendarSuppliedField
        End Get
        Set(ByVal value As Boolean)
            ' deliveryCalendarSupplied and deliveryDateTimeSupplied are independent. Supplying a
            ' calendar does not mark a delivery time as supplied, or the reverse.
            Me.deliveryCalendarSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' Property names become element names, so this goes out as deliveryDateTime.
    ''' SetSoftwareJobProperties3 and SoftwareJobProperties3 carry deliveryDate instead, and
    ''' renaming either one to match would change the XML.
    ''' </summary>
    Public Property deliveryDateTime() As Date
        Get
            Return Me.deliveryDateTimeField
        End Get
        Set(ByVal value As Date)
            ' As with executionDate, the Kind of the assigned value decides whether the written
            ' text ends in Z, carries an offset or carries none.
            Me.deliveryDateTimeField = value
        End Set
    End Property

    ''' <summary>
    ''' This is the last property declared, so deliveryDateTimeSupplied is the last element this
    ''' type writes.
    ''' </summary>
    Public Property deliveryDateTimeSupplied() As Boolean
        Get
            Return Me.deliveryDateTimeSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.deliveryDateTimeSuppliedField = value
        End Set
    End Property

End Class

''' <summary>
''' Shape of a job as read back; unlike the request types it has no Supplied flags. On
''' deserialization a missing Long element leaves 0 and a missing Date leaves Date.MinValue. An
''' absent value therefore cannot be told from one that really is 0 or MinValue.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")> _
Public Class SoftwareJobProperties3

    Inherits Object

    ''' <summary>
    ''' For these nullable strings, an element marked xsi:nil comes back as Nothing, while an empty
    ''' element comes back as an empty string.
    ''' </summary>
    Private softwareJobIdField As String

    ''' <summary>
    ''' The setters are public because XmlSerializer reads back only properties that can be both
    ''' read and written. A property made read-only would be skipped and keep its default after
    ''' deserializing.
    ''' </summary>
    Private softwareJobNameField As String

    ''' <summary>
    ''' softwarePackageId and softwareJobId are both plain strings. Nothing in this class ties a job
    ''' to its package beyond their being carried side by side.
    ''' </summary>
    Private softwarePackageIdField As String

    Private softwarePackageNameField As String

    ''' <summary>
    ''' The version is held as text, so it compares as a string, not as a number. With ordinal
    ''' comparison, "10" sorts before "9" because '1' comes before '9'.
    ''' </summary>
    Private softwarePackageVersionField As String

    Private softwarePackageTypeField As SoftwarePackageType

    Private softwarePackageProcedureIdField As String

    Private softwarePackageProcedureNameField As String

    ''' <summary>
    ''' Under the default setting, each Date here gets its Kind from the text: a "Z" suffix gives
    ''' Utc, an offset is converted to Local, and no suffix gives Unspecified. Bring both sides to
    ''' the same Kind before comparing these values.
    ''' </summary>
    Private executionDateField As Date

    ''' <summary>
    ''' createdDate is a separate element from executionDate. If one is absent it becomes
    ''' Date.MinValue, while the other can still hold a real value.
    ''' </summary>
    Private createdDateField As Date

    Private timeoutHoursField As Long

    Private softwareJobTypeField As SoftwareJobType

    Private softwareJobStateField As SoftwareJobState

    Private startWhenField As SoftwareJobStartupTime

    ''' <summary>
    ''' permissionMask appears only in this read shape. None of the request types here carries it,
    ''' so it cannot be sent back through them.
    ''' </summary>
    Private permissionMaskField As SoftwareJobPermissionMask

    Private bootBeforeMaskField As SoftwareJobBootMask3

    Private bootAfterMaskField As SoftwareJobBootMask3

    ''' <summary>
    ''' This is a class, not a value, and has no IsNullable. When it is Nothing the element is
    ''' omitted on write, and when the element is absent on read the property stays Nothing.
    ''' </summary>
    Private operationMask2Field As SoftwareJobOperationMask2

    Private userParametersField As String

    ''' <summary>
    ''' The same rule as operationMask2 applies: if the response lacks this element the property is
    ''' Nothing, so check for that before reading the counts.
    ''' </summary>
    Private jobStatusCountersField As SoftwareJobStatusCounters

    ''' <summary>
    ''' internalMask is a plain Long, unlike the other masks, whose types are declared elsewhere.
    ''' This class gives its bits no meaning.
    ''' </summary>
    Private internalMaskField As Long

    ''' <summary>
    ''' orderNumber, internalMask, cause, causeParam, renewState and softwareJobTask appear only in
    ''' this read shape. None of the create or set types has a matching member.
    ''' </summary>
    Private orderNumberField As Long

    Private promptTimeoutHoursField As Long

    ''' <summary>
    ''' Like the other members, softwareJobTask is set only by the serializer or a caller. The class
    ''' never fills it from other fields.
    ''' </summary>
    Private softwareJobTaskField As SoftwareJobTask

    Private deliveryCalendarField As String

    ''' <summary>
    ''' The read shape calls this deliveryDate, matching SetSoftwareJobProperties3 rather than the
    ''' deliveryDateTime of the create types. A value read here maps by name only onto the set
    ''' request.
    ''' </summary>
    Private deliveryDateField As Date

    ''' <summary>
    ''' cause is a number and causeParam a separate nullable string. Nothing in this class links
    ''' them or requires one when the other is present.
    ''' </summary>
    Private causeField As Long

    Private causeParamField As String

    Private renewStateField As SoftwareJobRenewState

    Private userMessageField As String

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property softwareJobId() As String
        Get
            ' softwareJobId is text, so ids compare as strings; "007" and "7" are different values
            ' here.
            Return Me.softwareJobIdField
        End Get
        Set(ByVal value As String)
            Me.softwareJobIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property softwareJobName() As String
        Get
            Return Me.softwareJobNameField
        End Get
        Set(ByVal value As String)
            Me.softwareJobNameField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property softwarePackageId() As String
        Get
            Return Me.softwarePackageIdField
        End Get
        Set(ByVal value As String)
            Me.softwarePackageIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property softwarePackageName() As String
        Get
            Return Me.softwarePackageNameField
        End Get
        Set(ByVal value As String)
            Me.softwarePackageNameField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property softwarePackageVersion() As String
        Get
            Return Me.softwarePackageVersionField
        End Get
        Set(ByVal value As String)
            Me.softwarePackageVersionField = value
        End Set
    End Property

    Public Property softwarePackageType() As SoftwarePackageType
        Get
            ' The getter returns whatever the serializer or a caller last stored. No fallback is
            ' computed when the element was missing.
            Return Me.softwarePackageTypeField
        End Get
        Set(ByVal value As SoftwarePackageType)
            Me.softwarePackageTypeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property softwarePackageProcedureId() As String
        Get
            Return Me.softwarePackageProcedureIdField
        End Get
        Set(ByVal value As String)
            Me.softwarePackageProcedureIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property softwarePackageProcedureName() As String
        Get
            Return Me.softwarePackageProcedureNameField
        End Get
        Set(ByVal value As String)
            Me.softwarePackageProcedureNameField = value
        End Set
    End Property

    Public Property executionDate() As Date
        Get
            ' On read, executionDate takes its Kind from the response text, so two jobs read back
            ' can hold values of different Kinds.
            Return Me.executionDateField
        End Get
        Set(ByVal value As Date)
            Me.executionDateField = value
        End Set
    End Property

    Public Property createdDate() As Date
        Get
            Return Me.createdDateField
        End Get
        Set(ByVal value As Date)
            Me.createdDateField = value
        End Set
    End Property

    Public Property timeoutHours() As Long
        Get
            ' If this element holds text that is not a valid integer, Deserialize throws
            ' InvalidOperationException instead of leaving 0.
            Return Me.timeoutHoursField
        End Get
        Set(ByVal value As Long)
            Me.timeoutHoursField = value
        End Set
    End Property

    Public Property softwareJobType() As SoftwareJobType
        Get
            Return Me.softwareJobTypeField
        End Get
        Set(ByVal value As SoftwareJobType)
            Me.softwareJobTypeField = value
        End Set
    End Property

    Public Property softwareJobState() As SoftwareJobState
        Get
            Return Me.softwareJobStateField
        End Get
        Set(ByVal value As SoftwareJobState)
            Me.softwareJobStateField = value
        End Set
    End Property

    Public Property startWhen() As SoftwareJobStartupTime
        Get
            Return Me.startWhenField
        End Get
        Set(ByVal value As SoftwareJobStartupTime)
            Me.startWhenField = value
        End Set
    End Property

    Public Property permissionMask() As SoftwareJobPermissionMask
        Get
            Return Me.permissionMaskField
        End Get
        Set(ByVal value As SoftwareJobPermissionMask)
            Me.permissionMaskField = value
        End Set
    End Property

    Public Property bootBeforeMask() As SoftwareJobBootMask3
        Get
            Return Me.bootBeforeMaskField
        End Get
        Set(ByVal value As SoftwareJobBootMask3)
            Me.bootBeforeMaskField = value
        End Set
    End Property

    Public Property bootAfterMask() As SoftwareJobBootMask3
        Get
            Return Me.bootAfterMaskField
        End Get
        Set(ByVal value As SoftwareJobBootMask3)
            Me.bootAfterMaskField = value
        End Set
    End Property

    Public Property operationMask2() As SoftwareJobOperationMask2
        Get
            ' The getter returns the same object the serializer created, so changes made through
            ' it alter this instance. Assigning it to a request type shares that one object
            ' between both.
            Return Me.operationMask2Field
        End Get
        Set(ByVal value As SoftwareJobOperationMask2)
            Me.operationMask2Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property userParameters() As String
        Get
            Return Me.userParametersField
        End Get
        Set(ByVal value As String)
            Me.userParametersField = value
        End Set
    End Property

    Public Property jobStatusCounters() As SoftwareJobStatusCounters
        Get
            ' When jobStatusCounters is not Nothing, the getter hands out the live instance. Edits
            ' to its counts are seen by every holder of the reference.
            Return Me.jobStatusCountersField
        End Get
        Set(ByVal value As SoftwareJobStatusCounters)
            Me.jobStatusCountersField = value
        End Set
    End Property

    Public Property internalMask() As Long
        Get
            ' The stored Long comes back unchanged; the class attaches no meaning to it.
            Return Me.internalMaskField
        End Get
        Set(ByVal value As Long)
            Me.internalMaskField = value
        End Set
    End Property

    Public Property orderNumber() As Long
        Get
            ' orderNumber is read back as a number, so leading zeros in the response text are
            ' lost.
            Return Me.orderNumberField
        End Get
        Set(ByVal value As Long)
            Me.orderNumberField = value
        End Set
    End Property

    Public Property promptTimeoutHours() As Long
        Get
            Return Me.promptTimeoutHoursField
        End Get
        Set(ByVal value As Long)
            Me.promptTimeoutHoursField = value
        End Set
    End Property

    Public Property softwareJobTask() As SoftwareJobTask
        Get
            Return Me.softwareJobTaskField
        End Get
        Set(ByVal value As SoftwareJobTask)
            Me.softwareJobTaskField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property deliveryCalendar() As String
        Get
            Return Me.deliveryCalendarField
        End Get
        Set(ByVal value As String)
            Me.deliveryCalendarField = value
        End Set
    End Property

    Public Property deliveryDate() As Date
        Get
            Return Me.deliveryDateField
        End Get
        Set(ByVal value As Date)
            Me.deliveryDateField = value
        End Set
    End Property

    Public Property cause() As Long
        Get
            Return Me.causeField
        End Get
        Set(ByVal value As Long)
            ' The setter accepts any Long. Zero is also what an absent cause element leaves
            ' behind.
            Me.causeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property causeParam() As String
        Get
            Return Me.causeParamField
        End Get
        Set(ByVal value As String)
            ' causeParam follows the nil rule of the other nullable strings. An empty element
            ' gives "", and a nil one gives Nothing.
            Me.causeParamField = value
        End Set
    End Property

    Public Property renewState() As SoftwareJobRenewState
        Get
            Return Me.renewStateField
        End Get
        Set(ByVal value As SoftwareJobRenewState)
            Me.renewStateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property userMessage() As String
        Get
            ' userMessage is the last property of this read shape, and the serializer writes it
            ' last when this object is serialized.
            Return Me.userMessageField
        End Get
        Set(ByVal value As String)
            Me.userMessageField = value
        End Set
    End Property

End Class

''' <summary>
''' Thirteen independent Boolean elements, not one number with packed bits despite the "Mask" in the
''' name. Each is always serialized and starts False, so a freshly created instance sends all
''' thirteen flags as False rather than leaving any out.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")> _
Public Class SoftwareJobOperationMask2

    Inherits Object

    ''' <summary>
    ''' XmlSerializer needs a public parameterless constructor. This class relies on the implicit
    ''' one, so adding only a constructor with parameters would stop it from serializing.
    ''' </summary>
    Private offlineField As Boolean

    ''' <summary>
    ''' Each flag is written as the literal "true" or "false". On reading, "1" and "0" are also
    ''' accepted, following the xs:boolean rules.
    ''' </summary>
    Private promptField As Boolean

    Private calendarControlField As Boolean

    Private shieldField As Boolean

    Private noPromptCancelField As Boolean

    ''' <summary>
    ''' rerun, renewFailedOnly and reInstall are stored independently. Setting one neither sets nor
    ''' clears another, and the class rejects no combination.
    ''' </summary>
    Private rerunField As Boolean

    ''' <summary>
    ''' execPromptTimeout and prompt are separate flags. This class does not require prompt to be
    ''' True when execPromptTimeout is.
    ''' </summary>
    Private execPromptTimeoutField As Boolean

    Private resolveQueryGroupsField As Boolean

    Private autoDeliverItemField As Boolean

    Private defaultItemProcField As Boolean

    Private renewFailedOnlyField As Boolean

    Private runAtShutdownField As Boolean

    Private reInstallField As Boolean

    Public Property offline() As Boolean
        Get
            ' Example: a new instance with only offline set True serializes thirteen elements:
            ' offline "true" and twelve "false".
            Return Me.offlineField
        End Get
        Set(ByVal value As Boolean)
            Me.offlineField = value
        End Set
    End Property

    Public Property prompt() As Boolean
        Get
            Return Me.promptField
        End Get
        Set(ByVal value As Boolean)
            ' The setter stores the Boolean alone and never changes noPromptCancel or any other
            ' flag.
            Me.promptField = value
        End Set
    End Property

    Public Property calendarControl() As Boolean
        Get
            Return Me.calendarControlField
        End Get
        Set(ByVal value As Boolean)
            Me.calendarControlField = value
        End Set
    End Property

    Public Property shield() As Boolean
        Get
            Return Me.shieldField
        End Get
        Set(ByVal value As Boolean)
            Me.shieldField = value
        End Set
    End Property

    Public Property noPromptCancel() As Boolean
        Get
            ' noPromptCancel is independent of prompt; both may be True, both False, or one of
            ' each.
            Return Me.noPromptCancelField
        End Get
        Set(ByVal value As Boolean)
            Me.noPromptCancelField = value
        End Set
    End Property

    Public Property rerun() As Boolean
        Get
            Return Me.rerunField
        End Get
        Set(ByVal value As Boolean)
            Me.rerunField = value
        End Set
    End Property

    Public Property execPromptTimeout() As Boolean
        Get
            Return Me.execPromptTimeoutField
        End Get
        Set(ByVal value As Boolean)
            Me.execPromptTimeoutField = value
        End Set
    End Property

    Public Property resolveQueryGroups() As Boolean
        Get
            Return Me.resolveQueryGroupsField
        End Get
        Set(ByVal value As Boolean)
            ' resolveQueryGroups starts False like the others, so an untouched instance explicitly
            ' sends it as False.
            Me.resolveQueryGroupsField = value
        End Set
    End Property

    Public Property autoDeliverItem() As Boolean
        Get
            Return Me.autoDeliverItemField
        End Get
        Set(ByVal value As Boolean)
            Me.autoDeliverItemField = value
        End Set
    End Property

    Public Property defaultItemProc() As Boolean
        Get
            Return Me.defaultItemProcField
        End Get
        Set(ByVal value As Boolean)
            ' Setting autoDeliverItem and defaultItemProc together needs two separate assignments;
            ' neither setter touches the other field.
            Me.defaultItemProcField = value
        End Set
    End Property

    Public Property renewFailedOnly() As Boolean
        Get
            Return Me.renewFailedOnlyField
        End Get
        Set(ByVal value As Boolean)
            Me.renewFailedOnlyField = value
        End Set
    End Property

    Public Property runAtShutdown() As Boolean
        Get
            Return Me.runAtShutdownField
        End Get
        Set(ByVal value As Boolean)
            Me.runAtShutdownField = value
        End Set
    End Property

    Public Property reInstall() As Boolean
        Get
            Return Me.reInstallField
        End Get
        Set(ByVal value As Boolean)
            ' reInstall is the last property declared, so its element closes the thirteen written
            ' by this type.
            Me.reInstallField = value
        End Set
    End Property

End Class

''' <summary>
''' Four counts, each an xs:long that reads back as 0 when its element is absent. Nothing in this
''' class keeps them non-negative or ties one to another.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")> _
Public Class SoftwareJobStatusCounters

    Inherits Object

    ''' <summary>
    ''' Example: waiting 3, active 1, ok 10 and failed 2. There is no total member, so a caller adds
    ''' them to get 16. With the default overflow checking in Visual Basic, a sum past Long.MaxValue
    ''' throws OverflowException rather than wrapping.
    ''' </summary>
    Private waitingField As Long

    Private activeField As Long

    Private okField As Long

    Private failedField As Long

    ''' <summary>
    ''' An absent waiting element reads back as 0, the same as a real count of zero.
    ''' </summary>
    Public Property waiting() As Long
        Get
            Return Me.waitingField
        End Get
        Set(ByVal value As Long)
            Me.waitingField = value
        End Set
    End Property

    Public Property active() As Long
        Get
            Return Me.activeField
        End Get
        Set(ByVal value As Long)
            Me.activeField = value
        End Set
    End Property

    ''' <summary>
    ''' Dividing Longs with "/" in Visual Basic gives a Double. ok 10 and failed 2 give 10 / 12,
    ''' about 0.83, while both at 0 give NaN rather than an exception.
    ''' </summary>
    Public Property ok() As Long
        Get
            Return Me.okField
        End Get
        Set(ByVal value As Long)
            Me.okField = value
        End Set
    End Property

    Public Property failed() As Long
        Get
            Return Me.failedField
        End Get
        Set(ByVal value As Long)
            ' The setter accepts any Long, including negatives, because no check ties failed to
            ' the other three counts.
            Me.failedField = value
        End Set
    End Property

End Class

''' <summary>
''' Request body for changing an existing job. It follows the same value-plus-Supplied pattern as
''' the create types: every element, flags included, is always written, and assigning a value does
''' not set its flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")> _
Public Class SetSoftwareJobProperties3

    Inherits Object

    ''' <summary>
    ''' Here the name member is softwareJobName, where the create types use jobName; since element
    ''' names follow property names, the two are not interchangeable.
    ''' </summary>
    Private softwareJobNameField As String

    ''' <summary>
    ''' Every Supplied flag in this type starts False. A new set request with nothing assigned sends
    ''' every value element except operationMask2, with all flags False.
    ''' </summary>
    Private softwareJobNameSuppliedField As Boolean

    Private userMessageField As String

    Private userMessageSuppliedField As Boolean

    ''' <summary>
    ''' executionDate here follows the same Kind rules as in the create types. A value read from
    ''' SoftwareJobProperties3 keeps the Kind it was read with when assigned here.
    ''' </summary>
    Private executionDateField As Date

    Private executionDateSuppliedField As Boolean

    Private timeoutHoursField As Long

    Private timeoutHoursSuppliedField As Boolean

    Private startWhenField As SoftwareJobStartupTime

    Private startWhenSuppliedField As Boolean

    ''' <summary>
    ''' bootBeforeMask uses the same type as the read shape's bootBeforeMask, so a value read back
    ''' can be assigned here directly.
    ''' </summary>
    Private bootBeforeMaskField As SoftwareJobBootMask3

    Private bootBeforeMaskSuppliedField As Boolean

    Private bootAfterMaskField As SoftwareJobBootMask3

    Private bootAfterMaskSuppliedField As Boolean

    ''' <summary>
    ''' The value field is operationMask2 but its flag is operationMaskSupplied. Both names are
    ''' element names on the wire, so renaming either to match the other changes the XML.
    ''' </summary>
    Private operationMask2Field As SoftwareJobOperationMask2

    ''' <summary>
    ''' operationMaskSupplied is written whether or not operationMask2 is Nothing. True with a
    ''' Nothing mask sends the flag with no mask element beside it.
    ''' </summary>
    Private operationMaskSuppliedField As Boolean

    Private userParametersField As String

    Private userParametersSuppliedField As Boolean

    ''' <summary>
    ''' promptTimeoutHours and its flag match the create types in name and type, so code filling
    ''' both request kinds can treat this pair alike.
    ''' </summary>
    Private promptTimeoutHoursField As Long

    Private promptTimeoutHoursSuppliedField As Boolean

    Private deliveryCalendarField As String

    Private deliveryCalendarSuppliedField As Boolean

    ''' <summary>
    ''' Named deliveryDate here, not deliveryDateTime as in the create types, for the same
    ''' element-name reason.
    ''' </summary>
    Private deliveryDateField As Date

    Private deliveryDateSuppliedField As Boolean

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property softwareJobName() As String
        Get
            Return Me.softwareJobNameField
        End Get
        Set(ByVal value As String)
            ' The setter stores Nothing as readily as text. With softwareJobNameSupplied True,
            ' Nothing sends a supplied nil name.
            Me.softwareJobNameField = value
        End Set
    End Property

    Public Property softwareJobNameSupplied() As Boolean
        Get
            Return Me.softwareJobNameSuppliedField
        End Get
        Set(ByVal value As Boolean)
            ' This flag pairs with softwareJobName only. A flag named jobNameSupplied does not
            ' exist in this type.
            Me.softwareJobNameSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property userMessage() As String
        Get
            Return Me.userMessageField
        End Get
        Set(ByVal value As String)
            Me.userMessageField = value
        End Set
    End Property

    Public Property userMessageSupplied() As Boolean
        Get
            Return Me.userMessageSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.userMessageSuppliedField = value
        End Set
    End Property

    Public Property executionDate() As Date
        Get
            Return Me.executionDateField
        End Get
        Set(ByVal value As Date)
            ' The setter stores the Date unchanged. Assigning a value without setting
            ' executionDateSupplied leaves the flag False on the wire.
            Me.executionDateField = value
        End Set
    End Property

    Public Property executionDateSupplied() As Boolean
        Get
            Return Me.executionDateSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.executionDateSuppliedField = value
        End Set
    End Property

    Public Property timeoutHours() As Long
        Get
            Return Me.timeoutHoursField
        End Get
        Set(ByVal value As Long)
            ' Example: timeoutHours 24 with its flag left False sends "24" next to a False
            ' timeoutHoursSupplied.
            Me.timeoutHoursField = value
        End Set
    End Property

    Public Property timeoutHoursSupplied() As Boolean
        Get
            Return Me.timeoutHoursSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.timeoutHoursSuppliedField = value
        End Set
    End Property

    Public Property startWhen() As SoftwareJobStartupTime
        Get
            Return Me.startWhenField
        End Get
        Set(ByVal value As SoftwareJobStartupTime)
            ' startWhen is stored without reference to executionDate, just as in the create types.
            Me.startWhenField = value
        End Set
    End Property

    Public Property startWhenSupplied() As Boolean
        Get
            Return Me.startWhenSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.startWhenSuppliedField = value
        End Set
    End Property

    Public Property bootBeforeMask() As SoftwareJobBootMask3
        Get
            Return Me.bootBeforeMaskField
        End Get
        Set(ByVal value As SoftwareJobBootMask3)
            Me.bootBeforeMaskField = value
        End Set
    End Property

    Public Property bootBeforeMaskSupplied() As Boolean
        Get
            Return Me.bootBeforeMaskSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.bootBeforeMaskSuppliedField = value
        End Set
    End Property

    Public Property bootAfterMask() As SoftwareJobBootMask3
        Get
            Return Me.bootAfterMaskField
        End Get
        Set(ByVal value As SoftwareJobBootMask3)
            Me.bootAfterMaskField = value
        End Set
    End Property

    Public Property bootAfterMaskSupplied() As Boolean
        Get
            Return Me.bootAfterMaskSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.bootAfterMaskSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' When this is Nothing its element is left out, while operationMaskSupplied is still written
    ''' with whatever value it holds.
    ''' </summary>
    Public Property operationMask2() As SoftwareJobOperationMask2
        Get
            ' The getter returns the stored reference. Setting flags on the object it returns
            ' changes this request's mask, with no need to assign it again.
            Return Me.operationMask2Field
        End Get
        Set(ByVal value As SoftwareJobOperationMask2)
            ' Assigning one SoftwareJobOperationMask2 instance to several requests makes them
            ' share it, so a later change to it shows in all of them.
            Me.operationMask2Field = value
        End Set
    End Property

    Public Property operationMaskSupplied() As Boolean
        Get
            Return Me.operationMaskSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.operationMaskSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property userParameters() As String
        Get
            Return Me.userParametersField
        End Get
        Set(ByVal value As String)
            ' userParameters text is stored as given and escaped by the serializer when written,
            ' as in the create types.
            Me.userParametersField = value
        End Set
    End Property

    Public Property userParametersSupplied() As Boolean
        Get
            Return Me.userParametersSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.userParametersSuppliedField = value
        End Set
    End Property

    Public Property promptTimeoutHours() As Long
        Get
            Return Me.promptTimeoutHoursField
        End Get
        Set(ByVal value As Long)
            ' Any Long is accepted, and the number is written even while
            ' promptTimeoutHoursSupplied is False.
            Me.promptTimeoutHoursField = value
        End Set
    End Property

    Public Property promptTimeoutHoursSupplied() As Boolean
        Get
            Return Me.promptTimeoutHoursSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.promptTimeoutHoursSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property deliveryCalendar() As String
        Get
            Return Me.deliveryCalendarField
        End Get
        Set(ByVal value As String)
            ' deliveryCalendar here is a nullable string like the others; an empty string and
            ' Nothing reach the service as different XML.
            Me.deliveryCalendarField = value
        End Set
    End Property

    Public Property deliveryCalendarSupplied() As Boolean
        Get
            Return Me.deliveryCalendarSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.deliveryCalendarSuppliedField = value
        End Set
    End Property

    Public Property deliveryDate() As Date
        Get
            Return Me.deliveryDateField
        End Get
        Set(ByVal value As Date)
            ' The setter keeps the assigned Kind. A deliveryDate read from SoftwareJobProperties3
            ' can be assigned here directly, since both use the same name and type.
            Me.deliveryDateField = value
        End Set
    End Property

    Public Property deliveryDateSupplied() As Boolean
        Get
            Return Me.deliveryDateSuppliedField
        End Get
        Set(ByVal value As Boolean)
            ' This is the last property declared, so deliveryDateSupplied closes the elements this
            ' type writes.
            Me.deliveryDateSuppliedField = value
        End Set
    End Property

End Class

''' <summary>
''' Same as CreateInstallSoftwareJobOrderProperties3 but without the executionDate and
''' deliveryDateTime pairs. Every other member and flag has the same name, type and order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")> _
Public Class CreateInstallSoftwareJobOrderPolicyProperties3

    Inherits Object

    ''' <summary>
    ''' This type has no executionDate. Among its timing options, only timeoutHours, startWhen and
    ''' promptTimeoutHours remain, each with its own flag.
    ''' </summary>
    Private timeoutHoursField As Long

    Private timeoutHoursSuppliedField As Boolean

    Private startWhenField As SoftwareJobStartupTime

    Private startWhenSuppliedField As Boolean

    ''' <summary>
    ''' jobName starts as Nothing here too, so an untouched policy request sends a nil jobName next
    ''' to a False flag.
    ''' </summary>
    Private jobNameField As String

    Private jobNameSuppliedField As Boolean

    Private userMessageField As String

    Private userMessageSuppliedField As Boolean

    Private bootBeforeMaskField As SoftwareJobBootMask3

    Private bootBeforeMaskSuppliedField As Boolean

    Private bootAfterMaskField As SoftwareJobBootMask3

    Private bootAfterMaskSuppliedField As Boolean

    ''' <summary>
    ''' operationMask2 starts as Nothing. Its element is omitted until a SoftwareJobOperationMask2
    ''' instance is assigned, while operationMaskSupplied is always written.
    ''' </summary>
    Private operationMask2Field As SoftwareJobOperationMask2

    Private operationMaskSuppliedField As Boolean

    Private userParametersField As String

    Private userParametersSuppliedField As Boolean

    Private promptTimeoutHoursField As Long

    Private promptTimeoutHoursSuppliedField As Boolean

    ''' <summary>
    ''' deliveryCalendar is the last pair in this type, so deliveryCalendarSupplied is its final
    ''' element.
    ''' </summary>
    Private deliveryCalendarField As String

    Private deliveryCalendarSuppliedField As Boolean

    ''' <summary>
    ''' XmlSerializer takes element order from the order in which reflection lists the properties,
    ''' which in practice is declaration order; moving a property can move its element.
    ''' </summary>
    Public Property timeoutHours() As Long
        Get
            Return Me.timeoutHoursField
        End Get
        Set(ByVal value As Long)
            ' The setter stores any Long without range checks, the same as in the other request
            ' types.
            Me.timeoutHoursField = value
        End Set
    End Property

    Public Property timeoutHoursSupplied() As Boolean
        Get
            Return Me.timeoutHoursSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.timeoutHoursSuppliedField = value
        End Set
    End Property

    Public Property startWhen() As SoftwareJobStartupTime
        Get
            Return Me.startWhenField
        End Get
        Set(ByVal value As SoftwareJobStartupTime)
            ' The value is stored without checking it against any flag or other member.
            Me.startWhenField = value
        End Set
    End Property

    Public Property startWhenSupplied() As Boolean
        Get
            Return Me.startWhenSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.startWhenSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property jobName() As String
        Get
            Return Me.jobNameField
        End Get
        Set(ByVal value As String)
            ' Assigning jobName does not set jobNameSupplied; both must be assigned for the name
            ' to be marked as supplied.
            Me.jobNameField = value
        End Set
    End Property

    Public Property jobNameSupplied() As Boolean
        Get
            Return Me.jobNameSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.jobNameSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property userMessage() As String
        Get
            Return Me.userMessageField
        End Get
        Set(ByVal value As String)
            ' The setter accepts Nothing, an empty string or text; each is written differently, as
            ' described on the create types.
            Me.userMessageField = value
        End Set
    End Property

    Public Property userMessageSupplied() As Boolean
        Get
            Return Me.userMessageSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.userMessageSuppliedField = value
        End Set
    End Property

    Public Property bootBeforeMask() As SoftwareJobBootMask3
        Get
            Return Me.bootBeforeMaskField
        End Get
        Set(ByVal value As SoftwareJobBootMask3)
            ' bootBeforeMask shares its type with the read shape, so a value read from an existing
            ' job can be copied here unchanged.
            Me.bootBeforeMaskField = value
        End Set
    End Property

    Public Property bootBeforeMaskSupplied() As Boolean
        Get
            Return Me.bootBeforeMaskSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.bootBeforeMaskSuppliedField = value
        End Set
    End Property

    Public Property bootAfterMask() As SoftwareJobBootMask3
        Get
            Return Me.bootAfterMaskField
        End Get
        Set(ByVal value As SoftwareJobBootMask3)
            Me.bootAfterMaskField = value
        End Set
    End Property

    Public Property bootAfterMaskSupplied() As Boolean
        Get
            Return Me.bootAfterMaskSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.bootAfterMaskSuppliedField = value
        End Set
    End Property

    Public Property operationMask2() As SoftwareJobOperationMask2
        Get
            Return Me.operationMask2Field
        End Get
        Set(ByVal value As SoftwareJobOperationMask2)
            ' The setter keeps the reference it is given and copies nothing. Later edits to that
            ' mask object change what this request sends.
            Me.operationMask2Field = value
        End Set
    End Property

    Public Property operationMaskSupplied() As Boolean
        Get
            Return Me.operationMaskSuppliedField
        End Get
        Set(ByVal value As Boolean)
            ' This flag and operationMask2 are set separately. Assigning a mask object leaves
            ' operationMaskSupplied False until it is set as well.
            Me.operationMaskSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property userParameters() As String
        Get
            Return Me.userParametersField
        End Get
        Set(ByVal value As String)
            ' userParameters is stored as given, with no trimming or validation.
            Me.userParametersField = value
        End Set
    End Property

    Public Property userParametersSupplied() As Boolean
        Get
            Return Me.userParametersSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.userParametersSuppliedField = value
        End Set
    End Property

    Public Property promptTimeoutHours() As Long
        Get
            Return Me.promptTimeoutHoursField
        End Get
        Set(ByVal value As Long)
            ' Example: promptTimeoutHours 1 with its flag True sends "1" marked as supplied, while
            ' timeoutHours and its flag keep whatever they hold.
            Me.promptTimeoutHoursField = value
        End Set
    End Property

    Public Property promptTimeoutHoursSupplied() As Boolean
        Get
            Return Me.promptTimeoutHoursSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.promptTimeoutHoursSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property deliveryCalendar() As String
        Get
            Return Me.deliveryCalendarField
        End Get
        Set(ByVal value As String)
            ' The stored calendar name is sent as text, and Nothing becomes a nil element.
            Me.deliveryCalendarField = value
        End Set
    End Property

    Public Property deliveryCalendarSupplied() As Boolean
        Get
            Return Me.deliveryCalendarSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.deliveryCalendarSuppliedField = value
        End Set
    End Property

End Class

''' <summary>
''' Request body for creating an install job order. It has the same members as
''' CreateSoftwareJobOrderProperties3, except that the operation options are a
''' SoftwareJobOperationMask2 object under operationMask2, still flagged by operationMaskSupplied.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")> _
Public Class CreateInstallSoftwareJobOrderProperties3

    Inherits Object

    ''' <summary>
    ''' executionDate comes first in this type, so its element and flag lead the request, as in
    ''' CreateSoftwareJobOrderProperties3.
    ''' </summary>
    Private executionDateField As Date

    Private executionDateSuppliedField As Boolean

    Private timeoutHoursField As Long

    Private timeoutHoursSuppliedField As Boolean

    Private startWhenField As SoftwareJobStartupTime

    Private startWhenSuppliedField As Boolean

    ''' <summary>
    ''' jobName and the other nullable strings keep the same names as in the plain create type, so
    ''' code that fills one type's strings can fill the other's the same way.
    ''' </summary>
    Private jobNameField As String

    Private jobNameSuppliedField As Boolean

    Private userMessageField As String

    Private userMessageSuppliedField As Boolean

    Private bootBeforeMaskField As SoftwareJobBootMask3

    Private bootBeforeMaskSuppliedField As Boolean

    Private bootAfterMaskField As SoftwareJobBootMask3

    Private bootAfterMaskSuppliedField As Boolean

    ''' <summary>
    ''' This field starts as Nothing. Until a mask object is assigned, the install request carries
    ''' no operationMask2 element at all.
    ''' </summary>
    Private operationMask2Field As SoftwareJobOperationMask2

    Private operationMaskSuppliedField As Boolean

    Private userParametersField As String

    Private userParametersSuppliedField As Boolean

    Private promptTimeoutHoursField As Long

    Private promptTimeoutHoursSuppliedField As Boolean

    Private deliveryCalendarField As String

    Private deliveryCalendarSuppliedField As Boolean

    ''' <summary>
    ''' deliveryDateTime keeps the create-type name rather than the deliveryDate used by the set and
    ''' read shapes.
    ''' </summary>
    Private deliveryDateTimeField As Date

    Private deliveryDateTimeSuppliedField As Boolean

    Public Property executionDate() As Date
        Get
            Return Me.executionDateField
        End Get
        Set(ByVal value As Date)
            ' The setter stores the Date with its Kind unchanged. A Utc value goes out ending in
            ' Z, and an Unspecified value goes out with no offset.
            Me.executionDateField = value
        End Set
    End Property

    Public Property executionDateSupplied() As Boolean
        Get
            Return Me.executionDateSuppliedField
        End Get
        Set(ByVal value As Boolean)
            ' Setting this flag True without assigning executionDate sends Date.MinValue marked as
            ' supplied.
            Me.executionDateSuppliedField = value
        End Set
    End Property

    Public Property timeoutHours() As Long
        Get
            Return Me.timeoutHoursField
        End Get
        Set(ByVal value As Long)
            ' Negative or very large Longs are stored and written without complaint.
            Me.timeoutHoursField = value
        End Set
    End Property

    Public Property timeoutHoursSupplied() As Boolean
        Get
            Return Me.timeoutHoursSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.timeoutHoursSuppliedField = value
        End Set
    End Property

    Public Property startWhen() As SoftwareJobStartupTime
        Get
            Return Me.startWhenField
        End Get
        Set(ByVal value As SoftwareJobStartupTime)
            ' startWhen is stored independently of executionDate; neither setter reads the other
            ' member.
            Me.startWhenField = value
        End Set
    End Property

    Public Property startWhenSupplied() As Boolean
        Get
            Return Me.startWhenSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.startWhenSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property jobName() As String
        Get
            Return Me.jobNameField
        End Get
        Set(ByVal value As String)
            ' With jobNameSupplied True, an empty jobName sends a supplied empty element, while
            ' Nothing sends a supplied nil one.
            Me.jobNameField = value
        End Set
    End Property

    Public Property jobNameSupplied() As Boolean
        Get
            Return Me.jobNameSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.jobNameSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property userMessage() As String
        Get
            Return Me.userMessageField
        End Get
        Set(ByVal value As String)
            Me.userMessageField = value
        End Set
    End Property

    Public Property userMessageSupplied() As Boolean
        Get
            Return Me.userMessageSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.userMessageSuppliedField = value
        End Set
    End Property

    Public Property bootBeforeMask() As SoftwareJobBootMask3
        Get
            Return Me.bootBeforeMaskField
        End Get
        Set(ByVal value As SoftwareJobBootMask3)
            ' The setter stores the mask value and leaves bootBeforeMaskSupplied as it was.
            Me.bootBeforeMaskField = value
        End Set
    End Property

    Public Property bootBeforeMaskSupplied() As Boolean
        Get
            Return Me.bootBeforeMaskSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.bootBeforeMaskSuppliedField = value
        End Set
    End Property

    Public Property bootAfterMask() As SoftwareJobBootMask3
        Get
            Return Me.bootAfterMaskField
        End Get
        Set(ByVal value As SoftwareJobBootMask3)
            Me.bootAfterMaskField = value
        End Set
    End Property

    Public Property bootAfterMaskSupplied() As Boolean
        Get
            Return Me.bootAfterMaskSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.bootAfterMaskSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' Nothing omits this element entirely, while a new SoftwareJobOperationMask2 sends all
    ''' thirteen flags as False. These two choices put different XML on the wire.
    ''' </summary>
    Public Property operationMask2() As SoftwareJobOperationMask2
        Get
            Return Me.operationMask2Field
        End Get
        Set(ByVal value As SoftwareJobOperationMask2)
            ' Assigning Nothing later removes the element from the next write, while
            ' operationMaskSupplied keeps whatever value it holds.
            Me.operationMask2Field = value
        End Set
    End Property

    Public Property operationMaskSupplied() As Boolean
        Get
            Return Me.operationMaskSuppliedField
        End Get
        Set(ByVal value As Boolean)
            ' Example: operationMask2 set to a new instance with prompt True, and this flag True,
            ' sends thirteen flags with one "true", followed by operationMaskSupplied "true".
            Me.operationMaskSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property userParameters() As String
        Get
            Return Me.userParametersField
        End Get
        Set(ByVal value As String)
            ' Text is stored as given and escaped on writing, so markup inside the parameters
            ' cannot break the XML element structure.
            Me.userParametersField = value
        End Set
    End Property

    Public Property userParametersSupplied() As Boolean
        Get
            Return Me.userParametersSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.userParametersSuppliedField = value
        End Set
    End Property

    Public Property promptTimeoutHours() As Long
        Get
            Return Me.promptTimeoutHoursField
        End Get
        Set(ByVal value As Long)
            ' promptTimeoutHours is written even while its flag is False, so an unassigned value
            ' goes out as "0".
            Me.promptTimeoutHoursField = value
        End Set
    End Property

    Public Property promptTimeoutHoursSupplied() As Boolean
        Get
            Return Me.promptTimeoutHoursSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.promptTimeoutHoursSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property deliveryCalendar() As String
        Get
            Return Me.deliveryCalendarField
        End Get
        Set(ByVal value As String)
            ' The setter stores the calendar name without checks, and its flag must be set
            ' separately.
            Me.deliveryCalendarField = value
        End Set
    End Property

    Public Property deliveryCalendarSupplied() As Boolean
        Get
            Return Me.deliveryCalendarSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.deliveryCalendarSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' If never assigned, this goes out as Date.MinValue beside a False deliveryDateTimeSupplied,
    ''' because a Date element is always written.
    ''' </summary>
    Public Property deliveryDateTime() As Date
        Get
            Return Me.deliveryDateTimeField
        End Get
        Set(ByVal value As Date)
            ' The setter keeps the Kind of the value it is given, and no conversion to UTC happens
            ' anywhere in this class.
            Me.deliveryDateTimeField = value
        End Set
    End Property

    Public Property deliveryDateTimeSupplied() As Boolean
        Get
            Return Me.deliveryDateTimeSuppliedField
        End Get
        Set(ByVal value As Boolean)
            ' deliveryDateTimeSupplied is declared last, so it is the final element of the install
            ' request.
            Me.deliveryDateTimeSuppliedField = value
        End Set
    End Property

End Class
