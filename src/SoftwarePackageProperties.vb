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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class SoftwareJobPropertiesRequired
    
    ''' <summary>
    ''' This class holds one Boolean per job property, each set independently. A new instance
    ''' has every flag False. Every flag is a plain Boolean with no Specified partner, so all of
    ''' them are written to the XML whether True or False.
    ''' </summary>
    Private softwareJobIdRequiredField As Boolean
    
    ''' <summary>
    ''' XmlSerializer creates instances through the implicit public parameterless constructor and
    ''' then sets each public property. Adding a constructor that takes arguments, without also
    ''' declaring a parameterless one, would stop this class from being written or read back.
    ''' </summary>
    Private softwareJobNameRequiredField As Boolean
    
    Private softwarePackageIdRequiredField As Boolean
    
    Private softwarePackageNameRequiredField As Boolean
    
    ''' <summary>
    ''' XmlSerializer reaches each private field here only through its public property and never
    ''' looks up the field by name. For XML purposes a field can be renamed freely, as long as the
    ''' property keeps its name.
    ''' </summary>
    Private softwarePackageVersionRequiredField As Boolean
    
    Private softwarePackageTypeRequiredField As Boolean
    
    Private softwarePackageProcedureIdRequiredField As Boolean
    
    Private softwarePackageProcedureNameRequiredField As Boolean
    
    ''' <summary>
    ''' executionDateRequired has no link in code to executionDate or executionDateSupplied in
    ''' CreateSoftwareJobOrderProperties. Setting a flag here changes nothing on any other object.
    ''' </summary>
    Private executionDateRequiredField As Boolean
    
    Private createdDateRequiredField As Boolean
    
    Private timeoutHoursRequiredField As Boolean
    
    Private softwareJobTypeRequiredField As Boolean
    
    Private softwareJobStateRequiredField As Boolean
    
    Private startWhenRequiredField As Boolean
    
    Private permissionMaskRequiredField As Boolean
    
    Private bootBeforeMaskRequiredField As Boolean
    
    Private bootAfterMaskRequiredField As Boolean
    
    Private operationMaskRequiredField As Boolean
    
    Private userParametersRequiredField As Boolean
    
    Private jobStatusCountersRequiredField As Boolean
    
    Private internalMaskRequiredField As Boolean
    
    Private orderNumberRequiredField As Boolean
    
    Private promptTimeoutHoursRequiredField As Boolean
    
    Private softwareJobTaskRequiredField As Boolean
    
    Private deliveryCalendarRequiredField As Boolean
    
    Private deliveryDateTimeRequiredField As Boolean
    
    Private causeRequiredField As Boolean
    
    Private causeParamRequiredField As Boolean
    
    ''' <summary>
    ''' The class is declared Partial, so another part can add members to it. Any public read-write
    ''' property added that way is serialized together with these flags under the same XML type.
    ''' </summary>
    Private renewStateRequiredField As Boolean
    
    ''' <summary>
    ''' Under Option Strict Off, any nonzero number assigned here becomes True. A string must
    ''' read True or False, otherwise InvalidCastException is raised.
    ''' </summary>
    Public Property softwareJobIdRequired() As Boolean
        Get
            ' The getter returns the stored flag with no side effect. Reading it any number of
            ' times, including while the serializer walks the object, leaves the request
            ' unchanged.
            Return Me.softwareJobIdRequiredField
        End Get
        Set
            ' The value is stored as given, and nothing records that the setter ran. A flag
            ' explicitly set to False cannot be told apart from one left at its default, either in
            ' memory or on the wire.
            Me.softwareJobIdRequiredField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer uses the property name unchanged as the element name. Renaming
    ''' softwareJobNameRequired, even only in its casing, changes the element sent, and a receiver
    ''' looking for the old name would no longer find it.
    ''' </summary>
    Public Property softwareJobNameRequired() As Boolean
        Get
            Return Me.softwareJobNameRequiredField
        End Get
        Set
            Me.softwareJobNameRequiredField = value
        End Set
    End Property
    
    Public Property softwarePackageIdRequired() As Boolean
        Get
            Return Me.softwarePackageIdRequiredField
        End Get
        Set
            Me.softwarePackageIdRequiredField = value
        End Set
    End Property
    
    Public Property softwarePackageNameRequired() As Boolean
        Get
            Return Me.softwarePackageNameRequiredField
        End Get
        Set
            Me.softwarePackageNameRequiredField = value
        End Set
    End Property
    
    Public Property softwarePackageVersionRequired() As Boolean
        Get
            Return Me.softwarePackageVersionRequiredField
        End Get
        Set
            Me.softwarePackageVersionRequiredField = value
        End Set
    End Property
    
    Public Property softwarePackageTypeRequired() As Boolean
        Get
            Return Me.softwarePackageTypeRequiredField
        End Get
        Set
            Me.softwarePackageTypeRequiredField = value
        End Set
    End Property
    
    Public Property softwarePackageProcedureIdRequired() As Boolean
        Get
            Return Me.softwarePackageProcedureIdRequiredField
        End Get
        Set
            Me.softwarePackageProcedureIdRequiredField = value
        End Set
    End Property
    
    Public Property softwarePackageProcedureNameRequired() As Boolean
        Get
            Return Me.softwarePackageProcedureNameRequiredField
        End Get
        Set
            Me.softwarePackageProcedureNameRequiredField = value
        End Set
    End Property
    
    Public Property executionDateRequired() As Boolean
        Get
            ' On output the flag is written as the text true or false. On input the xs:boolean
            ' rules also accept 1 and 0, so a received element holding 1 reads back as True.
            Return Me.executionDateRequiredField
        End Get
        Set
            Me.executionDateRequiredField = value
        End Set
    End Property
    
    Public Property createdDateRequired() As Boolean
        Get
            Return Me.createdDateRequiredField
        End Get
        Set
            Me.createdDateRequiredField = value
        End Set
    End Property
    
    Public Property timeoutHoursRequired() As Boolean
        Get
            Return Me.timeoutHoursRequiredField
        End Get
        Set
            Me.timeoutHoursRequiredField = value
        End Set
    End Property
    
    Public Property softwareJobTypeRequired() As Boolean
        Get
            Return Me.softwareJobTypeRequiredField
        End Get
        Set
            Me.softwareJobTypeRequiredField = value
        End Set
    End Property
    
    Public Property softwareJobStateRequired() As Boolean
        Get
            Return Me.softwareJobStateRequiredField
        End Get
        Set
            Me.softwareJobStateRequiredField = value
        End Set
    End Property
    
    Public Property startWhenRequired() As Boolean
        Get
            Return Me.startWhenRequiredField
        End Get
        Set
            Me.startWhenRequiredField = value
        End Set
    End Property
    
    Public Property permissionMaskRequired() As Boolean
        Get
            Return Me.permissionMaskRequiredField
        End Get
        Set
            Me.permissionMaskRequiredField = value
        End Set
    End Property
    
    ''' <summary>
    ''' bootBeforeMaskRequired and bootAfterMaskRequired are separate flags. Requesting one never
    ''' requests the other.
    ''' </summary>
    Public Property bootBeforeMaskRequired() As Boolean
        Get
            Return Me.bootBeforeMaskRequiredField
        End Get
        Set
            Me.bootBeforeMaskRequiredField = value
        End Set
    End Property
    
    Public Property bootAfterMaskRequired() As Boolean
        Get
            Return Me.bootAfterMaskRequiredField
        End Get
        Set
            Me.bootAfterMaskRequiredField = value
        End Set
    End Property
    
    Public Property operationMaskRequired() As Boolean
        Get
            Return Me.operationMaskRequiredField
        End Get
        Set
            Me.operationMaskRequiredField = value
        End Set
    End Property
    
    Public Property userParametersRequired() As Boolean
        Get
            Return Me.userParametersRequiredField
        End Get
        Set
            Me.userParametersRequiredField = value
        End Set
    End Property
    
    Public Property jobStatusCountersRequired() As Boolean
        Get
            Return Me.jobStatusCountersRequiredField
        End Get
        Set
            Me.jobStatusCountersRequiredField = value
        End Set
    End Property
    
    Public Property internalMaskRequired() As Boolean
        Get
            Return Me.internalMaskRequiredField
        End Get
        Set
            Me.internalMaskRequiredField = value
        End Set
    End Property
    
    Public Property orderNumberRequired() As Boolean
        Get
            Return Me.orderNumberRequiredField
        End Get
        Set
            Me.orderNumberRequiredField = value
        End Set
    End Property
    
    Public Property promptTimeoutHoursRequired() As Boolean
        Get
            Return Me.promptTimeoutHoursRequiredField
        End Get
        Set
            Me.promptTimeoutHoursRequiredField = value
        End Set
    End Property
    
    Public Property softwareJobTaskRequired() As Boolean
        Get
            Return Me.softwareJobTaskRequiredField
        End Get
        Set
            Me.softwareJobTaskRequiredField = value
        End Set
    End Property
    
    Public Property deliveryCalendarRequired() As Boolean
        Get
            Return Me.deliveryCalendarRequiredField
        End Get
        Set
            Me.deliveryCalendarRequiredField = value
        End Set
    End Property
    
    Public Property deliveryDateTimeRequired() As Boolean
        Get
            Return Me.deliveryDateTimeRequiredField
        End Get
        Set
            Me.deliveryDateTimeRequiredField = value
        End Set
    End Property
    
    Public Property causeRequired() As Boolean
        Get
            Return Me.causeRequiredField
        End Get
        Set
            Me.causeRequiredField = value
        End Set
    End Property
    
    Public Property causeParamRequired() As Boolean
        Get
            Return Me.causeParamRequiredField
        End Get
        Set
            Me.causeParamRequiredField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer writes the elements in the order these properties are declared. Moving
    ''' renewStateRequired above another property changes the element order in the message, which
    ''' matters if the receiving schema fixes a sequence.
    ''' </summary>
    Public Property renewStateRequired() As Boolean
        Get
            Return Me.renewStateRequiredField
        End Get
        Set
            Me.renewStateRequiredField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class CreateSoftwareJobOrderProperties
    
    ''' <summary>
    ''' Each value here travels with a Boolean whose name ends in Supplied. XmlSerializer treats
    ''' only a member ending in Specified as a presence flag, so both members are always written
    ''' as ordinary elements. The value is sent even when its flag is False, and the flag is the
    ''' only thing that shows which values the caller really gave.
    ''' </summary>
    Private executionDateField As Date
    
    ''' <summary>
    ''' Assigning executionDate does not set this flag. A caller that sets the date but leaves
    ''' this False sends the date together with a False flag.
    ''' </summary>
    Private executionDateSuppliedField As Boolean
    
    ''' <summary>
    ''' With Option Strict Off, a Double assigned to this Long is converted at run time by
    ''' rounding to even. For example, 2.5 stores 2 and 3.5 stores 4. A value outside the Long
    ''' range raises OverflowException.
    ''' </summary>
    Private timeoutHoursField As Long
    
    ''' <summary>
    ''' An absent timeout and a real timeout of zero both serialize as 0 in timeoutHours. Only
    ''' this flag tells the two cases apart.
    ''' </summary>
    Private timeoutHoursSuppliedField As Boolean
    
    ''' <summary>
    ''' startWhen is paired with startWhenSupplied, like every pair in this class. A caller who
    ''' picks a start time has to set both members, because neither property setter touches the
    ''' other's field.
    ''' </summary>
    Private startWhenField As SoftwareJobStartupTime
    
    Private startWhenSuppliedField As Boolean
    
    ''' <summary>
    ''' jobName starts as Nothing. An untouched instance therefore sends a nil jobName element next
    ''' to jobNameSupplied false. Assigning "" instead sends an empty element, which a receiver sees
    ''' as a different value.
    ''' </summary>
    Private jobNameField As String
    
    Private jobNameSuppliedField As Boolean
    
    ''' <summary>
    ''' bootBeforeMask and bootAfterMask share the type SoftwareJobBootMask but have separate fields
    ''' and separate flags. Supplying a before-mask leaves bootAfterMaskSupplied False, and the
    ''' after-mask is still sent at its default.
    ''' </summary>
    Private bootBeforeMaskField As SoftwareJobBootMask
    
    Private bootBeforeMaskSuppliedField As Boolean
    
    Private bootAfterMaskField As SoftwareJobBootMask
    
    Private bootAfterMaskSuppliedField As Boolean
    
    ''' <summary>
    ''' operationMask is stored exactly as assigned. No check here compares it with either boot mask
    ''' or with any other member.
    ''' </summary>
    Private operationMaskField As SoftwareJobOperationMask
    
    Private operationMaskSuppliedField As Boolean
    
    ''' <summary>
    ''' userParameters is one opaque string. Nothing in this class parses, splits or length-limits
    ''' it, and its Supplied flag is the only marker of whether the caller meant to send it.
    ''' </summary>
    Private userParametersField As String
    
    Private userParametersSuppliedField As Boolean
    
    ''' <summary>
    ''' Long maps to the 64-bit xs:long, so every Long value round-trips unchanged. Zero is
    ''' indistinguishable from unset except through promptTimeoutHoursSupplied.
    ''' </summary>
    Private promptTimeoutHoursField As Long
    
    ''' <summary>
    ''' This flag is independent of timeoutHoursSupplied. Example: timeoutHours = 4 with
    ''' timeoutHoursSupplied True, and this flag left False, sends timeoutHours 4 flagged true and
    ''' promptTimeoutHours 0 flagged false.
    ''' </summary>
    Private promptTimeoutHoursSuppliedField As Boolean
    
    ''' <summary>
    ''' deliveryCalendar and deliveryDateTime each have their own flag, and nothing ties them
    ''' together. A caller can mark both, either or neither as supplied, and this class accepts
    ''' every combination.
    ''' </summary>
    Private deliveryCalendarField As String
    
    Private deliveryCalendarSuppliedField As Boolean
    
    ''' <summary>
    ''' This value is written as xs:dateTime, with the offset taken from the value's Kind. Utc
    ''' adds Z, Local adds the machine's offset (14:00 local in a zone two hours ahead of UTC
    ''' carries +02:00), and Unspecified adds no offset. An unset value is Date.MinValue and is
    ''' still written.
    ''' </summary>
    Private deliveryDateTimeField As Date
    
    Private deliveryDateTimeSuppliedField As Boolean
    
    ''' <summary>
    ''' The same Kind rule as deliveryDateTime applies here. An unset date is still sent as
    ''' Date.MinValue, so only executionDateSupplied marks it as absent.
    ''' </summary>
    Public Property executionDate() As Date
        Get
            ' Deserialization sets the Kind from the received text. A trailing Z gives Utc, an
            ' explicit offset gives a value converted to Local, and no offset gives Unspecified,
            ' so the Kind read back can differ from the Kind the sender used.
            Return Me.executionDateField
        End Get
        Set
            ' The setter performs no range or Kind check. Date.MinValue, or a value of any Kind,
            ' is stored and later sent without complaint.
            Me.executionDateField = value
        End Set
    End Property
    
    Public Property executionDateSupplied() As Boolean
        Get
            Return Me.executionDateSuppliedField
        End Get
        Set
            ' Setting this True while executionDate is still at its default sends Date.MinValue
            ' marked as supplied. Nothing here checks that the flag and the date agree, so the
            ' caller has to set the date alongside the flag.
            Me.executionDateSuppliedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' timeoutHours is written as xs:long, which covers the full signed 64-bit range. A negative
    ''' number such as -1 is stored and sent unchanged, because neither accessor checks the range.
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
            ' Example: to ask for no timeout, leave timeoutHours at 0 and this flag False. To ask
            ' for a real timeout of zero hours, keep timeoutHours at 0 and set this flag True. The
            ' two messages differ only in this one element.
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
    ''' IsNullable makes Nothing serialize as an element marked xsi:nil="true" rather than
    ''' dropping the element. An empty string serializes as an empty element without that mark,
    ''' so Nothing and "" stay distinct on the wire.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property jobName() As String
        Get
            ' The getter hands back the stored reference, so Nothing comes back as Nothing. Code
            ' that calls string methods on jobName must test for Nothing first.
            Return Me.jobNameField
        End Get
        Set
            ' No length or character check is made here. The serializer escapes characters such as
            ' < and & itself. A character XML does not allow, such as a control character below
            ' 0x20 other than tab, line feed and carriage return, makes serialization throw.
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
            ' Assigning bootBeforeMask a second time simply overwrites the first value. The old
            ' and new masks are not merged.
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
    
    ''' <summary>
    ''' The same nil rule as jobName applies. Nothing is sent as xsi:nil, and the Supplied flag
    ''' is sent separately either way.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property userParameters() As String
        Get
            ' The getter returns exactly what was stored or read back. No trimming or other change
            ' to the text happens in this class.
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
            ' A Double assigned here under Option Strict Off is rounded the same way as for
            ' timeoutHours, so 1.5 stores 2 and 0.5 stores 0.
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
    ''' The same nil rule as jobName applies. Nothing read back from a nil element comes in as
    ''' Nothing, not as an empty string.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property deliveryCalendar() As String
        Get
            ' A receiver that must treat both an empty calendar and a missing one as absent has to
            ' test for Nothing and for "" separately. An empty element reads back as "", while a
            ' nil element reads back as Nothing.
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
    ''' deliveryDateTime and executionDate are separate fields. Setting one never copies into or
    ''' shifts the other, and no check here keeps delivery after execution or the reverse.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class FileSystemElementPath
    
    ''' <summary>
    ''' The name and the path are stored separately and are never joined or checked here. Either
    ''' can be Nothing, which is sent as xsi:nil rather than omitted.
    ''' </summary>
    Private elementNameField As String
    
    ''' <summary>
    ''' elementPath is stored as given, with no trimming or separator normalisation. "C:\a\" and
    ''' "C:\a" travel as two different strings and still compare unequal after being read back.
    ''' </summary>
    Private elementPathField As String
    
    ''' <summary>
    ''' DebuggerStepThrough on the class makes the debugger step over these accessors. To see a
    ''' value while debugging, watch the field instead of stepping in.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property elementName() As String
        Get
            Return Me.elementNameField
        End Get
        Set
            Me.elementNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' elementPath follows the same nil rule as elementName but is independent of it. A message can
    ''' carry a nil path beside a named element, or the reverse.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property elementPath() As String
        Get
            Return Me.elementPathField
        End Get
        Set
            ' Assigning a path does not clear or change elementName. To describe a different
            ' element, a caller has to set both members.
            Me.elementPathField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class SoftwarePackageMaskType
    
    ''' <summary>
    ''' The five flags are independent fields. Setting all leaves the other four as they are,
    ''' and nothing here rejects any combination.
    ''' </summary>
    Private allField As Boolean
    
    ''' <summary>
    ''' A new instance has all five flags False, and each flag is always written. An untouched mask
    ''' is therefore sent as five false elements rather than as an empty element.
    ''' </summary>
    Private pgmField As Boolean
    
    Private swdField As Boolean
    
    Private userSelectableField As Boolean
    
    Private sdsoftwareField As Boolean
    
    ''' <summary>
    ''' Reading all returns only allField; it is not computed from pgm, swd, userSelectable or
    ''' sdsoftware. all can be False while all four others are True.
    ''' </summary>
    Public Property all() As Boolean
        Get
            Return Me.allField
        End Get
        Set
            Me.allField = value
        End Set
    End Property
    
    Public Property pgm() As Boolean
        Get
            Return Me.pgmField
        End Get
        Set
            Me.pgmField = value
        End Set
    End Property
    
    Public Property swd() As Boolean
        Get
            Return Me.swdField
        End Get
        Set
            Me.swdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' userSelectable here and the Boolean userSelectable in SoftwarePackageProperties are separate
    ''' members of separate types. Nothing copies a value from one to the other.
    ''' </summary>
    Public Property userSelectable() As Boolean
        Get
            Return Me.userSelectableField
        End Get
        Set
            Me.userSelectableField = value
        End Set
    End Property
    
    ''' <summary>
    ''' sdsoftware is the last declared flag, so it is the last of the five elements written for
    ''' this type.
    ''' </summary>
    Public Property sdsoftware() As Boolean
        Get
            Return Me.sdsoftwareField
        End Get
        Set
            Me.sdsoftwareField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class SetSoftwarePackageProperties
    
    ''' <summary>
    ''' Unlike CreateSoftwarePackageProperties, this class carries softwarePackageId and
    ''' archiveComment and has no basedOnSoftwarePackageId. Any string can be sent as Nothing
    ''' with its Supplied flag True, which on the wire differs from leaving the flag False.
    ''' </summary>
    Private softwarePackageIdField As String
    
    ''' <summary>
    ''' Setting softwarePackageId leaves this flag unchanged. The two are written as separate
    ''' elements and nothing here keeps them in step.
    ''' </summary>
    Private softwarePackageIdSuppliedField As Boolean
    
    ''' <summary>
    ''' softwarePackageName follows the pattern of every pair here. Example: softwarePackageName =
    ''' "Tools" with softwarePackageNameSupplied left False still puts Tools in the message, next to
    ''' a false flag.
    ''' </summary>
    Private softwarePackageNameField As String
    
    Private softwarePackageNameSuppliedField As Boolean
    
    Private softwarePackageVersionField As String
    
    Private softwarePackageVersionSuppliedField As Boolean
    
    Private supplierField As String
    
    Private supplierSuppliedField As Boolean
    
    ''' <summary>
    ''' comment and archiveComment are separate strings with separate flags. Supplying one leaves
    ''' the other's flag as it was.
    ''' </summary>
    Private commentField As String
    
    Private commentSuppliedField As Boolean
    
    Private archiveCommentField As String
    
    Private archiveCommentSuppliedField As Boolean
    
    ''' <summary>
    ''' Unlike the strings in this class, softwarePackageMask has no IsNullable setting, so it is
    ''' never given the xsi:nil mark.
    ''' </summary>
    Private softwarePackageMaskField As SoftwarePackageMask
    
    Private softwarePackageMaskSuppliedField As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageId() As String
        Get
            Return Me.softwarePackageIdField
        End Get
        Set
            Me.softwarePackageIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A fresh instance has every Supplied flag False and every string Nothing. Sent untouched, it
    ''' carries nil strings with false flags throughout.
    ''' </summary>
    Public Property softwarePackageIdSupplied() As Boolean
        Get
            Return Me.softwarePackageIdSuppliedField
        End Get
        Set
            Me.softwarePackageIdSuppliedField = value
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
    
    Public Property softwarePackageNameSupplied() As Boolean
        Get
            Return Me.softwarePackageNameSuppliedField
        End Get
        Set
            Me.softwarePackageNameSuppliedField = value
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
    
    Public Property softwarePackageVersionSupplied() As Boolean
        Get
            Return Me.softwarePackageVersionSuppliedField
        End Get
        Set
            Me.softwarePackageVersionSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property supplier() As String
        Get
            Return Me.supplierField
        End Get
        Set
            Me.supplierField = value
        End Set
    End Property
    
    Public Property supplierSupplied() As Boolean
        Get
            Return Me.supplierSuppliedField
        End Get
        Set
            Me.supplierSuppliedField = value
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property archiveComment() As String
        Get
            Return Me.archiveCommentField
        End Get
        Set
            Me.archiveCommentField = value
        End Set
    End Property
    
    Public Property archiveCommentSupplied() As Boolean
        Get
            Return Me.archiveCommentSuppliedField
        End Get
        Set
            Me.archiveCommentSuppliedField = value
        End Set
    End Property
    
    Public Property softwarePackageMask() As SoftwarePackageMask
        Get
            Return Me.softwarePackageMaskField
        End Get
        Set
            Me.softwarePackageMaskField = value
        End Set
    End Property
    
    Public Property softwarePackageMaskSupplied() As Boolean
        Get
            Return Me.softwarePackageMaskSuppliedField
        End Get
        Set
            Me.softwarePackageMaskSuppliedField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class CreateSoftwarePackageProperties
    
    ''' <summary>
    ''' This class carries no package id. The only id it holds is basedOnSoftwarePackageId,
    ''' which has its own Supplied flag like every other input here.
    ''' </summary>
    Private softwarePackageNameField As String
    
    ''' <summary>
    ''' Example: to send only a name, set softwarePackageName = "Tools" and
    ''' softwarePackageNameSupplied True. Version, supplier, comment and the based-on id still go
    ''' out, as nil elements with false flags.
    ''' </summary>
    Private softwarePackageNameSuppliedField As Boolean
    
    Private softwarePackageVersionField As String
    
    Private softwarePackageVersionSuppliedField As Boolean
    
    Private supplierField As String
    
    Private supplierSuppliedField As Boolean
    
    Private commentField As String
    
    Private commentSuppliedField As Boolean
    
    ''' <summary>
    ''' Nothing with basedOnSoftwarePackageIdSupplied True is sent as a nil element together
    ''' with a True flag. Leaving the flag False still sends the element, nil or not.
    ''' </summary>
    Private basedOnSoftwarePackageIdField As String
    
    Private basedOnSoftwarePackageIdSuppliedField As Boolean
    
    ''' <summary>
    ''' softwarePackageMask here has the same type as in SetSoftwarePackageProperties, but the two
    ''' objects share nothing. Building one from the other means copying each value and each flag by
    ''' hand.
    ''' </summary>
    Private softwarePackageMaskField As SoftwarePackageMask
    
    Private softwarePackageMaskSuppliedField As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwarePackageName() As String
        Get
            Return Me.softwarePackageNameField
        End Get
        Set
            Me.softwarePackageNameField = value
        End Set
    End Property
    
    Public Property softwarePackageNameSupplied() As Boolean
        Get
            Return Me.softwarePackageNameSuppliedField
        End Get
        Set
            Me.softwarePackageNameSuppliedField = value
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
    
    Public Property softwarePackageVersionSupplied() As Boolean
        Get
            Return Me.softwarePackageVersionSuppliedField
        End Get
        Set
            Me.softwarePackageVersionSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property supplier() As String
        Get
            Return Me.supplierField
        End Get
        Set
            Me.supplierField = value
        End Set
    End Property
    
    Public Property supplierSupplied() As Boolean
        Get
            Return Me.supplierSuppliedField
        End Get
        Set
            Me.supplierSuppliedField = value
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property basedOnSoftwarePackageId() As String
        Get
            Return Me.basedOnSoftwarePackageIdField
        End Get
        Set
            ' The setter stores any string. No check here compares basedOnSoftwarePackageId with
            ' any other member or tests its form.
            Me.basedOnSoftwarePackageIdField = value
        End Set
    End Property
    
    Public Property basedOnSoftwarePackageIdSupplied() As Boolean
        Get
            Return Me.basedOnSoftwarePackageIdSuppliedField
        End Get
        Set
            Me.basedOnSoftwarePackageIdSuppliedField = value
        End Set
    End Property
    
    Public Property softwarePackageMask() As SoftwarePackageMask
        Get
            Return Me.softwarePackageMaskField
        End Get
        Set
            Me.softwarePackageMaskField = value
        End Set
    End Property
    
    Public Property softwarePackageMaskSupplied() As Boolean
        Get
            Return Me.softwarePackageMaskSuppliedField
        End Get
        Set
            Me.softwarePackageMaskSuppliedField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class SoftwarePackageProperties
    
    ''' <summary>
    ''' This class holds plain values with no Supplied flags. Once serialized, an unset member
    ''' cannot be told from a real default: a Long reads 0, a Boolean False, and a Date
    ''' Date.MinValue. Only the IsNullable strings can signal absence, via xsi:nil.
    ''' </summary>
    Private softwarePackageIdField As String
    
    Private softwarePackageNameField As String
    
    Private softwarePackageVersionField As String
    
    ''' <summary>
    ''' The based-on id, name and version are three independent strings. Nothing here checks that
    ''' they name the same package, or that the id differs from softwarePackageId.
    ''' </summary>
    Private basedOnSoftwarePackageIdField As String
    
    Private basedOnSoftwarePackageNameField As String
    
    Private basedOnSoftwarePackageVersionField As String
    
    Private supplierField As String
    
    Private commentField As String
    
    Private sourcePathField As String
    
    ''' <summary>
    ''' softwarePackageType and packageType are separate members of different types,
    ''' SoftwarePackageType and SoftwarePackagingType. Assigning one leaves the other untouched.
    ''' </summary>
    Private softwarePackageTypeField As SoftwarePackageType
    
    Private userSelectableField As Boolean
    
    Private softwarePackageDataSourceField As SourceMedium
    
    Private softwarePackageFiledByField As SoftwarePackageFiledBy
    
    ''' <summary>
    ''' This value follows the same Kind rule as the job dates. Utc writes Z, Local writes the
    ''' machine offset, and Unspecified writes no offset.
    ''' </summary>
    Private registrationDateTimeField As Date
    
    ''' <summary>
    ''' changeDateTime is not updated when another member changes. It holds only what a caller
    ''' assigned or what a received message carried.
    ''' </summary>
    Private changeDateTimeField As Date
    
    Private packageTypeField As SoftwarePackagingType
    
    ''' <summary>
    ''' The same Option Strict Off rounding as timeoutHours applies when a Double is assigned
    ''' here.
    ''' </summary>
    Private packetSizeField As Long
    
    ''' <summary>
    ''' buildOnSize is a Long written as xs:long, like packetSize. Both start at 0, and neither
    ''' accessor checks for negative values.
    ''' </summary>
    Private buildOnSizeField As Long
    
    Private archivePathField As String
    
    Private archiveCommentField As String
    
    Private archivedByField As String
    
    ''' <summary>
    ''' archiveFlag holds a value of type ArchivePath, while the path text is kept in the string
    ''' archivePath. The two are independent, and either can be set without the other.
    ''' </summary>
    Private archiveFlagField As ArchivePath
    
    ''' <summary>
    ''' archDateTime, registrationDateTime and changeDateTime are separate Dates. Nothing here
    ''' orders them, so an archive date earlier than the registration date is stored as given.
    ''' </summary>
    Private archDateTimeField As Date
    
    ''' <summary>
    ''' Serializable exposes private field names to runtime serialization. Renaming a field
    ''' breaks reading any data stored under the old name.
    ''' </summary>
    Private softwarePackageMaskField As SoftwarePackageMask
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property basedOnSoftwarePackageId() As String
        Get
            Return Me.basedOnSoftwarePackageIdField
        End Get
        Set
            Me.basedOnSoftwarePackageIdField = value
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property basedOnSoftwarePackageVersion() As String
        Get
            Return Me.basedOnSoftwarePackageVersionField
        End Get
        Set
            Me.basedOnSoftwarePackageVersionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property supplier() As String
        Get
            Return Me.supplierField
        End Get
        Set
            Me.supplierField = value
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
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sourcePath() As String
        Get
            Return Me.sourcePathField
        End Get
        Set
            Me.sourcePathField = value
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
    
    Public Property userSelectable() As Boolean
        Get
            Return Me.userSelectableField
        End Get
        Set
            Me.userSelectableField = value
        End Set
    End Property
    
    Public Property softwarePackageDataSource() As SourceMedium
        Get
            Return Me.softwarePackageDataSourceField
        End Get
        Set
            Me.softwarePackageDataSourceField = value
        End Set
    End Property
    
    Public Property softwarePackageFiledBy() As SoftwarePackageFiledBy
        Get
            Return Me.softwarePackageFiledByField
        End Get
        Set
            Me.softwarePackageFiledByField = value
        End Set
    End Property
    
    Public Property registrationDateTime() As Date
        Get
            Return Me.registrationDateTimeField
        End Get
        Set
            Me.registrationDateTimeField = value
        End Set
    End Property
    
    Public Property changeDateTime() As Date
        Get
            Return Me.changeDateTimeField
        End Get
        Set
            Me.changeDateTimeField = value
        End Set
    End Property
    
    Public Property packageType() As SoftwarePackagingType
        Get
            Return Me.packageTypeField
        End Get
        Set
            Me.packageTypeField = value
        End Set
    End Property
    
    Public Property packetSize() As Long
        Get
            ' A received packetSize outside the xs:long range cannot be held in this Long. It
            ' makes deserialization fail rather than wrap around.
            Return Me.packetSizeField
        End Get
        Set
            Me.packetSizeField = value
        End Set
    End Property
    
    Public Property buildOnSize() As Long
        Get
            Return Me.buildOnSizeField
        End Get
        Set
            Me.buildOnSizeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property archivePath() As String
        Get
            Return Me.archivePathField
        End Get
        Set
            Me.archivePathField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property archiveComment() As String
        Get
            Return Me.archiveCommentField
        End Get
        Set
            Me.archiveCommentField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property archivedBy() As String
        Get
            Return Me.archivedByField
        End Get
        Set
            Me.archivedByField = value
        End Set
    End Property
    
    Public Property archiveFlag() As ArchivePath
        Get
            Return Me.archiveFlagField
        End Get
        Set
            Me.archiveFlagField = value
        End Set
    End Property
    
    Public Property archDateTime() As Date
        Get
            Return Me.archDateTimeField
        End Get
        Set
            Me.archDateTimeField = value
        End Set
    End Property
    
    Public Property softwarePackageMask() As SoftwarePackageMask
        Get
            Return Me.softwarePackageMaskField
        End Get
        Set
            Me.softwarePackageMaskField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class SoftwarePackagePropertiesRequired
    
    ''' <summary>
    ''' Each flag here is a Boolean that starts False and is always written, True or False.
    ''' Flags whose names match SoftwarePackageProperties members share those names.
    ''' </summary>
    Private softwarePackageIdRequiredField As Boolean
    
    ''' <summary>
    ''' Example: to ask only for name and version, set softwarePackageNameRequired and
    ''' softwarePackageVersionRequired True and leave the rest. The message still carries every
    ''' other flag, written as false.
    ''' </summary>
    Private softwarePackageNameRequiredField As Boolean
    
    Private softwarePackageVersionRequiredField As Boolean
    
    Private basedOnSoftwarePackageIdRequiredField As Boolean
    
    Private basedOnSoftwarePackageNameRequiredField As Boolean
    
    Private basedOnSoftwarePackageVersionRequiredField As Boolean
    
    Private supplierRequiredField As Boolean
    
    Private commentRequiredField As Boolean
    
    Private sourcePathRequiredField As Boolean
    
    Private softwarePackageTypeRequiredField As Boolean
    
    Private userSelectableRequiredField As Boolean
    
    Private softwarePackageDataSourceRequiredField As Boolean
    
    Private softwarePackageFiledByRequiredField As Boolean
    
    ''' <summary>
    ''' registrationDateTimeRequired and changeDateTimeRequired are separate flags. Asking for one
    ''' does not ask for the other.
    ''' </summary>
    Private registrationDateTimeRequiredField As Boolean
    
    Private changeDateTimeRequiredField As Boolean
    
    Private packageTypeRequiredField As Boolean
    
    Private packetSizeRequiredField As Boolean
    
    Private buildOnSizeRequiredField As Boolean
    
    Private archivePathRequiredField As Boolean
    
    Private archiveCommentRequiredField As Boolean
    
    Private archivedByRequiredField As Boolean
    
    Private archiveFlagRequiredField As Boolean
    
    Private archDateTimeRequiredField As Boolean
    
    ''' <summary>
    ''' flagsRequired is set and sent like every other flag here. Nothing in this class ties it to
    ''' any particular value member.
    ''' </summary>
    Private flagsRequiredField As Boolean
    
    Public Property softwarePackageIdRequired() As Boolean
        Get
            Return Me.softwarePackageIdRequiredField
        End Get
        Set
            Me.softwarePackageIdRequiredField = value
        End Set
    End Property
    
    Public Property softwarePackageNameRequired() As Boolean
        Get
            Return Me.softwarePackageNameRequiredField
        End Get
        Set
            Me.softwarePackageNameRequiredField = value
        End Set
    End Property
    
    Public Property softwarePackageVersionRequired() As Boolean
        Get
            Return Me.softwarePackageVersionRequiredField
        End Get
        Set
            Me.softwarePackageVersionRequiredField = value
        End Set
    End Property
    
    Public Property basedOnSoftwarePackageIdRequired() As Boolean
        Get
            Return Me.basedOnSoftwarePackageIdRequiredField
        End Get
        Set
            Me.basedOnSoftwarePackageIdRequiredField = value
        End Set
    End Property
    
    Public Property basedOnSoftwarePackageNameRequired() As Boolean
        Get
            Return Me.basedOnSoftwarePackageNameRequiredField
        End Get
        Set
            Me.basedOnSoftwarePackageNameRequiredField = value
        End Set
    End Property
    
    Public Property basedOnSoftwarePackageVersionRequired() As Boolean
        Get
            Return Me.basedOnSoftwarePackageVersionRequiredField
        End Get
        Set
            Me.basedOnSoftwarePackageVersionRequiredField = value
        End Set
    End Property
    
    Public Property supplierRequired() As Boolean
        Get
            Return Me.supplierRequiredField
        End Get
        Set
            Me.supplierRequiredField = value
        End Set
    End Property
    
    Public Property commentRequired() As Boolean
        Get
            Return Me.commentRequiredField
        End Get
        Set
            Me.commentRequiredField = value
        End Set
    End Property
    
    Public Property sourcePathRequired() As Boolean
        Get
            Return Me.sourcePathRequiredField
        End Get
        Set
            Me.sourcePathRequiredField = value
        End Set
    End Property
    
    Public Property softwarePackageTypeRequired() As Boolean
        Get
            Return Me.softwarePackageTypeRequiredField
        End Get
        Set
            Me.softwarePackageTypeRequiredField = value
        End Set
    End Property
    
    Public Property userSelectableRequired() As Boolean
        Get
            Return Me.userSelectableRequiredField
        End Get
        Set
            Me.userSelectableRequiredField = value
        End Set
    End Property
    
    Public Property softwarePackageDataSourceRequired() As Boolean
        Get
            Return Me.softwarePackageDataSourceRequiredField
        End Get
        Set
            Me.softwarePackageDataSourceRequiredField = value
        End Set
    End Property
    
    Public Property softwarePackageFiledByRequired() As Boolean
        Get
            Return Me.softwarePackageFiledByRequiredField
        End Get
        Set
            Me.softwarePackageFiledByRequiredField = value
        End Set
    End Property
    
    Public Property registrationDateTimeRequired() As Boolean
        Get
            Return Me.registrationDateTimeRequiredField
        End Get
        Set
            Me.registrationDateTimeRequiredField = value
        End Set
    End Property
    
    Public Property changeDateTimeRequired() As Boolean
        Get
            Return Me.changeDateTimeRequiredField
        End Get
        Set
            Me.changeDateTimeRequiredField = value
        End Set
    End Property
    
    Public Property packageTypeRequired() As Boolean
        Get
            Return Me.packageTypeRequiredField
        End Get
        Set
            Me.packageTypeRequiredField = value
        End Set
    End Property
    
    Public Property packetSizeRequired() As Boolean
        Get
            Return Me.packetSizeRequiredField
        End Get
        Set
            Me.packetSizeRequiredField = value
        End Set
    End Property
    
    Public Property buildOnSizeRequired() As Boolean
        Get
            Return Me.buildOnSizeRequiredField
        End Get
        Set
            Me.buildOnSizeRequiredField = value
        End Set
    End Property
    
    Public Property archivePathRequired() As Boolean
        Get
            Return Me.archivePathRequiredField
        End Get
        Set
            Me.archivePathRequiredField = value
        End Set
    End Property
    
    Public Property archiveCommentRequired() As Boolean
        Get
            Return Me.archiveCommentRequiredField
        End Get
        Set
            Me.archiveCommentRequiredField = value
        End Set
    End Property
    
    Public Property archivedByRequired() As Boolean
        Get
            Return Me.archivedByRequiredField
        End Get
        Set
            Me.archivedByRequiredField = value
        End Set
    End Property
    
    Public Property archiveFlagRequired() As Boolean
        Get
            Return Me.archiveFlagRequiredField
        End Get
        Set
            Me.archiveFlagRequiredField = value
        End Set
    End Property
    
    Public Property archDateTimeRequired() As Boolean
        Get
            Return Me.archDateTimeRequiredField
        End Get
        Set
            Me.archDateTimeRequiredField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Every property here is the same get and set pair with no side effects. A new flag can be
    ''' added by declaring a field and a property the same way, and its element then goes out at the
    ''' position where the property is declared.
    ''' </summary>
    Public Property flagsRequired() As Boolean
        Get
            Return Me.flagsRequiredField
        End Get
        Set
            Me.flagsRequiredField = value
        End Set
    End Property
End Class
